' Stand-in for Telerik Reporting: measures, styles and style sheets (Telerik.Reporting.Drawing).
Namespace Telerik.Reporting.Drawing

    Public Enum UnitType
        Pixel
        Point
        Inch
        Mm
        Cm
    End Enum

    ''' <summary>A length with its unit; all layout is done in millimetres (InMm).</summary>
    Public Structure Unit
        Private ReadOnly _value As Double
        Private ReadOnly _type As UnitType

        Public Sub New(value As Double, type As UnitType)
            _value = value
            _type = type
        End Sub

        Public ReadOnly Property Value As Double
            Get
                Return _value
            End Get
        End Property

        Public ReadOnly Property Type As UnitType
            Get
                Return _type
            End Get
        End Property

        Private Shared Function MmPer(t As UnitType) As Double
            Select Case t
                Case UnitType.Cm : Return 10
                Case UnitType.Mm : Return 1
                Case UnitType.Inch : Return 25.4
                Case UnitType.Point : Return 25.4 / 72
                Case Else : Return 25.4 / 96
            End Select
        End Function

        Friend ReadOnly Property InMm As Single
            Get
                Return CSng(_value * MmPer(_type))
            End Get
        End Property

        Public Function ChangeType(type As UnitType) As Unit
            Return New Unit(_value * MmPer(_type) / MmPer(type), type)
        End Function

        Public Shared Function Cm(value As Double) As Unit
            Return New Unit(value, UnitType.Cm)
        End Function
        Public Shared Function Mm(value As Double) As Unit
            Return New Unit(value, UnitType.Mm)
        End Function
        Public Shared Function Inch(value As Double) As Unit
            Return New Unit(value, UnitType.Inch)
        End Function
        Public Shared Function Point(value As Double) As Unit
            Return New Unit(value, UnitType.Point)
        End Function
        Public Shared Function Pixel(value As Double) As Unit
            Return New Unit(value, UnitType.Pixel)
        End Function

        Public Shared Operator -(a As Unit, b As Unit) As Unit
            Return New Unit(a._value - b.ChangeType(a._type)._value, a._type)
        End Operator
    End Structure

    Public Structure SizeU
        Public Sub New(width As Unit, height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub
        Public Property Width As Unit
        Public Property Height As Unit
    End Structure

    Public Structure PointU
        Public Sub New(x As Unit, y As Unit)
            Me.X = x
            Me.Y = y
        End Sub
        Public Property X As Unit
        Public Property Y As Unit
    End Structure

    Public Structure MarginsU
        Public Sub New(left As Unit, right As Unit, top As Unit, bottom As Unit)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub
        Public Property Left As Unit
        Public Property Right As Unit
        Public Property Top As Unit
        Public Property Bottom As Unit
    End Structure

    Public Enum HorizontalAlign
        Left
        Center
        Right
    End Enum

    Public Enum VerticalAlign
        Top
        Middle
        Bottom
    End Enum

    Public Enum BorderType
        None
        Solid
        Dashed
        Dotted
        [Double]
    End Enum

    Public Enum LineStyle
        Solid
        Dashed
        Dotted
    End Enum

    Public Enum ImageSizeMode
        AutoSize
        Center
        Normal
        ScaleProportional
        Stretch
    End Enum

    ''' <summary>
    ''' A style keeps only the values that were set, by name ("Font.Size", "BorderStyle.Top" ...),
    ''' so that item, style rules and parent can be merged the way a style sheet cascades.
    ''' </summary>
    Public Class Style
        Friend ReadOnly V As New Dictionary(Of String, Object)(StringComparer.Ordinal)

        Public Sub New()
            Font = New StyleFont(Me)
            BorderStyle = New StyleSides(Of BorderType)(Me, "BorderStyle")
            BorderWidth = New StyleSides(Of Unit)(Me, "BorderWidth")
            BorderColor = New StyleSides(Of Color)(Me, "BorderColor")
            Padding = New StyleSides(Of Unit)(Me, "Padding")
        End Sub

        ''' <summary>
        ''' An unset value gives the fixed default passed in here, whereas in Telerik Reporting a
        ''' style's getter returns what the item inherits from its parent and the matching style
        ''' sheet rules when nothing is set on the style itself.
        ''' </summary>
        Friend Function GetV(Of T)(key As String, dflt As T) As T
            Dim o As Object = Nothing
            Return If(V.TryGetValue(key, o), CType(o, T), dflt)
        End Function

        Public ReadOnly Property Font As StyleFont
        Public ReadOnly Property BorderStyle As StyleSides(Of BorderType)
        Public ReadOnly Property BorderWidth As StyleSides(Of Unit)
        Public ReadOnly Property BorderColor As StyleSides(Of Color)
        Public ReadOnly Property Padding As StyleSides(Of Unit)

        Public Property Color As Color
            Get
                Return GetV("Color", Color.Black)
            End Get
            Set(value As Color)
                V("Color") = value
            End Set
        End Property
        Public Property BackgroundColor As Color
            Get
                Return GetV("BackgroundColor", Color.Empty)
            End Get
            Set(value As Color)
                V("BackgroundColor") = value
            End Set
        End Property
        Public Property TextAlign As HorizontalAlign
            Get
                Return GetV("TextAlign", HorizontalAlign.Left)
            End Get
            Set(value As HorizontalAlign)
                V("TextAlign") = value
            End Set
        End Property
        Public Property VerticalAlign As VerticalAlign
            Get
                Return GetV("VerticalAlign", VerticalAlign.Top)
            End Get
            Set(value As VerticalAlign)
                V("VerticalAlign") = value
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return GetV("Visible", True)
            End Get
            Set(value As Boolean)
                V("Visible") = value
            End Set
        End Property
        Public Property LineWidth As Unit
            Get
                Return GetV("LineWidth", Unit.Point(1))
            End Get
            Set(value As Unit)
                V("LineWidth") = value
            End Set
        End Property
        Public Property LineStyle As LineStyle
            Get
                Return GetV("LineStyle", LineStyle.Solid)
            End Get
            Set(value As LineStyle)
                V("LineStyle") = value
            End Set
        End Property
        Public Property LineColor As Color
            Get
                Return GetV("LineColor", Color.Black)
            End Get
            Set(value As Color)
                V("LineColor") = value
            End Set
        End Property

        ''' <summary>Copies the set values of another style over this one; a side's Default clears the sides set before it.</summary>
        Friend Sub Apply(other As Style)
            For Each kv In other.V
                If kv.Key.EndsWith(".Default") Then
                    Dim p = kv.Key.Substring(0, kv.Key.Length - 7)
                    For Each s In {".Top", ".Bottom", ".Left", ".Right"}
                        V.Remove(p & s)
                    Next
                End If
                V(kv.Key) = kv.Value
            Next
        End Sub
    End Class

    Public Class StyleFont
        Private ReadOnly _s As Style
        Friend Sub New(s As Style)
            _s = s
        End Sub
        Public Property Name As String
            Get
                Return _s.GetV("Font.Name", "Microsoft Sans Serif")
            End Get
            Set(value As String)
                _s.V("Font.Name") = value
            End Set
        End Property
        Public Property Size As Unit
            Get
                Return _s.GetV("Font.Size", Unit.Point(10))
            End Get
            Set(value As Unit)
                _s.V("Font.Size") = value
            End Set
        End Property
        Public Property Bold As Boolean
            Get
                Return _s.GetV("Font.Bold", False)
            End Get
            Set(value As Boolean)
                _s.V("Font.Bold") = value
            End Set
        End Property
        Public Property Italic As Boolean
            Get
                Return _s.GetV("Font.Italic", False)
            End Get
            Set(value As Boolean)
                _s.V("Font.Italic") = value
            End Set
        End Property
        Public Property Underline As Boolean
            Get
                Return _s.GetV("Font.Underline", False)
            End Get
            Set(value As Boolean)
                _s.V("Font.Underline") = value
            End Set
        End Property
        Public Property Strikeout As Boolean
            Get
                Return _s.GetV("Font.Strikeout", False)
            End Get
            Set(value As Boolean)
                _s.V("Font.Strikeout") = value
            End Set
        End Property
    End Class

    ''' <summary>Border style, width, colour or padding per side; a side not set falls back to Default.</summary>
    Public Class StyleSides(Of T)
        Private ReadOnly _s As Style
        Private ReadOnly _p As String
        Friend Sub New(s As Style, prefix As String)
            _s = s
            _p = prefix & "."
        End Sub
        Friend Function Side(name As String) As T
            Dim o As Object = Nothing
            If _s.V.TryGetValue(_p & name, o) OrElse _s.V.TryGetValue(_p & "Default", o) Then Return CType(o, T)
            Select Case _p
                Case "BorderWidth." : Return CType(CObj(Unit.Point(1)), T)
                Case "BorderColor." : Return CType(CObj(Color.Black), T)
            End Select
            Return Nothing
        End Function
        Public Property [Default] As T
            Get
                Return Side("Default")
            End Get
            Set(value As T)
                _s.V(_p & "Default") = value
            End Set
        End Property
        Public Property Top As T
            Get
                Return Side("Top")
            End Get
            Set(value As T)
                _s.V(_p & "Top") = value
            End Set
        End Property
        Public Property Bottom As T
            Get
                Return Side("Bottom")
            End Get
            Set(value As T)
                _s.V(_p & "Bottom") = value
            End Set
        End Property
        Public Property Left As T
            Get
                Return Side("Left")
            End Get
            Set(value As T)
                _s.V(_p & "Left") = value
            End Set
        End Property
        Public Property Right As T
            Get
                Return Side("Right")
            End Get
            Set(value As T)
                _s.V(_p & "Right") = value
            End Set
        End Property
    End Class

    Public Interface ISelector
    End Interface

    ''' <summary>Matches items whose StyleName is the name (and, with a type, items of that type).</summary>
    Public Class StyleSelector
        Implements ISelector
        Friend ReadOnly Type As Type
        Friend ReadOnly Name As String
        Public Sub New(styleName As String)
            Name = styleName
        End Sub
        Public Sub New(type As Type, styleName As String)
            Me.Type = type
            Name = styleName
        End Sub
    End Class

    Public Class TypeSelector
        Implements ISelector
        Friend ReadOnly Type As Type
        Public Sub New(type As Type)
            Me.Type = type
        End Sub
    End Class

    ''' <summary>The last selector matches the item, the ones before it match its ancestors in order.</summary>
    Public Class DescendantSelector
        Implements ISelector
        Public ReadOnly Property Selectors As New SelectorCollection
    End Class

    Public Class SelectorCollection
        Inherits List(Of ISelector)
    End Class

    Public Class StyleRule
        Public ReadOnly Property Selectors As New SelectorCollection
        Public ReadOnly Property Style As New Style
    End Class

    Public Class StyleSheet
        Inherits List(Of StyleRule)
    End Class

    Public Class PageSettings
        Public Property Margins As New MarginsU(Unit.Inch(1), Unit.Inch(1), Unit.Inch(1), Unit.Inch(1))
        Public Property Landscape As Boolean
        Public Property PaperKind As Printing.PaperKind = Printing.PaperKind.Letter
        Public Property ContinuousPaper As Boolean
        Private _paper As SizeU?
        ''' <summary>The custom size when set, else the size of PaperKind (both portrait).</summary>
        Public Property PaperSize As SizeU
            Get
                If _paper.HasValue AndAlso PaperKind = Printing.PaperKind.Custom Then Return _paper.Value
                Select Case PaperKind
                    Case Printing.PaperKind.A4 : Return New SizeU(Unit.Mm(210), Unit.Mm(297))
                    Case Printing.PaperKind.A5 : Return New SizeU(Unit.Mm(148), Unit.Mm(210))
                    Case Else
                        ' A PaperKind other than A4, A5 or Custom, such as Legal, gives the size
                        ' set earlier, or else Letter's 8.5 by 11 inches. Telerik Reporting
                        ' instead reports the standard size of the chosen kind.
                        Return If(_paper, New SizeU(Unit.Inch(8.5), Unit.Inch(11)))
                End Select
            End Get
            Set(value As SizeU)
                _paper = value
            End Set
        End Property
    End Class

End Namespace

Namespace Telerik.Reporting.Drawing.Shapes

    Public Enum LineDirection
        NS
        EW
    End Enum

    Public Class LineShape
        Public Sub New(direction As LineDirection)
            Me.Direction = direction
        End Sub
        Public ReadOnly Property Direction As LineDirection
    End Class

End Namespace
