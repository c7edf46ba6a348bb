' Partial form class based on the DevExpress XtraForm that declares three buttons and two grid
' columns for event wiring, and frees its component container on disposal.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraSpreadsheet

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEditDebito
    Inherits DevExpress.XtraEditors.XtraForm

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmdAggiorna As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmElimina As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, and only when one exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, so the form releases its own resources even without a container.
        MyBase.Dispose(disposing)
    End Sub

End Class
