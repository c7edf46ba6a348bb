' Company data, the active dossier, its header and the model folders (C1, C4, C6, C18), from the ribbon of
' the main window as frmAvvio opens them, behind the licence: client company 11 of studio 7.
Public Class FascicoloAziendaTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh test database for every test: xUnit builds the class once per test and calls Dispose
    ''' after it.
    ''' </summary>
    Private ReadOnly Db As New DatabaseDiProva

    ''' <summary>
    ''' Globals are shared by all test classes, so each one is reset here: client licence for studio
    ''' 7 and company 11, no dossier loaded, type 0 and no cloud attachments.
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
        xAziAnnoFascicolo = 0
        xAziFascicoloBloccato = False
        xAziTipologiaAzienda = 0
        xAllegatiCloud = False
        ' Company 11 starts with an empty name and type 0, which the edit form shows as "Non
        ' definita" and which causes the two refusals in the first test.
        Db.Esegui("INSERT INTO TD_AZIENDE (ID, ID_STUDIO, IDCODE, DENOMINAZIONE, TIPOLOGIA_AZIENDA, P_CLOUD) VALUES (11, 7, 'ROSSI01', '', 0, 1)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
    End Sub

    ' C1: saving without a name, then without a type, is refused; the type dialog refuses no choice;
    ' then "Rossi srl", "Piccola Impresa" and cloud attachments are saved and shown again.
    <Fact>
    Public Sub DatiAziendali_DenominazioneTipologiaCloud()
        ' Starts as Nothing, so the final comparison fails if the last handler never runs.
        Dim riaperta As (Nome As String, Tipo As String, Cloud As Boolean) = Nothing
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            ' Handlers are queued in the order their forms and messages appear and are consumed by
            ' the ribbon presses below; this one tries Registra with no name, then with no type,
            ' chooses the type in its dialog, ticks cloud and registers again.
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmEditAzienda)
                             Assert.Equal("Non definita", a.ButtonTipologia.Text)
                             a.SimpleButton8.PerformClick()
                             a.txtDENOMINAZIONE.Text = "Rossi srl"
                             a.SimpleButton8.PerformClick()
                             ' Opens frmTipologiaAzienda; the fourth and fifth queued handlers
                             ' answer it before this handler goes on.
                             PremiPulsanteEditor(a.ButtonTipologia)
                             a.chkAllegatiCloud.Checked = True
                             a.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))   ' Inserire la denominazione dell'azienda
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))   ' Selezionare la tipologia dell'azienda
            risposte.Poi(Sub(f)
                             Dim t = DirectCast(f, frmTipologiaAzienda)
                             t.SimpleButton8.PerformClick()
                             ' Confirming with nothing ticked gives the third message; after
                             ' ticking M3 and then M2 the saved type is 2, shown as "Piccola
                             ' Impresa".
                             t.chkM3.Checked = True
                             t.chkM2.Checked = True
                             t.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))   ' Selezionare la tipologia dell'azienda (dialog)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))  ' Confermate l'opzione ... su CLOUD ?
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmEditAzienda)
                             riaperta = (a.txtDENOMINAZIONE.Text, a.ButtonTipologia.Text, a.chkAllegatiCloud.Checked)
                             a.SimpleButton7.PerformClick()
                         End Sub)
            ' The first press runs the editing handler; the second reopens the form for the last
            ' handler to read back.
            PremiNelRibbon(avvio, avvio.BarButtonItem5)
            PremiNelRibbon(avvio, avvio.BarButtonItem5)
            risposte.Verifica()
            ' Four messages: the three refusals, two of them with the same text from the two
            ' forms, and the cloud confirmation.
            Assert.Equal(4, risposte.Messaggi.Count)
            Assert.Equal({"Inserire la denominazione dell'azienda", "Selezionare la tipologia dell'azienda", "Selezionare la tipologia dell'azienda"}, risposte.Messaggi.Take(3))
            Assert.StartsWith("Confermate l'opzione di memorizzare gli allegati al fascicolo su CLOUD", risposte.Messaggi(3))
        End Using
        Assert.Equal(("Rossi srl", "Piccola Impresa", True), riaperta)
        Dim azienda = Tabella("SELECT DENOMINAZIONE, TIPOLOGIA_AZIENDA, ALLEGATI_CLOUD FROM TD_AZIENDE WHERE ID=11").Rows(0)
        ' ItemArray holds the boxed column values, so the expected array uses 2S and True to match
        ' the Short type column and the Boolean flag exactly.
        Assert.Equal({"Rossi srl", 2S, True}, azienda.ItemArray)
        ' Saving also refreshes the company globals, not only the table.
        Assert.Equal(2S, xAziTipologiaAzienda)
        Assert.True(xAllegatiCloud)
    End Sub

    ' C4: no active dossier → message; the dossier confirmed in "Seleziona Fascicolo" is the one a fresh main
    ' window loads, with the group "Edit Fascicolo" enabled; confirming the other one then makes that one loaded.
    <Fact>
    Public Sub CaricaFascicoloAttivo()
        ' Both dossiers start inactive, so the first load finds no active dossier; 20 is locked
        ' and 19 is not.
        Db.Esegui("INSERT INTO D_VERSIONI (ID, ID_STUDIO, ID_AZIENDA, DESCRIZIONE, ATTIVA, ANNO) VALUES (19, 7, 11, 'Fascicolo 2024', 0, 2024)")
        Db.Esegui("INSERT INTO D_VERSIONI (ID, ID_STUDIO, ID_AZIENDA, DESCRIZIONE, ATTIVA, ANNO, BLOCCATO) VALUES (20, 7, 11, 'Fascicolo 2025', 0, 2025, 1)")
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            PremiNelRibbon(avvio, avvio.BarButtonItem4)
            risposte.Verifica()
            ' Only the message appears, and the dossier group stays disabled.
            Assert.Equal({"Non è stato selezionato alcun fascicolo"}, risposte.Messaggi)
            Assert.False(avvio.RibbonFascicolo.Enabled)
        End Using
        ' 20 first, then 19, so the second round proves the locked flag is cleared again and not
        ' only set.
        For Each scelto In {20L, 19L}
            Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
                risposte.Poi(Sub(f)
                                 Dim sel = DirectCast(f, frmCliSelezionaFascicolo)
                                 ' Focus moves to the row whose ID is the chosen one before
                                 ' confirming, so the choice does not depend on grid order.
                                 sel.GridViewFascicoli.FocusedRowHandle = Riga(sel.GridViewFascicoli, "ID", scelto)
                                 sel.cmdConferma.PerformClick()
                             End Sub)
                PremiNelRibbon(avvio, avvio.BarSelezionaFascicolo)
                risposte.Verifica()
            End Using
            ' Cleared so the next load must take the dossier from the database, not from the
            ' global left by the selection.
            xAziIdFascicolo = 0
            ' A fresh main window, as at the next start, loading the dossier just confirmed.
            Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
                PremiNelRibbon(avvio, avvio.BarButtonItem4)
                risposte.Verifica()
                Assert.Empty(risposte.Messaggi)
                Assert.True(avvio.RibbonFascicolo.Enabled)
            End Using
            Assert.Equal(scelto, xAziIdFascicolo)
            Assert.Equal(scelto = 20, xAziFascicoloBloccato)
        Next
        ' After the loop dossier 19 is the one loaded, so the year global holds its year, as a
        ' Short.
        Assert.Equal(2024S, xAziAnnoFascicolo)
    End Sub

    ' C6: the header of the loaded dossier saved and shown again; once the dossier is locked, Registra is greyed.
    <Fact>
    Public Sub DatiFascicolo_RegistraEBloccato()
        ' DATA and DATA_AGGIORNAMENTO differ; the read-back expects the dialog's date to show
        ' DATA.
        Db.Esegui("INSERT INTO D_VERSIONI (ID, ID_STUDIO, ID_AZIENDA, DESCRIZIONE, VERSIONE, ATTIVA, ANNO, DATA, DATA_AGGIORNAMENTO) VALUES (20, 7, 11, 'Fascicolo 2025', 1, 1, 2025, '2025-01-10 00:00:00', '2025-02-01 00:00:00')")
        Dim riaperto As (Descrizione As String, Note As String, Anno As Decimal, Revisione As Decimal, Data As Date) = Nothing
        ' Starts True so the final assert fails if the third handler never ran.
        Dim registraBloccato As Boolean = True
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            ' First opening: description, revision and notes edited and saved with SimpleButton8;
            ' year and date are left as loaded.
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmAziDatiFascicolo)
                             d.txtDESCRIZIONE.Text = "Fascicolo 2025 rev.1"
                             d.intREVISIONE.Value = 1
                             d.txtNOTE.Text = "Bilancio approvato"
                             d.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmAziDatiFascicolo)
                             riaperto = (d.txtDESCRIZIONE.Text, d.txtNOTE.Text, d.intAnno.Value, d.intREVISIONE.Value, d.dtDATA.DateTime)
                             d.SimpleButton7.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmAziDatiFascicolo)
                             registraBloccato = d.SimpleButton8.Enabled
                             d.SimpleButton7.PerformClick()
                         End Sub)
            ' Loads dossier 20 before the ribbon's dossier button is used.
            PremiNelRibbon(avvio, avvio.BarButtonItem4)
            PremiNelRibbon(avvio, avvio.ButtonFascicolo)
            PremiNelRibbon(avvio, avvio.ButtonFascicolo)
            ' Locked directly in the table, then reloaded through BarButtonItem4 so that the
            ' loaded dossier carries the lock when the dialog opens again.
            Db.Esegui("UPDATE D_VERSIONI SET BLOCCATO=1 WHERE ID=20")
            PremiNelRibbon(avvio, avvio.BarButtonItem4)
            PremiNelRibbon(avvio, avvio.ButtonFascicolo)
            risposte.Verifica()
        End Using
        ' Year and revision come back as Decimal editor values, and the date from the date editor.
        Assert.Equal(("Fascicolo 2025 rev.1", "Bilancio approvato", 2025D, 1D, #2025-01-10#), riaperto)
        Assert.False(registraBloccato)
        Dim fascicolo = Tabella("SELECT DESCRIZIONE, REVISIONE, NOTE FROM D_VERSIONI WHERE ID=20").Rows(0)
        ' REVISIONE is read as a Short, hence 1S.
        Assert.Equal({"Fascicolo 2025 rev.1", 1S, "Bilancio approvato"}, fascicolo.ItemArray)
    End Sub

    ' C18: "Contabilità" and "Controllo di Gestione" open their model folders in the shell; a missing folder opens nothing and says so.
    <Fact>
    Public Sub CartelleModelli()
        ' The model folders sit under MODELLI beside the program; two are created and the Light
        ' one removed, so exactly one of the three folder buttons finds its folder missing.
        Dim modelli = Path.Combine(Application.StartupPath, "MODELLI")
        Directory.CreateDirectory(Path.Combine(modelli, "Modelli Contabilità Clienti Fornitori"))
        Directory.CreateDirectory(Path.Combine(modelli, "Modelli Controllo di Gestione"))
        If Directory.Exists(Path.Combine(modelli, "Modello Light Controllo di Gestione")) Then Directory.Delete(Path.Combine(modelli, "Modello Light Controllo di Gestione"), True)
        Db.Esegui("INSERT INTO D_VERSIONI (ID, ID_STUDIO, ID_AZIENDA, DESCRIZIONE, ATTIVA, ANNO) VALUES (20, 7, 11, 'Fascicolo 2025', 1, 2025)")
        ' Log length before the presses, so that only opens caused by this test are counted.
        Dim log = LunghezzaLog()
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            PremiNelRibbon(avvio, avvio.BarButtonItem4)
            ' Queued before the folder buttons; whichever of them meets the missing folder
            ' consumes it.
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))    ' La cartella non esiste
            PremiNelRibbon(avvio, avvio.BarButtonItem6)
            PremiNelRibbon(avvio, avvio.BarButtonItem2)
            PremiNelRibbon(avvio, avvio.BarButtonItem3)
            risposte.Verifica()
            Assert.Equal({"La cartella non esiste"}, risposte.Messaggi)
        End Using
        ' Waits for two opens mentioning MODELLI; the pattern below allows any single separator
        ' between MODELLI and the folder name.
        Dim aperte = AttendiShell(log, "MODELLI", 2)
        Assert.Equal(2, aperte.Length)
        Assert.Contains(aperte, Function(r) Text.RegularExpressions.Regex.IsMatch(r, "^explorer.exe: .*MODELLI.?Modelli Contabilità Clienti Fornitori$"))
        Assert.Contains(aperte, Function(r) Text.RegularExpressions.Regex.IsMatch(r, "^explorer.exe: .*MODELLI.?Modelli Controllo di Gestione$"))
    End Sub

    Shared Sub New()
        StubBinNelPath()
    End Sub

    ' The lines with this text that the shell stand-ins logged since the log had this length, once there are as many as awaited.
    Private Shared Function AttendiShell(dopo As Long, testo As String, righe As Integer) As String()
        ' Re-reads the log on each call: the text logged after the offset is split into lines on
        ' LF, empty ones are dropped, and those containing the text are kept.
        Dim righeCon = Function() Aperti(dopo).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Where(Function(r) r.Contains(testo)).ToArray()
        ' Waits for at least the awaited count, then returns a fresh read, which may hold more
        ' lines than awaited.
        Attendi(Function() righeCon().Length >= righe)
        Return righeCon()
    End Function

End Class
