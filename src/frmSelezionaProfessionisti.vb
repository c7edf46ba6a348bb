Imports System.Data.SqlClient
Imports System.ComponentModel

''' <summary>
''' The studio's professionals (TD_PROFESSIONISTI): select one, add or edit one. Tag "C"
''' confirmed, "A" cancelled.
''' </summary>
Public Class frmSelezionaProfessionisti

    ''' <summary>
    ''' Refilled in place on each reload, never replaced, so the grid and PuntaRecord keep working
    ''' on the same table object.
    ''' </summary>
    Dim cDataTable As New DataTable

    Public Sub New()
        InitializeComponent()
        AggiornaDati()
    End Sub

    Public Sub AggiornaDati()
        Dim vCmd As New SqlCommand("SELECT ID, NOMINATIVO, IDCODE, ATTIVO FROM TD_PROFESSIONISTI WHERE ID_STUDIO=@ID_STUDIO ORDER BY NOMINATIVO", Connection)
        vCmd.Parameters.AddWithValue("@ID_STUDIO", licIdStudio)
        BindData(vCmd)
    End Sub

    Private Sub BindData(ByVal vCmd As SqlCommand)
        cDataTable.Clear()
        RiempiDataTableComando(cDataTable, vCmd)
        ' Setting DataSource to Nothing first makes the grid rebind to the refilled table, which
        ' is the same object as before.
        GridProfessionisti.DataSource = Nothing
        GridProfessionisti.DataSource = cDataTable
        GridProfessionisti.Views(0).RefreshData()
    End Sub

    ''' <summary>
    ''' ID of the focused row, or 0 when the list is empty or the cell cannot be read; callers take
    ''' 0 as "nothing chosen".
    ''' </summary>
    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                Id = GridViewProfessionisti.GetRowCellValue(GridViewProfessionisti.FocusedRowHandle, "ID")
            Else
                Id = 0
            End If
        Catch ex As Exception
            Id = 0
        End Try
    End Function

    ''' <summary>
    ''' Focuses the row whose ID is vid: Find gives its index in the bound list, e.g. 2 for the
    ''' third name in order, and GetRowHandle maps that to the grid's row handle.
    ''' </summary>
    Private Sub PuntaRecord(ByVal vid As Long)
        Dim cm As CurrencyManager = CType(BindingContext(GridProfessionisti.DataSource, GridProfessionisti.DataMember), CurrencyManager)
        Dim pd As PropertyDescriptor = cm.GetItemProperties()("ID")
        GridViewProfessionisti.FocusedRowHandle = GridViewProfessionisti.GetRowHandle(CType(cm.List, IBindingList).Find(pd, vid))
    End Sub

    Public Sub Conferma()
        ' Without a chosen row the form stays open and Tag keeps its previous value.
        If Id() = 0 Then Exit Sub
        Tag = "C"
        ' Hidden, not closed, so the caller can still read Tag and Id.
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

    Private Sub GridProfessionisti_DoubleClick(sender As Object, e As EventArgs) Handles GridProfessionisti.DoubleClick
        Conferma()
    End Sub

    Private Sub cmdNuovo_Click(sender As Object, e As EventArgs) Handles cmdNuovo.Click
        Dim f As New frmEditProfessionista
        f.NUOVO = True
        f.ShowDialog()
        ' The list is reloaded and refocused on the editor's ID only when the editor was
        ' confirmed.
        If f.Tag Is "C" Then
            AggiornaDati()
            PuntaRecord(f.ID)
        End If
        f.Close()
    End Sub

    Private Sub cmdModifica_Click(sender As Object, e As EventArgs) Handles cmdModifica.Click
        Dim lId As Long = Id()
        If lId = 0 Then Exit Sub
        Dim f As New frmEditProfessionista
        f.ID = lId
        f.ShowDialog()
        If f.Tag Is "C" Then
            AggiornaDati()
            PuntaRecord(lId)
        End If
        f.Close()
    End Sub

End Class
