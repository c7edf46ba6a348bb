' Lists questions marked for an intervention (A_INTERVENTO = 1, linked intervention id above 0)
' whose version is not locked and whose company belongs to the studio licIdStudio. From this list
' the user can view a question, edit its intervention, cancel the intervention or move it to
' another professional. AggiornaDati builds the SQL text from the two filter checkboxes and the
' chosen professional, then passes it to BindData, which refills the shared cDataTable bound to
' the grid. Each action starts from IdDomanda and does nothing when it returns 0. After a change,
' the list is reloaded through AggiornaDati.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls

Public Class frmAmmGestioneInterventi
    ''' <summary>
    ''' The single table bound to the grid. BindData clears and refills this same object, and the Id
    ''' functions check its row count before reading the grid.
    ''' </summary>
    Private cDataTable As New DataTable
    Public Sub New()
        InitializeComponent()
        ' Data is loaded during construction, so the first list uses the checkboxes' designer
        ' states and cIdProfessionista at 0.
        AggiornaDati()
    End Sub

    Public Sub AggiornaDati()
        ' The WHERE tests on D_VERSIONI.BLOCCATO and TD_AZIENDE.ID_STUDIO compare against values.
        ' Under SQL rules a NULL there fails the test, so rows where those outer joins found no
        ' version or company are dropped.
        Dim Sql As String = "SELECT        TOP (100) PERCENT dbo.D_DOMANDE.ID AS ID_DOMANDA, dbo.D_GRUPPI.ID AS ID_GRUPPO, dbo.T_DOMANDE.DOMANDA, dbo.T_GRUPPI.DESCRIZIONE AS GRUPPO, dbo.T_SEZIONI.DESCRIZIONE AS SEZIONE, 
                         dbo.D_DOMANDE.A_SI, dbo.D_DOMANDE.A_COMPLETATO, dbo.D_DOMANDE.A_ID_PROFESSIONISTA, dbo.D_DOMANDE.A_INTERVENTO, dbo.D_VERSIONI.ATTIVA, dbo.D_VERSIONI.BLOCCATO, 
                         dbo.TD_PROFESSIONISTI.NOMINATIVO, dbo.TD_AZIENDE.DENOMINAZIONE, dbo.T_TIPOLOGIA_SEZIONI.DESCRIZIONE AS TIPOLOGIA, dbo.T_SEZIONI.ID_TIPOLOGIA, dbo.D_SEZIONI.ID_T_SEZIONE, 
                         dbo.D_DOMANDE.A_ID_INTERVENTO, dbo.TD_INTERVENTI.DATA, dbo.TD_INTERVENTI.DATA_COMPLETAMENTO, dbo.TD_INTERVENTI.COMPLETATO, dbo.TD_INTERVENTI.INVIATO_A_CLIENTE, 
                         dbo.TD_INTERVENTI.FATTURA_CLIENTE, dbo.TD_INTERVENTI.FATTURA_PROFESSIONISTA, dbo.TD_INTERVENTI.CHIUSO, dbo.TD_INTERVENTI.DURATA
FROM            dbo.TD_PROFESSIONISTI RIGHT OUTER JOIN
                         dbo.T_DOMANDE RIGHT OUTER JOIN
                         dbo.TD_INTERVENTI RIGHT OUTER JOIN
                         dbo.D_DOMANDE ON dbo.TD_INTERVENTI.ID = dbo.D_DOMANDE.A_ID_INTERVENTO ON dbo.T_DOMANDE.ID = dbo.D_DOMANDE.ID_T_DOMANDE ON 
                         dbo.TD_PROFESSIONISTI.ID = dbo.D_DOMANDE.A_ID_PROFESSIONISTA LEFT OUTER JOIN
                         dbo.T_GRUPPI RIGHT OUTER JOIN
                         dbo.D_GRUPPI ON dbo.T_GRUPPI.ID = dbo.D_GRUPPI.ID_T_GRUPPO LEFT OUTER JOIN
                         dbo.TD_AZIENDE RIGHT OUTER JOIN
                         dbo.D_VERSIONI ON dbo.TD_AZIENDE.ID = dbo.D_VERSIONI.ID_AZIENDA RIGHT OUTER JOIN
                         dbo.D_SEZIONI LEFT OUTER JOIN
                         dbo.T_SEZIONI LEFT OUTER JOIN
                         dbo.T_TIPOLOGIA_SEZIONI ON dbo.T_SEZIONI.ID_TIPOLOGIA = dbo.T_TIPOLOGIA_SEZIONI.ID ON dbo.D_SEZIONI.ID_T_SEZIONE = dbo.T_SEZIONI.ID ON dbo.D_VERSIONI.ID = dbo.D_SEZIONI.ID_FASCICOLO ON 
                         dbo.D_GRUPPI.ID_SEZIONE = dbo.D_SEZIONI.ID ON dbo.D_DOMANDE.ID_GRUPPO = dbo.D_GRUPPI.ID
