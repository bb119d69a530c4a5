' Provides the invoice form's grid helpers, its totals arithmetic and two status roll-ups that run
' inside a transaction the caller supplies. Each grid row carries an InvoiceItemTag in its Tag.
' IsItemRow counts a row as a real item only when that tag has a positive PipeID and a non-blank
' product code, and most helpers filter rows through it. A row edit goes through
' CalculateRowTotal, which refreshes the weight and line total, and CalculateTotal then sums those
' cells into the header text boxes. The two refresh routines first read quantities or counts, then
' run a guarded UPDATE on the same connection and transaction.
Imports System.Data.SqlClient

Partial Public Class frmPipeInvoice
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Nested Types"

    ''' <summary>
    ''' Per-row state kept in DataGridViewRow.Tag. WarehouseID and LocationID default to
    ''' DBNull.Value, so an unset value reads as a database null, and SafeToInteger turns it into 0
    ''' when building duplicate keys. MaxIVQty is the ceiling that ValidateRowQuantityLimit checks.
    ''' A non-empty SourceIssue stops RecalculateWeightActualFromQuantity from overwriting the
    ''' weight cell.
    ''' </summary>
    Private Class InvoiceItemTag
        Public Property SaleID As Integer
        Public Property SaleItemID As Integer
        Public Property PipeID As Integer
        Public Property WarehouseID As Object = DBNull.Value
        Public Property LocationID As Object = DBNull.Value
        Public Property WeightStdPerUnit As Decimal
        Public Property WeightActualPerUnit As Decimal
        Public Property MaxIVQty As Decimal
        Public Property SourceIssue As String = ""
    End Class

    ''' <summary>
    ''' Cells are addressed by these positions, so the constants must match DataGridView1's column
    ''' order. AddBlankRow and Rows_level also write to indexes 0 and 1 directly, which are
    ''' ActionButton and RowNo.
    ''' </summary>
    Friend Class GridColumnIndex
        Public Const ActionButton As Integer = 0
        Public Const RowNo As Integer = 1
        Public Const SaleNumber As Integer = 2
        Public Const ProductCode As Integer = 3
        Public Const PipeGrade As Integer = 4
        Public Const ProductName As Integer = 5
        Public Const WeightActual As Integer = 6
        Public Const ItemRemark As Integer = 7
        Public Const LocationName As Integer = 8
        Public Const Quantity As Integer = 9
        Public Const UnitPrice As Integer = 10
        Public Const DiscountAmount As Integer = 11
        Public Const TotalAmount As Integer = 12
    End Class

#End Region

