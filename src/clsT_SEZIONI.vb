''' <summary>
''' Holds one row of the T_SEZIONI table in private fields and moves it to and from the database
''' through a single SqlConnection owned by the instance. ConnettiDati and ConnettiDatiIndice reset
''' the fields with SvuotaCampi, then read a row either by ID or by version and order, and set
''' SELEZIONATO when a row was read. Locate and LocateIndice wrap those two reads and report whether
''' they succeeded. The public properties expose the loaded values for editing; Registra writes them
''' back with an UPDATE keyed on the current ID, and Inserisci writes them as a new row. Each
''' database method opens and closes the shared connection itself, so calls on one instance must not
''' overlap.
''' </summary>
Public Class clsT_SEZIONI

    '-------------------------------
    '    Variabili private
    '-------------------------------
    Private mvarTableName As String = "T_SEZIONI"
    Private CurrentId As Long = 0
    ''' <summary>
    ''' Every method of the instance shares this connection, opening it just before its command and
    ''' closing it afterwards; opening it while it is already open would throw.
    ''' </summary>
    Private connT_SEZIONI As New SqlClient.SqlConnection(FileConfig)


    ''' <summary>
    ''' True only after a row has actually been read; SvuotaCampi and any read error set it back to
    ''' False, so callers can tell a found record from one left at defaults.
    ''' </summary>
    Private mvarSelezionato As Boolean = False
    'Column Names and local variables
    'local copy
    Private mvarID As Long = 0
    'local copy
    Private mvarID_T_VERSIONE As Long = 0
    'local copy
    Private mvarORDINE As Short = 0
    'local copy
    Private mvarDESCRIZIONE As String = ""
    ''' <summary>
    ''' These defaults match the values SvuotaCampi sets, so a NULL column read from the table
    ''' leaves the same value a fresh instance has.
    ''' </summary>
    Private mvarLIC_B As Boolean = False
    Private mvarLIC_F As Boolean = False
    Private mvarLIC_P As Boolean = False
    Private mvarID_TIPOLOGIA As Long = 0

    '-------------------------------
    '    Funzioni private
    '-------------------------------

    ''' <summary>
    ''' Legge il record e carica i dati nella classe.
    ''' </summary>
    Public Sub ConnettiDati(ByVal vData As Long)
        ' The Long key is written into the query text, e.g. vData = 42 gives "Select * from
        ' T_SEZIONI where id=42"; the fields are reset first, so a missing row leaves all defaults
        ' and SELEZIONATO False.
        Dim cmdT_SEZIONI As New Data.SqlClient.SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connT_SEZIONI)
        ' Inizializzo tutte le variabili
        SvuotaCampi()
        ' OK
        ' apro la connessione e eseguo la query
        connT_SEZIONI.Open()
        ' Open sits outside this Try, so a failed Open propagates to the caller; once the
        ' connection is open, the Finally closes it even if ExecuteReader throws.
        Try
        ' SingleRow asks for at most one row, so the loop body normally runs once or not at all.
        Using ReadT_SEZIONI As SqlClient.SqlDataReader = cmdT_SEZIONI.ExecuteReader(CommandBehavior.SingleRow)
            Try
                While ReadT_SEZIONI.Read()
                    ' ID is read without a NULL check and relies on the key column; the other
                    ' columns are guarded so that NULLs keep the reset defaults, and each Object
                    ' value is converted implicitly to the field's type.
                    mvarId = ReadT_SEZIONI("ID")
                    If Not IsDBNull(ReadT_SEZIONI("ID_T_VERSIONE")) Then
                        mvarId_t_versione = ReadT_SEZIONI("ID_T_VERSIONE")
                    End If
                    If Not IsDBNull(ReadT_SEZIONI("ORDINE")) Then
                        mvarOrdine = ReadT_SEZIONI("ORDINE")
                    End If
                    If Not IsDBNull(ReadT_SEZIONI("DESCRIZIONE")) Then
                        mvarDescrizione = ReadT_SEZIONI("DESCRIZIONE")
                    End If
                    If Not IsDBNull(ReadT_SEZIONI("LIC_B")) Then
                        mvarLic_b = ReadT_SEZIONI("LIC_B")
                    End If
                    If Not IsDBNull(ReadT_SEZIONI("LIC_F")) Then
                        mvarLic_f = ReadT_SEZIONI("LIC_F")
                    End If
                    If Not IsDBNull(ReadT_SEZIONI("LIC_P")) Then
                        mvarLic_p = ReadT_SEZIONI("LIC_P")
                    End If
                    If Not IsDBNull(ReadT_SEZIONI("ID_TIPOLOGIA")) Then
                        mvarId_tipologia = ReadT_SEZIONI("ID_TIPOLOGIA")
                    End If

                    mvarSelezionato = True
                End While
            Catch ex As Exception
                ' Any read or conversion error discards the partly loaded values and is swallowed,
                ' so the caller sees only SELEZIONATO False.
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        Finally
            connT_SEZIONI.Close()
        End Try
    End Sub

    '-------------------------------
    '    Proprietà
    '-------------------------------
    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            Return mvarSelezionato
        End Get
    End Property


    ' COLONNE

    Public Property ID() As Long
        Get
            ID = mvarID
        End Get
        Set(ByVal Value As Long)
            ' Changing ID changes which row Registra will update, because its WHERE clause uses
            ' this field.
            mvarID = Value
        End Set
    End Property

    Public Property ID_T_VERSIONE() As Long
        Get
            ID_T_VERSIONE = mvarID_T_VERSIONE
        End Get
        Set(ByVal Value As Long)
            mvarID_T_VERSIONE = Value
        End Set
    End Property

    Public Property ORDINE() As Short
        Get
            ORDINE = mvarORDINE
        End Get
        Set(ByVal Value As Short)
            mvarORDINE = Value
        End Set
    End Property

    Public Property DESCRIZIONE() As String
        Get
            DESCRIZIONE = mvarDESCRIZIONE
        End Get
        Set(ByVal Value As String)
            mvarDESCRIZIONE = Value
        End Set
    End Property

    Public Property LIC_B() As Boolean
        Get
            LIC_B = mvarLIC_B
        End Get
        Set(ByVal Value As Boolean)
            mvarLIC_B = Value
        End Set
    End Property

    Public Property LIC_F() As Boolean
        Get
            LIC_F = mvarLIC_F
        End Get
        Set(ByVal Value As Boolean)
            mvarLIC_F = Value
        End Set
    End Property

    Public Property LIC_P() As Boolean
        Get
            LIC_P = mvarLIC_P
        End Get
        Set(ByVal Value As Boolean)
            mvarLIC_P = Value
        End Set
    End Property

    Public Property ID_TIPOLOGIA() As Long
        Get
            ID_TIPOLOGIA = mvarID_TIPOLOGIA
        End Get
        Set(ByVal Value As Long)
            mvarID_TIPOLOGIA = Value
        End Set
    End Property

    ''' <summary>
    ''' Puts every field back to its declared default and clears SELEZIONATO; it is called before
    ''' each load and after a failed lookup or a delete.
    ''' </summary>
    Public Sub SvuotaCampi()
        mvarId = 0
        mvarId_t_versione = 0
        mvarOrdine = 0
        mvarDescrizione = ""
        mvarLic_b = False
        mvarLic_f = False
        mvarLic_p = False
        mvarId_tipologia = 0
        mvarSelezionato = False
    End Sub

    Public Sub Registra()
        Dim sqlT_SEZIONI As String = String.Empty
        ' Only the column values are parameters; the key is concatenated, e.g. mvarID = 42 ends
        ' the text with "WHERE ID=42", and with mvarID = 0 the update targets ID 0.
        sqlT_SEZIONI &= "UPDATE  " & _
            mvarTableName.ToString & " SET" & _
            " ID_T_VERSIONE=@colID_T_VERSIONE, ORDINE=@colORDINE, DESCRIZIONE=@colDESCRIZIONE, LIC_B=@colLIC_B, LIC_F=@colLIC_F" & _
            ", LIC_P=@colLIC_P, ID_TIPOLOGIA=@colID_TIPOLOGIA" & _
            " WHERE ID=" & mvarId.ToString
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = connT_SEZIONI
        cmd.CommandType = CommandType.Text
        cmd.CommandText = sqlT_SEZIONI

        With cmd
            .Parameters.AddWithValue("@colID_T_VERSIONE", mvarID_T_VERSIONE)
            .Parameters.AddWithValue("@colORDINE", mvarORDINE)
            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
            .Parameters.AddWithValue("@colLIC_B", mvarLIC_B)
            .Parameters.AddWithValue("@colLIC_F", mvarLIC_F)
            .Parameters.AddWithValue("@colLIC_P", mvarLIC_P)
            .Parameters.AddWithValue("@colID_TIPOLOGIA", mvarID_TIPOLOGIA)
        End With
        ' Errors are shown in a message box and not rethrown, so the caller gets no signal that
        ' the update failed; the connection is closed on both paths.
        Try
            connT_SEZIONI.Open()
            cmd.ExecuteNonQuery()
            connT_SEZIONI.Close()
        Catch ex As Exception
            connT_SEZIONI.Close()
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        End Try
    End Sub

    ''' <summary>
    ''' Esegue un posizionamento su un record con chiave primaria
    ''' </summary>
    Friend Function Locate(ByVal vId As Long) As Boolean
        ' Success means the loaded ID equals the requested one; with vId = 0 the reset value 0
        ' also matches, so the method returns True while SELEZIONATO stays False.
        ConnettiDati(vId)
        If mvarId = vId Then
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
    ''' Inserisce un nuovo record e restituisce la chiave primaria inserita.
    ''' </summary>
    Friend Function Inserisci(Optional ByVal Vid As Long = 0) As Long
        ' A zero key means the caller wants a generated one, taken from xSys.GetNextTicket(0); a
        ' non-zero Vid is inserted as given.
        If Vid = 0 Then
            Vid = xSys.GetNextTicket(0)
        End If
        Dim sqlT_SEZIONI As String = String.Empty
        ' Unlike in Registra, every column here, ID included, is passed as a parameter.
        sqlT_SEZIONI &= "INSERT INTO " & mvarTableName.ToString & " ([ID], [ID_T_VERSIONE], [ORDINE], [DESCRIZIONE], [LIC_B], [LIC_F], [LIC_P], [ID_TIPOLOGIA]) "
        sqlT_SEZIONI &= " VALUES (@colID, @colID_T_VERSIONE, @colORDINE, @colDESCRIZIONE, @colLIC_B, @colLIC_F, @colLIC_P, @colID_TIPOLOGIA) "
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = connT_SEZIONI
        cmd.CommandType = CommandType.Text
        cmd.CommandText = sqlT_SEZIONI

        With cmd
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_T_VERSIONE", mvarID_T_VERSIONE)
            .Parameters.AddWithValue("@colORDINE", mvarORDINE)
            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
            .Parameters.AddWithValue("@colLIC_B", mvarLIC_B)
            .Parameters.AddWithValue("@colLIC_F", mvarLIC_F)
            .Parameters.AddWithValue("@colLIC_P", mvarLIC_P)
            .Parameters.AddWithValue("@colID_TIPOLOGIA", mvarID_TIPOLOGIA)
        End With
        Try
            connT_SEZIONI.Open()
            cmd.ExecuteNonQuery()
            connT_SEZIONI.Close()
            ' mvarID is updated only after the insert succeeds, so a later Registra targets the
            ' new row; on failure the method returns 0 and mvarID keeps its old value.
            mvarId = Vid
            Return mvarId
        Catch ex As Exception
            connT_SEZIONI.Close()
            MessageBox.Show(ex.Message.ToString, "Error Message")
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Cancella il record utilizzando la chiave primaria.
    ''' </summary>
    Public Sub Elimina(ByVal xid As Long)
        ' The given key is deleted regardless of which row is loaded; a zero key does nothing, and
        ' after deletion the fields are reset.
        CurrentId = xid
        If CurrentId = 0 Then
            Exit Sub
        End If
        EliminaRecord(mvarTableName, CurrentId)
        SvuotaCampi()

    End Sub

    ''' <summary>
    ''' Esegue un posizionamento su un record usando la chiave primaria dell'indice.
    ''' </summary>
    Friend Function LocateIndice(ByVal vIdSezione As Long, ByVal vItem As Short) As Boolean
        ' The first argument is passed as the version filter; success here means any row with an
        ' ID above 0 was found, not a match against a requested key.
        ConnettiDatiIndice(vIdSezione, vItem)
        If mvarId > 0 Then
            CurrentId = mvarId
            Return True
        Else
            CurrentId = 0
            SvuotaCampi()
            mvarSelezionato = False
            Return False
        End If
    End Function

    ''' <summary>
    ''' Legge il record e carica i dati nella classe.
    ''' </summary>
    Public Sub ConnettiDatiIndice(ByVal vIdVersione As Long, ByVal vItem As Short)
        ' Filters by version and order, e.g. (7, 3) gives "where id_t_versione=7 and ordine=3"; if
        ' several rows match, SingleRow keeps only the first one the server returns.
        Dim cmdT_SEZIONI As New Data.SqlClient.SqlCommand("Select * from " & mvarTableName & " where id_t_versione=" & vIdVersione.ToString & " and ordine=" & vItem.ToString, connT_SEZIONI)
        ' Inizializzo tutte le variabili
        SvuotaCampi()
        ' OK
        ' apro la connessione e eseguo la query
        connT_SEZIONI.Open()
        Using ReadT_SEZIONI As SqlClient.SqlDataReader = cmdT_SEZIONI.ExecuteReader(CommandBehavior.SingleRow)
            Try
                ' Columns are handled as in ConnettiDati: NULL columns keep their defaults, and
                ' any read error resets all fields.
                While ReadT_SEZIONI.Read()
                    mvarId = ReadT_SEZIONI("ID")
                    If Not IsDBNull(ReadT_SEZIONI("ID_T_VERSIONE")) Then
                        mvarId_t_versione = ReadT_SEZIONI("ID_T_VERSIONE")
                    End If
                    If Not IsDBNull(ReadT_SEZIONI("ORDINE")) Then
                        mvarOrdine = ReadT_SEZIONI("ORDINE")
                    End If
                    If Not IsDBNull(ReadT_SEZIONI("DESCRIZIONE")) Then
                        mvarDescrizione = ReadT_SEZIONI("DESCRIZIONE")
                    End If
                    If Not IsDBNull(ReadT_SEZIONI("LIC_B")) Then
                        mvarLic_b = ReadT_SEZIONI("LIC_B")
                    End If
                    If Not IsDBNull(ReadT_SEZIONI("LIC_F")) Then
                        mvarLic_f = ReadT_SEZIONI("LIC_F")
                    End If
                    If Not IsDBNull(ReadT_SEZIONI("LIC_P")) Then
                        mvarLic_p = ReadT_SEZIONI("LIC_P")
                    End If
                    If Not IsDBNull(ReadT_SEZIONI("ID_TIPOLOGIA")) Then
                        mvarId_tipologia = ReadT_SEZIONI("ID_TIPOLOGIA")
                    End If

                    mvarSelezionato = True
                End While
            Catch ex As Exception
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        connT_SEZIONI.Close()
    End Sub

End Class
