''' <summary>
''' Edits one clsD_VERSIONI record in a form. Assigning ID_FASCICOLO stores the id in cIdFascicolo
''' and loads the record into the controls. On save, RegistraDati looks up the same id again, copies
''' the controls back and calls Registra. The id must therefore be set before saving.
''' </summary>
Public Class frmAziDatiFascicolo
    Dim cIdFascicolo As Long

    Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent().
        If xAziFascicoloBloccato = True Then
            SimpleButton8.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Write-only, and setting it reloads the controls at once, so set it after construction and
    ''' before showing the form.
    ''' </summary>
    WriteOnly Property ID_FASCICOLO() As Long
        Set(ByVal value As Long)
            cIdFascicolo = value
            Me.RecuperaDati()
        End Set
    End Property
    Sub RecuperaDati()
        Dim dt As New clsD_VERSIONI
        dt.Locate(cIdFascicolo)
        txtDESCRIZIONE.Text = dt.DESCRIZIONE
        intVERSIONE.Value = dt.VERSIONE
        intREVISIONE.Value = dt.REVISIONE
        dtDATA.DateTime = dt.DATA
        dtDATA_AGGIORNAMEMENTO.DateTime = dt.DATA_AGGIORNAMENTO
        intAnno.Value = dt.ANNO
        txtNOTE.Text = dt.NOTE
    End Sub
    Sub RegistraDati()
        Dim dt As New clsD_VERSIONI
        dt.Locate(cIdFascicolo)
        dt.DESCRIZIONE = txtDESCRIZIONE.Text
        dt.VERSIONE = intVERSIONE.Value
        dt.REVISIONE = intREVISIONE.Value
        dt.DATA = dtDATA.DateTime
        dt.DATA_AGGIORNAMENTO = dtDATA_AGGIORNAMEMENTO.DateTime
        dt.NOTE = txtNOTE.Text
        dt.ANNO = intAnno.Value
        dt.Registra()
    End Sub
    Private Sub frmAziDatiFascicolo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        ' Saves before closing, whereas SimpleButton7 closes without saving.
        Call Me.RegistraDati()
        Me.Close()
    End Sub
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Me.Close()
    End Sub
End Class
