''' <summary>
''' Edits one license request record of class clsTD_AZIENDE_RICHIESTE, covering its date, HWID,
''' notes and processed flag. Setting ID_RICHIESTA loads that record into the controls straight
''' away. NUOVA decides whether saving inserts a new record under ID_AZIENDA or updates the located
''' one. The confirm button checks the HWID, asks for confirmation and saves, then sets Tag to "C"
''' and hides the form. Cancel sets Tag to "A" and hides it.
''' </summary>
Public Class frmEditRichiestaLicenza
    Private cNuova As Boolean
    Private cIdRichiesta As Long = 0
    Private cIdAzienda As Long = 0

    Public WriteOnly Property ID_AZIENDA() As Long
        Set(ByVal Value As Long)
            cIdAzienda = Value
        End Set
    End Property

    Public WriteOnly Property NUOVA As Boolean
        Set(Value As Boolean)
            cNuova = Value
        End Set
    End Property

    Public Property ID_RICHIESTA As Long
        Get
            ID_RICHIESTA = cIdRichiesta
        End Get
        Set(ByVal Value As Long)
            ' The record is read as soon as the id is assigned, so assigning it after construction
            ' overwrites the default of today's date.
            cIdRichiesta = Value
            RecuperaDati()
        End Set
    End Property


    Public Sub RecuperaDati()
        Dim miRichiesta As New clsTD_AZIENDE_RICHIESTE

        miRichiesta.Locate(cIdRichiesta)
        dtData.DateTime = miRichiesta.DATA
        txtHWID.Text = miRichiesta.HWID
        txtNote.Text = miRichiesta.NOTE
        chkEVASA.Checked = miRichiesta.ELABORATA

        ' A processed request locks the HWID, but an unprocessed one never clears ReadOnly here.
        If chkEVASA.Checked Then
            txtHWID.ReadOnly = True
        End If
    End Sub

    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        dtData.DateTime = Now.Date

        ' Only developer licences may toggle the processed flag.
        If xAppLicenzaDeveloper = True Then
            chkEVASA.Enabled = True
        Else
            chkEVASA.Enabled = False
        End If

    End Sub

    Private Sub frmEditRichiestaLicenza_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' After trimming, the HWID must be exactly 32 characters, so 31 characters are rejected
        ' even with padding.
        If Len(Trim(txtHWID.Text)) <> 32 Then
            MsgBox("Inserire un HWID valido", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, cApplicationName)
            Exit Sub
        End If

        If MsgBox("Registrare ?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, cApplicationName) = MsgBoxResult.No Then Exit Sub
        RegistraDati()
        Me.Tag = "C"
        ' The form hides rather than closes, so the caller can still read Tag and ID_RICHIESTA.
        Me.Hide()
    End Sub

    Public Sub RegistraDati()
        Dim miRichiesta As New clsTD_AZIENDE_RICHIESTE

        If cNuova = False Then
            miRichiesta.Locate(cIdRichiesta)
        End If

        miRichiesta.DATA = dtData.DateTime
        miRichiesta.HWID = txtHWID.Text
        miRichiesta.NOTE = txtNote.Text
        miRichiesta.ELABORATA = chkEVASA.Checked

        If cNuova = True Then
            miRichiesta.ID_AZIENDA = cIdAzienda
            ' Keeps the id returned by Inserisci, so ID_RICHIESTA reports the new record after
            ' saving.
            cIdRichiesta = miRichiesta.Inserisci(0)
        Else
            Call miRichiesta.Registra()
        End If
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        If MsgBox("Annullare ?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, cApplicationName) = MsgBoxResult.No Then Exit Sub
        Me.Tag = "A"
        Me.Hide()
    End Sub


End Class
