' Stand-in for the DevExpress grid's options, appearances, format rules and summaries (DevExpress cannot be had).
Imports DevExpress.Utils

Namespace DevExpress.XtraGrid
    ''' <summary>A summary of one field over the rows: shown in the footer when a column holds it.</summary>
    Public Class GridSummaryItem
        Public Property SummaryType As DevExpress.Data.SummaryItemType
        Public Property FieldName As String = ""
        Public Property DisplayFormat As String = ""
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = If(displayFormat, "")
        End Sub
    End Class

    ''' <summary>A summary per group of rows; the views here never group, so it is only held.</summary>
    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem

        Public Property ShowInGroupColumnFooter As Columns.GridColumn

        Public Sub New(summaryType As DevExpress.Data.SummaryItemType, fieldName As String, showInGroupColumnFooter As Columns.GridColumn, displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.ShowInGroupColumnFooter = showInGroupColumnFooter
            Me.DisplayFormat = If(displayFormat, "")
        End Sub
    End Class

    ''' <summary>A conditional appearance of a view's rows or cells: held, not painted.</summary>
    Public Class GridFormatRule
        Public Property Name As String = ""
        Public Property Column As Columns.GridColumn
        Public Property ColumnApplyTo As Columns.GridColumn
        Public Property ApplyToRow As Boolean
        Public Property Rule As DevExpress.XtraEditors.FormatConditionRuleValue
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    ''' <summary>The appearances of a view's parts, held; the grid applies the row font, header font and focused-row colours.</summary>
    Public Class ColumnViewAppearances
        Public ReadOnly Property ColumnFilterButton As New AppearanceObject
        Public ReadOnly Property ColumnFilterButtonActive As New AppearanceObject
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property FilterCloseButton As New AppearanceObject
        Public ReadOnly Property FilterPanel As New AppearanceObject
        Public ReadOnly Property FixedLine As New AppearanceObject
        Public ReadOnly Property FocusedCell As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupButton As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property HideSelectionRow As New AppearanceObject
        Public ReadOnly Property HorzLine As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property Preview As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property RowSeparator As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property VertLine As New AppearanceObject
    End Class

    Public Enum ScrollVisibility
        Auto
        Always
    End Enum
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridOptionsView
        ''' <summary>
        ''' These view options are only held: no group panel, auto-filter row or even/odd row
        ''' appearance is shown, though DevExpress shows the group panel by default and applies the
        ''' others when they are set.
        ''' </summary>
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowViewCaption As Boolean
        Public Property ShowFooter As Boolean
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property GroupFooterShowMode As GroupFooterShowMode
    End Class

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
    End Class

    Public Class GridOptionsSelection
        Public Property EnableAppearanceFocusedCell As Boolean = True
    End Class

    Public Class GridOptionsEditForm
        Public Property PopupEditFormWidth As Integer
    End Class

    Public Enum GroupFooterShowMode
        VisibleIfExpanded
        VisibleAlways
    End Enum

    Public Enum ScrollStyleFlags
        LiveVertScroll
        LiveHorzScroll
    End Enum

    Public Enum DrawFocusRectStyle
        CellFocus
        RowFocus
    End Enum
End Namespace

Namespace DevExpress.XtraEditors
    ''' <summary>A format rule's condition and the appearance it gives.</summary>
    Public Class FormatConditionRuleValue
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property Condition As FormatCondition
        Public Property Expression As String = ""
    End Class

    Public Enum FormatCondition
        Expression
    End Enum
End Namespace

Namespace DevExpress.Data
    Public Enum SummaryItemType
        ''' <summary>
        ''' Only three kinds exist here; DevExpress's SummaryItemType also has Min, Average, Custom
        ''' and None.
        ''' </summary>
        Sum
        Count
        Max
    End Enum
End Namespace
