''' <summary>
''' Maps one row of TD_PROCEDURE (ID, CODICE, DESCRIZIONE) onto private fields and keeps it in step
''' with the database through its own SqlConnection, which each method opens and closes around a
''' single statement. ConnettiDati and Locate load a row and set SELEZIONATO, Registra updates the
''' row whose ID is in the fields, and Inserisci adds a row whose ID comes from xSys.GetNextTicket.
''' Nuovo and Edit wrap these with frmEditProcedura and act only when the form's Tag is "C". It also
''' maintains TD_UTENTI_PROCEDURE: a new procedure gets one link row per user, a new user gets one
''' per procedure, and deleting a procedure removes its link rows first.
''' </summary>
Public Class clsTD_PROCEDURE

    Private mvarTableName As String = "TD_PROCEDURE"

    ''' <summary>
    ''' Holds the ID matched by the last Locate or passed to Elimina; a failed Locate resets it to
    ''' 0.
    ''' </summary>
    Private CurrentId As Long = 0

    Private mvarRegistrato As Boolean = False

    ''' <summary>
    ''' Built from FileConfig when the instance is created and shared by every method here, each of
    ''' which opens it and closes it again in a Finally.
    ''' </summary>
    Private connTD_PROCEDURE As SqlClient.SqlConnection = New SqlClient.SqlConnection(FileConfig)

    ''' <summary>
    ''' Clears the fields first, so an ID with no row leaves ID at 0 and SELEZIONATO False, which is
    ''' what Locate tests. Open runs before the Try, so an exception from Open reaches the caller.
    ''' </summary>
    Public Sub ConnettiDati(vData As Long)

        Dim pSQLTesto As String = "Select * from " & mvarTableName & " where id=" & vData.ToString

        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(pSQLTesto, connTD_PROCEDURE)

        SvuotaCampi()

        connTD_PROCEDURE.Open()
        Try

        ' SingleRow returns at most one row, so the loop body runs once or not at all.
        Using drPROCEDURA As SqlClient.SqlDataReader = cmd.ExecuteReader(CommandBehavior.SingleRow)
            Try
                While drPROCEDURA.Read()

                    mvarID = drPROCEDURA("ID")

                    ' CODICE and DESCRIZIONE are read without a DBNull check; a NULL fails the
                    ' String conversion, and the Catch below then clears every field.
                    mvarCODICE = drPROCEDURA("CODICE")

                    mvarDESCRIZIONE = drPROCEDURA("DESCRIZIONE")

                    mvarSelezionato = True

                End While
            Catch exe As Exception
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using

        Finally
            connTD_PROCEDURE.Close()
        End Try

    End Sub

    Private mvarSelezionato As Boolean = False
    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            Return mvarSelezionato
        End Get
    End Property
    Private mvarID As Long = 0
    Public Property ID() As Long
        Get
            Return mvarID
        End Get
        Set(ByVal Value As Long)
            mvarID = Value
        End Set
    End Property
    Private mvarCODICE As String = ""
    Public Property CODICE() As String
        Get
            Return mvarCODICE
        End Get
        Set(ByVal Value As String)
            mvarCODICE = Value
        End Set
    End Property
    Private mvarDESCRIZIONE As String = ""
    Public Property DESCRIZIONE() As String
        Get
            Return mvarDESCRIZIONE
        End Get
        Set(ByVal Value As String)
            mvarDESCRIZIONE = Value
        End Set
    End Property
    Public Sub SvuotaCampi()

        mvarID = 0

        mvarCODICE = ""

        mvarDESCRIZIONE = ""


        mvarSelezionato = False

    End Sub
    ''' <summary>
    ''' The UPDATE is keyed on the ID held in the fields, so a row must be loaded or inserted first.
    ''' An ID that matches no row affects nothing and still sets mvarRegistrato to True.
    ''' </summary>
    Public Sub Registra()

        Dim pSQL As String = String.Empty

        pSQL &= "UPDATE  " & mvarTableName.ToString
        pSQL &= " SET CODICE=@colCODICE, DESCRIZIONE=@colDESCRIZIONE "
        pSQL &= "WHERE ID=" & mvarID.ToString

        Dim cmdSave As New SqlClient.SqlCommand

        cmdSave.Connection = connTD_PROCEDURE

        cmdSave.CommandType = CommandType.Text

        cmdSave.CommandText = pSQL

        With cmdSave

            .Parameters.AddWithValue("@colCODICE", mvarCODICE)

            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)

        End With

        ' Errors only show a message and are not rethrown; mvarRegistrato records whether the save
        ' went through.
        mvarRegistrato = False
        Try

            connTD_PROCEDURE.Open()

            cmdSave.ExecuteNonQuery()

            mvarRegistrato = True

        Catch exe As Exception
            MessageBox.Show(exe.Message.ToString, "Error Messag")
        Finally
            connTD_PROCEDURE.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Success is judged by comparing the loaded ID with the one requested. For example, Locate(42)
    ''' with no such row leaves ID at 0, so it returns False. Locate(0) returns True, because the
    ''' cleared ID also equals 0.
    ''' </summary>
    Friend Function Locate(ByVal vId As Long) As Boolean

        ConnettiDati(vId)

        If mvarID = vId Then
            CurrentId = vId
            Locate = True
        Else
            CurrentId = 0
            SvuotaCampi()
            mvarSelezionato = False
            Locate = False
        End If

    End Function
    ''' <summary>
    ''' With Vid = 0 a new ticket is drawn. On success it stores and returns the ID; on failure it
    ''' shows the error and returns 0, which callers treat as failure.
    ''' </summary>
    Friend Function Inserisci(Optional Vid As Long = 0) As Long

        If Vid = 0 Then
            Vid = xSys.GetNextTicket(0)
        End If
        Dim stSql As String = String.Empty
        stSql = "INSERT INTO " & mvarTableName.ToString & " ([ID], [CODICE], [DESCRIZIONE]) "
        stSql = stSql & " VALUES (@colID, @colCODICE, @colDESCRIZIONE) "

        Dim cmdIns As New SqlClient.SqlCommand
        cmdIns.Connection = connTD_PROCEDURE
        cmdIns.CommandType = CommandType.Text
        cmdIns.CommandText = stSql

        With cmdIns
            .Parameters.AddWithValue("@colID", Vid)

            .Parameters.AddWithValue("@colCODICE", mvarCODICE)

            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)

        End With
        Try

            connTD_PROCEDURE.Open()

            cmdIns.ExecuteNonQuery()

            mvarID = Vid

            Return mvarID

        Catch exe As Exception
            MessageBox.Show(exe.Message.ToString, "Error Message")

            Return 0

        Finally
            connTD_PROCEDURE.Close()
        End Try

    End Function
    ''' <summary>
    ''' An xid of 0 does nothing. Otherwise the procedure's link rows in TD_UTENTI_PROCEDURE are
    ''' deleted, then the procedure row, and then the fields are cleared.
    ''' </summary>
    Public Sub Elimina(xid As Long)
        CurrentId = xid
        If CurrentId <> 0 Then
            EseguiSql("DELETE FROM TD_UTENTI_PROCEDURE WHERE ID_PROCEDURA=" & xid.ToString())
            EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub
    ''' <summary>
    ''' Adds one link row for every existing procedure, for the given user and company. One
    ''' clsTD_UTENTI_PROCEDURE instance is reused and its properties are overwritten on each pass;
    ''' ABILITATO is not assigned here.
    ''' </summary>
    Public Sub CreaProcedureUtente(vIdUtente As Long, vIdAzienda As Long)
        Dim ProcedureUtente As New clsTD_UTENTI_PROCEDURE()
        Dim dtbProcedure As New DataTable
        RiempiDataTable(dtbProcedure, "SELECT ID FROM TD_PROCEDURE")
        For Each rw As DataRow In dtbProcedure.Rows
            ProcedureUtente.ID_PROCEDURA = rw("ID")
            ProcedureUtente.ID_UTENTE = vIdUtente
            ProcedureUtente.ID_AZIENDA = vIdAzienda
            ProcedureUtente.Inserisci(0)
        Next
    End Sub
    ''' <summary>
    ''' Adds one link row per existing user for the given procedure, taking each user's company from
    ''' a Locate on that user. Every row gets the same ABILITATO value.
    ''' </summary>
    Public Sub InserisciProcedureUtente(vIdProcedura As Long, vValorePredefinito As Boolean)
        Dim ProcedureUtente As New clsTD_UTENTI_PROCEDURE()
        Dim Utente As New clsTD_UTENTI
        Dim dtbUtenti As New DataTable
        RiempiDataTable(dtbUtenti, "SELECT ID FROM TD_UTENTI")
        For Each rw As DataRow In dtbUtenti.Rows
            Utente.Locate(rw("ID"))
            ProcedureUtente.ID_PROCEDURA = vIdProcedura
            ProcedureUtente.ID_UTENTE = rw("ID")
            ProcedureUtente.ID_AZIENDA = Utente.ID_AZIENDA
            ProcedureUtente.ABILITATO = vValorePredefinito
            ProcedureUtente.Inserisci(0)
        Next

    End Sub
    ''' <summary>
    ''' The ticket is drawn before the dialog, so it is not used when the user cancels. Because
    ''' Inserisci receives a non-zero ID, it does not draw a second ticket.
    ''' </summary>
    Friend Function Nuovo() As Long
        Dim xid As Long

        xid = xSys.GetNextTicket(0)

        Dim Abilitato As Boolean = False

        Using F = New frmEditProcedura

            F.NUOVO = True

            F.ShowDialog()

            ' "C" in Tag marks a confirmed dialog; any other value returns 0 without touching the
            ' database.
            If F.Tag = "C" Then

                With F

                    mvarCODICE = .CODICE

                    mvarDESCRIZIONE = .DESCRIZIONE

                    Abilitato = .STATUS

                End With

                xid = Inserisci(xid)

                If xid = 0 Then Return 0

                ' Link rows are created only after the insert has succeeded, each carrying the
                ' form's STATUS value.
                InserisciProcedureUtente(xid, Abilitato)

                Return xid
            Else

                Return 0

            End If

        End Using


    End Function

    ''' <summary>
    ''' With a positive cId the row is located first. With 0 it edits the row already loaded and
    ''' requires SELEZIONATO to be True.
    ''' </summary>
    Friend Function Edit(Optional cId As Long = 0) As Boolean
        If cId > 0 Then
            If Not Locate(cId) Then Return False
        ElseIf Not mvarSelezionato Then
            Return False
        End If

        Using F = New frmEditProcedura

            F.CODICE = mvarCODICE

            F.DESCRIZIONE = mvarDESCRIZIONE

            F.ShowDialog()

            If F.Tag Is "C" Then
                ' Reloads the row, then overwrites only CODICE and DESCRIZIONE with the form's
                ' values before Registra writes them back.
                Locate(mvarID)

                With F

                    mvarCODICE = .CODICE

                    mvarDESCRIZIONE = .DESCRIZIONE

                End With

                Registra()

                Return mvarRegistrato
            Else
                Return False
            End If

        End Using

    End Function
    ''' <summary>
    ''' Removes every link row for one user; clsTD_UTENTI.Nuovo uses it to undo CreaProcedureUtente
    ''' when a new user is not saved.
    ''' </summary>
    Public Sub EliminaProcedureUtente(vIdUtente As Long)
        EseguiSql("DELETE FROM TD_UTENTI_PROCEDURE WHERE ID_UTENTE=" & vIdUtente.ToString)
    End Sub

End Class
