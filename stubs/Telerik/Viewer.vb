' Stand-in for Telerik Reporting: the WinForms report viewer (shows the pages, prints them with PrintDocument).
Imports System.Drawing.Printing
Imports Telerik.Reporting.Processing

Namespace Telerik.ReportViewer.WinForms

    Public Enum ViewMode
        Interactive
        PrintPreview
    End Enum

    Public Class ReportViewerBase
        Inherits UserControl

        ''' <summary>
        ''' The toolbar here holds only Print and a page count, while Telerik's viewer toolbar also
        ''' offers page navigation, zoom and export.
        ''' </summary>
        Private ReadOnly _bar As New ToolStrip With {.Name = "Toolbar", .GripStyle = ToolStripGripStyle.Hidden}
        Private ReadOnly _print As New ToolStripButton("Print") With {.Name = "Print"}
        Private ReadOnly _info As New ToolStripLabel With {.Name = "PageInfo"}
        Private ReadOnly _view As New PagesPanel With {.Dock = DockStyle.Fill, .Name = "Pages"}
        Private _pages As New List(Of Page)

        Public Sub New()
            _bar.Items.AddRange(New ToolStripItem() {_print, New ToolStripSeparator, _info})
            Controls.Add(_view)
            Controls.Add(_bar)
            AddHandler _print.Click, Sub() PrintReport()
        End Sub

        ''' <summary>A Report, a ReportBook or an InstanceReportSource; shown by RefreshReport.</summary>
        Public Property ReportSource As Object

        ''' <summary>Processes the report source again (runs its queries) and shows the pages.</summary>
        Public Sub RefreshReport()
            _view.ErrorText = Nothing
            Try
                ' The report is processed synchronously here, so RefreshReport returns with the
                ' pages ready; Telerik's viewer processes the report in the background.
                _pages = Engine.Process(ReportSource)
            Catch ex As Exception
                _pages = New List(Of Page)
                _view.ErrorText = "An error has occurred while processing the report: " & ex.Message
            End Try
            _view.Pages = _pages
            _info.Text = If(_view.ErrorText, "Pages: " & _pages.Count)
            _print.Enabled = _pages.Count > 0
        End Sub

        Private Sub PrintReport()
            If _pages.Count = 0 Then Return
            Using doc As New PrintDocument, dlg As New PrintDialog With {.Document = doc}
                Dim i = 0
                doc.DocumentName = If(_pages(0).Report.Name, "Report")
                AddHandler doc.QueryPageSettings, Sub(s, e)
                                                      Dim p = _pages(i)
                                                      e.PageSettings.Landscape = False
                                                      e.PageSettings.PaperSize = New PaperSize("Report", CInt(p.W / 0.254), CInt(p.H / 0.254))
                                                      e.PageSettings.Margins = New Margins(0, 0, 0, 0)
                                                  End Sub
                AddHandler doc.PrintPage, Sub(s, e)
                                              e.Graphics.PageUnit = GraphicsUnit.Pixel
                                              Engine.DrawPage(e.Graphics, _pages(i), -e.PageSettings.HardMarginX * e.Graphics.DpiX / 100, -e.PageSettings.HardMarginY * e.Graphics.DpiY / 100)
                                              i += 1
                                              e.HasMorePages = i < _pages.Count
                                          End Sub
                Try
                    If dlg.ShowDialog(Me) = DialogResult.OK Then doc.Print()
                Catch ex As Exception
                    MessageBox.Show(Me, ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End Using
        End Sub
    End Class

    Public Class ReportViewer
        Inherits ReportViewerBase
        ''' <summary>
        ''' ViewMode is stored but never read in this stub, so pages always show the same way;
        ''' Telerik's viewer switches between an interactive view and a print preview by it.
        ''' </summary>
        Public Property ViewMode As ViewMode = ViewMode.Interactive
        Public Property AccessibilityKeyMap As Object
    End Class

    ''' <summary>The pages one under another on a grey ground, drawn at screen size.</summary>
    Friend Class PagesPanel
        Inherits Panel
        Private Const Gap = 16
        Private Const PxPerMm = 96 / 25.4F
        Private _pages As New List(Of Page)
        Public ErrorText As String

        Public Sub New()
            AutoScroll = True
            DoubleBuffered = True
            BackColor = Color.DarkGray
        End Sub

        Public Property Pages As List(Of Page)
            Get
                Return _pages
            End Get
            Set(value As List(Of Page))
                _pages = value
                Dim w = If(value.Count = 0, 0, CInt(value.Max(Function(p) p.W) * PxPerMm))
                Dim h = value.Sum(Function(p) CInt(p.H * PxPerMm) + Gap)
                AutoScrollMinSize = New Size(w + 2 * Gap, h + Gap)
                AutoScrollPosition = Point.Empty
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ErrorText IsNot Nothing Then
                TextRenderer.DrawText(e.Graphics, ErrorText, Font, New Rectangle(Gap, Gap, Width - 2 * Gap, Height - 2 * Gap), Color.DarkRed, TextFormatFlags.WordBreak)
                Return
            End If
            Dim y = Gap + AutoScrollPosition.Y
            For Each p In _pages
                Dim w = CInt(p.W * PxPerMm), h = CInt(p.H * PxPerMm)
                Dim x = Math.Max(Gap, (ClientSize.Width - w) \ 2) + AutoScrollPosition.X
                Dim r As New Rectangle(x, y, w, h)
                If r.IntersectsWith(e.ClipRectangle) Then
                    e.Graphics.FillRectangle(Brushes.White, r)
                    e.Graphics.DrawRectangle(Pens.Black, r)
                    Dim st = e.Graphics.Save()
                    e.Graphics.SetClip(r)
                    Engine.DrawPage(e.Graphics, p, x, y)
                    e.Graphics.Restore(st)
                End If
                y += h + Gap
            Next
        End Sub
    End Class

End Namespace
