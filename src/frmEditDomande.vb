' Edits one question group: its header fields sit in text and check boxes, and its questions are
' listed in a grid ordered by ORDINE then ID. Setting ID_GRUPPO must come first, because cIdGruppo
' and cNumeroRighe feed every later query, move and insert. Each action that writes to the
' database is followed by AggiornaDati to reload the grid, then PuntaRecord to refocus the
' affected question by ID. Moves, inserts and the renumbering all assume the ORDINE values in a
' group run from 1 to the row count.
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Public Class frmEditDomande
    Dim cDataTable As New DataTable
    Dim cIdGruppo As Long
    Dim cGruppo As New clsT_GRUPPI
    ''' <summary>
    ''' Row count from the last grid load. It is the bottom limit for SpostaGiu and the source of
    ''' ORDINE for a new question.
    ''' </summary>
    Dim cNumeroRighe As Int16 = 0
    ''' <summary>
    ''' Locate must run before RecuperaDatiGruppo, which reads the located cGruppo, and the grid
    ''' loads last.
    ''' </summary>
    Public WriteOnly Property ID_GRUPPO As Long
        Set(ByVal value As Long)
            cIdGruppo = value
            cGruppo.Locate(cIdGruppo)
            RecuperaDatiGruppo()
            AggiornaDati()
        End Set
    End Property
    Public Sub RecuperaDatiGruppo()
        txtDescrizione.Text = cGruppo.DESCRIZIONE
        chkLicB.Checked = cGruppo.LIC_B
        chkLicF.Checked = cGruppo.LIC_F
        chkLicP.Checked = cGruppo.LIC_P
        chkAllegati.Checked = cGruppo.ALLEGATO
        chkAllegatoSingolo.Checked = cGruppo.ALLEGATO_SINGOLO
        chkNote.Checked = cGruppo.NOTE
        chkScadenza.Checked = cGruppo.SCADENZA
        chkFrequenza.Checked = cGruppo.FREQUENZA
        txtDescrizioneAllegato.Text = cGruppo.DESCRIZIONE_ALLEGATO
    End Sub
    ''' <summary>
    ''' Re-locates by cIdGruppo before copying control values, so Registra writes onto this group's
    ''' record whatever cGruppo last held.
    ''' </summary>
    Public Sub RegistraDatiGruppo()
        cGruppo.Locate(cIdGruppo)
        cGruppo.DESCRIZIONE = txtDescrizione.Text
        cGruppo.LIC_B = chkLicB.Checked
        cGruppo.LIC_F = chkLicF.Checked
        cGruppo.LIC_P = chkLicP.Checked
        cGruppo.ALLEGATO = chkAllegati.Checked
        cGruppo.ALLEGATO_SINGOLO = chkAllegatoSingolo.Checked
        cGruppo.NOTE = chkNote.Checked
        cGruppo.SCADENZA = chkScadenza.Checked
        cGruppo.FREQUENZA = chkFrequenza.Checked
        cGruppo.DESCRIZIONE_ALLEGATO = txtDescrizioneAllegato.Text
        cGruppo.Registra()
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ' Clears the shared flag fAziSelezionaSezione before the form closes.
        fAziSelezionaSezione = False
        Me.Close()
    End Sub

    Public Sub AggiornaDati()
        ' The group id is a Long, so concatenation yields a plain number. Sorting by ID after
        ' ORDINE keeps rows with equal ORDINE in a stable order.
        Dim vSelect As String = "SELECT        TOP (100) PERCENT ID, ORDINE, DOMANDA, LIC_B, LIC_F, LIC_P
