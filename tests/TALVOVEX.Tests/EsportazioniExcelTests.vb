Imports ClosedXML.Excel

' Demo-mode exports: the form's own report routine fills a copy of the template from the program
' folder (as EsportaDati does after its SaveFileDialog), ApriFile hands it to the shell stand-in,
' and the cells are read back.
Public Class EsportazioniExcelTests

    <Fact>
    Public Sub GestioneDelDebito_ScriveGliImportiDigitati()
        ' Each test works on its own copy in a fresh temporary folder, so the template beside the
        ' program is never written and AttendiShell can delete the whole folder afterwards.
        Dim file = CopiaModello("REP_GDD.xlsx", "REPORT GESTIONE DEL DEBITO.xlsx")
        ' Global licence flag, set before the form is built; the test classes that need other
        ' licences assign it again in their constructors.
        xAppLicenzaDemo = True
        Using f As New frmEditDebito
            ' Shown so the form is live while Attendi below waits on its computed ratio; the other
            ' two reports here come from forms that are never shown.
            f.Show()
            ' Current-year fields end in AC and previous-year ones in AP; A_2 of the current year
            ' is left at zero, which E7 reads back as 0.
            f.valA_A_1_AC.Value = 300000
            f.valA_A_2_AP.Value = 120000
            f.valA_F_RISORSE_AC.Value = 50000
            f.valB_A_MOL_AC.Value = 100000
            ' The totals and the ratio are computed by the form's timers.
            Attendi(Function() f.sngRAPPORTO_AC.Value <> 0)
            ' Writes into the given copy directly, in place of the path EsportaDati would take
            ' from its SaveFileDialog.
            f.GeneraReportGestioneDelDebitoDemo(file)
            ApriFile(file)
        End Using

        ' Read back after the form is disposed, so the workbook is reopened from disk as it was
        ' saved.
        Using wb As New XLWorkbook(file)
            Dim ws = wb.Worksheet(1)
            Assert.Equal(300000.0, ws.Cell("E6").GetDouble())
            Assert.Equal(120000.0, ws.Cell("F7").GetDouble())
            Assert.Equal(50000.0, ws.Cell("E17").GetDouble())
            ' Worked totals: E21 = E6 300000 − E17 50000 = 250000 for the current year, and F21
            ' equals F7, 120000, for the previous year, where no resources were typed.
            Assert.Equal(250000.0, ws.Cell("E21").GetDouble())
            Assert.Equal(120000.0, ws.Cell("F21").GetDouble())
            Assert.Equal(100000.0, ws.Cell("E26").GetDouble())
            ' The ratio A/B is E21 250000 ÷ E26 100000 = 2.5, the nonzero value that Attendi
            ' waited for before generating.
            Assert.Equal(2.5, ws.Cell("E31").GetDouble())
            Assert.Equal(0.0, ws.Cell("E7").GetDouble())
            ' The template's labels in column D stay beside the values, so the writer fills only
            ' the value cells.
            Assert.Equal("1) Commerciale", ws.Cell("D6").GetString())
            Assert.Equal("RAPPORTO A/B", ws.Cell("D31").GetString())
        End Using
        AttendiShell(file)
    End Sub

    <Fact>
    Public Sub SegnaliDiCrisi_ScriveImportiEdEsitiNeiTreFogli()
        Dim file = CopiaModello("REP_SDC.xlsx", "REPORT SEGNALI DI CRISI.xlsx")
        xAppLicenzaDemo = True
        Using f As New frmSegnali
            ' Each typed amount is read back below in the cell the report gives it: B8 → C6, C10 →
            ' C7, C21 → C14, C50 → C9, B51 → C15, B64 → D5, D75 → D18.
            f.valB8.Value = 2000
            f.valC10.Value = 500
            f.valB21.Value = 100
            f.valC21.Value = 300
            f.valB50.Value = 1000
            f.valC50.Value = 10000
            f.valB51.Value = 6000
            f.valB64.Value = 80000
            f.valE64.Value = 25000
            f.valD75.Value = 600000
            f.GeneraReportSegnaliDiCrisiDemo(file)
            ApriFile(file)
        End Using

        Using wb As New XLWorkbook(file)
            Dim interni = wb.Worksheet(1)
            Assert.Equal(2000.0, interni.Cell("C6").GetDouble())
            Assert.Equal(500.0, interni.Cell("C7").GetDouble())
            ' Outcome cells hold 1 or 0 per signal, while C18 stays empty.
            Assert.Equal(1.0, interni.Cell("C4").GetDouble())
            Assert.Equal(0.0, interni.Cell("C11").GetDouble())
            Assert.Equal(300.0, interni.Cell("C14").GetDouble())
            Assert.True(interni.Cell("C18").IsEmpty())
            Assert.Equal("Retribuzioni mensili", interni.Cell("B6").GetString())

            Dim esterni = wb.Worksheet(2)
            Assert.Equal(1.0, esterni.Cell("C6").GetDouble())
            Assert.Equal(10000.0, esterni.Cell("C9").GetDouble())
            Assert.Equal(0.0, esterni.Cell("C13").GetDouble())
            Assert.Equal(6000.0, esterni.Cell("C15").GetDouble())
            Assert.True(esterni.Cell("C22").IsEmpty())

            Dim entrate = wb.Worksheet(3)
            Assert.Equal(80000.0, entrate.Cell("D5").GetDouble())
            ' D64 is 10% of B64, set by the form.
            Assert.Equal(8000.0, entrate.Cell("D7").GetDouble())
            ' Column C holds the outcomes beside the amounts in column D: 1 beside D7, 0 beside D8
            ' and D18, and C16 left empty.
            Assert.Equal(1.0, entrate.Cell("C7").GetDouble())
            Assert.Equal(0.0, entrate.Cell("C8").GetDouble())
            Assert.Equal(600000.0, entrate.Cell("D18").GetDouble())
            Assert.Equal(0.0, entrate.Cell("C18").GetDouble())
            Assert.True(entrate.Cell("C16").IsEmpty())
        End Using
        AttendiShell(file)
    End Sub

    <Fact>
    Public Sub AnalisiDelDebito_SegnaLeRisposteConX()
        Dim file = CopiaModello("REP_ADD.xlsx", "REPORT ANALISI DEL DEBITO.xlsx")
        xAppLicenzaDemo = True
        Using f As New frmSegnaliCrisi
            ' A ticked SI, B ticked NO, C ticked SI, D left alone; on the sheet column D marks SI
            ' and column E marks NO, rows 3 to 6 for questions A to D.
            f.chkASI.Checked = True
            f.chkBNO.Checked = True
            f.chkCSI.Checked = True
            f.GeneraReportAnalisiDebitoDemo(file)
            ApriFile(file)
        End Using

        Using wb As New XLWorkbook(file)
            Dim ws = wb.Worksheet(1)
            Assert.Equal("X", ws.Cell("D3").GetString())
            Assert.True(ws.Cell("E3").IsEmpty())
            Assert.True(ws.Cell("D4").IsEmpty())
            Assert.Equal("X", ws.Cell("E4").GetString())
            Assert.Equal("X", ws.Cell("D5").GetString())
            ' An unanswered question counts as NO.
            Assert.Equal("X", ws.Cell("E6").GetString())
            ' The question text in column C belongs to the template and is left intact by the
            ' writer.
            Assert.StartsWith("Ci sono debiti per retribuzioni", ws.Cell("C3").GetString())
        End Using
        AttendiShell(file)
    End Sub

    ' Copies the template from the program folder to a new folder, as EsportaDati does.
    Private Shared Function CopiaModello(modello As String, nome As String) As String
        ' A GUID in format N gives 32 hex digits with no hyphens, so every call gets a new folder
        ' and File.Copy never meets an existing target.
        Dim cartella = Path.Combine(Path.GetTempPath(), "talvovex-excel-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cartella)
        Dim file = Path.Combine(cartella, nome)
        ' The template must sit beside the test assembly; File.Copy throws if it is missing.
        IO.File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, modello), file)
        Return file
    End Function

    Shared Sub New()
        StubBinNelPath()
    End Sub

    Private Shared Sub AttendiShell(file As String)
        ' Waits until the log exists and has a line with explorer.exe and this exact path, since
        ' the shell is launched apart from the test and may log later.
        Attendi(Function() IO.File.Exists(LogShell) AndAlso IO.File.ReadAllText(LogShell).Contains("explorer.exe: " & file))
        ' Re-reads the log so that a failure shows its whole content.
        Assert.Contains("explorer.exe: " & file, IO.File.ReadAllText(LogShell))
        ' The report folder is deleted, recursively, only after the shell has logged the path, so
        ' nothing from this test is left in the temp folder.
        Directory.Delete(Path.GetDirectoryName(file), True)
    End Sub

End Class
