Imports System.Data.SqlClient
Imports System.ComponentModel

''' <summary>
''' The studio's downloadable models (MODELLI): select one, add or edit one. Id is the model code.
''' Tag "C" confirmed, "A" cancelled.
''' </summary>
Public Class frmSelezionaModelli

    ''' <summary>
    ''' One table is reused for every refresh, which is why BindData clears it before refilling.
    ''' </summary>
    Dim cDataTable As New DataTable
    Dim cIdStudio As Long

    ''' <summary>
    ''' Setting the studio loads its models at once, sorted by description.
    ''' </summary>
    Public WriteOnly Property ID_STUDIO As Long
        Set(value As Long)
            cIdStudio = value
            AggiornaDati()
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub AggiornaDati()
        Dim vCmd As New SqlCommand("SELECT ID, DESCRIZIONE, VERSIONE, TIPOLOGIA, NOME_FILE, DATA FROM MODELLI WHERE ID_STUDIO=@ID_STUDIO ORDER BY DESCRIZIONE", Connection)
        vCmd.Parameters.AddWithValue("@ID_STUDIO", cIdStudio)
        BindData(vCmd)
    End Sub

    Private Sub BindData(ByVal vCmd As SqlCommand)
        cDataTable.Clear()
        RiempiDataTableComando(cDataTable, vCmd)
        GridModelli.DataSource = Nothing
        GridModelli.DataSource = cDataTable
        GridModelli.Views(0).RefreshData()
    End Sub

    ''' <summary>
    ''' The model code is a string, so "" stands for no selection. It is returned when the list is
    ''' empty or the focused cell can't be read.
    ''' </summary>
    Friend Function Id() As String
        Try
            If cDataTable.Rows.Count > 0 Then
                Id = GridViewModelli.GetRowCellValue(GridViewModelli.FocusedRowHandle, "ID")
            Else
                Id = ""
            End If
        Catch ex As Exception
            Id = ""
        End Try
    End Function

    ''' <summary>
    ''' The code is matched against the bound ID column, and the grid focuses the row found.
    ''' </summary>
    Private Sub PuntaRecord(ByVal vid As String)
        Dim cm As CurrencyManager = CType(BindingContext(GridModelli.DataSource, GridModelli.DataMember), CurrencyManager)
        Dim pd As PropertyDescriptor = cm.GetItemProperties()("ID")
        GridViewModelli.FocusedRowHandle = GridViewModelli.GetRowHandle(CType(cm.List, IBindingList).Find(pd, vid))
    End Sub

    Public Sub Conferma()
        ' With no model selected, the form stays open and Tag is not set.
        If Id() = "" Then Exit Sub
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

    Private Sub GridModelli_DoubleClick(sender As Object, e As EventArgs) Handles GridModelli.DoubleClick
        Conferma()
    End Sub

    Private Sub cmdNuovo_Click(sender As Object, e As EventArgs) Handles cmdNuovo.Click
        Dim cM As New clsMODELLI
        ' Nuovo gives "" when cancelled and "0" when the insert failed.
        Dim nId As String = cM.Nuovo(cIdStudio)
        ' "" and "0" both mean no model was added, so the list is left as it is.
        If nId <> "" And nId <> "0" Then
            AggiornaDati()
            PuntaRecord(nId)
        End If
    End Sub

    Private Sub cmdModifica_Click(sender As Object, e As EventArgs) Handles cmdModifica.Click
        Dim lId As String = Id()
        If lId = "" Then Exit Sub
        Dim cM As New clsMODELLI
        ' The list is reloaded only when Edit returns True. Otherwise the grid and its focus stay
        ' unchanged.
        If cM.Edit(lId) Then
            AggiornaDati()
            ' The rebind does not keep the focus, so the edited model is selected again by its
            ' code.
            PuntaRecord(lId)
        End If
    End Sub

End Class
