' Stand-in for SQL Server's SqlCommand: runs its T-SQL, rewritten for SQLite, or a stored procedure kept as <program folder>/Database/<name>.sql.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.SqlClient

    Public NotInheritable Class SqlCommand
        Implements IDisposable

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As SqlConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Property Connection As SqlConnection
        Public Property CommandText As String = ""
        Public Property CommandType As CommandType = Global.System.Data.CommandType.Text
        Public ReadOnly Property Parameters As New SqlParameterCollection
        Public Property Transaction As SqlTransaction

        Public Function ExecuteNonQuery() As Integer
            Using c = Prepara("ExecuteNonQuery")
                Try
                    Return c.ExecuteNonQuery()
                Catch ex As SqliteException
                    Throw New SqlException(ex.Message, ex)
                End Try
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using c = Prepara("ExecuteScalar")
                Try
                    Return c.ExecuteScalar()
                Catch ex As SqliteException
                    Throw New SqlException(ex.Message, ex)
                End Try
            End Using
        End Function

        Public Function ExecuteReader() As SqlDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Function ExecuteReader(behavior As CommandBehavior) As SqlDataReader
            Dim c = Prepara("ExecuteReader")
            Try
                Return New SqlDataReader(c, c.ExecuteReader(behavior), Connection)
            Catch ex As SqliteException
                c.Dispose()
                Throw New SqlException(ex.Message, ex)
            End Try
        End Function

        ' The SQLite command for this one: its text (or the procedure's file) with the parameters bound.
        Friend Function Prepara(metodo As String) As SqliteCommand
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException(metodo & " requires an open and available Connection. The connection's current state is closed.")
            End If
            Dim testo As String
            ' Stored procedures are read from a .sql file beside the program and run as SQLite
            ' text, whereas SqlClient calls them on the server.
            If CommandType = Global.System.Data.CommandType.StoredProcedure Then
                ' CodeBase: the program's own folder, also when a test runner runs a shadow copy of it.
                Dim programma = Path.GetDirectoryName(New Uri(GetType(SqlCommand).Assembly.CodeBase).LocalPath)
                Dim file = Path.Combine(programma, "Database", CommandText & ".sql")
                If Not IO.File.Exists(file) Then Throw New SqlException("Could not find stored procedure '" & CommandText & "'.")
                testo = IO.File.ReadAllText(file)
            Else
                testo = TSql.Traduci(CommandText)
            End If
            ' There is no check that Transaction is set while the connection has a pending
            ' transaction, which SqlClient enforces with an InvalidOperationException.
            Dim c As New SqliteCommand(testo, Connection.Interna) With {.Transaction = Transaction?.Interna}
            For Each p In Parameters.Elenco
                c.Parameters.Add(New SqliteParameter(p.ParameterName, p.ValoreDaInviare()))
            Next
            Return c
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

End Namespace
