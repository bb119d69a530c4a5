' Adds and removes output pipe rows in the roll-reduction grids, then validates and saves the
' whole document. Each output row carries an OutputRowInfo in its Tag and is linked to an input
' row by row number. Adding an output tries to pair a source input from a ROLL recipe. Deleting
' one can also remove that paired input. The confirm button runs the header, input, output,
' duplicate and summary checks in order and stops at the first failure. It then inserts or updates
' the header, inputs, outputs, roll details, stock and customer order status inside one
' SqlTransaction, which is rolled back on any exception.
Imports System.Data.SqlClient

Partial Public Class frmPipeRoll
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Deletes the output row chosen from the context menu, and its recipe-paired input row when no
    ''' other output still uses that input. It then restores picker rows and recomputes levels,
    ''' machine/mold and totals.
    ''' </summary>
    Private Sub btn_delete_item_output_Click(sender As Object, e As EventArgs) Handles btn_delete_item_output.Click

        ' CurrentOutputMenuRowIndex is -1 after a previous delete, so a stale or out-of-range
        ' index simply exits instead of throwing.
        If CurrentOutputMenuRowIndex < 0 OrElse CurrentOutputMenuRowIndex >= DataGridView2_pipe_production_output.Rows.Count Then Exit Sub

        Dim outputRow As DataGridViewRow = DataGridView2_pipe_production_output.Rows(CurrentOutputMenuRowIndex)
        ' Only rows that IsOutputRow accepts can be deleted. Any other row in the grid is ignored.
        If Not IsOutputRow(outputRow) Then Exit Sub

        ' Rows locked to a source order cannot be removed here. The user must change the order and
        ' pull the items in again.
        If IsSourceLockedOutputRow(outputRow) Then
            M_cd.msg_confirm("รายการปลายทางนี้มาจากออเดอร์ ไม่สามารถลบออกจากใบรีดลดขนาดได้ !" & vbCrLf &
                             "หากต้องการเปลี่ยนสินค้า กรุณากลับไปแก้ไขที่ใบออเดอร์ก่อน แล้วดึงรายการเข้ามาใหม่", "แจ้งเตือน")
            Exit Sub
        End If

        ' The input is only deleted together with the output when nothing else links to it. For
        ' example, if two outputs share one input, the count is 1 for the row being removed, so
        ' the input is kept for the other output.
        Dim sourceInputRow As DataGridViewRow = GetTransformLinkedInputRowForOutput(outputRow)
        Dim canDeleteSourceInput As Boolean = sourceInputRow IsNot Nothing _
                                              AndAlso CountOtherTransformLinkedOutputRowsForInput(outputRow, sourceInputRow) = 0
        ' The confirm text depends on the case: a plain delete, a paired delete, or, set just
        ' below, an output-only delete that keeps the shared input.
        Dim deleteMessage As String = If(sourceInputRow IsNot Nothing,
                                         "รายการปลายทางนี้จับคู่กับรายการต้นทางจากสูตร" & vbCrLf &
                                         "ระบบจะลบรายการปลายทางและต้นทางเป็นคู่ ต้องการดำเนินการต่อหรือไม่ ?",
                                         "ต้องการลบรายการท่อเหล็กปลายทางนี้ ใช่หรือไม่ ?")

        If sourceInputRow IsNot Nothing AndAlso Not canDeleteSourceInput Then
            deleteMessage = "รายการปลายทางนี้ใช้รหัสต้นทางร่วมกับรายการปลายทางแถวอื่น" & vbCrLf &
                            "ระบบจะลบเฉพาะรายการปลายทางแถวนี้ และคงรหัสต้นทางให้แถวที่เหลือ ต้องการดำเนินการต่อหรือไม่ ?"
        End If

        If M_cd.confirm(deleteMessage, "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        ' The output row is removed by index before the input. The check below confirms the input
        ' row is still attached to the input grid, so Remove cannot fail on a row that has already
        ' been detached.
        DataGridView2_pipe_production_output.Rows.RemoveAt(CurrentOutputMenuRowIndex)
        If canDeleteSourceInput AndAlso sourceInputRow.DataGridView Is DataGridView1_pipe_production_input Then
            DataGridView1_pipe_production_input.Rows.Remove(sourceInputRow)
        End If
        ' Reset so the next menu action cannot reuse an index that now points at a shifted row.
        CurrentOutputMenuRowIndex = -1

        ClearRollDetailGrids()

        ' Each grid gets its picker row back when it becomes empty, so the user can still pick a
        ' product.
        If CountOutputRows() = 0 Then AddOutputPickerRow()
        If CountInputRows() = 0 Then AddInputPickerRow()

        ' Rows_level runs first. The header machine/mold and the totals are then refreshed from
        ' the rows that remain.
        Rows_level()
        ApplyHeaderMachineMoldFromOutputRouting(True)
        CalculateTotal()

    End Sub

    ''' <summary>
    ''' Adds one output row for the chosen pipe ID. It fills the row's Tag and cells from the
    ''' product, tries to pair a source input via the ROLL recipe, and applies the roll template
    ''' from the output pipe.
    ''' </summary>
    Friend Sub get_pipe_product_output(ByVal pipeID As String)

        ' The picker row is removed first so the new row is appended after real rows. Each early
        ' exit below re-adds the picker row if the grid is left empty.
        RemoveOutputPickerRow()

        ' The same pipe ID may appear only once across the input and output grids together.
        If ProductAlreadyExistsInAnyGrid(pipeID) Then
            M_cd.msg_confirm("ท่อเหล็กนี้ถูกเลือกอยู่ในตารางต้นทางหรือปลายทางแล้ว ไม่สามารถเลือก pipe_id ซ้ำได้ !", "แจ้งเตือน")
            If CountOutputRows() = 0 Then AddOutputPickerRow()
            Exit Sub
        End If

        ' Actual weight falls back to standard weight when it is NULL or 0, because NULLIF turns 0
        ' into NULL. Stage uses the short type name unless it is NULL or empty. Quotes in the ID
        ' are doubled before it is concatenated.
        M_cd.Sql = "
            SELECT TOP(1)
                prd.pipe_id,
                prd.pipe_code,
                prd.pipe_name,
                prd.location_id,
                lct.warehouse_id,
                prd.pipe_weight_std_kg,
                ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), prd.pipe_weight_std_kg) AS pipe_weight_actual_kg,
                ISNULL(NULLIF(ty.type_short_name, N''), ty.type_name) AS pipe_stage
            FROM tbl_pipe_product prd
            LEFT JOIN tbl_pipe_location lct ON prd.location_id = lct.location_id
            LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
            WHERE prd.pipe_id = '" & pipeID.Replace("'", "''") & "'
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลท่อเหล็กปลายทางที่เลือก !", "แจ้งเตือน")
            If CountOutputRows() = 0 Then AddOutputPickerRow()
            Exit Sub
        End If

        Dim productRow As DataRow = dt.Rows(0)
        Dim weightStd As Decimal = SafeToDecimal(productRow("pipe_weight_std_kg"))
        Dim weightActual As Decimal = SafeToDecimal(productRow("pipe_weight_actual_kg"))
        ' Second fallback after conversion: if the actual weight still comes out as 0 or negative,
        ' the standard weight is used. For example, actual 0 and standard 12.5 gives 12.5.
        If weightActual <= 0 Then weightActual = weightStd

        Dim rowNo As Integer = DataGridView2_pipe_production_output.Rows.Add()
        Dim locationID As Object = If(IsDBNull(productRow("location_id")), DBNull.Value, productRow("location_id"))
        ' New outputs default to a source input row number and allow automatic source pairing.
        ' ApplyOutputSourceInputDisplay below shows that link in the grid.
        Dim defaultSourceInputRow As Integer = GetDefaultSourceInputRowNo()

        With DataGridView2_pipe_production_output.Rows(rowNo)
            .Height = 28
            ' The Tag holds the data that the save routines read. SourceItemID is DBNull because
            ' this row is picked by hand rather than pulled from an order item. Quantity before
            ' defects starts at 1, matching the good-quantity cell 13.
            .Tag = New OutputRowInfo With {
                .SourceInputRowNo = defaultSourceInputRow,
                .AllowAutoSourceInput = True,
                .PipeID = CInt(productRow("pipe_id")),
                .SourceDocumentID = SelectedSourceDocumentID,
                .SourceItemID = DBNull.Value,
                .WarehouseID = If(IsDBNull(productRow("warehouse_id")), DBNull.Value, productRow("warehouse_id")),
                .LocationID = locationID,
                .PipeStage = productRow("pipe_stage").ToString(),
                .OutputQtyBeforeDefective = 1,
                .WeightActualUnit = weightActual
            }
            .Cells(0).Value = "..."
            ' The row number shown is 1-based. For example, Rows.Add returning 0 displays 1.
            .Cells(1).Value = rowNo + 1

            ApplyOutputSourceInputDisplay(DataGridView2_pipe_production_output.Rows(rowNo))

            ' The location cell is only set when the product has a location. Otherwise it stays
            ' empty, and save validation will ask for one.
            If Not IsDBNull(locationID) Then .Cells(3).Value = CInt(locationID)
            .Cells(4).Value = productRow("pipe_code").ToString()
            .Cells(5).Value = productRow("pipe_name").ToString()
            .Cells(6).Value = productRow("pipe_stage").ToString()
            ' Weights are shown with thousands separators and two decimals. For example, 1234.5
            ' becomes "1,234.50".
            .Cells(7).Value = weightStd.ToString("#,##0.00")
            .Cells(8).Value = weightActual.ToString("#,##0.00")
            .Cells(9).Value = "0"
            .Cells(10).Value = "0"
            .Cells(11).Value = "0"
            .Cells(13).Value = "1" 'จำนวนที่ได้
        End With

        Dim outputRow As DataGridViewRow = DataGridView2_pipe_production_output.Rows(rowNo)
        ' When no ROLL recipe matches this output, the user chooses between keeping an output-only
        ' row, with a manual input pick, and undoing the add. Undoing removes the row and redoes
        ' the cleanup, totals and picker steps.
        If Not ApplyTransformInputByOutputRow(outputRow, "ROLL", "กระบวนการรีดลดขนาด") Then
            If M_cd.confirm("สินค้าปลายทางนี้ยังไม่มีสูตรจับคู่สำหรับกระบวนการรีดลดขนาด" & vbCrLf &
                            "ระบบจะเพิ่มเฉพาะรายการปลายทาง และให้เลือกสินค้าต้นทางเอง" & vbCrLf &
                            "ต้องการดำเนินการต่อหรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                DataGridView2_pipe_production_output.Rows.Remove(outputRow)
                ClearRollDetailGrids()
                If CountOutputRows() = 0 Then AddOutputPickerRow()
                Rows_level()
                CalculateTotal()
                Exit Sub
            End If
        End If

        ' The template is applied only after the row has been kept, and uses the output pipe ID.
        ApplyRollTemplateFromOutputPipe(CInt(productRow("pipe_id")))

        Rows_level()
        ApplyHeaderMachineMoldFromOutputRouting(True)
        CalculateTotal()

    End Sub

    ''' <summary>
    ''' Validates first, then asks for confirmation, then updates or inserts.
    ''' </summary>
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click

        If Not ValidateBeforeSave() Then Exit Sub

        ' Update happens only in Edit mode with a positive EditID. Any other case, including Edit
        ' with EditID 0, inserts a new document.
        If FormMode = "Edit" AndAlso EditID > 0 Then
            If M_cd.confirm(GetSaveConfirmMessage("แก้ไขข้อมูล"), "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            UpdateProductionRoll()
        Else
            If M_cd.confirm(GetSaveConfirmMessage("บันทึกข้อมูล"), "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            InsertProductionRoll()
        End If

    End Sub

    ''' <summary>
    ''' Adds a warning that stock will be posted immediately when the document status is completed,
    ''' because saving in that status moves stock.
    ''' </summary>
    Private Function GetSaveConfirmMessage(ByVal actionText As String) As String

        Dim result As String = "คุณต้องการ" & actionText & " ใช่หรือไม่ ?"
        If IsProductionRollCompletedStatus() Then
            result &= vbCrLf & vbCrLf &
                      "สถานะใบรีดลดขนาดเป็น ""รีดเสร็จ""" & vbCrLf &
                      "ระบบจะตัดสต็อกท่อเหล็กต้นทาง และนำท่อเหล็กปลายทางเข้าสต็อกทันที"
        End If

        Return result

    End Function

    ''' <summary>
    ''' CalculateTotal runs first because the summary check reads the totals from text boxes. The
    ''' checks run in this order, and the first one that fails has already shown its own message.
    ''' </summary>
    Private Function ValidateBeforeSave() As Boolean

        CalculateTotal()

        If Not ValidateHeaderBeforeSave() Then Return False
        If Not ValidateInputGridBeforeSave() Then Return False
        If Not ValidateOutputGridBeforeSave() Then Return False
        If HasDuplicatePipeIDInProductionRows() Then Return False
        If Not ValidateSummaryBeforeSave() Then Return False

        Return True

    End Function

    ''' <summary>
    ''' Checks the document number, the order or stock customer, process type, status, machine and
    ''' mold. It also resolves the machine and mold IDs for later use.
    ''' </summary>
    Private Function ValidateHeaderBeforeSave() As Boolean

        If txt_production_number.Text.Trim() = "" Then
            M_cd.msg_confirm("ไม่พบเลขที่ใบรีดลดขนาด !", "แจ้งเตือน")
            Return False
        End If

        ' Customer-order documents need a chosen order ID and number. Stock production needs a
        ' target stock customer instead.
        If IsCustomerOrderSource() Then
            If CustomerOrderID <= 0 OrElse txt_customer_order_number.Text.Trim() = "" Then
                M_cd.msg_confirm("กรุณาเลือกใบออเดอร์ลูกค้าก่อนบันทึกใบรีดลดขนาด !", "แจ้งเตือน")
                txt_customer_order_number.Focus()
                Return False
            End If
        Else
            If StockCustomerID <= 0 OrElse txt_customer_name.Text.Trim() = "" Then
                M_cd.msg_confirm("กรุณาเลือกลูกค้าเป้าหมายสำหรับผลิตเข้าเก็บสต็อกก่อนบันทึกใบรีดลดขนาด !", "แจ้งเตือน")
                txt_customer_order_number.Focus()
                Return False
            End If
        End If

        If Combo_process_type.Text.Trim() = "" Then
            M_cd.msg_confirm("กรุณาระบุประเภทกระบวนการผลิต !", "แจ้งเตือน")
            Combo_process_type.Focus()
            Return False
        End If

        If Combo_production_status.Text.Trim() = "" Then
            M_cd.msg_confirm("กรุณาระบุสถานะใบรีดลดขนาด !", "แจ้งเตือน")
            Combo_production_status.Focus()
            Return False
        End If

        ' IsBlankOrAll rejects an empty selection as well as the "all" style choice from the
        ' combo.
        If IsBlankOrAll(Combo_machine_id.Text) Then
            M_cd.msg_confirm("กรุณาเลือกเครื่องจักรก่อนบันทึกใบรีดลดขนาด !", "แจ้งเตือน")
            Combo_machine_id.Focus()
            Return False
        End If

        If IsBlankOrAll(Combo_mold_id.Text) Then
            M_cd.msg_confirm("กรุณาเลือกแม่พิมพ์/เครื่องมือก่อนบันทึกใบรีดลดขนาด !", "แจ้งเตือน")
            Combo_mold_id.Focus()
            Return False
        End If

        ' The resolved IDs are kept in form fields. A DBNull result means the combo text did not
        ' map to an ID, so the user must pick again.
        CachedMachineID = GetMachineID()
        If IsDBNull(CachedMachineID) Then
            M_cd.msg_confirm("ไม่พบรหัสเครื่องจักรจากรายการที่เลือก กรุณาเลือกเครื่องจักรใหม่ !", "แจ้งเตือน")
            Combo_machine_id.Focus()
            Return False
        End If

        CachedMoldID = GetMoldID()
        If IsDBNull(CachedMoldID) Then
            M_cd.msg_confirm("ไม่พบรหัสแม่พิมพ์/เครื่องมือจากรายการที่เลือก กรุณาเลือกแม่พิมพ์/เครื่องมือใหม่ !", "แจ้งเตือน")
            Combo_mold_id.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Requires exactly one input row. That row must have a pipe ID, a stage, a used quantity in
    ''' column 12 and an actual weight in column 7, all positive or non-blank.
    ''' </summary>
    Private Function ValidateInputGridBeforeSave() As Boolean

        If CountInputRows() = 0 Then
            M_cd.msg_confirm("กรุณาเลือกท่อเหล็กต้นทางอย่างน้อย 1 รายการ !", "แจ้งเตือน")
            Return False
        End If

        ' The zero case was handled above, so this catches two or more input rows. The printed
        ' document supports only one.
        If CountInputRows() <> 1 Then
            M_cd.msg_confirm("ใบรีดลดขนาดรองรับสินค้าต้นทางได้ 1 รายการต่อใบเท่านั้น เพื่อให้เอกสารพิมพ์แสดงข้อมูลได้ถูกต้อง", "แจ้งเตือน")
            Return False
        End If

        ' Rows that IsInputRow rejects are skipped. On a failure, the offending cell is made
        ' current so the user lands on it.
        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For

            Dim info As InputRowInfo = GetInputRowInfo(row)
            If info.PipeID <= 0 Then
                M_cd.msg_confirm("พบรายการต้นทางที่ไม่มีรหัสท่อเหล็ก กรุณาเลือกท่อเหล็กใหม่ !", "แจ้งเตือน")
                DataGridView1_pipe_production_input.CurrentCell = row.Cells(4)
                Return False
            End If

            If info.PipeStage.Trim() = "" Then
                M_cd.msg_confirm("ท่อเหล็กต้นทางยังไม่มีประเภทสินค้า กรุณาตรวจสอบข้อมูลสินค้า !", "แจ้งเตือน")
                DataGridView1_pipe_production_input.CurrentCell = row.Cells(4)
                Return False
            End If

            If GetGridDecimal(row, 12) <= 0 Then
                M_cd.msg_confirm("จำนวนใช้ไปของท่อเหล็กต้นทางต้องมากกว่า 0 !", "แจ้งเตือน")
                DataGridView1_pipe_production_input.CurrentCell = row.Cells(12)
                Return False
            End If

            If GetGridDecimal(row, 7) <= 0 Then
                M_cd.msg_confirm("น้ำหนักจริงของท่อเหล็กต้นทางต้องมากกว่า 0 !", "แจ้งเตือน")
                DataGridView1_pipe_production_input.CurrentCell = row.Cells(7)
                Return False
            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' Requires exactly one output row with a pipe ID, a linked source input, a stage, a location,
    ''' a positive good quantity and a positive actual weight in column 8. It also rejects an output
    ''' that is the same pipe as its input.
    ''' </summary>
    Private Function ValidateOutputGridBeforeSave() As Boolean

        If CountOutputRows() = 0 Then
            M_cd.msg_confirm("ไม่พบรายการท่อเหล็กปลายทางจากใบรีดลดขนาด !", "แจ้งเตือน")
            Return False
        End If

        If CountOutputRows() <> 1 Then
            M_cd.msg_confirm("ใบรีดลดขนาดรองรับสินค้าปลายทางได้ 1 รายการต่อใบเท่านั้น เพื่อให้เอกสารพิมพ์แสดงข้อมูลได้ถูกต้อง", "แจ้งเตือน")
            Return False
        End If

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For

            Dim info As OutputRowInfo = GetOutputRowInfo(row)
            If info.PipeID <= 0 Then
                M_cd.msg_confirm("พบรายการปลายทางที่ไม่มีรหัสท่อเหล็ก กรุณาเลือกสินค้าใหม่ !", "แจ้งเตือน")
                DataGridView2_pipe_production_output.CurrentCell = row.Cells(5)
                Return False
            End If

            ' The source is looked up by the row number stored for the output. A Nothing result
            ' means the link points at no existing input row.
            Dim sourceInputRow As DataGridViewRow = GetInputRowByRowNo(GetOutputSourceInputRowNo(row))
            If sourceInputRow Is Nothing Then
                M_cd.msg_confirm("กรุณาเลือกท่อเหล็กต้นทางให้รายการปลายทางทุกแถว !", "แจ้งเตือน")
                DataGridView2_pipe_production_output.CurrentCell = row.Cells(2)
                Return False
            End If

            If info.PipeStage.Trim() = "" Then
                M_cd.msg_confirm("ท่อเหล็กปลายทางยังไม่มีประเภทสินค้า กรุณาตรวจสอบข้อมูลสินค้า !", "แจ้งเตือน")
                DataGridView2_pipe_production_output.CurrentCell = row.Cells(5)
                Return False
            End If

            If IsDBNull(GetOutputLocationID(row)) Then
                M_cd.msg_confirm("กรุณาเลือกที่เก็บปลายทางของท่อเหล็ก !", "แจ้งเตือน")
                DataGridView2_pipe_production_output.CurrentCell = row.Cells(3)
                Return False
            End If

            ' The good quantity comes from GetOutputGoodQty rather than directly from cell 13. The
            ' cursor is still sent to cell 13 on failure.
            If GetOutputGoodQty(row) <= 0 Then
                M_cd.msg_confirm("จำนวนที่ได้ของท่อเหล็กปลายทางต้องมากกว่า 0 !", "แจ้งเตือน")
                DataGridView2_pipe_production_output.CurrentCell = row.Cells(13)
                Return False
            End If

            If GetGridDecimal(row, 8) <= 0 Then
                M_cd.msg_confirm("น้ำหนักจริงของท่อเหล็กปลายทางต้องมากกว่า 0 !", "แจ้งเตือน")
                DataGridView2_pipe_production_output.CurrentCell = row.Cells(8)
                Return False
            End If

            ' Only the input row linked to this output is compared, by reference. Its pipe ID must
            ' differ from the output's.
            For Each inputRow As DataGridViewRow In DataGridView1_pipe_production_input.Rows
                If Not IsInputRow(inputRow) Then Continue For
                If inputRow IsNot sourceInputRow Then Continue For

                Dim sourceInfo As InputRowInfo = GetInputRowInfo(inputRow)
                If sourceInfo.PipeID = info.PipeID Then
                    M_cd.msg_confirm("ท่อเหล็กต้นทางและท่อเหล็กปลายทางเป็นสินค้าตัวเดียวกัน ไม่สามารถบันทึกใบรีดลดขนาดได้ !", "แจ้งเตือน")
                    DataGridView2_pipe_production_output.CurrentCell = row.Cells(5)
                    Return False
                End If
            Next
        Next

        Return True

    End Function

    ''' <summary>
    ''' Reads the totals that CalculateTotal wrote into the text boxes. Each total must be positive.
    ''' </summary>
    Private Function ValidateSummaryBeforeSave() As Boolean

        Dim inputQtyTotal As Decimal = GetTextBoxDecimal(txt_input_qty_total)
        Dim inputWeightTotal As Decimal = GetTextBoxDecimal(txt_input_weight_actual_total)
        Dim outputQtyTotal As Decimal = GetTextBoxDecimal(txt_output_product_qty_total)
        Dim outputWeightTotal As Decimal = GetTextBoxDecimal(txt_output_product_weight_total)
        Dim weightDifference As Decimal = GetTextBoxDecimal(txt_weight_difference)

        If inputQtyTotal <= 0 Then
            M_cd.msg_confirm("ยอดรวมจำนวนต้นทางต้องมากกว่า 0 !", "แจ้งเตือน")
            Return False
        End If

        If inputWeightTotal <= 0 Then
            M_cd.msg_confirm("ยอดรวมน้ำหนักจริงต้นทางต้องมากกว่า 0 !", "แจ้งเตือน")
            Return False
        End If

        If outputQtyTotal <= 0 Then
            M_cd.msg_confirm("ยอดรวมจำนวนปลายทางต้องมากกว่า 0 !", "แจ้งเตือน")
            Return False
        End If

        If outputWeightTotal <= 0 Then
            M_cd.msg_confirm("ยอดรวมน้ำหนักจริงปลายทางต้องมากกว่า 0 !", "แจ้งเตือน")
            Return False
        End If

        ' A weight gain only triggers a warning, not a block. For example, input 100 kg and output
        ' 105 kg asks for confirmation, and answering No cancels the save.
        If outputWeightTotal > inputWeightTotal OrElse weightDifference < 0 Then
            If M_cd.confirm("น้ำหนักปลายทางมากกว่าน้ำหนักต้นทาง ระบบใช้ค่าน้ำหนักเพื่อประกอบเอกสารและสต็อกเท่านั้น" & vbCrLf &
                            "คุณต้องการบันทึกต่อหรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Return False
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' Inserts a new document and all its rows in one transaction. Only after commit does it
    ''' refresh the list, open the print preview and close the form.
    ''' </summary>
    Private Sub InsertProductionRoll()

        M_cd.connect()

        ' An empty connection-switch setting selects Cn. Any other value selects Cn2. Every
        ' command below must use this same connection and transaction.
        Dim activeConnection As SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
        Dim transaction As SqlTransaction = activeConnection.BeginTransaction()
        Dim productionID As Integer = 0

        Try
            ' The header goes first because its returned ID keys every child row.
            ' InsertProductionInputs returns the map that InsertProductionOutputs uses to link
            ' outputs to the inputs just saved.
            productionID = InsertProductionHeader(activeConnection, transaction)
            Dim inputRowNoMap As Dictionary(Of Integer, Integer) = InsertProductionInputs(productionID, activeConnection, transaction)
            InsertProductionOutputs(productionID, inputRowNoMap, activeConnection, transaction)
            InsertRollDetailRows(productionID, activeConnection, transaction)
            ' Stock sync and order status refresh run inside the same transaction, so a failure in
            ' either also rolls back the document rows.
            SyncProductionRollStock(activeConnection, transaction)
            RefreshCustomerOrderStatusFromProductionDocument(productionID, activeConnection, transaction)
            transaction.Commit()
        Catch ex As Exception
            ' On any exception, nothing is committed, the error text is shown, and the form stays
            ' open with its data intact.
            RollbackTransactionIfActive(transaction)
            M_cd.msg_confirm("บันทึกใบรีดลดขนาดผิดพลาด: " & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try

        M_cd.msg_ok("บันทึกใบรีดลดขนาดสำเร็จ", "สำเร็จ")

        reset_list_bil_header()
        Call Fuc_Print_preview_Roll(productionID)

        Clear_TextBox()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Rewrites an existing document: the header is updated in place, then every detail row is
    ''' deleted and inserted again from the grids, all inside one transaction.
    ''' </summary>
    Private Sub UpdateProductionRoll()

        M_cd.connect()

        Dim activeConnection As SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
        Dim transaction As SqlTransaction = activeConnection.BeginTransaction()

        Try
            UpdateProductionHeader(EditID, activeConnection, transaction)
            ' Details must be deleted before the inputs are reinserted, or the old and new rows
            ' would both remain for EditID.
            DeleteProductionDetails(EditID, activeConnection, transaction)
            Dim inputRowNoMap As Dictionary(Of Integer, Integer) = InsertProductionInputs(EditID, activeConnection, transaction)
            InsertProductionOutputs(EditID, inputRowNoMap, activeConnection, transaction)
            InsertRollDetailRows(EditID, activeConnection, transaction)
            SyncProductionRollStock(activeConnection, transaction)
            RefreshCustomerOrderStatusFromProductionDocument(EditID, activeConnection, transaction)
            transaction.Commit()
        Catch ex As Exception
            RollbackTransactionIfActive(transaction)
            M_cd.msg_confirm("แก้ไขใบรีดลดขนาดผิดพลาด: " & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try

        M_cd.msg_ok("แก้ไขใบรีดลดขนาดสำเร็จ", "สำเร็จ")

        reset_list_bil_header()
        Call Fuc_Print_preview_Roll(EditID)

        Clear_TextBox()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Inserts the header and returns the new production_id through OUTPUT INSERTED, read with
    ''' ExecuteScalar. created_at comes from the database server clock.
    ''' </summary>
    Private Function InsertProductionHeader(ByVal activeConnection As SqlConnection, ByVal transaction As SqlTransaction) As Integer

        Dim sql As String = "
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

        Using command As New SqlCommand(sql, activeConnection, transaction)
            AddHeaderParameters(command)
            Return CInt(command.ExecuteScalar())
        End Using

    End Function

    Private Sub UpdateProductionHeader(ByVal productionID As Integer, ByVal activeConnection As SqlConnection, ByVal transaction As SqlTransaction)

        Dim sql As String = "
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
                created_by = created_by,
                updated_at = GETDATE()
            WHERE production_id = @production_id
        "

        Using command As New SqlCommand(sql, activeConnection, transaction)
            AddHeaderParameters(command)
            command.Parameters.AddWithValue("@production_id", productionID)
            command.ExecuteNonQuery()
        End Using

    End Sub

End Class
