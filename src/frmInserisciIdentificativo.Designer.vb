<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInserisciIdentificativo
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
    'Può essere modificata usando Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInserisciIdentificativo))
        Me.txtGuid = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtProfessionista = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtGuid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProfessionista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtGuid
        '
        Me.txtGuid.EnterMoveNextControl = True
        Me.txtGuid.Location = New System.Drawing.Point(129, 31)
        Me.txtGuid.Name = "txtGuid"
        Me.txtGuid.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtGuid.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtGuid.Properties.Appearance.Options.UseBackColor = True
        Me.txtGuid.Properties.Appearance.Options.UseFont = True
        Me.txtGuid.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGuid.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtGuid.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtGuid.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtGuid.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtGuid.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtGuid.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtGuid.Properties.HideSelection = False
        Me.txtGuid.Properties.MaxLength = 36
        Me.txtGuid.Size = New System.Drawing.Size(429, 20)
        Me.txtGuid.TabIndex = 0
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(12, 33)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(37, 15)
        Me.LabelControl6.TabIndex = 180
        Me.LabelControl6.Text = "Codice"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.ImageOptions.Image = CType(resources.GetObject("SimpleButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton3.Location = New System.Drawing.Point(344, 108)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(104, 28)
        Me.SimpleButton3.TabIndex = 2
        Me.SimpleButton3.Text = "Conferma"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.Location = New System.Drawing.Point(454, 108)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(104, 28)
        Me.SimpleButton4.TabIndex = 3
        Me.SimpleButton4.Text = "Annulla"
        '
        'txtProfessionista
        '
        Me.txtProfessionista.EnterMoveNextControl = True
        Me.txtProfessionista.Location = New System.Drawing.Point(129, 57)
        Me.txtProfessionista.Name = "txtProfessionista"
        Me.txtProfessionista.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtProfessionista.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtProfessionista.Properties.Appearance.Options.UseBackColor = True
        Me.txtProfessionista.Properties.Appearance.Options.UseFont = True
        Me.txtProfessionista.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtProfessionista.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtProfessionista.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtProfessionista.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtProfessionista.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtProfessionista.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtProfessionista.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtProfessionista.Properties.HideSelection = False
        Me.txtProfessionista.Properties.MaxLength = 50
        Me.txtProfessionista.Size = New System.Drawing.Size(429, 20)
        Me.txtProfessionista.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(14, 59)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(109, 15)
        Me.LabelControl1.TabIndex = 184
        Me.LabelControl1.Text = "Nome Professionista"
        '
        'frmInserisciIdentificativo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(569, 147)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtProfessionista)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.txtGuid)
        Me.Controls.Add(Me.LabelControl6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmInserisciIdentificativo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Identificativo del professionista"
        CType(Me.txtGuid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProfessionista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtGuid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtProfessionista As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
