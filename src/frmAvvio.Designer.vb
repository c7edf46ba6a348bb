<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAvvio
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer = Nothing

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAvvio))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.ribbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.lblTipoLicenza = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.ButtonGestioneDebito = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSelezionaFascicolo = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.ButtonUtenti = New DevExpress.XtraBars.BarButtonItem()
        Me.bAziSelezionaFascicolo = New DevExpress.XtraBars.BarButtonItem()
        Me.lblAziendaEtichettaFascicolo = New DevExpress.XtraBars.BarStaticItem()
        Me.ButtonEditFascicolo = New DevExpress.XtraBars.BarButtonItem()
        Me.ButtonQuestionari = New DevExpress.XtraBars.BarButtonItem()
        Me.ButtonAnalisiDebito = New DevExpress.XtraBars.BarButtonItem()
        Me.buttonAggiornamento = New DevExpress.XtraBars.BarButtonItem()
        Me.ButtonFascicolo = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.ButtonSegnaliCrisi = New DevExpress.XtraBars.BarButtonItem()
        Me.ButtonCheckList = New DevExpress.XtraBars.BarButtonItem()
        Me.ButtonPianoRisanamento = New DevExpress.XtraBars.BarButtonItem()
        Me.ButtonElencoClienti = New DevExpress.XtraBars.BarButtonItem()
        Me.ButtonAssegnaLavori = New DevExpress.XtraBars.BarButtonItem()
        Me.ButtonElencoProfessionisti = New DevExpress.XtraBars.BarButtonItem()
        Me.ButtonAttivitaClienti = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.ButtonLicenze = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.ButtonGestionePackages = New DevExpress.XtraBars.BarButtonItem()
        Me.ribbonGestioneFascicolo = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonDatiAziendali = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonSelezioneFascicolo = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonFascicolo = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonProfessionisti = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.ribbonAmministrazione = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.AmmRibbonAziende = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.AmmRibbonInterventi = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.AmmRibbonGestioneFascicolo = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonSviluppatore = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BarButtonItem7 = New DevExpress.XtraBars.BarButtonItem()
        Me.SplashScreenManager2 = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(Global.TALVOVEX.WaitForm2), True, True)
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.ribbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ribbonControl1
        '
        '
        '
        '
        Me.ribbonControl1.ExpandCollapseItem.Id = 0
        Me.ribbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ribbonControl1.ExpandCollapseItem, Me.lblTipoLicenza, Me.BarButtonItem1, Me.ButtonGestioneDebito, Me.BarSelezionaFascicolo, Me.BarButtonItem4, Me.BarButtonItem5, Me.ButtonUtenti, Me.bAziSelezionaFascicolo, Me.lblAziendaEtichettaFascicolo, Me.ButtonEditFascicolo, Me.ButtonQuestionari, Me.ButtonAnalisiDebito, Me.buttonAggiornamento, Me.ButtonFascicolo, Me.BarButtonItem8, Me.ButtonSegnaliCrisi, Me.ButtonCheckList, Me.ButtonPianoRisanamento, Me.ButtonElencoClienti, Me.ButtonAssegnaLavori, Me.ButtonElencoProfessionisti, Me.ButtonAttivitaClienti, Me.BarButtonItem12, Me.BarButtonItem14, Me.ButtonLicenze, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem6, Me.ButtonGestionePackages})
        Me.ribbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.ribbonControl1.MaxItemId = 34
        Me.ribbonControl1.Name = "ribbonControl1"
        Me.ribbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.ribbonGestioneFascicolo, Me.ribbonProfessionisti, Me.ribbonAmministrazione})
        Me.ribbonControl1.Size = New System.Drawing.Size(1290, 158)
        Me.ribbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'lblTipoLicenza
        '
        Me.lblTipoLicenza.Caption = "Tipo Licenza"
        Me.lblTipoLicenza.Id = 1
        Me.lblTipoLicenza.Name = "lblTipoLicenza"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Nuovo Fascicolo"
        Me.BarButtonItem1.Id = 2
        Me.BarButtonItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'ButtonGestioneDebito
        '
        Me.ButtonGestioneDebito.Caption = "Gestione del Debito"
        Me.ButtonGestioneDebito.Id = 3
        Me.ButtonGestioneDebito.ImageOptions.SvgImage = CType(resources.GetObject("ButtonGestioneDebito.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonGestioneDebito.Name = "ButtonGestioneDebito"
        '
        'BarSelezionaFascicolo
        '
        Me.BarSelezionaFascicolo.Caption = "Seleziona Fascicolo"
        Me.BarSelezionaFascicolo.Id = 4
        Me.BarSelezionaFascicolo.ImageOptions.SvgImage = CType(resources.GetObject("BarSelezionaFascicolo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarSelezionaFascicolo.Name = "BarSelezionaFascicolo"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Carica Fascicolo Attivo"
        Me.BarButtonItem4.Id = 5
        Me.BarButtonItem4.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem4.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Dati Aziendali"
        Me.BarButtonItem5.Id = 6
        Me.BarButtonItem5.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem5.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'ButtonUtenti
        '
        Me.ButtonUtenti.Caption = "Gestione Utenti"
        Me.ButtonUtenti.Id = 7
        Me.ButtonUtenti.ImageOptions.SvgImage = CType(resources.GetObject("ButtonUtenti.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonUtenti.Name = "ButtonUtenti"
        Me.ButtonUtenti.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'bAziSelezionaFascicolo
        '
        Me.bAziSelezionaFascicolo.Caption = "Seleziona Versione Fascicolo"
        Me.bAziSelezionaFascicolo.Id = 8
        Me.bAziSelezionaFascicolo.ImageOptions.SvgImage = CType(resources.GetObject("bAziSelezionaFascicolo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.bAziSelezionaFascicolo.Name = "bAziSelezionaFascicolo"
        '
        'lblAziendaEtichettaFascicolo
        '
        Me.lblAziendaEtichettaFascicolo.Id = 9
        Me.lblAziendaEtichettaFascicolo.Name = "lblAziendaEtichettaFascicolo"
        '
        'ButtonEditFascicolo
        '
        Me.ButtonEditFascicolo.Caption = "Editor Fascicolo"
        Me.ButtonEditFascicolo.Enabled = False
        Me.ButtonEditFascicolo.Id = 10
        Me.ButtonEditFascicolo.ImageOptions.SvgImage = CType(resources.GetObject("ButtonEditFascicolo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonEditFascicolo.Name = "ButtonEditFascicolo"
        '
        'ButtonQuestionari
        '
        Me.ButtonQuestionari.Caption = "Questionari"
        Me.ButtonQuestionari.Id = 11
        Me.ButtonQuestionari.ImageOptions.SvgImage = CType(resources.GetObject("ButtonQuestionari.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonQuestionari.Name = "ButtonQuestionari"
        '
        'ButtonAnalisiDebito
        '
        Me.ButtonAnalisiDebito.Caption = "Analisi del debito"
        Me.ButtonAnalisiDebito.Id = 12
        Me.ButtonAnalisiDebito.ImageOptions.SvgImage = CType(resources.GetObject("ButtonAnalisiDebito.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonAnalisiDebito.Name = "ButtonAnalisiDebito"
        '
        'buttonAggiornamento
        '
        Me.buttonAggiornamento.Caption = "Upload Aggiornamento"
        Me.buttonAggiornamento.Id = 14
        Me.buttonAggiornamento.ImageOptions.SvgImage = CType(resources.GetObject("buttonAggiornamento.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.buttonAggiornamento.Name = "buttonAggiornamento"
        '
        'ButtonFascicolo
        '
        Me.ButtonFascicolo.Caption = "Fascicolo"
        Me.ButtonFascicolo.Id = 15
        Me.ButtonFascicolo.ImageOptions.SvgImage = CType(resources.GetObject("ButtonFascicolo.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonFascicolo.Name = "ButtonFascicolo"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "Gestione Modelli"
        Me.BarButtonItem8.Id = 16
        Me.BarButtonItem8.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem8.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'ButtonSegnaliCrisi
        '
        Me.ButtonSegnaliCrisi.Caption = "Segnali di Crisi"
        Me.ButtonSegnaliCrisi.Id = 17
        Me.ButtonSegnaliCrisi.ImageOptions.SvgImage = CType(resources.GetObject("ButtonSegnaliCrisi.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonSegnaliCrisi.Name = "ButtonSegnaliCrisi"
        '
        'ButtonCheckList
        '
        Me.ButtonCheckList.Caption = "Check List Strategie di Intervento"
        Me.ButtonCheckList.Id = 18
        Me.ButtonCheckList.ImageOptions.SvgImage = CType(resources.GetObject("ButtonCheckList.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonCheckList.Name = "ButtonCheckList"
        '
        'ButtonPianoRisanamento
        '
        Me.ButtonPianoRisanamento.Caption = "Piano di Risanamento"
        Me.ButtonPianoRisanamento.Enabled = False
        Me.ButtonPianoRisanamento.Id = 19
        Me.ButtonPianoRisanamento.ImageOptions.SvgImage = CType(resources.GetObject("ButtonPianoRisanamento.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonPianoRisanamento.Name = "ButtonPianoRisanamento"
        '
        'ButtonElencoClienti
        '
        Me.ButtonElencoClienti.Caption = "Elenco Clienti"
        Me.ButtonElencoClienti.Id = 20
        Me.ButtonElencoClienti.ImageOptions.SvgImage = CType(resources.GetObject("ButtonElencoClienti.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonElencoClienti.Name = "ButtonElencoClienti"
        '
        'ButtonAssegnaLavori
        '
        Me.ButtonAssegnaLavori.Caption = "Assegna Interventi"
        Me.ButtonAssegnaLavori.Id = 22
        Me.ButtonAssegnaLavori.ImageOptions.SvgImage = CType(resources.GetObject("ButtonAssegnaLavori.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonAssegnaLavori.Name = "ButtonAssegnaLavori"
        '
        'ButtonElencoProfessionisti
        '
        Me.ButtonElencoProfessionisti.Caption = "Elenco Professionisti"
        Me.ButtonElencoProfessionisti.Id = 23
        Me.ButtonElencoProfessionisti.ImageOptions.SvgImage = CType(resources.GetObject("ButtonElencoProfessionisti.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonElencoProfessionisti.Name = "ButtonElencoProfessionisti"
        '
        'ButtonAttivitaClienti
        '
        Me.ButtonAttivitaClienti.Caption = "Attività Clienti"
        Me.ButtonAttivitaClienti.Id = 24
        Me.ButtonAttivitaClienti.ImageOptions.SvgImage = CType(resources.GetObject("ButtonAttivitaClienti.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonAttivitaClienti.Name = "ButtonAttivitaClienti"
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Elenco Interventi"
        Me.BarButtonItem12.Id = 25
        Me.BarButtonItem12.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem12.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem12.Name = "BarButtonItem12"
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "Elenco Interventi"
        Me.BarButtonItem14.Id = 26
        Me.BarButtonItem14.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem14.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem14.Name = "BarButtonItem14"
        '
        'ButtonLicenze
        '
        Me.ButtonLicenze.Caption = "Licenze"
        Me.ButtonLicenze.Id = 27
        Me.ButtonLicenze.ImageOptions.SvgImage = CType(resources.GetObject("ButtonLicenze.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonLicenze.Name = "ButtonLicenze"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Contabilità"
        Me.BarButtonItem2.Id = 30
        Me.BarButtonItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        ToolTipItem1.Text = "Apri cartella modelli contabilità Clienti Fornitori"
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.BarButtonItem2.SuperTip = SuperToolTip1
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Controllo di Gestione"
        Me.BarButtonItem3.Id = 31
        Me.BarButtonItem3.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem3.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem3.Name = "BarButtonItem3"
        ToolTipItem2.Text = "Apri cartella modelli controllo di gestione"
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.BarButtonItem3.SuperTip = SuperToolTip2
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "Controllo di Gesione Light"
        Me.BarButtonItem6.Id = 32
        Me.BarButtonItem6.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem6.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        ToolTipItem3.Text = "Apri cartella modelli Controllo di Gestione light"
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.BarButtonItem6.SuperTip = SuperToolTip3
        '
        'ButtonGestionePackages
        '
        Me.ButtonGestionePackages.Caption = "Gestione Packages"
        Me.ButtonGestionePackages.Id = 33
        Me.ButtonGestionePackages.ImageOptions.SvgImage = CType(resources.GetObject("ButtonGestionePackages.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.ButtonGestionePackages.Name = "ButtonGestionePackages"
        '
        'ribbonGestioneFascicolo
        '
        Me.ribbonGestioneFascicolo.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonDatiAziendali, Me.ribbonSelezioneFascicolo, Me.RibbonFascicolo})
        Me.ribbonGestioneFascicolo.Name = "ribbonGestioneFascicolo"
        Me.ribbonGestioneFascicolo.Text = "Gestione Fascicolo Aziendale"
        Me.ribbonGestioneFascicolo.Visible = False
        '
        'RibbonDatiAziendali
        '
        Me.RibbonDatiAziendali.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonDatiAziendali.ItemLinks.Add(Me.ButtonUtenti)
        Me.RibbonDatiAziendali.Name = "RibbonDatiAziendali"
        '
        'ribbonSelezioneFascicolo
        '
        Me.ribbonSelezioneFascicolo.ItemLinks.Add(Me.BarButtonItem1)
        Me.ribbonSelezioneFascicolo.ItemLinks.Add(Me.BarButtonItem4)
        Me.ribbonSelezioneFascicolo.ItemLinks.Add(Me.BarSelezionaFascicolo)
        Me.ribbonSelezioneFascicolo.Name = "ribbonSelezioneFascicolo"
        '
        'RibbonFascicolo
        '
        Me.RibbonFascicolo.Enabled = False
        Me.RibbonFascicolo.ItemLinks.Add(Me.ButtonFascicolo)
        Me.RibbonFascicolo.ItemLinks.Add(Me.ButtonAnalisiDebito)
        Me.RibbonFascicolo.ItemLinks.Add(Me.ButtonGestioneDebito)
        Me.RibbonFascicolo.ItemLinks.Add(Me.ButtonSegnaliCrisi)
        Me.RibbonFascicolo.ItemLinks.Add(Me.ButtonQuestionari)
        Me.RibbonFascicolo.ItemLinks.Add(Me.ButtonCheckList)
        Me.RibbonFascicolo.ItemLinks.Add(Me.ButtonPianoRisanamento)
        Me.RibbonFascicolo.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonFascicolo.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonFascicolo.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonFascicolo.Name = "RibbonFascicolo"
        Me.RibbonFascicolo.Text = "Edit Fascicolo"
        '
        'ribbonProfessionisti
        '
        Me.ribbonProfessionisti.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3})
        Me.ribbonProfessionisti.Name = "ribbonProfessionisti"
        Me.ribbonProfessionisti.Text = "Professionisti"
        Me.ribbonProfessionisti.Visible = False
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.AllowTextClipping = False
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Interventi"
        '
        'ribbonAmministrazione
        '
        Me.ribbonAmministrazione.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.AmmRibbonAziende, Me.AmmRibbonInterventi, Me.AmmRibbonGestioneFascicolo, Me.RibbonSviluppatore})
        Me.ribbonAmministrazione.Name = "ribbonAmministrazione"
        Me.ribbonAmministrazione.Text = "Amministrazione"
        Me.ribbonAmministrazione.Visible = False
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.lblAziendaEtichettaFascicolo)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        '
        'AmmRibbonAziende
        '
        Me.AmmRibbonAziende.AllowTextClipping = False
        Me.AmmRibbonAziende.ItemLinks.Add(Me.ButtonElencoClienti)
        Me.AmmRibbonAziende.ItemLinks.Add(Me.ButtonAttivitaClienti)
        Me.AmmRibbonAziende.Name = "AmmRibbonAziende"
        Me.AmmRibbonAziende.Text = "Gestione Clienti"
        '
        'AmmRibbonInterventi
        '
        Me.AmmRibbonInterventi.AllowTextClipping = False
        Me.AmmRibbonInterventi.ItemLinks.Add(Me.ButtonElencoProfessionisti)
        Me.AmmRibbonInterventi.ItemLinks.Add(Me.ButtonAssegnaLavori)
        Me.AmmRibbonInterventi.ItemLinks.Add(Me.BarButtonItem12)
        Me.AmmRibbonInterventi.Name = "AmmRibbonInterventi"
        Me.AmmRibbonInterventi.Text = "Attività su Fascicoli Clienti"
        '
        'AmmRibbonGestioneFascicolo
        '
        Me.AmmRibbonGestioneFascicolo.ItemLinks.Add(Me.bAziSelezionaFascicolo)
        Me.AmmRibbonGestioneFascicolo.ItemLinks.Add(Me.ButtonEditFascicolo)
        Me.AmmRibbonGestioneFascicolo.ItemLinks.Add(Me.BarButtonItem8)
        Me.AmmRibbonGestioneFascicolo.Name = "AmmRibbonGestioneFascicolo"
        '
        'RibbonSviluppatore
        '
        Me.RibbonSviluppatore.AllowTextClipping = False
        Me.RibbonSviluppatore.ItemLinks.Add(Me.buttonAggiornamento)
        Me.RibbonSviluppatore.ItemLinks.Add(Me.ButtonLicenze)
        Me.RibbonSviluppatore.ItemLinks.Add(Me.ButtonGestionePackages)
        Me.RibbonSviluppatore.Name = "RibbonSviluppatore"
        Me.RibbonSviluppatore.Text = "Sviluppatore"
        Me.RibbonSviluppatore.Visible = False
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblTipoLicenza)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 760)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.ribbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1290, 24)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'BarButtonItem7
        '
        Me.BarButtonItem7.Caption = "Seleziona Fascicolo"
        Me.BarButtonItem7.Id = 4
        Me.BarButtonItem7.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem7.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem7.Name = "BarButtonItem7"
        '
        'SplashScreenManager2
        '
        Me.SplashScreenManager2.ClosingDelay = 500
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "Elenco Interventi"
        Me.BarButtonItem13.Id = 25
        Me.BarButtonItem13.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem13.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem13.Name = "BarButtonItem13"
        '
        'frmAvvio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImageLayoutStore = System.Windows.Forms.ImageLayout.Center
        Me.BackgroundImageStore = Global.TALVOVEX.My.Resources.Resources.FULLLOGO_TALSATIX_35
        Me.ClientSize = New System.Drawing.Size(1290, 784)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.ribbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmAvvio.IconOptions.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "frmAvvio"
        Me.Ribbon = Me.ribbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Fascicolo Aziendale"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ribbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private WithEvents ribbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Private WithEvents ribbonGestioneFascicolo As DevExpress.XtraBars.Ribbon.RibbonPage
    Private WithEvents ribbonSelezioneFascicolo As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents Timer1 As Timer
    Friend WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents lblTipoLicenza As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ribbonAmministrazione As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ribbonProfessionisti As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ButtonGestioneDebito As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSelezionaFascicolo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonDatiAziendali As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ButtonUtenti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bAziSelezionaFascicolo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AmmRibbonGestioneFascicolo As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblAziendaEtichettaFascicolo As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents SplashScreenManager2 As DevExpress.XtraSplashScreen.SplashScreenManager
    Friend WithEvents ButtonEditFascicolo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonFascicolo As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ButtonQuestionari As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ButtonAnalisiDebito As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents buttonAggiornamento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonSviluppatore As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ButtonFascicolo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ButtonSegnaliCrisi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ButtonCheckList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ButtonPianoRisanamento As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AmmRibbonAziende As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ButtonElencoClienti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ButtonAssegnaLavori As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ButtonElencoProfessionisti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents AmmRibbonInterventi As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ButtonAttivitaClienti As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ButtonLicenze As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ButtonGestionePackages As DevExpress.XtraBars.BarButtonItem
End Class
