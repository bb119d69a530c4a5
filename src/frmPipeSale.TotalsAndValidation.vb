' Keeps the sale grid and header totals consistent and decides whether a save may proceed. A grid
' row counts as an item only when its tag carries a positive pipe ID and column 2 has text.
' Numbering, totals, duplicate lookups and validation all skip every other row. Line totals
' written by CalculateRowTotal into column 12 are summed by CalculateTotal into the header
' discount, VAT and grand total. Payment type, credit days, sale date and due date are linked
' through change handlers, and a suppression flag guards the sale-to-delivery date sync. The
' confirm button commits edits, drops queued merges, strips blank rows, renumbers, recalculates,
' checks the IV lock and validation, and then inserts or updates.
Partial Public Class frmPipeSale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns True when the merge queue is empty or has been fully processed. Returns False when
    ''' merging must wait or has failed.
    ''' </summary>
    Private Function ProcessPendingSaleRowMerges() As Boolean
        If PendingSaleRowMerges.Count = 0 Then
            Return True
        End If

        ' Refuses to run while a merge pass or a cell end-edit is already under way, or while a
        ' cell is in edit mode. This stops merging from re-entering itself or changing rows under
        ' an active editor. The queue is left intact for a later call.
        If Not (Not IsProcessingPendingSaleMerges AndAlso Not IsHandlingSaleCellEndEdit) OrElse
           DataGridView1.IsCurrentCellInEditMode Then
            Return False
        End If

        IsProcessingPendingSaleMerges = True
        Try
            ' Tracks keys already merged in this pass. A later queued row with the same key is not
            ' merged again, but it is still removed from the queue.
            Dim mergedKeys As New HashSet(Of String)()

            ' Iterates over a ToList snapshot because entries are removed from the queue inside
            ' the loop.
            For Each rowToMerge As DataGridViewRow In PendingSaleRowMerges.ToList()
                ' Rows no longer in this grid, or no longer item rows, are dropped from the queue
                ' without merging.
                If rowToMerge.DataGridView IsNot DataGridView1 OrElse Not IsItemRow(rowToMerge) Then
                    PendingSaleRowMerges.Remove(rowToMerge)
                    Continue For
                End If

                ' The location is applied before the duplicate key is built, so the key is
                ' computed from the row after its location is refreshed.
                ApplyLocationFromGrid(rowToMerge)

                Dim mergeKey As String = BuildSaleDuplicateKey(rowToMerge)
                If Not mergedKeys.Contains(mergeKey) Then
                    Dim isMerged = False
                    TryMergeSaleRow(rowToMerge, True, isMerged)
                    If isMerged Then
                        mergedKeys.Add(mergeKey)
                    End If
                End If

                PendingSaleRowMerges.Remove(rowToMerge)
            Next

            ' After the pass, rows are renumbered and totals are recomputed from whatever rows
            ' remain.
            Rows_level()
            CalculateTotal()
            Return True
        Catch ex As Exception
            M_cd.msg_confirm("ไม่สามารถรวมรายการซ้ำได้ กรุณาตรวจสอบรายการก่อนบันทึก" & vbCrLf & ex.Message, "แจ้งเตือน")
            Return False
        Finally
            ' Reset in Finally so a thrown error cannot leave the guard set and block every later
            ' merge.
            IsProcessingPendingSaleMerges = False
        End Try
    End Function

    Private Sub DataGridView1_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' ถ้าผู้ใช้พิมพ์ค่าผิดรูปแบบในช่อง combo เช่น พิมพ์ "aaaaa" ระบบจะไม่โยน exception
        ' แต่ปล่อยให้ผู้ใช้แก้ไขต่อได้
        e.ThrowException = False
    End Sub

    ''' <summary>
    ''' Reacts only while the combo has focus, so status changes made in code do not overwrite
    ''' per-row statuses.
    ''' </summary>
    Private Sub Combo_sale_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_sale_status.SelectedIndexChanged
        If Combo_sale_status.Focused Then
            ApplyHeaderSaleStatusToItemRows()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the delivery date equal to the date part of the sale date. It is skipped while
    ''' SuppressDeliveryDateSync is set and when the delivery picker is Nothing.
    ''' </summary>
    Private Sub DateTime_sale_date_ValueChanged(sender As Object, e As EventArgs) Handles DateTime_sale_date.ValueChanged
        If SuppressDeliveryDateSync OrElse DateTime_delivery_date Is Nothing Then
            Return
        End If

        DateTime_delivery_date.Value = DateTime_sale_date.Value.Date
    End Sub

    ''' <summary>
    ''' Sets the sale date without triggering the delivery-date sync. It restores the previous flag
    ''' value rather than False, so an outer suppression stays in effect.
    ''' </summary>
    Private Sub SetLoadedSaleDate(value As Date)
        Dim previousSuppress = SuppressDeliveryDateSync
        SuppressDeliveryDateSync = True
        Try
            DateTime_sale_date.Value = value
        Finally
            SuppressDeliveryDateSync = previousSuppress
        End Try
    End Sub

    ''' <summary>
    ''' Normalises the combo text to a status code and back to its display form, then writes it to
    ''' column 6 of each item row. If the result is blank, no row is touched.
    ''' </summary>
    Private Sub ApplyHeaderSaleStatusToItemRows()
        Dim saleStatus As String = M_pipe_production_process.GetPipeSaleStatusDisplay(M_pipe_production_process.GetPipeSaleStatusCode(Combo_sale_status.Text))
        If saleStatus.Trim() = "" Then
            Exit Sub
        End If

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then
                Continue For
            End If

            row.Cells(6).Value = saleStatus
        Next
    End Sub

    ''' <summary>
    ''' For credit, stored customer days are loaded only when GetCreditDays reads 0, which also
    ''' covers blank, invalid or negative text. Otherwise the typed days are kept. Any other type
    ''' zeroes the credit days and sets the due date to the sale date.
    ''' </summary>
    Private Sub Combo_payment_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_payment_type.SelectedIndexChanged
        If Combo_payment_type.Text = PaymentTypeCredit Then
            ' 3.1 เลือก ”เครดิต” ระบบดึงเครดิตลูกค้าเก่ามาแสดงอัตโนมัติ
            If GetCreditDays() = 0 Then LoadCustomerCreditDays()
            CalculateAndSetDueDate()
        Else
            ' 3.2 เลือก ”เงินสด” ระบบล้าง 0
            txt_credit_days.Text = "0"
            DateTime_due_date.Value = DateTime_sale_date.Value
        End If
    End Sub

    ''' <summary>
    ''' Reads credit_day for CustomerID with a parameterised query on the connection chosen by the
    ''' setting. The connection is closed in Finally even if the query throws.
    ''' </summary>
    Private Sub LoadCustomerCreditDays()
        Dim creditDay As Object = Nothing
        Try
            M_cd.connect()
            Using cmd As New SqlClient.SqlCommand("SELECT credit_day FROM tbl_pipe_customer WHERE customer_id = @customer_id", If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
                cmd.Parameters.AddWithValue("@customer_id", CustomerID)
                creditDay = cmd.ExecuteScalar()
            End Using
        Finally
            M_cd.CloseConnect()
        End Try
        ' With no matching customer row the fields are left as they are. A NULL column is treated
        ' as 0 credit days.
        If creditDay Is Nothing Then Return
        txt_credit_days.Text = If(IsDBNull(creditDay), "0", creditDay.ToString())
        ApplyPaymentTypeDefaultFromCreditDays()
    End Sub

    ''' <summary>
    ''' Positive credit days select credit and compute the due date. Zero selects cash and resets
    ''' both the days and the due date.
    ''' </summary>
    Private Sub ApplyPaymentTypeDefaultFromCreditDays()
        If GetCreditDays() > 0 Then
            Combo_payment_type.Text = PaymentTypeCredit
            CalculateAndSetDueDate()
        Else
            Combo_payment_type.Text = PaymentTypeCash
            txt_credit_days.Text = "0"
            DateTime_due_date.Value = DateTime_sale_date.Value
        End If
    End Sub

    Private Sub txt_credit_days_Leave(sender As Object, e As EventArgs) Handles txt_credit_days.Leave
        ' 5. เพื่อคำนวณกำหนดชำระ
        CalculateAndSetDueDate()
    End Sub

    Private Sub txt_discountAmount_Leave(sender As Object, e As EventArgs) Handles txt_discountAmount.Leave
        CalculateTotal()
    End Sub

    Private Sub chk_vatType_include_CheckedChanged(sender As Object, e As EventArgs) Handles chk_vatType_include.CheckedChanged
        CalculateTotal()
    End Sub

    ''' <summary>
    ''' Rewrites the box with the parsed percent and a "%" suffix, so "7.50" becomes "7.5 %" and
    ''' unparseable text becomes "0 %".
    ''' </summary>
    Private Sub txt_vat_percent_Leave(sender As Object, e As EventArgs) Handles txt_vat_percent.Leave
        Dim vatPercent = GetVatPercent()
        txt_vat_percent.Text = vatPercent.ToString("0.##") & " %"
        CalculateTotal()
    End Sub

    ''' <summary>
    ''' AddDays is applied to the full picker value, so the due date keeps the sale date's time
    ''' part.
    ''' </summary>
    Private Sub CalculateAndSetDueDate()
        ' 5. กำหนดชำระ 
        ' 5.2 คำนวณ : กำหนดชำระ = วันที่ 1 + เครดิต เช่น 30/4/2569 + 60 ระบบคำนวณให้ เท่ากับ 29/6/2569
        DateTime_due_date.Value = DateTime_sale_date.Value.AddDays(GetCreditDays())
    End Sub

    ''' <summary>
    ''' Blank or unparseable text gives 0, and negatives are clamped to 0, so callers always get a
    ''' non-negative day count.
    ''' </summary>
    Private Function GetCreditDays() As Integer
        Dim creditDays As Integer = 0
        Integer.TryParse(txt_credit_days.Text.Trim(), creditDays)
        If creditDays < 0 Then
            creditDays = 0
        End If

        Return creditDays
    End Function

    ''' <summary>
    ''' Strips the "%" that the Leave handler appends, so the formatted text parses back.
    ''' Unparseable or negative input yields 0.
    ''' </summary>
    Private Function GetVatPercent() As Decimal
        Dim vatPercent As Decimal = 0
        Decimal.TryParse(txt_vat_percent.Text.Replace("%", "").Trim(), vatPercent)
        If vatPercent < 0 Then
            vatPercent = 0
        End If

        Return vatPercent
    End Function

    ''' <summary>
    ''' Nothing, DBNull and unparseable values all become 0 instead of throwing. Parsing uses the
    ''' current culture, which is how grid cells formatted with group separators such as "1,234.50"
    ''' are read back as numbers.
    ''' </summary>
    Private Function ToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then
            Return 0
        End If

        Dim result As Decimal = 0
        Decimal.TryParse(value.ToString(), result)
        Return result
    End Function

    Private Function FormatNumberValue(value As Object) As String
        Return ToDecimal(value).ToString("#,##0.00")
    End Function

    ''' <summary>
    ''' Returns the raw cell value trimmed, with Nothing and DBNull read as an empty string.
    ''' </summary>
    Private Function GetGridText(row As DataGridViewRow, cellIndex As Integer) As String
        If row.Cells(cellIndex).Value Is Nothing OrElse IsDBNull(row.Cells(cellIndex).Value) Then
            Return ""
        End If

        Return row.Cells(cellIndex).Value.ToString().Trim()
    End Function

    ''' <summary>
    ''' Prefers the formatted value the cell displays and falls back to the raw value. A null row or
    ''' an out-of-range index returns an empty string.
    ''' </summary>
    Private Function GetGridDisplayText(row As DataGridViewRow, cellIndex As Integer) As String
        If row Is Nothing OrElse cellIndex < 0 OrElse cellIndex >= row.Cells.Count Then
            Return ""
        End If

        If row.Cells(cellIndex).FormattedValue Is Nothing OrElse IsDBNull(row.Cells(cellIndex).FormattedValue) Then
            Return GetGridText(row, cellIndex)
        End If

        Return row.Cells(cellIndex).FormattedValue.ToString().Trim()
    End Function

    Private Function GetGridDecimal(row As DataGridViewRow, cellIndex As Integer) As Decimal
        Return ToDecimal(GetGridText(row, cellIndex))
    End Function

    ''' <summary>
    ''' A placeholder row from AddBlankRow fails this test because it has no SaleItemTag and an
    ''' empty column 2.
    ''' </summary>
    Private Function IsItemRow(row As DataGridViewRow) As Boolean
        If row Is Nothing Then
            Return False
        End If

        Dim itemTag = TryCast(row.Tag, SaleItemTag)
        Return itemTag IsNot Nothing AndAlso itemTag.PipeID > 0 AndAlso GetGridText(row, 2) <> ""
    End Function

    ''' <summary>
    ''' New rows get the same height and column 0 marker that Rows_level applies to every row.
    ''' </summary>
    Private Sub AddBlankRow()
        Dim rowIndex = DataGridView1.Rows.Add()
        DataGridView1.Rows(rowIndex).Height = 28
        DataGridView1.Rows(rowIndex).Cells(0).Value = "..."
    End Sub

    ''' <summary>
    ''' Adds a placeholder only when every existing row is an item row, so an existing non-item row
    ''' is reused instead of stacking blanks.
    ''' </summary>
    Private Sub EnsureBlankRow()
        If DataGridView1.Rows.Count = 0 Then
            AddBlankRow()
            Return
        End If

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then
                Return
            End If
        Next

        AddBlankRow()
    End Sub

    ''' <summary>
    ''' Commits any edit first, then walks backwards so that RemoveAt does not shift the indices
    ''' still to be visited.
    ''' </summary>
    Private Sub DeleteBlankRows()
        DataGridView1.EndEdit()
        For i As Integer = DataGridView1.Rows.Count - 1 To 0 Step -1
            Dim row = DataGridView1.Rows(i)
            If Not IsItemRow(row) Then
                DataGridView1.Rows.RemoveAt(i)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Item rows get consecutive numbers from 1 in grid order. Non-item rows show blank, so
    ''' placeholders never take a number.
    ''' </summary>
    Friend Sub Rows_level()
        Dim num = 1
        For Each row As DataGridViewRow In DataGridView1.Rows
            row.Height = 28
            row.Cells(0).Value = "..."
            ApplyEditableCellBackColor(row)
            If IsItemRow(row) Then
                row.Cells(1).Value = num
                num += 1
            Else
                row.Cells(1).Value = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Indices at or beyond the grid's column count are skipped, so a grid with fewer columns does
    ''' not throw.
    ''' </summary>
    Private Sub ApplyEditableCellBackColor(row As DataGridViewRow)
        If row Is Nothing Then
            Exit Sub
        End If

        Dim editableColumns() As Integer = {3, 4, 7, 9, 10, 11}
        For Each columnIndex In editableColumns
            If columnIndex >= 0 AndAlso columnIndex < DataGridView1.Columns.Count Then
                row.Cells(columnIndex).Style.BackColor = Color.PaleGreen
            End If
        Next
    End Sub

    ''' <summary>
    ''' Compares PipeID as text with the argument, so leading zeros or spaces in the argument
    ''' prevent a match.
    ''' </summary>
    Private Function ProductAlreadyExists(pipeID As String) As Boolean
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then
                Continue For
            End If

            Dim itemTag = TryCast(row.Tag, SaleItemTag)
            If itemTag IsNot Nothing AndAlso itemTag.PipeID.ToString() = pipeID Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Checks every source attached to each item row, so a merged row carrying several sources is
    ''' still found. IDs of zero or below never match.
    ''' </summary>
    Private Function CustomerOrderItemAlreadyExists(customerOrderItemID As Integer) As Boolean
        If customerOrderItemID <= 0 Then
            Return False
        End If

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then
                Continue For
            End If

            Dim itemTag = TryCast(row.Tag, SaleItemTag)
            Dim sources = GetSaleRowSources(row)
            If sources.Any(Function(source) source.CustomerOrderItemID = customerOrderItemID) Then
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' Uses the same source scan as the customer-order check, but on QuotationItemID. IDs of zero
    ''' or below never match.
    ''' </summary>
    Private Function QuotationItemAlreadyExists(quotationItemID As Integer) As Boolean
        If quotationItemID <= 0 Then
            Return False
        End If

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then
                Continue For
            End If

            Dim itemTag = TryCast(row.Tag, SaleItemTag)
            Dim sources = GetSaleRowSources(row)
            If sources.Any(Function(source) source.QuotationItemID = quotationItemID) Then
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' Multiplies the tag's per-unit actual weight by the column 9 quantity, for example 12.5 × 4 =
    ''' 50.00. A row without a tag weighs 0.
    ''' </summary>
    Private Function GetSaleRowActualWeight(row As DataGridViewRow) As Decimal
        Dim itemTag = TryCast(row.Tag, SaleItemTag)
        If itemTag Is Nothing Then
            Return 0
        End If

        Return itemTag.WeightActualPerUnit * GetGridDecimal(row, 9)
    End Function

    ''' <summary>
    ''' Rounds the quantity half away from zero (2.5 → 3) and computes quantity × unit price − line
    ''' discount, clamped at 0. For example, 3 × 100.00 − 20.00 = 280.00 in column 12.
    ''' </summary>
    Private Sub CalculateRowTotal(row As DataGridViewRow)
        If Not IsItemRow(row) Then
            Return
        End If

        Dim qty = GetGridDecimal(row, 9)
        qty = Decimal.Round(qty, 0, MidpointRounding.AwayFromZero)
        Dim unitPrice = GetGridDecimal(row, 10)
        Dim discount = GetGridDecimal(row, 11)
        Dim total = (qty * unitPrice) - discount
        If total < 0 Then
            total = 0
        End If

        ' Cells store formatted strings with group separators, and later reads depend on ToDecimal
        ' parsing them back.
        row.Cells(9).Value = qty.ToString("#,##0")
        row.Cells(5).Value = GetSaleRowActualWeight(row).ToString("#,##0.00")
        row.Cells(10).Value = unitPrice.ToString("#,##0.00")
        row.Cells(11).Value = discount.ToString("#,##0.00")
        row.Cells(12).Value = total.ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' Sums the column 12 line totals and the actual weights of item rows, applies the header
    ''' discount, then applies VAT in one of two modes.
    ''' </summary>
    Friend Sub CalculateTotal()
        Dim totalPriceBeforeDiscount As Decimal = 0
        Dim actualWeightTotal As Decimal = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            If IsItemRow(row) Then
                totalPriceBeforeDiscount += GetGridDecimal(row, 12)

                Dim rowActualWeight = GetSaleRowActualWeight(row)
                row.Cells(5).Value = rowActualWeight.ToString("#,##0.00")
                actualWeightTotal += rowActualWeight
            End If
        Next

        txt_WeightActual_total.Text = actualWeightTotal.ToString("#,##0.00")

        Dim discountAmount = ToDecimal(txt_discountAmount.Text)
        If discountAmount < 0 Then
            discountAmount = 0
        End If

        ' A discount larger than the subtotal gives 0, never a negative amount.
        Dim totalPriceNext = totalPriceBeforeDiscount - discountAmount
        If totalPriceNext < 0 Then
            totalPriceNext = 0
        End If

        Dim vatPercent = GetVatPercent()
        Dim vatAmount As Decimal = 0
        Dim grandTotal As Decimal = totalPriceNext

        ' Included mode extracts VAT from the gross: 1,070.00 at 7% gives 1070 × 7 / 107 = 70.00,
        ' and the grand total stays 1,070.00. Excluded mode adds VAT: 1,000.00 at 7% gives 70.00
        ' and a grand total of 1,070.00.
        If chk_vatType_include.Checked Then
            ' VAT included:
            ' ราคาที่ผู้ใช้ใส่รวม VAT แล้ว
            ' 1. คำนวณ VAT ที่รวมอยู่ในราคาหลังหักส่วนลด
            vatAmount = If(vatPercent > 0, (totalPriceNext * vatPercent) / (100 + vatPercent), 0)
            grandTotal = totalPriceNext
        Else
            ' VAT excluded:
            ' ราคาที่ผู้ใช้ใส่ยังไม่รวม VAT
            ' 1. หักส่วนลดจากราคาสินค้าก่อน VAT
            ' 2. คำนวณ VAT จากราคาหลังหักส่วนลด
            ' 3. รวม VAT เข้าเป็นยอดสุทธิ
            vatAmount = (totalPriceNext * vatPercent) / 100
            grandTotal = totalPriceNext + vatAmount
        End If

        txt_total_price.Text = totalPriceBeforeDiscount.ToString("#,##0.00")
        ' Writes back the clamped discount, so a negative entry shows as 0.00.
        txt_discountAmount.Text = discountAmount.ToString("#,##0.00")
        txt_total_priceNext.Text = totalPriceNext.ToString("#,##0.00")
        txt_vatAmount.Text = vatAmount.ToString("#,##0.00")
        txt_total_price_Grand.Text = grandTotal.ToString("#,##0.00")
    End Sub

    Private Function CountItemRows() As Integer
        Dim itemCount = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            If IsItemRow(row) Then
                itemCount += 1
            End If
        Next

        Return itemCount
    End Function

    ''' <summary>
    ''' Acts only once no item rows remain. It clears the customer, quotation and order references
    ''' and their dependent fields, then resets payment defaults, so an empty sale cannot keep
    ''' pointing at an old order.
    ''' </summary>
    Private Sub ClearCustomerOrderReferenceIfNoItems()
        If CountItemRows() > 0 Then
            Exit Sub
        End If

        ' Captured before clearing, so the notice appears only when something was actually
        ' cleared.
        Dim hadReference = CustomerID > 0 OrElse
                           QuotationID > 0 OrElse txt_quotation_number.Text.Trim() <> "" OrElse
                           CustomerOrderID > 0 OrElse txt_customer_order_number.Text.Trim() <> "" OrElse
                           txt_customer_reference_no.Text.Trim() <> "" OrElse
                           txt_customer_code.Text.Trim() <> "" OrElse
                           txt_customer_name.Text.Trim() <> ""

        CustomerID = 0
        QuotationID = 0
        txt_quotation_number.Text = ""
        CustomerOrderID = 0
        txt_customer_order_number.Text = ""
        SetCustomerReferenceNumber("", False)
        txt_customer_code.Text = ""
        txt_customer_name.Text = ""
        txt_customer_sale_contact.Text = ""
        txt_customer_sale_phone.Text = ""
        txt_delivery_address.Text = ""
        txt_credit_days.Text = "0"

        ' Sets each payment combo only when it has items.
        If Combo_payment_type.Items.Count > 0 Then
            Combo_payment_type.Text = PaymentTypeCash
        End If

        If Combo_payment_status.Items.Count > 0 Then
            Combo_payment_status.Text = PaymentStatusUnpaid
        End If

        DateTime_due_date.Value = DateTime_sale_date.Value

        If hadReference Then
            M_cd.msg_confirm("ลบรายการสินค้าทั้งหมดแล้ว ระบบล้างเลขอ้างอิงออเดอร์ออก เพื่อป้องกันการอ้างอิงผิด", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, focusing the offending control or
    ''' grid cell. Header fields come first, then the IV lock, payment, source consistency, and
    ''' finally each item row.
    ''' </summary>
    Private Function ValidateBeforeSave() As Boolean
        If txt_customer_reference_no.Text.Trim().Length > 500 Then
            M_cd.msg_confirm("เลขอ้างอิงลูกค้าต้องไม่เกิน 500 ตัวอักษร", "แจ้งเตือน")
            txt_customer_reference_no.Focus()
            Return False
        End If

        If txt_sale_number.Text.Trim() = "" Then
            M_cd.msg_confirm("กรุณาระบุเลขที่ใบขาย/เบิก", "แจ้งเตือน")
            txt_sale_number.Focus()
            Return False
        End If

        If CustomerID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกลูกค้า", "แจ้งเตือน")
            txt_customer_code.Focus()
            Return False
        End If

        If Combo_sale_status.Text.Trim() = "" Then
            M_cd.msg_confirm("กรุณาเลือกสถานะใบขาย", "แจ้งเตือน")
            Combo_sale_status.Focus()
            Return False
        End If

        ' Cancelling requires the named permission, and validation fails if it is refused.
        If M_pipe_production_process.GetPipeSaleStatusCode(Combo_sale_status.Text) = "CANCELLED" Then
            If Not M_permiss.RequirePipePhase2Permission("pipe_phase2_cancel_document", "ยกเลิกเอกสารขาย Phase2") Then
                Return False
            End If
        End If

        ' Blocks edits once an active IV exists for this sale, in addition to the related-IV lock
        ' checked by the confirm button.
        If FormMode = "Edit" AndAlso EditID > 0 AndAlso
           M_pipe_production_process.HasActiveIVForPipeSale(EditID) Then
            M_cd.msg_confirm("ใบขาย/เบิกนี้ถูกนำไปออก IV แล้ว ไม่สามารถแก้ไขหรือยกเลิกจากหน้านี้ได้" & vbCrLf &
                             "หากจำเป็นต้องแก้ไข กรุณายกเลิก IV ที่เกี่ยวข้องก่อน", "แจ้งเตือน")
            Return False
        End If

        If Combo_payment_type.Text.Trim() = "" Then
            M_cd.msg_confirm("กรุณาเลือกประเภทการชำระเงิน", "แจ้งเตือน")
            Combo_payment_type.Focus()
            Return False
        End If


        If Combo_payment_type.Text = PaymentTypeCredit AndAlso GetCreditDays() <= 0 Then
            M_cd.msg_confirm("กรุณาระบุจำนวนวันเครดิต", "แจ้งเตือน")
            txt_credit_days.Focus()
            Return False
        End If

        If CountItemRows() = 0 Then
            M_cd.msg_confirm("กรุณาเพิ่มรายการสินค้าอย่างน้อย 1 รายการ", "แจ้งเตือน")
            Return False
        End If

        ' A sale may draw on either a customer order or a quotation, not both. This check and the
        ' three after it apply that rule across every pairing of header references and row
        ' sources.
        If HasCustomerOrderReference() AndAlso HasQuotationReference() Then
            M_cd.msg_confirm("ใบขาย 1 ใบไม่สามารถใช้อ้างอิงออเดอร์ลูกค้าและใบเสนอราคาพร้อมกันได้" & vbCrLf &
                             "กรุณาเลือกใช้งานเพียงทางเดียว", "แจ้งเตือน")
            Return False
        End If

        If HasCustomerOrderItems() AndAlso HasQuotationItems() Then
            M_cd.msg_confirm("พบรายการที่มาจากทั้งออเดอร์ลูกค้าและใบเสนอราคาในใบขายเดียวกัน" & vbCrLf &
                             "กรุณาเลือกรายการจากแหล่งอ้างอิงเดียวกันเท่านั้น", "แจ้งเตือน")
            Return False
        End If

        If HasCustomerOrderReference() AndAlso HasQuotationItems() Then
            M_cd.msg_confirm("หัวบิลอ้างอิงออเดอร์ลูกค้า แต่รายการสินค้ามาจากใบเสนอราคา" & vbCrLf &
                             "กรุณาล้างรายการและเลือกใหม่ให้ตรงแหล่งอ้างอิง", "แจ้งเตือน")
            Return False
        End If

        If HasQuotationReference() AndAlso HasCustomerOrderItems() Then
            M_cd.msg_confirm("หัวบิลอ้างอิงใบเสนอราคา แต่รายการสินค้ามาจากออเดอร์ลูกค้า" & vbCrLf &
                             "กรุณาล้างรายการและเลือกใหม่ให้ตรงแหล่งอ้างอิง", "แจ้งเตือน")
            Return False
        End If

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then
                Continue For
            End If

            ' The location is refreshed from the grid first, so the tag's LocationID reflects what
            ' column 7 shows.
            ApplyLocationFromGrid(row)

            Dim itemTag = TryCast(row.Tag, SaleItemTag)
            If itemTag Is Nothing OrElse itemTag.LocationID <= 0 Then
                ' A row with no location gets a specific message when column 7 shows the no-stock
                ' text, and a generic location message otherwise. Both move the current cell to
                ' column 7.
                If GetGridText(row, 7) = "ไม่มีสต็อกคงเหลือ" Then
                    M_cd.msg_confirm("สินค้านี้ยังไม่มีสต็อกคงเหลือในระบบ" & vbCrLf &
                                     "กรุณารับเข้าสินค้าก่อนจึงจะขาย/ออก IV ได้" & vbCrLf &
                                     "รหัสสินค้า: " & GetGridText(row, 2), "แจ้งเตือน")
                    DataGridView1.CurrentCell = row.Cells(7)
                    Return False
                End If

                M_cd.msg_confirm("กรุณาเลือกสถานที่เก็บของรายการสินค้า", "แจ้งเตือน")
                DataGridView1.CurrentCell = row.Cells(7)
                Return False
            End If

            ' Reads the formatted cell text through ToDecimal. Quantity and unit price must both
            ' be above 0.
            If GetGridDecimal(row, 9) <= 0 Then
                M_cd.msg_confirm("กรุณาระบุจำนวนสินค้าให้มากกว่า 0", "แจ้งเตือน")
                DataGridView1.CurrentCell = row.Cells(9)
                Return False
            End If


            If GetGridDecimal(row, 10) <= 0 Then
                M_cd.msg_confirm("ราคาต่อหน่วยต้องไม่ติดลบหรือเท่ากับ 0", "แจ้งเตือน")
                DataGridView1.CurrentCell = row.Cells(10)
                Return False
            End If
        Next

        Return True
    End Function

    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        ' Pushes a dirty cell's pending value into the grid before EndEdit is attempted.
        If DataGridView1.IsCurrentCellDirty Then
            DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If

        If Not DataGridView1.EndEdit() Then
            M_cd.msg_confirm("กรุณาตรวจสอบค่าที่กำลังแก้ไขในตารางก่อนบันทึก", "แจ้งเตือน")
            Exit Sub
        End If

        ' Queued merges are discarded rather than run. Blank rows are removed so validation and
        ' counts see only items, then statuses and totals are refreshed from the final rows.
        PendingSaleRowMerges.Clear()
        DeleteBlankRows()
        Rows_level()
        ApplyHeaderSaleStatusToItemRows()
        CalculateTotal()

        ' Re-queries related IVs for an edit, so an IV created after the form was opened still
        ' stops the save.
        If FormMode = "Edit" AndAlso EditID > 0 Then
            SaleHasRelatedIV = HasRelatedIV(EditID, Nothing, Nothing)
            ApplyRelatedIVEditLock()

            If IsRelatedIVLocked() Then
                M_cd.msg_confirm("ใบขาย/เบิกนี้ถูกนำไปออก IV แล้ว ไม่สามารถบันทึกแก้ไขได้ กรุณาเปิดเอกสารใหม่เพื่อตรวจสอบข้อมูลล่าสุด", "แจ้งเตือน")
                Exit Sub
            End If
        End If

        If Not ValidateBeforeSave() Then
            ' On validation failure or a declined confirmation, a placeholder row is restored so
            ' the user can keep adding items.
            EnsureBlankRow()
            Exit Sub
        End If

        If FormMode = "Edit" AndAlso EditID > 0 Then
            ' update
            If M_cd.confirm("ยืนยันแก้ไขใบขาย/เบิกสินค้า " & txt_sale_number.Text.Trim() & " ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                EnsureBlankRow()
                Exit Sub
            End If

            UpdateSale()

        Else
            'insert
            If M_cd.confirm("ยืนยันบันทึกใบขาย/เบิกสินค้า " & txt_sale_number.Text.Trim() & " ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                EnsureBlankRow()
                Exit Sub
            End If
            InsertSale()
        End If

    End Sub


End Class
