' Fills a fixed-layout delivery form one page at a time. ConfigurePage writes the header fields
' (customer and a Thai-calendar delivery date), and on the last page only, the printed total and
' its words. SetItemRows checks that the item panel, the visible header and footer text boxes, the
' row templates and the total boxes all fit their areas, throwing InvalidOperationException if any
' does not. It then deletes clones left by an earlier call and lays out up to RowsPerPage item
' rows. Row 0 is written into the four template boxes themselves, and each later row is a copy
' shifted down by one row height.
Imports System.Data
Imports System.Globalization
Imports System.Linq
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class Print_preview_Delivery_P
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The panel is split into LayoutRowsPerPage equal rows, and the last two are kept for the
    ''' total boxes (checked in SetItemRows), which leaves 18 for items.
    ''' </summary>
    Friend Const RowsPerPage As Integer = 18
    Private Const LayoutRowsPerPage As Integer = 20
    ''' <summary>
    ''' One flag per column, in the same order as ItemTemplates, filled on the first SetItemRows
    ''' call and kept for the life of the instance.
    ''' </summary>
    Private templateVisibleCache As Boolean()

    Public Sub New()
        Me.InitializeComponent()
        ' Fixed heights keep every row exactly one row band tall, so clone offsets line up.
        For Each itemBox In Me.ItemTemplates()
            itemBox.CanGrow = False
            itemBox.CanShrink = False
        Next
    End Sub

    ''' <summary>
    ''' The order matters: it is matched by index with fieldNames and templateVisibleCache in
    ''' SetItemRows.
    ''' </summary>
    Private Function ItemTemplates() As TextBox()
        Return New TextBox() {Me.txt_quantity, Me.txt_product_name, Me.txt_unit_price, Me.txt_total_amount}
    End Function

    Private Function TotalItems() As TextBox()
        Return New TextBox() {Me.txt_total_price_text_thai, Me.lable_total_price, Me.txt_total_price}
    End Function

    Friend Sub ConfigurePage(header As DataRow, pageNumber As Integer, pageCount As Integer, showPrices As Boolean, pageAmount As Decimal, amountWords As String)
        ' The short name is added in parentheses only when it is non-empty, e.g. "A" and "B" give
        ' "A (B)".
        Me.txt_customer_name.Value = header("customer_name").ToString() + If(header("customer_short_name").ToString() = "", "", " (" + header("customer_short_name").ToString() + ")")

        Dim deliveryDate As Date? = Nothing
        ' The delivery_date column is optional; if it is absent or DBNull, all three date boxes
        ' are left empty.
        If header.Table.Columns.Contains("delivery_date") AndAlso Not header.IsNull("delivery_date") Then
            deliveryDate = CDate(header("delivery_date"))
        End If
        ' th-TH uses the Thai Buddhist calendar, so "yyyy" prints the Buddhist year (2024 becomes
        ' 2567) and "MMMM" a Thai month name.
        Dim thaiCulture As CultureInfo = New CultureInfo("th-TH")
        Me.txt_delivery_date.Value = If(deliveryDate.HasValue, deliveryDate.Value.ToString("dd", thaiCulture), "")
        Me.txt_delivery_month.Value = If(deliveryDate.HasValue, deliveryDate.Value.ToString("MMMM", thaiCulture), "")
        Me.txt_delivery_year.Value = If(deliveryDate.HasValue, deliveryDate.Value.ToString("yyyy", thaiCulture), "")

        ' When showPrices is False both amounts are 0, so the last page prints 0.00.
        Dim netTotal As Decimal = If(showPrices AndAlso Not header.IsNull("net_total"), CDec(header("net_total")), 0D)
        Dim isLastPage As Boolean = pageNumber = pageCount
        Dim vatAmount As Decimal = If(showPrices AndAlso Not header.IsNull("vat_amount"), CDec(header("vat_amount")), 0D)

        ' The printed total is net minus VAT, e.g. 1,070.00 - 70.00 = 1,000.00.
        Dim sumNumber As Decimal = netTotal - vatAmount

        ' en-US grouping is used, e.g. 1234.5 gives "1,234.50"; all three total items are blank or
        ' hidden on every page but the last.
        Me.txt_total_price.Value = If(isLastPage, sumNumber.ToString("#,##0.00", CultureInfo.GetCultureInfo("en-US")), "")
        Me.txt_total_price_text_thai.Value = If(isLastPage, amountWords, "")
        Me.lable_total_price.Visible = isLastPage
    End Sub

    Friend Sub SetItemRows(items As DataTable)
        ' A Nothing table or one with more than 18 rows is rejected, so the caller must split rows
        ' across pages first.
        If items Is Nothing OrElse items.Rows.Count > RowsPerPage Then
            Throw New InvalidOperationException("จำนวนรายการเกินพื้นที่ของฟอร์มใบ P")
        End If
        Dim templates = Me.ItemTemplates()
        ' Row height is the panel height divided by 20, e.g. a 100 mm panel gives 5 mm rows.
        Dim rowHeight As Double = CType(Me.DeliveryItems.Size.Height, Unit).ChangeType(UnitType.Mm).Value / LayoutRowsPerPage
        If rowHeight <= 0 Then
            Throw New InvalidOperationException("ความสูงพื้นที่รายการต้องมากกว่า 0")
        End If

        Dim pageHeight As Double = CType(Me.PageSettings.PaperSize.Height, Unit).ChangeType(UnitType.Mm).Value - CType(Me.PageSettings.Margins.Top, Unit).ChangeType(UnitType.Mm).Value - CType(Me.PageSettings.Margins.Bottom, Unit).ChangeType(UnitType.Mm).Value
        ' The usable height is the paper height minus the top and bottom margins, the header and
        ' footer heights, and 1 mm of slack.
        Dim contentHeight As Double = pageHeight - CDbl(CType(Me.PageHeaderSection1.Height, Unit).ChangeType(UnitType.Mm).Value) - CDbl(CType(Me.PageFooterSection1.Height, Unit).ChangeType(UnitType.Mm).Value) - 1.0
        Dim contentWidth As Double = CType(Me.PageSettings.PaperSize.Width, Unit).ChangeType(UnitType.Mm).Value - CType(Me.PageSettings.Margins.Left, Unit).ChangeType(UnitType.Mm).Value - CType(Me.PageSettings.Margins.Right, Unit).ChangeType(UnitType.Mm).Value
        Me.ValidateBounds(Me.DeliveryItems, contentWidth, contentHeight)

        For Each section As ReportSectionBase In New ReportSectionBase() {Me.PageHeaderSection1, Me.PageFooterSection1}
            For Each item As ReportItemBase In section.Items
                Dim textItem As TextBox = TryCast(item, TextBox)
                ' Only visible text boxes with a value are checked; blank ones are skipped.
                If textItem Is Nothing OrElse Not textItem.Visible OrElse String.IsNullOrEmpty(Convert.ToString(textItem.Value)) Then
                    Continue For
                End If

                textItem.CanGrow = False
                textItem.CanShrink = False
                Me.ValidateBounds(textItem, contentWidth, CDbl(CType(section.Height, Unit).ChangeType(UnitType.Mm).Value))
            Next
        Next

        For Each item In templates
            Dim yMm As Double = CDbl(CType(item.Location.Y, Unit).ChangeType(UnitType.Mm).Value)
            ' A template's Y must lie in the first row band [0, rowHeight), because every clone is
            ' offset from it.
            If yMm < 0 OrElse yMm >= rowHeight Then
                Throw New InvalidOperationException("ตำแหน่ง Y ของ " + item.Name + " ต้องอยู่ภายในหนึ่งบรรทัด")
            End If
            ' The height is clamped to end at the row boundary, e.g. Y 1 mm, height 6 mm and a 5
            ' mm row give 4 mm.
            item.Size = New SizeU(item.Size.Width, Unit.Mm(Math.Min(CDbl(CType(item.Size.Height, Unit).ChangeType(UnitType.Mm).Value), rowHeight - yMm)))
            Me.ValidateBounds(item, CDbl(CType(Me.DeliveryItems.Size.Width, Unit).ChangeType(UnitType.Mm).Value), rowHeight)
        Next

        For Each totalItem In Me.TotalItems()
            totalItem.CanGrow = False
            totalItem.CanShrink = False
            ' Total boxes must start within the last two rows, less 0.05 mm of tolerance; with 5
            ' mm rows that means Y >= 89.95 mm.
            If CDbl(CType(totalItem.Location.Y, Unit).ChangeType(UnitType.Mm).Value) < (LayoutRowsPerPage - 2) * rowHeight - 0.05 Then
                Throw New InvalidOperationException("ตำแหน่ง " + totalItem.Name + " ต้องอยู่ใน 2 บรรทัดท้ายของ DeliveryItems เพื่อไม่ให้ทับรายการสินค้า")
            End If
            Me.ValidateBounds(totalItem, CDbl(CType(Me.DeliveryItems.Size.Width, Unit).ChangeType(UnitType.Mm).Value), CDbl(CType(Me.DeliveryItems.Size.Height, Unit).ChangeType(UnitType.Mm).Value))
        Next

        Dim deliveryItemsBottom As Double = CType(Me.DeliveryItems.Location.Y, Unit).ChangeType(UnitType.Mm).Value + CType(Me.DeliveryItems.Size.Height, Unit).ChangeType(UnitType.Mm).Value
        If deliveryItemsBottom > contentHeight Then
            Throw New InvalidOperationException("พื้นที่รายการเกินกระดาษ 15 × 25 ซม. กรุณาลดความสูงหรือเลื่อนรายการขึ้นในหน้าตั้งค่า")
        End If
        ' The detail section ends at the panel's bottom, with at least 0.1 mm so the height never
        ' reaches zero.
        Me.DetailSection1.Height = Unit.Mm(Math.Max(0.1, deliveryItemsBottom))

        ' Walking backwards lets RemoveAt run without skipping items. This drops clones from a
        ' previous call and any non-TextBox item, since TryCast yields Nothing and that is in
        ' neither list.
        For i = Me.DeliveryItems.Items.Count - 1 To 0 Step -1
            Dim staleItem = TryCast(Me.DeliveryItems.Items(i), TextBox)
            If Not templates.Contains(staleItem) AndAlso Not Me.TotalItems().Contains(staleItem) Then
                Me.DeliveryItems.Items.RemoveAt(i)
            End If
        Next

        ' Read once, on the first call, because row 0 writes data into the templates themselves;
        ' read afterwards, a blank first row would hide that column on every row.
        If Me.templateVisibleCache Is Nothing Then
            Me.templateVisibleCache = templates.Select(Function(t) t.Visible AndAlso Not String.IsNullOrEmpty(Convert.ToString(t.Value))).ToArray()
        End If
        Dim templateVisible As Boolean() = Me.templateVisibleCache
        ' These column names are matched by index with the templates array.
        Dim fieldNames As String() = New String() {"quantity", "item_product_name", "unit_price", "total_amount"}
        For rowIndex = 0 To items.Rows.Count - 1
            For colIndex = 0 To templates.Length - 1
                Dim template = templates(colIndex)
                Dim target As TextBox = template
                If rowIndex > 0 Then
                    Dim clone As TextBox = New TextBox()
                    ' The suffix is 1-based, so the second row is named "_row_2".
                    clone.Name = template.Name + "_row_" + (rowIndex + 1).ToString()
                    clone.Size = template.Size
                    ' A clone's Y is the template's Y plus rowIndex × rowHeight, e.g. 1 mm + 2 × 5
                    ' mm = 11 mm for the third row.
                    clone.Location = New PointU(template.Location.X, Unit.Mm(CDbl(CType(template.Location.Y, Unit).ChangeType(UnitType.Mm).Value) + rowIndex * rowHeight))
                    clone.Format = template.Format
                    clone.CanGrow = False
                    clone.CanShrink = False
                    clone.Visible = template.Visible
                    target = clone
                    target.Style.Font.Name = template.Style.Font.Name
                    target.Style.Font.Size = template.Style.Font.Size
                    target.Style.Font.Bold = template.Style.Font.Bold
                    target.Style.Font.Italic = template.Style.Font.Italic
                    target.Style.Color = template.Style.Color
                    target.Style.TextAlign = template.Style.TextAlign
                    target.Style.VerticalAlign = template.Style.VerticalAlign
                    target.Style.Padding.Left = template.Style.Padding.Left
                    target.Style.Padding.Right = template.Style.Padding.Right
                    Me.DeliveryItems.Items.Add(target)
                End If

                Dim row = items.Rows(rowIndex)
                ' Every row needs an is_blank value that converts to Integer. A value of 1 prints
                ' an empty placeholder row, and a column that was hidden or empty at first read
                ' stays empty.
                If CInt(row("is_blank")) = 1 OrElse Not templateVisible(colIndex) Then
                    target.Value = ""
                ElseIf fieldNames(colIndex) = "quantity" Then
                    ' A null quantity prints as 0, grouped and with no decimals.
                    Dim quantity As Decimal = If(row.IsNull("quantity"), 0D, Convert.ToDecimal(row("quantity")))
                    target.Value = quantity.ToString("#,##0", CultureInfo.GetCultureInfo("en-US"))
                ElseIf fieldNames(colIndex) = "total_amount" Then
                    Dim totalAmount As Decimal = If(row.IsNull("total_amount"), 0D, Convert.ToDecimal(row("total_amount")))
                    target.Value = totalAmount.ToString("#,##0.00", CultureInfo.GetCultureInfo("en-US"))
                Else
                    ' The product name goes through as text; DBNull becomes an empty string.
                    target.Value = Convert.ToString(row(fieldNames(colIndex)))
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' The item must have a positive size and a non-negative position, and may pass the right or
    ''' bottom edge by at most 0.05 mm.
    ''' </summary>
    Private Sub ValidateBounds(item As ReportItem, width As Double, height As Double)
        Dim x As Double = CDbl(CType(item.Location.X, Unit).ChangeType(UnitType.Mm).Value)
        Dim y As Double = CDbl(CType(item.Location.Y, Unit).ChangeType(UnitType.Mm).Value)
        If x < 0 OrElse y < 0 OrElse CType(item.Size.Width, Unit).ChangeType(UnitType.Mm).Value <= 0.0F OrElse CType(item.Size.Height, Unit).ChangeType(UnitType.Mm).Value <= 0.0F OrElse x + CDbl(CType(item.Size.Width, Unit).ChangeType(UnitType.Mm).Value) > width + 0.05 OrElse y + CDbl(CType(item.Size.Height, Unit).ChangeType(UnitType.Mm).Value) > height + 0.05 Then
            Throw New InvalidOperationException("ตำแหน่งหรือขนาดของ " + item.Name + " เกินพื้นที่ฟอร์ม กรุณาตรวจหน้าตั้งค่าตำแหน่งพิมพ์")
        End If
    End Sub

End Class
