' Saves a pipe sale form as one SQL transaction, either inserting a new sale or updating the one
' in EditID. The header is written first because an insert gets the new sale_id back from
' SCOPE_IDENTITY. Item rows, stock OUT movements and customer order item statuses are then written
' with the same connection and transaction, and everything is committed together. Grid rows carry
' SaleItemTag objects that ApplyLocationFromGrid and ResolveSaleStockBalanceKey overwrite in
' place, so later steps read the warehouse, location and stage those calls chose. After the
' commit, the list refresh, message, print preview and optional invoice form run separately, so a
' failure there cannot undo the save.
Imports System.Data.SqlClient

Partial Public Class frmPipeSale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Fills the command's parameters from the form controls and returns the SQL text to run. The
    ''' caller must assign the returned text to CommandText itself. The insert text ends with SELECT
    ''' SCOPE_IDENTITY(), so ExecuteScalar yields the new sale_id, while the update text returns
    ''' nothing useful.
    ''' </summary>
    Private Function BuildHeaderCommand(command As SqlCommand, isUpdate As Boolean) As String
        ' Clearing first means the same command can be rebuilt without adding a second parameter
        ' with the same name.
        command.Parameters.Clear()
        command.Parameters.AddWithValue("@sale_number", txt_sale_number.Text.Trim())
        command.Parameters.AddWithValue("@sale_date", DateTime_sale_date.Value.Date)
        command.Parameters.AddWithValue("@customer_id", CustomerID)
        ' IDs of zero or below are stored as NULL. The cast to Object gives both branches of If()
        ' a common type with DBNull.Value.
        command.Parameters.AddWithValue("@quotation_id", If(QuotationID > 0, CType(QuotationID, Object), DBNull.Value))
        command.Parameters.AddWithValue("@quotation_number", txt_quotation_number.Text.Trim())
        command.Parameters.AddWithValue("@customer_order_id", If(CustomerOrderID > 0, CType(CustomerOrderID, Object), DBNull.Value))
        command.Parameters.AddWithValue("@customer_order_number", txt_customer_order_number.Text.Trim())
        command.Parameters.AddWithValue("@customer_reference_no", txt_customer_reference_no.Text.Trim())
        command.Parameters.AddWithValue("@payment_type", Combo_payment_type.Text.Trim())
        command.Parameters.AddWithValue("@payment_status", Combo_payment_status.Text.Trim())
        command.Parameters.AddWithValue("@credit_days", GetCreditDays())
        command.Parameters.AddWithValue("@due_date", DateTime_due_date.Value.Date)
        command.Parameters.AddWithValue("@delivery_address", txt_delivery_address.Text.Trim())
        command.Parameters.AddWithValue("@delivery_date", DateTime_delivery_date.Value.Date)
        ' The status is stored as the code mapped from the combo text. SyncSaleStockMovement maps
        ' the same text again to decide whether stock moves.
        command.Parameters.AddWithValue("@sale_status", M_pipe_production_process.GetPipeSaleStatusCode(Combo_sale_status.Text))
        command.Parameters.AddWithValue("@total_before_discount", ToDecimal(txt_total_price.Text))
        command.Parameters.AddWithValue("@discount_amount", ToDecimal(txt_discountAmount.Text))
        command.Parameters.AddWithValue("@amount_after_discount", ToDecimal(txt_total_priceNext.Text))
        ' vat_type is bound as the checkbox's Boolean, not as text.
        command.Parameters.AddWithValue("@vat_type", chk_vatType_include.Checked)
        command.Parameters.AddWithValue("@vat_percent", GetVatPercent())
        command.Parameters.AddWithValue("@vat_amount", ToDecimal(txt_vatAmount.Text))
        command.Parameters.AddWithValue("@net_total", ToDecimal(txt_total_price_Grand.Text))
        command.Parameters.AddWithValue("@sale_remark", txt_sale_remark.Text.Trim())
        ' On update created_by and created_at are left as they were.
        command.Parameters.AddWithValue("@created_by", M_pipe_production_process.GetPipeCurrentAccountFullName())

        If isUpdate Then
            ' Only the update binds @sale_id. Its updated_at comes from the server clock through
            ' GETDATE().
            command.Parameters.AddWithValue("@sale_id", EditID)
            Return "
                UPDATE tbl_pipe_sale_header SET
                    sale_number = @sale_number,
                    sale_date = @sale_date,
                    customer_id = @customer_id,
                    quotation_id = @quotation_id,
                    quotation_number = @quotation_number,
                    customer_order_id = @customer_order_id,
                    customer_order_number = @customer_order_number,
                    customer_reference_no = @customer_reference_no,
                    payment_type = @payment_type,
                    payment_status = @payment_status,
                    credit_days = @credit_days,
                    due_date = @due_date,
                    delivery_address = @delivery_address,
                    delivery_date = @delivery_date,
                    sale_status = @sale_status,
                    total_before_discount = @total_before_discount,
                    discount_amount = @discount_amount,
                    amount_after_discount = @amount_after_discount,
                    vat_type = @vat_type,
                    vat_percent = @vat_percent,
                    vat_amount = @vat_amount,
                    net_total = @net_total,
                    sale_remark = @sale_remark,
                    updated_at = GETDATE()
                WHERE sale_id = @sale_id
            "
        End If

        ' created_at is set by the server. SCOPE_IDENTITY() returns the identity of this insert
        ' only, as a decimal, which InsertSale converts with CInt.
        Return "
            INSERT INTO tbl_pipe_sale_header
            (
                sale_number, sale_date, customer_id, quotation_id, quotation_number, customer_order_id, customer_order_number,
                customer_reference_no, payment_type, payment_status, credit_days, due_date, delivery_address, delivery_date,
                sale_status, total_before_discount, discount_amount, amount_after_discount,
                vat_type, vat_percent, vat_amount, net_total, sale_remark, created_by, created_at
            )
            VALUES
            (
                @sale_number, @sale_date, @customer_id, @quotation_id, @quotation_number, @customer_order_id, @customer_order_number,
                @customer_reference_no, @payment_type, @payment_status, @credit_days, @due_date, @delivery_address, @delivery_date,
                @sale_status, @total_before_discount, @discount_amount, @amount_after_discount,
                @vat_type, @vat_percent, @vat_amount, @net_total, @sale_remark, @created_by, GETDATE()
            );
            SELECT SCOPE_IDENTITY();
        "
    End Function

    ''' <summary>
    ''' Writes the header, items, stock movements and order statuses in that order inside one
    ''' transaction. On failure it rolls back, reports the error and leaves the form open.
    ''' </summary>
    Private Sub InsertSale()
        Dim activeConnection As SqlConnection = Nothing
        Dim transaction As SqlTransaction = Nothing

        Try
            M_cd.connect()
            ' The setting chooses which of the two shared connections in M_cd is used. That
            ' connection is opened here if needed but is not closed by this method.
            activeConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
            If activeConnection.State <> ConnectionState.Open Then activeConnection.Open()
            ' Every command below is created with this transaction. SqlClient rejects a command on
            ' a connection with a pending transaction unless the command is enlisted in it.
            transaction = activeConnection.BeginTransaction()

            Using command As New SqlCommand("", activeConnection, transaction)
                command.CommandText = BuildHeaderCommand(command, False)
                ' The header insert must succeed before any item row exists, because the items
                ' need this new ID.
                Dim newSaleID As Integer = CInt(command.ExecuteScalar())
                SaveSaleItems(newSaleID, activeConnection, transaction)
                ' Runs after SaveSaleItems, but the movements are built from the grid rows, not
                ' from the inserted item rows.
                SyncSaleStockMovement(activeConnection, transaction)
                ' The statuses are updated inside the same transaction, so any query made there
                ' sees the item rows just inserted.
                UpdateCustomerOrderSaleItemStatuses(GetCustomerOrderItemIDsFromGrid(), activeConnection, transaction)
                transaction.Commit()
                ' Clearing the variable marks the transaction as finished. A later exception then
                ' skips the rollback and the Finally block skips Dispose.
                transaction = Nothing

                ' These steps run after the commit and have their own Try. An error here shows
                ' only its message, and the sale stays saved.
                Try
                    frmPipeSale_list.Search_data_to_dataGridView1()
                    M_cd.msg_ok("บันทึกใบขาย/เบิกสินค้า สำเร็จ", "สำเร็จ")
                    M_pipe_preview_bill.Fuc_Print_preview_Delivery(newSaleID)
                    OpenInvoiceAfterSaleSaved(newSaleID)
                Catch postSaveEx As Exception
                    M_cd.msg_confirm(postSaveEx.Message, "แจ้งเตือน")
                End Try
                ' The form closes whether or not the post-save steps succeeded.
                Close()
            End Using
        Catch ex As Exception
            ' Rollback errors are swallowed so the user sees the original failure message.
            If transaction IsNot Nothing Then
                Try
                    transaction.Rollback()
                Catch
                End Try
            End If
            M_cd.msg_confirm("บันทึกใบขาย/เบิกสินค้าผิดพลาด: " & ex.Message, "แจ้งเตือน")
            ' Close is never reached on this path, so the form stays open with the user's entries
            ' for correction.
            EnsureBlankRow()
        Finally
            If transaction IsNot Nothing Then transaction.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Works like InsertSale but targets EditID. It also keeps the item rows when the sale has a
    ''' related IV, and it recalculates order statuses for both the old and the new item links.
    ''' </summary>
    Private Sub UpdateSale()
        Dim activeConnection As SqlConnection = Nothing
        Dim transaction As SqlTransaction = Nothing

        Try
            M_cd.connect()
            activeConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
            If activeConnection.State <> ConnectionState.Open Then activeConnection.Open()
            transaction = activeConnection.BeginTransaction()

            ' The check runs inside the transaction before any write. If it throws, the Catch
            ' block rolls back and nothing is changed.
            EnsureSaleCanBeUpdated(EditID, activeConnection, transaction)

            Using command As New SqlCommand("", activeConnection, transaction)
                ' The old links are read before the items are deleted. Customer order items that
                ' were removed from this sale therefore still get their status recalculated.
                Dim oldCustomerOrderItemIDs As List(Of Integer) = GetExistingCustomerOrderItemIDsForSale(EditID, activeConnection, transaction)
                command.CommandText = BuildHeaderCommand(command, True)
                command.ExecuteNonQuery()

                ' When an IV is related, the existing item rows are left untouched. Only the
                ' header, the stock sync and the status update are applied.
                If Not SaleHasRelatedIV Then
                    ' Items are replaced wholesale: all rows for the sale are deleted and then
                    ' re-inserted from the grid.
                    Using removeItemsCommand As New SqlCommand("DELETE FROM tbl_pipe_sale_item WHERE sale_id = @sale_id", activeConnection, transaction)
                        removeItemsCommand.Parameters.AddWithValue("@sale_id", EditID)
                        removeItemsCommand.ExecuteNonQuery()
                    End Using

                    SaveSaleItems(EditID, activeConnection, transaction)
                    ' The list becomes old plus new IDs and may contain duplicates. For example,
                    ' old {5, 7} and grid {7, 9} give {5, 7, 7, 9}.
                    oldCustomerOrderItemIDs.AddRange(GetCustomerOrderItemIDsFromGrid())
                End If

                ' The stock sync runs even when the items were kept, so header changes to the
                ' status, date or number still reach stock.
                SyncSaleStockMovement(activeConnection, transaction)
                UpdateCustomerOrderSaleItemStatuses(oldCustomerOrderItemIDs, activeConnection, transaction)
                transaction.Commit()
                transaction = Nothing

                Try
                    frmPipeSale_list.Search_data_to_dataGridView1()
                    M_cd.msg_ok("แก้ไขใบขาย/เบิกสินค้า สำเร็จ", "สำเร็จ")
                    M_pipe_preview_bill.Fuc_Print_preview_Delivery(EditID)
                    OpenInvoiceAfterSaleSaved(EditID)
                Catch postSaveEx As Exception
                    M_cd.msg_confirm(postSaveEx.Message, "แจ้งเตือน")
                End Try
                Close()
            End Using
        Catch ex As Exception
            If transaction IsNot Nothing Then
                Try
                    transaction.Rollback()
                Catch
                End Try
            End If
            M_cd.msg_confirm("แก้ไขใบขาย/เบิกสินค้าผิดพลาด: " & ex.Message, "แจ้งเตือน")
            ' After a failed edit, the IV edit lock is applied again when the sale is still
            ' locked.
            If IsRelatedIVLocked() Then ApplyRelatedIVEditLock()
            EnsureBlankRow()
        Finally
            If transaction IsNot Nothing Then transaction.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the invoice form modally in AddNew mode with the saved sale preloaded. It does this
    ''' only for a positive ID and only when the checkbox exists and is ticked.
    ''' </summary>
    Private Sub OpenInvoiceAfterSaleSaved(saleID As Integer)
        If saleID <= 0 Then Return
        If Check_create_invoice Is Nothing OrElse Not Check_create_invoice.Checked Then Return

        ' The Using block disposes the invoice form once its dialog closes.
        Using form As New frmPipeInvoice
            form.AutoLoadSaleID = saleID
            With form
                .FormMode = "AddNew"
                .btn_confirm.Text = "บันทึกข้อมูล"
                .btn_confirm.ForeColor = Color.Blue
                .ShowDialog(Me)
            End With
        End Using
    End Sub

    ''' <summary>
    ''' Reacts only to ticking, and only in Edit mode with a saved sale. It warns how many items can
    ''' still be invoiced, or unticks the box when none remain.
    ''' </summary>
    Private Sub Check_create_invoice_CheckedChanged(sender As Object, e As EventArgs) Handles Check_create_invoice.CheckedChanged
        If Not Check_create_invoice.Checked Then Return
        If FormMode <> "Edit" OrElse EditID <= 0 Then Return

        Dim remainingCount As Integer = GetRemainingInvoiceItemCount(EditID)
        If remainingCount <= 0 Then
            M_cd.msg_confirm("ใบขาย/เบิกนี้ถูกนำไปออก IV ครบแล้ว ไม่สามารถออกใบแจ้งหนี้เพิ่มได้", "แจ้งเตือน")
            ' Unticking raises this handler again, which returns at once because the box is no
            ' longer checked.
            Check_create_invoice.Checked = False
            Return
        End If

        M_cd.msg_confirm("ใบขาย/เบิกนี้ยังมีรายการที่ออก IV ได้ " & remainingCount.ToString("#,##0") & " รายการ" & vbCrLf &
                         "เมื่อบันทึกแก้ไขเสร็จ ระบบจะเปิดหน้าใบแจ้งหนี้ให้ตรวจสอบก่อนบันทึก", "แจ้งเตือน")
    End Sub

    ''' <summary>
    ''' Counts this sale's item rows whose quantity is larger than the quantity already used on
    ''' non-cancelled IVs. A cancelled sale counts 0. For example, an item of 10 with IV lines of 4
    ''' and 6 is not counted, while an item of 10 with one IV line of 4 is counted.
    ''' </summary>
    Private Function GetRemainingInvoiceItemCount(saleID As Integer) As Integer
        If saleID <= 0 Then Return 0

        ' The query runs through M_cd's shared Sql field and command, outside the save
        ' transaction. saleID is an Integer, so its text holds only digits.
        M_cd.Sql = "
            SELECT COUNT(*)
            FROM tbl_pipe_sale_item itm
            INNER JOIN tbl_pipe_sale_header sale ON itm.sale_id = sale.sale_id
            OUTER APPLY
            (
                SELECT SUM(ISNULL(ii.quantity, 0)) AS iv_qty
                FROM tbl_pipe_iv_item ii
                INNER JOIN tbl_pipe_iv_header ih ON ii.iv_id = ih.iv_id
                WHERE ii.sale_item_id = itm.sale_item_id
                  AND ISNULL(ih.iv_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
            ) iv_used
            WHERE itm.sale_id = " & saleID.ToString() & "
              AND ISNULL(sale.sale_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
              AND ISNULL(itm.quantity, 0) - ISNULL(iv_used.iv_qty, 0) > 0
        "
        Dim result As Object = M_cd.cmd_excuteScalar()
        ' A missing or NULL scalar counts as zero.
        If result Is Nothing OrElse IsDBNull(result) Then Return 0

        Dim count As Integer = 0
        ' If parsing fails, count stays 0, so the result is then treated as nothing left to
        ' invoice.
        Integer.TryParse(result.ToString(), count)
        Return count
    End Function

    ''' <summary>
    ''' Inserts one tbl_pipe_sale_item row for each positive-quantity source part of each tagged
    ''' item row. A single grid row can therefore become several database rows, each split by its
    ''' quotation and customer order links.
    ''' </summary>
    Private Sub SaveSaleItems(saleID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction)
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Continue For
            Dim tag As SaleItemTag = TryCast(row.Tag, SaleItemTag)
            If tag Is Nothing Then Continue For

            For Each sourcePart In AllocateSaleRowSources(row).Where(Function(part) part.Quantity > 0D)
                Using command As New SqlCommand("
                    INSERT INTO tbl_pipe_sale_item
                    (
                        sale_id, quotation_item_id, customer_order_item_id, pipe_id, item_pipe_grade, item_product_name, warehouse_id, location_id,
                        quantity, weight_std_kg, weight_actual_kg, unit_price, discount_amount,
                        total_amount, item_status, item_remark
                    )
                    VALUES
                    (
                        @sale_id, @quotation_item_id, @customer_order_item_id, @pipe_id, @item_pipe_grade, @item_product_name, @warehouse_id, @location_id,
                        @quantity, @weight_std_kg, @weight_actual_kg, @unit_price, @discount_amount,
                        @total_amount, @item_status, @item_remark
                    )
                ", activeConnection, transaction)
                    ' Refreshes the tag's warehouse and location from the grid before they are
                    ' bound below. It runs again for each source part of the row.
                    ApplyLocationFromGrid(row)
                    command.Parameters.AddWithValue("@sale_id", saleID)
                    command.Parameters.AddWithValue("@quotation_item_id", If(sourcePart.QuotationItemID > 0, CType(sourcePart.QuotationItemID, Object), DBNull.Value))
                    command.Parameters.AddWithValue("@customer_order_item_id", If(sourcePart.CustomerOrderItemID > 0, CType(sourcePart.CustomerOrderItemID, Object), DBNull.Value))
                    command.Parameters.AddWithValue("@pipe_id", tag.PipeID)
                    command.Parameters.AddWithValue("@item_pipe_grade", GetGridText(row, 3))
                    command.Parameters.AddWithValue("@item_product_name", GetGridText(row, 4))
                    command.Parameters.AddWithValue("@warehouse_id", If(tag.WarehouseID > 0, CType(tag.WarehouseID, Object), DBNull.Value))
                    command.Parameters.AddWithValue("@location_id", If(tag.LocationID > 0, CType(tag.LocationID, Object), DBNull.Value))
                    command.Parameters.AddWithValue("@quantity", sourcePart.Quantity)
                    ' The standard weight scales with the part's quantity. For example, 12.5 kg
                    ' per unit × 4 gives 50 kg.
                    command.Parameters.AddWithValue("@weight_std_kg", tag.WeightStdPerUnit * sourcePart.Quantity)
                    command.Parameters.AddWithValue("@weight_actual_kg", tag.WeightActualPerUnit)
                    command.Parameters.AddWithValue("@unit_price", GetGridDecimal(row, 10))
                    command.Parameters.AddWithValue("@discount_amount", sourcePart.DiscountAmount)
                    ' The line total is quantity × unit price minus the part's discount, floored
                    ' at zero. For example, 4 × 250 − 100 = 900, and a discount of 1200 would give
                    ' 0.
                    command.Parameters.AddWithValue("@total_amount", Math.Max(0D, (sourcePart.Quantity * GetGridDecimal(row, 10)) - sourcePart.DiscountAmount))
                    ' A blank status cell is saved as OPEN. Otherwise the displayed status is
                    ' mapped to its code.
                    command.Parameters.AddWithValue("@item_status", If(GetGridText(row, 6) = "", "OPEN", M_pipe_production_process.GetPipeSaleStatusCode(GetGridText(row, 6))))
                    command.Parameters.AddWithValue("@item_remark", GetGridText(row, 8))
                    command.ExecuteNonQuery()
                End Using
            Next
        Next
    End Sub

    ''' <summary>
    ''' DRAFT and CANCELLED sales sync with the flag false and an empty list. Any other status
    ''' builds OUT movements, keyed by PIPE_SALE and the sale number.
    ''' </summary>
    Private Sub SyncSaleStockMovement(activeConnection As SqlConnection, transaction As SqlTransaction)
        Dim saleStatusCode As String = M_pipe_production_process.GetPipeSaleStatusCode(Combo_sale_status.Text)
        Dim hasMovement As Boolean = saleStatusCode <> "DRAFT" AndAlso _
                                     saleStatusCode <> "CANCELLED"

        M_pipe_stock.SyncStockDocument("PIPE_SALE", txt_sale_number.Text.Trim(), DateTime_sale_date.Value.Date, hasMovement, If(hasMovement, BuildSaleStockMovements(activeConnection, transaction), New List(Of PipeStockMovement)()), activeConnection, transaction)
    End Sub

    ''' <summary>
    ''' Builds one OUT movement per tagged grid row with a positive quantity in column 9. This works
    ''' per whole row, unlike SaveSaleItems, which works per source part.
    ''' </summary>
    Private Function BuildSaleStockMovements(activeConnection As SqlConnection, transaction As SqlTransaction) As List(Of PipeStockMovement)
        Dim movements As New List(Of PipeStockMovement)()

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Continue For
            Dim tag As SaleItemTag = TryCast(row.Tag, SaleItemTag)
            If tag Is Nothing Then Continue For

            ApplyLocationFromGrid(row)
            Dim qty As Decimal = GetGridDecimal(row, 9)
            If qty <= 0D Then Continue For

            ' This may overwrite the tag's warehouse, location and stage with a stock balance that
            ' has stock. It must run before those values are read below.
            ResolveSaleStockBalanceKey(tag, qty, activeConnection, transaction)

            movements.Add(New PipeStockMovement() With {
                .MoveDate = DateTime_sale_date.Value.Date,
                .PipeID = tag.PipeID,
                .WarehouseID = NullIfZeroObject(tag.WarehouseID),
                .LocationID = NullIfZeroObject(tag.LocationID),
                .PipeStage = ResolveSaleStockStage(tag, activeConnection, transaction),
                .MoveType = "OUT",
                .Quantity = qty,
                .WeightStd = tag.WeightStdPerUnit * qty,
                .WeightActual = GetSaleRowActualWeight(row),
                .Remark = GetGridText(row, 8),
                .CreatedBy = M_pipe_production_process.GetPipeCurrentAccountFullName()
            })
        Next

        Return movements
    End Function

    ''' <summary>
    ''' Chooses one positive stock balance row for the pipe and copies its warehouse, location and
    ''' stage onto the tag. If no row matches, the tag is left unchanged.
    ''' </summary>
    Private Sub ResolveSaleStockBalanceKey(tag As SaleItemTag, requiredQty As Decimal, activeConnection As SqlConnection, transaction As SqlTransaction)
        If tag Is Nothing OrElse tag.PipeID <= 0 Then Return

        ' A NULL warehouse or location parameter removes that filter. The ranking prefers, in
        ' order: the exact location, the exact warehouse, a balance that covers the required
        ' quantity, the largest balance, then the newest stock_id. For example, if 10 are needed
        ' and the same location holds balances of 6 and 15, the row with 15 wins.
        Using command As New SqlCommand("
            SELECT TOP (1)
                bal.warehouse_id,
                bal.location_id,
                bal.pipe_stage
            FROM tbl_pipe_stock_balance bal
            WHERE bal.pipe_id = @pipe_id
              AND ((bal.warehouse_id = @warehouse_id) OR (@warehouse_id IS NULL))
              AND ((bal.location_id = @location_id) OR (@location_id IS NULL))
              AND ISNULL(bal.quantity_balance, 0) > 0
            ORDER BY
                CASE WHEN @location_id IS NOT NULL AND bal.location_id = @location_id THEN 0 ELSE 1 END,
                CASE WHEN @warehouse_id IS NOT NULL AND bal.warehouse_id = @warehouse_id THEN 0 ELSE 1 END,
                CASE WHEN ISNULL(bal.quantity_balance, 0) >= @required_qty THEN 0 ELSE 1 END,
                ISNULL(bal.quantity_balance, 0) DESC,
                bal.stock_id DESC
        ", activeConnection, transaction)
            command.Parameters.AddWithValue("@pipe_id", tag.PipeID)
            ' Zero IDs become NULL here, so they widen the search instead of matching warehouse 0.
            command.Parameters.AddWithValue("@warehouse_id", If(NullIfZeroObject(tag.WarehouseID) Is DBNull.Value, CType(DBNull.Value, Object), tag.WarehouseID))
            command.Parameters.AddWithValue("@location_id", If(NullIfZeroObject(tag.LocationID) Is DBNull.Value, CType(DBNull.Value, Object), tag.LocationID))
            command.Parameters.AddWithValue("@required_qty", requiredQty)
            Using reader As SqlDataReader = command.ExecuteReader()
                If reader.Read() Then
                    ' A NULL location or warehouse in the chosen row becomes 0 on the tag, which
                    ' NullIfZeroObject later turns back into NULL.
                    tag.WarehouseID = ToIntValue(reader("warehouse_id"))
                    tag.LocationID = ToIntValue(reader("location_id"))
                    tag.PipeStage = NullIfBlankObject(reader("pipe_stage"))
                End If
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Returns the trimmed stage from the tag if it has one. Otherwise it takes the stage from the
    ''' best-ranked positive balance row, and failing that asks M_pipe_stock.GetPipeStage. A missing
    ''' pipe gives DBNull.
    ''' </summary>
    Private Function ResolveSaleStockStage(tag As SaleItemTag, activeConnection As SqlConnection, transaction As SqlTransaction) As Object
        If tag Is Nothing OrElse tag.PipeID <= 0 Then Return DBNull.Value
        If tag.PipeStage IsNot Nothing AndAlso Not IsDBNull(tag.PipeStage) AndAlso tag.PipeStage.ToString().Trim() <> "" Then
            Return tag.PipeStage.ToString().Trim()
        End If

        ' The ranking is the same as in ResolveSaleStockBalanceKey, but without the preference for
        ' rows covering a required quantity.
        Using command As New SqlCommand("
            SELECT TOP (1) bal.pipe_stage
            FROM tbl_pipe_stock_balance bal
            WHERE bal.pipe_id = @pipe_id
              AND ((bal.warehouse_id = @warehouse_id) OR (@warehouse_id IS NULL))
              AND ((bal.location_id = @location_id) OR (@location_id IS NULL))
              AND ISNULL(bal.quantity_balance, 0) > 0
            ORDER BY
                CASE WHEN @location_id IS NOT NULL AND bal.location_id = @location_id THEN 0 ELSE 1 END,
                CASE WHEN @warehouse_id IS NOT NULL AND bal.warehouse_id = @warehouse_id THEN 0 ELSE 1 END,
                ISNULL(bal.quantity_balance, 0) DESC,
                bal.stock_id DESC
        ", activeConnection, transaction)
            command.Parameters.AddWithValue("@pipe_id", tag.PipeID)
            command.Parameters.AddWithValue("@warehouse_id", If(NullIfZeroObject(tag.WarehouseID) Is DBNull.Value, CType(DBNull.Value, Object), tag.WarehouseID))
            command.Parameters.AddWithValue("@location_id", If(NullIfZeroObject(tag.LocationID) Is DBNull.Value, CType(DBNull.Value, Object), tag.LocationID))

            Dim stage As Object = command.ExecuteScalar()
            If stage IsNot Nothing AndAlso Not IsDBNull(stage) AndAlso stage.ToString().Trim() <> "" Then
                Return stage.ToString().Trim()
            End If
        End Using

        Return M_pipe_stock.GetPipeStage(tag.PipeID, activeConnection, transaction)
    End Function

    ''' <summary>
    ''' Maps IDs of zero or below to DBNull so that they are stored as NULL.
    ''' </summary>
    Private Function NullIfZeroObject(value As Integer) As Object
        If value <= 0 Then Return DBNull.Value
        Return value
    End Function

    ''' <summary>
    ''' Returns the trimmed text, or DBNull for null, DBNull or whitespace-only input.
    ''' </summary>
    Private Function NullIfBlankObject(value As Object) As Object
        If value Is Nothing OrElse IsDBNull(value) Then Return DBNull.Value
        If value.ToString().Trim() = "" Then Return DBNull.Value
        Return value.ToString().Trim()
    End Function

    ''' <summary>
    ''' Returns 0 for null, DBNull or text that does not parse as an Integer.
    ''' </summary>
    Private Function ToIntValue(value As Object) As Integer
        If value Is Nothing OrElse IsDBNull(value) Then Return 0
        Dim number As Integer = 0
        Integer.TryParse(value.ToString(), number)
        Return number
    End Function

    ''' <summary>
    ''' Collects the distinct positive customer order item IDs from all source parts of the grid's
    ''' item rows, in first-seen order.
    ''' </summary>
    Private Function GetCustomerOrderItemIDsFromGrid() As List(Of Integer)
        Dim itemIDs As New List(Of Integer)()

        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Continue For
            For Each sourcePart In GetSaleRowSources(row)
                If sourcePart.CustomerOrderItemID > 0 AndAlso Not itemIDs.Contains(sourcePart.CustomerOrderItemID) Then
                    itemIDs.Add(sourcePart.CustomerOrderItemID)
                End If
            Next
        Next

        Return itemIDs
    End Function

    ''' <summary>
    ''' Reads the customer order item links currently stored for the sale. It returns an empty list
    ''' for an unsaved sale, and rows without a link are skipped by the ISNULL filter.
    ''' </summary>
    Private Function GetExistingCustomerOrderItemIDsForSale(saleID As Integer, activeConnection As SqlConnection, transaction As SqlTransaction) As List(Of Integer)
        Dim itemIDs As New List(Of Integer)()
        If saleID <= 0 Then Return itemIDs

        Using command As New SqlCommand("
            SELECT DISTINCT customer_order_item_id
            FROM tbl_pipe_sale_item
            WHERE sale_id = @sale_id
              AND ISNULL(customer_order_item_id, 0) > 0
        ", activeConnection, transaction)
            command.Parameters.AddWithValue("@sale_id", saleID)
            Using reader As SqlDataReader = command.ExecuteReader()
                While reader.Read()
                    Dim itemID As Integer = CInt(reader("customer_order_item_id"))
                    If Not itemIDs.Contains(itemID) Then itemIDs.Add(itemID)
                End While
            End Using
        End Using

        Return itemIDs
    End Function

End Class
