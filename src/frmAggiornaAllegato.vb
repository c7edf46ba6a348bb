''' <summary>
''' A dialog for choosing a replacement attachment file and its description, optionally showing the
''' previous file name that the caller sets through FILE_PRECEDENTE. The caller reads the outcome
''' from Tag after the form hides: "C" means a file and a non-blank description passed validation,
''' and "A" means cancelled. NOME_FILE and DESCRIZIONE stay readable afterwards because the form is
''' hidden, not closed.
''' </summary>
Public Class frmAggiornaAllegato
    ''' <summary>
    ''' Holds the full selected path, and stays empty until a path of 200 characters or fewer is
    ''' chosen.
    ''' </summary>
    Dim cNomeFile As String = ""

    Public ReadOnly Property NOME_FILE As String
        Get
            Return cNomeFile
        End Get
    End Property

    Public ReadOnly Property DESCRIZIONE As String
        Get
            Return txtDescrizione.Text
        End Get
    End Property

    Public WriteOnly Property FILE_PRECEDENTE As String
        Set(value As String)
            txtFilePrecedente.Text = value
        End Set
    End Property

    Private Sub ButtonProprietario_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles ButtonProprietario.ButtonClick
        Dim cSetDefFiltro As String = ""
        cSetDefFiltro = "File|*.*"
        OpenFileDialog1.Filter = cSetDefFiltro
        OpenFileDialog1.Title = "Seleziona il file da allegare"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                cNomeFile = OpenFileDialog1.FileName
                ' A 201-character path is rejected: the field is cleared and the button keeps its
                ' previous text.
                If Len(cNomeFile) > 200 Then
                    MsgBox("Il nome del file è troppo lungo, impossibile proseguire", MsgBoxStyle.Critical, Variabili.cApplicationName)
                    cNomeFile = ""
                    Exit Sub
                Else
                    ButtonProprietario.Text = IO.Path.GetFileName(cNomeFile)
                End If
            Catch ex As Exception
                MsgBox("Errore nell'apertura del file", MsgBoxStyle.Critical, Variabili.xApplicationName)
            End Try
        End If
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        ' Confirmation needs both a stored path and a description that is not just spaces.
        If Len(cNomeFile) = 0 Then
            MsgBoxEsteso("Selezionare un file", 5)
            Exit Sub
        End If
        If Len(Trim(txtDescrizione.Text)) = 0 Then
            MsgBoxEsteso("Inserire una descrizione per il file", 5)
            Exit Sub
        End If
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' Cancel skips validation, so NOME_FILE may still hold an earlier selection.
        Me.Tag = "A"
        Me.Hide()
    End Sub

    Private Sub frmNuovoAllegato_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
