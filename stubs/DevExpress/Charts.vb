' Stand-in for DevExpress WinForms (DevExpress.XtraCharts), drawn plainly with System.Drawing.
Imports System.Collections.ObjectModel
Imports System.Drawing.Drawing2D
Imports System.Text.RegularExpressions
Imports DevExpress.Utils

Namespace DevExpress.XtraCharts

    Public Enum ViewType
        Bar = 0
        Line = 1
    End Enum

    Public Enum FillMode
        [Empty] = 0
        Solid = 1
        Gradient = 2
        Hatch = 3
    End Enum

    Public Enum RectangleGradientMode
        TopToBottom = 0
        BottomToTop = 1
        LeftToRight = 2
        RightToLeft = 3
    End Enum

    ''' <summary>Turns a pattern such as "{V:#,##0.00}" or "{A}: {V}" into text.</summary>
    Friend Module ChartText
        Public Function Apply(pattern As String, argument As String, value As Double, series As String) As String
            If String.IsNullOrEmpty(pattern) Then Return value.ToString("#,##0.##")
            Return Regex.Replace(pattern, "\{([AVS])(?::([^}]*))?\}",
                Function(m)
                    Select Case m.Groups(1).Value
                        Case "A" : Return argument
                        Case "S" : Return series
                        Case Else : Return If(m.Groups(2).Success, value.ToString(m.Groups(2).Value), value.ToString())
                    End Select
                End Function)
        End Function
    End Module

    Public Class AxisTitle
        Public Property Text As String = ""
        Public Property Visibility As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class AxisLabel
        Public Property Font As Font
        Public Property Angle As Integer
        Public Property TextPattern As String = ""
    End Class

    Public Class GridLines
        Public Property Visible As Boolean
    End Class

    Public Class WholeAxisRange
        Public Property AlwaysShowZeroLevel As Boolean = True
    End Class

    Public Class AxisBase
        Public Property VisibleInPanesSerializable As String = ""
        Public ReadOnly Property Title As New AxisTitle
        Public ReadOnly Property Label As New AxisLabel
        Public ReadOnly Property GridLines As New GridLines
        Public ReadOnly Property WholeRange As New WholeAxisRange
    End Class

    Public Class AxisX
        Inherits AxisBase
    End Class

    Public Class AxisY
        Inherits AxisBase
        Public Sub New()
            GridLines.Visible = True
        End Sub
    End Class

    Public Class Diagram
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XYDiagram
        Inherits Diagram
        Public ReadOnly Property AxisX As New AxisX
        Public ReadOnly Property AxisY As New AxisY
    End Class

    Public Class FillOptionsBase
    End Class

    Public Class RectangleGradientFillOptions
        Inherits FillOptionsBase
        Public Property Color2 As Color = Color.Empty
        Public Property GradientMode As RectangleGradientMode = RectangleGradientMode.TopToBottom
    End Class

    ''' <summary>How bars are filled; with FillMode Gradient, Options are gradient options.</summary>
    Public Class RectangleFillStyle
        Private _mode As FillMode
        Public Property Options As FillOptionsBase
        Public Property FillMode As FillMode
            Get
                Return _mode
            End Get
            Set(value As FillMode)
                _mode = value
                ' Only Gradient gets options in this stub, and Hatch gives Nothing, so a hatch
                ' fill is drawn solid; DevExpress gives hatch fill options and draws the hatch.
                Options = If(value = FillMode.Gradient, New RectangleGradientFillOptions(), Nothing)
            End Set
        End Property
    End Class

    Public Class SeriesViewBase
        Implements ISupportInitialize
        Public Property Color As Color = Color.Empty
        ''' <summary>
        ''' ColorEach is stored but never read in this stub, so all bars of a series share one
        ''' color; DevExpress gives each point its own palette color when it is True.
        ''' </summary>
        Public Property ColorEach As Boolean
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SideBySideBarSeriesView
        Inherits SeriesViewBase
        Public ReadOnly Property FillStyle As New RectangleFillStyle
    End Class

    Public Class SeriesLabelBase
        Public Property TextPattern As String = ""
    End Class

    ''' <summary>A series of bars: one per row of DataSource (argument and value by column name).</summary>
    Public Class Series
        Implements ISupportInitialize
        Public Property Name As String = ""
        Public Property View As SeriesViewBase = New SideBySideBarSeriesView()
        Public Property ArgumentDataMember As String = ""
        Public ReadOnly Property ValueDataMembers As New ValueDataMemberCollection
        Public Property DataSource As Object
        Public Property LabelsVisibility As DefaultBoolean = DefaultBoolean.Default
        Public ReadOnly Property Label As New SeriesLabelBase

        Public Sub New()
        End Sub
        ''' <summary>
        ''' The viewType argument is ignored here, so the series keeps its bar view; in DevExpress a
        ''' series made with ViewType.Line gets a line view.
        ''' </summary>
        Public Sub New(name As String, viewType As ViewType)
            Me.Name = name
        End Sub

        ''' <summary>(argument, value) of each row of the data source.</summary>
        Friend Function Points() As List(Of KeyValuePair(Of String, Double))
            Dim result As New List(Of KeyValuePair(Of String, Double))
            Dim table = If(TryCast(DataSource, DataTable), TryCast(DataSource, DataView)?.ToTable())
            If table Is Nothing OrElse ValueDataMembers.Count = 0 Then Return result
            For Each row As DataRow In table.Rows
                Dim arg = If(table.Columns.Contains(ArgumentDataMember), row(ArgumentDataMember).ToString(), "")
                Dim v = row(ValueDataMembers(0))
                result.Add(New KeyValuePair(Of String, Double)(arg, If(IsDBNull(v), 0, Convert.ToDouble(v))))
            Next
            Return result
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ValueDataMemberCollection
        Inherits Collection(Of String)
        Public Sub AddRange(members As String())
            For Each m In members
                Add(m)
            Next
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)
        Private ReadOnly _chart As ChartControl
        Friend Sub New(chart As ChartControl)
            _chart = chart
        End Sub
        Public Sub AddRange(items As Series())
            For Each s In items
                Add(s)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Series)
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

    Public Class Legend
        Public Property Name As String = ""
        Public Property Visibility As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class ChartTitle
        Public Property Text As String = ""
    End Class

    Public Class ChartTitleCollection
        Inherits Collection(Of ChartTitle)
    End Class

    Public Class ChartBorderOptions
        Public Property Visibility As DefaultBoolean = DefaultBoolean.Default
    End Class

    ''' <summary>A bar chart of its series over an XY diagram, drawn when the control paints.</summary>
    Public Class ChartControl
        Inherits Control
        Implements ISupportInitialize
        Private Shared ReadOnly Palette As Color() = {Color.FromArgb(91, 155, 213), Color.FromArgb(237, 125, 49), Color.FromArgb(165, 165, 165), Color.FromArgb(255, 192, 0), Color.FromArgb(68, 114, 196), Color.FromArgb(112, 173, 71)}
        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property Legend As New Legend
        ''' <summary>
        ''' The titles in this collection are never drawn by this stub, unlike DevExpress, which
        ''' shows chart titles above the diagram.
        ''' </summary>
        Public ReadOnly Property Titles As New ChartTitleCollection
        ''' <summary>
        ''' Border visibility is ignored by this stub, and no chart border is drawn.
        ''' </summary>
        Public ReadOnly Property BorderOptions As New ChartBorderOptions
        Public Property Diagram As Diagram = New XYDiagram()
        ''' <summary>
        ''' PaletteName is ignored; this stub always uses its own fixed six-color Palette, while
        ''' DevExpress picks the palette by this name.
        ''' </summary>
        Public Property PaletteName As String = ""

        Public Sub New()
            Series = New SeriesCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
        End Sub

        Public WriteOnly Property SeriesSerializable As Series()
            Set(value As Series())
                Series.Clear()
                Series.AddRange(value)
            End Set
        End Property

        ''' <summary>
        ''' This stub draws every series as bars, whatever its View; DevExpress draws each series in
        ''' its own view, such as lines for a line view.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim xy = TryCast(Diagram, XYDiagram)
            Dim data = Series.Select(Function(s) s.Points()).ToList()
            Dim args = data.SelectMany(Function(p) p.Select(Function(kv) kv.Key)).Distinct().ToList()
            ' Zero is always kept inside the value range here, so WholeRange.AlwaysShowZeroLevel
            ' set to False has no effect, unlike DevExpress.
            Dim maxV = Math.Max(0, data.SelectMany(Function(p) p.Select(Function(kv) kv.Value)).DefaultIfEmpty(0).Max())
            Dim minV = Math.Min(0, data.SelectMany(Function(p) p.Select(Function(kv) kv.Value)).DefaultIfEmpty(0).Min())
            If maxV = minV Then maxV = minV + 1
            Dim showLegend = Legend.Visibility <> DefaultBoolean.False AndAlso Series.Count > 0
            Dim legendWidth = If(showLegend, 160, 0)
            Dim plot As New Rectangle(70, 20, Math.Max(10, Width - 90 - legendWidth), Math.Max(10, Height - 100))
            Dim f = Font
            ' value axis with its grid lines
            Dim steps = 5
            For i = 0 To steps
                Dim v = minV + (maxV - minV) * i / steps
                Dim y = plot.Bottom - CInt(plot.Height * i / steps)
                ' Only the value axis gets grid lines here; AxisX.GridLines.Visible is never read,
                ' unlike DevExpress, which draws argument grid lines when it is True.
                If xy Is Nothing OrElse xy.AxisY.GridLines.Visible Then g.DrawLine(Pens.Gainsboro, plot.Left, y, plot.Right, y)
                Dim t = ChartText.Apply(If(xy?.AxisY.Label.TextPattern, ""), "", v, "")
                TextRenderer.DrawText(g, t, f, New Rectangle(0, y - 8, plot.Left - 4, 16), Color.DimGray, TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
            Next
            g.DrawLine(Pens.Gray, plot.Left, plot.Top, plot.Left, plot.Bottom)
            g.DrawLine(Pens.Gray, plot.Left, plot.Bottom, plot.Right, plot.Bottom)
            ' bars
            Dim slot = If(args.Count = 0, 0, plot.Width / args.Count)
            Dim barW = If(Series.Count = 0, 0, slot * 0.7 / Series.Count)
            For s = 0 To Series.Count - 1
                Dim ser = Series(s)
                Dim baseColor = If(ser.View.Color.IsEmpty, Palette(s Mod Palette.Length), ser.View.Color)
                For Each kv In data(s)
                    Dim a = args.IndexOf(kv.Key)
                    Dim x = CSng(plot.Left + slot * a + slot * 0.15 + barW * s)
                    Dim yTop = CSng(plot.Bottom - plot.Height * (kv.Value - minV) / (maxV - minV))
                    Dim rect As New RectangleF(x, Math.Min(yTop, plot.Bottom), CSng(Math.Max(1, barW)), Math.Max(1, Math.Abs(plot.Bottom - yTop)))
                    Using b = BarBrush(ser, baseColor, rect)
                        g.FillRectangle(b, rect)
                    End Using
                    If ser.LabelsVisibility = DefaultBoolean.True Then
                        Dim t = ChartText.Apply(ser.Label.TextPattern, kv.Key, kv.Value, ser.Name)
                        Dim sz = g.MeasureString(t, f)
                        g.DrawString(t, f, Brushes.Black, rect.X + rect.Width / 2 - sz.Width / 2, rect.Y - sz.Height)
                    End If
                Next
            Next
            ' argument labels, turned by the axis label angle
            Dim xFont = If(xy?.AxisX.Label.Font, f)
            For a = 0 To args.Count - 1
                Dim state = g.Save()
                g.TranslateTransform(CSng(plot.Left + slot * a + slot / 2), plot.Bottom + 6)
                g.RotateTransform(If(xy Is Nothing, 0, xy.AxisX.Label.Angle))
                Dim sz = g.MeasureString(args(a), xFont)
                g.DrawString(args(a), xFont, Brushes.DimGray, If(xy IsNot Nothing AndAlso xy.AxisX.Label.Angle < 0, -sz.Width, -sz.Width / 2), 0)
                g.Restore(state)
            Next
            ' axis titles
            If xy IsNot Nothing Then
                If xy.AxisX.Title.Visibility = DefaultBoolean.True Then
                    TextRenderer.DrawText(g, xy.AxisX.Title.Text, f, New Rectangle(plot.Left, Height - 22, plot.Width, 20), Color.Black, TextFormatFlags.HorizontalCenter)
                End If
                If xy.AxisY.Title.Visibility = DefaultBoolean.True Then
                    Dim state = g.Save()
                    g.TranslateTransform(4, plot.Top + plot.Height / 2)
                    g.RotateTransform(-90)
                    Dim sz = g.MeasureString(xy.AxisY.Title.Text, f)
                    g.DrawString(xy.AxisY.Title.Text, f, Brushes.Black, -sz.Width / 2, 0)
                    g.Restore(state)
                End If
            End If
            ' legend
            If showLegend Then
                For s = 0 To Series.Count - 1
                    Dim ser = Series(s)
                    Dim y = 20 + s * 20
                    Using b As New SolidBrush(If(ser.View.Color.IsEmpty, Palette(s Mod Palette.Length), ser.View.Color))
                        g.FillRectangle(b, Width - legendWidth, y + 3, 12, 12)
                    End Using
                    TextRenderer.DrawText(g, ser.Name, f, New Point(Width - legendWidth + 16, y + 2), Color.Black)
                Next
            End If
        End Sub

        Private Shared Function BarBrush(ser As Series, baseColor As Color, rect As RectangleF) As Brush
            Dim bar = TryCast(ser.View, SideBySideBarSeriesView)
            Dim grad = If(bar Is Nothing, Nothing, TryCast(bar.FillStyle.Options, RectangleGradientFillOptions))
            If grad Is Nothing OrElse grad.Color2.IsEmpty OrElse rect.Height < 2 Then Return New SolidBrush(baseColor)
            Dim bottomUp = grad.GradientMode = RectangleGradientMode.BottomToTop
            ' The gradient is always vertical here, so LeftToRight and RightToLeft are drawn like
            ' TopToBottom; DevExpress draws those two modes horizontally.
            Return New LinearGradientBrush(rect, If(bottomUp, grad.Color2, baseColor), If(bottomUp, baseColor, grad.Color2), LinearGradientMode.Vertical)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub
    End Class

End Namespace
