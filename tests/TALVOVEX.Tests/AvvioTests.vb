' The start without a licence (the licence stand-in always refuses): start-mode dialog, Demo, licence
' request and registration, licence information.
Public Class AvvioTests

    Public Sub New()
        xAppLicenzaDemo = False
        xAppLicenzaCliente = False
        xAppLicenzaStudio = False
        xAppLicenzaProfessionista = False
        xAppLicenzaDeveloper = False
    End Sub

    ' S1, S2: the licence check refuses, the start-mode dialog opens; Demo shows only the debt tools,
    ' and a ribbon button reaches its handler.
    <Fact>
    Public Sub Avvio_SenzaLicenza_Demo()
        Dim aperti As New List(Of Type)
        Using avvio As New frmAvvio, risposte As New RispostaDialoghi
            risposte.Poi(Sub(f)
                             aperti.Add(f.GetType())
                             RispostaDialoghi.Premi(f, "Demo")
                         End Sub)
            risposte.Poi(Sub(f)
                             aperti.Add(f.GetType())
                             f.Close()
                         End Sub)
            avvio.Show()
            Attendi(Function() xAppLicenzaDemo)
            Assert.False(xgl.LicenzaValida())
            Dim schede = RispostaDialoghi.Controlli(avvio).OfType(Of RadioButton)().Where(Function(c) c.Visible).Select(Function(c) c.Text)
            Assert.Equal({"Gestione Fascicolo Aziendale"}, schede)
            Dim pulsanti = RispostaDialoghi.Controlli(avvio).OfType(Of Button)().Where(Function(c) c.Visible).Select(Function(c) c.Text).ToList()
            Assert.DoesNotContain("Carica Fascicolo Attivo", pulsanti)
            Assert.DoesNotContain("Dati Aziendali", pulsanti)
            Assert.True(avvio.ButtonAnalisiDebito.Enabled AndAlso avvio.ButtonGestioneDebito.Enabled AndAlso avvio.ButtonSegnaliCrisi.Enabled)
            Assert.False(avvio.ButtonFascicolo.Enabled OrElse avvio.ButtonQuestionari.Enabled OrElse avvio.ButtonCheckList.Enabled)
            PremiNelRibbon(avvio, avvio.ButtonAnalisiDebito)
            risposte.Verifica()
        End Using
        Assert.Equal({GetType(frmSelezionaModalitaAvvio), GetType(frmSegnaliCrisi)}, aperti)
    End Sub

    ' S3: the licence request file carries this machine's hardware id; a licence code is refused.
    <Fact>
    Public Sub RegistraLicenza_RichiestaSulDesktopCodiceRifiutato()
        Assert.False(AvvioProgramma())
        Dim desktop = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Directory.CreateDirectory(desktop)
        Dim richiesta = Path.Combine(desktop, "RichiestaLicenzaBPC.req")
        Using registra As New frmRegistraLicenzaNuovo, risposte As New RispostaDialoghi
            registra.Show()
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))   ' Inserire il nominativo del richiedente
            registra.SimpleButton39.PerformClick()
            registra.txtNominativo.Text = "Mario Rossi"
            registra.txtEmail.Text = "m@x.it"
            registra.txtSocieta.Text = "Rossi srl"
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))   ' E' stato creato un file...
            registra.SimpleButton39.PerformClick()
            registra.txtLicense.Text = "ABCD-EFGH-IJKL"
            risposte.Poi(Sub(f) RispostaDialoghi.Premi(f, "OK"))   ' Codice di licenza non valido
            registra.SimpleButton3.PerformClick()
            Assert.Equal("", registra.txtLicense.Text)
            risposte.Verifica()
            Assert.Equal("Inserire il nominativo del richiedente", risposte.Messaggi(0))
            Assert.Equal("Codice di licenza non valido", risposte.Messaggi(2))
        End Using
        Dim righe = File.ReadAllLines(richiesta)
        File.Delete(richiesta)
        Assert.Equal({xgl.HWID(), "Mario Rossi", "m@x.it", "Rossi srl"}, righe)
        Assert.Matches("^[0-9A-F]{32}$", righe(0))
        Assert.False(xgl.LicenzaValida())
    End Sub

    ' S5: the licence information shows this machine's hardware id and no licence data.
    <Fact>
    Public Sub InfoLicenza_MostraHardwareId()
        AvvioProgramma()
        Using info As New frmInfoLicenzaNuova
            info.Show()
            Attendi(Function() info.txtHWID.Text <> "")
            Assert.Equal(xgl.HWID(), info.txtHWID.Text)
            Assert.Equal("", info.txtOwner.Text)
            Assert.False(info.txtDataScadenza.Visible)
        End Using
    End Sub

End Class
