' The database jobs through the SQL Server stand-in: counters, server date, the rewritten T-SQL forms, class round trips.
Public Class DatabaseTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance of the class for each test and calls Dispose after it, so every
    ''' test gets its own database in a new temporary folder, and nothing one test inserts is seen
    ''' by another.
    ''' </summary>
    Private ReadOnly Db As New DatabaseDiProva

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
    End Sub

    <Fact>
    Public Sub GetNextTicket_IdCrescentiABlocchiDiCinque()
        ' Twelve calls on xSys are expected to give 1001 to 1012, filling the blocks 1001–1005 and
        ' 1006–1010 and part of 1011–1015, so a second clsSISTEMA starts at 1016.
        Dim ids = Enumerable.Range(1, 12).Select(Function(i) xSys.GetNextTicket(0)).ToList()
        ' Above the seeded ticket, one after the other across three blocks.
        Assert.Equal(Enumerable.Range(1001, 12).Select(Function(i) CLng(i)), ids)
        ' Another workstation starts after the three reserved blocks.
        Assert.Equal(1016L, New clsSISTEMA().GetNextTicket(0))
    End Sub

    <Fact>
    Public Sub GetNextFileNumber_UnNumeroNuovoAOgniChiamata()
        ' Only a positive first number and a next one exactly one higher are checked, so the test
        ' holds whatever value the creation script seeds.
        Dim primo = xSys.GetNextFileNumber()
        Assert.True(primo > 0)
        Assert.Equal(primo + 1, xSys.GetNextFileNumber())
    End Sub

    <Fact>
    Public Sub GetDataServer_Oggi()
        ' Assert.Equal compares the whole DateTime, so the server date is expected to carry no
        ' time of day.
        Assert.Equal(Date.Today, xSys.GetDataServer())
    End Sub

    ' A dossier of company 11 (studio 7) with a question whose intervention went to professional 12,
    ' and one still without a professional.
    Private Sub CreaFascicoloConInterventi()
        Db.Esegui("INSERT INTO TD_AZIENDE (ID, ID_STUDIO, IDCODE, DENOMINAZIONE) VALUES (11, 7, 'ROSSI01', 'Rossi Srl')")
        Db.Esegui("INSERT INTO TD_PROFESSIONISTI (ID, NOMINATIVO, ATTIVO, ID_STUDIO) VALUES (12, 'Bianchi Anna', 1, 7)")
        ' No row naming the section types is inserted, so the 'Questionari' shown for ID_TIPOLOGIA
        ' 1 must come from the database the creation script builds.
        Db.Esegui("INSERT INTO T_SEZIONI (ID, DESCRIZIONE, ORDINE, ID_TIPOLOGIA) VALUES (13, 'Organizzazione', 1, 1)")
        Db.Esegui("INSERT INTO T_GRUPPI (ID, ID_T_SEZIONE, DESCRIZIONE, ORDINE) VALUES (14, 13, 'Organigramma', 1)")
        Db.Esegui("INSERT INTO T_DOMANDE (ID, ID_T_GRUPPO, DOMANDA) VALUES (15, 14, 'Esiste un organigramma?')")
        Db.Esegui("INSERT INTO D_VERSIONI (ID, ID_AZIENDA, ID_STUDIO, DESCRIZIONE, ATTIVA) VALUES (16, 11, 7, 'Fascicolo 2024', 1)")
        Db.Esegui("INSERT INTO D_SEZIONI (ID, ID_T_SEZIONE, ID_FASCICOLO, ATTIVA) VALUES (17, 13, 16, 1)")
        Db.Esegui("INSERT INTO D_GRUPPI (ID, ID_SEZIONE, ID_T_GRUPPO, ATTIVA) VALUES (18, 17, 14, 1)")
        ' Intervention 19 and question 20 point at each other, through ID_DOMANDA 20 and
        ' A_ID_INTERVENTO 19, both with professional 12; question 21 below has 0 in both columns.
        Db.Esegui("INSERT INTO TD_INTERVENTI (ID, ID_DOMANDA, ID_AZIENDA, ID_PROFESSIONISTA, DATA, DURATA) VALUES (19, 20, 11, 12, '2024-05-06 00:00:00', 1.5)")
        Db.Esegui("INSERT INTO D_DOMANDE (ID, ID_GRUPPO, ID_T_DOMANDE, A_INTERVENTO, A_ID_INTERVENTO, A_ID_PROFESSIONISTA) VALUES (20, 18, 15, 1, 19, 12)")
        Db.Esegui("INSERT INTO D_DOMANDE (ID, ID_GRUPPO, ID_T_DOMANDE, A_INTERVENTO, A_ID_INTERVENTO, A_ID_PROFESSIONISTA) VALUES (21, 18, 15, 1, 0, 0)")
    End Sub

    <Fact>
    Public Sub GestioneInterventi_GrigliaDelProfessionista()
        ' TOP (100) PERCENT, dbo. and the deferred-ON nested joins of the form's own query.
        CreaFascicoloConInterventi()
        ' The globals are set before the form is built because its grid is read straight after
        ' New, with no Show, so the rows are loaded at construction.
        licIdStudio = 7
        licIdProfessionista = 12
        Using f As New frmProGestioneInterventi
            Dim righe = CType(f.GridSezioni.DataSource, DataTable).Rows
            ' Of the two questions only 20 carries professional 12, so one row is expected and the
            ' focused question is 20.
            Assert.Equal(1, righe.Count)
            Assert.Equal(20L, f.IdDomanda())
            Assert.Equal("Rossi Srl", righe(0)("DENOMINAZIONE"))
            Assert.Equal("Organigramma", righe(0)("GRUPPO"))
            Assert.Equal("Organizzazione", righe(0)("SEZIONE"))
            Assert.Equal("Questionari", righe(0)("TIPOLOGIA"))
            Assert.Equal(New Date(2024, 5, 6), righe(0)("DATA"))
            Assert.Equal(False, righe(0)("COMPLETATO"))
        End Using
    End Sub

    <Fact>
    Public Sub Licenze_GrigliaCollegaLAziendaEScadenze()
        ' COLLATE SQL_Latin1_General_CP1_CI_AS: the licence code matches the company's in any case.
        Db.Esegui("INSERT INTO TD_AZIENDE (ID, ID_STUDIO, IDCODE, DENOMINAZIONE) VALUES (11, 7, 'ROSSI01', 'Rossi Srl')")
        ' Lower-case 'rossi01' still joins company 11's 'ROSSI01'; licence 31's 'ALTRO' matches no
        ' company yet stays in the grid, with a null ID_AZIENDA.
        Db.Esegui("INSERT INTO LICENZE (ID, IDCODE, SCADENZA, UTENZA, AUTH_IDCODE) VALUES (30, 'rossi01', '2023-06-30', 'Rossi', 'STUDIO7')")
        Db.Esegui("INSERT INTO LICENZE (ID, IDCODE, SCADENZA, UTENZA, AUTH_IDCODE) VALUES (31, 'ALTRO', '2030-01-01', 'Verdi', 'STUDIO7')")
        Using f As New frmLicenze
            Dim righe = CType(f.GridLicenze.DataSource, DataTable).Rows
            Assert.Equal(2, righe.Count)
            Assert.Equal(11L, righe(0)("ID_AZIENDA"))
            Assert.Equal(DBNull.Value, righe(1)("ID_AZIENDA"))
            ' MoveLast focuses the last UTENZA.
            Assert.Equal(31L, f.Id())
        End Using
        ' The Scadenze button's statement: CONVERT(DATETIME, .., 102).
        EseguiSql("update LICENZE set SCADUTO=1 WHERE SCADENZA<" & GeneraDataSql(New Date(2024, 1, 1)))
        ' With the cut-off 2024-01-01 only licence 30, expiring 2023-06-30, is marked; licence 31,
        ' expiring 2030-01-01, is not.
        Dim scaduti As New DataTable
        RiempiDataTable(scaduti, "SELECT ID, IDCODE FROM LICENZE WHERE SCADUTO=1")
        Assert.Equal({30L}, scaduti.Rows.Cast(Of DataRow).Select(Function(r) CLng(r("ID"))))
    End Sub

    <Fact>
    Public Sub Permesso_ProceduraAbilitataPerCodice()
        ' N'..' literals with dbo. names.
        Db.Esegui("INSERT INTO TD_PROCEDURE (ID, CODICE, DESCRIZIONE) VALUES (40, 'FASC''01', 'Fascicoli'), (41, 'UTENTI', 'Utenti')")
        ' User 50 has procedure 40 enabled and 41 disabled; 'FASC''01' is the SQL escape of one
        ' apostrophe, so the stored code FASC'01 must be found from the raw text.
        Db.Esegui("INSERT INTO TD_UTENTI_PROCEDURE (ID, ID_AZIENDA, ID_UTENTE, ID_PROCEDURA, ABILITATO) VALUES (42, 11, 50, 40, 1), (43, 11, 50, 41, 0)")
        ' Both licence flags are cleared so the check runs with neither licence set.
        xAppLicenzaDeveloper = False
        xAppLicenzaStudio = False
        xIdUtente = 50
        Dim u As New clsTD_UTENTI
        Assert.True(u.Permesso("FASC'01"))
        Assert.False(u.Permesso("UTENTI"))
    End Sub

    <Fact>
    Public Sub Azienda_InserisciRegistraLocate_TipiConservati()
        Dim a As New clsTD_AZIENDE
        a.IDCODE = "Verdi02"
        a.DENOMINAZIONE = "Verdi Spa"
        Dim id = a.Inserisci()
        Assert.True(id > 1000)
        a.LIC_PR = True
        a.LR_DATA_NASCITA = New Date(1970, 2, 3)
        a.NUMERO_LOCALI = 4
        a.TOT_DIPENDENTI = 12
        a.Registra()

        Dim b As New clsTD_AZIENDE
        Assert.True(b.Locate(id))
        Assert.Equal("Verdi Spa", b.DENOMINAZIONE)
        Assert.True(b.LIC_PR)
        ' Fields never set read back as False for LIC_REVISIONE and 1900-01-01 for LIC_SCADENZA;
        ' 4S and plain 12 make Equal check a Short and an Integer.
        Assert.False(b.LIC_REVISIONE)
        Assert.Equal(New Date(1970, 2, 3), b.LR_DATA_NASCITA)
        Assert.Equal(New Date(1900, 1, 1), b.LIC_SCADENZA)
        Assert.Equal(4S, b.NUMERO_LOCALI)
        Assert.Equal(12, b.TOT_DIPENDENTI)
        ' IDCODE is looked up as typed, in any case.
        Assert.Equal(id, New clsTD_AZIENDE().LocateAzienda("VERDI02"))
    End Sub

    <Fact>
    Public Sub Debito_InserisciLocate_ImportiConservati()
        Dim d As New clsD_DEBITO
        d.ID_D_VERSIONE = 16
        d.D_A = "SI"
        d.A_A_1_AC = 1234.56D
        d.A_TOTALE_AP = -0.01D
        d.RAPPORTO_AC = 0.25F
        Dim id = d.Inserisci()

        Dim e As New clsD_DEBITO
        Assert.True(e.LocateVersione(16))
        Assert.Equal(id, e.ID)
        Assert.Equal("SI", e.D_A)
        ' The cents survive, -0.01 included, and the unset B_TOTALE_AC reads 0; 0.25 is exact as a
        ' Single, so RAPPORTO_AC compares with no tolerance.
        Assert.Equal(1234.56D, e.A_A_1_AC)
        Assert.Equal(-0.01D, e.A_TOTALE_AP)
        Assert.Equal(0D, e.B_TOTALE_AC)
        Assert.Equal(0.25F, e.RAPPORTO_AC)
    End Sub

End Class
