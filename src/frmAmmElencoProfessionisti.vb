' Lists the current studio's professionals in a grid. The constructor loads data at once:
' AggiornaDati builds the query and passes it to BindData, which refills the shared cDataTable and
' rebinds GridSezioni. Id reads the focused row of that table, and PuntaRecord moves the focus
' within it.
Imports System.ComponentModel

''' <summary>
''' Form elenco Professionisti
''' </summary>
Public Class frmAmmElencoProfessionisti
    Sub New()
        InitializeComponent()
        AggiornaDati()
    End Sub
    Public Sub AggiornaDati()
        Dim SQL As String = "" & _
          "SELECT        TOP (100) PERCENT ID, IDCODE, NOMINATIVO, ATTIVO" & vbCrLf & _
          "FROM            dbo.TD_PROFESSIONISTI" & vbCrLf & _
          "WHERE        (ID_STUDIO = " & licIdStudio.ToString & ")"
        ' When chkAttivi is checked, only rows with ATTIVO = 1 are kept; ORDER BY is appended
        ' afterwards so it always stays last in the query.
        If chkAttivi.Checked Then
            SQL = SQL & " AND (ATTIVO = 1)"
        End If
        SQL = SQL & " ORDER BY NOMINATIVO"
        BindData(SQL)
    End Sub
    Private cDataTable As New DataTable
    Private Sub BindData(Optional ByVal vStringaSql As String = "")
        ' The same table is reused across loads, so it is emptied first to keep old rows out of
        ' the new result.
        cDataTable.Clear()
        Dim strTabella As String
        If Len(vStringaSql) > 0 Then
            strTabella = vStringaSql
        Else
            strTabella = "Select * from parametri order by id"
        End If
        RiempiDataTable(cDataTable, strTabella)
        GridSezioni.DataSource = Nothing
        GridSezioni.DataSource = cDataTable
        GridSezioni.Views(0).RefreshData()
    End Sub
    ''' <summary>
    ''' Gives 0 when the table is empty or reading the cell fails, so 0 means no usable selection.
    ''' </summary>
    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                Id = CLng(GridViewSezioni.GetRowCellValue(GridViewSezioni.FocusedRowHandle, "ID"))
            Else
                Id = 0
            End If
        Catch ex As Exception
            Id = 0
        End Try
    End Function
    Private Sub PuntaRecord(ByVal vid As Long)
        Dim currencyManager1 As CurrencyManager = CType(BindingContext(GridSezioni.DataSource, GridSezioni.DataMember), CurrencyManager)
        Dim pdc As PropertyDescriptor = currencyManager1.GetItemProperties()("ID")
        Dim rowIndex As Integer = CType(currencyManager1.List, IBindingList).Find(pdc, vid)
        GridViewSezioni.FocusedRowHandle = GridViewSezioni.GetRowHandle(rowIndex)
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Me.Close()
    End Sub
    Private Sub frmAmmElencoClienti_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
