' Appends destination pipe rows to the cut form's output grid, then validates the form and saves
' the cut document. get_pipe_product_output loads one pipe product by ID and adds an output row
' tagged with an OutputRowInfo. It then tries to fill the source input through the CUT matching
' rule and recalculates totals. btn_confirm runs ValidateBeforeSave, which recalculates totals and
' caches the machine and mold IDs that AddHeaderParameters later reads, and then asks the user to
' confirm. It then inserts or updates inside one SQL transaction in this order: header, inputs,
' outputs (using the input ID map), stock sync, customer order status, and finally commit, with a
' rollback if any step throws.
Partial Public Class frmPipeCut
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds the pipe with the given ID as one destination row. Every early exit restores the picker
    ''' row when no output rows remain, so the grid is never left without a row to pick from.
    ''' </summary>
    Friend Sub get_pipe_product_output(pipeID As String)
        ' The picker placeholder row is removed before the checks and the insert, so the new row
        ' is added where the picker was and is not counted as a real output row.
        RemoveOutputPickerRow()

        ' A pipe already present in either the source or the destination grid is rejected, because
        ' the same product code cannot be chosen twice on one cut document.
        If ProductAlreadyExistsInAnyGrid(pipeID) Then
            msg_confirm("ท่อเหล็กนี้ถูกเลือกอยู่ในตารางต้นทางหรือปลายทางแล้ว ไม่สามารถเลือก รหัสสินค้า ซ้ำได้ !", "แจ้งเตือน")

            If CountOutputRows() = 0 Then
                AddOutputPickerRow()
            End If

            Exit Sub
        End If

        ' NULLIF turns a stored actual weight of 0 into NULL and ISNULL then falls back to the
        ' standard weight, so actual 0 with standard 12.5 yields 12.5. The stage uses the type's
        ' short name unless it is NULL or empty. The LEFT JOINs keep the product even without a
        ' location or type, which gives NULL warehouse_id or pipe_stage. Single quotes in pipeID
        ' are doubled before the ID is embedded.
        Sql =
            "
            SELECT TOP(1)
                prd.pipe_id,
                prd.pipe_code,
                prd.pipe_name,
                prd.location_id,
                lct.warehouse_id,
                prd.pipe_weight_std_kg,
                prd.pipe_tolerance,
                ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), prd.pipe_weight_std_kg) AS pipe_weight_actual_kg,
                ISNULL(NULLIF(ty.type_short_name, N''), ty.type_name) AS pipe_stage
            FROM tbl_pipe_product prd
            LEFT JOIN tbl_pipe_location lct ON prd.location_id = lct.location_id
            LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
            WHERE prd.pipe_id = '" & pipeID.Replace("'", "''") & "'
        "

        Dim data As DataTable
        data = CType(cmd_excuteTeDataTable(), DataTable)

        ' No matching row means the ID no longer resolves to a product, so nothing is added.
        If data.Rows.Count = 0 Then
            msg_confirm("ไม่พบข้อมูลท่อเหล็กปลายทางที่เลือก !", "แจ้งเตือน")
            If CountOutputRows() = 0 Then AddOutputPickerRow()
            Exit Sub
        End If

        Dim r As DataRow = data.Rows(0)
        Dim standardQty As Decimal = SafeToDecimal(r("pipe_weight_std_kg"))
        Dim actualWeight As Decimal = SafeToDecimal(r("pipe_weight_actual_kg"))

        ' A second fallback inside the code covers values the SQL fallback does not replace, such
        ' as a negative stored actual weight. For example, actual -1 with standard 10 gives 10.
        If actualWeight <= 0 Then
            actualWeight = standardQty
        End If

        ' Rows.Add returns the new row's index, and that index is used both to reach the row and
        ' to show a 1-based row number in cell 1.
        Dim outputIndex As Integer = DataGridView2_pipe_production_output.Rows.Add()
        Dim f_p_m_location As Object = If(IsDBNull(r("location_id")), DBNull.Value, r("location_id"))

        With DataGridView2_pipe_production_output.Rows(outputIndex)
            .Height = 28
            ' The tag carries the row's save data. SourceInputRowNo 0 with AllowAutoSourceInput
            ' False means no source input is linked yet, and SourceItemID stays DBNull until a
            ' source item is known. Quantity before defects starts at 1, and the unit weight is
            ' the resolved actual weight.
            .Tag = New OutputRowInfo With {
                .SourceInputRowNo = 0,
                .AllowAutoSourceInput = False,
                .PipeID = CInt(r("pipe_id")),
                .SourceDocumentID = SelectedSourceDocumentID,
                .SourceItemID = DBNull.Value,
                .WarehouseID = If(IsDBNull(r("warehouse_id")), DBNull.Value, r("warehouse_id")),
                .LocationID = f_p_m_location,
                .PipeStage = r("pipe_stage").ToString(),
                .OutputQtyBeforeDefective = 1D,
                .WeightActualUnit = actualWeight
            }
            .Cells(0).Value = "..."
            .Cells(1).Value = outputIndex + 1
            .Cells(2).Value = Nothing

            ' The location cell is set only when the product has a stored location; otherwise it
            ' stays blank and the user has to choose one before saving.
            If Not IsDBNull(f_p_m_location) Then
                .Cells(3).Value = CInt(f_p_m_location)
            End If

            .Cells(4).Value = r("pipe_code").ToString()
            .Cells(5).Value = r("pipe_name").ToString()
            .Cells(6).Value = r("pipe_tolerance").ToString()
            ' Weights are shown with thousands separators and two decimals, so 1234.5 appears as
            ' "1,234.50". The good-quantity cell 13 starts at "1" to match
            ' OutputQtyBeforeDefective.
            .Cells(7).Value = standardQty.ToString("#,##0.00")
            .Cells(8).Value = actualWeight.ToString("#,##0.00")
            .Cells(9).Value = "0"
            .Cells(10).Value = "0"
            .Cells(11).Value = "0"
            .Cells(13).Value = "1"
        End With

        Dim outputRow As DataGridViewRow = DataGridView2_pipe_production_output.Rows(outputIndex)

        ' A False result means no CUT matching formula exists for this product. The user can keep
        ' the row and pick the source pipe by hand, or answer No to drop the row entirely.
        If Not ApplyTransformInputByOutputRow(outputRow, "CUT", "กระบวนการตัด") Then
            If confirm("สินค้าปลายทางนี้ยังไม่มีสูตรจับคู่สำหรับกระบวนการตัด" & vbCrLf &
                       "ระบบจะเพิ่มเฉพาะรายการปลายทาง และให้เลือกสินค้าต้นทางเอง" & vbCrLf &
                       "ต้องการดำเนินการต่อหรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                ' Declining removes the row just added and re-levels and recalculates, but skips
                ' the machine/mold routing step because no output row was kept.
                DataGridView2_pipe_production_output.Rows.Remove(outputRow)

                If CountOutputRows() = 0 Then
                    AddOutputPickerRow()
                End If

                Rows_level()
                CalculateTotal()
                Exit Sub
            End If
        End If

        ' Reached when a formula was applied or the user chose to continue without one. The header
        ' machine and mold are then taken from the output routing before totals are recalculated.
        Rows_level()
        ApplyHeaderMachineMoldFromOutputRouting(True)
        CalculateTotal()
    End Sub

    ''' <summary>
    ''' Nothing is written unless every validation passes and the user confirms. Update runs only
    ''' when FormMode is "Edit" and EditID is positive; any other case, including Edit with EditID
    ''' 0, inserts a new document.
    ''' </summary>
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        If Not ValidateBeforeSave() Then
            Exit Sub
        End If

        If FormMode = "Edit" AndAlso EditID > 0 Then
            If confirm(GetSaveConfirmMessage("แก้ไขข้อมูล"), "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            UpdateProductionCut()
        Else
            If confirm(GetSaveConfirmMessage("บันทึกข้อมูล"), "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            InsertProductionCut()
        End If
    End Sub

    ''' <summary>
    ''' When the status is the completed one, a warning is appended to the question, because saving
    ''' in that state immediately takes source pipes out of stock and puts destination pipes in.
    ''' </summary>
    Private Function GetSaveConfirmMessage(actionText As String) As String
        Dim message As String = "คุณต้องการ" & actionText & " ใช่หรือไม่ ?"

        If IsProductionCutCompletedStatus() Then
            message &= vbCrLf & vbCrLf &
                       "สถานะใบตัดท่อเหล็กเป็น ""ตัดเสร็จ""" & vbCrLf &
                       "ระบบจะตัดสต็อกท่อเหล็กต้นทาง และนำท่อเหล็กปลายทางเข้าสต็อกทันที"
        End If

        Return message
    End Function

    ''' <summary>
    ''' CalculateTotal runs first so the summary text boxes read by ValidateSummaryBeforeSave hold
    ''' current totals. The checks run in a fixed order and stop at the first failure, and each one
    ''' shows its own message. HasDuplicatePipeIDInProductionRows returns True on a problem, so its
    ''' result is used without Not.
    ''' </summary>
    Private Function ValidateBeforeSave() As Boolean
        CalculateTotal()

        If Not ValidateHeaderBeforeSave() Then
            Return False
        End If

        If Not ValidateInputGridBeforeSave() Then
            Return False
        End If

        If Not ValidateNoDuplicateInputPipeLocationRows() Then
            Return False
        End If

        If Not ValidateOutputGridBeforeSave() Then
            Return False
        End If

        If HasDuplicatePipeIDInProductionRows() Then
            Return False
        End If

        If Not ValidateSummaryBeforeSave() Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Besides checking required header fields, this step resolves and caches CachedMachineID and
    ''' CachedMoldID. AddHeaderParameters reads those cached values, so this validation has to run
    ''' before any insert or update.
    ''' </summary>
    Private Function ValidateHeaderBeforeSave() As Boolean
        If txt_production_number.Text.Trim() = "" Then
            msg_confirm("ไม่พบเลขที่ใบตัดท่อเหล็ก !", "แจ้งเตือน")
            Return False
        End If

        ' A customer-order source needs both a positive order ID and an order number. Any other
        ' source needs a positive stock customer ID and a customer name instead.
        If IsCustomerOrderSource() Then
            If CustomerOrderID <= 0 OrElse txt_customer_order_number.Text.Trim() = "" Then
                msg_confirm("กรุณาเลือกใบออเดอร์ลูกค้าก่อนบันทึกใบตัดท่อเหล็ก !", "แจ้งเตือน")
                txt_customer_order_number.Focus()
                Return False
            End If
        Else
            If StockCustomerID <= 0 OrElse txt_customer_name.Text.Trim() = "" Then
                msg_confirm("กรุณาเลือกลูกค้าเป้าหมายสำหรับผลิตเข้าเก็บสต็อกก่อนบันทึกใบตัดท่อเหล็ก !", "แจ้งเตือน")
                txt_customer_order_number.Focus()
                Return False
            End If
        End If

        If Combo_process_type.Text.Trim() = "" Then
            msg_confirm("กรุณาระบุประเภทกระบวนการผลิต !", "แจ้งเตือน")
            Combo_process_type.Focus()
            Return False
        End If

        If Combo_production_status.Text.Trim() = "" Then
            msg_confirm("กรุณาระบุสถานะใบตัดท่อเหล็ก !", "แจ้งเตือน")
            Combo_production_status.Focus()
            Return False
        End If

        ' Text that is blank or reads as "all" is rejected first. Text that is present but does
        ' not resolve to an ID comes back as DBNull and is rejected just below.
        If IsBlankOrAll(Combo_machine_id.Text) Then
            msg_confirm("กรุณาเลือกเครื่องจักรก่อนบันทึกใบตัดท่อเหล็ก !", "แจ้งเตือน")
            Combo_machine_id.Focus()
            Return False
        End If

        If IsBlankOrAll(Combo_mold_id.Text) Then
            msg_confirm("กรุณาเลือกแม่พิมพ์/เครื่องมือก่อนบันทึกใบตัดท่อเหล็ก !", "แจ้งเตือน")
            Combo_mold_id.Focus()
            Return False
        End If

        CachedMachineID = GetMachineID()

        If IsDBNull(CachedMachineID) Then
            msg_confirm("ไม่พบรหัสเครื่องจักรจากรายการที่เลือก กรุณาเลือกเครื่องจักรใหม่ !", "แจ้งเตือน")
            Combo_machine_id.Focus()
            Return False
        End If

        CachedMoldID = GetMoldID()

        If IsDBNull(CachedMoldID) Then
            msg_confirm("ไม่พบรหัสแม่พิมพ์/เครื่องมือจากรายการที่เลือก กรุณาเลือกแม่พิมพ์/เครื่องมือใหม่ !", "แจ้งเตือน")
            Combo_mold_id.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Rows that IsInputRow rejects, such as a picker row, are skipped. The first failing row gets
    ''' a message and the grid's current cell moves to the offending column so the user lands on it.
    ''' </summary>
    Private Function ValidateInputGridBeforeSave() As Boolean
        If CountInputRows() = 0 Then
            msg_confirm("กรุณาเลือกท่อเหล็กต้นทางอย่างน้อย 1 รายการ !", "แจ้งเตือน")
            Return False
        End If

        For Each r As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(r) Then
                Continue For
            End If

            ' ApplyInputLocationSelection is called on the row before GetInputRowInfo is read, so
            ' the location check below sees the info as it stands after that call.
            ApplyInputLocationSelection(r)
            Dim inputData As InputRowInfo = GetInputRowInfo(r)

            If inputData.PipeID <= 0 Then
                msg_confirm("พบรายการต้นทางที่ไม่มีรหัสท่อเหล็ก กรุณาเลือกท่อเหล็กใหม่ !", "แจ้งเตือน")
                DataGridView1_pipe_production_input.CurrentCell = r.Cells(4)
                Return False
            End If

            ' LocationID is held as an Object; it must convert to a positive integer to count as
            ' chosen.
            If SafeToInteger(inputData.LocationID) <= 0 Then
                msg_confirm("กรุณาเลือกสถานที่เก็บของท่อเหล็กต้นทาง !", "แจ้งเตือน")
                DataGridView1_pipe_production_input.CurrentCell = r.Cells(2)
                Return False
            End If

            If inputData.PipeStage.Trim() = "" Then
                msg_confirm("ท่อเหล็กต้นทางยังไม่มีประเภทสินค้า กรุณาตรวจสอบข้อมูลสินค้า !", "แจ้งเตือน")
                DataGridView1_pipe_production_input.CurrentCell = r.Cells(4)
                Return False
            End If

            ' Column 12 holds the quantity used and column 7 the actual weight; both must be
            ' strictly positive for every source row.
            If GetGridDecimal(r, 12) <= 0 Then
                msg_confirm("จำนวนใช้ไปของท่อเหล็กต้นทางต้องมากกว่า 0 !", "แจ้งเตือน")
                DataGridView1_pipe_production_input.CurrentCell = r.Cells(12)
                Return False
            End If

            If GetGridDecimal(r, 7) <= 0 Then
                msg_confirm("น้ำหนักจริงของท่อเหล็กต้นทางต้องมากกว่า 0 !", "แจ้งเตือน")
                DataGridView1_pipe_production_input.CurrentCell = r.Cells(7)
                Return False
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Each real output row must have a pipe ID, a linked source input row, a stage, a location, a
    ''' positive good quantity (column 13) and a positive actual weight (column 8).
    ''' </summary>
    Private Function ValidateOutputGridBeforeSave() As Boolean
        If CountOutputRows() = 0 Then
            msg_confirm("ไม่พบรายการท่อเหล็กปลายทางจากใบตัดท่อเหล็ก !", "แจ้งเตือน")
            Return False
        End If

        For Each r As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(r) Then
                Continue For
            End If

            Dim outputData As OutputRowInfo = GetOutputRowInfo(r)

            If outputData.PipeID <= 0 Then
                msg_confirm("พบรายการปลายทางที่ไม่มีรหัสท่อเหล็ก กรุณาเลือกสินค้าใหม่ !", "แจ้งเตือน")
                DataGridView2_pipe_production_output.CurrentCell = r.Cells(5)
                Return False
            End If

            ' The source link is stored as an input row number. A row added by
            ' get_pipe_product_output starts at 0 and fails here until a source input row is
            ' assigned to it.
            Dim sourceInputRow As DataGridViewRow = GetInputRowByRowNo(GetOutputSourceInputRowNo(r))

            If sourceInputRow Is Nothing Then
                msg_confirm("กรุณาเลือกท่อเหล็กต้นทางให้รายการปลายทางทุกแถว !", "แจ้งเตือน")
                DataGridView2_pipe_production_output.CurrentCell = r.Cells(2)
                Return False
            End If

            If outputData.PipeStage.Trim() = "" Then
                msg_confirm("ท่อเหล็กปลายทางยังไม่มีประเภทสินค้า กรุณาตรวจสอบข้อมูลสินค้า !", "แจ้งเตือน")
                DataGridView2_pipe_production_output.CurrentCell = r.Cells(5)
                Return False
            End If

            If IsDBNull(GetOutputLocationID(r)) Then
                msg_confirm("กรุณาเลือกที่เก็บปลายทางของท่อเหล็ก !", "แจ้งเตือน")
                DataGridView2_pipe_production_output.CurrentCell = r.Cells(3)
                Return False
            End If

            If GetOutputGoodQty(r) <= 0 Then
                msg_confirm("จำนวนที่ได้ของท่อเหล็กปลายทางต้องมากกว่า 0 !", "แจ้งเตือน")
                DataGridView2_pipe_production_output.CurrentCell = r.Cells(13)
                Return False
            End If

            If GetGridDecimal(r, 8) <= 0 Then
                msg_confirm("น้ำหนักจริงของท่อเหล็กปลายทางต้องมากกว่า 0 !", "แจ้งเตือน")
                DataGridView2_pipe_production_output.CurrentCell = r.Cells(8)
                Return False
            End If

            ' The loop finds the linked source row in the input grid and compares pipe IDs, so a
            ' pipe cannot be cut into the same product.
            For Each sr As DataGridViewRow In DataGridView1_pipe_production_input.Rows
                If IsInputRow(sr) AndAlso sr Is sourceInputRow Then
                    Dim sourceData As InputRowInfo = GetInputRowInfo(sr)

                    If sourceData.PipeID = outputData.PipeID Then
                        msg_confirm("ท่อเหล็กต้นทางและท่อเหล็กปลายทางเป็นสินค้าตัวเดียวกัน ไม่สามารถบันทึกใบตัดได้ !", "แจ้งเตือน")
                        DataGridView2_pipe_production_output.CurrentCell = r.Cells(5)
                        Return False
                    End If
                End If
            Next
        Next

        Return True
    End Function

    ''' <summary>
    ''' The totals are read back from the summary text boxes filled by CalculateTotal rather than
    ''' recomputed from the grids.
    ''' </summary>
    Private Function ValidateSummaryBeforeSave() As Boolean
        Dim totalInputQty As Decimal = GetTextBoxDecimal(txt_input_qty_total)
        Dim totalInputWeight As Decimal = GetTextBoxDecimal(txt_input_weight_actual_total)
        Dim totalOutputQty As Decimal = GetTextBoxDecimal(txt_output_product_qty_total)
        Dim totalOutputWeight As Decimal = GetTextBoxDecimal(txt_output_product_weight_total)
        Dim totalDifference As Decimal = GetTextBoxDecimal(txt_weight_difference)

        If totalInputQty <= 0 Then
            msg_confirm("ยอดรวมจำนวนต้นทางต้องมากกว่า 0 !", "แจ้งเตือน")
            Return False
        End If

        If totalInputWeight <= 0 Then
            msg_confirm("ยอดรวมน้ำหนักจริงต้นทางต้องมากกว่า 0 !", "แจ้งเตือน")
            Return False
        End If

        If totalOutputQty <= 0 Then
            msg_confirm("ยอดรวมจำนวนปลายทางต้องมากกว่า 0 !", "แจ้งเตือน")
            Return False
        End If

        If totalOutputWeight <= 0 Then
            msg_confirm("ยอดรวมน้ำหนักจริงปลายทางต้องมากกว่า 0 !", "แจ้งเตือน")
            Return False
        End If

        ' An output weight above the input weight, or a negative difference, only warns and lets
        ' the user continue. For example, input 100 kg with output 102 kg triggers the confirm,
        ' and answering No blocks the save.
        If totalOutputWeight > totalInputWeight OrElse totalDifference < 0 Then
            If confirm("น้ำหนักปลายทางมากกว่าน้ำหนักต้นทาง ระบบใช้ค่าน้ำหนักเพื่อประกอบเอกสารและสต็อกเท่านั้น" & vbCrLf &
                       "คุณต้องการบันทึกต่อหรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' An empty connection-control setting selects Cn and any other value selects Cn2, and every
    ''' step runs on that one transaction. The header goes first because its new ID keys the detail
    ''' rows. Inputs come before outputs because outputs need the input ID map. Stock and order
    ''' status are updated last from the saved details.
    ''' </summary>
    Private Sub InsertProductionCut()
        connect()
        Dim activeConnection As SqlClient.SqlConnection =
            If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2)
        Dim transaction As SqlClient.SqlTransaction = activeConnection.BeginTransaction()
        Dim productionID As Integer = 0

        Try
            productionID = InsertProductionHeader(activeConnection, transaction)
            Dim inputIDMap As Dictionary(Of Integer, Integer) = InsertProductionInputs(productionID, activeConnection, transaction)
            InsertProductionOutputs(productionID, inputIDMap, activeConnection, transaction)
            SyncProductionCutStock(activeConnection, transaction)
            M_pipe_production_process.RefreshCustomerOrderStatusFromProductionDocument(productionID, activeConnection, transaction)
            transaction.Commit()
        Catch ex As Exception
            RollbackTransactionIfActive(transaction)
            msg_confirm("บันทึกใบตัดท่อเหล็กผิดพลาด: " & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try

        ' The success steps follow the commit: the header list is refreshed, the cut print preview
        ' opens for the new ID, and the form is cleared and closed.
        msg_ok("บันทึกใบตัดท่อเหล็กสำเร็จ", "สำเร็จ")
        reset_list_bil_header()
        M_pipe_preview_bill.Fuc_Print_preview_Cut(productionID)
        Clear_TextBox()
        Me.Close()
    End Sub

    ''' <summary>
    ''' An edit keeps the same production_id. The header is updated in place, the old input and
    ''' output rows are deleted, and the current grid rows are inserted again under EditID before
    ''' stock and order status are re-synced in the same transaction.
    ''' </summary>
    Private Sub UpdateProductionCut()
        connect()
        Dim activeConnection As SqlClient.SqlConnection =
            If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2)
        Dim transaction As SqlClient.SqlTransaction = activeConnection.BeginTransaction()

        Try
            UpdateProductionHeader(EditID, activeConnection, transaction)
            DeleteProductionDetails(EditID, activeConnection, transaction)
            Dim inputIDMap As Dictionary(Of Integer, Integer) = InsertProductionInputs(EditID, activeConnection, transaction)
            InsertProductionOutputs(EditID, inputIDMap, activeConnection, transaction)
            SyncProductionCutStock(activeConnection, transaction)
            M_pipe_production_process.RefreshCustomerOrderStatusFromProductionDocument(EditID, activeConnection, transaction)
            transaction.Commit()
        Catch ex As Exception
            RollbackTransactionIfActive(transaction)
            msg_confirm("แก้ไขใบตัดท่อเหล็กผิดพลาด: " & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try

        msg_ok("แก้ไขใบตัดท่อเหล็กสำเร็จ", "สำเร็จ")
        reset_list_bil_header()
        M_pipe_preview_bill.Fuc_Print_preview_Cut(EditID)
        Clear_TextBox()
        Me.Close()
    End Sub

    ''' <summary>
    ''' OUTPUT INSERTED.production_id returns the generated key as the single scalar result, which
    ''' ExecuteScalar reads. created_at is taken from the database server clock.
    ''' </summary>
    Private Function InsertProductionHeader(activeConnection As SqlClient.SqlConnection,
                                            transaction As SqlClient.SqlTransaction) As Integer
        Dim headerSql As String =
            "
            INSERT INTO tbl_pipe_production_header (
                production_number,
                production_date,
                process_type,
                source_document_id,
                source_ref,
                order_source,
                customer_order_id,
                customer_order_number,
                stock_customer_id,
                stock_customer_name,
                required_date,
                machine_id,
                mold_id,
                operator_name,
                production_status,
                start_time,
                end_time,
                production_remark,
                created_by,
                created_at
            )
            OUTPUT INSERTED.production_id
            VALUES (
                @production_number,
                @production_date,
                @process_type,
                @source_document_id,
                @source_ref,
                @order_source,
                @customer_order_id,
                @customer_order_number,
                @stock_customer_id,
                @stock_customer_name,
                @required_date,
                @machine_id,
                @mold_id,
                @operator_name,
                @production_status,
                @start_time,
                @end_time,
                @production_remark,
                @created_by,
                GETDATE()
            )
        "

        Using cmd As New SqlClient.SqlCommand(headerSql, activeConnection, transaction)
            AddHeaderParameters(cmd)
            Return CInt(cmd.ExecuteScalar())
        End Using
    End Function

    Private Sub UpdateProductionHeader(productionID As Integer,
                                       activeConnection As SqlClient.SqlConnection,
                                       transaction As SqlClient.SqlTransaction)
        Dim headerSql As String =
            "
            UPDATE tbl_pipe_production_header
            SET production_number = @production_number,
                production_date = @production_date,
                process_type = @process_type,
                source_document_id = @source_document_id,
                source_ref = @source_ref,
                order_source = @order_source,
                customer_order_id = @customer_order_id,
                customer_order_number = @customer_order_number,
                stock_customer_id = @stock_customer_id,
                stock_customer_name = @stock_customer_name,
                required_date = @required_date,
                machine_id = @machine_id,
                mold_id = @mold_id,
                operator_name = @operator_name,
                production_status = @production_status,
                start_time = @start_time,
                end_time = @end_time,
                production_remark = @production_remark,
                updated_at = GETDATE()
            WHERE production_id = @production_id
        "

        Using cmd As New SqlClient.SqlCommand(headerSql, activeConnection, transaction)
            AddHeaderParameters(cmd)
            cmd.Parameters.AddWithValue("@production_id", productionID)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Both source_document_id and customer_order_id receive CustomerOrderID only for a
    ''' customer-order source with a positive ID, and NULL otherwise. The stock customer fields are
    ''' filled only for the stock source. For example, a stock source with StockCustomerID 7 gives
    ''' customer_order_id NULL, customer_order_number "" and stock_customer_id 7.
    ''' </summary>
    Private Sub AddHeaderParameters(command As SqlClient.SqlCommand)
        command.Parameters.AddWithValue("@production_number", txt_production_number.Text.Trim())
        command.Parameters.AddWithValue("@production_date", DateTime_production_date.Value.Date)
        command.Parameters.AddWithValue("@process_type", Combo_process_type.Text.Trim())
        ' DBNull.Value is cast to Object so both branches of If have a common type and the
        ' parameter can carry either an integer or NULL.
        command.Parameters.AddWithValue("@source_document_id", If(IsCustomerOrderSource() AndAlso CustomerOrderID > 0, CustomerOrderID, CType(DBNull.Value, Object)))
        command.Parameters.AddWithValue("@source_ref", txt_customer_order_number.Text.Trim())
        command.Parameters.AddWithValue("@order_source", combo_order_source.Text.Trim())
        command.Parameters.AddWithValue("@customer_order_id", If(IsCustomerOrderSource() AndAlso CustomerOrderID > 0, CustomerOrderID, CType(DBNull.Value, Object)))
        command.Parameters.AddWithValue("@customer_order_number", If(IsCustomerOrderSource(), txt_customer_order_number.Text.Trim(), ""))
        command.Parameters.AddWithValue("@stock_customer_id", If(IsCustomerOrderSource() OrElse StockCustomerID <= 0, CType(DBNull.Value, Object), StockCustomerID))
        command.Parameters.AddWithValue("@stock_customer_name", If(IsCustomerOrderSource(), "", txt_customer_name.Text.Trim()))
        command.Parameters.AddWithValue("@required_date", CustomerRequiredDate)
        command.Parameters.AddWithValue("@machine_id", CachedMachineID)
        command.Parameters.AddWithValue("@mold_id", CachedMoldID)
        command.Parameters.AddWithValue("@operator_name", txt_operator_name.Text.Trim())
        command.Parameters.AddWithValue("@production_status", Combo_production_status.Text.Trim())
        ' The time pickers supply only the time of day; CombineProductionDateAndTime attaches it
        ' to the production date before the value is stored.
        command.Parameters.AddWithValue("@start_time", CombineProductionDateAndTime(DateTime_start_time.Value))
        command.Parameters.AddWithValue("@end_time", CombineProductionDateAndTime(DateTime_end_time.Value))
        command.Parameters.AddWithValue("@production_remark", txt_remark.Text.Trim())
        command.Parameters.AddWithValue("@created_by", M_pipe_production_process.GetPipeCurrentAccountFullName())
    End Sub

    ''' <summary>
    ''' Output rows are deleted before input rows because outputs are written with input row IDs
    ''' through the input ID map, so at no step is an output row left pointing at a removed input.
    ''' </summary>
    Private Sub DeleteProductionDetails(productionID As Integer,
                                        activeConnection As SqlClient.SqlConnection,
                                        transaction As SqlClient.SqlTransaction)
        Using deleteOutputCmd As New SqlClient.SqlCommand("DELETE FROM tbl_pipe_production_output WHERE production_id = @production_id", activeConnection, transaction)
            deleteOutputCmd.Parameters.AddWithValue("@production_id", productionID)
            deleteOutputCmd.ExecuteNonQuery()
        End Using

        Using deleteInputCmd As New SqlClient.SqlCommand("DELETE FROM tbl_pipe_production_input WHERE production_id = @production_id", activeConnection, transaction)
            deleteInputCmd.Parameters.AddWithValue("@production_id", productionID)
            deleteInputCmd.ExecuteNonQuery()
        End Using
    End Sub
End Class
