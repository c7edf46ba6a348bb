<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTipologiaAzienda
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTipologiaAzienda))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.chkM1 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkM2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkM3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkM4 = New DevExpress.XtraEditors.CheckEdit()
        Me.PannelloTasti = New DevExpress.XtraEditors.PanelControl()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.chkM1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkM2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkM3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkM4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PannelloTasti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PannelloTasti.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(89, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(452, 20)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Micro Impresa - Da 1 a 9 dipendenti - Fatturato fino al 2 mln di Euro"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(89, 58)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(485, 20)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Piccola Impresa - Da 10 a 49 dipendenti - Fatturato fino al 10 mln di Euro"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(89, 90)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(488, 20)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Medie Impresa - Da 50 a 249 dipendenti - Fatturato fino al 50 mln di Euro"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(89, 122)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(459, 20)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Grande Impresa - Da 250 dipendenti - Fatturato oltre i 50 mln di Euro"
        '
        'chkM1
        '
        Me.chkM1.Location = New System.Drawing.Point(25, 27)
        Me.chkM1.Name = "chkM1"
        Me.chkM1.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkM1.Properties.Appearance.Options.UseFont = True
        Me.chkM1.Properties.Caption = ""
        Me.chkM1.Size = New System.Drawing.Size(58, 20)
        Me.chkM1.TabIndex = 310
        '
        'chkM2
        '
        Me.chkM2.Location = New System.Drawing.Point(25, 59)
        Me.chkM2.Name = "chkM2"
        Me.chkM2.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkM2.Properties.Appearance.Options.UseFont = True
        Me.chkM2.Properties.Caption = ""
        Me.chkM2.Size = New System.Drawing.Size(58, 20)
        Me.chkM2.TabIndex = 311
        '
        'chkM3
        '
        Me.chkM3.Location = New System.Drawing.Point(25, 91)
        Me.chkM3.Name = "chkM3"
        Me.chkM3.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkM3.Properties.Appearance.Options.UseFont = True
        Me.chkM3.Properties.Caption = ""
        Me.chkM3.Size = New System.Drawing.Size(58, 20)
        Me.chkM3.TabIndex = 312
        '
        'chkM4
        '
        Me.chkM4.Location = New System.Drawing.Point(25, 123)
        Me.chkM4.Name = "chkM4"
        Me.chkM4.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkM4.Properties.Appearance.Options.UseFont = True
        Me.chkM4.Properties.Caption = ""
        Me.chkM4.Size = New System.Drawing.Size(58, 20)
        Me.chkM4.TabIndex = 313
        '
        'PannelloTasti
        '
        Me.PannelloTasti.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PannelloTasti.Controls.Add(Me.SimpleButton8)
        Me.PannelloTasti.Controls.Add(Me.SimpleButton7)
        Me.PannelloTasti.Location = New System.Drawing.Point(519, 186)
        Me.PannelloTasti.Name = "PannelloTasti"
        Me.PannelloTasti.Size = New System.Drawing.Size(92, 47)
        Me.PannelloTasti.TabIndex = 357
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(3, 3)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton8.TabIndex = 354
        Me.SimpleButton8.ToolTip = "Registra"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(48, 3)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 355
        Me.SimpleButton7.ToolTip = "Annulla"
        '
        'frmTipologiaAzienda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(615, 238)
        Me.ControlBox = False
        Me.Controls.Add(Me.PannelloTasti)
        Me.Controls.Add(Me.chkM4)
        Me.Controls.Add(Me.chkM3)
        Me.Controls.Add(Me.chkM2)
        Me.Controls.Add(Me.chkM1)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmTipologiaAzienda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "TIPOLOGIA AZIENDA"
        CType(Me.chkM1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkM4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PannelloTasti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PannelloTasti.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkM1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkM2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkM3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkM4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PannelloTasti As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
End Class
