''' <summary>
''' The new password, typed twice. clsTD_UTENTI.CambiaPassword saves Password only when Conferma
''' has set Tag to "C".
''' </summary>
Public Class frmCambiaPassword

    Public ReadOnly Property Password As String
        Get
            Return txtPassword.Text
        End Get
    End Property

    Public Sub Conferma()
        If Len(Trim(txtPassword.Text)) = 0 Then
            MsgBox("La password non può essere vuota", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If
        If txtPassword.Text <> txtVerificaPassword.Text Then
            MsgBox("Le password non sono identiche.", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If
        Tag = "C"
        Hide()
    End Sub

    Private Sub cmdConferma_Click(sender As Object, e As EventArgs) Handles cmdConferma.Click
        Conferma()
    End Sub

End Class
