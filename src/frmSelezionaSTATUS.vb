' Shows the rows of dbo.CRM_STATUS with ID above zero, sorted by DESCRIZIONE, in a grid bound to
' the "documenti" table of a DataSet. The caller reads the result from Tag. It is "C" when the
' user confirms with a double-click, a button or F10 and at least one row exists, and "A" when the
' user cancels with a button or F9. Both paths hide the form rather than close it. Id then gives
' the focused row's ID, or 0 when nothing was loaded.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base

Public Class frmSelezionaSTATUS
    Dim ds As New DataSet
    Dim dt As New DataTable

    Private Sub frmSelezionaSTATUS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AggiornaDati()
    End Sub

    ''' <summary>
    ''' Data loads here and again in the Load handler, so the query runs twice before the form first
    ''' appears.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        AggiornaDati()

    End Sub


    Public Sub AggiornaDati()
        Dim vTesto As String = ""
        vTesto = "select * from dbo.CRM_STATUS where ID>0"

        vTesto += " order by DESCRIZIONE"

        BindData(vTesto)
    End Sub

    ''' <summary>
    ''' Uses the ID property descriptor to find the index of the row whose ID equals vid in the
    ''' bound list, then moves grid focus to that row.
    ''' </summary>
    Private Sub PuntaRecord(vid As Long)
        Dim vcm As CurrencyManager
        vcm = Me.BindingContext(GridControl1.DataSource, GridControl1.DataMember)
        Dim pdc As PropertyDescriptorCollection
        pdc = vcm.GetItemProperties()
        Dim pd As PropertyDescriptor
        pd = pdc.Item("ID")
        Dim IndexToSelect As Integer = CType(vcm.List, IBindingList).Find(pd, vid)
        GridView1.FocusedRowHandle = GridView1.GetRowHandle(IndexToSelect)
    End Sub

    Private Sub BindData(Optional ByVal vTesto As String = "")

        ' Clear removes the rows from every table in ds but keeps the tables themselves.
        ds.Clear()
        Dim vTabella As String

        If Len(vTesto) > 0 Then
            vTabella = vTesto
        Else
            vTabella = "Select * from parametri order by id"
        End If

        AggiungiTabella(ds, "documenti", vTabella)
        ' Setting the source to Nothing first makes the grid rebind even though ds is the same
        ' object.
        GridControl1.DataSource = Nothing
        GridControl1.DataSource = ds
        GridControl1.DataMember = "documenti"
        GridControl1.Views(0).RefreshData()

    End Sub

    Friend Function Id() As Long
        If ds.Tables(0).Rows.Count > 0 Then
            Id = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "ID")
        Else
            Id = 0
        End If


    End Function


    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        Conferma()
    End Sub

    Private Sub SimpleButton10_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton10.Click
        Conferma()
    End Sub

    Public Sub Annulla()
        Tag = "A"
        Me.Hide()
    End Sub

    Public Sub Conferma()
        Try

            ' Confirming with no rows leaves Tag unchanged and the form visible.
            If ds.Tables(0).Rows.Count > 0 Then
                Tag = "C"
                Me.Hide()
            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub SimpleButton8_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton8.Click
        Annulla()
    End Sub


    Private Sub frmSelezionaSTATUS_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        If e.KeyCode = Keys.F10 Then
            Conferma()
        End If
        If e.KeyCode = Keys.F9 Then
            Annulla()
        End If

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub
End Class
