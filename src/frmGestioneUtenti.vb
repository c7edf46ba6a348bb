''' <summary>
''' Holds one ID_AZIENDA value, shows the matching cAziende DENOMINAZIONE on ButtonAzienda, and
''' opens frmSelezionaUtenti for that id. Conferma, reached by F10 or SimpleButton8, marks the form
''' and hides it.
''' </summary>
Public Class frmGestioneUtenti

    Private cIdAzienda As Long = 0
    Private cAziende As New clsTD_AZIENDE

    Public WriteOnly Property ID_AZIENDA() As Long
        Set(ByVal value As Long)
            cIdAzienda = value
            ' Locate moves cAziende to the given id so DENOMINAZIONE, read next, belongs to that
            ' record.
            cAziende.Locate(value)
            ButtonAzienda.Text = cAziende.DENOMINAZIONE
        End Set
    End Property

    Private Sub frmGestioneUtenti_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frmGestioneUtenti_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F10 Then
            Conferma()
        End If

    End Sub

    Public Sub Conferma()
        ' Hiding keeps the form alive, so the caller can still read Tag "C" as the confirmation
        ' mark.
        Me.Tag = "C"
        Me.Hide()

    End Sub

    Private Sub ButtonAzienda_EditValueChanged(sender As Object, e As EventArgs) Handles ButtonAzienda.EditValueChanged

    End Sub

    Private Sub ButtonAzienda_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonAzienda.ButtonClick
        If cAziende.SELEZIONATO Then
            ' Assigning through the property also refreshes the button text.
            ID_AZIENDA = cAziende.ID
        End If
    End Sub

    Public Sub Modifica()
        ' Zero, the initial value, means no id was set, so no dialog opens.
        If cIdAzienda <> 0 Then
            Dim oFrm As New frmSelezionaUtenti With {
            .ID_AZIENDA = cIdAzienda
        }
            oFrm.ShowDialog()
            oFrm.Dispose()
        End If
    End Sub

    Private Sub LabelControl11_Click(sender As Object, e As EventArgs) Handles LabelControl11.Click

    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        Conferma()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Modifica()
    End Sub
End Class
