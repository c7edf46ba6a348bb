Partial Class frmEditAzienda
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditAzienda))
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.chkAllegatiCloud = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.ButtonTipologia = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtPEC = New DevExpress.XtraEditors.TextEdit()
        Me.txtEMAIL = New DevExpress.XtraEditors.TextEdit()
        Me.txtFAX = New DevExpress.XtraEditors.TextEdit()
        Me.txtTELEFONO = New DevExpress.XtraEditors.TextEdit()
        Me.txtREGIONE = New DevExpress.XtraEditors.TextEdit()
        Me.txtPROVINCIA = New DevExpress.XtraEditors.TextEdit()
        Me.txtCOMUNE = New DevExpress.XtraEditors.TextEdit()
        Me.txtCAP = New DevExpress.XtraEditors.TextEdit()
        Me.txtINDIRIZZO = New DevExpress.XtraEditors.TextEdit()
        Me.txtPARTITA_IVA = New DevExpress.XtraEditors.TextEdit()
        Me.txtCODICE_FISCALE = New DevExpress.XtraEditors.TextEdit()
        Me.txtNATURA_GIURIDICA = New DevExpress.XtraEditors.TextEdit()
        Me.txtDENOMINAZIONE = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtCODICE_ATECO = New DevExpress.XtraEditors.TextEdit()
        Me.txtATTIVITA_PREVALENTE = New DevExpress.XtraEditors.TextEdit()
        Me.txtPOSIZIONE_INAIL = New DevExpress.XtraEditors.TextEdit()
        Me.txtPOSIZIONE_INPS = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.intDIP_CFL = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.intDIP_Apprendisti = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.intDIP_PART = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.intDIP_FULL = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.intDIP_DONNE = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.intDIP_UOMINI = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.intTOT_DIPENDENTI = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.intNumero_Locali = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtLR_CELLULARE = New DevExpress.XtraEditors.TextEdit()
        Me.txtLR_LUOGO_NASCITA = New DevExpress.XtraEditors.TextEdit()
        Me.txtLR_CFISC = New DevExpress.XtraEditors.TextEdit()
        Me.txtLR_NOME = New DevExpress.XtraEditors.TextEdit()
        Me.txtLR_COGNOME = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.dtLR_DATA_NASCITA = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtCS_CELLULARE = New DevExpress.XtraEditors.TextEdit()
        Me.txtCS_LUOGO_NASCITA = New DevExpress.XtraEditors.TextEdit()
        Me.txtCS_CFISC = New DevExpress.XtraEditors.TextEdit()
        Me.txtCS_NOME = New DevExpress.XtraEditors.TextEdit()
        Me.txtCS_COGNOME = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.dtCS_Data_Nascita = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.chkAllegatiCloud.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonTipologia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPEC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEMAIL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFAX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTELEFONO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtREGIONE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPROVINCIA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCOMUNE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCAP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtINDIRIZZO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPARTITA_IVA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCODICE_FISCALE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNATURA_GIURIDICA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDENOMINAZIONE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.txtCODICE_ATECO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtATTIVITA_PREVALENTE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPOSIZIONE_INAIL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPOSIZIONE_INPS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intDIP_CFL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intDIP_Apprendisti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intDIP_PART.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intDIP_FULL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intDIP_DONNE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intDIP_UOMINI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intTOT_DIPENDENTI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.intNumero_Locali.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.txtLR_CELLULARE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLR_LUOGO_NASCITA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLR_CFISC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLR_NOME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLR_COGNOME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtLR_DATA_NASCITA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtLR_DATA_NASCITA.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.txtCS_CELLULARE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCS_LUOGO_NASCITA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCS_CFISC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCS_NOME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCS_COGNOME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCS_Data_Nascita.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCS_Data_Nascita.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 12)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(733, 428)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.chkAllegatiCloud)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl39)
        Me.XtraTabPage1.Controls.Add(Me.ButtonTipologia)
        Me.XtraTabPage1.Controls.Add(Me.txtPEC)
        Me.XtraTabPage1.Controls.Add(Me.txtEMAIL)
        Me.XtraTabPage1.Controls.Add(Me.txtFAX)
        Me.XtraTabPage1.Controls.Add(Me.txtTELEFONO)
        Me.XtraTabPage1.Controls.Add(Me.txtREGIONE)
        Me.XtraTabPage1.Controls.Add(Me.txtPROVINCIA)
        Me.XtraTabPage1.Controls.Add(Me.txtCOMUNE)
        Me.XtraTabPage1.Controls.Add(Me.txtCAP)
        Me.XtraTabPage1.Controls.Add(Me.txtINDIRIZZO)
        Me.XtraTabPage1.Controls.Add(Me.txtPARTITA_IVA)
        Me.XtraTabPage1.Controls.Add(Me.txtCODICE_FISCALE)
        Me.XtraTabPage1.Controls.Add(Me.txtNATURA_GIURIDICA)
        Me.XtraTabPage1.Controls.Add(Me.txtDENOMINAZIONE)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(731, 403)
        Me.XtraTabPage1.Text = "Dati Generali"
        '
        'chkAllegatiCloud
        '
        Me.chkAllegatiCloud.Location = New System.Drawing.Point(130, 361)
        Me.chkAllegatiCloud.Name = "chkAllegatiCloud"
        Me.chkAllegatiCloud.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAllegatiCloud.Properties.Appearance.Options.UseFont = True
        Me.chkAllegatiCloud.Properties.Caption = "Memorizza allegati su CLOUD"
        Me.chkAllegatiCloud.Size = New System.Drawing.Size(213, 21)
        Me.chkAllegatiCloud.TabIndex = 306
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Location = New System.Drawing.Point(19, 327)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(94, 15)
        Me.LabelControl39.TabIndex = 305
        Me.LabelControl39.Text = "Tipologia Azienda"
        '
        'ButtonTipologia
        '
        Me.ButtonTipologia.Location = New System.Drawing.Point(130, 324)
        Me.ButtonTipologia.Name = "ButtonTipologia"
        Me.ButtonTipologia.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTipologia.Properties.Appearance.Options.UseFont = True
        Me.ButtonTipologia.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ButtonTipologia.Properties.AppearanceFocused.Options.UseFont = True
        Me.ButtonTipologia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ButtonTipologia.Properties.ReadOnly = True
        Me.ButtonTipologia.Size = New System.Drawing.Size(369, 22)
        Me.ButtonTipologia.TabIndex = 304
        '
        'txtPEC
        '
        Me.txtPEC.EditValue = ""
        Me.txtPEC.Location = New System.Drawing.Point(130, 288)
        Me.txtPEC.Name = "txtPEC"
        Me.txtPEC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtPEC.Properties.Appearance.Options.UseFont = True
        Me.txtPEC.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPEC.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtPEC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtPEC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtPEC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPEC.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtPEC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPEC.Properties.MaxLength = 100
        Me.txtPEC.Size = New System.Drawing.Size(299, 20)
        Me.txtPEC.TabIndex = 12
        '
        'txtEMAIL
        '
        Me.txtEMAIL.EditValue = ""
        Me.txtEMAIL.Location = New System.Drawing.Point(130, 262)
        Me.txtEMAIL.Name = "txtEMAIL"
        Me.txtEMAIL.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtEMAIL.Properties.Appearance.Options.UseFont = True
        Me.txtEMAIL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEMAIL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtEMAIL.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtEMAIL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtEMAIL.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtEMAIL.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtEMAIL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtEMAIL.Properties.MaxLength = 100
        Me.txtEMAIL.Size = New System.Drawing.Size(299, 20)
        Me.txtEMAIL.TabIndex = 11
        '
        'txtFAX
        '
        Me.txtFAX.EditValue = ""
        Me.txtFAX.Location = New System.Drawing.Point(130, 236)
        Me.txtFAX.Name = "txtFAX"
        Me.txtFAX.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtFAX.Properties.Appearance.Options.UseFont = True
        Me.txtFAX.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFAX.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFAX.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtFAX.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtFAX.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFAX.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFAX.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtFAX.Properties.MaxLength = 100
        Me.txtFAX.Size = New System.Drawing.Size(299, 20)
        Me.txtFAX.TabIndex = 10
        '
        'txtTELEFONO
        '
        Me.txtTELEFONO.EditValue = ""
        Me.txtTELEFONO.Location = New System.Drawing.Point(130, 210)
        Me.txtTELEFONO.Name = "txtTELEFONO"
        Me.txtTELEFONO.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtTELEFONO.Properties.Appearance.Options.UseFont = True
        Me.txtTELEFONO.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTELEFONO.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTELEFONO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtTELEFONO.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtTELEFONO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTELEFONO.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtTELEFONO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTELEFONO.Properties.MaxLength = 100
        Me.txtTELEFONO.Size = New System.Drawing.Size(299, 20)
        Me.txtTELEFONO.TabIndex = 9
        '
        'txtREGIONE
        '
        Me.txtREGIONE.EditValue = ""
        Me.txtREGIONE.Location = New System.Drawing.Point(497, 183)
        Me.txtREGIONE.Name = "txtREGIONE"
        Me.txtREGIONE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtREGIONE.Properties.Appearance.Options.UseFont = True
        Me.txtREGIONE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtREGIONE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtREGIONE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtREGIONE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtREGIONE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtREGIONE.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtREGIONE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtREGIONE.Properties.MaxLength = 100
        Me.txtREGIONE.Size = New System.Drawing.Size(231, 20)
        Me.txtREGIONE.TabIndex = 8
        '
        'txtPROVINCIA
        '
        Me.txtPROVINCIA.EditValue = ""
        Me.txtPROVINCIA.Location = New System.Drawing.Point(130, 183)
        Me.txtPROVINCIA.Name = "txtPROVINCIA"
        Me.txtPROVINCIA.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtPROVINCIA.Properties.Appearance.Options.UseFont = True
        Me.txtPROVINCIA.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPROVINCIA.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtPROVINCIA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtPROVINCIA.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtPROVINCIA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPROVINCIA.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtPROVINCIA.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPROVINCIA.Properties.MaxLength = 100
        Me.txtPROVINCIA.Size = New System.Drawing.Size(299, 20)
        Me.txtPROVINCIA.TabIndex = 7
        '
        'txtCOMUNE
        '
        Me.txtCOMUNE.EditValue = ""
        Me.txtCOMUNE.Location = New System.Drawing.Point(328, 157)
        Me.txtCOMUNE.Name = "txtCOMUNE"
        Me.txtCOMUNE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCOMUNE.Properties.Appearance.Options.UseFont = True
        Me.txtCOMUNE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCOMUNE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtCOMUNE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtCOMUNE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCOMUNE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCOMUNE.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtCOMUNE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCOMUNE.Properties.MaxLength = 100
        Me.txtCOMUNE.Size = New System.Drawing.Size(400, 20)
        Me.txtCOMUNE.TabIndex = 6
        '
        'txtCAP
        '
        Me.txtCAP.EditValue = ""
        Me.txtCAP.Location = New System.Drawing.Point(130, 157)
        Me.txtCAP.Name = "txtCAP"
        Me.txtCAP.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCAP.Properties.Appearance.Options.UseFont = True
        Me.txtCAP.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCAP.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtCAP.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtCAP.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCAP.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCAP.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtCAP.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCAP.Properties.MaxLength = 10
        Me.txtCAP.Size = New System.Drawing.Size(129, 20)
        Me.txtCAP.TabIndex = 5
        '
        'txtINDIRIZZO
        '
        Me.txtINDIRIZZO.EditValue = ""
        Me.txtINDIRIZZO.Location = New System.Drawing.Point(130, 131)
        Me.txtINDIRIZZO.Name = "txtINDIRIZZO"
        Me.txtINDIRIZZO.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtINDIRIZZO.Properties.Appearance.Options.UseFont = True
        Me.txtINDIRIZZO.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtINDIRIZZO.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtINDIRIZZO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtINDIRIZZO.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtINDIRIZZO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtINDIRIZZO.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtINDIRIZZO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtINDIRIZZO.Properties.MaxLength = 100
        Me.txtINDIRIZZO.Size = New System.Drawing.Size(598, 20)
        Me.txtINDIRIZZO.TabIndex = 4
        '
        'txtPARTITA_IVA
        '
        Me.txtPARTITA_IVA.EditValue = ""
        Me.txtPARTITA_IVA.Location = New System.Drawing.Point(130, 105)
        Me.txtPARTITA_IVA.Name = "txtPARTITA_IVA"
        Me.txtPARTITA_IVA.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtPARTITA_IVA.Properties.Appearance.Options.UseFont = True
        Me.txtPARTITA_IVA.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPARTITA_IVA.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtPARTITA_IVA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtPARTITA_IVA.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtPARTITA_IVA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPARTITA_IVA.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtPARTITA_IVA.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPARTITA_IVA.Properties.MaxLength = 11
        Me.txtPARTITA_IVA.Size = New System.Drawing.Size(299, 20)
        Me.txtPARTITA_IVA.TabIndex = 3
        '
        'txtCODICE_FISCALE
        '
        Me.txtCODICE_FISCALE.EditValue = ""
        Me.txtCODICE_FISCALE.Location = New System.Drawing.Point(130, 79)
        Me.txtCODICE_FISCALE.Name = "txtCODICE_FISCALE"
        Me.txtCODICE_FISCALE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCODICE_FISCALE.Properties.Appearance.Options.UseFont = True
        Me.txtCODICE_FISCALE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCODICE_FISCALE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtCODICE_FISCALE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtCODICE_FISCALE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCODICE_FISCALE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCODICE_FISCALE.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtCODICE_FISCALE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCODICE_FISCALE.Properties.MaxLength = 16
        Me.txtCODICE_FISCALE.Size = New System.Drawing.Size(299, 20)
        Me.txtCODICE_FISCALE.TabIndex = 2
        '
        'txtNATURA_GIURIDICA
        '
        Me.txtNATURA_GIURIDICA.EditValue = ""
        Me.txtNATURA_GIURIDICA.Location = New System.Drawing.Point(130, 53)
        Me.txtNATURA_GIURIDICA.Name = "txtNATURA_GIURIDICA"
        Me.txtNATURA_GIURIDICA.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNATURA_GIURIDICA.Properties.Appearance.Options.UseFont = True
        Me.txtNATURA_GIURIDICA.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNATURA_GIURIDICA.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtNATURA_GIURIDICA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtNATURA_GIURIDICA.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtNATURA_GIURIDICA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNATURA_GIURIDICA.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtNATURA_GIURIDICA.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNATURA_GIURIDICA.Properties.MaxLength = 100
        Me.txtNATURA_GIURIDICA.Size = New System.Drawing.Size(598, 20)
        Me.txtNATURA_GIURIDICA.TabIndex = 1
        '
        'txtDENOMINAZIONE
        '
        Me.txtDENOMINAZIONE.EditValue = ""
        Me.txtDENOMINAZIONE.Location = New System.Drawing.Point(130, 27)
        Me.txtDENOMINAZIONE.Name = "txtDENOMINAZIONE"
        Me.txtDENOMINAZIONE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDENOMINAZIONE.Properties.Appearance.Options.UseFont = True
        Me.txtDENOMINAZIONE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDENOMINAZIONE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtDENOMINAZIONE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDENOMINAZIONE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtDENOMINAZIONE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtDENOMINAZIONE.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtDENOMINAZIONE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDENOMINAZIONE.Properties.MaxLength = 200
        Me.txtDENOMINAZIONE.Size = New System.Drawing.Size(598, 20)
        Me.txtDENOMINAZIONE.TabIndex = 0
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(19, 290)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(19, 15)
        Me.LabelControl13.TabIndex = 206
        Me.LabelControl13.Text = "Pec"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(19, 264)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(29, 15)
        Me.LabelControl12.TabIndex = 204
        Me.LabelControl12.Text = "Email"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(19, 238)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(18, 15)
        Me.LabelControl11.TabIndex = 202
        Me.LabelControl11.Text = "Fax"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(19, 212)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(46, 15)
        Me.LabelControl9.TabIndex = 200
        Me.LabelControl9.Text = "Telefono"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(265, 159)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(46, 15)
        Me.LabelControl10.TabIndex = 198
        Me.LabelControl10.Text = "Comune"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(19, 159)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(21, 15)
        Me.LabelControl8.TabIndex = 194
        Me.LabelControl8.Text = "Cap"
        '
        'LabelControl7
        '
        Me.LabelControl7.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(19, 133)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(44, 15)
        Me.LabelControl7.TabIndex = 192
        Me.LabelControl7.Text = "Indirizzo"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(435, 185)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(43, 15)
        Me.LabelControl5.TabIndex = 190
        Me.LabelControl5.Text = "Regione"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(19, 185)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(49, 15)
        Me.LabelControl4.TabIndex = 188
        Me.LabelControl4.Text = "Provincia"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(19, 107)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(55, 15)
        Me.LabelControl3.TabIndex = 186
        Me.LabelControl3.Text = "Partita IVA"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(19, 81)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(75, 15)
        Me.LabelControl2.TabIndex = 184
        Me.LabelControl2.Text = "Codice Fiscale"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(19, 55)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(86, 15)
        Me.LabelControl1.TabIndex = 182
        Me.LabelControl1.Text = "Natura Giuridica"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(19, 29)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(83, 15)
        Me.LabelControl6.TabIndex = 180
        Me.LabelControl6.Text = "Denominazione"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.txtCODICE_ATECO)
        Me.XtraTabPage2.Controls.Add(Me.txtATTIVITA_PREVALENTE)
        Me.XtraTabPage2.Controls.Add(Me.txtPOSIZIONE_INAIL)
        Me.XtraTabPage2.Controls.Add(Me.txtPOSIZIONE_INPS)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl25)
        Me.XtraTabPage2.Controls.Add(Me.intDIP_CFL)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl24)
        Me.XtraTabPage2.Controls.Add(Me.intDIP_Apprendisti)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl23)
        Me.XtraTabPage2.Controls.Add(Me.intDIP_PART)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl22)
        Me.XtraTabPage2.Controls.Add(Me.intDIP_FULL)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl21)
        Me.XtraTabPage2.Controls.Add(Me.intDIP_DONNE)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl20)
        Me.XtraTabPage2.Controls.Add(Me.intDIP_UOMINI)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl19)
        Me.XtraTabPage2.Controls.Add(Me.intTOT_DIPENDENTI)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl18)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl17)
        Me.XtraTabPage2.Controls.Add(Me.intNumero_Locali)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl16)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl14)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(731, 403)
        Me.XtraTabPage2.Text = "Dati amministrativi"
        '
        'txtCODICE_ATECO
        '
        Me.txtCODICE_ATECO.EditValue = ""
        Me.txtCODICE_ATECO.Location = New System.Drawing.Point(156, 133)
        Me.txtCODICE_ATECO.Name = "txtCODICE_ATECO"
        Me.txtCODICE_ATECO.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCODICE_ATECO.Properties.Appearance.Options.UseFont = True
        Me.txtCODICE_ATECO.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCODICE_ATECO.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtCODICE_ATECO.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtCODICE_ATECO.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCODICE_ATECO.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCODICE_ATECO.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtCODICE_ATECO.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCODICE_ATECO.Properties.MaxLength = 100
        Me.txtCODICE_ATECO.Size = New System.Drawing.Size(572, 20)
        Me.txtCODICE_ATECO.TabIndex = 4
        '
        'txtATTIVITA_PREVALENTE
        '
        Me.txtATTIVITA_PREVALENTE.EditValue = ""
        Me.txtATTIVITA_PREVALENTE.Location = New System.Drawing.Point(156, 79)
        Me.txtATTIVITA_PREVALENTE.Name = "txtATTIVITA_PREVALENTE"
        Me.txtATTIVITA_PREVALENTE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtATTIVITA_PREVALENTE.Properties.Appearance.Options.UseFont = True
        Me.txtATTIVITA_PREVALENTE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtATTIVITA_PREVALENTE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtATTIVITA_PREVALENTE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtATTIVITA_PREVALENTE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtATTIVITA_PREVALENTE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtATTIVITA_PREVALENTE.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtATTIVITA_PREVALENTE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtATTIVITA_PREVALENTE.Properties.MaxLength = 100
        Me.txtATTIVITA_PREVALENTE.Size = New System.Drawing.Size(572, 20)
        Me.txtATTIVITA_PREVALENTE.TabIndex = 2
        '
        'txtPOSIZIONE_INAIL
        '
        Me.txtPOSIZIONE_INAIL.EditValue = ""
        Me.txtPOSIZIONE_INAIL.Location = New System.Drawing.Point(156, 53)
        Me.txtPOSIZIONE_INAIL.Name = "txtPOSIZIONE_INAIL"
        Me.txtPOSIZIONE_INAIL.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtPOSIZIONE_INAIL.Properties.Appearance.Options.UseFont = True
        Me.txtPOSIZIONE_INAIL.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPOSIZIONE_INAIL.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtPOSIZIONE_INAIL.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtPOSIZIONE_INAIL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtPOSIZIONE_INAIL.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPOSIZIONE_INAIL.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtPOSIZIONE_INAIL.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPOSIZIONE_INAIL.Properties.MaxLength = 100
        Me.txtPOSIZIONE_INAIL.Size = New System.Drawing.Size(572, 20)
        Me.txtPOSIZIONE_INAIL.TabIndex = 1
        '
        'txtPOSIZIONE_INPS
        '
        Me.txtPOSIZIONE_INPS.EditValue = ""
        Me.txtPOSIZIONE_INPS.Location = New System.Drawing.Point(156, 27)
        Me.txtPOSIZIONE_INPS.Name = "txtPOSIZIONE_INPS"
        Me.txtPOSIZIONE_INPS.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtPOSIZIONE_INPS.Properties.Appearance.Options.UseFont = True
        Me.txtPOSIZIONE_INPS.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPOSIZIONE_INPS.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtPOSIZIONE_INPS.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtPOSIZIONE_INPS.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtPOSIZIONE_INPS.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPOSIZIONE_INPS.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtPOSIZIONE_INPS.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPOSIZIONE_INPS.Properties.MaxLength = 100
        Me.txtPOSIZIONE_INPS.Size = New System.Drawing.Size(572, 20)
        Me.txtPOSIZIONE_INPS.TabIndex = 0
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Location = New System.Drawing.Point(19, 330)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(90, 15)
        Me.LabelControl25.TabIndex = 220
        Me.LabelControl25.Text = "Dipendenti C.F.L."
        '
        'intDIP_CFL
        '
        Me.intDIP_CFL.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intDIP_CFL.Location = New System.Drawing.Point(156, 327)
        Me.intDIP_CFL.Name = "intDIP_CFL"
        Me.intDIP_CFL.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intDIP_CFL.Properties.Appearance.Options.UseFont = True
        Me.intDIP_CFL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.intDIP_CFL.Properties.AppearanceFocused.Options.UseFont = True
        Me.intDIP_CFL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.intDIP_CFL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intDIP_CFL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intDIP_CFL.Properties.IsFloatValue = False
        Me.intDIP_CFL.Properties.MaskSettings.Set("mask", "n0")
        Me.intDIP_CFL.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.intDIP_CFL.Size = New System.Drawing.Size(77, 22)
        Me.intDIP_CFL.TabIndex = 11
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(19, 302)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(120, 15)
        Me.LabelControl24.TabIndex = 218
        Me.LabelControl24.Text = "Dipendenti apprendisti"
        '
        'intDIP_Apprendisti
        '
        Me.intDIP_Apprendisti.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intDIP_Apprendisti.Location = New System.Drawing.Point(156, 299)
        Me.intDIP_Apprendisti.Name = "intDIP_Apprendisti"
        Me.intDIP_Apprendisti.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intDIP_Apprendisti.Properties.Appearance.Options.UseFont = True
        Me.intDIP_Apprendisti.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.intDIP_Apprendisti.Properties.AppearanceFocused.Options.UseFont = True
        Me.intDIP_Apprendisti.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.intDIP_Apprendisti.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intDIP_Apprendisti.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intDIP_Apprendisti.Properties.IsFloatValue = False
        Me.intDIP_Apprendisti.Properties.MaskSettings.Set("mask", "n0")
        Me.intDIP_Apprendisti.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.intDIP_Apprendisti.Size = New System.Drawing.Size(77, 22)
        Me.intDIP_Apprendisti.TabIndex = 10
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(19, 274)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(111, 15)
        Me.LabelControl23.TabIndex = 216
        Me.LabelControl23.Text = "Dipendenti Part Time"
        '
        'intDIP_PART
        '
        Me.intDIP_PART.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intDIP_PART.Location = New System.Drawing.Point(156, 271)
        Me.intDIP_PART.Name = "intDIP_PART"
        Me.intDIP_PART.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intDIP_PART.Properties.Appearance.Options.UseFont = True
        Me.intDIP_PART.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.intDIP_PART.Properties.AppearanceFocused.Options.UseFont = True
        Me.intDIP_PART.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.intDIP_PART.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intDIP_PART.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intDIP_PART.Properties.IsFloatValue = False
        Me.intDIP_PART.Properties.MaskSettings.Set("mask", "n0")
        Me.intDIP_PART.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.intDIP_PART.Size = New System.Drawing.Size(77, 22)
        Me.intDIP_PART.TabIndex = 9
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Location = New System.Drawing.Point(19, 246)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(109, 15)
        Me.LabelControl22.TabIndex = 214
        Me.LabelControl22.Text = "Dipendenti Full Time"
        '
        'intDIP_FULL
        '
        Me.intDIP_FULL.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intDIP_FULL.Location = New System.Drawing.Point(156, 243)
        Me.intDIP_FULL.Name = "intDIP_FULL"
        Me.intDIP_FULL.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intDIP_FULL.Properties.Appearance.Options.UseFont = True
        Me.intDIP_FULL.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.intDIP_FULL.Properties.AppearanceFocused.Options.UseFont = True
        Me.intDIP_FULL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.intDIP_FULL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intDIP_FULL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intDIP_FULL.Properties.IsFloatValue = False
        Me.intDIP_FULL.Properties.MaskSettings.Set("mask", "n0")
        Me.intDIP_FULL.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.intDIP_FULL.Size = New System.Drawing.Size(77, 22)
        Me.intDIP_FULL.TabIndex = 8
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(19, 218)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(95, 15)
        Me.LabelControl21.TabIndex = 212
        Me.LabelControl21.Text = "Dipendenti donne"
        '
        'intDIP_DONNE
        '
        Me.intDIP_DONNE.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intDIP_DONNE.Location = New System.Drawing.Point(156, 215)
        Me.intDIP_DONNE.Name = "intDIP_DONNE"
        Me.intDIP_DONNE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intDIP_DONNE.Properties.Appearance.Options.UseFont = True
        Me.intDIP_DONNE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.intDIP_DONNE.Properties.AppearanceFocused.Options.UseFont = True
        Me.intDIP_DONNE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.intDIP_DONNE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intDIP_DONNE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intDIP_DONNE.Properties.IsFloatValue = False
        Me.intDIP_DONNE.Properties.MaskSettings.Set("mask", "n0")
        Me.intDIP_DONNE.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.intDIP_DONNE.Size = New System.Drawing.Size(77, 22)
        Me.intDIP_DONNE.TabIndex = 7
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(19, 190)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(99, 15)
        Me.LabelControl20.TabIndex = 210
        Me.LabelControl20.Text = "Dipendenti uomini"
        '
        'intDIP_UOMINI
        '
        Me.intDIP_UOMINI.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intDIP_UOMINI.Location = New System.Drawing.Point(156, 187)
        Me.intDIP_UOMINI.Name = "intDIP_UOMINI"
        Me.intDIP_UOMINI.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intDIP_UOMINI.Properties.Appearance.Options.UseFont = True
        Me.intDIP_UOMINI.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.intDIP_UOMINI.Properties.AppearanceFocused.Options.UseFont = True
        Me.intDIP_UOMINI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.intDIP_UOMINI.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intDIP_UOMINI.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intDIP_UOMINI.Properties.IsFloatValue = False
        Me.intDIP_UOMINI.Properties.MaskSettings.Set("mask", "n0")
        Me.intDIP_UOMINI.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.intDIP_UOMINI.Size = New System.Drawing.Size(77, 22)
        Me.intDIP_UOMINI.TabIndex = 6
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(19, 162)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(92, 15)
        Me.LabelControl19.TabIndex = 208
        Me.LabelControl19.Text = "Totale dipendenti"
        '
        'intTOT_DIPENDENTI
        '
        Me.intTOT_DIPENDENTI.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intTOT_DIPENDENTI.Location = New System.Drawing.Point(156, 159)
        Me.intTOT_DIPENDENTI.Name = "intTOT_DIPENDENTI"
        Me.intTOT_DIPENDENTI.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intTOT_DIPENDENTI.Properties.Appearance.Options.UseFont = True
        Me.intTOT_DIPENDENTI.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.intTOT_DIPENDENTI.Properties.AppearanceFocused.Options.UseFont = True
        Me.intTOT_DIPENDENTI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.intTOT_DIPENDENTI.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intTOT_DIPENDENTI.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intTOT_DIPENDENTI.Properties.IsFloatValue = False
        Me.intTOT_DIPENDENTI.Properties.MaskSettings.Set("mask", "n0")
        Me.intTOT_DIPENDENTI.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.intTOT_DIPENDENTI.Size = New System.Drawing.Size(77, 22)
        Me.intTOT_DIPENDENTI.TabIndex = 5
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(19, 135)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(71, 15)
        Me.LabelControl18.TabIndex = 205
        Me.LabelControl18.Text = "Codice Ateco"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(19, 108)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(88, 15)
        Me.LabelControl17.TabIndex = 204
        Me.LabelControl17.Text = "Numero di locali"
        '
        'intNumero_Locali
        '
        Me.intNumero_Locali.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.intNumero_Locali.Location = New System.Drawing.Point(156, 105)
        Me.intNumero_Locali.Name = "intNumero_Locali"
        Me.intNumero_Locali.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.intNumero_Locali.Properties.Appearance.Options.UseFont = True
        Me.intNumero_Locali.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.intNumero_Locali.Properties.AppearanceFocused.Options.UseFont = True
        Me.intNumero_Locali.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.intNumero_Locali.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intNumero_Locali.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.intNumero_Locali.Properties.IsFloatValue = False
        Me.intNumero_Locali.Properties.MaskSettings.Set("mask", "n0")
        Me.intNumero_Locali.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.intNumero_Locali.Size = New System.Drawing.Size(77, 22)
        Me.intNumero_Locali.TabIndex = 3
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(19, 81)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(96, 15)
        Me.LabelControl16.TabIndex = 186
        Me.LabelControl16.Text = "Attività prevalente"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(19, 55)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(75, 15)
        Me.LabelControl15.TabIndex = 184
        Me.LabelControl15.Text = "Posizione Inail"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(19, 29)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(75, 15)
        Me.LabelControl14.TabIndex = 182
        Me.LabelControl14.Text = "Posizione Inps"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.txtLR_CELLULARE)
        Me.XtraTabPage3.Controls.Add(Me.txtLR_LUOGO_NASCITA)
        Me.XtraTabPage3.Controls.Add(Me.txtLR_CFISC)
        Me.XtraTabPage3.Controls.Add(Me.txtLR_NOME)
        Me.XtraTabPage3.Controls.Add(Me.txtLR_COGNOME)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl31)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl30)
        Me.XtraTabPage3.Controls.Add(Me.dtLR_DATA_NASCITA)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl29)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl28)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl27)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl26)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(731, 403)
        Me.XtraTabPage3.Text = "Legale Rappresentante / Titolare"
        '
        'txtLR_CELLULARE
        '
        Me.txtLR_CELLULARE.EditValue = ""
        Me.txtLR_CELLULARE.Location = New System.Drawing.Point(156, 159)
        Me.txtLR_CELLULARE.Name = "txtLR_CELLULARE"
        Me.txtLR_CELLULARE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtLR_CELLULARE.Properties.Appearance.Options.UseFont = True
        Me.txtLR_CELLULARE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLR_CELLULARE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtLR_CELLULARE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtLR_CELLULARE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtLR_CELLULARE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtLR_CELLULARE.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtLR_CELLULARE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtLR_CELLULARE.Properties.MaxLength = 100
        Me.txtLR_CELLULARE.Size = New System.Drawing.Size(572, 20)
        Me.txtLR_CELLULARE.TabIndex = 5
        '
        'txtLR_LUOGO_NASCITA
        '
        Me.txtLR_LUOGO_NASCITA.EditValue = ""
        Me.txtLR_LUOGO_NASCITA.Location = New System.Drawing.Point(156, 105)
        Me.txtLR_LUOGO_NASCITA.Name = "txtLR_LUOGO_NASCITA"
        Me.txtLR_LUOGO_NASCITA.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtLR_LUOGO_NASCITA.Properties.Appearance.Options.UseFont = True
        Me.txtLR_LUOGO_NASCITA.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLR_LUOGO_NASCITA.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtLR_LUOGO_NASCITA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtLR_LUOGO_NASCITA.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtLR_LUOGO_NASCITA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtLR_LUOGO_NASCITA.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtLR_LUOGO_NASCITA.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtLR_LUOGO_NASCITA.Properties.MaxLength = 100
        Me.txtLR_LUOGO_NASCITA.Size = New System.Drawing.Size(572, 20)
        Me.txtLR_LUOGO_NASCITA.TabIndex = 3
        '
        'txtLR_CFISC
        '
        Me.txtLR_CFISC.EditValue = ""
        Me.txtLR_CFISC.Location = New System.Drawing.Point(156, 79)
        Me.txtLR_CFISC.Name = "txtLR_CFISC"
        Me.txtLR_CFISC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtLR_CFISC.Properties.Appearance.Options.UseFont = True
        Me.txtLR_CFISC.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLR_CFISC.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtLR_CFISC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtLR_CFISC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtLR_CFISC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtLR_CFISC.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtLR_CFISC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtLR_CFISC.Properties.MaxLength = 16
        Me.txtLR_CFISC.Size = New System.Drawing.Size(241, 20)
        Me.txtLR_CFISC.TabIndex = 2
        '
        'txtLR_NOME
        '
        Me.txtLR_NOME.EditValue = ""
        Me.txtLR_NOME.Location = New System.Drawing.Point(156, 53)
        Me.txtLR_NOME.Name = "txtLR_NOME"
        Me.txtLR_NOME.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtLR_NOME.Properties.Appearance.Options.UseFont = True
        Me.txtLR_NOME.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLR_NOME.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtLR_NOME.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtLR_NOME.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtLR_NOME.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtLR_NOME.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtLR_NOME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtLR_NOME.Properties.MaxLength = 100
        Me.txtLR_NOME.Size = New System.Drawing.Size(572, 20)
        Me.txtLR_NOME.TabIndex = 1
        '
        'txtLR_COGNOME
        '
        Me.txtLR_COGNOME.EditValue = ""
        Me.txtLR_COGNOME.Location = New System.Drawing.Point(156, 27)
        Me.txtLR_COGNOME.Name = "txtLR_COGNOME"
        Me.txtLR_COGNOME.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtLR_COGNOME.Properties.Appearance.Options.UseFont = True
        Me.txtLR_COGNOME.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLR_COGNOME.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtLR_COGNOME.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtLR_COGNOME.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtLR_COGNOME.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtLR_COGNOME.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtLR_COGNOME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtLR_COGNOME.Properties.MaxLength = 100
        Me.txtLR_COGNOME.Size = New System.Drawing.Size(572, 20)
        Me.txtLR_COGNOME.TabIndex = 0
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Location = New System.Drawing.Point(19, 161)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(46, 15)
        Me.LabelControl31.TabIndex = 198
        Me.LabelControl31.Text = "Cellulare"
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Location = New System.Drawing.Point(19, 134)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(77, 15)
        Me.LabelControl30.TabIndex = 197
        Me.LabelControl30.Text = "Data di nascita"
        '
        'dtLR_DATA_NASCITA
        '
        Me.dtLR_DATA_NASCITA.EditValue = New Date(2013, 2, 18, 0, 0, 0, 0)
        Me.dtLR_DATA_NASCITA.EnterMoveNextControl = True
        Me.dtLR_DATA_NASCITA.Location = New System.Drawing.Point(156, 131)
        Me.dtLR_DATA_NASCITA.Name = "dtLR_DATA_NASCITA"
        Me.dtLR_DATA_NASCITA.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtLR_DATA_NASCITA.Properties.Appearance.Options.UseFont = True
        Me.dtLR_DATA_NASCITA.Properties.Appearance.Options.UseTextOptions = True
        Me.dtLR_DATA_NASCITA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dtLR_DATA_NASCITA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtLR_DATA_NASCITA.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.dtLR_DATA_NASCITA.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.dtLR_DATA_NASCITA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtLR_DATA_NASCITA.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtLR_DATA_NASCITA.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.dtLR_DATA_NASCITA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtLR_DATA_NASCITA.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtLR_DATA_NASCITA.Size = New System.Drawing.Size(103, 22)
        Me.dtLR_DATA_NASCITA.TabIndex = 4
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Location = New System.Drawing.Point(19, 107)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(87, 15)
        Me.LabelControl29.TabIndex = 188
        Me.LabelControl29.Text = "Luogo di nascita"
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Location = New System.Drawing.Point(19, 81)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(75, 15)
        Me.LabelControl28.TabIndex = 186
        Me.LabelControl28.Text = "Codice Fiscale"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Location = New System.Drawing.Point(19, 55)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(33, 15)
        Me.LabelControl27.TabIndex = 184
        Me.LabelControl27.Text = "Nome"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Location = New System.Drawing.Point(19, 29)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(53, 15)
        Me.LabelControl26.TabIndex = 182
        Me.LabelControl26.Text = "Cognome"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.txtCS_CELLULARE)
        Me.XtraTabPage4.Controls.Add(Me.txtCS_LUOGO_NASCITA)
        Me.XtraTabPage4.Controls.Add(Me.txtCS_CFISC)
        Me.XtraTabPage4.Controls.Add(Me.txtCS_NOME)
        Me.XtraTabPage4.Controls.Add(Me.txtCS_COGNOME)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl38)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl32)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl33)
        Me.XtraTabPage4.Controls.Add(Me.dtCS_Data_Nascita)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl34)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl35)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl36)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl37)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(731, 403)
        Me.XtraTabPage4.Text = "Presidente Collegio Sindacale / Revisore"
        '
        'txtCS_CELLULARE
        '
        Me.txtCS_CELLULARE.EditValue = ""
        Me.txtCS_CELLULARE.Location = New System.Drawing.Point(156, 159)
        Me.txtCS_CELLULARE.Name = "txtCS_CELLULARE"
        Me.txtCS_CELLULARE.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCS_CELLULARE.Properties.Appearance.Options.UseFont = True
        Me.txtCS_CELLULARE.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCS_CELLULARE.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtCS_CELLULARE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtCS_CELLULARE.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCS_CELLULARE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCS_CELLULARE.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtCS_CELLULARE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCS_CELLULARE.Properties.MaxLength = 100
        Me.txtCS_CELLULARE.Size = New System.Drawing.Size(572, 20)
        Me.txtCS_CELLULARE.TabIndex = 5
        '
        'txtCS_LUOGO_NASCITA
        '
        Me.txtCS_LUOGO_NASCITA.EditValue = ""
        Me.txtCS_LUOGO_NASCITA.Location = New System.Drawing.Point(156, 105)
        Me.txtCS_LUOGO_NASCITA.Name = "txtCS_LUOGO_NASCITA"
        Me.txtCS_LUOGO_NASCITA.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCS_LUOGO_NASCITA.Properties.Appearance.Options.UseFont = True
        Me.txtCS_LUOGO_NASCITA.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCS_LUOGO_NASCITA.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtCS_LUOGO_NASCITA.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtCS_LUOGO_NASCITA.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCS_LUOGO_NASCITA.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCS_LUOGO_NASCITA.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtCS_LUOGO_NASCITA.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCS_LUOGO_NASCITA.Properties.MaxLength = 100
        Me.txtCS_LUOGO_NASCITA.Size = New System.Drawing.Size(572, 20)
        Me.txtCS_LUOGO_NASCITA.TabIndex = 3
        '
        'txtCS_CFISC
        '
        Me.txtCS_CFISC.EditValue = ""
        Me.txtCS_CFISC.Location = New System.Drawing.Point(156, 79)
        Me.txtCS_CFISC.Name = "txtCS_CFISC"
        Me.txtCS_CFISC.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCS_CFISC.Properties.Appearance.Options.UseFont = True
        Me.txtCS_CFISC.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCS_CFISC.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtCS_CFISC.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtCS_CFISC.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCS_CFISC.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCS_CFISC.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtCS_CFISC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCS_CFISC.Properties.MaxLength = 16
        Me.txtCS_CFISC.Size = New System.Drawing.Size(241, 20)
        Me.txtCS_CFISC.TabIndex = 2
        '
        'txtCS_NOME
        '
        Me.txtCS_NOME.EditValue = ""
        Me.txtCS_NOME.Location = New System.Drawing.Point(156, 53)
        Me.txtCS_NOME.Name = "txtCS_NOME"
        Me.txtCS_NOME.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCS_NOME.Properties.Appearance.Options.UseFont = True
        Me.txtCS_NOME.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCS_NOME.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtCS_NOME.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtCS_NOME.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCS_NOME.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCS_NOME.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtCS_NOME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCS_NOME.Properties.MaxLength = 100
        Me.txtCS_NOME.Size = New System.Drawing.Size(572, 20)
        Me.txtCS_NOME.TabIndex = 1
        '
        'txtCS_COGNOME
        '
        Me.txtCS_COGNOME.EditValue = ""
        Me.txtCS_COGNOME.Location = New System.Drawing.Point(156, 27)
        Me.txtCS_COGNOME.Name = "txtCS_COGNOME"
        Me.txtCS_COGNOME.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCS_COGNOME.Properties.Appearance.Options.UseFont = True
        Me.txtCS_COGNOME.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCS_COGNOME.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtCS_COGNOME.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtCS_COGNOME.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.txtCS_COGNOME.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtCS_COGNOME.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtCS_COGNOME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCS_COGNOME.Properties.MaxLength = 100
        Me.txtCS_COGNOME.Size = New System.Drawing.Size(572, 20)
        Me.txtCS_COGNOME.TabIndex = 0
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Location = New System.Drawing.Point(19, 55)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(33, 15)
        Me.LabelControl38.TabIndex = 212
        Me.LabelControl38.Text = "Nome"
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Location = New System.Drawing.Point(19, 161)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(46, 15)
        Me.LabelControl32.TabIndex = 210
        Me.LabelControl32.Text = "Cellulare"
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Location = New System.Drawing.Point(19, 134)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(77, 15)
        Me.LabelControl33.TabIndex = 209
        Me.LabelControl33.Text = "Data di nascita"
        '
        'dtCS_Data_Nascita
        '
        Me.dtCS_Data_Nascita.EditValue = New Date(2013, 2, 18, 0, 0, 0, 0)
        Me.dtCS_Data_Nascita.EnterMoveNextControl = True
        Me.dtCS_Data_Nascita.Location = New System.Drawing.Point(156, 131)
        Me.dtCS_Data_Nascita.Name = "dtCS_Data_Nascita"
        Me.dtCS_Data_Nascita.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtCS_Data_Nascita.Properties.Appearance.Options.UseFont = True
        Me.dtCS_Data_Nascita.Properties.Appearance.Options.UseTextOptions = True
        Me.dtCS_Data_Nascita.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dtCS_Data_Nascita.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtCS_Data_Nascita.Properties.AppearanceFocused.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.dtCS_Data_Nascita.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.Black
        Me.dtCS_Data_Nascita.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.dtCS_Data_Nascita.Properties.AppearanceFocused.Options.UseFont = True
        Me.dtCS_Data_Nascita.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.dtCS_Data_Nascita.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtCS_Data_Nascita.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtCS_Data_Nascita.Size = New System.Drawing.Size(103, 22)
        Me.dtCS_Data_Nascita.TabIndex = 4
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Location = New System.Drawing.Point(19, 107)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(87, 15)
        Me.LabelControl34.TabIndex = 206
        Me.LabelControl34.Text = "Luogo di nascita"
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Location = New System.Drawing.Point(19, 81)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(75, 15)
        Me.LabelControl35.TabIndex = 204
        Me.LabelControl35.Text = "Codice Fiscale"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Location = New System.Drawing.Point(21, 84)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(33, 15)
        Me.LabelControl36.TabIndex = 202
        Me.LabelControl36.Text = "Nome"
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Location = New System.Drawing.Point(19, 29)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(53, 15)
        Me.LabelControl37.TabIndex = 200
        Me.LabelControl37.Text = "Cognome"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton7.Location = New System.Drawing.Point(702, 446)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton7.TabIndex = 257
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.ImageOptions.SvgImage = CType(resources.GetObject("SimpleButton8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.SimpleButton8.Location = New System.Drawing.Point(657, 446)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(39, 40)
        Me.SimpleButton8.TabIndex = 256
        Me.SimpleButton8.ToolTip = "Sposta giù"
        '
        'frmEditAzienda
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(759, 498)
        Me.ControlBox = False
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.SimpleButton8)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEditAzienda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dati Azienda"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.chkAllegatiCloud.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonTipologia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPEC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEMAIL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFAX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTELEFONO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtREGIONE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPROVINCIA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCOMUNE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCAP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtINDIRIZZO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPARTITA_IVA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCODICE_FISCALE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNATURA_GIURIDICA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDENOMINAZIONE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.txtCODICE_ATECO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtATTIVITA_PREVALENTE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPOSIZIONE_INAIL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPOSIZIONE_INPS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intDIP_CFL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intDIP_Apprendisti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intDIP_PART.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intDIP_FULL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intDIP_DONNE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intDIP_UOMINI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intTOT_DIPENDENTI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.intNumero_Locali.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.txtLR_CELLULARE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLR_LUOGO_NASCITA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLR_CFISC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLR_NOME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLR_COGNOME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtLR_DATA_NASCITA.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtLR_DATA_NASCITA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        CType(Me.txtCS_CELLULARE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCS_LUOGO_NASCITA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCS_CFISC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCS_NOME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCS_COGNOME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCS_Data_Nascita.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCS_Data_Nascita.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