#Region "Private Helper Functions"

    ''' <summary>
    ''' Sets one customer order item's status from three live quantities. The first is the ordered
    ''' quantity. The second is the quantity sold on sales that are neither CANCELLED nor DRAFT. The
    ''' third is the quantity invoiced from those sales on invoices that are not CANCELLED.
    ''' Non-positive IDs are ignored. Both commands are bound to the passed transaction, so they see
    ''' rows written earlier in that same transaction.
    ''' </summary>
    Private Sub RefreshCustomerOrderItemSaleInvoiceStatus(
        customerOrderItemID As Integer,
        activeConnection As SqlConnection,
        transaction As SqlTransaction
    )
        If customerOrderItemID <= 0 Then Return

        Dim OrderedQty As Decimal = 0
        Dim SaleQty As Decimal = 0
        Dim InvoiceQty As Decimal = 0

        ' OUTER APPLY keeps the item row even when it has no sales or invoices. SUM then returns
        ' NULL, and ISNULL turns it into 0. If the ID matches no item, no row is read and all
        ' three quantities stay 0.
        Using qtyCmd As New SqlCommand("
            SELECT
                ISNULL(itm.quantity_ordered, 0) AS quantity_ordered,
                ISNULL(sale_used.sale_qty, 0) AS sale_qty,
                ISNULL(iv_used.iv_qty, 0) AS iv_qty
            FROM tbl_pipe_customer_order_item itm
            OUTER APPLY
            (
                SELECT SUM(ISNULL(sit.quantity, 0)) AS sale_qty
                FROM tbl_pipe_sale_item sit
                INNER JOIN tbl_pipe_sale_header sh ON sit.sale_id = sh.sale_id
                WHERE sit.customer_order_item_id = itm.customer_order_item_id
                  AND ISNULL(sh.sale_status, N'') NOT IN (@sale_cancelled_status, @sale_draft_status)
            ) sale_used
            OUTER APPLY
            (
                SELECT SUM(ISNULL(ii.quantity, 0)) AS iv_qty
                FROM tbl_pipe_sale_item sit
                INNER JOIN tbl_pipe_sale_header sh ON sit.sale_id = sh.sale_id
                INNER JOIN tbl_pipe_iv_item ii ON ii.sale_item_id = sit.sale_item_id
                INNER JOIN tbl_pipe_iv_header ih ON ii.iv_id = ih.iv_id
                WHERE sit.customer_order_item_id = itm.customer_order_item_id
                  AND ISNULL(sh.sale_status, N'') NOT IN (@sale_cancelled_status, @sale_draft_status)
                  AND ISNULL(ih.iv_status, N'') <> @iv_cancelled_status
            ) iv_used
            WHERE itm.customer_order_item_id = @customer_order_item_id
        ", activeConnection, transaction)
            qtyCmd.Parameters.AddWithValue("@customer_order_item_id", customerOrderItemID)
            qtyCmd.Parameters.AddWithValue("@sale_cancelled_status", "CANCELLED")
            qtyCmd.Parameters.AddWithValue("@sale_draft_status", "DRAFT")
            qtyCmd.Parameters.AddWithValue("@iv_cancelled_status", "CANCELLED")

            Using readerObj As SqlDataReader = qtyCmd.ExecuteReader()
                If readerObj.Read() Then
                    OrderedQty = ToDecimal(readerObj("quantity_ordered"))
                    SaleQty = ToDecimal(readerObj("sale_qty"))
                    InvoiceQty = ToDecimal(readerObj("iv_qty"))
                End If
            End Using
        End Using

        ' This default applies when nothing is sold or invoiced; the branches below replace it.
        Dim newItemStatus As String = "ผลิตเสร็จ"

        If InvoiceQty > 0 Then
            ' Invoiced quantity is compared against the larger of ordered and sold quantity.
            ' Example: ordered 10, sold 12, invoiced 10 gives 10 < 12, so the first literal is
            ' chosen; invoiced 12 picks the second.
            newItemStatus = If(InvoiceQty < Math.Max(OrderedQty, SaleQty), "ออกIVบางส่วน", "ออกIVครบ")
        ElseIf SaleQty > 0 Then
            newItemStatus = "รอออกIV"
        End If

        ' The WHERE clause skips items already carrying the cancelled literal, so this refresh
        ' never overwrites a cancelled item.
        Using updateCmd As New SqlCommand("
            UPDATE tbl_pipe_customer_order_item
            SET item_status = @item_status
            WHERE customer_order_item_id = @customer_order_item_id
              AND ISNULL(item_status, N'') <> @cancelled_status
        ", activeConnection, transaction)
            updateCmd.Parameters.AddWithValue("@item_status", newItemStatus)
            updateCmd.Parameters.AddWithValue("@customer_order_item_id", customerOrderItemID)
            updateCmd.Parameters.AddWithValue("@cancelled_status", "ยกเลิก")
            updateCmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Rolls item statuses up to the sale header. If every item is COMPLETED the header becomes
    ''' COMPLETED; if any item is COMPLETED or PARTIAL it becomes PARTIAL; otherwise it becomes
    ''' OPEN. A sale with no items is left untouched. A CANCELLED header is never overwritten.
    ''' </summary>
    Private Sub UpdateSaleHeaderStatusFromItems(
        saleIDValue As Integer,
        activeConnection As SqlConnection,
        transaction As SqlTransaction
    )
        Dim TotalItems As Integer = 0
        Dim CompletedItems As Integer = 0
        Dim PartialItems As Integer = 0

        Using cmd As New SqlCommand("
            SELECT
                COUNT(1) AS total_items,
                SUM(CASE WHEN ISNULL(item_status, N'') = @completed_status THEN 1 ELSE 0 END) AS completed_items,
                SUM(CASE WHEN ISNULL(item_status, N'') = @partial_status THEN 1 ELSE 0 END) AS partial_items
            FROM tbl_pipe_sale_item
            WHERE sale_id = @sale_id
        ", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@sale_id", saleIDValue)
            cmd.Parameters.AddWithValue("@completed_status", "COMPLETED")
            cmd.Parameters.AddWithValue("@partial_status", "PARTIAL")

            Using readerObj As SqlDataReader = cmd.ExecuteReader()
                If readerObj.Read() Then
                    ' SUM over zero matching rows returns NULL even though COUNT returns 0, which
                    ' is why each column is checked with IsDBNull.
                    TotalItems = If(readerObj.IsDBNull(readerObj.GetOrdinal("total_items")), 0, CInt(readerObj("total_items")))
                    CompletedItems = If(readerObj.IsDBNull(readerObj.GetOrdinal("completed_items")), 0, CInt(readerObj("completed_items")))
                    PartialItems = If(readerObj.IsDBNull(readerObj.GetOrdinal("partial_items")), 0, CInt(readerObj("partial_items")))
                End If
            End Using
        End Using

        If TotalItems <= 0 Then
            Return
        End If

        Dim headerStatus As String = "OPEN"
        ' Example: 3 items with 3 COMPLETED gives COMPLETED; 3 items with 1 COMPLETED gives
        ' PARTIAL; 3 items with none COMPLETED or PARTIAL gives OPEN.
        If CompletedItems >= TotalItems Then
            headerStatus = "COMPLETED"
        ElseIf CompletedItems > 0 OrElse PartialItems > 0 Then
            headerStatus = "PARTIAL"
        End If

        Using updateCmd As New SqlCommand("
            UPDATE tbl_pipe_sale_header
            SET sale_status = @sale_status,
                updated_at = GETDATE()
            WHERE sale_id = @sale_id
              AND ISNULL(sale_status, N'') <> @cancelled_status
        ", activeConnection, transaction)
            updateCmd.Parameters.AddWithValue("@sale_status", headerStatus)
            updateCmd.Parameters.AddWithValue("@sale_id", saleIDValue)
            updateCmd.Parameters.AddWithValue("@cancelled_status", "CANCELLED")
            updateCmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Collects distinct positive SaleItemIDs from item rows, in grid order. Rows with SaleItemID 0
    ''' are left out. The result has the same shape as GetExistingSaleItemIDsForInvoice, so the two
    ''' lists can be compared.
    ''' </summary>
    Private Function GetSaleItemIDsFromGrid() As List(Of Integer)
        Dim result As New List(Of Integer)

        For Each dr As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(dr) Then
                Continue For
            End If

            Dim info As InvoiceItemTag = CType(dr.Tag, InvoiceItemTag)
            If info.SaleItemID > 0 AndAlso Not result.Contains(info.SaleItemID) Then
                result.Add(info.SaleItemID)
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' Returns the distinct sale item IDs already stored for an invoice, reading inside the
    ''' caller's transaction. An ID of 0 or below returns an empty list without querying.
    ''' </summary>
    Private Function GetExistingSaleItemIDsForInvoice(
        ivID As Integer,
        activeConnection As SqlConnection,
        transaction As SqlTransaction
    ) As List(Of Integer)
        Dim result As New List(Of Integer)

        If ivID <= 0 Then
            Return result
        End If

        Using cmd As New SqlCommand("
            SELECT DISTINCT sale_item_id
            FROM tbl_pipe_iv_item
            WHERE iv_id = @iv_id
              AND ISNULL(sale_item_id, 0) > 0
        ", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@iv_id", ivID)

            Using readerObj As SqlDataReader = cmd.ExecuteReader()
                While readerObj.Read()
                    Dim saleItemID As Integer = CInt(readerObj("sale_item_id"))
                    If Not result.Contains(saleItemID) Then
                        result.Add(saleItemID)
                    End If
                End While
            End Using
        End Using

        Return result
    End Function

    ''' <summary>
    ''' Checks every row that has an InvoiceItemTag, including rows that IsItemRow would reject, so
    ''' a tagged row with a blank product code still counts as a match. A non-positive ID never
    ''' matches.
    ''' </summary>
    Private Function SaleItemAlreadyExists(saleItemID As Integer) As Boolean
        If saleItemID <= 0 Then Return False

        For Each dr As DataGridViewRow In DataGridView1.Rows
            Dim info As InvoiceItemTag = TryCast(dr.Tag, InvoiceItemTag)
            If info IsNot Nothing AndAlso info.SaleItemID = saleItemID Then
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' Stops at the first duplicate among item rows, shows its sale number, product code and
    ''' location, and moves the current cell to it. Rows linked to a sale item are keyed by that ID
    ''' alone. Other rows are keyed by sale, pipe, warehouse and location. Rows without a positive
    ''' SaleID or PipeID are never checked.
    ''' </summary>
    Private Function ValidateDuplicateSaleProducts() As Boolean
        Dim seenKeys As New HashSet(Of String)()

        For Each dr As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(dr) Then
                Continue For
            End If

            Dim info As InvoiceItemTag = CType(dr.Tag, InvoiceItemTag)
            If info.SaleID <= 0 OrElse info.PipeID <= 0 Then
                Continue For
            End If

            Dim duplicateKey As String
            ' Example: two rows with SaleItemID 0, SaleID 5, PipeID 7 and no warehouse or location
            ' both produce PIPE_LOCATION|5|7|0|0, so the second row is reported.
            If info.SaleItemID > 0 Then
                duplicateKey = "SALE_ITEM|" & info.SaleItemID.ToString()
            Else
                duplicateKey =
                    "PIPE_LOCATION|" &
                    info.SaleID.ToString() & "|" &
                    info.PipeID.ToString() & "|" &
                    SafeToInteger(info.WarehouseID).ToString() & "|" &
                    SafeToInteger(info.LocationID).ToString()
            End If

            If seenKeys.Contains(duplicateKey) Then
                M_cd.msg_confirm(
                    "พบรายการซ้ำในใบแจ้งหนี้" & vbCrLf &
                    "เลขที่ใบขาย: " & GetGridText(dr, GridColumnIndex.SaleNumber) & vbCrLf &
                    "รหัสสินค้า: " & GetGridText(dr, GridColumnIndex.ProductCode) & vbCrLf &
                    "สถานที่เก็บ: " & GetGridText(dr, GridColumnIndex.LocationName) & vbCrLf &
                    "กรุณาลบรายการซ้ำออกก่อนบันทึก",
                    "แจ้งเตือน"
                )

                DataGridView1.CurrentCell = dr.Cells(GridColumnIndex.ProductCode)
                Return False
            End If

            seenKeys.Add(duplicateKey)
        Next

        Return True
    End Function

    ''' <summary>
    ''' Returns False when the entered quantity exceeds MaxIVQty and sets the quantity cell's
    ''' ErrorText. ErrorText is cleared first, so a corrected value loses its old mark. Non-item
    ''' rows always pass, and so do all rows when the status combo maps to CANCELLED. Passing
    ''' showMessage as False marks the cell without showing a dialog.
    ''' </summary>
    Private Function ValidateRowQuantityLimit(
        row As DataGridViewRow,
        Optional showMessage As Boolean = True
    ) As Boolean
        If Not IsItemRow(row) Then
            Return True
        End If

        Dim quantityCell As DataGridViewCell = row.Cells(GridColumnIndex.Quantity)
        quantityCell.ErrorText = ""

        If GetPipeIVStatusCode(Combo_iv_status.Text) = "CANCELLED" Then
            Return True
        End If

        Dim tagInfo As InvoiceItemTag = CType(row.Tag, InvoiceItemTag)
        Dim inputQty As Decimal = GetGridDecimal(row, GridColumnIndex.Quantity)
        ' A negative MaxIVQty is treated as 0, so any positive quantity then fails. Example: with
        ' MaxIVQty 8, an input of 10 fails and an input of 8 passes.
        Dim allowedQty As Decimal = Math.Max(0D, tagInfo.MaxIVQty)

        If inputQty > allowedQty Then
            quantityCell.ErrorText = "จำนวน IV เกินยอดคงเหลือของใบขาย/เบิก"

            If showMessage Then
                M_cd.msg_confirm(
                    quantityCell.ErrorText & vbCrLf &
                    "เลขที่ใบขาย: " & GetGridText(row, GridColumnIndex.SaleNumber) & vbCrLf &
                    "สินค้า: " & GetGridText(row, GridColumnIndex.ProductCode) & vbCrLf &
                    "จำนวนที่ระบุ: " & inputQty.ToString("#,##0.##") & vbCrLf &
                    "จำนวนสูงสุดที่ออก IV ได้: " & allowedQty.ToString("#,##0.##") & vbCrLf &
                    "กรุณาลดจำนวน IV หรือแก้ไขจำนวนในใบขายให้ถูกต้องก่อนบันทึก",
                    "แจ้งเตือน"
                )
            End If

            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Blank rows from AddBlankRow have no tag and fail this check, and so does a tagged row whose
    ''' product code has been cleared.
    ''' </summary>
    Private Function IsItemRow(row As DataGridViewRow) As Boolean
        If row Is Nothing Then
            Return False
        End If

        Dim info As InvoiceItemTag = TryCast(row.Tag, InvoiceItemTag)
        Return info IsNot Nothing AndAlso
               info.PipeID > 0 AndAlso
               GetGridText(row, GridColumnIndex.ProductCode) <> ""
    End Function

    Private Sub AddBlankRow()
        Dim rowIndex As Integer = DataGridView1.Rows.Add()

        DataGridView1.Rows(rowIndex).Height = 28
        DataGridView1.Rows(rowIndex).Cells(0).Value = "..."
    End Sub

    ''' <summary>
    ''' Makes sure at least one non-item row exists for entry. The loop returns at the first
    ''' non-item row found anywhere in the grid. A blank row is appended only when the grid is empty
    ''' or every row is an item row.
    ''' </summary>
    Private Sub EnsureBlankRow()
        If DataGridView1.Rows.Count = 0 Then
            AddBlankRow()
            Return
        End If

        For Each dr As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(dr) Then
                Return
            End If
        Next

        AddBlankRow()
    End Sub

    ''' <summary>
    ''' EndEdit runs first so a pending cell edit is applied before IsItemRow reads the product
    ''' code. Looping backwards keeps the remaining indexes valid while rows are removed.
    ''' </summary>
    Private Sub DeleteBlankRows()
        DataGridView1.EndEdit()

        For idx As Integer = DataGridView1.Rows.Count - 1 To 0 Step -1
            If Not IsItemRow(DataGridView1.Rows(idx)) Then
                DataGridView1.Rows.RemoveAt(idx)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Numbers item rows 1, 2, 3… with no gaps and blanks the number on non-item rows. It also
    ''' resets the height, the button text and the editable-column colour on every row.
    ''' </summary>
    Friend Sub Rows_level()
        Dim itemNo As Integer = 1

        For Each dr As DataGridViewRow In DataGridView1.Rows
            dr.Height = 28
            dr.Cells(0).Value = "..."
            ApplyEditableCellBackColor(dr)

            If IsItemRow(dr) Then
                dr.Cells(1).Value = itemNo.ToString()
                itemNo += 1
            Else
                dr.Cells(1).Value = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' The bounds check skips any listed index that has no matching column in the grid.
    ''' </summary>
    Private Sub ApplyEditableCellBackColor(row As DataGridViewRow)
        If row Is Nothing Then Return

        Dim editableColumnIndexes() As Integer = {
            GridColumnIndex.PipeGrade,
            GridColumnIndex.ProductName,
            GridColumnIndex.Quantity,
            GridColumnIndex.UnitPrice
        }

        For Each columnIndex As Integer In editableColumnIndexes
            If columnIndex >= 0 AndAlso columnIndex < DataGridView1.Columns.Count Then
                row.Cells(columnIndex).Style.BackColor = Color.PaleGreen
            End If
        Next
    End Sub

    ''' <summary>
    ''' Weight is the per-unit actual weight times the quantity cell, rounded to 2 decimals with
    ''' halves rounded away from zero. Example: 12.345 × 2 gives 24.69, and 1.125 × 1 gives 1.13. A
    ''' row without a tag gives 0.
    ''' </summary>
    Private Function GetInvoiceRowActualWeight(row As DataGridViewRow) As Decimal
        Dim itemInfo As InvoiceItemTag = TryCast(row.Tag, InvoiceItemTag)
        If itemInfo Is Nothing Then
            Return 0D
        End If

        Return Math.Round(itemInfo.WeightActualPerUnit * GetGridDecimal(row, GridColumnIndex.Quantity), 2, MidpointRounding.AwayFromZero)
    End Function

    Private Sub RecalculateWeightActualFromQuantity(row As DataGridViewRow)
        If Not IsItemRow(row) Then Return

        Dim itemInfo As InvoiceItemTag = CType(row.Tag, InvoiceItemTag)
        ' Rows with a SourceIssue keep the weight already in the cell instead of the calculated
        ' product.
        If itemInfo.SourceIssue <> "" Then
            Return
        End If

        row.Cells(GridColumnIndex.WeightActual).Value = FormatNumberValue(GetInvoiceRowActualWeight(row))
    End Sub

    ''' <summary>
    ''' The weight is refreshed first. The line total is then quantity × unit price − discount,
    ''' floored at 0. Example: 3 × 100 − 50 gives 250.00, and 1 × 20 − 50 gives 0.00. The inputs are
    ''' written back with thousands separators, which Decimal.TryParse's default number style
    ''' accepts when they are read again.
    ''' </summary>
    Private Sub CalculateRowTotal(row As DataGridViewRow)
        If Not IsItemRow(row) Then Return

        RecalculateWeightActualFromQuantity(row)

        Dim quantityValue As Decimal = GetGridDecimal(row, GridColumnIndex.Quantity)
        Dim unitPriceValue As Decimal = GetGridDecimal(row, GridColumnIndex.UnitPrice)
        Dim discountValue As Decimal = GetGridDecimal(row, GridColumnIndex.DiscountAmount)

        Dim totalValue As Decimal = quantityValue * unitPriceValue - discountValue

        If totalValue < 0 Then
            totalValue = 0
        End If

        row.Cells(GridColumnIndex.Quantity).Value = quantityValue.ToString("#,##0.##")
        row.Cells(GridColumnIndex.UnitPrice).Value = unitPriceValue.ToString("#,##0.00")
        row.Cells(GridColumnIndex.DiscountAmount).Value = discountValue.ToString("#,##0.00")
        row.Cells(GridColumnIndex.TotalAmount).Value = totalValue.ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' Sums TotalAmount and WeightActual over item rows and subtracts the header discount, flooring
    ''' the net at 0. It then applies VAT. With VAT included, the VAT is extracted from the net and
    ''' the grand total equals the net. Otherwise the VAT is added on top.
    ''' </summary>
    Private Sub CalculateTotal()
        Dim grandTotalValue As Decimal = 0D
        Dim totalWeightActual As Decimal = 0D
        Dim discountInputValue As Decimal = 0D
        Dim netAmountValue As Decimal = 0D
        Dim vatPercentValue As Decimal = 0D
        Dim vatAmountValue As Decimal = 0D
        Dim grandTotalWithVatValue As Decimal = 0D

        For Each dr As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(dr) Then Continue For

            ' Weight is refreshed per row here too, but TotalAmount is read as it stands. Line
            ' totals must therefore already be current from CalculateRowTotal.
            RecalculateWeightActualFromQuantity(dr)

            grandTotalValue += GetGridDecimal(dr, GridColumnIndex.TotalAmount)
            totalWeightActual += GetGridDecimal(dr, GridColumnIndex.WeightActual)
        Next

        txt_WeightActual_total.Text = totalWeightActual.ToString("#,##0.00")
        discountInputValue = ToDecimal(txt_discountAmount.Text)

        netAmountValue = grandTotalValue - discountInputValue
        If netAmountValue < 0 Then
            netAmountValue = 0
        End If

        vatPercentValue = GetVatPercent()
        vatAmountValue = 0D
        grandTotalWithVatValue = netAmountValue

        If chk_vatType_include.Checked Then
            If vatPercentValue > 0 Then
                ' Example: an inclusive net of 107 at 7% gives VAT 107 × 7 / 107 = 7 and a grand
                ' total of 107. An exclusive net of 100 at 7% gives VAT 7 and a total of 107.
                vatAmountValue = netAmountValue * vatPercentValue / (100D + vatPercentValue)
            Else
                vatAmountValue = 0D
            End If
        Else
            vatAmountValue = netAmountValue * vatPercentValue / 100D
            grandTotalWithVatValue = netAmountValue + vatAmountValue
        End If

        txt_total_price.Text = grandTotalValue.ToString("#,##0.00")
        ' Writing the discount back in display format also turns unparseable text into 0.00.
        txt_discountAmount.Text = discountInputValue.ToString("#,##0.00")
        txt_total_priceNext.Text = netAmountValue.ToString("#,##0.00")
        txt_vatAmount.Text = vatAmountValue.ToString("#,##0.00")
        txt_total_price_Grand.Text = grandTotalWithVatValue.ToString("#,##0.00")
    End Sub

    Private Function CountItemRows() As Integer
        Dim count As Integer = 0

        For Each dr As DataGridViewRow In DataGridView1.Rows
            If IsItemRow(dr) Then
                count += 1
            End If
        Next

        Return count
    End Function

    ''' <summary>
    ''' Unparseable or negative text gives 0.
    ''' </summary>
    Private Function GetCreditDays() As Integer
        Dim creditDaysValue As Integer = 0
        Integer.TryParse(txt_credit_days.Text.Trim(), creditDaysValue)

        If creditDaysValue < 0 Then
            creditDaysValue = 0
        End If

        Return creditDaysValue
    End Function

    ''' <summary>
    ''' A percent sign is stripped before parsing. Unparseable or negative text gives 0, and
    ''' CalculateTotal then adds no VAT.
    ''' </summary>
    Private Function GetVatPercent() As Decimal
        Dim vatPercentValue As Decimal = 0D
        Decimal.TryParse(txt_vat_percent.Text.Replace("%", "").Trim(), vatPercentValue)

        If vatPercentValue < 0 Then
            vatPercentValue = 0D
        End If

        Return vatPercentValue
    End Function

    Private Function GetGridText(row As DataGridViewRow, cellIndex As Integer) As String
        If row.Cells(cellIndex).Value Is Nothing OrElse IsDBNull(row.Cells(cellIndex).Value) Then
            Return ""
        End If

        Return row.Cells(cellIndex).Value.ToString().Trim()
    End Function

    Private Function GetGridDecimal(row As DataGridViewRow, cellIndex As Integer) As Decimal
        Return ToDecimal(GetGridText(row, cellIndex))
    End Function

    ''' <summary>
    ''' Parses with the current culture. Null, DBNull and text that fails to parse all give 0, so
    ''' bad input silently counts as zero.
    ''' </summary>
    Private Function ToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then
            Return 0D
        End If

        Dim decimalValue As Decimal = 0D
        Decimal.TryParse(value.ToString(), decimalValue)
        Return decimalValue
    End Function

    ''' <summary>
    ''' Text that Integer.TryParse rejects, such as "3.5", gives 0, just like null or DBNull.
    ''' </summary>
    Private Function SafeToInteger(value As Object) As Integer
        If value Is Nothing OrElse IsDBNull(value) Then
            Return 0
        End If

        Dim intValue As Integer = 0
        Integer.TryParse(value.ToString(), intValue)
        Return intValue
    End Function

    Private Function FormatNumberValue(value As Object) As String
        Return ToDecimal(value).ToString("#,##0.00")
    End Function

    ''' <summary>
    ''' Returns a database null for null, unparseable or non-positive input; otherwise it returns
    ''' the parsed Integer, not the original object.
    ''' </summary>
    Private Function NullIfZero(value As Object) As Object
        If value Is Nothing OrElse IsDBNull(value) Then
            Return DBNull.Value
        End If

        Dim intValue As Integer = 0
        Integer.TryParse(value.ToString(), intValue)

        If intValue <= 0 Then
            Return DBNull.Value
        End If

        Return intValue
    End Function

    ''' <summary>
    ''' Returns the original object unchanged unless it is null, DBNull or blank after trimming.
    ''' </summary>
    Private Function NullIfBlankObject(value As Object) As Object
        If value Is Nothing OrElse IsDBNull(value) Then
            Return DBNull.Value
        End If

        If value.ToString().Trim() = "" Then
            Return DBNull.Value
        End If

        Return value
    End Function

#End Region

    ''' <summary>
    ''' In Edit mode with a saved ID, the number cannot be changed. Otherwise a number dialog opens
    ''' for the current IV date, and its choice replaces the text only when it is confirmed with OK
    ''' and is not blank.
    ''' </summary>
    Private Sub txt_iv_number_ButtonClick(
        sender As Object,
        e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs
    ) Handles txt_iv_number.ButtonClick

        If FormMode = "Edit" AndAlso EditID > 0 Then
            M_cd.msg_confirm(
                "เลขที่ IV ของบิลที่บันทึกแล้วไม่สามารถเปลี่ยนได้",
                "แจ้งเตือน"
            )
            Exit Sub
        End If

        Using frm As New frmPipeInvoice_createNumber()
            frm.DocumentDate = DateTime_iv_date.Value.Date

            Dim result As DialogResult = frm.ShowDialog(Me)

            If result = DialogResult.OK AndAlso
               frm.SelectedIVNumber.Trim() <> "" Then
                txt_iv_number.Text = frm.SelectedIVNumber.Trim()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Does nothing while editing or once a record ID is set. For a new invoice, a fresh number is
    ''' generated only when the box is blank or does not start with IV plus the period code for the
    ''' new date, so a number that already matches that period is kept.
    ''' </summary>
    Private Sub DateTime_iv_date_ValueChanged(sender As Object, e As EventArgs) Handles DateTime_iv_date.ValueChanged
        If FormMode = "Edit" OrElse EditID > 0 Then
            Exit Sub
        End If

        Dim periodCode As String = "IV" & GetPipeInvoicePeriodCode(DateTime_iv_date.Value.Date)

        If txt_iv_number.Text.Trim() = "" OrElse
       Not txt_iv_number.Text.StartsWith(periodCode, StringComparison.OrdinalIgnoreCase) Then
            txt_iv_number.Text = GetNextPipeInvoiceNumber(DateTime_iv_date.Value.Date, False)
        End If
    End Sub

End Class
