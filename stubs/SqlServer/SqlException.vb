' Stand-in for SQL Server's SqlException: an error the database reported.
Namespace Global.System.Data.SqlClient

    Public NotInheritable Class SqlException
        Inherits Common.DbException

        Friend Sub New(message As String, Optional inner As Exception = Nothing)
            MyBase.New(message, inner)
        End Sub

    End Class

End Namespace
