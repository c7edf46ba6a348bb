Imports DevExpress.XtraGrid.Views.Grid

' Test helpers shared by the test classes: clicks as the user does them, and reads of grids and data.
Public Module Aiuti

    ' Clicks the ribbon button of a bar item, as the user does.
    Public Sub PremiNelRibbon(avvio As frmAvvio, voce As DevExpress.XtraBars.BarItem)
        Dim pulsante = RispostaDialoghi.Controlli(avvio).OfType(Of Button)().First(Function(b) b.Tag Is voce)
        pulsante.PerformClick()
    End Sub

    ' Clicks the button at the right end of a button editor.
    Public Sub PremiPulsanteEditor(editor As DevExpress.XtraEditors.ButtonEdit)
        editor.Controls.OfType(Of Button)().First().PerformClick()
    End Sub

    ' Types the file name in a file dialog and presses its button.
    Public Sub ScegliFile(f As Form, file As String, pulsante As String)
        Dim nome = RispostaDialoghi.Controlli(f).OfType(Of ComboBox)().First(Function(c) TypeOf c.Parent Is Form AndAlso c.Location.Y = RispostaDialoghi.Controlli(f).OfType(Of Label)().First(Function(l) l.Text = "File name:").Location.Y)
        nome.Text = file
        RispostaDialoghi.Premi(f, pulsante)
    End Sub

    ' Name and text of the first file of a zip archive (its local header and deflated data).
    Public Function UnicoFileDelloZip(zip As Byte()) As (Nome As String, Testo As String)
        Dim lunghezzaNome = BitConverter.ToUInt16(zip, 26)
        Dim inizio = 30 + lunghezzaNome + BitConverter.ToUInt16(zip, 28)
        Dim dati As New MemoryStream(zip, inizio, BitConverter.ToInt32(zip, 18))
        Using lettore As New StreamReader(New IO.Compression.DeflateStream(dati, IO.Compression.CompressionMode.Decompress))
            Return (Text.Encoding.UTF8.GetString(zip, 30, lunghezzaNome), lettore.ReadToEnd())
        End Using
    End Function

    Public Function Riga(vista As GridView, campo As String, valore As Object) As Integer
        For i = 0 To 1000
            Dim v = vista.GetRowCellValue(i, campo)
            If v Is Nothing Then Exit For
            If v.ToString() = valore.ToString() Then Return i
        Next
        Throw New InvalidOperationException(campo & "=" & valore.ToString() & " is not in the grid")
    End Function

    Public Function Colonna(vista As GridView, campo As String) As List(Of String)
        Dim valori As New List(Of String)
        Do
            Dim v = vista.GetRowCellValue(valori.Count, campo)
            If v Is Nothing Then Return valori
            valori.Add(v.ToString())
        Loop
    End Function

    Public Function Tabella(sql As String) As DataTable
        Dim t As New DataTable
        RiempiDataTable(t, sql)
        Return t
    End Function

    Public Function Conta(sql As String) As Long
        Return Tabella(sql).Rows.Count
    End Function

    Public Function Valore(sql As String) As Object
        Return Tabella(sql).Rows(0)(0)
    End Function

    ' Lets the program's timers and dialogs run until the condition holds (or fails the test).
    Public Sub Attendi(condizione As Func(Of Boolean), Optional secondi As Integer = 30)
        Dim limite = Date.Now.AddSeconds(secondi)
        Do Until condizione()
            If Date.Now > limite Then Throw New TimeoutException("condition not met")
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ' The main window as frmAvvio's start leaves it behind the licence: start timer stopped, ribbon set
    ' for the licence options the test has set.
    Public Function ApriAvvio() As frmAvvio
        Dim a As New frmAvvio
        a.Timer1.Enabled = False
        a.Show()
        a.ImpostaButtonBar()
        Return a
    End Function

    ' The shell stand-in of stubs/bin on PATH (once): ApriFile and ApriCartella start explorer.exe,
    ' which logs what it is asked to open.
    Public Sub StubBinNelPath(<Runtime.CompilerServices.CallerFilePath> Optional questoFile As String = "")
        Dim cartella = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(questoFile), "..", "..", "stubs", "bin"))
        Dim path0 = Environment.GetEnvironmentVariable("PATH")
        If Not path0.StartsWith(cartella & ":") Then Environment.SetEnvironmentVariable("PATH", cartella & ":" & path0)
    End Sub

    Public ReadOnly LogShell As String = Path.Combine(If(Environment.GetEnvironmentVariable("TMPDIR"), "/tmp"), "talvovex-shell.log")

    Public Function LunghezzaLog() As Long
        Return If(File.Exists(LogShell), File.ReadAllText(LogShell).Length, 0)
    End Function

    ' What the shell stand-in logged since the log had this length.
    Public Function Aperti(dopo As Long) As String
        Return If(File.Exists(LogShell), File.ReadAllText(LogShell).Substring(CInt(dopo)), "")
    End Function

End Module