WHERE        (dbo.D_DOMANDE.A_INTERVENTO = 1) AND (dbo.D_VERSIONI.BLOCCATO = 0) AND (dbo.D_DOMANDE.A_ID_INTERVENTO > 0) AND (dbo.TD_AZIENDE.ID_STUDIO = " & licIdStudio.ToString & ")"
        ' The professional filter is added only when the box is checked and a professional has
        ' been picked. A checked box with cIdProfessionista still 0 shows every professional.
        If (chkProfessionista.Checked And cIdProfessionista > 0) Then
            Sql = Sql & " AND (dbo.D_DOMANDE.A_ID_PROFESSIONISTA = " & cIdProfessionista.ToString & ")"
        End If
        If (chkNonCompletati.Checked) Then
            Sql = Sql & " AND (dbo.D_DOMANDE.A_COMPLETATO=0)"
        End If
        ' ORDER BY is appended after all optional conditions, because each of them extends the
        ' WHERE clause with AND.
        Sql = Sql & " ORDER BY dbo.TD_AZIENDE.DENOMINAZIONE"
        BindData(Sql)
    End Sub

    ''' <summary>
    ''' An empty or omitted argument falls back to a query on the parametri table. AggiornaDati
    ''' always passes its own query.
    ''' </summary>
    Private Sub BindData(Optional ByVal vStringaSql As String = "")
        cDataTable.Clear()
        Dim Sql As String
        If Len(vStringaSql) > 0 Then
            Sql = vStringaSql
        Else
            Sql = "Select * from parametri order by id"
        End If
        FunzionidiBase.RiempiDataTable(cDataTable, Sql)
        ' The grid is detached and then given the same, now reloaded table object.
        GridSezioni.DataSource = Nothing
        GridSezioni.DataSource = cDataTable
        GridSezioni.Views(0).RefreshData()
    End Sub
    ''' <summary>
    ''' Returns the ID_DOMANDA of the focused grid row. It returns 0 when the table is empty or the
    ''' read throws, for example a conversion failure when no row is focused. Callers treat 0 as no
    ''' selection.
    ''' </summary>
    Friend Function IdDomanda() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                IdDomanda = GridViewSezioni.GetRowCellValue(GridViewSezioni.FocusedRowHandle, "ID_DOMANDA")
            Else
                IdDomanda = 0
            End If
        Catch ex As Exception
            IdDomanda = 0
        End Try
    End Function
    ''' <summary>
    ''' Same pattern for the ID_AZIENDA cell of the focused row. Any exception yields 0.
    ''' </summary>
    Friend Function IdAzienda() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                IdAzienda = GridViewSezioni.GetRowCellValue(GridViewSezioni.FocusedRowHandle, "ID_AZIENDA")
            Else
                IdAzienda = 0
            End If
        Catch ex As Exception
            IdAzienda = 0
        End Try
    End Function
    ''' <summary>
    ''' Same pattern for A_ID_INTERVENTO. Because the query keeps only rows where this is above 0, a
    ''' successful read returns a positive id.
    ''' </summary>
    Friend Function IdIntervento() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                IdIntervento = GridViewSezioni.GetRowCellValue(GridViewSezioni.FocusedRowHandle, "A_ID_INTERVENTO")
            Else
                IdIntervento = 0
            End If
        Catch ex As Exception
            IdIntervento = 0
        End Try
    End Function

    ''' <summary>
    ''' Finds the row whose "ID_DOMANDA" matches vid in the bound list and focuses it.
    ''' </summary>
    Private Sub PuntaRecord(ByVal vid As Long)
        ' Here is how the row is found. The form's BindingContext supplies the CurrencyManager for
        ' the grid's source, whose property descriptors give ID_DOMANDA. IBindingList.Find returns
        ' the list index of the first match. GetRowHandle turns that data-source index into the
        ' view's row handle, which can differ when the view is sorted.
        Dim MyCm As CurrencyManager = DirectCast(BindingContext(GridSezioni.DataSource, GridSezioni.DataMember), CurrencyManager)
        Dim pdc As PropertyDescriptorCollection
        pdc = MyCm.GetItemProperties()
        Dim pd As PropertyDescriptor
        pd = pdc("ID_DOMANDA")
        Dim irow As Integer
        irow = CType(MyCm.List, IBindingList).Find(pd, vid)
        GridViewSezioni.FocusedRowHandle = GridViewSezioni.GetRowHandle(irow)
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    Private Sub frmAmmAssegnaInterventi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Opens the selected question in frmAziEditDomanda with BLOCCA set, as a modal fixed tool
    ''' window without a control box. No reload follows.
    ''' </summary>
    Private Sub ButtonVediDomanda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVediDomanda.Click
        Dim vIdDomanda As Long = IdDomanda()
        If vIdDomanda <> 0 Then
            Dim fAziDomande As frmAziEditDomanda
            fAziDomande = New frmAziEditDomanda
            With fAziDomande
                .ID_DOMANDA = vIdDomanda
                .BLOCCA = True
                .StartPosition = FormStartPosition.CenterParent
                .ControlBox = False
                .FormBorderStyle = Windows.Forms.FormBorderStyle.FixedToolWindow
                .ShowDialog()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Edits the selected row's intervention. The list is reloaded afterwards, and PuntaRecord puts
    ''' the focus back on the same question by its id.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim vIdDomanda As Long = IdDomanda()
        If vIdDomanda <> 0 Then
            Dim vIdIntervento As Long = IdIntervento()
            Dim fEditIntervento As New frmEditIntervento
            fEditIntervento.ID_INTERVENTO = vIdIntervento
            fEditIntervento.ShowDialog()
            AggiornaDati()
            PuntaRecord(vIdDomanda)
        End If
    End Sub

    ''' <summary>
    ''' The professional chosen through ButtonProfessionisti. 0 means none has been chosen.
    ''' </summary>
    Private cIdProfessionista As Long = 0
    Private cEdit As Boolean = False

    Private Sub ButtonProfessionisti_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonProfessionisti.EditValueChanged

    End Sub

    ''' <summary>
    ''' The picker's selection is used only when its Tag is "C". If chkProfessionista was unchecked,
    ''' setting it raises its CheckedChanged handler, so the list is reloaded there as well as by
    ''' the explicit call.
    ''' </summary>
    Private Sub ButtonProfessionisti_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonProfessionisti.ButtonClick
        Dim f As frmSelezionaProfessionisti
        f = New frmSelezionaProfessionisti
        f.ShowDialog()
        If f.Tag Is "C" Then
            cIdProfessionista = f.Id()
            Dim cTD_PROFESSIONISTI As New clsTD_PROFESSIONISTI
            cTD_PROFESSIONISTI.Locate(cIdProfessionista)
            ButtonProfessionisti.Text = cTD_PROFESSIONISTI.NOMINATIVO
            chkProfessionista.Checked = True
            AggiornaDati()
        End If

    End Sub

    ''' <summary>
    ''' Either filter box rebuilds the query from the current state of both boxes.
    ''' </summary>
    Private Sub chkProfessionista_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProfessionista.CheckedChanged
        AggiornaDati()
    End Sub

    Private Sub chkNonCompletati_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNonCompletati.CheckedChanged
        AggiornaDati()
    End Sub

    ''' <summary>
    ''' Cancels the selected intervention. The confirmation defaults to No. Cancellation is refused
    ''' once a client invoice exists, the attachment has been sent to the client or a professional
    ''' invoice has been registered, and these are checked in that order. Otherwise the question is
    ''' unlinked (professional 0, intervention 0, not completed), saved and revalidated. Only then
    ''' is the intervention record deleted and the list reloaded.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        Dim vIdDomanda As Long = IdDomanda()
        If vIdDomanda <> 0 Then
            If MsgBox("Annullare l'intervento selezionato ?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, cApplicationName) = MsgBoxResult.No Then
                Exit Sub
            End If
            Dim vIdIntervento As Long = IdIntervento()
            Dim cTD_INTERVENTI As New clsTD_INTERVENTI
            cTD_INTERVENTI.Locate(vIdIntervento)
            If cTD_INTERVENTI.FATTURA_CLIENTE Then
                MsgBox("Impossibile annullare l'intervento, fattura cliente emessa", MsgBoxStyle.Critical, cApplicationName)
                Exit Sub
            End If
            If cTD_INTERVENTI.INVIATO_A_CLIENTE Then
                MsgBox("Impossibile annullare l'intervento, allegato già inviato al cliente", MsgBoxStyle.Critical, cApplicationName)
                Exit Sub
            End If
            If cTD_INTERVENTI.FATTURA_PROFESSIONISTA Then
                MsgBox("Impossibile annullare l'intervento, fattura professionista già registrata", MsgBoxStyle.Critical, cApplicationName)
                Exit Sub
            End If
            Dim cD_DOMANDE As New clsD_DOMANDE
            cD_DOMANDE.Locate(vIdDomanda)
            cD_DOMANDE.A_ID_PROFESSIONISTA = 0
            cD_DOMANDE.A_ID_INTERVENTO = 0
            cD_DOMANDE.A_COMPLETATO = False
            cD_DOMANDE.Registra()
            cD_DOMANDE.AggiornaValidazione()

            cTD_INTERVENTI.Elimina(vIdIntervento)
            AggiornaDati()
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected intervention to another professional after a confirmation that defaults
    ''' to No. Unlike cancellation, a client invoice does not block the move. Only an attachment
    ''' already sent to the client or a registered professional invoice does.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Dim vIdDomanda As Long = IdDomanda()
        If vIdDomanda <> 0 Then
            If MsgBox("Assegnare l'intervento ad altro professionista ?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, cApplicationName) = MsgBoxResult.No Then
                Exit Sub
            End If
            Dim vIdIntervento As Long = IdIntervento()
            Dim cTD_INTERVENTI As New clsTD_INTERVENTI
            cTD_INTERVENTI.Locate(vIdIntervento)
            If cTD_INTERVENTI.INVIATO_A_CLIENTE Then
                MsgBox("Impossibile trasferire l'intervento, allegato già inviato al cliente", MsgBoxStyle.Critical, cApplicationName)
                Exit Sub
            End If
            If cTD_INTERVENTI.FATTURA_PROFESSIONISTA Then
                MsgBox("Impossibile trasferire l'intervento, fattura professionista già registrata", MsgBoxStyle.Critical, cApplicationName)
                Exit Sub
            End If

            Dim f As frmSelezionaProfessionisti
            f = New frmSelezionaProfessionisti
            f.ShowDialog()
            If f.Tag Is "C" Then
                Dim iidProfessionista As Long = f.Id()
                Dim cD_DOMANDE As New clsD_DOMANDE
                cD_DOMANDE.Locate(vIdDomanda)
                ' Records change only when a different professional is picked. Then both the
                ' question and the intervention get the new id and the list is reloaded. Picking
                ' the same professional leaves everything untouched.
                If cD_DOMANDE.A_ID_PROFESSIONISTA <> iidProfessionista Then
                    cD_DOMANDE.A_ID_PROFESSIONISTA = iidProfessionista
                    cD_DOMANDE.Registra()
                    cTD_INTERVENTI.Locate(vIdIntervento)
                    cTD_INTERVENTI.ID_PROFESSIONISTA = iidProfessionista
                    cTD_INTERVENTI.Registra()
                    AggiornaDati()

                End If
            End If
            f.Close()

        End If
    End Sub
End Class
