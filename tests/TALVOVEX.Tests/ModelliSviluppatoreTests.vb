' The template editor (A15-A19), the Developer jobs (D1 update, D2 licences, D5 packages), each opened
' as the program opens it, behind the licence: studio 7, as RecuperaAttributiLicenza would have set it.
Public Class ModelliSviluppatoreTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh test database for each test, since xUnit builds a new instance of the class per test
    ''' and Dispose releases it afterwards. Its folder, Db.Cartella, also holds the files the tests
    ''' write and then pick in file dialogs.
    ''' </summary>
    Private ReadOnly Db As New DatabaseDiProva

    ''' <summary>
    ''' The program keeps its licence and session state in shared globals, so every flag and choice
    ''' is reset here before each test. A test then turns on only the licence it needs before
    ''' opening the main window. Studio 7 matches the ID_STUDIO of the rows CreaModello inserts.
    ''' </summary>
    Public Sub New()
        licIdStudio = 7
        xIdAzienda = 0
        xAppLicenzaDemo = False
        xAppLicenzaCliente = False
        xAppLicenzaStudio = False
        xAppLicenzaProfessionista = False
        xAppLicenzaDeveloper = False
        xAziIdFascicolo = 0
        fAziSelezionaSezione = False
        licIDCODE = ""
        xHardwareId = ""
        ' Points the user's document folder at the test folder, so what the forms write there
        ' stays inside it.
        xAppUserDocument = Db.Cartella
    End Sub

    ''' <summary>
    ''' Releases the test database after the test's Using blocks have disposed its windows.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
    End Sub

    ' A15: the chosen template version is loaded in the main window.
    <Fact>
    Public Sub VersioneModello_Scelta()
        ' Seeds version 13, the template every editor test works on.
        CreaModello()
        ' Version 17 belongs to studio 7 and version 18 to studio 8. The expected list further
        ' down holds only studio 7's descriptions, and it puts 17's "Modello 2024" before 13's
        ' "Modello 2025", so the chooser's list is filtered and is not in ID order.
        Db.Esegui("INSERT INTO T_VERSIONI (ID, ID_STUDIO, DESCRIZIONE, VERSIONE, REVISIONE, ATTIVA, PREDEFINITA) VALUES (17, 7, 'Modello 2024', 0, 3, 1, 0)")
        Db.Esegui("INSERT INTO T_VERSIONI (ID, ID_STUDIO, DESCRIZIONE, VERSIONE, REVISIONE, ATTIVA, PREDEFINITA) VALUES (18, 8, 'Altro studio', 1, 0, 1, 0)")
        ' Set before ApriAvvio, since ImpostaButtonBar sets up the ribbon from the licence flags.
        xAppLicenzaStudio = True
        Dim righe As List(Of String) = Nothing
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            ' Responses queued with Poi are handed to dialogs in the order the dialogs open. This
            ' one drives the version chooser: it records the descriptions, then presses
            ' SimpleButton3 on row 13, which the assertions below show is the press that picks it.
            risposte.Poi(Sub(f)
                             Dim sel = DirectCast(f, frmAziSelezionaFascicolo)
                             righe = Colonna(sel.GridViewFascicoli, "DESCRIZIONE")
                             sel.GridViewFascicoli.FocusedRowHandle = Riga(sel.GridViewFascicoli, "ID", 13)
                             sel.SimpleButton3.PerformClick()
                         End Sub)
            ' With no version chosen yet (xAziIdFascicolo is 0), the editor button starts
            ' disabled.
            Assert.False(avvio.ButtonEditFascicolo.Enabled)
            PremiNelRibbon(avvio, avvio.bAziSelezionaFascicolo)
            risposte.Verifica()
            Assert.Equal({"Modello 2024", "Modello 2025"}, righe)
            Assert.Equal(13L, xAziIdFascicolo)
            ' The caption joins the chosen row's description with its VERSIONE and REVISIONE: row
            ' 13 has 1 and 0, giving "Modello 2025 ver. 1.0".
            Assert.Equal("Modello 2025 ver. 1.0", avvio.lblAziendaEtichettaFascicolo.Caption)
            Assert.True(avvio.ButtonEditFascicolo.Enabled)
        End Using
    End Sub

    ' A16: a new version (empty, then a name already used), then edited.
    <Fact>
    Public Sub VersioneModello_NuovaEModifica()
        CreaModello()
        xAppLicenzaStudio = True
        Dim nuova As Long
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            ' SimpleButton5 opens the new-version dialog handled by the next response. Id() is
            ' read after that dialog closes, and later proves to be the new row. SimpleButton2
            ' then opens the edit dialog on that row, and SimpleButton4 leaves without choosing,
            ' so xAziIdFascicolo stays 0.
            risposte.Poi(Sub(f)
                             Dim sel = DirectCast(f, frmAziSelezionaFascicolo)
                             sel.SimpleButton5.PerformClick()
                             nuova = sel.Id()
                             sel.SimpleButton2.PerformClick()
                             sel.SimpleButton4.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim n = DirectCast(f, frmAziNuovoFascicolo)
                             ' There are three saves. The empty description is refused, and
                             ' "Modello 2025" clashes with version 13 and is refused. Only the
                             ' third, with a new name, is stored. Each refusal is a message
                             ' answered by one of the two OK responses queued after this one.
                             n.SimpleButton8.PerformClick()
                             n.txtDescrizione.Text = "Modello 2025"
                             n.SimpleButton8.PerformClick()
                             n.txtDescrizione.Text = "Modello 2026"
                             n.intVERSIONE.Value = 2
                             n.chkAttiva.Checked = True
                             n.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            risposte.Poi(Sub(f)
                             Dim m = DirectCast(f, frmAziEditFascicolo)
                             ' The edit dialog shows the new version, which confirms that the
                             ' chooser's focus moved to the row just created.
                             Assert.Equal("Modello 2026", m.txtDescrizione.Text)
                             m.intREVISIONE.Value = 1
                             m.SimpleButton8.PerformClick()
                         End Sub)
            PremiNelRibbon(avvio, avvio.bAziSelezionaFascicolo)
            risposte.Verifica()
            Assert.Equal({"Inserire la descrizione del fascicolo", "Esiste già un fascicolo con lo stesso nome."}, risposte.Messaggi)
            Assert.Equal(0L, xAziIdFascicolo)
        End Using
        Dim versione As New clsT_VERSIONI
        ' The stored row carries the studio from licIdStudio (7) and the values typed in both
        ' dialogs: VERSIONE 2 from the new-version dialog and REVISIONE 1 from the edit.
        Assert.True(versione.Locate(nuova))
        Assert.Equal("Modello 2026", versione.DESCRIZIONE)
        Assert.Equal(7L, versione.ID_STUDIO)
        Assert.Equal(2S, versione.VERSIONE)
        Assert.Equal(1S, versione.REVISIONE)
        Assert.True(versione.ATTIVA)
        ' Only version 13 and the new one exist, so the two refused saves wrote nothing.
        Assert.Equal(2L, Conta("SELECT ID FROM T_VERSIONI"))
    End Sub

    ' A16: duplicate a version with its sections, groups and questions; make the copy the default; delete
    ' it; a version that a client dossier uses is not deleted.
    <Fact>
    Public Sub VersioneModello_DuplicaPredefinitaElimina()
        CreaModello()
        ' A client dossier of company 11 built on template 13; this row is what makes the later
        ' attempt to delete 13 refused.
        Db.Esegui("INSERT INTO D_VERSIONI (ID, ID_STUDIO, ID_AZIENDA, ID_T_VERSIONI, DESCRIZIONE, ATTIVA) VALUES (20, 7, 11, 13, 'Fascicolo 2025', 1)")
        xAppLicenzaStudio = True
        Dim copia As Long
        Dim predefinite As List(Of String) = Nothing
        Dim dopoElimina As List(Of String) = Nothing
        Dim domanda As DataTable = Nothing
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            ' Sequence inside the chooser: duplicate (confirmed, then the copy's edit dialog),
            ' read the copy's questions, make the copy the default with SimpleButton1, delete the
            ' copy while it is still focused, then try to delete 13, which is refused.
            ' SimpleButton4 closes the chooser.
            risposte.Poi(Sub(f)
                             Dim sel = DirectCast(f, frmAziSelezionaFascicolo)
                             sel.cmdDuplica.PerformClick()
                             copia = sel.Id()
                             ' The copy's questions are read now because the copy and its rows are
                             ' deleted a few steps on.
                             domanda = Tabella(QueryDomande & copia)
                             sel.SimpleButton1.PerformClick()
                             ' Read after the copy became default: 13 comes first with False and
                             ' the copy second with True, so making one version default clears the
                             ' flag on the other.
                             predefinite = Colonna(sel.GridViewFascicoli, "PREDEFINITA")
                             sel.SimpleButton6.PerformClick()
                             sel.GridViewFascicoli.FocusedRowHandle = Riga(sel.GridViewFascicoli, "ID", 13)
                             sel.SimpleButton6.PerformClick()
                             dopoElimina = Colonna(sel.GridViewFascicoli, "ID")
                             sel.SimpleButton4.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Duplicare il fascicolo selezionato?
            ' The copy opens in the edit dialog right after the duplicate is confirmed, and it is
            ' renamed and given VERSIONE 2 before saving.
            risposte.Poi(Sub(f)
                             Dim m = DirectCast(f, frmAziEditFascicolo)
                             m.txtDescrizione.Text = "Modello 2026"
                             m.intVERSIONE.Value = 2
                             m.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Eliminare il fascicolo selezionato?
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Eliminare il fascicolo selezionato?
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            PremiNelRibbon(avvio, avvio.bAziSelezionaFascicolo)
            risposte.Verifica()
            Assert.Equal("Impossibile eliminare il fascicolo selezionato. Esistono fascicoli clienti abbinati a questo modello.", risposte.Messaggi.Last())
        End Using
        ' The copy's ID is only required to be above every ID that CreaModello seeds.
        Assert.True(copia > 16)
        Assert.Equal({"False", "True"}, predefinite)
        Assert.Equal({"13"}, dopoElimina)
        ' The copy had its own section, group and question, built from the source's; the source keeps its own.
        Assert.Equal(1, domanda.Rows.Count)
        ' The copy's single question has the source's section name, group name, question text and
        ' M1 flag, each read as a string from the joined query.
        Assert.Equal({"Organizzazione", "Organigramma", "Esiste un organigramma?", "True"}, domanda.Rows(0).ItemArray.Select(Function(v) v.ToString()))
        ' Version 13 still has its own question, so duplicating created new rows and did not move
        ' the source's.
        Assert.Equal(1L, Conta(QueryDomande & "13"))
        ' The copy's version row is gone, so the earlier delete of the copy went through.
        Assert.Equal(0L, Conta("SELECT ID FROM T_VERSIONI WHERE ID=" & copia))
    End Sub

    ''' <summary>
    ''' Lists each question of a version together with its section and group names. Callers append
    ''' the version ID, so QueryDomande &amp; 13 ends in "WHERE S.ID_T_VERSIONE=13" and yields one
    ''' row for the seeded template.
    ''' </summary>
    Private Const QueryDomande As String = "SELECT S.DESCRIZIONE AS SEZIONE, G.DESCRIZIONE AS GRUPPO, D.DOMANDA, D.M1 FROM T_SEZIONI S INNER JOIN T_GRUPPI G ON G.ID_T_SEZIONE = S.ID INNER JOIN T_DOMANDE D ON D.ID_T_GRUPPO = G.ID WHERE S.ID_T_VERSIONE="


    ' A17: a new section (empty, then a name already used) goes last and opens its group editor; moved up;
    ' a section with groups is not deleted, the new one is and the rest are renumbered.
    <Fact>
    Public Sub Sezioni_AggiungiSpostaCancella()
        CreaModello()
        xAppLicenzaStudio = True
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            ' ApriEditor chooses version 13 and opens the section editor as an MDI child of the
            ' main window.
            Dim sezioni = ApriEditor(avvio)
            ' The section dialog opened by SimpleButton1. The empty description is refused, and
            ' "Organizzazione" is refused as section 14's name. Then "Sezione Fiscale" is saved
            ' with type index 1 and the F flag. The two OK responses answer the two refusals.
            risposte.Poi(Sub(f)
                             Dim n = DirectCast(f, frmNuovaSezione)
                             n.SimpleButton8.PerformClick()
                             n.txtDescrizione.Text = "Organizzazione"
                             n.SimpleButton8.PerformClick()
                             n.txtDescrizione.Text = "Sezione Fiscale"
                             n.cmbTipologia.SelectedIndex = 1
                             n.chkLicF.Checked = True
                             n.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            sezioni.SimpleButton1.PerformClick()
            ' After saving, the new section is focused in the grid, and its group editor opens as
            ' an MDI child showing the section's description and flag.
            Dim nuova = sezioni.Id()
            Dim gruppi = avvio.MdiChildren.OfType(Of frmEditGruppo)().Single()
            Assert.Equal("Sezione Fiscale", gruppi.txtDescrizione.Text)
            Assert.True(gruppi.chkLicF.Checked)
            Assert.Equal({"Organizzazione", "Sezione Fiscale"}, Colonna(sezioni.GridViewSezioni, "DESCRIZIONE"))
            ' Section 14 has ID_TIPOLOGIA 1 and shows as "Questionari", while index 1 in the
            ' dialog's combo shows as "Check list".
            Assert.Equal({"Questionari", "Check list"}, Colonna(sezioni.GridViewSezioni, "TIPOLOGIA_SEZIONE"))

            ' With the new section still focused, SimpleButton4 moves it above section 14.
            sezioni.SimpleButton4.PerformClick()
            Assert.Equal({"Sezione Fiscale", "Organizzazione"}, Colonna(sezioni.GridViewSezioni, "DESCRIZIONE"))
            sezioni.GridViewSezioni.FocusedRowHandle = Riga(sezioni.GridViewSezioni, "ID", 14)
            ' The OK is queued before the delete because the refusal appears while SimpleButton5
            ' runs; section 14 still has group 15.
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            sezioni.SimpleButton5.PerformClick()
            sezioni.GridViewSezioni.FocusedRowHandle = Riga(sezioni.GridViewSezioni, "ID", nuova)
            sezioni.SimpleButton5.PerformClick()
            risposte.Verifica()
            Assert.Equal({"Inserire la descrizione del prodotto", "Esiste già una sezione con lo stesso nome.", "Non è possibile eliminare la sezione perchè contiene dei gruppi"}, risposte.Messaggi)
            Assert.Equal({"Organizzazione"}, Colonna(sezioni.GridViewSezioni, "DESCRIZIONE"))
        End Using
        Assert.Equal(0L, Conta("SELECT ID FROM T_SEZIONI WHERE DESCRIZIONE='Sezione Fiscale'"))
        ' The move put section 14 second, and deleting the new section brings its ORDINE back to
        ' 1.
        Assert.Equal(1, CInt(Valore("SELECT ORDINE FROM T_SEZIONI WHERE ID=14")))
    End Sub

    ' A18: the section's properties stored; a new group (empty first) goes last; a group with questions is
    ' not deleted.
    <Fact>
    Public Sub Gruppi_MemorizzaAggiungiCancella()
        CreaModello()
        xAppLicenzaStudio = True
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            Dim sezioni = ApriEditor(avvio)
            ' SimpleButton2 opens the group editor for the focused section, 14, which is the only
            ' one.
            sezioni.SimpleButton2.PerformClick()
            Dim gruppi = avvio.MdiChildren.OfType(Of frmEditGruppo)().Single()
            gruppi.txtDescrizione.Text = "Organizzazione aziendale"
            gruppi.chkLicB.Checked = True
            ' Stores the section's new description and flag B, which are checked on the section
            ' row after the windows close.
            gruppi.SimpleButton8.PerformClick()
            ' The new-group dialog from SimpleButton1. The empty description is refused and
            ' answered by the OK queued below. The group is then saved with attachments and a due
            ' date ticked.
            risposte.Poi(Sub(f)
                             Dim n = DirectCast(f, frmNuovoGruppo)
                             n.SimpleButton8.PerformClick()
                             n.txtDescrizione.Text = "Documenti societari"
                             n.chkAllegati.Checked = True
                             n.chkScadenza.Checked = True
                             n.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            gruppi.SimpleButton1.PerformClick()
            Dim nuovo = gruppi.Id()
            ' The group editor's GridViewDomande lists the section's groups: 15 first and the new
            ' one last.
            Assert.Equal({"Organigramma", "Documenti societari"}, Colonna(gruppi.GridViewDomande, "DESCRIZIONE"))
            gruppi.GridViewDomande.FocusedRowHandle = Riga(gruppi.GridViewDomande, "ID", 15)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            ' Group 15 has question 16, so the deletion is refused with the message answered
            ' above, and both rows stay.
            gruppi.SimpleButton5.PerformClick()
            risposte.Verifica()
            Assert.Equal({"Inserire la descrizione del gruppo", "Non è possibile eliminare la sezione perchè contiene delle domande"}, risposte.Messaggi)
            Assert.Equal(2, Colonna(gruppi.GridViewDomande, "ID").Count)

            Dim gruppo As New clsT_GRUPPI
            Assert.True(gruppo.Locate(nuovo))
            Assert.Equal(14L, gruppo.ID_T_SEZIONE)
            ' ORDINE 2 puts the new group after group 15, which has ORDINE 1. NOTE was left
            ' unticked in the dialog.
            Assert.Equal(2S, gruppo.ORDINE)
            Assert.True(gruppo.ALLEGATO)
            Assert.True(gruppo.SCADENZA)
            Assert.False(gruppo.NOTE)
        End Using
        Dim sezione As New clsT_SEZIONI
        ' Read after the Using block, once the main window and its children are disposed.
        sezione.Locate(14)
        Assert.Equal("Organizzazione aziendale", sezione.DESCRIZIONE)
        Assert.True(sezione.LIC_B)
    End Sub

    ' A template group that a client dossier uses is not deleted, though it has no questions.
    <Fact>
    Public Sub Gruppi_UsatoDaUnFascicoloNonSiCancella()
        CreaModello()
        ' Group 19 has no questions. The only thing blocking its deletion is the client-dossier
        ' group row 22, which points at it through ID_T_GRUPPO.
        Db.Esegui("INSERT INTO T_GRUPPI (ID, ID_T_SEZIONE, DESCRIZIONE, ORDINE) VALUES (19, 14, 'Bilanci', 2)")
        Db.Esegui("INSERT INTO D_GRUPPI (ID, ID_SEZIONE, ID_T_GRUPPO, ATTIVA) VALUES (22, 21, 19, 1)")
        xAppLicenzaStudio = True
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            Dim sezioni = ApriEditor(avvio)
            sezioni.SimpleButton2.PerformClick()
            Dim gruppi = avvio.MdiChildren.OfType(Of frmEditGruppo)().Single()
            ' Focuses group 19 by ID, since two groups are now listed.
            gruppi.GridViewDomande.FocusedRowHandle = Riga(gruppi.GridViewDomande, "ID", 19)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            gruppi.SimpleButton5.PerformClick()
            risposte.Verifica()
            Assert.Equal({"Non è possibile eliminare il gruppo perchè utilizzato in fascicoli clienti"}, risposte.Messaggi)
            Assert.Equal({"Organigramma", "Bilanci"}, Colonna(gruppi.GridViewDomande, "DESCRIZIONE"))
        End Using
        ' Group 19 is still in the database, not only in the grid.
        Assert.Equal(1L, Conta("SELECT ID FROM T_GRUPPI WHERE ID=19"))
    End Sub

    ' A19: the group's properties stored; a new question (empty first) goes last; a question that a client
    ' dossier uses is not deleted.
    <Fact>
    Public Sub Domande_MemorizzaAggiungiCancella()
        CreaModello()
        ' A client-dossier question row pointing at template question 16 through ID_T_DOMANDE;
        ' this row is what makes deleting 16 refused.
        Db.Esegui("INSERT INTO D_DOMANDE (ID, ID_GRUPPO, ID_T_DOMANDE) VALUES (23, 22, 16)")
        xAppLicenzaStudio = True
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            Dim sezioni = ApriEditor(avvio)
            sezioni.SimpleButton2.PerformClick()
            ' Opens the group editor on section 14. Its SimpleButton2 then opens the question
            ' editor for the focused group, 15, whose name that editor shows.
            avvio.MdiChildren.OfType(Of frmEditGruppo)().Single().SimpleButton2.PerformClick()
            Dim domande = avvio.MdiChildren.OfType(Of frmEditDomande)().Single()
            Assert.Equal("Organigramma", domande.txtDescrizione.Text)
            domande.chkNote.Checked = True
            domande.txtDescrizioneAllegato.Text = "Organigramma firmato"
            ' Stores the group's note flag and attachment description, which are checked on group
            ' 15 at the end.
            domande.SimpleButton8.PerformClick()
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmEditDomanda)
                             ' The first save, with no text, is refused. Then the question is
                             ' filled in, including its follow-up question, and saved.
                             d.SimpleButton8.PerformClick()
                             d.txtDomanda.Text = "Il bilancio 2024 è stato approvato?"
                             ' Mandatory for company types A and B only (all four are ticked at first).
                             d.chkM3.Checked = False
                             d.chkM4.Checked = False
                             d.chkApprofondimento.Checked = True
                             d.txtDomandaApprofondimento.Text = "In quale data?"
                             d.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            domande.SimpleButton1.PerformClick()
            ' The new question is focused after the save, and its stored fields are checked below
            ' by this ID.
            Dim nuova = domande.Id()
            Assert.Equal({"Esiste un organigramma?", "Il bilancio 2024 è stato approvato?"}, Colonna(domande.GridViewFascicoli, "DOMANDA"))
            ' Question 16 is used by client row 23, so SimpleButton5 only shows the refusal
            ' answered by the OK queued above.
            domande.GridViewFascicoli.FocusedRowHandle = Riga(domande.GridViewFascicoli, "ID", 16)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            domande.SimpleButton5.PerformClick()
            risposte.Verifica()
            Assert.Equal({"Inserire il testo della domanda", "Non è possibile eliminare la domamnda perchè utilizzata in fascicoli clienti"}, risposte.Messaggi)
            Assert.Equal(2, Colonna(domande.GridViewFascicoli, "ID").Count)

            Dim domanda As New clsT_DOMANDE
            Assert.True(domanda.Locate(nuova))
            Assert.Equal(15L, domanda.ID_T_GRUPPO)
            Assert.Equal(2S, domanda.ORDINE)
            ' M1 and M2 keep their initial ticks, and M3 and M4 were cleared by the test.
            Assert.Equal({True, True, False, False}, {domanda.M1, domanda.M2, domanda.M3, domanda.M4})
            Assert.True(domanda.APPROFONDIMENTO)
            Assert.Equal("In quale data?", domanda.DOMANDA_APPROFONDIMENTO)
        End Using
        Dim gruppo As New clsT_GRUPPI
        gruppo.Locate(15)
        Assert.True(gruppo.NOTE)
        Assert.Equal("Organigramma firmato", gruppo.DESCRIZIONE_ALLEGATO)
    End Sub

    ' A20: a model is linked to a question once; choosing it again for the same question is refused.
    <Fact>
    Public Sub ModelloDomanda_CollegatoUnaVolta()
        CreaModello()
        ' A model of studio 7 with a text ID; this is the row chosen each time scegli runs.
        Db.Esegui("INSERT INTO MODELLI (ID, ID_STUDIO, DESCRIZIONE, VERSIONE, NOME_FILE, TIPOLOGIA) VALUES ('007-BIL', 7, 'Modello bilancio', '1', 'bilancio', 'EXCEL')")
        ' Reused for both picks: it focuses model "007-BIL" in the chooser and confirms it.
        Dim scegli As Action(Of Form) = Sub(f)
                                            Dim sel = DirectCast(f, frmSelezionaModelli)
                                            sel.GridViewModelli.FocusedRowHandle = Riga(sel.GridViewModelli, "ID", "007-BIL")
                                            sel.cmdConferma.PerformClick()
                                        End Sub
        Using risposte As New RispostaDialoghi
            ' Inside the question dialog, SimpleButton1 pressed twice opens the model-link dialog
            ' twice, and SimpleButton7 then closes the question dialog. The responses after this
            ' one follow that order: first link dialog, its model pick, second link dialog, its
            ' pick, the duplicate warning, then the "select a model" refusal.
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmEditDomanda)
                             d.SimpleButton1.PerformClick()
                             d.SimpleButton1.PerformClick()
                             d.SimpleButton7.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim m = DirectCast(f, frmEditModelloDomanda)
                             ' The editor button on buttonModello opens the model chooser, which
                             ' the next queued response handles. The link is then saved as "Schema
                             ' bilancio".
                             PremiPulsanteEditor(m.buttonModello)
                             m.txtDescrizione.Text = "Schema bilancio"
                             m.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(scegli)
            risposte.Poi(Sub(f)
                             Dim m = DirectCast(f, frmEditModelloDomanda)
                             PremiPulsanteEditor(m.buttonModello)
                             ' Choosing the already linked model is refused with a warning and
                             ' leaves the field empty. So the following save is refused too, and
                             ' SimpleButton7 closes without storing.
                             Assert.Equal("", m.buttonModello.Text)
                             m.txtDescrizione.Text = "Ancora il bilancio"
                             m.SimpleButton8.PerformClick()
                             m.SimpleButton7.PerformClick()
                         End Sub)
            risposte.Poi(scegli)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            ' As frmEditDomande's Modifica does.
            Dim domanda As New frmEditDomanda
            ' Question 16 is set before ShowDialog so that the dialog loads that question.
            domanda.ID_DOMANDA = 16
            domanda.ShowDialog()
            risposte.Verifica()
            Assert.Equal({"Attenzione. Il modello selezionato è già stato associato a questa domanda", "Selezionare un modello"}, risposte.Messaggi)
        End Using
        Dim collegamenti = Tabella("SELECT ID_MODELLO, DESCRIZIONE FROM T_DOMANDE_MODELLI WHERE ID_DOMANDA=16")
        ' Only the first link was stored, with its own description.
        Assert.Equal(1, collegamenti.Rows.Count)
        Assert.Equal("Schema bilancio", collegamenti.Rows(0)("DESCRIZIONE"))
    End Sub

    ' D1: a file with no version, then the program 1.2.3.4 uploaded and its version confirmed; at its next
    ' login a workstation on 1.0.0.0 downloads it to the path on line 2 of info.txt in its program folder.
    <Fact>
    Public Sub Aggiornamento_UploadEDownloadAllAvvio()
        ' A one-byte file with no version. Uploading it yields "Saved" followed by "Errore
        ' nell'apertura del file".
        File.WriteAllBytes(Path.Combine(Db.Cartella, "vuoto.exe"), {0})
        Dim programma = CreaEseguibile("1.2.3.4")
        xAppLicenzaDeveloper = True
        Dim versioni As Decimal() = Nothing
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            ' Each SimpleButton7 press picks a file through the file dialog. The dialog starts in
            ' the test folder so that ScegliFile can choose by name. The version boxes are read
            ' after the second pick, and SimpleButton3 then confirms.
            risposte.Poi(Sub(f)
                             Dim u = DirectCast(f, frmUpdater)
                             u.OpenFileDialog1.InitialDirectory = Db.Cartella
                             u.SimpleButton7.PerformClick()
                             u.SimpleButton7.PerformClick()
                             versioni = {u.verA.Value, u.verB.Value, u.verC.Value, u.verD.Value}
                             u.SimpleButton3.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) ScegliFile(f, "vuoto.exe", "Open"))
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))   ' Saved
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))   ' Errore nell'apertura del file
            risposte.Poi(Sub(f) ScegliFile(f, "TalsaTix.exe", "Open"))
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))   ' Saved
            PremiNelRibbon(avvio, avvio.buttonAggiornamento)
            risposte.Verifica()
            Assert.Equal({"Saved", "Errore nell'apertura del file", "Saved"}, risposte.Messaggi)
        End Using
        ' The four boxes hold the parts of TalsaTix.exe's file version, 1.2.3.4.
        Assert.Equal({1D, 2D, 3D, 4D}, versioni)
        ' Confirming writes those parts to VERSIONE row 1, the published version that the login
        ' check compares with the program's own.
        Assert.Equal({1L, 2L, 3L, 4L}, Tabella("SELECT VER_A, VER_B, VER_C, VER_D FROM VERSIONE WHERE ID=1").Rows(0).ItemArray.Select(Function(v) CLng(v)))

        ' The workstation's next login: info.txt in its program folder names where the new program goes.
        licIDCODE = "ROSSI01"
        Dim info = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "info.txt")
        Dim scaricato = Path.Combine(Db.Cartella, "TALVOVEX.new")
        File.WriteAllLines(info, {"TALVOVEX", scaricato})
        ' The Finally removes info.txt even when an assertion fails, so no later test finds it in
        ' the program folder.
        Try
            Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
                risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
                risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
                avvio.VerificaAggiornamenti()
                risposte.Verifica()
                Assert.Equal({"Il programma non è aggiornato. E' necessario un riavvio per completare l'aggiornamento.",
                              "E' stata rilasciata una nuova versione del software" & vbCrLf & "Procede all'aggiornamento dei packages."}, risposte.Messaggi)
            End Using
        Finally
            File.Delete(info)
        End Try
        ' The file written at info.txt's second path has exactly the bytes of the uploaded
        ' TalsaTix.exe.
        Assert.Equal(File.ReadAllBytes(programma), File.ReadAllBytes(scaricato))
    End Sub

    ' D2: licences added by hand and from a .dlc file (one unreadable first), edited; Scadenze marks those
    ' expired at the chosen date, Pulisci removes them with their workstations; Elimina removes one.
    <Fact>
    Public Sub Licenze_AggiungiImportaScadenzePulisci()
        ' Company 11 shares code ROSSI01 with licence 30. The licence grid's ID_AZIENDA of 11 for
        ' that row comes from this match.
        Db.Esegui("INSERT INTO TD_AZIENDE (ID, ID_STUDIO, IDCODE, DENOMINAZIONE) VALUES (11, 7, 'ROSSI01', 'Rossi Srl')")
        Db.Esegui("INSERT INTO LICENZE (ID, IDCODE, SCADENZA, UTENZA) VALUES (30, 'ROSSI01', '2030-12-31', 'Rossi')")
        Db.Esegui("INSERT INTO LICENZE (ID, IDCODE, SCADENZA, UTENZA) VALUES (31, 'BRUNI01', '2030-12-31', 'Bruni')")
        ' Two workstations: one under a licence that stays valid, and one under ABC123, a licence
        ' the test adds later that expires.
        Db.Esegui("INSERT INTO LICENZE_HWID (ID, IDCODE, HWID) VALUES (32, 'ROSSI01', 'PC-ROSSI')")
        Db.Esegui("INSERT INTO LICENZE_HWID (ID, IDCODE, HWID) VALUES (33, 'ABC123', 'PC-ABC')")
        ' The second line of a .dlc file is read as the expiry date. Here it is not a date, so the
        ' import fails with the read-error message.
        File.WriteAllLines(Path.Combine(Db.Cartella, "errata.dlc"), {"Verdi spa", "non è una data", "XYZ789"})
        ' The date is written in the current culture's short-date format, so parsing it back under
        ' the same culture yields 30 June 2025.
        File.WriteAllLines(Path.Combine(Db.Cartella, "verdi.dlc"), {"Verdi spa", New Date(2025, 6, 30).ToString("d"), "XYZ789"})
        xAppLicenzaDeveloper = True
        Dim dopoScadenze As DataTable = Nothing
        Dim dopoPulisci As List(Of String) = Nothing
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            ' The licence window script. Two SimpleButton5 presses each open a new-licence dialog:
            ' one typed by hand, the other imported. SimpleButton9 then edits ABC123, and
            ' btnScadenze marks licences expired at 1 January 2027. SimpleButton11 cleans,
            ' SimpleButton6 deletes BRUNI01, and SimpleButton3 closes. The responses that follow
            ' match these dialogs in order.
            risposte.Poi(Sub(f)
                             Dim l = DirectCast(f, frmLicenze)
                             l.SimpleButton5.PerformClick()
                             l.SimpleButton5.PerformClick()
                             l.GridViewLicenze.FocusedRowHandle = Riga(l.GridViewLicenze, "IDCODE", "ABC123")
                             l.SimpleButton9.PerformClick()
                             l.dtData.DateTime = New Date(2027, 1, 1)
                             l.btnScadenze.PerformClick()
                             ' Copied so that whatever the later clean and delete steps do to the
                             ' grid's data leaves this snapshot as it was.
                             dopoScadenze = CType(l.GridLicenze.DataSource, DataTable).Copy()
                             l.SimpleButton11.PerformClick()
                             l.GridViewLicenze.FocusedRowHandle = Riga(l.GridViewLicenze, "IDCODE", "BRUNI01")
                             l.SimpleButton6.PerformClick()
                             dopoPulisci = Colonna(l.GridViewLicenze, "IDCODE")
                             l.SimpleButton3.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim e = DirectCast(f, frmEditLicenza)
                             e.txtIDCODE.Text = "ABC123"
                             e.dtScadenza.DateTime = New Date(2026, 12, 31)
                             e.txtUtenza.Text = "Rossi srl"
                             e.SimpleButton3.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim e = DirectCast(f, frmEditLicenza)
                             ' The first import picks errata.dlc and fails. The second picks
                             ' verdi.dlc and fills in the XYZ789 licence, and SimpleButton3 then
                             ' saves.
                             e.cmdImporta.PerformClick()
                             e.cmdImporta.PerformClick()
                             e.SimpleButton3.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) ScegliFile(f, "errata.dlc", "Open"))
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            risposte.Poi(Sub(f) ScegliFile(f, "verdi.dlc", "Open"))
            risposte.Poi(Sub(f)
                             Dim e = DirectCast(f, frmEditLicenza)
                             ' SimpleButton9 opened the dialog on the focused ABC123 licence.
                             Assert.Equal("ABC123", e.IDCODE)
                             e.txtAuth_Utenza.Text = "Studio Bianchi"
                             e.SimpleButton3.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Aggiornare lo status delle licenze ...?
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Eliminare le licenze già scadute ?
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Eliminare la licenza selezionata ?
            PremiNelRibbon(avvio, avvio.ButtonLicenze)
            risposte.Verifica()
            Assert.Equal("Errore nella lettura del file con i dati di licenza", risposte.Messaggi(0))
        End Using
        Dim scadute = dopoScadenze.Rows.Cast(Of DataRow).ToDictionary(Function(r) CStr(r("IDCODE")), Function(r) CBool(r("SCADUTO")))
        ' At 1 January 2027, ABC123 (31 December 2026) and XYZ789 (30 June 2025) have passed their
        ' expiry, and BRUNI01 and ROSSI01 (2030) have not.
        Assert.Equal(New Dictionary(Of String, Boolean) From {{"ABC123", True}, {"BRUNI01", False}, {"ROSSI01", False}, {"XYZ789", True}}, scadute)
        Dim abc = dopoScadenze.Select("IDCODE='ABC123'")(0)
        Assert.Equal(New Date(2026, 12, 31), abc("SCADENZA"))
        Assert.Equal("Rossi srl", abc("UTENZA"))
        Assert.Equal("Studio Bianchi", abc("AUTH_UTENZA"))
        Assert.Equal(New Date(2025, 6, 30), dopoScadenze.Select("IDCODE='XYZ789'")(0)("SCADENZA"))
        Assert.Equal(11L, dopoScadenze.Select("IDCODE='ROSSI01'")(0)("ID_AZIENDA"))
        ' Cleaning removed ABC123 and XYZ789, and SimpleButton6 removed BRUNI01, which leaves only
        ' ROSSI01.
        Assert.Equal({"ROSSI01"}, dopoPulisci)
        ' Workstation PC-ABC went with the expired ABC123 licence, while PC-ROSSI stays because
        ' ROSSI01 is still valid.
        Assert.Equal({"PC-ROSSI"}, Tabella("SELECT HWID FROM LICENZE_HWID").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
    End Sub

    ' D5 and the check after login: two published files are listed for a workstation without them and
    ' installed into the program folder; the next check lists nothing; a new version of one (the other
    ' package deleted) is listed and installed again.
    <Fact>
    Public Sub Packages_PubblicaInstallaNuovaVersione()
        ' Two package files in the test folder; their file names are what the package lists show.
        Dim leggimi = Path.Combine(Db.Cartella, "TALVOVEX.Leggimi.txt")
        Dim dati = Path.Combine(Db.Cartella, "TALVOVEX.Dati.txt")
        ' Where each package lands when installed: the same file name in the program's startup
        ' folder, for example TALVOVEX.Leggimi.txt there. The Finally at the end deletes these
        ' files.
        Dim installati = {leggimi, dati}.Select(Function(p) Path.Combine(Application.StartupPath, Path.GetFileName(p))).ToArray()
        File.WriteAllText(leggimi, "Leggimi 1")
        File.WriteAllText(dati, "Dati 1")
        xAppLicenzaDeveloper = True
        ' The workstation identity that VerificaUpdate runs as in this test.
        xHardwareId = "PC-ROSSI"
        Try
            Dim elenco As List(Of String) = Nothing
            Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
                risposte.Poi(Sub(f)
                                 Dim g = DirectCast(f, frmGestionePackages)
                                 ' Each cmdPubblica press publishes one file, picked by full path
                                 ' in the two responses queued after this one.
                                 g.cmdPubblica.PerformClick()
                                 g.cmdPubblica.PerformClick()
                                 elenco = Colonna(g.GridView1, "NOME_FILE")
                                 g.cmdChiudi.PerformClick()
                             End Sub)
                risposte.Poi(Sub(f) ScegliFile(f, leggimi, "Open"))
                risposte.Poi(Sub(f) ScegliFile(f, dati, "Open"))
                PremiNelRibbon(avvio, avvio.ButtonGestionePackages)
                ' The package list is expected in name order, with Dati before Leggimi.
                Assert.Equal({"TALVOVEX.Dati.txt", "TALVOVEX.Leggimi.txt"}, elenco)

                ' The workstation's login.
                Dim prima As List(Of String) = Nothing, dopo As List(Of String) = Nothing
                risposte.Poi(Sub(f)
                                 Dim s = DirectCast(f, frmSelezionaAggiornamenti)
                                 prima = Colonna(s.GridView1, "NOME_FILE")
                                 ' After installing, the list is empty and both files are in the
                                 ' program folder with their contents.
                                 s.cmdInstalla.PerformClick()
                                 dopo = Colonna(s.GridView1, "NOME_FILE")
                                 s.cmdChiudi.PerformClick()
                             End Sub)
                risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))   ' Aggiornamento dei packages completato
                avvio.VerificaUpdate()
                Assert.Equal({"TALVOVEX.Dati.txt", "TALVOVEX.Leggimi.txt"}, prima)
                Assert.Empty(dopo)
                Assert.Equal({"Leggimi 1", "Dati 1"}, installati.Select(Function(p) File.ReadAllText(p)))
                ' The login after that: nothing to list, no dialog.
                avvio.VerificaUpdate()

                ' A new version of one file; the other package deleted.
                File.WriteAllText(leggimi, "Leggimi 2")
                Dim versioni As List(Of String) = Nothing
                risposte.Poi(Sub(f)
                                 Dim g = DirectCast(f, frmGestionePackages)
                                 ' Publishing Leggimi again raises its version. Dati is then
                                 ' deleted after a Yes, leaving one row whose version is "2".
                                 g.cmdPubblica.PerformClick()
                                 g.GridView1.FocusedRowHandle = Riga(g.GridView1, "NOME_FILE", "TALVOVEX.Dati.txt")
                                 g.cmdElimina.PerformClick()
                                 versioni = Colonna(g.GridView1, "VERSIONE")
                                 g.cmdChiudi.PerformClick()
                             End Sub)
                risposte.Poi(Sub(f) ScegliFile(f, leggimi, "Open"))
                risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Eliminare il package selezionato?
                PremiNelRibbon(avvio, avvio.ButtonGestionePackages)
                Assert.Equal({"2"}, versioni)

                risposte.Poi(Sub(f)
                                 Dim s = DirectCast(f, frmSelezionaAggiornamenti)
                                 prima = Colonna(s.GridView1, "NOME_FILE")
                                 s.cmdInstalla.PerformClick()
                                 s.cmdChiudi.PerformClick()
                             End Sub)
                risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
                ' Only the package with a new version is listed, and its installed copy is
                ' replaced with the new text.
                avvio.VerificaUpdate()
                risposte.Verifica()
                Assert.Equal({"TALVOVEX.Leggimi.txt"}, prima)
                Assert.Equal("Leggimi 2", File.ReadAllText(installati(0)))
            End Using
        Finally
            ' All tests share the program folder, so the installed packages are removed even when
            ' an assertion fails.
            For Each p In installati
                File.Delete(p)
            Next
        End Try
    End Sub

    ' A small program file, TalsaTix.exe in the test folder, carrying this file version.
    Private Function CreaEseguibile(versione As String) As String
        ' An assembly named TalsaTix whose assembly version equals the requested file version.
        Dim nome As New Reflection.AssemblyName("TalsaTix") With {.Version = New Version(versione)}
        ' Save access with Db.Cartella as the directory, so Save writes the file into the test
        ' folder.
        Dim assembly = AppDomain.CurrentDomain.DefineDynamicAssembly(nome, Reflection.Emit.AssemblyBuilderAccess.Save, Db.Cartella)
        ' Sets AssemblyFileVersion, which DefineVersionInfoResource writes into the Win32 version
        ' resource, where file-version readers find it.
        assembly.SetCustomAttribute(New Reflection.Emit.CustomAttributeBuilder(GetType(Reflection.AssemblyFileVersionAttribute).GetConstructor({GetType(String)}), {versione}))
        assembly.DefineVersionInfoResource()
        ' The module's file name is the one passed to Save, which makes it the file Save writes.
        assembly.DefineDynamicModule("TalsaTix", "TalsaTix.exe")
        assembly.Save("TalsaTix.exe")
        Return Path.Combine(Db.Cartella, "TalsaTix.exe")
    End Function

    ' Opens the template editor on version 13 as A15's choice and the ribbon's "Editor Fascicolo" do.
    Private Function ApriEditor(avvio As frmAvvio) As frmEditSezione
        ' Setting dossier 13 and calling ImpostaAziendaFascicolo takes the place of the chooser,
        ' and enables ButtonEditFascicolo as VersioneModello_Scelta shows.
        xAziIdFascicolo = 13
        avvio.ImpostaAziendaFascicolo()
        PremiNelRibbon(avvio, avvio.ButtonEditFascicolo)
        ' Single throws if the press opened no section editor, or more than one.
        Return avvio.MdiChildren.OfType(Of frmEditSezione)().Single()
    End Function

    ' The main window as the program builds it: the default instance (forms open their MDI children in it),
    ' its start timer stopped, the ribbon set up for the licence options.
    Private Function ApriAvvio() As frmAvvio
        ' The default instance, so forms that open their MDI children in My.Forms.frmAvvio put
        ' them in this window. Disposing it in a Using lets the next access build a new instance.
        Dim f = TALVOVEX.My.MyProject.Forms.frmAvvio
        ' Stopped before Show so that Timer1_Tick, which runs the login sequence, never fires in
        ' these tests.
        f.Timer1.Enabled = False
        f.Show()
        ' Reads the licence flags the test has just set.
        f.ImpostaButtonBar()
        Return f
    End Function

    ' A template of studio 7: version 13, section 14 (questionnaires), group 15, question 16 required for type 1.
    Private Sub CreaModello()
        ' Version 13 is the studio's default (PREDEFINITA 1), which is why it reads False once a
        ' copy is made default.
        Db.Esegui("INSERT INTO T_VERSIONI (ID, ID_STUDIO, DESCRIZIONE, VERSIONE, REVISIONE, ATTIVA, PREDEFINITA) VALUES (13, 7, 'Modello 2025', 1, 0, 1, 1)")
        Db.Esegui("INSERT INTO T_SEZIONI (ID, ID_T_VERSIONE, DESCRIZIONE, ORDINE, ID_TIPOLOGIA) VALUES (14, 13, 'Organizzazione', 1, 1)")
        Db.Esegui("INSERT INTO T_GRUPPI (ID, ID_T_SEZIONE, DESCRIZIONE, ORDINE) VALUES (15, 14, 'Organigramma', 1)")
        ' Only M1 is set on question 16, and the duplicate test reads it back as "True" in the
        ' copy.
        Db.Esegui("INSERT INTO T_DOMANDE (ID, ID_T_GRUPPO, DOMANDA, ORDINE, M1) VALUES (16, 15, 'Esiste un organigramma?', 1, 1)")
    End Sub

End Class
