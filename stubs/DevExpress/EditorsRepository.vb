' Stand-in for DevExpress WinForms (editor settings: XtraEditors.Controls and XtraEditors.Repository), built on plain WinForms.
Imports System.Collections.ObjectModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Ellipsis = 0
        Search = 12
        Clear = 13
        Combo = 14
        Glyph = 18
    End Enum

    Public Enum TextEditStyles
        Standard = 0
        DisableTextEditor = 1
        HideTextEditor = 2
    End Enum

    ''' <summary>
    ''' This enum holds fewer members than the DevExpress one, which also has values such as Flat
    ''' and Style3D.
    ''' </summary>
    Public Enum BorderStyles
        [Default] = 0
        NoBorder = 1
        Simple = 2
        HotFlat = 4
        UltraFlat = 5
    End Enum

    Public Enum PictureSizeMode
        Clip = 0
        Stretch = 1
        Zoom = 2
    End Enum

    ''' <summary>
    ''' Only Auto exists here; the DevExpress enum also has Always and Never.
    ''' </summary>
    Public Enum CameraMenuItemVisibility
        Auto = 0
    End Enum

    Public Enum PaintStyles
        [Default] = 0
        Light = 1
    End Enum

    ''' <summary>A button shown at the right of a ButtonEdit (or in a grid cell).</summary>
    Public Class EditorButton
        Private _caption As String = ""
        Private _kind As ButtonPredefines
        Private _width As Integer = -1
        Friend Collection As EditorButtonCollection
        Public ReadOnly Property Appearance As New AppearanceObject

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            _kind = kind
            AddHandler Appearance.Changed, Sub() Changed()
        End Sub

        Public Property Kind As ButtonPredefines
            Get
                Return _kind
            End Get
            Set(value As ButtonPredefines)
                _kind = value : Changed()
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : Changed()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value : Changed()
            End Set
        End Property

        ''' <summary>What the button shows: its caption, or a sign for its kind.</summary>
        Public Function DisplayText() As String
            If _caption <> "" Then Return _caption
            Select Case _kind
                Case ButtonPredefines.Combo : Return "▼"
                Case ButtonPredefines.Clear : Return "✕"
                Case ButtonPredefines.Search, ButtonPredefines.Glyph : Return ""
                Case Else : Return "..."
            End Select
        End Function

        ''' <summary>The image the button shows: a drawn magnifier for a search button.</summary>
        Public Function DisplayImage() As Image
            If _kind <> ButtonPredefines.Search Then Return Nothing
            Dim bmp As New Bitmap(14, 14)
            Using g = Graphics.FromImage(bmp), p As New Pen(Color.DimGray, 2)
                g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                g.DrawEllipse(p, 1, 1, 8, 8)
                g.DrawLine(p, 8, 8, 13, 13)
            End Using
            Return bmp
        End Function

        Private Sub Changed()
            If Collection IsNot Nothing Then Collection.OnChanged()
        End Sub
    End Class

    ''' <summary>
    ''' The buttons of an editor. A new editor holds one default button; the first Add/AddRange
    ''' (as a designer writes it) replaces that default.
    ''' </summary>
    Public Class EditorButtonCollection
        Inherits Collection(Of EditorButton)
        Friend OnlyDefault As Boolean
        Public Event CollectionChanged As EventHandler

        Public Overloads Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            If OnlyDefault Then
                OnlyDefault = False
                MyBase.ClearItems()
                index = 0
            End If
            item.Collection = Me
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            OnlyDefault = False
            MyBase.ClearItems()
            OnChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As EditorButton)
            item.Collection = Me
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub

        Friend Sub OnChanged()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As EditorButton
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    ''' <summary>The items of a combo box; the owning ComboBoxEdit mirrors every change.</summary>
    Public Class ComboBoxItemCollection
        Inherits Collection(Of Object)
        Public Event CollectionChanged As EventHandler

        Public Overloads Sub AddRange(items As Object())
            For Each i In items
                MyBase.Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>
    ''' Settings of an editor. An editor (BaseEdit) owns one and re-applies it whenever a setting
    ''' changes; a grid column may use one as its cell editor.
    ''' </summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Private _readOnly As Boolean
        Private _borderStyle As BorderStyles
        Friend OwnerEdit As BaseEdit
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public Property AutoHeight As Boolean = True
        Public Event PropertiesChanged As EventHandler

        Public Sub New()
            AddHandler Appearance.Changed, Sub() OnPropertiesChanged()
        End Sub

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value : OnPropertiesChanged()
            End Set
        End Property

        Public Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value : OnPropertiesChanged()
            End Set
        End Property

        Protected Sub OnPropertiesChanged()
            RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
            If OwnerEdit IsNot Nothing Then OwnerEdit.ApplyProperties()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            OnPropertiesChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _maxLength As Integer
        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value : OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private _style As TextEditStyles
        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Public Sub New()
            Buttons.Add(New EditorButton())
            Buttons.OnlyDefault = True
            AddHandler Buttons.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub

        Public Property TextEditStyle As TextEditStyles
            Get
                Return _style
            End Get
            Set(value As TextEditStyles)
                _style = value : OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>Raises ButtonPressed then ButtonClick for a pressed button (editor or grid cell).</summary>
        Public Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonPressed(sender, e)
            RaiseEvent ButtonClick(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property Items As New ComboBoxItemCollection
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject

        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub
    End Class

    Public Class RepositoryItemSearchControl
        Inherits RepositoryItemButtonEdit
        Public Property AutoComplete As Boolean
    End Class

    ''' <summary>The magnifier button of a SearchControl.</summary>
    Public Class SearchButton
        Inherits EditorButton
        Public Sub New()
            MyBase.New(ButtonPredefines.Search)
        End Sub
    End Class

    ''' <summary>The clear button of a SearchControl: pressing it empties the text.</summary>
    Public Class ClearButton
        Inherits EditorButton
        Public Sub New()
            MyBase.New(ButtonPredefines.Clear)
        End Sub
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = "Check"
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItem
        Private _on As String = "On"
        Private _off As String = "Off"
        Public Property OnText As String
            Get
                Return _on
            End Get
            Set(value As String)
                _on = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property OffText As String
            Get
                Return _off
            End Get
            Set(value As String)
                _off = value : OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private _sizeMode As PictureSizeMode
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As PictureSizeMode)
                _sizeMode = value : OnPropertiesChanged()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' This class adds no settings of its own in this stub, unlike DevExpress, where a progress bar
    ''' item carries Minimum, Maximum and display options.
    ''' </summary>
    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
    End Class

    ''' <summary>Repository items registered with a grid.</summary>
    Public Class RepositoryItemCollection
        Inherits Collection(Of RepositoryItem)
        Public Overloads Sub AddRange(items As RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

End Namespace
