''' <summary>
''' Form that collects one attachment for a group: a file path (only in new mode), a description,
''' and optional expiry, advance-notice and renewal-frequency settings shown in toggled panels. The
''' caller configures it through write-only properties: NUOVO switches to new mode, ID_GRUPPO loads
''' the group's defaults, and ID_ALLEGATO_GRUPPO loads an existing attachment. NUOVO is read by both
''' loaders, so it must be set before either ID property for the frequency preset to apply. Setting
''' cEditing while loading stops the change handlers from reshaping panels or recomputing dates. The
''' form closes itself with Hide after setting Tag to "C" or "A", so its properties stay readable
''' afterwards.
''' </summary>
Public Class frmNuovoAllegatoGruppo
    ''' <summary>
    ''' Full path chosen in the file dialog; empty means no file, and it is reset to empty when the
    ''' path is over 200 characters.
    ''' </summary>
    Private cNomeFile As String = ""
    ''' <summary>
    ''' True only inside RECUPERADATI, so the CheckedChanged and date handlers that test it leave
    ''' the loaded values alone.
    ''' </summary>
    Private cEditing As Boolean = False

    'ID_GRUPPO
    Dim cIdGruppo As Long = 0
    ''' <summary>
    ''' Located either from ID_GRUPPO or from the ID_D_GRUPPO of the loaded attachment link.
    ''' </summary>
    Private cGruppo As New clsD_GRUPPI

    'ID_ALLEGATO_GRUPPO
    Private cIdAllegatoGruppo As Long = 0
    Private cAllegatoGruppo As New clsD_ALLEGATI_GRUPPO

    'NUOVO
    Private cNuovo As Boolean = False
    ''' <summary>
    ''' Checked by both loaders to preselect the quarterly frequency, and by the confirm button to
    ''' require a file.
    ''' </summary>
    Private cAllegato As New clsD_ALLEGATI

    'SCADENZA
    Private cScadenza As Boolean = False
    ReadOnly Property SCADENZA As Boolean
        Get
            Return cScadenza
        End Get
    End Property
    ReadOnly Property PREAVVISO As Boolean
        Get
            Return cPreavviso
        End Get
    End Property
    ''' <summary>
    ''' Only switches new mode on; nothing here turns the picker off again when False is assigned.
    ''' </summary>
    WriteOnly Property NUOVO As Boolean
        Set(ByVal value As Boolean)
            cNuovo = value
            Me.Text = "Nuovo Allegato"
            ButtonProprietario.Enabled = True
            LabelControl6.Visible = True
            ButtonProprietario.Visible = True
        End Set
    End Property
    ''' <summary>
    ''' Assigning the ID loads the record and fills the controls at once.
    ''' </summary>
    WriteOnly Property ID_ALLEGATO_GRUPPO As Long
        Set(ByVal value As Long)
            cIdAllegatoGruppo = value
            RECUPERADATI()
        End Set
    End Property
    ''' <summary>
    ''' The link row is located first because the group and attachment lookups use the IDs it holds.
    ''' </summary>
    Sub RECUPERADATI()
        cAllegatoGruppo.Locate(cIdAllegatoGruppo)
        cGruppo.Locate(cAllegatoGruppo.ID_D_GRUPPO)
        cAllegato.Locate(cAllegatoGruppo.ID_ALLEGATO)

        cEditing = True
        txtDescrizione.Text = cAllegato.DESCRIZIONE
        dtDataAllegato.DateTime = cAllegatoGruppo.DATA
        dtDataScadenza.DateTime = cAllegatoGruppo.DATA_SCADENZA
        dtDataPreavviso.DateTime = cAllegatoGruppo.DATA_PREAVVISO
        intPreavviso.Value = cAllegatoGruppo.GG_PREAVVISO
        If cGruppo.FREQUENZA Then
            chkFrequenza.Checked = True
            PannelloFrequenza.Visible = True
        Else
            PannelloFrequenza.Visible = False
            chkFrequenza.Checked = False
        End If

        ' If more than one flag is set, the later test wins: 12 months overrides 6, and 6
        ' overrides 3.
        If cAllegatoGruppo.FREQUENZA_3 Then
            FrequenzaAggiornamento.SelectedIndex = 0
        End If
        If cAllegatoGruppo.FREQUENZA_6 Then
            FrequenzaAggiornamento.SelectedIndex = 1
        End If
        If cAllegatoGruppo.FREQUENZA_12 Then
            FrequenzaAggiornamento.SelectedIndex = 2
        End If

        If cAllegatoGruppo.SCADENZA Then
            chkScadenza.Checked = True
            cScadenza = True
            PannelloScadenza.Visible = True
            If cAllegatoGruppo.PREAVVISO Then
                chkPreavviso.Checked = True
                cPreavviso = True
                PannelloPreavviso.Visible = True
            Else
                PannelloPreavviso.Visible = False
            End If
            ' Repeats the group's frequency setting here; when the expiry is off, the else branch
            ' hides frequency whatever the group says.
            chkFrequenza.Checked = cGruppo.FREQUENZA
            PannelloFrequenza.Visible = cGruppo.FREQUENZA
            If cNuovo Then
                FrequenzaAggiornamento.SelectedIndex = 0
            End If
        Else
            chkScadenza.Checked = False
            chkFrequenza.Checked = False
            PannelloScadenza.Visible = False
            PannelloFrequenza.Visible = False
        End If
        cEditing = False
    End Sub
    WriteOnly Property ID_GRUPPO As Long
        Set(ByVal value As Long)
            cIdGruppo = value
            AggiornaDettagliGruppo()
        End Set

    End Property
    ''' <summary>
    ''' Does nothing unless the group has an expiry. Frequency comes from the clsT_GRUPPI row named
    ''' by ID_T_GRUPPO, not from the group itself. cEditing is not set here, so each assignment also
    ''' fires its change handler.
    ''' </summary>
    Sub AggiornaDettagliGruppo()
        cGruppo.Locate(cIdGruppo)
        If cGruppo.SCADENZA Then
            chkScadenza.Checked = True
            PannelloScadenza.Visible = True
            cScadenza = True

            Dim tGruppo As New clsT_GRUPPI
            tGruppo.Locate(cGruppo.ID_T_GRUPPO)
            If tGruppo.FREQUENZA Then
                chkFrequenza.Checked = True
                PannelloFrequenza.Visible = True
                If cNuovo Then
                    FrequenzaAggiornamento.SelectedIndex = 0
                End If
            Else
                chkFrequenza.Checked = False
                PannelloFrequenza.Visible = False
            End If

            If cGruppo.PREAVVISO Then
                chkPreavviso.Checked = True
                cPreavviso = True
                PannelloPreavviso.Visible = True
                ' Setting the days fires intPreavviso_EditValueChanged, which may recompute the
                ' notice date; the next line then overwrites it with the group's own date.
                intPreavviso.Value = cGruppo.GG_PREAVVISO
                dtDataPreavviso.DateTime = cGruppo.DATA_PREAVVISO
            Else
                PannelloPreavviso.Visible = False
            End If
        End If


    End Sub

    'PREAVVISO
    Private cPreavviso As Boolean = False
    ''' <summary>
    ''' All three dates start at today so the date arithmetic in the handlers has a base value.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        dtDataAllegato.DateTime = Now.Date
        dtDataScadenza.DateTime = Now.Date
        dtDataPreavviso.DateTime = Now.Date

    End Sub
    ReadOnly Property NOME_FILE As String
        Get
            Return cNomeFile
        End Get
    End Property
    ReadOnly Property DESCRIZIONE As String
        Get
            Return txtDescrizione.Text
        End Get
    End Property
    Private Sub ButtonProprietario_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonProprietario.ButtonClick
        Dim x As String = ""
        x = "File|*.*"
        OpenFileDialog1.Filter = x
        OpenFileDialog1.Title = "Seleziona il file da allegare"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                cNomeFile = OpenFileDialog1.FileName
                ' Paths longer than 200 characters are rejected and cleared, and the button text
                ' keeps its previous value.
                If Len(cNomeFile) > 200 Then
                    MsgBox("Il nome del file è troppo lungo, impossibile proseguire", MsgBoxStyle.Critical, cApplicationName)
                    cNomeFile = ""
                    Exit Sub
                End If
                ButtonProprietario.Text = System.IO.Path.GetFileName(cNomeFile)
            Catch ex As Exception
                MsgBox("Errore nell'apertura del file", MsgBoxStyle.Critical, xApplicationName)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Confirm: a file is required only in new mode, and the description must contain more than
    ''' whitespace. Hide keeps the instance alive for the caller.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        If cNuovo Then
            'controlli
            If Len(cNomeFile) = 0 Then
                MsgBoxEsteso("Selezionare un file", 5)
                Exit Sub
            End If
        End If

        If Len(Trim(txtDescrizione.Text)) = 0 Then
            MsgBoxEsteso("Inserire una descrizione per il file", 5)
            Exit Sub
        End If
        Me.Tag = "C"
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Cancel hides the form the same way but marks it with "A".
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Me.Tag = "A"
        Me.Hide()
    End Sub

    Private Sub frmNuovoAllegato_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The notice date is the expiry minus the notice days. For example, with an expiry of 31 March
    ''' and 15 days, it becomes 16 March.
    ''' </summary>
    Private Sub chkPreavviso_CheckedChanged(sender As Object, e As EventArgs) Handles chkPreavviso.CheckedChanged
        If Not cEditing Then
            PannelloPreavviso.Visible = chkPreavviso.Checked
            If PannelloPreavviso.Visible Then
                dtDataPreavviso.DateTime = DateAdd(DateInterval.Day, -intPreavviso.Value, dtDataScadenza.DateTime)
            End If
            cPreavviso = chkPreavviso.Checked
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other handlers, this one ignores cEditing and runs whenever the notice panel is
    ''' visible; any DateAdd failure is swallowed.
    ''' </summary>
    Private Sub intPreavviso_EditValueChanged(sender As Object, e As EventArgs) Handles intPreavviso.EditValueChanged
        Try
            If IsDate(dtDataScadenza.DateTime) AndAlso PannelloPreavviso.Visible Then
                dtDataPreavviso.DateTime = DateAdd(DateInterval.Day, -intPreavviso.Value, dtDataScadenza.DateTime)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtDataScadenza_EditValueChanged(sender As Object, e As EventArgs) Handles dtDataScadenza.EditValueChanged
        If Not cEditing Then
            Try
                ' Needs both the visible panel and the checked box, so a hidden but checked notice
                ' keeps its old date.
                If IsDate(dtDataScadenza.DateTime) AndAlso (PannelloPreavviso.Visible And chkPreavviso.Checked) Then
                    dtDataPreavviso.DateTime = DateAdd(DateInterval.Day, -intPreavviso.Value, dtDataScadenza.DateTime)
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub ButtonProprietario_EditValueChanged(sender As Object, e As EventArgs) Handles ButtonProprietario.EditValueChanged

    End Sub

    Private Sub chkScadenza_CheckedChanged(sender As Object, e As EventArgs) Handles chkScadenza.CheckedChanged

        If Not cEditing Then
            PannelloScadenza.Visible = chkScadenza.Checked
            cScadenza = chkScadenza.Checked
            ' The frequency panel follows the expiry box only while frequency is enabled, and the
            ' notice panel shows only when both expiry and notice are checked.
            If chkFrequenza.Checked Then
                PannelloFrequenza.Visible = chkScadenza.Checked
            End If
            If Not chkScadenza.Checked Then
                PannelloPreavviso.Visible = False
            Else
                If chkPreavviso.Checked Then
                    PannelloPreavviso.Visible = True

                Else
                    PannelloPreavviso.Visible = False
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' A new attachment date drives the recomputation of the expiry and notice dates.
    ''' </summary>
    Private Sub dtDataAllegato_EditValueChanged(sender As Object, e As EventArgs) Handles dtDataAllegato.EditValueChanged
        Try
            If IsDate(dtDataAllegato.DateTime) Then
                AggiornaDate()


            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The expiry moves only when both expiry and frequency are checked. DateAdd clamps to the
    ''' month end, so 31 August plus 3 months gives 30 November. Assigning the expiry also fires
    ''' dtDataScadenza_EditValueChanged before the notice date is recomputed below.
    ''' </summary>
    Sub AggiornaDate()
        If chkScadenza.Checked And chkFrequenza.Checked Then
            If FrequenzaAggiornamento.SelectedIndex = 0 Then 'TRIMESTRALE 3
                dtDataScadenza.DateTime = DateAdd(DateInterval.Month, 3, dtDataAllegato.DateTime)
            End If
            If FrequenzaAggiornamento.SelectedIndex = 1 Then 'SEMESTRALE 6
                dtDataScadenza.DateTime = DateAdd(DateInterval.Month, 6, dtDataAllegato.DateTime)
            End If
            If FrequenzaAggiornamento.SelectedIndex = 2 Then 'ANNO 1
                dtDataScadenza.DateTime = DateAdd(DateInterval.Year, 1, dtDataAllegato.DateTime)
            End If
        End If
        If chkPreavviso.Checked Then
            dtDataPreavviso.DateTime = DateAdd(DateInterval.Day, -intPreavviso.Value, dtDataScadenza.DateTime)
        End If

    End Sub

    ''' <summary>
    ''' Changing the frequency recomputes the expiry from the attachment date.
    ''' </summary>
    Private Sub FrequenzaAggiornamento_SelectedIndexChanged(sender As Object, e As EventArgs) Handles FrequenzaAggiornamento.SelectedIndexChanged
        AggiornaDate()
    End Sub

    ''' <summary>
    ''' The frequency panel is visible only when both expiry and frequency are checked; with the
    ''' expiry off it is always hidden.
    ''' </summary>
    Private Sub chkFrequenza_CheckedChanged(sender As Object, e As EventArgs) Handles chkFrequenza.CheckedChanged
        If Not cEditing Then
            If chkScadenza.Checked Then

                PannelloFrequenza.Visible = chkFrequenza.Checked

            End If


            If Not chkScadenza.Checked Then
                PannelloFrequenza.Visible = False

            End If
        End If
    End Sub
End Class
