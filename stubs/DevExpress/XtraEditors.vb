' Stand-in for DevExpress.XtraEditors (DevExpress cannot be had): the editors src/ uses, on System.Windows.Forms.
Namespace DevExpress.XtraEditors
    Public Class XtraForm
        Inherits Form
    End Class
    Public Class LabelControl
        Inherits Label
    End Class
    Public Class SimpleButton
        Inherits Button
    End Class
    Public Class PanelControl
        Inherits Panel
    End Class
    Public Class TextEdit
        Inherits TextBox
        Public Event EditValueChanged As EventHandler
    End Class
    Public Class ButtonEdit
        Inherits TextEdit
        Public Event ButtonClick As DevExpress.XtraEditors.Controls.ButtonPressedEventHandler
    End Class
    Public Class CalcEdit
        Inherits TextEdit
    End Class
    Public Class SpinEdit
        Inherits TextEdit
    End Class
    Public Class DateEdit
        Inherits TextEdit
    End Class
    Public Class MemoEdit
        Inherits TextEdit
    End Class
    Public Class ComboBoxEdit
        Inherits TextEdit
    End Class
    Public Class CheckEdit
        Inherits CheckBox
        Public Event EditValueChanged As EventHandler
    End Class
    Public Class RadioGroup
        Inherits Panel
        Public Event EditValueChanged As EventHandler
        Public Event SelectedIndexChanged As EventHandler
    End Class
End Namespace
Namespace DevExpress.XtraEditors.Controls
    Public Class ButtonPressedEventArgs
        Inherits EventArgs
    End Class
    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)
End Namespace
