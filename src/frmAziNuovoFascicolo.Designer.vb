<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAziNuovoFascicolo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAziNuovoFascicolo))
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDescrizione = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.intREVISIONE = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.intVERSIONE = New DevExpress.XtraEditors.SpinEdit()
        Me.chkAttiva = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.txtDescrizione.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intREVISIONE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intVERSIONE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAttiva.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(583, 120)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton8.TabIndex = 8
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(628, 120)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 9
        '
        'txtDescrizione
        '
        Me.txtDescrizione.EditValue = ""
        Me.txtDescrizione.Location = New System.Drawing.Point(161, 50)
        Me.txtDescrizione.Name = "txtDescrizione"
        Me.txtDescrizione.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDescrizione.Properties.Appearance.Options.UseFont = True
        Me.txtDescrizione.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescrizione.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtDescrizione.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDescrizione.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDescrizione.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDescrizione.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDescrizione.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDescrizione.Properties.MaxLength = 200
        Me.txtDescrizione.Size = New System.Drawing.Size(506, 20)
        Me.txtDescrizione.TabIndex = 300
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(24, 53)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(60, 15)
        Me.LabelControl6.TabIndex = 299
        Me.LabelControl6.Text = "Descrizione"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(265, 83)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 15)
        Me.LabelControl1.TabIndex = 304
        Me.LabelControl1.Text = "Revisione"
        '
        'intREVISIONE
        '
        Me.intREVISIONE.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intREVISIONE.Location = New System.Drawing.Point(339, 80)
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
        Me.intREVISIONE.Size = New System.Drawing.Size(77, 22)
        Me.intREVISIONE.TabIndex = 303
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(24, 83)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(45, 15)
        Me.LabelControl17.TabIndex = 302
        Me.LabelControl17.Text = "Versione"
        '
        'intVERSIONE
        '
        Me.intVERSIONE.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intVERSIONE.Location = New System.Drawing.Point(161, 80)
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
        Me.intVERSIONE.Size = New System.Drawing.Size(77, 22)
        Me.intVERSIONE.TabIndex = 301
        '
        'chkAttiva
        '
        Me.chkAttiva.EditValue = True
        Me.chkAttiva.Location = New System.Drawing.Point(24, 12)
        Me.chkAttiva.Name = "chkAttiva"
        Me.chkAttiva.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAttiva.Properties.Appearance.Options.UseFont = True
        Me.chkAttiva.Properties.Caption = "Attivo"
        Me.chkAttiva.Size = New System.Drawing.Size(80, 21)
        Me.chkAttiva.TabIndex = 305
        '
        'frmAziNuovoFascicolo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(679, 172)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkAttiva)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.intREVISIONE)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.intVERSIONE)
        Me.Controls.Add(Me.txtDescrizione)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.SimpleButton8)
        Me.Controls.Add(Me.SimpleButton7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAziNuovoFascicolo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dettagli fascicolo"
        CType(Me.txtDescrizione.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intREVISIONE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intVERSIONE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAttiva.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDescrizione As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents intREVISIONE As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents intVERSIONE As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkAttiva As DevExpress.XtraEditors.CheckEdit
End Class
