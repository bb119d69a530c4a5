' Manages how a sale form gets its customer, its product rows and its customer-order rows, and
' keeps a sale from mixing customer-order sources with quotation sources. The button handlers stop
' early when IsRelatedIVLocked is true, and the customer-order handler first runs
' PrepareSaleReferenceSelection, which can wipe the grid and the opposite reference. The Friend
' methods get_data_customer, get_pipe_product and LoadCustomerOrderItems fill the header or the
' grid from chosen ids. Both row-adding paths delete blank rows first. They finish with
' Rows_level, CalculateTotal and EnsureBlankRow so that one blank entry row sits at the end.
Imports ElvoVio._0._0.M_cd
Partial Public Class frmPipeSale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True at the first item row that has any source part with a CustomerOrderItemID above
    ''' zero. Rows that IsItemRow rejects are skipped, and a Nothing source list counts as no link.
    ''' </summary>
    Private Function HasCustomerOrderItems() As Boolean
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Continue For
            Dim itemTag As SaleItemTag = TryCast(row.Tag, SaleItemTag)
            Dim sources As List(Of SaleSourcePart) = GetSaleRowSources(row)
            If sources IsNot Nothing AndAlso sources.Any(Function(part) part.CustomerOrderItemID > 0) Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Uses the same scan as HasCustomerOrderItems but tests QuotationItemID, so a row built from
    ''' several parts counts if any one part came from a quotation.
    ''' </summary>
    Private Function HasQuotationItems() As Boolean
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Continue For
            Dim itemTag As SaleItemTag = TryCast(row.Tag, SaleItemTag)
            Dim sources As List(Of SaleSourcePart) = GetSaleRowSources(row)
            If sources IsNot Nothing AndAlso sources.Any(Function(part) part.QuotationItemID > 0) Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Clears only the header reference, meaning the id and the shown number. Grid rows keep their
    ''' source links, which is why PrepareSaleReferenceSelection clears the rows on its own.
    ''' </summary>
    Private Sub ClearCustomerOrderReferenceOnly()
        CustomerOrderID = 0
        txt_customer_order_number.Text = ""
    End Sub

    Private Sub ClearQuotationReferenceOnly()
        QuotationID = 0
        txt_quotation_number.Text = ""
    End Sub

    ''' <summary>
    ''' When selectQuotation is True the user is about to pick a quotation, so the "other" side is
    ''' the customer order; False is the reverse. Returns False when the sale is locked or the user
    ''' declines, and the caller must then abort.
    ''' </summary>
    Private Function PrepareSaleReferenceSelection(selectQuotation As Boolean) As Boolean
        If IsRelatedIVLocked() Then Return False

        Dim hasOtherReference As Boolean = If(selectQuotation, HasCustomerOrderReference(), HasQuotationReference())
        Dim hasOtherItem As Boolean = If(selectQuotation, HasCustomerOrderItems(), HasQuotationItems())
        ' Catches item rows that have neither an order source nor a quotation source, such as
        ' hand-added products. For example, two hand-added rows make this True, so switching still
        ' prompts and wipes them.
        Dim hasAnyItem As Boolean = CountItemRows() > 0 AndAlso Not HasCustomerOrderItems() AndAlso Not HasQuotationItems()

        ' Any one of the three conditions forces a full reset after confirmation, so rows from
        ' different reference types never share one sale.
        If hasOtherReference OrElse hasOtherItem OrElse hasAnyItem Then
            Dim msg As String
            If selectQuotation Then
                msg = "ใบขายนี้มีรายการหรืออ้างอิงออเดอร์ลูกค้าอยู่แล้ว" & vbCrLf &
                      "หากเลือกใบเสนอราคา ระบบจะล้างรายการเดิมและอ้างอิงออเดอร์ออกก่อน ต้องการดำเนินการต่อหรือไม่ ?"
            Else
                msg = "ใบขายนี้มีรายการหรืออ้างอิงใบเสนอราคาอยู่แล้ว" & vbCrLf &
                      "หากเลือกออเดอร์ลูกค้า ระบบจะล้างรายการเดิมและอ้างอิงใบเสนอราคาออกก่อน ต้องการดำเนินการต่อหรือไม่ ?"
            End If
            If confirm(msg, "ยืนยัน") = MsgBoxResult.No Then Return False

            ' Rows.Clear also removes the blank entry row. AddBlankRow restores it, and
            ' CalculateTotal brings the totals back to zero.
            DataGridView1.Rows.Clear()
            AddBlankRow()
            CalculateTotal()
        End If

        ' Runs even when no prompt was needed, so the opposite reference header is always cleared
        ' before the new selection.
        If selectQuotation Then
            ClearCustomerOrderReferenceOnly()
        Else
            ClearQuotationReferenceOnly()
        End If

        Return True
    End Function

    Private Sub txt_customer_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_customer_code.ButtonClick

        If IsRelatedIVLocked() Then
            msg_confirm("ใบขาย/เบิกนี้ถูกนำไปออก IV แล้ว ไม่สามารถเปลี่ยนลูกค้าได้", "แจ้งเตือน")
            Return
        End If

        With frmPipeCustomer_search_select
            .FormMode = "frmPipeSale"
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Loads one customer by id and copies its fields into the header; an id with no match leaves
    ''' every field unchanged. Single quotes are doubled so the id stays inside the SQL literal.
    ''' </summary>
    Friend Sub get_data_customer(CUS_ID As String)
        Sql = "
            SELECT TOP (1) *
            FROM tbl_pipe_customer
            WHERE customer_id = '" & CUS_ID.Replace("'", "''") & "'
        "
        Dim dt1 As DataTable = cmd_excuteTeDataTable()
        If dt1.Rows.Count = 0 Then Exit Sub

        ' CustomerID set here is later read by get_pipe_product to pick a quotation price, and by
        ' LoadCustomerOrderItems for its same-customer check.
        CustomerID = dt1.Rows(0)!customer_id
        txt_customer_code.Text = dt1.Rows(0)!customer_code.ToString
        txt_customer_name.Text = dt1.Rows(0)!customer_name.ToString & " (" & dt1.Rows(0)!customer_short_name.ToString & ")"
        txt_customer_sale_contact.Text = dt1.Rows(0)!customer_contact.ToString
        txt_customer_sale_phone.Text = dt1.Rows(0)!customer_phone.ToString
        txt_delivery_address.Text = dt1.Rows(0)!customer_address.ToString
        ' A null credit day is shown as "0". ApplyPaymentTypeDefaultFromCreditDays runs after this
        ' line because it sets the payment type from the credit days value just written.
        txt_credit_days.Text = If(IsDBNull(dt1.Rows(0)!credit_day), "0", dt1.Rows(0)!credit_day.ToString)
        ApplyPaymentTypeDefaultFromCreditDays()
    End Sub

    Private Sub txt_customer_order_number_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_customer_order_number.ButtonClick

        ' Checked here to show a message; PrepareSaleReferenceSelection repeats the check but
        ' returns False without one.
        If IsRelatedIVLocked() Then
            msg_confirm("ใบขาย/เบิกนี้ถูกนำไปออก IV แล้ว ไม่สามารถเปลี่ยนอ้างอิงออเดอร์ได้", "แจ้งเตือน")
            Return
        End If

        ' Must run before the dialog opens, so any wipe of rows or of the quotation reference
        ' happens before new order items are loaded.
        If Not PrepareSaleReferenceSelection(False) Then Exit Sub

        With frmPipeCustomerOrder_search_select
            .TargetProductionProcessGroupCode = ""
            .TargetProductionProcessGroupName = "ใบขาย/เบิกสินค้า"
            .ShowDialog(Me)
        End With

    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Clicks on the header row or header column give negative indices. Column 0 holds the
        ' "..." marker, and making that cell current lets the context menu act on the clicked row.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If e.ColumnIndex = 0 Then
            DataGridView1.CurrentCell = DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex)
            ContextMenuStrip1.Show(Cursor.Position)
        End If
    End Sub

    Private Sub btn_ad_item_Click(sender As Object, e As EventArgs) Handles btn_ad_item.Click

        If IsRelatedIVLocked() Then
            msg_confirm("ใบขาย/เบิกนี้ถูกนำไปออก IV แล้ว ไม่สามารถเพิ่มรายการสินค้าได้", "แจ้งเตือน")
            Return
        End If

        With frmPipeProduct_search_select
            .FormMode = "frmPipeSale"
            .SearchContext = "SALE"
            .ShowDialog()
        End With

    End Sub

    ''' <summary>
    ''' Adds one product row. Blank rows are removed first so the new row follows the real items,
    ''' and EnsureBlankRow puts the blank row back at the end.
    ''' </summary>
    Friend Sub get_pipe_product(pipeID As String)
        DeleteBlankRows()

        ' With no customer chosen, "0" is used as the customer id in the quotation lookup, so the
        ' price falls back to the catalogue price_sale unless quotations exist under customer id
        ' 0.
        Dim customerIDForPrice As String = If(CustomerID > 0, CustomerID.ToString(), "0")

        ' Price rule: the newest quotation for this customer and pipe that has a positive unit
        ' price and a status other than the excluded text wins; otherwise the product's price_sale
        ' is used. For example, quotation 120 and catalogue 100 gives 120, and no quotation gives
        ' 100. A null or zero actual weight falls back to the standard weight.
        Sql = "
            SELECT TOP (1)
                prd.pipe_id,
                prd.pipe_code,
                prd.pipe_name,
                ISNULL(prd.pipe_grade, N'') AS pipe_grade,
                ISNULL(prd.pipe_size, N'') AS pipe_size,
                prd.location_id,
                loc.warehouse_id,
                ISNULL(prd.pipe_weight_std_kg, 0) AS pipe_weight_std_kg,
                ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), prd.pipe_weight_std_kg) AS pipe_weight_actual_kg,
                ISNULL(prd.price_sale, 0) AS price_sale,
                ISNULL(last_quotation.unit_price, 0) AS last_customer_quotation_price_sale,
                ISNULL(last_quotation.item_pipe_grade, N'') AS item_pipe_grade,
                ISNULL(last_quotation.item_product_name, N'') AS item_product_name,
                CASE
                    WHEN ISNULL(last_quotation.unit_price, 0) > 0 THEN ISNULL(last_quotation.unit_price, 0)
                    ELSE ISNULL(prd.price_sale, 0)
                END AS effective_price_sale
            FROM tbl_pipe_product prd
            LEFT JOIN tbl_pipe_location loc ON prd.location_id = loc.location_id
            OUTER APPLY
            (
                SELECT TOP (1)
                    ISNULL(qit.unit_price, 0) AS unit_price,
                    ISNULL(qit.item_pipe_grade, N'') AS item_pipe_grade,
                    ISNULL(qit.item_product_name, N'') AS item_product_name
                FROM tbl_pipe_quotation_item qit
                INNER JOIN tbl_pipe_quotation_header qh ON qit.quotation_id = qh.quotation_id
                WHERE qh.customer_id = " & customerIDForPrice & "
                  AND qit.pipe_id = prd.pipe_id
                  AND ISNULL(qit.unit_price, 0) > 0
                  AND ISNULL(qh.quotation_status, N'') <> N'ยกเลิก'
                ORDER BY
                    qh.quotation_date DESC,
                    qh.quotation_id DESC,
                    qit.quotation_item_id DESC
            ) last_quotation
            WHERE prd.pipe_id = '" & pipeID.Replace("'", "''") & "'
        "
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ' DeleteBlankRows already removed the entry row, so the failure path must restore it.
        If dt.Rows.Count = 0 Then
            msg_confirm("ไม่พบข้อมูลสินค้าที่เลือก", "แจ้งเตือน")
            EnsureBlankRow()
            Exit Sub
        End If

        Dim rowIndex As Integer = DataGridView1.Rows.Add()
        Dim row As DataGridViewRow = DataGridView1.Rows(rowIndex)
        row.Height = 28
        ' The tag carries the ids and per-unit weights for this row. CustomerOrderItemID 0 marks
        ' the row as not coming from a customer order, and MaxSaleQty starts at 0D for a
        ' hand-added product.
        row.Tag = New SaleItemTag With {
            .PipeID = CInt(dt.Rows(0)!pipe_id),
            .WarehouseID = If(IsDBNull(dt.Rows(0)!warehouse_id), 0, CInt(dt.Rows(0)!warehouse_id)),
            .LocationID = If(IsDBNull(dt.Rows(0)!location_id), 0, CInt(dt.Rows(0)!location_id)),
            .CustomerOrderItemID = 0,
            .WeightStdPerUnit = ToDecimal(dt.Rows(0)!pipe_weight_std_kg),
            .WeightActualPerUnit = ToDecimal(dt.Rows(0)!pipe_weight_actual_kg),
            .MaxSaleQty = 0D
        }

        row.Cells(0).Value = "..."
        row.Cells(2).Value = dt.Rows(0)!pipe_code.ToString()
        row.Cells(3).Value = GetPipeSaleGrade(dt.Rows(0))
        row.Cells(4).Value = GetPipeSaleDisplayName(dt.Rows(0))
        LoadSaleStockLocationItems(row)
        row.Cells(6).Value = M_pipe_production_process.GetPipeSaleStatusDisplay("OPEN")
        ' Cell 9 starts at "1" and cell 11 at "0.00", next to the effective price in cell 10.
        ' CalculateRowTotal then works from these starting values.
        row.Cells(9).Value = "1"
        row.Cells(10).Value = FormatNumberValue(dt.Rows(0)!effective_price_sale)
        row.Cells(11).Value = "0.00"

        ' The row total is set before TryMergeSaleRow, so any merge works with the row's computed
        ' amount.
        CalculateRowTotal(row)
        TryMergeSaleRow(row, True, False)

        Rows_level()
        CalculateTotal()
        EnsureBlankRow()
    End Sub

    ''' <summary>
    ''' Returns True only when at least one row was added. Every False path restores the blank row,
    ''' and the header may already have changed by then.
    ''' </summary>
    Friend Function LoadCustomerOrderItems(customerOrderItemIDs As List(Of Integer)) As Boolean
        If customerOrderItemIDs Is Nothing OrElse customerOrderItemIDs.Count = 0 Then Return False

        ' Duplicate ids are dropped. The ids are integers, so the IN list holds only integer text
        ' and commas.
        Dim ids As String = String.Join(",", customerOrderItemIDs.Distinct().Select(Function(id) id.ToString()).ToArray())
        If ids.Trim() = "" Then Return False

        DeleteBlankRows()

        ' This check comes after DeleteBlankRows, so the refusal must call EnsureBlankRow.
        If HasQuotationReference() OrElse HasQuotationItems() Then
            msg_confirm("ใบขายนี้อ้างอิงใบเสนอราคาอยู่แล้ว ไม่สามารถเพิ่มรายการจากออเดอร์ลูกค้าพร้อมกันได้", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' sale_remaining_qty is the ordered quantity minus the quantity on other sales, leaving
        ' out CANCELLED and DRAFT sales and the sale being edited (EditID). For example, 10
        ' ordered, 4 on another sale and 3 on this edited sale gives 6, because this sale's own 3
        ' is not subtracted. The name and grade lookup here has no unit-price filter.
        Sql = "
            SELECT
                ord.customer_order_id,
                ord.customer_order_number,
                ord.customer_reference_no,
                ord.required_date,
                ord.customer_id,
                cus.customer_code,
                cus.customer_name,
                cus.customer_short_name,
                cus.customer_contact,
                cus.customer_phone,
                cus.customer_address,
                cus.credit_day,
                itm.customer_order_item_id,
                itm.pipe_id,
                itm.location_id,
                loc.warehouse_id,
                ISNULL(itm.quantity_ordered, 0) AS quantity_ordered,
                ISNULL(itm.unit_price, 0) AS order_unit_price,
                ISNULL(itm.discount_amount, 0) AS order_discount_amount,
                ISNULL(itm.item_remark, N'') AS item_remark,
                prd.pipe_code,
                prd.pipe_name,
                ISNULL(prd.pipe_grade, N'') AS pipe_grade,
                ISNULL(prd.pipe_size, N'') AS pipe_size,
                ISNULL(prd.pipe_weight_std_kg, 0) AS pipe_weight_std_kg,
                ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), prd.pipe_weight_std_kg) AS pipe_weight_actual_kg,
                ISNULL(prd.price_sale, 0) AS price_sale,
                ISNULL(last_quotation.item_pipe_grade, N'') AS item_pipe_grade,
                ISNULL(last_quotation.item_product_name, N'') AS item_product_name,
                ISNULL(sale_used.sale_qty, 0) AS sale_used_qty,
                ISNULL(itm.quantity_ordered, 0) - ISNULL(sale_used.sale_qty, 0) AS sale_remaining_qty
            FROM tbl_pipe_customer_order_item itm
            INNER JOIN tbl_pipe_customer_order_header ord ON itm.customer_order_id = ord.customer_order_id
            LEFT JOIN tbl_pipe_customer cus ON ord.customer_id = cus.customer_id
            LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
            LEFT JOIN tbl_pipe_location loc ON itm.location_id = loc.location_id
            OUTER APPLY
            (
                SELECT TOP (1)
                    ISNULL(qit.item_pipe_grade, N'') AS item_pipe_grade,
                    ISNULL(qit.item_product_name, N'') AS item_product_name
                FROM tbl_pipe_quotation_item qit
                INNER JOIN tbl_pipe_quotation_header qh ON qit.quotation_id = qh.quotation_id
                WHERE qh.customer_id = ord.customer_id
                  AND qit.pipe_id = itm.pipe_id
                  AND ISNULL(qh.quotation_status, N'') <> N'ยกเลิก'
                ORDER BY
                    qh.quotation_date DESC,
                    qh.quotation_id DESC,
                    qit.quotation_item_id DESC
            ) last_quotation
            OUTER APPLY
            (
                SELECT SUM(ISNULL(sit.quantity, 0)) AS sale_qty
                FROM tbl_pipe_sale_item sit
                INNER JOIN tbl_pipe_sale_header sh ON sit.sale_id = sh.sale_id
                WHERE sit.customer_order_item_id = itm.customer_order_item_id
                  AND ISNULL(sh.sale_status, N'') NOT IN (N'" & "CANCELLED".Replace("'", "''") & "', N'" & "DRAFT".Replace("'", "''") & "')
                  AND sh.sale_id <> " & If(EditID > 0, EditID, 0).ToString() & "
            ) sale_used
            WHERE itm.customer_order_item_id IN (" & ids & ")
            ORDER BY ord.customer_order_id, itm.customer_order_item_id
        "
        Dim dt As DataTable = cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then
            msg_confirm("ไม่พบรายการออเดอร์ลูกค้าที่เลือก", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' The first row's customer becomes the reference for both checks below.
        Dim selectedCustomerID As Integer = CInt(dt.Rows(0)!customer_id)
        ' A different customer is rejected only when the grid already has item rows. With an empty
        ' grid, ApplyCustomerOrderHeader replaces the current customer.
        If CustomerID > 0 AndAlso CustomerID <> selectedCustomerID AndAlso CountItemRows() > 0 Then
            msg_confirm("ใบขาย/เบิก 1 ใบเลือกได้เฉพาะรายการของลูกค้าคนเดียวกันเท่านั้น", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If
        ' All selected items must share the first row's customer, since the header takes one
        ' customer.
        If dt.AsEnumerable().Any(Function(row) CInt(row!customer_id) <> selectedCustomerID) Then
            msg_confirm("รายการที่เลือกมีลูกค้าคนละราย กรุณาเลือกเฉพาะลูกค้าคนเดียวกัน", "แจ้งเตือน")
            EnsureBlankRow()
            Return False
        End If

        ' The header is applied before any rows are added, and it stays changed even if every row
        ' is then skipped.
        ApplyCustomerOrderHeader(dt)

        Dim addedCount As Integer = 0
        For Each dr As DataRow In dt.Rows
            Dim customerOrderItemID As Integer = CInt(dr!customer_order_item_id)
            ' Items already in the grid are skipped, so picking the same order item twice does not
            ' duplicate it.
            If CustomerOrderItemAlreadyExists(customerOrderItemID) Then Continue For

            ' Items with nothing left to sell are skipped; for example, 5 ordered and 5 already
            ' used gives 0.
            Dim saleQty As Decimal = ToDecimal(dr!sale_remaining_qty)
            If saleQty <= 0D Then Continue For

            AddCustomerOrderSaleRow(dr, saleQty)
            addedCount += 1
        Next

        Rows_level()
        CalculateTotal()
        EnsureBlankRow()

        If addedCount = 0 Then
            msg_confirm("รายการที่เลือกถูกนำเข้าใบขาย/เบิกนี้แล้ว หรือไม่มียอดคงเหลือสำหรับเปิด IS", "แจ้งเตือน")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Copies the customer from the first row, which is valid because LoadCustomerOrderItems has
    ''' already checked that every row shares that customer.
    ''' </summary>
    Private Sub ApplyCustomerOrderHeader(dt As DataTable)
        If dt.Rows.Count = 0 Then Exit Sub

        Dim selectedRow As DataRow = dt.Rows(0)
        CustomerID = CInt(selectedRow!customer_id)
        txt_customer_code.Text = selectedRow!customer_code.ToString()
        txt_customer_name.Text = selectedRow!customer_name.ToString() & " (" & selectedRow!customer_short_name.ToString() & ")"
        txt_customer_sale_contact.Text = selectedRow!customer_contact.ToString()
        txt_customer_sale_phone.Text = selectedRow!customer_phone.ToString()
        txt_delivery_address.Text = selectedRow!customer_address.ToString()
        txt_credit_days.Text = If(IsDBNull(selectedRow!credit_day), "0", selectedRow!credit_day.ToString())
        ApplyPaymentTypeDefaultFromCreditDays()
        ' New reference numbers are merged with those already in the box rather than replacing
        ' them.
        SetCustomerReferenceNumber(GetCombinedCustomerReferenceNumbers(dt), True)
        Dim customerOrderIDs = dt.AsEnumerable().
            Select(Function(row) CInt(row!customer_order_id)).
            Distinct().
            ToList()
        ' CustomerOrderID is set only when the rows come from one distinct order. With two orders
        ' it becomes 0, while the text box lists both numbers.
        CustomerOrderID = If(customerOrderIDs.Count = 1, customerOrderIDs(0), 0)
        Dim combinedNo As String = GetCombinedCustomerOrderNumbers(dt)
        ' An empty combined result leaves the existing text untouched.
        If combinedNo <> "" Then txt_customer_order_number.Text = combinedNo

        Dim requiredDates = dt.AsEnumerable().
            Where(Function(row) Not IsDBNull(row!required_date)).
            Select(Function(row) CDate(row!required_date)).
            ToList()
        ' The earliest non-null required date becomes the delivery date, so with two dates the
        ' earlier one wins.
        If requiredDates.Count > 0 Then DateTime_delivery_date.Value = requiredDates.Min()
        ' The due date is recomputed only for credit payment. It runs after the delivery date and
        ' the payment default at 363 have both been set.
        If Combo_payment_type.Text = PaymentTypeCredit Then CalculateAndSetDueDate()
    End Sub

    ''' <summary>
    ''' Keeps the numbers already in the text box (split on commas, trimmed, blanks dropped) and
    ''' then appends each new number not yet in the list, preserving order. For example, "A1, A2"
    ''' plus rows A2 and A3 gives "A1, A2, A3". Matching is exact text comparison.
    ''' </summary>
    Private Function GetCombinedCustomerOrderNumbers(dt As DataTable) As String
        Dim values As New List(Of String)

        If txt_customer_order_number.Text.Trim() <> "" Then
            values.AddRange(txt_customer_order_number.Text.Split(",").
                Select(Function(value) value.Trim()).
                Where(Function(value) value <> ""))
        End If

        For Each dr As DataRow In dt.Rows
            Dim customerOrderNumber As String = dr!customer_order_number.ToString().Trim()
            If customerOrderNumber <> "" AndAlso Not values.Contains(customerOrderNumber) Then
                values.Add(customerOrderNumber)
            End If
        Next

        Return String.Join(", ", values)
    End Function

    ''' <summary>
    ''' Applies the same merge as GetCombinedCustomerOrderNumbers to the customer reference numbers.
    ''' </summary>
    Private Function GetCombinedCustomerReferenceNumbers(dt As DataTable) As String
        Dim values As New List(Of String)

        If txt_customer_reference_no.Text.Trim() <> "" Then
            values.AddRange(txt_customer_reference_no.Text.Split(",").
                Select(Function(value) value.Trim()).
                Where(Function(value) value <> ""))
        End If

        For Each dr As DataRow In dt.Rows
            Dim referenceNumber As String = dr!customer_reference_no.ToString().Trim()
            If referenceNumber <> "" AndAlso Not values.Contains(referenceNumber) Then
                values.Add(referenceNumber)
            End If
        Next

        Return String.Join(", ", values)
    End Function

End Class
