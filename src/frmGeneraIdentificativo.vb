' Displays a code produced by StoreIdCodeinGuid and puts it on the clipboard. Setting Codice fills
' txtGuid and copies the code at once. The confirm button copies it again, sets Tag to "C" and
' hides the form. The key handlers swallow all input, so the box can be read or copied but not
' edited.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window

Public Class frmGeneraIdentificativo
    WriteOnly Property Codice As String
        Set(value As String)
            txtGuid.Text = StoreIdCodeinGuid(value)
            Clipboard.SetText(txtGuid.Text)
        End Set
    End Property

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Clipboard.SetText(txtGuid.Text)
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
        Clipboard.SetText(txtGuid.Text)
    End Sub

    Private Sub txtGuid_KeyDown(sender As Object, e As KeyEventArgs) Handles txtGuid.KeyDown
        ' Both KeyDown and KeyPress are marked handled, because handling KeyDown alone still lets
        ' typed characters through.
        e.Handled = True
    End Sub

    Private Sub txtGuid_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtGuid.KeyPress
        e.Handled = True
    End Sub
End Class
