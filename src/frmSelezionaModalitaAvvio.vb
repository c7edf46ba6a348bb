''' <summary>
''' Start-mode choice: each button hides the form and sets a Tag for the caller, "L" for Registra,
''' "D" for Demo and "C" for Chiudi.
''' </summary>
Public Class frmSelezionaModalitaAvvio

    Private Sub cmdRegistra_Click(sender As Object, e As EventArgs) Handles cmdRegistra.Click
        Me.Tag = "L"
        Me.Hide()
    End Sub

    Private Sub cmdChiudi_Click(sender As Object, e As EventArgs) Handles cmdChiudi.Click
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Private Sub cmdDemo_Click(sender As Object, e As EventArgs) Handles cmdDemo.Click
        Me.Tag = "D"
        Me.Hide()
    End Sub

End Class
