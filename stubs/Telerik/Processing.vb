' Stand-in for Telerik Reporting: binds a report to its data, lays its sections out on pages and draws the pages.
Imports System.Drawing.Drawing2D
Imports System.Globalization
Imports Telerik.Reporting.Drawing

Namespace Telerik.Reporting.Processing

    ''' <summary>An item at its place in a band (millimetres, band top = 0), with the row it shows.</summary>
    Friend Class Placed
        Public Item As ReportItemBase
        Public R As RectangleF
        Public C As Ctx
    End Class

    ''' <summary>One printed instance of a section; a band too tall for a page is cut into slices.</summary>
    Friend Class Band
        Public Section As ReportSectionBase
        Public C As Ctx
        Public Height As Single
        Public Items As New List(Of Placed)
        Public Breaks As New List(Of Single)
        Public Top, Offset, Slice As Single
        Public Repeat As KeyValuePair(Of GroupHeaderSection, Ctx)()

        Public Function Part(top As Single, offset As Single, slice As Single) As Band
            Dim b = DirectCast(MemberwiseClone(), Band)
            b.Top = top : b.Offset = offset : b.Slice = slice
            Return b
        End Function
    End Class

    Friend Class Page
        Public Report As Report
        Public W, H As Single
        Public Number, Count As Integer
        Public Bands As New List(Of Band)
    End Class

    ''' <summary>Processes reports into pages and draws a page on any Graphics (in millimetres).</summary>
    Friend Class Engine
        Private ReadOnly _styles As New Dictionary(Of ReportItemBase, Style)
        Private ReadOnly _data As New Dictionary(Of Object, List(Of DataRow))
        Private Shared ReadOnly Measure As Graphics = CreateMeasure()
        Private Shared ReadOnly Fonts As New Dictionary(Of String, Font)
        Private _report As Report

        Private Shared Function CreateMeasure() As Graphics
            Dim g = Graphics.FromImage(New Bitmap(1, 1))
            g.ScaleTransform(g.DpiX / 25.4F, g.DpiY / 25.4F)
            Return g
        End Function

        ''' <summary>The reports behind a viewer's ReportSource: a report, a book, or an InstanceReportSource of either.</summary>
        Public Shared Function Reports(source As Object) As List(Of Report)
            Dim list As New List(Of Report)
            Dim irs = TryCast(source, InstanceReportSource)
            If irs IsNot Nothing Then source = irs.ReportDocument
            If TypeOf source Is Report Then list.Add(DirectCast(source, Report))
            Dim book = TryCast(source, ReportBook)
            If book IsNot Nothing Then
                For Each s In book.ReportSources
                    list.AddRange(Reports(s))
                Next
            End If
            Return list
        End Function

        Public Shared Function Process(source As Object) As List(Of Page)
            Dim pages As New List(Of Page)
            For Each r In Reports(source)
                pages.AddRange(New Engine().Run(r))
            Next
            Return pages
        End Function

        ' ---- data ----

        Private Function Rows(ds As Object) As List(Of DataRow)
            If ds Is Nothing Then Return Nothing
            Dim list As List(Of DataRow) = Nothing
            If _data.TryGetValue(ds, list) Then Return list
            Dim sql = TryCast(ds, SqlDataSource)
            If sql IsNot Nothing Then ds = sql.Fill()
            If TypeOf ds Is DataSet Then ds = DirectCast(ds, DataSet).Tables(0)
            If TypeOf ds Is DataTable Then
                list = DirectCast(ds, DataTable).Rows.Cast(Of DataRow).ToList
            ElseIf TypeOf ds Is DataView Then
                list = DirectCast(ds, DataView).Cast(Of DataRowView).Select(Function(v) v.Row).ToList
            ElseIf TypeOf ds Is IEnumerable(Of DataRow) Then
                list = DirectCast(ds, IEnumerable(Of DataRow)).ToList
            Else
                ' Only data tables, data sets, data views, sequences of data rows and
                ' SqlDataSource are read here. Telerik also binds to other IEnumerable sources,
                ' such as lists of plain objects, which in this stub raise NotSupportedException.
                Throw New NotSupportedException("DataSource of type " & ds.GetType.Name & " is not supported.")
            End If
            _data(If(sql, ds)) = list
            Return list
        End Function

        Private Function Culture(item As ReportItemBase) As CultureInfo
            Dim t = TryCast(item, TextItemBase)
            If t IsNot Nothing AndAlso t.Culture IsNot Nothing Then Return t.Culture
            Return If(_report.Culture, CultureInfo.CurrentCulture)
        End Function

        ''' <summary>Splits rows by the values of the groupings, in order of first appearance.</summary>
        Private Function Partition(rows As List(Of DataRow), groupings As GroupingCollection) As List(Of List(Of DataRow))
            Dim parts As New List(Of List(Of DataRow))
            If groupings.Count = 0 Then parts.Add(rows) : Return parts
            Dim byKey As New Dictionary(Of String, List(Of DataRow))
            For Each r In rows
                Dim key As New Text.StringBuilder
                For Each gr In groupings
                    If gr.Expression Is Nothing Then
                        key.Append(parts.Count) : key.Append(ChrW(0))
                    Else
                        key.Append(Expr.Str(Expr.Eval(gr.Expression, New Ctx With {.Row = r, .Rows = rows}, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)) : key.Append(ChrW(0))
                    End If
                Next
                Dim part As List(Of DataRow) = Nothing
                If Not byKey.TryGetValue(key.ToString, part) Then
                    part = New List(Of DataRow)
                    byKey(key.ToString) = part
                    parts.Add(part)
                End If
                part.Add(r)
            Next
            Return parts
        End Function

        ' ---- styles ----

        Private Shared ReadOnly Inherited As String() = {"Font.", "Color", "TextAlign", "VerticalAlign"}

        ''' <summary>The style an item is drawn with: inherited text settings, matching style rules, its own style.</summary>
        Private Function StyleOf(item As ReportItemBase) As Style
            Dim s As Style = Nothing
            If _styles.TryGetValue(item, s) Then Return s
            s = New Style
            If item.Parent IsNot Nothing Then
                For Each kv In StyleOf(item.Parent).V
                    If Inherited.Any(Function(k) kv.Key.StartsWith(k)) Then s.V(kv.Key) = kv.Value
                Next
            End If
            Dim rules = _report.StyleSheet.Select(Function(r, i) New With {r, i, .w = r.Selectors.Select(Function(sel) Weight(sel, item)).DefaultIfEmpty(0).Max}).
                Where(Function(x) x.w > 0).OrderBy(Function(x) x.w).ThenBy(Function(x) x.i)
            For Each x In rules
                s.Apply(x.r.Style)
            Next
            s.Apply(item.Style)
            _styles(item) = s
            Return s
        End Function

        ''' <summary>How specific a selector is when it matches the item (0 = no match).</summary>
        Private Shared Function Weight(sel As ISelector, item As ReportItemBase) As Integer
            If item Is Nothing Then Return 0
            Dim ts = TryCast(sel, TypeSelector)
            If ts IsNot Nothing Then Return If(ts.Type.IsInstanceOfType(item), 1, 0)
            Dim ss = TryCast(sel, StyleSelector)
            If ss IsNot Nothing Then
                If Not String.Equals(ss.Name, item.StyleName, StringComparison.OrdinalIgnoreCase) Then Return 0
                If ss.Type Is Nothing Then Return 10
                Return If(ss.Type.IsInstanceOfType(item), 11, 0)
            End If
            Dim ds = TryCast(sel, DescendantSelector)
            If ds Is Nothing OrElse ds.Selectors.Count = 0 Then Return 0
            Dim w = Weight(ds.Selectors.Last, item)
            If w = 0 Then Return 0
            Dim a = item.Parent
            For i = ds.Selectors.Count - 2 To 0 Step -1
                Dim aw = 0
                While a IsNot Nothing AndAlso aw = 0
                    aw = Weight(ds.Selectors(i), a)
                    a = a.Parent
                End While
                If aw = 0 Then Return 0
                w += aw
            Next
            Return w
        End Function

        Private Shared Function FontOf(s As Style) As Font
            Dim st = If(s.Font.Bold, FontStyle.Bold, FontStyle.Regular) Or If(s.Font.Italic, FontStyle.Italic, FontStyle.Regular) Or
                If(s.Font.Underline, FontStyle.Underline, FontStyle.Regular) Or If(s.Font.Strikeout, FontStyle.Strikeout, FontStyle.Regular)
            Dim size = Math.Max(1.0F, s.Font.Size.ChangeType(UnitType.Point).Value)
            Dim key = s.Font.Name & "|" & size & "|" & st
            Dim f As Font = Nothing
            SyncLock Fonts
                If Not Fonts.TryGetValue(key, f) Then
                    ' Sized in world units (mm): GDI+ here draws text right only in pixel page units.
                    f = New Font(s.Font.Name, CSng(size * 25.4 / 72), st, GraphicsUnit.Pixel)
                    Fonts(key) = f
                End If
            End SyncLock
            Return f
        End Function

        ' ---- item values ----

        Private Function Visible(item As ReportItemBase, c As Ctx) As Boolean
            If Not item.Visible OrElse Not StyleOf(item).Visible Then Return False
            For Each b In item.Bindings
                ' Only bindings whose property path is Visible are acted on in this stub, and any
                ' other binding is skipped. Telerik applies a binding to whatever property its
                ' path names, such as Value or a style property.
                If String.Equals(b.PropertyPath, "Visible", StringComparison.OrdinalIgnoreCase) AndAlso
                    Not Expr.Truth(SafeEval(b.Expression, c, Culture(item))) Then Return False
            Next
            Return True
        End Function

        Private Shared Function SafeEval(text As String, c As Ctx, culture As CultureInfo) As Object
            Try
                Return Expr.Eval(text, c, culture)
            Catch ex As Exception
                Return "#ERROR# " & ex.Message
            End Try
        End Function

        Friend Function TextOf(t As TextItemBase, c As Ctx) As String
            Dim cu = Culture(t)
            Dim s As String
            Try
                s = Expr.FormatValue(Expr.Eval(t.Value, c, cu), t.Format, cu)
            Catch ex As Exception
                s = "#ERROR# " & ex.Message
            End Try
            If TypeOf t Is HtmlTextBox Then
                s = Text.RegularExpressions.Regex.Replace(s, "<br\s*/?>|</p>", vbLf, Text.RegularExpressions.RegexOptions.IgnoreCase)
                s = Net.WebUtility.HtmlDecode(Text.RegularExpressions.Regex.Replace(s, "<[^>]*>", ""))
            End If
            Return s
        End Function

        Private Function ImageOf(p As PictureBox, c As Ctx) As Image
            Dim v = p.Value
            If TypeOf v Is String Then v = SafeEval(CStr(v), c, Culture(p))
            If TypeOf v Is Image Then Return DirectCast(v, Image)
            Try
                If TypeOf v Is Byte() Then Return Image.FromStream(New IO.MemoryStream(DirectCast(v, Byte())))
                If TypeOf v Is String AndAlso IO.File.Exists(CStr(v)) Then Return Image.FromFile(CStr(v))
            Catch
            End Try
            Return Nothing
        End Function

        Private Function Checked(cb As CheckBox, c As Ctx) As Boolean
            Dim v = cb.Value
            If TypeOf v Is String Then v = SafeEval(CStr(v), c, Culture(cb))
            If cb.TrueValue IsNot Nothing AndAlso Not (TypeOf cb.TrueValue Is String AndAlso CStr(cb.TrueValue) = "") Then
                Return String.Equals(Expr.Str(v, CultureInfo.InvariantCulture), Expr.Str(cb.TrueValue, CultureInfo.InvariantCulture), StringComparison.OrdinalIgnoreCase)
            End If
            Return Expr.Truth(v)
        End Function

        ' ---- layout ----

        Private Function Run(r As Report) As List(Of Page)
            _report = r
            Dim ps = r.PageSettings
            Dim pw = ps.PaperSize.Width.InMm, ph = ps.PaperSize.Height.InMm
            If ps.Landscape AndAlso ps.PaperKind <> Printing.PaperKind.Custom Then
                Dim t = pw : pw = ph : ph = t
            End If
            Dim ml = ps.Margins.Left.InMm, mt = ps.Margins.Top.InMm, mb = ps.Margins.Bottom.InMm
            Dim sections = r.Items.OfType(Of ReportSectionBase).ToList
            Dim all = Rows(r.DataSource)
            Dim noData = all Is Nothing
            If noData Then all = New List(Of DataRow) From {Nothing}
            Dim top As New Ctx With {.Rows = If(noData, New List(Of DataRow), all), .Row = all.FirstOrDefault}

            Dim content As New List(Of Band)
            Dim add = Sub(s As ReportSectionBase, c As Ctx, rep As KeyValuePair(Of GroupHeaderSection, Ctx)())
                          Dim b = MakeBand(s, c, ml)
                          If b IsNot Nothing Then b.Repeat = rep : content.Add(b)
                      End Sub
            Dim none = New KeyValuePair(Of GroupHeaderSection, Ctx)() {}
            add(sections.OfType(Of ReportHeaderSection).FirstOrDefault, top, none)
            Dim detail = sections.OfType(Of DetailSection).FirstOrDefault
            Dim stack As New List(Of KeyValuePair(Of GroupHeaderSection, Ctx))
            Dim recurse As Action(Of Integer, List(Of DataRow)) = Nothing
            recurse = Sub(level As Integer, rows As List(Of DataRow))
                          If level = r.Groups.Count Then
                              For i = 0 To rows.Count - 1
                                  add(detail, top.WithRows(If(noData, New List(Of DataRow), rows), rows(i), i + 1), stack.ToArray)
                              Next
                              Return
                          End If
                          Dim g = r.Groups(level)
                          For Each part In If(noData, New List(Of List(Of DataRow)) From {rows}, Partition(rows, g.Groupings))
                              Dim c = top.WithRows(If(noData, New List(Of DataRow), part), part(0), 1)
                              add(g.GroupHeader, c, stack.ToArray)
                              If g.GroupHeader IsNot Nothing AndAlso g.GroupHeader.PrintOnEveryPage Then stack.Add(New KeyValuePair(Of GroupHeaderSection, Ctx)(g.GroupHeader, c))
                              recurse(level + 1, part)
                              If stack.Count > 0 AndAlso stack.Last.Key Is g.GroupHeader Then stack.RemoveAt(stack.Count - 1)
                              add(g.GroupFooter, c, stack.ToArray)
                          Next
                      End Sub
            If all.Count > 0 Then recurse(0, all)
            add(sections.OfType(Of ReportFooterSection).FirstOrDefault, top, none)

            Dim pageHead = sections.OfType(Of PageHeaderSection).FirstOrDefault
            Dim pageFoot = sections.OfType(Of PageFooterSection).FirstOrDefault
            Dim headH = If(MakeBand(pageHead, top, ml)?.Height, 0), footH = If(MakeBand(pageFoot, top, ml)?.Height, 0)
            Dim bodyTop = mt + headH
            If ps.ContinuousPaper Then ph = bodyTop + content.Sum(Function(b) b.Height) + footH + mb
            Dim bodyBottom = Math.Max(ph - mb - footH, bodyTop + 10)

            Dim pages As New List(Of Page)
            Dim page As Page = Nothing, y As Single = 0, startY As Single = 0
            Dim newPage = Sub(rep As KeyValuePair(Of GroupHeaderSection, Ctx)())
                              page = New Page With {.Report = r, .W = pw, .H = ph, .Number = pages.Count + 1}
                              pages.Add(page)
                              y = bodyTop
                              For Each kv In If(rep, none)
                                  Dim hb = MakeBand(kv.Key, kv.Value, ml)
                                  If hb IsNot Nothing AndAlso y + hb.Height <= bodyBottom Then page.Bands.Add(hb.Part(y, 0, hb.Height)) : y += hb.Height
                              Next
                              startY = y
                          End Sub
            newPage(none)
            For Each b In content
                Dim offset As Single = 0
                Do
                    Dim left = b.Height - offset, avail = bodyBottom - y
                    If left <= avail + 0.01 Then page.Bands.Add(b.Part(y, offset, left)) : y += left : Exit Do
                    ' A band that fits on a new page goes there whole; a taller one is cut at a table row or the page end.
                    Dim cut = b.Breaks.Where(Function(k) k > offset + 0.01 AndAlso k <= offset + avail).DefaultIfEmpty(0).Max
                    If y > startY + 0.01 AndAlso (left <= bodyBottom - startY OrElse (cut = 0 AndAlso avail < 5)) Then
                        newPage(b.Repeat) : Continue Do
                    End If
                    If cut = 0 Then cut = offset + avail
                    page.Bands.Add(b.Part(y, offset, cut - offset))
                    offset = cut
                    newPage(b.Repeat)
                Loop
            Next
            For Each p In pages
                p.Count = pages.Count
                Dim pc = top.WithRows(top.Rows, p.Bands.Select(Function(b) b.C.Row).FirstOrDefault(Function(x) x IsNot Nothing), 0)
                Dim hb = MakeBand(pageHead, pc, ml), fb = MakeBand(pageFoot, pc, ml)
                If hb IsNot Nothing Then p.Bands.Insert(0, hb.Part(mt, 0, hb.Height))
                If fb IsNot Nothing Then p.Bands.Add(fb.Part(ph - mb - footH, 0, fb.Height))
            Next
            Return pages
        End Function

        Private Function MakeBand(s As ReportSectionBase, c As Ctx, left As Single) As Band
            If s Is Nothing OrElse Not Visible(s, c) Then Return Nothing
            Dim b As New Band With {.Section = s, .C = c}
            Dim area As New RectangleF(left, 0, _report.Width.InMm, s.Height.InMm)
            b.Height = Math.Max(area.Height, LayoutItems(s, area, c, b))
            b.Items.Insert(0, New Placed With {.Item = s, .R = New RectangleF(left, 0, area.Width, b.Height), .C = c})
            Return b
        End Function

        ''' <summary>Places the visible items of a container; grown items push the items below them down. Returns the bottom.</summary>
        Private Function LayoutItems(container As ReportItemBase, area As RectangleF, c As Ctx, b As Band) As Single
            Dim free = area
            Dim placed As New List(Of Tuple(Of ReportItemBase, RectangleF))
            For Each it In container.Items.OfType(Of ReportItem)
                If Not Visible(it, c) Then Continue For
                Dim rc As New RectangleF(area.X + it.Location.X.InMm, area.Y + it.Location.Y.InMm, it.Size.Width.InMm, it.Size.Height.InMm)
                Select Case it.Docking
                    Case DockingStyle.Left : rc = New RectangleF(free.X, free.Y, rc.Width, free.Height) : free.X += rc.Width : free.Width -= rc.Width
                    Case DockingStyle.Right : rc = New RectangleF(free.Right - rc.Width, free.Y, rc.Width, free.Height) : free.Width -= rc.Width
                    Case DockingStyle.Top : rc = New RectangleF(free.X, free.Y, free.Width, rc.Height) : free.Y += rc.Height : free.Height -= rc.Height
                    Case DockingStyle.Bottom : rc = New RectangleF(free.X, free.Bottom - rc.Height, free.Width, rc.Height) : free.Height -= rc.Height
                    Case DockingStyle.Fill : rc = free
                End Select
                placed.Add(Tuple.Create(CType(it, ReportItemBase), rc))
            Next
            ' Placed from the top down (for the shifts), drawn in the order of the container's items.
            Dim shifts As New List(Of Tuple(Of Single, Single)) ' design bottom, growth + own shift
            Dim bottom = area.Y
            Dim first = b.Items.Count
            Dim drawn As New Dictionary(Of ReportItemBase, List(Of Placed))
            For Each p In placed.OrderBy(Function(x) x.Item2.Y)
                Dim rc = p.Item2
                Dim shift = shifts.Where(Function(s) s.Item1 <= rc.Y + 0.01).Select(Function(s) s.Item2).DefaultIfEmpty(0).Max
                rc.Y += shift
                Dim start = b.Items.Count
                Dim h = Place(p.Item1, rc, c, b)
                drawn(p.Item1) = b.Items.GetRange(start, b.Items.Count - start)
                shifts.Add(Tuple.Create(p.Item2.Bottom, shift + Math.Max(0, h - rc.Height)))
                bottom = Math.Max(bottom, rc.Y + h)
            Next
            b.Items.RemoveRange(first, b.Items.Count - first)
            For Each p In placed
                b.Items.AddRange(drawn(p.Item1))
            Next
            Return bottom - area.Y
        End Function

        ''' <summary>Adds an item (and for panels and tables its content) to the band; returns the height it takes.</summary>
        Private Function Place(it As ReportItemBase, rc As RectangleF, c As Ctx, b As Band) As Single
            Dim pl As New Placed With {.Item = it, .R = rc, .C = c}
            b.Items.Add(pl)
            If TypeOf it Is Table Then
                rc.Height = PlaceTable(DirectCast(it, Table), rc, c, b)
            ElseIf TypeOf it Is Panel Then
                rc.Height = Math.Max(rc.Height, LayoutItems(it, rc, c, b))
            ElseIf TypeOf it Is TextItemBase AndAlso DirectCast(it, TextItemBase).CanGrow Then
                rc.Height = Math.Max(rc.Height, TextHeight(DirectCast(it, TextItemBase), c, rc.Width))
            End If
            pl.R = rc
            Return rc.Height
        End Function

        Private Function TextHeight(t As TextItemBase, c As Ctx, width As Single) As Single
            Dim s = StyleOf(t)
            Dim txt = TextOf(t, c)
            If txt = "" Then Return 0
            Dim padW = s.Padding.Left.InMm + s.Padding.Right.InMm, padH = s.Padding.Top.InMm + s.Padding.Bottom.InMm
            SyncLock Measure
                Return Measure.MeasureString(txt, FontOf(s), New SizeF(Math.Max(1, width - padW), 10000), Fmt(s, Wraps(t))).Height + padH
            End SyncLock
        End Function

        ''' <summary>Header rows from the column groups' items, then the body rows per row group (detail groups once per data row).</summary>
        Private Function PlaceTable(t As Table, rc As RectangleF, c As Ctx, b As Band) As Single
            Dim widths = t.Body.Columns.Select(Function(col) col.Width.InMm).ToList
            Dim xs As New List(Of Single) From {rc.X}
            For Each w In widths
                xs.Add(xs.Last + w)
            Next
            Dim y = rc.Y
            ' column headers, one row per level of column groups
            Dim levels As New List(Of List(Of Tuple(Of TableGroup, Integer, Integer)))
            Dim walk As Func(Of TableGroup, Integer, Integer, Integer) = Nothing
            walk = Function(g As TableGroup, depth As Integer, first As Integer) As Integer
                       Dim n = 0
                       For Each ch In g.ChildGroups
                           n += walk(ch, depth + 1, first + n)
                       Next
                       n = Math.Max(n, 1)
                       While levels.Count <= depth
                           levels.Add(New List(Of Tuple(Of TableGroup, Integer, Integer)))
                       End While
                       levels(depth).Add(Tuple.Create(g, first, n))
                       Return n
                   End Function
            Dim colIndex = 0
            For Each g In t.ColumnGroups
                colIndex += walk(g, 0, colIndex)
            Next
            Dim tc = c
            Dim data = Rows(t.DataSource)
            If data IsNot Nothing Then tc = c.WithRows(data, data.FirstOrDefault, 0)
            For Each lvl In levels
                y += PlaceRow(lvl.Where(Function(x) x.Item1.ReportItem IsNot Nothing AndAlso x.Item2 + x.Item3 < xs.Count).
                    Select(Function(e) Tuple.Create(e.Item1.ReportItem, New RectangleF(xs(e.Item2), y, xs(e.Item2 + e.Item3) - xs(e.Item2), e.Item1.ReportItem.Size.Height.InMm), tc)), 0, b)
                b.Breaks.Add(y)
            Next
            ' body rows
            Dim rowsOut As New List(Of Tuple(Of Integer, Ctx))
            Dim leaf = 0
            Dim emit As Action(Of TableGroup, Ctx) = Nothing
            emit = Sub(g As TableGroup, gc As Ctx)
                       Dim parts As List(Of List(Of DataRow))
                       If g.Groupings.Count = 0 OrElse data Is Nothing Then
                           parts = New List(Of List(Of DataRow)) From {gc.Rows.ToList}
                       Else
                           parts = Partition(gc.Rows.ToList, g.Groupings)
                       End If
                       Dim first = leaf
                       For i = 0 To parts.Count - 1
                           leaf = first
                           Dim pc = If(g.Groupings.Count = 0 OrElse data Is Nothing, gc, gc.WithRows(parts(i), parts(i).FirstOrDefault, i + 1))
                           If g.ChildGroups.Count = 0 Then
                               rowsOut.Add(Tuple.Create(leaf, pc)) : leaf += 1
                           Else
                               For Each ch In g.ChildGroups
                                   emit(ch, pc)
                               Next
                           End If
                       Next
                       If parts.Count = 0 Then leaf = first + CountLeaves(g)
                   End Sub
            For Each g In t.RowGroups
                emit(g, tc)
            Next
            If t.RowGroups.Count = 0 Then
                For i = 0 To t.Body.Rows.Count - 1
                    rowsOut.Add(Tuple.Create(i, tc))
                Next
            End If
            For Each ro In rowsOut.Where(Function(x) x.Item1 < t.Body.Rows.Count)
                Dim rh = t.Body.Rows(ro.Item1).Height.InMm
                y += PlaceRow(Enumerable.Range(0, widths.Count).Select(Function(col) Tuple.Create(t.Body.Cell(ro.Item1, col), New RectangleF(xs(col), y, widths(col), rh), ro.Item2)).
                    Where(Function(x) x.Item1 IsNot Nothing AndAlso Visible(x.Item1, x.Item3)), rh, b)
                b.Breaks.Add(y)
            Next
            Return y - rc.Y
        End Function

        ''' <summary>Places the cells of one table row and gives them all the height of the tallest.</summary>
        Private Function PlaceRow(cells As IEnumerable(Of Tuple(Of ReportItemBase, RectangleF, Ctx)), h As Single, b As Band) As Single
            Dim row As New List(Of Placed)
            For Each x In cells.ToList
                Dim idx = b.Items.Count
                h = Math.Max(h, Place(x.Item1, x.Item2, x.Item3, b))
                row.Add(b.Items(idx))
            Next
            For Each p In row
                p.R = New RectangleF(p.R.X, p.R.Y, p.R.Width, h)
            Next
            Return h
        End Function

        Private Shared Function CountLeaves(g As TableGroup) As Integer
            Return If(g.ChildGroups.Count = 0, 1, g.ChildGroups.Sum(Function(x) CountLeaves(x)))
        End Function

        ' ---- drawing ----

        Private Shared Function Wraps(it As ReportItemBase) As Boolean
            Return Not (TypeOf it Is TextBox AndAlso Not DirectCast(it, TextBox).Multiline)
        End Function

        Private Shared Function Fmt(s As Style, wrap As Boolean) As StringFormat
            Dim f = New StringFormat(StringFormat.GenericTypographic)
            f.FormatFlags = If(wrap, 0, StringFormatFlags.NoWrap) Or StringFormatFlags.MeasureTrailingSpaces
            f.Trimming = StringTrimming.Word
            f.Alignment = If(s.TextAlign = HorizontalAlign.Center, StringAlignment.Center, If(s.TextAlign = HorizontalAlign.Right, StringAlignment.Far, StringAlignment.Near))
            f.LineAlignment = If(s.VerticalAlign = VerticalAlign.Middle, StringAlignment.Center, If(s.VerticalAlign = VerticalAlign.Bottom, StringAlignment.Far, StringAlignment.Near))
            Return f
        End Function

        ''' <summary>Draws one page with its top left corner at the given pixel.</summary>
        Public Shared Sub DrawPage(g As Graphics, p As Page, x As Single, y As Single)
            Dim e As New Engine With {._report = p.Report}
            Dim outer = g.Save()
            g.PageUnit = GraphicsUnit.Pixel
            g.TranslateTransform(x, y)
            g.ScaleTransform(g.DpiX / 25.4F, g.DpiY / 25.4F)
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.TextRenderingHint = Text.TextRenderingHint.AntiAlias
            For Each b In p.Bands
                b.C.PageNumber = p.Number : b.C.PageCount = p.Count
                Dim st = g.Save()
                g.IntersectClip(New RectangleF(0, b.Top, p.W, b.Slice))
                g.TranslateTransform(0, b.Top - b.Offset)
                For Each pl In b.Items
                    If pl.R.Bottom >= b.Offset AndAlso pl.R.Top <= b.Offset + b.Slice Then e.DrawItem(g, pl)
                Next
                g.Restore(st)
            Next
            g.Restore(outer)
        End Sub

        Private Sub DrawItem(g As Graphics, pl As Placed)
            Dim it = pl.Item, rc = pl.R, s = StyleOf(it)
            If s.BackgroundColor.A > 0 Then
                Using br As New SolidBrush(s.BackgroundColor)
                    g.FillRectangle(br, rc)
                End Using
            End If
            Dim inner As New RectangleF(rc.X + s.Padding.Left.InMm, rc.Y + s.Padding.Top.InMm,
                                        rc.Width - s.Padding.Left.InMm - s.Padding.Right.InMm, rc.Height - s.Padding.Top.InMm - s.Padding.Bottom.InMm)
            If TypeOf it Is TextItemBase Then
                Dim txt = TextOf(DirectCast(it, TextItemBase), pl.C)
                Using br As New SolidBrush(s.Color)
                    Dim angle = If(TypeOf it Is TextBox, DirectCast(it, TextBox).Angle, 0)
                    If angle <> 0 Then
                        Dim st = g.Save()
                        g.TranslateTransform(inner.X + inner.Width / 2, inner.Y + inner.Height / 2)
                        g.RotateTransform(CSng(-angle))
                        Dim sw = If(Math.Abs(Math.Sin(angle * Math.PI / 180)) > 0.7, inner.Height, inner.Width)
                        Dim sh = If(sw = inner.Height, inner.Width, inner.Height)
                        g.DrawString(txt, FontOf(s), br, New RectangleF(-sw / 2, -sh / 2, sw, sh), Fmt(s, True))
                        g.Restore(st)
                    Else
                        g.DrawString(txt, FontOf(s), br, inner, Fmt(s, Wraps(it)))
                    End If
                End Using
            ElseIf TypeOf it Is PictureBox Then
                DrawPicture(g, DirectCast(it, PictureBox), ImageOf(DirectCast(it, PictureBox), pl.C), inner)
            ElseIf TypeOf it Is CheckBox Then
                Dim cb = DirectCast(it, CheckBox)
                Dim f = FontOf(s)
                Dim box = Math.Min(inner.Height, f.Size * 1.1F)
                Dim br As New RectangleF(inner.X, inner.Y + (inner.Height - box) / 2, box, box)
                Using pen As New Pen(s.Color, 0.2F), tb As New SolidBrush(s.Color)
                    g.DrawRectangle(pen, br.X, br.Y, br.Width, br.Height)
                    If Checked(cb, pl.C) Then
                        g.DrawLines(pen, {New PointF(br.X + box * 0.2F, br.Y + box * 0.5F), New PointF(br.X + box * 0.42F, br.Y + box * 0.75F), New PointF(br.X + box * 0.8F, br.Y + box * 0.22F)})
                    End If
                    g.DrawString(cb.Text, f, tb, New RectangleF(inner.X + box * 1.4F, inner.Y, Math.Max(1, inner.Width - box * 1.4F), inner.Height), Fmt(s, True))
                End Using
            ElseIf TypeOf it Is Barcode Then
                DrawBarcode(g, DirectCast(it, Barcode), Expr.Str(SafeEval(DirectCast(it, Barcode).Value, pl.C, Culture(it)), Culture(it)), inner, s)
            ElseIf TypeOf it Is Shape AndAlso DirectCast(it, Shape).ShapeType IsNot Nothing Then
                Using pen As New Pen(s.LineColor, s.LineWidth.InMm)
                    pen.DashStyle = If(s.LineStyle = LineStyle.Dashed, DashStyle.Dash, If(s.LineStyle = LineStyle.Dotted, DashStyle.Dot, DashStyle.Solid))
                    Select Case DirectCast(it, Shape).ShapeType.Direction
                        Case Shapes.LineDirection.EW : g.DrawLine(pen, rc.X, rc.Y + rc.Height / 2, rc.Right, rc.Y + rc.Height / 2)
                        Case Else : g.DrawLine(pen, rc.X + rc.Width / 2, rc.Y, rc.X + rc.Width / 2, rc.Bottom)
                    End Select
                End Using
            End If
            DrawBorders(g, s, rc)
        End Sub

        Private Shared Sub DrawBorders(g As Graphics, s As Style, rc As RectangleF)
            For Each side In {"Top", "Bottom", "Left", "Right"}
                Dim bt = s.BorderStyle.Side(side)
                If bt = BorderType.None Then Continue For
                Dim w = Math.Max(0.1F, s.BorderWidth.Side(side).InMm)
                Using pen As New Pen(s.BorderColor.Side(side), w)
                    pen.DashStyle = If(bt = BorderType.Dashed, DashStyle.Dash, If(bt = BorderType.Dotted, DashStyle.Dot, DashStyle.Solid))
                    Dim lines = If(bt = BorderType.Double, {-w, w}, {0.0F})
                    For Each d In lines
                        Select Case side
                            Case "Top" : g.DrawLine(pen, rc.X, rc.Y - d, rc.Right, rc.Y - d)
                            Case "Bottom" : g.DrawLine(pen, rc.X, rc.Bottom + d, rc.Right, rc.Bottom + d)
                            Case "Left" : g.DrawLine(pen, rc.X - d, rc.Y, rc.X - d, rc.Bottom)
                            Case Else : g.DrawLine(pen, rc.Right + d, rc.Y, rc.Right + d, rc.Bottom)
                        End Select
                    Next
                End Using
            Next
        End Sub

        Private Shared Sub DrawPicture(g As Graphics, p As PictureBox, img As Image, rc As RectangleF)
            If img Is Nothing OrElse rc.Width <= 0 OrElse rc.Height <= 0 Then Return
            Dim w = img.Width * 25.4F / 96, h = img.Height * 25.4F / 96
            Dim target As RectangleF
            Select Case p.Sizing
                Case ImageSizeMode.Stretch : target = rc
                Case ImageSizeMode.ScaleProportional
                    Dim k = Math.Min(rc.Width / w, rc.Height / h)
                    target = New RectangleF(rc.X + (rc.Width - w * k) / 2, rc.Y + (rc.Height - h * k) / 2, w * k, h * k)
                Case ImageSizeMode.Center : target = New RectangleF(rc.X + (rc.Width - w) / 2, rc.Y + (rc.Height - h) / 2, w, h)
                Case Else : target = New RectangleF(rc.X, rc.Y, w, h)
            End Select
            Dim st = g.Save()
            g.IntersectClip(rc)
            g.DrawImage(img, target)
            g.Restore(st)
        End Sub

        ' Code 128 bar/space widths of the symbol values 0..106 (106 = stop).
        Private Shared ReadOnly Code128 As String() = (
            "212222 222122 222221 121223 121322 131222 122213 122312 132212 221213 221312 231212 112232 122132 122231 113222 " &
            "123122 123221 223211 221132 221231 213212 223112 312131 311222 321122 321221 312212 322112 322211 212123 212321 " &
            "232121 111323 131123 131321 112313 132113 132311 211313 231113 231311 112133 112331 132131 113123 113321 133121 " &
            "313121 211331 231131 213113 213311 213131 311123 311321 331121 312113 312311 332111 314111 221411 431111 111224 " &
            "111422 121124 121421 141122 141221 112214 112412 122114 122411 142112 142211 241211 221114 413111 241112 134111 " &
            "111242 121142 121241 114212 124112 124211 411212 421112 421211 212141 214121 412121 111143 111341 131141 114113 " &
            "114311 411113 411311 113141 114131 311141 411131 211412 211214 211232 2331112").Split(" "c)

        ''' <summary>Code 128 (set A when the text allows and A is asked for, else set B), with the text under the bars.</summary>
        Private Shared Sub DrawBarcode(g As Graphics, bc As Barcode, text As String, rc As RectangleF, s As Style)
            If text = "" Then Return
            Dim useA = bc.Symbology = Barcode.SymbologyType.Code128A AndAlso text.All(Function(ch) AscW(ch) < 96)
            Dim codes As New List(Of Integer) From {If(useA, 103, 104)}
            For Each ch In text
                Dim a = AscW(ch)
                codes.Add(If(useA, If(a < 32, a + 64, a - 32), Math.Max(0, Math.Min(95, a - 32))))
            Next
            Dim sum = codes(0)
            For i = 1 To codes.Count - 1
                sum += i * codes(i)
            Next
            codes.Add(sum Mod 103)
            codes.Add(106)
            Dim modules = codes.Count * 11 + 2 + 20
            Dim f = FontOf(s)
            Dim textH = f.Size * 1.3F
            Dim barH = Math.Max(1, rc.Height - textH)
            Dim mw = rc.Width / modules
            Dim x = rc.X + 10 * mw
            Using br As New SolidBrush(s.Color)
                For Each code In codes
                    Dim bar = True
                    For Each d In Code128(code)
                        Dim w = (AscW(d) - 48) * mw
                        If bar Then g.FillRectangle(br, x, rc.Y, w, barH)
                        x += w : bar = Not bar
                    Next
                Next
                Dim sf As New StringFormat With {.Alignment = StringAlignment.Center}
                g.DrawString(text, f, br, New RectangleF(rc.X, rc.Y + barH, rc.Width, textH), sf)
            End Using
        End Sub
    End Class

End Namespace
