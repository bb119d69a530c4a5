' Stand-in for DevExpress WinForms (DevExpress.Utils and small neighbours), built on plain WinForms.
Imports System.Drawing.Drawing2D

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum FormatType
        None = 0
        Custom = 3
    End Enum

    Public Enum ToolTipIconType
        None = 0
        Hand = 5
        Information = 6
    End Enum

    ''' <summary>Which stored appearance values are in force.</summary>
    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Friend Owner As AppearanceObject
        Private _h As HorzAlignment
        Public Property HAlignment As HorzAlignment
            Get
                Return _h
            End Get
            Set(value As HorzAlignment)
                _h = value
                If Owner IsNot Nothing Then Owner.OnChanged()
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Font and colours of a control or of a part of it. A value set is kept; when an owner
    ''' control is given, Font, ForeColor and BackColor are applied to it as they are set.
    ''' </summary>
    Public Class AppearanceObject
        Private _font As Font
        Private _fore As Color = Color.Empty
        Private _back As Color = Color.Empty
        Private ReadOnly _owner As Control
        Public Event Changed As EventHandler
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Property BorderColor As Color = Color.Empty
        ''' <summary>
        ''' BorderColor, BackColor2, GradientMode and FontStyleDelta are only stored in this stub
        ''' and no owner control receives them. DevExpress paints with them.
        ''' </summary>
        Public Property BackColor2 As Color = Color.Empty
        Public Property GradientMode As LinearGradientMode
        Public Property FontStyleDelta As FontStyle

        Public Sub New()
            TextOptions.Owner = Me
        End Sub

        Public Sub New(owner As Control)
            Me.New()
            _owner = owner
        End Sub

        ''' <summary>
        ''' Setting Font, ForeColor or BackColor here leaves Options (UseFont and the rest) as they
        ''' were. DevExpress turns the matching Use flag on when a value is assigned.
        ''' </summary>
        Public Property Font As Font
            Get
                If _font Is Nothing AndAlso _owner IsNot Nothing Then Return _owner.Font
                Return _font
            End Get
            Set(value As Font)
                _font = value
                If _owner IsNot Nothing AndAlso value IsNot Nothing Then _owner.Font = value
                OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value
                If _owner IsNot Nothing AndAlso Not value.IsEmpty Then _owner.ForeColor = value
                OnChanged()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value
                If _owner IsNot Nothing AndAlso Not value.IsEmpty Then
                    Try
                        _owner.BackColor = value
                    Catch ex As ArgumentException
                        ' the control takes no transparent background: keep the value only
                    End Try
                End If
                OnChanged()
            End Set
        End Property

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Image of a button, caption or element; Changed fires when the image is set.</summary>
    Public Class ImageOptions
        Private _image As Image
        Public Event Changed As EventHandler
        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property LargeImage As Image
        Public Property ImageToTextAlignment As DevExpress.XtraEditors.ImageAlignToText
        Public Property Location As DevExpress.XtraEditors.ImageLocation
    End Class

    Public Class ToolTipItem
        Public Property Text As String = ""
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItem)
        ''' <summary>The items' texts, one a line (what a plain tooltip shows).</summary>
        Public Overrides Function ToString() As String
            Return String.Join(Environment.NewLine, Items.Select(Function(i) i.Text))
        End Function
    End Class

    Public Class ToolTipController
        Inherits Component
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
    End Class

    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        ''' <summary>Text of a value under FormatString ("{0:N2}" or "N2").</summary>
        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatType = FormatType.None OrElse String.IsNullOrEmpty(FormatString) Then Return value.ToString()
            If FormatString.Contains("{") Then Return String.Format(FormatString, value)
            Dim f = TryCast(value, IFormattable)
            Return If(f Is Nothing, value.ToString(), f.ToString(FormatString, Nothing))
        End Function
    End Class

    Public Class ImageCollectionStreamer
    End Class

    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property Images As New ImageCollectionImages
        ''' <summary>
        ''' Assigning ImageStream adds no images in this stub. In DevExpress the stream fills Images
        ''' with the pictures it holds.
        ''' </summary>
        Public Property ImageStream As ImageCollectionStreamer
        Public Property TransparentColor As Color
        Public Property ImageSize As Size = New Size(16, 16)
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ImageCollectionImages
        Inherits List(Of Image)
        Private ReadOnly _keys As New Dictionary(Of Integer, String)
        ''' <summary>
        ''' Key names are kept but nothing reads them, so an image can't be found by its name here.
        ''' DevExpress's image collection can be indexed by key name.
        ''' </summary>
        Public Sub SetKeyName(index As Integer, name As String)
            _keys(index) = name
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Layout

    Public Enum TablePanelEntityStyle
        Absolute = 0
        Relative = 1
    End Enum

    Public Class TablePanelColumn
        Public Property Style As TablePanelEntityStyle
        Public Property Width As Single
        Public Sub New(style As TablePanelEntityStyle, width As Single)
            Me.Style = style : Me.Width = width
        End Sub
    End Class

    Public Class TablePanelRow
        Public Property Style As TablePanelEntityStyle
        Public Property Height As Single
        Public Sub New(style As TablePanelEntityStyle, height As Single)
            Me.Style = style : Me.Height = height
        End Sub
    End Class

    ''' <summary>A grid of cells over TableLayoutPanel: Relative sizes become percentages.</summary>
    Public Class TablePanel
        Inherits TableLayoutPanel
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
        Public ReadOnly Shadows Property Columns As TablePanelColumnCollection
        Public ReadOnly Shadows Property Rows As TablePanelRowCollection

        Public Sub New()
            Appearance = New DevExpress.Utils.AppearanceObject(Me)
            Columns = New TablePanelColumnCollection(Me)
            Rows = New TablePanelRowCollection(Me)
        End Sub

        Friend Shared Function ToSizeType(s As TablePanelEntityStyle) As SizeType
            Return If(s = TablePanelEntityStyle.Relative, SizeType.Percent, SizeType.Absolute)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TablePanelColumnCollection
        Inherits List(Of TablePanelColumn)
        Private ReadOnly _panel As TablePanel
        Friend Sub New(panel As TablePanel)
            _panel = panel
        End Sub
        Public Overloads Sub AddRange(cols As TablePanelColumn())
            For Each c In cols
                Add(c)
                _panel.ColumnStyles.Add(New ColumnStyle(TablePanel.ToSizeType(c.Style), c.Width))
            Next
            _panel.ColumnCount = Count
        End Sub
    End Class

    Public Class TablePanelRowCollection
        Inherits List(Of TablePanelRow)
        Private ReadOnly _panel As TablePanel
        Friend Sub New(panel As TablePanel)
            _panel = panel
        End Sub
        Public Overloads Sub AddRange(rows As TablePanelRow())
            For Each r In rows
                Add(r)
                _panel.RowStyles.Add(New RowStyle(TablePanel.ToSizeType(r.Style), r.Height))
            Next
            _panel.RowCount = Count
        End Sub
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel
        Public Property SkinName As String = ""
        ''' <summary>
        ''' SetSkinStyle only records the name here. DevExpress also repaints every control that
        ''' uses the default look and feel in the new skin.
        ''' </summary>
        Public Sub SetSkinStyle(skinName As String)
            Me.SkinName = skinName
        End Sub
    End Class

    Public Class DXSkinColors
        Public Class ForeColors
            ''' <summary>
            ''' These colours are fixed here, whereas DevExpress returns colours that follow the
            ''' active skin.
            ''' </summary>
            Public Shared ReadOnly Property Information As Color = Color.RoyalBlue
            Public Shared ReadOnly Property Critical As Color = Color.Red
        End Class
    End Class

End Namespace

Namespace DevExpress.Skins
    Public Class SkinManager
        Public Shared Property FormSkinsEnabled As Boolean
        ''' <summary>
        ''' Only the flag changes in this stub, so forms keep their standard WinForms frame.
        ''' DevExpress then draws form borders and title bars in the current skin.
        ''' </summary>
        Public Shared Sub EnableFormSkins()
            FormSkinsEnabled = True
        End Sub
    End Class
End Namespace

Namespace DevExpress.UserSkins
    Public Class BonusSkins
        Public Shared Property Registered As Boolean
        ''' <summary>
        ''' Register only sets the flag here. DevExpress adds the bonus skins so that SetSkinStyle
        ''' can select them.
        ''' </summary>
        Public Shared Sub Register()
            Registered = True
        End Sub
    End Class
End Namespace

Namespace DevExpress.Data
    Public Enum UnboundColumnType
        Bound = 0
        [Integer] = 1
        [String] = 4
    End Enum
End Namespace
