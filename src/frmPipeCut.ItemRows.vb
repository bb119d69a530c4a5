' Builds and removes the item rows of the pipe-cutting form's two grids: source pipes in the input
' grid and cut products in the output grid. Rows come either from a customer order item, where an
' active transform recipe from the database turns the required output quantity into an input
' quantity, or from the product search dialog, which is set to input or output mode before it
' opens. Each row keeps an InputRowInfo or OutputRowInfo in its Tag, and an output row points to
' its input by the input's displayed row number. The column-0 click handlers save the clicked
' index for the delete handlers to read back. Each delete also removes the recipe-linked row on
' the other side, restores the picker row in an emptied grid and recalculates.
Imports DevExpress.XtraEditors
Imports DirectShowLib
Imports Newtonsoft.Json.Linq
Partial Public Class frmPipeCut
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns False when the order item cannot be matched to a recipe or source product, so the
    ''' caller can handle that item another way. On success it adds or merges the input row, then
    ''' adds the output row linked to it.
    ''' </summary>
    Private Function TryApplyTransformFromCustomerOrderItem(orderRow As DataRow, processGroupCode As String) As Boolean
        If orderRow Is Nothing OrElse IsDBNull(orderRow("pipe_id")) Then Return False

        Dim outputPipeID As Integer = CInt(orderRow("pipe_id"))
        ' Only active recipes for the given process group are returned, ordered by transform_id,
        ' so Rows(0) below is the one with the lowest id.
        Dim transformTable As DataTable = GetTransformInputs(outputPipeID, processGroupCode)
        If transformTable.Rows.Count = 0 Then Return False

        Dim transformRow As DataRow = transformTable.Rows(0)
        Dim inputPipeID As Integer = CInt(transformRow("input_pipe_id"))
        Dim inputRow As DataGridViewRow = FindInputRowByPipeID(inputPipeID)

        Dim requiredPieceQty As Decimal = SafeToDecimal(orderRow("production_required"))
        ' A zero or negative requirement still counts as one piece, so some input quantity is
        ' always computed.
        If requiredPieceQty <= 0 Then requiredPieceQty = 1D

        Dim inputQtyRatio As Decimal = SafeToDecimal(transformRow("input_qty_ratio"))
        Dim outputQtyRatio As Decimal = SafeToDecimal(transformRow("output_qty_ratio"))
        ' Ratios at or below zero fall back to 1, which also keeps the division below from
        ' dividing by zero.
        If inputQtyRatio <= 0 Then inputQtyRatio = 1D
        If outputQtyRatio <= 0 Then outputQtyRatio = 1D

        ' Example: 10 pieces required with an output ratio of 4 and an input ratio of 1 gives 10 /
        ' 4 × 1 = 2.5 units of input pipe.
        Dim inputQty As Decimal = (requiredPieceQty / outputQtyRatio) * inputQtyRatio

        ' Several order items that share a source pipe are merged into one input row instead of
        ' each getting its own.
        If inputRow Is Nothing Then
            Dim inputProductTable As DataTable = GetInputProductForTransform(inputPipeID)
            ' Returning False here adds no rows, because the input row is not yet created.
            If inputProductTable.Rows.Count = 0 Then Return False

            inputRow = AddCustomerOrderInputRow(inputProductTable.Rows(0), inputQty)
        Else
            ' Column 12 holds the input quantity. Example: an existing 2 plus 2.5 gives 4.5, which
            ' is shown as "4.5". The weight in column 7 is then recomputed as unit weight × 4.5.
            Dim currentInputQty As Decimal = GetGridDecimal(inputRow, 12)
            currentInputQty += inputQty
            inputRow.Cells(12).Value = currentInputQty.ToString("#,##0.##")
            inputRow.Cells(7).Value = (GetInputWeightActualUnit(inputRow) * currentInputQty).ToString("#,##0.00")
        End If

        Rows_level()

        ' The output row links to its input through the number shown in column 1, not through the
        ' grid index.
        Dim sourceRowNo As Integer = SafeToInteger(GetGridText(inputRow, 1))
        AddCustomerOrderOutputRow(orderRow, sourceRowNo, transformRow)

        ' When more than one recipe matches, only the first is applied, and the user is told to
        ' check the input rows.
        If transformTable.Rows.Count > 1 Then
            M_cd.msg_confirm("สินค้าจากออเดอร์มีสูตรต้นทางมากกว่า 1 สูตร ระบบเลือกสูตรแรกให้ก่อน กรุณาตรวจสอบรายการต้นทางอีกครั้ง", "แจ้งเตือน")
        End If

        Return True
    End Function

    ''' <summary>
    ''' Apostrophes in the process group code are doubled so the text stays a valid SQL literal. A
    ''' NULL is_active counts as active.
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
    ''' The actual weight falls back to the standard weight when it is NULL or zero. The stage
    ''' prefers the short type name. location_display reads "warehouse / location", or only the
    ''' location when there is no warehouse name.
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
    ''' Rows that fail IsInputRow, such as the picker row, are skipped. The first row whose Tag
    ''' PipeID matches is returned, or Nothing when none matches.
    ''' </summary>
    Private Function FindInputRowByPipeID(pipeID As Integer) As DataGridViewRow
        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For
            Dim info As InputRowInfo = GetInputRowInfo(row)
            If info.PipeID = pipeID Then Return row
        Next
        Return Nothing
    End Function

    Private Function AddCustomerOrderInputRow(inputProductRow As DataRow, inputQty As Decimal) As DataGridViewRow
        ' The placeholder picker row is taken out before adding, so it does not stay among the
        ' real input rows.
        RemoveInputPickerRow()

        Dim index As Integer = DataGridView1_pipe_production_input.Rows.Add()
        Dim inputStdUnit As Decimal = SafeToDecimal(inputProductRow("pipe_weight_std_kg"))
        Dim inputActualUnit As Decimal = SafeToDecimal(inputProductRow("pipe_weight_actual_kg"))
        If inputActualUnit <= 0 Then inputActualUnit = inputStdUnit
        inputActualUnit = inputStdUnit

        With DataGridView1_pipe_production_input.Rows(index)
            .Height = 28
            ' SourceDocumentID 0 and a DBNull item id leave this input row unbound to a document
            ' item. The link to the order is carried on the output row's Tag.
            .Tag = New InputRowInfo With {
                .PipeID = CInt(inputProductRow("pipe_id")),
                .SourceDocumentID = 0,
                .SourceItemID = DBNull.Value,
                .WarehouseID = If(IsDBNull(inputProductRow("warehouse_id")), DBNull.Value, inputProductRow("warehouse_id")),
                .LocationID = If(IsDBNull(inputProductRow("location_id")), DBNull.Value, inputProductRow("location_id")),
                .PipeStage = inputProductRow("pipe_stage").ToString(),
                .WeightActualUnit = inputActualUnit
            }

            .Cells(0).Value = "..."
            .Cells(1).Value = index + 1
            If Not IsDBNull(inputProductRow("location_id")) Then .Cells(2).Value = CInt(inputProductRow("location_id"))
            .Cells(3).Value = inputProductRow("pipe_code").ToString()
            .Cells(4).Value = inputProductRow("pipe_name").ToString()
            .Cells(5).Value = inputProductRow("pipe_stage").ToString()
            .Cells(6).Value = inputStdUnit.ToString("#,##0.00")
            ' The displayed actual weight is unit weight × the quantity computed from the recipe,
            ' not the unit weight alone.
            .Cells(7).Value = (inputActualUnit * inputQty).ToString("#,##0.00")
            .Cells(8).Value = "0"
            .Cells(9).Value = "0"
            .Cells(10).Value = "0"
            .Cells(12).Value = inputQty.ToString("#,##0.##")
        End With

        ' Fills this row's stock-location choices once its Tag already holds the pipe, warehouse
        ' and location.
        LoadInputStockLocationItems(DataGridView1_pipe_production_input.Rows(index))

        Return DataGridView1_pipe_production_input.Rows(index)
    End Function

    ''' <summary>
    ''' Adds the output row for an order item. transformRow may be Nothing, and then both ratios are
    ''' stored as 0.
    ''' </summary>
    Private Sub AddCustomerOrderOutputRow(orderRow As DataRow, sourceRowNo As Integer, transformRow As DataRow)
        Dim requiredQty As Decimal = SafeToDecimal(orderRow("production_required"))
        Dim defectiveQty As Decimal = SafeToDecimal(orderRow("pipe_defective"))
        ' The pieces to produce are the required quantity minus the defective quantity, never
        ' below zero. Example: 10 − 3 = 7, while 10 − 12 gives 0.
        Dim pieceQty As Decimal = requiredQty - defectiveQty
        If pieceQty < 0 Then pieceQty = 0D

        Dim index As Integer = DataGridView2_pipe_production_output.Rows.Add()
        Dim locationValue As Object = If(IsDBNull(orderRow("location_id")), DBNull.Value, orderRow("location_id"))
        Dim stdUnit As Decimal = SafeToDecimal(orderRow("pipe_weight_std_kg"))
        Dim actualUnit As Decimal = SafeToDecimal(orderRow("pipe_weight_actual_kg"))
        ' A missing or zero actual unit weight falls back to the standard weight.
        If actualUnit <= 0 Then actualUnit = stdUnit

        With DataGridView2_pipe_production_output.Rows(index)
            .Height = 28
            ' AllowAutoSourceInput is False, so the source input stays the one chosen here.
            .Tag = New OutputRowInfo With {
                .SourceInputRowNo = sourceRowNo,
                .AllowAutoSourceInput = False,
                .PipeID = If(IsDBNull(orderRow("pipe_id")), 0, CInt(orderRow("pipe_id"))),
                .SourceDocumentID = If(IsDBNull(orderRow("customer_order_id")), CustomerOrderID, CInt(orderRow("customer_order_id"))),
                .SourceItemID = If(IsDBNull(orderRow("customer_order_item_id")), DBNull.Value, orderRow("customer_order_item_id")),
                .WarehouseID = If(IsDBNull(orderRow("warehouse_id")), DBNull.Value, orderRow("warehouse_id")),
                .LocationID = locationValue,
                .PipeStage = orderRow("pipe_stage").ToString(),
                .OutputQtyBeforeDefective = requiredQty,
                .InputQtyRatio = If(transformRow Is Nothing, 0D, SafeToDecimal(transformRow("input_qty_ratio"))),
                .OutputQtyRatio = If(transformRow Is Nothing, 0D, SafeToDecimal(transformRow("output_qty_ratio"))),
                .WeightActualUnit = actualUnit
            }

            .Cells(0).Value = "..."
            .Cells(1).Value = index + 1
            ' The source product code is shown only when a positive input row number was given.
            If sourceRowNo > 0 Then .Cells(2).Value = GetInputProductCodeByRowNo(sourceRowNo)
            If Not IsDBNull(locationValue) Then .Cells(3).Value = CInt(locationValue)
            .Cells(4).Value = orderRow("pipe_code").ToString()
            .Cells(5).Value = orderRow("pipe_name").ToString()
            .Cells(6).Value = orderRow("pipe_tolerance").ToString()
            .Cells(7).Value = stdUnit.ToString("#,##0.00")
            ' Example: 7 pieces × 12.50 kg gives "87.50".
            .Cells(8).Value = (actualUnit * pieceQty).ToString("#,##0.00")
            .Cells(9).Value = "0"
            .Cells(10).Value = "0"
            .Cells(11).Value = defectiveQty.ToString("#,##0")
            .Cells(13).Value = pieceQty.ToString("#,##0.##")
        End With
    End Sub

    ''' <summary>
    ''' Only clicks on the "..." column of a real row open the menu. The row index is saved so the
    ''' delete handler knows which row was clicked.
    ''' </summary>
    Private Sub DataGridView1_pipe_production_input_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_pipe_production_input.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex <> 0 Then Exit Sub

        CurrentInputMenuRowIndex = e.RowIndex
        btn_ad_item_input.Enabled = True
        ' Adding stays available on any row, including the picker row, but deleting is enabled
        ' only for real input rows.
        btn_delete_item_input.Enabled = IsInputRow(DataGridView1_pipe_production_input.Rows(e.RowIndex))

        Dim cellRectangle As Rectangle = DataGridView1_pipe_production_input.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
        ContextMenuStrip1_production_input.Show(DataGridView1_pipe_production_input, New Point(cellRectangle.Left, cellRectangle.Bottom))
    End Sub

    Private Sub btn_ad_item_input_Click(sender As Object, e As EventArgs) Handles btn_ad_item_input.Click
        ' The search dialog is told which grid it is filling before it is shown modally.
        frmPipeProduct_search_select_to_cut.SelectionTargetMode = "INPUT"
        frmPipeProduct_search_select_to_cut.ShowDialog()
    End Sub

    Private Sub btn_delete_item_input_Click(sender As Object, e As EventArgs) Handles btn_delete_item_input.Click
        ' The saved index is checked again because the grid may have changed since the menu was
        ' opened.
        If CurrentInputMenuRowIndex < 0 OrElse CurrentInputMenuRowIndex >= DataGridView1_pipe_production_input.Rows.Count Then Exit Sub

        Dim inputRow As DataGridViewRow = DataGridView1_pipe_production_input.Rows(CurrentInputMenuRowIndex)
        If Not IsInputRow(inputRow) Then Exit Sub

        ' Linked output rows are collected before anything is removed, so the whole recipe pair is
        ' deleted together and the prompt can say so.
        Dim linkedOutputRows As List(Of DataGridViewRow) = GetTransformLinkedOutputRowsForInput(inputRow)
        Dim confirmMessage As String =
            If(linkedOutputRows.Count > 0,
               "รายการต้นทางนี้จับคู่กับรายการปลายทางจากสูตร" & vbCrLf &
               "ระบบจะลบรายการต้นทางและปลายทางเป็นคู่ ต้องการดำเนินการต่อหรือไม่ ?",
               "ต้องการลบรายการท่อเหล็กต้นทางนี้ ใช่หรือไม่ ?")

        If M_cd.confirm(confirmMessage, "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        RemoveGridRows(DataGridView2_pipe_production_output, linkedOutputRows)
        DataGridView1_pipe_production_input.Rows.RemoveAt(CurrentInputMenuRowIndex)
        CurrentInputMenuRowIndex = -1

        ' Called after the input row is gone, so it sees the remaining items.
        ClearOrderSourceReferenceIfNewBillHasNoItems()

        ' A grid emptied by the delete gets its picker row back, so the user can still add items.
        If CountInputRows() = 0 Then AddInputPickerRow()
        If CountOutputRows() = 0 Then AddOutputPickerRow()

        Rows_level()
        RefreshOutputSourceInputItems()
        CalculateTotal()
    End Sub

    ''' <summary>
    ''' Adds one manually chosen source pipe. When a warehouse or location id is given and above
    ''' zero, it replaces the product's own location in the query.
    ''' </summary>
    Friend Sub get_pipe_product_input(pipeID As String,
                                      Optional selectedTransformIDs As List(Of Integer) = Nothing,
                                      Optional selectedWarehouseID As Object = Nothing,
                                      Optional selectedLocationID As Object = Nothing)
        RemoveInputPickerRow()

        Dim selectedPipeID As Integer = SafeToInteger(pipeID)
        Dim selectedWarehouseIDText As Integer = SafeToInteger(selectedWarehouseID)
        Dim selectedLocationIDText As Integer = SafeToInteger(selectedLocationID)
        ' Either a literal id or a column expression is put into the SQL text. The same text also
        ' drives the joins below, so the location name and warehouse name come from the chosen
        ' place.
        Dim locationIDText As String = If(selectedLocationIDText > 0, selectedLocationIDText.ToString(), "prd.location_id")
        Dim warehouseIDText As String = If(selectedWarehouseIDText > 0, selectedWarehouseIDText.ToString(), "lct.warehouse_id")
        Dim existingInputRow As DataGridViewRow = If(selectedPipeID > 0, FindInputRowByPipeID(selectedPipeID), Nothing)

        M_cd.Sql = "
            SELECT TOP(1)
                prd.pipe_id,
                prd.pipe_code,
                prd.pipe_name,
                prd.pipe_tolerance,
                " & locationIDText & " AS location_id,
                " & warehouseIDText & " AS warehouse_id,
                prd.pipe_weight_std_kg,
                ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), prd.pipe_weight_std_kg) AS pipe_weight_actual_kg,
                ISNULL(NULLIF(ty.type_short_name, N''), ty.type_name) AS pipe_stage,
                CASE
                    WHEN ISNULL(wh.warehouse_name, N'') = N'' THEN ISNULL(lct.location_name, N'')
                    ELSE wh.warehouse_name + N' / ' + ISNULL(lct.location_name, N'')
                END AS location_display
            FROM tbl_pipe_product prd
            LEFT JOIN tbl_pipe_location lct ON lct.location_id = " & locationIDText & "
            LEFT JOIN tbl_pipe_warehouse wh ON wh.warehouse_id = " & warehouseIDText & "
            LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
            WHERE prd.pipe_id = '" & pipeID.Replace("'", "''") & "'
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        ' When the product is not found, the user is warned and no row is added. The picker row is
        ' put back if the grid is now empty.
        If dt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลท่อเหล็กต้นทางที่เลือก !", "แจ้งเตือน")
            If CountInputRows() = 0 Then AddInputPickerRow()
            Exit Sub
        End If

        Dim row As DataRow = dt.Rows(0)
        Dim inputStdUnit As Decimal = SafeToDecimal(row("pipe_weight_std_kg"))
        Dim inputActualUnit As Decimal = SafeToDecimal(row("pipe_weight_actual_kg"))
        If inputActualUnit <= 0 Then inputActualUnit = inputStdUnit
        inputActualUnit = inputStdUnit

        'สร้างแถวใหม่สำหรับสินค้าต้นทาง
        Dim index As Integer = DataGridView1_pipe_production_input.Rows.Add()

        'ตั้งค่าข้อมูลในแถวใหม่
        With DataGridView1_pipe_production_input.Rows(index)
            .Height = 28 'กำหนดความสูงแถว
            ' Unlike order-driven input rows, this row takes the form's selected source document
            ' and default source item.
            .Tag = New InputRowInfo With {
                .PipeID = CInt(row("pipe_id")),
                .SourceDocumentID = SelectedSourceDocumentID,
                .SourceItemID = GetDefaultOutputSourceItemID(),
                .WarehouseID = If(IsDBNull(row("warehouse_id")), DBNull.Value, row("warehouse_id")),
                .LocationID = If(IsDBNull(row("location_id")), DBNull.Value, row("location_id")),
                .PipeStage = row("pipe_stage").ToString(),
                .WeightActualUnit = inputActualUnit
            }
            .Cells(0).Value = "..."               'ปุ่ม ... 
            .Cells(1).Value = index + 1           'ลำดับแถว
            If Not IsDBNull(row("location_id")) Then .Cells(2).Value = CInt(row("location_id"))
            .Cells(3).Value = row("pipe_code").ToString()         'รหัสสินค้า
            .Cells(4).Value = row("pipe_name").ToString()         'ชื่อสินค้า
            .Cells(5).Value = row("pipe_stage").ToString()        'ระยะสินค้า
            .Cells(6).Value = inputStdUnit.ToString("#,##0.00")   'น้ำหนักมาตรฐาน
            .Cells(7).Value = inputActualUnit.ToString("#,##0.00") 'น้ำหนักจริง ใช้สำหรับตรวจ stock/คำนวณภายใน แต่ไม่แสดงเป็น อ้างอิง
            .Cells(8).Value = "0"                                 'จำนวนดี
            .Cells(9).Value = "0"                                 'จำนวนเสีย
            .Cells(10).Value = "0"                                'น้ำหนักเศษ
            .Cells(12).Value = "1"                                'จำนวนที่ต้นทาง
        End With
        ' Fills this row's stock-location choices from the Tag set just above.
        LoadInputStockLocationItems(DataGridView1_pipe_production_input.Rows(index))

        'ปรับการแสดงผลของแถว
        Rows_level()

        ' Tries to create the recipe outputs for the new input, limited to selectedTransformIDs
        ' when given. If no recipe applies, the user can keep the input alone and pick outputs by
        ' hand, or cancel. Cancelling removes the row just added.
        If Not ApplyTransformByInputRow(DataGridView1_pipe_production_input.Rows(index), selectedTransformIDs) Then
            If M_cd.confirm("สินค้าต้นทางนี้ยังไม่มีสูตรจับคู่สำหรับกระบวนการตัด" & vbCrLf &
                            "ระบบจะเพิ่มเฉพาะรายการต้นทาง และให้เลือกสินค้าปลายทางเอง" & vbCrLf &
                            "ต้องการดำเนินการต่อหรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                DataGridView1_pipe_production_input.Rows.RemoveAt(index)
                If CountInputRows() = 0 Then AddInputPickerRow()
                Rows_level()
            End If
        End If

        CalculateTotal()

    End Sub

    ''' <summary>
    ''' Mirrors the input grid: only "..." clicks on real rows open the menu, and the row index is
    ''' saved for the delete handler.
    ''' </summary>
    Private Sub DataGridView2_pipe_production_output_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2_pipe_production_output.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex <> 0 Then Exit Sub

        CurrentOutputMenuRowIndex = e.RowIndex
        btn_ad_item_output.Enabled = True
        UpdateOutputDeleteMenuItem(DataGridView2_pipe_production_output.Rows(e.RowIndex))

        Dim cellRectangle As Rectangle = DataGridView2_pipe_production_output.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
        ContextMenuStrip2_production_output.Show(DataGridView2_pipe_production_output, New Point(cellRectangle.Left, cellRectangle.Bottom))
    End Sub

    ''' <summary>
    ''' Deleting is disabled for non-item rows and for rows locked to an order. The menu text also
    ''' names the order lock, so the user can see why the item is greyed out.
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
        frmPipeProduct_search_select_to_cut.SelectionTargetMode = "OUTPUT"
        frmPipeProduct_search_select_to_cut.ShowDialog()
    End Sub

    Private Sub btn_delete_item_output_Click(sender As Object, e As EventArgs) Handles btn_delete_item_output.Click
        If CurrentOutputMenuRowIndex < 0 OrElse CurrentOutputMenuRowIndex >= DataGridView2_pipe_production_output.Rows.Count Then Exit Sub

        Dim outputRow As DataGridViewRow = DataGridView2_pipe_production_output.Rows(CurrentOutputMenuRowIndex)
        If Not IsOutputRow(outputRow) Then Exit Sub

        ' Locked order rows are refused here as well, not only through the disabled menu item.
        If IsSourceLockedOutputRow(outputRow) Then
            M_cd.msg_confirm("รายการปลายทางนี้มาจากออเดอร์ ไม่สามารถลบออกจากใบตัดได้ !" & vbCrLf &
                             "หากต้องการเปลี่ยนสินค้า กรุณากลับไปแก้ไขที่ใบออเดอร์ก่อน แล้วดึงรายการเข้ามาใหม่", "แจ้งเตือน")
            Exit Sub
        End If

        ' At most one linked input row is found for an output.
        Dim linkedInputRow As DataGridViewRow = GetTransformLinkedInputRowForOutput(outputRow)
        Dim confirmMessage As String =
            If(linkedInputRow IsNot Nothing,
               "รายการปลายทางนี้จับคู่กับรายการต้นทางจากสูตร" & vbCrLf &
               "ระบบจะลบรายการปลายทางและต้นทางเป็นคู่ ต้องการดำเนินการต่อหรือไม่ ?",
               "ต้องการลบรายการท่อเหล็กปลายทางนี้ ใช่หรือไม่ ?")

        If M_cd.confirm(confirmMessage, "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        ' The output is removed first. The linked input is removed only if it is still in the
        ' input grid and no other output row links to it, so inputs shared by several outputs
        ' survive.
        DataGridView2_pipe_production_output.Rows.RemoveAt(CurrentOutputMenuRowIndex)
        If linkedInputRow IsNot Nothing AndAlso
           linkedInputRow.DataGridView Is DataGridView1_pipe_production_input AndAlso
           Not HasOtherTransformLinkedOutputRowsForInput(linkedInputRow, outputRow) Then
            DataGridView1_pipe_production_input.Rows.Remove(linkedInputRow)
        End If

        CurrentOutputMenuRowIndex = -1

        ' Both grids are checked, because a paired delete may have emptied either one.
        If CountOutputRows() = 0 Then AddOutputPickerRow()
        If CountInputRows() = 0 Then AddInputPickerRow()

        Rows_level()
        ' Runs after the rows change, so the header machine and mold follow the outputs that
        ' remain.
        ApplyHeaderMachineMoldFromOutputRouting(True)
        CalculateTotal()
    End Sub

End Class
