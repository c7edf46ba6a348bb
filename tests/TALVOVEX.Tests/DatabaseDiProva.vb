' Test helper: a fresh database made from src/Database in a temporary folder, connected as frmLogin.EseguiLogin does.
' The program keeps its connection and counters in globals: its tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public NotInheritable Class DatabaseDiProva
    Implements IDisposable

    Public Const Catalogo As String = "TALVOVEX"
    Public ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "talvovex-" & Guid.NewGuid().ToString("N"))

    ''' <summary>The Database folder that the build copies next to the program (not next to a runner's shadow copy).</summary>
    Public Shared ReadOnly Property CartellaScript As String
        Get
            Return Path.Combine(Path.GetDirectoryName(New Uri(GetType(DbConnectionClass).Assembly.CodeBase).LocalPath), "Database")
        End Get
    End Property

    Public Sub New()
        Directory.CreateDirectory(Cartella)
        ' The README's command: sqlite3 <folder>/<catalog>.db < CreaDatabase.sql
        Dim info As New Diagnostics.ProcessStartInfo("sqlite3", """" & Path.Combine(Cartella, Catalogo & ".db") & """") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using p = Diagnostics.Process.Start(info)
            p.StandardInput.Write(File.ReadAllText(Path.Combine(CartellaScript, "CreaDatabase.sql")))
            p.StandardInput.Close()
            Dim errori = p.StandardError.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException("sqlite3: " & errori)
        End Using

        Variabili.xDatabaseName = Cartella
        Variabili.xCatalog = Catalogo
        Variabili.xUsername = "sa"
        Variabili.xUserPassword = "password"
        If Not New DbConnectionClass().InizializzaConnection() Then Throw New InvalidOperationException("no connection to " & Cartella)
        InizializzaProgramma()
    End Sub

    ''' <summary>Runs one statement of test data through the program's own helper.</summary>
    Public Sub Esegui(sql As String)
        If Not EseguiSql(sql) Then Throw New InvalidOperationException("failed: " & sql)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        VariabiliDatabase.Connection?.Close()
        Try
            Directory.Delete(Cartella, True)
        Catch ex As IOException
        End Try
    End Sub

End Class
