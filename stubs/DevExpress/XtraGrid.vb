' Stand-in for DevExpress.XtraGrid (DevExpress cannot be had).
Namespace DevExpress.XtraGrid
    Public Class GridControl
        Inherits Control
    End Class
End Namespace
Namespace DevExpress.XtraGrid.Columns
    Public Class GridColumn
        Inherits System.ComponentModel.Component
    End Class
End Namespace
Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Inherits System.ComponentModel.Component
        Public Event CustomColumnDisplayText As CustomColumnDisplayTextEventHandler
    End Class
    Public Delegate Sub CustomColumnDisplayTextEventHandler(sender As Object, e As CustomColumnDisplayTextEventArgs)
    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs
    End Class
End Namespace
Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridView
        Inherits DevExpress.XtraGrid.Views.Base.BaseView
    End Class
End Namespace
