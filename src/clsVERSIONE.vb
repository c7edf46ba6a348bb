''' <summary>
''' Holds one row of the VERSIONE table, four Short values VER_A to VER_D keyed by ID, and moves it
''' to and from the database through the class's own connection. ConnettiDati or Locate load a row,
''' the properties carry values in and out, Registra updates the row with the loaded ID, and
''' Inserisci adds a new row from the current field values. Inserisci takes a new id from
''' xSys.GetNextTicket when none is given and then reloads the inserted row, so afterwards the
''' fields reflect what the database stored.
''' </summary>
Public Class clsVERSIONE
    Private mvarTableName As String = "VERSIONE"

    Private CurrentId As Long = 0
    Private connVERSIONE As SqlClient.SqlConnection = New SqlClient.SqlConnection(FileConfig)

    Private mvarSelezionato As Boolean = False

    Private mvarID As Long = 0
    Private mvarVER_A As Short = 0
    Private mvarVER_B As Short = 0
    Private mvarVER_C As Short = 0
    Private mvarVER_D As Short = 0

    Public Sub ConnettiDati(ByVal vData As Long)
        Dim cmd As SqlClient.SqlCommand
        cmd = New SqlClient.SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connVERSIONE)

        SvuotaCampi()

        connVERSIONE.Open()
        ' SingleRow limits the loop to one pass; a failure while reading columns clears the fields
        ' and leaves SELEZIONATO False instead of raising.
        Using dataReader As SqlClient.SqlDataReader = cmd.ExecuteReader(CommandBehavior.SingleRow)
            Try
                While dataReader.Read()
                    mvarID = dataReader("ID")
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
        connVERSIONE.Close()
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
        mvarVER_A = 0
        mvarVER_B = 0
        mvarVER_C = 0
        mvarVER_D = 0
        mvarSelezionato = False
    End Sub

    Public Sub Registra()
        Dim xSQL As String = String.Empty

        ' The ID is concatenated while VER_A to VER_D are parameters bound by name; an ID with no
        ' row updates nothing and raises no error.
        xSQL = xSQL & "UPDATE  " & mvarTableName.ToString & " SET " &
                   "VER_A=@colVER_A, " &
                   "VER_B=@colVER_B, " &
                   "VER_C=@colVER_C, " &
                   "VER_D=@colVER_D " &
                   "WHERE ID=" & mvarID.ToString

        Dim cmd As New SqlClient.SqlCommand
        With cmd
            .Connection = connVERSIONE
            .CommandType = CommandType.Text
            .CommandText = xSQL
        End With

        With cmd
            .Parameters.AddWithValue("@colVER_A", mvarVER_A)
            .Parameters.AddWithValue("@colVER_B", mvarVER_B)
            .Parameters.AddWithValue("@colVER_C", mvarVER_C)
            .Parameters.AddWithValue("@colVER_D", mvarVER_D)
        End With

        Try
            connVERSIONE.Open()
            cmd.ExecuteNonQuery()
            connVERSIONE.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        Finally
            connVERSIONE.Close()
        End Try
    End Sub

    Friend Function Locate(ByVal vId As Long) As Boolean
        ConnettiDati(vId)

        ' After a missed lookup mvarID is 0, so any non-zero vId falls to the reset branch.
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

    ''' <summary>
    ''' Returns the ID of the inserted row, or 0 when the insert or reload fails. With Vid 0 a new
    ''' id comes from xSys.GetNextTicket, and VER_A to VER_D must be set through the properties
    ''' beforehand.
    ''' </summary>
    Friend Function Inserisci(Optional ByVal Vid As Long = 0) As Long
        'inserisce un nuovo record
        If Vid = 0 Then Vid = xSys.GetNextTicket()

        Dim xSQL As String = String.Empty

        xSQL = xSQL & "INSERT INTO " & mvarTableName.ToString & " ([ID], " &
                            "[VER_A], " &
                            "[VER_B], " &
                            "[VER_C], " &
                            "[VER_D]) "

        xSQL = xSQL & " VALUES (@colID, @colVER_A, @colVER_B, @colVER_C, @colVER_D) "

        Dim cmd As New SqlClient.SqlCommand
        With cmd
            .Connection = connVERSIONE
            .CommandType = CommandType.Text
            .CommandText = xSQL
        End With

        With cmd
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colVER_A", mvarVER_A)
            .Parameters.AddWithValue("@colVER_B", mvarVER_B)
            .Parameters.AddWithValue("@colVER_C", mvarVER_C)
            .Parameters.AddWithValue("@colVER_D", mvarVER_D)
        End With

        Try
            connVERSIONE.Open()
            cmd.ExecuteNonQuery()
            ' The connection is closed before ConnettiDati because that method opens the same
            ' connection, and opening a SqlConnection that is already open throws.
            connVERSIONE.Close()
            ConnettiDati(Vid)
            ' ConnettiDati clears and reloads the fields, so the value returned is the ID read
            ' back from the new row, not just Vid.
            Inserisci = mvarID
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Message")
            Inserisci = 0
        Finally
            connVERSIONE.Close()
        End Try
    End Function

    Public Sub Elimina(ByVal xid As Long)
        ' Id 0 is skipped. Otherwise the row is deleted through VariabiliDatabase.EliminaRecord
        ' and the fields are cleared, even when they held another row.
        CurrentId = xid

        If CurrentId <> 0 Then
            VariabiliDatabase.EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub

End Class