FROM            dbo.T_DOMANDE
WHERE        (ID_T_GRUPPO = " + cIdGruppo.ToString() + ")
ORDER BY ORDINE, ID"
        BindData(vSelect)

    End Sub
    ''' <summary>
    ''' An empty argument falls back to the parametri query. Setting DataSource to Nothing before
    ''' assigning the same DataTable forces the grid to rebind to the refilled rows.
    ''' </summary>
    Private Sub BindData(Optional ByVal vStringaSql As String = "")
        cDataTable.Clear()
        Dim StringaSql As String
        If Len(vStringaSql) > 0 Then StringaSql = vStringaSql Else StringaSql = "Select * from parametri order by id"
        FunzionidiBase.RiempiDataTable(cDataTable, StringaSql)
        GridFascicoli.DataSource = Nothing
        GridFascicoli.DataSource = cDataTable
        GridFascicoli.Views(0).RefreshData()
        Try
            cNumeroRighe = cDataTable.Rows.Count
        Catch ex As Exception
            cNumeroRighe = 0
        End Try
    End Sub
    ''' <summary>
    ''' Returns the ID of the focused grid row, or 0 when the table is empty or the read throws.
    ''' Callers treat 0 as no selection, because a nonzero Long tests True in If.
    ''' </summary>
    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                Id = GridViewFascicoli.GetRowCellValue(GridViewFascicoli.FocusedRowHandle, "ID")
            Else
                Id = 0
            End If
        Catch ex As Exception
            Id = 0
        End Try
    End Function
    ''' <summary>
    ''' Uses IBindingList.Find on the bound list's ID property to get the list index, then converts
    ''' it to a grid row handle. It must run after AggiornaDati so the index matches the reloaded
    ''' data.
    ''' </summary>
    Public Sub PuntaRecord(ByVal vid As Long)
        Dim bm As CurrencyManager = Me.BindingContext(GridFascicoli.DataSource, GridFascicoli.DataMember)
        Dim pro As PropertyDescriptor = bm.GetItemProperties().Item("ID")
        Dim rowCorr As Integer = CType(bm.List, IBindingList).Find(pro, vid)
        GridViewFascicoli.FocusedRowHandle = GridViewFascicoli.GetRowHandle(rowCorr)

    End Sub
    Private Sub frmEditGruppo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub chkAllegati_CheckedChanged(sender As Object, e As EventArgs) Handles chkAllegati.CheckedChanged
        VerificaCheckBox()
    End Sub
    ''' <summary>
    ''' Unchecking Allegati also clears AllegatoSingolo, so a group can't keep the single-attachment
    ''' flag without attachments.
    ''' </summary>
    Public Sub VerificaCheckBox()
        If chkAllegati.Checked Then
            chkAllegatoSingolo.Enabled = True
        Else
            chkAllegatoSingolo.Checked = False
            chkAllegatoSingolo.Enabled = False
        End If
    End Sub
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        EditDomanda()
    End Sub
    Public Sub EditDomanda()
        Dim vIdDomanda As Long
        Dim vFinestra As frmEditDomanda
        vIdDomanda = Id()
        If vIdDomanda Then
            vFinestra = New frmEditDomanda()
            vFinestra.ID_DOMANDA = vIdDomanda
            vFinestra.ShowDialog()
            ' Reloads and refocuses only when the dialog leaves its Tag as "C"; otherwise the grid
            ' is left as it was.
            If vFinestra.Tag Is "C" Then
                AggiornaDati()
                PuntaRecord(vIdDomanda)
            End If
            vFinestra.Dispose()
        End If
    End Sub
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        RegistraDatiGruppo()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        RecuperaDatiGruppo()
    End Sub
    ''' <summary>
    ''' Swaps ORDINE with the question just above it. For example, at ORDINE 3, LocateIndice loads
    ''' the question at 2, which is saved as 3, and the moved question is then saved as 2. The
    ''' single vTipologia object is reused, so the neighbour must be saved before Locate reloads the
    ''' moved one. SELEZIONATO skips the swap when no question holds that order.
    ''' </summary>
    Public Sub SpostaSu()
        Dim vIdDomanda As Long
        Dim vTipologia As clsT_DOMANDE
        Dim vOrdine As Int16
        vIdDomanda = Id()
        If vIdDomanda Then
            vTipologia = New clsT_DOMANDE
            vTipologia.Locate(vIdDomanda)
            If vTipologia.ORDINE <> 1 Then
                vOrdine = vTipologia.ORDINE
                vTipologia.LocateIndice(cIdGruppo, vOrdine - 1)
                If vTipologia.SELEZIONATO Then
                    vTipologia.ORDINE = vOrdine
                    vTipologia.Registra()
                    vTipologia.Locate(vIdDomanda)
                    vTipologia.ORDINE = vOrdine - 1
                    vTipologia.Registra()
                    AggiornaDati()
                    PuntaRecord(vIdDomanda)
                End If
            End If
        End If
    End Sub
    Public Sub SpostaGiu()
        Dim vIdDomanda As Long
        Dim vTipologia As clsT_DOMANDE
        Dim vOrdine As Int16
        vIdDomanda = Id()
        If vIdDomanda Then
            vTipologia = New clsT_DOMANDE
            vTipologia.Locate(vIdDomanda)
            ' The last position equals cNumeroRighe only if orders run 1..n with no gaps;
            ' RiordinaElementi restores that.
            If vTipologia.ORDINE <> cNumeroRighe Then
                vOrdine = vTipologia.ORDINE
                vTipologia.LocateIndice(cIdGruppo, vOrdine + 1)
                If vTipologia.SELEZIONATO Then
                    vTipologia.ORDINE = vOrdine
                    vTipologia.Registra()
                    vTipologia.Locate(vIdDomanda)
                    vTipologia.ORDINE = vOrdine + 1
                    vTipologia.Registra()
                    AggiornaDati()
                    PuntaRecord(vIdDomanda)
                End If
            End If
        End If
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        SpostaGiu()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        SpostaSu()
    End Sub

    ''' <summary>
    ''' The new question is appended with ORDINE = row count + 1. After confirmation its ID is read
    ''' back from the dialog so the new row can be focused.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim vFinestra As New frmEditDomanda
        Dim vIdRecord As Long
        vFinestra.NUOVO = True
        vFinestra.ORDINE = cNumeroRighe + 1
        vFinestra.ID_T_GRUPPO = cIdGruppo
        vFinestra.ShowDialog()
        If vFinestra.Tag Is "C" Then
            AggiornaDati()
            vIdRecord = vFinestra.ID_DOMANDA
            PuntaRecord(vIdRecord)
        End If
        vFinestra.Close()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim vIdDomanda As Long
        Dim vDomanda As clsT_DOMANDE
        vIdDomanda = Id()

        If vIdDomanda Then
            ' Refuses deletion while any D_DOMANDE row still references this question.
            Dim lContatore = FunzionidiBase.RowCountSqlGenerico("SELECT ID FROM D_DOMANDE WHERE ID_T_DOMANDE=" + vIdDomanda.ToString())
            If lContatore > 0 Then
                MsgBoxEsteso("Non è possibile eliminare la domamnda perchè utilizzata in fascicoli clienti", 5)
                Exit Sub
            End If
            vDomanda = New clsT_DOMANDE
            vDomanda.Elimina(vIdDomanda)
            ' Renumbers after deletion to close the gap left in ORDINE, which the move buttons
            ' depend on.
            RiordinaElementi()
            AggiornaDati()
        End If
    End Sub
    ''' <summary>
    ''' Reads the group's questions in the grid's order into a separate table and rewrites ORDINE as
    ''' 1, 2, 3 and so on. For example, orders 1, 2, 4 become 1, 2, 3, and two rows at 2 are split
    ''' by ID into 2 and 3. The grid is not reloaded after the rewrite, so callers follow with
    ''' AggiornaDati.
    ''' </summary>
    Public Sub RiordinaElementi()
        AggiornaDati()
        Dim vElemento As New clsT_DOMANDE
        Dim vOrdine As Int16 = 1
        Dim vstringa As String = "SELECT        TOP (100) PERCENT ID, ORDINE, DOMANDA, LIC_B, LIC_F, LIC_P
FROM            dbo.T_DOMANDE
WHERE        (ID_T_GRUPPO = " + cIdGruppo.ToString() + ")
ORDER BY ORDINE, ID"
        Dim vTabella As New DataTable
        FunzionidiBase.RiempiDataTable(vTabella, vstringa)
        For Each row As DataRow In vTabella.Rows
            vElemento.Locate(row("ID"))
            vElemento.ORDINE = vOrdine
            vElemento.Registra()
            vOrdine += 1
        Next
    End Sub

    Private Sub GridFascicoli_Click(sender As Object, e As EventArgs) Handles GridFascicoli.Click

    End Sub

    Private Sub GridFascicoli_DoubleClick(sender As Object, e As EventArgs) Handles GridFascicoli.DoubleClick
        EditDomanda()
    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub SimpleButton9_Click_1(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        ' No is the default button. Any answer other than No runs the renumbering and reloads the
        ' grid.
        Dim vScelta = MsgBox("Forzare un riordino delle domande ?", vbYesNo + vbDefaultButton2, cApplicationName)
        If vScelta <> vbNo Then
            RiordinaElementi()
            AggiornaDati()
        End If
    End Sub
End Class
