<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogin))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblVersione = New System.Windows.Forms.Label()
        Me.SimpleButton30 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton49 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPasswordUtente = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtNomeUtente = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkCifra = New DevExpress.XtraEditors.CheckEdit()
        Me.lblIDCODE = New System.Windows.Forms.Label()
        Me.txtIDCODE = New DevExpress.XtraEditors.TextEdit()
        Me.txtCatalog = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPassword = New DevExpress.XtraEditors.TextEdit()
        Me.txtUserName = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDatabaseName = New DevExpress.XtraEditors.TextEdit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.txtPasswordUtente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNomeUtente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.chkCifra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIDCODE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCatalog.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUserName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatabaseName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.fulllogo_talsatix_350
        Me.PictureBox1.InitialImage = My.Resources.Resources.talsatix_logo_app
        Me.PictureBox1.Location = New System.Drawing.Point(48, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(350, 109)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'lblVersione
        '
        Me.lblVersione.AutoSize = True
        Me.lblVersione.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersione.ForeColor = System.Drawing.Color.Gray
        Me.lblVersione.Location = New System.Drawing.Point(11, 483)
        Me.lblVersione.Name = "lblVersione"
        Me.lblVersione.Size = New System.Drawing.Size(51, 15)
        Me.lblVersione.TabIndex = 33
        Me.lblVersione.Text = "Versione"
        '
        'SimpleButton30
        '
        Me.SimpleButton30.ImageOptions.Image = CType(resources.GetObject("SimpleButton30.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton30.Location = New System.Drawing.Point(228, 476)
        Me.SimpleButton30.Name = "SimpleButton30"
        Me.SimpleButton30.Size = New System.Drawing.Size(104, 28)
        Me.SimpleButton30.TabIndex = 2
        Me.SimpleButton30.Text = "Login"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.Location = New System.Drawing.Point(338, 476)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(104, 28)
        Me.SimpleButton4.TabIndex = 3
        Me.SimpleButton4.Text = "Annulla"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 123)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(431, 335)
        Me.XtraTabControl1.TabIndex = 207
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.SimpleButton49)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(429, 310)
        Me.XtraTabPage1.Text = "Autenticazione Utente"
        '
        'SimpleButton49
        '
        Me.SimpleButton49.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton49.Appearance.Options.UseFont = True
        Me.SimpleButton49.ImageOptions.Image = CType(resources.GetObject("SimpleButton49.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton49.Location = New System.Drawing.Point(12, 265)
        Me.SimpleButton49.Name = "SimpleButton49"
        Me.SimpleButton49.Size = New System.Drawing.Size(104, 28)
        Me.SimpleButton49.TabIndex = 224
        Me.SimpleButton49.Text = "Info Licenza"
        '
        'txtPasswordUtente
        '
        Me.txtPasswordUtente.EnterMoveNextControl = True
        Me.txtPasswordUtente.Location = New System.Drawing.Point(96, 33)
        Me.txtPasswordUtente.Name = "txtPasswordUtente"
        Me.txtPasswordUtente.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtPasswordUtente.Size = New System.Drawing.Size(324, 20)
        Me.txtPasswordUtente.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "Password"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Nome Utente"
        '
        'txtNomeUtente
        '
        Me.txtNomeUtente.EnterMoveNextControl = True
        Me.txtNomeUtente.Location = New System.Drawing.Point(96, 3)
        Me.txtNomeUtente.Name = "txtNomeUtente"
        Me.txtNomeUtente.Size = New System.Drawing.Size(324, 20)
        Me.txtNomeUtente.TabIndex = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(429, 310)
        Me.XtraTabPage2.Text = "Dati collegamento database"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkCifra)
        Me.GroupBox1.Controls.Add(Me.lblIDCODE)
        Me.GroupBox1.Controls.Add(Me.txtIDCODE)
        Me.GroupBox1.Controls.Add(Me.txtCatalog)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtPassword)
        Me.GroupBox1.Controls.Add(Me.txtUserName)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtDatabaseName)
        Me.GroupBox1.Location = New System.Drawing.Point(25, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(385, 229)
        Me.GroupBox1.TabIndex = 208
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Accesso SQL Server"
        '
        'chkCifra
        '
        Me.chkCifra.Location = New System.Drawing.Point(121, 126)
        Me.chkCifra.Margin = New System.Windows.Forms.Padding(2)
        Me.chkCifra.Name = "chkCifra"
        Me.chkCifra.Properties.Caption = "Connessione Cifrata"
        Me.chkCifra.Size = New System.Drawing.Size(167, 20)
        Me.chkCifra.TabIndex = 49
        '
        'lblIDCODE
        '
        Me.lblIDCODE.AutoSize = True
        Me.lblIDCODE.Location = New System.Drawing.Point(6, 193)
        Me.lblIDCODE.Name = "lblIDCODE"
        Me.lblIDCODE.Size = New System.Drawing.Size(51, 13)
        Me.lblIDCODE.TabIndex = 42
        Me.lblIDCODE.Text = "ID CODE"
        '
        'txtIDCODE
        '
        Me.txtIDCODE.EnterMoveNextControl = True
        Me.txtIDCODE.Location = New System.Drawing.Point(121, 190)
        Me.txtIDCODE.Name = "txtIDCODE"
        Me.txtIDCODE.Size = New System.Drawing.Size(251, 20)
        Me.txtIDCODE.TabIndex = 41
        '
        'txtCatalog
        '
        Me.txtCatalog.EnterMoveNextControl = True
        Me.txtCatalog.Location = New System.Drawing.Point(121, 101)
        Me.txtCatalog.Name = "txtCatalog"
        Me.txtCatalog.Size = New System.Drawing.Size(251, 20)
        Me.txtCatalog.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "Database"
        '
        'txtPassword
        '
        Me.txtPassword.EnterMoveNextControl = True
        Me.txtPassword.Location = New System.Drawing.Point(121, 74)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtPassword.Size = New System.Drawing.Size(251, 20)
        Me.txtPassword.TabIndex = 2
        '
        'txtUserName
        '
        Me.txtUserName.EnterMoveNextControl = True
        Me.txtUserName.Location = New System.Drawing.Point(121, 47)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(251, 20)
        Me.txtUserName.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Password"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Nome Utente"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Database Server"
        '
        'txtDatabaseName
        '
        Me.txtDatabaseName.EnterMoveNextControl = True
        Me.txtDatabaseName.Location = New System.Drawing.Point(121, 21)
        Me.txtDatabaseName.Name = "txtDatabaseName"
        Me.txtDatabaseName.Size = New System.Drawing.Size(251, 20)
        Me.txtDatabaseName.TabIndex = 0
        '
        'frmLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(460, 514)
        Me.ControlBox = False
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.SimpleButton30)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.lblVersione)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "frmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.txtPasswordUtente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNomeUtente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.chkCifra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIDCODE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCatalog.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUserName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatabaseName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents lblVersione As Label
    Friend WithEvents SimpleButton30 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txtCatalog As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As Label
    Friend WithEvents txtPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtUserName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtDatabaseName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPasswordUtente As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtNomeUtente As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton49 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblIDCODE As Label
    Friend WithEvents txtIDCODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkCifra As DevExpress.XtraEditors.CheckEdit
End Class
