<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCliNuovoFascicolo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCliNuovoFascicolo))
        Me.txtDESCRIZIONE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.intVERSIONE = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.intREVISIONE = New DevExpress.XtraEditors.SpinEdit()
        Me.txtNOTE = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.intAnno = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.ButtonModello = New DevExpress.XtraEditors.ButtonEdit()
        CType(Me.txtDESCRIZIONE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intVERSIONE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intREVISIONE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNOTE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intAnno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonModello.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDESCRIZIONE
        '
        Me.txtDESCRIZIONE.EnterMoveNextControl = True
        Me.txtDESCRIZIONE.Location = New System.Drawing.Point(149, 48)
        Me.txtDESCRIZIONE.Name = "txtDESCRIZIONE"
        Me.txtDESCRIZIONE.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDESCRIZIONE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDESCRIZIONE.Properties.Appearance.Options.UseBackColor = True
        Me.txtDESCRIZIONE.Properties.Appearance.Options.UseFont = True
        Me.txtDESCRIZIONE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDESCRIZIONE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDESCRIZIONE.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtDESCRIZIONE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDESCRIZIONE.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDESCRIZIONE.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtDESCRIZIONE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDESCRIZIONE.Properties.HideSelection = False
        Me.txtDESCRIZIONE.Size = New System.Drawing.Size(541, 20)
        Me.txtDESCRIZIONE.TabIndex = 1
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(12, 50)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(60, 15)
        Me.LabelControl6.TabIndex = 182
        Me.LabelControl6.Text = "Descrizione"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(651, 341)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 7
        Me.SimpleButton7.ToolTip = "Annulla"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(606, 341)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton8.TabIndex = 6
        Me.SimpleButton8.ToolTip = "Registra"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(12, 77)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(45, 15)
        Me.LabelControl17.TabIndex = 259
        Me.LabelControl17.Text = "Versione"
        '
        'intVERSIONE
        '
        Me.intVERSIONE.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.intVERSIONE.Location = New System.Drawing.Point(149, 74)
        Me.intVERSIONE.Name = "intVERSIONE"
        Me.intVERSIONE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intVERSIONE.Properties.Appearance.Options.UseFont = True
        Me.intVERSIONE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.intVERSIONE.Properties.AppearanceFocused.Options.UseFont = True
        Me.intVERSIONE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.intVERSIONE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intVERSIONE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intVERSIONE.Properties.IsFloatValue = False
        Me.intVERSIONE.Properties.MaskSettings.Set("mask", "n0")
        Me.intVERSIONE.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.intVERSIONE.Size = New System.Drawing.Size(56, 22)
        Me.intVERSIONE.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(253, 77)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 15)
        Me.LabelControl1.TabIndex = 261
        Me.LabelControl1.Text = "Revisione"
        '
        'intREVISIONE
        '
        Me.intREVISIONE.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.intREVISIONE.Location = New System.Drawing.Point(322, 74)
        Me.intREVISIONE.Name = "intREVISIONE"
        Me.intREVISIONE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intREVISIONE.Properties.Appearance.Options.UseFont = True
        Me.intREVISIONE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.intREVISIONE.Properties.AppearanceFocused.Options.UseFont = True
        Me.intREVISIONE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.intREVISIONE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intREVISIONE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intREVISIONE.Properties.IsFloatValue = False
        Me.intREVISIONE.Properties.MaskSettings.Set("mask", "n0")
        Me.intREVISIONE.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.intREVISIONE.Size = New System.Drawing.Size(56, 22)
        Me.intREVISIONE.TabIndex = 3
        '
        'txtNOTE
        '
        Me.txtNOTE.Location = New System.Drawing.Point(149, 152)
        Me.txtNOTE.Name = "txtNOTE"
        Me.txtNOTE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNOTE.Properties.Appearance.Options.UseFont = True
        Me.txtNOTE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtNOTE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNOTE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNOTE.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtNOTE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNOTE.Size = New System.Drawing.Size(541, 171)
        Me.txtNOTE.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(12, 153)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(26, 15)
        Me.LabelControl3.TabIndex = 267
        Me.LabelControl3.Text = "Note"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(12, 111)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(104, 15)
        Me.LabelControl4.TabIndex = 302
        Me.LabelControl4.Text = "Anno di riferimento"
        '
        'intAnno
        '
        Me.intAnno.EditValue = New Decimal(New Integer() {2024, 0, 0, 0})
        Me.intAnno.EnterMoveNextControl = True
        Me.intAnno.Location = New System.Drawing.Point(149, 108)
        Me.intAnno.Name = "intAnno"
        Me.intAnno.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intAnno.Properties.Appearance.Options.UseFont = True
        Me.intAnno.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.intAnno.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.intAnno.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.intAnno.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.intAnno.Properties.AppearanceFocused.Options.UseFont = True
        Me.intAnno.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.intAnno.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.intAnno.Properties.DisplayFormat.FormatString = "n0"
        Me.intAnno.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intAnno.Properties.EditFormat.FormatString = "n0"
        Me.intAnno.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intAnno.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.intAnno.Properties.MaskSettings.Set("mask", "d")
        Me.intAnno.Properties.MaxLength = 4
        Me.intAnno.Properties.NullText = "0"
        Me.intAnno.Properties.NullValuePrompt = "2024"
        Me.intAnno.Properties.Precision = 0
        Me.intAnno.Size = New System.Drawing.Size(77, 22)
        Me.intAnno.TabIndex = 4
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(12, 23)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(44, 15)
        Me.LabelControl8.TabIndex = 305
        Me.LabelControl8.Text = "Modello"
        '
        'ButtonModello
        '
        Me.ButtonModello.Location = New System.Drawing.Point(149, 20)
        Me.ButtonModello.Name = "ButtonModello"
        Me.ButtonModello.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonModello.Properties.Appearance.Options.UseFont = True
        Me.ButtonModello.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ButtonModello.Properties.AppearanceFocused.Options.UseFont = True
        Me.ButtonModello.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ButtonModello.Properties.ReadOnly = True
        Me.ButtonModello.Size = New System.Drawing.Size(541, 22)
        Me.ButtonModello.TabIndex = 0
        '
        'frmCliNuovoFascicolo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(702, 393)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.ButtonModello)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.intAnno)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtNOTE)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.intREVISIONE)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.intVERSIONE)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.SimpleButton8)
        Me.Controls.Add(Me.txtDESCRIZIONE)
        Me.Controls.Add(Me.LabelControl6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCliNuovoFascicolo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FASCICOLO"
        CType(Me.txtDESCRIZIONE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intVERSIONE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intREVISIONE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNOTE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intAnno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonModello.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtDESCRIZIONE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents intVERSIONE As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents intREVISIONE As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtNOTE As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents intAnno As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ButtonModello As DevExpress.XtraEditors.ButtonEdit
End Class
