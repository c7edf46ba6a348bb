' The questionnaire of a client dossier (C11-C16), behind the licence: company 11 of studio 7, whose
' active dossier 30 is built from template 13 by CreaNuovoFascicolo; attachments kept in the database.
Public Class QuestionarioTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a fresh database, because xUnit builds a new instance of the class for every
    ''' test; the database's folder also serves as the user documents folder.
    ''' </summary>
    Private ReadOnly Db As New DatabaseDiProva

    ''' <summary>
    ''' Sets the shared global state that the forms read (studio, company, licence flags, current
    ''' dossier). It then builds one template with three sections and copies it into a dossier, so
    ''' every test starts from the same data.
    ''' </summary>
    Public Sub New()
        licIdStudio = 7
        xIdAzienda = 11
        xAppLicenzaDemo = False
        ' Only the client licence flag is on. The others are turned off explicitly, because these
        ' globals are shared and would otherwise keep whatever an earlier test left in them.
        xAppLicenzaCliente = True
        xAppLicenzaStudio = False
        xAppLicenzaProfessionista = False
        xAppLicenzaDeveloper = False
        xAziIdFascicolo = 30
        xAziFascicoloBloccato = False
        xAziTipologiaAzienda = 1
        xAllegatiCloud = True
        ' Files that the code writes into the user documents folder end up in the test database's
        ' folder.
        xAppUserDocument = Db.Cartella
        ' The company's type 1 matches xAziTipologiaAzienda set above.
        Db.Esegui("INSERT INTO TD_AZIENDE (ID, ID_STUDIO, IDCODE, DENOMINAZIONE, TIPOLOGIA_AZIENDA) VALUES (11, 7, 'ROSSI01', 'Rossi Srl', 1)")
        ' Section 14 (questionnaire): group 15 with notes; question 16 required for type 1, question 17
        ' not required, both with a follow-up.
        Db.Esegui("INSERT INTO T_VERSIONI (ID, ID_STUDIO, DESCRIZIONE, VERSIONE, REVISIONE, ATTIVA, PREDEFINITA) VALUES (13, 7, 'Modello 2025', 1, 0, 1, 1)")
        Db.Esegui("INSERT INTO T_SEZIONI (ID, ID_T_VERSIONE, DESCRIZIONE, ORDINE, ID_TIPOLOGIA) VALUES (14, 13, 'Organizzazione', 1, 1)")
        ' NOTE=1 is what makes the questions window show the note box that
        ' NoteGruppo_RestanoDopoChiudi fills.
        Db.Esegui("INSERT INTO T_GRUPPI (ID, ID_T_SEZIONE, DESCRIZIONE, ORDINE, NOTE) VALUES (15, 14, 'Organigramma', 1, 1)")
        ' ANNOTAZIONI=1 lets the editor take annotations, which the first test types in and reads
        ' back from NOTE.
        Db.Esegui("INSERT INTO T_DOMANDE (ID, ID_T_GRUPPO, DOMANDA, ORDINE, M1, APPROFONDIMENTO, DOMANDA_APPROFONDIMENTO, ANNOTAZIONI) VALUES (16, 15, 'Esiste un organigramma?', 1, 1, 1, 'Serve un intervento esterno?', 1)")
        Db.Esegui("INSERT INTO T_DOMANDE (ID, ID_T_GRUPPO, DOMANDA, ORDINE, APPROFONDIMENTO, DOMANDA_APPROFONDIMENTO) VALUES (17, 15, 'Le deleghe sono scritte?', 2, 1, 'Serve un intervento esterno?')")
        ' Section 18 (questionnaire): group 19 of documents, with expiry and update frequency.
        Db.Esegui("INSERT INTO T_SEZIONI (ID, ID_T_VERSIONE, DESCRIZIONE, ORDINE, ID_TIPOLOGIA) VALUES (18, 13, 'Documentazione', 2, 1)")
        ' DESCRIZIONE_ALLEGATO is the text that appears as a message when the documents test
        ' closes the group.
        Db.Esegui("INSERT INTO T_GRUPPI (ID, ID_T_SEZIONE, DESCRIZIONE, ORDINE, ALLEGATO, SCADENZA, FREQUENZA, DESCRIZIONE_ALLEGATO) VALUES (19, 18, 'Visure', 1, 1, 1, 1, 'Visura camerale aggiornata')")
        Db.Esegui("INSERT INTO T_DOMANDE (ID, ID_T_GRUPPO, DOMANDA, ORDINE) VALUES (20, 19, 'La visura è aggiornata?', 1)")
        ' Section 21 (check list of intervention strategies): group 22, question 23.
        Db.Esegui("INSERT INTO T_SEZIONI (ID, ID_T_VERSIONE, DESCRIZIONE, ORDINE, ID_TIPOLOGIA) VALUES (21, 13, 'Strategie', 3, 2)")
        ' ID_TIPOLOGIA 2 keeps this section out of Questionari and makes it the only entry in the
        ' check list.
        Db.Esegui("INSERT INTO T_GRUPPI (ID, ID_T_SEZIONE, DESCRIZIONE, ORDINE) VALUES (22, 21, 'Ristrutturazione', 1)")
        Db.Esegui("INSERT INTO T_DOMANDE (ID, ID_T_GRUPPO, DOMANDA, ORDINE, M1) VALUES (23, 22, 'Piano di rientro concordato?', 1, 1)")
        ' ATTIVA=1 makes this the dossier that Carica Fascicolo Attivo is expected to load.
        Db.Esegui("INSERT INTO D_VERSIONI (ID, ID_STUDIO, ID_AZIENDA, ID_T_VERSIONI, DESCRIZIONE, ATTIVA, ANNO) VALUES (30, 7, 11, 13, 'Fascicolo 2025', 1, 2025)")
        ' CreaNuovoFascicolo copies template 13 into dossier 30. The tests then find the copies in
        ' D_SEZIONI, D_GRUPPI and D_DOMANDE through their ID_T_ template columns.
        Assert.True(New clsD_VERSIONI().CreaNuovoFascicolo(13, 30))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The cloud flag is shared state, so it is set back to False before the test database is
        ' released.
        xAllegatiCloud = False
        Db.Dispose()
    End Sub

    ' C11: two questions answered from "Questionari"; closing the group, then the section, revalidates them.
    ' The groups grid shows the group's compiled flag in column C.
    <Fact>
    Public Sub Questionari_RisposteEValidazione()
        ' Marks the dossier's copy of group 15 as compiled beforehand, so column C of the groups
        ' grid is expected to read True.
        Db.Esegui("UPDATE D_GRUPPI SET COMPILATO=1 WHERE ID_T_GRUPPO=15")
        Dim sezioni As List(Of String) = Nothing, sezioneV As List(Of String) = Nothing, gruppoC As List(Of String) = Nothing, gruppoV As List(Of String) = Nothing
        Dim si As List(Of String) = Nothing, v As List(Of String) = Nothing
        Dim pannelloSuNo, pannelloSuSi As Boolean
        ' With no current dossier, the ribbon button has to load one, and the later checks on
        ' dossier 30 expect it to pick the active one.
        xAziIdFascicolo = 0
        ' Handlers queued with Poi are applied to the windows in the order those windows open. The
        ' queue below therefore follows that order: sections, groups, questions, then the editor
        ' twice.
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            ' Loads the dossier first; Questionari is pressed only after all the handlers are
            ' queued.
            PremiNelRibbon(avvio, avvio.BarButtonItem4)   ' Carica Fascicolo Attivo
            risposte.Poi(Sub(f)
                             Dim s = DirectCast(f, frmCliSezioni)
                             ' Only the two type 1 sections are listed, in their ORDINE order.
                             sezioni = Mostrati(s.GridSezioni, "DESCRIZIONE")
                             ' Opens the focused first section, Organizzazione. The whole nested
                             ' walk through groups, questions and editors happens inside this
                             ' click.
                             s.SimpleButton2.PerformClick()
                             ' Polls until the first section shows as validated, which follows the
                             ' closing of its group. The second section is never answered and
                             ' stays False.
                             Attendi(Function() Mostrati(s.GridSezioni, "V")(0) = "True")
                             sezioneV = Mostrati(s.GridSezioni, "V")
                             s.SimpleButton6.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim g = DirectCast(f, frmCliGruppi)
                             Assert.Equal("Organizzazione", g.Text)
                             ' Opens the only group, Organigramma.
                             g.SimpleButton2.PerformClick()
                             Attendi(Function() Mostrati(g.GridDomande, "V")(0) = "True")
                             gruppoC = Mostrati(g.GridDomande, "C")
                             gruppoV = Mostrati(g.GridDomande, "V")
                             g.SimpleButton6.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmCliDomande)
                             Assert.Equal("Domande per il gruppo Organigramma", d.Text)
                             ' The first click opens question 16 on row 0. Moving the focus to row
                             ' 1 and clicking again opens question 17, matching the two editor
                             ' handlers queued next.
                             d.SimpleButton2.PerformClick()
                             d.GridViewDomande.FocusedRowHandle = 1
                             d.SimpleButton2.PerformClick()
                             ' Read after both editors have closed: question 16 is answered yes,
                             ' question 17 no, and both are validated.
                             si = Mostrati(d.GridDomande, "SI")
                             v = Mostrati(d.GridDomande, "V")
                             d.SimpleButton6.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim q = DirectCast(f, frmAziEditDomanda)
                             Assert.Equal("Esiste un organigramma?", q.txtDomanda.Text)
                             ' Ticking No shows the follow-up panel and ticking Yes hides it, and
                             ' both states are captured. Yes is the answer left in place, so
                             ' R_RISPOSTA ends as "SI".
                             q.chkRNO.Checked = True
                             pannelloSuNo = q.PannelloDomandaAggiuntiva.Visible
                             q.chkRSI.Checked = True
                             pannelloSuSi = q.PannelloDomandaAggiuntiva.Visible
                             q.txtAnnotazioni.Text = "Organigramma del 2024"
                             ' SimpleButton8 confirms the editor, and the annotations are stored
                             ' in NOTE.
                             q.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim q = DirectCast(f, frmAziEditDomanda)
                             ' Question 17 is answered No and its follow-up Yes; the test expects
                             ' R_NO, A_SI and also A_INTERVENTO to be set.
                             q.chkRNO.Checked = True
                             q.chkASI.Checked = True
                             q.SimpleButton8.PerformClick()
                         End Sub)
            ' Every queued handler runs inside this click, because each window opens from the one
            ' before it.
            PremiNelRibbon(avvio, avvio.ButtonQuestionari)
            risposte.Verifica()
        End Using
        Assert.Equal({"Organizzazione", "Documentazione"}, sezioni)
        Assert.True(pannelloSuNo)
        Assert.False(pannelloSuSi)
        Assert.Equal({"True", "False"}, si)
        Assert.Equal({"True", "True"}, v)
        Assert.Equal({"True"}, gruppoC)
        Assert.Equal({"True"}, gruppoV)
        ' Closing the group and then the section validated only the first section.
        Assert.Equal({"True", "False"}, sezioneV)
        Dim d16 = Tabella("SELECT * FROM D_DOMANDE WHERE ID_T_DOMANDE=16").Rows(0)
        Assert.True(CBool(d16("COMPILATO")))
        Assert.Equal("SI", d16("R_RISPOSTA"))
        Assert.Equal("Organigramma del 2024", d16("NOTE"))
        Dim d17 = Tabella("SELECT * FROM D_DOMANDE WHERE ID_T_DOMANDE=17").Rows(0)
        Assert.True(CBool(d17("R_NO")))
        Assert.True(CBool(d17("A_SI")))
        Assert.True(CBool(d17("A_INTERVENTO")))
        ' Answering sets the dossier's update date; VALIDATO is checked next.
        Assert.False(IsDBNull(Valore("SELECT DATA_AGGIORNAMENTO FROM D_VERSIONI WHERE ID=30")))
        ' The other questionnaire section is not validated yet: nor is the dossier.
        Assert.False(CBool(Valore("SELECT VALIDATO FROM D_VERSIONI WHERE ID=30")))
    End Sub

    ' C16: "Check List Strategie di Intervento" lists the sections of type 2 alone.
    <Fact>
    Public Sub CheckList_SoloSezioniDiStrategia()
        Dim sezioni As List(Of String) = Nothing, sezioneV As List(Of String) = Nothing
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            ' Here xAziIdFascicolo is still 30, as set in the constructor.
            PremiNelRibbon(avvio, avvio.BarButtonItem4)   ' Carica Fascicolo Attivo
            risposte.Poi(Sub(f)
                             Dim s = DirectCast(f, frmCliSezioni)
                             sezioni = Mostrati(s.GridSezioni, "DESCRIZIONE")
                             ' Control.OnDoubleClick is protected, so it is invoked through
                             ' reflection to raise a real double click on the grid. The double
                             ' click must open the section just as SimpleButton2 does in the first
                             ' test.
                             GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(s.GridSezioni, {EventArgs.Empty})
                             Attendi(Function() Mostrati(s.GridSezioni, "V")(0) = "True")
                             sezioneV = Mostrati(s.GridSezioni, "V")
                             s.SimpleButton6.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim g = DirectCast(f, frmCliGruppi)
                             ' Opens and closes the only group and then the only question of the
                             ' strategy section; the editor handler follows in the queue.
                             g.SimpleButton2.PerformClick()
                             g.SimpleButton6.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmCliDomande)
                             d.SimpleButton2.PerformClick()
                             d.SimpleButton6.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim q = DirectCast(f, frmAziEditDomanda)
                             Assert.Equal("Piano di rientro concordato?", q.txtDomanda.Text)
                             q.chkRSI.Checked = True
                             q.SimpleButton8.PerformClick()
                         End Sub)
            PremiNelRibbon(avvio, avvio.ButtonCheckList)
            risposte.Verifica()
        End Using
        ' Only the type 2 section is listed, and answering its one required question validates it.
        Assert.Equal({"Strategie"}, sezioni)
        Assert.Equal({"True"}, sezioneV)
        Assert.True(CBool(Valore("SELECT R_SI FROM D_DOMANDE WHERE ID_T_DOMANDE=23")))
    End Sub

    ' C12: the proposed models of a question; one is saved where the user chooses, the other has no file.
    <Fact>
    Public Sub DownloadModello_SalvatoDoveScelto()
        ' The model's file is uploaded under the same id that the MODELLI row uses, so only this
        ' model has something to download.
        Dim modello = Path.Combine(Db.Cartella, "bilancio.xlsx")
        ' Arbitrary bytes, which are checked unchanged after the download.
        File.WriteAllBytes(modello, {80, 75, 3, 4, 9})
        Assert.True(New clsFILESTORAGE().UploadFile(modello, "007-BIL", "M", True))
        Db.Esegui("INSERT INTO MODELLI (ID, ID_STUDIO, DESCRIZIONE, VERSIONE, NOME_FILE, TIPOLOGIA) VALUES ('007-BIL', 7, 'Modello bilancio', '1', 'bilancio', 'EXCEL')")
        ' No file is uploaded for this model, so its download shows "File non trovato".
        Db.Esegui("INSERT INTO MODELLI (ID, ID_STUDIO, DESCRIZIONE, VERSIONE, NOME_FILE, TIPOLOGIA) VALUES ('007-ORG', 7, 'Organigramma tipo', '1', 'organigramma', 'WORD')")
        ' Both models are linked to template question 16, so they appear in the editor of its
        ' dossier copy.
        Db.Esegui("INSERT INTO T_DOMANDE_MODELLI (ID, ID_DOMANDA, ID_MODELLO, DESCRIZIONE) VALUES (40, 16, '007-BIL', 'Modello bilancio')")
        Db.Esegui("INSERT INTO T_DOMANDE_MODELLI (ID, ID_DOMANDA, ID_MODELLO, DESCRIZIONE) VALUES (41, 16, '007-ORG', 'Organigramma tipo')")
        Dim modelli As List(Of String) = Nothing
        Dim filtro As String = Nothing, proposto As String = Nothing
        ' There is no main window here. The editor is opened directly below, and the queue covers
        ' its save dialog and two message boxes.
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim q = DirectCast(f, frmAziEditDomanda)
                             Assert.True(q.PanelModelli.Visible)
                             modelli = Mostrati(q.GridModelli, "DESCRIZIONE")
                             ' Riga finds the row handle by description, so the focus does not
                             ' depend on the grid's order.
                             q.GridViewModelli.FocusedRowHandle = Riga(q.GridViewModelli, "DESCRIZIONE", "Modello bilancio")
                             ' Makes the save dialog start in the test folder, where ScegliFile
                             ' picks "m.xlsx".
                             q.SaveFileDialog1.InitialDirectory = Db.Cartella
                             ' First download: the save dialog opens and ScegliFile answers it,
                             ' then "Modello salvato correctly" is not shown; the message is
                             ' "Modello salvato correttamente", answered with OK.
                             q.ButtonModello.PerformClick()
                             ' Filter and file name are read after the dialog has closed, so
                             ' FileName holds the chosen "m.xlsx". The EXCEL type gives the xlsx
                             ' filter.
                             filtro = q.SaveFileDialog1.Filter
                             proposto = Path.GetFileName(q.SaveFileDialog1.FileName)
                             q.GridViewModelli.FocusedRowHandle = Riga(q.GridViewModelli, "DESCRIZIONE", "Organigramma tipo")
                             ' Second download: there is no stored file, so no save dialog opens,
                             ' only the "File non trovato" message.
                             q.ButtonModello.PerformClick()
                             q.SimpleButton7.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) ScegliFile(f, "m.xlsx", "Save"))
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            ' As frmCliDomande's Modifica opens a question.
            Using q As New frmAziEditDomanda
                ' The editor takes the id of the dossier copy, not the id of the template
                ' question.
                q.ID_DOMANDA = CLng(Valore("SELECT ID FROM D_DOMANDE WHERE ID_T_DOMANDE=16"))
                q.ShowDialog()
            End Using
            risposte.Verifica()
            ' Messaggi holds the message box texts in the order they appeared.
            Assert.Equal({"Modello salvato correttamente", "File non trovato"}, risposte.Messaggi)
        End Using
        Assert.Equal({"Modello bilancio", "Organigramma tipo"}, modelli)
        Assert.Equal("File Excel|*.xlsx", filtro)
        Assert.Equal("m.xlsx", proposto)
        Assert.Equal({CByte(80), CByte(75), CByte(3), CByte(4), CByte(9)}, File.ReadAllBytes(Path.Combine(Db.Cartella, "m.xlsx")))
    End Sub

    ' C13: two documents added (the first after two mistakes), one edited, one deleted, one viewed.
    <Fact>
    Public Sub AllegatiGruppo_AggiungiModificaEliminaVisualizza()
        ' The dossier copy of group 19, whose flags call for documents with an expiry and an
        ' update frequency.
        Dim gruppo = CLng(Valore("SELECT ID FROM D_GRUPPI WHERE ID_T_GRUPPO=19"))
        ' The two files have different contents, so the viewed file can be told apart by its text.
        File.WriteAllText(Path.Combine(Db.Cartella, "visura.pdf"), "Visura camerale Rossi Srl")
        File.WriteAllText(Path.Combine(Db.Cartella, "statuto.pdf"), "Statuto Rossi Srl")
        Dim descrizioni As List(Of String) = Nothing, scadenze As List(Of String) = Nothing, preavvisi As List(Of String) = Nothing
        Dim dopoModifica As List(Of String) = Nothing, dopoElimina As List(Of String) = Nothing
        Using risposte As New RispostaDialoghi
            ' Every action in this one handler runs in turn, and each nested window or message is
            ' answered by the next queued handler. The order is: first document with its two error
            ' messages and file dialog, second document, edit, delete confirmation, then the
            ' closing message.
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmCliDomande)
                             d.cmdNuovo.PerformClick()
                             ' The second new document is the statuto, without an expiry.
                             d.cmdNuovo.PerformClick()
                             descrizioni = Mostrati(d.GridControlAllegati, "DESCRIZIONE")
                             ' The expiry is one year (ANNUALE) after the document date and the
                             ' reminder falls 30 days before it. The second row has neither, so
                             ' its cells are empty.
                             scadenze = Mostrati(d.GridControlAllegati, "SCADENZA")
                             preavvisi = Mostrati(d.GridControlAllegati, "PREAVVISO")
                             d.GridViewAllegati.FocusedRowHandle = 0
                             ' Edits row 0, the visura, which reopens the document form with its
                             ' saved values.
                             d.SimpleButton4.PerformClick()
                             dopoModifica = Mostrati(d.GridControlAllegati, "PREAVVISO")
                             d.GridViewAllegati.FocusedRowHandle = 1
                             ' Deletes row 1, the statuto, once the Yes confirmation is given.
                             d.cmdElimina.PerformClick()
                             dopoElimina = Mostrati(d.GridControlAllegati, "DESCRIZIONE")
                             ' Viewing opens the file through the desktop, so it runs with PATH
                             ' and TMPDIR redirected.
                             ApriConIlDesktop(Sub() d.SimpleButton3.PerformClick())
                             d.SimpleButton7.PerformClick()
                             d.SimpleButton6.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmNuovoAllegatoGruppo)
                             Assert.Equal("Nuovo Allegato", a.Text)
                             ' Confirming before any file is chosen gives "Selezionare un file".
                             a.SimpleButton8.PerformClick()
                             a.OpenFileDialog1.InitialDirectory = Db.Cartella
                             ' Presses the editor button that opens the file dialog, which is
                             ' answered with visura.pdf.
                             PremiPulsanteEditor(a.ButtonProprietario)
                             ' A file is chosen but there is no description yet, so "Inserire una
                             ' descrizione per il file" appears.
                             a.SimpleButton8.PerformClick()
                             a.txtDescrizione.Text = "Visura camerale"
                             a.dtDataAllegato.DateTime = #2025-01-01#
                             a.FrequenzaAggiornamento.SelectedIndex = 2   ' ANNUALE
                             a.chkPreavviso.Checked = True
                             a.intPreavviso.Value = 30
                             a.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))   ' Selezionare un file
            risposte.Poi(Sub(f) ScegliFile(f, "visura.pdf", "Open"))
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))   ' Inserire una descrizione per il file
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmNuovoAllegatoGruppo)
                             a.OpenFileDialog1.InitialDirectory = Db.Cartella
                             PremiPulsanteEditor(a.ButtonProprietario)
                             a.txtDescrizione.Text = "Statuto"
                             ' With no expiry, this document shows no expiry or reminder dates.
                             a.chkScadenza.Checked = False
                             a.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) ScegliFile(f, "statuto.pdf", "Open"))
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmNuovoAllegatoGruppo)
                             ' The edit form opens with the saved description.
                             Assert.Equal("Visura camerale", a.txtDescrizione.Text)
                             a.txtDescrizione.Text = "Visura camerale 2025"
                             ' Half-yearly moves the expiry to six months after the document date,
                             ' and the reminder stays 30 days before it.
                             a.FrequenzaAggiornamento.SelectedIndex = 1   ' SEMESTRALE
                             a.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Cancellare l'allegato selezionato ?
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))    ' the group type's description of the documents
            ' As frmCliGruppi opens a group's questions.
            Using d As New frmCliDomande(gruppo)
                d.ShowDialog()
            End Using
            risposte.Verifica()
            Assert.Equal({"Selezionare un file", "Inserire una descrizione per il file", "Cancellare l'allegato selezionato ?", "Visura camerale aggiornata"}, risposte.Messaggi)
        End Using
        Assert.Equal({"Visura camerale", "Statuto"}, descrizioni)
        ' Dates are compared in the current culture's short format, which is how the grid formats
        ' them.
        Assert.Equal({#2026-01-01#.ToString("d"), ""}, scadenze)
        Assert.Equal({#2025-12-02#.ToString("d"), ""}, preavvisi)
        ' Editing keeps the reminder: 30 days before the new half-yearly expiry.
        Assert.Equal(#2025-06-01#.ToString("d"), dopoModifica(0))
        Assert.Equal({"Visura camerale 2025"}, dopoElimina)
        ' The one remaining link is read together with its document row, to check the frequency
        ' flags and the storage id.
        Dim resta = Tabella("SELECT G.FREQUENZA_6, G.FREQUENZA_12, A.IDENTIFICATIVO FROM D_ALLEGATI_GRUPPO G INNER JOIN D_ALLEGATI A ON A.ID = G.ID_ALLEGATO WHERE G.ID_D_GRUPPO=" & gruppo)
        Assert.Equal(1, resta.Rows.Count)
        ' The edit moved it from yearly to half-yearly.
        Assert.Equal({True, False}, {CBool(resta.Rows(0)("FREQUENZA_6")), CBool(resta.Rows(0)("FREQUENZA_12"))})
        Dim identificativo = CStr(resta.Rows(0)("IDENTIFICATIVO"))
        ' Only the remaining document's file is left in FILESTORAGE; the deleted statuto's file
        ' was removed along with it.
        Assert.Equal({identificativo}, Tabella("SELECT ID FROM FILESTORAGE").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        ' Viewed: downloaded into the cache and handed to the desktop.
        Assert.Equal("Visura camerale Rossi Srl", File.ReadAllText(Path.Combine(Application.StartupPath, "cache", identificativo & ".pdf")))
        ' The program in stubs/bin writes this log in TMPDIR. The test polls for it because that
        ' program runs as a separate process.
        Attendi(Function() File.Exists(Path.Combine(Db.Cartella, "talvovex-shell.log")))
        Assert.Contains(identificativo & ".pdf", File.ReadAllText(Path.Combine(Db.Cartella, "talvovex-shell.log")))
        ' Closing the group lists its files.
        Assert.Equal(identificativo & ".pdf", Valore("SELECT D_ALLEGATI FROM D_GRUPPI WHERE ID=" & gruppo))
    End Sub

    ' A document that a group of another dossier still uses keeps its file when deleted here;
    ' deleting its last link removes the file.
    <Fact>
    Public Sub AllegatiGruppo_FileCondivisoResta()
        ' A second, inactive dossier built from the same template, so group 19 exists in both
        ' dossiers.
        Db.Esegui("INSERT INTO D_VERSIONI (ID, ID_STUDIO, ID_AZIENDA, ID_T_VERSIONI, DESCRIZIONE, ATTIVA, ANNO) VALUES (31, 7, 11, 13, 'Fascicolo 2026', 0, 2026)")
        Assert.True(New clsD_VERSIONI().CreaNuovoFascicolo(13, 31))
        ' Each dossier has its own copy of group 19, told apart through the dossier of its
        ' section.
        Dim gruppo30 = CLng(Valore("SELECT G.ID FROM D_GRUPPI G INNER JOIN D_SEZIONI S ON G.ID_SEZIONE = S.ID WHERE G.ID_T_GRUPPO=19 AND S.ID_FASCICOLO=30"))
        Dim gruppo31 = CLng(Valore("SELECT G.ID FROM D_GRUPPI G INNER JOIN D_SEZIONI S ON G.ID_SEZIONE = S.ID WHERE G.ID_T_GRUPPO=19 AND S.ID_FASCICOLO=31"))
        ' One stored document linked to both dossiers' groups, as a duplicated dossier shares it.
        Dim documento = Path.Combine(Db.Cartella, "visura.pdf")
        File.WriteAllText(documento, "Visura camerale Rossi Srl")
        ' One stored file, one D_ALLEGATI row and two D_ALLEGATI_GRUPPO links.
        Assert.True(New clsFILESTORAGE().UploadFile(documento, "FF0000AA001", "A", True))
        Db.Esegui("INSERT INTO D_ALLEGATI (ID, ID_AZIENDA, ID_FASCICOLO, IDENTIFICATIVO, DESCRIZIONE) VALUES (40, 11, 30, 'FF0000AA001', 'Visura')")
        Db.Esegui("INSERT INTO D_ALLEGATI_GRUPPO (ID, ID_D_GRUPPO, ID_ALLEGATO) VALUES (41, " & gruppo30 & ", 40)")
        Db.Esegui("INSERT INTO D_ALLEGATI_GRUPPO (ID, ID_D_GRUPPO, ID_ALLEGATO) VALUES (42, " & gruppo31 & ", 40)")
        Dim restano As New List(Of Long)
        ' Deletes the document from the dossier 30 group first and then from the dossier 31 group,
        ' switching the current dossier to match each time.
        For Each gruppo In {gruppo30, gruppo31}
            xAziIdFascicolo = If(gruppo = gruppo30, 30, 31)
            Using risposte As New RispostaDialoghi
                risposte.Poi(Sub(f)
                                 Dim d = DirectCast(f, frmCliDomande)
                                 ' Deletes the group's focused document, which is its only one,
                                 ' once Yes is confirmed.
                                 d.cmdElimina.PerformClick()
                                 d.SimpleButton6.PerformClick()
                             End Sub)
                risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Cancellare l'allegato selezionato ?
                Using d As New frmCliDomande(gruppo)
                    d.ShowDialog()
                End Using
                risposte.Verifica()
            End Using
            ' Counts after each pass: the links, the document row and the stored file.
            restano.Add(Conta("SELECT ID FROM D_ALLEGATI_GRUPPO"))
            restano.Add(Conta("SELECT ID FROM D_ALLEGATI WHERE ID=40"))
            restano.Add(Conta("SELECT ID FROM FILESTORAGE WHERE ID='FF0000AA001'"))
        Next
        ' After the first pass one link, the document and its file remain; after the second pass
        ' nothing remains.
        Assert.Equal({1L, 1L, 1L, 0L, 0L, 0L}, restano)
    End Sub

    ' C14: the group's note is kept when the window is closed, and shown when it is opened again.
    <Fact>
    Public Sub NoteGruppo_RestanoDopoChiudi()
        Dim gruppo = CLng(Valore("SELECT ID FROM D_GRUPPI WHERE ID_T_GRUPPO=15"))
        Dim riaperta As String = Nothing
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmCliDomande)
                             ' Visible because group 15 has NOTE=1.
                             Assert.True(d.txtNote.Visible)
                             d.txtNote.Text = "in attesa del commercialista"
                             ' Closes with no other save step, so the note has to be stored by
                             ' closing the window.
                             d.SimpleButton6.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             riaperta = DirectCast(f, frmCliDomande).txtNote.Text
                             DirectCast(f, frmCliDomande).SimpleButton6.PerformClick()
                         End Sub)
            ' The same group is opened twice: the first handler types the note and the second
            ' reads it back.
            For i = 1 To 2
                Using d As New frmCliDomande(gruppo)
                    d.ShowDialog()
                End Using
            Next
            risposte.Verifica()
        End Using
        Assert.Equal("in attesa del commercialista", riaperta)
        ' The note is stored in the NOTA column of the dossier's group.
        Assert.Equal("in attesa del commercialista", Valore("SELECT NOTA FROM D_GRUPPI WHERE ID=" & gruppo))
    End Sub

    ' Runs an action that opens a file with the desktop: the shell stand-ins of stubs/bin answer, and
    ' log into the database folder.
    Private Sub ApriConIlDesktop(azione As Action, <Runtime.CompilerServices.CallerFilePath> Optional questoFile As String = "")
        ' PATH and TMPDIR are process-wide, so they are saved here and restored in Finally, even
        ' if the action throws.
        Dim path0 = Environment.GetEnvironmentVariable("PATH"), tmp0 = Environment.GetEnvironmentVariable("TMPDIR")
        ' CallerFilePath supplies this source file's path. The stubs/bin folder two levels above
        ' it goes first on PATH, with the Unix ":" separator, so its programs are found before any
        ' others.
        Environment.SetEnvironmentVariable("PATH", Path.GetFullPath(Path.Combine(Path.GetDirectoryName(questoFile), "..", "..", "stubs", "bin")) & ":" & path0)
        ' Points TMPDIR at the database folder, where the log is read afterwards.
        Environment.SetEnvironmentVariable("TMPDIR", Db.Cartella)
        Try
            azione()
        Finally
            Environment.SetEnvironmentVariable("PATH", path0)
            Environment.SetEnvironmentVariable("TMPDIR", tmp0)
        End Try
    End Sub

    ' The texts shown in the column of a grid with this caption, row by row.
    Private Shared Function Mostrati(griglia As Control, intestazione As String) As List(Of String)
        ' Takes the first DataGridView among the controls that Controlli yields for the given
        ' control, so the caller may pass the grid's container.
        Dim g = RispostaDialoghi.Controlli(griglia).OfType(Of DataGridView)().First()
        ' The column is found by its header text, and First throws when no column has that header.
        Dim c = g.Columns.Cast(Of DataGridViewColumn)().First(Function(x) x.HeaderText = intestazione)
        ' FormattedValue gives the text as displayed: check columns read "True" or "False", and
        ' dates come in the short date format.
        Return g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(c.Index).FormattedValue)).ToList()
    End Function


End Class
