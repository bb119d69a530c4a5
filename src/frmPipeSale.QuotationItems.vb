' Builds sale grid rows from customer-order rows and from selected quotation items, then splits
' each grid row's quantity and discount back across the source lines it came from.
' LoadQuotationItems queries the chosen quotation items and refuses the load when the sale already
' references a customer order or the items belong to another customer. Otherwise it copies header
' fields from the first result row through ApplyQuotationHeader and adds one grid row per item not
' yet present. Every added row carries a SaleItemTag with pipe, location, source IDs and per-unit
' weights. AllocateSaleRowSources later reads that tag's Sources list, seeded by
' GetSaleRowSources, to divide the row's quantity (column 9) and discount (column 11).
Imports ElvoVio._0._0.M_pipe_production_process

Partial Public Class frmPipeSale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds one grid row for part of a customer order line, pricing it from the order and scaling
    ''' the order's discount to the quantity actually sold.
    ''' </summary>
    Private Sub AddCustomerOrderSaleRow(orderRow As DataRow, saleQty As Decimal)
        Dim unitPrice As Decimal = ToDecimal(orderRow("order_unit_price"))
        ' A zero or negative order price falls back to the product's sale price.
        If unitPrice <= 0 Then
            unitPrice = ToDecimal(orderRow("price_sale"))
        End If

        Dim orderQty As Decimal = ToDecimal(orderRow("quantity_ordered"))
        Dim discountAmount As Decimal = ToDecimal(orderRow("order_discount_amount"))
        ' Prorates the discount for a partial sale, e.g. order 10 units with discount 500 and
        ' saleQty 4 gives 500 * 4 / 10 = 200. When saleQty is at least the ordered quantity, or
        ' orderQty is 0, the full discount is kept.
        If orderQty > 0 AndAlso saleQty < orderQty Then
            discountAmount = discountAmount * saleQty / orderQty
        End If

        Dim newIndex As Integer = DataGridView1.Rows.Add()
        Dim saleRow As DataGridViewRow = DataGridView1.Rows(newIndex)
        With saleRow
            .Height = 28
            ' Null warehouse or location become 0. MaxSaleQty holds the order's remaining
            ' quantity, which AllocateSaleRowSources uses as the cap when it tops up sources.
            .Tag = New SaleItemTag With {
                .PipeID = CInt(orderRow("pipe_id")),
                .WarehouseID = If(IsDBNull(orderRow("warehouse_id")), 0, CInt(orderRow("warehouse_id"))),
                .LocationID = If(IsDBNull(orderRow("location_id")), 0, CInt(orderRow("location_id"))),
                .CustomerOrderItemID = CInt(orderRow("customer_order_item_id")),
                .WeightStdPerUnit = ToDecimal(orderRow("pipe_weight_std_kg")),
                .WeightActualPerUnit = ToDecimal(orderRow("pipe_weight_actual_kg")),
                .MaxSaleQty = ToDecimal(orderRow("sale_remaining_qty"))
            }
            .Cells(0).Value = "..."
            .Cells(2).Value = orderRow("pipe_code").ToString()
            .Cells(3).Value = GetPipeSaleGrade(orderRow)
            .Cells(4).Value = GetPipeSaleDisplayName(orderRow)
            LoadSaleStockLocationItems(saleRow)
            ' New rows take the status currently chosen in the header combo, not a per-item
            ' status.
            .Cells(6).Value = M_pipe_production_process.GetPipeSaleStatusDisplay(M_pipe_production_process.GetPipeSaleStatusCode(Combo_sale_status.Text))
            .Cells(8).Value = orderRow("item_remark").ToString()
            .Cells(9).Value = saleQty.ToString("#,##0")
            .Cells(10).Value = unitPrice.ToString("#,##0.00")
            .Cells(11).Value = discountAmount.ToString("#,##0.00")
            ' The row total is computed before TryMergeSaleRow receives the row, so the row
            ' already has its total when offered for merging.
            CalculateRowTotal(saleRow)
            TryMergeSaleRow(saleRow, True, False)
        End With
    End Sub

    ''' <summary>
    ''' Returns True only when at least one new grid row was added. It returns False for an empty ID
    ''' list, a customer-order conflict, no matching items, a customer mismatch, or when every item
    ''' is already on the grid.
    ''' </summary>
    Friend Function LoadQuotationItems(quotationID As Integer, quotationItemIDs As List(Of Integer)) As Boolean
        If quotationItemIDs Is Nothing OrElse quotationItemIDs.Count = 0 Then Return False

        ' Duplicate IDs are removed, and because the IDs are integers the IN list holds only
        ' digits and commas.
        Dim selectedIDs As String = String.Join(",", quotationItemIDs.Distinct().Select(Function(id) id.ToString()).ToArray())
        If selectedIDs.Trim() = "" Then Return False

        ' Blank rows are removed before any check, so every later early exit calls EnsureBlankRow
        ' to put the blank input row back.
        DeleteBlankRows()
        ' Quotation items and customer-order items cannot be mixed on one sale.
        If HasCustomerOrderReference() OrElse HasCustomerOrderItems() Then
            M_cd.msg_confirm("ใบขายนี้อ้างอิงออเดอร์ลูกค้าอยู่แล้ว ไม่สามารถเพิ่มรายการจากใบเสนอราคาพร้อมกันได้", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' A quotationID of 0 lets items come from several quotations. Actual weight falls back to
        ' standard weight when it is null or 0. The newest-first order means dt.Rows(0), which
        ' supplies the header and the customer, comes from the most recent quotation.
        M_cd.Sql = "
            SELECT
                q.quotation_id,
                q.quotation_number,
                q.customer_reference_no,
                q.payment_type,
                q.payment_status,
                q.credit_days,
                q.due_date,
                q.delivery_address,
                q.delivery_date,
                q.discount_amount AS header_discount_amount,
                q.vat_type,
                q.vat_percent,
                q.quotation_remark,
                q.customer_id,
                cus.customer_code,
                cus.customer_name,
                cus.customer_short_name,
                cus.customer_contact,
                cus.customer_phone,
                cus.customer_address,
                cus.credit_day,
                itm.quotation_item_id,
                itm.pipe_id,
                itm.warehouse_id,
                itm.location_id,
                ISNULL(itm.quantity, 0) AS quantity,
                ISNULL(itm.weight_actual_kg, 0) AS weight_actual_kg,
                ISNULL(itm.unit_price, 0) AS unit_price,
                ISNULL(itm.discount_amount, 0) AS discount_amount,
                ISNULL(itm.item_remark, N'') AS item_remark,
                ISNULL(itm.item_pipe_grade, N'') AS item_pipe_grade,
                ISNULL(itm.item_product_name, N'') AS item_product_name,
                prd.pipe_code,
                prd.pipe_name,
                ISNULL(prd.pipe_grade, N'') AS pipe_grade,
                ISNULL(prd.pipe_size, N'') AS pipe_size,
                ISNULL(prd.pipe_weight_std_kg, 0) AS pipe_weight_std_kg,
                ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), prd.pipe_weight_std_kg) AS pipe_weight_actual_kg
            FROM tbl_pipe_quotation_item itm
            INNER JOIN tbl_pipe_quotation_header q ON itm.quotation_id = q.quotation_id
            LEFT JOIN tbl_pipe_customer cus ON q.customer_id = cus.customer_id
            LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
            WHERE itm.quotation_item_id IN (" & selectedIDs & ")
              " & If(quotationID > 0, "AND itm.quotation_id = " & quotationID.ToString(), "") & "
            ORDER BY q.quotation_date DESC, q.quotation_id DESC, itm.quotation_item_id DESC
        "

        Dim dt = CType(M_cd.cmd_excuteTeDataTable(), DataTable)
        If dt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบรายการสินค้าในใบเสนอราคาที่เลือก", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' The first row's customer becomes the reference customer for both checks below; a null
        ' customer counts as 0.
        Dim selectedCustomerID As Integer = If(IsDBNull(dt.Rows(0)("customer_id")), 0, CInt(dt.Rows(0)("customer_id")))
        ' A different customer is only rejected when the grid already holds item rows, so an empty
        ' sale can switch customers.
        If CustomerID > 0 AndAlso CustomerID <> selectedCustomerID AndAlso CountItemRows() > 0 Then
            M_cd.msg_confirm("ใบขาย/เบิก 1 ใบเลือกได้เฉพาะรายการของลูกค้าคนเดียวกันเท่านั้น", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' Every selected row must share the first row's customer.
        If dt.AsEnumerable().Any(Function(row) If(IsDBNull(row("customer_id")), 0, CInt(row("customer_id"))) <> selectedCustomerID) Then
            M_cd.msg_confirm("รายการใบเสนอราคาที่เลือกมีลูกค้าคนละราย กรุณาเลือกรายการของลูกค้าคนเดียวกัน", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' The header is applied before any rows are added, even if all of them turn out to be
        ' duplicates.
        ApplyQuotationHeader(dt)

        Dim newCount As Integer = 0
        For Each row As DataRow In dt.Rows
            Dim quotationItemID As Integer = CInt(row("quotation_item_id"))
            ' Items already on the grid are skipped, so loading the same selection again adds
            ' nothing.
            If QuotationItemAlreadyExists(quotationItemID) Then Continue For
            AddQuotationSaleRow(row)
            newCount += 1
        Next

        Rows_level()
        CalculateTotal()
        EnsureBlankRow()

        ' The grid and totals are already refreshed at this point, so this path only informs the
        ' user.
        If newCount = 0 Then
            M_cd.msg_confirm("รายการที่เลือกถูกนำเข้าใบขาย/เบิกนี้แล้ว", "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns True at the first pipe_id seen a second time and shows the warning; rows with a null
    ''' pipe_id are ignored. For example, pipe IDs 5, 7, 5 trigger on the third row.
    ''' </summary>
    Private Function HasDuplicatePipeInQuotationSelection(dt As DataTable) As Boolean
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then Return False

        Dim selectedPipeIDs As New HashSet(Of Integer)
        For Each row As DataRow In dt.Rows
            If IsDBNull(row("pipe_id")) Then Continue For

            Dim pipeID As Integer = CInt(row("pipe_id"))
            If selectedPipeIDs.Contains(pipeID) Then
                M_cd.msg_confirm("พบสินค้ารหัสเดียวกันจากใบเสนอราคามากกว่า 1 รายการ" & vbCrLf &
                                 "กรุณาเลือกเพียง 1 แถวราคาสำหรับสินค้ารหัสเดียวกัน", "แจ้งเตือน")
                Return True
            End If
            selectedPipeIDs.Add(pipeID)
        Next

        Return False
    End Function

    ''' <summary>
    ''' Copies customer, payment, delivery and VAT fields from the first row into the form. It
    ''' overwrites the current values, except the remark, which is only filled when empty.
    ''' </summary>
    Private Sub ApplyQuotationHeader(dt As DataTable)
        If dt.Rows.Count = 0 Then Return
        Dim firstRow As DataRow = dt.Rows(0)

        Dim quotationIDs As List(Of Integer) = dt.AsEnumerable() _
            .Where(Function(row) Not IsDBNull(row("quotation_id"))) _
            .Select(Function(row) CInt(row("quotation_id"))) _
            .Distinct() _
            .ToList()

        ' The quotation already on the sale joins the set, so mixing quotations is detected. For
        ' example, an existing ID of 12 with new rows from 12 keeps 12, while new rows from 15
        ' give {15, 12} and reset QuotationID to 0.
        If QuotationID > 0 AndAlso Not quotationIDs.Contains(QuotationID) Then
            quotationIDs.Add(QuotationID)
        End If
        QuotationID = If(quotationIDs.Count = 1, quotationIDs(0), 0)

        CustomerID = If(IsDBNull(firstRow("customer_id")), 0, CInt(firstRow("customer_id")))

        ' Quotation numbers accumulate across loads instead of being replaced.
        Dim combinedQuotationNumbers As String = GetCombinedQuotationNumbers(dt)
        If combinedQuotationNumbers <> "" Then txt_quotation_number.Text = combinedQuotationNumbers
        txt_customer_code.Text = firstRow("customer_code").ToString()
        txt_customer_name.Text = firstRow("customer_name").ToString() & " (" & firstRow("customer_short_name").ToString() & ")"
        txt_customer_sale_contact.Text = firstRow("customer_contact").ToString()
        txt_customer_sale_phone.Text = firstRow("customer_phone").ToString()
        ' An empty quotation delivery address falls back to the customer's address.
        txt_delivery_address.Text = If(firstRow("delivery_address").ToString().Trim() <> "",
                                       firstRow("delivery_address").ToString(),
                                       firstRow("customer_address").ToString())
        txt_credit_days.Text = If(IsDBNull(firstRow("credit_days")), "0", firstRow("credit_days").ToString())
        SetCustomerReferenceNumber(firstRow("customer_reference_no").ToString(), True)

        If Not IsDBNull(firstRow("delivery_date")) Then DateTime_delivery_date.Value = CDate(firstRow("delivery_date"))
        If firstRow("payment_type").ToString().Trim() <> "" Then
            Combo_payment_type.Text = firstRow("payment_type").ToString()
        End If
        If firstRow("payment_status").ToString().Trim() <> "" Then
            Combo_payment_status.Text = firstRow("payment_status").ToString()
        End If
        If Not IsDBNull(firstRow("due_date")) Then DateTime_due_date.Value = CDate(firstRow("due_date"))
        ' vat_type is read as a boolean, and null means the include-VAT box is cleared.
        chk_vatType_include.Checked = (Not IsDBNull(firstRow("vat_type")) AndAlso CBool(firstRow("vat_type")))
        txt_vat_percent.Text = ToDecimal(firstRow("vat_percent")).ToString("0.##") & " %"
        txt_discountAmount.Text = FormatNumberValue(firstRow("header_discount_amount"))
        If txt_sale_remark.Text.Trim() = "" Then txt_sale_remark.Text = firstRow("quotation_remark").ToString()
    End Sub

    ''' <summary>
    ''' Keeps the numbers already in the text box, then appends new numbers in row order while
    ''' skipping duplicates and blanks. For example, "Q1, Q2" plus rows Q2 and Q3 gives "Q1, Q2,
    ''' Q3".
    ''' </summary>
    Private Function GetCombinedQuotationNumbers(dt As DataTable) As String
        Dim quotationNumbers As New List(Of String)

        If txt_quotation_number.Text.Trim() <> "" Then
            quotationNumbers.AddRange(txt_quotation_number.Text.Split(","c).Select(Function(value) value.Trim()).Where(Function(value) value <> ""))
        End If

        For Each row As DataRow In dt.Rows
            Dim quotationNumber As String = row("quotation_number").ToString().Trim()
            If quotationNumber <> "" AndAlso Not quotationNumbers.Contains(quotationNumber) Then
                quotationNumbers.Add(quotationNumber)
            End If
        Next

        Return String.Join(", ", quotationNumbers)
    End Function

    ''' <summary>
    ''' Unlike AddCustomerOrderSaleRow, price and discount come straight from the quotation item
    ''' with no fallback or proration. CustomerOrderItemID and MaxSaleQty are 0, so the row is
    ''' treated as a non-order source during allocation.
    ''' </summary>
    Private Sub AddQuotationSaleRow(quotationRow As DataRow)
        Dim qty As Decimal = ToDecimal(quotationRow("quantity"))
        Dim newIndex As Integer = DataGridView1.Rows.Add()
        Dim saleRow As DataGridViewRow = DataGridView1.Rows(newIndex)

        With saleRow
            .Height = 28
            .Tag = New SaleItemTag With {
                .PipeID = CInt(quotationRow("pipe_id")),
                .WarehouseID = If(IsDBNull(quotationRow("warehouse_id")), 0, CInt(quotationRow("warehouse_id"))),
                .LocationID = If(IsDBNull(quotationRow("location_id")), 0, CInt(quotationRow("location_id"))),
                .QuotationItemID = CInt(quotationRow("quotation_item_id")),
                .CustomerOrderItemID = 0,
                .WeightStdPerUnit = ToDecimal(quotationRow("pipe_weight_std_kg")),
                .WeightActualPerUnit = ToDecimal(quotationRow("pipe_weight_actual_kg")),
                .MaxSaleQty = 0D
            }
            .Cells(0).Value = "..."
            .Cells(2).Value = quotationRow("pipe_code").ToString()
            .Cells(3).Value = GetPipeSaleGrade(quotationRow)
            .Cells(4).Value = GetPipeSaleDisplayName(quotationRow)
            LoadSaleStockLocationItems(saleRow)
            .Cells(6).Value = M_pipe_production_process.GetPipeSaleStatusDisplay(M_pipe_production_process.GetPipeSaleStatusCode(Combo_sale_status.Text))
            .Cells(8).Value = quotationRow("item_remark").ToString()
            .Cells(9).Value = qty.ToString("#,##0")
            .Cells(10).Value = ToDecimal(quotationRow("unit_price")).ToString("#,##0.00")
            .Cells(11).Value = ToDecimal(quotationRow("discount_amount")).ToString("#,##0.00")
            CalculateRowTotal(saleRow)
            TryMergeSaleRow(saleRow, True, False)
        End With
    End Sub

    ''' <summary>
    ''' Seeds Sources on first use with a single part built from the tag IDs and the current
    ''' quantity and discount cells. Because the list lives on the tag, later calls return the same
    ''' list. A row without a SaleItemTag gets a new empty list that is not stored.
    ''' </summary>
    Private Function GetSaleRowSources(row As DataGridViewRow) As List(Of SaleSourcePart)
        Dim tag As SaleItemTag = TryCast(row.Tag, SaleItemTag)
        If tag Is Nothing Then Return New List(Of SaleSourcePart)

        If tag.Sources.Count = 0 Then
            tag.Sources.Add(New SaleSourcePart With {
                .CustomerOrderItemID = tag.CustomerOrderItemID,
                .QuotationItemID = tag.QuotationItemID,
                .Quantity = GetGridDecimal(row, 9),
                .DiscountAmount = GetGridDecimal(row, 11),
                .MaxSaleQty = tag.MaxSaleQty
            })
        End If

        Return tag.Sources
    End Function

    ''' <summary>
    ''' Splits the row's quantity across its sources in order and then divides the discount among
    ''' them; the returned list can include parts with zero quantity.
    ''' </summary>
    Private Function AllocateSaleRowSources(row As DataGridViewRow) As List(Of SaleSourcePart)
        Dim tag As SaleItemTag = TryCast(row.Tag, SaleItemTag)
        If tag IsNot Nothing AndAlso tag.CopyAllocationGroup IsNot Nothing Then
            Return AllocateCopiedSaleRowSources(row)
        End If

        Dim sources As List(Of SaleSourcePart) = GetSaleRowSources(row)
        Dim allocatedSources As New List(Of SaleSourcePart)
        Dim remainingQty As Decimal = GetGridDecimal(row, 9)

        For Each source As SaleSourcePart In sources
            ' First pass: each source keeps up to its previous quantity, and a part's discount
            ' survives only if it still receives some quantity.
            Dim allocatable As Decimal = Math.Max(0D, source.Quantity)
            Dim allocatedQty As Decimal = Math.Min(remainingQty, allocatable)
            allocatedSources.Add(New SaleSourcePart With {
                .CustomerOrderItemID = source.CustomerOrderItemID,
                .QuotationItemID = source.QuotationItemID,
                .MaxSaleQty = source.MaxSaleQty,
                .Quantity = allocatedQty,
                .DiscountAmount = If(allocatedQty > 0, source.DiscountAmount, 0D)
            })
            remainingQty -= allocatedQty
        Next

        ' Leftover quantity goes uncapped to the first non-order source (CustomerOrderItemID of 0
        ' or less), if there is one.
        If remainingQty > 0 Then
            Dim normalSource As SaleSourcePart = allocatedSources.FirstOrDefault(Function(part) part.CustomerOrderItemID <= 0)
            If normalSource IsNot Nothing Then
                normalSource.Quantity += remainingQty
                remainingQty = 0D
            End If
        End If

        ' Next, order sources are raised toward their MaxSaleQty. For example, A with qty 3 and
        ' max 5 plus B with qty 2 and max 4, on a row of 8, gives A 5 and B 3.
        For Each source As SaleSourcePart In allocatedSources
            If remainingQty <= 0 Then Exit For
            Dim increaseQty As Decimal = Math.Min(remainingQty, Math.Max(0D, source.MaxSaleQty - source.Quantity))
            source.Quantity += increaseQty
            remainingQty -= increaseQty
        Next

        ' Any remaining quantity exceeds every cap and is forced onto the last order source. The
        ' method throws when there is none.
        If remainingQty > 0 Then
            Dim orderSource As SaleSourcePart = allocatedSources.LastOrDefault(Function(part) part.CustomerOrderItemID > 0)
            If orderSource Is Nothing Then Throw New InvalidOperationException("ไม่พบรายการต้นทางสำหรับจำนวนขาย")
            orderSource.Quantity += remainingQty
        End If

        Dim totalQty As Decimal = GetGridDecimal(row, 9)
        Dim currentDiscount As Decimal = GetGridDecimal(row, 11)
        Dim currentAllocatedSources As List(Of SaleSourcePart) = allocatedSources.Where(Function(part) part.Quantity > 0).ToList()
        Dim totalCurrentDiscount As Decimal = GetGridDecimal(row, 11)
        ' When the positive quantities match the old ones in order and the row discount equals the
        ' old discount sum, the first-pass discounts are kept unchanged.
        If currentAllocatedSources.Select(Function(part) part.Quantity).SequenceEqual(sources.Select(Function(part) part.Quantity)) AndAlso
           totalCurrentDiscount = sources.Sum(Function(part) part.DiscountAmount) Then
            Return allocatedSources
        End If

        Dim allocatedQtyTotal As Decimal = 0D
        Dim allocatedDiscountTotal As Decimal = 0D
        ' Otherwise each part receives the rounded cumulative share minus what earlier parts took,
        ' and the last part takes the exact remainder, so the parts sum to the row discount. For
        ' example, a discount of 100 over quantities 1 and 2 gives 33.33 and 66.67.
        For index As Integer = 0 To currentAllocatedSources.Count - 1
            allocatedQtyTotal += currentAllocatedSources(index).Quantity
            Dim discount As Decimal
            If index = currentAllocatedSources.Count - 1 Then
                discount = currentDiscount
            Else
                discount = Math.Round(currentDiscount * allocatedQtyTotal / totalQty,
                                      2, MidpointRounding.AwayFromZero)
            End If

            currentAllocatedSources(index).DiscountAmount = discount - allocatedDiscountTotal
            allocatedDiscountTotal = discount
        Next

        Return allocatedSources
    End Function

    ''' <summary>
    ''' Returns a new part with the same source IDs and cap but the given quantity and discount; the
    ''' source part itself is left unchanged.
    ''' </summary>
    Private Function CopySaleSource(source As SaleSourcePart, quantity As Decimal, discount As Decimal) As SaleSourcePart
        Return New SaleSourcePart With {
            .CustomerOrderItemID = source.CustomerOrderItemID,
            .QuotationItemID = source.QuotationItemID,
            .MaxSaleQty = source.MaxSaleQty,
            .Quantity = quantity,
            .DiscountAmount = discount
        }
    End Function

End Class
