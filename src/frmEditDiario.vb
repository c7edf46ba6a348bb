' Edits one diary entry: callers set ID_DASHBOARD and either set NUOVO to True for a new entry or
' assign ID_DIARIO to load an existing one into the date, type and description controls. The type
' id lives in cIdTipologia, and its description is shown on ButtonTipologia after it is picked
' through a selection dialog. Conferma validates the input, inserts or updates through
' clsCRM_DIARIO, and hides the form with Tag "C". Annulla hides it with Tag "A", so the caller
' reads Tag afterwards. F10 and F9 trigger these two actions.
Imports System.Windows.Forms
Imports DevExpress.XtraBars

Public Class frmEditDiario

    Private cTipologia As New clsCRM_TIPOLOGIA_DIARIO
    Private cIdTipologia As Long = 0
    Private cIdDiario As Long
    ''' <summary>
    ''' Chooses insert or update in Conferma; it stays False unless NUOVO is set, so a form loaded
    ''' through ID_DIARIO updates.
    ''' </summary>
    Private cNuovo As Boolean = False
    Private cIdDashBoard As Long


    Public WriteOnly Property ID_DASHBOARD() As Long
        Set(ByVal Value As Long)
            cIdDashBoard = Value
        End Set
    End Property

    Public WriteOnly Property NUOVO() As Boolean
        Set(ByVal value As Boolean)
            cNuovo = value
            ' Resetting the type to 0 here means Conferma refuses to save until a type is picked.
            If cNuovo Then
                dtData.DateTime = Now.Date
                Me.ID_TIPOLOGIA = 0
                txtDescrizione.Text = ""
            End If
        End Set
    End Property

    Public Property ID_DIARIO() As Long
        Get
            Return cIdDiario
        End Get
        Set(ByVal Value As Long)
            cIdDiario = Value
            ' An id of 0 is only stored, and the controls are left as they are.
            If cIdDiario <> 0 Then
                Dim cDiario As New clsCRM_DIARIO
                cDiario.Locate(Value)
                dtData.DateTime = cDiario.DATA
                Me.ID_TIPOLOGIA = cDiario.ID_TIPOLOGIA
                txtDescrizione.Text = cDiario.DESCRIZIONE
            End If
        End Set
    End Property


    Private Sub frmEditDiario_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

    End Sub

    ''' <summary>
    ''' RITORNA O IMPOSTA LA TIPOLOGIA DELLA NOTA
    ''' </summary>
    Public Property ID_TIPOLOGIA() As Long
        Get
            Return cIdTipologia
        End Get
        Set(ByVal Value As Long)
            cIdTipologia = Value
            ' Every assignment, including 0 from NUOVO, runs a lookup on the shared cTipologia and
            ' copies its DESCRIZIONE onto the button.
            cTipologia.Locate(Value)
            ButtonTipologia.Text = cTipologia.DESCRIZIONE
        End Set
    End Property

    Private Sub frmEditDiario_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If (e.KeyCode = Keys.F10) Then
            Conferma()
        End If

        If (e.KeyCode = Keys.F9) Then
            Annulla()
        End If

    End Sub

    Public Sub Conferma()
        ' A blank or whitespace-only description is checked first, then a missing type; either
        ' failure shows a message and leaves the form open with nothing saved.
        If Len(Trim(txtDescrizione.Text)) = 0 Then
            MsgBox("Inserire una descrizione", vbCritical, Variabili.cApplicationName)
            Exit Sub
        End If

        If cIdTipologia = 0 Then
            MsgBox("Selezionare una tipologia", vbCritical, Variabili.cApplicationName)
            Exit Sub
        End If

        Dim cDiario As New clsCRM_DIARIO
        If cNuovo Then
            cDiario.ID_DASHBOARD = cIdDashBoard
            cDiario.DATA = dtData.DateTime
            cDiario.ID_TIPOLOGIA = cIdTipologia
            cDiario.DESCRIZIONE = txtDescrizione.Text
            ' Whatever Inserisci returns is kept in cIdDiario and can be read back through
            ' ID_DIARIO.
            cIdDiario = cDiario.Inserisci(0)
        Else
            ' The stored row is reloaded first, so only date, type and description change and its
            ' dashboard is left as loaded.
            cDiario.Locate(cIdDiario)
            cDiario.DATA = dtData.DateTime
            cDiario.ID_TIPOLOGIA = cIdTipologia
            cDiario.DESCRIZIONE = txtDescrizione.Text
            cDiario.Registra()
        End If

        ' Hide rather than Close keeps the instance alive so the caller can read Tag and
        ' ID_DIARIO.
        Me.Tag = "C"
        Hide()
    End Sub

    Public Sub Annulla()
        Me.Tag = "A"
        Hide()
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs)
        Annulla()
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs)
        Conferma()
    End Sub

    Private Sub ButtonTipologia_EditValueChanged(sender As Object, e As EventArgs) Handles ButtonTipologia.EditValueChanged

    End Sub

    Private Sub ButtonTipologia_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonTipologia.ButtonClick
        Dim F As New frmSelezionaTIPOLOGIA_DIARIO
        F.ShowDialog()

        ' The chosen id is applied only when the selection dialog's Tag holds "C", the same
        ' confirm marker this form uses.
        If F.Tag Is "C" Then
            Me.ID_TIPOLOGIA = F.Id()
        End If
        F.Dispose()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Conferma()
    End Sub


    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Annulla()
    End Sub

End Class
