' Stand-in for SQL Server's SqlTransaction: a SQLite transaction on the connection; Dispose before Commit rolls it back.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.SqlClient

    Public NotInheritable Class SqlTransaction
        Implements IDisposable

        Friend ReadOnly Interna As SqliteTransaction

        Friend Sub New(interna As SqliteTransaction)
            Me.Interna = interna
        End Sub

        Public Sub Commit()
            Interna.Commit()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Interna.Dispose()
        End Sub

    End Class

End Namespace
