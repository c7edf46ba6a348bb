' Stand-in for DevExpress.Utils and DevExpress.Data (DevExpress cannot be had): appearance, format and
' tooltip types shared by the editors, the ribbon and the grid. Appearance is accepted; the editors
' apply colours and fonts where WinForms has them.
Namespace DevExpress.Utils
    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum
    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum
    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum
    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    ''' <summary>How a value is turned into text: FormatType with a .NET format string.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""

        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatType <> FormatType.None AndAlso FormatString <> "" AndAlso TypeOf value Is IFormattable Then
                Dim f As String = FormatString
                If f.Contains("{") Then Return String.Format(f, value)
                Return DirectCast(value, IFormattable).ToString(f, Globalization.CultureInfo.CurrentCulture)
            End If
            Return value.ToString()
        End Function
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Private h As HorzAlignment, w As WordWrap
        Public Property VAlignment As VertAlignment
        Friend Event Changed As EventHandler

        Public Property HAlignment As HorzAlignment
            Get
                Return h
            End Get
            Set(value As HorzAlignment)
                h = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property WordWrap As WordWrap
            Get
                Return w
            End Get
            Set(value As WordWrap)
                w = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    ''' <summary>Colours, font and text layout of a control or a grid part. Setting one raises Changed,
    ''' so the control that owns it applies it at once.</summary>
    Partial Public Class AppearanceObject
        Private back As Color = Color.Empty, fore As Color = Color.Empty, fnt As Font
        Public Property BackColor2 As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property GradientMode As Drawing2D.LinearGradientMode
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Friend Event Changed As EventHandler

        Public Sub New()
            AddHandler TextOptions.Changed, Sub() RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property BackColor As Color
            Get
                Return back
            End Get
            Set(value As Color)
                back = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return fore
            End Get
            Set(value As Color)
                fore = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Font As Font
            Get
                Return fnt
            End Get
            Set(value As Font)
                fnt = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Makes the control follow this appearance from now on.</summary>
        Friend Sub Bind(c As Control)
            AddHandler Changed, Sub() ApplyTo(c)
        End Sub

        Friend Sub ApplyTo(c As Control)
            If fnt IsNot Nothing Then c.Font = fnt
            If back <> Color.Empty Then c.BackColor = back
            If fore <> Color.Empty Then c.ForeColor = fore
            Dim h As HorzAlignment = TextOptions.HAlignment
            If TypeOf c Is TextBox AndAlso h <> HorzAlignment.Default Then
                DirectCast(c, TextBox).TextAlign = If(h = HorzAlignment.Center, HorizontalAlignment.Center, If(h = HorzAlignment.Far, HorizontalAlignment.Right, HorizontalAlignment.Left))
            End If
            If TypeOf c Is Label Then
                Dim l As Label = DirectCast(c, Label)
                l.TextAlign = If(h = HorzAlignment.Center, ContentAlignment.MiddleCenter, If(h = HorzAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft))
                ' A label sizes itself to its text unless it is told to wrap inside its own size.
                l.AutoSize = TextOptions.WordWrap <> WordWrap.Wrap
            End If
        End Sub
    End Class

    Public Class ToolTipItem
        Public Property Text As String = ""
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItem)

        Friend Function ToText() As String
            Dim lines As New List(Of String)
            For Each i As ToolTipItem In Items
                lines.Add(i.Text)
            Next
            Return String.Join(vbCrLf, lines)
        End Function
    End Class

    ''' <summary>The one tooltip window the stand-in controls share for their ToolTip texts.</summary>
    Friend Module Tips
        Friend ReadOnly Tip As New ToolTip

        Friend Sub SetTip(c As Control, text As String)
            Tip.SetToolTip(c, text)
        End Sub
    End Module

    ''' <summary>A list that tells its owner of each item added, so the owner can show it.</summary>
    Public Class OwnedList(Of T)
        Inherits ObjectModel.Collection(Of T)
        Private ReadOnly added As Action(Of T)

        Friend Sub New(added As Action(Of T))
            Me.added = added
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            If added IsNot Nothing Then added(item)
        End Sub

        Public Sub AddRange(items As IEnumerable(Of T))
            For Each i As T In items
                Add(i)
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Svg
    ''' <summary>A vector image from the resources; the placeholder resources hold none.</summary>
    Public Class SvgImage
    End Class
End Namespace
