' Shows a DevExpress grid of the notices from D_AVVISI that belong to one file ID. Assigning
' ID_FASCICOLO stores the ID and reloads the grid at once, so callers need no separate refresh
' call. AggiornaDati builds the query and BindData fills the shared cDataTable and binds it. Id
' reads the ID of the focused row, and the close button marks Tag and hides the form.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Public Class frmAvvisiFascicolo

    Dim cDataTable As New DataTable
    Dim cIdFascicolo As Long

    Public WriteOnly Property ID_FASCICOLO() As Long
        Set(value As Long)
            cIdFascicolo = value
            AggiornaDati()

        End Set
    End Property

    Public Sub AggiornaDati()
        Dim strsql As String


        ' The right outer joins keep every notice of the file even when it has no section or
        ' group, which then show as empty. Rows sort by section order, then group order.
        strsql = "SELECT        TOP (100) PERCENT dbo.D_AVVISI.ID, dbo.D_AVVISI.TIPO, dbo.T_SEZIONI.DESCRIZIONE AS SEZIONE, dbo.T_GRUPPI.DESCRIZIONE AS GRUPPO
FROM            dbo.T_SEZIONI RIGHT OUTER JOIN
                         dbo.D_SEZIONI ON dbo.T_SEZIONI.ID = dbo.D_SEZIONI.ID_T_SEZIONE RIGHT OUTER JOIN
                         dbo.T_GRUPPI RIGHT OUTER JOIN
                         dbo.D_GRUPPI ON dbo.T_GRUPPI.ID = dbo.D_GRUPPI.ID_T_GRUPPO RIGHT OUTER JOIN
                         dbo.D_AVVISI ON dbo.D_GRUPPI.ID = dbo.D_AVVISI.ID_GRUPPO ON dbo.D_SEZIONI.ID = dbo.D_AVVISI.ID_SEZIONE
WHERE        (dbo.D_AVVISI.ID_FASCICOLO = " & cIdFascicolo.ToString & ")
ORDER BY dbo.T_SEZIONI.ORDINE, dbo.T_GRUPPI.ORDINE"


        BindData(strsql)


    End Sub
    Private Sub BindData(Optional vStringaSql As String = "")

        Dim strsql As String

        ' Clearing first stops a reload from adding rows on top of the previous file's rows.
        cDataTable.Clear()

        If Len(vStringaSql) > 0 Then
            strsql = vStringaSql
        Else
            strsql = "Select * from parametri order by id"
        End If

        RiempiDataTable(cDataTable, strsql)


        ' Setting Nothing before the same table makes the grid rebind.
        GridFascicoli.DataSource = Nothing
        GridFascicoli.DataSource = cDataTable

        GridFascicoli.Views(0).RefreshData()




    End Sub


    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                ' With no focused row or no ID value, the conversion throws and the Catch returns
                ' 0.
                Id = GridViewFascicoli.GetRowCellValue(GridViewFascicoli.FocusedRowHandle, "ID")
            Else
                Id = 0
            End If
        Catch ex As Exception
            Id = 0
        End Try
    End Function
    Private Sub PuntaRecord(ByVal vid As Long)

        Dim cm As CurrencyManager
        Dim prop As System.ComponentModel.PropertyDescriptor
        Dim rowcount As Integer

        cm = CType(Me.BindingContext(GridFascicoli.DataSource, GridFascicoli.DataMember), CurrencyManager)
        prop = cm.GetItemProperties()("ID")
        ' Find gives the list index of the row with this ID, and GetRowHandle maps it to a grid
        ' handle.
        rowcount = CType(cm.List, System.ComponentModel.IBindingList).Find(prop, vid)
        GridViewFascicoli.FocusedRowHandle = GridViewFascicoli.GetRowHandle(rowcount)

    End Sub


    Private Sub frmAvvisiFascicolo_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' "C" lets the caller tell that the button closed the form. Hide keeps the instance, so it
        ' can be shown again.
        Tag = "C" 'close
        Me.Hide()


    End Sub


End Class
