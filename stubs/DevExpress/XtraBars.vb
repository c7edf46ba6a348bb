' Stand-in for DevExpress.XtraBars (DevExpress cannot be had): ribbon, bar items and docking that src/ uses.
Namespace DevExpress.XtraBars
    Public Class BarItem
        Inherits System.ComponentModel.Component
        Public Event ItemClick As ItemClickEventHandler
    End Class
    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)
    Public Class BarButtonItem
        Inherits BarItem
    End Class
    Public Class BarStaticItem
        Inherits BarItem
    End Class
    Public Class ItemClickEventArgs
        Inherits EventArgs
    End Class
End Namespace
Namespace DevExpress.XtraBars.Docking
    Public Class DockManager
        Inherits System.ComponentModel.Component
    End Class
End Namespace
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonForm
        Inherits Form
    End Class
    Public Class RibbonControl
        Inherits Control
    End Class
    Public Class RibbonStatusBar
        Inherits Control
    End Class
    Public Class RibbonPage
        Inherits System.ComponentModel.Component
    End Class
    Public Class RibbonPageGroup
        Inherits System.ComponentModel.Component
    End Class
End Namespace
Namespace DevExpress.XtraSplashScreen
    Public Class SplashScreenManager
        Inherits System.ComponentModel.Component
    End Class
End Namespace
