''' <summary>
''' Collects the data for a new D_VERSIONI record, optionally linked to a T_VERSIONI model that the
''' caller sets through ID_MODELLO or the user picks with ButtonModello. Confirming validates the
''' description, inserts the record and keeps the returned id for ID_FASCICOLO. Both buttons set Tag
''' to "C" (confirm) or "A" (cancel) and only hide the form, so the caller reads Tag and
''' ID_FASCICOLO afterwards.
''' </summary>
Public Class frmCliNuovoFascicolo

    Private cIdModello As Long
    Private cIdFascicolo As Long

    Public ReadOnly Property ID_FASCICOLO As Long
        Get
            Return cIdFascicolo
        End Get
    End Property

    Public Sub New()

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        cIdModello = 0
        cIdFascicolo = 0
        ' The year defaults to the server date's year, not the local clock's.
        intAnno.Value = Year(xSys.GetDataServer)
    End Sub

    Public Property ID_MODELLO As Long
        Get
            Return cIdModello
        End Get
        Set(value As Long)
            ' Zero or a negative value clears both the model id and the button caption.
            If value > 0 Then
                cIdModello = value
                Dim xT_VER As New clsT_VERSIONI
                xT_VER.Locate(value)
                ButtonModello.Text = xT_VER.DESCRIZIONE
            Else
                cIdModello = 0
                ButtonModello.Text = ""
            End If
        End Set
    End Property

    ''' <summary>
    ''' Both dates come from the server, and the value returned by Inserisci(0) becomes
    ''' ID_FASCICOLO.
    ''' </summary>
    Sub RegistraDati()
        Dim xD_VER As New clsD_VERSIONI
        xD_VER.ID_T_VERSIONI = cIdModello ' ID_MODELLO
        xD_VER.ID_STUDIO = licIdStudio
        xD_VER.ID_AZIENDA = xIdAzienda
        xD_VER.DESCRIZIONE = txtDESCRIZIONE.Text
        xD_VER.VERSIONE = intVERSIONE.Value
        xD_VER.REVISIONE = intREVISIONE.Value
        xD_VER.DATA = xSys.GetDataServer
        xD_VER.DATA_AGGIORNAMENTO = xSys.GetDataServer
        xD_VER.NOTE = txtNOTE.Text
        xD_VER.ANNO = intAnno.Value
        cIdFascicolo = xD_VER.Inserisci(0)
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        If Len(Trim(txtDESCRIZIONE.Text)) = 0 Then
            MsgBoxEsteso("Inserire la descrizione del fascicolo", MSGTYPE.ERRORE)
            Exit Sub
        End If
        ' The name must be unique within the current company only; doubling single quotes keeps
        ' descriptions with apostrophes valid in the query.
        If VerificaEsistenzaSQL("SELECT ID FROM dbo.D_VERSIONI WHERE (DESCRIZIONE= N'" & Replace(txtDESCRIZIONE.Text, "'", "''") & "')" & " AND (ID_AZIENDA=" & xIdAzienda.ToString & ")") Then
            MsgBox("Esiste già un fascicolo con lo stesso nome.", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If
        RegistraDati()
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Cancelling leaves ID_FASCICOLO at zero, because nothing is inserted.
        Me.Tag = "A"
        Me.Hide()
    End Sub

    Private Sub ButtonModello_EditValueChanged(sender As Object, e As EventArgs) Handles ButtonModello.EditValueChanged

    End Sub

    Private Sub frmCliNuovoFascicolo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ButtonModello_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonModello.ButtonClick
        Dim xFrm As New frmAziSelezionaFascicolo
        xFrm.ID_STUDIO = licIdStudio
        xFrm.SELEZIONA_MODELLO = True
        xFrm.AggiornaDati()
        xFrm.ShowDialog()
        ' Unlike the ID_MODELLO setter, this stores the selected id without checking that it is
        ' positive.
        If xFrm.Tag = "C" Then
            cIdModello = xFrm.Id()
            Dim xT_VER As New clsT_VERSIONI
            xT_VER.Locate(cIdModello)
            ButtonModello.Text = xT_VER.DESCRIZIONE
        End If
        xFrm.Dispose()
    End Sub
End Class
