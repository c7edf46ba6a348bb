' Maps one row of the TD_INTERVENTI table onto private fields, exposed as read/write properties,
' and moves that row to and from SQL Server through a SqlConnection owned by the instance.
' ConnettiDati or Locate fill the fields from the row with a given ID. Callers then change
' properties and persist them with Registra, which updates the row whose ID is the current ID, or
' Inserisci, which inserts under a given or newly obtained ID. SvuotaCampi resets every field to
' its default, and those defaults are also what NULL columns leave behind on load. Each database
' call opens the connection and closes it again before returning, so nothing is held open between
' calls.
Imports System.Data.SqlClient

Public Class clsTD_INTERVENTI
    'Nome della Tabella
    Private mvarTableName As String = "TD_INTERVENTI"
    ''' <summary>
    ''' Last ID recorded by Locate (the ID on a hit, 0 on a miss) or by Elimina; loading through
    ''' ConnettiDati alone or inserting leaves it unchanged.
    ''' </summary>
    Private CurrentId As Long = 0

    'Connessione al database
    Dim connTD_INTERVENTI As New SqlConnection(FileConfig)

    ''' <summary>
    ''' True only after ConnettiDati has copied a row; SvuotaCampi sets it back to False, so it
    ''' tells a real load apart from fields that merely hold their defaults.
    ''' </summary>
    Private mvarSelezionato As Boolean = False

    ''' <summary>
    ''' Key of the loaded row and the row targeted by the WHERE clause in Registra; 0 means nothing
    ''' has been loaded or inserted yet.
    ''' </summary>
    Private mvarID As Long = 0
    Private mvarID_DOMANDA As Long = 0
    Private mvarID_AZIENDA As Long = 0
    Private mvarID_PROFESSIONISTA As Long = 0
    ''' <summary>
    ''' 1/1/1900 is the value that stands for no date here: it is the start value, the value
    ''' SvuotaCampi restores, and what remains when the DATA column is NULL.
    ''' </summary>
    Private mvarDATA As Date = #1/1/1900#
    Private mvarDATA_COMPLETAMENTO As Date = #1/1/1900#
    Private mvarCOMPLETATO As Boolean = False
    Private mvarINVIATO_A_CLIENTE As Boolean = False
    Private mvarDURATA As Single = 0
    Private mvarFATTURA_CLIENTE As Boolean = False
    Private mvarFATTURA_PROFESSIONISTA As Boolean = False
    Private mvarCHIUSO As Boolean = False
    Private mvarNOTE As String = ""


    ''' <summary>
    ''' Replaces the current fields with the row whose id equals vData. The fields are cleared
    ''' first, so a missing row or a NULL column leaves defaults, and SELEZIONATO ends up True only
    ''' if a row was read. The connection is opened before the outer Try, so a failure to open
    ''' reaches the caller with the fields already cleared; once it is open, the Finally closes it,
    ''' including when ExecuteReader itself throws.
    ''' </summary>
    Public Sub ConnettiDati(ByVal vData As Long)
        Dim cmd As New SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connTD_INTERVENTI)
        SvuotaCampi()

        connTD_INTERVENTI.Open()
        Try
        ' SingleRow asks the provider for at most one row, so the loop body is expected to run no
        ' more than once.
        Using Reader As SqlDataReader = cmd.ExecuteReader(CommandBehavior.SingleRow)
            Try
                Do While Reader.Read
                    ' ID is read without a NULL test; every other column is copied only when it is
                    ' not NULL, otherwise the SvuotaCampi default stays.
                    mvarID = Reader("ID")
                    If Not IsDBNull(Reader("ID_DOMANDA")) Then mvarID_DOMANDA = Reader("ID_DOMANDA")
                    If Not IsDBNull(Reader("ID_AZIENDA")) Then mvarID_AZIENDA = Reader("ID_AZIENDA")
                    If Not IsDBNull(Reader("ID_PROFESSIONISTA")) Then mvarID_PROFESSIONISTA = Reader("ID_PROFESSIONISTA")
                    If Not IsDBNull(Reader("DATA")) Then mvarDATA = Reader("DATA")
                    If Not IsDBNull(Reader("DATA_COMPLETAMENTO")) Then mvarDATA_COMPLETAMENTO = Reader("DATA_COMPLETAMENTO")
                    If Not IsDBNull(Reader("COMPLETATO")) Then mvarCOMPLETATO = Reader("COMPLETATO")
                    If Not IsDBNull(Reader("INVIATO_A_CLIENTE")) Then mvarINVIATO_A_CLIENTE = Reader("INVIATO_A_CLIENTE")
                    If Not IsDBNull(Reader("DURATA")) Then mvarDURATA = Reader("DURATA")
                    If Not IsDBNull(Reader("FATTURA_CLIENTE")) Then mvarFATTURA_CLIENTE = Reader("FATTURA_CLIENTE")
                    If Not IsDBNull(Reader("FATTURA_PROFESSIONISTA")) Then mvarFATTURA_PROFESSIONISTA = Reader("FATTURA_PROFESSIONISTA")
                    If Not IsDBNull(Reader("CHIUSO")) Then mvarCHIUSO = Reader("CHIUSO")
                    If Not IsDBNull(Reader("NOTE")) Then mvarNOTE = Reader("NOTE")

                    mvarSelezionato = True

                Loop
            Catch ex As Exception
                ' Any exception while copying discards the fields already copied, so the object
                ' never keeps a half-loaded row; the exception is not passed to the caller.
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        Finally
        connTD_INTERVENTI.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Read-only: only ConnettiDati and SvuotaCampi change it.
    ''' </summary>
    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            Return mvarSelezionato
        End Get
    End Property


    ''' <summary>
    ''' Assigning ID without loading makes Registra write to the row with that key instead.
    ''' </summary>
    Public Property ID() As Long
        Get
            ID = mvarID
        End Get
        Set(ByVal Value As Long)
            mvarID = Value
        End Set
    End Property

    Public Property ID_DOMANDA() As Long
        Get
            ID_DOMANDA = mvarID_DOMANDA
        End Get
        Set(ByVal Value As Long)
            mvarID_DOMANDA = Value
        End Set
    End Property

    Public Property ID_AZIENDA() As Long
        Get
            ID_AZIENDA = mvarID_AZIENDA
        End Get
        Set(ByVal Value As Long)
            mvarID_AZIENDA = Value
        End Set
    End Property

    Public Property ID_PROFESSIONISTA() As Long
        Get
            ID_PROFESSIONISTA = mvarID_PROFESSIONISTA
        End Get
        Set(ByVal Value As Long)
            mvarID_PROFESSIONISTA = Value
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

    Public Property DATA_COMPLETAMENTO() As Date
        Get
            DATA_COMPLETAMENTO = mvarDATA_COMPLETAMENTO
        End Get
        Set(ByVal Value As Date)
            mvarDATA_COMPLETAMENTO = Value
        End Set
    End Property

    Public Property COMPLETATO() As Boolean
        Get
            COMPLETATO = mvarCOMPLETATO
        End Get
        Set(ByVal Value As Boolean)
            mvarCOMPLETATO = Value
        End Set
    End Property

    Public Property INVIATO_A_CLIENTE() As Boolean
        Get
            INVIATO_A_CLIENTE = mvarINVIATO_A_CLIENTE
        End Get
        Set(ByVal Value As Boolean)
            mvarINVIATO_A_CLIENTE = Value
        End Set
    End Property

    Public Property DURATA() As Single
        Get
            DURATA = mvarDURATA
        End Get
        Set(ByVal Value As Single)
            mvarDURATA = Value
        End Set
    End Property

    Public Property FATTURA_CLIENTE() As Boolean
        Get
            FATTURA_CLIENTE = mvarFATTURA_CLIENTE
        End Get
        Set(ByVal Value As Boolean)
            mvarFATTURA_CLIENTE = Value
        End Set
    End Property

    Public Property FATTURA_PROFESSIONISTA() As Boolean
        Get
            FATTURA_PROFESSIONISTA = mvarFATTURA_PROFESSIONISTA
        End Get
        Set(ByVal Value As Boolean)
            mvarFATTURA_PROFESSIONISTA = Value
        End Set
    End Property

    Public Property CHIUSO() As Boolean
        Get
            CHIUSO = mvarCHIUSO
        End Get
        Set(ByVal Value As Boolean)
            mvarCHIUSO = Value
        End Set
    End Property

    Public Property NOTE() As String
        Get
            NOTE = mvarNOTE
        End Get
        Set(ByVal Value As String)
            mvarNOTE = Value
        End Set
    End Property

    ''' <summary>
    ''' Restores every field to its declared default and clears SELEZIONATO; ConnettiDati relies on
    ''' this so that absent rows and NULL columns read as defaults. CurrentId is not touched.
    ''' </summary>
    Public Sub SvuotaCampi()
        mvarID = 0
        mvarID_DOMANDA = 0
        mvarID_AZIENDA = 0
        mvarID_PROFESSIONISTA = 0
        mvarDATA = #1/1/1900#
        mvarDATA_COMPLETAMENTO = #1/1/1900#
        mvarCOMPLETATO = False
        mvarINVIATO_A_CLIENTE = False
        mvarDURATA = 0
        mvarFATTURA_CLIENTE = False
        mvarFATTURA_PROFESSIONISTA = False
        mvarCHIUSO = False
        mvarNOTE = ""
        mvarSelezionato = False
    End Sub

    ''' <summary>
    ''' Writes every non-key field to the row whose ID equals the current ID. Values travel as
    ''' parameters, while the table name and ID are joined into the text. When no row has that ID
    ''' the UPDATE changes nothing, and since the affected-row count is ignored the caller gets no
    ''' sign of it. Any exception is shown in a message box and swallowed, so the method returns
    ''' normally either way.
    ''' </summary>
    Public Sub Registra()
        Dim data_sql As String = String.Empty
        data_sql += "UPDATE  " & mvarTableName.ToString & " SET ID_DOMANDA=@colID_DOMANDA, " &
                                                                "ID_AZIENDA=@colID_AZIENDA, " &
                                                                "ID_PROFESSIONISTA=@colID_PROFESSIONISTA, " &
                                                                "DATA=@colDATA, " &
                                                                "DATA_COMPLETAMENTO=@colDATA_COMPLETAMENTO, " &
                                                                "COMPLETATO=@colCOMPLETATO, " &
                                                                "INVIATO_A_CLIENTE=@colINVIATO_A_CLIENTE, " &
                                                                "DURATA=@colDURATA, " &
                                                                "FATTURA_CLIENTE=@colFATTURA_CLIENTE, " &
                                                                "FATTURA_PROFESSIONISTA=@colFATTURA_PROFESSIONISTA, " &
                                                                "CHIUSO=@colCHIUSO, " &
                                                                "NOTE=@colNOTE WHERE ID=" & mvarID.ToString

        Dim cmd_SQL As New SqlCommand()
        cmd_SQL.Connection = connTD_INTERVENTI
        cmd_SQL.CommandType = CommandType.Text
        cmd_SQL.CommandText = data_sql
        With cmd_SQL
            .Parameters.AddWithValue("@colID_DOMANDA", mvarID_DOMANDA)
            .Parameters.AddWithValue("@colID_AZIENDA", mvarID_AZIENDA)
            .Parameters.AddWithValue("@colID_PROFESSIONISTA", mvarID_PROFESSIONISTA)
            .Parameters.AddWithValue("@colDATA", mvarDATA)
            .Parameters.AddWithValue("@colDATA_COMPLETAMENTO", mvarDATA_COMPLETAMENTO)
            .Parameters.AddWithValue("@colCOMPLETATO", mvarCOMPLETATO)
            .Parameters.AddWithValue("@colINVIATO_A_CLIENTE", mvarINVIATO_A_CLIENTE)
            .Parameters.AddWithValue("@colDURATA", mvarDURATA)
            .Parameters.AddWithValue("@colFATTURA_CLIENTE", mvarFATTURA_CLIENTE)
            .Parameters.AddWithValue("@colFATTURA_PROFESSIONISTA", mvarFATTURA_PROFESSIONISTA)
            .Parameters.AddWithValue("@colCHIUSO", mvarCHIUSO)
            .Parameters.AddWithValue("@colNOTE", mvarNOTE)
        End With

        Try
            connTD_INTERVENTI.Open()
            cmd_SQL.ExecuteNonQuery()
            connTD_INTERVENTI.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        Finally
            ' Close runs here as well as in the Try; closing an SqlConnection that is already
            ' closed has no effect.
            connTD_INTERVENTI.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the row with vId and reports whether the loaded key matches it. After a miss
    ''' ConnettiDati has left mvarID at 0, so for vId = 5 with no such row the test 0 = 5 fails,
    ''' CurrentId becomes 0, the fields are cleared and False is returned. For vId = 0 the test 0 =
    ''' 0 succeeds even when no row was read, so SELEZIONATO is the check that tells the cases apart
    ''' there.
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
    ''' Inserts the current field values as a new row and returns its ID, or 0 when the insert
    ''' fails. Vid = 0 makes the key come from xSys.GetNextTicket(0); any other value is used as the
    ''' key as given.
    ''' </summary>
    Friend Function Inserisci(Optional ByVal Vid As Long = 0) As Long
        If Vid = 0 Then
            ' Ottiene il nuovo ticket
            Vid = xSys.GetNextTicket(0)
        End If

        Dim data_sql As String = String.Empty
        data_sql += "INSERT INTO " & mvarTableName.ToString & " ([ID], [ID_DOMANDA], [ID_AZIENDA], [ID_PROFESSIONISTA], [DATA], [DATA_COMPLETAMENTO], [COMPLETATO], " &
                                                                   "[INVIATO_A_CLIENTE], [DURATA], [FATTURA_CLIENTE], [FATTURA_PROFESSIONISTA], [CHIUSO], [NOTE]) "
        data_sql += " VALUES (@colID, @colID_DOMANDA, @colID_AZIENDA, @colID_PROFESSIONISTA, @colDATA, @colDATA_COMPLETAMENTO, @colCOMPLETATO, " &
                           "@colINVIATO_A_CLIENTE, @colDURATA, @colFATTURA_CLIENTE, @colFATTURA_PROFESSIONISTA, @colCHIUSO, @colNOTE) "

        Dim cmd_SQL As New SqlCommand()
        cmd_SQL.Connection = connTD_INTERVENTI
        cmd_SQL.CommandType = CommandType.Text
        cmd_SQL.CommandText = data_sql
        With cmd_SQL
            ' The key is the Vid parameter, not mvarID, so whatever ID the object held before is
            ' ignored by the insert.
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_DOMANDA", mvarID_DOMANDA)
            .Parameters.AddWithValue("@colID_AZIENDA", mvarID_AZIENDA)
            .Parameters.AddWithValue("@colID_PROFESSIONISTA", mvarID_PROFESSIONISTA)
            .Parameters.AddWithValue("@colDATA", mvarDATA)
            .Parameters.AddWithValue("@colDATA_COMPLETAMENTO", mvarDATA_COMPLETAMENTO)
            .Parameters.AddWithValue("@colCOMPLETATO", mvarCOMPLETATO)
            .Parameters.AddWithValue("@colINVIATO_A_CLIENTE", mvarINVIATO_A_CLIENTE)
            .Parameters.AddWithValue("@colDURATA", mvarDURATA)
            .Parameters.AddWithValue("@colFATTURA_CLIENTE", mvarFATTURA_CLIENTE)
            .Parameters.AddWithValue("@colFATTURA_PROFESSIONISTA", mvarFATTURA_PROFESSIONISTA)
            .Parameters.AddWithValue("@colCHIUSO", mvarCHIUSO)
            .Parameters.AddWithValue("@colNOTE", mvarNOTE)
        End With

        Try
            connTD_INTERVENTI.Open()
            cmd_SQL.ExecuteNonQuery()
            connTD_INTERVENTI.Close()
            ' mvarID changes only after ExecuteNonQuery succeeds, so after a failed insert the
            ' object still points at its previous row; SELEZIONATO and CurrentId are not changed
            ' here in either case.
            mvarID = Vid
            Return mvarID
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Message")
            ' The error has already been shown to the user and is not rethrown, so callers must
            ' check the result for 0.
            Return 0
        Finally
            connTD_INTERVENTI.Close()
        End Try
    End Function
    ''' <summary>
    ''' Deletes the row with key xid through EliminaRecord, passing this table's name, then clears
    ''' the fields whatever row they held. With xid = 0 nothing is deleted and only CurrentId is set
    ''' to 0.
    ''' </summary>
    Public Sub Elimina(ByVal xid As Long)
        CurrentId = xid
        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub
End Class
