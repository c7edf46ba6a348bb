' Lets the user pick one unexpired licence whose AUTH_IDCODE matches the code set through IdCode.
' Setting IdCode runs the query and fills the grid. After the form hides, the caller reads Id()
' for the focused row's ID, and Tag holds "C" for a confirmed choice or "A" for cancel.
Imports DevExpress.XtraPrinting.Native.ExportOptionsPropertiesNames
Imports DevExpress.XtraEditors
Imports Devexpress.Data
Imports System.Net.WebRequestMethods
Imports DevExpress.XtraPrinting
Imports DevExpress.CodeParser
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet


Public Class frmSelezionaAuthId



    Dim cDataSet As New DataSet
    Private cIdCode As String

    Private Sub frmSelezionaAuthId_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Public WriteOnly Property IdCode As String
        Set(value As String)
            cIdCode = value
            AggiornaDati()
        End Set
    End Property
    Sub AggiornaDati()
        Dim vStringa As String
        ' Single quotes are doubled so the code stays inside the SQL string literal.
        vStringa = "SELECT        TOP (100) PERCENT ID, IDCODE, UTENZA
FROM            dbo.LICENZE
WHERE        (AUTH_IDCODE = '" + cIdCode.ToString.Replace("'", "''") + "') AND (SCADUTO = 0)
ORDER BY UTENZA"

        BindData(vStringa)
        ' Focuses the last row, which is the highest UTENZA in sort order.
        GridViewLicenze.MoveLast()

    End Sub
    Private Sub BindData(Optional ByVal vStringaSql As String = "")
        Dim vStringa As String

        cDataSet.Clear()

        If Len(vStringaSql) > 0 Then
            vStringa = vStringaSql
        Else
            vStringa = "Select * from parametri order by id"
        End If

        FunzionidiBase.AggiungiTabella(cDataSet, "documenti", vStringa)

        ' Clearing DataSource first makes the grid rebind even though the same DataSet is assigned
        ' again.
        GridLicenze.DataSource = Nothing
        GridLicenze.DataSource = cDataSet
        GridLicenze.DataMember = "documenti"


        GridLicenze.Views(0).RefreshData()

    End Sub


    Friend Function Id() As Long
        Try
            ' A result of 0 means nothing is selectable, either because no rows were loaded or
            ' because reading the cell failed.
            If cDataSet.Tables(0).Rows.Count > 0 Then
                Dim LicenzaId As Long = CLng(GridViewLicenze.GetRowCellValue(GridViewLicenze.FocusedRowHandle, "ID"))
                Id = LicenzaId
            Else
                Id = 0
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Hides only when a licence is focused; otherwise the dialog stays open.
        If Id() <> 0 Then
            Me.Tag = "C"
            Me.Hide()
        End If
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Tag = "A"
        Me.Hide()
    End Sub
End Class
