' Maps one row of the T_GRUPPI table onto private fields exposed as properties: a section id, an
' order number, two descriptions and ten Boolean flags. It uses one SqlConnection per instance
' built from FileConfig. A row is loaded either by ID (ConnettiDati, wrapped by Locate) or by the
' pair ID_T_SEZIONE and ORDINE (ConnettiDatiIndice, wrapped by LocateIndice). Both loaders clear
' the fields first and handle columns identically. Registra overwrites the row whose ID is in
' mvarID, Inserisci adds a new row, and Elimina passes an id to VariabiliDatabase.EliminaRecord.
' Every method opens and closes the connection itself.
Imports System.Data.SqlClient

Public Class clsT_GRUPPI
    '--------------------------------------------------------------
    'DICHIARAZIONE VARIABILI 
    '--------------------------------------------------------------
    Private mvarTableName As String = "T_GRUPPI"
    ''' <summary>
    ''' Holds the id matched by the last Locate or LocateIndice (0 after a miss), or the id given to
    ''' Elimina.
    ''' </summary>
    Private CurrentId As Long = 0
    ''' <summary>
    ''' Shared by every method below. Each one opens it, runs a single command and closes it, so it
    ''' is closed between calls.
    ''' </summary>
    Private connT_GRUPPI As New SqlConnection(FileConfig)
    Private mvarSelezionato As Boolean = False
    Private mvarID As Long = 0
    Private mvarID_T_SEZIONE As Long = 0
    ''' <summary>
    ''' A Short covers -32768 to 32767. A stored ORDINE outside that range fails conversion in the
    ''' read loops, and their Catch then leaves the object empty.
    ''' </summary>
    Private mvarORDINE As Short = 0
    Private mvarDESCRIZIONE As String = ""
    Private mvarDESCRIZIONE_ALLEGATO As String = ""
    ''' <summary>
    ''' The ten Boolean flags from here on default to False, and a NULL column is also loaded as
    ''' False. After a load, False cannot be told apart from a missing value.
    ''' </summary>
    Private mvarALLEGATO As Boolean = False
    Private mvarALLEGATO_SINGOLO As Boolean = False
    Private mvarNOTE As Boolean = False
    Private mvarSCADENZA As Boolean = False
    Private mvarPREAVVISO As Boolean = False
    Private mvarFREQUENZA As Boolean = False
    Private mvarLIC_B As Boolean = False
    Private mvarLIC_F As Boolean = False
    Private mvarLIC_P As Boolean = False

    Sub New()
    End Sub
    '----------------------------------------------------------------------------------------------------------------------------
    ' Gestione della connessione al DB e caricamento ed aggiornamento ed inserimento dei campi "calcolati" oltre che dei campi 
    '----------------------------------------------------------------------------------------------------------------------------

    Public Sub ConnettiDati(ByVal vData As Long)
        Dim sqlrc As SqlCommand
        Dim reader As SqlDataReader
        ' Looks the row up by primary key. CommandBehavior.SingleRow limits the reader to at most
        ' one row, so the loop below runs once for an existing ID and not at all otherwise.
        sqlrc = New SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connT_GRUPPI)
        ' Resetting before the query means a missing row leaves ID 0 and SELEZIONATO False, which
        ' is the state Locate checks.
        SvuotaCampi()
        ' Open is outside the Try, so a connection failure reaches the caller with the fields
        ' already cleared. An exception from ExecuteReader also propagates, after the Finally
        ' closes the connection.
        connT_GRUPPI.Open()
        Try
        reader = sqlrc.ExecuteReader(CommandBehavior.SingleRow)
        Using (reader)
            Try
                While reader.Read()
                    ' ID is read without a NULL check. Every other column keeps its SvuotaCampi
                    ' default when NULL.
                    mvarID = reader.Item("ID")
                    If Not IsDBNull(reader.Item("ID_T_SEZIONE")) Then
                        mvarID_T_SEZIONE = reader.Item("ID_T_SEZIONE")
                    End If
                    If Not IsDBNull(reader.Item("ORDINE")) Then
                        mvarORDINE = reader.Item("ORDINE")
                    End If
                    If Not IsDBNull(reader.Item("DESCRIZIONE")) Then
                        mvarDESCRIZIONE = reader.Item("DESCRIZIONE")
                    End If
                    If Not IsDBNull(reader.Item("DESCRIZIONE_ALLEGATO")) Then
                        mvarDESCRIZIONE_ALLEGATO = reader.Item("DESCRIZIONE_ALLEGATO")
                    End If
                    If Not IsDBNull(reader.Item("ALLEGATO")) Then
                        mvarALLEGATO = reader.Item("ALLEGATO")
                    End If
                    If Not IsDBNull(reader.Item("ALLEGATO_SINGOLO")) Then
                        mvarALLEGATO_SINGOLO = reader.Item("ALLEGATO_SINGOLO")
                    End If
                    If Not IsDBNull(reader.Item("NOTE")) Then
                        mvarNOTE = reader.Item("NOTE")
                    End If
                    If Not IsDBNull(reader.Item("SCADENZA")) Then
                        mvarSCADENZA = reader.Item("SCADENZA")
                    End If
                    If Not IsDBNull(reader.Item("PREAVVISO")) Then
                        mvarPREAVVISO = reader.Item("PREAVVISO")
                    End If
                    If Not IsDBNull(reader.Item("FREQUENZA")) Then
                        mvarFREQUENZA = reader.Item("FREQUENZA")
                    End If
                    If Not IsDBNull(reader.Item("LIC_B")) Then
                        mvarLIC_B = reader.Item("LIC_B")
                    End If
                    If Not IsDBNull(reader.Item("LIC_F")) Then
                        mvarLIC_F = reader.Item("LIC_F")
                    End If
                    If Not IsDBNull(reader.Item("LIC_P")) Then
                        mvarLIC_P = reader.Item("LIC_P")
                    End If
                    ' Set only after every column has been copied, so a failure part way through
                    ' never leaves SELEZIONATO True; the Catch below also resets it.
                    mvarSelezionato = True
                End While
            Catch ex As Exception
                ' Any read or conversion error discards the partly filled values and marks the
                ' object unselected, without telling the caller what failed.
                SvuotaCampi()
                Me.mvarSelezionato = False
            End Try
        End Using
        Finally
        connT_GRUPPI.Close()
        End Try

    End Sub
    '-----------------------------------------------------------------------------------------------------------------------
    ' Collect priorerties - salvataggio delle proprietà della tabella che vogliamo gestire.
    '----------------------------------------------------------------------------------------------------------------------

    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            SELEZIONATO = mvarSelezionato
        End Get
    End Property

    Public Property [ID]() As Long
        Get
            [ID] = mvarID
        End Get
        Set(ByVal Value As Long)
            mvarID = Value
        End Set
    End Property

    Public Property [ID_T_SEZIONE]() As Long
        Get
            [ID_T_SEZIONE] = mvarID_T_SEZIONE
        End Get
        Set(ByVal Value As Long)
            mvarID_T_SEZIONE = Value
        End Set
    End Property

    Public Property [ORDINE]() As Short
        Get
            [ORDINE] = mvarORDINE
        End Get
        Set(ByVal Value As Short)
            mvarORDINE = Value
        End Set
    End Property

    Public Property [DESCRIZIONE]() As String
        Get
            [DESCRIZIONE] = mvarDESCRIZIONE
        End Get
        Set(ByVal Value As String)
            mvarDESCRIZIONE = Value
        End Set
    End Property

    Public Property [DESCRIZIONE_ALLEGATO]() As String
        Get
            [DESCRIZIONE_ALLEGATO] = mvarDESCRIZIONE_ALLEGATO
        End Get
        Set(ByVal Value As String)
            mvarDESCRIZIONE_ALLEGATO = Value
        End Set
    End Property

    Public Property [ALLEGATO]() As Boolean
        Get
            [ALLEGATO] = mvarALLEGATO
        End Get
        Set(ByVal Value As Boolean)
            mvarALLEGATO = Value
        End Set
    End Property

    Public Property [ALLEGATO_SINGOLO]() As Boolean
        Get
            [ALLEGATO_SINGOLO] = mvarALLEGATO_SINGOLO
        End Get
        Set(ByVal Value As Boolean)
            mvarALLEGATO_SINGOLO = Value
        End Set
    End Property

    Public Property [NOTE]() As Boolean
        Get
            [NOTE] = mvarNOTE
        End Get
        Set(ByVal Value As Boolean)
            mvarNOTE = Value
        End Set
    End Property

    Public Property [SCADENZA]() As Boolean
        Get
            [SCADENZA] = mvarSCADENZA
        End Get
        Set(ByVal Value As Boolean)
            mvarSCADENZA = Value
        End Set
    End Property

    Public Property [PREAVVISO]() As Boolean
        Get
            [PREAVVISO] = mvarPREAVVISO
        End Get
        Set(ByVal Value As Boolean)
            mvarPREAVVISO = Value
        End Set
    End Property

    Public Property [FREQUENZA]() As Boolean
        Get
            [FREQUENZA] = mvarFREQUENZA
        End Get
        Set(ByVal Value As Boolean)
            mvarFREQUENZA = Value
        End Set
    End Property

    Public Property [LIC_B]() As Boolean
        Get
            [LIC_B] = mvarLIC_B
        End Get
        Set(ByVal Value As Boolean)
            mvarLIC_B = Value
        End Set
    End Property

    Public Property [LIC_F]() As Boolean
        Get
            [LIC_F] = mvarLIC_F
        End Get
        Set(ByVal Value As Boolean)
            mvarLIC_F = Value
        End Set
    End Property

    Public Property [LIC_P]() As Boolean
        Get
            [LIC_P] = mvarLIC_P
        End Get
        Set(ByVal Value As Boolean)
            mvarLIC_P = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns every field to its construction value: zero ids and order, empty descriptions, all
    ''' flags False and SELEZIONATO False. Both loaders call it before querying. Locate,
    ''' LocateIndice and Elimina call it to discard a row.
    ''' </summary>
    Public Sub SvuotaCampi()
        mvarID = 0
        mvarID_T_SEZIONE = 0
        mvarORDINE = 0
        mvarDESCRIZIONE = ""
        mvarDESCRIZIONE_ALLEGATO = ""
        mvarALLEGATO = False
        mvarALLEGATO_SINGOLO = False
        mvarNOTE = False
        mvarSCADENZA = False
        mvarPREAVVISO = False
        mvarFREQUENZA = False
        mvarLIC_B = False
        mvarLIC_F = False
        mvarLIC_P = False
        mvarSelezionato = False
    End Sub

    ''' <summary>
    ''' Copies all thirteen non-key fields over the row whose ID is mvarID; the ID itself is never
    ''' written. With mvarID 15 the WHERE clause becomes "ID=15". With mvarID 0, or an ID no row
    ''' has, the update matches nothing and no error is raised.
    ''' </summary>
    Public Sub Registra()
        Dim sql As String = String.Empty
        sql = sql & "UPDATE  " & mvarTableName.ToString() & " SET "
        sql = sql & "ID_T_SEZIONE=@colID_T_SEZIONE, "
        sql = sql & "ORDINE=@colORDINE, "
        sql = sql & "DESCRIZIONE=@colDESCRIZIONE, "
        sql = sql & "DESCRIZIONE_ALLEGATO=@colDESCRIZIONE_ALLEGATO, "
        sql = sql & "ALLEGATO=@colALLEGATO, "
        sql = sql & "ALLEGATO_SINGOLO=@colALLEGATO_SINGOLO, "
        sql = sql & "NOTE=@colNOTE, "
        sql = sql & "SCADENZA=@colSCADENZA, "
        sql = sql & "PREAVVISO=@colPREAVVISO, "
        sql = sql & "FREQUENZA=@colFREQUENZA, "
        sql = sql & "LIC_B=@colLIC_B, "
        sql = sql & "LIC_F=@colLIC_F, "
        sql = sql & "LIC_P=@colLIC_P "
        sql = sql & " WHERE "
        sql = sql & "ID=" & mvarID.ToString()

        Dim cmd As New SqlCommand()

        cmd.Connection = connT_GRUPPI
        cmd.CommandType = CommandType.Text
        cmd.CommandText = sql

        With cmd
            ' Parameter names must match the placeholders in the SET list exactly. AddWithValue
            ' infers each SQL type from the field's .NET type, so ORDINE is sent as smallint, the
            ' ids as bigint and the flags as bit.
            .Parameters.AddWithValue("@colID_T_SEZIONE", mvarID_T_SEZIONE)
            .Parameters.AddWithValue("@colORDINE", mvarORDINE)
            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
            .Parameters.AddWithValue("@colDESCRIZIONE_ALLEGATO", mvarDESCRIZIONE_ALLEGATO)
            .Parameters.AddWithValue("@colALLEGATO", mvarALLEGATO)
            .Parameters.AddWithValue("@colALLEGATO_SINGOLO", mvarALLEGATO_SINGOLO)
            .Parameters.AddWithValue("@colNOTE", mvarNOTE)
            .Parameters.AddWithValue("@colSCADENZA", mvarSCADENZA)
            .Parameters.AddWithValue("@colPREAVVISO", mvarPREAVVISO)
            .Parameters.AddWithValue("@colFREQUENZA", mvarFREQUENZA)
            .Parameters.AddWithValue("@colLIC_B", mvarLIC_B)
            .Parameters.AddWithValue("@colLIC_F", mvarLIC_F)
            .Parameters.AddWithValue("@colLIC_P", mvarLIC_P)

            Try
                connT_GRUPPI.Open()
                cmd.ExecuteNonQuery()
                connT_GRUPPI.Close()
            Catch ex As Exception
                ' The error is shown in a message box and not rethrown, so callers cannot tell a
                ' failed save from a successful one.
                MessageBox.Show(ex.Message.ToString, "Error Messag")
            Finally
                ' Closing an already closed SqlConnection does nothing, so this second Close after
                ' the one in the Try is harmless.
                connT_GRUPPI.Close()
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Returns True only if ConnettiDati read a row whose ID equals vId. For example, Locate(42) on
    ''' an existing row 42 sets CurrentId to 42. Locate(0) or a missing id returns False, with the
    ''' fields cleared and CurrentId 0.
    ''' </summary>
    Friend Function Locate(ByVal vId As Long) As Boolean
        Locate = False
        ConnettiDati(vId)
        If Me.mvarID = vId AndAlso mvarSelezionato Then
            CurrentId = vId
            Locate = True
        Else
            CurrentId = 0
            SvuotaCampi()
            Me.mvarSelezionato = False
            Locate = False
        End If

    End Function

    ''' <summary>
    ''' Inserts the current fields as a new row and returns its ID, or 0 if the insert failed. A Vid
    ''' of 0 takes the ID from xSys.GetNextTicket(0); any other Vid is written as given.
    ''' </summary>
    Friend Function Inserisci(Optional ByVal Vid As Long = 0) As Long
        If Vid = 0 Then
            Vid = xSys.GetNextTicket(0)
        End If
        Dim sql As String = String.Empty
        sql = sql & "INSERT INTO " & mvarTableName.ToString() & " ([ID], [ID_T_SEZIONE], [ORDINE], [DESCRIZIONE], [DESCRIZIONE_ALLEGATO], [ALLEGATO], [ALLEGATO_SINGOLO], [NOTE], [SCADENZA], [PREAVVISO], [FREQUENZA], [LIC_B], [LIC_F], [LIC_P]) "
        sql += " VALUES (@colID, @colID_T_SEZIONE, @colORDINE, @colDESCRIZIONE, @colDESCRIZIONE_ALLEGATO, @colALLEGATO, @colALLEGATO_SINGOLO, @colNOTE, @colSCADENZA, @colPREAVVISO, @colFREQUENZA, @colLIC_B, @colLIC_F, @colLIC_P) "

        Dim cmd As New SqlCommand()

        cmd.Connection = connT_GRUPPI
        cmd.CommandType = CommandType.Text
        cmd.CommandText = sql

        With cmd
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_T_SEZIONE", mvarID_T_SEZIONE)
            .Parameters.AddWithValue("@colORDINE", mvarORDINE)
            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
            .Parameters.AddWithValue("@colDESCRIZIONE_ALLEGATO", mvarDESCRIZIONE_ALLEGATO)
            .Parameters.AddWithValue("@colALLEGATO", mvarALLEGATO)
            .Parameters.AddWithValue("@colALLEGATO_SINGOLO", mvarALLEGATO_SINGOLO)
            .Parameters.AddWithValue("@colNOTE", mvarNOTE)
            .Parameters.AddWithValue("@colSCADENZA", mvarSCADENZA)
            .Parameters.AddWithValue("@colPREAVVISO", mvarPREAVVISO)
            .Parameters.AddWithValue("@colFREQUENZA", mvarFREQUENZA)
            .Parameters.AddWithValue("@colLIC_B", mvarLIC_B)
            .Parameters.AddWithValue("@colLIC_F", mvarLIC_F)
            .Parameters.AddWithValue("@colLIC_P", mvarLIC_P)

            Try
                connT_GRUPPI.Open()
                cmd.ExecuteNonQuery()
                connT_GRUPPI.Close()
                ' mvarID and the return value take the new ID only after a successful insert; on
                ' failure mvarID keeps its old value. SELEZIONATO and CurrentId are not touched.
                mvarID = Vid
                Inserisci = mvarID
            Catch ex As Exception
                MessageBox.Show(ex.Message.ToString, "Error Message")
                ' The error is shown to the user and reaches the caller only through this 0 return
                ' value.
                Inserisci = 0
            Finally
                connT_GRUPPI.Close()
            End Try


        End With
    End Function

    ''' <summary>
    ''' An id of 0 is ignored. Any other id is passed with the table name to
    ''' VariabiliDatabase.EliminaRecord, and then the fields are cleared even if they held a
    ''' different row.
    ''' </summary>
    Public Sub Elimina(ByVal xid As Long)
        CurrentId = xid
        If CurrentId = 0 Then Exit Sub
        VariabiliDatabase.EliminaRecord(mvarTableName, CurrentId)
        SvuotaCampi()
    End Sub

    ''' <summary>
    ''' Finds a row by ID_T_SEZIONE and ORDINE instead of by ID. Success is judged only by the
    ''' loaded ID being above 0, so a matched row whose ID is 0 or negative counts as a miss.
    ''' Example: LocateIndice(5, 2) matching a row with ID 17 sets CurrentId to 17 and returns True.
    ''' </summary>
    Friend Function LocateIndice(ByVal vIdSezione As Long, ByVal vItem As Short) As Boolean
        LocateIndice = False
        ' Clears the fields before querying, so when nothing matches, mvarID stays 0 and the test
        ' below fails.
        ConnettiDatiIndice(vIdSezione, vItem)
        If Me.mvarID > 0 Then
            CurrentId = Me.mvarID
            LocateIndice = True
        Else
            CurrentId = 0
            SvuotaCampi()
            Me.mvarSelezionato = False
            LocateIndice = False
        End If

    End Function

    Public Sub ConnettiDatiIndice(ByVal vIdSezione As Long, ByVal vItem As Short)
        Dim sqlrc As SqlCommand
        Dim reader As SqlDataReader
        ' Both values are numeric and formatted with ToString. If several rows share the pair,
        ' SingleRow yields only the first one returned, and without an ORDER BY the database
        ' decides which row that is.
        sqlrc = New SqlCommand("Select * from " & mvarTableName & " where id_t_sezione=" & vIdSezione.ToString & " and ordine=" & vItem.ToString, connT_GRUPPI)
        SvuotaCampi()
        connT_GRUPPI.Open()
        Try
        ' As in ConnettiDati, the connection was opened outside the Try, so only a failure from
        ' here on is covered by the Finally that closes it.
        reader = sqlrc.ExecuteReader(CommandBehavior.SingleRow)
        Using (reader)
            Try
                ' Column handling matches ConnettiDati: ID is read directly, and every other
                ' column keeps its default when NULL.
                While reader.Read()
                    mvarID = reader.Item("ID")
                    If Not IsDBNull(reader.Item("ID_T_SEZIONE")) Then
                        mvarID_T_SEZIONE = reader.Item("ID_T_SEZIONE")
                    End If
                    If Not IsDBNull(reader.Item("ORDINE")) Then
                        mvarORDINE = reader.Item("ORDINE")
                    End If
                    If Not IsDBNull(reader.Item("DESCRIZIONE")) Then
                        mvarDESCRIZIONE = reader.Item("DESCRIZIONE")
                    End If
                    If Not IsDBNull(reader.Item("DESCRIZIONE_ALLEGATO")) Then
                        mvarDESCRIZIONE_ALLEGATO = reader.Item("DESCRIZIONE_ALLEGATO")
                    End If
                    If Not IsDBNull(reader.Item("ALLEGATO")) Then
                        mvarALLEGATO = reader.Item("ALLEGATO")
                    End If
                    If Not IsDBNull(reader.Item("ALLEGATO_SINGOLO")) Then
                        mvarALLEGATO_SINGOLO = reader.Item("ALLEGATO_SINGOLO")
                    End If
                    If Not IsDBNull(reader.Item("NOTE")) Then
                        mvarNOTE = reader.Item("NOTE")
                    End If
                    If Not IsDBNull(reader.Item("SCADENZA")) Then
                        mvarSCADENZA = reader.Item("SCADENZA")
                    End If
                    If Not IsDBNull(reader.Item("PREAVVISO")) Then
                        mvarPREAVVISO = reader.Item("PREAVVISO")
                    End If
                    If Not IsDBNull(reader.Item("FREQUENZA")) Then
                        mvarFREQUENZA = reader.Item("FREQUENZA")
                    End If
                    If Not IsDBNull(reader.Item("LIC_B")) Then
                        mvarLIC_B = reader.Item("LIC_B")
                    End If
                    If Not IsDBNull(reader.Item("LIC_F")) Then
                        mvarLIC_F = reader.Item("LIC_F")
                    End If
                    If Not IsDBNull(reader.Item("LIC_P")) Then
                        mvarLIC_P = reader.Item("LIC_P")
                    End If
                    ' SELEZIONATO is set here too, though LocateIndice decides success from the ID
                    ' alone.
                    mvarSelezionato = True
                End While
            Catch ex As Exception
                ' A read or conversion error empties the object, so mvarID is 0 and LocateIndice
                ' then returns False.
                SvuotaCampi()
                Me.mvarSelezionato = False
            End Try
        End Using
        Finally
        connT_GRUPPI.Close()
        End Try

    End Sub

End Class
