' Edits the answer to one question record (clsD_DOMANDE) against its template (clsT_DOMANDE), then
' saves it. Setting ID_DOMANDA drives loading: RecuperaDati fills the controls from both records,
' then AggiornaDati lists the template's models in a grid. The shared flag cEdit stops the
' CheckedChanged handlers from reacting while code itself changes the boxes, and VerificaPannello
' shows the extra panel only when the record's APPROFONDIMENTO is set and NO is checked. The form
' ends by hiding itself and setting Tag to "C" (after saving) or "A" (without saving), which the
' caller can read.
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraPrinting.Native.WebClientUIControl

Public Class frmAziEditDomanda
    Private cIdDomanda As Long
    Private cTDomanda As New clsT_DOMANDE
    Private cDomanda As New clsD_DOMANDE
    ''' <summary>
    ''' Copied from the record's APPROFONDIMENTO in RecuperaDati; VerificaPannello reads it on every
    ''' answer change.
    ''' </summary>
    Private cDomandaAggiuntiva As Boolean = False
    ''' <summary>
    ''' Re-entrancy guard: while True, every CheckedChanged handler exits at once.
    ''' </summary>
    Private cEdit As Boolean = False
    Private cTable As New DataTable
    Private cDataTable As New DataTable
    ''' <summary>
    ''' Set by RecuperaDati and read by AggiornaDati's query, so loading must come before the models
    ''' query.
    ''' </summary>
    Private cIdTDomanda As Long = 0

    Public WriteOnly Property ID_DOMANDA As Long
        Set(value As Long)
            ' The order matters: AggiornaDati filters on cIdTDomanda, which only RecuperaDati
            ' sets.
            cIdDomanda = value
            RecuperaDati()
            AggiornaDati()
        End Set
    End Property

    Public WriteOnly Property BLOCCA As Boolean
        Set(value As Boolean)
            ' Assigning True locks the answers and the save button; False leaves them as they are.
            If value Then
                chkRSI.Enabled = False
                chkRNO.Enabled = False
                chkRNA.Enabled = False
                PannelloNote.Enabled = False
                chkANO.Enabled = False
                chkASI.Enabled = False
                SimpleButton8.Enabled = False
            End If
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        ' The global is read once at construction. Unlike BLOCCA, this leaves chkASI, chkANO and
        ' SimpleButton8 enabled.
        If xAziFascicoloBloccato Then
            PannelloDomandaAggiuntiva.Enabled = False
            chkRSI.Enabled = False
            chkRNO.Enabled = False
            chkRNA.Enabled = False
            PannelloNote.Enabled = False
            ButtonModello.Enabled = False
        End If
    End Sub

    Public Sub RecuperaDati()
        cDomanda.Locate(cIdDomanda)
        cIdTDomanda = cDomanda.ID_T_DOMANDE
        cTDomanda.Locate(cDomanda.ID_T_DOMANDE)
        txtDomanda.Text = cTDomanda.DOMANDA
        ' When ANNOTAZIONI is off, the notes panel stays hidden and RegistraDati leaves NOTE
        ' unchanged.
        If cTDomanda.ANNOTAZIONI Then
            PannelloNote.Visible = True
            txtAnnotazioni.Text = cDomanda.NOTE
        Else
            PannelloNote.Visible = False
        End If
        txtDomanda.ToolTip = cTDomanda.NOTE_DOMANDA
        cDomandaAggiuntiva = cDomanda.APPROFONDIMENTO
        If cDomandaAggiuntiva Then
            txtDomandaAggiuntiva.Text = cTDomanda.DOMANDA_APPROFONDIMENTO
        End If
        ' Guarded so that setting the boxes fires no handler. If the record has more than one R_
        ' flag set, the later block wins: R_NA beats R_NO, which beats R_SI.
        cEdit = True
        If cDomanda.R_SI Then
            chkRSI.Checked = True
            chkRNO.Checked = False
            chkRNA.Checked = False
        End If
        If cDomanda.R_NO Then
            chkRSI.Checked = False
            chkRNO.Checked = True
            chkRNA.Checked = False
        End If
        If cDomanda.R_NA Then
            chkRSI.Checked = False
            chkRNO.Checked = False
            chkRNA.Checked = True
        End If
        If cDomanda.A_SI Then
            chkASI.Checked = True
            chkANO.Checked = False
        End If
        If cDomanda.A_NO Then
            chkASI.Checked = False
            chkANO.Checked = True
        End If
        cEdit = False

        If cDomanda.A_INTERVENTO And cDomanda.A_ID_INTERVENTO Then
            PannelloProfessionista.Visible = True
            ' Once a professional is assigned (id > 0), all five answer boxes are disabled, so the
            ' answer can no longer change here.
            If cDomanda.A_ID_PROFESSIONISTA > 0 Then
                chkAssegnato.Checked = True
                Dim cTecnico As New clsTD_PROFESSIONISTI
                cTecnico.Locate(cDomanda.A_ID_PROFESSIONISTA)
                ButtonProfessionista.Text = cTecnico.NOMINATIVO
                chkRNA.Enabled = False
                chkRSI.Enabled = False
                chkRNO.Enabled = False
                chkANO.Enabled = False
                chkASI.Enabled = False
            End If
            If cDomanda.A_COMPLETATO Then
                chkCompletato.Checked = True
            End If
        End If
        ' Needed because the handlers were suppressed while the boxes were loaded.
        VerificaPannello()

    End Sub


    Public Sub VerificaPannello()
        ' Example: with the flag True, checking NO shows the panel; switching to SI or N/A hides
        ' it again.
        If cDomandaAggiuntiva And chkRNO.Checked Then
            PannelloDomandaAggiuntiva.Visible = True
        Else
            PannelloDomandaAggiuntiva.Visible = False
        End If
    End Sub

    Private Sub frmAziEditDomanda_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
    Private Sub chkRSI_CheckedChanged(sender As Object, e As EventArgs) Handles chkRSI.CheckedChanged
        ' Unchecking the other boxes fires their handlers, which exit because cEdit is True.
        ' Unchecking the current box leaves all three clear, and that is allowed.
        If cEdit Then Exit Sub
        cEdit = True
        If chkRSI.Checked Then
            chkRNO.Checked = False
            chkRNA.Checked = False
        End If
        cEdit = False
        VerificaPannello()
    End Sub

    Private Sub chkRNO_CheckedChanged(sender As Object, e As EventArgs) Handles chkRNO.CheckedChanged
        If cEdit Then Exit Sub
        cEdit = True
        If chkRNO.Checked Then
            chkRSI.Checked = False
            chkRNA.Checked = False
        End If
        cEdit = False
        VerificaPannello()
    End Sub

    Private Sub chkRNA_CheckedChanged(sender As Object, e As EventArgs) Handles chkRNA.CheckedChanged
        If cEdit Then Exit Sub
        cEdit = True
        If chkRNA.Checked Then
            chkRSI.Checked = False
            chkRNO.Checked = False
        End If
        cEdit = False
        VerificaPannello()
    End Sub


    ''' <summary>
    ''' The A boxes do not call VerificaPannello, because only the R answers affect the panel.
    ''' </summary>
    Private Sub chkASI_CheckedChanged(sender As Object, e As EventArgs) Handles chkASI.CheckedChanged
        If cEdit Then Exit Sub
        cEdit = True
        If chkASI.Checked Then
            chkANO.Checked = False
        End If
        cEdit = False
    End Sub
    Private Sub chkANO_CheckedChanged(sender As Object, e As EventArgs) Handles chkANO.CheckedChanged
        If cEdit Then Exit Sub
        cEdit = True
        If chkANO.Checked Then
            chkASI.Checked = False
        End If
        cEdit = False
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Conferma()
    End Sub
    Public Sub Conferma()
        RegistraDati()
        ' Hide keeps the instance alive, so the caller can still read Tag and the form's state.
        Me.Tag = "C"
        Me.Hide()
    End Sub
    Public Sub RegistraDati()
        ' Reloading first means every field not assigned below keeps its stored value.
        cDomanda.Locate(cIdDomanda)
        cDomanda.R_SI = chkRSI.Checked
        cDomanda.R_NO = chkRNO.Checked
        cDomanda.R_NA = chkRNA.Checked
        ' If no box is checked, R_RISPOSTA and COMPILATO are cleared.
        If chkRSI.Checked Then
            cDomanda.R_RISPOSTA = "SI"
            cDomanda.COMPILATO = True
        End If
        If chkRNO.Checked Then
            cDomanda.R_RISPOSTA = "NO"
            cDomanda.COMPILATO = True
        End If
        If chkRNA.Checked Then
            cDomanda.R_RISPOSTA = "N/A"
            cDomanda.COMPILATO = True
        End If
        If Not (chkRSI.Checked Or chkRNO.Checked Or chkRNA.Checked) Then
            cDomanda.R_RISPOSTA = ""
            cDomanda.COMPILATO = False
        End If
        ' The A answers are kept only when the answer is NO and the template has APPROFONDIMENTO.
        ' Otherwise they are cleared. A_INTERVENTO is set True on SI but is never cleared in this
        ' method.
        If cDomanda.R_NO And cTDomanda.APPROFONDIMENTO Then
            cDomanda.A_SI = chkASI.Checked
            cDomanda.A_NO = chkANO.Checked
            If chkASI.Checked Then
                cDomanda.A_RISPOSTA = "SI"
                cDomanda.A_INTERVENTO = True

            End If
            If chkANO.Checked Then
                cDomanda.A_RISPOSTA = "NO"
            End If
        Else
            cDomanda.A_SI = False
            cDomanda.A_NO = False
            cDomanda.A_RISPOSTA = ""
        End If


        If cTDomanda.ANNOTAZIONI Then
            cDomanda.NOTE = txtAnnotazioni.Text
        End If

        ' Steps in order: persist the record, refresh its validation, then stamp the parent file
        ' (xAziIdFascicolo) with the server's date.
        cDomanda.Registra()
        cDomanda.AggiornaValidazione()

        xVersione.AggiornaDataAggiornamento(xAziIdFascicolo, Variabili.xSys.GetDataServer)

    End Sub


    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Closes without saving; the "A" tag tells the caller nothing was written.
        Me.Tag = "A"
        Me.Hide()
    End Sub
    Private Sub ButtonModello_Click(sender As Object, e As EventArgs) Handles ButtonModello.Click
        ' Id() gives 0 when the grid is empty or cannot be read, so nothing is downloaded.
        If Id() = 0 Then Exit Sub
        Dim cDModello As New clsT_DOMANDE_MODELLI
        ' Chain of lookups: the grid row's ID gives ID_MODELLO, which locates the model, and the
        ' model's ID locates the stored file.
        cDModello.Locate(Id)

        Dim cModello As New clsMODELLI
        cModello.Locate(cDModello.ID_MODELLO)
        If Not cModello.SELEZIONATO Then
            MsgBox("Modello non trovato", vbCritical, Variabili.cApplicationName)
            Exit Sub
        End If
        Dim cFS As New clsFILESTORAGE
        cFS.Locate(cModello.ID)
        If Not cFS.SELEZIONATO Then
            MsgBox("File non trovato", vbCritical, cApplicationName)
            Exit Sub
        End If
        Dim vFileName As String = ""
        Dim vFiltro As String = ""
        ' Any other TIPOLOGIA leaves the filter empty, so the dialog opens without a file-type
        ' filter.
        Select Case cModello.TIPOLOGIA
            Case "EXCEL"
                vFiltro = "File Excel|*.xlsx"
            Case "WORD"
                vFiltro = "File Word|*.docx"
            Case "PDF"
                vFiltro = "File PDF|*.pdf"
        End Select
        SaveFileDialog1.FileName = cModello.NOME_FILE
        SaveFileDialog1.Filter = vFiltro
        SaveFileDialog1.Title = "Salvataggio modello"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            vFileName = SaveFileDialog1.FileName
            If cFS.DownloadFile(cModello.ID, vFileName, True, True) Then
                MsgBox("Modello salvato correttamente", vbInformation, cApplicationName)
            Else
                MsgBox("Errore nel salvataggio del modello", vbCritical, cApplicationName)
            End If

        End If
    End Sub

    Private Sub txtDomanda_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDomanda.KeyPress
        ' Swallowing every key keeps the question text from being typed over.
        e.Handled = True
    End Sub

    Private Sub txtDomandaAggiuntiva_EditValueChanged(sender As Object, e As EventArgs) Handles txtDomandaAggiuntiva.EditValueChanged

    End Sub

    Private Sub txtDomandaAggiuntiva_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDomandaAggiuntiva.KeyPress
        e.Handled = True
    End Sub

    Public Sub AggiornaDati()
        ' The id is a Long, so only digits reach the SQL text. Rows come back in ID order.
        Dim cQuery As String = "SELECT  ID, DESCRIZIONE FROM dbo.T_DOMANDE_MODELLI WHERE ID_DOMANDA=" & cIdTDomanda.ToString & " ORDER BY ID"
        BindData(cQuery)
        Try
            ' The panel is only ever made visible here, never hidden again.
            If cDataTable.Rows.Count > 0 Then
                PanelModelli.Visible = True
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BindData(Optional vStringaSql As String = "")
        Dim QUERY As String
        ' Clearing first stops a reload from adding rows to the old ones. An empty argument falls
        ' back to the parametri query.
        cDataTable.Clear()
        If Len(vStringaSql) > 0 Then QUERY = vStringaSql Else QUERY = "Select * from parametri order by id"
        RiempiDataTable(cDataTable, QUERY)
        ' Setting DataSource to Nothing first makes the grid rebind to the same DataTable object.
        GridModelli.DataSource = Nothing
        GridModelli.DataSource = cDataTable
        GridModelli.Views(0).RefreshData()    'VISUALIZZO LE RIGHE

    End Sub

    Friend Function Id() As Long
        Try
            If cDataTable.Rows.Count > 0 Then
                ' Reads the ID column of the focused row. Any exception, such as no valid focused
                ' row, gives 0.
                Id = GridViewModelli.GetRowCellValue(GridViewModelli.FocusedRowHandle, "ID")
            Else
                Id = 0
            End If
        Catch ex As Exception
            Id = 0
        End Try
    End Function
End Class
