''' <summary>
''' Maps one row of the D_ALLEGATI_GRUPPO table onto private fields exposed as properties: two ids,
''' three dates, a day count and several flags. It reads, updates, inserts and deletes that row
''' through one SqlConnection owned by the instance. ConnettiDati clears the fields, then loads a
''' row by id. Locate wraps it and reports a match, Registra updates the row named by the ID
''' property, and Inserisci adds a new row. Each database method opens and closes the shared
''' connection itself, so calls on one instance must not overlap. 1900-01-01 serves as the empty
''' value for every date field.
''' </summary>
Public Class clsD_ALLEGATI_GRUPPO
    Dim mvarTableName As String = "D_ALLEGATI_GRUPPO"
    ''' <summary>
    ''' Set by Locate (the matched id, or 0 on a miss) and by Elimina (the id being deleted).
    ''' </summary>
    Private CurrentId As Long = 0
    ''' <summary>
    ''' One connection per instance, opened and closed around each command.
    ''' </summary>
    Dim connD_ALLEGATI_GRUPPO As New SqlClient.SqlConnection(FileConfig)
    Private mvarSelezionato As Boolean = False
    Private mvarID As Long = 0
    Private mvarID_D_GRUPPO As Long = 0
    Private mvarID_ALLEGATO As Long = 0
    ''' <summary>
    ''' The same 1900-01-01 default is restored in SvuotaCampi, so an unset date and a NULL date
    ''' column both read as 1900-01-01.
    ''' </summary>
    Private mvarDATA As Date = New Date(1900, 1, 1)
    Private mvarSCADENZA As Boolean = False
    Private mvarDATA_SCADENZA As Date = New Date(1900, 1, 1)
    Private mvarSCADUTO As Boolean = False
    Private mvarPREAVVISO As Boolean = False
    ''' <summary>
    ''' A Short, so the database value must fit in the range -32768 to 32767, or the conversion
    ''' fails during the load.
    ''' </summary>
    Private mvarGG_PREAVVISO As Short = 0
    Private mvarDATA_PREAVVISO As Date = New Date(1900, 1, 1)
    ''' <summary>
    ''' The three frequency flags are independent booleans, and nothing in this class keeps them
    ''' mutually exclusive.
    ''' </summary>
    Private mvarFREQUENZA_3 As Boolean = False
    Private mvarFREQUENZA_6 As Boolean = False
    Private mvarFREQUENZA_12 As Boolean = False
    Public Sub ConnettiDati(ByVal vData As Long)
        ' Fields are cleared before the query, so a missing row leaves every field at its default
        ' and SELEZIONATO False.
        Dim commandD_ALLEGATI_GRUPPO As New SqlClient.SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connD_ALLEGATI_GRUPPO)
        SvuotaCampi()
        ' Open is outside the Try, so a connection failure propagates to the caller rather than
        ' being handled here.
        connD_ALLEGATI_GRUPPO.Open()
        Try
        ' SingleRow returns at most one row, so the loop body runs no more than once.
        Using readerA As SqlClient.SqlDataReader = commandD_ALLEGATI_GRUPPO.ExecuteReader(CommandBehavior.SingleRow)
            Try
                While readerA.Read()
                    ' ID has no null check, and a conversion error is caught below, which clears
                    ' all the fields.
                    mvarID = readerA("ID")
                    If IsDBNull(readerA("ID_D_GRUPPO")) = False Then mvarID_D_GRUPPO = readerA("ID_D_GRUPPO")
                    If IsDBNull(readerA("ID_ALLEGATO")) = False Then mvarID_ALLEGATO = readerA("ID_ALLEGATO")
                    ' A NULL column is skipped, so its field keeps its default. A NULL DATA
                    ' therefore reads back as 1900-01-01.
                    If IsDBNull(readerA("DATA")) = False Then mvarDATA = readerA("DATA")
                    If IsDBNull(readerA("SCADENZA")) = False Then mvarSCADENZA = readerA("SCADENZA")
                    If IsDBNull(readerA("DATA_SCADENZA")) = False Then mvarDATA_SCADENZA = readerA("DATA_SCADENZA")
                    If IsDBNull(readerA("SCADUTO")) = False Then mvarSCADUTO = readerA("SCADUTO")
                    If IsDBNull(readerA("PREAVVISO")) = False Then mvarPREAVVISO = readerA("PREAVVISO")
                    If IsDBNull(readerA("GG_PREAVVISO")) = False Then mvarGG_PREAVVISO = readerA("GG_PREAVVISO")
                    If IsDBNull(readerA("DATA_PREAVVISO")) = False Then mvarDATA_PREAVVISO = readerA("DATA_PREAVVISO")
                    If IsDBNull(readerA("FREQUENZA_3")) = False Then mvarFREQUENZA_3 = readerA("FREQUENZA_3")
                    If IsDBNull(readerA("FREQUENZA_6")) = False Then mvarFREQUENZA_6 = readerA("FREQUENZA_6")
                    If IsDBNull(readerA("FREQUENZA_12")) = False Then mvarFREQUENZA_12 = readerA("FREQUENZA_12")
                    mvarSelezionato = True
                End While
            Catch ex As Exception
                ' Any read error clears every field, so no partly filled record remains and
                ' SELEZIONATO ends False.
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        Finally
            connD_ALLEGATI_GRUPPO.Close()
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
    Public Property ID_D_GRUPPO() As Long
        Get
            ID_D_GRUPPO = mvarID_D_GRUPPO
        End Get
        Set(ByVal Value As Long)
            mvarID_D_GRUPPO = Value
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
    Public Property DATA() As Date
        Get
            DATA = mvarDATA
        End Get
        Set(ByVal Value As Date)
            mvarDATA = Value
        End Set
    End Property
    ''' <summary>
    ''' Plain storage: no link between SCADENZA, DATA_SCADENZA and SCADUTO is enforced or computed
    ''' here.
    ''' </summary>
    Public Property SCADENZA() As Boolean
        Get
            SCADENZA = mvarSCADENZA
        End Get
        Set(ByVal Value As Boolean)
            mvarSCADENZA = Value
        End Set
    End Property
    Public Property DATA_SCADENZA() As Date
        Get
            DATA_SCADENZA = mvarDATA_SCADENZA
        End Get
        Set(ByVal Value As Date)
            mvarDATA_SCADENZA = Value
        End Set
    End Property
    Public Property SCADUTO() As Boolean
        Get
            SCADUTO = mvarSCADUTO
        End Get
        Set(ByVal Value As Boolean)
            mvarSCADUTO = Value
        End Set
    End Property
    ''' <summary>
    ''' PREAVVISO, GG_PREAVVISO and DATA_PREAVVISO are stored independently, and DATA_PREAVVISO is
    ''' not derived from the day count in this class.
    ''' </summary>
    Public Property PREAVVISO() As Boolean
        Get
            PREAVVISO = mvarPREAVVISO
        End Get
        Set(ByVal Value As Boolean)
            mvarPREAVVISO = Value
        End Set
    End Property
    Public Property GG_PREAVVISO() As Short
        Get
            GG_PREAVVISO = mvarGG_PREAVVISO
        End Get
        Set(ByVal Value As Short)
            mvarGG_PREAVVISO = Value
        End Set
    End Property
    Public Property DATA_PREAVVISO() As Date
        Get
            DATA_PREAVVISO = mvarDATA_PREAVVISO
        End Get
        Set(ByVal Value As Date)
            mvarDATA_PREAVVISO = Value
        End Set
    End Property
    Public Property FREQUENZA_3() As Boolean
        Get
            FREQUENZA_3 = mvarFREQUENZA_3
        End Get
        Set(ByVal Value As Boolean)
            mvarFREQUENZA_3 = Value
        End Set
    End Property
    Public Property FREQUENZA_6() As Boolean
        Get
            FREQUENZA_6 = mvarFREQUENZA_6
        End Get
        Set(ByVal Value As Boolean)
            mvarFREQUENZA_6 = Value
        End Set
    End Property
    Public Property FREQUENZA_12() As Boolean
        Get
            FREQUENZA_12 = mvarFREQUENZA_12
        End Get
        Set(ByVal Value As Boolean)
            mvarFREQUENZA_12 = Value
        End Set
    End Property

    ''' <summary>
    ''' Restores the empty-record state that ConnettiDati starts from: ids and day count 0, every
    ''' flag False, every date 1900-01-01.
    ''' </summary>
    Public Sub SvuotaCampi()
        mvarID = 0
        mvarID_D_GRUPPO = 0
        mvarID_ALLEGATO = 0
        mvarDATA = New Date(1900, 1, 1)
        mvarSCADENZA = False
        mvarDATA_SCADENZA = New Date(1900, 1, 1)
        mvarSCADUTO = False
        mvarPREAVVISO = False
        mvarGG_PREAVVISO = 0
        mvarDATA_PREAVVISO = New Date(1900, 1, 1)
        mvarFREQUENZA_3 = False
        mvarFREQUENZA_6 = False
        mvarFREQUENZA_12 = False
        mvarSelezionato = False
    End Sub
    Public Sub Registra()
        Dim commandD_ALLEGATI_GRUPPO As String = String.Empty
        ' All twelve data columns are rewritten from the current fields, so a field never loaded
        ' or set overwrites its column with the default. For example, a NULL DATA_SCADENZA read as
        ' 1900-01-01 is written back as that date, not as NULL.
        commandD_ALLEGATI_GRUPPO = commandD_ALLEGATI_GRUPPO & "UPDATE  " & mvarTableName.ToString & " SET ID_D_GRUPPO=@colID_D_GRUPPO, ID_ALLEGATO=@colID_ALLEGATO, DATA=@colDATA, SCADENZA=@colSCADENZA, DATA_SCADENZA=@colDATA_SCADENZA, SCADUTO=@colSCADUTO, PREAVVISO=@colPREAVVISO, GG_PREAVVISO=@colGG_PREAVVISO, DATA_PREAVVISO=@colDATA_PREAVVISO, FREQUENZA_3=@colFREQUENZA_3, FREQUENZA_6=@colFREQUENZA_6, FREQUENZA_12=@colFREQUENZA_12 WHERE ID=" & mvarID.ToString
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand
        With cmd
            .Connection = connD_ALLEGATI_GRUPPO
            .CommandType = CommandType.Text
            .CommandText = commandD_ALLEGATI_GRUPPO
        End With
        With cmd
            .Parameters.AddWithValue("@colID_D_GRUPPO", mvarID_D_GRUPPO)
            .Parameters.AddWithValue("@colID_ALLEGATO", mvarID_ALLEGATO)
            .Parameters.AddWithValue("@colDATA", mvarDATA)
            .Parameters.AddWithValue("@colSCADENZA", mvarSCADENZA)
            .Parameters.AddWithValue("@colDATA_SCADENZA", mvarDATA_SCADENZA)
            .Parameters.AddWithValue("@colSCADUTO", mvarSCADUTO)
            .Parameters.AddWithValue("@colPREAVVISO", mvarPREAVVISO)
            .Parameters.AddWithValue("@colGG_PREAVVISO", mvarGG_PREAVVISO)
            .Parameters.AddWithValue("@colDATA_PREAVVISO", mvarDATA_PREAVVISO)
            .Parameters.AddWithValue("@colFREQUENZA_3", mvarFREQUENZA_3)
            .Parameters.AddWithValue("@colFREQUENZA_6", mvarFREQUENZA_6)
            .Parameters.AddWithValue("@colFREQUENZA_12", mvarFREQUENZA_12)
        End With
        Try
            connD_ALLEGATI_GRUPPO.Open()
            cmd.ExecuteNonQuery()
            ' The Finally closes the connection again, and closing an already closed SqlConnection
            ' has no effect.
            connD_ALLEGATI_GRUPPO.Close()
        Catch ex As Exception
            ' The error is only displayed, so the caller gets no sign that the update failed.
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        Finally
            connD_ALLEGATI_GRUPPO.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Example: Locate(7) with an existing row 7 sets mvarID to 7 and returns True. Without one,
    ''' mvarID stays 0 and the result is False.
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
    ''' A Vid of 0 takes the id from xSys.GetNextTicket(0). All twelve data fields are inserted as
    ''' currently set, so set them before calling.
    ''' </summary>
    Friend Function Inserisci(Optional Vid As Long = 0) As Long
        If Vid = 0 Then
            Vid = xSys.GetNextTicket(0)
        End If
        Dim commandD_ALLEGATI_GRUPPO As String = String.Empty
        commandD_ALLEGATI_GRUPPO = commandD_ALLEGATI_GRUPPO & "INSERT INTO " & mvarTableName.ToString & " ([ID], [ID_D_GRUPPO], [ID_ALLEGATO], [DATA], [SCADENZA], [DATA_SCADENZA], [SCADUTO], [PREAVVISO], [GG_PREAVVISO], [DATA_PREAVVISO], [FREQUENZA_3], [FREQUENZA_6], [FREQUENZA_12]) "
        commandD_ALLEGATI_GRUPPO = commandD_ALLEGATI_GRUPPO & " VALUES (@colID, @colID_D_GRUPPO, @colID_ALLEGATO, @colDATA, @colSCADENZA, @colDATA_SCADENZA, @colSCADUTO, @colPREAVVISO, @colGG_PREAVVISO, @colDATA_PREAVVISO, @colFREQUENZA_3, @colFREQUENZA_6, @colFREQUENZA_12) "
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand
        With cmd
            .Connection = connD_ALLEGATI_GRUPPO
            .CommandType = CommandType.Text
            .CommandText = commandD_ALLEGATI_GRUPPO
        End With
        With cmd
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_D_GRUPPO", mvarID_D_GRUPPO)
            .Parameters.AddWithValue("@colID_ALLEGATO", mvarID_ALLEGATO)
            .Parameters.AddWithValue("@colDATA", mvarDATA)
            .Parameters.AddWithValue("@colSCADENZA", mvarSCADENZA)
            .Parameters.AddWithValue("@colDATA_SCADENZA", mvarDATA_SCADENZA)
            .Parameters.AddWithValue("@colSCADUTO", mvarSCADUTO)
            .Parameters.AddWithValue("@colPREAVVISO", mvarPREAVVISO)
            .Parameters.AddWithValue("@colGG_PREAVVISO", mvarGG_PREAVVISO)
            .Parameters.AddWithValue("@colDATA_PREAVVISO", mvarDATA_PREAVVISO)
            .Parameters.AddWithValue("@colFREQUENZA_3", mvarFREQUENZA_3)
            .Parameters.AddWithValue("@colFREQUENZA_6", mvarFREQUENZA_6)
            .Parameters.AddWithValue("@colFREQUENZA_12", mvarFREQUENZA_12)
        End With
        Try
            connD_ALLEGATI_GRUPPO.Open()
            cmd.ExecuteNonQuery()
            connD_ALLEGATI_GRUPPO.Close()
            ' ID is updated only after the insert succeeds, so a failed insert keeps the previous
            ' ID and returns 0 after the message.
            mvarID = Vid
            Return mvarID
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Message")
            Return 0
        Finally
            connD_ALLEGATI_GRUPPO.Close()
        End Try
    End Function

    ''' <summary>
    ''' An xid of 0 does nothing. Any other id is passed with the table name to EliminaRecord, and
    ''' the fields are then cleared whichever record was loaded.
    ''' </summary>
    Public Sub Elimina(ByVal xid As Long)
        CurrentId = xid
        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub
End Class
