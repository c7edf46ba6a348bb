' Lists the questions marked for intervention that belong to the current professional, with their
' company, section and intervention details, and lets the user open a question read-only or edit
' its intervention. AggiornaDati builds the SQL from licIdStudio, licIdProfessionista and the "not
' completed" checkbox, and BindData refills the shared cDataTable and rebinds GridSezioni to it.
' The Id functions read columns of the focused grid row and return 0 when nothing can be read.
' After an intervention is edited, the data is reloaded and PuntaRecord moves focus back to the
' row with the same ID_DOMANDA.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting


Public Class frmProGestioneInterventi
    ''' <summary>
    ''' Shared by BindData and the Id functions; it is cleared and refilled on every refresh, and
    ''' its row count tells the Id functions whether the grid has anything to read.
    ''' </summary>
    Private cDataTable As New DataTable
    Private cIdProfessionista As Long = 0
    Private cEdit As Boolean = False

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AggiornaDati()

    End Sub

    Public Sub AggiornaDati()
        Dim vStrSql As String

        ' The outer joins are anchored on D_DOMANDE, so a question row is kept even when its
        ' lookup rows are missing; the WHERE clause then keeps only intervention questions of
        ' unlocked versions with a positive intervention id and a company of the studio in
        ' licIdStudio.
        vStrSql = "SELECT        TOP (100) PERCENT dbo.D_DOMANDE.ID AS ID_DOMANDA, dbo.D_GRUPPI.ID AS ID_GRUPPO, dbo.T_DOMANDE.DOMANDA, dbo.T_GRUPPI.DESCRIZIONE AS GRUPPO, dbo.T_SEZIONI.DESCRIZIONE AS SEZIONE, " & vbCrLf &
                               "                         dbo.D_DOMANDE.A_SI, dbo.D_DOMANDE.A_COMPLETATO, dbo.D_DOMANDE.A_ID_PROFESSIONISTA, dbo.D_DOMANDE.A_INTERVENTO, dbo.D_VERSIONI.ATTIVA, dbo.D_VERSIONI.BLOCCATO, " & vbCrLf &
                               "                         dbo.TD_PROFESSIONISTI.NOMINATIVO, dbo.TD_AZIENDE.DENOMINAZIONE, dbo.T_TIPOLOGIA_SEZIONI.DESCRIZIONE AS TIPOLOGIA, dbo.T_SEZIONI.ID_TIPOLOGIA, dbo.D_SEZIONI.ID_T_SEZIONE, " & vbCrLf &
                               "                         dbo.D_DOMANDE.A_ID_INTERVENTO, dbo.TD_INTERVENTI.DATA, dbo.TD_INTERVENTI.DATA_COMPLETAMENTO, dbo.TD_INTERVENTI.COMPLETATO, dbo.TD_INTERVENTI.INVIATO_A_CLIENTE, " & vbCrLf &
                               "                         dbo.TD_INTERVENTI.FATTURA_CLIENTE, dbo.TD_INTERVENTI.FATTURA_PROFESSIONISTA, dbo.TD_INTERVENTI.CHIUSO, dbo.TD_INTERVENTI.DURATA, dbo.D_VERSIONI.ID_AZIENDA" & vbCrLf &
                               "FROM            dbo.TD_PROFESSIONISTI RIGHT OUTER JOIN" & vbCrLf &
                               "                         dbo.T_DOMANDE RIGHT OUTER JOIN" & vbCrLf &
                               "                         dbo.TD_INTERVENTI RIGHT OUTER JOIN" & vbCrLf &
                               "                         dbo.D_DOMANDE ON dbo.TD_INTERVENTI.ID = dbo.D_DOMANDE.A_ID_INTERVENTO ON dbo.T_DOMANDE.ID = dbo.D_DOMANDE.ID_T_DOMANDE ON " & vbCrLf &
                               "                         dbo.TD_PROFESSIONISTI.ID = dbo.D_DOMANDE.A_ID_PROFESSIONISTA LEFT OUTER JOIN" & vbCrLf &
                               "                         dbo.T_GRUPPI RIGHT OUTER JOIN" & vbCrLf &
                               "                         dbo.D_GRUPPI ON dbo.T_GRUPPI.ID = dbo.D_GRUPPI.ID_T_GRUPPO LEFT OUTER JOIN" & vbCrLf &
                               "                         dbo.TD_AZIENDE RIGHT OUTER JOIN" & vbCrLf &
                               "                         dbo.D_VERSIONI ON dbo.TD_AZIENDE.ID = dbo.D_VERSIONI.ID_AZIENDA RIGHT OUTER JOIN" & vbCrLf &
                               "                         dbo.D_SEZIONI LEFT OUTER JOIN" & vbCrLf &
                               "                         dbo.T_SEZIONI LEFT OUTER JOIN" & vbCrLf &
                               "                         dbo.T_TIPOLOGIA_SEZIONI ON dbo.T_SEZIONI.ID_TIPOLOGIA = dbo.T_TIPOLOGIA_SEZIONI.ID ON dbo.D_SEZIONI.ID_T_SEZIONE = dbo.T_SEZIONI.ID ON dbo.D_VERSIONI.ID = dbo.D_SEZIONI.ID_FASCICOLO ON " & vbCrLf &
                               "                         dbo.D_GRUPPI.ID_SEZIONE = dbo.D_SEZIONI.ID ON dbo.D_DOMANDE.ID_GRUPPO = dbo.D_GRUPPI.ID" & vbCrLf &
                               "WHERE        (dbo.D_DOMANDE.A_INTERVENTO = 1) AND (dbo.D_VERSIONI.BLOCCATO = 0) AND (dbo.D_DOMANDE.A_ID_INTERVENTO > 0) AND (dbo.TD_AZIENDE.ID_STUDIO = " & licIdStudio.ToString & ")"
        ' Narrows the list to the professional held in licIdProfessionista.
        vStrSql += " AND (dbo.D_DOMANDE.A_ID_PROFESSIONISTA = " & licIdProfessionista.ToString & ")"
        If chkNonCompletati.Checked Then
            ' With the box checked, questions already marked completed are left out.
            vStrSql += " AND (dbo.D_DOMANDE.A_COMPLETATO=0)"
        End If

        ' ORDER BY must be appended after every AND condition, or the resulting SQL would not be
        ' valid.
        vStrSql += " ORDER BY dbo.TD_AZIENDE.DENOMINAZIONE"

        BindData(vStrSql)
    End Sub

    Private Sub BindData(Optional ByVal vStringaSql As String = "")
        ' Removes the rows from the previous query before the same table object is reused.
        cDataTable.Clear()

        Dim vStrSql As String
        ' An empty argument falls back to a query on the parametri table.
        If Len(vStringaSql) > 0 Then
            vStrSql = vStringaSql
        Else
            vStrSql = "Select * from parametri order by id"
        End If

        RiempiDataTable(cDataTable, vStrSql)

        ' Resetting to Nothing and then reassigning makes the grid bind to cDataTable afresh.
        GridSezioni.DataSource = Nothing
        GridSezioni.DataSource = cDataTable
        GridSezioni.Views(0).RefreshData()

    End Sub

    ''' <summary>
    ''' Returns the focused row's ID_DOMANDA, or 0 when the table is empty or the read or conversion
    ''' throws, for example on a DBNull value; callers treat 0 as no selection.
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
    ''' Same pattern as IdDomanda, reading ID_AZIENDA.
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
    ''' Same pattern, reading A_ID_INTERVENTO, which the query's filter keeps above zero for every
    ''' loaded row.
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

