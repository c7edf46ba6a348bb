' Stand-in for SQL Server's SqlConnection: opens the SQLite file <Data Source>/<Initial Catalog>.db through Mono.Data.Sqlite.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.SqlClient

    Public NotInheritable Class SqlConnection
        Implements IDisposable

        Friend Interna As SqliteConnection
        Friend ReadOnly Lettori As New List(Of SqlDataReader)

        Private ReadOnly ConnectionString As String

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Interna Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ' Data Source is the folder of the database files, Initial Catalog the file. SQLite has no users:
        ' Uid, Pwd and Encrypt are taken as given.
        Public Sub Open()
            If Interna IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim cs As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim catalogo As String = If(cs.ContainsKey("Initial Catalog"), cs("Initial Catalog"), "")
            Dim file As String = Path.Combine(If(cs.ContainsKey("Data Source"), cs("Data Source"), ""), catalogo & ".db")
            If Not IO.File.Exists(file) Then Throw New SqlException("Cannot open database """ & catalogo & """ requested by the login. The login failed.")
            ' In WAL mode a reader on one connection does not block a writer on another, as with SQL Server.
            Dim c As New SqliteConnection("Data Source=" & file & ";Journal Mode=WAL")
            c.Open()
            Interna = c
        End Sub

        Public Function BeginTransaction() As SqlTransaction
            Return New SqlTransaction(Interna.BeginTransaction())
        End Function

        Public Sub Close()
            If Interna Is Nothing Then Return
            For Each r In Lettori.ToArray()
                r.Close()
            Next
            Interna.Dispose()
            Interna = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

    End Class

End Namespace
