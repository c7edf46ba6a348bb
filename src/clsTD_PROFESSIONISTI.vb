' Keeps one row of TD_PROFESSIONISTI in private fields behind read/write properties and reads or
' writes it through an instance SqlConnection that each call opens and closes. A row can be loaded
' by ID (ConnettiDati, Locate), by IDCODE (LocateIdCode resolves the code to an ID and then calls
' Locate), or by the user through a selection dialog (Seleziona). After editing properties,
' Registra updates the row with the current ID and Inserisci adds a new row, while Elimina deletes
' by ID and clears the fields. SELEZIONATO reports whether the last load actually read a row.
Imports System.Data.SqlClient

Public Class clsTD_PROFESSIONISTI
    'Nome della Tabella
    Private mvarTableName As String = "TD_PROFESSIONISTI"
    ''' <summary>
    ''' Last ID recorded by Locate (0 after a miss) or by Elimina.
    ''' </summary>
    Private CurrentId As Long = 0

    'Connessione al database
    Dim connTD_PROFESSIONISTI As New SqlConnection(FileConfig)

    ''' <summary>
    ''' True only while the fields hold a row read by ConnettiDati.
    ''' </summary>
    Private mvarSelezionato As Boolean = False

    Private mvarID As Long = 0
    Private mvarNOMINATIVO As String = ""
    Private mvarCOGNOME As String = ""
    Private mvarNOME As String = ""
    Private mvarEMAIL As String = ""
    Private mvarCELLULARE As String = ""
    Private mvarATTIVO As Boolean = False
    Private mvarIDCODE As String = ""
    Private mvarID_STUDIO As Long = 0

    ''' <summary>
    ''' Clears the fields, then copies the row whose id equals vData; NULL columns keep the empty
    ''' string, False or 0 set by SvuotaCampi. A failure to open the connection propagates with the
    ''' fields already cleared, a failure while copying clears them again and is swallowed, and the
    ''' Finally closes the connection once it has been opened.
    ''' </summary>
    Public Sub ConnettiDati(ByVal vData As Long)
        Dim cmd As New SqlCommand("Select * from " & mvarTableName & " where id=" & vData.ToString, connTD_PROFESSIONISTI)
        SvuotaCampi()

        connTD_PROFESSIONISTI.Open()
        Try
        Using Reader As SqlDataReader = cmd.ExecuteReader(CommandBehavior.SingleRow)
            Try
                Do While Reader.Read
                    ' ID is taken without a NULL test, unlike the columns that follow.
                    mvarID = Reader("ID")
                    If Not IsDBNull(Reader("NOMINATIVO")) Then mvarNOMINATIVO = Reader("NOMINATIVO")
                    If Not IsDBNull(Reader("COGNOME")) Then mvarCOGNOME = Reader("COGNOME")
                    If Not IsDBNull(Reader("NOME")) Then mvarNOME = Reader("NOME")
                    If Not IsDBNull(Reader("EMAIL")) Then mvarEMAIL = Reader("EMAIL")
                    If Not IsDBNull(Reader("CELLULARE")) Then mvarCELLULARE = Reader("CELLULARE")
                    If Not IsDBNull(Reader("ATTIVO")) Then mvarATTIVO = Reader("ATTIVO")
                    If Not IsDBNull(Reader("IDCODE")) Then mvarIDCODE = Reader("IDCODE")
                    If Not IsDBNull(Reader("ID_STUDIO")) Then mvarID_STUDIO = Reader("ID_STUDIO")

                    mvarSelezionato = True

                Loop
            Catch ex As Exception
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using
        Finally
            connTD_PROFESSIONISTI.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows frmSelezionaProfessionisti modally and, when the dialog's Tag is "C", loads the row
    ''' whose ID the dialog returns through Id(). On any other outcome SELEZIONATO becomes False
    ''' while the field values from an earlier load stay in place.
    ''' </summary>
    Public Sub Seleziona(Optional ByVal vIdPrecedente As Long = 0)
        Dim dlg As New frmSelezionaProfessionisti
        dlg.ShowDialog()

        If dlg.Tag Is "C" Then
            ' ConnettiDati sets SELEZIONATO itself, to True only if a row with that ID exists.
            ConnettiDati(dlg.Id())
        Else
            mvarSelezionato = False
        End If

    End Sub

    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            Return mvarSelezionato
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

    Public Property NOMINATIVO() As String
        Get
            NOMINATIVO = mvarNOMINATIVO
        End Get
        Set(ByVal Value As String)
            mvarNOMINATIVO = Value
        End Set
    End Property

    Public Property COGNOME() As String
        Get
            COGNOME = mvarCOGNOME
        End Get
        Set(ByVal Value As String)
            mvarCOGNOME = Value
        End Set
    End Property

    Public Property NOME() As String
        Get
            NOME = mvarNOME
        End Get
        Set(ByVal Value As String)
            mvarNOME = Value
        End Set
    End Property

    Public Property EMAIL() As String
        Get
            EMAIL = mvarEMAIL
        End Get
        Set(ByVal Value As String)
            mvarEMAIL = Value
        End Set
    End Property

    Public Property CELLULARE() As String
        Get
            CELLULARE = mvarCELLULARE
        End Get
        Set(ByVal Value As String)
            mvarCELLULARE = Value
        End Set
    End Property

    Public Property ATTIVO() As Boolean
        Get
            ATTIVO = mvarATTIVO
        End Get
        Set(ByVal Value As Boolean)
            mvarATTIVO = Value
        End Set
    End Property

    Public Property IDCODE() As String
        Get
            IDCODE = mvarIDCODE
        End Get
        Set(ByVal Value As String)
            mvarIDCODE = Value
        End Set
    End Property

    Public Property ID_STUDIO() As Long
        Get
            ID_STUDIO = mvarID_STUDIO
        End Get
        Set(ByVal Value As Long)
            mvarID_STUDIO = Value
        End Set
    End Property


    ''' <summary>
    ''' Restores every field to its default and clears SELEZIONATO; ConnettiDati depends on this for
    ''' missing rows and NULL columns.
    ''' </summary>
    Public Sub SvuotaCampi()
        mvarID = 0
        mvarNOMINATIVO = ""
        mvarCOGNOME = ""
        mvarNOME = ""
        mvarEMAIL = ""
        mvarCELLULARE = ""
        mvarATTIVO = False
        mvarIDCODE = ""
        mvarID_STUDIO = 0
        mvarSelezionato = False
    End Sub

    ''' <summary>
    ''' Writes every non-key field to the row whose ID equals the current ID; the ID and table name
    ''' are joined into the text and the values go as parameters. An ID that matches no row changes
    ''' nothing without notice, and any exception is shown in a message box and swallowed.
    ''' </summary>
    Public Sub Registra()
        Dim data_sql As String = String.Empty
        data_sql += "UPDATE  " & mvarTableName.ToString & " SET NOMINATIVO=@colNOMINATIVO, " &
                                                                "COGNOME=@colCOGNOME, " &
                                                                "NOME=@colNOME, " &
                                                                "EMAIL=@colEMAIL, " &
                                                                "CELLULARE=@colCELLULARE, " &
                                                                "ATTIVO=@colATTIVO, " &
                                                                "IDCODE=@colIDCODE, " &
                                                                "ID_STUDIO=@colID_STUDIO WHERE ID=" & mvarID.ToString

        Dim cmd_SQL As New SqlCommand()
        cmd_SQL.Connection = connTD_PROFESSIONISTI
        cmd_SQL.CommandType = CommandType.Text
        cmd_SQL.CommandText = data_sql
        With cmd_SQL
            .Parameters.AddWithValue("@colNOMINATIVO", mvarNOMINATIVO)
            .Parameters.AddWithValue("@colCOGNOME", mvarCOGNOME)
            .Parameters.AddWithValue("@colNOME", mvarNOME)
            .Parameters.AddWithValue("@colEMAIL", mvarEMAIL)
            .Parameters.AddWithValue("@colCELLULARE", mvarCELLULARE)
            .Parameters.AddWithValue("@colATTIVO", mvarATTIVO)
            .Parameters.AddWithValue("@colIDCODE", mvarIDCODE)
            .Parameters.AddWithValue("@colID_STUDIO", mvarID_STUDIO)
        End With

        Try
            connTD_PROFESSIONISTI.Open()
            cmd_SQL.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Messag")
        Finally
            connTD_PROFESSIONISTI.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads vId and returns True when the loaded key equals it. On a miss mvarID stays 0, so
    ''' Locate(7) with no such row compares 0 = 7, clears the fields, sets CurrentId to 0 and
    ''' returns False; Locate(0) passes the comparison even when nothing was read.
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
    ''' Inserts the current fields under key Vid, or under xSys.GetNextTicket(0) when Vid is 0, and
    ''' returns the key used, or 0 after showing the error.
    ''' </summary>
    Friend Function Inserisci(Optional ByVal Vid As Long = 0) As Long
        If Vid = 0 Then
            ' Ottiene il nuovo ticket
            Vid = xSys.GetNextTicket(0)
        End If

        Dim data_sql As String = String.Empty
        data_sql += "INSERT INTO " & mvarTableName.ToString & " ([ID], [NOMINATIVO], [COGNOME], [NOME], [EMAIL], [CELLULARE], [ATTIVO], [IDCODE], [ID_STUDIO]) "
        data_sql += " VALUES (@colID, @colNOMINATIVO, @colCOGNOME, @colNOME, @colEMAIL, @colCELLULARE, @colATTIVO, @colIDCODE, @colID_STUDIO) "

        Dim cmd_SQL As New SqlCommand()
        cmd_SQL.Connection = connTD_PROFESSIONISTI
        cmd_SQL.CommandType = CommandType.Text
        cmd_SQL.CommandText = data_sql
        With cmd_SQL
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colNOMINATIVO", mvarNOMINATIVO)
            .Parameters.AddWithValue("@colCOGNOME", mvarCOGNOME)
            .Parameters.AddWithValue("@colNOME", mvarNOME)
            .Parameters.AddWithValue("@colEMAIL", mvarEMAIL)
            .Parameters.AddWithValue("@colCELLULARE", mvarCELLULARE)
            .Parameters.AddWithValue("@colATTIVO", mvarATTIVO)
            .Parameters.AddWithValue("@colIDCODE", mvarIDCODE)
            .Parameters.AddWithValue("@colID_STUDIO", mvarID_STUDIO)
        End With

        Try
            connTD_PROFESSIONISTI.Open()
            cmd_SQL.ExecuteNonQuery()
            ' Set only once the INSERT has succeeded; the Finally closes the connection before the
            ' value is returned.
            mvarID = Vid
            Return mvarID
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Error Message")
            Return 0
        Finally
            connTD_PROFESSIONISTI.Close()
        End Try
    End Function
    ''' <summary>
    ''' With a nonzero xid, deletes that row through EliminaRecord and clears the fields; xid = 0
    ''' only sets CurrentId to 0.
    ''' </summary>
    Public Sub Elimina(ByVal xid As Long)
        CurrentId = xid
        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub
    ''' <summary>
    ''' Finds the professional whose IDCODE equals vIdCode and loads it through Locate.
    ''' VerificaEsistenza is consulted first, so Rows(0) is read only after it has reported a match;
    ''' when it reports none, the fields are left as they were and False is returned.
    ''' </summary>
    Public Function LocateIdCode(ByVal vIdCode As String) As Boolean
        If VerificaEsistenza("TD_PROFESSIONISTI", "IDCODE", vIdCode) = True Then
            Dim rsLoad As New DataTable
            ' Single quotes are doubled before the code is placed in the SQL literal, so a code
            ' AB'C is sent as 'AB''C'. There is no ORDER BY, so when several rows share an IDCODE
            ' the row the server returns first is the one used.
            RiempiDataTable(rsLoad, "SELECT ID FROM dbo.TD_PROFESSIONISTI WHERE IDCODE='" & Replace(vIdCode, "'", "''") & "'")
            Dim row As DataRow = rsLoad.Rows(0)
            ' A True result also means the fields and CurrentId now hold that row, because Locate
            ' compares the loaded ID with this one.
            If Locate(row("ID")) = True Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function
End Class
