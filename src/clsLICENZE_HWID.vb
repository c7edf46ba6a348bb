Imports System.Data.SqlClient
Imports DevExpress.Utils.Filtering.Internal

''' <summary>
''' Holds one LICENZE_HWID row, which binds a workstation HWID to a licence IDCODE.
''' </summary>
Public Class clsLICENZE_HWID
    Private mvarTableName As String = "LICENZE_HWID"

    Private CurrentId As Long = 0
    ''' <summary>
    ''' One connection per instance, reused by ConnettiDati, Registra and Inserisci; Open on a
    ''' connection that is already open throws, so each method closes it before another one opens
    ''' it.
    ''' </summary>
    Private connLICENZE_HWID As New SqlClient.SqlConnection(FileConfig)
    ''' <summary>
    ''' Becomes True only inside the read loop of ConnettiDati, after every column has been
    ''' assigned; SvuotaCampi sets it back to False.
    ''' </summary>
    Private mvarSelezionato As Boolean = False
    Private mvarID As Long = 0
    Private mvarIDCODE As String = ""
    Private mvarHWID As String = ""
    Private mvarAGGIORNAMENTO As Boolean = False
    ''' <summary>
    ''' 1900-01-01 is the value these fields take when nothing has been loaded.
    ''' </summary>
    Private mvarDATA_RILASCIO As Date = CDate("1900-01-01")
    Private mvarDATA_AGGIORNAMENTO As Date = CDate("1900-01-01")
    Private mvarLICENZA As String = ""

    Public Sub ConnettiDati(ByVal vData As Long)
        ' The id is a Long, so its text in the query is always a plain number.
        Dim sqlComm As SqlCommand = New SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connLICENZE_HWID)

        ' Clearing first means an id with no row leaves the default values and SELEZIONATO False.
        SvuotaCampi()
        ' Open sits outside the Try, so a failed Open throws to the caller, with the fields
        ' already cleared by SvuotaCampi.
        connLICENZE_HWID.Open()
        Try
        ' The Using disposes the reader before the Finally closes the connection.
        Using DR As SqlDataReader = sqlComm.ExecuteReader(CommandBehavior.SingleRow)
            ' A failure on any column clears all fields, so a partly read row is never left
            ' selected.
            Try
                While DR.Read
                    ' Each DR(...) value is converted implicitly to the field's type, so a DBNull
                    ' in any column throws and goes to the Catch; for example, a row whose LICENZA
                    ' is NULL leaves the object empty and not selected.
                    mvarID = DR("ID")
                    mvarIDCODE = DR("IDCODE")
                    mvarHWID = DR("HWID")
                    mvarAGGIORNAMENTO = DR("AGGIORNAMENTO")
                    mvarDATA_RILASCIO = DR("DATA_RILASCIO")
                    mvarDATA_AGGIORNAMENTO = DR("DATA_AGGIORNAMENTO")
                    mvarLICENZA = DR("LICENZA")
                    mvarSelezionato = True
                End While
            Catch ex As Exception
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        Finally
            connLICENZE_HWID.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns the ID of a binding for this HWID and IDCODE that has AGGIORNAMENTO set. If several
    ''' match, the last row read wins. It returns 0 when none match or the ID cannot be converted.
    ''' </summary>
    Friend Function ControllaAggiornamentoLicenza(ByVal vHwId As String, ByVal vIdCode As String) As Long
        Dim tb As New DataTable
        Dim RetVal As Long = 0

        ' Quotes in both values are doubled before they go inside the string literals, so an HWID
        ' of ab'c becomes 'ab''c'.
        RiempiDataTable(tb, "SELECT ID FROM LICENZE_HWID WHERE HWID='" & Replace(vHwId, "'", "''") & "' AND IDCODE='" & Replace(vIdCode, "'", "''") & "' AND AGGIORNAMENTO=1")
        Try
            For Each dr As DataRow In tb.Rows
                ' Each row overwrites RetVal, so rows with ID 5 then 9 give 9; a value that cannot
                ' be converted jumps to the Catch, which resets the result to 0.
                RetVal = dr.Item("ID")
            Next
        Catch ex As Exception
            RetVal = 0
        End Try

        Return RetVal
    End Function

    'Proprieta'
    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            Return mvarSelezionato
        End Get
    End Property
    ''' <summary>
    ''' Setting ID loads nothing; Registra uses it as the key in its WHERE clause, so changing it
    ''' changes which row gets updated.
    ''' </summary>
    Public Property ID() As Long
        Get
            Return mvarID
        End Get
        Set(ByVal Value As Long)
            mvarID = Value
        End Set
    End Property
    Public Property IDCODE() As String
        Get
            Return mvarIDCODE
        End Get
        Set(ByVal Value As String)
            mvarIDCODE = Value
        End Set
    End Property
    Public Property HWID() As String
        Get
            Return mvarHWID
        End Get
        Set(ByVal Value As String)
            mvarHWID = Value
        End Set
    End Property
    Public Property AGGIORNAMENTO() As Boolean
        Get
            Return mvarAGGIORNAMENTO
        End Get
        Set(ByVal Value As Boolean)
            mvarAGGIORNAMENTO = Value
        End Set
    End Property
    Public Property DATA_RILASCIO() As Date
        Get
            Return mvarDATA_RILASCIO
        End Get
        Set(ByVal Value As Date)
            mvarDATA_RILASCIO = Value
        End Set
    End Property
    Public Property DATA_AGGIORNAMENTO() As Date
        Get
            Return mvarDATA_AGGIORNAMENTO
        End Get
        Set(ByVal Value As Date)
            mvarDATA_AGGIORNAMENTO = Value
        End Set
    End Property
    Public Property LICENZA() As String
        Get
            Return mvarLICENZA
        End Get
        Set(ByVal Value As String)
            mvarLICENZA = Value
        End Set
    End Property
    ''' <summary>
    ''' Restores the same defaults the fields are declared with and drops the selection;
    ''' ConnettiDati, Locate and Elimina rely on it so that no values from a previous row remain.
    ''' </summary>
    Public Sub SvuotaCampi()
        mvarID = 0
        mvarIDCODE = ""
        mvarHWID = ""
        mvarAGGIORNAMENTO = False
        mvarDATA_RILASCIO = CDate("1900-01-01")
        mvarDATA_AGGIORNAMENTO = CDate("1900-01-01")
        mvarLICENZA = ""

        mvarSelezionato = False
    End Sub
    ''' <summary>
    ''' Writes every field to the row whose ID equals mvarID; if no row has that ID, the update
    ''' changes nothing and shows no message. Errors are shown in a message box, not thrown, so a
    ''' caller of this Sub gets no sign of a failure.
    ''' </summary>
    Public Sub Registra()
        Dim sqlString As String = String.Empty

        ' The field values go in as parameters; only the table name and the numeric ID are joined
        ' into the text.
        sqlString = sqlString & "UPDATE  " & mvarTableName.ToString & " SET " &
                                "IDCODE=@colIDCODE, HWID=@colHWID, AGGIORNAMENTO=@colAGGIORNAMENTO, DATA_RILASCIO=@colDATA_RILASCIO, DATA_AGGIORNAMENTO=@colDATA_AGGIORNAMENTO, LICENZA=@colLICENZA " &
                                "WHERE ID=" & mvarID.ToString


        Dim sqlcomm As New SqlCommand
        Dim vSql As SqlCommand

        ' vSql refers to the same command object, so parameters added through it belong to
        ' sqlcomm.
        vSql = sqlcomm

        sqlcomm.Connection = connLICENZE_HWID
        sqlcomm.CommandType = CommandType.Text
        sqlcomm.CommandText = sqlString

        With vSql
            .Parameters.AddWithValue("@colIDCODE", mvarIDCODE)
            .Parameters.AddWithValue("@colHWID", mvarHWID)
            .Parameters.AddWithValue("@colAGGIORNAMENTO", mvarAGGIORNAMENTO)
            .Parameters.AddWithValue("@colDATA_RILASCIO", mvarDATA_RILASCIO)
            .Parameters.AddWithValue("@colDATA_AGGIORNAMENTO", mvarDATA_AGGIORNAMENTO)
            .Parameters.AddWithValue("@colLICENZA", mvarLICENZA)
        End With

        Try
            connLICENZE_HWID.Open()
            sqlcomm.ExecuteNonQuery()
            ' On success both this Close and the one in Finally run; Close on an already closed
            ' SqlConnection does nothing.
            connLICENZE_HWID.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        Finally
            connLICENZE_HWID.Close()
        End Try

    End Sub
    Friend Function Locate(ByVal vId As Long) As Boolean
        ConnettiDati(vId)
        ' ConnettiDati leaves mvarID at 0 when no row is found, so asking for a missing id such as
        ' 42 fails this test and the object is cleared.
        If mvarID = vId Then
            CurrentId = vId
            Return True
        Else
            CurrentId = 0
            SvuotaCampi()
            mvarSelezionato = False

            Return False
        End If
    End Function
    ''' <summary>
    ''' Saves the current field values as a new row and returns its ID; on failure it shows a
    ''' message box and returns 0.
    ''' </summary>
    Friend Function Inserisci(Optional ByVal Vid As Long = 0) As Long
        ' An id of 0 means a new id is taken from GetNextTicket.
        If Vid = 0 Then Vid = xSys.GetNextTicket(0)

        Dim sqlString As String = String.Empty

        sqlString = sqlString & "INSERT INTO " & mvarTableName.ToString & " ([ID], [IDCODE], [HWID], [AGGIORNAMENTO], [DATA_RILASCIO], [DATA_AGGIORNAMENTO], [LICENZA]) "
        sqlString = sqlString & " VALUES (@colID, @colIDCODE, @colHWID, @colAGGIORNAMENTO, @colDATA_RILASCIO, @colDATA_AGGIORNAMENTO, @colLICENZA) "

        Dim sqlcomm As New SqlCommand
        Dim vSql As SqlCommand

        vSql = sqlcomm

        sqlcomm.Connection = connLICENZE_HWID
        sqlcomm.CommandType = CommandType.Text
        sqlcomm.CommandText = sqlString

        With vSql
            ' The INSERT supplies the ID itself, taken either from the argument or from
            ' GetNextTicket.
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colIDCODE", mvarIDCODE)
            .Parameters.AddWithValue("@colHWID", mvarHWID)
            .Parameters.AddWithValue("@colAGGIORNAMENTO", mvarAGGIORNAMENTO)
            .Parameters.AddWithValue("@colDATA_RILASCIO", mvarDATA_RILASCIO)
            .Parameters.AddWithValue("@colDATA_AGGIORNAMENTO", mvarDATA_AGGIORNAMENTO)
            .Parameters.AddWithValue("@colLICENZA", mvarLICENZA)
        End With

        Try
            connLICENZE_HWID.Open()
            sqlcomm.ExecuteNonQuery()
            ' Closed before ConnettiDati runs, because ConnettiDati opens this same connection and
            ' would throw if it were still open.
            connLICENZE_HWID.Close()
            ' The row is read back, so the value returned is the stored ID, or 0 when the insert
            ' or reload fails.
            ConnettiDati(Vid)
            Inserisci = mvarID

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Message")
            Inserisci = 0
        Finally
            connLICENZE_HWID.Close()
        End Try

    End Function
    ''' <summary>
    ''' Removes only this binding row by its ID and leaves the licence row untouched. An id of 0
    ''' does nothing.
    ''' </summary>
    Public Sub Elimina(ByVal xid As Long)
        ' CurrentId is overwritten even when xid is 0 and nothing is deleted.
        CurrentId = xid

        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            ' Fields are cleared after the delete, so the object no longer holds the values of the
            ' removed row.
            SvuotaCampi()
        End If
    End Sub

End Class
