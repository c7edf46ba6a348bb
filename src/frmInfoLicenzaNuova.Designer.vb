<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfoLicenzaNuova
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInfoLicenzaNuova))
        Me.lblLicenza = New DevExpress.XtraEditors.LabelControl()
        Me.lblVersione = New DevExpress.XtraEditors.LabelControl()
        Me.labelSoftware = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.chkProfessionista = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCliente = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPianoRisanamento = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCheckList = New DevExpress.XtraEditors.CheckEdit()
        Me.chkQuestionari = New DevExpress.XtraEditors.CheckEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.panelTS = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtGiorni = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDataScadenza = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHWID = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSerialNumber = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOwner = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtLicenza = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIdProfessionista = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIdStudio = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.chkDeveloper = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAmministrazione = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProfessionista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPianoRisanamento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCheckList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkQuestionari.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.panelTS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGiorni.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDataScadenza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHWID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerialNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOwner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.txtLicenza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdProfessionista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdStudio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDeveloper.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAmministrazione.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblLicenza
        '
        Me.lblLicenza.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblLicenza.Appearance.Options.UseFont = True
        Me.lblLicenza.Location = New System.Drawing.Point(143, 160)
        Me.lblLicenza.Name = "lblLicenza"
        Me.lblLicenza.Size = New System.Drawing.Size(41, 15)
        Me.lblLicenza.TabIndex = 245
        Me.lblLicenza.Text = "Licenza"
        '
        'lblVersione
        '
        Me.lblVersione.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.lblVersione.Appearance.Options.UseFont = True
        Me.lblVersione.Location = New System.Drawing.Point(143, 131)
        Me.lblVersione.Name = "lblVersione"
        Me.lblVersione.Size = New System.Drawing.Size(44, 15)
        Me.lblVersione.TabIndex = 244
        Me.lblVersione.Text = "versione"
        '
        'labelSoftware
        '
        Me.labelSoftware.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelSoftware.Appearance.Options.UseFont = True
        Me.labelSoftware.Location = New System.Drawing.Point(7, 126)
        Me.labelSoftware.Name = "labelSoftware"
        Me.labelSoftware.Size = New System.Drawing.Size(39, 21)
        Me.labelSoftware.TabIndex = 243
        Me.labelSoftware.Text = "TalsaTix"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton14.Appearance.Options.UseFont = True
        Me.SimpleButton14.ImageOptions.Image = CType(resources.GetObject("SimpleButton14.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton14.Location = New System.Drawing.Point(5, 487)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(104, 28)
        Me.SimpleButton14.TabIndex = 238
        Me.SimpleButton14.Text = "Elimina"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.talsatix
        Me.PictureBox1.Location = New System.Drawing.Point(129, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(295, 98)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 235
        Me.PictureBox1.TabStop = False
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.Location = New System.Drawing.Point(453, 487)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(104, 28)
        Me.SimpleButton4.TabIndex = 230
        Me.SimpleButton4.Text = "Chiudi"
        '
        'Timer1
        '
        '
        'chkProfessionista
        '
        Me.chkProfessionista.Location = New System.Drawing.Point(6, 172)
        Me.chkProfessionista.Name = "chkProfessionista"
        Me.chkProfessionista.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkProfessionista.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.chkProfessionista.Properties.Appearance.Options.UseFont = True
        Me.chkProfessionista.Properties.Appearance.Options.UseForeColor = True
        Me.chkProfessionista.Properties.Caption = "Professionista"
        Me.chkProfessionista.Size = New System.Drawing.Size(176, 20)
        Me.chkProfessionista.TabIndex = 262
        '
        'chkCliente
        '
        Me.chkCliente.Location = New System.Drawing.Point(6, 150)
        Me.chkCliente.Name = "chkCliente"
        Me.chkCliente.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCliente.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.chkCliente.Properties.Appearance.Options.UseFont = True
        Me.chkCliente.Properties.Appearance.Options.UseForeColor = True
        Me.chkCliente.Properties.Caption = "Cliente"
        Me.chkCliente.Size = New System.Drawing.Size(176, 20)
        Me.chkCliente.TabIndex = 261
        '
        'chkPianoRisanamento
        '
        Me.chkPianoRisanamento.Location = New System.Drawing.Point(189, 193)
        Me.chkPianoRisanamento.Name = "chkPianoRisanamento"
        Me.chkPianoRisanamento.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPianoRisanamento.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.chkPianoRisanamento.Properties.Appearance.Options.UseFont = True
        Me.chkPianoRisanamento.Properties.Appearance.Options.UseForeColor = True
        Me.chkPianoRisanamento.Properties.Caption = "Licenza Piano di Risanamento"
        Me.chkPianoRisanamento.Size = New System.Drawing.Size(265, 20)
        Me.chkPianoRisanamento.TabIndex = 260
        '
        'chkCheckList
        '
        Me.chkCheckList.Location = New System.Drawing.Point(189, 171)
        Me.chkCheckList.Name = "chkCheckList"
        Me.chkCheckList.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCheckList.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.chkCheckList.Properties.Appearance.Options.UseFont = True
        Me.chkCheckList.Properties.Appearance.Options.UseForeColor = True
        Me.chkCheckList.Properties.Caption = "Licenza Check List Strategie di intervento"
        Me.chkCheckList.Size = New System.Drawing.Size(265, 20)
        Me.chkCheckList.TabIndex = 259
        '
        'chkQuestionari
        '
        Me.chkQuestionari.Location = New System.Drawing.Point(189, 150)
        Me.chkQuestionari.Name = "chkQuestionari"
        Me.chkQuestionari.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkQuestionari.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.chkQuestionari.Properties.Appearance.Options.UseFont = True
        Me.chkQuestionari.Properties.Appearance.Options.UseForeColor = True
        Me.chkQuestionari.Properties.Caption = "Licenza Questionari"
        Me.chkQuestionari.Size = New System.Drawing.Size(265, 20)
        Me.chkQuestionari.TabIndex = 258
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 190)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(552, 284)
        Me.XtraTabControl1.TabIndex = 264
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.panelTS)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.txtGiorni)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.txtDataScadenza)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.txtHWID)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.txtSerialNumber)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.txtOwner)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(550, 259)
        Me.XtraTabPage1.Text = "Identificazione Licenza"
        '
        'panelTS
        '
        Me.panelTS.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.panelTS.Location = New System.Drawing.Point(185, 179)
        Me.panelTS.Name = "panelTS"
        Me.panelTS.Size = New System.Drawing.Size(29, 26)
        Me.panelTS.TabIndex = 264
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(6, 190)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(46, 15)
        Me.LabelControl5.TabIndex = 263
        Me.LabelControl5.Text = "TS Mode"
        '
        'txtGiorni
        '
        Me.txtGiorni.EnterMoveNextControl = True
        Me.txtGiorni.Location = New System.Drawing.Point(185, 139)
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
        Me.txtGiorni.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.txtGiorni.Properties.HideSelection = False
        Me.txtGiorni.Properties.ReadOnly = True
        Me.txtGiorni.Size = New System.Drawing.Size(359, 24)
        Me.txtGiorni.TabIndex = 262
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(6, 143)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(122, 15)
        Me.LabelControl4.TabIndex = 261
        Me.LabelControl4.Text = "Giorni di licenza residui"
        '
        'txtDataScadenza
        '
        Me.txtDataScadenza.EnterMoveNextControl = True
        Me.txtDataScadenza.Location = New System.Drawing.Point(185, 109)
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
        Me.txtDataScadenza.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.txtDataScadenza.Properties.HideSelection = False
        Me.txtDataScadenza.Properties.ReadOnly = True
        Me.txtDataScadenza.Size = New System.Drawing.Size(359, 24)
        Me.txtDataScadenza.TabIndex = 260
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(6, 113)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(91, 15)
        Me.LabelControl2.TabIndex = 259
        Me.LabelControl2.Text = "Scadenza Licenza"
        '
        'txtHWID
        '
        Me.txtHWID.EnterMoveNextControl = True
        Me.txtHWID.Location = New System.Drawing.Point(185, 19)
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
        Me.txtHWID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.txtHWID.Properties.HideSelection = False
        Me.txtHWID.Properties.ReadOnly = True
        Me.txtHWID.Size = New System.Drawing.Size(359, 24)
        Me.txtHWID.TabIndex = 258
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(6, 23)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(129, 15)
        Me.LabelControl3.TabIndex = 257
        Me.LabelControl3.Text = "Identificativo Postazione"
        '
        'txtSerialNumber
        '
        Me.txtSerialNumber.EnterMoveNextControl = True
        Me.txtSerialNumber.Location = New System.Drawing.Point(185, 79)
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
        Me.txtSerialNumber.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.txtSerialNumber.Properties.HideSelection = False
        Me.txtSerialNumber.Properties.ReadOnly = True
        Me.txtSerialNumber.Size = New System.Drawing.Size(359, 24)
        Me.txtSerialNumber.TabIndex = 256
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(6, 83)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(86, 15)
        Me.LabelControl1.TabIndex = 255
        Me.LabelControl1.Text = "Numero Licenza"
        '
        'txtOwner
        '
        Me.txtOwner.EnterMoveNextControl = True
        Me.txtOwner.Location = New System.Drawing.Point(185, 49)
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
        Me.txtOwner.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.txtOwner.Properties.HideSelection = False
        Me.txtOwner.Properties.ReadOnly = True
        Me.txtOwner.Size = New System.Drawing.Size(359, 24)
        Me.txtOwner.TabIndex = 254
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(6, 53)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(105, 15)
        Me.LabelControl6.TabIndex = 253
        Me.LabelControl6.Text = "Intestazione Licenza"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.txtLicenza)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage2.Controls.Add(Me.txtIdProfessionista)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage2.Controls.Add(Me.txtIdStudio)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage2.Controls.Add(Me.chkDeveloper)
        Me.XtraTabPage2.Controls.Add(Me.chkAmministrazione)
        Me.XtraTabPage2.Controls.Add(Me.chkQuestionari)
        Me.XtraTabPage2.Controls.Add(Me.chkProfessionista)
        Me.XtraTabPage2.Controls.Add(Me.chkCheckList)
        Me.XtraTabPage2.Controls.Add(Me.chkCliente)
        Me.XtraTabPage2.Controls.Add(Me.chkPianoRisanamento)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(550, 259)
        Me.XtraTabPage2.Text = "Opzioni Attive"
        '
        'txtLicenza
        '
        Me.txtLicenza.EnterMoveNextControl = True
        Me.txtLicenza.Location = New System.Drawing.Point(131, 9)
        Me.txtLicenza.Name = "txtLicenza"
        Me.txtLicenza.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtLicenza.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtLicenza.Properties.Appearance.Options.UseBackColor = True
        Me.txtLicenza.Properties.Appearance.Options.UseFont = True
        Me.txtLicenza.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtLicenza.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtLicenza.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtLicenza.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtLicenza.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtLicenza.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtLicenza.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.txtLicenza.Properties.HideSelection = False
        Me.txtLicenza.Properties.ReadOnly = True
        Me.txtLicenza.Size = New System.Drawing.Size(216, 24)
        Me.txtLicenza.TabIndex = 271
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(9, 13)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(75, 15)
        Me.LabelControl9.TabIndex = 270
        Me.LabelControl9.Text = "TIPO LICENZA"
        '
        'txtIdProfessionista
        '
        Me.txtIdProfessionista.EnterMoveNextControl = True
        Me.txtIdProfessionista.Location = New System.Drawing.Point(131, 69)
        Me.txtIdProfessionista.Name = "txtIdProfessionista"
        Me.txtIdProfessionista.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtIdProfessionista.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtIdProfessionista.Properties.Appearance.Options.UseBackColor = True
        Me.txtIdProfessionista.Properties.Appearance.Options.UseFont = True
        Me.txtIdProfessionista.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtIdProfessionista.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtIdProfessionista.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtIdProfessionista.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtIdProfessionista.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtIdProfessionista.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtIdProfessionista.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.txtIdProfessionista.Properties.HideSelection = False
        Me.txtIdProfessionista.Properties.ReadOnly = True
        Me.txtIdProfessionista.Size = New System.Drawing.Size(216, 24)
        Me.txtIdProfessionista.TabIndex = 269
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(9, 73)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(105, 15)
        Me.LabelControl8.TabIndex = 268
        Me.LabelControl8.Text = "ID PROFESSIONISTA"
        '
        'txtIdStudio
        '
        Me.txtIdStudio.EnterMoveNextControl = True
        Me.txtIdStudio.Location = New System.Drawing.Point(131, 39)
        Me.txtIdStudio.Name = "txtIdStudio"
        Me.txtIdStudio.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtIdStudio.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtIdStudio.Properties.Appearance.Options.UseBackColor = True
        Me.txtIdStudio.Properties.Appearance.Options.UseFont = True
        Me.txtIdStudio.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtIdStudio.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtIdStudio.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.txtIdStudio.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtIdStudio.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtIdStudio.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtIdStudio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.txtIdStudio.Properties.HideSelection = False
        Me.txtIdStudio.Properties.ReadOnly = True
        Me.txtIdStudio.Size = New System.Drawing.Size(216, 24)
        Me.txtIdStudio.TabIndex = 267
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(9, 43)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(54, 15)
        Me.LabelControl7.TabIndex = 266
        Me.LabelControl7.Text = "ID STUDIO"
        '
        'chkDeveloper
        '
        Me.chkDeveloper.Location = New System.Drawing.Point(6, 218)
        Me.chkDeveloper.Name = "chkDeveloper"
        Me.chkDeveloper.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDeveloper.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.chkDeveloper.Properties.Appearance.Options.UseFont = True
        Me.chkDeveloper.Properties.Appearance.Options.UseForeColor = True
        Me.chkDeveloper.Properties.Caption = "Sviluppatore"
        Me.chkDeveloper.Size = New System.Drawing.Size(176, 20)
        Me.chkDeveloper.TabIndex = 265
        '
        'chkAmministrazione
        '
        Me.chkAmministrazione.Location = New System.Drawing.Point(6, 195)
        Me.chkAmministrazione.Name = "chkAmministrazione"
        Me.chkAmministrazione.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAmministrazione.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.chkAmministrazione.Properties.Appearance.Options.UseFont = True
        Me.chkAmministrazione.Properties.Appearance.Options.UseForeColor = True
        Me.chkAmministrazione.Properties.Caption = "Amministrazione"
        Me.chkAmministrazione.Size = New System.Drawing.Size(176, 20)
        Me.chkAmministrazione.TabIndex = 264
        '
        'frmInfoLicenzaNuova
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(562, 527)
        Me.ControlBox = False
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.lblLicenza)
        Me.Controls.Add(Me.lblVersione)
        Me.Controls.Add(Me.labelSoftware)
        Me.Controls.Add(Me.SimpleButton14)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.SimpleButton4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmInfoLicenzaNuova"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Informazioni Licenza"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkProfessionista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPianoRisanamento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCheckList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkQuestionari.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.panelTS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGiorni.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDataScadenza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHWID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSerialNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOwner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.txtLicenza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdProfessionista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdStudio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDeveloper.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAmministrazione.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblLicenza As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVersione As DevExpress.XtraEditors.LabelControl
    Friend WithEvents labelSoftware As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer1 As Timer
    Friend WithEvents chkProfessionista As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCliente As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPianoRisanamento As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCheckList As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkQuestionari As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtGiorni As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDataScadenza As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtHWID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSerialNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOwner As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents chkAmministrazione As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDeveloper As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents panelTS As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIdStudio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLicenza As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIdProfessionista As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
End Class
