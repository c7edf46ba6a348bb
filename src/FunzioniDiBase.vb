Imports System.Data.SqlClient
Imports System.Data
Imports DevExpress.XtraEditors

Module FunzionidiBase

    ''' <summary>
    ''' Keeps only the date part, as "yyyy-MM-dd 00:00:00" text; month and day are zero-padded, so
    ''' month 3 and day 5 come out as 03 and 05.
    ''' </summary>
    Public Function GeneraDataQuery(ByVal vdt As Date) As String
        Dim rit As String

        rit = Format(vdt, "yyyy") & "-" & Format(vdt, "MM") & "-" & Format(vdt, "dd") & " 00:00:00"

        Return rit

    End Function

    ''' <summary>
    ''' Produces the same zero-time text as GeneraDataQuery, wrapped in a T-SQL CONVERT to DATETIME
    ''' with style 102, so the result goes straight into a query string without extra quotes.
    ''' </summary>
    Public Function GeneraDataSql(ByVal vdt As Date) As String
        Dim rit As String

        rit = "CONVERT(DATETIME,'" & Format(vdt, "yyyy") & "-" & Format(vdt, "MM") & "-" & Format(vdt, "dd") & " 00:00:00', 102)"

        Return rit

    End Function

    ''' <summary>
    ''' Toggles a 0/1 field in SQL: (x-1)*-1 turns 1 into 0 and 0 into 1, for the row whose id
    ''' matches. The table and field names are concatenated in as given. The work goes through
    ''' EseguiSql, so a failure shows up only in its Boolean result, which is not read here.
    ''' </summary>
    Public Sub InvertiBoolean(ByVal vTabella As String, ByVal vCampo As String, ByVal vId As Integer)
        EseguiSql("update " & vTabella & " set " & vCampo & "=((" & _
            vCampo & "-1)*-1) where id=" & vId.ToString)
    End Sub

    ''' <summary>
    ''' Fills a table named vNomeTabella inside the caller's DataSet. The shared Connection is
    ''' opened only if it is closed, and it is always closed in Finally. Any exception from Fill is
    ''' rethrown after that cleanup.
    ''' </summary>
    Public Sub AggiungiTabella(ByRef vDataset As DataSet, ByVal vNomeTabella As String, ByVal vSql As String)
        ' Create an instance of a DataAdapter.
        Dim vCmd As New SqlCommand(vSql, Connection)
        Dim myDataAdapter As New SqlDataAdapter

        ' Set the DataAdapter's SelectCommand.
        myDataAdapter.SelectCommand = vCmd

        'apro la connessione per aggiornare la struttura
        If Connection.State = ConnectionState.Closed Then
            Connection.Open()
        End If

        'aggiorno la struttura
        Try
            myDataAdapter.Fill(vDataset, vNomeTabella)
        Catch ex As Exception
            Throw
        Finally
            'chiudo la connessione e cancello il data adapter
            myDataAdapter.Dispose()
            Connection.Close()
        End Try
    End Sub

    Friend Function EseguiStoredPulisciBudget(ByVal vIdBudget As Long) As Boolean
        Dim vCmdChiudeDoc As New SqlCommand

        Connection.Open()
        Try

            vCmdChiudeDoc.Connection = Connection
            vCmdChiudeDoc.CommandText = "PULISCE_BUDGET"
            vCmdChiudeDoc.CommandType = CommandType.StoredProcedure

            vCmdChiudeDoc.Parameters.Add("@IDBUD", SqlDbType.BigInt)
            vCmdChiudeDoc.Parameters("@IDBUD").Value = vIdBudget

            vCmdChiudeDoc.ExecuteNonQuery()
            EseguiStoredPulisciBudget = True
        Catch ex As Exception
            EseguiStoredPulisciBudget = False
        End Try

        Connection.Close()
    End Function

    ''' <summary>
    ''' Works like AggiungiTabella but fills a standalone DataTable, appending rows to any already
    ''' present. The connection is opened only when closed, always closed afterwards, and errors are
    ''' rethrown.
    ''' </summary>
    Public Sub RiempiDataTable(ByRef vTabella As DataTable, ByVal vSql As String)
        ' Create an instance of a DataAdapter.

        If Connection.State = ConnectionState.Closed Then
            Connection.Open()
        End If

        Try
            Using SqlDataAdapter As New SqlDataAdapter(vSql, Connection)
                SqlDataAdapter.Fill(vTabella)
            End Using
        Catch ex As Exception
            Throw
        Finally
            'chiudo la connessione
            Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Counts with count(xCampo), which in SQL skips NULLs in that column. When xWhere is empty or
    ''' only whitespace, no WHERE clause is added. Connection must be closed on entry, and it is
    ''' closed in Finally even when the reader fails.
    ''' </summary>
    Public Function RowCount(ByVal xTabella As String, ByVal xCampo As String, Optional ByVal xWhere As String = "") As Long

        Connection.Open()
        Dim vSql As String
        Dim Ris As Long

        If Len(Trim(xWhere)) = 0 Then
            vSql = "select count(" & xCampo & ") as totrec from " & xTabella
        Else
            vSql = "select count(" & xCampo & ") as totrec from " & xTabella & " where " & xWhere
        End If

        'Creo il comando che reperisce le varie tabelle
        Dim myCmd As New SqlCommand(vSql, Connection)

        Try
            'Creo un datareader e Lo eseguo in modalità SingleRow in quanto
            'mi aspetto solo 1 record
            Dim myDR As SqlDataReader = myCmd.ExecuteReader(CommandBehavior.SingleRow)

            'leggo il record appena ricevuto
            myDR.Read()
            ' Reads the single row's "totrec" alias and converts it to Long.
            Ris = myDR("totrec")
        Finally
            Connection.Close()
        End Try

        Return Ris

    End Function

    ''' <summary>
    ''' Runs a count query written by the caller, which must return its single value under the alias
    ''' "totrec"; otherwise the lookup throws and the exception is rethrown once the connection is
    ''' closed. Open sits inside the Try here, so an open failure also passes through the Finally.
    ''' </summary>
    Public Function RowCountSql(ByVal vsql As String) As Long

        Dim Ris As Long = 0

        Try

            Connection.Open()

            'Creo il comando che reperisce le varie tabelle
            Dim myCmd As New SqlCommand(vsql, Connection)

            'Creo un datareader e Lo eseguo in modalità SingleRow in quanto
            'mi aspetto solo 1 record
            Dim myDR As SqlDataReader = myCmd.ExecuteReader(CommandBehavior.SingleRow)

            'leggo il record appena ricevuto
            myDR.Read()
            Ris = myDR("totrec")

        Catch ex As Exception
            Throw
        Finally
            Connection.Close()
        End Try

        Return Ris

    End Function

    ''' <summary>
    ''' Counts the rows any query returns by loading them all through RiempiDataTable, so no totrec
    ''' alias is needed. Errors from the query itself propagate from RiempiDataTable.
    ''' </summary>
    Public Function RowCountSqlGenerico(ByVal vsql As String) As Long

        Dim vt As New DataTable
        Dim Ris As Long = 0

        RiempiDataTable(vt, vsql)

        Try

            Ris = vt.Rows.Count

        Catch ex As Exception

        End Try

        Return Ris

    End Function

    ''' <summary>
    ''' Walks the rows in the order the query returns them. When a row's ID equals vSearch, it reads
    ''' one more row and takes that row's ID, so the result is the ID that follows vSearch: IDs 3,
    ''' 7, 9 with vSearch 7 give 9. If vSearch is missing, or is the last row, or any error occurs,
    ''' the result stays 0 because the catch swallows it. The order depends entirely on the query.
    ''' </summary>
    Public Function GetNextIdSql(ByVal sql As String, ByVal vSearch As Long) As Long

        Dim VNextId As Long = 0

        Dim vCmdChiudeDoc As New SqlCommand(sql, Connection)
        Connection.Open()
        Try
            Using vDr As SqlDataReader = vCmdChiudeDoc.ExecuteReader()
                While vDr.Read
                    If vDr("ID") = vSearch Then
                        vDr.Read()
                        VNextId = vDr("ID")
                    End If

                End While
            End Using
        Catch ex As Exception

        End Try
        Connection.Close()
        Return VNextId

    End Function

    Public Function EseguiStoredProcedureIdAzienda(ByVal vNome As String, ByVal vIdAzienda As Long) As Boolean

        Dim vCmdChiudeDoc As New SqlCommand

        Connection.Open()
        Try
            vCmdChiudeDoc.Connection = Connection
            vCmdChiudeDoc.CommandText = vNome

            vCmdChiudeDoc.CommandType = CommandType.StoredProcedure

            vCmdChiudeDoc.Parameters.Add("@IDAZIENDA", SqlDbType.BigInt)
            vCmdChiudeDoc.Parameters("@IDAZIENDA").Value = vIdAzienda

            vCmdChiudeDoc.ExecuteNonQuery()
            EseguiStoredProcedureIdAzienda = True
        Catch ex As Exception
            EseguiStoredProcedureIdAzienda = False
        End Try
        Connection.Close()
    End Function

    Public Function EseguiStoredProcedureIdDoc(ByVal vNome As String, ByVal vIdDoc As Long) As Boolean

        Dim vCmdChiudeDoc As New SqlCommand

        Connection.Open()
        Try
            vCmdChiudeDoc.Connection = Connection
            vCmdChiudeDoc.CommandText = vNome

            vCmdChiudeDoc.CommandType = CommandType.StoredProcedure

            vCmdChiudeDoc.Parameters.Add("@IDDOC", SqlDbType.BigInt)
            vCmdChiudeDoc.Parameters("@IDDOC").Value = vIdDoc

            vCmdChiudeDoc.ExecuteNonQuery()
            EseguiStoredProcedureIdDoc = True
        Catch ex As Exception
            EseguiStoredProcedureIdDoc = False
        End Try
        Connection.Close()
    End Function

    Public Function EseguiStoredProcedureElabora(ByVal vIdPDC As Long, ByVal vIdImportazione As Long) As Boolean

        Dim vCmdChiudeDoc As New SqlCommand

        Connection.Open()
        Try
            vCmdChiudeDoc.Connection = Connection
            vCmdChiudeDoc.CommandText = "ELABORAZIONE"

            vCmdChiudeDoc.CommandType = CommandType.StoredProcedure

            vCmdChiudeDoc.Parameters.Add("@ID_PC", SqlDbType.BigInt)
            vCmdChiudeDoc.Parameters("@ID_PC").Value = vIdPDC
            vCmdChiudeDoc.Parameters.Add("@ID_ELABORAZIONE", SqlDbType.BigInt)
            vCmdChiudeDoc.Parameters("@ID_ELABORAZIONE").Value = vIdImportazione


            vCmdChiudeDoc.ExecuteNonQuery()
            EseguiStoredProcedureElabora = True
        Catch ex As Exception
            EseguiStoredProcedureElabora = False
        End Try
        Connection.Close()
    End Function

    Public Function EseguiStoredProcedureGeneraTemplate(ByVal vidTemplatePartenza As Long, ByVal vIdTemplateDestinazione As Long) As Boolean

        Dim vCmdChiudeDoc As New SqlCommand

        Connection.Open()
        Try
            vCmdChiudeDoc.Connection = Connection
            vCmdChiudeDoc.CommandText = "IMPORTATEMPLATE"

            vCmdChiudeDoc.CommandType = CommandType.StoredProcedure

            vCmdChiudeDoc.Parameters.Add("@ID_TEMPLATE_VECCHIO", SqlDbType.BigInt)
            vCmdChiudeDoc.Parameters("@ID_TEMPLATE_VECCHIO").Value = vidTemplatePartenza
            vCmdChiudeDoc.Parameters.Add("@ID_TEMPLATE_NUOVO", SqlDbType.BigInt)
            vCmdChiudeDoc.Parameters("@ID_TEMPLATE_NUOVO").Value = vIdTemplateDestinazione


            vCmdChiudeDoc.ExecuteNonQuery()
            EseguiStoredProcedureGeneraTemplate = True
        Catch ex As Exception
            EseguiStoredProcedureGeneraTemplate = False
        End Try
        Connection.Close()
    End Function

    Public Function EseguiStoredProcedureId(ByVal vNome As String, ByVal vId As Long) As Boolean

        Dim vCmdChiudeDoc As New SqlCommand

        Connection.Open()
        Try
            vCmdChiudeDoc.Connection = Connection
            vCmdChiudeDoc.CommandText = vNome

            vCmdChiudeDoc.CommandType = CommandType.StoredProcedure

            vCmdChiudeDoc.Parameters.Add("@IDESE", SqlDbType.BigInt)
            vCmdChiudeDoc.Parameters("@IDESE").Value = vId

            vCmdChiudeDoc.ExecuteNonQuery()
            EseguiStoredProcedureId = True
        Catch ex As Exception
            EseguiStoredProcedureId = False
        End Try
        Connection.Close()
    End Function

    Public Function EseguiStoredProcedureIdTXT(ByVal vNome As String, ByVal vId As Long, ByVal vTesto As String) As Boolean

        Dim vCmdChiudeDoc As New SqlCommand

        Connection.Open()
        Try
            vCmdChiudeDoc.Connection = Connection
            vCmdChiudeDoc.CommandText = vNome

            vCmdChiudeDoc.CommandType = CommandType.StoredProcedure

            vCmdChiudeDoc.Parameters.Add("@IDESE", SqlDbType.BigInt)
            vCmdChiudeDoc.Parameters("@IDESE").Value = vId

            vCmdChiudeDoc.Parameters.Add("@MOTIVO", SqlDbType.NVarChar)
            vCmdChiudeDoc.Parameters("@MOTIVO").Value = vTesto

            vCmdChiudeDoc.ExecuteNonQuery()
            EseguiStoredProcedureIdTXT = True
        Catch ex As Exception
            EseguiStoredProcedureIdTXT = False
        End Try
        Connection.Close()
    End Function

    Public Function VerificaEsistenzaTabella(ByVal vNome As String) As Boolean

        Dim vCmdTabella As New SqlCommand

        Connection.Open()
        Try
            vCmdTabella.Connection = Connection
            vCmdTabella.CommandText = "SELECT COUNT(*) FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[' + @NOME + N']') AND type in (N'U')"
            vCmdTabella.Parameters.AddWithValue("@NOME", If(vNome, ""))
            vCmdTabella.CommandType = CommandType.Text

            ' COUNT(*) here can only be 0 or 1, so CByte can hold it.
            If CByte(vCmdTabella.ExecuteScalar) = 0 Then
                VerificaEsistenzaTabella = False
            Else
                VerificaEsistenzaTabella = True
            End If

        Catch vdbz As SqlException
            MessageBox.Show(vdbz.Message)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Connection.Close()
    End Function

    ''' <summary>
    ''' Checks for a column by selecting TOP(1) of it. A missing table or column makes the query
    ''' fail, which is caught and returned as False. A successful query always yields at least one
    ''' column even with no rows, so an empty table still gives True.
    ''' </summary>
    Public Function VerificaEsistenzaCampo(ByVal vNomeTabella As String, ByVal vNomeCampo As String) As Boolean

        Dim vTabella As New DataTable
        Dim vSql As String

        vSql = "Select TOP(1) " & vNomeCampo & " from " & vNomeTabella

        Try
            RiempiDataTable(vTabella, vSql)
            If vTabella.Columns.Count > 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Runs a statement that returns no rows. Returns True when it completes and False if execution
    ''' fails, closing the connection on both paths. Open sits outside the Try, so an open failure
    ''' throws to the caller.
    ''' </summary>
    Public Function EseguiSql(ByVal vSql As String) As Boolean

        Connection.Open()
        Try
            Dim myCmd As New SqlCommand(vSql, Connection)

            myCmd.ExecuteNonQuery()

            Connection.Close()
            Return True
        Catch ex As Exception
            Connection.Close()
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Reports whether any row of vTabella has vCampo equal to vdata. Single quotes are doubled so
    ''' the value stays inside the SQL literal: O'Neil becomes 'O''Neil'. Empty or whitespace-only
    ''' vdata returns False without running a query, while errors raised by AggiungiTabella
    ''' propagate.
    ''' </summary>
    Public Function VerificaEsistenza(ByVal vTabella As String, ByVal vCampo As String, _
    ByVal vdata As String) As Boolean

        If Len(Trim(vdata)) > 0 Then
            Dim vSql As String
            Dim vSet As New DataSet

            vSql = "select id from " & vTabella & " where " & vCampo & "='" & Replace(vdata, "'", "''") & "'"

            AggiungiTabella(vSet, "anagrafiche", vSql)

            Try
                If vSet.Tables("anagrafiche").Rows.Count = 0 Then
                    VerificaEsistenza = False
                Else
                    VerificaEsistenza = True
                End If
            Catch ex As Exception
                VerificaEsistenza = False
            End Try
            vSet.Dispose()
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Returns True when the caller's query yields at least one row. An empty query gives False,
    ''' and any failure, including one inside RiempiDataTable, is turned into False.
    ''' </summary>
    Public Function VerificaEsistenzaSQL(ByVal vsql As String) As Boolean

        If Len(Trim(vsql)) > 0 Then

            Dim vt As New DataTable

            Try
                RiempiDataTable(vt, vsql)
                If vt.Rows.Count = 0 Then
                    VerificaEsistenzaSQL = False
                Else
                    VerificaEsistenzaSQL = True
                End If

            Catch ex As Exception
                VerificaEsistenzaSQL = False
            End Try


            vt.Dispose()
        Else
            Return False
        End If


    End Function

    ''' <summary>
    ''' Returns the "Somma" column of the first row of a sum query, or 0 when there are no rows or
    ''' the query is empty.
    ''' </summary>
    Public Function TotaleTabella(ByVal vsql As String) As Decimal

        ' With On Error Resume Next, errors do not reach the caller; execution continues with the
        ' following statement instead.
        On Error Resume Next

        If Len(Trim(vsql)) > 0 Then
            Dim vSet As New DataSet
            AggiungiTabella(vSet, "totale", vsql)

            If vSet.Tables("totale").Rows.Count = 0 Then
                TotaleTabella = 0
            Else

                Dim vReader As DataRow

                vReader = vSet.Tables(0).Rows(0)

                ' Return exits here, so the Dispose below runs only on the zero-row path.
                Return vReader("Somma")

            End If
            vSet.Dispose()

        Else
            TotaleTabella = 0
        End If


    End Function

End Module
