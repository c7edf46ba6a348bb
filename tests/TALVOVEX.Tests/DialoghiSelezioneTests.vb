Imports System.Reflection
Imports DevExpress.XtraGrid.Views.Grid

' The selection dialogs, each opened as the program opens it, behind the licence: studio 7 with its
' client company 11 (what RecuperaAttributiLicenza would have set); the licence options and the ribbon
' as RecuperaOpzioniLicenza and ImpostaButtonBar would set them.
Public Class DialoghiSelezioneTests
    Implements IDisposable

    ''' <summary>
    ''' The field is initialised before the constructor body runs, so the database, its connection
    ''' and the program's globals exist when the constructor inserts company 11.
    ''' </summary>
    Private ReadOnly Db As New DatabaseDiProva

    Public Sub New()
        ' A new instance is built for each test, so these globals are reset every time: all five
        ' licence flags start false, each test turns on only the one its dialogs need, and no
        ' dossier is loaded.
        licIdStudio = 7
        xIdAzienda = 11
        xAppLicenzaDemo = False
        xAppLicenzaCliente = False
        xAppLicenzaStudio = False
        xAppLicenzaProfessionista = False
        xAppLicenzaDeveloper = False
        xAziIdFascicolo = 0
        xAziFascicoloBloccato = False
        xAziTipologiaAzienda = 1
        ' The documents folder is the temporary database folder, so files the dialogs save there,
        ' such as the attachments zip, are read back from Db.Cartella and deleted with it on
        ' Dispose.
        xAppUserDocument = Db.Cartella
        Db.Esegui("INSERT INTO TD_AZIENDE (ID, ID_STUDIO, IDCODE, DENOMINAZIONE, TIPOLOGIA_AZIENDA) VALUES (11, 7, 'ROSSI01', 'Rossi Srl', 1)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
    End Sub

    ' C5: a new dossier from the template, its notices, then the choice loads it in the main window.
    <Fact>
    Public Sub SelezionaFascicolo_NuovoDaModello_Avvisi_Scelta()
        CreaModello()
        xAppLicenzaCliente = True
        Dim nuovo As Long
        Dim avvisi As DataTable = Nothing
        ' Each handler given to Poi is written for one dialog, in the order the dialogs open: a
        ' dialog opened from inside another is answered while the outer handler still runs, so
        ' frmCliNuovoFascicolo and frmAvvisiFascicolo follow the selection handler that opens
        ' them.
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim sel = DirectCast(f, frmCliSelezionaFascicolo)
                             ' cmdNuovo opens frmCliNuovoFascicolo, answered by the second
                             ' handler; once it returns, Id gives the new dossier used by the
                             ' notice insert and the assertions.
                             sel.cmdNuovo.PerformClick()
                             nuovo = sel.Id()
                             ' A notice on the new dossier's group.
                             Db.Esegui("INSERT INTO D_AVVISI (ID, ID_FASCICOLO, ID_SEZIONE, ID_GRUPPO, TIPO) SELECT 90, S.ID_FASCICOLO, S.ID, G.ID, 0 FROM D_SEZIONI S INNER JOIN D_GRUPPI G ON G.ID_SEZIONE = S.ID WHERE S.ID_FASCICOLO = " & nuovo)
                             sel.cmdAvvisi.PerformClick()
                             ' Conferma loads the chosen dossier: afterwards xAziIdFascicolo
                             ' equals the new id and the dossier ribbon is enabled.
                             sel.cmdConferma.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim n = DirectCast(f, frmCliNuovoFascicolo)
                             n.txtDESCRIZIONE.Text = "Fascicolo 2025"
                             ' 13 is the template version CreaModello inserts.
                             n.ID_MODELLO = 13
                             n.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmAvvisiFascicolo)
                             ' The grid's table is copied so its rows can still be read after the
                             ' notices dialog closes.
                             avvisi = CType(a.GridFascicoli.DataSource, DataTable).Copy()
                             a.SimpleButton1.PerformClick()
                         End Sub)
            ' The ribbon button opens the selection dialog, which starts the handler chain.
            PremiNelRibbon(avvio, avvio.BarSelezionaFascicolo)
            risposte.Verifica()

            Assert.True(nuovo > 0)
            Assert.Equal(nuovo, xAziIdFascicolo)
            Assert.True(avvio.RibbonFascicolo.Enabled)
        End Using
        Dim fascicolo As New clsD_VERSIONI
        Assert.True(fascicolo.Locate(nuovo))
        Assert.Equal("Fascicolo 2025", fascicolo.DESCRIZIONE)
        Assert.Equal(11L, fascicolo.ID_AZIENDA)
        Assert.Equal(13L, fascicolo.ID_T_VERSIONI)
        ' Built from the template: a section, its group and its question, the debt and crisis rows.
        Assert.Equal(1L, Conta("SELECT ID FROM D_SEZIONI WHERE ID_T_SEZIONE=14 AND ID_FASCICOLO=" & nuovo))
        ' RICHIESTA=1 is expected because template question 16 has M1=1 and the company's type is
        ' 1; one debt row and one crisis row also belong to the new dossier.
        Assert.Equal(1L, Conta("SELECT D.ID FROM D_DOMANDE D INNER JOIN D_GRUPPI G ON D.ID_GRUPPO = G.ID INNER JOIN D_SEZIONI S ON G.ID_SEZIONE = S.ID WHERE D.ID_T_DOMANDE=16 AND D.RICHIESTA=1 AND S.ID_FASCICOLO=" & nuovo))
        Assert.Equal(1L, Conta("SELECT ID FROM D_DEBITO WHERE ID_D_VERSIONE=" & nuovo))
        Assert.Equal(1L, Conta("SELECT ID FROM D_CRISI WHERE ID_D_VERSIONE=" & nuovo))
        ' The notice grid shows the names of the section and group the notice points at, not their
        ' ids.
        Assert.Equal(1, avvisi.Rows.Count)
        Assert.Equal("Organizzazione", avvisi.Rows(0)("SEZIONE"))
        Assert.Equal("Organigramma", avvisi.Rows(0)("GRUPPO"))
    End Sub

    ' C5: duplicate a dossier locking the source, download the copy's attachments as a zip, delete the copy.
    <Fact>
    Public Sub SelezionaFascicolo_DuplicaScaricaAllegatiElimina()
        CreaModello()
        Db.Esegui("INSERT INTO D_VERSIONI (ID, ID_STUDIO, ID_AZIENDA, ID_T_VERSIONI, DESCRIZIONE, ATTIVA, ANNO) VALUES (20, 7, 11, 13, 'Fascicolo 2024', 1, 2024)")
        ' The source dossier is filled from template 13 directly, without a dialog, so it has a
        ' section, a group and a question to duplicate.
        Assert.True(New clsD_VERSIONI().CreaNuovoFascicolo(13, 20))
        ' The one group of dossier 20, which the attachment is linked to below.
        Dim gruppo = CLng(Valore("SELECT G.ID FROM D_GRUPPI G INNER JOIN D_SEZIONI S ON G.ID_SEZIONE = S.ID WHERE S.ID_FASCICOLO=20"))
        ' An attachment of the group, stored in the database as the program uploads it.
        Dim documento = Path.Combine(Db.Cartella, "visura.txt")
        File.WriteAllText(documento, "Visura camerale Rossi Srl")
        ' The file is stored under the identifier FF0000AA001; the zip entry later comes out as
        ' FF0000AA001.txt, the identifier with the uploaded file's extension.
        Assert.True(New clsFILESTORAGE().UploadFile(documento, "FF0000AA001", "A", True))
        Db.Esegui("INSERT INTO D_ALLEGATI (ID, ID_AZIENDA, ID_FASCICOLO, IDENTIFICATIVO, DESCRIZIONE) VALUES (40, 11, 20, 'FF0000AA001', 'Visura')")
        Db.Esegui("INSERT INTO D_ALLEGATI_GRUPPO (ID, ID_D_GRUPPO, ID_ALLEGATO) VALUES (41, " & gruppo & ", 40)")

        xAppLicenzaCliente = True
        Dim copia As Long
        Dim righeDopoElimina As Integer
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim sel = DirectCast(f, frmCliSelezionaFascicolo)
                             sel.GridViewFascicoli.FocusedRowHandle = Riga(sel.GridViewFascicoli, "ID", 20)
                             ' Duplica asks two questions answered Yes, whether to duplicate and
                             ' whether to lock the source; the second is why dossier 20 reads
                             ' BLOCCATO later. Id then returns the copy.
                             sel.cmdDuplica.PerformClick()
                             copia = sel.Id()
                             ' Allegati ends with a save dialog answered Save, writing ALLEGATI
                             ' FASCICOLO.zip into the documents folder set in the constructor.
                             sel.cmdAllegati.PerformClick()
                             ' Elimina, confirmed with Yes, deletes the copy and leaves the grid
                             ' with the source alone.
                             sel.cmdElimina.PerformClick()
                             righeDopoElimina = CType(sel.GridFascicoli.DataSource, DataTable).Rows.Count
                             ' Annulla closes the dialog without a choice, so the main window
                             ' loads no dossier.
                             sel.cmdAnnulla.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Duplicare il fascicolo selezionato?
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Bloccare il fascicolo di origine?
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Save"))  ' the zip file, in the documents folder
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Eliminare il fascicolo selezionato?
            PremiNelRibbon(avvio, avvio.BarSelezionaFascicolo)
            risposte.Verifica()
            ' Only the three questions are recorded; the save dialog answered with Save adds
            ' nothing to Messaggi.
            Assert.Equal({"Duplicare il fascicolo selezionato?", "Bloccare il fascicolo di origine?", "Eliminare il fascicolo selezionato?"}, risposte.Messaggi)
            ' Cancelled: the main window loads nothing.
            Assert.Equal(0L, xAziIdFascicolo)
            Assert.False(avvio.RibbonFascicolo.Enabled)
        End Using

        Assert.True(copia > 20)
        Dim origine As New clsD_VERSIONI
        origine.Locate(20)
        Assert.True(origine.BLOCCATO)
        ' The zip holds the attachment the copy shares with its source.
        Dim zip = File.ReadAllBytes(Path.Combine(Db.Cartella, "ALLEGATI FASCICOLO.zip"))
        ' The last 22 bytes of a zip without a comment are its end-of-central-directory record,
        ' whose total entry count sits 10 bytes in, that is 12 bytes from the end; 1 means a
        ' single file.
        Assert.Equal(1, CInt(BitConverter.ToUInt16(zip, zip.Length - 12)))
        Dim voce = UnicoFileDelloZip(zip)
        Assert.Equal("FF0000AA001.txt", voce.Nome)
        Assert.Equal("Visura camerale Rossi Srl", voce.Testo)
        ' The copy is gone with its sections; the source stays.
        Assert.Equal(1, righeDopoElimina)
        ' No dossier row or section of the copy is left, while the source keeps its section.
        Assert.Equal(0L, Conta("SELECT ID FROM D_VERSIONI WHERE ID=" & copia))
        Assert.Equal(0L, Conta("SELECT ID FROM D_SEZIONI WHERE ID_FASCICOLO=" & copia))
        Assert.Equal(1L, Conta("SELECT ID FROM D_SEZIONI WHERE ID_FASCICOLO=20"))
    End Sub

    ' C2: a new user, a password change (typed wrong once, then one left unconfirmed), then the choice.
    <Fact>
    Public Sub Utenti_NuovoCambiaPasswordSeleziona()
        Dim anna As Long
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim sel = DirectCast(f, frmSelezionaUtenti)
                             ' cmdNuovo opens frmEditUtenteNuovo, the second handler, which saves
                             ' user anna with password x1; Id then returns the new user.
                             sel.cmdNuovo.PerformClick()
                             anna = sel.Id()
                             ' The first change opens frmCambiaPassword, the third handler: y2 and
                             ' y3 differ, so the mismatch message is answered by the OK handler
                             ' while the third still runs, and y2 twice is then accepted. The
                             ' second change gets its dialog closed without Conferma.
                             sel.cmdPassword.PerformClick()
                             sel.cmdPassword.PerformClick()
                             ' Conferma ends the dialog with Tag set to "C" and the new user still
                             ' focused.
                             sel.cmdConferma.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim u = DirectCast(f, frmEditUtenteNuovo)
                             u.txtUSERNAME.Text = "anna"
                             u.txtPassword.Text = "x1"
                             u.txtVerificaPassword.Text = "x1"
                             u.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim p = DirectCast(f, frmCambiaPassword)
                             p.txtPassword.Text = "y2"
                             p.txtVerificaPassword.Text = "y3"
                             p.cmdConferma.PerformClick()
                             p.txtVerificaPassword.Text = "y2"
                             p.cmdConferma.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            ' The second change is closed (Alt+F4) without Conferma: the password stays.
            risposte.Poi(Sub(f) DirectCast(f, frmCambiaPassword).Close())
            ' As frmAvvio's "Gestione Utenti" does.
            Dim utenti As New frmSelezionaUtenti
            utenti.ID_AZIENDA = xIdAzienda
            utenti.ShowDialog()
            risposte.Verifica()
            Assert.Equal({"Le password non sono identiche."}, risposte.Messaggi)
            ' Assert.Same compares references, not only the text.
            Assert.Same("C", utenti.Tag)
            Assert.Equal(anna, utenti.Id())
            utenti.Close()
        End Using
        Dim utente As New clsTD_UTENTI
        Assert.True(utente.Locate(anna))
        Assert.Equal("anna", utente.USERNAME)
        ' ID_AZIENDA comes from the dialog's ID_AZIENDA, set to xIdAzienda 11, and the expected
        ' ID_STUDIO 7 is the licIdStudio set in the constructor.
        Assert.Equal(11L, utente.ID_AZIENDA)
        Assert.Equal(7L, utente.ID_STUDIO)
        ' Decrypting the stored password with parPsw gives y2, the value confirmed in the first
        ' change, not the x1 given at creation.
        Assert.Equal("y2", New clsCrypt(parPsw).AES_Decrypt(utente.PASSWORD))
        Assert.False(utente.CAMBIOPASSWORD)
    End Sub

    ' A11: the intervention goes to a professional created from the selection dialog.
    <Fact>
    Public Sub Professionisti_NuovoDalDialogoEAssegnatoAllIntervento()
        ' Question 21 needs an intervention and has no professional yet, so the dialog starts with
        ' one row, as checked before ShowDialog.
        CreaFascicoloConIntervento()
        Dim righeDopo As Integer = -1
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim assegna = DirectCast(f, frmAmmAssegnaInterventi)
                             ' SimpleButton1 opens frmEditIntervento for that row; once a
                             ' professional is saved the question no longer needs one, so the grid
                             ' is empty before SimpleButton2.
                             assegna.SimpleButton1.PerformClick()
                             righeDopo = CType(assegna.GridSezioni.DataSource, DataTable).Rows.Count
                             assegna.SimpleButton2.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim intervento = DirectCast(f, frmEditIntervento)
                             ' The editor button opens frmSelezionaProfessionisti, the third
                             ' handler; its cmdNuovo opens frmEditProfessionista, the fourth,
                             ' whose save asks 'Confermi il salvataggio?', the fifth. On return
                             ' the button shows surname then name.
                             PremiPulsanteEditor(intervento.ButtonProfessionista)
                             Assert.Equal("Bianchi Luca", intervento.ButtonProfessionista.Text)
                             intervento.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim sel = DirectCast(f, frmSelezionaProfessionisti)
                             sel.cmdNuovo.PerformClick()
                             ' A double click confirms the focused row.
                             GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(sel.GridProfessionisti, {EventArgs.Empty})
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim p = DirectCast(f, frmEditProfessionista)
                             p.txtCognome.Text = "Bianchi"
                             p.txtNome.Text = "Luca"
                             p.chkAttivo.Checked = True
                             p.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Confermi il salvataggio?
            ' As frmAvvio's "Assegna Interventi" does.
            Dim frm As New frmAmmAssegnaInterventi
            ' The form loads its grid at construction, so the unassigned question is listed before
            ' ShowDialog.
            Assert.Equal(1, CType(frm.GridSezioni.DataSource, DataTable).Rows.Count)
            frm.ShowDialog()
            risposte.Verifica()
        End Using
        Assert.Equal(0, righeDopo)
        ' The saved NOMINATIVO joins surname and name with a space, within studio 7.
        Dim bianchi = CLng(Valore("SELECT ID FROM TD_PROFESSIONISTI WHERE NOMINATIVO='Bianchi Luca' AND ID_STUDIO=7"))
        Dim domanda As New clsD_DOMANDE
        domanda.Locate(21)
        ' Both the question and the intervention it now points at carry the new professional.
        Assert.Equal(bianchi, domanda.A_ID_PROFESSIONISTA)
        Assert.Equal(bianchi, CLng(Valore("SELECT ID_PROFESSIONISTA FROM TD_INTERVENTI WHERE ID=" & domanda.A_ID_INTERVENTO)))
    End Sub

    ' A12 and A13: filter the interventions by professional, then hand one to another professional.
    <Fact>
    Public Sub Professionisti_FiltroERiassegnazione()
        CreaFascicoloConIntervento()
        ' Two active professionals of studio 7; question 21 already has intervention 19 for
        ' professional 12, Bianchi Anna.
        Db.Esegui("INSERT INTO TD_PROFESSIONISTI (ID, NOMINATIVO, COGNOME, NOME, ATTIVO, ID_STUDIO) VALUES (12, 'Bianchi Anna', 'Bianchi', 'Anna', 1, 7)")
        Db.Esegui("INSERT INTO TD_PROFESSIONISTI (ID, NOMINATIVO, COGNOME, NOME, ATTIVO, ID_STUDIO) VALUES (22, 'Verdi Paolo', 'Verdi', 'Paolo', 1, 7)")
        Db.Esegui("INSERT INTO TD_INTERVENTI (ID, ID_DOMANDA, ID_AZIENDA, ID_PROFESSIONISTA, DATA) VALUES (19, 21, 11, 12, '2025-03-01 00:00:00')")
        Db.Esegui("UPDATE D_DOMANDE SET A_ID_INTERVENTO=19, A_ID_PROFESSIONISTA=12 WHERE ID=21")
        Dim filtrate, dopoVerdi As Integer
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim g = DirectCast(f, frmAmmGestioneInterventi)
                             ' The editor button opens the selection, the second handler, where
                             ' Bianchi Anna is chosen: the grid is then filtered to her
                             ' interventions and shows intervention 19 alone.
                             PremiPulsanteEditor(g.ButtonProfessionisti)
                             filtrate = CType(g.GridSezioni.DataSource, DataTable).Rows.Count
                             ' SimpleButton3 asks whether to give the intervention to another
                             ' professional, answered Yes, then opens the selection again, where
                             ' Verdi Paolo is chosen.
                             g.SimpleButton3.PerformClick()
                             dopoVerdi = CType(g.GridSezioni.DataSource, DataTable).Rows.Count
                             ' Close ends the dialog, so ShowDialog below returns and the filter
                             ' text can be checked.
                             g.Close()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim sel = DirectCast(f, frmSelezionaProfessionisti)
                             sel.GridViewProfessionisti.FocusedRowHandle = Riga(sel.GridViewProfessionisti, "NOMINATIVO", "Bianchi Anna")
                             sel.cmdConferma.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Assegnare l'intervento ad altro professionista ?
            risposte.Poi(Sub(f)
                             Dim sel = DirectCast(f, frmSelezionaProfessionisti)
                             sel.GridViewProfessionisti.FocusedRowHandle = Riga(sel.GridViewProfessionisti, "NOMINATIVO", "Verdi Paolo")
                             sel.cmdConferma.PerformClick()
                         End Sub)
            ' As frmAvvio's "Elenco Interventi" does.
            Dim frm As New frmAmmGestioneInterventi
            frm.ShowDialog()
            risposte.Verifica()
            Assert.Equal("Bianchi Anna", frm.ButtonProfessionisti.Text)
        End Using
        Assert.Equal(1, filtrate)
        ' The filter still names Bianchi Anna: the intervention has left her list.
        Assert.Equal(0, dopoVerdi)
        Dim domanda As New clsD_DOMANDE
        domanda.Locate(21)
        ' The intervention keeps its id 19 and takes professional 22, as does the question.
        Assert.Equal(22L, domanda.A_ID_PROFESSIONISTA)
        Assert.Equal(22L, CLng(Valore("SELECT ID_PROFESSIONISTA FROM TD_INTERVENTI WHERE ID=19")))
    End Sub

    ' A21: a new model with its file, from "Gestione Modelli"; a second file chosen before Conferma replaces the first.
    <Fact>
    Public Sub Modelli_NuovoConFileDaGestioneModelli()
        Dim modelloXlsx = Path.Combine(Db.Cartella, "Schema bilancio.xlsx")
        ' The two files differ in content, 1 2 3 4 against 5 6, so the downloaded bytes show which
        ' upload was kept.
        File.WriteAllBytes(modelloXlsx, {1, 2, 3, 4})
        File.WriteAllBytes(Path.Combine(Db.Cartella, "Schema bilancio 2025.xlsx"), {5, 6})
        xAppLicenzaStudio = True
        Dim righe As Integer
        Using avvio = ApriAvvio(), risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim sel = DirectCast(f, frmSelezionaModelli)
                             ' cmdNuovo opens frmEdit_Modelli, the second handler, and returns
                             ' with one model listed; its id joins studio 7, written 007, with the
                             ' typed BIL.
                             sel.cmdNuovo.PerformClick()
                             righe = CType(sel.GridModelli.DataSource, DataTable).Rows.Count
                             Assert.Equal("007-BIL", sel.Id())
                             sel.cmdConferma.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim m = DirectCast(f, frmEdit_Modelli)
                             m.txtID.Text = "BIL"
                             m.txtDescrizione.Text = "Modello bilancio"
                             m.txtVersione.Text = "1"
                             m.TIPOLOGIA = "EXCEL"
                             ' The file dialog opens in the folder of the file.
                             m.OpenFileDialog1.InitialDirectory = Db.Cartella
                             ' Each click asks a question answered Yes, then shows the open
                             ' dialog: the first picks Schema bilancio.xlsx, the second Schema
                             ' bilancio 2025.xlsx, and only the second is stored when
                             ' SimpleButton8 saves.
                             m.SimpleButton2.PerformClick()
                             m.SimpleButton2.PerformClick()
                             m.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Il caricamento del file impedirà ...
            risposte.Poi(Sub(f) ScegliFile(f, "Schema bilancio.xlsx", "Open"))
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))
            risposte.Poi(Sub(f) ScegliFile(f, "Schema bilancio 2025.xlsx", "Open"))
            PremiNelRibbon(avvio, avvio.BarButtonItem8)
            risposte.Verifica()
        End Using
        Assert.Equal(1, righe)
        Dim modello As New clsMODELLI
        Assert.True(modello.Locate("007-BIL"))
        Assert.Equal("Modello bilancio", modello.DESCRIZIONE)
        ' NOME_FILE keeps the chosen file name without its extension.
        Assert.Equal("Schema bilancio 2025", modello.NOME_FILE)
        Assert.Equal("EXCEL", modello.TIPOLOGIA)
        Assert.Equal(7L, modello.ID_STUDIO)
        Dim archivio As New clsFILESTORAGE
        ' DownloadFile gets a path with no extension and writes scaricato.xlsx, whose bytes 5 6
        ' are those of the second file.
        Assert.True(archivio.DownloadFile("007-BIL", Path.Combine(Db.Cartella, "scaricato"), True))
        Assert.Equal({CByte(5), CByte(6)}, File.ReadAllBytes(Path.Combine(Db.Cartella, "scaricato.xlsx")))
    End Sub

    ' A20: a model of the library linked to a template question.
    <Fact>
    Public Sub Modelli_CollegatoAllaDomanda()
        CreaModello()
        ' Two models of studio 7 and one of studio 8; the selection is expected to list only
        ' studio 7's.
        Db.Esegui("INSERT INTO MODELLI (ID, ID_STUDIO, DESCRIZIONE, VERSIONE, NOME_FILE, TIPOLOGIA) VALUES ('007-BIL', 7, 'Modello bilancio', '1', 'bilancio', 'EXCEL')")
        Db.Esegui("INSERT INTO MODELLI (ID, ID_STUDIO, DESCRIZIONE, VERSIONE, NOME_FILE, TIPOLOGIA) VALUES ('007-CE', 7, 'Conto economico', '1', 'ce', 'EXCEL')")
        Db.Esegui("INSERT INTO MODELLI (ID, ID_STUDIO, DESCRIZIONE, VERSIONE, NOME_FILE, TIPOLOGIA) VALUES ('008-BIL', 8, 'Altro studio', '1', 'bilancio', 'EXCEL')")
        Dim elenco As List(Of String) = Nothing
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmEditDomanda)
                             ' SimpleButton1 opens frmEditModelloDomanda, the second handler,
                             ' whose editor button opens frmSelezionaModelli, the third; after the
                             ' link is saved the question dialog is closed.
                             d.SimpleButton1.PerformClick()
                             d.Close()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim m = DirectCast(f, frmEditModelloDomanda)
                             PremiPulsanteEditor(m.buttonModello)
                             ' After the selection the button shows the chosen model's
                             ' DESCRIZIONE, not its id.
                             Assert.Equal("Modello bilancio", m.buttonModello.Text)
                             m.txtDescrizione.Text = "Schema bilancio"
                             m.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim sel = DirectCast(f, frmSelezionaModelli)
                             elenco = CType(sel.GridModelli.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ID"))).ToList()
                             sel.GridViewModelli.FocusedRowHandle = Riga(sel.GridViewModelli, "ID", "007-BIL")
                             sel.cmdConferma.PerformClick()
                         End Sub)
            ' As frmEditDomande's Modifica does.
            Dim domanda As New frmEditDomanda
            ' 16 is the template question CreaModello inserts.
            domanda.ID_DOMANDA = 16
            domanda.ShowDialog()
            risposte.Verifica()
        End Using
        ' Studio 8's model is missing, and 007-CE comes before 007-BIL, the alphabetical order of
        ' their descriptions rather than of their ids.
        Assert.Equal({"007-CE", "007-BIL"}, elenco)
        Dim collegamento = Tabella("SELECT ID_MODELLO, DESCRIZIONE FROM T_DOMANDE_MODELLI WHERE ID_DOMANDA=16")
        ' Exactly one link row, holding the model id and the description typed in
        ' frmEditModelloDomanda.
        Assert.Equal(1, collegamento.Rows.Count)
        Assert.Equal("007-BIL", collegamento.Rows(0)("ID_MODELLO"))
        Assert.Equal("Schema bilancio", collegamento.Rows(0)("DESCRIZIONE"))
    End Sub

    ' D4: the workstations of a licence, one removed.
    <Fact>
    Public Sub Postazioni_ElencoERimozione()
        Db.Esegui("INSERT INTO LICENZE (ID, IDCODE, SCADENZA, UTENZA) VALUES (30, 'ROSSI01', '2030-12-31', 'Rossi')")
        Db.Esegui("INSERT INTO LICENZE (ID, IDCODE, SCADENZA, UTENZA) VALUES (31, 'VERDI01', '2030-12-31', 'Verdi')")
        ' Licence 30, ROSSI01, has workstations 32 and 33; licence 31, VERDI01, has 34.
        Db.Esegui("INSERT INTO LICENZE_HWID (ID, IDCODE, HWID, DATA_RILASCIO) VALUES (32, 'ROSSI01', 'PC-UFFICIO', '2025-01-10')")
        Db.Esegui("INSERT INTO LICENZE_HWID (ID, IDCODE, HWID, DATA_RILASCIO) VALUES (33, 'ROSSI01', 'PC-CASA', '2025-02-10')")
        Db.Esegui("INSERT INTO LICENZE_HWID (ID, IDCODE, HWID, DATA_RILASCIO) VALUES (34, 'VERDI01', 'PC-VERDI', '2025-02-10')")
        Dim prima As List(Of String) = Nothing, dopo As List(Of String) = Nothing
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim l = DirectCast(f, frmLicenze)
                             ' Licence 30 is focused before the buttons are pressed, so the
                             ' workstation dialog lists ROSSI01's machines only.
                             l.GridViewLicenze.FocusedRowHandle = Riga(l.GridViewLicenze, "ID", 30)
                             l.SimpleButton35.PerformClick()
                             l.SimpleButton3.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim p = DirectCast(f, frmPostazioni)
                             prima = Colonna(p.GridViewPostazioni, "HWID")
                             p.GridViewPostazioni.FocusedRowHandle = Riga(p.GridViewPostazioni, "HWID", "PC-CASA")
                             ' Elimina asks for confirmation, answered Yes by the third handler,
                             ' and the list is read again afterwards.
                             p.cmdElimina.PerformClick()
                             dopo = Colonna(p.GridViewPostazioni, "HWID")
                             p.cmdChiudi.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Eliminare la postazione selezionata?
            ' As frmAvvio's "Licenze" does.
            Dim frm As New frmLicenze
            frm.ShowDialog()
            risposte.Verifica()
        End Using
        ' VERDI01's PC-VERDI is never listed; the removal takes out only PC-CASA, ID 33, while 34
        ' stays in the table.
        Assert.Equal({"PC-UFFICIO", "PC-CASA"}, prima)
        Assert.Equal({"PC-UFFICIO"}, dopo)
        Assert.Equal(0L, Conta("SELECT ID FROM LICENZE_HWID WHERE ID=33"))
        Assert.Equal(1L, Conta("SELECT ID FROM LICENZE_HWID WHERE ID=34"))
    End Sub

    ' C15: the legend explains every column of the questions grid and the expiry column of the attachments.
    <Fact>
    Public Sub LegendaColonne_SpiegaOgniColonnaDelleDomande()
        CreaModello()
        ' Dossier 20 with section 21 and group 22 from the template, made the current dossier
        ' through xAziIdFascicolo.
        Db.Esegui("INSERT INTO D_VERSIONI (ID, ID_STUDIO, ID_AZIENDA, ID_T_VERSIONI, DESCRIZIONE, ATTIVA) VALUES (20, 7, 11, 13, 'Fascicolo 2024', 1)")
        Db.Esegui("INSERT INTO D_SEZIONI (ID, ID_T_SEZIONE, ID_FASCICOLO, ATTIVA) VALUES (21, 14, 20, 1)")
        Db.Esegui("INSERT INTO D_GRUPPI (ID, ID_SEZIONE, ID_T_GRUPPO, ATTIVA) VALUES (22, 21, 15, 1)")
        xAziIdFascicolo = 20
        Dim righe As String() = Nothing
        Dim colonne As List(Of String) = Nothing
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim domande = DirectCast(f, frmCliDomande)
                             ' The legend is checked against every visible column caption plus
                             ' GridColumn11's; nine captions in all are expected.
                             colonne = domande.GridViewDomande.Columns.Where(Function(c) c.Visible).Select(Function(c) c.Caption).ToList()
                             colonne.Add(domande.GridColumn11.Caption)
                             ' SimpleButton1 opens frmLegendaColonneDomande, the second handler,
                             ' whose text is split into lines at CRLF.
                             domande.SimpleButton1.PerformClick()
                             domande.Close()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim legenda = DirectCast(f, frmLegendaColonneDomande)
                             righe = legenda.txtLegenda.Text.Split({vbCrLf}, StringSplitOptions.None)
                             legenda.cmdChiudi.PerformClick()
                         End Sub)
            ' As frmCliGruppi opens a group's questions.
            Using domande As New frmCliDomande(22)
                domande.ShowDialog()
            End Using
            risposte.Verifica()
        End Using
        Assert.Equal(9, colonne.Count)
        For Each caption In colonne
            ' A caption passes only if some line starts with it and ': ' and is more than ten
            ' characters longer than the caption, so at least nine characters follow the colon and
            ' space; an 8-character caption needs a line of 19 or more.
            Assert.Contains(righe, Function(r) r.StartsWith(caption & ": ") AndAlso r.Length > caption.Length + 10)
        Next
    End Sub

    ' A template of studio 7: version 13, section 14 (questionnaires), group 15, question 16 required for type 1.
    Private Sub CreaModello()
        ' Version 13 has ATTIVA and PREDEFINITA set to 1, and the rest hang from it: section 14 by
        ' ID_T_VERSIONE, group 15 by ID_T_SEZIONE, question 16 by ID_T_GRUPPO.
        Db.Esegui("INSERT INTO T_VERSIONI (ID, ID_STUDIO, DESCRIZIONE, VERSIONE, REVISIONE, ATTIVA, PREDEFINITA) VALUES (13, 7, 'Modello 2025', 1, 0, 1, 1)")
        Db.Esegui("INSERT INTO T_SEZIONI (ID, ID_T_VERSIONE, DESCRIZIONE, ORDINE, ID_TIPOLOGIA) VALUES (14, 13, 'Organizzazione', 1, 1)")
        Db.Esegui("INSERT INTO T_GRUPPI (ID, ID_T_SEZIONE, DESCRIZIONE, ORDINE) VALUES (15, 14, 'Organigramma', 1)")
        Db.Esegui("INSERT INTO T_DOMANDE (ID, ID_T_GRUPPO, DOMANDA, ORDINE, M1) VALUES (16, 15, 'Esiste un organigramma?', 1, 1)")
    End Sub

    ' Company 11's dossier with question 21 answered so that it needs an intervention, not yet assigned.
    Private Sub CreaFascicoloConIntervento()
        CreaModello()
        Db.Esegui("INSERT INTO D_VERSIONI (ID, ID_STUDIO, ID_AZIENDA, ID_T_VERSIONI, DESCRIZIONE, ATTIVA) VALUES (18, 7, 11, 13, 'Fascicolo 2025', 1)")
        Db.Esegui("INSERT INTO D_SEZIONI (ID, ID_T_SEZIONE, ID_FASCICOLO, ATTIVA) VALUES (19, 14, 18, 1)")
        Db.Esegui("INSERT INTO D_GRUPPI (ID, ID_SEZIONE, ID_T_GRUPPO, ATTIVA) VALUES (20, 19, 15, 1)")
        ' R_NO, A_SI, A_INTERVENTO and RICHIESTA are 1, while A_ID_INTERVENTO and
        ' A_ID_PROFESSIONISTA are left out, the unassigned state the assignment dialog lists.
        Db.Esegui("INSERT INTO D_DOMANDE (ID, ID_GRUPPO, ID_T_DOMANDE, R_NO, A_SI, A_INTERVENTO, RICHIESTA) VALUES (21, 20, 16, 1, 1, 1, 1)")
    End Sub

End Class
