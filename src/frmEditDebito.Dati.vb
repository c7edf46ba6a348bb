' Edits one debt-assessment record, identified by a file id, across two columns of values: current
' year (AC) and prior year (AP). Setting ID_FASCICOLO loads the record into the editors, then
' calls AggiornaDati. Any edit starts TimerA or TimerB. On its tick the timer recomputes the A or
' B totals and then the A/B ratio. CalcolaRapporto ends by calling VisualizzaRateo, which picks
' one of five guidance texts from the current-year ratio and marks the matching button. The save
' button writes every editor, including the computed totals and ratios, back through RegistraDati,
' which uses the same stored id as the load.
Partial Public Class frmEditDebito
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Record key passed to LocateVersione by both RecuperaDati and RegistraDati; it stays 0 until
    ''' ID_FASCICOLO is set.
    ''' </summary>
    Dim cIdFascicolo As Long = 0
    ''' <summary>
    ''' True only while RecuperaDati copies record fields into the editors, and False again before
    ''' the totals are recomputed.
    ''' </summary>
    Dim cEdit As Boolean = False
    Dim cDataTable As New DataTable()

    ''' <summary>
    ''' The id must be stored before RecuperaDati runs, because RecuperaDati reads cIdFascicolo
    ''' rather than taking a parameter.
    ''' </summary>
    Public WriteOnly Property ID_FASCICOLO As Long
        Set(value As Long)
            cIdFascicolo = value
            RecuperaDati()
            AggiornaDati()
        End Set
    End Property

    ''' <summary>
    ''' If LocateVersione finds no record (SELEZIONATO False), the editors keep their current values
    ''' and no totals or guidance are computed.
    ''' </summary>
    Public Sub RecuperaDati()
        Dim clsDB As New clsD_DEBITO

        clsDB.LocateVersione(cIdFascicolo)
        If clsDB.SELEZIONATO = True Then

            cEdit = True

            ' Each assignment raises EditValueChanged, which enables TimerA or TimerB, so the
            ' timers recompute the same totals again shortly after loading.
            valA_A_1_AC.Value = clsDB.A_A_1_AC
            valA_A_2_AC.Value = clsDB.A_A_2_AC
            valA_A_3_SCADUTI_AC.Value = clsDB.A_A_3_SCADUTI_AC
            valA_A_3_ISCRITTI_AC.Value = clsDB.A_A_3_ISCRITTI_AC
            valA_A_4_SCADUTI_AC.Value = clsDB.A_A_4_SCADUTI_AC
            valA_A_4_ISCRITTI_AC.Value = clsDB.A_A_4_ISCRITTI_AC

            valA_B_DEBITO_AC.Value = clsDB.A_B_DEBITO_AC
            valA_C_CREDITO_AC.Value = clsDB.A_C_CREDITO_AC
            valA_D_RATE_AC.Value = clsDB.A_D_RATE_AC
            valA_E_INVESTIMENTI_AC.Value = clsDB.A_E_INVESTIMENTI_AC
            valA_F_RISORSE_AC.Value = clsDB.A_F_RISORSE_AC
            valA_G_FINANZIARIE_AC.Value = clsDB.A_G_FINANZIARIE_AC
            valA_H_STIMA_AC.Value = clsDB.A_H_STIMA_AC
            valB_A_MOL_AC.Value = clsDB.B_A_MOL_AC
            valB_B_INVESTIMENTI_AC.Value = clsDB.B_B_INVESTIMENTI_AC
            valB_C_IMPOSTE_AC.Value = clsDB.B_C_IMPOSTE_AC

            valA_A_1_AP.Value = clsDB.A_A_1_AP
            valA_A_2_AP.Value = clsDB.A_A_2_AP
            valA_A_3_SCADUTI_AP.Value = clsDB.A_A_3_SCADUTI_AP
            valA_A_3_ISCRITTI_AP.Value = clsDB.A_A_3_ISCRITTI_AP
            valA_A_4_SCADUTI_AP.Value = clsDB.A_A_4_SCADUTI_AP
            valA_A_4_ISCRITTI_AP.Value = clsDB.A_A_4_ISCRITTI_AP

            valA_B_DEBITO_AP.Value = clsDB.A_B_DEBITO_AP
            valA_C_CREDITO_AP.Value = clsDB.A_C_CREDITO_AP
            valA_D_RATE_AP.Value = clsDB.A_D_RATE_AP
            valA_E_INVESTIMENTI_AP.Value = clsDB.A_E_INVESTIMENTI_AP
            valA_F_RISORSE_AP.Value = clsDB.A_F_RISORSE_AP
            valA_G_FINANZIARIE_AP.Value = clsDB.A_G_FINANZIARIE_AP
            valA_H_STIMA_AP.Value = clsDB.A_H_STIMA_AP
            valB_A_MOL_AP.Value = clsDB.B_A_MOL_AP
            valB_B_INVESTIMENTI_AP.Value = clsDB.B_B_INVESTIMENTI_AP
            valB_C_IMPOSTE_AP.Value = clsDB.B_C_IMPOSTE_AP
            cEdit = False
            ' Totals are computed here directly so that the guidance shows at once instead of
            ' after a timer tick. TotaleB must run before CalcolaRapporto, because the ratio
            ' divides the A total by the B total.
            TotaleA()
            TotaleB()
            CalcolaRapporto()

        End If

    End Sub

    ''' <summary>
    ''' Looks the record up again by cIdFascicolo and overwrites every field with the values on
    ''' screen; when no record is found, nothing is written.
    ''' </summary>
    Public Sub RegistraDati()
        '*** PARTE 3 *** 
        Dim clsDB As New clsD_DEBITO
        clsDB.LocateVersione(cIdFascicolo)

        If clsDB.SELEZIONATO = True Then

            clsDB.A_A_1_AC = valA_A_1_AC.Value
            clsDB.A_A_2_AC = valA_A_2_AC.Value
            clsDB.A_A_3_ISCRITTI_AC = valA_A_3_ISCRITTI_AC.Value
            clsDB.A_A_3_SCADUTI_AC = valA_A_3_SCADUTI_AC.Value
            clsDB.A_A_4_SCADUTI_AC = valA_A_4_SCADUTI_AC.Value
            clsDB.A_A_4_ISCRITTI_AC = valA_A_4_ISCRITTI_AC.Value

            clsDB.A_B_DEBITO_AC = valA_B_DEBITO_AC.Value
            clsDB.A_C_CREDITO_AC = valA_C_CREDITO_AC.Value
            clsDB.A_D_RATE_AC = valA_D_RATE_AC.Value
            clsDB.A_E_INVESTIMENTI_AC = valA_E_INVESTIMENTI_AC.Value
            clsDB.A_F_RISORSE_AC = valA_F_RISORSE_AC.Value
            clsDB.A_G_FINANZIARIE_AC = valA_G_FINANZIARIE_AC.Value
            clsDB.A_H_STIMA_AC = valA_H_STIMA_AC.Value
            clsDB.B_A_MOL_AC = valB_A_MOL_AC.Value
            clsDB.B_B_INVESTIMENTI_AC = valB_B_INVESTIMENTI_AC.Value
            clsDB.B_C_IMPOSTE_AC = valB_C_IMPOSTE_AC.Value
            ' Totals and ratios are stored as currently displayed, not recomputed here.
            clsDB.A_TOTALE_AC = valA_TOTALE_AC.Value
            clsDB.A_TOTALE_AP = valA_TOTALE_AP.Value

            clsDB.A_A_1_AP = valA_A_1_AP.Value
            clsDB.A_A_2_AP = valA_A_2_AP.Value
            clsDB.A_A_3_ISCRITTI_AP = valA_A_3_ISCRITTI_AP.Value
            clsDB.A_A_3_SCADUTI_AP = valA_A_3_SCADUTI_AP.Value
            clsDB.A_A_4_SCADUTI_AP = valA_A_4_SCADUTI_AP.Value
            clsDB.A_A_4_ISCRITTI_AP = valA_A_4_ISCRITTI_AP.Value

            clsDB.A_B_DEBITO_AP = valA_B_DEBITO_AP.Value
            clsDB.A_C_CREDITO_AP = valA_C_CREDITO_AP.Value
            clsDB.A_D_RATE_AP = valA_D_RATE_AP.Value
            clsDB.A_E_INVESTIMENTI_AP = valA_E_INVESTIMENTI_AP.Value
            clsDB.A_F_RISORSE_AP = valA_F_RISORSE_AP.Value
            clsDB.A_G_FINANZIARIE_AP = valA_G_FINANZIARIE_AP.Value
            clsDB.A_H_STIMA_AP = valA_H_STIMA_AP.Value
            clsDB.B_A_MOL_AP = valB_A_MOL_AP.Value
            clsDB.B_B_INVESTIMENTI_AP = valB_B_INVESTIMENTI_AP.Value
            clsDB.B_C_IMPOSTE_AP = valB_C_IMPOSTE_AP.Value

            clsDB.B_TOTALE_AC = valB_TOTALE_AC.Value
            clsDB.B_TOTALE_AP = valB_TOTALE_AP.Value

            ' The ratio editors hold Decimal values, which are narrowed to Single for the record
            ' fields.
            clsDB.RAPPORTO_AC = CType(sngRAPPORTO_AC.Value, Single)
            clsDB.RAPPORTO_AP = CType(sngRAPPORTO_AP.Value, Single)

            ' Persists the record, so it must come after all field assignments above.
            clsDB.Registra()
        End If

    End Sub

    Private Sub frmEditDebito_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Chooses one band from the current-year ratio: up to 1, above 1 to 3, above 3 to 4, above 4
    ''' to 5, and above 5. The ranges do not overlap, so exactly one line runs. For example, a ratio
    ''' of 3.5 runs only the third line, calling VisualizzaRateo3 and colouring SimpleButton3. A
    ''' ratio of 0, which CalcolaRapporto sets when the division fails, or a negative ratio falls in
    ''' the first band.
    ''' </summary>
    Public Sub VisualizzaRateo()

        ' The colon puts both statements inside the single-line If. The band method resets every
        ' button to black first, so the DarkRed colour set after it is the only highlighted
        ' button.
        If sngRAPPORTO_AC.Value <= 1 Then VisualizzaRateo1() : SimpleButton1.ForeColor = Color.DarkRed
        If sngRAPPORTO_AC.Value > 1 And sngRAPPORTO_AC.Value <= 3 Then VisualizzaRateo2() : SimpleButton2.ForeColor = Color.DarkRed
        If sngRAPPORTO_AC.Value > 3 And sngRAPPORTO_AC.Value <= 4 Then VisualizzaRateo3() : SimpleButton3.ForeColor = Color.DarkRed
        If sngRAPPORTO_AC.Value > 4 And sngRAPPORTO_AC.Value <= 5 Then VisualizzaRateo4() : SimpleButton4.ForeColor = Color.DarkRed
        If sngRAPPORTO_AC.Value > 5 Then VisualizzaRateo5() : SimpleButton5.ForeColor = Color.DarkRed

    End Sub

    ''' <summary>
    ''' First band (ratio up to 1). Resets all five buttons to black, then fills the classification
    ''' and path labels. Line breaks in the texts are written as &lt;BR&gt; markup, not vbCrLf.
    ''' </summary>
    Public Sub VisualizzaRateo1()
        SimpleButton1.ForeColor = Color.Black
        SimpleButton2.ForeColor = Color.Black
        SimpleButton3.ForeColor = Color.Black
        SimpleButton4.ForeColor = Color.Black
        SimpleButton5.ForeColor = Color.Black
        lblClassificazione.Text = "– orizzonte temporale per il riequilibrio: inferiore a 12 mesi.<BR><BR>– difficoltà contenute e gestibili."
        lblPercorso.Text = "Nessuna indicazione specifica per il caso."
    End Sub
    ''' <summary>
    ''' Second band (ratio above 1 up to 3). Same reset as VisualizzaRateo1, with different texts.
    ''' </summary>
    Public Sub VisualizzaRateo2()
        SimpleButton1.ForeColor = Color.Black
        SimpleButton2.ForeColor = Color.Black
        SimpleButton3.ForeColor = Color.Black
        SimpleButton4.ForeColor = Color.Black
        SimpleButton5.ForeColor = Color.Black
        lblClassificazione.Text = "– orizzonte temporale per il riequilibrio: dai 13 ai 36 mesi.<BR><BR>– difficoltà crescenti, ma ancora contenute."
        lblPercorso.Text = "– l’andamento corrente dell’impresa può essere sufficiente a individuare il percorso di risanamento<BR>e la formulazione delle proposte ai creditori.<BR><BR>– la redazione del piano d’impresa assume minore rilevanza rispetto a situazioni di maggiore criticità"
    End Sub
    ''' <summary>
    ''' Third band (ratio above 3 up to 4).
    ''' </summary>
    Public Sub VisualizzaRateo3()
        SimpleButton1.ForeColor = Color.Black
        SimpleButton2.ForeColor = Color.Black
        SimpleButton3.ForeColor = Color.Black
        SimpleButton4.ForeColor = Color.Black
        SimpleButton5.ForeColor = Color.Black
        lblClassificazione.Text = "– orizzonte temporale per il riequilibrio: dai 37 e 48 mesi circa.<BR><BR>– il percorso di risanamento dipende dall’efficacia e dall’esito delle iniziative industriali<BR>che si intendono adottare per ripristinare lo squilibrio in essere."
        lblPercorso.Text = "– la Sezione II del Decreto Dirigenziale propone una check list (Lista di controllo) utile per l’impostazione<BR>del piano di risanamento.<BR><BR>– necessario stimare le risorse realizzabili attraverso la cessione dell’azienda o di rami di essa."
    End Sub
    ''' <summary>
    ''' Fourth band (ratio above 4 up to 5). Its long texts are joined with &amp; across continued
    ''' lines.
    ''' </summary>
    Public Sub VisualizzaRateo4()
        SimpleButton1.ForeColor = Color.Black
        SimpleButton2.ForeColor = Color.Black
        SimpleButton3.ForeColor = Color.Black
        SimpleButton4.ForeColor = Color.Black
        SimpleButton5.ForeColor = Color.Black
        lblClassificazione.Text = "– la presenza di un Margine Operativo Lordo prospettico positivo potrebbe non essere sufficiente<BR><BR>" &
                                  "a consentire il risanamento dell’impresa e potrebbe rendersi necessaria la cessione dell’azienda o rami di essa.<BR><BR>" &
                                  "– disequilibrio economico a regime"
        lblPercorso.Text = "– comparazione delle risorse ritraibili con il debito che deve essere servito per comprendere la praticabilità<BR>" &
                           "e ragionevolezza del percorso di risanamento e l’adeguatezza a raggiungere un accordo con i creditori.<BR><BR>" &
                           "– il risanamento potrà essere perseguito soltanto a condizione che si attuino rilevanti iniziative<BR>" &
                           "in discontinuità rispetto alla norma conduzione"
    End Sub
    ''' <summary>
    ''' Fifth band (ratio above 5).
    ''' </summary>
    Public Sub VisualizzaRateo5()
        SimpleButton1.ForeColor = Color.Black
        SimpleButton2.ForeColor = Color.Black
        SimpleButton3.ForeColor = Color.Black
        SimpleButton4.ForeColor = Color.Black
        SimpleButton5.ForeColor = Color.Black
        lblClassificazione.Text = "– necessarie iniziative in discontinuità rispetto all’ordinaria gestione dell’impresa<BR>(es. interventi sui processi produttivi, modifiche del modello di business, aggregazioni, cessazione di<BR>rami aziendali)."
        lblPercorso.Text = "– valutare la continuità indiretta, stimando le risorse realizzabili attraverso la cessione dell’azienda o di<BR>rami di essa e confrontandole con il debito da servire per comprendere la praticabilità e <BR>ragionevolezza del risanamento e l’adeguatezza a raggiungere un accordo con i creditori."
    End Sub

    ''' <summary>
    ''' InitializeComponent must run first, because every following statement touches controls it
    ''' creates.
    ''' </summary>
    Public Sub New()

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' In demo mode the whole command panel is disabled.
        If xAppLicenzaDemo = True Then
            PannelloComandi.Enabled = False
        End If

        ' A locked file disables saving and skips the year captions. For a file year Y, the
        ' current-year labels show Y and the prior-year labels show Y - 1.
        If xAziFascicoloBloccato = True Then
            cmdSalva.Enabled = False
        Else
            lblAnnoInCorso.Text = CStr(xAziAnnoFascicolo)
            lblAnnoInCorso2.Text = CStr(xAziAnnoFascicolo)
            lblAnnoPrecedente.Text = CStr(xAziAnnoFascicolo - 1)
            lblAnnoPrecedente2.Text = CStr(xAziAnnoFascicolo - 1)
        End If
        ' Starts with no band highlighted until a ratio is computed.
        SimpleButton1.ForeColor = Color.Black
        SimpleButton2.ForeColor = Color.Black
        SimpleButton3.ForeColor = Color.Black
        SimpleButton4.ForeColor = Color.Black
        SimpleButton5.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Every A-section editor in both columns routes its change to RicalcolaA, so a change in
    ''' either year recomputes both A totals.
    ''' </summary>
    Private Sub valA_A_1_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valA_A_1_AC.EditValueChanged
        RicalcolaA()
    End Sub

    ''' <summary>
    ''' Enabling the timer defers the recomputation to its next tick. Setting Enabled again while it
    ''' is already on changes nothing, so a burst of edits before the tick leads to a single
    ''' recalculation.
    ''' </summary>
    Public Sub RicalcolaA()
        TimerA.Enabled = True
    End Sub
    ''' <summary>
    ''' The B-section handlers below enable TimerB directly, which has the same effect as calling
    ''' this method.
    ''' </summary>
    Public Sub RicalcolaB()
        TimerB.Enabled = True
    End Sub
    Private Sub valA_A_2_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valA_A_2_AC.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_A_3_SCADUTI_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valA_A_3_SCADUTI_AC.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_A_3_ISCRITTI_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valA_A_3_ISCRITTI_AC.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_A_4_SCADUTI_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valA_A_4_SCADUTI_AC.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_A_4_ISCRITTI_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valA_A_4_ISCRITTI_AC.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_B_DEBITO_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valA_B_DEBITO_AC.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_C_CREDITO_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valA_C_CREDITO_AC.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_D_RATE_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valA_D_RATE_AC.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_E_INVESTIMENTI_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valA_E_INVESTIMENTI_AC.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_F_RISORSE_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valA_F_RISORSE_AC.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_G_FINANZIARIE_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valA_G_FINANZIARIE_AC.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_H_STIMA_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valA_H_STIMA_AC.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_A_1_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valA_A_1_AP.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_A_2_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valA_A_2_AP.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_A_3_SCADUTI_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valA_A_3_SCADUTI_AP.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_A_3_ISCRITTI_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valA_A_3_ISCRITTI_AP.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_A_4_SCADUTI_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valA_A_4_SCADUTI_AP.EditValueChanged
        RicalcolaA()
    End Sub

    ''' <summary>
    ''' The handler name differs from its pattern, but the Handles clause binds it to
    ''' valA_A_4_ISCRITTI_AP.
    ''' </summary>
    Private Sub valA_A_ISCRITTI_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valA_A_4_ISCRITTI_AP.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_B_DEBITO_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valA_B_DEBITO_AP.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_C_CREDITO_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valA_C_CREDITO_AP.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_D_RATE_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valA_D_RATE_AP.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_E_INVESTIMENTI_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valA_E_INVESTIMENTI_AP.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_F_RISORSE_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valA_F_RISORSE_AP.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_G_FINANZIARIE_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valA_G_FINANZIARIE_AP.EditValueChanged
        RicalcolaA()
    End Sub

    Private Sub valA_H_STIMA_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valA_H_STIMA_AP.EditValueChanged
        RicalcolaA()
    End Sub

    ''' <summary>
    ''' Disables itself first so that each enable produces one run. The ratio is then recomputed
    ''' with the freshly updated A totals and the B totals as they currently stand.
    ''' </summary>
    Private Sub TimerA_Tick(sender As Object, e As EventArgs) Handles TimerA.Tick
        TimerA.Enabled = False
        TotaleA()
        CalcolaRapporto()
    End Sub

    ''' <summary>
    ''' Mirror of TimerA_Tick for the B section.
    ''' </summary>
    Private Sub TimerB_Tick(sender As Object, e As EventArgs) Handles TimerB.Tick
        TimerB.Enabled = False
        TotaleB()
        CalcolaRapporto()
    End Sub

    ''' <summary>
    ''' For each year, adds items A_A_1 through A_E and subtracts A_F, A_G and A_H, in Decimal. For
    ''' example, added items totalling 1000 with F = 200, G = 100 and H = 0 give a total of 700.
    ''' </summary>
    Public Sub TotaleA()
        Dim Totale As Decimal

        ' ** Calcola Totale ANNO CORRENTE
        Totale = 0
        Totale += valA_A_1_AC.Value
        Totale += valA_A_2_AC.Value
        Totale += valA_A_3_SCADUTI_AC.Value
        Totale += valA_A_3_ISCRITTI_AC.Value
        Totale += valA_A_4_SCADUTI_AC.Value
        Totale += valA_A_4_ISCRITTI_AC.Value
        Totale += valA_B_DEBITO_AC.Value
        Totale += valA_C_CREDITO_AC.Value
        Totale += valA_D_RATE_AC.Value
        Totale += valA_E_INVESTIMENTI_AC.Value
        Totale -= valA_F_RISORSE_AC.Value
        Totale -= valA_G_FINANZIARIE_AC.Value
        Totale -= valA_H_STIMA_AC.Value
        valA_TOTALE_AC.Value = Totale

        ' ** Calcola Totale ANNO PRECEDENTE
        Totale = 0
        Totale += valA_A_1_AP.Value
        Totale += valA_A_2_AP.Value
        Totale += valA_A_3_SCADUTI_AP.Value
        Totale += valA_A_3_ISCRITTI_AP.Value
        Totale += valA_A_4_SCADUTI_AP.Value
        Totale += valA_A_4_ISCRITTI_AP.Value
        Totale += valA_B_DEBITO_AP.Value
        Totale += valA_C_CREDITO_AP.Value
        Totale += valA_D_RATE_AP.Value
        Totale += valA_E_INVESTIMENTI_AP.Value
        Totale -= valA_F_RISORSE_AP.Value
        Totale -= valA_G_FINANZIARIE_AP.Value
        Totale -= valA_H_STIMA_AP.Value
        valA_TOTALE_AP.Value = Totale
    End Sub

    ''' <summary>
    ''' For each year, subtracts investments and taxes from MOL. For example, 500 - 100 - 50 = 350.
    ''' </summary>
    Public Sub TotaleB()
        Dim Totale As Decimal

        ' ** Calcola Totale ANNO CORRENTE
        Totale = 0
        Totale += valB_A_MOL_AC.Value
        Totale -= valB_B_INVESTIMENTI_AC.Value
        Totale -= valB_C_IMPOSTE_AC.Value
        valB_TOTALE_AC.Value = Totale

        ' ** Calcola Totale ANNO PRECEDENTE
        Totale = 0
        Totale += valB_A_MOL_AP.Value
        Totale -= valB_B_INVESTIMENTI_AP.Value
        Totale -= valB_C_IMPOSTE_AP.Value
        valB_TOTALE_AP.Value = Totale
    End Sub

    ''' <summary>
    ''' Divides the A total by the B total for each year separately. Decimal division by zero
    ''' throws, and any exception sets that year's ratio to 0. For example, 700 / 350 stores 2,
    ''' which falls in the second band. A zero B total stores 0, which VisualizzaRateo reads as the
    ''' first band.
    ''' </summary>
    Public Sub CalcolaRapporto()
        Dim sngRapporto As Single = 0
        Try
            ' ** ANNO CORRENTE
            sngRapporto = CSng(valA_TOTALE_AC.Value / valB_TOTALE_AC.Value)
            sngRAPPORTO_AC.Value = CType(sngRapporto, Decimal)
        Catch ex As Exception
            sngRAPPORTO_AC.Value = 0
        End Try
        sngRapporto = 0
        Try
            ' ** ANNO PRECEDENTE
            sngRapporto = CSng(valA_TOTALE_AP.Value / valB_TOTALE_AP.Value)
            sngRAPPORTO_AP.Value = CType(sngRapporto, Decimal)
        Catch ex As Exception
            sngRAPPORTO_AP.Value = 0
        End Try

        ' Only the current-year ratio drives the guidance; the prior-year ratio is only displayed.
        VisualizzaRateo()

    End Sub

    ''' <summary>
    ''' Each B-section editor in either column enables TimerB, so both B totals are recomputed
    ''' together.
    ''' </summary>
    Private Sub valB_A_MOL_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valB_A_MOL_AC.EditValueChanged
        TimerB.Enabled = True
    End Sub

    Private Sub valB_A_MOL_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valB_A_MOL_AP.EditValueChanged
        TimerB.Enabled = True
    End Sub

    Private Sub valB_B_INVESTIMENTI_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valB_B_INVESTIMENTI_AC.EditValueChanged
        TimerB.Enabled = True
    End Sub

    Private Sub valB_B_INVESTIMENTI_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valB_B_INVESTIMENTI_AP.EditValueChanged
        TimerB.Enabled = True
    End Sub

    Private Sub valB_C_IMPOSTE_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valB_C_IMPOSTE_AC.EditValueChanged
        TimerB.Enabled = True
    End Sub

    Private Sub valB_C_IMPOSTE_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valB_C_IMPOSTE_AP.EditValueChanged
        TimerB.Enabled = True
    End Sub

    Private Sub valB_TOTALE_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valB_TOTALE_AC.EditValueChanged

    End Sub
    ''' <summary>
    ''' The totals and ratio editors are filled only by code. Suppressing every key press keeps the
    ''' user from typing into them.
    ''' </summary>
    Private Sub valB_TOTALE_AC_KeyDown(sender As Object, e As KeyEventArgs) Handles valB_TOTALE_AC.KeyDown
        e.SuppressKeyPress = True
    End Sub

    Private Sub valB_TOTALE_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valB_TOTALE_AP.EditValueChanged

    End Sub
    Private Sub valB_TOTALE_AP_KeyDown(sender As Object, e As KeyEventArgs) Handles valB_TOTALE_AP.KeyDown
        e.SuppressKeyPress = True
    End Sub

    Private Sub valA_TOTALE_AC_EditValueChanged(sender As Object, e As EventArgs) Handles valA_TOTALE_AC.EditValueChanged

    End Sub
    Private Sub valA_TOTALE_AC_KeyDown(sender As Object, e As KeyEventArgs) Handles valA_TOTALE_AC.KeyDown
        e.SuppressKeyPress = True
    End Sub

    Private Sub valA_TOTALE_AP_EditValueChanged(sender As Object, e As EventArgs) Handles valA_TOTALE_AP.EditValueChanged

    End Sub
    Private Sub valA_TOTALE_AP_KeyDown(sender As Object, e As KeyEventArgs) Handles valA_TOTALE_AP.KeyDown
        e.SuppressKeyPress = True
    End Sub

    Private Sub sngRAPPORTO_AC_EditValueChanged(sender As Object, e As EventArgs) Handles sngRAPPORTO_AC.EditValueChanged

    End Sub
    ''' <summary>
    ''' Same key suppression for the computed current-year ratio.
    ''' </summary>
    Private Sub sngRAPPORTO_AC_KeyDown(sender As Object, e As KeyEventArgs) Handles sngRAPPORTO_AC.KeyDown
        e.SuppressKeyPress = True
    End Sub

    Private Sub sngRAPPORTO_AP_EditValueChanged(sender As Object, e As EventArgs) Handles sngRAPPORTO_AP.EditValueChanged

    End Sub
    Private Sub sngRAPPORTO_AP_KeyDown(sender As Object, e As KeyEventArgs) Handles sngRAPPORTO_AP.KeyDown
        e.SuppressKeyPress = True
    End Sub

    ''' <summary>
    ''' In demo mode the user is asked whether to export; No is the default button. Yes exports,
    ''' closes and skips saving to the record. No falls through to RegistraDati and then closes,
    ''' just as when not in demo mode.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles cmdSalva.Click
        If xAppLicenzaDemo = True Then
            Select Case MsgBox("Modalità DEMO" & vbCrLf & "Vuoi esportare i dati inseriti?", vbQuestion + vbYesNo + vbDefaultButton2, xApplicationName)
                Case vbYes
                    Call EsportaDati()
                    Me.Close()
                    Exit Sub
            End Select
        End If
        Call RegistraDati()
        Me.Close()
    End Sub
End Class
