' S4, S6: the login's checks, a good login and the checks that follow it, as frmAvvio.Timer1_Tick runs them,
' behind the licence (a Cliente licence with code ROSSI01, as RecuperaAttributiLicenza would set it).
Public Class LoginTests
    Implements IDisposable

    Private ReadOnly Db As New DatabaseDiProva

    Public Sub New()
        AvvioProgramma()
        xAppLicenzaCliente = True
        xAppLicenzaDeveloper = False
        licIDCODE = "ROSSI01"
        Db.Esegui("INSERT INTO TD_AZIENDE (ID, ID_STUDIO, IDCODE, DENOMINAZIONE, TIPOLOGIA_AZIENDA, ALLEGATI_CLOUD, DATA_ANALISI_DEBITO) VALUES (11, 7, 'ROSSI01', 'Rossi Srl', 2, 1, date('now'))")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
    End Sub

    <Fact>
    Public Sub Login_ControlliPoiAccessoEVerifiche()
        Db.Esegui("INSERT INTO LICENZE (ID, IDCODE, SCADENZA, UTENZA, VERSIONE, DATA, AUTH_IDCODE, AUTH_UTENZA) VALUES (30, 'ROSSI01', '2099-12-31 00:00:00', 'Rossi Srl', '', '2020-01-01 00:00:00', '', '')")
        Dim login As New frmLogin
        Using risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             login.txtDatabaseName.Text = ""
                             login.SimpleButton30.PerformClick()
                             login.txtDatabaseName.Text = Db.Cartella
                             login.txtUserName.Text = "sa"
                             login.txtPassword.Text = "x"
                             login.txtCatalog.Text = "NONCE"
                             login.SimpleButton30.PerformClick()
                             login.txtCatalog.Text = DatabaseDiProva.Catalogo
                             login.SimpleButton30.PerformClick()
                         End Sub)
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))
            login.ShowDialog()
            risposte.Verifica()
            Assert.Equal({"Inserire il nome del database", "Errore di connessione. Verificare i dati di login"}, risposte.Messaggi)
        End Using
        Assert.Equal("C", login.Tag)
        Assert.Equal(xgl.HWID(), xHardwareId)
        ' The Cliente login stamps its licence.
        Assert.Equal(xAppVersion, Valore("SELECT VERSIONE FROM LICENZE WHERE ID=30"))
        Db.Esegui("INSERT INTO LICENZE_HWID (ID, IDCODE, HWID, DATA_RILASCIO, DATA_AGGIORNAMENTO, LICENZA) VALUES (31, 'ROSSI01', '" & xHardwareId & "', '2020-01-01 00:00:00', '2020-01-01 00:00:00', '')")

        ' What follows the login: no message when the cloud licence, the version and the packages are in order;
        ' a published version older than this program's (0.5 against 1.0) is not offered.
        Db.Esegui("UPDATE VERSIONE SET VER_A=0, VER_B=5 WHERE ID=1")
        Using avvio As New frmAvvio, risposte As New RispostaDialoghi
            avvio.Timer1.Enabled = False
            InizializzaProgramma()
            avvio.VerificaLicenzaCloud()
            avvio.VerificaAggiornamenti()
            avvio.VerificaUpdate()
            avvio.InizializzaVariabilixAzienda()
            risposte.Verifica()
            Assert.Empty(risposte.Messaggi)
        End Using
        Assert.True(Directory.Exists(Path.Combine(Application.StartupPath, "cache")))
        Assert.Equal(11L, xIdAzienda)
        Assert.Equal(2S, xAziTipologiaAzienda)
        Assert.True(xAllegatiCloud)
    End Sub

    ' S6: the eight models are downloaded into the program folder when they are missing.
    <Fact>
    Public Sub InstallaModelli_ScaricaGliOttoModelli()
        Dim modelli = Path.Combine(Application.StartupPath, "MODELLI")
        If Directory.Exists(modelli) Then Directory.Delete(modelli, True)
        Dim sorgente = Path.Combine(Db.Cartella, "modello.xlsx")
        File.WriteAllBytes(sorgente, {80, 75, 3, 4, 1, 2, 3})
        For i = 1 To 8
            Assert.True(New clsFILESTORAGE().UploadFile(sorgente, "CUSTOM0" & i, "M", True))
        Next
        Using avvio As New frmAvvio
            avvio.Timer1.Enabled = False
            Assert.True(avvio.InstallaModelli())
        End Using
        Dim scaricati = Directory.GetFiles(modelli, "*.xlsx", SearchOption.AllDirectories)
        Assert.Equal(8, scaricati.Length)
        Assert.All(scaricati, Sub(f) Assert.Equal({80, 75, 3, 4, 1, 2, 3}, File.ReadAllBytes(f).Select(Function(b) CInt(b))))
    End Sub

End Class
