' Shows the sections of one version in a grid and lets the user add, open, reorder and delete
' them. Setting ID_VERSIONE stores the version id and calls AggiornaDati, which refills the shared
' DataTable and row count that the other methods read. Edit, move and delete act on the id of the
' focused grid row. After each change the data is reloaded, and PuntaRecord refocuses the affected
' row where it applies. Moves swap ORDINE with a neighbour, and a delete renumbers the remaining
' sections from 1.
Imports System.ComponentModel

Public Class frmEditSezione
    ''' <summary>
    ''' Filled by BindData and read by Id, RiordinaElementi and AggiornaDati's row count.
    ''' </summary>
    Private cDataTable As New DataTable
    Private cIdVersione As Long
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        fAziSelezionaSezione = False
        Me.Close()
    End Sub
    ''' <summary>
    ''' Row count from the last AggiornaDati. It is the lower bound of the move-down check and the
    ''' base of a new section's ORDINE.
    ''' </summary>
    Private cNumeroRighe As Short = 0
    Private Sub frmEditSezione_Load(sender As Object, e As EventArgs) Handles Me.Load


    End Sub


    Public WriteOnly Property ID_VERSIONE As Long
        Set(value As Long)
            Me.cIdVersione = value
            ' The setter reloads the grid at once, so the grid must already exist when this is
            ' assigned.
            AggiornaDati()
        End Set
    End Property


    Public Sub AggiornaDati()
        Dim qry As String
        ' The version id is concatenated as a number. Sorting by ORDINE then ID keeps rows with
        ' equal ORDINE in a fixed order.
        qry = "SELECT        TOP (100) PERCENT dbo.T_SEZIONI.ID, dbo.T_SEZIONI.ORDINE, dbo.T_SEZIONI.DESCRIZIONE, dbo.T_SEZIONI.LIC_B, dbo.T_SEZIONI.LIC_F, dbo.T_SEZIONI.LIC_P, 
                         dbo.T_TIPOLOGIA_SEZIONI.DESCRIZIONE AS TIPOLOGIA_SEZIONE
FROM            dbo.T_SEZIONI INNER JOIN
                         dbo.T_TIPOLOGIA_SEZIONI ON dbo.T_SEZIONI.ID_TIPOLOGIA = dbo.T_TIPOLOGIA_SEZIONI.ID
WHERE        (dbo.T_SEZIONI.ID_T_VERSIONE = " & cIdVersione.ToString & ")
ORDER BY dbo.T_SEZIONI.ORDINE, dbo.T_SEZIONI.ID"
        BindData(qry)
        Try
            cNumeroRighe = cDataTable.Rows.Count
        Catch ex As Exception
            cNumeroRighe = 0
        End Try

    End Sub
    ''' <summary>
    ''' Reloads first so the table holds the current database order, then writes ORDINE 1, 2, 3 in
    ''' that order. For example, remaining rows with ORDINE 1 and 3 become 1 and 2.
    ''' </summary>
    Public Sub RiordinaElementi()
        AggiornaDati()
        Dim objDbss As New clsT_SEZIONI
        Dim n As Short = 1
        For i As Integer = 0 To cDataTable.Rows.Count - 1
            objDbss.Locate(cDataTable.Rows(i)("ID"))
            objDbss.ORDINE = n
            objDbss.Registra()
            n += 1
        Next
    End Sub
    Private Sub BindData(Optional vStringaSql As String = "")
        Dim sqlStr As String
        ' Clearing before the refill keeps rows from the previous query from piling up. An empty
        ' query falls back to reading parametri.
        cDataTable.Clear()
        If Len(vStringaSql) > 0 Then
            sqlStr = vStringaSql
        Else
            sqlStr = "Select * from parametri order by id"
        End If
        RiempiDataTable(cDataTable, sqlStr)
        ' Setting the source to Nothing first makes the grid rebind even though the same table
        ' object is assigned again.
        GridSezioni.DataSource = Nothing
        GridSezioni.DataSource = cDataTable
        GridSezioni.Views(0).RefreshData()
    End Sub

    ''' <summary>
    ''' Returns 0 when the table is empty or the lookup throws. Every caller treats 0 as no
    ''' selection and stops.
    ''' </summary>
    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                Id = GridViewSezioni.GetRowCellValue(GridViewSezioni.FocusedRowHandle, "ID")
            Else
                Id = 0
            End If
        Catch ex As Exception
            Id = 0
        End Try
    End Function

    ''' <summary>
    ''' Finds the row whose ID equals vid in the bound list through the CurrencyManager. It then
    ''' converts that list index into a grid row handle and focuses it.
    ''' </summary>
    Private Sub PuntaRecord(vid As Long)
        Dim cm As CurrencyManager = BindingContext(GridSezioni.DataSource, GridSezioni.DataMember)
        Dim pd As PropertyDescriptor = cm.GetItemProperties()("ID")
        Dim foundRowIndex As Integer = CType(cm.List, IBindingList).Find(pd, vid)
        GridViewSezioni.FocusedRowHandle = GridViewSezioni.GetRowHandle(foundRowIndex)

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        EditSezione()
    End Sub

    Public Sub EditSezione()
        If Id() = 0 Then Exit Sub
        Dim objForm As New frmEditGruppo

        objForm.MdiParent = frmAvvio
        objForm.ID_SEZIONE = Id()
        objForm.Show()
    End Sub
    Private Sub GridSezioni_Click(sender As Object, e As EventArgs) Handles GridSezioni.Click

    End Sub

    Private Sub GridSezioni_DoubleClick(sender As Object, e As EventArgs) Handles GridSezioni.DoubleClick
        EditSezione()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        AggiungiSezione()

    End Sub



    ''' <summary>
    ''' The dialog signals confirmation by setting its Tag to "C". The new section goes last, so
    ''' with 4 rows it gets ORDINE 5. The tipologia id is the combo index plus one, so the first
    ''' item maps to 1.
    ''' </summary>
    Public Sub AggiungiSezione()
        Dim objForm As New frmNuovaSezione()
        objForm.ID_FASCICOLO = cIdVersione
        objForm.ShowDialog()
        If objForm.Tag Is "C" Then
            Dim newId As Long
            Dim newOrdine As Short
            newId = xSys.GetNextTicket(0)
            newOrdine = cNumeroRighe + 1
            Dim objDbss As New clsT_SEZIONI
            objDbss.ID_T_VERSIONE = cIdVersione
            objDbss.ORDINE = newOrdine
            objDbss.DESCRIZIONE = objForm.txtDescrizione.Text
            objDbss.LIC_B = objForm.chkLicB.Checked
            objDbss.LIC_F = objForm.chkLicF.Checked
            objDbss.LIC_P = objForm.chkLicP.Checked
            objDbss.ID_TIPOLOGIA = objForm.cmbTipologia.SelectedIndex + 1

            objDbss.Inserisci(newId)
            ' Reload before PuntaRecord so the new row exists in the table, then open its editor
            ' on the focused row.
            AggiornaDati()
            PuntaRecord(newId)
            EditSezione()
        End If
        objForm.Close()
        objForm.Dispose()


    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        SpostaGiu()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        SpostaSu()
    End Sub
    ''' <summary>
    ''' Swaps ORDINE with the section just above. At ORDINE 3, the section at 2 becomes 3 and this
    ''' one becomes 2. Nothing changes if LocateIndice finds no section at that position.
    ''' </summary>
    Public Sub SpostaSu()
        Dim cId As Long
        Dim cProgressivo As Short
        Dim nProgressivo As Short
        Dim objdbss As New clsT_SEZIONI
        cId = Id()
        If cId = 0 Then Exit Sub
        objdbss.Locate(cId)
        If objdbss.ORDINE = 1 Then Exit Sub
        cProgressivo = objdbss.ORDINE
        nProgressivo = cProgressivo - 1
        objdbss.LocateIndice(cIdVersione, nProgressivo)
        If objdbss.SELEZIONATO Then
            objdbss.ORDINE = cProgressivo
            objdbss.Registra()
            objdbss.Locate(cId)
            objdbss.ORDINE = nProgressivo
            objdbss.Registra()
            AggiornaDati()
            PuntaRecord(cId)
        End If

    End Sub

    ''' <summary>
    ''' Mirror of SpostaSu. It stops when ORDINE already equals the row count, for example 5 of 5.
    ''' </summary>
    Public Sub SpostaGiu()
        Dim cId As Long
        Dim cProgressivo As Short
        Dim nProgressivo As Short
        Dim objdbss As New clsT_SEZIONI
        cId = Id()
        If cId = 0 Then Exit Sub
        objdbss.Locate(cId)
        If objdbss.ORDINE = cNumeroRighe Then Exit Sub
        cProgressivo = objdbss.ORDINE
        nProgressivo = cProgressivo + 1
        objdbss.LocateIndice(cIdVersione, nProgressivo)
        If objdbss.SELEZIONATO Then
            objdbss.ORDINE = cProgressivo
            objdbss.Registra()
            objdbss.Locate(cId)
            objdbss.ORDINE = nProgressivo
            objdbss.Registra()
            AggiornaDati()
            PuntaRecord(cId)
        End If

    End Sub
    ''' <summary>
    ''' Deletion is refused while the section has groups or appears in D_SEZIONI. After deleting,
    ''' RiordinaElementi closes the gap in ORDINE.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim cId As Long
        cId = Id()
        If cId = 0 Then Exit Sub
        If RowCountSqlGenerico("SELECT ID FROM T_GRUPPI WHERE ID_T_SEZIONE=" & cId.ToString) > 0 Then
            MsgBoxEsteso("Non è possibile eliminare la sezione perchè contiene dei gruppi", 5)
            Exit Sub
        End If

        If RowCountSqlGenerico("SELECT ID FROM D_SEZIONI WHERE ID_T_SEZIONE=" & cId.ToString) > 0 Then
            MsgBoxEsteso("Non è possibile eliminare la sezione perchè utilizzato in fascicoli clienti", 5)
            Exit Sub
        End If
        Dim objDbss As New clsT_SEZIONI
        objDbss.Elimina(cId)
        RiordinaElementi()
        AggiornaDati()
    End Sub
End Class
