<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmEditProcedura
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditProcedura))
        txtCodice = New DevExpress.XtraEditors.TextEdit()
        LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        txtDescrizione = New DevExpress.XtraEditors.MemoEdit()
        LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        chkPredefinito = New DevExpress.XtraEditors.CheckEdit()
        LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        PannelloStatus = New Panel()
        SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        CType(txtCodice.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(txtDescrizione.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(chkPredefinito.Properties, ComponentModel.ISupportInitialize).BeginInit()
        PannelloStatus.SuspendLayout()
        SuspendLayout()
        ' 
        ' txtCodice
        ' 
        txtCodice.EnterMoveNextControl = True
        txtCodice.Location = New Point(88, 17)
        txtCodice.Margin = New Padding(3, 2, 3, 2)
        txtCodice.Name = "txtCodice"
        txtCodice.Properties.Appearance.BackColor = Color.White
        txtCodice.Properties.Appearance.Font = New Font("Segoe UI", 9F)
        txtCodice.Properties.Appearance.Options.UseBackColor = True
        txtCodice.Properties.Appearance.Options.UseFont = True
        txtCodice.Properties.AppearanceFocused.BackColor = Color.FromArgb(CByte(255), CByte(192), CByte(128))
        txtCodice.Properties.AppearanceFocused.Font = New Font("Segoe UI", 9F)
        txtCodice.Properties.AppearanceFocused.ForeColor = Color.Black
        txtCodice.Properties.AppearanceFocused.Options.UseBackColor = True
        txtCodice.Properties.AppearanceFocused.Options.UseFont = True
        txtCodice.Properties.AppearanceFocused.Options.UseForeColor = True
        txtCodice.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        txtCodice.Properties.HideSelection = False
        txtCodice.Properties.MaxLength = 50
        txtCodice.Size = New Size(464, 20)
        txtCodice.TabIndex = 183
        ' 
        ' LabelControl5
        ' 
        LabelControl5.Appearance.Font = New Font("Segoe UI", 9F)
        LabelControl5.Appearance.Options.UseFont = True
        LabelControl5.Location = New Point(12, 44)
        LabelControl5.Margin = New Padding(3, 2, 3, 2)
        LabelControl5.Name = "LabelControl5"
        LabelControl5.Size = New Size(60, 15)
        LabelControl5.TabIndex = 182
        LabelControl5.Text = "Descrizione"
        ' 
        ' LabelControl6
        ' 
        LabelControl6.Appearance.Font = New Font("Segoe UI", 9F)
        LabelControl6.Appearance.Options.UseFont = True
        LabelControl6.Location = New Point(12, 18)
        LabelControl6.Margin = New Padding(3, 2, 3, 2)
        LabelControl6.Name = "LabelControl6"
        LabelControl6.Size = New Size(37, 15)
        LabelControl6.TabIndex = 181
        LabelControl6.Text = "Codice"
        ' 
        ' txtDescrizione
        ' 
        txtDescrizione.Location = New Point(88, 43)
        txtDescrizione.Margin = New Padding(3, 2, 3, 2)
        txtDescrizione.Name = "txtDescrizione"
        txtDescrizione.Properties.Appearance.Font = New Font("Segoe UI", 9F)
        txtDescrizione.Properties.Appearance.Options.UseFont = True
        txtDescrizione.Properties.AppearanceFocused.BackColor = Color.FromArgb(CByte(255), CByte(192), CByte(128))
        txtDescrizione.Properties.AppearanceFocused.Font = New Font("Segoe UI", 9F)
        txtDescrizione.Properties.AppearanceFocused.Options.UseBackColor = True
        txtDescrizione.Properties.AppearanceFocused.Options.UseFont = True
        txtDescrizione.Size = New Size(464, 52)
        txtDescrizione.TabIndex = 184
        ' 
        ' LabelControl2
        ' 
        LabelControl2.Appearance.ForeColor = Color.Silver
        LabelControl2.Appearance.Options.UseForeColor = True
        LabelControl2.Location = New Point(525, 129)
        LabelControl2.Margin = New Padding(3, 2, 3, 2)
        LabelControl2.Name = "LabelControl2"
        LabelControl2.Size = New Size(12, 13)
        LabelControl2.TabIndex = 305
        LabelControl2.Text = "F9"
        ' 
        ' LabelControl1
        ' 
        LabelControl1.Appearance.ForeColor = Color.Silver
        LabelControl1.Appearance.Options.UseForeColor = True
        LabelControl1.Location = New Point(476, 129)
        LabelControl1.Margin = New Padding(3, 2, 3, 2)
        LabelControl1.Name = "LabelControl1"
        LabelControl1.Size = New Size(18, 13)
        LabelControl1.TabIndex = 304
        LabelControl1.Text = "F10"
        ' 
        ' chkPredefinito
        ' 
        chkPredefinito.EditValue = True
        chkPredefinito.Location = New Point(86, 3)
        chkPredefinito.Margin = New Padding(3, 2, 3, 2)
        chkPredefinito.Name = "chkPredefinito"
        chkPredefinito.Properties.Appearance.Font = New Font("Segoe UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkPredefinito.Properties.Appearance.Options.UseFont = True
        chkPredefinito.Properties.Appearance.Options.UseTextOptions = True
        chkPredefinito.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        chkPredefinito.Properties.Caption = "Selezionare lo status per gli utenti"
        chkPredefinito.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Near
        chkPredefinito.Size = New Size(238, 21)
        chkPredefinito.TabIndex = 306
        ' 
        ' LabelControl3
        ' 
        LabelControl3.Appearance.Font = New Font("Segoe UI", 9F)
        LabelControl3.Appearance.Options.UseFont = True
        LabelControl3.Location = New Point(9, 5)
        LabelControl3.Margin = New Padding(3, 2, 3, 2)
        LabelControl3.Name = "LabelControl3"
        LabelControl3.Size = New Size(32, 15)
        LabelControl3.TabIndex = 307
        LabelControl3.Text = "Attivo"
        ' 
        ' PannelloStatus
        ' 
        PannelloStatus.Controls.Add(LabelControl3)
        PannelloStatus.Controls.Add(chkPredefinito)
        PannelloStatus.Location = New Point(3, 103)
        PannelloStatus.Margin = New Padding(3, 2, 3, 2)
        PannelloStatus.Name = "PannelloStatus"
        PannelloStatus.Size = New Size(342, 27)
        PannelloStatus.TabIndex = 308
        PannelloStatus.Visible = False
        ' 
        ' SimpleButton7
        ' 
        SimpleButton7.Appearance.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SimpleButton7.Appearance.Options.UseFont = True
        SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        SimpleButton7.Location = New Point(512, 148)
        SimpleButton7.Name = "SimpleButton7"
        SimpleButton7.Size = New Size(39, 40)
        SimpleButton7.TabIndex = 359
        SimpleButton7.ToolTip = "Annulla"
        ' 
        ' SimpleButton8
        ' 
        SimpleButton8.Appearance.Font = New Font("Segoe UI", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        SimpleButton8.Appearance.Options.UseFont = True
        SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        SimpleButton8.Location = New Point(467, 148)
        SimpleButton8.Name = "SimpleButton8"
        SimpleButton8.Size = New Size(39, 40)
        SimpleButton8.TabIndex = 358
        SimpleButton8.ToolTip = "Registra"
        ' 
        ' frmEditProcedura
        ' 
        AutoScaleDimensions = New SizeF(96F, 96F)
        AutoScaleMode = AutoScaleMode.Dpi
        ClientSize = New Size(565, 200)
        ControlBox = False
        Controls.Add(SimpleButton7)
        Controls.Add(SimpleButton8)
        Controls.Add(PannelloStatus)
        Controls.Add(LabelControl2)
        Controls.Add(LabelControl1)
        Controls.Add(txtDescrizione)
        Controls.Add(txtCodice)
        Controls.Add(LabelControl5)
        Controls.Add(LabelControl6)
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        KeyPreview = True
        Margin = New Padding(3, 2, 3, 2)
        Name = "frmEditProcedura"
        StartPosition = FormStartPosition.CenterParent
        Text = "Edit Procedura"
        CType(txtCodice.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(txtDescrizione.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(chkPredefinito.Properties, ComponentModel.ISupportInitialize).EndInit()
        PannelloStatus.ResumeLayout(False)
        PannelloStatus.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents txtCodice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescrizione As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkPredefinito As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PannelloStatus As Panel
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
End Class
