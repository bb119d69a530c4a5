' Loads a saved sale/withdrawal document into the form for editing and supplies the helpers and
' buttons used while editing it. LoadSaleForEdit reads the header with its customer and fills the
' header controls. LoadSaleItems then rebuilds DataGridView1, one row per stored item, and
' attaches a SaleItemTag holding the ids, per-unit weights and remaining sellable quantity that
' the cells do not show. After that the IV link is checked and the edit lock applied.
' UpdateCustomerOrderSaleItemStatuses runs on the caller's connection and transaction and resets
' order item statuses from quantities on counted sales. The quotation-reference and copy-row
' buttons are both refused while IsRelatedIVLocked is true.
Imports System.Data.SqlClient
Imports System.Linq
Partial Public Class frmPipeSale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fixed cell positions in DataGridView1 rows. The loading and copy code index cells by these
    ''' numbers, so they have to follow the grid's column order.
    ''' </summary>
    Friend Class GridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const ProductCode As Integer = 2
        Public Const PipeGrade As Integer = 3
        Public Const ProductName As Integer = 4
        Public Const WeightActual As Integer = 5
        Public Const ItemStatus As Integer = 6
        Public Const Location As Integer = 7
        Public Const ItemRemark As Integer = 8
        Public Const Quantity As Integer = 9
        Public Const UnitPrice As Integer = 10
        Public Const DiscountAmount As Integer = 11
        Public Const TotalAmount As Integer = 12
    End Class

    ''' <summary>
    ''' One share of a row's quantity tied to a customer order item and/or quotation item, with its
    ''' own sellable cap and discount.
    ''' </summary>
    Private Class SaleSourcePart
        Public Property CustomerOrderItemID As Integer
        Public Property QuotationItemID As Integer
        Public Property Quantity As Decimal
        Public Property MaxSaleQty As Decimal
        Public Property DiscountAmount As Decimal
    End Class

    ''' <summary>
    ''' Holds a list of source parts. A SaleItemTag can point to one through CopyAllocationGroup.
    ''' </summary>
    Private Class SaleCopyAllocationGroup
        Public Property Sources As New List(Of SaleSourcePart)
    End Class

    ''' <summary>
    ''' Stored in each item row's Tag. LoadSaleItems sets only the ids, weights and MaxSaleQty. The
    ''' other members keep their defaults on load: empty Sources, False flags, an empty
    ''' DeclinedMergeKey and no CopyAllocationGroup.
    ''' </summary>
    Private Class SaleItemTag
        Public Property PipeID As Integer
        Public Property WarehouseID As Integer
        Public Property LocationID As Integer
        ''' <summary>
        ''' Defaults to a database null rather than Nothing, so an unset stage already reads as
        ''' DBNull.
        ''' </summary>
        Public Property PipeStage As Object = DBNull.Value
        Public Property QuotationItemID As Integer
        Public Property CustomerOrderItemID As Integer
        ''' <summary>
        ''' Filled at load as the stored total standard weight divided by quantity.
        ''' </summary>
        Public Property WeightStdPerUnit As Decimal
        ''' <summary>
        ''' Filled at load with the stored weight_actual_kg as is, without dividing by quantity.
        ''' </summary>
        Public Property WeightActualPerUnit As Decimal
        ''' <summary>
        ''' Ordered quantity minus quantity on other counted sales, or 0 when the row has no
        ''' customer order item. For example, 100 ordered and 60 on other sales gives 40.
        ''' </summary>
        Public Property MaxSaleQty As Decimal
        Public Property Sources As New List(Of SaleSourcePart)()
        Public Property RequireExplicitLocation As Boolean
        Public Property MergeAfterQuantityEdit As Boolean
        Public Property DeclinedMergeKey As String = ""
        Public Property CopyAllocationGroup As SaleCopyAllocationGroup
    End Class

    ''' <summary>
    ''' Recomputed on every read by calling AllocateCopiedSaleRowSources. Nothing is cached, so two
    ''' reads run the allocation twice.
    ''' </summary>
    Private ReadOnly Property CopiedSaleRowSources(row As DataGridViewRow) As List(Of SaleSourcePart)
        Get
            Return AllocateCopiedSaleRowSources(row)
        End Get
    End Property

    ''' <summary>
    ''' Works inside the caller's connection and transaction, so its queries see sale rows written
    ''' earlier in that same transaction. A null or empty list returns at once and skips the
    ''' delivery-status refresh at the end.
    ''' </summary>
    Private Sub UpdateCustomerOrderSaleItemStatuses(customerOrderItemIDs As List(Of Integer), activeConnection As SqlConnection, transaction As SqlTransaction)
        If customerOrderItemIDs Is Nothing OrElse customerOrderItemIDs.Count = 0 Then Return

        ' Duplicate ids are handled once. Ids of zero or below mean no order link and are skipped.
        For Each customerOrderItemID In customerOrderItemIDs.Distinct()
            If customerOrderItemID <= 0 Then Continue For

            ' Both stay zero when the order item row is not found, which leads to the
            ' production-finished status below.
            Dim orderQty As Decimal = 0D
            Dim allocatedSaleQty As Decimal = 0D

            Using statusCmd As New SqlCommand("
                SELECT
                    ISNULL(itm.quantity_ordered, 0) AS quantity_ordered,
                    ISNULL(sale_used.sale_qty, 0) AS sale_qty
                FROM tbl_pipe_customer_order_item itm
                OUTER APPLY
                (
                    SELECT SUM(ISNULL(sit.quantity, 0)) AS sale_qty
                    FROM tbl_pipe_sale_item sit
                    INNER JOIN tbl_pipe_sale_header sh ON sit.sale_id = sh.sale_id
                    WHERE sit.customer_order_item_id = itm.customer_order_item_id
                      AND ISNULL(sh.sale_status, N'') NOT IN (@cancelled_status, @draft_status)
                ) sale_used
                WHERE itm.customer_order_item_id = @customer_order_item_id
            ", activeConnection, transaction)
                statusCmd.Parameters.AddWithValue("@customer_order_item_id", customerOrderItemID)
                ' Sale headers store status codes. Sales that are CANCELLED or DRAFT do not count
                ' toward the allocated quantity.
                statusCmd.Parameters.AddWithValue("@cancelled_status", "CANCELLED")
                statusCmd.Parameters.AddWithValue("@draft_status", "DRAFT")

                Using reader = statusCmd.ExecuteReader()
                    If reader.Read() Then
                        orderQty = ToDecimal(reader("quantity_ordered"))
                        allocatedSaleQty = ToDecimal(reader("sale_qty"))
                    End If
                End Using
            End Using

            ' Any counted sale quantity above zero sets the Thai status meaning waiting to issue
            ' an IV. Otherwise the item goes back to the production-finished text. For example, 3
            ' pieces on a confirmed sale gives waiting; once that sale is cancelled the sum is 0,
            ' so the item reverts.
            Dim newStatus As String = "ผลิตเสร็จ"
            If allocatedSaleQty > 0D Then newStatus = "รอออกIV"

            Using updateCmd As New SqlCommand("
                UPDATE tbl_pipe_customer_order_item
                SET item_status = @item_status
                WHERE customer_order_item_id = @customer_order_item_id
                  AND ISNULL(item_status, N'') <> @cancelled_status
            ", activeConnection, transaction)
                updateCmd.Parameters.AddWithValue("@item_status", newStatus)
                updateCmd.Parameters.AddWithValue("@customer_order_item_id", customerOrderItemID)
                ' Order item statuses use Thai text, unlike the header codes above. Items already
                ' in the cancelled text are left untouched.
                updateCmd.Parameters.AddWithValue("@cancelled_status", "ยกเลิก")
                updateCmd.ExecuteNonQuery()
            End Using
        Next

        ' Receives the list as passed in, duplicates and non-positive ids included, and runs in
        ' the same transaction.
        M_pipe_production_process.RefreshCustomerOrderDeliveryStatusForItems(customerOrderItemIDs, activeConnection, transaction)
    End Sub

#Region "Edit Sale"
    ''' <summary>
    ''' If no header is found, a warning is shown and the method returns before EditID, FormMode or
    ''' any control changes. Item rows are loaded after the header fields. The IV check and lock
    ''' come last, once all controls are filled.
    ''' </summary>
    Friend Sub LoadSaleForEdit(saleID As Integer)
        M_cd.Sql = "
            SELECT
                sale.*,
                cus.customer_code,
                cus.customer_name,
                cus.customer_short_name,
                cus.customer_contact,
                cus.customer_phone
            FROM tbl_pipe_sale_header sale
            LEFT JOIN tbl_pipe_customer cus ON sale.customer_id = cus.customer_id
            WHERE sale.sale_id = " & saleID.ToString()

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        If dt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลใบขาย/เบิกสินค้า", "แจ้งเตือน")
            Exit Sub
        End If

        Dim row As DataRow = dt.Rows(0)

        ' These two values put the form in edit mode. btn_ad_item_coppy_Click tests both before
        ' re-querying the IV link.
        EditID = saleID
        FormMode = "Edit"

        ' Ids that are missing, null or non-numeric become 0, so a sale without a quotation or
        ' customer order gets 0 here.
        CustomerID = GetDataRowInteger(row, "customer_id")
        QuotationID = GetDataRowInteger(row, "quotation_id")
        CustomerOrderID = GetDataRowInteger(row, "customer_order_id")

        txt_sale_number.Text = GetDataRowString(row, "sale_number")

        ' A null sale_date leaves the date control with whatever value it already held. The same
        ' holds for the delivery and due dates below.
        If Not IsDBNull(row("sale_date")) Then
            SetLoadedSaleDate(CDate(row("sale_date")))
        End If

        txt_quotation_number.Text = GetDataRowString(row, "quotation_number")
        txt_customer_order_number.Text = GetDataRowString(row, "customer_order_number")

        txt_customer_code.Text = GetDataRowString(row, "customer_code")
        txt_customer_name.Text = BuildCustomerDisplayName(
            GetDataRowString(row, "customer_name"),
            GetDataRowString(row, "customer_short_name")
        )

        SetCustomerReferenceNumber(GetDataRowString(row, "customer_reference_no"), False)

        txt_customer_sale_contact.Text = GetDataRowString(row, "customer_contact")
        txt_customer_sale_phone.Text = GetDataRowString(row, "customer_phone")

        txt_delivery_address.Text = GetDataRowString(row, "delivery_address")
        ' Only delivery_date is checked for column existence before it is indexed.
        If dt.Columns.Contains("delivery_date") AndAlso Not IsDBNull(row("delivery_date")) Then
            DateTime_delivery_date.Value = CDate(row("delivery_date"))
        End If

        Combo_payment_type.Text = GetDataRowString(row, "payment_type")
        Combo_payment_status.Text = GetDataRowString(row, "payment_status")
        ' An empty or null credit_days is shown as "0".
        txt_credit_days.Text = If(GetDataRowString(row, "credit_days") = "", "0", GetDataRowString(row, "credit_days"))

        If Not IsDBNull(row("due_date")) Then
            DateTime_due_date.Value = CDate(row("due_date"))
        End If

        ' The stored status code is turned into its display text before it reaches the combo.
        Combo_sale_status.Text = M_pipe_production_process.GetPipeSaleStatusDisplay(GetDataRowString(row, "sale_status"))

        txt_total_price.Text = FormatNumberValue(GetDataRowValue(row, "total_before_discount"))
        txt_discountAmount.Text = FormatNumberValue(GetDataRowValue(row, "discount_amount"))
        txt_total_priceNext.Text = FormatNumberValue(GetDataRowValue(row, "amount_after_discount"))

        ' A null vat_type leaves the VAT-inclusive box unchecked.
        chk_vatType_include.Checked = Not IsDBNull(row("vat_type")) AndAlso CBool(row("vat_type"))
        ' Trailing zeros are dropped: 7.00 shows as "7 %" and 7.50 as "7.5 %".
        txt_vat_percent.Text = ToDecimal(GetDataRowValue(row, "vat_percent")).ToString("0.##") & " %"
        txt_vatAmount.Text = FormatNumberValue(GetDataRowValue(row, "vat_amount"))
        txt_total_price_Grand.Text = FormatNumberValue(GetDataRowValue(row, "net_total"))

        txt_sale_remark.Text = GetDataRowString(row, "sale_remark")

        LoadSaleItems(saleID)
        ' The result is kept in SaleHasRelatedIV. The copy button refreshes it again before adding
        ' a row.
        SaleHasRelatedIV = HasRelatedIV(saleID, Nothing, Nothing)
        ApplyRelatedIVEditLock()

        btn_confirm.Text = "แก้ไขข้อมูล"
        btn_confirm.ForeColor = Color.Red
    End Sub
    ''' <summary>
    ''' Gives one "no value" result, DBNull, for a missing row, a missing column or a null field.
    ''' This lets callers read columns that a sale.* select may not return.
    ''' </summary>
    Private Function GetDataRowValue(row As DataRow, columnName As String) As Object
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse IsDBNull(row(columnName)) Then
            Return DBNull.Value
        End If

        Return row(columnName)
    End Function

    ''' <summary>
    ''' Returns trimmed text, or "" when GetDataRowValue reports no value.
    ''' </summary>
    Private Function GetDataRowString(row As DataRow, columnName As String) As String
        Dim value As Object = GetDataRowValue(row, columnName)

        If value Is Nothing OrElse IsDBNull(value) Then
            Return ""
        End If

        Return value.ToString().Trim()
    End Function

    ''' <summary>
    ''' Parses the trimmed text. Anything that is not a plain integer, such as "12.00", gives 0, and
    ''' so does an empty string.
    ''' </summary>
    Private Function GetDataRowInteger(row As DataRow, columnName As String) As Integer
        Dim result As Integer = 0

        Integer.TryParse(GetDataRowString(row, columnName), result)

        Return result
    End Function



    ''' <summary>
    ''' Examples: "ABC Trading" and "ABC" give "ABC Trading (ABC)"; "" and "ABC" give "ABC"; two
    ''' empty values give "". Nothing is treated as empty.
    ''' </summary>
    Private Function BuildCustomerDisplayName(customerName As String, customerShortName As String) As String
        customerName = If(customerName, "").Trim()
        customerShortName = If(customerShortName, "").Trim()

        If customerName <> "" AndAlso customerShortName <> "" Then
            Return customerName & " (" & customerShortName & ")"
        End If

        If customerName <> "" Then
            Return customerName
        End If

        Return customerShortName
    End Function
    ''' <summary>
    ''' The safe_* aliases turn nulls into 0 or "", so the reads below never meet DBNull.
    ''' max_sale_qty subtracts only quantities on other counted sales, so this row's own quantity
    ''' stays inside its cap. Rows are added in sale_item_id order.
    ''' </summary>
    Private Sub LoadSaleItems(saleID As Integer)
        M_cd.Sql = "
            SELECT
                itm.*,
                ISNULL(itm.quotation_item_id, 0) AS safe_quotation_item_id,
                ISNULL(itm.customer_order_item_id, 0) AS safe_customer_order_item_id,
                ISNULL(itm.pipe_id, 0) AS safe_pipe_id,
                ISNULL(itm.warehouse_id, 0) AS safe_warehouse_id,
                ISNULL(itm.location_id, 0) AS safe_location_id,
                ISNULL(itm.quantity, 0) AS safe_quantity,
                ISNULL(itm.weight_std_kg, 0) AS safe_weight_std_kg,
                ISNULL(itm.weight_actual_kg, 0) AS safe_weight_actual_kg,
                ISNULL(itm.unit_price, 0) AS safe_unit_price,
                ISNULL(itm.discount_amount, 0) AS safe_discount_amount,
                ISNULL(itm.total_amount, 0) AS safe_total_amount,
                ISNULL(itm.item_status, N'') AS safe_item_status,
                ISNULL(itm.item_remark, N'') AS safe_item_remark,
                ISNULL(lc.location_name, N'') AS location_name,
                CASE
                    WHEN ISNULL(wh.warehouse_name, N'') <> N'' AND ISNULL(lc.location_name, N'') <> N''
                        THEN wh.warehouse_name + N' / ' + lc.location_name
                    ELSE COALESCE(NULLIF(lc.location_name, N''), NULLIF(wh.warehouse_name, N''), N'')
                END AS location_display,
                prd.pipe_code,
                prd.pipe_name,
                ISNULL(itm.item_pipe_grade, N'') AS item_pipe_grade,
                ISNULL(itm.item_product_name, N'') AS item_product_name,
                ISNULL(prd.pipe_grade, N'') AS pipe_grade,
                ISNULL(prd.pipe_size, N'') AS pipe_size,
                ISNULL(ord.quantity_ordered, 0) AS quantity_ordered,
                ISNULL(sale_used.sale_qty, 0) AS other_sale_qty,
                CASE
                    WHEN ISNULL(itm.customer_order_item_id, 0) > 0
                    THEN ISNULL(ord.quantity_ordered, 0) - ISNULL(sale_used.sale_qty, 0)
                    ELSE 0
                END AS max_sale_qty
            FROM tbl_pipe_sale_item itm
            LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
            LEFT JOIN tbl_pipe_customer_order_item ord ON itm.customer_order_item_id = ord.customer_order_item_id
            LEFT JOIN tbl_pipe_location lc ON itm.location_id = lc.location_id
            LEFT JOIN tbl_pipe_warehouse wh ON ISNULL(itm.warehouse_id, lc.warehouse_id) = wh.warehouse_id
            OUTER APPLY
            (
                SELECT SUM(ISNULL(other_itm.quantity, 0)) AS sale_qty
                FROM tbl_pipe_sale_item other_itm
                INNER JOIN tbl_pipe_sale_header other_hdr ON other_itm.sale_id = other_hdr.sale_id
                WHERE other_itm.customer_order_item_id = itm.customer_order_item_id
                  AND other_itm.sale_id <> itm.sale_id
                  AND ISNULL(other_hdr.sale_status, N'') NOT IN (N'" & "CANCELLED".Replace("'", "''") & "', N'" & "DRAFT".Replace("'", "''") & "')
            ) sale_used
            WHERE itm.sale_id = " & saleID.ToString() & "
            ORDER BY itm.sale_item_id
        "


        ' Any rows already in the grid, including unsaved edits, are discarded before the reload.
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        DataGridView1.Rows.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1
            Dim rowIndex As Integer = DataGridView1.Rows.Add()
            Dim gridRow As DataGridViewRow = DataGridView1.Rows(rowIndex)

            gridRow.Height = 28

            ' Standard weight per unit is the total divided by quantity: 60 kg over 5 pieces gives
            ' 12. A quantity of zero gives 0 and avoids dividing by zero.
            gridRow.Tag = New SaleItemTag() With {
                .PipeID = GetDataRowInteger(dt.Rows(i), "safe_pipe_id"),
                .WarehouseID = GetDataRowInteger(dt.Rows(i), "safe_warehouse_id"),
                .LocationID = GetDataRowInteger(dt.Rows(i), "safe_location_id"),
                .QuotationItemID = GetDataRowInteger(dt.Rows(i), "safe_quotation_item_id"),
                .CustomerOrderItemID = GetDataRowInteger(dt.Rows(i), "safe_customer_order_item_id"),
                .WeightStdPerUnit = If(ToDecimal(GetDataRowValue(dt.Rows(i), "safe_quantity")) > 0D, ToDecimal(GetDataRowValue(dt.Rows(i), "safe_weight_std_kg")) / ToDecimal(GetDataRowValue(dt.Rows(i), "safe_quantity")), 0D),
                .WeightActualPerUnit = ToDecimal(GetDataRowValue(dt.Rows(i), "safe_weight_actual_kg")),
                .MaxSaleQty = ToDecimal(GetDataRowValue(dt.Rows(i), "max_sale_qty"))
            }

            ' Column 0 is the ActionButton column.
            gridRow.Cells(0).Value = "..."
            gridRow.Cells(GridColumnIndex.ProductCode).Value = GetDataRowString(dt.Rows(i), "pipe_code")
            gridRow.Cells(GridColumnIndex.PipeGrade).Value = GetPipeSaleGrade(dt.Rows(i))
            gridRow.Cells(GridColumnIndex.ProductName).Value = GetPipeSaleDisplayName(dt.Rows(i))
            SetLoadedSaleLocationCell(gridRow, dt.Rows(i))
            gridRow.Cells(GridColumnIndex.ItemStatus).Value = M_pipe_production_process.GetPipeSaleStatusDisplay(GetDataRowString(dt.Rows(i), "safe_item_status"))
            gridRow.Cells(GridColumnIndex.ItemRemark).Value = GetDataRowString(dt.Rows(i), "safe_item_remark")
            ' Convert.ToString turns a null item_remark into "" before it is passed to the remark
            ' binding.
            M_pipe_global.BindPipeItemRemark(
                gridRow.Cells(GridColumnIndex.ItemRemark),
                saleID,
                GetDataRowInteger(dt.Rows(i), "sale_item_id"),
                Convert.ToString(dt.Rows(i)("item_remark"))
            )
            ' Shown as a whole number with group separators, rounded: 1234.6 becomes "1,235".
            gridRow.Cells(GridColumnIndex.Quantity).Value = ToDecimal(GetDataRowValue(dt.Rows(i), "safe_quantity")).ToString("#,##0")
            gridRow.Cells(GridColumnIndex.UnitPrice).Value = FormatNumberValue(GetDataRowValue(dt.Rows(i), "safe_unit_price"))
            gridRow.Cells(GridColumnIndex.DiscountAmount).Value = FormatNumberValue(GetDataRowValue(dt.Rows(i), "safe_discount_amount"))
            gridRow.Cells(GridColumnIndex.TotalAmount).Value = FormatNumberValue(GetDataRowValue(dt.Rows(i), "safe_total_amount"))
        Next

        ' Renumbers rows first, then appends the blank entry row, then totals the grid.
        Rows_level()
        EnsureBlankRow()
        CalculateTotal()
    End Sub

    ''' <summary>
    ''' Shows the stored location as plain text instead of the column's own cell type. If the names
    ''' are empty but a location id exists, "Location ID n" is shown; with no id the cell is blank.
    ''' </summary>
    Private Sub SetLoadedSaleLocationCell(row As DataGridViewRow, dataRow As DataRow)
        If row Is Nothing Then Exit Sub

        Dim tag = TryCast(row.Tag, SaleItemTag)
        Dim locationDisplay As String = GetDataRowString(dataRow, "location_display")

        If locationDisplay = "" AndAlso tag IsNot Nothing AndAlso tag.LocationID > 0 Then
            locationDisplay = "Location ID " & tag.LocationID.ToString()
        End If

        ' The indexer swaps in a text box cell at the Location position. If the row then has more
        ' cells than the grid has columns, the cell after it is removed. The row must already
        ' belong to a grid, because row.DataGridView is read here.
        row.Cells(GridColumnIndex.Location) = New DataGridViewTextBoxCell() : If row.Cells.Count > row.DataGridView.ColumnCount Then row.Cells.RemoveAt(GridColumnIndex.Location + 1)
        row.Cells(GridColumnIndex.Location).Value = locationDisplay
    End Sub

