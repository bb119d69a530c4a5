' Loads a saved pipe invoice into the form for editing and also holds helpers that bring sale and
' customer-order statuses back in line with invoiced quantities. LoadInvoiceForEdit fills the
' header controls from the invoice and customer row. It then rebuilds the item grid through
' LoadInvoiceItems, BuildInvoiceItemsSql and PopulateInvoiceItems, which link each invoice item
' back to its source sale item and flag rows whose source no longer matches. The order of steps
' matters: CustomerID must be set before the items load, because the source check compares against
' it, and FormMode and EditID must be set before ApplyDownstreamEditLock runs. The two status
' helpers take the caller's SqlConnection and SqlTransaction, so their reads and updates run
' inside that transaction.
Imports System.Data.SqlClient
Imports System.ComponentModel

Partial Public Class frmPipeInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    '================================================================
    '0. Global Variables
    '================================================================
    '--------------------------------------------------------------------------

    Friend Sub LoadInvoiceForEdit(ByVal ivID As Integer)
        ' The id is appended directly into the SQL text; since it is an Integer, ToString yields
        ' only digits. Sql is assigned just before cmd_excuteTeDataTable, which takes no
        ' arguments, so these two steps must stay together.
        Sql = "
            SELECT
                iv.*,
                cus.customer_code,
                cus.customer_name,
                cus.customer_short_name,
                cus.customer_contact,
                cus.customer_phone
            FROM tbl_pipe_iv_header iv
            LEFT JOIN tbl_pipe_customer cus ON iv.customer_id = cus.customer_id
            WHERE iv.iv_id = " & ivID.ToString()

        ' When no invoice row is found, the method returns before EditID and FormMode change, so
        ' the form keeps its previous state.
        Dim dt As DataTable = cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then
            msg_confirm("ไม่พบข้อมูลใบแจ้งหนี้", "แจ้งเตือน")
            Return
        End If

        Dim row As DataRow = dt.Rows(0)
        ' EditID and FormMode feed ApplyDownstreamEditLock, and CustomerID feeds
        ' GetLoadedInvoiceSourceIssue through LoadInvoiceItems, so all of them must be assigned
        ' before those calls. NULL ids become 0.
        EditID = ivID
        FormMode = "Edit"
        SaleID = If(IsDBNull(row("sale_id")), 0, CInt(row("sale_id")))
        CustomerID = If(IsDBNull(row("customer_id")), 0, CInt(row("customer_id")))

        txt_iv_number.Text = row("iv_number").ToString()
        ' A NULL iv_date leaves the picker showing whatever value it already had.
        If Not IsDBNull(row("iv_date")) Then DateTime_iv_date.Value = CType(row("iv_date"), Date)
        txt_sale_number.Text = row("sale_number").ToString()

        '---Load ข้อมูลส่วนหัวใบแจ้งหนี้---
        txt_customer_name.Text = row("customer_code").ToString() & " " & row("customer_name").ToString() & " (" & row("customer_short_name").ToString() & ")"
        SetCustomerReferenceNumber(row("customer_reference_no").ToString(), False)
        txt_customer_iv_contact.Text = row("customer_contact").ToString()
        txt_customer_iv_phone.Text = row("customer_phone").ToString()
        txt_delivery_address.Text = row("delivery_address").ToString()

        '--payment type--
        Combo_payment_type.Text = row("payment_type").ToString()
        '--payment status--
        If dt.Columns.Contains("payment_status") Then
            ' The Columns.Contains guard lets the load work whether or not iv.* returns a
            ' payment_status column.
            Combo_payment_status.Text = row("payment_status").ToString()
        End If

        ' A NULL credit_days shows as "0" rather than an empty box.
        txt_credit_days.Text = If(IsDBNull(row("credit_days")), "0", row("credit_days").ToString())
        If Not IsDBNull(row("due_date")) Then DateTime_due_date.Value = CType(row("due_date"), Date)

        ' The stored status code is mapped to its display text. If that text is not already a
        ' combo item, it is added so that setting Text can match an item.
        Dim ivStatusDisplay = GetPipeIVStatusDisplay(row("iv_status").ToString())
        If Not Combo_iv_status.Items.Contains(ivStatusDisplay) Then
            Combo_iv_status.Items.Add(ivStatusDisplay)
        End If
        Combo_iv_status.Text = ivStatusDisplay


        txt_total_price.Text = FormatNumberValue(row("total_before_discount"))
        txt_discountAmount.Text = FormatNumberValue(row("discount_amount"))
        txt_total_priceNext.Text = FormatNumberValue(row("amount_after_discount"))

        '--- vat ---
        chk_vatType_include.Checked = Not IsDBNull(row("vat_type")) AndAlso CBool(row("vat_type"))
        ' Up to two decimals are kept, plus a percent sign: 7 shows as "7 %" and 7.5 as "7.5 %".
        txt_vat_percent.Text = ToDecimal(row("vat_percent")).ToString("0.##") & " %"
        txt_vatAmount.Text = FormatNumberValue(row("vat_amount"))
        txt_total_price_Grand.Text = FormatNumberValue(row("net_total"))

        txt_iv_remark.Text = row("iv_remark").ToString()

        '---โหลดรายการ---
        LoadInvoiceItems(ivID)

        ' The button is first put into its edit state. ApplyDownstreamEditLock runs last so it can
        ' override this with a disabled, locked state.
        btn_confirm.Enabled = True
        btn_confirm.Text = "แก้ไขข้อมูล"
        btn_confirm.ForeColor = Color.Red
        ApplyCreateReceiptAvailability()
        ApplyDownstreamEditLock()
    End Sub

    Private Sub ApplyDownstreamEditLock()
        ' The lock applies only to an invoice being edited with a positive id.
        If FormMode <> "Edit" OrElse EditID <= 0 Then Return
        If Not HasActiveBillingOrReceiptForInvoice(EditID) Then Return

        btn_confirm.Enabled = False
        btn_confirm.Text = "(ผ่านดำเนินการแล้ว)"
        ' Only remark column 7 stays editable, which matches point 4 of the message below.
        SetPipeRemarkOnlyGrid(DataGridView1, 7)

        txt_ContextMessage.Text =
            "เอกสารนี้ถูกล็อกการแก้ไข" & vbCrLf &
            "1. IV นี้ถูกนำไปวางบิลหรือออกใบเสร็จแล้ว" & vbCrLf &
            "2. หากต้องการแก้ไข IV ต้องยกเลิกเอกสารปลายทางก่อน" & vbCrLf &
            "3. การล็อกนี้ช่วยป้องกันยอดขาย สต็อก ใบวางบิล และใบเสร็จไม่ตรงกัน" & vbCrLf &
            "4. แก้หมายเหตุรายการได้เสมอ และบันทึกทันทีเมื่อออกจากช่อง"
    End Sub

    ''' <summary>
    ''' Builds the item query for one invoice. Each item row carries its source sale item and sale
    ''' header (the source_* columns), the product, a location label, a stock stage, and the
    ''' quantity still open for invoicing.
    ''' </summary>
    Private Function BuildInvoiceItemsSql(ivID As Integer) As String
        ' max_iv_qty for a linked sale item with positive quantity is the sale quantity minus
        ' quantities on other non-cancelled invoices. For example, sale 10 with 6 on other
        ' invoices gives 4. This invoice's own items are excluded, so its quantity counts as
        ' available. stock_pick takes one positive-balance stock row, preferring a matching
        ' location, then a matching warehouse, then the largest balance, then the newest stock_id.
        ' pipe_stage falls back to the type's short name, code, then name. location_display is
        ' "warehouse / location" when both names exist, otherwise whichever is non-empty.
        Return "
            SELECT
                itm.*,
                ISNULL(sale_hdr.sale_number, N'') AS sale_number_display,
                ISNULL(itm.item_pipe_grade, N'') AS item_pipe_grade,
                ISNULL(itm.item_product_name, N'') AS item_product_name,
                ISNULL(sale_itm.item_pipe_grade, N'') AS sale_item_pipe_grade,
                ISNULL(sale_itm.item_product_name, N'') AS sale_item_product_name,
                prd.pipe_code,
                prd.pipe_name,
                ISNULL(prd.pipe_grade, N'') AS pipe_grade,
                ISNULL(prd.pipe_size, N'') AS pipe_size,
                CASE
                    WHEN ISNULL(wh.warehouse_name, N'') <> N'' AND ISNULL(loc.location_name, N'') <> N''
                        THEN wh.warehouse_name + N' / ' + loc.location_name
                    ELSE COALESCE(NULLIF(loc.location_name, N''), NULLIF(wh.warehouse_name, N''), N'')
                END AS location_display,
                COALESCE(NULLIF(stock_pick.pipe_stage, N''), NULLIF(typ.type_short_name, N''), NULLIF(typ.type_code, N''), typ.type_name, N'') AS pipe_stage,
                ISNULL(sale_itm.quantity, 0) AS sale_qty,
                sale_itm.weight_actual_kg AS sale_weight_actual_per_unit,
                sale_itm.sale_item_id AS source_sale_item_id,
                sale_itm.sale_id AS source_sale_id,
                sale_itm.pipe_id AS source_pipe_id,
                sale_hdr.sale_id AS source_header_id,
                sale_hdr.customer_id AS source_customer_id,
                sale_hdr.sale_status AS source_sale_status,
                ISNULL(iv_used.iv_qty, 0) AS other_iv_qty,
                CASE
                    WHEN ISNULL(itm.sale_item_id, 0) > 0 AND ISNULL(sale_itm.quantity, 0) > 0
                    THEN ISNULL(sale_itm.quantity, 0) - ISNULL(iv_used.iv_qty, 0)
                    ELSE ISNULL(itm.quantity, 0)
                END AS max_iv_qty
            FROM tbl_pipe_iv_item itm
            LEFT JOIN tbl_pipe_sale_item sale_itm ON itm.sale_item_id = sale_itm.sale_item_id
            LEFT JOIN tbl_pipe_sale_header sale_hdr ON itm.sale_id = sale_hdr.sale_id
            LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
            LEFT JOIN tbl_pipe_type typ ON prd.type_id = typ.type_id
            LEFT JOIN tbl_pipe_location loc ON itm.location_id = loc.location_id
            LEFT JOIN tbl_pipe_warehouse wh ON ISNULL(itm.warehouse_id, loc.warehouse_id) = wh.warehouse_id
            OUTER APPLY
            (
                SELECT TOP (1)
                    bal.pipe_stage
                FROM tbl_pipe_stock_balance bal
                WHERE bal.pipe_id = itm.pipe_id
                  AND (itm.warehouse_id IS NULL OR bal.warehouse_id = itm.warehouse_id)
                  AND (itm.location_id IS NULL OR bal.location_id = itm.location_id)
                  AND ISNULL(bal.quantity_balance, 0) > 0
                ORDER BY
                    CASE WHEN itm.location_id IS NOT NULL AND bal.location_id = itm.location_id THEN 0 ELSE 1 END,
                    CASE WHEN itm.warehouse_id IS NOT NULL AND bal.warehouse_id = itm.warehouse_id THEN 0 ELSE 1 END,
                    ISNULL(bal.quantity_balance, 0) DESC,
                    bal.stock_id DESC
            ) stock_pick
            OUTER APPLY
            (
                SELECT SUM(ISNULL(other_itm.quantity, 0)) AS iv_qty
                FROM tbl_pipe_iv_item other_itm
                INNER JOIN tbl_pipe_iv_header other_hdr ON other_itm.iv_id = other_hdr.iv_id
                WHERE other_itm.sale_item_id = itm.sale_item_id
                  AND other_itm.iv_id <> itm.iv_id
                  AND ISNULL(other_hdr.iv_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
            ) iv_used
            WHERE itm.iv_id = " & ivID.ToString() & "
            ORDER BY itm.iv_item_id
        "
    End Function

    ''' <summary>
    ''' Loads the grid, then warns once with the number of rows whose source sale item failed
    ''' validation; those rows stay visible for checking.
    ''' </summary>
    Private Sub LoadInvoiceItems(ivID As Integer)
        Sql = BuildInvoiceItemsSql(ivID)

        Dim dt As DataTable = cmd_excuteTeDataTable()
        PopulateInvoiceItems(dt)

        ' Only rows tagged with an InvoiceItemTag and a non-empty SourceIssue are counted; rows
        ' with any other Tag are ignored.
        Dim remainingCount = DataGridView1.Rows.Cast(Of DataGridViewRow)().
            Count(Function(row) TypeOf row.Tag Is InvoiceItemTag AndAlso CType(row.Tag, InvoiceItemTag).SourceIssue <> "")
        If remainingCount > 0 Then
            msg_confirm("พบรายการ IS ต้นทางที่เปลี่ยนแปลงหรือใช้งานไม่ได้ " & remainingCount.ToString() & " รายการ (แถวสีแดงอ่อน)" & vbCrLf & "ข้อมูล IV เดิมยังแสดงไว้สำหรับตรวจสอบ หากต้องการนำ IV กลับมาใช้งาน กรุณาลบแถวที่ทำเครื่องหมายแล้วเลือกรายการจาก IS ล่าสุดมาแทน" & vbCrLf & "เลือกเฉพาะรายการและจำนวนที่ต้องการออก IV ไม่จำเป็นต้องนำมาทั้งใบ IS", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' Runs the checks in a fixed order and returns the first problem as a message, or an empty
    ''' string when the source sale item still matches the invoice item.
    ''' </summary>
    Private Function GetLoadedInvoiceSourceIssue(item As DataRow) As String
        Dim sourceSaleItemID = item("source_sale_item_id")
        Dim sourceHeaderID = item("source_header_id")
        ' A NULL source id means the LEFT JOIN found no sale item or sale header for this item.
        If IsDBNull(sourceSaleItemID) OrElse IsDBNull(sourceHeaderID) Then Return "รายการ IS เดิมถูกลบหรือเปลี่ยนแปลงแล้ว"

        If ToDecimal(item("source_sale_id")) <> ToDecimal(item("sale_id")) OrElse
           ToDecimal(item("source_pipe_id")) <> ToDecimal(item("pipe_id")) Then
            Return "สินค้าอ้างอิงไม่ตรงกับ IS ต้นทาง"
        End If

        If GetPipeSaleStatusCode(item("source_sale_status").ToString()) = "CANCELLED" Then
            Return "IS ต้นทางถูกยกเลิกแล้ว"
        End If

        ' This relies on CustomerID having been set by LoadInvoiceForEdit before the items load.
        If ToDecimal(item("source_customer_id")) <> CustomerID Then
            Return "ลูกค้าของ IS ต้นทางไม่ตรงกับ IV"
        End If

        If IsDBNull(item("sale_weight_actual_per_unit")) OrElse ToDecimal(item("sale_weight_actual_per_unit")) <= 0D Then
            Return "น้ำหนักต่อหน่วยของ IS ต้นทางไม่ถูกต้อง"
        End If

        ' The expected weight is the current per-unit sale weight times the invoiced quantity,
        ' rounded to 2 places away from zero. For example, 12.345 × 3 = 37.035, which becomes
        ' 37.04 and must equal the stored weight exactly.
        Dim expectedWeight = Decimal.Round(ToDecimal(item("sale_weight_actual_per_unit")) * ToDecimal(item("quantity")), 2, MidpointRounding.AwayFromZero)
        If expectedWeight <> ToDecimal(item("weight_actual_kg")) Then
            Return "น้ำหนักใน IS ต้นทางไม่ตรงกับข้อมูล IV เดิม"
        End If

        Return ""
    End Function

    ''' <summary>
    ''' Clears and refills the grid from the item query, one grid row per data row, storing the
    ''' source ids and limits in an InvoiceItemTag on each row.
    ''' </summary>
    Private Sub PopulateInvoiceItems(dt As DataTable)
        DataGridView1.Rows.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1
            Dim row = dt.Rows(i)
            Dim rowIndex As Integer = DataGridView1.Rows.Add()
            Dim gridRow = DataGridView1.Rows(rowIndex)

            Dim qty As Decimal = ToDecimal(row("quantity"))
            ' A negative remaining quantity, for example when other invoices exceed the sale
            ' quantity, is clamped to 0.
            Dim maxIVQty As Decimal = Math.Max(0D, ToDecimal(row("max_iv_qty")))
            Dim sourceIssue As String = GetLoadedInvoiceSourceIssue(row)

            gridRow.Height = 28
            ' Per-unit weights come from the stored totals divided by quantity, with 0 when the
            ' quantity is 0. A valid row takes the current sale per-unit actual weight. A flagged
            ' row keeps its stored figure, for example 50 kg / 4 = 12.5.
            gridRow.Tag = New InvoiceItemTag With {
                .SaleID = If(IsDBNull(row("sale_id")), 0, CInt(row("sale_id"))),
                .SaleItemID = If(IsDBNull(row("sale_item_id")), 0, CInt(row("sale_item_id"))),
                .PipeID = If(IsDBNull(row("pipe_id")), 0, CInt(row("pipe_id"))),
                .WarehouseID = NullIfZero(row("warehouse_id")),
                .LocationID = NullIfZero(row("location_id")),
                .WeightStdPerUnit = If(qty > 0, ToDecimal(row("weight_std_kg")) / qty, 0D),
                .WeightActualPerUnit = If(sourceIssue = "", ToDecimal(row("sale_weight_actual_per_unit")), If(qty > 0, ToDecimal(row("weight_actual_kg")) / qty, 0D)),
                .MaxIVQty = maxIVQty,
                .SourceIssue = sourceIssue
            }

            gridRow.Cells(0).Value = "..."
            gridRow.Cells(2).Value = row("sale_number_display").ToString()
            gridRow.Cells(2).Style.ForeColor = Color.Blue
            ' A blank pipe code, including one whose product row was not found, shows placeholder
            ' text instead.
            gridRow.Cells(3).Value = If(row("pipe_code").ToString().Trim() <> "", row("pipe_code").ToString(), "สินค้าเดิม")
            gridRow.Cells(4).Value = GetPipeInvoiceGrade(row)
            gridRow.Cells(5).Value = GetPipeInvoiceDisplayName(row)
            gridRow.Cells(6).Value = FormatNumberValue(row("weight_actual_kg"))

            gridRow.Cells(7).Value = row("item_remark").ToString()
            ' The remark cell is bound to this invoice and item id so it can be saved on its own,
            ' and this still works in flagged or locked rows.
            BindPipeItemRemark(gridRow.Cells(7), CInt(row("iv_id")), CInt(row("iv_item_id")), row("item_remark").ToString())
            gridRow.Cells(8).Value = row("location_display").ToString()
            gridRow.Cells(9).Value = qty.ToString("#,##0.##")
            gridRow.Cells(10).Value = FormatNumberValue(row("unit_price"))

            gridRow.Cells(11).Value = FormatNumberValue(row("discount_amount"))
            gridRow.Cells(12).Value = FormatNumberValue(row("total_amount"))

            ' A flagged row is tinted and shows the reason as row error text and as a tooltip on
            ' the weight cell. Every cell except remark column 7 becomes read-only.
            If sourceIssue <> "" Then
                gridRow.ErrorText = sourceIssue & " กรุณาลบแถวนี้แล้วเลือกรายการจาก IS ล่าสุดมาแทน"
                gridRow.DefaultCellStyle.BackColor = Color.MistyRose
                gridRow.Cells(6).ToolTipText = gridRow.ErrorText
                For Each cell As DataGridViewCell In gridRow.Cells
                    cell.ReadOnly = (cell.ColumnIndex <> 7)
                Next
            End If
        Next

        ' After the rows are filled, these run in order: Rows_level, then EnsureBlankRow, then
        ' CalculateTotal, which works from the rebuilt grid.
        Rows_level()
        EnsureBlankRow()
        CalculateTotal()
    End Sub

    ''' <summary>
    ''' For each distinct positive sale item id, reads the sale quantity and the total quantity on
    ''' all non-cancelled invoices, including the current one. It then sets the item status: OPEN
    ''' when nothing is invoiced, PARTIAL when less than the sale quantity is invoiced, and
    ''' COMPLETED otherwise. For example, sale 10 with 4 invoiced gives PARTIAL; 10 gives COMPLETED;
    ''' a sale quantity of 0 with 5 invoiced also gives COMPLETED. Each affected header is then
    ''' recomputed once.
    ''' </summary>
    Private Sub UpdateRelatedSaleStatuses(saleItemIDs As List(Of Integer), activeConnection As SqlConnection, transaction As SqlTransaction)
        If saleItemIDs Is Nothing OrElse saleItemIDs.Count = 0 Then Exit Sub
        Dim saleIDs As New List(Of Integer)

        For Each saleItemID In saleItemIDs.Distinct()
            If saleItemID <= 0 Then Continue For
            Dim headerSaleID As Integer = 0
            Dim saleQty As Decimal = 0D
            Dim ivQty As Decimal = 0D

            Using cmd As New SqlCommand("
                SELECT
                    ISNULL(sit.sale_id, 0) AS sale_id,
                    ISNULL(sit.quantity, 0) AS sale_qty,
                    ISNULL(iv_used.iv_qty, 0) AS iv_qty
                FROM tbl_pipe_sale_item sit
                OUTER APPLY
                (
                    SELECT SUM(ISNULL(ii.quantity, 0)) AS iv_qty
                    FROM tbl_pipe_iv_item ii
                    INNER JOIN tbl_pipe_iv_header ih ON ii.iv_id = ih.iv_id
                    WHERE ii.sale_item_id = sit.sale_item_id
                      AND ISNULL(ih.iv_status, N'') <> @cancelled_status
                ) iv_used
                WHERE sit.sale_item_id = @sale_item_id
            ", activeConnection, transaction)
                cmd.Parameters.AddWithValue("@sale_item_id", saleItemID)
                cmd.Parameters.AddWithValue("@cancelled_status", "CANCELLED")

                Using dr As SqlDataReader = cmd.ExecuteReader()
                    ' When no sale item row exists, the values stay 0: the status becomes OPEN,
                    ' the UPDATE matches nothing, and header id 0 is skipped.
                    If dr.Read() Then
                        headerSaleID = CInt(dr("sale_id"))
                        saleQty = ToDecimal(dr("sale_qty"))
                        ivQty = ToDecimal(dr("iv_qty"))
                    End If
                End Using
            End Using

            Dim statusCode As String = "OPEN"
            If ivQty > 0D Then
                statusCode = If(saleQty > 0D AndAlso ivQty < saleQty, "PARTIAL", "COMPLETED")
            End If

            Using cmd As New SqlCommand("
                UPDATE tbl_pipe_sale_item
                SET item_status = @item_status
                WHERE sale_item_id = @sale_item_id
            ", activeConnection, transaction)
                cmd.Parameters.AddWithValue("@item_status", statusCode)
                cmd.Parameters.AddWithValue("@sale_item_id", saleItemID)
                cmd.ExecuteNonQuery()
            End Using

            ' Several items can share a header, so each header id is collected only once.
            If headerSaleID > 0 AndAlso Not saleIDs.Contains(headerSaleID) Then
                saleIDs.Add(headerSaleID)
            End If
        Next

        For Each headerSaleID In saleIDs
            UpdateSaleHeaderStatusFromItems(headerSaleID, activeConnection, transaction)
        Next
    End Sub

    ''' <summary>
    ''' Collects the distinct positive customer order item ids linked to the given sale items and
    ''' refreshes each one's invoice status. It then refreshes delivery status for the whole list, a
    ''' call that is made even when the list is empty. All of this runs inside the caller's
    ''' transaction.
    ''' </summary>
    Private Sub UpdateRelatedCustomerOrderItemStatuses(saleItemIDs As List(Of Integer), activeConnection As SqlConnection, transaction As SqlTransaction)
        If saleItemIDs Is Nothing OrElse saleItemIDs.Count = 0 Then Exit Sub

        Dim customerOrderItemIDs As New List(Of Integer)

        For Each saleItemID In saleItemIDs.Distinct()
            If saleItemID <= 0 Then Continue For
            Using cmd As New SqlCommand("
                SELECT DISTINCT ISNULL(customer_order_item_id, 0) AS customer_order_item_id
                FROM tbl_pipe_sale_item
                WHERE sale_item_id = @sale_item_id
                  AND ISNULL(customer_order_item_id, 0) > 0
            ", activeConnection, transaction)
                cmd.Parameters.AddWithValue("@sale_item_id", saleItemID)

                Using dr As SqlDataReader = cmd.ExecuteReader()
                    While dr.Read()
                        Dim customerOrderItemID = CInt(dr("customer_order_item_id"))
                        ' Ids already collected from an earlier sale item are skipped, so each
                        ' customer order item is refreshed only once.
                        If customerOrderItemID > 0 AndAlso Not customerOrderItemIDs.Contains(customerOrderItemID) Then
                            customerOrderItemIDs.Add(customerOrderItemID)
                        End If
                    End While
                End Using
            End Using
        Next

        For Each customerOrderItemID In customerOrderItemIDs
            RefreshCustomerOrderItemSaleInvoiceStatus(customerOrderItemID, activeConnection, transaction)
        Next

        RefreshCustomerOrderDeliveryStatusForItems(customerOrderItemIDs, activeConnection, transaction)
    End Sub
End Class
