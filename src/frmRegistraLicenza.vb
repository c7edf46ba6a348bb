' Lets the user activate a license in two ways: by typing the owner, serial number and license
' code, or by importing a .lic file. It can also write a request file for getting a license. Both
' activation routes end in AttivaLicenza. That method registers the code through xgl, then checks
' that xgl's registered user and serial number match the text boxes, and removes the license on
' any mismatch. The form reports its result by setting Tag before hiding itself instead of
' closing.
Imports System.IO
Imports DevExpress.XtraEditors

Public Class frmRegistraLicenza


    Private Sub frmRegistraLicenza_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The request file later writes this box's text, not a fresh xgl.HWID value.
        txtHWID.Text = xgl.HWID

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' Tag "A" marks dismissal without activation; only a fully successful AttivaLicenza sets
        ' "C".
        Tag = "A"
        Hide()
    End Sub



    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        AttivaLicenza()
    End Sub

    Public Sub AttivaLicenza()

        ' DoEvents lets the wait cursor repaint before the registration call blocks the UI thread.
        Cursor = Cursors.WaitCursor
        Application.DoEvents()

        ' Registration runs first, so LicenzaValida below reflects this code.
        xgl.RegistraLicenza(txtLicense.Text)

        If xgl.LicenzaValida Then 'Licenza valida

            'Testo il possessore del programma
            If xgl.UtenteRegistrato() <> txtOwner.Text Then
                ' A code that validates but belongs to another owner is undone, so it does not
                ' stay registered.
                xgl.RimuoviLicenza()
                Cursor = Cursors.Arrow
                Application.DoEvents()
                MsgBox("Il codice di licenza non è associato all'utente specificato", MsgBoxStyle.Critical, cApplicationName)
                Exit Sub
            End If

            ' The match is exact string equality, so case or stray spaces in the box fail it.
            If xgl.SerialNumber() <> txtSerialNumber.Text Then
                xgl.RimuoviLicenza()
                Cursor = Cursors.Arrow
                Application.DoEvents()
                MsgBox("Il numero di licenza non risulta corretto", MsgBoxStyle.Critical, cApplicationName)
                Exit Sub
            End If

            Cursor = Cursors.Arrow
            Application.DoEvents()
            MsgBox("Licenza registrata correttamente", MsgBoxStyle.OkOnly, cApplicationName)
            Tag = "C"
            Hide()

        Else  'Licenza non valida 
            Cursor = Cursors.Arrow
            Application.DoEvents()
            MsgBox("Codice di licenza non valido", MsgBoxStyle.Critical, cApplicationName)
            ' Only the code box is cleared; owner and serial number stay for a retry.
            txtLicense.Text = ""

        End If
    End Sub

    Private Sub SimpleButton39_Click(sender As Object, e As EventArgs) Handles SimpleButton39.Click

        ' Trim makes a whitespace-only entry count as empty.
        If Len(Trim(txtNominativo.Text)) = 0 Then
            MsgBox("Inserire il nominativo del richiedente", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If

        If Len(Trim(txtEmail.Text)) = 0 Then
            MsgBox("Inserire l'email registrata durante l'acquisto del prodotto", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If

        Dim FileRequestKey As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\RichiestaLicenzaBPC.req"

        ' Deleting first guarantees the request holds exactly three lines: HWID, name, email.
        If File.Exists(FileRequestKey) Then
            File.Delete(FileRequestKey)
        End If

        Dim FileLicenza As IO.StreamWriter
        FileLicenza = My.Computer.FileSystem.OpenTextFileWriter(FileRequestKey, False)
        FileLicenza.WriteLine(txtHWID.Text)
        FileLicenza.WriteLine(txtNominativo.Text)
        FileLicenza.WriteLine(txtEmail.Text)
        FileLicenza.Close()

        MsgBox("E' stato creato un file con nome RichiestaLicenzaBPC.req sul Desktop dell'utente. Inviare la richiesta alla casella email : attivazioni@fornitore.example . 
Vi verrà inviato un file di attivazione da caricare attraverso il pulsante Importa licenza.", vbOKOnly, xApplicationName)

    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click

        Dim File As IO.StreamReader
        OpenFileDialog1.InitialDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop)
        OpenFileDialog1.Filter = "File di licenza|*.lic"
        OpenFileDialog1.Title = "Seleziona il file di licenza"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try

                File = New IO.StreamReader(OpenFileDialog1.FileName)

                Dim UtenteRegistrato As String = ""
                Dim SerialNumber As String = ""
                Dim Licenza As String = ""

                ' The read order must match the .lic layout: owner, serial number, then license
                ' code.
                UtenteRegistrato = File.ReadLine
                SerialNumber = File.ReadLine
                Licenza = File.ReadLine

                File.Close()

                txtOwner.Text = UtenteRegistrato
                txtSerialNumber.Text = SerialNumber
                txtLicense.Text = Licenza

                Application.DoEvents()

                AttivaLicenza()

            Catch ex As Exception
                ' Any exception in the Try, including one thrown inside AttivaLicenza, shows this
                ' same reading-error message.
                MsgBox("Errore nella lettura del file di licenza", MsgBoxStyle.Critical, xApplicationName)
            End Try

        End If

    End Sub

End Class
