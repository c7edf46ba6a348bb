''' <summary>
''' Shows a pick list of diary typologies from dbo.CRM_TIPOLOGIA_DIARIO (rows with ID above 0,
''' sorted by DESCRIZIONE) in a grid bound to a form-level DataSet. AggiornaDati builds the query
''' and BindData fills the "documenti" table and rebinds the grid. Confirming sets Tag to "C" and
''' cancelling sets it to "A". Confirming works by double-click, button or F10, and cancelling by
''' button or F9. Both hide the form instead of closing it, and Id then returns the focused row's
''' ID.
''' </summary>
Public Class frmSelezionaTIPOLOGIA_DIARIO
    Dim ds As New DataSet
    Dim dt As New DataTable
    Private Sub frmSelezionaTIPOLOGIA_DIARIO_Load(sender As Object, e As EventArgs) Handles Me.Load
        AggiornaDati()
    End Sub
    Private Sub frmSelezionaRisorsa_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
    Public Sub New()

        InitializeComponent()
        AggiornaDati()

    End Sub
    Public Sub AggiornaDati()

        Dim sSql As String = ""
        sSql = "select * from dbo.CRM_TIPOLOGIA_DIARIO where ID>0"
        sSql &= " order by DESCRIZIONE"
        BindData(sSql)

    End Sub

    Private Sub PuntaRecord(vid As Long)
        ' Find on the bound list returns the list index of the row whose ID matches vid.
        ' GetRowHandle turns that index into the grid's row handle before focus moves.
        Dim cm As CurrencyManager = DirectCast(Me.BindingContext(GridControl1.DataSource, GridControl1.DataMember), CurrencyManager)
        Dim pdc As ComponentModel.PropertyDescriptorCollection = cm.GetItemProperties
        Dim pdcID As ComponentModel.PropertyDescriptor = pdc("ID")
        Dim Riga As Integer = DirectCast(cm.List, ComponentModel.IBindingList).Find(pdcID, vid)
        GridView1.FocusedRowHandle = GridView1.GetRowHandle(Riga)
    End Sub
    Private Sub BindData(Optional vTesto As String = "")


        ' Clearing the DataSet drops rows from an earlier load before the table is filled again.
        ds.Clear()
        Dim strsql As String
        If Len(vTesto) > 0 Then
            strsql = vTesto
        Else
            strsql = "Select * from parametri order by id"
        End If
        FunzionidiBase.AggiungiTabella(ds, "documenti", strsql)
        ' Setting DataSource to Nothing first makes the grid rebind even though the same DataSet
        ' instance is assigned again.
        GridControl1.DataSource = Nothing
        GridControl1.DataSource = ds
        GridControl1.DataMember = "documenti"


        GridControl1.Views(0).RefreshData()


    End Sub
    Friend Function Id() As Long

        ' An empty result returns 0 instead of reading a cell through the focused row handle.
        If ds.Tables(0).Rows.Count > 0 Then
            Return CLng(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "ID"))
        Else
            Return 0
        End If


    End Function
    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick
        SimpleButton10_Click(sender, e)
    End Sub
    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        Conferma()
    End Sub
    Sub Annulla()
        ' Hide keeps the form and its DataSet alive, so Tag and Id can still be read afterwards.
        Me.Tag = "A"
        Me.Hide()
    End Sub
    Sub Conferma()
        Try
            ' With no rows the form stays open and Tag keeps its previous value. Any exception is
            ' swallowed.
            If ds.Tables(0).Rows.Count > 0 Then
                Me.Tag = "C"
                Me.Hide()
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Annulla()
    End Sub

    Private Sub frmSelezionaTIPOLOGIA_DIARIO_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F10 Then Conferma()
        If e.KeyCode = Keys.F9 Then Annulla()

    End Sub
End Class
