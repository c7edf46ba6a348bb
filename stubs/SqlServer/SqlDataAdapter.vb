' Stand-in for SQL Server's SqlDataAdapter: fills a DataTable or DataSet with the rows of its SelectCommand.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.SqlClient

    Public NotInheritable Class SqlDataAdapter
        Implements IDisposable

        Public Sub New()
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As SqlConnection)
            SelectCommand = New SqlCommand(selectCommandText, selectConnection)
        End Sub

        Public Property SelectCommand As SqlCommand

        Public Function Fill(dataTable As DataTable) As Integer
            Return Riempi(Function(da) da.Fill(dataTable))
        End Function

        Public Function Fill(dataSet As DataSet) As Integer
            Return Riempi(Function(da) da.Fill(dataSet))
        End Function

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Return Riempi(Function(da) da.Fill(dataSet, srcTable))
        End Function

        ' As SqlClient does, a closed connection is opened for the fill and closed again after it.
        Private Function Riempi(fill As Func(Of SqliteDataAdapter, Integer)) As Integer
            ' With no SelectCommand this throws NullReferenceException, where SqlClient's Fill
            ' throws InvalidOperationException.
            Dim conn = SelectCommand.Connection
            Dim chiusa = conn IsNot Nothing AndAlso conn.State = ConnectionState.Closed
            If chiusa Then conn.Open()
            Try
                Using c = SelectCommand.Prepara("Fill"), da As New SqliteDataAdapter(c)
                    Return fill(da)
                End Using
            Catch ex As SqliteException
                Throw New SqlException(ex.Message, ex)
            Finally
                If chiusa Then conn.Close()
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

End Namespace
