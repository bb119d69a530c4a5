' Stand-in for DevExpress WinForms (DevExpress.XtraBars.Ribbon, .FluentDesignSystem, .Helpers), built on plain WinForms.
Imports System.Collections.ObjectModel
Imports DevExpress.XtraBars

Namespace DevExpress.XtraBars.Ribbon

    Public Enum RibbonControlStyle
        [Default] = 0
        Office2007 = 1
        Office2010 = 2
        Office2013 = 3
        MacOffice = 4
        TabletOffice = 5
        OfficeUniversal = 6
        Office2019 = 7
        Office2019Compact = 8
    End Enum

    Public Enum RadialMenuItemAutoSize
        [Default] = 0
        None = 1
        Spring = 2
    End Enum

    Public Class RibbonPageGroup
        Inherits Component
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
    End Class

    Public Class RibbonPageGroupCollection
        Inherits Collection(Of RibbonPageGroup)
        Public Sub AddRange(groups As RibbonPageGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    Public Class RibbonPage
        Inherits Component
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Groups As New RibbonPageGroupCollection
    End Class

    Public Class RibbonQuickToolbarItemLinks
        Inherits Collection(Of BarItem)
    End Class

    Public Class RibbonQuickAccessToolbar
        Public Property ShowCustomizeItem As Boolean = True
    End Class

    ''' <summary>The band across the top of a ribbon form (it holds no commands this program uses).</summary>
    Public Class RibbonControl
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property Items As New BarItems(Nothing)
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem
        Public ReadOnly Property SearchEditItem As New BarButtonItem
        Public ReadOnly Property QuickToolbarItemLinks As New RibbonQuickToolbarItemLinks
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' RibbonStyle and the Show flags below are only kept as values in this stub, so the band
        ''' looks the same whatever they hold. DevExpress changes the ribbon's layout and buttons by
        ''' them.
        ''' </summary>
        Public Property RibbonStyle As RibbonControlStyle
        Public Property ShowApplicationButton As DevExpress.Utils.DefaultBoolean
        Public Property ShowDisplayOptionsMenuButton As DevExpress.Utils.DefaultBoolean
        Public Property ShowItemCaptionsInCaptionBar As Boolean
        Public Property ShowItemCaptionsInPageHeader As Boolean
        Public Property ShowItemCaptionsInQAT As Boolean
        Public Property ShowQatLocationSelector As Boolean = True
        Public Property ShowToolbarCustomizeItem As Boolean = True

        ''' <summary>
        ''' This stub's ribbon is a plain coloured band, 32 pixels high and docked on top, that
        ''' paints only its form's caption. It has no Pages collection, unlike DevExpress's
        ''' RibbonControl, which lays out page tabs, groups and item links.
        ''' </summary>
        Public Sub New()
            Dock = DockStyle.Top
            Height = 32
            BackColor = Color.SteelBlue
            ForeColor = Color.White
            DoubleBuffered = True
        End Sub

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing Then AddHandler Parent.TextChanged, Sub() Invalidate()
        End Sub

        ''' <summary>The band shows its form's caption, as a ribbon form's title bar does.</summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, FindForm()?.Text, Font, ClientRectangle, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub

        ''' <summary>
        ''' Both init calls do nothing in this stub, so nothing is deferred between them. DevExpress
        ''' controls hold back layout from BeginInit until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A form with a ribbon band on top.</summary>
    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm
        Private _autoSize As Boolean
        Public Property Ribbon As RibbonControl
        Public Property AllowFormGlass As DevExpress.Utils.DefaultBoolean

        ''' <summary>
        ''' Kept as a value only (Shadows: the form's own layout does not see it), since Mono lays out
        ''' no MDI area in an auto-sized form; a maximized ribbon form shows the same either way.
        ''' </summary>
        Public Shadows Property AutoSize As Boolean
            Get
                Return _autoSize
            End Get
            Set(value As Boolean)
                _autoSize = value
            End Set
        End Property
    End Class

    Public Class ApplicationMenu
        Inherits PopupMenuBase
        Public Property ShowRightPane As Boolean
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class RadialMenuMouseLeaveEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub RadialMenuMouseLeaveEventHandler(sender As Object, e As RadialMenuMouseLeaveEventArgs)

    ''' <summary>A round menu in the real suite; here a context menu of the same links.</summary>
    Public Class RadialMenu
        Inherits PopupMenuBase
        Public Property ArcSelectedThickness As Integer
        Public Property AutoExpand As Boolean
        Public Property Glyph As Image
        Public Property ItemAutoSize As RadialMenuItemAutoSize
        Public Event MouseLeave As RadialMenuMouseLeaveEventHandler

        Public Sub New()
            AddHandler Menu.MouseLeave, Sub(s, e) RaiseEvent MouseLeave(Me, New RadialMenuMouseLeaveEventArgs())
        End Sub
        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.FluentDesignSystem

    Public Class FluentFormDefaultManager
        Inherits BarManager
        Public Property DockingEnabled As Boolean = True
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    ''' <summary>The client area of a fluent form, right of its navigation control.</summary>
    Public Class FluentDesignFormContainer
        Inherits Panel
    End Class

    ''' <summary>The title band of a fluent form.</summary>
    Public Class FluentDesignFormControl
        Inherits Panel
        Implements ISupportInitialize
        Public Property FluentDesignForm As Form
        Public Property Manager As FluentFormDefaultManager
        Public Sub New()
            Dock = DockStyle.Top
            Height = 26
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class FluentDesignForm
        Inherits DevExpress.XtraEditors.XtraForm
        Public Property ControlContainer As FluentDesignFormContainer
        Public Property FluentDesignFormControl As FluentDesignFormControl
        Public Property NavigationControl As Control
    End Class

End Namespace

Namespace DevExpress.XtraBars.Helpers

    Public Class SkinHelper
        ''' <summary>Fills a skin gallery; there is one look here, so the item keeps its caption.</summary>
        Public Shared Sub InitSkinGallery(item As SkinRibbonGalleryBarItem, useDefaultCustomSkins As Boolean)
        End Sub
    End Class

End Namespace
