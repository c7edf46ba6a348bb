' Stand-in for SQL Server's SqlParameter and SqlParameterCollection: named values for a command.
Namespace Global.System.Data.SqlClient

    Public NotInheritable Class SqlParameter

        Public Sub New(parameterName As String, value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
        End Sub

        Friend ReadOnly ParameterName As String
        Public Property Value As Object

        ' The value as SQL Server would take it: one never set is not supplied, and datetime starts in 1753.
        Friend Function ValoreDaInviare() As Object
            If Value Is Nothing Then Throw New SqlException("The parameterized query expects the parameter '" & ParameterName & "', which was not supplied.")
            If TypeOf Value Is Date AndAlso CDate(Value) < New Date(1753, 1, 1) Then
                Throw New SqlTypes.SqlTypeException("SqlDateTime overflow. Must be between 1/1/1753 12:00:00 AM and 12/31/9999 11:59:59 PM.")
            End If
            Return Value
        End Function

    End Class

    Public NotInheritable Class SqlParameterCollection
        Friend ReadOnly Elenco As New List(Of SqlParameter)

        Public Function Add(value As SqlParameter) As SqlParameter
            Elenco.Add(value)
            Return value
        End Function

        ''' <summary>
        ''' The SqlDbType is ignored and Value is left Nothing, so ValoreDaInviare refuses the
        ''' parameter unless a value is set later; SqlClient keeps the type.
        ''' </summary>
        Public Function Add(parameterName As String, sqlDbType As SqlDbType) As SqlParameter
            Return Add(New SqlParameter(parameterName, Nothing))
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As SqlParameter
            Return Add(New SqlParameter(parameterName, value))
        End Function

        Default Public ReadOnly Property Item(parameterName As String) As SqlParameter
            Get
                For Each p In Elenco
                    If String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase) Then Return p
                Next
                Throw New IndexOutOfRangeException("An SqlParameter with ParameterName '" & parameterName & "' is not contained by this SqlParameterCollection.")
            End Get
        End Property

    End Class

End Namespace
