''' <summary>
''' Holds one row of T_TIPOLOGIA_SEZIONI, an ID and a description, and moves it to and from the
''' database through a SqlConnection owned by the instance. ConnettiDati resets the fields with
''' SvuotaCampi and reads the row by ID, setting SELEZIONATO when one was found. Locate wraps that
''' read and reports whether the requested key was loaded. Registra updates the row named by the
''' current ID, Inserisci adds a new row and adopts its key, and Elimina deletes by key.
''' </summary>
Public Class clsT_TIPOLOGIA_SEZIONI

    '-------------------------------
    '    Variabili private
    '-------------------------------
    Private mvarTableName As String = "T_TIPOLOGIA_SEZIONI"
    Private CurrentId As Long = 0
    ''' <summary>
    ''' Each method opens and closes this shared connection itself, so calls on one instance must
    ''' not overlap.
    ''' </summary>
    Private connT_TIPOLOGIA_SEZIONI As New SqlClient.SqlConnection(FileConfig)


    Private mvarSelezionato As Boolean = False
    'Column Names and local variables
    'local copy
    Private mvarID As Long = 0
    'local copy
    Private mvarDESCRIZIONE As String = ""

    '-------------------------------
    '    Funzioni private
    '-------------------------------

    ''' <summary>
    ''' Legge il record e carica i dati nella classe.
    ''' </summary>
    Public Sub ConnettiDati(ByVal vData As Long)
        ' The key is written into the query text, e.g. vData = 5 gives "Select * from
        ' T_TIPOLOGIA_SEZIONI where id=5"; the reset beforehand leaves defaults when no row
        ' matches.
        Dim cmdT_TIPOLOGIA_SEZIONI As New Data.SqlClient.SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connT_TIPOLOGIA_SEZIONI)
        ' Inizializzo tutte le variabili
        SvuotaCampi()
        ' OK
        ' apro la connessione e eseguo la query
        connT_TIPOLOGIA_SEZIONI.Open()
        Try
        Using ReadT_TIPOLOGIA_SEZIONI As SqlClient.SqlDataReader = cmdT_TIPOLOGIA_SEZIONI.ExecuteReader(CommandBehavior.SingleRow)
            Try
                While ReadT_TIPOLOGIA_SEZIONI.Read()
                    mvarId = ReadT_TIPOLOGIA_SEZIONI("ID")
                    ' A NULL description keeps the empty string from the reset; a read or
                    ' conversion error clears everything and leaves SELEZIONATO False.
                    If Not IsDBNull(ReadT_TIPOLOGIA_SEZIONI("DESCRIZIONE")) Then
                        mvarDescrizione = ReadT_TIPOLOGIA_SEZIONI("DESCRIZIONE")
                    End If

                    mvarSelezionato = True
                End While
            Catch ex As Exception
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        Finally
            connT_TIPOLOGIA_SEZIONI.Close()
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
            mvarID = Value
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

    Public Sub SvuotaCampi()
        mvarId = 0
        mvarDescrizione = ""
        mvarSelezionato = False
    End Sub

    Public Sub Registra()
        Dim sqlT_TIPOLOGIA_SEZIONI As String = String.Empty
        ' Only the description is a parameter; the key comes from mvarID, so this updates whatever
        ' row ID currently names, e.g. "WHERE ID=5".
        sqlT_TIPOLOGIA_SEZIONI &= "UPDATE  " & _
            mvarTableName.ToString & " SET" & _
            " DESCRIZIONE=@colDESCRIZIONE" & _
            " WHERE ID=" & mvarId.ToString
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = connT_TIPOLOGIA_SEZIONI
        cmd.CommandType = CommandType.Text
        cmd.CommandText = sqlT_TIPOLOGIA_SEZIONI

        With cmd
            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
        End With
        Try
            connT_TIPOLOGIA_SEZIONI.Open()
            cmd.ExecuteNonQuery()
            connT_TIPOLOGIA_SEZIONI.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        Finally
            ' Finally closes the connection on both paths; closing an already closed SqlConnection
            ' has no effect, so the Close inside the Try does not conflict with this one.
            connT_TIPOLOGIA_SEZIONI.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Esegue un posizionamento su un record con chiave primaria
    ''' </summary>
    Friend Function Locate(ByVal vId As Long) As Boolean
        ConnettiDati(vId)
        ' Success means the loaded ID equals the requested key; Locate(0) returns True with empty
        ' fields, because the reset ID is 0.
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
        ' A zero key is replaced by xSys.GetNextTicket(0); a non-zero Vid is inserted unchanged.
        If Vid = 0 Then
            Vid = xSys.GetNextTicket(0)
        End If
        Dim sqlT_TIPOLOGIA_SEZIONI As String = String.Empty
        sqlT_TIPOLOGIA_SEZIONI &= "INSERT INTO " & mvarTableName.ToString & " ([ID], [DESCRIZIONE]) "
        sqlT_TIPOLOGIA_SEZIONI &= " VALUES (@colID, @colDESCRIZIONE) "
        Dim cmd As New SqlClient.SqlCommand
        cmd.Connection = connT_TIPOLOGIA_SEZIONI
        cmd.CommandType = CommandType.Text
        cmd.CommandText = sqlT_TIPOLOGIA_SEZIONI

        With cmd
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
        End With
        Try
            connT_TIPOLOGIA_SEZIONI.Open()
            cmd.ExecuteNonQuery()
            connT_TIPOLOGIA_SEZIONI.Close()
            ' The new key is adopted only after the insert succeeds; on failure the error is
            ' shown, 0 is returned and mvarID is left untouched.
            mvarId = Vid
            Return mvarId
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Message")
            Return 0
        Finally
            connT_TIPOLOGIA_SEZIONI.Close()
        End Try
    End Function

    ''' <summary>
    ''' Cancella il record utilizzando la chiave primaria.
    ''' </summary>
    Public Sub Elimina(ByVal xid As Long)
        ' Deletes the given key, not necessarily the loaded row; a zero key is ignored, and the
        ' fields are cleared afterwards.
        CurrentId = xid
        If CurrentId = 0 Then
            Exit Sub
        End If
        EliminaRecord(mvarTableName, CurrentId)
        SvuotaCampi()

    End Sub

End Class
