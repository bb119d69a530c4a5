' Stand-in for System.Windows.Forms.DataVisualization: the chart's elements (areas, axes, series, points, legends, titles).
Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Holds the settings that the Chart here reads when it paints. Several are kept but never read
    ''' by that Chart: Series.ChartArea, IsXValueIndexed, XValueType, YValueType and
    ''' LabelBorderWidth, Legend.IsTextAutoFit, Title.DockingOffset, BorderWidth and
    ''' BackImageAlignment, DataPoint.XValue and AxisLabel, and AxisX2 and AxisY2. The real library
    ''' applies each of them.
    ''' </summary>
    Public Enum SeriesChartType
        Point = 0
        Line = 3
        Spline = 4
        Column = 10
    End Enum

    Public Enum GradientStyle
        None
        LeftRight
        TopBottom
    End Enum

    Public Enum ChartValueType
        Auto
        [Double]
        [String]
    End Enum

    Public Enum Docking
        Top
        Right
        Bottom
        Left
    End Enum

    Public Enum ChartColorPalette
        None
        BrightPastel
        Excel
    End Enum

    Public Enum ChartImageAlignmentStyle
        TopLeft
        Top
        TopRight
        Right
        BottomRight
        Bottom
        BottomLeft
        Left
        Center
    End Enum

    ''' <summary>Base of the elements a chart finds by name.</summary>
    Public MustInherit Class ChartNamedElement
        Public Property Name As String = ""
        Friend Owner As Chart
    End Class

    ''' <summary>A chart's list of areas, series, legends or titles, indexed by position or by name.</summary>
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits Collection(Of T)
        Private ReadOnly _chart As Chart

        Friend Sub New(chart As Chart)
            _chart = chart
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As T
            Get
                For Each e In Me
                    If String.Equals(e.Name, name, StringComparison.Ordinal) Then Return e
                Next
                Throw New ArgumentException("No chart element named '" & name & "'.")
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Owner = _chart
            MyBase.InsertItem(index, item)
            _chart.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _chart.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _chart.Invalidate()
        End Sub
    End Class

    Public Class Axis
        Public Property Interval As Double
        Public Property LabelAutoFitMinFontSize As Integer = 6
        Public Property LabelAutoFitMaxFontSize As Integer = 10
        Public Property MaximumAutoSize As Single = 75
        Public Property TitleFont As Font = New Font("Microsoft Sans Serif", 8)

        ''' <summary>The font of the axis labels: 8 pt held within the auto-fit bounds.</summary>
        Friend Function LabelFont() As Font
            ' Always 8 pt held within the auto-fit bounds, which gives 8 pt with the defaults 6
            ' and 10. The real Chart instead shrinks its labels between these bounds until they
            ' fit.
            Return New Font("Microsoft Sans Serif", Math.Min(Math.Max(8, LabelAutoFitMinFontSize), Math.Max(LabelAutoFitMinFontSize, LabelAutoFitMaxFontSize)))
        End Function
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property AxisX2 As New Axis
        Public ReadOnly Property AxisY2 As New Axis
    End Class

    Public Class Legend
        Inherits ChartNamedElement
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property ForeColor As Color = Color.Black
        Public Property IsTextAutoFit As Boolean = True
        Public Property Title As String = ""
        Public Property TitleAlignment As StringAlignment = StringAlignment.Center
        Public Property TitleFont As Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
    End Class

    Public Class Title
        Inherits ChartNamedElement
        Public Property Text As String = ""
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property ForeColor As Color = Color.Black
        Public Property Docking As Docking = Docking.Top
        Public Property DockingOffset As Integer
        Public Property BorderWidth As Integer = 1
        Public Property BackImageAlignment As ChartImageAlignmentStyle
    End Class

    Public Class DataPoint
        Public Property XValue As Double
        Public Property YValues As Double() = {0}
        Public Property AxisLabel As String = ""
        ''' <summary>The text under this point on the X axis.</summary>
        Friend XText As String = ""
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)
        Private ReadOnly _series As Series

        Friend Sub New(series As Series)
            _series = series
        End Sub

        ''' <summary>Appends a point; a text X becomes the point's axis label, a date or number its X value.</summary>
        Public Function AddXY(xValue As Object, ParamArray yValue As Object()) As Integer
            Dim p As New DataPoint
            If TypeOf xValue Is String Then
                p.AxisLabel = CStr(xValue)
                p.XText = p.AxisLabel
            ElseIf TypeOf xValue Is Date Then
                p.XValue = CDate(xValue).ToOADate()
                p.XText = CDate(xValue).ToShortDateString()
            ElseIf xValue IsNot Nothing AndAlso Not IsDBNull(xValue) Then
                p.XValue = CDbl(xValue)
                p.XText = p.XValue.ToString()
            End If
            Dim ys(Math.Max(0, yValue.Length - 1)) As Double
            For i = 0 To yValue.Length - 1
                ys(i) = CDbl(yValue(i))
            Next
            p.YValues = ys
            Add(p)
            Return Count - 1
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As DataPoint)
            MyBase.InsertItem(index, item)
            _series.Changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _series.Changed()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _series.Changed()
        End Sub
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Private ReadOnly _custom As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Sub New()
            Points = New DataPointCollection(Me)
        End Sub

        Public ReadOnly Property Points As DataPointCollection
        Public Property ChartType As SeriesChartType = SeriesChartType.Column
        Public Property ChartArea As String = ""
        Public Property Legend As String = ""
        Public Property LegendText As String = ""
        Public Property Color As Color = Color.Empty
        Public Property BackSecondaryColor As Color = Color.Empty
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderColor As Color = Color.Empty
        Public Property BorderWidth As Integer = 1
        Public Property Font As Font = New Font("Microsoft Sans Serif", 8)
        Public Property IsValueShownAsLabel As Boolean
        Public Property IsXValueIndexed As Boolean
        Public Property LabelBorderWidth As Integer = 1
        Public Property LabelForeColor As Color = Color.Black
        Public Property LabelFormat As String = ""
        Public Property ShadowOffset As Integer
        Public Property XValueType As ChartValueType
        Public Property YValueType As ChartValueType

        ''' <summary>A custom property such as "PointWidth"; unset ones read as "".</summary>
        Default Public Property Item(name As String) As String
            Get
                Dim v As String = Nothing
                Return If(_custom.TryGetValue(name, v), v, "")
            End Get
            Set(value As String)
                _custom(name) = value
                Changed()
            End Set
        End Property

        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub
    End Class

End Namespace
