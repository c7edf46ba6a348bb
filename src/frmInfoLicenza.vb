''' <summary>
''' Shows the program version, license tier, hardware ID, owner and serial number, and lets the user
''' delete the license. The fields are filled by a one-shot timer shortly after load, from the
''' license flags and the xgl object; the close button only hides the form, after setting Tag to
''' "A".
''' </summary>
Public Class frmInfoLicenza


    Private Sub frmInfoLicenza_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Filling the fields on a 300 ms tick lets Load return and the form paint before the xgl
        ' reads run.
        Timer1.Interval = 300
        Timer1.Enabled = True
    End Sub

    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click

        ' Answering No leaves the license untouched; Yes removes it and then terminates the whole
        ' application.
        If MsgBox("Eliminare la licenza attualmente presente ?" + vbCrLf +
               "Non sarà possibile utilizzare il programma senza inserire una nuova licenza" + vbCrLf +
               "Procedere all'eliminazione ?", MsgBoxStyle.YesNo, cApplicationName) = MsgBoxResult.No Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        Application.DoEvents()
        xgl.RimuoviLicenza()

        Me.Cursor = Cursors.Arrow
        Application.DoEvents()
        ' The End statement after this message stops the process outright, not just this form.
        MsgBox("Licenza cancellata." + vbCrLf + "Il programma verrà chiuso", MsgBoxStyle.OkOnly, cApplicationName)
        End

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' Tag is set before hiding, so a caller holding this instance can read "A".
        Me.Tag = "A"
        Me.Hide()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Disabling first makes this handler run only once.
        Timer1.Enabled = False
        lblVersione.Text = "versione " + Application.ProductVersion

        ' The flags are checked as Base, Full, Plus, so if several are true the later one wins; if
        ' none is true, the label keeps its designer text.
        If xAppLicenzaBase = True Then lblLicenza.Text = "Licenza Base"
        If xAppLicenzaFull = True Then lblLicenza.Text = "Licenza Full"
        If xAppLicenzaPlus = True Then lblLicenza.Text = "Licenza Plus"

        Me.Cursor = Cursors.WaitCursor
        Application.DoEvents()
        txtHWID.Text = xgl.HWID
        txtOwner.Text = xgl.UtenteRegistrato
        txtSerialNumber.Text = xgl.SerialNumber

        ' The expiry date and days remaining are hidden for licenses that are not time-limited.
        If xgl.LicenzaTemporale = False Then
            txtDataScadenza.Visible = False
            txtGiorni.Visible = False
        Else
            txtDataScadenza.Text = Format(xgl.DataScadenza, "dd/MM/yyyy")
            txtGiorni.Text = xgl.day2end.ToString
        End If

        Me.Cursor = Cursors.Arrow
        Application.DoEvents()

    End Sub
End Class
