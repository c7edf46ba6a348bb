' Shows the sections of one version (rows of T_SEZIONI joined to their type description) in
' GridSezioni, and lets the user add, open, reorder and delete them. Setting ID_VERSIONE loads the
' grid through AggiornaDati, BindData and RiempiDataTable, and stores the row count in
' cNumeroRighe. Each change is written through clsT_SEZIONI. The grid is then reloaded, and
' PuntaRecord moves the focus back to the affected row by ID. Id() reads the ID of the focused row
' and returns 0 when there is none; callers use 0 to mean nothing is selected.
Imports System.ComponentModel
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors

Public Class frmEditModelliDomanda
    Private cDataTable As New DataTable
    Private cIdVersione As Long
    ''' <summary>
    ''' Row count from the last AggiornaDati. AggiungiSezione uses it to place a new section last,
    ''' and SpostaGiu uses it as the highest ORDINE, so it is only correct right after a reload.
    ''' </summary>
    Private cNumeroRighe As Short = 0

    ''' <summary>
    ''' Setting the version stores it and reloads the grid at once, so the query always uses the
    ''' value just assigned.
    ''' </summary>
    Public WriteOnly Property ID_VERSIONE As Long
        Set(value As Long)
            cIdVersione = value
            AggiornaDati()
        End Set
    End Property

#Region "Evento del Crud"
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        VariabiliTALSATIX.fAziSelezionaSezione = False
        Me.Close()
    End Sub
#End Region
    Private Sub frmEditSezione_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Public Sub AggiornaDati()
        ' Ordering by ORDINE and then ID keeps rows that share an ORDINE in a fixed order, and
        ' RiordinaElementi renumbers in exactly this order.
        Dim xSql As String = "SELECT        TOP (100) PERCENT dbo.T_SEZIONI.ID, dbo.T_SEZIONI.ORDINE, dbo.T_SEZIONI.DESCRIZIONE, dbo.T_SEZIONI.LIC_B, dbo.T_SEZIONI.LIC_F, dbo.T_SEZIONI.LIC_P, 
                         dbo.T_TIPOLOGIA_SEZIONI.DESCRIZIONE AS TIPOLOGIA_SEZIONE
FROM            dbo.T_SEZIONI INNER JOIN
                         dbo.T_TIPOLOGIA_SEZIONI ON dbo.T_SEZIONI.ID_TIPOLOGIA = dbo.T_TIPOLOGIA_SEZIONI.ID
