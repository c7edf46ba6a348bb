''' <summary>
''' Lists the packages a workstation has not installed at their current version and installs all of
''' them at once. Setting HWID loads the list from clsSYS_PACKAGES.ElencoAggiornamenti. Each install
''' writes the file and records the version, so installed packages drop out when the list is
''' reloaded.
''' </summary>
Public Class frmSelezionaAggiornamenti
    Private cHWID As String = ""
    Private cPackages As New clsSYS_PACKAGES
    Private cDataTable As New DataTable

    ''' <summary>
    ''' The workstation: setting it lists the packages it has not installed.
    ''' </summary>
    Public WriteOnly Property HWID As String
        Set(value As String)
            cHWID = value
            AggiornaDati()
        End Set
    End Property

    Public Sub AggiornaDati()
        ' The list is a new table each time, not the old one refilled.
        cDataTable = cPackages.ElencoAggiornamenti(cHWID)
        GridControl1.DataSource = Nothing
        GridControl1.DataSource = cDataTable
    End Sub

    Private Sub cmdInstalla_Click(sender As Object, e As EventArgs) Handles cmdInstalla.Click
        ' Every listed package is installed, not just the focused one. A failure is reported and
        ' the loop goes on to the next package.
        For Each r As DataRow In cDataTable.Rows
            If Not cPackages.Installa(r("ID"), r("NOME_FILE"), r("VERSIONE"), cHWID) Then
                MsgBox("Errore nell'installazione di " & r("NOME_FILE"), MsgBoxStyle.Critical, cApplicationName)
            End If
        Next
        AggiornaDati()
        MsgBox("Aggiornamento dei packages completato", MsgBoxStyle.OkOnly, cApplicationName)
    End Sub

    Private Sub cmdChiudi_Click(sender As Object, e As EventArgs) Handles cmdChiudi.Click
        Me.Hide()
    End Sub

End Class
