' Presents four checkboxes as a single choice of company type and returns it as a number from 1 to
' 4 through ID_TIPOLOGIA. The cRendering flag keeps checkbox handlers from reacting to changes
' made in code. The form hides rather than closes, with Tag set to "C" on confirm or "A" on
' cancel.
Imports DevExpress.XtraEditors

Public Class frmTipologiaAzienda
    ''' <summary>
    ''' Keeps the last value, so the getter returns it unchanged when no box is checked.
    ''' </summary>
    Private cIdTipologia As Int16
    Private cRendering As Boolean = False
    Property ID_TIPOLOGIA As Int16
        Get
            ' When no box is checked, the stored value comes back. Setting 0 and then reading
            ' gives 0.
            If chkM1.Checked Then cIdTipologia = 1
            If chkM2.Checked Then cIdTipologia = 2
            If chkM3.Checked Then cIdTipologia = 3
            If chkM4.Checked Then cIdTipologia = 4
            Return cIdTipologia
        End Get
        Set(value As Int16)
            cIdTipologia = value
            ' Setting 3 checks chkM3 and clears the others. Any value outside 1–4 clears all four
            ' boxes.
            cRendering = True
            chkM1.Checked = (cIdTipologia = 1)
            chkM2.Checked = (cIdTipologia = 2)
            chkM3.Checked = (cIdTipologia = 3)
            chkM4.Checked = (cIdTipologia = 4)
            cRendering = False
        End Set
    End Property
    Private Sub frmTipologiaAzienda_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub chkM1_CheckedChanged(sender As Object, e As EventArgs) Handles chkM1.CheckedChanged
        ' Unchecking a box does nothing here, so all four boxes can end up empty.
        If Not cRendering AndAlso chkM1.Checked Then
            cRendering = True
            chkM2.Checked = False
            chkM3.Checked = False
            chkM4.Checked = False
            cRendering = False
        End If

    End Sub

    Private Sub chkM2_CheckedChanged(sender As Object, e As EventArgs) Handles chkM2.CheckedChanged
        If Not cRendering AndAlso chkM2.Checked Then
            cRendering = True
            chkM1.Checked = False
            chkM3.Checked = False
            chkM4.Checked = False
            cRendering = False
        End If
    End Sub

    Private Sub chkM3_CheckedChanged(sender As Object, e As EventArgs) Handles chkM3.CheckedChanged
        If Not cRendering AndAlso chkM3.Checked Then
            cRendering = True
            chkM2.Checked = False
            chkM1.Checked = False
            chkM4.Checked = False
            cRendering = False
        End If
    End Sub

    Private Sub chkM4_CheckedChanged(sender As Object, e As EventArgs) Handles chkM4.CheckedChanged
        If Not cRendering AndAlso chkM4.Checked Then
            cRendering = True
            chkM2.Checked = False
            chkM3.Checked = False
            chkM1.Checked = False
            cRendering = False
        End If
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        ' If no box is checked, an error is shown and the form stays open with Tag unchanged.
        If chkM1.Checked = False And chkM2.Checked = False And chkM3.Checked = False And chkM4.Checked = False Then
            MsgBox("Selezionare la tipologia dell'azienda", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Cancel sets Tag without checking any box.
        Me.Tag = "A"
        Me.Hide()
    End Sub
End Class
