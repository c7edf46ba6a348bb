' The jobs of the "Professionisti" and "Amministrazione" pages, behind the licence: studio 7 (what
' RecuperaAttributiLicenza would have set) with its clients 11 and 12; each job opens the form that its
' ribbon button opens, as frmAvvio's handler does (New, ShowDialog).
Public Class AmministrazioneTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new AmministrazioneTests for each test, so each test gets its own
    ''' DatabaseDiProva from this field, and Dispose releases it when that test ends.
    ''' </summary>
    Private ReadOnly Db As New DatabaseDiProva

    ''' <summary>
    ''' The program's globals outlive a test instance, so every one that a test touches is put back
    ''' here before each test: P1 and P2, for example, set licIdProfessionista. The reset leaves
    ''' studio 7 with no professional, company or dossier and every licence flag off. The rows that
    ''' follow give studio 7 clients 11 and 12, each with a dashboard row of the same ID.
    ''' </summary>
    Public Sub New()
        licIdStudio = 7
        licIdProfessionista = 0
        xIdAzienda = 0
        xAppLicenzaDemo = False
        xAppLicenzaCliente = False
        xAppLicenzaStudio = False
        xAppLicenzaProfessionista = False
        xAppLicenzaDeveloper = False
        xAziIdFascicolo = 0
        Db.Esegui("INSERT INTO TD_AZIENDE (ID, ID_STUDIO, IDCODE, DENOMINAZIONE, TIPO_LICENZA, LIC_SCADENZA) VALUES (11, 7, 'ROSSI01', 'Rossi Srl', 'BASIC', '2026-06-30 00:00:00')")
        Db.Esegui("INSERT INTO TD_AZIENDE (ID, ID_STUDIO, IDCODE, DENOMINAZIONE, TIPO_LICENZA, LIC_SCADENZA) VALUES (12, 7, 'ALFA01', 'Alfa Spa', 'PLUS', '2026-01-31 00:00:00')")
        ' Client 13 belongs to studio 8 and has no licence or dashboard. Every studio 7 list is
        ' expected to leave it out, as A1's two-name list and A9's activity 43 check.
        Db.Esegui("INSERT INTO TD_AZIENDE (ID, ID_STUDIO, IDCODE, DENOMINAZIONE) VALUES (13, 8, 'ALTRO01', 'Altro Studio Srl')")
        ' Dashboard rows carry the company's ID, so A2 ends with exactly these two left.
        Db.Esegui("INSERT INTO CRM_DASHBOARD (ID) VALUES (11)")
        Db.Esegui("INSERT INTO CRM_DASHBOARD (ID) VALUES (12)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
    End Sub

    ' P1: the professional sees only the interventions assigned to him; unticking "Solo non completati"
    ' adds the completed ones; "Apri domanda" shows the question read-only.
    <Fact>
    Public Sub P1_ElencoInterventiDelProfessionista()
        ' This adds dossier 18 with questions 21, 22 and 23 and interventions 31, 32 and 33 (see
        ' CreaInterventi).
        CreaInterventi()
        ' This is set after the constructor's reset and before the form is built, so the list is
        ' that of professional 7: intervention 31 (open) and 32 (completed). Intervention 33
        ' belongs to professional 8 and never shows.
        licIdProfessionista = 7
        Dim domanda As String = Nothing
        Dim bloccata As Boolean
        Dim tutte As List(Of String) = Nothing
        ' The handlers below are listed in the order the windows are expected to open: first the
        ' interventions list, then the question opened from it.
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim g = DirectCast(f, frmProGestioneInterventi)
                             ' With "Solo non completati" ticked, only question 21 is listed,
                             ' because intervention 32 of question 22 is completed.
                             Assert.Equal({"Esiste un organigramma?"}, Colonna(g.GridViewSezioni, "DOMANDA"))
                             g.chkNonCompletati.Checked = False
                             ' Once the box is unticked, question 22 joins 21; the pair is sorted
                             ' after the dialog and before the comparison.
                             tutte = Colonna(g.GridViewSezioni, "DOMANDA")
                             ' Question 22 can be reached only now that completed interventions
                             ' are listed.
                             g.GridViewSezioni.FocusedRowHandle = Riga(g.GridViewSezioni, "ID_DOMANDA", 22)
                             g.ButtonVediDomanda.PerformClick()
                             g.SimpleButton2.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmAziEditDomanda)
                             domanda = d.txtDomanda.Text
                             ' The question counts as read-only when SimpleButton8 of the question
                             ' form is disabled.
                             bloccata = Not d.SimpleButton8.Enabled
                             d.Close()
                         End Sub)
            ' As frmAvvio's "Elenco Interventi" of the Professionisti page does.
            Dim frm As New frmProGestioneInterventi
            frm.ShowDialog()
            risposte.Verifica()
        End Using
        ' Sorted so that only which questions are listed is checked, not the grid's order.
        tutte.Sort()
        Assert.Equal({"Esiste un mansionario?", "Esiste un organigramma?"}, tutte)
        Assert.Equal("Esiste un mansionario?", domanda)
        Assert.True(bloccata)
    End Sub

    ' P2: the professional completes his intervention; a completion date before the intervention's is refused.
    <Fact>
    Public Sub P2_RegistraAvanzamentoIntervento()
        CreaInterventi()
        licIdProfessionista = 7
        Dim righeDopo As Integer = -1
        Dim fattureBloccate As Boolean
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim g = DirectCast(f, frmProGestioneInterventi)
                             ' The editor opened by SimpleButton1 is answered by the second
                             ' handler before this click returns, so the list below is read only
                             ' after the editor is done.
                             g.SimpleButton1.PerformClick()
                             ' By now intervention 31 is completed and 32 already was, so
                             ' professional 7's open-only list is expected to be empty: 0 rows.
                             righeDopo = Colonna(g.GridViewSezioni, "DOMANDA").Count
                             g.SimpleButton2.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim i = DirectCast(f, frmEditIntervento)
                             ' With a professional set, invoicing and closing are expected to be
                             ' locked; the flag is True only when all three boxes are disabled.
                             fattureBloccate = Not i.chkFATTURA_CLIENTE.Enabled AndAlso Not i.chkFATTURA_PROFESSIONISTA.Enabled AndAlso Not i.chkChiuso.Enabled
                             ' The editor is expected to open on intervention 31 of client 11.
                             Assert.Equal("Rossi Srl", i.txtAzienda.Text)
                             i.chkCompletato.Checked = True
                             Assert.True(i.PannelloDataCompletamento.Visible)
                             ' This completion date is earlier than intervention 31's own date.
                             ' The save is refused with the message that the third handler answers
                             ' with OK, and nothing is written.
                             i.dtDataCompletamento.DateTime = #3/1/2025#
                             i.SimpleButton8.PerformClick()
                             ' This date is after intervention 31's date, so the save asks for
                             ' confirmation, which the fourth handler answers with Yes.
                             i.dtDataCompletamento.DateTime = #3/20/2025#
                             i.valDurata.Value = 2.5D
                             i.txtNote.Text = "Organigramma consegnato"
                             i.chkINVIATO_AL_CLIENTE.Checked = True
                             i.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))    ' La data di completamento non può essere antecedente...
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Confermi il salvataggio?
            Dim frm As New frmProGestioneInterventi
            frm.ShowDialog()
            risposte.Verifica()
            ' Both messages must appear in the order they were raised: first the refused date,
            ' then the confirmation.
            Assert.Equal({"La data di completamento non può essere antecedente alla data dell'intervento", "Confermi il salvataggio?"}, risposte.Messaggi)
        End Using
        Assert.True(fattureBloccate)
        Assert.Equal(0, righeDopo)
        Dim intervento = Tabella("SELECT COMPLETATO, DATA_COMPLETAMENTO, DURATA, NOTE, INVIATO_A_CLIENTE FROM TD_INTERVENTI WHERE ID=31").Rows(0)
        Assert.True(CBool(intervento("COMPLETATO")))
        Assert.Equal(#3/20/2025#, CDate(intervento("DATA_COMPLETAMENTO")))
        ' The value is read back through CSng and compared with 2.5F; 2.5 is exact in binary, so
        ' no rounding can make them differ.
        Assert.Equal(2.5F, CSng(intervento("DURATA")))
        Assert.Equal("Organigramma consegnato", intervento("NOTE"))
        Assert.True(CBool(intervento("INVIATO_A_CLIENTE")))
        ' Completing intervention 31 is expected to mark its question 21 as completed and
        ' validated as well.
        Dim domanda = Tabella("SELECT A_COMPLETATO, VALIDATO FROM D_DOMANDE WHERE ID=21").Rows(0)
        Assert.True(CBool(domanda("A_COMPLETATO")))
        Assert.True(CBool(domanda("VALIDATO")))
    End Sub

    ' A1 and A2: the studio's clients by name; a new client saved with licence FULL appears with an
    ' expiry one year ahead.
    <Fact>
    Public Sub A1_A2_ElencoClientiENuovoCliente()
        Dim prima As List(Of String) = Nothing, dopo As List(Of String) = Nothing
        Dim nuovo As Long
        Dim licenza As String = Nothing
        Dim scadenza As Date
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim elenco = DirectCast(f, frmAmmElencoClienti)
                             prima = Colonna(elenco.GridViewSezioni, "DENOMINAZIONE")
                             ' SimpleButton1 adds a client. The editor handler below runs before
                             ' the click returns, so dopo already holds the saved client.
                             elenco.SimpleButton1.PerformClick()
                             dopo = Colonna(elenco.GridViewSezioni, "DENOMINAZIONE")
                             ' The new client is expected to be the focused row, so its ID,
                             ' licence and expiry are read through FocusedRowHandle.
                             nuovo = elenco.Id()
                             licenza = CStr(elenco.GridViewSezioni.GetRowCellValue(elenco.GridViewSezioni.FocusedRowHandle, "TIPO_LICENZA"))
                             scadenza = CDate(elenco.GridViewSezioni.GetRowCellValue(elenco.GridViewSezioni.FocusedRowHandle, "LIC_SCADENZA"))
                             elenco.SimpleButton6.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmAmmEditAzienda)
                             ' A new client starts at index 0. Index 1 is expected to be saved as
                             ' licence FULL; index 2, as A3 shows, is saved as PLUS.
                             Assert.Equal(0, a.optLicenza.SelectedIndex)
                             a.txtDENOMINAZIONE.Text = "Bianchi Srl"
                             a.txtNATURA_GIURIDICA.Text = "S.r.l."
                             a.optLicenza.SelectedIndex = 1
                             a.SimpleButton8.PerformClick()
                         End Sub)
            ' As frmAvvio's "Elenco Clienti" does.
            Dim frm As New frmAmmElencoClienti
            frm.ShowDialog()
            risposte.Verifica()
        End Using
        ' Names come back in alphabetical order, with the new client between the other two; client
        ' 13 of studio 8 is never listed.
        Assert.Equal({"Alfa Spa", "Rossi Srl"}, prima)
        Assert.Equal({"Alfa Spa", "Bianchi Srl", "Rossi Srl"}, dopo)
        Assert.Equal("FULL", licenza)
        ' Only the date part is compared: the expiry is expected one year from today, while the
        ' times of day differ.
        Assert.Equal(Now.AddYears(1).Date, scadenza.Date)
        ' ID_STUDIO=7 in the filter also checks that the client was filed under the studio given
        ' by licIdStudio.
        Assert.Equal("Bianchi Srl", Valore("SELECT DENOMINAZIONE FROM TD_AZIENDE WHERE ID_STUDIO=7 AND ID=" & nuovo))
        ' The new client is expected to get a dashboard row with its own ID.
        Assert.Equal(1L, Conta("SELECT ID FROM CRM_DASHBOARD WHERE ID=" & nuovo))
    End Sub

    ' A2: cancelling a new client removes the company and its dashboard row.
    <Fact>
    Public Sub A2_AnnullaNuovoClienteEliminaLaDashboard()
        Dim nuovo As Long
        Dim dashboardAperta As Long
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim elenco = DirectCast(f, frmAmmElencoClienti)
                             elenco.SimpleButton1.PerformClick()
                             elenco.SimpleButton6.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmAmmEditAzienda)
                             ' The highest ID is the new client. Its row already exists while the
                             ' editor is open, and that row is what cancelling must undo.
                             nuovo = CLng(Valore("SELECT MAX(ID) FROM TD_AZIENDE"))
                             ' Expected to be 1, because the dashboard row is also created before
                             ' the editor opens.
                             dashboardAperta = Conta("SELECT ID FROM CRM_DASHBOARD WHERE ID=" & nuovo)
                             a.txtDENOMINAZIONE.Text = "Da non salvare"
                             a.SimpleButton7.PerformClick()
                         End Sub)
            Dim frm As New frmAmmElencoClienti
            frm.ShowDialog()
            risposte.Verifica()
        End Using
        Assert.Equal(1L, dashboardAperta)
        ' After the cancel, both the company and its dashboard row are expected to be gone, while
        ' the dashboards of 11 and 12 stay, hence the count of 2 below.
        Assert.Equal(0L, Conta("SELECT ID FROM TD_AZIENDE WHERE ID=" & nuovo))
        Assert.Equal(0L, Conta("SELECT ID FROM CRM_DASHBOARD WHERE ID=" & nuovo))
        Assert.Equal(2L, Conta("SELECT ID FROM CRM_DASHBOARD"))
    End Sub

    ' A3: a client's expiry, licence type, options and note changed from its dashboard.
    <Fact>
    Public Sub A3_ModificaLicenzaCliente()
        Dim scadenza As Object = Nothing, licenza As Object = Nothing
        Dim idcodeBloccato As Boolean
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim elenco = DirectCast(f, frmAmmElencoClienti)
                             ' Client 11 is found by its name and focused before SimpleButton2
                             ' opens its editor.
                             elenco.GridViewSezioni.FocusedRowHandle = Riga(elenco.GridViewSezioni, "DENOMINAZIONE", "Rossi Srl")
                             elenco.SimpleButton2.PerformClick()
                             ' The row is looked up again after the edit instead of reusing the
                             ' handle, and the values read from it must be the saved ones: the new
                             ' expiry and PLUS.
                             Dim r = Riga(elenco.GridViewSezioni, "DENOMINAZIONE", "Rossi Srl")
                             scadenza = elenco.GridViewSezioni.GetRowCellValue(r, "LIC_SCADENZA")
                             licenza = elenco.GridViewSezioni.GetRowCellValue(r, "TIPO_LICENZA")
                             elenco.SimpleButton6.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmAmmEditAzienda)
                             Assert.Equal("Rossi Srl", a.txtDENOMINAZIONE.Text)
                             ' The editor is expected to load client 11's expiry as the
                             ' constructor inserted it.
                             Assert.Equal(#6/30/2026#, a.dtDataScadenza.DateTime)
                             ' An existing client's IDCODE is expected to be locked; the last
                             ' checks confirm it kept its value.
                             idcodeBloccato = Not a.txtIDCODE.Enabled
                             a.dtDataScadenza.DateTime = #12/31/2026#
                             ' Index 2 is expected to be saved as PLUS.
                             a.optLicenza.SelectedIndex = 2
                             a.chkPianoRisanamento.Checked = True
                             a.chkAbilitaCloud.Checked = True
                             a.txtNote.Text = "Rinnovo concordato"
                             a.SimpleButton8.PerformClick()
                         End Sub)
            Dim frm As New frmAmmElencoClienti
            frm.ShowDialog()
            risposte.Verifica()
        End Using
        Assert.Equal(#12/31/2026#, CDate(scadenza))
        Assert.Equal("PLUS", licenza)
        Assert.True(idcodeBloccato)
        ' chkPianoRisanamento is expected to land in LIC_PR and chkAbilitaCloud in P_CLOUD.
        Dim azienda = Tabella("SELECT LIC_PR, P_CLOUD, IDCODE FROM TD_AZIENDE WHERE ID=11").Rows(0)
        Assert.True(CBool(azienda("LIC_PR")))
        Assert.True(CBool(azienda("P_CLOUD")))
        Assert.Equal("ROSSI01", azienda("IDCODE"))
        ' The note is expected in the client's CRM_DASHBOARD row, not in TD_AZIENDE.
        Assert.Equal("Rinnovo concordato", Valore("SELECT NOTE FROM CRM_DASHBOARD WHERE ID=11"))
    End Sub

    ' A6: activities of a client's dashboard: one added (after a try without title), one given a status
    ' and completed (hidden while "Nascondi attività completate" is ticked), one deleted.
    <Fact>
    Public Sub A6_AttivitaProgrammate()
        ' Activity 40 of dashboard 11 has status 1, which its editor shows as "Da contattare".
        ' Activity 41 belongs to dashboard 12, so it never appears in 11's grid and must survive
        ' the test.
        Db.Esegui("INSERT INTO CRM_ATTIVITA (ID, ID_DASHBOARD, DATA, TITOLO, DESCRIZIONE, SET_STATUS, ID_STATUS) VALUES (40, 11, '2025-01-15 00:00:00', 'Rinnovo contratto', 'Proporre il rinnovo', 1, 1)")
        Db.Esegui("INSERT INTO CRM_ATTIVITA (ID, ID_DASHBOARD, DATA, TITOLO, DESCRIZIONE) VALUES (41, 12, '2025-01-10 00:00:00', 'Di Alfa Spa', 'Altro cliente')")
        Dim prima, dopoAggiungi, dopoModifica, dopoCancella As List(Of String)
        Dim stati As List(Of String) = Nothing
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmAmmEditAzienda)
                             ' Activities are on the second tab page of the dashboard.
                             a.XtraTabControl1.SelectedTabPage = a.XtraTabPage2
                             prima = Colonna(a.GridViewAttivita, "TITOLO")
                             ' Adding opens the activity form (second handler). Its first save
                             ' lacks a title and is refused; the second is confirmed.
                             a.SimpleButton11.PerformClick()
                             dopoAggiungi = Colonna(a.GridViewAttivita, "TITOLO")
                             ' Activity 40 is edited next: it is given the status "In trattativa"
                             ' and completed.
                             a.GridViewAttivita.FocusedRowHandle = Riga(a.GridViewAttivita, "TITOLO", "Rinnovo contratto")
                             a.SimpleButton10.PerformClick()
                             ' Activity 40 is now completed and hidden by "Nascondi attività
                             ' completate", so only the new activity is expected to remain.
                             dopoModifica = Colonna(a.GridViewAttivita, "TITOLO")
                             a.GridViewAttivita.FocusedRowHandle = Riga(a.GridViewAttivita, "TITOLO", "Chiamare per bilancio")
                             ' Deleting the new activity, after a Yes to the question, leaves the
                             ' grid empty.
                             a.SimpleButton9.PerformClick()
                             dopoCancella = Colonna(a.GridViewAttivita, "TITOLO")
                             a.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim n = DirectCast(f, frmCRM_Attivita)
                             n.txtDescrizione.Text = "entro venerdì"
                             ' There is no title yet, so the save is refused with the message that
                             ' the third handler answers with OK.
                             n.SimpleButton5.PerformClick()
                             n.txtTitolo.Text = "Chiamare per bilancio"
                             n.txtIncaricato.Text = "Luca"
                             ' Now the activity is saved, after the "Confemare ?" that the fourth
                             ' handler answers with Yes.
                             n.SimpleButton5.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))    ' Inserire il titolo dell'attività
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Confemare ?
            risposte.Poi(Sub(f)
                             Dim m = DirectCast(f, frmCRM_Attivita)
                             Assert.Equal("Da contattare", m.ButtonStatus.Text)
                             Assert.True(m.Pannello.Visible)
                             ' This opens the status picker, which the sixth handler answers
                             ' before the completion box is ticked.
                             PremiPulsanteEditor(m.ButtonStatus)
                             m.chkCompletato.Checked = True
                             m.SimpleButton5.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim s = DirectCast(f, frmSelezionaSTATUS)
                             stati = Colonna(s.GridView1, "DESCRIZIONE")
                             s.GridView1.FocusedRowHandle = Riga(s.GridView1, "DESCRIZIONE", "In trattativa")
                             s.SimpleButton10.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Confemare ?
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Eliminare l'attività selezionata?
            ' As frmAmmElencoClienti's "Modifica" opens the dashboard.
            Dim frm As New frmAmmEditAzienda With {.ID_AZIENDA = 11}
            frm.ShowDialog()
            risposte.Verifica()
            Assert.Equal({"Inserire il titolo dell'attività", "Confemare ?", "Confemare ?", "Eliminare l'attività selezionata?"}, risposte.Messaggi)
        End Using
        Assert.Equal({"Rinnovo contratto"}, prima)
        Assert.Equal({"Rinnovo contratto", "Chiamare per bilancio"}, dopoAggiungi)
        Assert.Equal({"Chiamare per bilancio"}, dopoModifica)
        Assert.Empty(dopoCancella)
        ' The picker lists the statuses by description in alphabetical order.
        Assert.Equal({"Cliente", "Contattato", "Da contattare", "In trattativa", "Non interessato"}, stati)
        Dim rinnovo = Tabella("SELECT COMPLETATA, ID_STATUS FROM CRM_ATTIVITA WHERE ID=40").Rows(0)
        Assert.True(CBool(rinnovo("COMPLETATA")))
        ' The picked status is expected to be stored as ID 3, replacing 1.
        Assert.Equal(3L, CLng(rinnovo("ID_STATUS")))
        ' The added activity is gone from the table, not merely hidden.
        Assert.Equal(0L, Conta("SELECT ID FROM CRM_ATTIVITA WHERE TITOLO='Chiamare per bilancio'"))
        Assert.Equal(1L, Conta("SELECT ID FROM CRM_ATTIVITA WHERE ID=41"))
    End Sub

    ' A7: the communication diary: two notes (the first tried without a type), one edited, one deleted.
    <Fact>
    Public Sub A7_DiarioComunicazioni()
        Dim dopoAggiungi As DataTable = Nothing
        Dim dopoCancella As List(Of String) = Nothing
        Dim tipologie As List(Of String) = Nothing
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmAmmEditAzienda)
                             ' The diary is on the third tab page.
                             a.XtraTabControl1.SelectedTabPage = a.XtraTabPage3
                             ' Two clicks add two notes. The first goes through the second, third
                             ' and fourth handlers (typed, refused for lacking a type, then given
                             ' a type); the second goes through the fifth and sixth.
                             a.SimpleButton3.PerformClick()
                             a.SimpleButton3.PerformClick()
                             ' Copied so that the rows as they stood after the two adds are kept,
                             ' whatever the edit and delete below do to the grid's table.
                             dopoAggiungi = CType(a.GridDiario.DataSource, DataTable).Copy()
                             a.GridViewDiario.FocusedRowHandle = Riga(a.GridViewDiario, "DESCRIZIONE", "Contattato il titolare")
                             ' This edits the phone-call note (seventh handler); the email note is
                             ' then deleted after a Yes.
                             a.SimpleButton2.PerformClick()
                             a.GridViewDiario.FocusedRowHandle = Riga(a.GridViewDiario, "TIPOLOGIA", "Email")
                             a.SimpleButton1.PerformClick()
                             dopoCancella = Colonna(a.GridViewDiario, "DESCRIZIONE")
                             a.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmEditDiario)
                             d.txtDescrizione.Text = "Contattato il titolare"
                             ' Saved before a type is chosen, so it is refused with the message
                             ' that the third handler answers with OK.
                             d.SimpleButton5.PerformClick()
                             PremiPulsanteEditor(d.ButtonTipologia)
                             d.SimpleButton5.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))    ' Selezionare una tipologia
            risposte.Poi(Sub(f)
                             Dim t = DirectCast(f, frmSelezionaTIPOLOGIA_DIARIO)
                             tipologie = Colonna(t.GridView1, "DESCRIZIONE")
                             t.GridView1.FocusedRowHandle = Riga(t.GridView1, "DESCRIZIONE", "Telefonata")
                             t.SimpleButton10.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmEditDiario)
                             d.txtDescrizione.Text = "Inviato il preventivo"
                             PremiPulsanteEditor(d.ButtonTipologia)
                             d.SimpleButton5.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim t = DirectCast(f, frmSelezionaTIPOLOGIA_DIARIO)
                             t.GridView1.FocusedRowHandle = Riga(t.GridView1, "DESCRIZIONE", "Email")
                             t.SimpleButton10.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim d = DirectCast(f, frmEditDiario)
                             ' The edit form is expected to reopen showing the note's type.
                             Assert.Equal("Telefonata", d.ButtonTipologia.Text)
                             d.txtDescrizione.Text = "Contattato il titolare, richiamare lunedì"
                             d.SimpleButton5.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Eliminare il record selezionato?
            Dim frm As New frmAmmEditAzienda With {.ID_AZIENDA = 11}
            frm.ShowDialog()
            risposte.Verifica()
            Assert.Equal({"Selezionare una tipologia", "Eliminare il record selezionato?"}, risposte.Messaggi)
        End Using
        Assert.Equal({"Email", "Incontro", "Nota", "Telefonata"}, tipologie)
        ' The rows come in the order they were added: the phone call first, then the email.
        Assert.Equal({"Telefonata", "Email"}, dopoAggiungi.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("TIPOLOGIA"))))
        Assert.Equal({"Contattato il titolare, richiamare lunedì"}, dopoCancella)
        Dim nota = Tabella("SELECT ID_DASHBOARD, ID_TIPOLOGIA, DATA FROM CRM_DIARIO").Rows
        Assert.Equal(1, nota.Count)
        Assert.Equal(11L, CLng(nota(0)("ID_DASHBOARD")))
        ' Only the edited phone-call note remains. Its type is expected to be stored as ID 1, with
        ' dashboard 11 and today's date.
        Assert.Equal(1L, CLng(nota(0)("ID_TIPOLOGIA")))
        Assert.Equal(Now.Date, CDate(nota(0)("DATA")))
    End Sub

    ' A8: a licence request (after a 31-character HWID is refused) opens the message form,
    ' and "Invia" delivers the notice to the SMTP server of the settings.
    <Fact>
    Public Sub A8_RichiestaLicenzaInviaEmail()
        ' An earlier, already processed request (ELABORATA 1) of client 11, which must stay listed
        ' ahead of the new one.
        Db.Esegui("INSERT INTO TD_AZIENDE_RICHIESTE (ID, ID_AZIENDA, DATA, HWID, ELABORATA) VALUES (50, 11, '2025-01-10 00:00:00', 'FFFFFFFFFFFFFFFFFFFFFFFFFFFFFFFF', 1)")
        ' This HWID has 32 hexadecimal characters; Substring(1) below gives 31, which is refused.
        Dim hwid = "0123456789ABCDEF0123456789ABCDEF"
        Dim richieste As List(Of String) = Nothing
        Dim selezionata As Long
        Dim ricevuti As List(Of PostaDiProva.Messaggio)
        ' The settings are changed in memory only. Reload after the Using throws those changes
        ' away, so the SMTP host and port do not carry over to other tests.
        Dim impostazioni = Global.TALVOVEX.My.MySettings.Default
        Using posta As New PostaDiProva, risposte As New RispostaDialoghi
            impostazioni.SmtpServer = "127.0.0.1"
            ' The port that PostaDiProva listens on, so the program's mail goes to it.
            impostazioni.SmtpPort = posta.Porta
            risposte.Poi(Sub(f)
                             Dim a = DirectCast(f, frmAmmEditAzienda)
                             a.XtraTabControl1.SelectedTabPage = a.XtraTabPage4
                             ' This adds a request: the editor (second handler), its refused and
                             ' confirmed saves, then the message form of the fifth handler.
                             a.SimpleButton6.PerformClick()
                             richieste = Colonna(a.GridViewLicenze, "HWID")
                             ' The new request is expected to be focused; its ID is compared with
                             ' the row saved under the new HWID.
                             selezionata = a.IdRichiesteLicenze()
                             a.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim r = DirectCast(f, frmEditRichiestaLicenza)
                             r.txtHWID.Text = hwid.Substring(1)
                             r.SimpleButton5.PerformClick()
                             r.txtHWID.Text = hwid
                             r.txtNote.Text = "Postazione ufficio"
                             r.SimpleButton5.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))    ' Inserire un HWID valido
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Registrare ?
            risposte.Poi(Sub(f)
                             Dim m = DirectCast(f, SendEmailNuovo)
                             ' The recipient is expected to be filled in by the program.
                             Assert.Equal("licenze@software.example", m.EmailTo.Text)
                             m.cmdInvia.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))    ' Email inviata correttamente
            Dim frm As New frmAmmEditAzienda With {.ID_AZIENDA = 11}
            frm.ShowDialog()
            risposte.Verifica()
            ' Taken inside the Using, before the PostaDiProva is disposed.
            ricevuti = posta.Ricevuti
            Assert.Equal({"Inserire un HWID valido", "Registrare ?", "Email inviata correttamente"}, risposte.Messaggi)
        End Using
        impostazioni.Reload()
        ' The earlier request comes first, then the new one.
        Assert.Equal({"FFFFFFFFFFFFFFFFFFFFFFFFFFFFFFFF", hwid}, richieste)
        Dim nuova = Tabella("SELECT ID, ID_AZIENDA, NOTE, ELABORATA FROM TD_AZIENDE_RICHIESTE WHERE HWID='" & hwid & "'").Rows(0)
        Assert.Equal(CLng(nuova("ID")), selezionata)
        Assert.Equal("Postazione ufficio", nuova("NOTE"))
        ' A new request is expected to be unprocessed, unlike request 50.
        Assert.False(CBool(nuova("ELABORATA")))
        Dim messaggio = Assert.Single(ricevuti)
        Assert.Equal({"licenze@software.example"}, messaggio.Destinatari)
        ' The sender and the SMTP login are expected to come from the program's globals.
        Assert.Equal(xAppEmailAddress, messaggio.Mittente)
        Assert.Equal(xAppEmailSmtpUser, messaggio.Utente)
        Assert.StartsWith("Richiesta Licenza ", messaggio.Intestazione("Subject"))
        ' The body names the client the request is for.
        Assert.Equal("Richiesta nuova licenza per : Rossi Srl", messaggio.Corpo())
    End Sub

    ' A9: the activities of all the studio's clients; one completed from here, one deleted, which also
    ' leaves the client's dashboard.
    <Fact>
    Public Sub A9_AttivitaDiTuttiIClienti()
        ' Activities 40 (client 11) and 41 (client 12) are open and 42 (client 11) is completed.
        ' Activity 43 belongs to client 13 of studio 8 and is never listed.
        Db.Esegui("INSERT INTO CRM_ATTIVITA (ID, ID_DASHBOARD, DATA, TITOLO, DESCRIZIONE) VALUES (40, 11, '2025-01-15 00:00:00', 'Chiamare per bilancio', 'entro venerdì'), (41, 12, '2025-01-10 00:00:00', 'Inviare preventivo', 'servizi 2026')")
        Db.Esegui("INSERT INTO CRM_ATTIVITA (ID, ID_DASHBOARD, DATA, TITOLO, DESCRIZIONE, COMPLETATA) VALUES (42, 11, '2024-12-01 00:00:00', 'Vecchia attività', 'fatta', 1)")
        Db.Esegui("INSERT INTO CRM_ATTIVITA (ID, ID_DASHBOARD, DATA, TITOLO, DESCRIZIONE) VALUES (43, 13, '2025-01-12 00:00:00', 'Di un altro studio', 'no')")
        Dim prima, aziende, tutte, dopoModifica, dopoCancella As List(Of String)
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim e = DirectCast(f, frmAmmElencoAttivita)
                             ' The list is expected to be ordered by DATA, oldest first: 41 comes
                             ' before 40, and 42 is hidden because it is completed.
                             prima = Colonna(e.GridViewSezioni, "TITOLO")
                             aziende = Colonna(e.GridViewSezioni, "DENOMINAZIONE")
                             ' Unticking chkSoloCompletate adds the completed activity 42, first
                             ' as the oldest; ticking it again leaves only the open ones.
                             e.chkSoloCompletate.Checked = False
                             tutte = Colonna(e.GridViewSezioni, "TITOLO")
                             e.chkSoloCompletate.Checked = True
                             e.GridViewSezioni.FocusedRowHandle = Riga(e.GridViewSezioni, "TITOLO", "Inviare preventivo")
                             ' This opens 41 in the activity form (second handler), which
                             ' completes it, so it leaves the list.
                             e.SimpleButton2.PerformClick()
                             dopoModifica = Colonna(e.GridViewSezioni, "TITOLO")
                             e.GridViewSezioni.FocusedRowHandle = Riga(e.GridViewSezioni, "TITOLO", "Chiamare per bilancio")
                             ' This deletes 40 after a Yes, leaving the list empty.
                             e.SimpleButton5.PerformClick()
                             dopoCancella = Colonna(e.GridViewSezioni, "TITOLO")
                             e.SimpleButton6.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim m = DirectCast(f, frmCRM_Attivita)
                             Assert.Equal("servizi 2026", m.txtDescrizione.Text)
                             m.chkCompletato.Checked = True
                             m.SimpleButton5.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Confemare ?
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Eliminare l'attività selezionata ?
            ' As frmAvvio's "Attività Clienti" does.
            Dim frm As New frmAmmElencoAttivita
            frm.ShowDialog()
            risposte.Verifica()
        End Using
        Assert.Equal({"Inviare preventivo", "Chiamare per bilancio"}, prima)
        ' Each row carries its client's name, read in the same order as prima.
        Assert.Equal({"Alfa Spa", "Rossi Srl"}, aziende)
        Assert.Equal({"Vecchia attività", "Inviare preventivo", "Chiamare per bilancio"}, tutte)
        Assert.Equal({"Chiamare per bilancio"}, dopoModifica)
        Assert.Empty(dopoCancella)
        Assert.True(CBool(Valore("SELECT COMPLETATA FROM CRM_ATTIVITA WHERE ID=41")))
        ' Built without being shown, yet its grid is expected to be loaded already. With the box
        ' unticked, completed activities are included, and only 42 is left for client 11: 40 was
        ' deleted and 41 belongs to client 12.
        Using dashboard As New frmAmmEditAzienda With {.ID_AZIENDA = 11}
            dashboard.chkNascondiCompletate.Checked = False
            Assert.Equal({"Vecchia attività"}, Colonna(dashboard.GridViewAttivita, "TITOLO"))
        End Using
    End Sub

    ' A10: the studio's professionals by name.
    <Fact>
    Public Sub A10_ElencoProfessionisti()
        ' Professionals 7, 8 and 9 belong to studio 7; 9 is inactive yet still listed.
        ' Professional 10 of studio 8 is not listed.
        Db.Esegui("INSERT INTO TD_PROFESSIONISTI (ID, NOMINATIVO, IDCODE, ATTIVO, ID_STUDIO) VALUES (7, 'Verdi Paolo', 'PRO07', 1, 7), (8, 'Bianchi Luca', 'PRO08', 1, 7), (9, 'Neri Marta', 'PRO09', 0, 7), (10, 'Gialli Ugo', 'PRO10', 1, 8)")
        ' As frmAvvio's "Elenco Professionisti" does.
        Using frm As New frmAmmElencoProfessionisti
            ' Shown modelessly, so no RispostaDialoghi is needed; the Using closes it.
            frm.Show()
            ' Ordered by NOMINATIVO; the IDCODE column follows the same rows: 8, 9, 7.
            Assert.Equal({"Bianchi Luca", "Neri Marta", "Verdi Paolo"}, Colonna(frm.GridViewSezioni, "NOMINATIVO"))
            Assert.Equal({"PRO08", "PRO09", "PRO07"}, Colonna(frm.GridViewSezioni, "IDCODE"))
        End Using
    End Sub

    ' A12: after "Apri intervento" the list is reloaded and the same question is focused again, with the
    ' saved "Fatturato al cliente" in column FC.
    <Fact>
    Public Sub A12_ApriInterventoTornaSullaStessaDomanda()
        CreaInterventi()
        Dim focalizzata As Long
        Dim fc As Object = Nothing
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim g = DirectCast(f, frmAmmGestioneInterventi)
                             ' Question 23 is intervention 33 of professional 8.
                             ' licIdProfessionista is 0 here, which is the administrator's view.
                             g.GridViewSezioni.FocusedRowHandle = Riga(g.GridViewSezioni, "ID_DOMANDA", 23)
                             g.SimpleButton1.PerformClick()
                             ' After the save the list is reloaded, and question 23 is expected to
                             ' be focused again rather than the first row.
                             focalizzata = g.IdDomanda()
                             fc = g.GridViewSezioni.GetRowCellValue(g.GridViewSezioni.FocusedRowHandle, "FATTURA_CLIENTE")
                             g.SimpleButton2.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f)
                             Dim i = DirectCast(f, frmEditIntervento)
                             ' The box is enabled here, unlike in P2, where a professional was
                             ' set.
                             Assert.True(i.chkFATTURA_CLIENTE.Enabled)
                             i.chkFATTURA_CLIENTE.Checked = True
                             i.SimpleButton8.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Confermi il salvataggio?
            Dim frm As New frmAmmGestioneInterventi
            frm.ShowDialog()
            risposte.Verifica()
        End Using
        Assert.Equal(23L, focalizzata)
        Assert.True(CBool(fc))
    End Sub

    ' A14: an intervention with no invoice or delivery is cancelled: it leaves the list, its question
    ' is free again and shows in "Assegna Interventi".
    <Fact>
    Public Sub A14_EliminaIntervento()
        CreaInterventi()
        Dim prima, dopo As List(Of String)
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim g = DirectCast(f, frmAmmGestioneInterventi)
                             ' The open interventions are 31 (professional 7) and 33 (professional
                             ' 8); the names are sorted after the dialog.
                             prima = Colonna(g.GridViewSezioni, "NOMINATIVO")
                             ' Intervention 31 has no invoice or delivery, so after a Yes it is
                             ' cancelled.
                             g.GridViewSezioni.FocusedRowHandle = Riga(g.GridViewSezioni, "ID_DOMANDA", 21)
                             g.SimpleButton4.PerformClick()
                             ' Question 22 is completed and filtered out, and 21 is cancelled, so
                             ' only 23 remains.
                             dopo = Colonna(g.GridViewSezioni, "DOMANDA")
                             g.SimpleButton2.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Annullare l'intervento selezionato ?
            ' As frmAvvio's "Elenco Interventi" of the Amministrazione page does.
            Dim frm As New frmAmmGestioneInterventi
            frm.ShowDialog()
            risposte.Verifica()
        End Using
        prima.Sort()
        Assert.Equal({"Bianchi Luca", "Verdi Paolo"}, prima)
        Assert.Equal({"Esiste un budget?"}, dopo)
        Assert.Equal(0L, Conta("SELECT ID FROM TD_INTERVENTI WHERE ID=31"))
        ' The question is expected to be freed: no professional or intervention, not validated,
        ' and carrying the note shown.
        Dim domanda = Tabella("SELECT A_ID_PROFESSIONISTA, A_ID_INTERVENTO, VALIDATO, NOTA_VALIDAZIONE FROM D_DOMANDE WHERE ID=21").Rows(0)
        Assert.Equal(0L, CLng(domanda("A_ID_PROFESSIONISTA")))
        Assert.Equal(0L, CLng(domanda("A_ID_INTERVENTO")))
        Assert.False(CBool(domanda("VALIDATO")))
        Assert.Equal("INTERVENTO ESTERNO NON COMPLETATO", domanda("NOTA_VALIDAZIONE"))
        Using assegna As New frmAmmAssegnaInterventi
            ' Only 21 is free, because 22 and 23 still carry interventions 32 and 33.
            Assert.Equal({21L}, CType(assegna.GridSezioni.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CLng(r("ID_DOMANDA"))))
        End Using
    End Sub

    ' A14: each of the client invoice, the delivery to the client and the professional's invoice forbids
    ' the cancellation.
    <Fact>
    Public Sub A14_EliminaInterventoRifiutataConFatturaOInvio()
        CreaInterventi()
        ' One blocker per intervention: a client invoice on 31, a professional invoice on 32 and a
        ' delivery to the client on 33.
        Db.Esegui("UPDATE TD_INTERVENTI SET FATTURA_CLIENTE=1 WHERE ID=31")
        Db.Esegui("UPDATE TD_INTERVENTI SET FATTURA_PROFESSIONISTA=1 WHERE ID=32")
        Db.Esegui("UPDATE TD_INTERVENTI SET INVIATO_A_CLIENTE=1 WHERE ID=33")
        Dim righe As Integer
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             Dim g = DirectCast(f, frmAmmGestioneInterventi)
                             ' Unticked so that the completed intervention 32 is listed too.
                             g.chkNonCompletati.Checked = False
                             ' The questions are tried in the order 21, 22, 23, so the refusals
                             ' come in that order.
                             For Each domanda In {21, 22, 23}
                                 g.GridViewSezioni.FocusedRowHandle = Riga(g.GridViewSezioni, "ID_DOMANDA", domanda)
                                 g.SimpleButton4.PerformClick()
                             Next
                             righe = Colonna(g.GridViewSezioni, "DOMANDA").Count
                             g.SimpleButton2.PerformClick()
                         End Sub)
            ' For each try, Yes answers the question and OK answers the refusal.
            For i = 1 To 3
                risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "Yes"))   ' Annullare l'intervento selezionato ?
                risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            Next
            Dim frm As New frmAmmGestioneInterventi
            frm.ShowDialog()
            risposte.Verifica()
            ' Filtered down to the refusals, leaving out the three questions.
            Assert.Equal({"Impossibile annullare l'intervento, fattura cliente emessa",
                          "Impossibile annullare l'intervento, fattura professionista già registrata",
                          "Impossibile annullare l'intervento, allegato già inviato al cliente"}, risposte.Messaggi.Where(Function(m) m.StartsWith("Impossibile")))
        End Using
        ' No intervention was cancelled: three rows remain in the grid, three in the table, and
        ' three questions are still linked.
        Assert.Equal(3, righe)
        Assert.Equal(3L, Conta("SELECT ID FROM TD_INTERVENTI"))
        Assert.Equal(3L, Conta("SELECT ID FROM D_DOMANDE WHERE A_ID_INTERVENTO > 0"))
    End Sub

    ' Company 11's dossier 18: question 21 assigned to professional 7 (intervention 31, open), question 22
    ' to 7 (intervention 32, completed), question 23 to 8 (intervention 33).
    Private Sub CreaInterventi()
        ' The template chain is version 13, section 14, group 15 and questions 16, 17 and 24.
        ' Dossier 18 of company 11 uses version 13 through D_SEZIONI 19 and D_GRUPPI 20.
        Db.Esegui("INSERT INTO T_VERSIONI (ID, ID_STUDIO, DESCRIZIONE, VERSIONE, REVISIONE, ATTIVA, PREDEFINITA) VALUES (13, 7, 'Modello 2025', 1, 0, 1, 1)")
        Db.Esegui("INSERT INTO T_SEZIONI (ID, ID_T_VERSIONE, DESCRIZIONE, ORDINE, ID_TIPOLOGIA) VALUES (14, 13, 'Organizzazione', 1, 1)")
        Db.Esegui("INSERT INTO T_GRUPPI (ID, ID_T_SEZIONE, DESCRIZIONE, ORDINE) VALUES (15, 14, 'Organigramma', 1)")
        ' Every ID differs across all the tables, from 13 to 33, so a join on the wrong key finds
        ' no row.
        Db.Esegui("INSERT INTO T_DOMANDE (ID, ID_T_GRUPPO, DOMANDA, ORDINE) VALUES (16, 15, 'Esiste un organigramma?', 1), (17, 15, 'Esiste un mansionario?', 2), (24, 15, 'Esiste un budget?', 3)")
        Db.Esegui("INSERT INTO D_VERSIONI (ID, ID_STUDIO, ID_AZIENDA, ID_T_VERSIONI, DESCRIZIONE, ATTIVA) VALUES (18, 7, 11, 13, 'Fascicolo 2025', 1)")
        Db.Esegui("INSERT INTO D_SEZIONI (ID, ID_T_SEZIONE, ID_FASCICOLO, ATTIVA) VALUES (19, 14, 18, 1)")
        Db.Esegui("INSERT INTO D_GRUPPI (ID, ID_SEZIONE, ID_T_GRUPPO, ATTIVA) VALUES (20, 19, 15, 1)")
        Db.Esegui("INSERT INTO TD_PROFESSIONISTI (ID, NOMINATIVO, COGNOME, NOME, ATTIVO, ID_STUDIO) VALUES (7, 'Bianchi Luca', 'Bianchi', 'Luca', 1, 7), (8, 'Verdi Paolo', 'Verdi', 'Paolo', 1, 7)")
        ' Dossier questions 21, 22 and 23 point to template questions 16, 17 and 24, and through
        ' A_ID_PROFESSIONISTA and A_ID_INTERVENTO to their professional and intervention.
        Db.Esegui("INSERT INTO D_DOMANDE (ID, ID_GRUPPO, ID_T_DOMANDE, R_NO, A_SI, A_INTERVENTO, RICHIESTA, A_ID_PROFESSIONISTA, A_ID_INTERVENTO, A_COMPLETATO) VALUES " &
                  "(21, 20, 16, 1, 1, 1, 1, 7, 31, 0), (22, 20, 17, 1, 1, 1, 1, 7, 32, 1), (23, 20, 24, 1, 1, 1, 1, 8, 33, 0)")
        ' Intervention 32 is completed, with its completion date after its own date; 31 and 33 are
        ' open with no completion date.
        Db.Esegui("INSERT INTO TD_INTERVENTI (ID, ID_DOMANDA, ID_AZIENDA, ID_PROFESSIONISTA, DATA, COMPLETATO, DATA_COMPLETAMENTO) VALUES " &
                  "(31, 21, 11, 7, '2025-03-10 00:00:00', 0, NULL), (32, 22, 11, 7, '2025-02-01 00:00:00', 1, '2025-02-15 00:00:00'), (33, 23, 11, 8, '2025-03-05 00:00:00', 0, NULL)")
    End Sub

End Class
