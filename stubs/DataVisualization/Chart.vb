' Stand-in for System.Windows.Forms.DataVisualization: the Chart control, drawn with System.Drawing.
Imports System.ComponentModel

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Draws its series (columns side by side, lines, splines or points, one X slot per point index)
    ''' on one plot with a Y scale, X labels, value labels, titles at their docking edges and legends at the right.
    ''' </summary>
    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>
        ''' Paints a chart with System.Drawing on each repaint: titles and then legends take strips
        ''' from the client rectangle, and the plot fills what is left. Points go one slot per
        ''' index, never by X value, and every series that is not a Column is drawn as a line,
        ''' spline or dots. Legends always sit at the right edge. The real Chart places points by
        ''' their X values unless IsXValueIndexed is set, and docks each legend by its Docking
        ''' setting.
        ''' </summary>
        Private Shared ReadOnly BrightColors As Color() = {Color.FromArgb(65, 140, 240), Color.FromArgb(252, 180, 65), Color.FromArgb(224, 64, 10), Color.FromArgb(5, 100, 146), Color.FromArgb(191, 191, 191), Color.FromArgb(26, 59, 105)}
        Private Shared ReadOnly ExcelColors As Color() = {Color.FromArgb(153, 153, 255), Color.FromArgb(153, 51, 102), Color.FromArgb(255, 255, 204), Color.FromArgb(204, 255, 255), Color.FromArgb(102, 0, 102), Color.FromArgb(255, 128, 128)}

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
            ChartAreas = New ChartNamedElementCollection(Of ChartArea)(Me)
            Series = New ChartNamedElementCollection(Of Series)(Me)
            Legends = New ChartNamedElementCollection(Of Legend)(Me)
            Titles = New ChartNamedElementCollection(Of Title)(Me)
        End Sub

        Public ReadOnly Property ChartAreas As ChartNamedElementCollection(Of ChartArea)
        Public ReadOnly Property Series As ChartNamedElementCollection(Of Series)
        Public ReadOnly Property Legends As ChartNamedElementCollection(Of Legend)
        Public ReadOnly Property Titles As ChartNamedElementCollection(Of Title)
        Public Property Palette As ChartColorPalette = ChartColorPalette.BrightPastel

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Private Function SeriesColor(s As Series, i As Integer) As Color
            If Not s.Color.IsEmpty Then Return s.Color
            Dim pal = If(Palette = ChartColorPalette.Excel, ExcelColors, BrightColors)
            Return pal(i Mod pal.Length)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim r As RectangleF = ClientRectangle
            r.Inflate(-4, -4)
            For Each t In Titles
                DrawTitle(g, t, r)
            Next
            For Each lg In Legends
                DrawLegend(g, lg, r)
            Next
            DrawPlot(g, r)
        End Sub

        ''' <summary>Draws a title at its docking edge and takes its strip from the free space.</summary>
        Private Sub DrawTitle(g As Graphics, t As Title, ByRef r As RectangleF)
            If String.IsNullOrEmpty(t.Text) Then Return
            Dim sz = g.MeasureString(t.Text, t.Font)
            Using b As New SolidBrush(t.ForeColor)
                Select Case t.Docking
                    Case Docking.Top, Docking.Bottom
                        Dim y = If(t.Docking = Docking.Top, r.Top, r.Bottom - sz.Height)
                        g.DrawString(t.Text, t.Font, b, r.Left + (r.Width - sz.Width) / 2, y)
                        If t.Docking = Docking.Top Then r.Y += sz.Height
                        r.Height -= sz.Height
                    Case Else
                        Dim cx = If(t.Docking = Docking.Left, r.Left + sz.Height / 2, r.Right - sz.Height / 2)
                        g.TranslateTransform(cx, r.Top + r.Height / 2)
                        g.RotateTransform(If(t.Docking = Docking.Left, -90, 90))
                        g.DrawString(t.Text, t.Font, b, -sz.Width / 2, -sz.Height / 2)
                        g.ResetTransform()
                        If t.Docking = Docking.Left Then r.X += sz.Height
                        r.Width -= sz.Height
                End Select
            End Using
        End Sub

        ''' <summary>Draws a legend (its title, then a colour box and the text of each of its series) at the right.</summary>
        Private Sub DrawLegend(g As Graphics, lg As Legend, ByRef r As RectangleF)
            Dim entries As New List(Of Series)
            For Each s In Series
                If s.Legend = "" OrElse s.Legend = lg.Name Then entries.Add(s)
            Next
            If entries.Count = 0 Then Return
            Dim lineH = g.MeasureString("Ag", lg.Font).Height
            Dim titleSz = If(lg.Title = "", SizeF.Empty, g.MeasureString(lg.Title, lg.TitleFont))
            Dim w = titleSz.Width
            For Each s In entries
                w = Math.Max(w, lineH + 4 + g.MeasureString(EntryText(s), lg.Font).Width)
            Next
            w += 14
            Dim h = titleSz.Height + entries.Count * lineH + 8
            Dim x = r.Right - w, y = r.Top + Math.Max(0, (r.Height - h) / 2)
            Using b As New SolidBrush(lg.ForeColor)
                If lg.Title <> "" Then
                    Dim tx = x + 4 + If(lg.TitleAlignment = StringAlignment.Near, 0, (w - 8 - titleSz.Width) / If(lg.TitleAlignment = StringAlignment.Center, 2, 1))
                    g.DrawString(lg.Title, lg.TitleFont, b, tx, y + 4)
                End If
                Dim ey = y + 4 + titleSz.Height
                For i = 0 To entries.Count - 1
                    Using cb As New SolidBrush(SeriesColor(entries(i), Series.IndexOf(entries(i))))
                        g.FillRectangle(cb, x + 4, ey + lineH * 0.2F, lineH * 0.6F, lineH * 0.6F)
                    End Using
                    g.DrawString(EntryText(entries(i)), lg.Font, b, x + 4 + lineH, ey)
                    ey += lineH
                Next
            End Using
            g.DrawRectangle(Pens.Gray, x, y, w - 1, h)
            r.Width -= w + 4
        End Sub

        Private Shared Function EntryText(s As Series) As String
            Return If(s.LegendText <> "", s.LegendText, s.Name)
        End Function

        ''' <summary>Draws the axes, grid, X and Y labels and every series within r.</summary>
        Private Sub DrawPlot(g As Graphics, r As RectangleF)
            If ChartAreas.Count = 0 OrElse r.Width < 20 OrElse r.Height < 20 Then Return
            ' Only the first area is drawn, and every series lands on it whatever its ChartArea
            ' names. The real Chart draws each area with the series assigned to it.
            Dim area = ChartAreas(0)
            Dim n = 0, lo = 0.0, hi = 0.0
            For Each s In Series
                n = Math.Max(n, s.Points.Count)
                For Each p In s.Points
                    lo = Math.Min(lo, p.YValues(0))
                    hi = Math.Max(hi, p.YValues(0))
                Next
            Next
            If hi = lo Then hi = lo + 1
            Dim stp = NiceStep((hi - lo) / 5)
            lo = Math.Floor(lo / stp) * stp
            hi = Math.Ceiling(hi / stp) * stp

            ' Y labels decide the left margin; X labels (turned upright when they don't fit) the bottom one.
            Dim yFont = area.AxisY.LabelFont(), xFont = area.AxisX.LabelFont()
            Dim yw = 0F
            Dim v = lo
            While v <= hi + stp / 2
                yw = Math.Max(yw, g.MeasureString(v.ToString("#,##0.##"), yFont).Width)
                v += stp
            End While
            Dim xText(n - 1) As String
            Dim xw = 0F
            For i = 0 To n - 1
                xText(i) = ""
                For Each s In Series
                    If i < s.Points.Count AndAlso s.Points(i).XText <> "" Then xText(i) = s.Points(i).XText : Exit For
                Next
                xw = Math.Max(xw, g.MeasureString(xText(i), xFont).Width)
            Next
            Dim lineH = g.MeasureString("Ag", xFont).Height
            Dim slot = (r.Width - yw - 8) / Math.Max(1, n)
            Dim upright = xw > slot
            Dim xh = Math.Min(If(upright, xw, lineH), r.Height * area.AxisX.MaximumAutoSize / 100)
            ' Interval here only thins the X labels, and no X grid lines or tick marks are drawn.
            ' The real Chart also spaces its X grid lines and tick marks by the interval.
            Dim every = If(area.AxisX.Interval >= 1, CInt(area.AxisX.Interval), 1)
            If upright Then every = Math.Max(every, CInt(Math.Ceiling(lineH / Math.Max(1, slot))))
            Dim plot As New RectangleF(r.Left + yw + 6, r.Top + lineH / 2, r.Width - yw - 8, r.Height - xh - lineH / 2 - 4)
            If plot.Height < 10 Then Return
            Dim yOf = Function(yv As Double) CSng(plot.Bottom - (yv - lo) / (hi - lo) * plot.Height)

            v = lo
            While v <= hi + stp / 2
                Dim y = yOf(v)
                g.DrawLine(Pens.Gainsboro, plot.Left, y, plot.Right, y)
                Dim t = v.ToString("#,##0.##")
                g.DrawString(t, yFont, Brushes.Black, plot.Left - 4 - g.MeasureString(t, yFont).Width, y - lineH / 2)
                v += stp
            End While
            g.DrawLine(Pens.Black, plot.Left, plot.Top, plot.Left, plot.Bottom)
            g.DrawLine(Pens.Black, plot.Left, yOf(Math.Max(lo, 0)), plot.Right, yOf(Math.Max(lo, 0)))
            For i = 0 To n - 1 Step every
                Dim cx = plot.Left + slot * (i + 0.5F)
                If upright Then
                    Dim clip = g.Clip
                    g.SetClip(New RectangleF(cx - lineH, plot.Bottom, lineH * 2, xh + 4))
                    g.TranslateTransform(cx, plot.Bottom + 3)
                    g.RotateTransform(90)
                    g.DrawString(xText(i), xFont, Brushes.Black, 0, -lineH / 2)
                    g.ResetTransform()
                    g.Clip = clip
                Else
                    g.DrawString(xText(i), xFont, Brushes.Black, cx - g.MeasureString(xText(i), xFont).Width / 2, plot.Bottom + 3)
                End If
            Next
            If n = 0 Then Return

            Dim columns As New List(Of Series)
            For Each s In Series
                If s.ChartType = SeriesChartType.Column Then columns.Add(s)
            Next
            Dim zero = yOf(Math.Max(lo, 0))
            For si = 0 To Series.Count - 1
                Dim s = Series(si), col = SeriesColor(s, si)
                If s.Points.Count = 0 Then Continue For
                If s.ChartType = SeriesChartType.Column Then
                    Dim pw = 0.8
                    ' PointWidth is the only custom property read here. Its 0.8 default matches
                    ' the real Chart, which honours many other custom properties as well.
                    If s("PointWidth") <> "" Then pw = Val(s("PointWidth"))
                    Dim cw = CSng(slot * pw / columns.Count)
                    Dim ci = columns.IndexOf(s)
                    For i = 0 To s.Points.Count - 1
                        Dim y = yOf(s.Points(i).YValues(0))
                        Dim rc As New RectangleF(plot.Left + slot * i + CSng(slot * (1 - pw) / 2) + ci * cw, Math.Min(y, zero), cw, Math.Max(1, Math.Abs(zero - y)))
                        If s.ShadowOffset > 0 Then
                            Using sb As New SolidBrush(Color.FromArgb(80, Color.Black))
                                g.FillRectangle(sb, rc.X + s.ShadowOffset, rc.Y + s.ShadowOffset, rc.Width, rc.Height)
                            End Using
                        End If
                        Using br As Brush = If(s.BackGradientStyle = GradientStyle.None OrElse s.BackSecondaryColor.IsEmpty,
                                New SolidBrush(col),
                                New LinearGradientBrush(rc, col, s.BackSecondaryColor, If(s.BackGradientStyle = GradientStyle.TopBottom, LinearGradientMode.Vertical, LinearGradientMode.Horizontal)))
                            g.FillRectangle(br, rc)
                        End Using
                        If Not s.BorderColor.IsEmpty AndAlso s.BorderWidth > 0 Then
                            Using pn As New Pen(s.BorderColor, s.BorderWidth)
                                g.DrawRectangle(pn, rc.X, rc.Y, rc.Width, rc.Height)
                            End Using
                        End If
                    Next
                Else
                    Dim pts(s.Points.Count - 1) As PointF
                    For i = 0 To pts.Length - 1
                        pts(i) = New PointF(plot.Left + slot * (i + 0.5F), yOf(s.Points(i).YValues(0)))
                    Next
                    Using pn As New Pen(col, Math.Max(1, s.BorderWidth)), br As New SolidBrush(col)
                        If s.ChartType <> SeriesChartType.Point AndAlso pts.Length > 1 Then
                            If s.ShadowOffset > 0 Then
                                Using sp As New Pen(Color.FromArgb(80, Color.Black), pn.Width)
                                    g.TranslateTransform(s.ShadowOffset, s.ShadowOffset)
                                    If s.ChartType = SeriesChartType.Spline Then g.DrawCurve(sp, pts) Else g.DrawLines(sp, pts)
                                    g.ResetTransform()
                                End Using
                            End If
                            If s.ChartType = SeriesChartType.Spline Then g.DrawCurve(pn, pts) Else g.DrawLines(pn, pts)
                        Else
                            For Each p In pts
                                g.FillEllipse(br, p.X - 3, p.Y - 3, 6, 6)
                            Next
                        End If
                    End Using
                End If
            Next

            ' Value labels last, so no column covers them.
            For si = 0 To Series.Count - 1
                Dim s = Series(si)
                If Not s.IsValueShownAsLabel Then Continue For
                Dim ci = columns.IndexOf(s)
                Dim cw = If(ci < 0, 0, slot * 0.8 / columns.Count)
                If ci >= 0 AndAlso s("PointWidth") <> "" Then cw = slot * Val(s("PointWidth")) / columns.Count
                Using b As New SolidBrush(s.LabelForeColor)
                    For i = 0 To s.Points.Count - 1
                        Dim yv = s.Points(i).YValues(0)
                        Dim t = If(s.LabelFormat <> "", yv.ToString(s.LabelFormat), yv.ToString())
                        Dim sz = g.MeasureString(t, s.Font)
                        Dim cx = plot.Left + slot * (i + 0.5F)
                        If ci >= 0 Then cx = CSng(plot.Left + slot * i + (slot - cw * columns.Count) / 2 + cw * (ci + 0.5))
                        Dim y = yOf(yv)
                        g.DrawString(t, s.Font, b, cx - sz.Width / 2, If(yv < 0, y + 2, y - sz.Height - 2))
                    Next
                End Using
            Next
        End Sub

        ''' <summary>The smallest 1, 2 or 5 times a power of ten at or above raw.</summary>
        Private Shared Function NiceStep(raw As Double) As Double
            Dim mag = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            For Each m In {1, 2, 5, 10}
                If m * mag >= raw Then Return m * mag
            Next
            Return 10 * mag
        End Function
    End Class

End Namespace
