' Shows the application's version and license details on a form. On load, a 300 ms timer delays
' filling the fields, so the form can appear before the license flags and the xgl object's
' hardware ID, owner, serial number and expiry are read into the controls. One button deletes the
' license after a Yes/No prompt and then ends the whole process. Another sets Tag to "A" and hides
' the form.
Imports DevExpress.XtraEditors.Controls

Public Class frmInfoLicenzaNuova


    Private Sub frmInfoLicenzaNuova_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Interval = 300
        Timer1.Enabled = True
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Disabling the timer first makes the tick run only once per load.
        Timer1.Enabled = False

        Dim versionNumber As String = My.Application.Info.Version.ToString
        lblVersione.Text = xApplicationName & " - versione " & versionNumber

        ' These checks are independent, so when several flags are set the later one wins: Plus
        ' beats Full, which beats Base. If no flag is set, the box keeps its designer text.
        If xAppLicenzaBase Then
            txtLicenza.Text = "Licenza Base"
        End If
        If xAppLicenzaFull Then
            txtLicenza.Text = "Licenza Full"
        End If
        If xAppLicenzaPlus Then
            txtLicenza.Text = "Licenza Plus"
        End If

        ' The label copies the chosen tier; the Developer check below may then overwrite it.
        lblLicenza.Text = txtLicenza.Text

        txtIdProfessionista.Text = Variabili.licIdProfessionista.ToString
        txtIdStudio.Text = Variabili.licIdStudio.ToString

        chkQuestionari.Checked = Variabili.licTALSATIX
        chkCheckList.Checked = Variabili.licCHECKLIST
        chkPianoRisanamento.Checked = Variabili.licRISANAMENTO
        chkCliente.Checked = Variabili.xAppLicenzaCliente
        chkProfessionista.Checked = Variabili.xAppLicenzaProfessionista
        chkAmministrazione.Checked = Variabili.xAppLicenzaStudio
        chkDeveloper.Checked = Variabili.xAppLicenzaDeveloper

        ' DoEvents lets the wait cursor paint before the xgl reads run on the UI thread.
        Me.Cursor = Cursors.WaitCursor
        Application.DoEvents()
        txtHWID.Text = xgl.HWID
        txtOwner.Text = xgl.UtenteRegistrato
        txtSerialNumber.Text = xgl.SerialNumber
        ' The expiry date and remaining days are shown only for a time-limited license; otherwise
        ' both boxes are hidden.
        If Not xgl.LicenzaTemporale Then
            txtDataScadenza.Visible = False
            txtGiorni.Visible = False
        Else
            txtDataScadenza.Text = Format(xgl.DataScadenza, "dd/MM/yyyy")
            txtGiorni.Text = xgl.day2end.ToString
        End If
        If xAppLicenzaDeveloper Then
            lblLicenza.ForeColor = Color.DarkRed
            lblLicenza.Text = "Developer"
        End If
        If Variabili.xgl.TERMINAL_SERVER Then
            panelTS.BackColor = Color.Red
        End If

        Me.Cursor = Cursors.Arrow
        Application.DoEvents()
    End Sub
    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click
        ' Answering No leaves the license in place. Answering Yes removes it, and End then stops
        ' the process without the normal form closing.
        If MsgBox("Eliminare la licenza attualmente presente ?" & vbNewLine & _
                  "Non sarà possibile utilizzare il programma senza inserire una nuova licenza" & vbNewLine & _
                  "Procedere all'eliminazione ?", MsgBoxStyle.YesNo, cApplicationName) = MsgBoxResult.No Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Application.DoEvents()
        xgl.RimuoviLicenza()
        Me.Cursor = Cursors.Arrow
        Application.DoEvents()
        MsgBox("Licenza cancellata." & vbNewLine & "Il programma verrà chiuso", MsgBoxStyle.OkOnly, cApplicationName)
        End

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' Hide keeps the instance alive, so code holding the form can still read Tag.
        Me.Tag = "A"
        Me.Hide()
    End Sub
End Class
