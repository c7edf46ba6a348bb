' Maps one row of the MODELLI table to an in-memory record, with load, update, insert and delete
' operations over one connection that each call opens and closes. ConnettiDati fills the fields by
' ID. Registra and Inserisci write the current fields back, and Elimina hands removal to
' VariabiliDatabase. Seleziona, Edit and Nuovo wrap these in modal dialogs: they copy fields into
' the form, and after a dialog whose Tag is "C" they copy values back and persist them.
' SELEZIONATO reports whether a row is currently loaded, and Edit without an argument requires it.
Imports System.Data.SqlClient

Public Class clsMODELLI

    Private mvarTableName As String = "MODELLI"
    Private CurrentId As String = ""
    ''' <summary>
    ''' One connection is shared by every method. Each operation opens it and closes it before
    ''' returning, so two calls on the same instance must not overlap.
    ''' </summary>
    Private connMODELLI As SqlConnection = New SqlConnection(FileConfig)
    ''' <summary>
    ''' Becomes True only when ConnettiDati reads a row. SvuotaCampi, a failed read, a cancelled
    ''' selection or a failed Locate reset it.
    ''' </summary>
    Private mvarSelezionato As Boolean = False
    Private mvarID As String = ""
    Private mvarID_STUDIO As Long = 0
    ''' <summary>
    ''' Used as the "no date" value: a NULL DATA column or a cleared record both leave this value.
    ''' </summary>
    Private mvarDATA As Date = #1/1/1900#
    Private mvarDESCRIZIONE As String = ""
    Private mvarVERSIONE As String = ""
    Private mvarNOME_FILE As String = ""
    Private mvarTIPOLOGIA As String = ""

    Public Sub ConnettiDati(vData As String)
        ' The command is parameterised with the ID, and CommandBehavior.SingleRow limits the read
        ' to at most one row.
        Dim sqlCmd As New SqlCommand("Select * from " & mvarTableName & " where id=@colID", connMODELLI)
        sqlCmd.Parameters.AddWithValue("@colID", vData)
        ' Clearing first means a missing row leaves every field at its default and SELEZIONATO
        ' False. Columns that are NULL also keep the defaults, e.g. a NULL DATA stays 1/1/1900.
        Call SvuotaCampi()
        ' The connection is opened outside the Try, so an open failure propagates to the caller.
        ' Errors from ExecuteReader also propagate, but the Finally still closes the connection.
        connMODELLI.Open()
        Try
        Using myReader As SqlDataReader = sqlCmd.ExecuteReader(CommandBehavior.SingleRow)
            Try
                While myReader.Read
                    Me.mvarID = myReader.Item("ID")
                    If Not IsDBNull(myReader.Item("ID_STUDIO")) Then Me.mvarID_STUDIO = myReader.Item("ID_STUDIO")
                    If Not IsDBNull(myReader.Item("DATA")) Then Me.mvarDATA = myReader.Item("DATA")
                    If Not IsDBNull(myReader.Item("DESCRIZIONE")) Then Me.mvarDESCRIZIONE = myReader.Item("DESCRIZIONE")
                    If Not IsDBNull(myReader.Item("VERSIONE")) Then Me.mvarVERSIONE = myReader.Item("VERSIONE")
                    If Not IsDBNull(myReader.Item("NOME_FILE")) Then Me.mvarNOME_FILE = myReader.Item("NOME_FILE")
                    If Not IsDBNull(myReader.Item("TIPOLOGIA")) Then Me.mvarTIPOLOGIA = myReader.Item("TIPOLOGIA")
                    Me.mvarSelezionato = True
                End While
            Catch ex As Exception
                ' Only errors raised while reading rows are swallowed here, and they leave the
                ' record blank and unselected.
                Call SvuotaCampi()
                Me.mvarSelezionato = False
            End Try
        End Using
        Finally
            connMODELLI.Close()
        End Try
    End Sub

    Public ReadOnly Property SELEZIONATO() As Boolean
        Get
            SELEZIONATO = mvarSelezionato
        End Get
    End Property

    Public Property ID() As String
        Get
            ID = mvarID
        End Get
        Set(Value As String)
            mvarID = Value
        End Set
    End Property

    Public Property ID_STUDIO() As Long
        Get
            ID_STUDIO = mvarID_STUDIO
        End Get
        Set(Value As Long)
            mvarID_STUDIO = Value
        End Set
    End Property

    Public Property DATA() As Date
        Get
            DATA = mvarDATA
        End Get
        Set(Value As Date)
            mvarDATA = Value
        End Set
    End Property

    Public Property DESCRIZIONE() As String
        Get
            DESCRIZIONE = mvarDESCRIZIONE
        End Get
        Set(Value As String)
            mvarDESCRIZIONE = Value
        End Set
    End Property

    Public Property VERSIONE() As String
        Get
            VERSIONE = mvarVERSIONE
        End Get
        Set(Value As String)
            mvarVERSIONE = Value
        End Set
    End Property

    Public Property NOME_FILE() As String
        Get
            NOME_FILE = mvarNOME_FILE
        End Get
        Set(Value As String)
            mvarNOME_FILE = Value
        End Set
    End Property

    Public Property TIPOLOGIA() As String
        Get
            TIPOLOGIA = mvarTIPOLOGIA
        End Get
        Set(Value As String)
            mvarTIPOLOGIA = Value
        End Set
    End Property

    Public Sub SvuotaCampi()
        ' Resets every field, including the selection flag, to the same defaults the declarations
        ' use.
        mvarID = ""
        mvarID_STUDIO = 0
        mvarDATA = #1/1/1900#
        mvarDESCRIZIONE = ""
        mvarVERSIONE = ""
        mvarNOME_FILE = ""
        mvarTIPOLOGIA = ""
        mvarSelezionato = False
    End Sub

    Public Sub Registra()
        Dim SQL As String = String.Empty
        ' Overwrites every column except ID for the row whose ID matches mvarID. If no row
        ' matches, nothing changes and no error is raised.
        SQL += "UPDATE  " & mvarTableName.ToString & " SET " &
                        "ID_STUDIO=@colID_STUDIO, " &
                        "DATA=@colDATA, " &
                        "DESCRIZIONE=@colDESCRIZIONE, " &
                        "VERSIONE=@colVERSIONE, " &
                        "NOME_FILE=@colNOME_FILE, " &
                        "TIPOLOGIA=@colTIPOLOGIA " &
                        "WHERE ID=@colID"
        Dim cmd As New SqlCommand
        cmd.Connection = connMODELLI
        cmd.CommandType = CommandType.Text
        cmd.CommandText = SQL
        With cmd
            .Parameters.AddWithValue("@colID_STUDIO", mvarID_STUDIO)
            .Parameters.AddWithValue("@colDATA", mvarDATA)
            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
            .Parameters.AddWithValue("@colVERSIONE", mvarVERSIONE)
            .Parameters.AddWithValue("@colNOME_FILE", mvarNOME_FILE)
            .Parameters.AddWithValue("@colTIPOLOGIA", mvarTIPOLOGIA)
            .Parameters.AddWithValue("@colID", mvarID)
        End With
        Try
            connMODELLI.Open()
            cmd.ExecuteNonQuery()
            connMODELLI.Close()
        Catch EX As Exception
            ' Database errors are shown to the user rather than rethrown, so callers such as Edit
            ' cannot tell whether the update succeeded.
            MessageBox.Show(EX.Message.ToString(), "Error Messag")
        Finally
            connMODELLI.Close()
        End Try
    End Sub


    Friend Function Locate(vId As String) As Boolean
        Call ConnettiDati(vId)
        ' ConnettiDati clears mvarID before reading, so the IDs match only when a row with that ID
        ' was actually loaded.
        If mvarID = vId Then
            CurrentId = vId
            Locate = True
        Else
            CurrentId = 0
            Call SvuotaCampi()
            mvarSelezionato = False
            Locate = False
        End If
    End Function

    Friend Function Inserisci(Vid As String) As String
        Dim sql As String = String.Empty
        ' Inserts a new row keyed by the Vid argument, taking all other columns from the current
        ' fields.
        sql += "INSERT INTO " & mvarTableName.ToString & " ([ID], [ID_STUDIO], [DATA], [DESCRIZIONE], [VERSIONE], [NOME_FILE], [TIPOLOGIA]) "
        sql += " VALUES (@colID, @colID_STUDIO, @colDATA, @colDESCRIZIONE, @colVERSIONE, @colNOME_FILE, @colTIPOLOGIA) "
        Dim cmd As New SqlClient.SqlCommand()
        cmd.Connection = connMODELLI
        cmd.CommandType = CommandType.Text
        cmd.CommandText = sql
        With cmd
            .Parameters.AddWithValue("@colID", Vid)
            .Parameters.AddWithValue("@colID_STUDIO", mvarID_STUDIO)
            .Parameters.AddWithValue("@colDATA", mvarDATA)
            .Parameters.AddWithValue("@colDESCRIZIONE", mvarDESCRIZIONE)
            .Parameters.AddWithValue("@colVERSIONE", mvarVERSIONE)
            .Parameters.AddWithValue("@colNOME_FILE", mvarNOME_FILE)
            .Parameters.AddWithValue("@colTIPOLOGIA", mvarTIPOLOGIA)
        End With
        Try
            connMODELLI.Open()
            cmd.ExecuteNonQuery()
            connMODELLI.Close()
            ' mvarID is adopted only after the insert succeeds, and the function returns it. On an
            ' error, a message is shown instead.
            mvarID = Vid
            Inserisci = mvarID
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString(), "Error Message")
            Inserisci = 0
        Finally
            connMODELLI.Close()
        End Try
    End Function

    Public Sub Elimina(xid As Long)
        ' The Long argument is stored into the String CurrentId. An ID of 0 skips the delete and
        ' leaves the fields untouched.
        CurrentId = xid
        If CurrentId <> 0 Then
            Call VariabiliDatabase.EliminaRecord(mvarTableName, CurrentId)
            Call SvuotaCampi()
        End If
    End Sub

    Public Sub Seleziona(vIdStudio As Long)
        ' The selection dialog receives the study ID. It reports the choice through its Tag and
        ' Id.
        Dim frmseleziona As New frmSelezionaModelli
        frmseleziona.ID_STUDIO = vIdStudio
        Call frmseleziona.ShowDialog()
        If frmseleziona.Tag Is "C" Then
            ' A confirmed choice loads that row, which sets SELEZIONATO only if the row exists.
            Call ConnettiDati(frmseleziona.Id())
        Else
            mvarSelezionato = False
        End If
        frmseleziona.Dispose()
    End Sub
    Friend Function Edit(Optional cId As String = "") As Boolean
        ' With an ID, the row is loaded first. Without one, the record already loaded must still
        ' be selected.
        If cId <> "" Then
            If Not Locate(cId) Then
                Return False
            End If
        Else
            If Not mvarSelezionato Then
                Return False
            End If
        End If
        ' ID_STUDIO is not passed to or read from this form, so it keeps the value from the
        ' database.
        Using frmedit As New frmEdit_Modelli
            frmedit.ID = mvarID
            frmedit.DATA = mvarDATA
            frmedit.DESCRIZIONE = mvarDESCRIZIONE
            frmedit.VERSIONE = mvarVERSIONE
            frmedit.NOME_FILE = mvarNOME_FILE
            frmedit.TIPOLOGIA = mvarTIPOLOGIA
            Call frmedit.ShowDialog()
            If frmedit.Tag Is "C" Then
                ' Reloads the row before applying the form's values, so ID_STUDIO is refreshed
                ' from the database before Registra writes everything back.
                Call Locate(mvarID)
                With frmedit
                    mvarID = .ID
                    mvarDATA = .DATA
                    mvarDESCRIZIONE = .DESCRIZIONE
                    mvarVERSIONE = .VERSIONE
                    mvarNOME_FILE = .NOME_FILE
                    mvarTIPOLOGIA = .TIPOLOGIA
                End With
                ' True is returned once the dialog is confirmed, whatever Registra's outcome.
                Call Registra()
                Return True
            Else
                Return False
            End If
        End Using
    End Function
    Friend Function Nuovo(vIdStudio As Long) As String
        Using frmedit As New frmEdit_Modelli
            ' The study ID and the NUOVO flag go to the form. The ID of the new row comes back
            ' from the form.
            frmedit.ID_STUDIO = vIdStudio
            frmedit.NUOVO = True
            Call frmedit.ShowDialog()
            If frmedit.Tag Is "C" Then
                With frmedit
                    mvarID = .ID
                    mvarID_STUDIO = vIdStudio
                    mvarDATA = .DATA
                    mvarDESCRIZIONE = .DESCRIZIONE
                    mvarVERSIONE = .VERSIONE
                    mvarNOME_FILE = .NOME_FILE
                    mvarTIPOLOGIA = .TIPOLOGIA
                End With
                ' Returns Inserisci's result after a confirmed dialog, or an empty string when the
                ' dialog is cancelled.
                Return Inserisci(mvarID)
            Else
                Return ""
            End If
        End Using
    End Function
End Class
