Imports System.Reflection

' Answers the modal dialogs (ShowDialog, MsgBox) that a test's action opens: each answer given to
' Poi acts, in order, on the next modal form that appears. A WinForms timer looks for it; modal
' loops keep the timer running, and the answer is posted so that it may open further dialogs.
' A dialog that nobody answers is closed after a few seconds and listed in NonPrevisti; an answer
' that fails closes its dialog. After a minute every modal form still open is closed, so that a test
' fails rather than hangs. Verifica, after the action, reports all of these.
Public Class RispostaDialoghi
    Implements IDisposable

    Private ReadOnly mTimer As New Timer With {.Interval = 50}
    Private ReadOnly mRisposte As New Queue(Of Action(Of Form))
    Private ReadOnly mAperti As New Dictionary(Of Form, Date)

    ' Texts of the message boxes that appeared, in order.
    Public ReadOnly Messaggi As New List(Of String)
    ' Titles of the dialogs that nobody answered.
    Public ReadOnly NonPrevisti As New List(Of String)
    Private ReadOnly mErrori As New List(Of Exception)
    Private ReadOnly mScadenza As Date = Date.Now.AddMinutes(1)

    Public Sub New()
        AddHandler mTimer.Tick, AddressOf Controlla
        mTimer.Start()
    End Sub

    Public Function Poi(risposta As Action(Of Form)) As RispostaDialoghi
        mRisposte.Enqueue(risposta)
        Return Me
    End Function

    Private Sub Controlla(sender As Object, e As EventArgs)
        For Each f In mAperti.Keys.ToList()
            If Not f.Visible Then mAperti.Remove(f)
        Next
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse Not f.Modal Then Continue For
            If Date.Now > mScadenza Then
                NonPrevisti.Add("still open after a minute: " & f.Text)
                f.Close()
                Continue For
            End If
            If mAperti.ContainsKey(f) Then
                ' Answered, or waiting for an answer that never came.
                If mAperti(f) <> Date.MaxValue AndAlso Date.Now > mAperti(f) Then
                    NonPrevisti.Add(f.Text & " " & TestoMessaggio(f))
                    mAperti(f) = Date.MaxValue
                    f.BeginInvoke(Sub() f.Close())
                End If
                Continue For
            End If
            Dim testo = TestoMessaggio(f)
            If testo IsNot Nothing Then Messaggi.Add(testo)
            If mRisposte.Count = 0 Then
                mAperti(f) = Date.Now.AddSeconds(5)
            Else
                mAperti(f) = Date.MaxValue
                Dim risposta = mRisposte.Dequeue()
                f.BeginInvoke(Sub()
                                  Try
                                      risposta(f)
                                  Catch ex As Exception
                                      mErrori.Add(ex)
                                      f.Close()
                                  End Try
                              End Sub)
            End If
            Return
        Next
    End Sub

    ' Mono's message box is a form that keeps its text in a private field.
    Private Shared Function TestoMessaggio(f As Form) As String
        Dim campo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If campo Is Nothing Then Return Nothing
        Return CStr(campo.GetValue(f))
    End Function

    ' Fails the test with the first answer that failed, a dialog nobody expected, or an answer left over.
    Public Sub Verifica()
        If mErrori.Count > 0 Then Throw New Exception("a dialog's answer failed", mErrori(0))
        Assert.Empty(NonPrevisti)
        Assert.Equal(0, mRisposte.Count)
    End Sub

    ' Clicks the button (or SimpleButton) of the form with this text, e.g. "Yes" in a message box.
    Public Shared Sub Premi(f As Form, testo As String)
        Dim pulsante = Controlli(f).OfType(Of IButtonControl)().Cast(Of Control)().First(Function(c) c.Text = testo)
        CType(pulsante, IButtonControl).PerformClick()
    End Sub

    Public Shared Function Controlli(c As Control) As List(Of Control)
        Dim tutti As New List(Of Control)
        For Each figlio As Control In c.Controls
            tutti.Add(figlio)
            tutti.AddRange(Controlli(figlio))
        Next
        Return tutti
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        mTimer.Stop()
        mTimer.Dispose()
    End Sub

End Class
