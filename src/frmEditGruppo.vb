' Edits one section's description and three license flags, and lists that section's groups in a
' grid sorted by ORDINE. Setting ID_SEZIONE loads the section record into the controls and fills
' the grid. After that, Id() reads the focused row's ID, which the edit, move and delete actions
' work on. Moves swap ORDINE between neighbouring groups, reload the grid and refocus the moved
' row through PuntaRecord. cDataTable and cNumeroRighe hold the last query result that all these
' steps share, so ID_SEZIONE has to be set before any button is used.
Imports TALVOVEX.FunzionidiBase

Public Class frmEditGruppo
    ''' <summary>
    ''' The same table object is cleared and refilled by BindData, so the grid, Id() and
    ''' RiordinaElementi always see the latest query result.
    ''' </summary>
    Private cDataTable As New DataTable
    Public WriteOnly Property ID_SEZIONE() As Long
        Set(ByVal value As Long)
            ' cIdSezione is stored first because both Locate and the grid query in AggiornaDati
            ' read it.
            cIdSezione = value
            cSezione.Locate(cIdSezione)
            RecuperaDatiSezione()
            AggiornaDati() ' carica griglia
        End Set
    End Property
    Private cIdSezione As Long
    Private cSezione As New clsT_SEZIONI
    Public Sub RecuperaDatiSezione()
        txtDescrizione.Text = cSezione.DESCRIZIONE
        chkLicB.Checked = cSezione.LIC_B
        chkLicF.Checked = cSezione.LIC_F
        chkLicP.Checked = cSezione.LIC_P
    End Sub
    Public Sub RegistraDatiSezione()
        ' The record is located again before writing, so the values in the controls are saved onto
        ' the section identified by cIdSezione.
        cSezione.Locate(cIdSezione)
        cSezione.DESCRIZIONE = txtDescrizione.Text
        cSezione.LIC_B = chkLicB.Checked
        cSezione.LIC_F = chkLicF.Checked
        cSezione.LIC_P = chkLicP.Checked
        cSezione.Registra()
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        fAziSelezionaSezione = False
        Me.Close()
    End Sub

    Sub AggiornaDati()
        Dim vQuery As String
        ' The numeric section id is concatenated into the query, and sorting by ORDINE then ID
        ' keeps rows with equal ORDINE in a stable order.
        vQuery = "SELECT        TOP (100) PERCENT ORDINE, DESCRIZIONE, ID, LIC_B, LIC_F, LIC_P
