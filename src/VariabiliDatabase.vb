Imports System.Data.SqlClient


Module VariabiliDatabase
    ''' <summary>
    ''' The one shared SqlConnection used by every helper here and in FunzionidiBase;
    ''' InizializzaConnection assigns it. Several helpers call Open on it without checking its
    ''' state, so it has to be closed between calls.
    ''' </summary>
    Public Connection As SqlConnection

    ''' <summary>
    ''' Reads the column names and data types for vTableName from INFORMATION_SCHEMA.Columns,
    ''' passing the name as a parameter, and builds "name , type" text for each row.
    ''' </summary>
    Private Sub getFieldsName(vTableName As String)
        Dim vSet As New DataSet

        Connection.Open()

        Dim strSQL As String = "SELECT * FROM INFORMATION_SCHEMA.Columns " +
    "where TABLE_NAME = @TABLE_NAME"


        Dim da As New SqlDataAdapter(strSQL, Connection)
        da.SelectCommand.Parameters.AddWithValue("@TABLE_NAME", If(vTableName, ""))

        da.Fill(vSet)

        For x As Integer = 0 To vSet.Tables(0).Rows.Count - 1

            Dim colName As String = vSet.Tables(0).Rows(x).Item("COLUMN_NAME")
            Dim datatype As String = vSet.Tables(0).Rows(x).Item("DATA_TYPE")


            Dim resultString As String = colName & " , " & datatype

        Next
        Connection.Close()

    End Sub


    ''' <summary>
    ''' The adapter opens and closes Connection itself when it is closed. The table is named cNome,
    ''' or "dataset" when cNome is empty. Disposing a DataSet does not clear its tables, so the
    ''' returned set can still be read.
    ''' </summary>
    Public Function GetDataSet(ByVal csql As String, Optional ByVal cNome As String = "") As DataSet

        Dim da As New SqlDataAdapter(csql, Connection)
        Dim ds As New DataSet

        If cNome = "" Then
            cNome = "dataset"
        End If
        da.Fill(ds, cNome)
        GetDataSet = ds
        ds.Dispose()

    End Function

    ''' <summary>
    ''' Returns max(vCampo)+1 from vTabella, so a max of 41 gives 42. On an empty table MAX returns
    ''' NULL, the CInt conversion fails, and the result is 1.
    ''' </summary>
    Public Function GetNextId(vTabella As String, vCampo As String) As Integer

        Dim cmd As New SqlCommand
        Dim nextid As Integer = 0

        cmd.CommandType = CommandType.Text
        cmd.CommandText = "select max(" & vCampo & ") as mid from " & vTabella
        cmd.Connection = Connection

        Connection.Open()
        Try

        Using dr As SqlDataReader = cmd.ExecuteReader(CommandBehavior.SingleResult)

            While dr.Read()

                Try
                    nextid = CInt(dr("mid")) + 1
                Catch ex As Exception
                    nextid = 1
                End Try


            End While

        End Using

        Finally
            Connection.Close()
        End Try
        cmd.Dispose()

        GetNextId = nextid

    End Function

    ''' <summary>
    ''' Deletes the row with this numeric id. Returns True whenever nothing throws, even if no row
    ''' matched; errors propagate after the connection is closed.
    ''' </summary>
    Public Function EliminaRecord(ByVal vTabella As String, ByVal vId As Long) As Boolean

        Dim cmd As New SqlCommand

        cmd.CommandType = CommandType.Text
        cmd.CommandText = "delete from " & vTabella & " where id=" & vId.ToString
        cmd.Connection = Connection

        Connection.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            Connection.Close()
        End Try
        cmd.Dispose()

        Return True

    End Function

    Public Function EliminaRecordString(ByVal vTabella As String, ByVal vId As String) As Boolean

        Dim cmd As New SqlCommand

        cmd.CommandType = CommandType.Text
        cmd.CommandText = "delete from " & vTabella & " where id=@ID"
        cmd.Parameters.AddWithValue("@ID", vId.ToString)
        cmd.Connection = Connection

        Connection.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            Connection.Close()
        End Try
        cmd.Dispose()

        Return True

    End Function

    ''' <summary>
    ''' Returns eight digits with no separators, year then zero-padded month and day.
    ''' </summary>
    Public Function DATAISO(ByVal vdata As DateTime) As String

        DATAISO = Format(vdata, "yyyy") & Format(vdata, "MM") & Format(vdata, "dd")

    End Function

    ''' <summary>
    ''' Returns today's date from the local clock, with the time set to midnight.
    ''' </summary>
    Public Function GetNow() As Date

        GetNow = Now.Date

    End Function


End Module
