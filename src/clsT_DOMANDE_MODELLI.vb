' Maps one row of the T_DOMANDE_MODELLI table onto private fields exposed as properties, using one
' SqlConnection per instance built from FileConfig. ConnettiDati fills the fields from the row
' with a given ID, and Locate wraps it to report whether that row was found. Registra writes the
' fields back over the row whose ID is in mvarID, and Inserisci adds them as a new row. Each call
' opens and closes the connection itself. SvuotaCampi resets everything, including SELEZIONATO.
Imports System.Data.SqlClient

Public Class clsT_DOMANDE_MODELLI
    '--------------------------------------------------------------
    'DICHIARAZIONE VARIABILI 
    '--------------------------------------------------------------
    Private mvarTableName As String = "T_DOMANDE_MODELLI"
    Private CurrentId As Long = 0
    ''' <summary>
    ''' Shared by all methods below. Each one opens it, runs one command and closes it, so it is
    ''' closed between calls.
    ''' </summary>
    Private connT_DOMANDE_MODELLI As New SqlConnection(FileConfig)
    ''' <summary>
    ''' Becomes True only after a row has been read into the fields, and backs the read-only
    ''' SELEZIONATO property.
    ''' </summary>
    Private mvarSelezionato As Boolean = False
    Private mvarID As Long = 0
    Private mvarID_DOMANDA As Long = 0
    Private mvarID_MODELLO As String = ""
    Private mvarDESCRIZIONE As String = ""

    Sub New()
    End Sub
    '----------------------------------------------------------------------------------------------------------------------------
    ' Gestione della connessione al DB e caricamento ed aggiornamento ed inserimento dei campi "calcolati" oltre che dei campi 
    '----------------------------------------------------------------------------------------------------------------------------

    Public Sub ConnettiDati(ByVal vData As Long)
        Dim sqlrc As SqlCommand
        Dim reader As SqlDataReader
        ' Looks the row up by primary key. With CommandBehavior.SingleRow at most one row is read,
        ' so the loop runs once for an existing ID and not at all otherwise.
        sqlrc = New SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connT_DOMANDE_MODELLI)
        ' Clearing first means a missing row leaves ID 0 and SELEZIONATO False, which is the state
        ' Locate tests.
        SvuotaCampi()
        ' Open is outside the Try, so a connection failure reaches the caller. An ExecuteReader
        ' failure also propagates, after the Finally closes the connection.
        connT_DOMANDE_MODELLI.Open()
        Try
        reader = sqlrc.ExecuteReader(CommandBehavior.SingleRow)
        Using (reader)
            Try
                While reader.Read()
                    mvarID = reader.Item("ID")
                    ' A NULL column keeps its SvuotaCampi default (0 or an empty string). ID is
                    ' read without this check.
                    If Not IsDBNull(reader.Item("ID_DOMANDA")) Then
                        mvarID_DOMANDA = reader.Item("ID_DOMANDA")
                    End If
                    If Not IsDBNull(reader.Item("ID_MODELLO")) Then
                        mvarID_MODELLO = reader.Item("ID_MODELLO")
                    End If
                    If Not IsDBNull(reader.Item("DESCRIZIONE")) Then
                        mvarDESCRIZIONE = reader.Item("DESCRIZIONE")
                    End If
                    mvarSelezionato = True
                End While
            Catch ex As Exception
                ' A read or conversion error leaves the object empty and unselected, and the
                ' caller is not told.
                SvuotaCampi()
                Me.mvarSelezionato = False
            End Try
        End Using
        Finally
            connT_DOMANDE_MODELLI.Close()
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

    Public Property [ID_DOMANDA]() As Long
        Get
            [ID_DOMANDA] = mvarID_DOMANDA
        End Get
        Set(ByVal Value As Long)
            mvarID_DOMANDA = Value
        End Set
    End Property

    Public Property [ID_MODELLO]() As string
        Get
            [ID_MODELLO] = mvarID_MODELLO
        End Get
        Set(ByVal Value As String)
            mvarID_MODELLO = Value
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

    Public Sub SvuotaCampi()
        mvarID = 0
        mvarID_DOMANDA = 0
        mvarID_MODELLO = ""
        mvarDESCRIZIONE = ""
        mvarSelezionato = False
    End Sub

    ''' <summary>
    ''' Overwrites ID_DOMANDA, ID_MODELLO and DESCRIZIONE on the row whose ID equals mvarID; with
    ''' mvarID 15 the statement ends "WHERE ID=15". If no row has that ID, nothing is updated and no
    ''' error is raised.
    ''' </summary>
    Public Sub Registra()
        Dim sql As String = String.Empty
        sql = sql & "UPDATE  " & mvarTableName.ToString() & " SET "
        sql = sql & "ID_DOMANDA=@colID_DOMANDA, "
        sql = sql & "ID_MODELLO=@colID_MODELLO, "
        sql = sql & "DESCRIZIONE=@colDESCRIZIONE "
        sql = sql & " WHERE "
        sql = sql & "ID=" & mvarID.ToString()

        Dim cmd As New SqlCommand()

        cmd.Connection = connT_DOMANDE_MODELLI
        cmd.CommandType = CommandType.Text
        cmd.CommandText = sql

        With cmd
            .Parameters.AddWithValue("@colID_DOMANDA", mvarID_DOMANDA)
            .Parameters.AddWithValue("@colID_MODELLO", mvarID_MODELLO)
            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)

            Try
                connT_DOMANDE_MODELLI.Open()
                cmd.ExecuteNonQuery()
                connT_DOMANDE_MODELLI.Close()
            Catch ex As Exception
                ' The error is shown in a message box and not rethrown, so the caller cannot tell
                ' whether the save happened.
                MessageBox.Show(ex.Message.ToString, "Error Messag")
            Finally
                connT_DOMANDE_MODELLI.Close()
            End Try
        End With
    End Sub

    ''' <summary>
    ''' For example, Locate(42) on an existing row 42 sets CurrentId to 42 and returns True. A
    ''' missing id returns False, with the fields cleared and CurrentId 0.
    ''' </summary>
    Friend Function Locate(ByVal vId As Long) As Boolean
        Locate = False
        ConnettiDati(vId)
        ' Success is decided by a row being loaded with an ID matching the requested one.
        If Me.mvarSelezionato AndAlso Me.mvarID = vId Then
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
    ''' Returns the new row's ID, or 0 if the insert failed. A Vid of 0 takes the ID from
    ''' xSys.GetNextTicket(0); any other Vid is used as given.
    ''' </summary>
    Friend Function Inserisci(Optional ByVal Vid As Long = 0) As Long
        If Vid = 0 Then
            Vid = xSys.GetNextTicket(0)
        End If
        Dim sql As String = String.Empty
        sql = sql & "INSERT INTO " & mvarTableName.ToString() & " ([ID], [ID_DOMANDA], [ID_MODELLO], [DESCRIZIONE]) "
        sql += " VALUES (@colID, @colID_DOMANDA, @colID_MODELLO, @colDESCRIZIONE) "

        Dim cmd As New SqlCommand()

        cmd.Connection = connT_DOMANDE_MODELLI
        cmd.CommandType = CommandType.Text
        cmd.CommandText = sql

        With cmd
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_DOMANDA", mvarID_DOMANDA)
            .Parameters.AddWithValue("@colID_MODELLO", mvarID_MODELLO)
            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)

            Try
                connT_DOMANDE_MODELLI.Open()
                cmd.ExecuteNonQuery()
                connT_DOMANDE_MODELLI.Close()
                ' mvarID changes only after a successful insert. SELEZIONATO and CurrentId are
                ' left untouched.
                mvarID = Vid
                Inserisci = mvarID
            Catch ex As Exception
                MessageBox.Show(ex.Message.ToString, "Error Message")
                Inserisci = 0
            Finally
                connT_DOMANDE_MODELLI.Close()
            End Try


        End With
    End Function

    ''' <summary>
    ''' An id of 0 is ignored. Otherwise the table name and id go to
    ''' VariabiliDatabase.EliminaRecord, and then the fields are cleared whichever row they held.
    ''' </summary>
    Public Sub Elimina(ByVal xid As Long)
        CurrentId = xid
        If CurrentId = 0 Then Exit Sub
        VariabiliDatabase.EliminaRecord(mvarTableName, CurrentId)
        SvuotaCampi()
    End Sub

End Class
