' Stand-in for DevExpress.XtraTab (DevExpress cannot be had).
Namespace DevExpress.XtraTab
    Public Class XtraTabControl
        Inherits TabControl
    End Class
    Public Class XtraTabPage
        Inherits TabPage
    End Class
End Namespace
