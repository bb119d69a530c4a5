' Stand-in for DevExpress WinForms (DevExpress.XtraTab, DevExpress.XtraTabbedMdi), built on plain WinForms.

Namespace DevExpress.XtraTab

    Public Class PageAppearance
        Public ReadOnly Property Header As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property HeaderActive As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property PageClient As New DevExpress.Utils.AppearanceObject
    End Class

    ''' <summary>A tab page; a page with PageEnabled False can't be selected by the user.</summary>
    Public Class XtraTabPage
        Inherits TabPage
        Private _enabled As Boolean = True
        Public Shadows ReadOnly Property Appearance As New PageAppearance
        Public ReadOnly Property ImageOptions As New DevExpress.Utils.ImageOptions

        Public Property PageEnabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Enabled = value
            End Set
        End Property

        ''' <summary>
        ''' PageVisible is only stored in this stub, so a page set to False keeps its tab.
        ''' DevExpress hides the tab of such a page.
        ''' </summary>
        Public Property PageVisible As Boolean = True
    End Class

    ''' <summary>Tab control over TabControl: SelectedTabPage shows that page.</summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Private _pending As TabPage
        Public Shadows ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
        ''' <summary>
        ''' The appearances in PageAppearance, like Appearance above, are created with no owner
        ''' control. Their fonts and colours are kept but never drawn on the tabs or pages, whereas
        ''' DevExpress paints headers and the page client area with them.
        ''' </summary>
        Public ReadOnly Property AppearancePage As New PageAppearance
        ''' <summary>
        ''' In this stub the event is a plain EventHandler raised with EventArgs.Empty. DevExpress
        ''' raises it with TabPageChangedEventArgs, which carry the previous page and the new one.
        ''' </summary>
        Public Event SelectedPageChanged As EventHandler

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value IsNot Nothing AndAlso Not TabPages.Contains(value) Then
                    _pending = value
                Else
                    SelectedTab = value
                End If
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If e.Control Is _pending Then
                _pending = Nothing
                SelectedTab = CType(e.Control, TabPage)
            End If
        End Sub

        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            Dim p = TryCast(e.TabPage, XtraTabPage)
            If p IsNot Nothing AndAlso Not p.PageEnabled AndAlso e.Action = TabControlAction.Selecting Then e.Cancel = True
            MyBase.OnSelecting(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTabbedMdi

    ''' <summary>
    ''' Makes MdiParent an MDI container and shows its MDI children maximized, with a row of tabs
    ''' (one per open child) above them; a click on a tab activates that child.
    ''' </summary>
    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize
        Private _parent As Form
        Private ReadOnly _tabs As New TabControl With {.Dock = DockStyle.Top, .Height = 26, .Visible = False}
        Private ReadOnly _watched As New HashSet(Of Form)
        Private _syncing As Boolean

        Public Sub New()
            AddHandler _tabs.SelectedIndexChanged, AddressOf TabSelected
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property MdiParent As Form
            Get
                Return _parent
            End Get
            Set(value As Form)
                If _parent IsNot Nothing Then
                    RemoveHandler _parent.MdiChildActivate, AddressOf Sync
                    _parent.Controls.Remove(_tabs)
                End If
                _parent = value
                If value IsNot Nothing Then
                    value.IsMdiContainer = True
                    value.Controls.Add(_tabs)
                    AddHandler value.MdiChildActivate, AddressOf Sync
                End If
            End Set
        End Property

        ''' <summary>The tab of each open child, in the order they were opened.</summary>
        Private Sub Sync(sender As Object, e As EventArgs)
            If _syncing OrElse _parent Is Nothing Then Return
            _syncing = True
            Try
                For Each page As TabPage In _tabs.TabPages.Cast(Of TabPage).ToList()
                    Dim f = CType(page.Tag, Form)
                    If f.IsDisposed OrElse Not f.Visible OrElse f.MdiParent IsNot _parent Then
                        _tabs.TabPages.Remove(page)
                        If f.IsDisposed Then _watched.Remove(f)
                    Else
                        page.Text = f.Text
                    End If
                Next
                For Each f In _parent.MdiChildren
                    If f.Visible AndAlso Not _tabs.TabPages.Cast(Of TabPage).Any(Function(p) p.Tag Is f) Then
                        _tabs.TabPages.Add(New TabPage(f.Text) With {.Tag = f})
                        If _watched.Add(f) Then
                            AddHandler f.FormClosed, AddressOf Sync
                            AddHandler f.VisibleChanged, AddressOf Sync
                            AddHandler f.Activated, AddressOf Sync
                        End If
                    End If
                Next
                Dim active = _parent.ActiveMdiChild
                For Each page As TabPage In _tabs.TabPages
                    If page.Tag Is active Then _tabs.SelectedTab = page
                Next
                _tabs.Visible = _tabs.TabPages.Count > 0
                If _parent.IsHandleCreated Then _parent.BeginInvoke(New MethodInvoker(AddressOf RefitActive))
            Finally
                _syncing = False
            End Try
        End Sub

        ''' <summary>
        ''' Mono leaves a child that is maximized while another one is active at its old size: it is
        ''' restored and maximized again once the activation is over.
        ''' </summary>
        Private Sub RefitActive()
            Dim f = _parent?.ActiveMdiChild
            Dim client = _parent?.Controls.OfType(Of MdiClient)().FirstOrDefault()
            If f Is Nothing OrElse client Is Nothing OrElse f.WindowState <> FormWindowState.Maximized OrElse f.Width >= client.ClientSize.Width Then Return
            _syncing = True
            f.WindowState = FormWindowState.Normal
            f.Activate()
            f.WindowState = FormWindowState.Maximized
            _syncing = False
        End Sub

        Private Sub TabSelected(sender As Object, e As EventArgs)
            If _syncing OrElse _tabs.SelectedTab Is Nothing Then Return
            Dim f = CType(_tabs.SelectedTab.Tag, Form)
            If Not f.IsDisposed Then
                f.WindowState = FormWindowState.Maximized
                f.Activate()
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
