''' <summary>
''' Lists the published packages (SYS_PACKAGES) and lets the Developer publish or delete them
''' through clsSYS_PACKAGES. Publishing creates a package or raises the version of the package with
''' the same file name. Deleting removes the package's stored file and its workstation records. The
''' grid is reloaded after each change, and Id reads the focused row's ID, or 0 when the list is
''' empty.
''' </summary>
Public Class frmGestionePackages
    Private cPackages As New clsSYS_PACKAGES
    Private cDataTable As New DataTable

    Public Sub New()
        InitializeComponent()
        ' The list is loaded in the constructor, so the form shows the packages before it is
        ' displayed.
        AggiornaDati()
    End Sub

    Public Sub AggiornaDati()
        cDataTable.Clear()
        RiempiDataTable(cDataTable, "SELECT ID, NOME_FILE, VERSIONE, DATA FROM SYS_PACKAGES ORDER BY NOME_FILE")
        GridControl1.DataSource = Nothing
        GridControl1.DataSource = cDataTable
    End Sub

    Friend Function Id() As Long
        If cDataTable.Rows.Count > 0 Then
            Id = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "ID")
        Else
            Id = 0
        End If
    End Function

    ''' <summary>
    ''' Publishes a file as a package, or as the next version of the package with its name.
    ''' </summary>
    Private Sub cmdPubblica_Click(sender As Object, e As EventArgs) Handles cmdPubblica.Click
        Using dlg As New OpenFileDialog
            dlg.Title = "Seleziona il file da pubblicare"
            ' Cancelling the file dialog leaves without reloading the list.
            If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
            If Not cPackages.Pubblica(dlg.FileName) Then
                MsgBox("Errore nella pubblicazione del file", MsgBoxStyle.Critical, cApplicationName)
            End If
        End Using
        AggiornaDati()
    End Sub

    Private Sub cmdElimina_Click(sender As Object, e As EventArgs) Handles cmdElimina.Click
        If Id() = 0 Then Exit Sub
        ' DefaultButton2 makes No the default answer, so pressing Enter does not delete.
        If MsgBox("Eliminare il package selezionato?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, cApplicationName) = MsgBoxResult.No Then Exit Sub
        cPackages.Elimina(Id())
        AggiornaDati()
    End Sub

    Private Sub cmdChiudi_Click(sender As Object, e As EventArgs) Handles cmdChiudi.Click
        ' The form is hidden, not closed, so the same instance can be shown again.
        Me.Hide()
    End Sub

End Class
