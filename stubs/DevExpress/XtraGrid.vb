' Stand-in for DevExpress.XtraGrid (DevExpress cannot be had): the grid control and its view, on a DataGridView.
Imports System.ComponentModel
Imports System.Linq
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid
    ''' <summary>
    ''' Shows the rows of DataSource (through DataMember) in the columns its main view declares, in a
    ''' DataGridView, with the view caption above and the column summaries in a footer below.
    ''' The rows are read through the BindingContext's CurrencyManager, the one the forms read with
    ''' IBindingList.Find, so a list position is a row handle (a header-click sort sorts that list).
    ''' </summary>
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        Friend Const InvalidRowHandle As Integer = Integer.MinValue
        Friend ReadOnly Grid As New DataGridView
        Private ReadOnly CaptionLabel As New Label
        Private ReadOnly Footer As New Panel
        Private mDataSource As Object
        Private mDataMember As String = ""
        Private mMainView As BaseView
        Private mInit As Boolean
        Private mBinding As Boolean

        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property EmbeddedNavigator As New GridNavigator

        Public Sub New()
            With Grid
                .Dock = DockStyle.Fill
                .AutoGenerateColumns = False
                .AllowUserToAddRows = False
                .AllowUserToDeleteRows = False
                .AllowUserToResizeRows = False
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .MultiSelect = False
                .RowHeadersWidth = 20
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                .BackgroundColor = SystemColors.Window
                .EnableHeadersVisualStyles = False
            End With
            CaptionLabel.Dock = DockStyle.Top
            CaptionLabel.TextAlign = ContentAlignment.MiddleCenter
            CaptionLabel.Visible = False
            Footer.Dock = DockStyle.Bottom
            Footer.Height = 22
            Footer.Visible = False
            Controls.Add(Grid)
            Controls.Add(CaptionLabel)
            Controls.Add(Footer)
            AddHandler Grid.Click, Sub(s, e) OnClick(e)
            AddHandler Grid.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler Grid.CurrentCellChanged, AddressOf Grid_CurrentCellChanged
            AddHandler Grid.CellFormatting, AddressOf Grid_CellFormatting
            AddHandler Grid.Scroll, Sub() Footer.Invalidate()
            AddHandler Grid.ColumnWidthChanged, Sub() Footer.Invalidate()
            AddHandler Footer.Paint, AddressOf Footer_Paint
        End Sub

        Public Property DataSource As Object
            Get
                Return mDataSource
            End Get
            Set(value As Object)
                mDataSource = value
                Rebuild()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return mDataMember
            End Get
            Set(value As String)
                mDataMember = If(value, "")
                Rebuild()
            End Set
        End Property

        Public Property MainView As BaseView
            Get
                Return mMainView
            End Get
            Set(value As BaseView)
                mMainView = value
                If value IsNot Nothing Then value.GridControl = Me
                Rebuild()
            End Set
        End Property

        Public ReadOnly Property Views As List(Of BaseView)
            Get
                Return ViewCollection
            End Get
        End Property

        ''' <summary>The shown rows: the list of the CurrencyManager for DataSource and DataMember.</summary>
        Friend ReadOnly Property List As IList
            Get
                If mDataSource Is Nothing Then Return Nothing
                If BindingContext IsNot Nothing Then
                    Dim cm As CurrencyManager = TryCast(BindingContext(mDataSource, mDataMember), CurrencyManager)
                    If cm IsNot Nothing Then Return cm.List
                End If
                Return TryCast(ListBindingHelper.GetList(mDataSource, mDataMember), IList)
            End Get
        End Property

        Friend Function CellValue(row As Integer, fieldName As String) As Object
            Dim l As IList = List
            If l Is Nothing OrElse row < 0 OrElse row >= l.Count Then Return Nothing
            Dim pd As PropertyDescriptor = ListBindingHelper.GetListItemProperties(l).Find(fieldName, True)
            If pd Is Nothing Then Return Nothing
            Return pd.GetValue(l(row))
        End Function

        ''' <summary>Builds the shown columns from the main view and binds the rows; the focus goes to the first row.</summary>
        Friend Sub Rebuild()
            If mInit Then Exit Sub
            Dim view As GridView = TryCast(mMainView, GridView)
            Dim l As IList = Nothing
            Try
                l = List
            Catch ex As ArgumentException
                ' DataMember names no table of this DataSource yet: the form sets it next.
            End Try
            mBinding = True
            Grid.DataSource = Nothing
            Grid.DataMember = ""
            Grid.Columns.Clear()
            If view IsNot Nothing Then
                Dim props As PropertyDescriptorCollection = If(l Is Nothing, Nothing, ListBindingHelper.GetListItemProperties(l))
                For Each c As GridColumn In view.Columns.Where(Function(x) x.Visible).OrderBy(Function(x) x.VisibleIndex)
                    Grid.Columns.Add(NewColumn(c, view, If(props Is Nothing, Nothing, props.Find(c.FieldName, True))))
                Next
                view.ApplyTo(Grid)
                CaptionLabel.Text = view.ViewCaption
                CaptionLabel.Visible = view.OptionsView.ShowViewCaption
                Footer.Visible = view.OptionsView.ShowFooter
            End If
            If l IsNot Nothing Then
                ' Mono's DataGridView clears DataMember when DataSource changes: the member goes second.
                Grid.DataSource = mDataSource
                Grid.DataMember = mDataMember
                ' A sort the user chose by a header click stays on the list: its column keeps the glyph.
                Dim bl As IBindingList = TryCast(l, IBindingList)
                If bl IsNot Nothing AndAlso bl.SupportsSorting AndAlso bl.IsSorted AndAlso bl.SortProperty IsNot Nothing Then
                    For Each col As DataGridViewColumn In Grid.Columns
                        If col.DataPropertyName = bl.SortProperty.Name Then col.HeaderCell.SortGlyphDirection = If(bl.SortDirection = ListSortDirection.Ascending, SortOrder.Ascending, SortOrder.Descending)
                    Next
                End If
            End If
            mBinding = False
            If view IsNot Nothing Then view.FocusedRowHandle = If(l IsNot Nothing AndAlso l.Count > 0, 0, InvalidRowHandle)
            Footer.Invalidate()
        End Sub

        Private Function NewColumn(c As GridColumn, view As GridView, pd As PropertyDescriptor) As DataGridViewColumn
            Dim col As DataGridViewColumn
            If pd IsNot Nothing AndAlso pd.PropertyType Is GetType(Boolean) Then
                col = New DataGridViewCheckBoxColumn
            Else
                col = New DataGridViewTextBoxColumn
            End If
            col.Tag = c
            col.Name = c.Name
            col.HeaderText = If(c.Caption <> "", c.Caption, c.FieldName)
            If pd IsNot Nothing Then col.DataPropertyName = pd.Name
            col.ReadOnly = Not view.OptionsBehavior.Editable
            col.MinimumWidth = Math.Max(2, c.MinWidth)
            col.Width = Math.Max(col.MinimumWidth, c.Width)
            col.FillWeight = Math.Max(1, c.Width)
            ' MaxWidth only fixes a column's width when it is no more than MinWidth; a larger
            ' MaxWidth sets no upper limit here, unlike DevExpress, which keeps the column no
            ' wider than it.
            If c.OptionsColumn.FixedWidth OrElse (c.MaxWidth > 0 AndAlso c.MaxWidth <= c.MinWidth) Then col.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            If c.AppearanceCell.Options.UseTextOptions Then col.DefaultCellStyle.Alignment = Alignment(c.AppearanceCell.TextOptions.HAlignment)
            ' Only the header's alignment is taken here; AppearanceHeader.Font is ignored even
            ' with UseFont set, unlike DevExpress, which paints the header in that font.
            If c.AppearanceHeader.Options.UseTextOptions Then col.HeaderCell.Style.Alignment = Alignment(c.AppearanceHeader.TextOptions.HAlignment)
            If c.AppearanceCell.Options.UseFont Then col.DefaultCellStyle.Font = c.AppearanceCell.Font
            Return col
        End Function

        Private Shared Function Alignment(h As DevExpress.Utils.HorzAlignment) As DataGridViewContentAlignment
            Select Case h
                Case DevExpress.Utils.HorzAlignment.Center : Return DataGridViewContentAlignment.MiddleCenter
                Case DevExpress.Utils.HorzAlignment.Far : Return DataGridViewContentAlignment.MiddleRight
                Case Else : Return DataGridViewContentAlignment.MiddleLeft
            End Select
        End Function

        ''' <summary>Moves the shown focus to a row, or shows none for a handle with no row.</summary>
        Friend Sub ShowFocus(row As Integer)
            If mBinding Then Exit Sub
            mBinding = True
            Try
                If row >= 0 AndAlso row < Grid.Rows.Count AndAlso Grid.Columns.Count > 0 Then
                    Grid.CurrentCell = Grid.Rows(row).Cells(0)
                    Grid.Rows(row).Selected = True
                Else
                    Grid.CurrentCell = Nothing
                    Grid.ClearSelection()
                End If
            Finally
                mBinding = False
            End Try
        End Sub

        Private Sub Grid_CurrentCellChanged(sender As Object, e As EventArgs)
            Dim view As ColumnView = TryCast(mMainView, ColumnView)
            If mBinding OrElse view Is Nothing OrElse Grid.CurrentCell Is Nothing Then Exit Sub
            view.SetFocusedRow(Grid.CurrentCell.RowIndex)
        End Sub

        Private Sub Grid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            Dim view As ColumnView = TryCast(mMainView, ColumnView)
            If view Is Nothing OrElse e.RowIndex < 0 Then Exit Sub
            Dim col As DataGridViewColumn = Grid.Columns(e.ColumnIndex)
            If TypeOf col Is DataGridViewCheckBoxColumn Then
                If IsDBNull(e.Value) Then e.Value = False : e.FormattingApplied = True
                Exit Sub
            End If
            Dim c As GridColumn = DirectCast(col.Tag, GridColumn)
            Dim args As New CustomColumnDisplayTextEventArgs(c, e.RowIndex, c.DisplayFormat.GetDisplayText(e.Value))
            view.RaiseCustomColumnDisplayText(args)
            e.Value = args.DisplayText
            e.FormattingApplied = True
        End Sub

        Private Sub Footer_Paint(sender As Object, e As PaintEventArgs)
            Dim x As Integer = If(Grid.RowHeadersVisible, Grid.RowHeadersWidth, 0) - Grid.HorizontalScrollingOffset
            For Each col As DataGridViewColumn In Grid.Columns
                Dim c As GridColumn = DirectCast(col.Tag, GridColumn)
                Dim t As String = String.Join("  ", c.Summary.Select(Function(s) SummaryText(s)))
                TextRenderer.DrawText(e.Graphics, t, Grid.Font, New Rectangle(x + 2, 0, col.Width - 4, Footer.Height), ForeColor,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Right Or TextFormatFlags.EndEllipsis)
                x += col.Width
            Next
        End Sub

        ''' <summary>A summary over every shown row, in the item's DisplayFormat.</summary>
        Friend Function SummaryText(s As GridSummaryItem) As String
            Dim l As IList = List
            If l Is Nothing Then Return ""
            Dim values As New List(Of Object)
            For i As Integer = 0 To l.Count - 1
                Dim v As Object = CellValue(i, s.FieldName)
                If v IsNot Nothing AndAlso Not IsDBNull(v) Then values.Add(v)
            Next
            Dim r As Object
            Select Case s.SummaryType
                Case DevExpress.Data.SummaryItemType.Count : r = l.Count
                Case DevExpress.Data.SummaryItemType.Sum : r = values.Sum(Function(v) CDec(v))
                Case Else : r = If(values.Count = 0, Nothing, values.Max())
            End Select
            If s.DisplayFormat = "" Then Return If(r Is Nothing, "", r.ToString())
            Return String.Format(s.DisplayFormat, r)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInit = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInit = False
            Rebuild()
        End Sub
    End Class

    Public Class GridNavigator
        Public Property Margin As Padding
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class GridColumn
        Inherits Component

        Public Property Name As String = ""
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public Property Width As Integer = 75
        Public Property MinWidth As Integer
        Public Property MaxWidth As Integer
        Public ReadOnly Property AppearanceCell As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property AppearanceHeader As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property DisplayFormat As New DevExpress.Utils.FormatInfo
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property Summary As New List(Of GridSummaryItem)
    End Class

    Public Class OptionsColumn
        Public Property FixedWidth As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String = ""
        Public Property GridControl As GridControl

        ''' <summary>Reads the data source again: the rows are shown anew, the focus stays.</summary>
        Public Sub RefreshData()
            ' This only repaints the grid control, whereas DevExpress's RefreshData reloads the
            ' rows from the data source.
            GridControl?.Refresh()
        End Sub

        ''' <summary>
        ''' This is empty here, whereas DevExpress's view holds off its updates until EndInit; only
        ''' GridControl.BeginInit defers Rebuild in this stub.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            GridControl?.Rebuild()
        End Sub
    End Class

    ''' <summary>A view of rows in columns. A row handle is a row's position in the shown order.</summary>
    Public Class ColumnView
        Inherits BaseView

        Private mFocused As Integer = DevExpress.XtraGrid.GridControl.InvalidRowHandle

        Public ReadOnly Property Columns As New List(Of GridColumn)
        Public ReadOnly Property FormatRules As New List(Of GridFormatRule)
        Public Event CustomColumnDisplayText As CustomColumnDisplayTextEventHandler

        ''' <summary>The focused row; setting it moves the shown focus (a handle with no row focuses none).</summary>
        Public Property FocusedRowHandle As Integer
            Get
                Return mFocused
            End Get
            Set(value As Integer)
                ' Setting the handle raises no focus-changed event here, whereas DevExpress's view
                ' raises FocusedRowChanged when the focused row changes.
                mFocused = value
                GridControl?.ShowFocus(value)
            End Set
        End Property

        Friend Sub SetFocusedRow(row As Integer)
            mFocused = row
        End Sub

        ''' <summary>The value of a field in a row, or Nothing for a handle with no row or a field the source lacks.</summary>
        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Return GridControl?.CellValue(rowHandle, fieldName)
        End Function

        ''' <summary>The same read by data-source index: the bound list is itself in the shown order.</summary>
        Public Function GetListSourceRowCellValue(listSourceRowIndex As Integer, fieldName As String) As Object
            ' In DevExpress, a data-source index stays with its record whatever the shown order,
            ' and it differs from the row handle once rows are sorted, filtered or grouped; here
            ' both read the same position of the bound list.
            Return GetRowCellValue(listSourceRowIndex, fieldName)
        End Function

        ''' <summary>The row handle of a data-source index: the same number, as the bound list is in the shown order.</summary>
        Public Function GetRowHandle(listSourceRowIndex As Integer) As Integer
            ' This returns the index unchanged, whereas DevExpress maps it through the view's
            ' sort, filter and grouping, and gives an invalid handle for a record that is filtered
            ' out.
            Return listSourceRowIndex
        End Function

        Public Sub MoveLast()
            Dim l As IList = GridControl?.List
            If l IsNot Nothing AndAlso l.Count > 0 Then FocusedRowHandle = l.Count - 1
        End Sub

        Friend Sub RaiseCustomColumnDisplayText(e As CustomColumnDisplayTextEventArgs)
            RaiseEvent CustomColumnDisplayText(Me, e)
        End Sub

    End Class

    Public Delegate Sub CustomColumnDisplayTextEventHandler(sender As Object, e As CustomColumnDisplayTextEventArgs)

    Public Class CustomColumnDisplayTextEventArgs
        Inherits EventArgs

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property ListSourceRowIndex As Integer
        ''' <summary>
        ''' DevExpress's args also carry the raw cell Value; here a handler gets only Column,
        ''' ListSourceRowIndex and DisplayText.
        ''' </summary>
        Public Property DisplayText As String

        Public Sub New(column As GridColumn, listSourceRowIndex As Integer, displayText As String)
            Me.Column = column
            Me.ListSourceRowIndex = listSourceRowIndex
            Me.DisplayText = displayText
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView

        Public Property ViewCaption As String = ""
        ''' <summary>
        ''' These view settings and DetailHeight are held but never applied to the DataGridView,
        ''' whereas DevExpress uses them for the view's paint style, border, scrolling and focus
        ''' frame.
        ''' </summary>
        Public Property PaintStyleName As String = ""
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property ScrollStyle As ScrollStyleFlags
        Public Property VertScrollVisibility As DevExpress.XtraGrid.Views.Base.ScrollVisibility
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property DetailHeight As Integer
        Public ReadOnly Property Appearance As New DevExpress.XtraGrid.Views.Base.ColumnViewAppearances
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsEditForm As New GridOptionsEditForm
        Public ReadOnly Property GroupSummary As New List(Of GridSummaryItem)

        ''' <summary>The row font, the header font and the focused-row colours.</summary>
        Friend Sub ApplyTo(grid As DataGridView)
            With Appearance
                If .Row.Options.UseFont AndAlso .Row.Font IsNot Nothing Then grid.DefaultCellStyle.Font = .Row.Font
                If .HeaderPanel.Options.UseFont AndAlso .HeaderPanel.Font IsNot Nothing Then grid.ColumnHeadersDefaultCellStyle.Font = .HeaderPanel.Font
                If .FocusedRow.Options.UseBackColor Then grid.DefaultCellStyle.SelectionBackColor = .FocusedRow.BackColor
                If .FocusedRow.Options.UseForeColor Then grid.DefaultCellStyle.SelectionForeColor = .FocusedRow.ForeColor
            End With
        End Sub
    End Class
End Namespace
