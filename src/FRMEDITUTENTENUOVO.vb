' A dialog for editing a user's name, password and three flags, which also lists that user's
' procedure rows with their enabled state in a grid. The caller sets ID_AZIENDA, ID_STUDIO and
' NUOVO, then ID_UTENTE, whose setter reloads the grid through AggiornaDati and BindData into the
' shared table cTb. Double-clicking a grid row flips that record's ABILITATO, saves it, reloads
' and refocuses the same row by ID. Conferma validates the input and checks for a duplicate name
' before hiding with Tag "C". Annulla hides with Tag "A", and the caller reads Tag and the public
' properties afterwards.
Imports System.Windows.Forms

Public Class frmEditUtenteNuovo
    Private cTb As New DataTable
    ''' <summary>
    ''' Stays 0 until ID_UTENTE is set. It is used both in the grid query and to leave the user's
    ''' own row out of the duplicate-name check.
    ''' </summary>
    Private cIdUtente As Long = 0
    Private cNuovo As Boolean = False

    Private cIdAzienda As Long = 0
    Private cIdStudio As Long = 0

    Public WriteOnly Property ID_STUDIO() As Long
        Set(ByVal value As Long)
            cIdStudio = value
        End Set
    End Property

    Public WriteOnly Property ID_AZIENDA() As Long
        Set(ByVal value As Long)
            cIdAzienda = value
        End Set
    End Property

    Public WriteOnly Property ID_UTENTE() As Long
        Set(ByVal value As Long)
            cIdUtente = value
            ' Every assignment runs the grid query at once, so cIdUtente must hold the new value
            ' before AggiornaDati reads it.
            AggiornaDati()
        End Set
    End Property

    Public WriteOnly Property NUOVO() As Boolean
        Set(ByVal value As Boolean)
            cNuovo = value
        End Set
    End Property

    Private Sub frmEditUtenteNuovo_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Property USERNAME() As String
        Get
            Return txtUSERNAME.Text
        End Get
        Set(ByVal value As String)
            txtUSERNAME.Text = value
        End Set
    End Property

    Public Property PASSWORD() As String
        Get
            Return txtPassword.Text
        End Get
        Set(ByVal value As String)
            txtPassword.Text = value
        End Set
    End Property

    Public Property AMMINISTRATORE() As Boolean
        Get
            ' IIf returns Object, hence CBool. Only Checked gives True, so an Indeterminate box
            ' reads as False.
            Return CBool(IIf(Me.chkAMMINISTRATORE.CheckState = CheckState.Checked, True, False))
        End Get
        Set(ByVal value As Boolean)
            chkAMMINISTRATORE.CheckState = CInt(IIf(value, CheckState.Checked, CheckState.Unchecked))
        End Set
    End Property


    Public Property ATTIVO() As Boolean
        Get
            Return CBool(IIf(Me.chkAttivo.CheckState = CheckState.Checked, True, False))
        End Get
        Set(ByVal value As Boolean)
            chkAttivo.CheckState = CInt(IIf(value, CheckState.Checked, CheckState.Unchecked))
        End Set
    End Property

    Public Property CAMBIOPASSWORD() As Boolean
        Get
            Return CBool(IIf(Me.chkCAMBIOPASSWORD.CheckState = CheckState.Checked, True, False))
        End Get
        Set(ByVal value As Boolean)
            chkCAMBIOPASSWORD.CheckState = CInt(IIf(value, CheckState.Checked, CheckState.Unchecked))
        End Set
    End Property

    Public Sub AggiornaDati()
        Dim vSQL As String = ""


        ' The LEFT join keeps procedure rows whose ID_PROCEDURA has no match, leaving DESCRIZIONE
        ' null. ID is the TD_UTENTI_PROCEDURE row id, which Id() reads and PuntaRecord searches
        ' for.
        vSQL = "SELECT        TOP (100) PERCENT dbo.TD_UTENTI_PROCEDURE.ID, dbo.TD_PROCEDURE.DESCRIZIONE, dbo.TD_UTENTI_PROCEDURE.ABILITATO" & vbCrLf &
                         "FROM            dbo.TD_UTENTI_PROCEDURE LEFT OUTER JOIN" & vbCrLf &
                         "                         dbo.TD_PROCEDURE ON dbo.TD_UTENTI_PROCEDURE.ID_PROCEDURA = dbo.TD_PROCEDURE.ID" & vbCrLf &
                         "WHERE        (dbo.TD_UTENTI_PROCEDURE.ID_UTENTE = " & cIdUtente.ToString & ")" & vbCrLf &
                         "ORDER BY dbo.TD_PROCEDURE.DESCRIZIONE"


        BindData(vSQL)

    End Sub

    Private Sub PuntaRecord(ByVal vid As Long)
        ' Looks up the row through the bound list's Find on the ID column, then turns that list
        ' index into a grid row handle. For example, ID 42 at list position 3 focuses the handle
        ' for index 3.
        Dim cm As CurrencyManager = CType(Me.BindingContext(Me.GridControlCategorie.DataSource, Me.GridControlCategorie.DataMember), CurrencyManager)
        Dim _IDPropertyDescriptor As System.ComponentModel.PropertyDescriptor =
                cm.GetItemProperties()("ID")

        Dim itemIndex As Integer = CType(cm.List, System.ComponentModel.IBindingList).Find(_IDPropertyDescriptor, vid)

        ' Select the found row
        Me.GridViewCategorie.FocusedRowHandle = Me.GridViewCategorie.GetRowHandle(itemIndex)

    End Sub

    Private Sub BindData(Optional ByVal vTesto As String = "")
        ' The same DataTable object is cleared and refilled. Setting DataSource to Nothing first
        ' makes the grid rebind even though the object reference is unchanged.
        cTb.Clear()

        Dim vSQL As String

        ' An empty argument falls back to the parametri query.
        If Len(vTesto) > 0 Then
            vSQL = vTesto
        Else
            vSQL = "Select * from parametri order by id"
        End If

        RiempiDataTable(cTb, vSQL)
        Me.GridControlCategorie.DataSource = Nothing
        Me.GridControlCategorie.DataSource = cTb
        Me.GridControlCategorie.Views(0).RefreshData()

    End Sub

    Friend Function Id() As Long
        Dim vId As Long = 0
        Try
            ' Returns 0 when the table is empty or when reading or converting the focused cell
            ' throws.
            If cTb.Rows.Count > 0 Then
                vId = CType(Me.GridViewCategorie.GetRowCellValue(Me.GridViewCategorie.FocusedRowHandle, "ID"), Long)
            End If
        Catch ex As Exception

        End Try
        Return vId
    End Function

    Private Sub GridControlCategorie_Click(sender As Object, e As EventArgs) Handles GridControlCategorie.Click

    End Sub

    Private Sub GridControlCategorie_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridControlCategorie.DoubleClick
        Dim vRec As New clsTD_UTENTI_PROCEDURE
        ' The ID is taken before the reload because AggiornaDati rebinds the grid and loses the
        ' focus. PuntaRecord then restores it.
        Dim cId As Long = Id()

        vRec.Locate(cId)

        vRec.ABILITATO = Not vRec.ABILITATO

        vRec.Registra()

        AggiornaDati()

        PuntaRecord(cId)

    End Sub

    Public Sub Conferma()
        If Len(Trim(txtUSERNAME.Text)) = 0 Then
            MsgBox("Inserire il nome dell'utente", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If

        If Len(Trim(txtPassword.Text)) = 0 Then
            MsgBox("La password non può essere vuota", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If

        If txtPassword.Text <> txtVerificaPassword.Text Then
            MsgBox("Le password non sono identiche.", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If

        ' Single quotes are doubled so that a name like O'Neil stays inside the literal. The
        ' search is limited to the same company and studio ids.
        Dim vSql As String = "SELECT ID From TD_UTENTI WHERE USERNAME='" + Replace(txtUSERNAME.Text, "'", "''") + "' AND ID_AZIENDA=" + cIdAzienda.ToString + " AND ID_STUDIO=" + cIdStudio.ToString

        ' When editing, the user's own row is excluded so that keeping the same name is not
        ' flagged as a duplicate. For a new user, any matching row counts.
        If Not cNuovo Then
            vSql += " AND ID<>" + cIdUtente.ToString
        End If

        If VerificaEsistenzaSQL(vSql) Then
            MsgBox("Nome utente già presente in archivio", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If

        ' The form is hidden rather than closed, so the caller can still read Tag and the field
        ' properties.
        Me.Tag = "C"
        Me.Hide()
    End Sub
    Public Sub Annulla()
        Me.Tag = "A"
        Me.Hide()
    End Sub

    Private Sub frmEditUtenteNuovo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F10 confirms and F9 cancels, matching the two buttons below.
        If e.KeyCode = Keys.F10 Then
            Conferma()
        End If
        If e.KeyCode = Keys.F9 Then
            Annulla()
        End If
    End Sub

    Private Sub SimpleButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton8.Click
        Conferma()
    End Sub

    Private Sub SimpleButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton7.Click
        Annulla()
    End Sub
End Class