WHERE        (dbo.T_SEZIONI.ID_T_VERSIONE = " & cIdVersione.ToString & ")
ORDER BY dbo.T_SEZIONI.ORDINE, dbo.T_SEZIONI.ID"
        BindData(xSql)

        Try
            cNumeroRighe = cDataTable.Rows.Count
        Catch ex As Exception
            cNumeroRighe = 0
        End Try
    End Sub

    ''' <summary>
    ''' Reloads, then rewrites ORDINE as 1..N in grid order, which closes gaps: orders 1, 3, 4
    ''' become 1, 2, 3. It does not reload afterwards, so callers must call AggiornaDati to show the
    ''' new values.
    ''' </summary>
    Public Sub RiordinaElementi()

        AggiornaDati()
        Dim xS As New clsT_SEZIONI
        Dim I As Integer
        Dim xOrdine As Short
        xOrdine = 1
        For I = 0 To cDataTable.Rows.Count - 1
            xS.Locate(cDataTable.Rows(I)("ID"))
            xS.ORDINE = xOrdine
            xS.Registra()
            xOrdine += 1
        Next

    End Sub

    ''' <summary>
    ''' The table is cleared and refilled in place. Setting DataSource to Nothing first makes the
    ''' grid rebind even though it gets the same DataTable object back. An empty SQL string falls
    ''' back to a query on parametri.
    ''' </summary>
    Private Sub BindData(Optional vStringaSql As String = "")

        Dim xSQL As String
        cDataTable.Clear()
        If Len(vStringaSql) > 0 Then
            xSQL = vStringaSql
        Else
            xSQL = "Select * from parametri order by id"
        End If
        RiempiDataTable(cDataTable, xSQL)
        GridSezioni.DataSource = Nothing
        GridSezioni.DataSource = cDataTable
        GridSezioni.Views(0).RefreshData()
    End Sub

    Friend Function Id() As Long
        Dim xId As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                xId = GridViewSezioni.GetRowCellValue(GridViewSezioni.FocusedRowHandle, "ID")
            Else
                xId = 0
            End If
        Catch ex As Exception
            xId = 0
        End Try

        Return (xId)
    End Function

    ''' <summary>
    ''' Finds the list index of the row whose ID equals vid through the form's CurrencyManager,
    ''' turns that index into a grid row handle and gives it the focus.
    ''' </summary>
    Private Sub PuntaRecord(ByVal vid As Long)
        Dim cm As CurrencyManager
        cm = CType(Me.BindingContext(GridSezioni.DataSource, GridSezioni.DataMember), CurrencyManager)
        Dim currencyPos As PropertyDescriptor
        currencyPos = cm.GetItemProperties.Item("ID")
        Dim rowIndex As Integer
        rowIndex = CType(cm.List, IBindingList).Find(currencyPos, vid)
        Me.GridViewSezioni.FocusedRowHandle = Me.GridViewSezioni.GetRowHandle(rowIndex)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        EditSezione()

    End Sub
    ''' <summary>
    ''' Opens the focused section in frmEditGruppo as an MDI child. It does nothing when Id() is 0.
    ''' </summary>
    Public Sub EditSezione()
        If Me.Id <> 0 Then
            Dim xf As New frmEditGruppo
            xf.MdiParent = My.Forms.frmAvvio
            xf.ID_SEZIONE = Me.Id
            xf.Show()
        End If
    End Sub

    Private Sub GridSezioni_Click(sender As Object, e As EventArgs) Handles GridSezioni.Click

    End Sub

    Private Sub GridSezioni_DoubleClick(sender As Object, e As EventArgs) Handles GridSezioni.DoubleClick

        EditSezione()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        AggiungiSezione()

    End Sub
    Public Sub AggiungiSezione()

        Dim xf As New frmNuovaSezione
        xf.ID_FASCICOLO = Me.cIdVersione
        xf.ShowDialog()
        ' A Tag of "C" from the dialog means the user confirmed. The ticket is taken first and
        ' passed to Inserisci, so after the reload PuntaRecord(n) can focus the new row and
        ' EditSezione can open it.
        If xf.Tag Is "C" Then
            Dim n As Long
            n = xSys.GetNextTicket(0)

            ' ORDINE appends the section: with 4 rows it gets 5. ID_TIPOLOGIA is the combo
            ' position plus one, so the first entry maps to 1.
            Dim xT = New clsT_SEZIONI With {
            .ID_T_VERSIONE = cIdVersione,
            .ORDINE = cNumeroRighe + 1,
            .DESCRIZIONE = xf.txtDescrizione.Text,
            .LIC_B = xf.chkLicB.Checked,
            .LIC_F = xf.chkLicF.Checked,
            .LIC_P = xf.chkLicP.Checked,
            .ID_TIPOLOGIA = xf.cmbTipologia.SelectedIndex + 1
            }
            xT.Inserisci(n)
            AggiornaDati()
            PuntaRecord(n)
            EditSezione()
        End If
        xf.Close()


    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        SpostaGiu()

    End Sub

    ''' <summary>
    ''' Swaps ORDINE with the section above. For a section at 3, LocateIndice finds the one at 2; if
    ''' SELEZIONATO is not True, nothing is changed. Otherwise the neighbour is saved as 3 and the
    ''' moved section as 2. The same object is reused, so the second Locate is needed before the
    ''' second Registra.
    ''' </summary>
    Public Sub SpostaSu()

        Dim vIdElemento As Long
        vIdElemento = Me.Id

        If vIdElemento = 0 Then
            Exit Sub
        End If
        Dim xV As New clsT_SEZIONI
        xV.Locate(vIdElemento)
        If xV.ORDINE = 1 Then
            Exit Sub
        End If
        Dim xOrdineAttuale As Short
        xOrdineAttuale = xV.ORDINE
        xV.LocateIndice(cIdVersione, xOrdineAttuale - 1)

        If xV.SELEZIONATO <> True Then
            Exit Sub
        End If

        xV.ORDINE = xOrdineAttuale
        xV.Registra()

        xV.Locate(vIdElemento)
        xV.ORDINE = xOrdineAttuale - 1

        xV.Registra()
        AggiornaDati()
        PuntaRecord(vIdElemento)


    End Sub
    Public Sub SpostaGiu()

        Dim vIdElemento As Long
        vIdElemento = Me.Id

        If vIdElemento = 0 Then
            Exit Sub
        End If
        Dim xV As New clsT_SEZIONI
        xV.Locate(vIdElemento)
        ' The section whose ORDINE equals the row count is taken as the last one and is not moved.
        If xV.ORDINE = cNumeroRighe Then
            Exit Sub
        End If
        Dim xOrdineAttuale As Short
        xOrdineAttuale = xV.ORDINE
        xV.LocateIndice(cIdVersione, xOrdineAttuale + 1)

        If xV.SELEZIONATO <> True Then
            Exit Sub
        End If

        xV.ORDINE = xOrdineAttuale
        xV.Registra()

        xV.Locate(vIdElemento)
        xV.ORDINE = xOrdineAttuale + 1

        xV.Registra()
        AggiornaDati()
        PuntaRecord(vIdElemento)

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click

        SpostaSu()

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Dim vId As Long
        vId = Me.Id
        If vId = 0 Then
            Exit Sub
        End If
        Dim nRec As Long
        ' Deletion is refused while any group in T_GRUPPI, or any row in D_SEZIONI, still refers
        ' to the section.
        nRec = RowCountSqlGenerico("SELECT ID FROM T_GRUPPI WHERE ID_T_SEZIONE=" & vId.ToString)
        If nRec > 0 Then
            MsgBoxEsteso("Non è possibile eliminare la sezione perchè contiene dei gruppi", 5)
            Exit Sub
        End If

        nRec = RowCountSqlGenerico("SELECT ID FROM D_SEZIONI WHERE ID_T_SEZIONE=" & vId.ToString)
        If nRec > 0 Then
            MsgBoxEsteso("Non è possibile eliminare la sezione perchè utilizzato in fascicoli clienti", 5)
            Exit Sub
        End If


        Dim xS As New clsT_SEZIONI
        xS.Elimina(vId)
        ' Renumbers the remaining sections to close the gap. The reload that follows updates the
        ' grid and cNumeroRighe.
        RiordinaElementi()

        AggiornaDati()

    End Sub

End Class
