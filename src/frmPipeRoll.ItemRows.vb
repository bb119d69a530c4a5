' Builds and edits the item rows of a roll production form, with input pipes in
' DataGridView1_pipe_production_input and output pipes in DataGridView2_pipe_production_output.
' Output rows can come from a pending customer order item, and a matching active transform formula
' then adds or increases the input pipe it needs. Output rows record the input they came from by
' its row number (cell 1), which Rows_level must refresh before that number is read. The
' context-menu handlers store the clicked row index in CurrentInputMenuRowIndex or
' CurrentOutputMenuRowIndex for the later click handlers. They also allow only one item on each
' side of the bill.
Imports System.ComponentModel

Partial Public Class frmPipeRoll
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Transform / Order Relation"

    ''' <summary>
    ''' Loads at most one pending roll item of the given customer order into the output grid,
    ''' linking it to an input row through a transform formula when one exists. A
    ''' customerOrderItemIDValue of 0 or less leaves the item filter off, so the lowest-numbered
    ''' eligible item is taken.
    ''' </summary>
    Private Sub LoadCustomerOrderOutputRows(customerOrderIDValue As Integer, Optional customerOrderItemIDValue As Integer = 0)

        Dim itemCondition As String = ""

        ' The item filter is spliced into the WHERE clause only for a positive ID, so the default
        ' 0 matches any item of the order.
        If customerOrderItemIDValue > 0 Then
            itemCondition = " AND itm.customer_order_item_id = '" & customerOrderItemIDValue.ToString() & "'"
        End If

        ' production_required falls back to quantity_ordered when it is zero or null, and
        ' pipe_defective is always 0 here. The NOT EXISTS part skips items that already appear as
        ' source_item_id on an output of a non-cancelled production header of RollProcessType for
        ' the same order, so an item is not loaded twice.
        M_cd.Sql = "
            SELECT TOP(1)
                itm.customer_order_item_id,
                itm.pipe_id,
                CASE
                    WHEN ISNULL(itm.production_required, 0) > 0 THEN ISNULL(itm.production_required, 0)
                    ELSE ISNULL(itm.quantity_ordered, 0)
                END AS production_required,
                CAST(0 AS DECIMAL(18,2)) AS pipe_defective,
                ISNULL(prd.pipe_code, N'') AS pipe_code,
                ISNULL(prd.pipe_name, N'') AS pipe_name,
                prd.location_id,
                lct.warehouse_id,
                ISNULL(prd.pipe_weight_std_kg, 0) AS pipe_weight_std_kg,
                ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), prd.pipe_weight_std_kg) AS pipe_weight_actual_kg,
                ISNULL(NULLIF(ty.type_short_name, N''), ty.type_name) AS pipe_stage
            FROM tbl_pipe_customer_order_item itm
            INNER JOIN tbl_pipe_customer_order_header ord ON itm.customer_order_id = ord.customer_order_id
            LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
            LEFT JOIN tbl_pipe_location lct ON prd.location_id = lct.location_id
            LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
            WHERE itm.customer_order_id = '" & customerOrderIDValue.ToString() & "'
              AND (ISNULL(ord.production_process, N'') LIKE N'%รีด%' OR UPPER(ISNULL(ord.production_process, N'')) LIKE N'%ROLL%')
              AND (ISNULL(itm.production_required, 0) > 0 OR ISNULL(itm.quantity_ordered, 0) > 0)
              AND ISNULL(itm.item_status, N'') IN (N'รอผลิต', N'" & "รอผลิต".Replace("'", "''") & "')
              " & itemCondition & "
              AND NOT EXISTS (
                    SELECT 1
                    FROM tbl_pipe_production_header roll_hdr
                    INNER JOIN tbl_pipe_production_output roll_out
                        ON roll_hdr.production_id = roll_out.production_id
                    WHERE roll_hdr.customer_order_id = itm.customer_order_id
                      AND ISNULL(roll_hdr.process_type, N'') = N'" & RollProcessType.Replace("'", "''") & "'
                      AND ISNULL(roll_hdr.production_status, N'') <> N'" & "ยกเลิก".Replace("'", "''") & "'
                      AND ISNULL(roll_out.source_item_id, 0) = itm.customer_order_item_id
                )
            ORDER BY itm.customer_order_item_id
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        ' A row whose transform is applied gets its output row inside
        ' TryApplyTransformFromCustomerOrderItem. Every other row, whether it has no formula, no
        ' pipe_id or a missing input product, gets a plain output row with no source input (row
        ' number 0) and no ratios.
        For Each orderRow As DataRow In dt.Rows
            If TryApplyTransformFromCustomerOrderItem(orderRow, "ROLL") Then
                Continue For
            End If

            AddCustomerOrderOutputRow(orderRow, 0, Nothing)
        Next

    End Sub

    ''' <summary>
    ''' Returns True only after it has added or increased the input row and added the linked output
    ''' row. It returns False without changing any grid when the order row or its pipe_id is
    ''' missing, when no active formula exists for processGroupCode, or when the formula's input
    ''' product cannot be loaded.
    ''' </summary>
    Private Function TryApplyTransformFromCustomerOrderItem(orderRow As DataRow, processGroupCode As String) As Boolean

        If orderRow Is Nothing OrElse IsDBNull(orderRow("pipe_id")) Then
            Return False
        End If

        Dim outputPipeID As Integer = CInt(orderRow("pipe_id"))
        Dim transformDT As DataTable = GetTransformInputs(outputPipeID, processGroupCode)

        If transformDT.Rows.Count = 0 Then
            Return False
        End If

        ' Only the first formula is used, which is the one with the lowest transform_id, and the
        ' user is warned afterwards if there were more.
        Dim transformRow As DataRow = transformDT.Rows(0)
        Dim inputPipeID As Integer = CInt(transformRow("input_pipe_id"))

        Dim inputRow As DataGridViewRow = FindInputRowByPipeID(inputPipeID)
        Dim orderQty As Decimal = SafeToDecimal(orderRow("production_required"))

        ' A zero or negative order quantity is treated as 1, so at least one unit of input is
        ' planned.
        If orderQty <= 0 Then
            orderQty = 1
        End If

        Dim inputQtyRatio As Decimal = SafeToDecimal(transformRow("input_qty_ratio"))
        Dim outputQtyRatio As Decimal = SafeToDecimal(transformRow("output_qty_ratio"))

        ' Non-positive ratios become 1 so the division below cannot divide by zero. A bad ratio
        ' then means a 1:1 conversion.
        If inputQtyRatio <= 0 Then
            inputQtyRatio = 1
        End If

        If outputQtyRatio <= 0 Then
            outputQtyRatio = 1
        End If

        ' Input needed = order qty ÷ output ratio × input ratio. For example, 10 ordered with
        ' input ratio 1 and output ratio 2 gives 10 / 2 × 1 = 5 input units.
        Dim requiredInputQty As Decimal = (orderQty / outputQtyRatio) * inputQtyRatio

        Dim targetInputRow As DataGridViewRow

        ' If the input pipe is not in the grid yet, a new input row is created with the required
        ' quantity. Otherwise the quantity is added to the existing row, so two order items
        ' sharing one input pipe add up on a single row.
        If inputRow Is Nothing Then
            Dim inputProductDT As DataTable = GetInputProductForTransform(inputPipeID)
            If inputProductDT.Rows.Count = 0 Then
                Return False
            End If

            targetInputRow = AddCustomerOrderInputRow(inputProductDT.Rows(0), requiredInputQty)
        Else
            ' Cell 12 holds the input quantity and cell 7 the total weight. The weight is
            ' recomputed as unit weight × new quantity: a row of 3 plus 5 required at 2.50 kg each
            ' becomes 8 and 20.00.
            Dim newQty As Decimal = GetGridDecimal(inputRow, 12) + requiredInputQty
            inputRow.Cells(12).Value = newQty.ToString("#,##0.##")
            inputRow.Cells(7).Value = (GetInputWeightActualUnit(inputRow) * newQty).ToString("#,##0.00")
            targetInputRow = inputRow
        End If

        ' Rows_level runs before cell 1 is read, so the row number stored in the output row's
        ' SourceInputRowNo matches the renumbered grid.
        Rows_level()

        Dim sourceRowNo As Integer = SafeToInteger(GetGridText(targetInputRow, 1))
        AddCustomerOrderOutputRow(orderRow, sourceRowNo, transformRow)

        If transformDT.Rows.Count > 1 Then
            M_cd.msg_confirm("สินค้าจากออเดอร์มีสูตรต้นทางมากกว่า 1 สูตร ระบบเลือกสูตรแรกให้ก่อน กรุณาตรวจสอบรายการต้นทางอีกครั้ง", "แจ้งเตือน")
        End If

        Return True

    End Function

    ''' <summary>
    ''' Returns every active formula that produces outputPipeID in the given process group, ordered
    ''' by transform_id. A NULL is_active counts as active.
    ''' </summary>
    Private Function GetTransformInputs(outputPipeID As Integer, processGroupCode As String) As DataTable

        M_cd.Sql = "
            SELECT
                tr.transform_id,
                tr.input_pipe_id,
                tr.output_pipe_id,
                tr.input_qty_ratio,
                tr.output_qty_ratio
            FROM tbl_pipe_product_transform tr
            WHERE tr.output_pipe_id = " & outputPipeID & "
              AND tr.process_group_code = N'" & processGroupCode.Replace("'", "''") & "'
              AND ISNULL(tr.is_active, 1) = 1
            ORDER BY tr.transform_id
        "

        Return M_cd.cmd_excuteTeDataTable()

    End Function

    ''' <summary>
    ''' Loads one product's input-row data by pipe_id. Location and warehouse come from the
    ''' product's own location, and location_display is "warehouse / location", or only the location
    ''' name when the warehouse name is empty.
    ''' </summary>
    Private Function GetInputProductForTransform(inputPipeID As Integer) As DataTable

        M_cd.Sql = "
            SELECT TOP(1)
                prd.pipe_id,
                prd.pipe_code,
                prd.pipe_name,
                prd.location_id,
                lct.warehouse_id,
                prd.pipe_weight_std_kg,
                ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), prd.pipe_weight_std_kg) AS pipe_weight_actual_kg,
                ISNULL(prd.pipe_tolerance, N'') AS pipe_tolerance,
                ISNULL(NULLIF(ty.type_short_name, N''), ty.type_name) AS pipe_stage,
                CASE
                    WHEN ISNULL(wh.warehouse_name, N'') = N'' THEN ISNULL(lct.location_name, N'')
                    ELSE wh.warehouse_name + N' / ' + ISNULL(lct.location_name, N'')
                END AS location_display
            FROM tbl_pipe_product prd
            LEFT JOIN tbl_pipe_location lct ON prd.location_id = lct.location_id
            LEFT JOIN tbl_pipe_warehouse wh ON lct.warehouse_id = wh.warehouse_id
            LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
            WHERE prd.pipe_id = " & inputPipeID & "
        "

        Return M_cd.cmd_excuteTeDataTable()

    End Function

    ''' <summary>
    ''' Returns the first real input row whose Tag pipe ID equals pipeID, or Nothing. Rows rejected
    ''' by IsInputRow are skipped, so GetInputRowInfo is only called on proper input rows.
    ''' </summary>
    Private Function FindInputRowByPipeID(pipeID As Integer) As DataGridViewRow

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then
                Continue For
            End If

            Dim info As InputRowInfo = GetInputRowInfo(row)
            If info.PipeID = pipeID Then
                Return row
            End If
        Next

        Return Nothing

    End Function

    ''' <summary>
    ''' Appends an input row created by a formula rather than picked by the user. Its Tag has
    ''' SourceDocumentID 0 and no SourceItemID, and its weight and quantity cells are set from
    ''' inputQty.
    ''' </summary>
    Private Function AddCustomerOrderInputRow(inputProductRow As DataRow, inputQty As Decimal) As DataGridViewRow

        ' The picker row is removed before Rows.Add, so the index returned by Add belongs to the
        ' row built here.
        RemoveInputPickerRow()

        Dim newRowIndex As Integer = DataGridView1_pipe_production_input.Rows.Add()
        Dim pipeWeightStd As Decimal = SafeToDecimal(inputProductRow("pipe_weight_std_kg"))
        Dim pipeWeightActual As Decimal = SafeToDecimal(inputProductRow("pipe_weight_actual_kg"))

        If pipeWeightActual <= 0 Then
            pipeWeightActual = pipeWeightStd
        End If

        pipeWeightActual = pipeWeightStd

        ' From here on the row uses the standard weight as its unit weight, both in
        ' WeightActualUnit and in the total in cell 7. Cells 8 to 10 start at "0".
        With DataGridView1_pipe_production_input.Rows(newRowIndex)
            .Height = 28

            .Tag = New InputRowInfo With {
                .PipeID = CInt(inputProductRow("pipe_id")),
                .SourceDocumentID = 0,
                .SourceItemID = DBNull.Value,
                .WarehouseID = If(IsDBNull(inputProductRow("warehouse_id")), DBNull.Value, inputProductRow("warehouse_id")),
                .LocationID = If(IsDBNull(inputProductRow("location_id")), DBNull.Value, inputProductRow("location_id")),
                .PipeStage = inputProductRow("pipe_stage").ToString(),
                .WeightActualUnit = pipeWeightActual
            }

            .Cells(0).Value = "..."
            .Cells(1).Value = newRowIndex + 1

            If Not IsDBNull(inputProductRow("location_id")) Then
                .Cells(2).Value = CInt(inputProductRow("location_id"))
            End If

            .Cells(3).Value = inputProductRow("pipe_code").ToString()
            .Cells(4).Value = inputProductRow("pipe_name").ToString()
            .Cells(5).Value = inputProductRow("pipe_tolerance").ToString()
            .Cells(6).Value = pipeWeightStd.ToString("#,##0.00")
            .Cells(7).Value = (pipeWeightActual * inputQty).ToString("#,##0.00")
            .Cells(8).Value = "0"
            .Cells(9).Value = "0"
            .Cells(10).Value = "0"
            .Cells(12).Value = inputQty.ToString("#,##0.##")
        End With

        ' Stock locations load after the Tag is set, because the row passed in already carries its
        ' pipe and location data.
        LoadInputStockLocationItems(DataGridView1_pipe_production_input.Rows(newRowIndex))

        Return DataGridView1_pipe_production_input.Rows(newRowIndex)

    End Function

    ''' <summary>
    ''' Appends one output row for an order item. sourceRowNo is the input row number it comes from,
    ''' or 0 when unlinked. transformRow is Nothing when no formula applies, and its ratios are then
    ''' stored as 0.
    ''' </summary>
    Private Sub AddCustomerOrderOutputRow(orderRow As DataRow, sourceRowNo As Integer, transformRow As DataRow)

        Dim orderQty As Decimal = SafeToDecimal(orderRow("production_required"))
        Dim defectiveQty As Decimal = SafeToDecimal(orderRow("pipe_defective"))
        ' The planned output is order quantity minus defective, floored at 0. With the query's
        ' fixed 0 defective, an order of 10 gives 10.
        Dim productionQty As Decimal = orderQty - defectiveQty

        If productionQty < 0 Then
            productionQty = 0
        End If

        Dim newRowIndex As Integer = DataGridView2_pipe_production_output.Rows.Add()
        Dim locationID As Object = If(IsDBNull(orderRow("location_id")), DBNull.Value, orderRow("location_id"))
        Dim pipeWeightStd As Decimal = SafeToDecimal(orderRow("pipe_weight_std_kg"))
        Dim pipeWeightActual As Decimal = SafeToDecimal(orderRow("pipe_weight_actual_kg"))

        ' An actual weight of zero or less falls back to the standard weight. The total in cell 8
        ' is unit weight × production quantity, e.g. 2.50 × 10 = 25.00.
        If pipeWeightActual <= 0 Then
            pipeWeightActual = pipeWeightStd
        End If

        With DataGridView2_pipe_production_output.Rows(newRowIndex)
            .Height = 28

            ' SourceDocumentID comes from the form-level CustomerOrderID, and SourceItemID keeps
            ' the order item ID, which tie this row to the customer order.
            ' OutputQtyBeforeDefective keeps the order quantity even if the defective count later
            ' changes.
            .Tag = New OutputRowInfo With {
                .SourceInputRowNo = sourceRowNo,
                .AllowAutoSourceInput = False,
                .PipeID = If(IsDBNull(orderRow("pipe_id")), 0, CInt(orderRow("pipe_id"))),
                .SourceDocumentID = CustomerOrderID,
                .SourceItemID = If(IsDBNull(orderRow("customer_order_item_id")), DBNull.Value, orderRow("customer_order_item_id")),
                .WarehouseID = If(IsDBNull(orderRow("warehouse_id")), DBNull.Value, orderRow("warehouse_id")),
                .LocationID = locationID,
                .PipeStage = orderRow("pipe_stage").ToString(),
                .OutputQtyBeforeDefective = orderQty,
                .InputQtyRatio = If(transformRow Is Nothing, 0D, SafeToDecimal(transformRow("input_qty_ratio"))),
                .OutputQtyRatio = If(transformRow Is Nothing, 0D, SafeToDecimal(transformRow("output_qty_ratio"))),
                .WeightActualUnit = pipeWeightActual
            }

            .Cells(0).Value = "..."
            .Cells(1).Value = newRowIndex + 1

            ' Cell 2 shows the linked input's product code only when a source row number was
            ' given.
            If sourceRowNo > 0 Then
                .Cells(2).Value = GetInputProductCodeByRowNo(sourceRowNo)
            End If

            If Not IsDBNull(locationID) Then
                .Cells(3).Value = CInt(locationID)
            End If

            .Cells(4).Value = orderRow("pipe_code").ToString()
            .Cells(5).Value = orderRow("pipe_name").ToString()
            .Cells(6).Value = orderRow("pipe_stage").ToString()
            .Cells(7).Value = pipeWeightStd.ToString("#,##0.00")
            .Cells(8).Value = (pipeWeightActual * productionQty).ToString("#,##0.00")
            .Cells(9).Value = "0"
            .Cells(10).Value = "0"
            .Cells(11).Value = defectiveQty.ToString("#,##0")
            .Cells(13).Value = productionQty.ToString("#,##0.##")
        End With

        ' The template is applied for every order output row that has a pipe, whether or not it is
        ' formula-linked.
        If Not IsDBNull(orderRow("pipe_id")) Then
            ApplyRollTemplateFromOutputPipe(CInt(orderRow("pipe_id")))
        End If

    End Sub

#End Region

#Region "Grid Context Menu"

    ''' <summary>
    ''' Only a click on column 0, the "..." cell of a data row, opens the input context menu. Header
    ''' clicks (row -1) and other columns are ignored.
    ''' </summary>
    Private Sub DataGridView1_pipe_production_input_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_pipe_production_input.CellClick

        If e.RowIndex < 0 OrElse e.ColumnIndex <> 0 Then
            Return
        End If

        ' The index is kept for btn_delete_item_input_Click, which runs after the menu closes.
        CurrentInputMenuRowIndex = e.RowIndex

        btn_ad_item_input.Enabled = True
        ' Delete is enabled only for rows IsInputRow accepts, so a picker row can open the menu
        ' but cannot be deleted.
        btn_delete_item_input.Enabled = IsInputRow(DataGridView1_pipe_production_input.Rows(e.RowIndex))

        Dim rect As Rectangle = DataGridView1_pipe_production_input.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
        ContextMenuStrip1_production_input.Show(DataGridView1_pipe_production_input, New Point(rect.Left, rect.Bottom))

    End Sub

    Private Sub btn_ad_item_input_Click(sender As Object, e As EventArgs) Handles btn_ad_item_input.Click

        ' The selection mode is set before the modal dialog opens, so the dialog treats its
        ' selection as an input pipe.
        frmPipeProduct_search_select_to_Roll.SelectionTargetMode = "INPUT"
        frmPipeProduct_search_select_to_Roll.ShowDialog()

    End Sub

    Private Sub btn_delete_item_input_Click(sender As Object, e As EventArgs) Handles btn_delete_item_input.Click

        ' The stored index is checked again because the grid may have changed between opening the
        ' menu and clicking delete.
        If CurrentInputMenuRowIndex < 0 OrElse CurrentInputMenuRowIndex >= DataGridView1_pipe_production_input.Rows.Count Then
            Return
        End If

        Dim row As DataGridViewRow = DataGridView1_pipe_production_input.Rows(CurrentInputMenuRowIndex)

        If Not IsInputRow(row) Then
            Return
        End If

        ' Output rows made from a formula for this input are deleted together with it, and the
        ' confirmation text tells the user about the paired delete.
        Dim relatedRows As List(Of DataGridViewRow) = GetTransformLinkedOutputRowsForInput(row)
        Dim confirmMessage As String

        If relatedRows.Count > 0 Then
            confirmMessage = "รายการต้นทางนี้จับคู่กับรายการปลายทางจากสูตร" & vbCrLf &
                             "ระบบจะลบรายการต้นทางและปลายทางเป็นคู่ ต้องการดำเนินการต่อหรือไม่ ?"
        Else
            confirmMessage = "ต้องการลบรายการท่อเหล็กต้นทางนี้ ใช่หรือไม่ ?"
        End If

        If M_cd.confirm(confirmMessage, "ยืนยัน") = MsgBoxResult.No Then Return

        ' Output rows are removed first. Removing rows from the other grid does not shift
        ' CurrentInputMenuRowIndex in the input grid. The index is then reset to -1 so a stale
        ' value cannot delete a second row.
        RemoveGridRows(DataGridView2_pipe_production_output, relatedRows)
        DataGridView1_pipe_production_input.Rows.RemoveAt(CurrentInputMenuRowIndex)
        CurrentInputMenuRowIndex = -1

        ' The roll detail grids are cleared only when paired output rows were deleted.
        If relatedRows.Count > 0 Then
            ClearRollDetailGrids()
        End If

        ClearOrderSourceReferenceIfNewBillHasNoItems()

        ' An empty grid gets its picker row back. The renumbering, source-item refresh and totals
        ' then run in that order, so the output rows' source list matches the new row numbers.
        If CountInputRows() = 0 Then
            AddInputPickerRow()
        End If

        If CountOutputRows() = 0 Then
            AddOutputPickerRow()
        End If

        Rows_level()
        RefreshOutputSourceInputItems()
        CalculateTotal()

    End Sub

#End Region

    ''' <summary>
    ''' เพิ่มสินค้าต้นทางที่เลือกจาก frmPipeProduct_search_select_to_Roll
    ''' เงื่อนไข:
    ''' 1. อนุญาตต้นทางได้แค่รายการเดียว
    ''' 2. เลือกแล้วรอจับคู่ปลายทางจากสูตร ห้ามเพิ่มต้นทางรายการที่ 2
    ''' 3. pipe_id เดียวกันห้ามซ้ำ
    ''' 4. หลัง add ต้นทาง ระบบจะพยายามหาสูตรย้อนกลับมาเพิ่มปลายทางอัตโนมัติ
    ''' </summary>
    Friend Sub get_pipe_product_input(pipeID As String, Optional selectedTransformIDs As List(Of Integer) = Nothing, Optional selectedWarehouseID As Object = Nothing, Optional selectedLocationID As Object = Nothing)

        ' Any picker row is removed first. Each early exit below adds it back where that grid is
        ' left empty.
        RemoveInputPickerRow()

        Dim selectedPipeID As Integer = SafeToInteger(pipeID)
        Dim selectedWarehouseIDValue As Integer = SafeToInteger(selectedWarehouseID)
        Dim selectedLocationIDValue As Integer = SafeToInteger(selectedLocationID)
        ' A positive selected location or warehouse ID is written into the SQL as a literal.
        ' Otherwise the column expression is used, so the product's own location, and that
        ' location's warehouse, apply. For example, location 5 gives "5 AS location_id" and joins
        ' on lct.location_id = 5.
        Dim selectedLocationSql As String = If(selectedLocationIDValue > 0, selectedLocationIDValue.ToString(), "prd.location_id")
        Dim selectedWarehouseSql As String = If(selectedWarehouseIDValue > 0, selectedWarehouseIDValue.ToString(), "lct.warehouse_id")
        ' This is Nothing when the pipe ID is not positive or the pipe is not yet an input. A
        ' found row means the user picked formulas for an input already on the bill.
        Dim selectedInputRow As DataGridViewRow = If(selectedPipeID > 0, FindInputRowByPipeID(selectedPipeID), Nothing)

        ' These checks run only when formulas were chosen. They stop a second output row, and stop
        ' a second input row unless the picked pipe is already the current input.
        If selectedTransformIDs IsNot Nothing AndAlso selectedTransformIDs.Count > 0 Then
            If CountOutputRows() >= 1 Then
                M_cd.msg_confirm("ใบรีดลดขนาดรองรับสินค้าปลายทางได้ 1 รายการต่อใบเท่านั้น" & vbCrLf &
                            "หากต้องการเลือกสูตรใหม่ กรุณาลบรายการปลายทางเดิมก่อน", "แจ้งเตือน")

                If CountInputRows() = 0 Then
                    AddInputPickerRow()
                End If

                If CountOutputRows() = 0 Then
                    AddOutputPickerRow()
                End If

                Exit Sub
            End If

            If CountInputRows() > 0 AndAlso selectedInputRow Is Nothing Then
                M_cd.msg_confirm("ใบรีดลดขนาดรองรับสินค้าต้นทางได้ 1 รายการต่อใบเท่านั้น" & vbCrLf &
                            "หากต้องการเลือกสินค้าต้นทางใหม่ กรุณาลบรายการต้นทางเดิมก่อน", "แจ้งเตือน")

                If CountOutputRows() = 0 Then
                    AddOutputPickerRow()
                End If

                Exit Sub
            End If
        End If


        ' With formulas chosen for an existing input, only the matching outputs are added. No new
        ' input row or product query follows, and the duplicate check below is never reached for
        ' this case.
        If selectedInputRow IsNot Nothing AndAlso selectedTransformIDs IsNot Nothing AndAlso selectedTransformIDs.Count > 0 Then
            If Not ApplyTransformByInputRow(selectedInputRow, selectedTransformIDs) Then
                M_cd.msg_confirm("รายการปลายทางที่เลือกมีอยู่ในใบรีดแล้ว หรือไม่พบสูตรจับคู่ที่สามารถเพิ่มได้", "แจ้งเตือน")
            End If

            If CountInputRows() = 0 Then
                AddInputPickerRow()
            End If

            If CountOutputRows() = 0 Then
                AddOutputPickerRow()
            End If

            Rows_level()
            CalculateTotal()
            Exit Sub
        End If

        ' The same pipe_id may not appear twice in either grid. Only the input picker is restored
        ' here, since the output grid did not change.
        If ProductAlreadyExistsInAnyGrid(pipeID) Then
            M_cd.msg_confirm("ท่อเหล็กนี้ถูกเลือกอยู่ในตารางต้นทางหรือปลายทางแล้ว ไม่สามารถเลือก pipe_id ซ้ำได้ !", "แจ้งเตือน")

            If CountInputRows() = 0 Then
                AddInputPickerRow()
            End If

            Exit Sub
        End If

        M_cd.Sql = "
            SELECT TOP(1)
                prd.pipe_id,
                prd.pipe_code,
                prd.pipe_name,
                " & selectedLocationSql & " AS location_id,
                " & selectedWarehouseSql & " AS warehouse_id,
                prd.pipe_weight_std_kg,
                ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), prd.pipe_weight_std_kg) AS pipe_weight_actual_kg,
                ISNULL(prd.pipe_tolerance, N'') AS pipe_tolerance,
                ISNULL(NULLIF(ty.type_short_name, N''), ty.type_name) AS pipe_stage,
                CASE
                    WHEN ISNULL(wh.warehouse_name, N'') = N'' THEN ISNULL(lct.location_name, N'')
                    ELSE wh.warehouse_name + N' / ' + ISNULL(lct.location_name, N'')
                END AS location_display
            FROM tbl_pipe_product prd
            LEFT JOIN tbl_pipe_location lct ON lct.location_id = " & selectedLocationSql & "
            LEFT JOIN tbl_pipe_warehouse wh ON wh.warehouse_id = " & selectedWarehouseSql & "
            LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
            WHERE prd.pipe_id = '" & pipeID.Replace("'", "''") & "'
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        If dt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลท่อเหล็กต้นทางที่เลือก !", "แจ้งเตือน")

            If CountInputRows() = 0 Then
                AddInputPickerRow()
            End If

            Exit Sub
        End If

        Dim rowData As DataRow = dt.Rows(0)
        Dim pipeWeightStd As Decimal = SafeToDecimal(rowData("pipe_weight_std_kg"))
        Dim pipeWeightActual As Decimal = SafeToDecimal(rowData("pipe_weight_actual_kg"))

        ' The fallback to the standard weight is followed by an assignment of the standard weight,
        ' so the row's WeightActualUnit is always the standard weight.
        If pipeWeightActual <= 0 Then
            pipeWeightActual = pipeWeightStd
        End If

        pipeWeightActual = pipeWeightStd

        Dim newRowIndex As Integer = DataGridView1_pipe_production_input.Rows.Add()

        ' A picked input starts at quantity 1 (cell 12), so cell 7 is the unit weight itself. It
        ' is tied to SelectedSourceDocumentID and the default output source item.
        With DataGridView1_pipe_production_input.Rows(newRowIndex)
            .Height = 28

            .Tag = New InputRowInfo With {
                .PipeID = CInt(rowData("pipe_id")),
                .SourceDocumentID = SelectedSourceDocumentID,
                .SourceItemID = GetDefaultOutputSourceItemID(),
                .WarehouseID = If(IsDBNull(rowData("warehouse_id")), DBNull.Value, rowData("warehouse_id")),
                .LocationID = If(IsDBNull(rowData("location_id")), DBNull.Value, rowData("location_id")),
                .PipeStage = rowData("pipe_stage").ToString(),
                .WeightActualUnit = pipeWeightActual
            }

            .Cells(0).Value = "..."
            .Cells(1).Value = newRowIndex + 1

            If Not IsDBNull(rowData("location_id")) Then
                .Cells(2).Value = CInt(rowData("location_id"))
            End If

            .Cells(3).Value = rowData("pipe_code").ToString()
            .Cells(4).Value = rowData("pipe_name").ToString()
            .Cells(5).Value = rowData("pipe_tolerance").ToString()
            .Cells(6).Value = pipeWeightStd.ToString("#,##0.00")
            .Cells(7).Value = pipeWeightActual.ToString("#,##0.00")
            .Cells(8).Value = "0"
            .Cells(9).Value = "0"
            .Cells(10).Value = "0"
            .Cells(12).Value = "1"
        End With

        LoadInputStockLocationItems(DataGridView1_pipe_production_input.Rows(newRowIndex))
        ' Rows are renumbered before formulas are applied, so any output linked to this input
        ' reads its final row number.
        Rows_level()

        ' When no formula output can be added, the user chooses between keeping the input alone,
        ' to pick the output manually later, or cancelling. Cancelling deletes the row just added
        ' by its index and restores the picker if the grid is empty.
        If Not ApplyTransformByInputRow(DataGridView1_pipe_production_input.Rows(newRowIndex), selectedTransformIDs) Then
            If M_cd.confirm(
                "สินค้าต้นทางนี้ยังไม่มีสูตรจับคู่สำหรับกระบวนการรีดลดขนาด" & vbCrLf &
                "ระบบจะเพิ่มเฉพาะรายการต้นทาง และให้เลือกสินค้าปลายทางเอง" & vbCrLf &
                "ต้องการดำเนินการต่อหรือไม่ ?",
                "ยืนยัน") = MsgBoxResult.No Then

                DataGridView1_pipe_production_input.Rows.RemoveAt(newRowIndex)

                If CountInputRows() = 0 Then
                    AddInputPickerRow()
                End If

                Rows_level()
            End If
        End If

        CalculateTotal()

    End Sub

#Region "Grid Context Menu"

    ''' <summary>
    ''' Mirrors the input grid's click handling. Only column 0 of a data row opens the menu, and the
    ''' row index is stored for the output menu actions.
    ''' </summary>
    Private Sub DataGridView2_pipe_production_output_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2_pipe_production_output.CellClick

        If e.RowIndex < 0 OrElse e.ColumnIndex <> 0 Then
            Return
        End If

        CurrentOutputMenuRowIndex = e.RowIndex

        btn_ad_item_output.Enabled = True
        UpdateOutputDeleteMenuItem(DataGridView2_pipe_production_output.Rows(e.RowIndex))

        Dim rect As Rectangle = DataGridView2_pipe_production_output.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
        ContextMenuStrip2_production_output.Show(DataGridView2_pipe_production_output, New Point(rect.Left, rect.Bottom))

    End Sub

    ''' <summary>
    ''' Runs each time the menu opens, so the add item reflects the current row count.
    ''' </summary>
    Private Sub ContextMenuStrip1_production_input_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1_production_input.Opening

        ApplySingleItemAddButtonState(btn_ad_item_input, CountInputRows(), "1.เพิ่มรายการ")

    End Sub

    Private Sub ContextMenuStrip2_production_output_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip2_production_output.Opening

        ApplySingleItemAddButtonState(btn_ad_item_output, CountOutputRows(), "1.เพิ่มรายการ")

    End Sub

    ''' <summary>
    ''' With one or more items the add entry is disabled and gets a limit suffix, which enforces one
    ''' item per side. With none it is enabled and shows normalText again.
    ''' </summary>
    Private Sub ApplySingleItemAddButtonState(addButton As ToolStripMenuItem, currentItemCount As Integer, normalText As String)

        If currentItemCount >= 1 Then
            addButton.Enabled = False
            addButton.Text = normalText & "(จำกัดเพียง 1)"
        Else
            addButton.Enabled = True
            addButton.Text = normalText
        End If

    End Sub

    ''' <summary>
    ''' Delete is off for rows that are not output rows. It is also off, with a lock label, for
    ''' output rows that IsSourceLockedOutputRow marks as coming from a customer order. Otherwise
    ''' delete is enabled.
    ''' </summary>
    Private Sub UpdateOutputDeleteMenuItem(row As DataGridViewRow)

        If Not IsOutputRow(row) Then
            btn_delete_item_output.Enabled = False
            btn_delete_item_output.Text = "2.ลบรายการ"
            Exit Sub
        End If

        If IsSourceLockedOutputRow(row) Then
            btn_delete_item_output.Enabled = False
            btn_delete_item_output.Text = "2.ลบรายการ (ล็อก: อ้างอิงออเดอร์)"
        Else
            btn_delete_item_output.Enabled = True
            btn_delete_item_output.Text = "2.ลบรายการ"
        End If

    End Sub

    Private Sub btn_ad_item_output_Click(sender As Object, e As EventArgs) Handles btn_ad_item_output.Click

        ' Sets the dialog to OUTPUT mode before opening it, as the input add handler does with
        ' INPUT.
        frmPipeProduct_search_select_to_Roll.SelectionTargetMode = "OUTPUT"
        frmPipeProduct_search_select_to_Roll.ShowDialog()

    End Sub

#End Region

End Class
