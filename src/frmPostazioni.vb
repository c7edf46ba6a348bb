Imports System.Data.SqlClient

''' <summary>
''' The workstations (LICENZE_HWID) bound to a licence code, and removing one of them.
''' </summary>
Public Class frmPostazioni

    ''' <summary>
    ''' One table is reused for every refresh, which is why BindData clears it first.
    ''' </summary>
    Dim cDataTable As New DataTable
    Dim cIdCode As String = ""

    ''' <summary>
    ''' Setting the licence code also sets the caption, for example "Postazioni ABC", and loads that
    ''' code's workstations.
    ''' </summary>
    Public WriteOnly Property IDCODE As String
        Set(value As String)
            cIdCode = value
            Text = "Postazioni " & value
            AggiornaDati()
        End Set
    End Property

    Public Sub AggiornaDati()
        ' The oldest release comes first.
        Dim vCmd As New SqlCommand("SELECT ID, HWID, DATA_RILASCIO, DATA_AGGIORNAMENTO, AGGIORNAMENTO FROM LICENZE_HWID WHERE IDCODE=@IDCODE ORDER BY DATA_RILASCIO", Connection)
        vCmd.Parameters.AddWithValue("@IDCODE", cIdCode)
        BindData(vCmd)
    End Sub

    Private Sub BindData(ByVal vCmd As SqlCommand)
        cDataTable.Clear()
        RiempiDataTableComando(cDataTable, vCmd)
        ' Clearing the data source and setting it again makes the grid rebind to the refilled
        ' table.
        GridPostazioni.DataSource = Nothing
        GridPostazioni.DataSource = cDataTable
        GridPostazioni.Views(0).RefreshData()
    End Sub

    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                ' A focused row whose ID can't be read falls to the Catch and gives 0, which
                ' cmdElimina treats as no selection.
                Id = GridViewPostazioni.GetRowCellValue(GridViewPostazioni.FocusedRowHandle, "ID")
            Else
                Id = 0
            End If
        Catch ex As Exception
            Id = 0
        End Try
    End Function

    Private Sub cmdElimina_Click(sender As Object, e As EventArgs) Handles cmdElimina.Click
        If Id() = 0 Then Exit Sub
        If MsgBox("Eliminare la postazione selezionata?", vbYesNo, cApplicationName) = vbNo Then Exit Sub
        Dim cL As New clsLICENZE_HWID
        ' The row is removed by its own ID, not by HWID, and the grid is reloaded afterwards.
        cL.Elimina(Id())
        AggiornaDati()
    End Sub

    Private Sub cmdChiudi_Click(sender As Object, e As EventArgs) Handles cmdChiudi.Click
        Me.Close()
    End Sub

End Class
