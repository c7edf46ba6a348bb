Imports System.Drawing

' Debt analysis, debt management and crisis signals (C7-C10), each opened from the ribbon of the main
' window as frmAvvio opens it, behind the licence: client company 11 of studio 7 with cloud attachments,
' its active dossier 20 of 2025 loaded by "Carica Fascicolo Attivo".
Public Class FascicoloDebitoTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh test database for every test, since xUnit builds the class once per test and
    ''' disposes it afterwards.
    ''' </summary>
    Private ReadOnly Db As New DatabaseDiProva

    ''' <summary>
    ''' Resets the shared globals for a client licence on company 11 of studio 7, with cloud
    ''' attachments on and no dossier loaded.
    ''' </summary>
    Public Sub New()
        licIdStudio = 7
        xIdAzienda = 11
        xAppLicenzaDemo = False
        xAppLicenzaCliente = True
        xAppLicenzaStudio = False
        xAppLicenzaProfessionista = False
        xAppLicenzaDeveloper = False
        xAziIdFascicolo = 0
        xAziFascicoloBloccato = False
        xAllegatiCloud = True
        ' The user document folder becomes the test database's folder, the same one File writes
        ' the source attachments into.
        xAppUserDocument = Db.Cartella
        ' DATA_ANALISI_DEBITO is far in the past, so InizializzaVariabilixAzienda raises the
        ' 90-day warning until the analysis is registered again.
        Db.Esegui("INSERT INTO TD_AZIENDE (ID, ID_STUDIO, IDCODE, DENOMINAZIONE, TIPOLOGIA_AZIENDA, ALLEGATI_CLOUD, P_CLOUD, DATA_ANALISI_DEBITO) VALUES (11, 7, 'ROSSI01', 'Rossi Srl', 2, 1, 1, '2024-01-01')")
        ' Dossier 20 is active, so "Carica Fascicolo Attivo" in ApriAvvioConFascicolo loads it.
        Db.Esegui("INSERT INTO D_VERSIONI (ID, ID_STUDIO, ID_AZIENDA, DESCRIZIONE, ATTIVA, ANNO) VALUES (20, 7, 11, 'Fascicolo 2025', 1, 2025)")
        ' Debt row 21 and crisis row 22 belong to dossier 20; the forms read and write these rows,
        ' as the asserts on IDs 21 and 22 show.
        Db.Esegui("INSERT INTO D_DEBITO (ID, ID_D_VERSIONE) VALUES (21, 20)")
        Db.Esegui("INSERT INTO D_CRISI (ID, ID_D_VERSIONE) VALUES (22, 20)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
    End Sub

    ' C8 in "Gestione del Debito": add two attachments, replace one, view one, delete one; Annulla closes.
    <Fact>
    Public Sub GestioneDebito_AllegatiAggiungiAggiornaVisualizzaElimina()
        ' Source files in the test folder, each with distinct content, so the cache check can tell
        ' which one was downloaded.
        Dim bilancio = File("bilancio.pdf", "Bilancio 2024")
        Dim visura = File("visura.txt", "Visura camerale")
        Dim nuovoBilancio = File("bilancio2.pdf", "Bilancio 2024 rettificato")
        ' The grid column captured after each step, compared once the form has closed.
        Dim passi As New List(Of List(Of String))
        Dim identificativi As List(Of String) = Nothing
        ' Starts True so the assert fails if the handler stops before closing the form.
        Dim aperta As Boolean = True
        ' Log length now, so only opens from this test are searched later.
        Dim log = LunghezzaLog()
        Using avvio = ApriAvvioConFascicolo(), risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmEditDebito)
                             ' Attachments tab; the buttons below act on its grid.
                             d.XtraTabControl1.SelectedTabPage = d.XtraTabPage4
                             ' Each add opens frmNuovoAllegato, answered by the next two queued
                             ' handlers: its details, then the file dialog.
                             d.cmdAggiungi.PerformClick()
                             passi.Add(Colonna(d.GridViewFascicoli, "DESCRIZIONE"))
                             d.cmdAggiungi.PerformClick()
                             passi.Add(Colonna(d.GridViewFascicoli, "DESCRIZIONE"))
                             ' Identifiers in grid order: index 0 is the balance sheet, added
                             ' first.
                             identificativi = Colonna(d.GridViewFascicoli, "IDENTIFICATIVO")
                             d.GridViewFascicoli.FocusedRowHandle = Riga(d.GridViewFascicoli, "DESCRIZIONE", "Bilancio 2024")
                             ' Replaces the focused balance sheet through frmAggiornaAllegato and
                             ' the file dialog that follows it.
                             d.cmdAggiorna.PerformClick()
                             passi.Add(Colonna(d.GridViewFascicoli, "DESCRIZIONE"))
                             ' Views the focused row, now the replacement: it is downloaded into
                             ' the cache and opened, both checked after the test.
                             d.SimpleButton6.PerformClick()
                             d.GridViewFascicoli.FocusedRowHandle = Riga(d.GridViewFascicoli, "DESCRIZIONE", "Visura")
                             ' Deletion asks for confirmation, answered Yes by the last queued
                             ' handler.
                             d.cmElimina.PerformClick()
                             passi.Add(Colonna(d.GridViewFascicoli, "DESCRIZIONE"))
                             d.SimpleButton7.PerformClick()
                             ' False once SimpleButton7 has closed the form.
                             aperta = d.Visible
                         End Sub)
            ' Answers in the order the dialogs appear: two add pairs, the replacement and its
            ' file, then the delete confirmation.
            risposte.Poi(NuovoAllegato(bilancio, "Bilancio 2024"))
            risposte.Poi(AScegliFile(bilancio))
            risposte.Poi(NuovoAllegato(visura, "Visura"))
            risposte.Poi(AScegliFile(visura))
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmAggiornaAllegato)
                             ' The replacement dialog names the file being replaced.
                             Assert.Equal("bilancio.pdf", a.txtFilePrecedente.Text)
                             ' Points the file dialog at the test folder, so the next handler can
                             ' pick bilancio2.pdf by name.
                             a.OpenFileDialog1.InitialDirectory = Db.Cartella
                             PremiPulsanteEditor(a.ButtonProprietario)
                             a.txtDescrizione.Text = "Bilancio 2024 rettificato"
                             a.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(AScegliFile(nuovoBilancio))
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Cancellare l'allegato selezionato ?
            PremiNelRibbon(avvio, avvio.ButtonGestioneDebito)
            risposte.Verifica()
        End Using
        Assert.Equal({"Bilancio 2024"}, passi(0))
        Assert.Equal({"Bilancio 2024", "Visura"}, passi(1))
        Assert.Equal({"Bilancio 2024 rettificato", "Visura"}, passi(2))
        Assert.Equal({"Bilancio 2024 rettificato"}, passi(3))
        Assert.False(aperta)
        ' The replacement has the next version number of the name; the old file and the deleted one are gone.
        Dim nuovo = identificativi(0).Substring(0, 8) & "002"
        ' One link row of TIPO 3 is left for dossier 20; the analysis test counts TIPO 1 for its
        ' own attachments.
        Assert.Equal(1L, Conta("SELECT ID FROM D_ALLEGATI_DEBITO WHERE TIPO=3 AND ID_D_VERSIONE=20"))
        Dim allegato = Tabella("SELECT IDENTIFICATIVO, VERSIONE, NOMECOMPLETO FROM D_ALLEGATI WHERE ID_FASCICOLO=20")
        Assert.Equal(1, allegato.Rows.Count)
        Assert.Equal(nuovo, allegato.Rows(0)("IDENTIFICATIVO"))
        Assert.Equal(2, CInt(allegato.Rows(0)("VERSIONE")))
        ' Storage keeps only the replacement's bytes, under its identifier; the replaced file and
        ' the deleted one are both gone.
        Assert.Equal({nuovo}, Tabella("SELECT ID FROM FILESTORAGE").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        ' Viewed: downloaded into the cache with the uploaded bytes, and handed to the shell.
        Dim inCache = Path.Combine(Application.StartupPath, "cache", nuovo & ".pdf")
        Assert.Equal(IO.File.ReadAllBytes(nuovoBilancio), IO.File.ReadAllBytes(inCache))
        ' Removed so later tests, whose fresh databases give the same identifiers again, start
        ' without it.
        IO.File.Delete(inCache)
        ' The opened path is the cache copy; the pattern allows any separator after cache.
        Assert.Matches("explorer.exe: .*cache.?" & nuovo & ".pdf", AttendiShell(log, nuovo & ".pdf"))
    End Sub

    ' C10: A = 300000 with no B (the ratio falls to 0, band 1), then B = 100000 → A/B = 3, band "1 < A / B <= 3";
    ' each band button shows its text; Registra, and reopening shows the same.
    <Fact>
    Public Sub GestioneDebito_RapportoBandeRegistra()
        ' Band label texts: index 0 as computed from the ratio, 1 to 5 after each band button.
        Dim bande As New List(Of String)
        Dim senzaB, conB As Color
        Dim riaperto As (A As Decimal, B As Decimal, Rapporto As Decimal, Testo As String, Larghezza As Integer) = Nothing
        Using avvio = ApriAvvioConFascicolo(), risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmEditDebito)
                             ' The column headers show the dossier's year and the one before it.
                             Assert.Equal("2025", d.lblAnnoInCorso.Text)
                             Assert.Equal("2024", d.lblAnnoPrecedente.Text)
                             d.valA_A_1_AC.Value = 300000
                             ' Waits for the total to follow the typed amount; with B still empty
                             ' the ratio is 0.
                             Attendi(Function() d.valA_TOTALE_AC.Value = 300000)
                             ' With a ratio of 0 the first band button is the dark red one.
                             senzaB = d.SimpleButton1.ForeColor
                             d.valB_A_MOL_AC.Value = 100000
                             ' 300000 ÷ 100000 = 3, the upper edge of the second band, so the
                             ' second button turns dark red.
                             Attendi(Function() d.sngRAPPORTO_AC.Value = 3)
                             conB = d.SimpleButton2.ForeColor
                             d.XtraTabControl1.SelectedTabPage = d.XtraTabPage3
                             ' Read on the classification tab before any band button is pressed:
                             ' the computed band, 13 to 36 months for a ratio of 3.
                             bande.Add(d.lblClassificazione.Text)
                             For Each b In {d.SimpleButton1, d.SimpleButton2, d.SimpleButton3, d.SimpleButton4, d.SimpleButton5}
                                 b.PerformClick()
                                 bande.Add(d.lblClassificazione.Text)
                             Next
                             ' Saves into D_DEBITO row 21.
                             d.cmdSalva.PerformClick()
                         End Sub)
            PremiNelRibbon(avvio, avvio.ButtonGestioneDebito)
            ' Queued after the first press has run; the second opening reads the stored values
            ' back.
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmEditDebito)
                             riaperto = (d.valA_TOTALE_AC.Value, d.valB_TOTALE_AC.Value, d.sngRAPPORTO_AC.Value, d.lblClassificazione.Text, d.lblClassificazione.Width)
                             d.SimpleButton7.PerformClick()
                         End Sub)
            PremiNelRibbon(avvio, avvio.ButtonGestioneDebito)
            risposte.Verifica()
        End Using
        Assert.Equal(Color.DarkRed, senzaB)
        Assert.Equal(Color.DarkRed, conB)
        Assert.Contains("dai 13 ai 36 mesi", bande(0))
        Assert.Contains("inferiore a 12 mesi", bande(1))
        Assert.Contains("dai 13 ai 36 mesi", bande(2))
        Assert.Contains("dai 37 e 48 mesi", bande(3))
        Assert.Contains("Margine Operativo Lordo prospettico positivo", bande(4))
        Assert.Contains("iniziative in discontinuità", bande(5))
        Assert.Equal((300000D, 100000D, 3D), (riaperto.A, riaperto.B, riaperto.Rapporto))
        Assert.Contains("dai 13 ai 36 mesi", riaperto.Testo)
        Assert.True(riaperto.Larghezza > 200)
        Dim debito = Tabella("SELECT A_A_1_AC, A_TOTALE_AC, B_A_MOL_AC, B_TOTALE_AC, RAPPORTO_AC FROM D_DEBITO WHERE ID=21").Rows(0)
        ' The four amounts come back as boxed Decimal, compared item by item; the ratio is read as
        ' a Single, hence 3.0F.
        Assert.Equal({300000D, 300000D, 100000D, 100000D}, {debito(0), debito(1), debito(2), debito(3)})
        Assert.Equal(3.0F, debito(4))
    End Sub

    ' C7: the yes/no answers (each pair keeps exactly one tick; C left unanswered counts as NO), Registra
    ' stamps the analysis date: the company's 90-day warning at the next login goes away.
    <Fact>
    Public Sub AnalisiDebito_RisposteRegistrate()
        ' Matches the IDCODE of company 11, inserted by the constructor.
        licIDCODE = "ROSSI01"
        Dim coppie As New List(Of Boolean)
        Dim riaperto As List(Of Boolean) = Nothing
        Using avvio = ApriAvvioConFascicolo(), risposte As New RispostaDialoghi
            ' Answers the 90-day warning raised by the next call, since the stored analysis date
            ' is old.
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))   ' più di 90 giorni
            ' Run as at login; its warning is the only message this test expects.
            avvio.InizializzaVariabilixAzienda()
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmSegnaliCrisi)
                             a.chkASI.Checked = True
                             ' Ticking BSI then BNO leaves only BNO; ticking DNO and then
                             ' unticking it leaves DSI ticked, so the recorded pairs read T,F for
                             ' A, F,T for B and T,F for D.
                             a.chkBSI.Checked = True
                             a.chkBNO.Checked = True
                             a.chkDNO.Checked = True
                             a.chkDNO.Checked = False
                             coppie.AddRange({a.chkASI.Checked, a.chkANO.Checked, a.chkBSI.Checked, a.chkBNO.Checked, a.chkDSI.Checked, a.chkDNO.Checked})
                             ' Registra saves the answers and stamps today as DATA_ANALISI_DEBITO.
                             a.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmSegnaliCrisi)
                             ' C was never touched, yet it reopens with NO ticked.
                             riaperto = New List(Of Boolean) From {a.chkASI.Checked, a.chkBNO.Checked, a.chkCNO.Checked, a.chkDSI.Checked}
                             a.SimpleButton7.PerformClick()
                         End Sub)
            PremiNelRibbon(avvio, avvio.ButtonAnalisiDebito)
            PremiNelRibbon(avvio, avvio.ButtonAnalisiDebito)
            ' Second check after Registra: with the date now today no new warning appears, which
            ' Assert.Single below verifies.
            avvio.InizializzaVariabilixAzienda()
            risposte.Verifica()
            Assert.Single(risposte.Messaggi)
            Assert.Contains("più di 90 giorni", risposte.Messaggi(0))
        End Using
        Assert.Equal({True, False, False, True, True, False}, coppie)
        Assert.Equal({True, True, True, True}, riaperto)
        Dim debito = Tabella("SELECT D_A, D_B, D_C, D_D FROM D_DEBITO WHERE ID=21").Rows(0)
        ' Answers are stored as SI or NO text, with the unanswered C as NO.
        Assert.Equal({"SI", "NO", "NO", "SI"}, debito.ItemArray)
        Assert.Equal(Date.Today, CDate(Valore("SELECT DATA_ANALISI_DEBITO FROM TD_AZIENDE WHERE ID=11")).Date)
    End Sub

    ' C8 in "Analisi del debito", attachments in the database (cloud) or in the local folder: an attachment
    ' without description is refused, then added; a second one; viewed; one deleted; Registra lists the one
    ' left in D_DEBITO.D_ALLEGATI.
    <Theory, InlineData(True), InlineData(False)>
    Public Sub AnalisiDebito_AllegatiAggiungiVisualizzaElimina(cloud As Boolean)
        ' Sets the attachment mode before the main window opens, so each run of the theory uses a
        ' single store.
        xAllegatiCloud = cloud
        ' Local mode copies into the folders beside the program and overwrites nothing: earlier tests left files
        ' there under the names that this fresh database gives again.
        For Each vecchio In {"cache", "ALLEGATI"}.SelectMany(Function(c) Directory.GetFiles(Path.Combine(Application.StartupPath, c)))
            IO.File.Delete(vecchio)
        Next
        Dim bilancio = File("bilancio.pdf", "Bilancio 2024")
        Dim visura = File("visura.txt", "Visura camerale")
        Dim passi As New List(Of List(Of String))
        Dim identificativi As List(Of String) = Nothing
        Dim log = LunghezzaLog()
        Using avvio = ApriAvvioConFascicolo(), risposte As New RispostaDialoghi
            ' Two adds, the balance sheet viewed and then deleted, and Registra, which writes the
            ' remaining attachment's name into D_DEBITO.
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmSegnaliCrisi)
                             a.cmdAggiungi.PerformClick()
                             a.cmdAggiungi.PerformClick()
                             passi.Add(Colonna(a.GridViewFascicoli, "DESCRIZIONE"))
                             identificativi = Colonna(a.GridViewFascicoli, "IDENTIFICATIVO")
                             a.GridViewFascicoli.FocusedRowHandle = Riga(a.GridViewFascicoli, "DESCRIZIONE", "Bilancio 2024")
                             ' Views the focused balance sheet, copying it into the cache and
                             ' opening it.
                             a.SimpleButton3.PerformClick()
                             ' Deletes the same focused row once confirmed with Yes, leaving only
                             ' Visura.
                             a.cmElimina.PerformClick()
                             passi.Add(Colonna(a.GridViewFascicoli, "DESCRIZIONE"))
                             a.SimpleButton8.PerformClick()
                         End Sub)
            ' First add: the file is chosen, Registra is refused without a description (answered
            ' OK), then the description is typed and the add confirmed.
            risposte.Poi(Sub(f)
                             Dim n = DirectCast(f, frmNuovoAllegato)
                             n.OpenFileDialog1.InitialDirectory = Db.Cartella
                             PremiPulsanteEditor(n.ButtonProprietario)
                             n.SimpleButton8.PerformClick()
                             n.txtDescrizione.Text = "Bilancio 2024"
                             n.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(AScegliFile(bilancio))
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))    ' Inserire una descrizione per il file
            risposte.Poi(NuovoAllegato(visura, "Visura"))
            risposte.Poi(AScegliFile(visura))
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Cancellare l'allegato selezionato ?
            PremiNelRibbon(avvio, avvio.ButtonAnalisiDebito)
            risposte.Verifica()
            ' Only the refusal and the deletion confirmation appear; nothing here runs
            ' InizializzaVariabilixAzienda.
            Assert.Equal({"Inserire una descrizione per il file", "Cancellare l'allegato selezionato ?"}, risposte.Messaggi)
        End Using
        Assert.Equal({"Bilancio 2024", "Visura"}, passi(0))
        Assert.Equal({"Visura"}, passi(1))
        ' The balance sheet, index 0, was viewed before its deletion; its cached copy holds the
        ' uploaded bytes in both modes.
        Dim inCache = Path.Combine(Application.StartupPath, "cache", identificativi(0) & ".pdf")
        Assert.Equal(IO.File.ReadAllBytes(bilancio), IO.File.ReadAllBytes(inCache))
        IO.File.Delete(inCache)
        Assert.Matches("explorer.exe: .*cache.?" & identificativi(0) & ".pdf", AttendiShell(log, identificativi(0) & ".pdf"))
        ' In both modes storage holds only the remaining attachment's identifier.
        Assert.Equal({identificativi(1)}, Tabella("SELECT ID FROM FILESTORAGE").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        Assert.Equal(1L, Conta("SELECT ID FROM D_ALLEGATI_DEBITO WHERE TIPO=1 AND ID_D_VERSIONE=20"))
        ' D_ALLEGATI names the remaining attachment as its identifier plus the source extension,
        ' .txt for the visura.
        Assert.Equal(identificativi(1) & ".txt", Valore("SELECT D_ALLEGATI FROM D_DEBITO WHERE ID=21"))
    End Sub

    ' C9: internal and external signals turn red or green as typed; Registra, and reopening shows the same.
    <Fact>
    Public Sub SegnaliCrisi_IndicatoriRegistrati()
        ' BackColor of the indicators, in order: si_1 after C10 6000, si_1 after C10 5000, se_7
        ' after B75.
        Dim colori As New List(Of Color)
        Dim riaperto As List(Of Color) = Nothing
        Using avvio = ApriAvvioConFascicolo(), risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim s = DirectCast(f, frmSegnali)
                             ' With B8 at 10000, C10 6000 turns si_1 dark red and 5000 turns it
                             ' dark green; B75 100001 turns se_7 dark red.
                             s.valB8.Value = 10000
                             s.valC10.Value = 6000
                             colori.Add(s.si_1.BackColor)
                             s.valC10.Value = 5000
                             colori.Add(s.si_1.BackColor)
                             s.valB75.Value = 100001
                             colori.Add(s.se_7.BackColor)
                             ' Saves D_CRISI row 22, each indicator included as a flag.
                             s.cmdSalva.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim s = DirectCast(f, frmSegnali)
                             riaperto = New List(Of Color) From {s.si_1.BackColor, s.se_7.BackColor}
                             Assert.Equal(5000D, s.valC10.Value)
                             s.SimpleButton7.PerformClick()
                         End Sub)
            PremiNelRibbon(avvio, avvio.ButtonSegnaliCrisi)
            PremiNelRibbon(avvio, avvio.ButtonSegnaliCrisi)
            risposte.Verifica()
        End Using
        Assert.Equal({Color.DarkRed, Color.DarkGreen, Color.DarkRed}, colori)
        Assert.Equal({Color.DarkGreen, Color.DarkRed}, riaperto)
        Dim crisi = Tabella("SELECT B8, C10, B75, SCI_1, SCE_7 FROM D_CRISI WHERE ID=22").Rows(0)
        ' The green si_1 is stored as True in SCI_1 and the red se_7 as False in SCE_7; the
        ' amounts come back as Decimal.
        Assert.Equal({10000D, 5000D, 100001D, True, False}, crisi.ItemArray)
    End Sub

    ' C8 in "Segnali di Crisi": add, replace, delete.
    <Fact>
    Public Sub SegnaliCrisi_AllegatiAggiungiAggiornaElimina()
        Dim verbale = File("verbale.pdf", "Verbale INPS")
        Dim nuovoVerbale = File("verbale2.pdf", "Verbale INPS corretto")
        Dim passi As New List(Of List(Of String))
        Using avvio = ApriAvvioConFascicolo(), risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim s = DirectCast(f, frmSegnali)
                             ' Attachments tab of frmSegnali.
                             s.XtraTabControl1.SelectedTabPage = s.XtraTabPage4
                             s.cmdAggiungi.PerformClick()
                             passi.Add(Colonna(s.GridViewFascicoli, "DESCRIZIONE"))
                             ' Replaces the only row; its identifier then ends in 002.
                             s.cmdAggiorna.PerformClick()
                             passi.Add(Colonna(s.GridViewFascicoli, "IDENTIFICATIVO"))
                             ' Deletes that row after the Yes answer, leaving the grid empty.
                             s.cmElimina.PerformClick()
                             passi.Add(Colonna(s.GridViewFascicoli, "DESCRIZIONE"))
                             s.SimpleButton7.PerformClick()
                         End Sub)
            ' Answers in order: the add and its file dialog, the replacement dialog and its file,
            ' then the delete confirmation.
            risposte.Poi(NuovoAllegato(verbale, "Verbale INPS"))
            risposte.Poi(AScegliFile(verbale))
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmAggiornaAllegato)
                             a.OpenFileDialog1.InitialDirectory = Db.Cartella
                             PremiPulsanteEditor(a.ButtonProprietario)
                             a.txtDescrizione.Text = "Verbale INPS corretto"
                             a.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(AScegliFile(nuovoVerbale))
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Cancellare l'allegato selezionato ?
            PremiNelRibbon(avvio, avvio.ButtonSegnaliCrisi)
            risposte.Verifica()
        End Using
        Assert.Equal({"Verbale INPS"}, passi(0))
        ' Single fails unless exactly one row remains after the replacement.
        Assert.EndsWith("002", passi(1).Single())
        Assert.Empty(passi(2))
        ' After replacing and deleting, no link row, no attachment record and no stored bytes are
        ' left.
        Assert.Equal(0L, Conta("SELECT ID FROM D_ALLEGATI_DEBITO"))
        Assert.Equal(0L, Conta("SELECT ID FROM D_ALLEGATI"))
        Assert.Equal(0L, Conta("SELECT ID FROM FILESTORAGE"))
    End Sub

    ' The main window after the login with the active dossier loaded ("Carica Fascicolo Attivo").
    Private Function ApriAvvioConFascicolo() As frmAvvio
        ' Loads dossier 20 through "Carica Fascicolo Attivo" before the test queues any answers.
        Dim a = ApriAvvio()
        PremiNelRibbon(a, a.BarButtonItem4)
        Return a
    End Function

    ' A file to attach: its text, then bytes of every value and this test's folder name (so no earlier copy matches).
    Private Function File(nome As String, testo As String) As String
        Dim percorso = Path.Combine(Db.Cartella, nome)
        ' All 256 byte values follow the text, so any change to the bytes on upload or download
        ' shows in the byte comparison.
        Dim byteDiProva = Enumerable.Range(0, 256).Select(Function(b) CByte(b))
        ' The text plus the folder name in UTF-8 comes first, then the byte run; the folder
        ' differs for each test database.
        IO.File.WriteAllBytes(percorso, System.Text.Encoding.UTF8.GetBytes(testo & Db.Cartella).Concat(byteDiProva).ToArray())
        Return percorso
    End Function

    ' Answers "Nuovo Allegato": the file through its dialog (the next answer), then the description.
    Private Function NuovoAllegato(file As String, descrizione As String) As Action(Of Form)
        Return Sub(f)
                   Dim n = DirectCast(f, frmNuovoAllegato)
                   ' The dialog opens in the file's folder, so AScegliFile can pick the file by
                   ' name alone.
                   n.OpenFileDialog1.InitialDirectory = Path.GetDirectoryName(file)
                   PremiPulsanteEditor(n.ButtonProprietario)
                   n.txtDescrizione.Text = descrizione
                   ' Confirms after the file is chosen and the description typed; without a
                   ' description the add is refused with a message.
                   n.SimpleButton8.PerformClick()
               End Sub
    End Function

    Private Shared Function AScegliFile(file As String) As Action(Of Form)
        ' Answers the open-file dialog with the bare file name and its Open button.
        Return Sub(f) ScegliFile(f, Path.GetFileName(file), "Open")
    End Function

    Shared Sub New()
        StubBinNelPath()
    End Sub

    ' What the shell stand-ins were asked to open since the log had this length.
    Private Shared Function AttendiShell(dopo As Long, atteso As String) As String
        ' Waits for the text anywhere in the log written after the offset, then returns that part
        ' for the caller's pattern.
        Attendi(Function() Aperti(dopo).Contains(atteso))
        Return Aperti(dopo)
    End Function

End Class
