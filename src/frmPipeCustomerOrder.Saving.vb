' Checks the customer order form, writes the order header and its item rows to SQL Server in one
' transaction, and loads a saved order back into the form for editing. ValidateOrderBeforeSave
' gates a save. Insert_into or Update_Table then recomputes totals, opens the connection chosen by
' GetActiveConnection, writes the header with the parameters from AddOrderHeaderParameters, and
' calls SaveOrderItems to insert one row per grid item, looking up each pipe's storage inside the
' same transaction. FormMode, EditID and CustomerID are set by LoadCustomerOrderForEdit and read
' by the validation and update paths. After a commit, the code refreshes the list forms, opens a
' print preview, then clears and closes the form.
Partial Public Class frmPipeCustomerOrder
    Inherits DevExpress.XtraEditors.XtraForm

    ' =========================================================
    ' validate / save
    ' =========================================================
    Private Function ValidateOrderBeforeSave() As Boolean
        ' Totals are recomputed before any check runs, even though the function may return False
        ' before the totals are used.
        CalculateTotal()

        ' Checks run in a fixed order, and the first failure ends validation. So each save attempt
        ' reports one problem, usually moving to the right tab and focusing the field at fault.
        If txt_customer_order_number.Text.Trim = "" Then
            msg_confirm("กรุณารันเลขที่ใบออเดอร์ !", "แจ้งเตือน")
            txt_customer_order_number.Focus()
            Return False
        End If

        If CustomerID <= 0 OrElse txt_customer_code.Text.Trim = "" Then
            msg_confirm("กรุณาเลือกลูกค้า !", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            txt_customer_code.Focus()
            Return False
        End If

        If Combo_order_status.Text.Trim = "" Then
            msg_confirm("กรุณาเลือกสถานะออเดอร์ !", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            Combo_order_status.Focus()
            Return False
        End If

        ' A new order may not be saved with the completed status unless the ready-sale process is
        ' chosen. The combo is reset to the waiting status and the context message is refreshed,
        ' so the user must press save again.
        If IsNewOrderMode() AndAlso Not IsReadySaleProcessSelected() AndAlso Combo_order_status.Text.Trim = OrderStatusCompleted Then
            msg_confirm("ไม่สามารถบันทึกบิลใหม่เป็นสถานะผลิตเสร็จได้" & vbCrLf & "สถานะผลิตเสร็จควรให้ระบบสรุปหลังรายการย่อยถูกนำไปทำใบตัด/ใบรีดครบแล้ว", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            Combo_order_status.Text = OrderStatusWaiting
            Combo_order_status.Focus()
            UpdateContextMessage()
            Return False
        End If

        ' In edit mode, an order that already has active downstream documents is rejected
        ' outright, with no tab or focus change.
        If FormMode = "Edit" AndAlso EditID > 0 AndAlso HasActiveDownstreamDocumentForOrder(EditID) Then
            msg_confirm("ออเดอร์นี้ถูกนำไปเปิดใบตัด/ใบรีด/ใบขาย/ใบแจ้งหนี้แล้ว ไม่สามารถแก้ไขได้" & vbCrLf &
                        "หากจำเป็นต้องแก้ไข กรุณายกเลิกเอกสารปลายทางที่เกี่ยวข้องก่อน", "แจ้งเตือน")
            Return False
        End If

        If Combo_payment_type.Text.Trim = "" Then
            msg_confirm("กรุณาเลือกประเภทการชำระเงิน !", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage2
            Combo_payment_type.Focus()
            Return False
        End If

        ' Credit days are enforced only for the credit payment type. For example, credit with 0
        ' days is rejected, while any other type passes with 0.
        If Combo_payment_type.Text = PaymentTypeCredit AndAlso GetCreditDays() <= 0 Then
            msg_confirm("กรุณาระบุจำนวนวันเครดิตมากกว่า 0 !", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage2
            txt_credit_days.Focus()
            Return False
        End If

        ' SelectedIndex is used rather than Text, so text that matches no list entry fails too.
        ' The dropdown is opened to prompt a choice.
        If Combo_production_process.SelectedIndex < 0 Then
            msg_confirm("กรุณาเลือกกระบวนการผลิตให้ตรงกับงาน !", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            Combo_production_process.Focus()
            Combo_production_process.DroppedDown = True
            Return False
        End If

        ' The picker's Checked box serves as the user's confirmation of the date. It fails when
        ' unchecked, whatever date is shown.
        If DateTime_required_date.Checked = False Then
            msg_confirm("กรุณาเลือกวันที่ต้องการรับสินค้า และติ๊กยืนยันวันที่ !", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            DateTime_required_date.Focus()
            Return False
        End If

        ' Only the date parts are compared, so a required date equal to the order date passes.
        If DateTime_required_date.Value.Date < DateTime_customer_order_date.Value.Date Then
            msg_confirm("วันที่ต้องการรับสินค้า ต้องไม่น้อยกว่าวันที่ออเดอร์ !", "แจ้งเตือน")
            XtraTabControl1.SelectedTabPage = XtraTabPage1
            DateTime_required_date.Focus()
            Return False
        End If

        If CountOrderItems() = 0 Then
            msg_confirm("กรุณาเพิ่มรายการสินค้าในออเดอร์ !", "แจ้งเตือน")
            Return False
        End If

        ' lineNo counts only item rows, so the number in a message is the item's sequence, not its
        ' grid index. If a non-item row sits first, grid row 3 may be reported as item 2.
        Dim lineNo As Integer = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Continue For
            lineNo += 1

            If GetRowPipeID(row) <= 0 Then
                msg_confirm("ไม่พบรหัสสินค้าในรายการลำดับที่ " & lineNo, "แจ้งเตือน")
                Return False
            End If

            ' Grid columns used here and again in SaveOrderItems: 8 is quantity ordered, 9 is
            ' extra production, and 10 is unit price. Quantity must be above zero, while the other
            ' two may be zero but not negative. The failing cell is put into edit mode.
            If GetGridDecimal(row, 8) <= 0 Then
                msg_confirm("กรุณาระบุจำนวนที่สั่ง มากกว่า 0 ในรายการลำดับที่ " & lineNo, "แจ้งเตือน")
                DataGridView1.CurrentCell = row.Cells(8)
                DataGridView1.BeginEdit(True)
                Return False
            End If

            If GetGridDecimal(row, 9) < 0 Then
                msg_confirm("จำนวนที่ต้องผลิตเพิ่ม ต้องไม่ติดลบ ในรายการลำดับที่ " & lineNo, "แจ้งเตือน")
                DataGridView1.CurrentCell = row.Cells(9)
                DataGridView1.BeginEdit(True)
                Return False
            End If

            If GetGridDecimal(row, 10) < 0 Then
                msg_confirm("ราคา/หน่วย ต้องไม่ติดลบ ในรายการลำดับที่ " & lineNo, "แจ้งเตือน")
                DataGridView1.CurrentCell = row.Cells(10)
                DataGridView1.BeginEdit(True)
                Return False
            End If
        Next

        ' A mismatch between the item rows and the header's production process is controlled by a
        ' program setting. The save is either blocked, or the user must answer Yes to go on. No
        ' cancels and returns to the first tab.
        If HasProductionProcessMismatchRows() Then
            Dim mismatchMessage As String = GetProductionProcessMismatchConfirmMessage()
            If M_chktable.GetPipeAllowProcessMismatch() = False Then
                msg_confirm(mismatchMessage & vbCrLf & vbCrLf &
                            "ขณะนี้ตั้งค่าโปรแกรมไม่อนุญาตให้บันทึกรายการที่ไม่ตรงกลุ่มกระบวนการ" & vbCrLf &
                            "กรุณาเปลี่ยนกระบวนการหัวบิล หรือแก้ไขรายการสินค้าให้ตรงกับกระบวนการ", "แจ้งเตือน")
                XtraTabControl1.SelectedTabPage = XtraTabPage1
                Return False
            End If

            If confirm(mismatchMessage & vbCrLf & vbCrLf &
                       "ตั้งค่าโปรแกรมอนุญาตให้บันทึกข้ามกระบวนการได้" & vbCrLf &
                       "ต้องการบันทึกต่อหรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                XtraTabControl1.SelectedTabPage = XtraTabPage1
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' A non-positive id returns False without querying the database.
    ''' </summary>
    Private Function HasActiveDownstreamDocumentForOrder(ByVal orderID As Integer) As Boolean
        If orderID <= 0 Then Return False
        Return M_pipe_production_process.HasActiveDownstreamDocumentForPipeCustomerOrder(orderID)
    End Function

    ''' <summary>
    ''' Counts only the rows IsItemRow accepts, so blank or other rows do not make an order
    ''' non-empty.
    ''' </summary>
    Private Function CountOrderItems() As Integer
        Dim n As Integer = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            If IsItemRow(row) Then n += 1
        Next
        Return n
    End Function

    ''' <summary>
    ''' Saves a new order: the header first, then its items, committed together. Any failure rolls
    ''' everything back, shows the error and leaves the form open.
    ''' </summary>
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        Try
            CalculateTotal()

            M_cd.connect()
            ' The order number is produced here, overwriting whatever the text box held, using the
            ' "OR" prefix and the "MONTH" argument. This happens before the transaction starts, so
            ' it is outside the rollback.
            txt_customer_order_number.Text = PreviewPipeDocNo("tbl_pipe_customer_order_header", "customer_order_number", "OR", "MONTH")

            Dim activeConnection As SqlClient.SqlConnection = GetActiveConnection()
            ' The header and every item row share this transaction. The bare Catch rolls back and
            ' rethrows, so the outer Catch shows the error.
            Dim transaction As SqlClient.SqlTransaction = activeConnection.BeginTransaction()
            Dim newOrderId As Integer = 0
            Try
                Using cmd As New SqlClient.SqlCommand(GetInsertHeaderSql, activeConnection, transaction)
                    AddOrderHeaderParameters(cmd)
                    ' ExecuteScalar reads the id returned by the OUTPUT INSERTED clause in
                    ' GetInsertHeaderSql. That id links each item row to the header.
                    newOrderId = CInt(cmd.ExecuteScalar)
                End Using

                ' Throwing here sends control to the rollback, so no header is kept without a
                ' valid id.
                If newOrderId <= 0 Then
                    Throw New Exception("เลขอ้างอิง customer_order_id ที่ระบบสร้างไม่ถูกต้อง กรุณาตรวจสอบ Identity ของตาราง tbl_pipe_customer_order_header")
                End If

                SaveOrderItems(newOrderId, activeConnection, transaction)
                transaction.Commit()
            Catch
                transaction.Rollback()
                Throw
            End Try

            ' The data is already committed at this point. A failure in the list refresh or the
            ' print preview only shows its message, and the form is still cleared and closed.
            Try
                reset_list_bil_header()

                msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
                Fuc_Print_preview_customer_order(newOrderId)
            Catch postSaveEx As Exception
                msg_confirm(postSaveEx.Message, "แจ้งเตือน")
            End Try
            Clear_TextBox()
            Me.Close()
        Catch ex As Exception
            msg_confirm("การบันทึกผิดพลาด !: " & ex.Message, "แจ้งเตือน")
        Finally
            ' Runs on every path, including success, errors and the early Exit Sub in
            ' Update_Table, so the connection is always closed and the cursor restored.
            M_cd.CloseConnect()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites an existing order identified by EditID. The header is updated, all item rows are
    ''' deleted, and the grid rows are reinserted, all in one transaction.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        Try
            CalculateTotal()

            M_cd.connect()
            Dim activeConnection As SqlClient.SqlConnection = GetActiveConnection()
            Dim transaction As SqlClient.SqlTransaction = activeConnection.BeginTransaction()
            Try
                Using cmd As New SqlClient.SqlCommand(GetUpdateHeaderSql, activeConnection, transaction)
                    AddOrderHeaderParameters(cmd)
                    cmd.Parameters.AddWithValue("@customer_order_id", EditID)
                    ' Zero affected rows means no header matched EditID. The transaction is rolled
                    ' back and the Sub exits, Finally still closes the connection, and the form
                    ' stays open.
                    If cmd.ExecuteNonQuery = 0 Then
                        msg_confirm("ไม่สามารถอัพเดตข้อมูลหัวใบได้ !", "แจ้งเตือน")
                        transaction.Rollback()
                        Exit Sub
                    End If
                End Using

                ' Items are replaced as a whole rather than matched row by row, so after commit
                ' the stored items are exactly the current grid item rows.
                Using cmd As New SqlClient.SqlCommand("DELETE FROM tbl_pipe_customer_order_item WHERE customer_order_id = @customer_order_id", activeConnection, transaction)
                    cmd.Parameters.AddWithValue("@customer_order_id", EditID)
                    cmd.ExecuteNonQuery()
                End Using

                SaveOrderItems(EditID, activeConnection, transaction)
                transaction.Commit()
            Catch
                transaction.Rollback()
                Throw
            End Try

            Try
                reset_list_bil_header()

                msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")
                Fuc_Print_preview_customer_order(EditID)
            Catch postSaveEx As Exception
                msg_confirm(postSaveEx.Message, "แจ้งเตือน")
            End Try
            Clear_TextBox()
            Me.Close()
        Catch ex As Exception
            msg_confirm("การอัพเดตข้อมูลผิดพลาด !: " & ex.Message, "แจ้งเตือน")
        Finally
            M_cd.CloseConnect()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Re-runs the search on the order list and order item forms, but only when each form's Enabled
    ''' property is True.
    ''' </summary>
    Private Sub reset_list_bil_header()
        If frmPipeCustomerOrderList.Enabled = True Then
            frmPipeCustomerOrderList.Search_data_to_dataGridView1()
        End If
        If frmPipeCustomerOrder_Item.Enabled = True Then
            frmPipeCustomerOrder_Item.Search_data_to_dataGridView1()
        End If
    End Sub

    ''' <summary>
    ''' The OUTPUT clause returns the generated customer_order_id from the same statement, so no
    ''' second query is needed to find the new id.
    ''' </summary>
    Private Function GetInsertHeaderSql() As String
        Return "
            INSERT INTO tbl_pipe_customer_order_header
            (
                customer_order_number,
                customer_order_date,
                customer_id,
                customer_reference_no,
                production_process,
                required_date,
                customer_order_contact,
                customer_order_phone,
                delivery_address,
                payment_type,
                payment_status,
                credit_days,
                due_date,
                order_status,
                total_before_discount,
                discount_amount,
                amount_after_discount,
                vat_type,
                vat_percent,
                vat_amount,
                net_total,
                order_remark,
                created_by
            )
            OUTPUT INSERTED.customer_order_id
            VALUES
            (
                @customer_order_number,
                @customer_order_date,
                @customer_id,
                @customer_reference_no,
                @production_process,
                @required_date,
                @customer_order_contact,
                @customer_order_phone,
                @delivery_address,
                @payment_type,
                @payment_status,
                @credit_days,
                @due_date,
                @order_status,
                @total_before_discount,
                @discount_amount,
                @amount_after_discount,
                @vat_type,
                @vat_percent,
                @vat_amount,
                @net_total,
                @order_remark,
                @created_by
            )
        "
    End Function

    ''' <summary>
    ''' customer_order_number is not in the SET list, so an order keeps its number after creation.
    ''' created_by is left unchanged, and updated_at uses the server clock.
    ''' </summary>
    Private Function GetUpdateHeaderSql() As String
        Return "
            UPDATE tbl_pipe_customer_order_header SET
                customer_order_date = @customer_order_date,
                customer_id = @customer_id,
                customer_reference_no = @customer_reference_no,
                production_process = @production_process,
                required_date = @required_date,
                customer_order_contact = @customer_order_contact,
                customer_order_phone = @customer_order_phone,
                delivery_address = @delivery_address,
                payment_type = @payment_type,
                payment_status = @payment_status,
                credit_days = @credit_days,
                due_date = @due_date,
                order_status = @order_status,
                total_before_discount = @total_before_discount,
                discount_amount = @discount_amount,
                amount_after_discount = @amount_after_discount,
                vat_type = @vat_type,
                vat_percent = @vat_percent,
                vat_amount = @vat_amount,
                net_total = @net_total,
                order_remark = @order_remark,
                updated_at = GETDATE()
            WHERE customer_order_id = @customer_order_id
        "
    End Function

    ''' <summary>
    ''' Fills the header parameters shared by the insert and update statements, so a column added to
    ''' one SQL text needs a matching parameter here. Dates are sent without their time part, and
    ''' money values come from the footer boxes filled by CalculateTotal.
    ''' </summary>
    Private Sub AddOrderHeaderParameters(ByVal command As SqlClient.SqlCommand)
        command.Parameters.AddWithValue("@customer_order_number", txt_customer_order_number.Text.Trim)
        command.Parameters.AddWithValue("@customer_order_date", DateTime_customer_order_date.Value.Date)
        ' Both branches are cast to Object so that If() has a common type. A customer id of zero
        ' or less is stored as NULL.
        command.Parameters.AddWithValue("@customer_id", If(CustomerID > 0, CType(CustomerID, Object), CType(DBNull.Value, Object)))
        command.Parameters.AddWithValue("@customer_reference_no", txt_customer_reference_no.Text.Trim)
        command.Parameters.AddWithValue("@production_process", Combo_production_process.Text.Trim)
        command.Parameters.AddWithValue("@required_date", DateTime_required_date.Value.Date)
        command.Parameters.AddWithValue("@customer_order_contact", txt_customer_order_contact.Text.Trim)
        command.Parameters.AddWithValue("@customer_order_phone", txt_customer_order_phone.Text.Trim)
        command.Parameters.AddWithValue("@delivery_address", txt_delivery_address.Text.Trim)
        command.Parameters.AddWithValue("@payment_type", Combo_payment_type.Text.Trim)
        command.Parameters.AddWithValue("@payment_status", Combo_payment_status.Text.Trim)
        command.Parameters.AddWithValue("@credit_days", GetCreditDays())
        command.Parameters.AddWithValue("@due_date", DateTime_due_date.Value.Date)
        command.Parameters.AddWithValue("@order_status", Combo_order_status.Text.Trim)
        command.Parameters.AddWithValue("@total_before_discount", GetFooterAmount(txt_total_price))
        command.Parameters.AddWithValue("@discount_amount", GetDiscountAmount())
        command.Parameters.AddWithValue("@amount_after_discount", GetFooterAmount(txt_total_priceNext))
        command.Parameters.AddWithValue("@vat_type", chk_vatType_include.Checked)
        command.Parameters.AddWithValue("@vat_percent", GetVatPercent())
        command.Parameters.AddWithValue("@vat_amount", GetFooterAmount(txt_vatAmount))
        command.Parameters.AddWithValue("@net_total", GetFooterAmount(txt_total_price_Grand))
        command.Parameters.AddWithValue("@order_remark", txt_order_remark.Text.Trim)
        command.Parameters.AddWithValue("@created_by", M_pipe_production_process.GetPipeCurrentAccountFullName())
    End Sub

    ''' <summary>
    ''' Inserts one item row for each grid row that IsItemRow accepts, using the caller's connection
    ''' and transaction. An exception from any insert propagates, so the caller rolls back the whole
    ''' order.
    ''' </summary>
    Private Sub SaveOrderItems(ByVal orderID As Integer, ByVal activeConnection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction)
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsItemRow(row) Then Continue For

            Using cmd As New SqlClient.SqlCommand("
                INSERT INTO tbl_pipe_customer_order_item
                (
                    customer_order_id,
                    pipe_id,
                    warehouse_id,
                    location_id,
                    quantity_ordered,
                    weight_std_kg,
                    weight_actual_kg,
                    unit_price,
                    discount_amount,
                    total_amount,
                    production_required,
                    item_status,
                    item_remark
                )
                VALUES
                (
                    @customer_order_id,
                    @pipe_id,
                    @warehouse_id,
                    @location_id,
                    @quantity_ordered,
                    @weight_std_kg,
                    @weight_actual_kg,
                    @unit_price,
                    @discount_amount,
                    @total_amount,
                    @production_required,
                    @item_status,
                    @item_remark
                )
            ", activeConnection, transaction)
                Dim pipeID As Integer = GetRowPipeID(row)
                Dim warehouseID As Object = DBNull.Value
                Dim locationID As Object = DBNull.Value
                ' The lookup runs inside the same transaction. If the product has no row, or the
                ' columns are NULL, both ids stay DBNull and are stored as NULL.
                GetPipeStorageInfo(pipeID, activeConnection, transaction, warehouseID, locationID)
                ' With the ready-sale process, production_required is always 0, whatever column 9
                ' holds.
                Dim productionRequired As Decimal = If(IsReadySaleProcessSelected, 0D, GetGridDecimal(row, 9))
                Dim itemStatus As String = GetGridText(row, 6)
                ' A blank status in column 6 gets a default: completed for ready-sale, waiting
                ' otherwise. A status already on the row is kept.
                If itemStatus = "" Then
                    itemStatus = If(IsReadySaleProcessSelected, OrderStatusCompleted, OrderStatusWaiting)
                End If

                cmd.Parameters.AddWithValue("@customer_order_id", orderID)
                cmd.Parameters.AddWithValue("@pipe_id", pipeID)
                cmd.Parameters.AddWithValue("@warehouse_id", warehouseID)
                cmd.Parameters.AddWithValue("@location_id", locationID)
                cmd.Parameters.AddWithValue("@quantity_ordered", GetGridDecimal(row, 8))
                cmd.Parameters.AddWithValue("@weight_std_kg", GetGridDecimal(row, 5))
                ' Actual weight always starts at 0 when an item is saved here.
                cmd.Parameters.AddWithValue("@weight_actual_kg", 0D)
                cmd.Parameters.AddWithValue("@unit_price", GetGridDecimal(row, 10))
                cmd.Parameters.AddWithValue("@discount_amount", GetGridDecimal(row, 11))
                cmd.Parameters.AddWithValue("@total_amount", GetGridDecimal(row, 12))
                cmd.Parameters.AddWithValue("@production_required", productionRequired)
                cmd.Parameters.AddWithValue("@item_status", itemStatus)
                cmd.Parameters.AddWithValue("@item_remark", GetGridText(row, 7))
                cmd.ExecuteNonQuery()
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Returns the pipe's location and warehouse through the ByRef arguments. They are changed only
    ''' when a product row exists and the column is not NULL. The LEFT JOIN still yields location_id
    ''' when no matching location row exists, and warehouse_id is NULL in that case.
    ''' </summary>
    Private Sub GetPipeStorageInfo(ByVal pipeID As Integer, ByVal activeConnection As SqlClient.SqlConnection, ByVal transaction As SqlClient.SqlTransaction, ByRef warehouseID As Object, ByRef locationID As Object)
        Using cmd As New SqlClient.SqlCommand("
            SELECT
                prd.location_id,
                lct.warehouse_id
            FROM tbl_pipe_product prd
            LEFT JOIN tbl_pipe_location lct ON prd.location_id = lct.location_id
            WHERE prd.pipe_id = @pipe_id
        ", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@pipe_id", pipeID)
            Using dr As SqlClient.SqlDataReader = cmd.ExecuteReader()
                If dr.Read Then
                    If Not dr.IsDBNull(dr.GetOrdinal("warehouse_id")) Then
                        warehouseID = dr("warehouse_id")
                    End If
                    If Not dr.IsDBNull(dr.GetOrdinal("location_id")) Then
                        locationID = dr("location_id")
                    End If
                End If
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' An empty switch setting selects M_cd.Cn, and any other value selects M_cd.Cn2. The
    ''' transaction is begun on whichever connection is returned.
    ''' </summary>
    Private Function GetActiveConnection() As SqlClient.SqlConnection
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return M_cd.Cn
        End If

        Return M_cd.Cn2
    End Function

    ''' <summary>
    ''' Fills the form from a stored header and its items. EditID, FormMode = "Edit" and CustomerID
    ''' are set only after the row is found, so a missing order leaves the form's mode unchanged.
    ''' </summary>
    Friend Sub LoadCustomerOrderForEdit(ByVal orderID As Integer)
        Try
            M_cd.Sql = "
                SELECT
                    ord.*,
                    ISNULL(cus.customer_code, N'') AS customer_code,
                    ISNULL(cus.customer_name, N'') AS customer_name
                FROM tbl_pipe_customer_order_header ord
                LEFT JOIN tbl_pipe_customer cus ON ord.customer_id = cus.customer_id
                WHERE ord.customer_order_id = '" & orderID.ToString & "'
            "

            Dim dt As DataTable = CType(M_cd.cmd_excuteTeDataTable(), DataTable)
            If dt.Rows.Count = 0 Then
                msg_confirm("ไม่พบข้อมูลใบออเดอร์ที่ต้องการแก้ไข !", "แจ้งเตือน")
                Exit Sub
            End If

            Dim dr As DataRow = dt.Rows(0)
            EditID = orderID
            FormMode = "Edit"
            CustomerID = If(IsDBNull(dr("customer_id")), 0, CInt(dr("customer_id")))

            txt_customer_order_number.Text = dr("customer_order_number").ToString
            DateTime_customer_order_date.Value = If(IsDBNull(dr("customer_order_date")), Today, CDate(dr("customer_order_date")))
            DateTime_required_date.Value = If(IsDBNull(dr("required_date")), Today, CDate(dr("required_date")))
            ' Checked mirrors whether a required date is stored. A NULL date shows today but stays
            ' unchecked, so validation fails until the user ticks it.
            DateTime_required_date.Checked = Not IsDBNull(dr("required_date"))
            UpdateRequiredDateDisplay()

            txt_customer_code.Text = dr("customer_code").ToString
            txt_customer_name.Text = dr("customer_name").ToString
            txt_customer_reference_no.Text = dr("customer_reference_no").ToString
            ' Tolerates a result without a production_process column, and treats a blank value as
            ' no selection. Validation then forces a choice before saving.
            If dt.Columns.Contains("production_process") AndAlso dr("production_process").ToString.Trim <> "" Then
                Combo_production_process.Text = NormalizeProductionProcessName(dr("production_process").ToString)
            Else
                Combo_production_process.SelectedIndex = -1
            End If
            ApplyProductionProcessComboColor()
            txt_customer_order_contact.Text = dr("customer_order_contact").ToString
            txt_customer_order_phone.Text = dr("customer_order_phone").ToString
            txt_delivery_address.Text = dr("delivery_address").ToString

            Combo_payment_type.Text = dr("payment_type").ToString
            Combo_payment_status.Text = dr("payment_status").ToString
            ' NULL credit days load as "0", so a credit order with no stored days fails validation
            ' until days are entered.
            txt_credit_days.Text = If(IsDBNull(dr("credit_days")), "0", dr("credit_days").ToString)
            DateTime_due_date.Value = If(IsDBNull(dr("due_date")), Today, CDate(dr("due_date")))
            Combo_order_status.Text = dr("order_status").ToString

            txt_discountAmount.Text = M_gn.SafeToDoubleString(dr("discount_amount"), "#,##0.00")
            ' A NULL vat_type loads as unchecked, meaning VAT is not included.
            chk_vatType_include.Checked = If(Not IsDBNull(dr("vat_type")) AndAlso CBool(dr("vat_type")), True, False)
            ' The stored percent is shown with a " %" suffix, for example 7 becomes "7 %".
            txt_vat_percent.Text = If(IsDBNull(dr("vat_percent")), "0", dr("vat_percent").ToString) & " %"
            txt_vatAmount.Text = M_gn.SafeToDoubleString(dr("vat_amount"), "#,##0.00")
            txt_total_price.Text = M_gn.SafeToDoubleString(dr("total_before_discount"), "#,##0.00")
            txt_total_priceNext.Text = M_gn.SafeToDoubleString(dr("amount_after_discount"), "#,##0.00")
            txt_total_price_Grand.Text = M_gn.SafeToDoubleString(dr("net_total"), "#,##0.00")

            txt_order_remark.Text = dr("order_remark").ToString

            ' The payment-type state is applied only after the payment fields are filled. Items
            ' are loaded before the downstream edit lock, which is applied last, after the button
            ' has been relabeled for editing.
            ApplyPaymentTypeState()
            LoadCustomerOrderItems(orderID)

            btn_confirm.Text = "แก้ไขข้อมูล"
            btn_confirm.ForeColor = Color.Red
            ApplyDownstreamEditLock()
        Catch ex As Exception
            msg_confirm("โหลดข้อมูลออเดอร์ผิดพลาด !: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

End Class
