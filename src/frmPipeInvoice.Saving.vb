' Saves a pipe invoice (IV) from this form inside one SQL transaction. It reads the sale items the
' invoice used before, checks the grid rows against locked sale-item and sale-header rows, writes
' the header, rewrites every item row, raises the per-period IV number high-water mark, and
' recalculates the statuses of related sales and customer-order items. The validation step also
' writes the latest allowed quantity and the actual weight per unit back into each row's
' InvoiceItemTag and calls CalculateTotal before the header parameters are read from the total
' text boxes. Every database helper gets the same connection and transaction, so an exception in
' any step rolls back all writes. After commit the list form is refreshed and a receipt form can
' open for the new invoice.
Imports System.Data.SqlClient

Partial Public Class frmPipeInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Takes the running number out of the IV number for the period of the invoice date, then
    ''' upserts that period's control row. A number that does not parse throws, and because this
    ''' runs inside SaveInvoice's transaction, the header and items already written are rolled back
    ''' too.
    ''' </summary>
    Private Sub UpdateIVNumberHighWater(activeConnection As SqlConnection, transaction As SqlTransaction)
        Dim ivNumber As String = txt_iv_number.Text.Trim()
        Dim runningNumber As Integer
        ' Only the date part of the picker is used, so the time of day never changes the period.
        Dim periodCode As String = M_pipe_global.GetPipeInvoicePeriodCode(DateTime_iv_date.Value.Date)
        If Not M_pipe_global.TryParsePipeInvoiceNumber(ivNumber, periodCode, runningNumber) Then
            Throw New InvalidOperationException("เลขที่ IV ไม่ถูกต้อง")
        End If

        ' UPDLOCK with HOLDLOCK keeps the checked key range locked until the transaction ends, so
        ' two saves in a new period cannot both take the INSERT branch. The CASE only raises the
        ' mark: with 120 stored, saving running number 115 leaves 120 and saving 121 sets 121. A
        ' new period row starts with legacy_last_number 0 and digit_count 4.
        Using cmd As New SqlCommand("
            IF EXISTS
            (
                SELECT 1
                FROM tbl_pipe_iv_number_control WITH (UPDLOCK, HOLDLOCK)
                WHERE period_code = @period_code
            )
            BEGIN
                UPDATE tbl_pipe_iv_number_control
                SET high_water_number = CASE WHEN high_water_number < @running_number THEN @running_number ELSE high_water_number END,
                    updated_by = @updated_by,
                    updated_at = GETDATE()
                WHERE period_code = @period_code
            END
            ELSE
            BEGIN
                INSERT INTO tbl_pipe_iv_number_control
                    (period_code, legacy_last_number, high_water_number, digit_count, updated_by, created_at)
                VALUES
                    (@period_code, 0, @running_number, 4, @updated_by, GETDATE())
            END
        ", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@period_code", periodCode)
            cmd.Parameters.AddWithValue("@running_number", runningNumber)
            ' The same account name fills updated_by on update and on insert.
            cmd.Parameters.AddWithValue("@updated_by", M_pipe_production_process.GetPipeCurrentAccountFullName())
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Runs only after the commit, so the invoice is already saved and a refusal here only shows a
    ''' warning. An id of 0 or less, or a missing or unticked receipt checkbox, returns with no
    ''' message.
    ''' </summary>
    Private Sub OpenReceiptAfterInvoiceSaved(ivID As Integer)
        If ivID <= 0 Then Return
        If Check_create_reciepet Is Nothing OrElse Not Check_create_reciepet.Checked Then Return

        ' Checks the stored invoice again rather than the form's fields, so the decision uses the
        ' committed status, payment type and receipts.
        If Not CanCreateReceiptForInvoice(ivID) Then
            M_cd.msg_confirm("บันทึก IV สำเร็จ แต่ไม่สามารถเปิดใบเสร็จรับเงินอัตโนมัติได้" & vbCrLf &
                             "กรุณาตรวจสอบว่า IV เป็นเงินสด อยู่ในสถานะออก IV ครบแล้ว และยังไม่เคยออกใบเสร็จ", "แจ้งเตือน")
            Return
        End If

        ' The receipt form is shown modally with AutoLoadInvoiceID and FormMode set before
        ' ShowDialog. SaveInvoice closes this form only after the dialog returns.
        Using frm As New frmPipeReceipet()
            frm.AutoLoadInvoiceID = ivID
            frm.FormMode = "AddNew"
            frm.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Returns True only when the invoice row exists, is paid in cash, has status COMPLETED and has
    ''' no receipt item under a receipt that is not CANCELLED. The query yields 1 or 0 because iv_id
    ''' filters a single header.
    ''' </summary>
    Private Function CanCreateReceiptForInvoice(ivID As Integer) As Boolean
        If ivID <= 0 Then Return False

        ' A receipt header whose status is NULL counts as active, because ISNULL turns it into an
        ' empty string, which is not CANCELLED. Cash matches either the PaymentTypeCash text or
        ' 'CASH' in any letter case. ivID is an Integer, so only digits are concatenated, and
        ' quotes in the text constants are doubled.
        M_cd.Sql = "
            SELECT COUNT(*)
            FROM tbl_pipe_iv_header iv
            OUTER APPLY
            (
                SELECT COUNT(*) AS receipt_count
                FROM tbl_pipe_receipt_item ri
                INNER JOIN tbl_pipe_receipt_header rh ON ri.receipt_id = rh.receipt_id
                WHERE ri.iv_id = iv.iv_id
                  AND ISNULL(rh.receipt_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
            ) rc
            WHERE iv.iv_id = " & ivID.ToString() & "
              AND (ISNULL(iv.payment_type, N'') = N'" & PaymentTypeCash.Replace("'", "''") & "'
                   OR UPPER(ISNULL(iv.payment_type, N'')) = N'CASH')
              AND ISNULL(iv.iv_status, N'') = N'" & "COMPLETED".Replace("'", "''") & "'
              AND ISNULL(rc.receipt_count, 0) = 0
        "
        ' Nothing, DBNull or a value that does not parse leaves count at 0, so the function
        ' returns False.
        Dim obj As Object = M_cd.cmd_excuteScalar()
        Dim count As Integer = 0
        If obj IsNot Nothing AndAlso Not IsDBNull(obj) Then
            Integer.TryParse(obj.ToString(), count)
        End If
        Return count > 0
    End Function

    Private Function BuildHeaderCommand(command As SqlCommand, isUpdate As Boolean) As String

        ' Clearing first means a reused command never holds duplicate parameter names.
        command.Parameters.Clear()
        command.Parameters.AddWithValue("@iv_number", txt_iv_number.Text.Trim())
        command.Parameters.AddWithValue("@iv_date", DateTime_iv_date.Value.Date)
        ' A SaleID of 0 or less is stored as NULL. The CType to Object gives If a common type with
        ' DBNull.Value.
        command.Parameters.AddWithValue("@sale_id", If(SaleID > 0, CType(SaleID, Object), DBNull.Value))
        command.Parameters.AddWithValue("@sale_number", txt_sale_number.Text.Trim())
        command.Parameters.AddWithValue("@customer_id", CustomerID)
        command.Parameters.AddWithValue("@customer_reference_no", txt_customer_reference_no.Text.Trim())
        command.Parameters.AddWithValue("@delivery_address", txt_delivery_address.Text.Trim())
        command.Parameters.AddWithValue("@payment_type", Combo_payment_type.Text.Trim())
        command.Parameters.AddWithValue("@payment_status", Combo_payment_status.Text.Trim())
        command.Parameters.AddWithValue("@credit_days", GetCreditDays())
        command.Parameters.AddWithValue("@due_date", DateTime_due_date.Value.Date)
        ' The status combo's display text is converted to a code before it is stored.
        ' ValidateInvoiceQuantitiesForSave compares the same conversion with "CANCELLED".
        command.Parameters.AddWithValue("@iv_status", M_pipe_production_process.GetPipeIVStatusCode(Combo_iv_status.Text))
        command.Parameters.AddWithValue("@total_before_discount", ToDecimal(txt_total_price.Text))
        command.Parameters.AddWithValue("@discount_amount", ToDecimal(txt_discountAmount.Text))
        command.Parameters.AddWithValue("@amount_after_discount", ToDecimal(txt_total_priceNext.Text))
        ' The include-VAT checkbox is stored as a Boolean in vat_type.
        command.Parameters.AddWithValue("@vat_type", chk_vatType_include.Checked)
        command.Parameters.AddWithValue("@vat_percent", GetVatPercent())
        command.Parameters.AddWithValue("@vat_amount", ToDecimal(txt_vatAmount.Text))
        command.Parameters.AddWithValue("@net_total", ToDecimal(txt_total_price_Grand.Text))
        command.Parameters.AddWithValue("@iv_remark", txt_iv_remark.Text.Trim())
        command.Parameters.AddWithValue("@created_by", M_pipe_production_process.GetPipeCurrentAccountFullName())

        If isUpdate Then
            command.Parameters.AddWithValue("@iv_id", EditID)
            Return "
                UPDATE tbl_pipe_iv_header SET
                    iv_number = @iv_number,
                    iv_date = @iv_date,
                    sale_id = @sale_id,
                    sale_number = @sale_number,
                    customer_id = @customer_id,
                    customer_reference_no = @customer_reference_no,
                    delivery_address = @delivery_address,
                    payment_type = @payment_type,
                    payment_status = @payment_status,
                    credit_days = @credit_days,
                    due_date = @due_date,
                    iv_status = @iv_status,
                    total_before_discount = @total_before_discount,
                    discount_amount = @discount_amount,
                    amount_after_discount = @amount_after_discount,
                    vat_type = @vat_type,
                    vat_percent = @vat_percent,
                    vat_amount = @vat_amount,
                    net_total = @net_total,
                    iv_remark = @iv_remark,
                    updated_at = GETDATE()
                WHERE iv_id = @iv_id
            "
        End If

        ' SCOPE_IDENTITY returns the identity created by this batch's INSERT, not one from another
        ' session. SaveInvoice converts it with CInt.
        Return "
            INSERT INTO tbl_pipe_iv_header
            (
                iv_number, iv_date, sale_id, sale_number, customer_id, customer_reference_no,
                delivery_address, payment_type, payment_status, credit_days, due_date,
                iv_status, total_before_discount, discount_amount, amount_after_discount,
                vat_type, vat_percent, vat_amount, net_total, iv_remark, created_by, created_at
            )
            VALUES
            (
                @iv_number, @iv_date, @sale_id, @sale_number, @customer_id, @customer_reference_no,
                @delivery_address, @payment_type, @payment_status, @credit_days, @due_date,
                @iv_status, @total_before_discount, @discount_amount, @amount_after_discount,
                @vat_type, @vat_percent, @vat_amount, @net_total, @iv_remark, @created_by, GETDATE()
            );
            SELECT SCOPE_IDENTITY();
        "
    End Function

    ''' <summary>
    ''' Runs in the save transaction before anything is written. It locks every sale item the
    ''' invoice uses now or used before, in ascending id order. Unless the invoice is being
    ''' cancelled, it also checks each row's sale, pipe and customer, and the remaining quantity per
    ''' sale item. Any failure throws, and SaveInvoice rolls back.
    ''' </summary>
    Private Sub ValidateInvoiceQuantitiesForSave(isUpdate As Boolean, previousSaleItemIDs As List(Of Integer), activeConnection As SqlConnection, transaction As SqlTransaction)
        Dim validItemRows As List(Of DataGridViewRow) = DataGridView1.Rows.Cast(Of DataGridViewRow)() _
            .Where(Function(row) IsItemRow(row)) _
            .ToList()
        ' A cancelling invoice skips the row, header and quantity checks but still locks and reads
        ' the sale items.
        Dim ivWillCancel As Boolean = M_pipe_production_process.GetPipeIVStatusCode(Combo_iv_status.Text) = "CANCELLED"

        ' Earlier sale item ids are included so items removed from the grid are still locked.
        ' SaveInvoice recalculates their statuses later in the same transaction.
        Dim saleItemIDs As HashSet(Of Integer) = New HashSet(Of Integer)(previousSaleItemIDs.Where(Function(id) id > 0))
        For Each row As DataGridViewRow In validItemRows
            Dim info = DirectCast(row.Tag, InvoiceItemTag)
            If Not ivWillCancel Then
                If info.SourceIssue <> "" Then
                    Throw New InvalidOperationException(info.SourceIssue & vbCrLf & "กรุณาลบรายการเดิม แล้วเลือกรายการจาก IS ล่าสุดมาแทน")
                End If
                ' Column 9 holds the IV quantity. It must be above zero and the row must point to
                ' a sale item.
                If info.SaleItemID <= 0 OrElse GetGridDecimal(row, 9) <= 0 Then
                    Throw New InvalidOperationException("ไม่พบรายการใบขายที่ใช้อ้างอิง หรือจำนวน IV ไม่ถูกต้อง กรุณาเลือกใบขายใหม่")
                End If
            End If

            If info.SaleItemID > 0 Then
                saleItemIDs.Add(info.SaleItemID)
            End If
        Next

        Dim soldQuantities As Dictionary(Of Integer, Decimal) = New Dictionary(Of Integer, Decimal)()
        Dim actualWeights As Dictionary(Of Integer, Decimal) = New Dictionary(Of Integer, Decimal)()
        Dim reviewedSaleIDs As HashSet(Of Integer) = New HashSet(Of Integer)()

        ' Taking the locks in one fixed ascending order means concurrent saves request the same
        ' rows in the same sequence.
        For Each saleItemID As Integer In saleItemIDs.OrderBy(Function(id) id)
            Using cmd As New SqlCommand("
                SELECT sale_id, pipe_id, ISNULL(quantity, 0) AS sale_qty,
                       ISNULL(weight_actual_kg, 0) AS actual_weight_per_unit
                FROM tbl_pipe_sale_item WITH (UPDLOCK, HOLDLOCK)
                WHERE sale_item_id = @sale_item_id
            ", activeConnection, transaction)
                cmd.Parameters.AddWithValue("@sale_item_id", saleItemID)
                Using reader As SqlDataReader = cmd.ExecuteReader()
                    ' A sale item that no longer exists is skipped here. If a grid row still
                    ' points to it, the ContainsKey check below throws.
                    If Not reader.Read() Then
                        Continue For
                    End If

                    ' The HashSet keeps ids unique, so Add cannot hit a duplicate key.
                    soldQuantities.Add(saleItemID, ToDecimal(reader("sale_qty")))
                    actualWeights.Add(saleItemID, ToDecimal(reader("actual_weight_per_unit")))

                    If Not ivWillCancel Then
                        For Each itemRow As DataGridViewRow In validItemRows.Where(Function(row) DirectCast(row.Tag, InvoiceItemTag).SaleItemID = saleItemID)
                            Dim info = DirectCast(itemRow.Tag, InvoiceItemTag)
                            ' Both stored ids pass through ToDecimal before being compared with
                            ' the row's SaleID and PipeID.
                            If info.SaleID <> ToDecimal(reader("sale_id")) OrElse info.PipeID <> ToDecimal(reader("pipe_id")) Then
                                Throw New InvalidOperationException("รายการสินค้าไม่ตรงกับใบขายที่อ้างอิง กรุณาเลือกใบขายใหม่")
                            End If

                            ' Only sales whose rows matched are collected for the header checks
                            ' that follow.
                            reviewedSaleIDs.Add(info.SaleID)
                        Next
                    End If
                End Using
            End Using
        Next

        If ivWillCancel Then
            Return
        End If

        ' HOLDLOCK keeps the shared lock on each sale header until commit, so its status and
        ' customer cannot change while this save runs.
        For Each reviewedSaleID As Integer In reviewedSaleIDs.OrderBy(Function(id) id)
            Using cmd As New SqlCommand("
                SELECT customer_id, sale_status
                FROM tbl_pipe_sale_header WITH (HOLDLOCK)
                WHERE sale_id = @sale_id
            ", activeConnection, transaction)
                cmd.Parameters.AddWithValue("@sale_id", reviewedSaleID)
                Using reader As SqlDataReader = cmd.ExecuteReader()
                    If Not reader.Read() Then
                        Throw New InvalidOperationException("ไม่พบใบขายต้นทาง กรุณาเลือกรายการจาก IS ล่าสุดใหม่")
                    End If

                    If M_pipe_production_process.GetPipeSaleStatusCode(reader("sale_status").ToString()) = "CANCELLED" Then
                        Throw New InvalidOperationException("ใบขายต้นทางถูกยกเลิกแล้ว ไม่สามารถนำมาออก IV ได้ กรุณาเลือกรายการ IS ที่ใช้งานได้")
                    End If

                    ' A form CustomerID of 0 or less is rejected even when the stored customer_id
                    ' is also 0.
                    If CustomerID <= 0 OrElse ToDecimal(reader("customer_id")) <> CustomerID Then
                        Throw New InvalidOperationException("ลูกค้าของใบขายต้นทางไม่ตรงกับ IV กรุณาเลือกรายการ IS ใหม่")
                    End If
                End Using
            End Using
        Next

        ' On insert 0 is passed, so the sum below excludes only an iv_id of 0.
        Dim currentIVID As Integer = If(isUpdate, EditID, 0)

        For Each saleRows As IGrouping(Of Integer, DataGridViewRow) In validItemRows _
            .GroupBy(Function(row) DirectCast(row.Tag, InvoiceItemTag).SaleItemID) _
            .OrderBy(Function(value) value.Key)

            ' A grid row whose sale item was not found while locking fails here.
            If Not soldQuantities.ContainsKey(saleRows.Key) Then
                Throw New InvalidOperationException("ไม่พบรายการใบขายที่อ้างอิง กรุณาเลือกใบขายใหม่")
            End If

            ' Each sale item's actual weight per unit must be positive, because it is copied into
            ' every row below.
            If actualWeights(saleRows.Key) <= 0 Then
                Throw New InvalidOperationException("น้ำหนักต่อหน่วยใน IS ต้องมากกว่า 0 กรุณาตรวจสอบใบขายต้นทาง")
            End If

            ' Despite its name, this variable receives the quantity already invoiced for the sale
            ' item on other IVs that are not CANCELLED.
            Dim allowedInvoiceQty As Decimal = 0D
            Using cmd As New SqlCommand("
                SELECT ISNULL(SUM(ISNULL(ii.quantity, 0)), 0)
                FROM tbl_pipe_iv_item ii
                INNER JOIN tbl_pipe_iv_header ih ON ih.iv_id = ii.iv_id
                WHERE ii.sale_item_id = @sale_item_id
                  AND ii.iv_id <> @current_iv_id
                  AND ISNULL(ih.iv_status, N'') <> @cancelled_status
            ", activeConnection, transaction)
                cmd.Parameters.AddWithValue("@sale_item_id", saleRows.Key)
                cmd.Parameters.AddWithValue("@current_iv_id", currentIVID)
                cmd.Parameters.AddWithValue("@cancelled_status", "CANCELLED")
                allowedInvoiceQty = ToDecimal(cmd.ExecuteScalar())
            End Using

            ' Example: sold 100, other IVs 70, so 30 are available. Rows asking for 20 and 15 (35)
            ' throw. If other IVs already total 120, the result is floored at 0.
            Dim availableInvoiceQty As Decimal = Math.Max(0D, soldQuantities(saleRows.Key) - allowedInvoiceQty)
            Dim requestedInvoiceQty As Decimal = saleRows.Sum(Function(row) GetGridDecimal(row, 9))

            ' MaxIVQty is written before the comparison, so the rows keep the latest limit even
            ' when the check throws.
            For Each rowInSale As DataGridViewRow In saleRows
                DirectCast(rowInSale.Tag, InvoiceItemTag).MaxIVQty = availableInvoiceQty
            Next

            If requestedInvoiceQty > availableInvoiceQty Then
                For Each rowInSale As DataGridViewRow In saleRows
                    ' Every row of the over-limit sale item gets the error mark on its quantity
                    ' cell.
                    rowInSale.Cells(9).ErrorText = "จำนวน IV เกินยอดคงเหลือล่าสุดของใบขาย/เบิก"
                Next
                Dim firstRowInSale As DataGridViewRow = saleRows.First()
                Throw New InvalidOperationException("จำนวน IV เกินยอดคงเหลือล่าสุดของใบขาย/เบิก" & vbCrLf &
                                                    "เลขที่ใบขาย: " & GetGridText(firstRowInSale, 2) & vbCrLf &
                                                    "สินค้า: " & GetGridText(firstRowInSale, 3) & vbCrLf &
                                                    "จำนวนที่ระบุรวม: " & requestedInvoiceQty.ToString("#,##0.##") & vbCrLf &
                                                    "จำนวนสูงสุดที่ออก IV ได้: " & availableInvoiceQty.ToString("#,##0.##") & vbCrLf &
                                                    "กรุณาปรับจำนวนหรือตรวจสอบ IV ที่ผู้ใช้งานอื่นบันทึกก่อนหน้า")
            End If
        Next

        ' Every row reaching this loop has its sale item in actualWeights, because a missing key
        ' would already have thrown. The row weight is then recalculated from its quantity.
        For Each row As DataGridViewRow In validItemRows
            Dim info = DirectCast(row.Tag, InvoiceItemTag)
            info.WeightActualPerUnit = actualWeights(info.SaleItemID)
            RecalculateWeightActualFromQuantity(row)
        Next
        ' Totals are recalculated after the weights change and before BuildHeaderCommand reads the
        ' total fields.
        CalculateTotal()
    End Sub

    ''' <summary>
    ''' Saves the header and items in one transaction (an edit replaces the stored items), keeps the
    ''' IV number counter, recalculates the statuses of the sale items involved before and after,
    ''' then refreshes the list and opens the receipt when asked.
    ''' </summary>
    Private Sub SaveInvoice(isUpdate As Boolean)
        Dim activeConnection As SqlConnection = Nothing
        Dim transaction As SqlTransaction = Nothing
        Try
            M_cd.connect()
            ' The connection is chosen by a setting. This connection and its transaction are
            ' passed to every helper below.
            activeConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
            If activeConnection.State <> ConnectionState.Open Then activeConnection.Open()
            transaction = activeConnection.BeginTransaction()

            ' For a new invoice, id 0 is passed.
            Dim previousSaleItemIDs As List(Of Integer) = GetExistingSaleItemIDsForInvoice(If(isUpdate, EditID, 0), activeConnection, transaction)
            ' Validation and locking come before any write, and the number availability check runs
            ' only for an insert.
            ValidateInvoiceQuantitiesForSave(isUpdate, previousSaleItemIDs, activeConnection, transaction)
            If Not isUpdate Then EnsureIVNumberAvailableForInsert(activeConnection, transaction)

            Dim ivID As Integer
            Using command As New SqlCommand("", activeConnection, transaction)
                ' BuildHeaderCommand must run before execution because it is what adds the
                ' parameters.
                command.CommandText = BuildHeaderCommand(command, isUpdate)
                If isUpdate Then
                    command.ExecuteNonQuery()
                    ivID = EditID
                    ' An edit deletes all stored items of the invoice, and SaveInvoiceItems then
                    ' reinserts them from the grid.
                    Using deleteCommand As New SqlCommand("DELETE FROM tbl_pipe_iv_item WHERE iv_id = @iv_id", activeConnection, transaction)
                        deleteCommand.Parameters.AddWithValue("@iv_id", ivID)
                        deleteCommand.ExecuteNonQuery()
                    End Using
                Else
                    ivID = CInt(command.ExecuteScalar())
                End If
            End Using
            SaveInvoiceItems(ivID, activeConnection, transaction)
            ' The high-water mark is raised for both inserts and edits, from the number currently
            ' in the text box.
            UpdateIVNumberHighWater(activeConnection, transaction)

            ' Union joins old and current ids without duplicates, so sale items dropped from the
            ' invoice are also recalculated.
            Dim saleItemIDs As List(Of Integer) = previousSaleItemIDs.Union(GetSaleItemIDsFromGrid()).ToList()
            UpdateRelatedSaleStatuses(saleItemIDs, activeConnection, transaction)
            UpdateRelatedCustomerOrderItemStatuses(saleItemIDs, activeConnection, transaction)

            transaction.Commit()
            ' Clearing the reference stops the Catch block from rolling back, and the Finally
            ' block from disposing, a committed transaction if a later step throws.
            transaction = Nothing
            ' EditID now holds the saved id, including the new id after an insert.
            EditID = ivID

            If frmPipeInvoice_list.Visible Then frmPipeInvoice_list.Search_data_to_dataGridView1()
            M_cd.msg_ok(If(isUpdate, "แก้ไขใบแจ้งหนี้สำเร็จ", "บันทึกใบแจ้งหนี้สำเร็จ"), "สำเร็จ")
            OpenReceiptAfterInvoiceSaved(ivID)
            Me.Close()
        Catch ex As Exception
            ' Rollback errors are ignored so the user sees the original exception message.
            If transaction IsNot Nothing Then
                Try
                    transaction.Rollback()
                Catch
                End Try
            End If
            M_cd.msg_confirm(If(isUpdate, "แก้ไข", "บันทึก") & "ใบแจ้งหนี้ผิดพลาด: " & ex.Message, "แจ้งเตือน")
            ' On failure the form stays open and EnsureBlankRow is called before the user edits
            ' again.
            EnsureBlankRow()
        Finally
            If transaction IsNot Nothing Then transaction.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one tbl_pipe_iv_item row for each grid item row, in grid order, and skips other
    ''' rows. Grid columns supply grade (4), product name (5), remark (7), quantity (9), unit price
    ''' (10), discount (11) and total (12). Warehouse and location pass through NullIfBlankObject.
    ''' </summary>
    Private Sub SaveInvoiceItems(ivID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction)
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Continue For
            Dim info = DirectCast(row.Tag, InvoiceItemTag)
            Dim qty As Decimal = GetGridDecimal(row, 9)

            Using cmd As New SqlCommand("
                INSERT INTO tbl_pipe_iv_item
                (
                    iv_id, sale_id, sale_item_id, pipe_id, item_pipe_grade, item_product_name, warehouse_id, location_id,
                    quantity, weight_std_kg, weight_actual_kg, unit_price, discount_amount,
                    total_amount, item_remark
                )
                VALUES
                (
                    @iv_id, @sale_id, @sale_item_id, @pipe_id, @item_pipe_grade, @item_product_name, @warehouse_id, @location_id,
                    @quantity, @weight_std_kg, @weight_actual_kg, @unit_price, @discount_amount,
                    @total_amount, @item_remark
                )
            ", activeConnection, transaction)
                cmd.Parameters.AddWithValue("@iv_id", ivID)
                cmd.Parameters.AddWithValue("@sale_id", info.SaleID)
                cmd.Parameters.AddWithValue("@sale_item_id", info.SaleItemID)
                cmd.Parameters.AddWithValue("@pipe_id", info.PipeID)
                cmd.Parameters.AddWithValue("@item_pipe_grade", GetGridText(row, 4))
                cmd.Parameters.AddWithValue("@item_product_name", GetGridText(row, 5))
                cmd.Parameters.AddWithValue("@warehouse_id", NullIfBlankObject(info.WarehouseID))
                cmd.Parameters.AddWithValue("@location_id", NullIfBlankObject(info.LocationID))
                cmd.Parameters.AddWithValue("@quantity", qty)
                ' Standard weight is per-unit weight times quantity, for example 12.5 kg × 4 = 50
                ' kg. The actual weight is read from the row instead, after
                ' ValidateInvoiceQuantitiesForSave has recalculated it.
                cmd.Parameters.AddWithValue("@weight_std_kg", info.WeightStdPerUnit * qty)
                cmd.Parameters.AddWithValue("@weight_actual_kg", GetInvoiceRowActualWeight(row))
                cmd.Parameters.AddWithValue("@unit_price", GetGridDecimal(row, 10))
                cmd.Parameters.AddWithValue("@discount_amount", GetGridDecimal(row, 11))
                cmd.Parameters.AddWithValue("@total_amount", GetGridDecimal(row, 12))
                cmd.Parameters.AddWithValue("@item_remark", GetGridText(row, 7))
                cmd.ExecuteNonQuery()
            End Using

        Next
    End Sub

End Class
