' Stand-in for DevExpress.XtraBars (DevExpress cannot be had): the ribbon, its items, the status bar and docking that src/ uses.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraBars
    ''' <summary>
    ''' Only two values exist here; DevExpress also has OnlyInCustomizing and OnlyInRuntime.
    ''' </summary>
    Public Enum BarItemVisibility
        Always
        Never
    End Enum

    Public Class BarItemImageOptions
        Public Property SvgImage As Svg.SvgImage
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem

        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
    End Class

    ''' <summary>
    ''' A command of the ribbon or of the status bar. Each place that links it shows it as a WinForms
    ''' control (a button; a label for a static item) whose Text is the Caption, kept in step with
    ''' Caption, Enabled and Visibility. Clicking it raises ItemClick.
    ''' </summary>
    Public Class BarItem
        Inherits Component
        Private cap As String = "", en As Boolean = True, vis As BarItemVisibility, tip As SuperToolTip
        Friend ReadOnly Links As New List(Of Control)
        Public Property Id As Integer
        Public Property Name As String
        ''' <summary>
        ''' Stored only: no link shows the SVG image, whereas DevExpress draws it on the item.
        ''' </summary>
        Public ReadOnly Property ImageOptions As New BarItemImageOptions
        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return cap
            End Get
            Set(value As String)
                cap = value
                Refresh()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return en
            End Get
            Set(value As Boolean)
                en = value
                Refresh()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return vis
            End Get
            Set(value As BarItemVisibility)
                vis = value
                Refresh()
            End Set
        End Property

        Public Property SuperTip As SuperToolTip
            Get
                Return tip
            End Get
            Set(value As SuperToolTip)
                tip = value
                Refresh()
            End Set
        End Property

        Friend Overridable Function NewLink() As Control
            Return New Button With {.BackColor = SystemColors.Control}
        End Function

        ''' <summary>A new control showing this item, for a group or the status bar.</summary>
        Friend Function AddLink() As Control
            Dim c As Control = NewLink()
            c.Tag = Me
            AddHandler c.Click, Sub()
                                    If en Then RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
                                End Sub
            Links.Add(c)
            ShowState(c)
            Return c
        End Function

        Private Sub Refresh()
            For Each c As Control In Links
                ShowState(c)
                Ribbon.RibbonControl.ArrangeAround(c)
            Next
        End Sub

        Private Sub ShowState(c As Control)
            c.Text = cap
            c.Enabled = en
            c.Visible = vis <> BarItemVisibility.Never
            ' A SuperTip set back to Nothing leaves the last tooltip text on the links, unlike
            ' DevExpress, where the item then has none; a tip with several items shows as plain
            ' lines of text.
            If tip IsNot Nothing Then Tips.SetTip(c, tip.ToText())
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    ''' <summary>A text shown in the status bar or in a ribbon group.</summary>
    Public Class BarStaticItem
        Inherits BarItem

        Friend Overrides Function NewLink() As Control
            Return New Label With {.AutoSize = True, .TextAlign = ContentAlignment.MiddleLeft}
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraBars.Docking
    Public Class DockManager
        Inherits Component
        Implements ISupportInitialize
        ''' <summary>
        ''' Form and TopZIndexControls are only stored and BeginInit and EndInit do nothing, so no
        ''' dock panels are managed here, unlike DevExpress's DockManager.
        ''' </summary>
        Public Property Form As ContainerControl
        Public ReadOnly Property TopZIndexControls As New List(Of String)

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm
        ''' <summary>
        ''' Only stored: setting them neither adds the controls to the form nor places them, whereas
        ''' DevExpress's RibbonForm hosts its ribbon in the title bar.
        ''' </summary>
        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar

        Public Property BackgroundImageStore As Image
            Get
                Return BackgroundImage
            End Get
            Set(value As Image)
                BackgroundImage = value
            End Set
        End Property

        Public Property BackgroundImageLayoutStore As ImageLayout
            Get
                Return BackgroundImageLayout
            End Get
            Set(value As ImageLayout)
                BackgroundImageLayout = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The ribbon: a tab per visible page across the top, and under it the selected page's visible
    ''' groups side by side, each a box of its items' buttons. Hiding a page, a group or an item, at any
    ''' time, takes it away; disabling a group disables its buttons.
    ''' </summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly tabs As New Panel With {.Dock = DockStyle.Top, .Height = 26}
        Private ReadOnly body As New Panel With {.Dock = DockStyle.Fill}
        Private selected As RibbonPage
        Public ReadOnly Property Pages As OwnedList(Of RibbonPage)
        Public ReadOnly Property Items As New List(Of BarItem)
        ''' <summary>
        ''' Never linked or shown here, unlike the expand/collapse button DevExpress draws in the
        ''' ribbon.
        ''' </summary>
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem
        Public Property MaxItemId As Integer
        Public Property StatusBar As RibbonStatusBar

        Public Sub New()
            Dock = DockStyle.Top
            ' The filling panel goes first: WinForms docks the last added control first.
            Controls.Add(body)
            Controls.Add(tabs)
            Pages = New OwnedList(Of RibbonPage)(AddressOf AddPage)
        End Sub

        Private Sub AddPage(p As RibbonPage)
            tabs.Controls.Add(p.Tab)
            body.Controls.Add(p.Body)
            AddHandler p.Tab.Click, Sub()
                                        selected = p
                                        Arrange()
                                    End Sub
            Arrange()
        End Sub

        Friend Sub Arrange()
            If Pages Is Nothing Then Return
            If selected Is Nothing OrElse Not selected.Visible OrElse Not Pages.Contains(selected) Then
                selected = Nothing
                For Each p As RibbonPage In Pages
                    If p.Visible Then
                        selected = p
                        Exit For
                    End If
                Next
            End If
            Dim x As Integer = 4
            For Each p As RibbonPage In Pages
                p.Tab.Visible = p.Visible
                p.Tab.Checked = p Is selected
                p.Body.Visible = p Is selected
                If p.Visible Then
                    p.Tab.SetBounds(x, 2, TextRenderer.MeasureText(p.Tab.Text, p.Tab.Font).Width + 20, 23)
                    x += p.Tab.Width + 2
                End If
                p.Arrange()
            Next
            Height = tabs.Height + RibbonPageGroup.BoxHeight + 6
        End Sub

        ''' <summary>Arranges again the ribbon that holds the control, if any.</summary>
        Friend Shared Sub ArrangeAround(c As Control)
            Do While c IsNot Nothing AndAlso Not TypeOf c Is RibbonControl
                c = c.Parent
            Loop
            If c IsNot Nothing Then DirectCast(c, RibbonControl).Arrange()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Arrange()
        End Sub
    End Class

    Public Class RibbonPage
        Inherits Component
        Private vis As Boolean = True
        Friend ReadOnly Tab As New RadioButton With {.Appearance = Appearance.Button, .AutoCheck = False,
            .TextAlign = ContentAlignment.MiddleCenter, .FlatStyle = FlatStyle.Flat, .BackColor = SystemColors.Control}
        Friend ReadOnly Body As New Panel With {.Dock = DockStyle.Fill}
        Public Property Name As String
        Public ReadOnly Property Groups As OwnedList(Of RibbonPageGroup)

        Public Sub New()
            Tab.FlatAppearance.CheckedBackColor = SystemColors.Window
            Groups = New OwnedList(Of RibbonPageGroup)(Sub(g)
                                                            Body.Controls.Add(g.Box)
                                                            RibbonControl.ArrangeAround(Body)
                                                        End Sub)
        End Sub

        Public Property Text As String
            Get
                Return Tab.Text
            End Get
            Set(value As String)
                Tab.Text = value
                RibbonControl.ArrangeAround(Body)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return vis
            End Get
            Set(value As Boolean)
                vis = value
                RibbonControl.ArrangeAround(Body)
            End Set
        End Property

        Friend Sub Arrange()
            Dim x As Integer = 4
            For Each g As RibbonPageGroup In Groups
                g.Box.Visible = g.Visible
                If g.Visible Then
                    g.Arrange()
                    g.Box.Location = New Point(x, 2)
                    x += g.Box.Width + 4
                End If
            Next
        End Sub
    End Class

    Public Class RibbonPageGroup
        Inherits Component
        Friend Const BoxHeight As Integer = 84
        Private vis As Boolean = True
        Friend ReadOnly Box As New GroupBox With {.Height = BoxHeight}
        Public Property Name As String
        ''' <summary>
        ''' Stored only; nothing reads it, and Arrange always widens the box to fit its caption.
        ''' </summary>
        Public Property AllowTextClipping As Boolean = True
        Public ReadOnly Property ItemLinks As OwnedList(Of BarItem)

        Public Sub New()
            ItemLinks = New OwnedList(Of BarItem)(Sub(i)
                                                      Box.Controls.Add(i.AddLink())
                                                      RibbonControl.ArrangeAround(Box)
                                                  End Sub)
        End Sub

        Public Property Text As String
            Get
                Return Box.Text
            End Get
            Set(value As String)
                Box.Text = value
                RibbonControl.ArrangeAround(Box)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return vis
            End Get
            Set(value As Boolean)
                vis = value
                RibbonControl.ArrangeAround(Box)
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return Box.Enabled
            End Get
            Set(value As Boolean)
                Box.Enabled = value
            End Set
        End Property

        ''' <summary>The visible items left to right; a long caption takes two lines.</summary>
        Friend Sub Arrange()
            Dim x As Integer = 6
            For Each c As Control In Box.Controls
                If DirectCast(c.Tag, BarItem).Visibility = BarItemVisibility.Never Then Continue For
                Dim w As Integer = TextRenderer.MeasureText(c.Text, c.Font).Width + 16
                If w > 110 Then w = Math.Max(80, w \ 2 + 16)
                c.SetBounds(x, 20, w, BoxHeight - 28)
                x += w + 4
            Next
            Box.Width = Math.Max(x + 2, TextRenderer.MeasureText(Box.Text, Box.Font).Width + 20)
        End Sub
    End Class

    ''' <summary>The bar at the bottom of the form; its items show left to right.</summary>
    Public Class RibbonStatusBar
        Inherits Control
        Public Property Ribbon As RibbonControl
        Public ReadOnly Property ItemLinks As OwnedList(Of BarItem)

        Public Sub New()
            Dock = DockStyle.Bottom
            Height = 24
            ItemLinks = New OwnedList(Of BarItem)(Sub(i)
                                                      Dim c As Control = i.AddLink()
                                                      c.Dock = DockStyle.Left
                                                      c.Padding = New Padding(6, 0, 6, 0)
                                                      Controls.Add(c)
                                                      c.BringToFront()
                                                  End Sub)
        End Sub
    End Class
End Namespace
