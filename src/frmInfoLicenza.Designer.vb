<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfoLicenza
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInfoLicenza))
        Me.txtHWID = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerialNumber = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOwner = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtGiorni = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDataScadenza = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.labelSoftware = New DevExpress.XtraEditors.LabelControl()
        Me.lblVersione = New DevExpress.XtraEditors.LabelControl()
        Me.lblLicenza = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtHWID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerialNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOwner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGiorni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDataScadenza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtHWID
        '
        Me.txtHWID.EnterMoveNextControl = True
        Me.txtHWID.Location = New System.Drawing.Point(193, 196)
        Me.txtHWID.Name = "txtHWID"
        Me.txtHWID.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtHWID.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtHWID.Properties.Appearance.Options.UseBackColor = True
        Me.txtHWID.Properties.Appearance.Options.UseFont = True
        Me.txtHWID.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtHWID.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtHWID.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtHWID.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtHWID.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtHWID.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtHWID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtHWID.Properties.HideSelection = False
        Me.txtHWID.Properties.ReadOnly = True
        Me.txtHWID.Size = New System.Drawing.Size(359, 24)
        Me.txtHWID.TabIndex = 217
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(14, 200)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(129, 15)
        Me.LabelControl3.TabIndex = 216
        Me.LabelControl3.Text = "Identificativo Postazione"
        '
        'txtSerialNumber
        '
        Me.txtSerialNumber.EnterMoveNextControl = True
        Me.txtSerialNumber.Location = New System.Drawing.Point(193, 256)
        Me.txtSerialNumber.Name = "txtSerialNumber"
        Me.txtSerialNumber.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtSerialNumber.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtSerialNumber.Properties.Appearance.Options.UseBackColor = True
        Me.txtSerialNumber.Properties.Appearance.Options.UseFont = True
        Me.txtSerialNumber.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSerialNumber.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtSerialNumber.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtSerialNumber.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtSerialNumber.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtSerialNumber.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtSerialNumber.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtSerialNumber.Properties.HideSelection = False
        Me.txtSerialNumber.Properties.ReadOnly = True
        Me.txtSerialNumber.Size = New System.Drawing.Size(359, 24)
        Me.txtSerialNumber.TabIndex = 212
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(14, 260)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(86, 15)
        Me.LabelControl1.TabIndex = 211
        Me.LabelControl1.Text = "Numero Licenza"
        '
        'txtOwner
        '
        Me.txtOwner.EnterMoveNextControl = True
        Me.txtOwner.Location = New System.Drawing.Point(193, 226)
        Me.txtOwner.Name = "txtOwner"
        Me.txtOwner.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtOwner.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtOwner.Properties.Appearance.Options.UseBackColor = True
        Me.txtOwner.Properties.Appearance.Options.UseFont = True
        Me.txtOwner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtOwner.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtOwner.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtOwner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtOwner.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtOwner.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtOwner.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtOwner.Properties.HideSelection = False
        Me.txtOwner.Properties.ReadOnly = True
        Me.txtOwner.Size = New System.Drawing.Size(359, 24)
        Me.txtOwner.TabIndex = 210
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(14, 230)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(105, 15)
        Me.LabelControl6.TabIndex = 209
        Me.LabelControl6.Text = "Intestazione Licenza"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 213
        Me.PictureBox1.TabStop = False
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.Location = New System.Drawing.Point(448, 390)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(104, 28)
        Me.SimpleButton4.TabIndex = 208
        Me.SimpleButton4.Text = "Chiudi"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton14.Appearance.Options.UseFont = True
        Me.SimpleButton14.Location = New System.Drawing.Point(193, 346)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(104, 28)
        Me.SimpleButton14.TabIndex = 218
        Me.SimpleButton14.Text = "Elimina"
        '
        'txtGiorni
        '
        Me.txtGiorni.EnterMoveNextControl = True
        Me.txtGiorni.Location = New System.Drawing.Point(193, 316)
        Me.txtGiorni.Name = "txtGiorni"
        Me.txtGiorni.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtGiorni.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtGiorni.Properties.Appearance.Options.UseBackColor = True
        Me.txtGiorni.Properties.Appearance.Options.UseFont = True
        Me.txtGiorni.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGiorni.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtGiorni.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtGiorni.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtGiorni.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtGiorni.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtGiorni.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtGiorni.Properties.HideSelection = False
        Me.txtGiorni.Properties.ReadOnly = True
        Me.txtGiorni.Size = New System.Drawing.Size(359, 24)
        Me.txtGiorni.TabIndex = 226
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(14, 320)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(122, 15)
        Me.LabelControl4.TabIndex = 225
        Me.LabelControl4.Text = "Giorni di licenza residui"
        '
        'txtDataScadenza
        '
        Me.txtDataScadenza.EnterMoveNextControl = True
        Me.txtDataScadenza.Location = New System.Drawing.Point(193, 286)
        Me.txtDataScadenza.Name = "txtDataScadenza"
        Me.txtDataScadenza.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDataScadenza.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDataScadenza.Properties.Appearance.Options.UseBackColor = True
        Me.txtDataScadenza.Properties.Appearance.Options.UseFont = True
        Me.txtDataScadenza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDataScadenza.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDataScadenza.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtDataScadenza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDataScadenza.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDataScadenza.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtDataScadenza.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDataScadenza.Properties.HideSelection = False
        Me.txtDataScadenza.Properties.ReadOnly = True
        Me.txtDataScadenza.Size = New System.Drawing.Size(359, 24)
        Me.txtDataScadenza.TabIndex = 224
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(14, 290)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(91, 15)
        Me.LabelControl2.TabIndex = 223
        Me.LabelControl2.Text = "Scadenza Licenza"
        '
        'labelSoftware
        '
        Me.labelSoftware.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelSoftware.Appearance.Options.UseFont = True
        Me.labelSoftware.Location = New System.Drawing.Point(14, 133)
        Me.labelSoftware.Name = "labelSoftware"
        Me.labelSoftware.Size = New System.Drawing.Size(39, 21)
        Me.labelSoftware.TabIndex = 227
        Me.labelSoftware.Text = "TalsaTix"
        '
        'lblVersione
        '
        Me.lblVersione.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblVersione.Appearance.Options.UseFont = True
        Me.lblVersione.Location = New System.Drawing.Point(150, 138)
        Me.lblVersione.Name = "lblVersione"
        Me.lblVersione.Size = New System.Drawing.Size(44, 15)
        Me.lblVersione.TabIndex = 228
        Me.lblVersione.Text = "versione"
        '
        'lblLicenza
        '
        Me.lblLicenza.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblLicenza.Appearance.Options.UseFont = True
        Me.lblLicenza.Location = New System.Drawing.Point(150, 167)
        Me.lblLicenza.Name = "lblLicenza"
        Me.lblLicenza.Size = New System.Drawing.Size(41, 15)
        Me.lblLicenza.TabIndex = 229
        Me.lblLicenza.Text = "Licenza"
        '
        'frmInfoLicenza
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(564, 434)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblLicenza)
        Me.Controls.Add(Me.lblVersione)
        Me.Controls.Add(Me.labelSoftware)
        Me.Controls.Add(Me.txtGiorni)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtDataScadenza)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.SimpleButton14)
        Me.Controls.Add(Me.txtHWID)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtSerialNumber)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtOwner)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.SimpleButton4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmInfoLicenza"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Info Licenza"
        CType(Me.txtHWID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerialNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOwner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGiorni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDataScadenza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtHWID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents txtSerialNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOwner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer1 As Timer
    Friend WithEvents txtGiorni As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDataScadenza As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents labelSoftware As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVersione As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLicenza As DevExpress.XtraEditors.LabelControl
End Class
