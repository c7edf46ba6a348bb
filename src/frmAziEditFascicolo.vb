''' <summary>
''' Edits one record's description, version, revision and active flag. Assigning ID_FASCICOLO loads
''' that record into the controls. The save button validates the input, writes it back through
''' RegistraDati and hides the form with Tag "C". The cancel button hides it with Tag "A" and saves
''' nothing.
''' </summary>
Public Class frmAziEditFascicolo
    Dim cIdFascicolo As Long
    Dim cFascicolo As New clsT_VERSIONI

    WriteOnly Property ID_FASCICOLO As Long
        Set(value As Long)
            cIdFascicolo = value
            ' The controls are filled as soon as the ID is assigned.
            RecuperaDati()
        End Set
    End Property

    Sub RecuperaDati()
        cFascicolo.Locate(cIdFascicolo)
        txtDescrizione.Text = cFascicolo.DESCRIZIONE
        intVERSIONE.Value = cFascicolo.VERSIONE
        intREVISIONE.Value = cFascicolo.REVISIONE
        chkAttiva.Checked = cFascicolo.ATTIVA
    End Sub

    Sub RegistraDati()
        ' The record is located again before saving, so the edits go to the record for
        ' cIdFascicolo.
        cFascicolo.Locate(cIdFascicolo)
        cFascicolo.DESCRIZIONE = txtDescrizione.Text
        ' Convert.ToInt16 throws OverflowException above 32767, while both spin editors accept up
        ' to 100000, so the save button refuses such values first.
        cFascicolo.VERSIONE = Convert.ToInt16(intVERSIONE.Value)
        cFascicolo.REVISIONE = Convert.ToInt16(intREVISIONE.Value)
        cFascicolo.ATTIVA = chkAttiva.Checked
        cFascicolo.Registra()
    End Sub

    Private Sub frmAziEditFascicolo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        ' Trim rejects a description of only spaces, since "   " trims to length 0.
        If Len(Trim(txtDescrizione.Text)) = 0 Then
            MsgBoxEsteso("Inserire la descrizione del fascicolo", 5)
            Exit Sub
        End If

        If intVERSIONE.Value > Short.MaxValue OrElse intREVISIONE.Value > Short.MaxValue Then
            MsgBoxEsteso("Versione e revisione non possono superare " & Short.MaxValue.ToString(), 5)
            Exit Sub
        End If

        RegistraDati()

        Me.Tag = "C"
        ' Hide keeps the form instance, so the caller can still read Tag.
        Me.Hide()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Me.Tag = "A"
        Me.Hide()
    End Sub
End Class
