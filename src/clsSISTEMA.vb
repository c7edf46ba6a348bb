''' <summary>
''' Holds one row of the SISTEMA table in private fields and moves it to and from the database:
''' ConnettiDati or Locate load a row by id, the properties expose and change the values, and
''' Registra writes them back with an UPDATE on the loaded ID. Row access opens and closes the
''' class's own connection on each call, while the server date and the GETNEXTID and
''' GETNEXTFILENUMBER stored procedures go through VariabiliDatabase.Connection. GetNextTicket keeps
''' state between calls: it fetches a starting number from the database and hands out the following
''' ones from memory.
''' </summary>
Public Class clsSISTEMA
    Private mvarTableName As String = "SISTEMA"

    Private CurrentId As Long = 0
    Private connSISTEMA As SqlClient.SqlConnection = New SqlClient.SqlConnection(FileConfig)

    Private mvarSelezionato As Boolean = False

    ''' <summary>
    ''' xContatore holds how many values of the current ticket block remain after xLastId; zero
    ''' means the next GetNextTicket call must go to the database.
    ''' </summary>
    Private xContatore As Short = 0
    Private xLastId As Long = 0

    Private mvarID As Long = 0
    Private mvarTICKET As Long = 0
    Private mvarFILENUMBER As Integer = 0
    Private mvarVER_A As Short = 0
    Private mvarVER_B As Short = 0
    Private mvarVER_C As Short = 0
    Private mvarVER_D As Short = 0

    Public Sub ConnettiDati(ByVal vData As Long)
        Dim cmd As SqlClient.SqlCommand
        cmd = New SqlClient.SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connSISTEMA)

        ' The fields are cleared first, so a missing id leaves them at zero and SELEZIONATO False.
        SvuotaCampi()

        connSISTEMA.Open()
        Try
        ' SingleRow makes the loop run at most once. A failure while reading, such as a NULL
        ' column that cannot convert to the field type, clears the fields instead of raising,
        ' while a failure of ExecuteReader itself propagates after Finally closes the connection.
        Using dataReader As SqlClient.SqlDataReader = cmd.ExecuteReader(CommandBehavior.SingleRow)
            Try
                While dataReader.Read()
                    mvarID = dataReader("ID")
                    mvarTICKET = dataReader("TICKET")
                    mvarFILENUMBER = dataReader("FILENUMBER")
                    mvarVER_A = dataReader("VER_A")
                    mvarVER_B = dataReader("VER_B")
                    mvarVER_C = dataReader("VER_C")
                    mvarVER_D = dataReader("VER_D")
                    mvarSelezionato = True
                End While
            Catch ex As Exception
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        Finally
        connSISTEMA.Close()
        End Try
    End Sub

    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            SELEZIONATO = mvarSelezionato
        End Get
    End Property

    Public Property ID() As Long
        Get
            ID = mvarID
        End Get
        Set(ByVal Value As Long)
            mvarID = Value
        End Set
    End Property

    Public Property TICKET() As Long
        Get
            TICKET = mvarTICKET
        End Get
        Set(ByVal Value As Long)
            mvarTICKET = Value
        End Set
    End Property

    Public Property FILENUMBER() As Integer
        Get
            FILENUMBER = mvarFILENUMBER
        End Get
        Set(ByVal Value As Integer)
            mvarFILENUMBER = Value
        End Set
    End Property

    Public Property VER_A() As Short
        Get
            VER_A = mvarVER_A
        End Get
        Set(ByVal Value As Short)
            mvarVER_A = Value
        End Set
    End Property

    Public Property VER_B() As Short
        Get
            VER_B = mvarVER_B
        End Get
        Set(ByVal Value As Short)
            mvarVER_B = Value
        End Set
    End Property

    Public Property VER_C() As Short
        Get
            VER_C = mvarVER_C
        End Get
        Set(ByVal Value As Short)
            mvarVER_C = Value
        End Set
    End Property

    Public Property VER_D() As Short
        Get
            VER_D = mvarVER_D
        End Get
        Set(ByVal Value As Short)
            mvarVER_D = Value
        End Set
    End Property

    Public Sub SvuotaCampi()
        mvarID = 0
        mvarTICKET = 0
        mvarFILENUMBER = 0
        mvarVER_A = 0
        mvarVER_B = 0
        mvarVER_C = 0
        mvarVER_D = 0
        mvarSelezionato = False
    End Sub

    Public Sub Registra()
        Dim xSQL As String = String.Empty

        ' Only the ID is concatenated into the text; the values go in as named parameters, so the
        ' order in which they are added below need not match the SET list. An ID with no matching
        ' row updates nothing and raises no error.
        xSQL = xSQL & "UPDATE  " & mvarTableName.ToString & " SET " &
                   "TICKET=@colTICKET, " &
                   "VER_A=@colVER_A, " &
                   "VER_B=@colVER_B, " &
                   "VER_C=@colVER_C, " &
                   "VER_D=@colVER_D, " &
                   "FILENUMBER=@colFILENUMBER " &
                   "WHERE ID=" & mvarID.ToString

        Dim cmd As New SqlClient.SqlCommand
        With cmd
            .Connection = connSISTEMA
            .CommandType = CommandType.Text
            .CommandText = xSQL
        End With

        With cmd
            .Parameters.AddWithValue("@colTICKET", mvarTICKET)
            .Parameters.AddWithValue("@colFILENUMBER", mvarFILENUMBER)
            .Parameters.AddWithValue("@colVER_A", mvarVER_A)
            .Parameters.AddWithValue("@colVER_B", mvarVER_B)
            .Parameters.AddWithValue("@colVER_C", mvarVER_C)
            .Parameters.AddWithValue("@colVER_D", mvarVER_D)
        End With

        Try
            connSISTEMA.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' Failures are shown to the user and not rethrown, so callers cannot tell whether the
            ' update happened.
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        Finally
            connSISTEMA.Close()
        End Try
    End Sub

    Friend Function Locate(ByVal vId As Long) As Boolean
        ConnettiDati(vId)

        ' After a missed lookup mvarID is 0, so the comparison fails and the state is reset.
        If mvarID = vId Then
            CurrentId = vId
            Locate = True
        Else
            'DATA NON TROVATO
            CurrentId = 0
            SvuotaCampi()
            mvarSelezionato = False
            Locate = False
        End If

    End Function

    Function GetDataServer() As Date
        Dim cmd As New SqlClient.SqlCommand

        VariabiliDatabase.Connection.Open()

        Try
            cmd.Connection = VariabiliDatabase.Connection
            cmd.CommandText = "SELECT CAST(GETDATE() AS DATE)"
            cmd.CommandType = CommandType.Text

            ' This returns the server's date without a time part; if the query fails, the
            ' exception is swallowed and the function returns the default Date, since nothing is
            ' assigned.
            GetDataServer = cmd.ExecuteScalar()

        Catch ex As Exception

        End Try

        VariabiliDatabase.Connection.Close()
    End Function

    Function GetNextTicket(Optional ByVal vIncremento As Integer = 0) As Long
        ''''se il minimo incremento è 5 allora : xContatore fa il giro da 0 a 4 (1 1  2 2)

        If vIncremento = 0 Then vIncremento = 5

        ' Worked case with the default increment of 5: the first call runs GETNEXTID and, if it
        ' returns 100, returns 100 and sets xContatore to 4. The next four calls return 101, 102,
        ' 103 and 104 without touching the database, and the sixth call fetches again. A different
        ' vIncremento only takes effect when a new block is fetched.
        If xContatore = 0 Then

            Dim cmd As New SqlClient.SqlCommand

            VariabiliDatabase.Connection.Open()

            Try
                cmd.Connection = VariabiliDatabase.Connection
                cmd.CommandText = "GETNEXTID"
                cmd.CommandType = CommandType.StoredProcedure

                cmd.Parameters.Add("@IDRECORD", SqlDbType.BigInt)
                cmd.Parameters.Item("@IDRECORD").Value = 1
                cmd.Parameters.Add("@INCREMENT", SqlDbType.Int)
                cmd.Parameters.Item("@INCREMENT").Value = vIncremento

                ' If the call fails, the connection is closed and the exception is raised to the
                ' caller, so xLastId and the counter keep their previous values.
                xLastId = cmd.ExecuteScalar

            Catch ex As Exception
                VariabiliDatabase.Connection.Close()
                Throw
            End Try

            VariabiliDatabase.Connection.Close()

            xContatore = vIncremento - 1

            GetNextTicket = xLastId
        Else
            xLastId += 1

            GetNextTicket = xLastId

            xContatore -= 1

        End If
    End Function

    Function GetNextFileNumber() As Integer
        ' This local hides the xLastId field, so file numbers never disturb the ticket block
        ' state.
        Dim xLastId As Integer = 0
        Dim cmd As New SqlClient.SqlCommand

        VariabiliDatabase.Connection.Open()

        Try
            cmd.Connection = VariabiliDatabase.Connection
            cmd.CommandText = "GETNEXTFILENUMBER"
            cmd.CommandType = CommandType.StoredProcedure

            cmd.Parameters.Add("@IDRECORD", SqlDbType.BigInt)
            cmd.Parameters.Item("@IDRECORD").Value = 1
            cmd.Parameters.Add("@INCREMENT", SqlDbType.Int)
            ' With an increment of 1, every call goes to the database; on failure the exception is
            ' swallowed and 0 is returned.
            cmd.Parameters.Item("@INCREMENT").Value = 1

            xLastId = cmd.ExecuteScalar

        Catch ex As Exception

        End Try

        VariabiliDatabase.Connection.Close()


        GetNextFileNumber = xLastId
    End Function

    Public Sub Elimina(ByVal xid As Long)
        CurrentId = xid

        ' Id 0 is ignored. Otherwise deletion is delegated and the loaded fields are cleared,
        ' whichever row they came from.
        If CurrentId <> 0 Then
            VariabiliDatabase.EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub

End Class
