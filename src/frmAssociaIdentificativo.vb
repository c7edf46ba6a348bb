''' <summary>
''' Shows a code built from the license ID in a text box, copies it to the clipboard on
''' double-click, and hides itself with a "C" tag when SimpleButton3 is clicked.
''' </summary>
Public Class frmAssociaIdentificativo
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        ' The form is hidden rather than closed, so the instance and this Tag stay readable
        ' afterwards.
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Private Sub frmAssociaIdentificativo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Runs after InitializeComponent, because txtGuid exists only once that call has created
        ' it.
        txtGuid.Text = Moduli.StoreIdCodeinGuid(Variabili.licIDCODE)
        ' Mettere il codice di inizializzazione all'interno della chiamata a InitializeComponent().

    End Sub

    Private Sub txtGuid_EditValueChanged(sender As Object, e As EventArgs) Handles txtGuid.EditValueChanged

    End Sub

    Private Sub txtGuid_DoubleClick(sender As Object, e As EventArgs) Handles txtGuid.DoubleClick
        System.Windows.Forms.Clipboard.SetText(txtGuid.Text)
        MsgBox("Codice copiato negli appunti", vbOKOnly, Variabili.cApplicationName)
    End Sub
End Class
