Imports System.Data.SqlClient
Imports System.ComponentModel

''' <summary>
''' The company's application users (TD_UTENTI): select one, add, edit, or change a password.
''' Tag "C" confirmed, "A" cancelled.
''' </summary>
Public Class frmSelezionaUtenti

    Dim cDataTable As New DataTable
    ''' <summary>
    ''' Company whose users are listed and under which new users are made; it starts as xIdAzienda
    ''' and can be replaced through ID_AZIENDA.
    ''' </summary>
    Dim cIdAzienda As Long

    Public WriteOnly Property ID_AZIENDA As Long
        Set(value As Long)
            cIdAzienda = value
            ' Each assignment reloads the list at once, so setting it after New queries twice:
            ' first for xIdAzienda, then for the given company.
            AggiornaDati()
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        ' Without ID_AZIENDA (clsTD_UTENTI.Seleziona) the list is the current company's.
        cIdAzienda = xIdAzienda
        AggiornaDati()
    End Sub

    Public Sub AggiornaDati()
        ' Filtered by company only, not by studio, unlike the list of professionals.
        Dim vCmd As New SqlCommand("SELECT ID, USERNAME, AMMINISTRATORE, ATTIVO, CAMBIOPASSWORD FROM TD_UTENTI WHERE ID_AZIENDA=@ID_AZIENDA ORDER BY USERNAME", Connection)
        vCmd.Parameters.AddWithValue("@ID_AZIENDA", cIdAzienda)
        BindData(vCmd)
    End Sub

    Private Sub BindData(ByVal vCmd As SqlCommand)
        cDataTable.Clear()
        RiempiDataTableComando(cDataTable, vCmd)
        ' Set to Nothing first so the grid rebinds to the refilled table, which is the same
        ' object.
        GridUtenti.DataSource = Nothing
        GridUtenti.DataSource = cDataTable
        GridUtenti.Views(0).RefreshData()
    End Sub

    ''' <summary>
    ''' Focused row's ID; 0 for an empty list or an unreadable cell, which the buttons take as
    ''' "nothing chosen".
    ''' </summary>
    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                Id = GridViewUtenti.GetRowCellValue(GridViewUtenti.FocusedRowHandle, "ID")
            Else
                Id = 0
            End If
        Catch ex As Exception
            Id = 0
        End Try
    End Function

    Private Sub PuntaRecord(ByVal vid As Long)
        Dim cm As CurrencyManager = CType(BindingContext(GridUtenti.DataSource, GridUtenti.DataMember), CurrencyManager)
        Dim pd As PropertyDescriptor = cm.GetItemProperties()("ID")
        GridViewUtenti.FocusedRowHandle = GridViewUtenti.GetRowHandle(CType(cm.List, IBindingList).Find(pd, vid))
    End Sub

    Public Sub Conferma()
        ' Only a focused row lets the form hide with Tag "C"; Hide keeps it alive for the caller
        ' to read Id.
        If Id() = 0 Then Exit Sub
        Tag = "C"
        Hide()
    End Sub

    Public Sub Annulla()
        Tag = "A"
        Hide()
    End Sub

    Private Sub cmdConferma_Click(sender As Object, e As EventArgs) Handles cmdConferma.Click
        Conferma()
    End Sub

    Private Sub cmdAnnulla_Click(sender As Object, e As EventArgs) Handles cmdAnnulla.Click
        Annulla()
    End Sub

    Private Sub GridUtenti_DoubleClick(sender As Object, e As EventArgs) Handles GridUtenti.DoubleClick
        Conferma()
    End Sub

    Private Sub cmdNuovo_Click(sender As Object, e As EventArgs) Handles cmdNuovo.Click
        Dim cU As New clsTD_UTENTI
        ' A result above 0 is the new user's ID; the list is then reloaded and focused on that
        ' user.
        Dim nId As Long = cU.Nuovo(cIdAzienda, licIdStudio)
        If nId > 0 Then
            AggiornaDati()
            PuntaRecord(nId)
        End If
    End Sub

    Private Sub cmdModifica_Click(sender As Object, e As EventArgs) Handles cmdModifica.Click
        Dim lId As Long = Id()
        If lId = 0 Then Exit Sub
        Dim cU As New clsTD_UTENTI
        ' Reloaded and refocused only when Edit returns True.
        If cU.Edit(lId) Then
            AggiornaDati()
            PuntaRecord(lId)
        End If
    End Sub

    Private Sub cmdPassword_Click(sender As Object, e As EventArgs) Handles cmdPassword.Click
        Dim lId As Long = Id()
        If lId = 0 Then Exit Sub
        Dim cU As New clsTD_UTENTI
        ' CambiaPassword's result is not read, so the list is reloaded and refocused on the same
        ' user in every case.
        cU.CambiaPassword(lId)
        AggiornaDati()
        PuntaRecord(lId)
    End Sub

End Class
