<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCRM_Attivita
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCRM_Attivita))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.dtData = New DevExpress.XtraEditors.DateEdit()
        Me.ButtonStatus = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtDescrizione = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTitolo = New DevExpress.XtraEditors.TextEdit()
        Me.Pannello = New DevExpress.XtraEditors.PanelControl()
        Me.chkImposta = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIncaricato = New DevExpress.XtraEditors.TextEdit()
        Me.chkCompletato = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.dtData.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtData.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescrizione.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitolo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pannello, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pannello.SuspendLayout()
        CType(Me.chkImposta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncaricato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCompletato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(17, 68)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 15)
        Me.LabelControl1.TabIndex = 321
        Me.LabelControl1.Text = "Descrizione"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(4, 8)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(72, 15)
        Me.LabelControl11.TabIndex = 320
        Me.LabelControl11.Text = "Passa a status"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(17, 14)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(24, 15)
        Me.LabelControl8.TabIndex = 319
        Me.LabelControl8.Text = "Data"
        '
        'dtData
        '
        Me.dtData.EditValue = New Date(2013, 2, 18, 0, 0, 0, 0)
        Me.dtData.EnterMoveNextControl = True
        Me.dtData.Location = New System.Drawing.Point(133, 11)
        Me.dtData.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtData.Name = "dtData"
        Me.dtData.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtData.Properties.Appearance.Options.UseFont = True
        Me.dtData.Properties.Appearance.Options.UseTextOptions = True
        Me.dtData.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dtData.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtData.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.dtData.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.dtData.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtData.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtData.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.dtData.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtData.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtData.Size = New System.Drawing.Size(82, 22)
        Me.dtData.TabIndex = 0
        '
        'ButtonStatus
        '
        Me.ButtonStatus.Location = New System.Drawing.Point(124, 5)
        Me.ButtonStatus.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonStatus.Name = "ButtonStatus"
        Me.ButtonStatus.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStatus.Properties.Appearance.Options.UseFont = True
        Me.ButtonStatus.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ButtonStatus.Properties.AppearanceFocused.Options.UseFont = True
        Me.ButtonStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ButtonStatus.Properties.ReadOnly = True
        Me.ButtonStatus.Size = New System.Drawing.Size(395, 22)
        Me.ButtonStatus.TabIndex = 317
        '
        'txtDescrizione
        '
        Me.txtDescrizione.Location = New System.Drawing.Point(133, 67)
        Me.txtDescrizione.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDescrizione.Name = "txtDescrizione"
        Me.txtDescrizione.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDescrizione.Properties.Appearance.Options.UseFont = True
        Me.txtDescrizione.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDescrizione.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDescrizione.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDescrizione.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDescrizione.Size = New System.Drawing.Size(660, 174)
        Me.txtDescrizione.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(17, 42)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(30, 15)
        Me.LabelControl2.TabIndex = 323
        Me.LabelControl2.Text = "Titolo"
        '
        'txtTitolo
        '
        Me.txtTitolo.EnterMoveNextControl = True
        Me.txtTitolo.Location = New System.Drawing.Point(133, 38)
        Me.txtTitolo.Name = "txtTitolo"
        Me.txtTitolo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtTitolo.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtTitolo.Properties.Appearance.Options.UseBackColor = True
        Me.txtTitolo.Properties.Appearance.Options.UseFont = True
        Me.txtTitolo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtTitolo.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtTitolo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtTitolo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTitolo.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtTitolo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtTitolo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.txtTitolo.Properties.HideSelection = False
        Me.txtTitolo.Properties.MaxLength = 50
        Me.txtTitolo.Size = New System.Drawing.Size(511, 24)
        Me.txtTitolo.TabIndex = 1
        '
        'Pannello
        '
        Me.Pannello.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.Pannello.Controls.Add(Me.LabelControl11)
        Me.Pannello.Controls.Add(Me.ButtonStatus)
        Me.Pannello.Location = New System.Drawing.Point(129, 252)
        Me.Pannello.Name = "Pannello"
        Me.Pannello.Size = New System.Drawing.Size(626, 31)
        Me.Pannello.TabIndex = 324
        Me.Pannello.Visible = False
        '
        'chkImposta
        '
        Me.chkImposta.Location = New System.Drawing.Point(17, 258)
        Me.chkImposta.Name = "chkImposta"
        Me.chkImposta.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkImposta.Properties.Appearance.Options.UseFont = True
        Me.chkImposta.Properties.Caption = "Imposta"
        Me.chkImposta.Size = New System.Drawing.Size(106, 20)
        Me.chkImposta.TabIndex = 3
        Me.chkImposta.Visible = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(767, 327)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl3.TabIndex = 329
        Me.LabelControl3.Text = "F9"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(720, 329)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl4.TabIndex = 328
        Me.LabelControl4.Text = "F10"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(17, 302)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(52, 15)
        Me.LabelControl5.TabIndex = 331
        Me.LabelControl5.Text = "Incaricato"
        '
        'txtIncaricato
        '
        Me.txtIncaricato.EnterMoveNextControl = True
        Me.txtIncaricato.Location = New System.Drawing.Point(133, 298)
        Me.txtIncaricato.Name = "txtIncaricato"
        Me.txtIncaricato.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtIncaricato.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtIncaricato.Properties.Appearance.Options.UseBackColor = True
        Me.txtIncaricato.Properties.Appearance.Options.UseFont = True
        Me.txtIncaricato.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtIncaricato.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtIncaricato.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtIncaricato.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtIncaricato.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtIncaricato.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtIncaricato.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.txtIncaricato.Properties.HideSelection = False
        Me.txtIncaricato.Properties.MaxLength = 50
        Me.txtIncaricato.Size = New System.Drawing.Size(511, 24)
        Me.txtIncaricato.TabIndex = 330
        '
        'chkCompletato
        '
        Me.chkCompletato.Location = New System.Drawing.Point(692, 9)
        Me.chkCompletato.Name = "chkCompletato"
        Me.chkCompletato.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCompletato.Properties.Appearance.Options.UseFont = True
        Me.chkCompletato.Properties.Caption = "Completato"
        Me.chkCompletato.Size = New System.Drawing.Size(101, 20)
        Me.chkCompletato.TabIndex = 332
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(650, 298)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(24, 23)
        Me.SimpleButton1.TabIndex = 333
        Me.SimpleButton1.Text = "GI"
        Me.SimpleButton1.Visible = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(677, 298)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(24, 23)
        Me.SimpleButton2.TabIndex = 334
        Me.SimpleButton2.Text = "PG"
        Me.SimpleButton2.Visible = False
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(705, 298)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(24, 23)
        Me.SimpleButton3.TabIndex = 335
        Me.SimpleButton3.Text = "GF"
        Me.SimpleButton3.Visible = False
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(732, 298)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(24, 23)
        Me.SimpleButton4.TabIndex = 336
        Me.SimpleButton4.Text = "BG"
        Me.SimpleButton4.Visible = False
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Location = New System.Drawing.Point(759, 298)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(24, 23)
        Me.SimpleButton6.TabIndex = 342
        Me.SimpleButton6.Text = "GP"
        Me.SimpleButton6.Visible = False
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(754, 347)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 344
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton5.Location = New System.Drawing.Point(709, 347)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton5.TabIndex = 343
        Me.SimpleButton5.ToolTip = "Sposta giù"
        '
        'frmCRM_Attivita
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(807, 399)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.chkCompletato)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtIncaricato)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.chkImposta)
        Me.Controls.Add(Me.Pannello)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtTitolo)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.dtData)
        Me.Controls.Add(Me.txtDescrizione)
        Me.KeyPreview = True
        Me.Name = "frmCRM_Attivita"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Attività programmata"
        CType(Me.dtData.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtData.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescrizione.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitolo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pannello, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pannello.ResumeLayout(False)
        Me.Pannello.PerformLayout()
        CType(Me.chkImposta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncaricato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCompletato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtData As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ButtonStatus As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtDescrizione As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTitolo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Pannello As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chkImposta As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIncaricato As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkCompletato As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
End Class
