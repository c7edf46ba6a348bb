''' <summary>
''' A dialog that checks a description is non-blank and unused within the current studio, inserts a
''' T_VERSIONI record, and exposes the new ID through ID_FASCICOLO. It hides itself with Tag "C"
''' after a save or "A" on cancel.
''' </summary>
Public Class frmAziNuovoFascicolo
    Private cIdFascicolo As Long
    Private cFascicolo As New clsT_VERSIONI
    Public ReadOnly Property ID_FASCICOLO As Long
        Get
            Return cIdFascicolo
        End Get
    End Property
    Public Sub RegistraDati()
        cFascicolo.DESCRIZIONE = txtDescrizione.Text
        cFascicolo.VERSIONE = intVERSIONE.Value
        cFascicolo.REVISIONE = intREVISIONE.Value
        cFascicolo.ATTIVA = chkAttiva.Checked
        cFascicolo.ID_STUDIO = licIdStudio
        ' The value returned by Inserisci(0) becomes ID_FASCICOLO, which stays 0 until this runs.
        cIdFascicolo = cFascicolo.Inserisci(0)
    End Sub

    Private Sub frmAziEditFascicolo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        If Len(Trim(txtDescrizione.Text)) = 0 Then
            MsgBoxEsteso("Inserire la descrizione del fascicolo", 5)
            Exit Sub
        End If

        ' Single quotes are doubled so that a name like O'Neil stays inside the N'' literal. Names
        ' only clash within licIdStudio.
        If VerificaEsistenzaSQL("SELECT ID FROM dbo.T_VERSIONI WHERE (DESCRIZIONE= N'" & Replace(Me.txtDescrizione.Text, "'", "''") & "')" & " AND (ID_STUDIO=" & licIdStudio.ToString & ")") Then
            MsgBox("Esiste già un fascicolo con lo stesso nome.", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If
        RegistraDati()
        ' The form is hidden, not closed, so Tag and ID_FASCICOLO stay readable.
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Nothing is inserted on this path.
        Me.Tag = "A"
        Me.Hide()
    End Sub
End Class
