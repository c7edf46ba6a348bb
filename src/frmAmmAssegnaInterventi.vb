' Lists questions flagged for an intervention in unlocked versions of the current studio's
' companies that have no professional assigned yet, and lets the user create an intervention for
' the focused one. The constructor fills the grid through AggiornaDati, which builds the query and
' hands it to BindData. IdDomanda and IdAzienda read the focused grid row, using the shared
' cDataTable only to check for emptiness. Creating an intervention inserts its record first, then
' opens the edit form, and either deletes the record or writes the assignment back to the question
' and reloads.
Imports System.ComponentModel
Public Class frmAmmAssegnaInterventi
    ''' <summary>
    ''' Kept for the form's lifetime so BindData can refill the same instance and the Id functions
    ''' can test its row count.
    ''' </summary>
    Dim cDataTable As New DataTable

    Public Sub AggiornaDati()
        Dim vSQL As String

        ' The chain of outer joins keeps each question row and attaches group, section, version,
        ' company and professional data. The WHERE clause keeps flagged questions in unlocked
        ' versions of companies whose studio matches licIdStudio.
        vSQL = "SELECT        dbo.D_DOMANDE.ID AS ID_DOMANDA, dbo.D_GRUPPI.ID AS ID_GRUPPO, dbo.T_DOMANDE.DOMANDA, dbo.T_GRUPPI.DESCRIZIONE AS GRUPPO, dbo.T_SEZIONI.DESCRIZIONE AS SEZIONE, dbo.D_DOMANDE.A_SI, 
                         dbo.D_DOMANDE.A_COMPLETATO, dbo.D_DOMANDE.A_ID_PROFESSIONISTA, dbo.D_DOMANDE.A_INTERVENTO, dbo.D_VERSIONI.ATTIVA, dbo.D_VERSIONI.BLOCCATO, dbo.TD_PROFESSIONISTI.NOMINATIVO, 
                         dbo.TD_AZIENDE.DENOMINAZIONE, dbo.T_TIPOLOGIA_SEZIONI.DESCRIZIONE AS TIPOLOGIA, dbo.T_SEZIONI.ID_TIPOLOGIA, dbo.D_SEZIONI.ID_T_SEZIONE, dbo.D_DOMANDE.A_ID_INTERVENTO, 
                         dbo.D_VERSIONI.ID_AZIENDA
FROM            dbo.T_GRUPPI RIGHT OUTER JOIN
                         dbo.D_GRUPPI ON dbo.T_GRUPPI.ID = dbo.D_GRUPPI.ID_T_GRUPPO LEFT OUTER JOIN
                         dbo.TD_AZIENDE RIGHT OUTER JOIN
                         dbo.D_VERSIONI ON dbo.TD_AZIENDE.ID = dbo.D_VERSIONI.ID_AZIENDA RIGHT OUTER JOIN
                         dbo.D_SEZIONI LEFT OUTER JOIN
                         dbo.T_SEZIONI LEFT OUTER JOIN
                         dbo.T_TIPOLOGIA_SEZIONI ON dbo.T_SEZIONI.ID_TIPOLOGIA = dbo.T_TIPOLOGIA_SEZIONI.ID ON dbo.D_SEZIONI.ID_T_SEZIONE = dbo.T_SEZIONI.ID ON dbo.D_VERSIONI.ID = dbo.D_SEZIONI.ID_FASCICOLO ON 
                         dbo.D_GRUPPI.ID_SEZIONE = dbo.D_SEZIONI.ID RIGHT OUTER JOIN
                         dbo.TD_PROFESSIONISTI RIGHT OUTER JOIN
                         dbo.T_DOMANDE RIGHT OUTER JOIN
                         dbo.D_DOMANDE ON dbo.T_DOMANDE.ID = dbo.D_DOMANDE.ID_T_DOMANDE ON dbo.TD_PROFESSIONISTI.ID = dbo.D_DOMANDE.A_ID_PROFESSIONISTA ON dbo.D_GRUPPI.ID = dbo.D_DOMANDE.ID_GRUPPO
