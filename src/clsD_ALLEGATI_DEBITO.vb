''' <summary>
''' Maps one row of the D_ALLEGATI_DEBITO table (ID, ID_D_VERSIONE, ID_ALLEGATO, TIPO) onto private
''' fields exposed as properties, and reads, updates, inserts and deletes that row through one
''' SqlConnection owned by the instance. ConnettiDati clears the fields, then loads a row by id.
''' Locate wraps it and reports whether the id was found. Registra writes the current fields back to
''' the row whose ID equals the ID property, and Inserisci creates a new row. Every database method
''' opens and closes the shared connection itself, so calls on one instance must not overlap.
''' </summary>
Public Class clsD_ALLEGATI_DEBITO
    Dim mvarTableName As String = "D_ALLEGATI_DEBITO"
    ''' <summary>
    ''' Set by Locate (the matched id, or 0 on a miss) and by Elimina (the id being deleted).
    ''' </summary>
    Private CurrentId As Long = 0
    ''' <summary>
    ''' Opened and closed around each command rather than kept open between calls.
    ''' </summary>
    Dim connD_ALLEGATI_DEBITO As New SqlClient.SqlConnection(FileConfig)
    Private mvarSelezionato As Boolean = False
    Private mvarID As Long = 0
    Private mvarID_D_VERSIONE As Long = 0
    Private mvarID_ALLEGATO As Long = 0
    Private mvarTIPO As Short = 0
    Public Sub ConnettiDati(ByVal vData As Long)
        ' SvuotaCampi runs before the query, so a missing row leaves every field at 0 and
        ' SELEZIONATO False.
        Dim commandD_ALLEGATI_DEBITO As New SqlClient.SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connD_ALLEGATI_DEBITO)
        SvuotaCampi()
        ' Open sits outside the Try, so a connection failure reaches the caller directly instead
        ' of being handled here.
        connD_ALLEGATI_DEBITO.Open()
        Try
        ' SingleRow makes the reader return at most one row, so the loop body runs no more than
        ' once.
        Using readerA As SqlClient.SqlDataReader = commandD_ALLEGATI_DEBITO.ExecuteReader(CommandBehavior.SingleRow)
            Try
                While readerA.Read()
                    ' ID is read without a null check, and a failed conversion drops into the
                    ' Catch below.
                    mvarID = readerA("ID")
                    ' A NULL column is skipped, so its field keeps the 0 set by SvuotaCampi.
                    If IsDBNull(readerA("ID_D_VERSIONE")) = False Then mvarID_D_VERSIONE = readerA("ID_D_VERSIONE")
                    If IsDBNull(readerA("ID_ALLEGATO")) = False Then mvarID_ALLEGATO = readerA("ID_ALLEGATO")
                    If IsDBNull(readerA("TIPO")) = False Then mvarTIPO = readerA("TIPO")
                    mvarSelezionato = True
                End While
            Catch ex As Exception
                ' Any read or conversion error clears every field, so a half-loaded record is
                ' never exposed.
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        Finally
            connD_ALLEGATI_DEBITO.Close()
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
    Public Property ID_D_VERSIONE() As Long
        Get
            ID_D_VERSIONE = mvarID_D_VERSIONE
        End Get
        Set(ByVal Value As Long)
            mvarID_D_VERSIONE = Value
        End Set
    End Property
    Public Property ID_ALLEGATO() As Long
        Get
            ID_ALLEGATO = mvarID_ALLEGATO
        End Get
        Set(ByVal Value As Long)
            mvarID_ALLEGATO = Value
        End Set
    End Property
    Public Property TIPO() As Short
        Get
            TIPO = mvarTIPO
        End Get
        Set(ByVal Value As Short)
            mvarTIPO = Value
        End Set
    End Property

    ''' <summary>
    ''' Restores the empty-record state: every numeric field becomes 0 and SELEZIONATO becomes
    ''' False.
    ''' </summary>
    Public Sub SvuotaCampi()
        mvarID = 0
        mvarID_D_VERSIONE = 0
        mvarID_ALLEGATO = 0
        mvarTIPO = 0
        mvarSelezionato = False
    End Sub
    Public Sub Registra()
        Dim commandD_ALLEGATI_DEBITO As String = String.Empty
        ' The target row is chosen by the ID property, so it must be set by Locate, ConnettiDati,
        ' Inserisci or the setter first. The other values go in as parameters.
        commandD_ALLEGATI_DEBITO = commandD_ALLEGATI_DEBITO & "UPDATE  " & mvarTableName.ToString & " SET ID_D_VERSIONE=@colID_D_VERSIONE, ID_ALLEGATO=@colID_ALLEGATO, TIPO=@colTIPO WHERE ID=" & mvarID.ToString
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand
        With cmd
            .Connection = connD_ALLEGATI_DEBITO
            .CommandType = CommandType.Text
            .CommandText = commandD_ALLEGATI_DEBITO
        End With
        With cmd
            .Parameters.AddWithValue("@colID_D_VERSIONE", mvarID_D_VERSIONE)
            .Parameters.AddWithValue("@colID_ALLEGATO", mvarID_ALLEGATO)
            .Parameters.AddWithValue("@colTIPO", mvarTIPO)
        End With
        Try
            connD_ALLEGATI_DEBITO.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' The error is only shown to the user, so the caller cannot tell that the update
            ' failed.
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        Finally
            connD_ALLEGATI_DEBITO.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Example: after Locate(42), if a row with id 42 exists, mvarID becomes 42 and the result is
    ''' True. Otherwise mvarID stays 0, CurrentId becomes 0 and the result is False.
    ''' </summary>
    Friend Function Locate(ByVal vId As Long) As Boolean
        ConnettiDati(vId)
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
    ''' A Vid of 0 means the id is taken from xSys.GetNextTicket(0). On success the ID field is set
    ''' to that id and returned. On failure a message is shown, 0 is returned and ID is left
    ''' unchanged.
    ''' </summary>
    Friend Function Inserisci(Optional Vid As Long = 0) As Long
        If Vid = 0 Then
            Vid = xSys.GetNextTicket(0)
        End If
        Dim commandD_ALLEGATI_DEBITO As String = String.Empty
        commandD_ALLEGATI_DEBITO = commandD_ALLEGATI_DEBITO & "INSERT INTO " & mvarTableName.ToString & " ([ID], [ID_D_VERSIONE], [ID_ALLEGATO], [TIPO]) "
        commandD_ALLEGATI_DEBITO = commandD_ALLEGATI_DEBITO & " VALUES (@colID, @colID_D_VERSIONE, @colID_ALLEGATO, @colTIPO) "
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand
        With cmd
            .Connection = connD_ALLEGATI_DEBITO
            .CommandType = CommandType.Text
            .CommandText = commandD_ALLEGATI_DEBITO
        End With
        With cmd
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_D_VERSIONE", mvarID_D_VERSIONE)
            .Parameters.AddWithValue("@colID_ALLEGATO", mvarID_ALLEGATO)
            .Parameters.AddWithValue("@colTIPO", mvarTIPO)
        End With
        Try
            connD_ALLEGATI_DEBITO.Open()
            cmd.ExecuteNonQuery()
            mvarID = Vid
            Return mvarID
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Message")
            Return 0
        Finally
            connD_ALLEGATI_DEBITO.Close()
        End Try
    End Function

    ''' <summary>
    ''' An xid of 0 does nothing. Any other id is deleted through EliminaRecord and the fields are
    ''' cleared, even when xid differs from the loaded record.
    ''' </summary>
    Public Sub Elimina(ByVal xid As Long)
        CurrentId = xid
        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub
End Class
