''' <summary>
''' Maps one TD_UTENTI row onto private fields and follows the same load, update and insert pattern,
''' each call opening and closing its own connection. PASSWORD is kept in the encrypted form
''' produced by a clsCrypt built with parPsw: Edit decrypts it into frmEditUtenteNuovo, and Edit,
''' Nuovo and CambiaPassword encrypt the text from the form before saving. Nuovo creates the new
''' user's TD_UTENTI_PROCEDURE rows through clsTD_PROCEDURE before showing the form, and deletes
''' them again if the dialog is cancelled or the insert fails. Permesso answers, for the user ID
''' held in xIdUtente, whether an enabled link exists to a procedure with a given CODICE, unless a
''' licence flag grants everything.
''' </summary>
Public Class clsTD_UTENTI

    Private mvarTableName As String = "TD_UTENTI"

    Private CurrentId As Long = 0

    ''' <summary>
    ''' Built from FileConfig per instance; each method opens it for one statement and closes it in
    ''' a Finally.
    ''' </summary>
    Private connTD_UTENTI As SqlClient.SqlConnection = New SqlClient.SqlConnection(FileConfig)

    ''' <summary>
    ''' Clears the fields first, so a missing row leaves ID at 0 for Locate to detect. Apart from
    ''' ID, each column is checked for DBNull, and a NULL keeps the cleared default (0, "" or
    ''' False).
    ''' </summary>
    Public Sub ConnettiDati(vData As Long)

        Dim pSQLTesto As String = "Select * from " & mvarTableName & " where id=" & vData.ToString

        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(pSQLTesto, connTD_UTENTI)

        SvuotaCampi()

        connTD_UTENTI.Open()
        Try

        Using drUTENTE As SqlClient.SqlDataReader = cmd.ExecuteReader(CommandBehavior.SingleRow)
            Try
                While drUTENTE.Read()

                    mvarID = drUTENTE("ID")

                    If Not IsDBNull(drUTENTE("ID_AZIENDA")) Then mvarID_AZIENDA = drUTENTE("ID_AZIENDA")

                    If Not IsDBNull(drUTENTE("USERNAME")) Then mvarUSERNAME = drUTENTE("USERNAME")

                    If Not IsDBNull(drUTENTE("PASSWORD")) Then mvarPASSWORD = drUTENTE("PASSWORD")

                    If Not IsDBNull(drUTENTE("AMMINISTRATORE")) Then mvarAMMINISTRATORE = drUTENTE("AMMINISTRATORE")

                    If Not IsDBNull(drUTENTE("ATTIVO")) Then mvarATTIVO = drUTENTE("ATTIVO")

                    If Not IsDBNull(drUTENTE("CAMBIOPASSWORD")) Then mvarCAMBIOPASSWORD = drUTENTE("CAMBIOPASSWORD")

                    If Not IsDBNull(drUTENTE("ID_STUDIO")) Then mvarID_STUDIO = drUTENTE("ID_STUDIO")

                    mvarSelezionato = True

                End While
            Catch exe As Exception
                SvuotaCampi()
                mvarSelezionato = False
            End Try
        End Using

        Finally
        connTD_UTENTI.Close()
        End Try

    End Sub

    Private mvarSelezionato As Boolean = False
    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            Return mvarSelezionato
        End Get
    End Property

    ''' <summary>
    ''' Encrypts and decrypts PASSWORD. Stored values can only be read back through AES_Decrypt with
    ''' the same parPsw key, so every write path must encrypt with it.
    ''' </summary>
    Dim xcrypt As New clsCrypt(parPsw)

    Private mvarID As Long = 0
    Public Property ID() As Long
        Get
            Return mvarID
        End Get
        Set(ByVal Value As Long)
            mvarID = Value
        End Set
    End Property
    Private mvarID_AZIENDA As Long = 0
    Public Property ID_AZIENDA() As Long
        Get
            Return mvarID_AZIENDA
        End Get
        Set(ByVal Value As Long)
            mvarID_AZIENDA = Value
        End Set
    End Property
    Private mvarUSERNAME As String = ""
    Public Property USERNAME() As String
        Get
            Return mvarUSERNAME
        End Get
        Set(ByVal Value As String)
            mvarUSERNAME = Value
        End Set
    End Property
    ''' <summary>
    ''' Holds the encrypted value exactly as stored in the column, never the plain text the user
    ''' typed.
    ''' </summary>
    Private mvarPASSWORD As String = ""
    Public Property PASSWORD() As String
        Get
            Return mvarPASSWORD
        End Get
        Set(ByVal Value As String)
            mvarPASSWORD = Value
        End Set
    End Property
    Private mvarAMMINISTRATORE As Boolean = False
    Public Property AMMINISTRATORE() As Boolean
        Get
            Return mvarAMMINISTRATORE
        End Get
        Set(ByVal Value As Boolean)
            mvarAMMINISTRATORE = Value
        End Set
    End Property
    Private mvarATTIVO As Boolean = False
    Public Property ATTIVO() As Boolean
        Get
            Return mvarATTIVO
        End Get
        Set(ByVal Value As Boolean)
            mvarATTIVO = Value
        End Set
    End Property
    Private mvarCAMBIOPASSWORD As Boolean = False
    Public Property CAMBIOPASSWORD() As Boolean
        Get
            Return mvarCAMBIOPASSWORD
        End Get
        Set(ByVal Value As Boolean)
            mvarCAMBIOPASSWORD = Value
        End Set
    End Property
    Private mvarID_STUDIO As Long = 0
    Public Property ID_STUDIO() As Long
        Get
            Return mvarID_STUDIO
        End Get
        Set(ByVal Value As Long)
            mvarID_STUDIO = Value
        End Set
    End Property
    Public Sub SvuotaCampi()

        mvarID = 0

        mvarID_AZIENDA = 0

        mvarUSERNAME = ""

        mvarPASSWORD = ""

        mvarAMMINISTRATORE = False

        mvarATTIVO = False

        mvarCAMBIOPASSWORD = False

        mvarID_STUDIO = 0

        mvarSelezionato = False

    End Sub
    ''' <summary>
    ''' Result of the last Registra; Edit and CambiaPassword return it.
    ''' </summary>
    Private mvarRegistraOk As Boolean = False
    ''' <summary>
    ''' Writes every column except ID from the fields, keyed on the loaded ID. Callers must
    ''' therefore reload the row before changing fields, or the columns they did not touch are
    ''' written back as cleared defaults.
    ''' </summary>
    Public Sub Registra()

        Dim pSQL As String = String.Empty

        pSQL &= "UPDATE  " & mvarTableName.ToString
        pSQL &= " SET ID_AZIENDA=@colID_AZIENDA, USERNAME=@colUSERNAME, PASSWORD=@colPASSWORD, AMMINISTRATORE=@colAMMINISTRATORE, ATTIVO=@colATTIVO, CAMBIOPASSWORD=@colCAMBIOPASSWORD, ID_STUDIO=@colID_STUDIO "
        pSQL &= "WHERE ID=" & mvarID.ToString

        Dim cmdSave As New SqlClient.SqlCommand

        cmdSave.Connection = connTD_UTENTI

        cmdSave.CommandType = CommandType.Text

        cmdSave.CommandText = pSQL

        With cmdSave

            .Parameters.AddWithValue("@colID_AZIENDA", mvarID_AZIENDA)

            .Parameters.AddWithValue("@colUSERNAME", mvarUSERNAME)

            .Parameters.AddWithValue("@colPASSWORD", mvarPASSWORD)

            .Parameters.AddWithValue("@colAMMINISTRATORE", mvarAMMINISTRATORE)

            .Parameters.AddWithValue("@colATTIVO", mvarATTIVO)

            .Parameters.AddWithValue("@colCAMBIOPASSWORD", mvarCAMBIOPASSWORD)

            .Parameters.AddWithValue("@colID_STUDIO", mvarID_STUDIO)

        End With

        mvarRegistraOk = False
        Try

            connTD_UTENTI.Open()

            cmdSave.ExecuteNonQuery()

            mvarRegistraOk = True

        Catch exe As Exception
            MessageBox.Show(exe.Message.ToString, "Error Messag")
        Finally
            connTD_UTENTI.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Same test as in clsTD_PROCEDURE: after loading, the request succeeds only if the loaded ID
    ''' equals vId, and vId = 0 therefore returns True.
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
    ''' Inserts all fields under Vid, or under a new ticket when Vid is 0. It returns the ID on
    ''' success, or 0 after showing the error.
    ''' </summary>
    Friend Function Inserisci(Optional Vid As Long = 0) As Long

        If Vid = 0 Then
            Vid = xSys.GetNextTicket(0)
        End If
        Dim stSql As String = String.Empty
        stSql = "INSERT INTO " & mvarTableName.ToString & " ([ID], [ID_AZIENDA], [USERNAME], [PASSWORD], [AMMINISTRATORE], [ATTIVO], [CAMBIOPASSWORD], [ID_STUDIO]) "
        stSql = stSql & " VALUES (@colID, @colID_AZIENDA, @colUSERNAME, @colPASSWORD, @colAMMINISTRATORE, @colATTIVO, @colCAMBIOPASSWORD, @colID_STUDIO) "

        Dim cmdIns As New SqlClient.SqlCommand
        cmdIns.Connection = connTD_UTENTI
        cmdIns.CommandType = CommandType.Text
        cmdIns.CommandText = stSql

        With cmdIns
            .Parameters.AddWithValue("@colID", Vid)

            .Parameters.AddWithValue("@colID_AZIENDA", mvarID_AZIENDA)

            .Parameters.AddWithValue("@colUSERNAME", mvarUSERNAME)

            .Parameters.AddWithValue("@colPASSWORD", mvarPASSWORD)

            .Parameters.AddWithValue("@colAMMINISTRATORE", mvarAMMINISTRATORE)

            .Parameters.AddWithValue("@colATTIVO", mvarATTIVO)

            .Parameters.AddWithValue("@colCAMBIOPASSWORD", mvarCAMBIOPASSWORD)

            .Parameters.AddWithValue("@colID_STUDIO", mvarID_STUDIO)

        End With
        Try

            connTD_UTENTI.Open()

            cmdIns.ExecuteNonQuery()

            mvarID = Vid

            Return mvarID

        Catch exe As Exception
            MessageBox.Show(exe.Message.ToString, "Error Message")

            Return 0

        Finally
            connTD_UTENTI.Close()
        End Try

    End Function
    ''' <summary>
    ''' An xid of 0 is ignored. Only the TD_UTENTI row is removed here; EliminaProcedureUtente
    ''' deletes link rows.
    ''' </summary>
    Public Sub Elimina(xid As Long)
        CurrentId = xid
        If CurrentId <> 0 Then
            EliminaRecord(mvarTableName, CurrentId)
            SvuotaCampi()
        End If
    End Sub
    ''' <summary>
    ''' With a positive cId the user is located first. With 0 the loaded user is edited and
    ''' SELEZIONATO must be True.
    ''' </summary>
    Friend Function Edit(Optional cId As Long = 0) As Boolean
        If cId > 0 Then
            If Not Locate(cId) Then Return False
        ElseIf Not mvarSelezionato Then
            Return False
        End If

        Using F = New frmEditUtenteNuovo

            With F
                .ID_AZIENDA = mvarID_AZIENDA
                .ID_UTENTE = mvarID
                .USERNAME = mvarUSERNAME
                ' The form is given the decrypted password, and the confirmation box gets the same
                ' text, so both fields start out equal.
                .PASSWORD = xcrypt.AES_Decrypt(mvarPASSWORD)
                .txtVerificaPassword.Text = .PASSWORD
                .AMMINISTRATORE = mvarAMMINISTRATORE
                .ATTIVO = mvarATTIVO
                .CAMBIOPASSWORD = mvarCAMBIOPASSWORD
            End With

            F.ShowDialog()

            If F.Tag Is "C" Then
                ' Reloads the row so ID_AZIENDA and ID_STUDIO, which are not read back from the
                ' form, keep their stored values when Registra writes all columns.
                Locate(mvarID)

                With F

                    mvarUSERNAME = .USERNAME

                    ' The form holds plain text, so it is encrypted again before the value reaches
                    ' the PASSWORD column.
                    mvarPASSWORD = xcrypt.AES_Encrypt(F.PASSWORD)

                    mvarAMMINISTRATORE = .AMMINISTRATORE

                    mvarATTIVO = .ATTIVO

                    mvarCAMBIOPASSWORD = .CAMBIOPASSWORD


                End With

                Registra()

                Return mvarRegistraOk
            Else
                Return False
            End If

        End Using
    End Function
    ''' <summary>
    ''' Draws the new ID first and creates its link rows before the dialog, passing the same ID to
    ''' the form. Both failure paths, a cancelled dialog or an insert returning 0, delete those
    ''' links, so none remain for an ID that was never inserted.
    ''' </summary>
    Friend Function Nuovo(vIdAzienda As Long, vIdStudio As Long) As Long

        Dim xid = xSys.GetNextTicket(0)
        Dim Procedure As New clsTD_PROCEDURE
        Procedure.CreaProcedureUtente(xid, vIdAzienda)


        Using F = New frmEditUtenteNuovo

            F.ID_AZIENDA = vIdAzienda
            F.ID_UTENTE = xid
            F.ShowDialog()

            If F.Tag = "C" Then

                With F

                    mvarID_AZIENDA = vIdAzienda

                    mvarID_STUDIO = vIdStudio

                    mvarUSERNAME = .USERNAME

                    mvarPASSWORD = xcrypt.AES_Encrypt(F.PASSWORD)

                    mvarAMMINISTRATORE = .AMMINISTRATORE

                    mvarATTIVO = .ATTIVO

                    mvarCAMBIOPASSWORD = .CAMBIOPASSWORD

                End With

                ' Inserisci receives the ticket already drawn, so the user row gets the same ID as
                ' its link rows.
                If Inserisci(xid) = 0 Then
                    Procedure.EliminaProcedureUtente(xid)
                    Return 0
                End If

                Return xid
            Else
                Procedure.EliminaProcedureUtente(xid)

                Return 0

            End If

        End Using
    End Function

    ''' <summary>
    ''' A confirmed choice loads F.Id through ConnettiDati, which leaves CurrentId unchanged. A
    ''' cancelled choice only clears SELEZIONATO and keeps the previous field values.
    ''' </summary>
    Public Sub Seleziona(Optional vIdPrecedente As Long = 0)
        Using F As New frmSelezionaUtenti()

        F.ShowDialog()

        If F.Tag = "C" Then
            ConnettiDati(F.Id)
        Else
            mvarSelezionato = False
        End If
        End Using
    End Sub

    ''' <summary>
    ''' With a positive cid the user is located first; otherwise the loaded user is used. The ID is
    ''' captured before the dialog so the row can be reloaded afterwards.
    ''' </summary>
    Friend Function CambiaPassword(Optional cid As Long = 0) As Boolean

        If cid > 0 Then
            Locate(cid)
        ElseIf Not mvarSelezionato Then
            Return False
        End If

        cid = mvarID

        Using F = New frmCambiaPassword
            F.ShowDialog()
            If F.Tag <> "C" Then Return False
            ' Reloading makes Registra write the other columns as they are now stored. Only the
            ' encrypted new password and a cleared CAMBIOPASSWORD flag change.
            Locate(cid)

            mvarPASSWORD = xcrypt.AES_Encrypt(F.Password)
            mvarCAMBIOPASSWORD = False
            Registra()

        End Using
        Return mvarRegistraOk
    End Function

    ''' <summary>
    ''' Either licence flag grants every permission without a query. Otherwise the check is made for
    ''' the global xIdUtente, not this instance's ID, and needs an enabled link to a procedure whose
    ''' CODICE matches. Quotes in vCodice are doubled, so A'B becomes the literal N'A''B'.
    ''' </summary>
    Public Function Permesso(vCodice As String) As Boolean

        If xAppLicenzaDeveloper Or xAppLicenzaStudio Then

            Return True

        Else

            Dim vPerm As String = "SELECT        dbo.TD_UTENTI_PROCEDURE.ID_PROCEDURA
FROM            dbo.TD_UTENTI_PROCEDURE LEFT OUTER JOIN
                         dbo.TD_PROCEDURE ON dbo.TD_UTENTI_PROCEDURE.ID_PROCEDURA = dbo.TD_PROCEDURE.ID
WHERE        (dbo.TD_UTENTI_PROCEDURE.ID_UTENTE = " & xIdUtente.ToString & ") AND (dbo.TD_PROCEDURE.CODICE = N'" & Replace(vCodice, "'", "''") & "') AND (dbo.TD_UTENTI_PROCEDURE.ABILITATO=1)"

            Dim dtbPermessi As New DataTable
            RiempiDataTable(dtbPermessi, vPerm)

            ' Any matching row is enough to grant the permission; no rows means it is denied.
            If dtbPermessi.Rows.Count > 0 Then Return True

            Return False

        End If


    End Function

End Class