#Region " Puntamenti "

    ''' <summary>
    ''' Finds vid in the ID_DOMANDA column of the bound list through its CurrencyManager, then turns
    ''' the list index into a grid row handle; when the row is gone, for instance filtered out after
    ''' being completed, Find returns -1 and the focus is left unchanged.
    ''' </summary>
    Private Sub PuntaRecord(ByVal vid As Long)
        Dim id As Integer
        Dim lm As CurrencyManager = DirectCast(BindingContext(GridSezioni.DataSource, GridSezioni.DataMember), CurrencyManager)
        Dim prop As System.ComponentModel.PropertyDescriptor = lm.GetItemProperties()("ID_DOMANDA")
        id = CType(lm.List, System.ComponentModel.IBindingList).Find(prop, vid)
        If id >= 0 Then GridViewSezioni.FocusedRowHandle = GridViewSezioni.GetRowHandle(id)
    End Sub

#End Region

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub


    Private Sub frmAmmAssegnaInterventi_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Opens the focused question in a modal, locked window with no control box; nothing is
    ''' reloaded afterwards.
    ''' </summary>
    Private Sub ButtonVediDomanda_Click(sender As System.Object, e As System.EventArgs) Handles ButtonVediDomanda.Click
        Dim vId As Long = IdDomanda()
        If vId = 0 Then Exit Sub
        Dim vQuestionario As New frmAziEditDomanda

        vQuestionario.ID_DOMANDA = vId
        vQuestionario.BLOCCA = True
        vQuestionario.StartPosition = FormStartPosition.CenterParent
        vQuestionario.ControlBox = False
        vQuestionario.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedToolWindow
        vQuestionario.ShowDialog()

    End Sub

    ''' <summary>
    ''' Needs a focused question and edits its intervention as the professional; the question id is
    ''' saved first because the reload rebuilds the rows and focus must be restored by id.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Dim Id As Long = IdDomanda()
        If Id = 0 Then Exit Sub
        Dim vIdIntervento As Long = IdIntervento()

        Dim vfrmEditIntervento As New frmEditIntervento

        vfrmEditIntervento.ID_INTERVENTO = vIdIntervento
        vfrmEditIntervento.EDIT_PROFESSIONISTA = True
        vfrmEditIntervento.ShowDialog()

        AggiornaDati()

        PuntaRecord(Id)
        Return
    End Sub

    ''' <summary>
    ''' Each change of the filter box runs the query again.
    ''' </summary>
    Private Sub chkNonCompletati_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkNonCompletati.CheckedChanged
        AggiornaDati()
    End Sub

End Class
