' Lets the user activate a license for this machine in two ways: by sending a request file and
' then loading the .lic file they receive, or by entering the values by hand. Both import and
' manual entry end in AttivaLicenza, which registers the code through xgl and then checks it
' against the owner and serial fields. The form hides itself rather than closing, with Tag
' recording the outcome ("C" after a successful activation, "A" from SimpleButton4).
Imports System.IO

Public Class frmRegistraLicenzaNuovo
    Private Sub frmRegistraLicenzaNuovo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtHWID.Text = xgl.HWID


    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click


        Me.Tag = "A"
        Me.Hide()

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click


        AttivaLicenza()


    End Sub
    Public Sub AttivaLicenza()

        ' The wait cursor is restored before every message box on each path, and DoEvents repaints
        ' the form so the change shows.
        Me.Cursor = Cursors.WaitCursor
        Application.DoEvents()

        ' The code is registered before it is validated, so the owner and serial checks below read
        ' the data from the newly registered license.
        xgl.RegistraLicenza(txtLicense.Text)

        If xgl.LicenzaValida() Then

            ' On an owner or serial mismatch the license is removed again, so a code that
            ' validates but belongs to someone else is not kept. The owner is checked before the
            ' serial.
            If xgl.UtenteRegistrato <> txtOwner.Text Then

                xgl.RimuoviLicenza()
                Me.Cursor = Cursors.Arrow
                Application.DoEvents()

                MsgBox("Il codice di licenza non è associato all'utente specificato", MsgBoxStyle.Critical, cApplicationName)

                Return

            Else

                If xgl.SerialNumber <> txtSerialNumber.Text Then

                    xgl.RimuoviLicenza()
                    Me.Cursor = Cursors.Arrow
                    Application.DoEvents()

                    MsgBox("Il numero di licenza non risulta corretto", MsgBoxStyle.Critical, cApplicationName)
                    Return

                End If

            End If

            Me.Cursor = Cursors.Arrow
            Application.DoEvents()

            MsgBox("Licenza registrata correttamente", , cApplicationName)

            Me.Tag = "C"
            Me.Hide()

        Else

            Me.Cursor = Cursors.Arrow
            Application.DoEvents()

            MsgBox("Codice di licenza non valido", MsgBoxStyle.Critical, cApplicationName)

            ' Only the license field is cleared after an invalid code, so the owner and serial
            ' fields keep their values for another try.
            txtLicense.Text = ""

        End If

    End Sub

    Private Sub SimpleButton39_Click(sender As Object, e As EventArgs) Handles SimpleButton39.Click

        If Len(Trim(txtNominativo.Text)) = 0 Then
            MsgBox("Inserire il nominativo del richiedente", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If

        If Len(Trim(txtEmail.Text)) = 0 Then
            MsgBox("Inserire l'email registrata durante l'acquisto del prodotto", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If

        ' This check does not trim, so unlike the two above it rejects only a completely empty
        ' company name.
        If Len(txtSocieta.Text) = 0 Then
            MsgBox("Il nominativo della società è vuoto. Inserire i dati dell'intestatario della fattura", MsgBoxStyle.Critical, cApplicationName)
            Exit Sub
        End If

        ' The request file has a fixed name on the Desktop, so each new request replaces the
        ' previous one.
        Dim Filename As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\RichiestaLicenzaBPC.req"



        If File.Exists(Filename) Then
            File.Delete(Filename)
        End If


        Dim objWriter As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(Filename, False)

        ' Writes one value per line: hardware ID, name, email and company, plus an extra "Licenza
        ' TS" line only when TERMINAL_SERVER is set.
        objWriter.WriteLine(txtHWID.Text)
        objWriter.WriteLine(txtNominativo.Text)
        objWriter.WriteLine(txtEmail.Text)

        objWriter.WriteLine(txtSocieta.Text)

        If xgl.TERMINAL_SERVER Then
            objWriter.WriteLine("Licenza TS")
        End If

        objWriter.Close()

        MsgBox("E' stato creato un file con nome RichiestaLicenzaBPC.req sul Desktop dell'utente. Inviare la richiesta alla casella email : attivazioni@licenze.example . " & vbCrLf & "Vi verrà inviato un file di attivazione da caricare attraverso il pulsante Importa licenza.", MsgBoxStyle.OkOnly, xApplicationName)

    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click

        OpenFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        OpenFileDialog1.Filter = "File di licenza|*.lic"
        OpenFileDialog1.Title = "Seleziona il file di licenza"

        Dim ris As DialogResult

        ris = OpenFileDialog1.ShowDialog

        If ris = Windows.Forms.DialogResult.OK Then

            Try

                Dim objReader As StreamReader = New StreamReader(OpenFileDialog1.FileName)

                Dim proprietario As String = ""
                Dim seriale As String = ""
                Dim licenza As String = ""

                ' The .lic file is read as three lines: owner, serial and license code, in that
                ' order. If the file has fewer lines, the missing ones leave their fields empty.
                proprietario = objReader.ReadLine
                seriale = objReader.ReadLine
                licenza = objReader.ReadLine

                objReader.Close()

                txtOwner.Text = proprietario
                txtSerialNumber.Text = seriale
                txtLicense.Text = licenza

                Application.DoEvents()

                ' AttivaLicenza runs inside the same Try, so an exception raised during activation
                ' also shows the file-reading error message.
                AttivaLicenza()

            Catch ex As Exception

                MsgBox("Errore nella lettura del file di licenza", MsgBoxStyle.Critical, xApplicationName)

            End Try

        End If



    End Sub

End Class
