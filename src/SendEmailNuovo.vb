Imports System.Net
Imports System.Net.Mail

''' <summary>
''' cServer and cPorta are filled only by RecuperaDati, so it must run before Invia. Without it the
''' client gets an empty host and port 0, and the resulting error is caught and shown by the handler
''' in Invia.
''' </summary>
Public Class SendEmailNuovo
    Private cServer As String = ""
    Private cPorta As Integer = 0

    ''' <summary>
    ''' True lets the message be sent with Invia.
    ''' </summary>
    Public WriteOnly Property INVIO As Boolean
        Set(value As Boolean)
            cmdInvia.Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' The sending account (Variabili) and the SMTP server of the settings.
    ''' </summary>
    Public Sub RecuperaDati()
        txtMittente.Text = xAppEmailAddress
        cServer = My.Settings.SmtpServer
        cPorta = My.Settings.SmtpPort
    End Sub

    Private Sub cmdInvia_Click(sender As Object, e As EventArgs) Handles cmdInvia.Click
        Try
            ' The sender is the text in txtMittente, while the login below uses the separate SMTP
            ' user and password. An address the mail classes reject throws here and is reported by
            ' the Catch.
            Using vMessaggio As New MailMessage(txtMittente.Text, EmailTo.Text, Oggetto.Text, TextBoxBody.Text)
                Using vSmtp As New SmtpClient(cServer, cPorta)
                    vSmtp.Credentials = New NetworkCredential(xAppEmailSmtpUser, xAppEmailSmtpPassword)
                    vSmtp.Send(vMessaggio)
                End Using
            End Using
        Catch ex As Exception
            MsgBox("Errore nell'invio dell'email: " & ex.Message, MsgBoxStyle.Critical, cApplicationName)
            ' Leaving here keeps the form open with its Tag unchanged, so the user can correct the
            ' fields and send again.
            Exit Sub
        End Try
        MsgBox("Email inviata correttamente", MsgBoxStyle.OkOnly, cApplicationName)
        ' "C" means sent and "A" (Annulla) means cancelled. The form is hidden, not closed, so the
        ' caller can still read Tag.
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Private Sub cmdAnnulla_Click(sender As Object, e As EventArgs) Handles cmdAnnulla.Click
        Me.Tag = "A"
        Me.Hide()
    End Sub

End Class