FROM            dbo.T_GRUPPI
WHERE        (ID_T_SEZIONE = " & cIdSezione.ToString & ")
ORDER BY ORDINE, ID"
        BindData(vQuery)
    End Sub
    Private Sub BindData(Optional ByVal vStringaSql As String = "")
        cDataTable.Clear()
        Dim vCmmSQL As String
        If Len(vStringaSql) > 0 Then
            vCmmSQL = vStringaSql
        Else
            ' An empty argument falls back to a query on the parameters table.
            vCmmSQL = "Select * from parametri order by id"
        End If
        RiempiDataTable(cDataTable, vCmmSQL)

        ' Clearing DataSource first makes the grid rebind to the same, refilled table object.
        GridDomande.DataSource = Nothing
        GridDomande.DataSource = cDataTable
        GridDomande.Views(0).RefreshData
        Try
            ' The row count becomes the last position for SpostaGiu and the base for a new group's
            ' ORDINE.
            cNumeroRighe = cDataTable.Rows.Count
        Catch ex As Exception
            cNumeroRighe = 0
        End Try
    End Sub

    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                ' Returns 0 when the table is empty or reading the cell throws, and every caller
                ' treats 0 as no selection.
                Id = GridViewDomande.GetRowCellValue(GridViewDomande.FocusedRowHandle, "ID")
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Private Sub PuntaRecord(vId As Long)
        Dim vDT As CurrencyManager
        ' The grid's binding manager is searched for the row whose ID equals vId.
        vDT = CType(Me.BindingContext.Item(GridDomande.DataSource, GridDomande.DataMember), CurrencyManager)
        Dim Prop As System.ComponentModel.PropertyDescriptor
        Prop = vDT.GetItemProperties().Item("ID")
        Dim nRow As Integer
        ' The list position is turned into the grid row handle, as the two differ once the view
        ' no longer shows rows in data-source order.
        nRow = CType(vDT.List, System.ComponentModel.IBindingList).Find(Prop, vId)
        GridViewDomande.FocusedRowHandle = GridViewDomande.GetRowHandle(nRow)
    End Sub

    Private cNumeroRighe As Short = 0

    Private Sub frmEditGruppo_Load(sender As Object, e As EventArgs) Handles Me.Load


    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        EditGruppo()

    End Sub

    Public Sub EditGruppo()
        If Id() = 0 Then ' nessun gruppo selezionato
            Exit Sub
        End If
        Dim vfrmEditDomande As New frmEditDomande
        vfrmEditDomande.MdiParent = frmAvvio
        vfrmEditDomande.ID_GRUPPO = Id()
        vfrmEditDomande.Show()

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        SpostaGiu()
    End Sub


    Public Sub SpostaSu()
        Dim vIdRecord As Long
        vIdRecord = Id()
        If vIdRecord <> 0 Then
            Dim vGruppo As New clsT_GRUPPI
            vGruppo.Locate(vIdRecord)
            ' Example: a group at ORDINE 3 looks for its section's group at ORDINE 2. If one is
            ' found, that group gets 3 and the moved group gets 2; otherwise nothing changes.
            If vGruppo.ORDINE <> 1 Then
                Dim vOrdine As Short = vGruppo.ORDINE
                vGruppo.LocateIndice(cIdSezione, vOrdine - 1)
                If vGruppo.SELEZIONATO = True Then
                    vGruppo.ORDINE = vOrdine
                    vGruppo.Registra()
                    vGruppo.Locate(vIdRecord)
                    vGruppo.ORDINE = vOrdine - 1
                    vGruppo.Registra()
                    AggiornaDati()
                    PuntaRecord(vIdRecord)
                End If
            End If

        End If
    End Sub
    Public Sub SpostaGiu()
        Dim vIdRecord As Long
        vIdRecord = Id()
        If vIdRecord <> 0 Then
            Dim vGruppo As New clsT_GRUPPI
            vGruppo.Locate(vIdRecord)
            ' The bottom position matches cNumeroRighe only while ORDINE values run 1..n without
            ' gaps, which RiordinaElementi restores after a delete.
            If vGruppo.ORDINE <> cNumeroRighe Then
                Dim vOrdine As Short = vGruppo.ORDINE
                vGruppo.LocateIndice(cIdSezione, vOrdine + 1)
                If vGruppo.SELEZIONATO = True Then
                    vGruppo.ORDINE = vOrdine
                    vGruppo.Registra()
                    vGruppo.Locate(vIdRecord)
                    vGruppo.ORDINE = vOrdine + 1
                    vGruppo.Registra()
                    AggiornaDati()
                    PuntaRecord(vIdRecord)
                End If
            End If
        End If
    End Sub


    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        SpostaSu()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim vfrmNuovoGruppo As New frmNuovoGruppo()
        Dim vIdRecord As Long
        vfrmNuovoGruppo.NUOVO = True
        ' The new group is placed after the last row, for example 4 rows give ORDINE 5.
        vfrmNuovoGruppo.ORDINE = cNumeroRighe + 1
        vfrmNuovoGruppo.ID_SEZIONE = cIdSezione
        vfrmNuovoGruppo.ShowDialog()
        ' The grid is reloaded and the new group is focused only in the Tag "C" branch, and the
        ' dialog is closed in both cases.
        If vfrmNuovoGruppo.Tag Is "C" Then
            AggiornaDati() ' carica griglia
            vIdRecord = vfrmNuovoGruppo.ID_GRUPPO
            PuntaRecord(vIdRecord)
        End If
        vfrmNuovoGruppo.Close()

    End Sub

    Private Sub GridDomande_DoubleClick(sender As Object, e As EventArgs) Handles GridDomande.DoubleClick
        EditGruppo()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim vIdRecord As Long
        vIdRecord = Id()
        If vIdRecord <> 0 Then
            ' Deletion is refused while questions in T_DOMANDE belong to the group or D_GRUPPI
            ' rows refer to it.
            If RowCountSqlGenerico("SELECT ID FROM T_DOMANDE WHERE ID_T_GRUPPO=" & vIdRecord.ToString) > 0 Then
                MsgBoxEsteso("Non è possibile eliminare la sezione perchè contiene delle domande", 5)
                Exit Sub
            End If
            If RowCountSqlGenerico("SELECT ID FROM D_GRUPPI WHERE ID_T_GRUPPO=" & vIdRecord.ToString) > 0 Then
                MsgBoxEsteso("Non è possibile eliminare il gruppo perchè utilizzato in fascicoli clienti", 5)
                Exit Sub
            End If
            Dim vGruppo As New clsT_GRUPPI
            vGruppo.Elimina(vIdRecord)
            ' Renumbering runs after the delete so the remaining groups close the gap left by the
            ' removed ORDINE.
            RiordinaElementi()
            AggiornaDati()
        End If
    End Sub

    Public Sub RiordinaElementi()
        ' The table is reloaded first so the loop sees the rows left after a deletion in ORDINE,
        ' ID order, and for example orders 1, 2, 4 become 1, 2, 3.
        AggiornaDati()

        Dim vT_Gruppi As New clsT_GRUPPI

        Dim vOrdine As Short = 1

        For i = 0 To cDataTable.Rows.Count - 1
            vT_Gruppi.Locate(cDataTable.Rows(i)("ID"))
            vT_Gruppi.ORDINE = vOrdine
            vT_Gruppi.Registra()
            vOrdine += 1
        Next

    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        RegistraDatiSezione()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Puts back into the controls the values cSezione held when it was last located or saved,
        ' which discards unsaved edits.
        RecuperaDatiSezione()
    End Sub
End Class