WHERE        (dbo.D_DOMANDE.A_INTERVENTO = 1) AND (dbo.D_VERSIONI.BLOCCATO = 0) AND (dbo.TD_AZIENDE.ID_STUDIO = " & licIdStudio.ToString & ")"

        ' Only unassigned questions are shown, so once SimpleButton1 stores a professional id the
        ' question leaves the list on the next reload.
        vSQL &= " AND (dbo.D_DOMANDE.A_ID_PROFESSIONISTA = 0)"

        vSQL &= " ORDER BY dbo.TD_AZIENDE.DENOMINAZIONE"
        BindData(vSQL)


    End Sub


    Sub New()
        InitializeComponent()

        AggiornaDati()
    End Sub

    Private Sub BindData(Optional ByVal vStringaSql As String = "")

        ' Empties the table before the refill so that a reload starts from no rows.
        cDataTable.Clear()
        Dim vSQL As String
        If Len(vStringaSql) > 0 Then
            vSQL = vStringaSql
        Else
            vSQL = "Select * from parametri order by id"
        End If

        RiempiDataTable(cDataTable, vSQL)
        ' Clearing DataSource before assigning the same table again makes the grid rebind to it.
        GridSezioni.DataSource = Nothing
        GridSezioni.DataSource = cDataTable
        GridSezioni.Views(0).RefreshData()
    End Sub
    Friend Function IdDomanda() As Int64

        Try
            ' An empty table, or any failure reading or converting the focused cell (for example a
            ' null value), yields 0, which callers treat as no selection.
            If cDataTable.Rows.Count > 0 Then
                Return (GridViewSezioni.GetRowCellValue(GridViewSezioni.FocusedRowHandle, "ID_DOMANDA"))
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try

    End Function
    Friend Function IdAzienda() As Int64

        Try
            If cDataTable.Rows.Count > 0 Then
                ' ID_AZIENDA comes from D_VERSIONI in the query, so it is the company of the
                ' question's version.
                Return (GridViewSezioni.GetRowCellValue(GridViewSezioni.FocusedRowHandle, "ID_AZIENDA"))
            Else
                Return 0
            End If
        Catch ex As Exception
            Return 0
        End Try

    End Function

    Private Sub PuntaRecord(ByVal vid As Int64)
        Dim vWK_CurrencyManager As CurrencyManager = CType(BindingContext.Item(GridSezioni.DataSource, GridSezioni.DataMember), CurrencyManager)
        Dim vWK_Properties As PropertyDescriptorCollection = vWK_CurrencyManager.GetItemProperties
        Dim vWK_Indice As Integer = CType(vWK_CurrencyManager.List, IBindingList).Find(vWK_Properties("ID"), vid)
        GridViewSezioni.FocusedRowHandle = GridViewSezioni.GetRowHandle(vWK_Indice)

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    Private Sub frmAmmAssegnaInterventi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub ButtonVediDomanda_Click(sender As Object, e As EventArgs) Handles ButtonVediDomanda.Click
        Dim vID_DOMANDA As Int64 = IdDomanda()

        If vID_DOMANDA <> 0 Then

            Dim frm As New frmAziEditDomanda
            frm.ID_DOMANDA = vID_DOMANDA
            ' Opened as a modal tool window with no control box, centred on this form.
            frm.BLOCCA = True
            frm.StartPosition = FormStartPosition.CenterParent
            frm.ControlBox = False
            frm.FormBorderStyle = FormBorderStyle.FixedToolWindow

            frm.ShowDialog()
        End If

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Dim vIdDomanda As Int64 = IdDomanda()
        ' Without a focused question nothing is inserted.
        If vIdDomanda = 0 Then
            Exit Sub
        End If
        Dim vIdIntervento As Int64 = 0

        Dim vOINTERVENTO As New clsTD_INTERVENTI
        vOINTERVENTO.ID_DOMANDA = vIdDomanda
        vOINTERVENTO.ID_AZIENDA = IdAzienda()
        vOINTERVENTO.DATA = Now.Date
        vOINTERVENTO.DATA_COMPLETAMENTO = Now.Date

        ' The intervention is inserted before editing so frmEditIntervento receives an existing
        ' ID; Inserisci's return value becomes that ID.
        vIdIntervento = vOINTERVENTO.Inserisci(0)

        Dim frmInt As frmEditIntervento = New frmEditIntervento

        frmInt.NUOVO = True
        frmInt.ID_INTERVENTO = vIdIntervento
        frmInt.ShowDialog()
        ' A Tag of "A" from the edit form removes the pre-inserted intervention, leaving the
        ' question unassigned.
        If frmInt.Tag Is "A" Then
            EseguiSql("DELETE FROM dbo.TD_INTERVENTI WHERE ID=" & vIdIntervento.ToString)
        Else
            Dim vOggAssegn As New clsD_DOMANDE
            vOggAssegn.Locate(vIdDomanda)
            ' The professional chosen in the edit form and the new intervention ID are stored on
            ' the question, and the reload then drops it from the grid.
            vOggAssegn.A_ID_PROFESSIONISTA = frmInt.ID_PROFESSIONISTA
            vOggAssegn.A_ID_INTERVENTO = vIdIntervento
            vOggAssegn.Registra()
            AggiornaDati()
        End If


    End Sub

End Class
