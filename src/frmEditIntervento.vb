' Edits one intervention record. Setting ID_INTERVENTO loads the record, its company name and its
' professional into the controls through RECUPERA_DATI. The save button checks the input, and
' SCRIVI_DATI writes the record back and copies the completed flag to the linked domanda record.
' NUOVO must be set before ID_INTERVENTO: loading checks cNuovo to lock the professional button,
' and NUOVO itself overwrites both dates with today. The form hides instead of closing and leaves
' "C" or "A" in Tag, so the caller can still read the outcome.
Imports DevExpress.XtraEditors.Controls

Public Class frmEditIntervento
    ''' <summary>
    ''' Identifies the record that both RECUPERA_DATI and SCRIVI_DATI locate, so loading and saving
    ''' always act on the same row.
    ''' </summary>
    Private cIdIntervento As Long = 0
    Private cNuovo As Boolean = False
    ''' <summary>
    ''' True only while RECUPERA_DATI fills the controls, so chkCompletato_CheckedChanged does not
    ''' toggle the panel mid-load; the panel is set once after loading finishes.
    ''' </summary>
    Private cEdit As Boolean = False
    ''' <summary>
    ''' Zero means no professional is chosen, and the save button refuses to continue in that case.
    ''' </summary>
    Private cIdProfessionista As Long = 0

    Private cProfessionista As New clsTD_PROFESSIONISTI

    ''' <summary>
    ''' The setter is used both when loading and after the picker, so the button text always shows
    ''' the name of the professional currently held.
    ''' </summary>
    Public Property ID_PROFESSIONISTA As Long
        Get
            Return cIdProfessionista
        End Get
        Set(value As Long)
            cIdProfessionista = value
            cProfessionista.Locate(cIdProfessionista)
            ButtonProfessionista.Text = cProfessionista.NOMINATIVO
        End Set
    End Property

    ''' <summary>
    ''' Only a True value changes anything; passing False does not re-enable the three checkboxes.
    ''' </summary>
    Public WriteOnly Property EDIT_PROFESSIONISTA As Boolean
        Set(value As Boolean)
            If value Then
                chkFATTURA_PROFESSIONISTA.Enabled = False
                chkFATTURA_CLIENTE.Enabled = False
                chkChiuso.Enabled = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' Setting this after ID_INTERVENTO would replace the loaded dates with today's date.
    ''' </summary>
    Public WriteOnly Property NUOVO As Boolean
        Set(value As Boolean)
            cNuovo = value
            If cNuovo Then
                dtDataIntervento.DateTime = Now.Date
                dtDataCompletamento.DateTime = Now.Date
                chkCompletato.Enabled = False
                chkChiuso.Enabled = False
            End If
        End Set
    End Property
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public WriteOnly Property EDIT As Boolean
        Set(value As Boolean)
            cEdit = value
        End Set
    End Property

    Public Sub VisualizzaPannello()
        If chkCompletato.Checked Then
            PannelloDataCompletamento.Visible = True
        Else
            PannelloDataCompletamento.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Assigning this loads the record at once.
    ''' </summary>
    Public WriteOnly Property ID_INTERVENTO As Long
        Set(value As Long)
            cIdIntervento = value
            RECUPERA_DATI()
        End Set
    End Property

    Public Sub RECUPERA_DATI()
        Dim oIntervento As New clsTD_INTERVENTI
        Dim oAzienda As New clsTD_AZIENDE

        cEdit = True
        oIntervento.Locate(cIdIntervento)
        oAzienda.Locate(oIntervento.ID_AZIENDA)
        ' Goes through the property rather than the field so the button caption is refreshed as
        ' well.
        ID_PROFESSIONISTA = oIntervento.ID_PROFESSIONISTA
        txtAzienda.Text = oAzienda.DENOMINAZIONE
        txtNote.Text = oIntervento.NOTE
        chkCompletato.Checked = oIntervento.COMPLETATO
        chkChiuso.Checked = oIntervento.CHIUSO
        chkINVIATO_AL_CLIENTE.Checked = oIntervento.INVIATO_A_CLIENTE
        chkFATTURA_CLIENTE.Checked = oIntervento.FATTURA_CLIENTE
        chkFATTURA_PROFESSIONISTA.Checked = oIntervento.FATTURA_PROFESSIONISTA
        ' The spin editor works in Decimal, while SCRIVI_DATI converts the value back with CSng
        ' when saving.
        valDurata.Value = CDec(oIntervento.DURATA)
        dtDataIntervento.DateTime = oIntervento.DATA
        dtDataCompletamento.DateTime = oIntervento.DATA_COMPLETAMENTO

        cEdit = False
        VISUALIZZA_PANNELLO()

        ' Professionals on existing records cannot be changed; this reads cNuovo as it stands at
        ' load time.
        If cNuovo = False Then
            ButtonProfessionista.Enabled = False
        End If
    End Sub

    Public Sub SCRIVI_DATI()

        Dim oIntervento As New clsTD_INTERVENTI

        ' Every editable field is overwritten from the controls, whether or not the user changed
        ' it.
        oIntervento.Locate(cIdIntervento)
        oIntervento.NOTE = txtNote.Text
        oIntervento.COMPLETATO = chkCompletato.Checked
        oIntervento.CHIUSO = chkChiuso.Checked
        oIntervento.INVIATO_A_CLIENTE = chkINVIATO_AL_CLIENTE.Checked
        oIntervento.FATTURA_CLIENTE = chkFATTURA_CLIENTE.Checked
        oIntervento.FATTURA_PROFESSIONISTA = chkFATTURA_PROFESSIONISTA.Checked
        oIntervento.DURATA = CSng(valDurata.Value)
        oIntervento.DATA = dtDataIntervento.DateTime
        oIntervento.DATA_COMPLETAMENTO = dtDataCompletamento.DateTime
        ' The professional is written only for new records, matching the button being locked
        ' otherwise.
        If cNuovo Then
            oIntervento.ID_PROFESSIONISTA = cIdProfessionista
        End If
        oIntervento.Registra()

        ' The domanda's completed flag follows the checkbox and is saved before
        ' AggiornaValidazione runs.
        Dim oDomanda As New clsD_DOMANDE
        oDomanda.Locate(oIntervento.ID_DOMANDA)
        oDomanda.A_COMPLETATO = chkCompletato.Checked
        oDomanda.Registra()

        oDomanda.AggiornaValidazione()
    End Sub

    Public Sub VISUALIZZA_PANNELLO()
        If chkCompletato.Checked Then
            PannelloDataCompletamento.Visible = True
        Else
            PannelloDataCompletamento.Visible = False
        End If
    End Sub

    Private Sub frmEditIntervento_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click

        If cIdProfessionista = 0 Then
            MsgBox("Selezionare un professionista", vbCritical, cApplicationName)
            Exit Sub
        End If

        ' Dates are compared only when Completato is checked. For example, an intervention on the
        ' 10th completed on the 9th is rejected; with the box unchecked the same dates pass.
        If chkCompletato.Checked And dtDataCompletamento.DateTime < dtDataIntervento.DateTime Then
            MsgBox("La data di completamento non può essere antecedente alla data dell'intervento", vbCritical, cApplicationName)
            Exit Sub
        End If

        If MsgBox("Confermi il salvataggio?", MsgBoxStyle.YesNo, cApplicationName) = MsgBoxResult.No Then Exit Sub
        Call SCRIVI_DATI()
        ' Hiding instead of closing keeps the instance alive, so the caller can read Tag ("C"
        ' saved, "A" cancelled).
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        If MsgBox("Confermi l'annullamento?", MsgBoxStyle.YesNo, cApplicationName) = MsgBoxResult.No Then Exit Sub
        Me.Tag = "A"
        Me.Hide()
    End Sub

    Private Sub ButtonProfessionista_EditValueChanged(sender As Object, e As EventArgs) Handles ButtonProfessionista.EditValueChanged

    End Sub

    Private Sub ButtonProfessionista_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles ButtonProfessionista.ButtonClick
        Dim Professionisti As New clsTD_PROFESSIONISTI
        ' The professional changes only if the picker reports a selection, so cancelling leaves
        ' the current one in place.
        Professionisti.Seleziona(0)
        If Professionisti.SELEZIONATO Then
            ID_PROFESSIONISTA = Professionisti.ID
        End If
    End Sub

    Private Sub chkCompletato_CheckedChanged(sender As Object, e As EventArgs) Handles chkCompletato.CheckedChanged
        If cEdit = False Then
            VISUALIZZA_PANNELLO()
        End If
    End Sub
End Class