#End Region

#Region "Open Quotation Select"
    ''' <summary>
    ''' Refused while the sale is IV-locked. Otherwise PrepareSaleReferenceSelection(True) must
    ''' succeed before the quotation item dialog opens modally, owned by this form.
    ''' </summary>
    Private Sub txt_quotation_number_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_quotation_number.ButtonClick
        If IsRelatedIVLocked() Then
            M_cd.msg_confirm("ใบขาย/เบิกนี้ถูกนำไปออก IV แล้ว ไม่สามารถเปลี่ยนอ้างอิงใบเสนอราคาได้", "แจ้งเตือน")
            Exit Sub
        End If

        If Not PrepareSaleReferenceSelection(True) Then Exit Sub

        frmPipeQuotation_item_select.ShowDialog(Me)
    End Sub
#End Region


#Region "CoppyRow And Link "
    ''' <summary>
    ''' In edit mode the IV link is re-queried, so the lock reflects IVs issued since the sale was
    ''' loaded. The lock is reapplied when the copy is refused.
    ''' </summary>
    Private Sub btn_ad_item_coppy_Click(sender As Object, e As EventArgs) Handles btn_ad_item_coppy.Click
        If FormMode = "Edit" AndAlso EditID > 0 Then
            SaleHasRelatedIV = HasRelatedIV(EditID, Nothing, Nothing)
        End If

        If IsRelatedIVLocked() Then
            M_cd.msg_confirm("ใบขาย/เบิกนี้ถูกนำไปออก IV แล้ว ไม่สามารถเพิ่มแถวสินค้าได้", "แจ้งเตือน")
            ApplyRelatedIVEditLock()
            Exit Sub
        End If

        ' Pushes the editing control's value into its cell before EndEdit, so the copy and the
        ' merges work from what the user typed. A failed EndEdit stops the copy.
        If DataGridView1.IsCurrentCellDirty Then DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
        If Not DataGridView1.EndEdit() Then
            M_cd.msg_confirm("กรุณาตรวจสอบค่าที่กำลังแก้ไขในตารางก่อนเพิ่มแถว", "แจ้งเตือน")
            Exit Sub
        End If
        If Not ProcessPendingSaleRowMerges() Then Exit Sub

        ' The current row must be an item row. The blank entry row or no selection is refused with
        ' a message.
        Dim sourceRow As DataGridViewRow = DataGridView1.CurrentRow
        If Not IsItemRow(sourceRow) Then
            M_cd.msg_confirm("กรุณาเลือกรายการสินค้าที่ต้องการเพิ่มแถว", "แจ้งเตือน")
            Exit Sub
        End If

        ' After the copy the grid is renumbered and totalled, then the blank row is restored.
        Dim newRow As DataGridViewRow = AddCopiedSaleRow(sourceRow)
        Rows_level()
        CalculateTotal()
        EnsureBlankRow()

        ' The new row opens in its Location cell, ready for the user to choose where the copied
        ' quantity comes from.
        DataGridView1.CurrentCell = newRow.Cells(GridColumnIndex.Location)
        DataGridView1.BeginEdit(True)
    End Sub

#End Region

End Class
