''' <summary>
''' Collects a file to attach and a description for it, and exposes both through read-only
''' properties. The picker button stores the chosen full path and rejects any path over 200
''' characters. The confirm button requires both a path and a non-blank description, then sets Tag
''' to "C" and hides the form, while cancel sets Tag to "A". Hiding rather than closing keeps the
''' entered values readable after the dialog returns.
''' </summary>
Public Class frmNuovoAllegato

    Private cNomeFile As String = ""
    Public ReadOnly Property NOME_FILE() As String
        Get
            Return cNomeFile
        End Get
    End Property
    Public ReadOnly Property DESCRIZIONE() As String
        Get
            Return txtDescrizione.Text
        End Get
    End Property
    Private Sub ButtonProprietario_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonProprietario.ButtonClick
        Dim pathSelect As String = ""

        pathSelect = "File|*.*"

        OpenFileDialog1.Filter = pathSelect
        OpenFileDialog1.Title = "Seleziona il file da allegare"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                cNomeFile = OpenFileDialog1.FileName
                ' The limit applies to the full path, so a 210-character path is rejected even
                ' when the file name itself is short.
                If Len(cNomeFile) > 200 Then
                    MsgBox("Il nome del file è troppo lungo, impossibile proseguire", MsgBoxStyle.Critical, Variabili.cApplicationName)
                    cNomeFile = ""
                    Exit Sub
                End If
                ' Only the file name is shown; the full path stays in cNomeFile.
                ButtonProprietario.Text = System.IO.Path.GetFileName(cNomeFile)
            Catch ex As Exception
                MsgBox("Errore nell'apertura del file", MsgBoxStyle.Critical, Variabili.xApplicationName)
            End Try
        End If
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        If Len(cNomeFile) = 0 Then
            MsgBoxEsteso("Selezionare un file", 5)
            Exit Sub
        End If
        ' Trimming makes a description of only spaces count as empty.
        If Len(Trim(txtDescrizione.Text)) = 0 Then
            MsgBoxEsteso("Inserire una descrizione per il file", 5)
            Exit Sub
        End If
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Me.Tag = "A"
        Me.Hide()
    End Sub

    Private Sub frmNuovoAllegato_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ButtonProprietario_EditValueChanged(sender As Object, e As EventArgs) Handles ButtonProprietario.EditValueChanged

    End Sub
End Class
