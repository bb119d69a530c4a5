' Stand-in for DevExpress WinForms (DevExpress.XtraBars), built on plain WinForms.
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraBars

    ''' <summary>Appearances of an item or element in its states (stored values).</summary>
    Public Class StateAppearances
        ''' <summary>
        ''' Only popup menus show anything here. ShowPopup builds a ContextMenuStrip entry from each
        ''' visible item's caption, image and Enabled flag, so item appearances and borders are
        ''' stored but never drawn, and bars and dock controls stay empty. DevExpress renders all of
        ''' these.
        ''' </summary>
        Public ReadOnly Property Normal As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Hovered As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Pressed As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Disabled As New DevExpress.Utils.AppearanceObject
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As Object
        Public Sub New(item As BarItem, link As Object)
            Me.Item = item : Me.Link = link
        End Sub
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    ''' <summary>A command shown in menus; ItemClick is raised when the user picks it.</summary>
    Public Class BarItem
        Inherits Component
        Public Property Caption As String = ""
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property Manager As BarManager
        Public Property Border As DevExpress.XtraEditors.Controls.BorderStyles
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions
        Public ReadOnly Property ItemAppearance As New StateAppearances
        Public ReadOnly Property ItemInMenuAppearance As New StateAppearances
        Public Event ItemClick As ItemClickEventHandler

        Friend Sub OnItemClick(link As Object)
            If Enabled Then RaiseEvent ItemClick(If(CObj(Manager), Me), New ItemClickEventArgs(Me, link))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    ''' <summary>
    ''' In a popup this is a plain entry with its caption, and it raises only ItemClick. It lists no
    ''' skins, unlike the DevExpress gallery item, which shows the available skins for the user to
    ''' pick.
    ''' </summary>
    Public Class SkinRibbonGalleryBarItem
        Inherits BarItem
        Public Property ShowItemShortcut As DevExpress.Utils.DefaultBoolean
    End Class

    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item : Me.BeginGroup = beginGroup
        End Sub
    End Class

    Public Class LinksInfo
        Inherits Collection(Of LinkPersistInfo)
        Public Sub AddRange(links As LinkPersistInfo())
            For Each l In links
                Add(l)
            Next
        End Sub
    End Class

    Public Class BarItems
        Inherits Collection(Of BarItem)
        Private ReadOnly _manager As BarManager
        Friend Sub New(manager As BarManager)
            _manager = manager
        End Sub
        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            MyBase.InsertItem(index, item)
            If _manager IsNot Nothing AndAlso item IsNot Nothing Then item.Manager = _manager
        End Sub
    End Class

    ''' <summary>Owner of bar items and popup menus of a form.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property Items As BarItems
        Public ReadOnly Property DockControls As New Collection(Of BarDockControl)
        Public Property Form As Control
        Public Property MaxItemId As Integer
        Public Property DockWindowTabFont As Font

        Public Sub New()
            Items = New BarItems(Me)
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A docking strip of a form's bars (no bars are docked here: it stays empty).</summary>
    Public Class BarDockControl
        Inherits Panel
        Public Property Manager As BarManager
    End Class

    ''' <summary>
    ''' A context menu of bar items: ShowPopup raises Popup (so handlers can enable items), then
    ''' shows one menu entry per link at the given screen point; picking one raises its ItemClick.
    ''' </summary>
    Public Class PopupMenuBase
        Inherits Component
        Implements ISupportInitialize
        Protected ReadOnly Menu As New ContextMenuStrip
        Public ReadOnly Property LinksPersistInfo As New LinksInfo
        Public Property Manager As BarManager
        Public Property Name As String = ""
        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler

        Public Sub New()
            AddHandler Menu.Closed, Sub(s, e) RaiseEvent CloseUp(Me, EventArgs.Empty)
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub ShowPopup(p As Point)
            RaiseEvent Popup(Me, EventArgs.Empty)
            Menu.Items.Clear()
            For Each link In LinksPersistInfo
                Dim item = link.Item
                If item Is Nothing OrElse Not item.Visible Then Continue For
                If link.BeginGroup AndAlso Menu.Items.Count > 0 Then Menu.Items.Add(New ToolStripSeparator())
                Dim entry As New ToolStripMenuItem(item.Caption, item.ImageOptions.Image) With {.Enabled = item.Enabled, .Tag = item}
                AddHandler entry.Click, Sub(s, e) item.OnItemClick(link)
                Menu.Items.Add(entry)
            Next
            Menu.Show(p)
        End Sub

        Public Sub HidePopup()
            Menu.Close()
        End Sub

        Public ReadOnly Property Visible As Boolean
            Get
                Return Menu.Visible
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PopupMenu
        Inherits PopupMenuBase
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace
