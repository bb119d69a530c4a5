' Stand-in for DevExpress WinForms (DevExpress.XtraBars.Navigation), built on plain WinForms.
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraBars.Navigation

    Public Enum ElementStyle
        Group = 0
        Item = 1
    End Enum

    Public Enum ScrollBarMode
        [Default] = 0
        Touch = 1
        Hidden = 2
        Auto = 3
    End Enum

    Public Enum AccordionControlViewType
        Standard = 0
        HamburgerMenu = 1
    End Enum

    Public Enum HeaderElementType
        Image = 0
        Text = 1
        ContextButtons = 2
        HeaderControl = 3
    End Enum

    Public Enum HeaderElementAlignment
        Left = 0
        Right = 1
    End Enum

    Public Enum ItemShowMode
        [Default] = 0
        Image = 1
        Text = 2
        ImageAndText = 3
    End Enum

    Public Class HeaderElementInfo
        Public Property Type As HeaderElementType
        Public Property Alignment As HeaderElementAlignment
        Public Sub New(type As HeaderElementType)
            Me.Type = type
        End Sub
        Public Sub New(type As HeaderElementType, alignment As HeaderElementAlignment)
            Me.Type = type : Me.Alignment = alignment
        End Sub
    End Class

    Public Class HeaderElementInfoCollection
        Inherits List(Of HeaderElementInfo)
    End Class

    ''' <summary>Elements of an accordion or of a group element; an added element joins its owner.</summary>
    Public Class AccordionControlElementCollection
        Inherits Collection(Of AccordionControlElement)
        Private ReadOnly _ownerControl As AccordionControl
        Private ReadOnly _ownerElement As AccordionControlElement

        Friend Sub New(control As AccordionControl, element As AccordionControlElement)
            _ownerControl = control : _ownerElement = element
        End Sub

        Public Sub AddRange(elements As AccordionControlElement())
            For Each e In elements
                Add(e)
            Next
        End Sub

        Friend ReadOnly Property Control As AccordionControl
            Get
                Return If(_ownerControl, _ownerElement?.Control)
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As AccordionControlElement)
            MyBase.InsertItem(index, item)
            item.ParentElement = _ownerElement
            item.Attach(Control)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim item = Me(index)
            MyBase.RemoveItem(index)
            item.Attach(Nothing)
            item.ParentElement = Nothing
        End Sub
    End Class

    ''' <summary>
    ''' One entry of the accordion menu. A group (Style Group) shows or hides its Elements as
    ''' Expanded changes; an item raises Click when the user clicks it, unless it is disabled.
    ''' </summary>
    Public Class AccordionControlElement
        Inherits Component
        Private _text As String = ""
        Private _enabled As Boolean = True
        Private _visible As Boolean = True
        Private _expanded As Boolean
        Private _style As ElementStyle = ElementStyle.Group
        Private _superTip As DevExpress.Utils.SuperToolTip
        Friend Row As Button
        Friend Control As AccordionControl
        Friend ParentElement As AccordionControlElement

        Public Event Click As EventHandler

        Public ReadOnly Property Elements As AccordionControlElementCollection
        ''' <summary>
        ''' Only the Normal state's font and fore color are used, when Arrange lays the rows out;
        ''' the hovered, pressed and disabled appearances are never read, whereas DevExpress draws
        ''' an element with the appearance of its current state.
        ''' </summary>
        Public ReadOnly Property Appearance As New DevExpress.XtraBars.StateAppearances
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions
        ''' <summary>
        ''' This stub stores HeaderTemplate but never reads it, so every row shows its image before
        ''' its text; in DevExpress this collection sets which header parts an element shows (image,
        ''' text, context buttons, header control) and on which side.
        ''' </summary>
        Public ReadOnly Property HeaderTemplate As New HeaderElementInfoCollection
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property VisibleInFooter As Boolean = True

        Public Sub New()
            Elements = New AccordionControlElementCollection(Nothing, Me)
            Row = New Button With {.FlatStyle = FlatStyle.Flat, .TextAlign = ContentAlignment.MiddleLeft,
                .ImageAlign = ContentAlignment.MiddleLeft, .TextImageRelation = TextImageRelation.ImageBeforeText,
                .Tag = Me, .Visible = False, .UseVisualStyleBackColor = False, .BackColor = SystemColors.Window}
            Row.FlatAppearance.BorderSize = 0
            AddHandler Row.Click, Sub(s, e) OnRowClick()
            AddHandler ImageOptions.Changed, Sub(s, e) Row.Image = ImageOptions.Image
        End Sub

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                Row.Text = _text
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Row.Enabled = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Control?.Arrange()
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value
                Control?.Arrange()
            End Set
        End Property

        Public Property Style As ElementStyle
            Get
                Return _style
            End Get
            Set(value As ElementStyle)
                _style = value
                Control?.Arrange()
            End Set
        End Property

        Public Property SuperTip As DevExpress.Utils.SuperToolTip
            Get
                Return _superTip
            End Get
            Set(value As DevExpress.Utils.SuperToolTip)
                _superTip = value
                ' This stub shows the SuperTip's ToString text in a plain WinForms tooltip, not
                ' the rich multi-part super tooltip that DevExpress displays.
                Control?.SetTip(Me)
            End Set
        End Property

        Friend ReadOnly Property Level As Integer
            Get
                Return If(ParentElement Is Nothing, 0, ParentElement.Level + 1)
            End Get
        End Property

        ''' <summary>What the user's click does: a group opens or closes, then Click is raised.</summary>
        Private Sub OnRowClick()
            If Not _enabled Then Return
            If _style = ElementStyle.Group Then Expanded = Not _expanded
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Friend Sub Attach(target As AccordionControl)
            If Control IsNot Nothing AndAlso Control IsNot target Then Control.Controls.Remove(Row)
            Control = target
            If target IsNot Nothing Then
                target.Controls.Add(Row)
                target.SetTip(Me)
            End If
            For Each child In Elements
                child.Attach(target)
            Next
            target?.Arrange()
        End Sub
    End Class

    ''' <summary>
    ''' The accordion menu: a scrolling column with one flat button per shown element (Tag = the
    ''' element). Children of a group show only while the group is expanded.
    ''' </summary>
    Public Class AccordionControl
        Inherits Panel
        Implements ISupportInitialize
        Private _initCount As Integer
        Private ReadOnly _tips As New ToolTip()
        Public ReadOnly Property Elements As AccordionControlElementCollection
        ''' <summary>
        ''' In this stub ScrollBarMode, ViewType and AllowItemSelection are only stored. The control
        ''' always scrolls with the standard AutoScroll bar and always lays out as a plain column,
        ''' even for HamburgerMenu. Clicking an item does not leave it highlighted as selected, as
        ''' it can in DevExpress when AllowItemSelection is on.
        ''' </summary>
        Public Property ScrollBarMode As ScrollBarMode
        Public Property ViewType As AccordionControlViewType
        Public Property AllowItemSelection As Boolean

        Public Sub New()
            Elements = New AccordionControlElementCollection(Me, Nothing)
            AutoScroll = True
            BackColor = SystemColors.Window
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initCount = Math.Max(0, _initCount - 1)
            Arrange()
        End Sub

        Friend Sub SetTip(e As AccordionControlElement)
            _tips.SetToolTip(e.Row, If(e.SuperTip Is Nothing, Nothing, e.SuperTip.ToString()))
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            Arrange()
        End Sub

        ''' <summary>Places the buttons of the shown elements one under another.</summary>
        Friend Sub Arrange()
            If _initCount > 0 Then Return
            SuspendLayout()
            Dim width = ClientSize.Width
            For pass = 1 To 2 ' the second pass leaves room for the vertical scroll bar when one is needed
                Dim y = AutoScrollPosition.Y
                For Each e In Elements
                    y = Place(e, True, y, width)
                Next
                If y - AutoScrollPosition.Y <= ClientSize.Height Then Exit For
                width = ClientSize.Width - SystemInformation.VerticalScrollBarWidth - 1
            Next
            ResumeLayout()
        End Sub

        Private Function Place(e As AccordionControlElement, shown As Boolean, y As Integer, width As Integer) As Integer
            shown = shown AndAlso e.Visible
            Dim row = e.Row
            If shown Then
                Dim indent = e.Level * 16
                Dim img = e.ImageOptions.Image
                Dim h = Math.Max(32, If(img Is Nothing, 0, img.Height + 8))
                Dim normal = e.Appearance.Normal
                Dim baseFont = If(normal.Options.UseFont AndAlso normal.Font IsNot Nothing, normal.Font, Font)
                row.Font = If(e.Style = ElementStyle.Group AndAlso Not normal.Options.UseFont, New Font(baseFont, FontStyle.Bold), baseFont)
                If normal.Options.UseForeColor AndAlso Not normal.ForeColor.IsEmpty Then row.ForeColor = normal.ForeColor
                row.SetBounds(indent, y, Math.Max(20, width - indent), h)
                row.Visible = True
                y += h
            Else
                row.Visible = False
            End If
            For Each child In e.Elements
                y = Place(child, shown AndAlso e.Expanded, y, width)
            Next
            Return y
        End Function
    End Class

    ''' <summary>A page of a NavigationFrame or TabPane: a panel shown while it is the selected page.</summary>
    Public Class NavigationPageBase
        Inherits Panel
        Private _caption As String = ""
        Friend Header As Button
        ''' <summary>
        ''' This stub never shows a page's image on its tab header button, which carries only the
        ''' Caption text; DevExpress can show the page image in its header.
        ''' </summary>
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                If Header IsNot Nothing Then Header.Text = _caption
            End Set
        End Property
    End Class

    Public Class NavigationPage
        Inherits NavigationPageBase
    End Class

    Public Class TabNavigationPageProperties
        Public Property ShowMode As ItemShowMode
        Public ReadOnly Property AppearanceCaption As New DevExpress.Utils.AppearanceObject
    End Class

    Public Class TabNavigationPage
        Inherits NavigationPageBase
        ''' <summary>
        ''' This stub stores ItemShowMode but never reads it; DevExpress uses it to choose whether a
        ''' tab header shows the image, the text or both.
        ''' </summary>
        Public Property ItemShowMode As ItemShowMode
        Public ReadOnly Property Properties As New TabNavigationPageProperties
    End Class

    ''' <summary>Pages of a frame or tab pane; an added page becomes a child control of its owner.</summary>
    Public Class NavigationPageCollection
        Inherits Collection(Of NavigationPageBase)
        Private ReadOnly _owner As NavigationFrameBase
        Friend Sub New(owner As NavigationFrameBase)
            _owner = owner
        End Sub
        Public Sub AddRange(pages As NavigationPageBase())
            For Each p In pages
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As NavigationPageBase)
            MyBase.InsertItem(index, item)
            _owner.PageAdded(item)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Dim item = Me(index)
            MyBase.RemoveItem(index)
            _owner.PageRemoved(item)
        End Sub
    End Class

    ''' <summary>Shows one of its pages at a time; setting SelectedPage shows that page.</summary>
    Public MustInherit Class NavigationFrameBase
        Inherits Panel
        Implements ISupportInitialize
        Private _selected As NavigationPageBase
        Public ReadOnly Property Pages As NavigationPageCollection
        Public Event SelectedPageChanged As EventHandler

        Protected Sub New()
            Pages = New NavigationPageCollection(Me)
        End Sub

        Public Property SelectedPage As NavigationPageBase
            Get
                Return _selected
            End Get
            Set(value As NavigationPageBase)
                If value Is _selected Then Return
                _selected = value
                If value IsNot Nothing AndAlso Not Pages.Contains(value) Then Pages.Add(value)
                PerformLayout()
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedPageIndex As Integer
            Get
                Return Pages.IndexOf(_selected)
            End Get
            Set(value As Integer)
                SelectedPage = If(value >= 0 AndAlso value < Pages.Count, Pages(value), Nothing)
            End Set
        End Property

        Friend Overridable Sub PageAdded(page As NavigationPageBase)
            If Not Controls.Contains(page) Then Controls.Add(page)
            If _selected Is Nothing Then _selected = page
            PerformLayout()
        End Sub

        Friend Overridable Sub PageRemoved(page As NavigationPageBase)
            Controls.Remove(page)
            If page Is _selected Then _selected = If(Pages.Count > 0, Pages(0), Nothing)
            PerformLayout()
        End Sub

        ''' <summary>The area the selected page fills.</summary>
        Protected Overridable ReadOnly Property PageArea As Rectangle
            Get
                Return DisplayRectangle
            End Get
        End Property

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim area = PageArea
            For Each p In Pages
                p.Dock = DockStyle.None
                p.Bounds = area
                p.Visible = p Is _selected
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PerformLayout()
        End Sub
    End Class

    Public Class NavigationFrame
        Inherits NavigationFrameBase
    End Class

    ''' <summary>Pages with a row of caption buttons on top; a click on a caption selects its page.</summary>
    Public Class TabPane
        Inherits NavigationFrameBase
        Private Const HeaderHeight As Integer = 32
        ''' <summary>
        ''' This stub never reads AppearanceButton, Appearance, PageProperties or RegularSize. Tab
        ''' buttons are colored only with fixed system colors in OnLayout, whereas DevExpress styles
        ''' its tab headers from these appearance settings.
        ''' </summary>
        Public ReadOnly Property AppearanceButton As New DevExpress.XtraBars.StateAppearances
        Public ReadOnly Shadows Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property PageProperties As New TabNavigationPageProperties
        Public Property RegularSize As Size

        Friend Overrides Sub PageAdded(page As NavigationPageBase)
            If page.Header Is Nothing Then
                page.Header = New Button With {.Text = page.Caption, .FlatStyle = FlatStyle.Flat, .AutoSize = True}
                AddHandler page.Header.Click, Sub(s, e) SelectedPage = page
            End If
            Controls.Add(page.Header)
            MyBase.PageAdded(page)
        End Sub

        Friend Overrides Sub PageRemoved(page As NavigationPageBase)
            Controls.Remove(page.Header)
            MyBase.PageRemoved(page)
        End Sub

        Protected Overrides ReadOnly Property PageArea As Rectangle
            Get
                Dim r = DisplayRectangle
                Return New Rectangle(r.X, r.Y + HeaderHeight, r.Width, Math.Max(0, r.Height - HeaderHeight))
            End Get
        End Property

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim x = 2
            For Each p In Pages
                Dim h = p.Header
                h.SetBounds(x, 2, h.PreferredSize.Width + 8, HeaderHeight - 4)
                h.BackColor = If(p Is SelectedPage, SystemColors.Highlight, SystemColors.Control)
                h.ForeColor = If(p Is SelectedPage, SystemColors.HighlightText, SystemColors.ControlText)
                x += h.Width + 2
            Next
        End Sub
    End Class

End Namespace
