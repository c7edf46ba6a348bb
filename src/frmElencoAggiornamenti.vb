''' <summary>
''' Shows a read-only style list of program versions with their change notes in a memo box, filled
''' once in the constructor. The close button marks the form with a Tag of "C" and hides it rather
''' than disposing it.
''' </summary>
Public Class frmElencoAggiornamenti

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Tag is set before hiding so whoever holds the form can still read which button closed
        ' it.
        Me.Tag = "C"
        Me.Hide()
    End Sub

    Private Sub frmElencoAggiornamenti_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' The entries are appended only after InitializeComponent, because txtMemo does not exist
    ''' before that call. They go after any designer text, in ascending version order.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        txtMemo.Text = txtMemo.Text & "1.0.1.86" & vbCrLf
        ' Each entry is a version line, a dashed separator, one or more note lines, and a line
        ' holding a single space.
        txtMemo.Text = txtMemo.Text & "--------" & vbCrLf
        txtMemo.Text = txtMemo.Text & "Implementato aggiornamento automatico del programma e del launcher" & vbCrLf
        txtMemo.Text = txtMemo.Text & " " & vbCrLf
        txtMemo.Text = txtMemo.Text & "1.0.1.107" & vbCrLf
        txtMemo.Text = txtMemo.Text & "--------" & vbCrLf
        txtMemo.Text = txtMemo.Text & "Attivata gestione di tutti i modelli previsti nel pacchetto BP Excel" & vbCrLf
        txtMemo.Text = txtMemo.Text & " " & vbCrLf
        txtMemo.Text = txtMemo.Text & "1.0.1.146" & vbCrLf
        txtMemo.Text = txtMemo.Text & "--------" & vbCrLf
        txtMemo.Text = txtMemo.Text & "Abilitato download automatico da web dei modelli aggiornati" & vbCrLf
        txtMemo.Text = txtMemo.Text & " " & vbCrLf
        txtMemo.Text = txtMemo.Text & "1.0.1.243" & vbCrLf
        txtMemo.Text = txtMemo.Text & "--------" & vbCrLf
        txtMemo.Text = txtMemo.Text & "Implementata gestione Piano dei Conti personalizzato" & vbCrLf
        txtMemo.Text = txtMemo.Text & "Correzione bugs e aumento velocità di elaborazione" & vbCrLf
        txtMemo.Text = txtMemo.Text & " " & vbCrLf
        txtMemo.Text = txtMemo.Text & "1.0.1.247" & vbCrLf
        txtMemo.Text = txtMemo.Text & "--------" & vbCrLf
        txtMemo.Text = txtMemo.Text & "Inseriti link a video guide" & vbCrLf
        txtMemo.Text = txtMemo.Text & " " & vbCrLf
        txtMemo.Text = txtMemo.Text & "1.0.1.300" & vbCrLf
        txtMemo.Text = txtMemo.Text & "--------" & vbCrLf
        txtMemo.Text = txtMemo.Text & "Correzione bug riclassificazione" & vbCrLf
        ' This is the only line without vbCrLf, so a new entry added here needs a line break
        ' first.
        txtMemo.Text = txtMemo.Text & "Implementata possibilità di stampare template di riclassificazione"

    End Sub
End Class
