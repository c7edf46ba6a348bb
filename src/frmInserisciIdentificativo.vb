''' <summary>
''' Lets the user enter or view a code, which Codice fills through StoreIdCodeinGuid. Confirm
''' accepts the text only at 36 characters, then sets Tag to "C" and hides the form. Cancel sets Tag
''' to "A" and hides it, so Tag records which button closed the form.
''' </summary>
Public Class frmInserisciIdentificativo
    WriteOnly Property Codice As String
        Set(value As String)
            txtGuid.Text = StoreIdCodeinGuid(value)
        End Set
    End Property
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Only the length is checked, so any 36-character text passes; that is the length of a
        ' hyphenated GUID string.
        If Len(txtGuid.Text) <> 36 Then
            MsgBox("Il codice inserito non è valido", vbCritical + MsgBoxStyle.OkOnly, cApplicationName)
            Exit Sub
        End If
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Private Sub frmGeneraIdentificativo_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Sub New()


        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub txtGuid_EditValueChanged(sender As Object, e As EventArgs) Handles txtGuid.EditValueChanged

    End Sub

    Private Sub txtGuid_DoubleClick(sender As Object, e As EventArgs) Handles txtGuid.DoubleClick
        ' Clipboard.SetText throws on an empty string, so empty text is skipped.
        If String.IsNullOrEmpty(txtGuid.Text) Then Exit Sub
        Clipboard.SetText(txtGuid.Text)
        MsgBox("Codice copiato negli appunti", vbOKOnly, cApplicationName)
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Tag = "A"
        Me.Hide()
    End Sub
End Class
