' Stand-in for DevExpress.XtraWaitForm and DevExpress.XtraSplashScreen (DevExpress cannot be had): the wait form and its manager.
Imports System.ComponentModel

Namespace DevExpress.XtraWaitForm
    ''' <summary>The form a SplashScreenManager shows while the program works.</summary>
    Public Class WaitForm
        Inherits Form

        Public Overridable Sub SetDescription(description As String)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraSplashScreen
    ''' <summary>Shows, describes and closes a wait form of the type it was given.</summary>
    Public Class SplashScreenManager
        Inherits Component
        Private ReadOnly formType As Type
        Private shown As XtraWaitForm.WaitForm
        Public Property ClosingDelay As Integer

        Public Sub New(parentForm As Form, waitFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            formType = waitFormType
        End Sub

        Public Sub ShowWaitForm()
            If shown IsNot Nothing Then Return
            shown = DirectCast(Activator.CreateInstance(formType), XtraWaitForm.WaitForm)
            shown.TopMost = True
            shown.Show()
            ' The caller works on without pumping messages: paint now.
            shown.Refresh()
        End Sub

        Public Sub SetWaitFormDescription(description As String)
            If shown Is Nothing Then Return
            shown.SetDescription(description)
            shown.Refresh()
        End Sub

        Public Sub CloseWaitForm()
            If shown Is Nothing Then Return
            shown.Close()
            shown = Nothing
        End Sub
    End Class
End Namespace
