' Stand-in for DevExpress.XtraEditors (DevExpress cannot be had): the forms and editors src/ uses, on System.Windows.Forms.
Imports System.ComponentModel
Imports System.Globalization
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
    ''' <summary>
    ''' Imitates the DevExpress XtraEditors forms, editors and repository settings on plain Windows
    ''' Forms controls, each editor deriving from the matching standard control (TextBox, Label,
    ''' Button, CheckBox, Panel), whereas the DevExpress editors derive from their own base editor
    ''' classes. Each editor's Properties object passes its settings straight onto the wrapped
    ''' control, and several settings are only stored.
    ''' </summary>
    Public Enum FormBorderEffect
        [Default]
        None
    End Enum

    Public Enum RadioGroupItemsLayout
        [Default]
        Flow
    End Enum

    Public Class FormIconOptions
        Private ReadOnly form As Form

        Friend Sub New(form As Form)
            Me.form = form
        End Sub

        Public Property Icon As Icon
            Get
                Return form.Icon
            End Get
            Set(value As Icon)
                If value IsNot Nothing Then form.Icon = value
            End Set
        End Property
    End Class

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property IconOptions As FormIconOptions
        ''' <summary>
        ''' Nothing reads this, so no shadow or glow is ever drawn, unlike DevExpress, where this
        ''' property sets the form's border effect.
        ''' </summary>
        Public Property FormBorderEffect As FormBorderEffect

        Public Sub New()
            Appearance.Bind(Me)
            IconOptions = New FormIconOptions(Me)
        End Sub

        ''' <summary>
        ''' Mono's ShowDialog disables the other forms and enables them again only when the dialog
        ''' closes; a dialog that hides itself (Me.Hide()) ends as well, so it enables them here.
        ''' </summary>
        Protected Overrides Sub SetVisibleCore(value As Boolean)
            MyBase.SetVisibleCore(value)
            If value OrElse Not Modal Then Return
            Dim field As Reflection.FieldInfo = GetType(Form).GetField("disabled_by_showdialog", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim disabled As Collections.ArrayList = If(field Is Nothing, Nothing, TryCast(field.GetValue(Me), Collections.ArrayList))
            If disabled Is Nothing Then Return
            For Each f As Form In disabled
                f.Enabled = True
            Next
            disabled.Clear()
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label
        Private raw As String, html As Boolean
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' Nothing reads this, so the label never tints a glyph with the skin colour as DevExpress
        ''' does.
        ''' </summary>
        Public Property AllowGlyphSkinning As DefaultBoolean

        Public Sub New()
            AutoSize = True
            Appearance.Bind(Me)
        End Sub

        ' A label the designer left with no size (its text comes at run time) sizes itself to its text, wrapping or not.
        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            If width = 0 AndAlso height = 0 AndAlso (specified And BoundsSpecified.Size) = BoundsSpecified.Size Then AutoSize = True
            MyBase.SetBoundsCore(x, y, width, height, specified)
        End Sub

        ''' <summary>With HTML allowed, the text's &lt;br&gt; breaks the line and other tags are dropped.</summary>
        Public Property AllowHtmlString As Boolean
            Get
                Return html
            End Get
            Set(value As Boolean)
                html = value
                Text = raw
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                raw = value
                ' DevExpress renders formatting tags such as b, i and color when HTML is allowed;
                ' here the text keeps only its line breaks, and every other tag is removed rather
                ' than applied.
                If html AndAlso value IsNot Nothing Then
                    value = System.Text.RegularExpressions.Regex.Replace(value, "<br\s*/?>", vbCrLf, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                    value = System.Text.RegularExpressions.Regex.Replace(value, "<[^>]*>", "")
                End If
                MyBase.Text = value
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return Tips.Tip.GetToolTip(Me)
            End Get
            Set(value As String)
                Tips.SetTip(Me, value)
            End Set
        End Property
    End Class

    Public Class SimpleButtonImageOptions
        Private ReadOnly button As Button
        ''' <summary>
        ''' Nothing reads this, so the vector image is never drawn, whereas DevExpress renders it on
        ''' the button.
        ''' </summary>
        Public Property SvgImage As Svg.SvgImage

        Friend Sub New(button As Button)
            Me.button = button
        End Sub

        Public Property Image As Image
            Get
                Return button.Image
            End Get
            Set(value As Image)
                button.Image = value
                button.ImageAlign = ContentAlignment.MiddleLeft
                button.TextImageRelation = TextImageRelation.ImageBeforeText
            End Set
        End Property
    End Class

    Public Class SimpleButton
        Inherits Button
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property ImageOptions As SimpleButtonImageOptions

        Public Sub New()
            Appearance.Bind(Me)
            ImageOptions = New SimpleButtonImageOptions(Me)
        End Sub

        Public Property ToolTip As String
            Get
                Return Tips.Tip.GetToolTip(Me)
            End Get
            Set(value As String)
                Tips.SetTip(Me, value)
            End Set
        End Property

        ' A button drawn only by its vector image (which the placeholder resources lack) shows its tooltip.
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Text <> "" OrElse Image IsNot Nothing OrElse ToolTip = "" Then Return
            TextRenderer.DrawText(e.Graphics, ToolTip, smallFont, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText),
                TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub

        Private Shared ReadOnly smallFont As New Font(FontFamily.GenericSansSerif, 6.5F)
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Private border As BorderStyles

        Public Sub New()
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        ''' <summary>
        ''' Only NoBorder changes the look here: Default, Simple, Flat and HotFlat all give the same
        ''' single fixed line, whereas DevExpress draws these styles differently.
        ''' </summary>
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return border
            End Get
            Set(value As BorderStyles)
                border = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A text box whose EditValue is the value its text stands for (the text itself here; a number or a
    ''' date in the editors below). Setting EditValue writes the value's text; typing changes the value.
    ''' EditValueChanged is raised whenever the value changes, by the user or by code.
    ''' </summary>
    Public Class TextEdit
        Inherits TextBox
        Private ReadOnly props As RepositoryItemTextEdit
        Private shownText As String, shownValue As Object, lastValue As Object
        Public Property EnterMoveNextControl As Boolean
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            props = CreateProperties()
            lastValue = EditValue
        End Sub

        Friend Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit(Me)
        End Function

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return props
            End Get
        End Property

        Public Property EditValue As Object
            Get
                ' The value set by code stands while its text is untouched (a date keeps its time).
                If shownText IsNot Nothing AndAlso Text = shownText Then Return shownValue
                Return ParseText(Text)
            End Get
            Set(value As Object)
                If IsDBNull(value) Then value = Nothing
                shownValue = value
                shownText = FormatValue(value)
                Text = shownText
                CheckValue()
            End Set
        End Property

        Friend Sub Reformat()
            If shownText IsNot Nothing AndAlso Text = shownText Then EditValue = shownValue
        End Sub

        Friend Overridable Function ParseText(s As String) As Object
            Return s
        End Function

        Friend Overridable Function FormatValue(v As Object) As String
            Return If(v Is Nothing, "", v.ToString())
        End Function

        Private Sub CheckValue()
            If props Is Nothing Then Return
            Dim v As Object = EditValue
            If Object.Equals(v, lastValue) Then Return
            lastValue = v
            If props.Loading Then Return
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            CheckValue()
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            If props.AppearanceFocused.BackColor <> Color.Empty Then BackColor = props.AppearanceFocused.BackColor
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            If props.AppearanceFocused.BackColor <> Color.Empty Then
                If props.Appearance.BackColor <> Color.Empty Then BackColor = props.Appearance.BackColor Else ResetBackColor()
            End If
            ' What was typed is shown again in the editor's own format.
            If shownText Is Nothing OrElse Text <> shownText Then
                Dim s As String = FormatValue(ParseText(Text))
                If s <> Text Then
                    shownText = Nothing
                    Text = s
                End If
            End If
        End Sub

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            If EnterMoveNextControl AndAlso keyData = Keys.Enter AndAlso FindForm() IsNot Nothing Then
                FindForm().SelectNextControl(Me, True, True, True, True)
                Return True
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
            AcceptsReturn = True
            ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        End Sub

        Public Property ToolTip As String
            Get
                Return Tips.Tip.GetToolTip(Me)
            End Get
            Set(value As String)
                Tips.SetTip(Me, value)
            End Set
        End Property
    End Class

    ''' <summary>A text box with buttons at its right end; a click raises ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit
        Private Shared ReadOnly glyphFont As New Font(FontFamily.GenericSansSerif, 6.0F)
        Public Event ButtonClick As ButtonPressedEventHandler

        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemButtonEdit(Me)
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Friend Sub AddButton(b As EditorButton)
            ' A child of a Mono text box paints only with its own back colour and a small font.
            Dim c As New Button With {.Text = b.Glyph, .Dock = DockStyle.Right, .Width = 20, .TabStop = False,
                .BackColor = SystemColors.Control, .Font = glyphFont, .Cursor = Cursors.Default}
            AddHandler c.Click, Sub() PressButton(b)
            Controls.Add(c)
            ' Mono draws the text under the button: keep it clear of the right end.
            If TextAlign = HorizontalAlignment.Right Then TextAlign = HorizontalAlignment.Left
        End Sub

        Friend Overridable Sub PressButton(b As EditorButton)
            If b.Kind = ButtonPredefines.Clear AndAlso Not Properties.ReadOnly Then EditValue = Nothing
            RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(b))
        End Sub
    End Class

    ''' <summary>A number editor: Value is the number typed, shown in the mask's format (c2: currency).</summary>
    Public Class CalcEdit
        Inherits ButtonEdit

        ''' <summary>
        ''' CalcEdit does not override PressButton, so its button only raises ButtonClick (or clears
        ''' the value for a Clear button) and opens no calculator, unlike the DevExpress popup
        ''' calculator.
        ''' </summary>
        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemCalcEdit(Me)
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCalcEdit)
            End Get
        End Property

        Public Property Value As Decimal
            Get
                Return Numbers.ToDecimal(EditValue)
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property

        Friend Overrides Function ParseText(s As String) As Object
            Return Numbers.Parse(s)
        End Function

        Friend Overrides Function FormatValue(v As Object) As String
            Return Numbers.Format(v, Properties.NumberFormat)
        End Function
    End Class

    ''' <summary>A number editor, of whole numbers unless IsFloatValue, up to MaxValue when one is set.</summary>
    Public Class SpinEdit
        Inherits ButtonEdit

        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemSpinEdit(Me)
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property

        Public Property Value As Decimal
            Get
                Return Numbers.ToDecimal(EditValue)
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property

        Friend Overrides Function ParseText(s As String) As Object
            Dim v As Object = Numbers.Parse(s)
            If v IsNot Nothing AndAlso Not Properties.IsFloatValue Then v = Math.Round(CDec(v))
            If v IsNot Nothing AndAlso Properties.MaxValue > 0 AndAlso CDec(v) > Properties.MaxValue Then v = Properties.MaxValue
            Return v
        End Function

        Friend Overrides Function FormatValue(v As Object) As String
            Return Numbers.Format(v, Properties.NumberFormat)
        End Function
    End Class

    ''' <summary>A date editor: the text is a short date; its button drops a calendar. Empty is Nothing
    ''' (DateTime then reads Date.MinValue, and setting Date.MinValue empties it).</summary>
    Public Class DateEdit
        Inherits ButtonEdit

        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemDateEdit(Me)
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        Public Property DateTime As Date
            Get
                Dim v As Object = EditValue
                If TypeOf v Is Date Then Return CDate(v)
                Return Date.MinValue
            End Get
            Set(value As Date)
                EditValue = If(value = Date.MinValue, Nothing, CObj(value))
            End Set
        End Property

        Friend Overrides Function ParseText(s As String) As Object
            Dim d As Date
            If Date.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d
            Return Nothing
        End Function

        Friend Overrides Function FormatValue(v As Object) As String
            If TypeOf v Is String Then v = ParseText(CStr(v))
            If TypeOf v Is Date AndAlso CDate(v) <> Date.MinValue Then Return CDate(v).ToString("d", CultureInfo.CurrentCulture)
            Return ""
        End Function

        Friend Overrides Sub PressButton(b As EditorButton)
            If b.Kind = ButtonPredefines.Combo AndAlso Not Properties.ReadOnly Then
                Dim cal As New MonthCalendar With {.MaxSelectionCount = 1}
                If DateTime <> Date.MinValue Then cal.SetDate(DateTime)
                Dim drop As New ToolStripDropDown With {.Padding = Padding.Empty}
                drop.Items.Add(New ToolStripControlHost(cal))
                AddHandler cal.DateSelected, Sub(s, e)
                                                 DateTime = e.Start
                                                 drop.Close()
                                             End Sub
                drop.Show(Me, New Point(0, Height))
            End If
            MyBase.PressButton(b)
        End Sub
    End Class

    ''' <summary>A text box with a list of Items; its button drops the list, SelectedIndex is the item shown.</summary>
    Public Class ComboBoxEdit
        Inherits ButtonEdit

        Friend Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemComboBox(Me)
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                For i As Integer = 0 To Properties.Items.Count - 1
                    If Convert.ToString(Properties.Items(i)) = Text Then Return i
                Next
                Return -1
            End Get
            Set(value As Integer)
                EditValue = If(value < 0, Nothing, Properties.Items(value))
            End Set
        End Property

        Friend Overrides Function FormatValue(v As Object) As String
            Return Convert.ToString(v)
        End Function

        Friend Overrides Sub PressButton(b As EditorButton)
            If b.Kind = ButtonPredefines.Combo AndAlso Not Properties.ReadOnly Then
                Dim menu As New ContextMenuStrip
                For i As Integer = 0 To Properties.Items.Count - 1
                    Dim index As Integer = i
                    menu.Items.Add(Convert.ToString(Properties.Items(i)), Nothing, Sub() SelectedIndex = index)
                Next
                menu.Show(Me, New Point(0, Height))
            End If
            MyBase.PressButton(b)
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox
        Public ReadOnly Property Properties As RepositoryItemCheckEdit
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New RepositoryItemCheckEdit(Me)
        End Sub

        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = Not (value Is Nothing OrElse IsDBNull(value)) AndAlso CBool(value)
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Properties IsNot Nothing AndAlso Properties.Loading Then Return
            MyBase.OnCheckedChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A row of radio buttons, one per item; SelectedIndex is the checked one, EditValue its Value.</summary>
    Public Class RadioGroup
        Inherits Panel
        Private index As Integer = -1
        Public ReadOnly Property Properties As RepositoryItemRadioGroup
        Public Event EditValueChanged As EventHandler
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            Properties = New RepositoryItemRadioGroup(Me)
        End Sub

        Friend Sub AddItem(item As RadioGroupItem)
            Dim b As New RadioButton With {.Text = item.Description, .AutoSize = True}
            AddHandler b.CheckedChanged, Sub()
                                             If b.Checked Then SelectedIndex = Controls.IndexOf(b)
                                         End Sub
            Controls.Add(b)
            Arrange()
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return index
            End Get
            Set(value As Integer)
                If value = index Then Return
                index = value
                For i As Integer = 0 To Controls.Count - 1
                    DirectCast(Controls(i), RadioButton).Checked = (i = value)
                Next
                If Properties.Loading Then Return
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                If index < 0 Then Return Nothing
                Return Properties.Items(index).Value
            End Get
            Set(value As Object)
                For i As Integer = 0 To Properties.Items.Count - 1
                    If Object.Equals(Properties.Items(i).Value, value) Then
                        SelectedIndex = i
                        Return
                    End If
                Next
                SelectedIndex = -1
            End Set
        End Property

        ''' <summary>Items side by side: at their own width (Flow) or in equal columns.</summary>
        Friend Sub Arrange()
            If Properties Is Nothing Then Return
            Dim x As Integer = 4
            For Each c As Control In Controls
                c.Location = New Point(x, Math.Max(0, (ClientSize.Height - c.Height) \ 2))
                If Properties.ItemsLayout = RadioGroupItemsLayout.Flow Then
                    x += c.Width + 8
                Else
                    x += Math.Max(c.Width + 8, (ClientSize.Width - 4) \ Controls.Count)
                End If
            Next
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            Arrange()
        End Sub
    End Class

    ''' <summary>Numbers as the numeric editors read and write them.</summary>
    Friend Module Numbers
        Friend Function Parse(s As String) As Object
            Dim d As Decimal
            If Decimal.TryParse(s, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return d
            Return Nothing
        End Function

        Friend Function Format(v As Object, fmt As String) As String
            If v Is Nothing Then Return ""
            Dim d As Decimal = ToDecimal(v)
            Try
                Return d.ToString(fmt, CultureInfo.CurrentCulture)
            Catch ex As FormatException
                ' Integer formats ("d") take a whole number.
                If d = Math.Truncate(d) Then Return CLng(d).ToString(fmt, CultureInfo.CurrentCulture)
                Return d.ToString(CultureInfo.CurrentCulture)
            End Try
        End Function

        Friend Function ToDecimal(v As Object) As Decimal
            If v Is Nothing OrElse IsDBNull(v) Then Return 0D
            If TypeOf v Is String Then Return ToDecimal(Parse(CStr(v)))
            Return Convert.ToDecimal(v)
        End Function
    End Module
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
    End Enum

    Public Enum ButtonPredefines
        Ellipsis
        Combo
        Clear
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
    End Enum

    Public Class EditorButton
        Public ReadOnly Property Kind As ButtonPredefines

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Friend ReadOnly Property Glyph As String
            Get
                ' Each predefined kind is shown as short text on a standard button docked in the
                ' text box, whereas DevExpress paints skinned glyphs inside the editor.
                Return {"...", "v", "x"}(Kind)
            End Get
        End Property
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As EditorButton

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class RadioGroupItem
        Public Property Value As Object
        Public Property Description As String

        Public Sub New()
        End Sub

        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    ''' <summary>The Properties of an editor: settings that act on the editor control itself.</summary>
    Public Class RepositoryItem
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Private border As BorderStyles

        Friend Sub New(owner As Control)
            If owner IsNot Nothing Then Appearance.Bind(owner)
        End Sub

        Public Property BorderStyle As BorderStyles
            Get
                Return border
            End Get
            Set(value As BorderStyles)
                border = value
                ShowBorder(value <> BorderStyles.NoBorder)
            End Set
        End Property

        Friend Overridable Sub ShowBorder(show As Boolean)
        End Sub

        ''' <summary>True between BeginInit and EndInit, while the Designer sets the editor up: the
        ''' values it sets then raise no change events.</summary>
        Friend Loading As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Loading = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Loading = False
            Initialized()
        End Sub

        Friend Overridable Sub Initialized()
        End Sub
    End Class

    Public Class MaskProperties
        ''' <summary>
        ''' Nothing reads this, and NumberFormat uses the mask whenever one is set, whereas
        ''' DevExpress uses the mask for the displayed text only when this is True.
        ''' </summary>
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class

    Public Class MaskSettings
        Friend ReadOnly Values As New Dictionary(Of String, Object)

        Public Sub [Set](name As String, value As Object)
            Values(name) = value
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Protected ReadOnly Edit As TextEdit
        Private locked As Boolean
        Friend typingOff As Boolean
        Public ReadOnly Property Mask As New MaskProperties
        Public ReadOnly Property MaskSettings As New MaskSettings
        Public ReadOnly Property DisplayFormat As New FormatInfo
        ''' <summary>
        ''' Nothing reads EditFormat, and DisplayFormat only lends its format string to NumberFormat
        ''' for the numeric editors; DevExpress applies DisplayFormat to the text shown while not
        ''' editing and EditFormat to the text shown while editing.
        ''' </summary>
        Public ReadOnly Property EditFormat As New FormatInfo
        ''' <summary>
        ''' Nothing reads NullText or NullValuePrompt, so an empty editor shows neither, unlike
        ''' DevExpress, which shows NullText for a null value and NullValuePrompt in an empty
        ''' editor.
        ''' </summary>
        Public Property NullText As String = ""
        Public Property NullValuePrompt As String = ""

        Friend Sub New(edit As TextEdit)
            MyBase.New(edit)
            Me.Edit = edit
        End Sub

        ' The Designer sets the value before the mask: show it again in the mask's format.
        Friend Overrides Sub Initialized()
            If Edit IsNot Nothing Then Edit.Reformat()
        End Sub

        Friend Overrides Sub ShowBorder(show As Boolean)
            Edit.BorderStyle = If(show, System.Windows.Forms.BorderStyle.Fixed3D, System.Windows.Forms.BorderStyle.None)
        End Sub

        Public Property [ReadOnly] As Boolean
            Get
                Return locked
            End Get
            Set(value As Boolean)
                locked = value
                Edit.ReadOnly = value OrElse typingOff
            End Set
        End Property

        Public Property PasswordChar As Char
            Get
                Return Edit.PasswordChar
            End Get
            Set(value As Char)
                Edit.PasswordChar = value
            End Set
        End Property

        Public Property MaxLength As Integer
            Get
                Return Edit.MaxLength
            End Get
            Set(value As Integer)
                Edit.MaxLength = If(value <= 0, 32767, value)
            End Set
        End Property

        Public Property HideSelection As Boolean
            Get
                Return Edit.HideSelection
            End Get
            Set(value As Boolean)
                Edit.HideSelection = value
            End Set
        End Property

        ''' <summary>The .NET format of numbers: the mask, else the display format.</summary>
        Friend ReadOnly Property NumberFormat As String
            Get
                If MaskSettings.Values.ContainsKey("mask") Then Return CStr(MaskSettings.Values("mask"))
                If DisplayFormat.FormatString <> "" Then Return DisplayFormat.FormatString
                Return "G"
            End Get
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private style As TextEditStyles
        Public ReadOnly Property Buttons As OwnedList(Of EditorButton)

        Friend Sub New(edit As ButtonEdit)
            MyBase.New(edit)
            Buttons = New OwnedList(Of EditorButton)(Sub(b) If edit IsNot Nothing Then edit.AddButton(b))
        End Sub

        ''' <summary>DisableTextEditor: the text cannot be typed, only chosen through the buttons.</summary>
        Public Property TextEditStyle As TextEditStyles
            Get
                Return style
            End Get
            Set(value As TextEditStyles)
                style = value
                typingOff = (value = TextEditStyles.DisableTextEditor)
                Edit.ReadOnly = [ReadOnly] OrElse typingOff
            End Set
        End Property
    End Class

    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemButtonEdit
        ''' <summary>
        ''' Nothing reads this, and the decimal digits come from NumberFormat alone, whereas in
        ''' DevExpress Precision sets how many decimal digits are shown.
        ''' </summary>
        Public Property Precision As Integer

        Friend Sub New(edit As CalcEdit)
            MyBase.New(edit)
        End Sub
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Public Property IsFloatValue As Boolean = True
        ''' <summary>
        ''' A value of zero or less sets no limit. There is no MinValue, and SpinEdit adds no
        ''' up/down buttons or arrow-key stepping of its own, all of which DevExpress provides.
        ''' </summary>
        Public Property MaxValue As Decimal

        Friend Sub New(edit As SpinEdit)
            MyBase.New(edit)
        End Sub
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit
        ''' <summary>
        ''' These properties are tied to no editor, and the MonthCalendar that DateEdit drops down
        ''' has no time part, whereas DevExpress applies them to the time editor in the date
        ''' dropdown.
        ''' </summary>
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemButtonEdit(Nothing)

        Friend Sub New(edit As DateEdit)
            MyBase.New(edit)
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property Items As New List(Of Object)

        Friend Sub New(edit As ComboBoxEdit)
            MyBase.New(edit)
        End Sub
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private ReadOnly box As CheckEdit
        ''' <summary>
        ''' Nothing reads ContentAlignment or GlyphAlignment, so the check box keeps its standard
        ''' layout, whereas in DevExpress these place the caption and the check glyph.
        ''' </summary>
        Public Property ContentAlignment As HorzAlignment
        Public Property GlyphAlignment As HorzAlignment

        Friend Sub New(box As CheckEdit)
            MyBase.New(box)
            Me.box = box
        End Sub

        Public Property Caption As String
            Get
                Return box.Text
            End Get
            Set(value As String)
                box.Text = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Private ReadOnly group As RadioGroup
        Private layout As RadioGroupItemsLayout
        Public ReadOnly Property Items As OwnedList(Of RadioGroupItem)
        ''' <summary>
        ''' Nothing reads this, so each radio button keeps its standard glyph position, unlike
        ''' DevExpress.
        ''' </summary>
        Public Property GlyphAlignment As HorzAlignment

        Friend Sub New(group As RadioGroup)
            MyBase.New(group)
            Me.group = group
            Items = New OwnedList(Of RadioGroupItem)(AddressOf group.AddItem)
        End Sub

        Public Property ItemsLayout As RadioGroupItemsLayout
            Get
                Return layout
            End Get
            Set(value As RadioGroupItemsLayout)
                layout = value
                group.Arrange()
            End Set
        End Property

        Friend Overrides Sub ShowBorder(show As Boolean)
            group.BorderStyle = If(show, System.Windows.Forms.BorderStyle.FixedSingle, System.Windows.Forms.BorderStyle.None)
        End Sub
    End Class
End Namespace
