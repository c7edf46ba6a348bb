' Stand-in for SQL Server's SqlDataReader: the rows of a query, read one at a time from SQLite.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.SqlClient

    Public NotInheritable Class SqlDataReader
        Implements IDisposable

        Private ReadOnly Comando As SqliteCommand
        Private ReadOnly Lettore As SqliteDataReader
        Private ReadOnly Connessione As SqlConnection

        Friend Sub New(comando As SqliteCommand, lettore As SqliteDataReader, connessione As SqlConnection)
            Me.Comando = comando
            Me.Lettore = lettore
            Me.Connessione = connessione
            connessione.Lettori.Add(Me)
        End Sub

        Public Function Read() As Boolean
            Try
                Return Lettore.Read()
            Catch ex As SqliteException
                Throw New SqlException(ex.Message, ex)
            End Try
        End Function

        ''' <summary>
        ''' Only the by-name indexer exists here, while SqlDataReader also reads by ordinal.
        ''' </summary>
        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return Lettore(name)
            End Get
        End Property

        Public Sub Close()
            If Not Connessione.Lettori.Remove(Me) Then Return
            Lettore.Dispose()
            Comando.Dispose()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

    End Class

End Namespace
