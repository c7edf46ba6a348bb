' Edits one CRM activity in a form. The caller either sets NUOVO and ID_DASHBOARD for a new record
' or assigns ID_ATTIVITA, which loads an existing record into every field and the status panel.
' The status is chosen through frmSelezionaSTATUS and kept in cIdStatus until it is saved.
' Conferma checks the input, asks for confirmation, then updates the located record or inserts a
' new one tied to the dashboard. Conferma and Annulla only hide the form and leave "C" or "A" in
' Tag, so the caller reads the outcome and any new id before closing it.
Imports DevExpress.XtraEditors.Controls

Public Class frmCRM_Attivita

    Private cIdDashbord As Long = 0
    Private cIdAttivita As Long = 0
    Private cIdStatus As Long = 0
    Private cNuovo As Boolean = False
    ''' <summary>
    ''' Leaving this False makes Conferma locate cIdAttivita and overwrite that record instead of
    ''' inserting.
    ''' </summary>
    Public WriteOnly Property NUOVO() As Boolean
        Set(value As Boolean)
            cNuovo = value
        End Set
    End Property

    Public Property ID_ATTIVITA() As Long
        Get
            Return cIdAttivita
        End Get
        Set(value As Long)
            cIdAttivita = value
            Dim T As New clsCRM_ATTIVITA
            T.Locate(value)
            dtData.DateTime = T.DATA
            txtTitolo.Text = T.TITOLO
            txtDescrizione.Text = T.DESCRIZIONE
            ' Assigning Checked raises chkImposta_CheckedChanged when the value changes, which
            ' shows the panel or, on unchecking, clears cIdStatus, so the status id is copied only
            ' after this.
            chkImposta.Checked = T.SET_STATUS
            ' A record flagged SET_STATUS with no status id still shows the panel, but the button
            ' text is not refreshed.
            If T.SET_STATUS AndAlso T.ID_STATUS > 0 Then
                Pannello.Visible = True
                Dim STT As New clsCRM_STATUS
                STT.Locate(T.ID_STATUS)
                cIdStatus = T.ID_STATUS
                ButtonStatus.Text = STT.DESCRIZIONE
            Else
                Pannello.Visible = chkImposta.Checked
            End If
            chkCompletato.Checked = T.COMPLETATA
            txtIncaricato.Text = T.INCARICATO
        End Set
    End Property

    Public Property ID_STATUS() As Long
        Get
            Return cIdStatus
        End Get
        Set(value As Long)
            cIdStatus = value
            ' Zero or a negative id clears the button without a lookup, which is how a cancelled
            ' picker resets the status.
            If value > 0 Then
                Dim STT As New clsCRM_STATUS
                STT.Locate(value)
                ButtonStatus.Text = STT.DESCRIZIONE
            Else
                ButtonStatus.Text = ""
            End If
        End Set
    End Property

    Public WriteOnly Property ID_DASHBOARD() As Long
        Set(value As Long)
            cIdDashbord = value
        End Set
    End Property

    Public Sub New()
        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()
        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        dtData.DateTime = Now.Date
    End Sub

    Private Sub frmCRM_Attivita_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F10 Then
            Conferma()
        End If
        If e.KeyCode = Keys.F9 Then
            Annulla()
        End If
    End Sub

    Sub Conferma()
        ' A title or description made only of spaces counts as empty and stops the save.
        If Len(Trim(txtTitolo.Text)) = 0 Then
            MsgBox("Inserire il titolo dell'attività", MsgBoxStyle.Information, Variabili.cApplicationName)
            Exit Sub
        End If
        If Len(Trim(txtDescrizione.Text)) = 0 Then
            MsgBox("Inserire la descrizione dell'attività", MsgBoxStyle.Information, Variabili.cApplicationName)
            Exit Sub
        End If

        ' DefaultButton2 makes No the default answer, so pressing Enter on the prompt aborts the
        ' save.
        If MsgBox("Confemare ?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, Variabili.cApplicationName) = MsgBoxResult.No Then
            Exit Sub
        End If
        Dim A As New clsCRM_ATTIVITA
        If Not cNuovo Then
            A.Locate(cIdAttivita)
        End If

        A.DATA = dtData.DateTime
        A.TITOLO = txtTitolo.Text
        A.DESCRIZIONE = txtDescrizione.Text
        A.SET_STATUS = chkImposta.Checked
        A.ID_STATUS = cIdStatus
        A.COMPLETATA = chkCompletato.Checked
        A.INCARICATO = txtIncaricato.Text

        If Not cNuovo Then
            A.Registra()
        Else
            A.ID_DASHBOARD = cIdDashbord
            ' Inserisci returns the new id, kept so the caller can read ID_ATTIVITA after the form
            ' is hidden.
            cIdAttivita = A.Inserisci(0)
        End If

        ' Hide rather than Close keeps the instance alive so the caller can still read Tag and the
        ' properties.
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Sub Annulla()
        Me.Tag = "A"
        Me.Hide()
    End Sub

    Private Sub chkImposta_CheckedChanged(sender As Object, e As EventArgs) Handles chkImposta.CheckedChanged
        Pannello.Visible = chkImposta.Checked
        ' Unchecking drops the chosen status so it is not saved while SET_STATUS is off.
        If chkImposta.Checked = False Then
            cIdStatus = 0
            ButtonStatus.Text = ""
        End If
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs)
        Conferma()
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs)
        Annulla()
    End Sub

    Private Sub ButtonStatus_EditValueChanged(sender As Object, e As EventArgs) Handles ButtonStatus.EditValueChanged

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Each of these buttons replaces the assignee text with one fixed name.
        txtIncaricato.Text = "Guido Iannelli"
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        txtIncaricato.Text = "Paolo Galli"
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        txtIncaricato.Text = "Guido Ferri"
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        txtIncaricato.Text = "Bianca Galli"
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        txtIncaricato.Text = "Guido Parisi"
    End Sub

    Private Sub frmCRM_Attivita_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ButtonStatus_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles ButtonStatus.ButtonClick
        Dim Ft As New frmSelezionaSTATUS
        Ft.ShowDialog()
        ' Any picker result other than "C" clears the status, and the picker is closed only after
        ' its Id has been read.
        If Ft.Tag = "C" Then
            ID_STATUS = Ft.Id
        Else
            ID_STATUS = 0
        End If
        Ft.Close()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Conferma()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Annulla()
    End Sub
End Class
