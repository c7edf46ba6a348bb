' Stand-in for DevExpress.XtraTab (DevExpress cannot be had): tab control and pages on WinForms' own.
Imports System.ComponentModel

Namespace DevExpress.XtraTab
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Private wanted As XtraTabPage

        ''' <summary>The page shown; one named before it is added is shown once it is added.</summary>
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                wanted = value
                If TabPages.Contains(value) Then SelectedTab = value
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control Is wanted Then SelectedTab = wanted
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage
    End Class
End Namespace
