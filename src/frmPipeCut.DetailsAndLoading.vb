' Saves and reloads a steel pipe cutting record from the form's two grids: input rows become
' tbl_pipe_production_input records, and output rows become tbl_pipe_production_output records.
' InsertProductionInputs must run before InsertProductionOutputs, because it returns the map from
' each input row's displayed number to its new input_id, and outputs use that map to link back to
' their source input. Every save step takes the caller's connection and transaction. Those steps
' are the inserts, the stock movement sync and the customer order status refresh. Loading does the
' reverse: it fills the header controls, then the input grid, then the output grid, storing
' database IDs in each row's Tag.
Imports System.Data.SqlClient

Partial Public Class frmPipeCut
    Inherits DevExpress.XtraEditors.XtraForm

    '========================================================
    'การบันทึกตัดท่อเหล็ก: รองรับหลายต้นทาง, หลายใบสั่งลูกค้า และหลายผลิตภัณฑ์เป้าหมาย
    '========================================================

    Private Sub RefreshSelectedCustomerOrderStatuses(
        ByVal activeConnection As SqlConnection,
        ByVal transaction As SqlTransaction
    )
        ' Builds a list of distinct positive order IDs from three places: the selected orders, the
        ' header order and each output row's source document. Each order is then refreshed once.
        ' Example: selected {5, 7}, header 7 and outputs pointing to 5 and 9 give 5, 7, 9.
        Dim customerOrderIDs As New List(Of Integer)()

        For Each old_customerOrderID As Integer In SelectedCustomerOrderIDs
            If old_customerOrderID > 0 AndAlso Not customerOrderIDs.Contains(old_customerOrderID) Then
                customerOrderIDs.Add(old_customerOrderID)
            End If
        Next

        If CustomerOrderID > 0 AndAlso Not customerOrderIDs.Contains(CustomerOrderID) Then
            customerOrderIDs.Add(CustomerOrderID)
        End If

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For

            Dim outputInfo As OutputRowInfo = GetOutputRowInfo(row)
            If outputInfo.SourceDocumentID > 0 AndAlso Not customerOrderIDs.Contains(outputInfo.SourceDocumentID) Then
                customerOrderIDs.Add(outputInfo.SourceDocumentID)
            End If
        Next

        ' Each refresh is handed the same connection and transaction as the save, so it belongs to
        ' that unit of work.
        For Each old_customerOrderID As Integer In customerOrderIDs
            M_pipe_production_process.RefreshCustomerOrderStatusFromProduction(
            old_customerOrderID,
            activeConnection,
            transaction
        )
        Next
    End Sub

    ''' <summary>
    ''' Inserts one record per real input row and returns a map from the number shown in grid column
    ''' 1 to the new input_id. Cost columns are always written as 0.
    ''' </summary>
    Private Function InsertProductionInputs(
        ByVal productionID As Integer,
        ByVal activeConnection As SqlConnection,
        ByVal transaction As SqlTransaction
    ) As Dictionary(Of Integer, Integer)

        Dim inputIDMap As New Dictionary(Of Integer, Integer)()

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For

            Dim inputInfo As InputRowInfo = GetInputRowInfo(row)

            Dim sqlInput As String = "
                INSERT INTO tbl_pipe_production_input (
                    production_id,
                    source_document_id,
                    source_item_id,
                    pipe_id,
                    warehouse_id,
                    location_id,
                    pipe_stage,
                    quantity,
                    weight_std_kg,
                    weight_actual_kg,
                    unit_cost,
                    total_cost,
                    input_remark
                )
                OUTPUT INSERTED.input_id
                VALUES (
                    @production_id,
                    @source_document_id,
                    @source_item_id,
                    @pipe_id,
                    @warehouse_id,
                    @location_id,
                    @pipe_stage,
                    @quantity,
                    @weight_std_kg,
                    @weight_actual_kg,
                    0,
                    0,
                    @input_remark
                )
            "

            Using cmdInput As New SqlCommand(sqlInput, activeConnection, transaction)
                cmdInput.Parameters.AddWithValue("@production_id", productionID)
                ' A source document ID of 0 or less is stored as NULL rather than 0.
                cmdInput.Parameters.AddWithValue("@source_document_id", If(inputInfo.SourceDocumentID > 0, CType(inputInfo.SourceDocumentID, Object), DBNull.Value))
                cmdInput.Parameters.AddWithValue("@source_item_id", inputInfo.SourceItemID)
                cmdInput.Parameters.AddWithValue("@pipe_id", inputInfo.PipeID)
                cmdInput.Parameters.AddWithValue("@warehouse_id", inputInfo.WarehouseID)
                cmdInput.Parameters.AddWithValue("@location_id", inputInfo.LocationID)
                cmdInput.Parameters.AddWithValue("@pipe_stage", inputInfo.PipeStage)
                ' Column 12 holds quantity, 6 the standard weight, 7 the actual weight and 11 the
                ' remark. This is the same layout LoadProductionCutInputs writes.
                cmdInput.Parameters.AddWithValue("@quantity", GetGridDecimal(row, 12))
                cmdInput.Parameters.AddWithValue("@weight_std_kg", GetGridDecimal(row, 6))
                cmdInput.Parameters.AddWithValue("@weight_actual_kg", GetGridDecimal(row, 7))
                cmdInput.Parameters.AddWithValue("@input_remark", GetGridText(row, 11))

                ' The OUTPUT INSERTED.input_id clause makes ExecuteScalar return the new key.
                Dim inputID As Integer = CInt(cmdInput.ExecuteScalar())
                inputInfo.InputID = inputID
                ' Storing the updated info back in Tag lets later readers of GetInputRowInfo on
                ' this row see the new input_id.
                row.Tag = inputInfo

                ' Column 1 holds the row's display number. Example: if the second row shows 2 and
                ' is inserted as input_id 841, then map(2) = 841. Blank or non-numeric numbers get
                ' no entry, and a repeated number keeps only the last ID.
                Dim oldID As Integer = 0
                Integer.TryParse(GetGridText(row, 1), oldID)
                If oldID > 0 Then
                    inputIDMap(oldID) = inputID
                End If
            End Using
        Next

        Return inputIDMap
    End Function

    ''' <summary>
    ''' Writes up to two records per output row: a good-product record using the good quantity and
    ''' the column 8 actual weight, then a defective record for column 11. Both receive inputIDMap
    ''' so they can be linked to their source input.
    ''' </summary>
    Private Sub InsertProductionOutputs(
        ByVal productionID As Integer,
        ByVal inputIDMap As Dictionary(Of Integer, Integer),
        ByVal activeConnection As SqlConnection,
        ByVal transaction As SqlTransaction
    )

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For

            InsertOutputRow(
            productionID,
            row,
            "สินค้าดี",
            GetOutputGoodQty(row),
            GetGridDecimal(row, 8),
            inputIDMap,
            activeConnection,
            transaction
        )

            ' This check avoids the call when nothing is defective. InsertOutputRow also skips any
            ' non-positive quantity, so a row with zero good pieces writes only its defective
            ' record, if it has one.
            If GetGridDecimal(row, 11) > 0 Then
                InsertOutputRow(
                productionID,
                row,
                "ท่อตำหนิ",
                GetGridDecimal(row, 11),
                0D,
                inputIDMap,
                activeConnection,
                transaction
            )
            End If
        Next
    End Sub

    Private Sub InsertOutputRow(
        ByVal productionID As Integer,
        ByVal row As DataGridViewRow,
        ByVal outputType As String,
        ByVal quantity As Decimal,
        ByVal weightActual As Decimal,
        ByVal inputIDMap As Dictionary(Of Integer, Integer),
        ByVal activeConnection As SqlConnection,
        ByVal transaction As SqlTransaction
    )
        ' Zero or negative quantities write nothing.
        If quantity <= 0 Then
            Return
        End If

        Dim outputInfo As OutputRowInfo = GetOutputRowInfo(row)
        Dim outputLocationID As Object = GetOutputLocationID(row)
        ' The warehouse is looked up from the resolved output location, with the row's stored
        ' warehouse given as the second argument.
        Dim outputWarehouseID As Object = GetWarehouseIDByLocation(outputLocationID, outputInfo.WarehouseID)
        Dim sourceInputID As Object = GetSourceInputIDForOutput(row, inputIDMap)

        Dim sqlOutput As String = "
            INSERT INTO tbl_pipe_production_output (
                production_id,
                source_input_id,
                source_document_id,
                source_item_id,
                pipe_id,
                warehouse_id,
                location_id,
                pipe_stage,
                output_type,
                quantity,
                weight_std_kg,
                weight_actual_kg,
                pipe_defective,
                unit_cost,
                total_cost,
                output_remark
            )
            VALUES (
                @production_id,
                @source_input_id,
                @source_document_id,
                @source_item_id,
                @pipe_id,
                @warehouse_id,
                @location_id,
                @pipe_stage,
                @output_type,
                @quantity,
                @weight_std_kg,
                @weight_actual_kg,
                @pipe_defective,
                0,
                0,
                @output_remark
            )
        "

        Using cmd As New SqlCommand(sqlOutput, activeConnection, transaction)
            cmd.Parameters.AddWithValue("@production_id", productionID)
            cmd.Parameters.AddWithValue("@source_input_id", sourceInputID)
            ' The source document is chosen in this order: the row's own document if positive,
            ' then the header CustomerOrderID when the source is a customer order, otherwise NULL.
            ' Example: a row with 0 under a customer-order source with CustomerOrderID 12 stores
            ' 12, while the same row under a stock source stores NULL.
            cmd.Parameters.AddWithValue("@source_document_id", If(outputInfo.SourceDocumentID > 0, CType(outputInfo.SourceDocumentID, Object), If(IsCustomerOrderSource() AndAlso CustomerOrderID > 0, CType(CustomerOrderID, Object), DBNull.Value)))
            cmd.Parameters.AddWithValue("@source_item_id", outputInfo.SourceItemID)
            cmd.Parameters.AddWithValue("@pipe_id", outputInfo.PipeID)
            cmd.Parameters.AddWithValue("@warehouse_id", outputWarehouseID)
            cmd.Parameters.AddWithValue("@location_id", outputLocationID)
            cmd.Parameters.AddWithValue("@pipe_stage", outputInfo.PipeStage)
            cmd.Parameters.AddWithValue("@output_type", outputType)
            cmd.Parameters.AddWithValue("@quantity", quantity)
            ' Only the good-product record carries the column 7 standard weight; the defective
            ' record stores 0.
            cmd.Parameters.AddWithValue("@weight_std_kg", If(outputType = "สินค้าดี", GetGridDecimal(row, 7), 0D))
            cmd.Parameters.AddWithValue("@weight_actual_kg", weightActual)
            ' The defective record stores its own quantity here, and the good record stores the
            ' row's column 11 count. Example: 10 good and 2 defective give a good record with
            ' pipe_defective 2 and a defective record with quantity 2 and pipe_defective 2.
            cmd.Parameters.AddWithValue("@pipe_defective", If(outputType = "ท่อตำหนิ", quantity, GetGridDecimal(row, 11)))
            cmd.Parameters.AddWithValue("@output_remark", GetGridText(row, 12))
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub SyncProductionCutStock(
        ByVal activeConnection As SqlConnection,
        ByVal transaction As SqlTransaction
    )
        ' The stock document is identified by the fixed type name plus the trimmed production
        ' number. The current status decides the completed flag passed along with the movements.
        Dim stockMovements As List(Of PipeStockMovement) = BuildProductionCutStockMovements(
        activeConnection,
        transaction
    )

        M_pipe_stock.SyncStockDocument(
        "PIPE_PRODUCTION_CUT",
        txt_production_number.Text.Trim(),
        DateTime_production_date.Value.Date,
        IsProductionCutCompletedStatus(),
        stockMovements,
        activeConnection,
        transaction
    )
    End Sub

    ''' <summary>
    ''' Produces one OUT movement per input row and one IN movement per output row, skipping rows
    ''' without a pipe or with non-positive quantity. Defective quantities produce no IN movement.
    ''' </summary>
    Private Function BuildProductionCutStockMovements(
        ByVal activeConnection As SqlConnection,
        ByVal transaction As SqlTransaction
    ) As List(Of PipeStockMovement)

        Dim movements As New List(Of PipeStockMovement)()

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For

            Dim inputInfo As InputRowInfo = GetInputRowInfo(row)
            ' Input rows read quantity from column 12 and weights from columns 6 and 7. Output
            ' rows further down use columns 7 and 8, since the two grids have different layouts.
            Dim qty As Decimal = GetGridDecimal(row, 12)

            If inputInfo.PipeID <= 0 OrElse qty <= 0 Then Continue For

            movements.Add(New PipeStockMovement() With {
            .MoveDate = DateTime_production_date.Value.Date,
            .PipeID = inputInfo.PipeID,
            .WarehouseID = NullIfBlankObject(inputInfo.WarehouseID),
            .LocationID = NullIfBlankObject(inputInfo.LocationID),
            .PipeStage = M_pipe_stock.GetPipeStage(inputInfo.PipeID, activeConnection, transaction),
            .MoveType = "OUT",
            .Quantity = qty,
            .WeightStd = GetGridDecimal(row, 6) * qty,
            .WeightActual = GetGridDecimal(row, 7),
            .Remark = GetGridText(row, 11),
            .CreatedBy = M_pipe_production_process.GetPipeCurrentAccountFullName()
        })
        Next

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For

            Dim outputInfo As OutputRowInfo = GetOutputRowInfo(row)
            ' Only the good quantity enters stock here.
            Dim qty As Decimal = GetOutputGoodQty(row)

            If outputInfo.PipeID <= 0 OrElse qty <= 0 Then Continue For

            Dim locationID As Object = GetOutputLocationID(row)
            movements.Add(New PipeStockMovement() With {
            .MoveDate = DateTime_production_date.Value.Date,
            .PipeID = outputInfo.PipeID,
            .WarehouseID = NullIfBlankObject(GetWarehouseIDByLocation(locationID, outputInfo.WarehouseID)),
            .LocationID = NullIfBlankObject(locationID),
            .PipeStage = M_pipe_stock.GetPipeStage(outputInfo.PipeID, activeConnection, transaction),
            .MoveType = "IN",
            .Quantity = qty,
            .WeightStd = GetGridDecimal(row, 7) * qty,
            .WeightActual = GetGridDecimal(row, 8),
            .Remark = GetGridText(row, 12),
            .CreatedBy = M_pipe_production_process.GetPipeCurrentAccountFullName()
        })
        Next

        Return movements
    End Function

    Private Function IsProductionCutCompletedStatus() As Boolean
        ' Completion depends on an exact match of the trimmed status text against the
        ' finished-cutting label.
        Return Combo_production_status.Text.Trim() = "ตัดเสร็จ"
    End Function

    ''' <summary>
    ''' Returns DBNull for Nothing, DBNull or whitespace-only text, and returns every other value
    ''' unchanged. For example, "  " becomes DBNull, while 0 stays 0 because "0" is not blank.
    ''' </summary>
    Private Function NullIfBlankObject(ByVal value As Object) As Object
        If value Is Nothing OrElse IsDBNull(value) Then
            Return DBNull.Value
        End If

        If value.ToString().Trim() = "" Then
            Return DBNull.Value
        End If

        Return value
    End Function

    Private Sub ApplyHeaderMachineMoldFromOutputRouting(ByVal showMessage As Boolean)
        ' Collects distinct positive pipe IDs from the output rows. With none, the machine and
        ' mold boxes are left as they are.
        Dim pipeIDs As New List(Of Integer)()

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For

            Dim outputInfo As OutputRowInfo = GetOutputRowInfo(row)
            If outputInfo.PipeID > 0 AndAlso Not pipeIDs.Contains(outputInfo.PipeID) Then
                pipeIDs.Add(outputInfo.PipeID)
            End If
        Next

        If pipeIDs.Count = 0 Then
            Return
        End If

        ' The IDs are Integers, so the joined list holds only digits and commas before it is
        ' placed in the IN clause.
        Dim pipeIDList As String = String.Join(",", pipeIDs.Select(Function(id) id.ToString()).ToArray())
        ' For each pipe, ranks its active routing steps by step_no (treating missing values as
        ' 9999), breaking ties by routing_id, and keeps only the first one. Only steps whose
        ' machine type and mold type equal ProductionWorkTypeCut are considered, with quotes
        ' doubled. DISTINCT then merges pipes that share the same machine and mold pair.
        M_cd.Sql = "
            WITH RoutingRank AS (
                SELECT
                    r.pipe_id,
                    r.machine_id,
                    r.mold_id,
                    ISNULL(mch.machine_name, N'') AS machine_name,
                    ISNULL(mld.mold_name, N'') AS mold_name,
                    ROW_NUMBER() OVER (
                        PARTITION BY r.pipe_id
                        ORDER BY ISNULL(r.step_no, 9999), r.routing_id
                    ) AS rn
                FROM tbl_pipe_product_routing r
                LEFT JOIN tbl_pipe_machine mch ON r.machine_id = mch.machine_id
                LEFT JOIN tbl_pipe_mold mld ON r.mold_id = mld.mold_id
                WHERE r.pipe_id IN (" & pipeIDList & ")
                  AND ISNULL(r.is_active, 1) = 1
                  AND ISNULL(mch.machine_type, N'') = N'" & ProductionWorkTypeCut.Replace("'", "''") & "'
                  AND ISNULL(mld.mold_type, N'') = N'" & ProductionWorkTypeCut.Replace("'", "''") & "'
            )
            SELECT DISTINCT machine_id, mold_id, machine_name, mold_name
            FROM RoutingRank
            WHERE rn = 1
              AND machine_id IS NOT NULL
              AND mold_id IS NOT NULL
        "
        Dim dt_routing_machine_mold As DataTable = M_cd.cmd_excuteTeDataTable()

        ' With exactly one pair, both boxes are filled. With several pairs, both are cleared and
        ' the user may be warned. With no rows, the boxes keep their current text. Example: three
        ' pipes that all route to one machine and mold yield one row and fill the boxes.
        If dt_routing_machine_mold.Rows.Count = 1 Then
            Combo_machine_id.Text = dt_routing_machine_mold.Rows(0)("machine_name").ToString()
            Combo_mold_id.Text = dt_routing_machine_mold.Rows(0)("mold_name").ToString()
        ElseIf dt_routing_machine_mold.Rows.Count > 1 Then
            Combo_machine_id.Text = ""
            Combo_mold_id.Text = ""

            If showMessage Then
                M_cd.msg_confirm(
                "รายการสินค้าปลายทางมีเครื่องจักร/แม่พิมพ์จาก Routing ไม่ตรงกัน" & vbCrLf &
                "กรุณาเลือกเครื่องจักรและแม่พิมพ์ที่ใช้จริงก่อนบันทึก",
                "แจ้งเตือน"
            )
            End If
        End If
    End Sub

    '========================================================
    'โหลดข้อมูลเดิมเพื่อแก้ไข
    'อ่าน Source ID/Warehouse ID/Location ID และ input_id/output_id เดิม
    '========================================================
    Friend Sub LoadProductionCut(ByVal productionID As Integer)
        ' The stock customer display code falls back to source_ref, and the display name falls
        ' back to stock_customer_name, when no stock customer row matches.
        M_cd.Sql = "
            SELECT
                hdr.*,
                ISNULL(cus.customer_name, N'') AS customer_name,
                ISNULL(stock_cus.customer_code, ISNULL(hdr.source_ref, N'')) AS stock_customer_display_code,
                ISNULL(stock_cus.customer_name, ISNULL(hdr.stock_customer_name, N'')) AS stock_customer_display_name
            FROM tbl_pipe_production_header hdr
            LEFT JOIN tbl_pipe_customer_order_header ord ON hdr.customer_order_id = ord.customer_order_id
            LEFT JOIN tbl_pipe_customer cus ON ord.customer_id = cus.customer_id
            LEFT JOIN tbl_pipe_customer stock_cus ON hdr.stock_customer_id = stock_cus.customer_id
            WHERE hdr.production_id = '" & productionID.ToString() & "'
        "
        Dim dt_production_cut As DataTable = M_cd.cmd_excuteTeDataTable()

        ' When the header is not found, the form state is left untouched after the message.
        If dt_production_cut.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลใบตัดท่อเหล็กที่ต้องการแก้ไข !", "แจ้งเตือน")
            Return
        End If

        Dim row_production As DataRow = dt_production_cut.Rows(0)

        ' Edit mode and EditID are set here, before the grids are filled.
        FormMode = "Edit"
        EditID = productionID
        SelectedSourceDocumentID = If(IsDBNull(row_production("source_document_id")), 0, CInt(row_production("source_document_id")))
        ' Optional header columns are read only when present in the result; an absent or NULL
        ' value yields 0 or DBNull.
        CustomerOrderID = If(dt_production_cut.Columns.Contains("customer_order_id") AndAlso Not IsDBNull(row_production("customer_order_id")), CInt(row_production("customer_order_id")), 0)
        StockCustomerID = If(dt_production_cut.Columns.Contains("stock_customer_id") AndAlso Not IsDBNull(row_production("stock_customer_id")), CInt(row_production("stock_customer_id")), 0)
        CustomerRequiredDate = If(dt_production_cut.Columns.Contains("required_date") AndAlso Not IsDBNull(row_production("required_date")), row_production("required_date"), DBNull.Value)

        txt_production_number.Text = row_production("production_number").ToString()
        DateTime_production_date.Value = If(IsDBNull(row_production("production_date")), Today, CDate(row_production("production_date")))
        Combo_process_type.Text = row_production("process_type").ToString()
        ' Order source priority: the stored text if it is not blank, then customer order when a
        ' customer order ID exists, otherwise stock.
        If dt_production_cut.Columns.Contains("order_source") AndAlso row_production("order_source").ToString().Trim() <> "" Then
            combo_order_source.Text = row_production("order_source").ToString()
        ElseIf CustomerOrderID > 0 Then
            combo_order_source.Text = OrderSourceCustomerOrder
        Else
            combo_order_source.Text = OrderSourceStock
        End If

        ' Under a stock source, the order number and name boxes show the stock customer's display
        ' code and name. Under a customer-order source they show the order number (falling back to
        ' source_ref) and the customer name.
        If Not IsCustomerOrderSource() Then
            txt_customer_order_number.Text = If(dt_production_cut.Columns.Contains("stock_customer_display_code"), row_production("stock_customer_display_code").ToString(), "")
        ElseIf dt_production_cut.Columns.Contains("customer_order_number") AndAlso row_production("customer_order_number").ToString().Trim() <> "" Then
            txt_customer_order_number.Text = row_production("customer_order_number").ToString()
        Else
            txt_customer_order_number.Text = row_production("source_ref").ToString()
        End If
        If Not IsCustomerOrderSource() Then
            txt_customer_name.Text = If(dt_production_cut.Columns.Contains("stock_customer_display_name"), row_production("stock_customer_display_name").ToString(), "")
        Else
            txt_customer_name.Text = If(dt_production_cut.Columns.Contains("customer_name"), row_production("customer_name").ToString(), "")
        End If
        Combo_machine_id.Text = GetMachineName(row_production("machine_id"))
        Combo_mold_id.Text = GetMoldName(row_production("mold_id"))
        txt_operator_name.Text = row_production("operator_name").ToString()
        Combo_production_status.Text = row_production("production_status").ToString()
        ApplyProductionStatusColor()

        ' If both times are NULL, the default range is applied. Otherwise a missing start becomes
        ' Now, and a missing end becomes start plus one hour, so a start of 08:00 with no end
        ' shows 09:00.
        If IsDBNull(row_production("start_time")) AndAlso IsDBNull(row_production("end_time")) Then
            ApplyDefaultProductionTimeRange()
        Else
            DateTime_start_time.Value = If(IsDBNull(row_production("start_time")), Now, CDate(row_production("start_time")))
            DateTime_end_time.Value = If(IsDBNull(row_production("end_time")), DateTime_start_time.Value.AddHours(1), CDate(row_production("end_time")))
        End If

        txt_remark.Text = row_production("production_remark").ToString()

        ' Inputs load first, so the output grid's source input choices can be refreshed from them
        ' before the outputs are loaded. Row levels are then computed before and after the
        ' transform rows are relinked, and totals last.
        LoadProductionCutInputs(productionID)
        RefreshOutputSourceInputItems()
        LoadProductionCutOutputs(productionID)
        Rows_level()
        RelinkTransformRowsFromCurrentProcessGroup()
        Rows_level()
        CalculateTotal()

        btn_confirm.Text = "แก้ไขข้อมูล"
        btn_confirm.ForeColor = Color.Red
    End Sub

    ''' <summary>
    ''' Clears the input grid and adds one row per stored input in input_id order. Each row's Tag
    ''' holds its database IDs, and column 1 is renumbered 1 to n, which is the number
    ''' InsertProductionInputs later uses as the map key.
    ''' </summary>
    Private Sub LoadProductionCutInputs(ByVal productionID As Integer)
        M_cd.Sql = "
            SELECT
                inp.*,
                ISNULL(prd.pipe_code, N'') AS pipe_code,
                ISNULL(prd.pipe_name, N'') AS pipe_name,
                CASE
                    WHEN ISNULL(wh.warehouse_name, N'') = N'' THEN ISNULL(lct.location_name, N'')
                    ELSE wh.warehouse_name + N' / ' + ISNULL(lct.location_name, N'')
                END AS location_display
            FROM tbl_pipe_production_input inp
            LEFT JOIN tbl_pipe_product prd ON inp.pipe_id = prd.pipe_id
            LEFT JOIN tbl_pipe_location lct ON inp.location_id = lct.location_id
            LEFT JOIN tbl_pipe_warehouse wh ON inp.warehouse_id = wh.warehouse_id
            WHERE inp.production_id = '" & productionID.ToString() & "'
            ORDER BY inp.input_id
        "
        Dim dt_input As DataTable = M_cd.cmd_excuteTeDataTable()
        DataGridView1_pipe_production_input.Rows.Clear()

        For index As Integer = 0 To dt_input.Rows.Count - 1
            Dim rowIndex As Integer = DataGridView1_pipe_production_input.Rows.Add()
            With DataGridView1_pipe_production_input.Rows(rowIndex)
                .Height = 28
                Dim inputInfo As New InputRowInfo()
                ' Missing IDs stay as DBNull in the row info rather than being turned into 0.
                inputInfo.InputID = If(IsDBNull(dt_input.Rows(index)("input_id")), DBNull.Value, dt_input.Rows(index)("input_id"))
                inputInfo.PipeID = CInt(dt_input.Rows(index)("pipe_id"))
                inputInfo.SourceDocumentID = If(IsDBNull(dt_input.Rows(index)("source_document_id")), 0, CInt(dt_input.Rows(index)("source_document_id")))
                inputInfo.SourceItemID = If(IsDBNull(dt_input.Rows(index)("source_item_id")), DBNull.Value, dt_input.Rows(index)("source_item_id"))
                inputInfo.WarehouseID = If(IsDBNull(dt_input.Rows(index)("warehouse_id")), DBNull.Value, dt_input.Rows(index)("warehouse_id"))
                inputInfo.LocationID = If(IsDBNull(dt_input.Rows(index)("location_id")), DBNull.Value, dt_input.Rows(index)("location_id"))
                inputInfo.PipeStage = dt_input.Rows(index)("pipe_stage").ToString()
                .Tag = inputInfo

                ' Columns 8 to 10 are reset to "0", and weights and quantity are written as
                ' formatted text.
                .Cells(0).Value = "..."
                .Cells(1).Value = rowIndex + 1
                ' Column 2 holds the integer location ID and is set only when one is stored.
                If Not IsDBNull(dt_input.Rows(index)("location_id")) Then .Cells(2).Value = CInt(dt_input.Rows(index)("location_id"))
                .Cells(3).Value = dt_input.Rows(index)("pipe_code").ToString()
                .Cells(4).Value = dt_input.Rows(index)("pipe_name").ToString()
                .Cells(5).Value = dt_input.Rows(index)("pipe_stage").ToString()
                .Cells(6).Value = SafeToDecimal(dt_input.Rows(index)("weight_std_kg")).ToString("#,##0.00")
                .Cells(7).Value = SafeToDecimal(dt_input.Rows(index)("weight_actual_kg")).ToString("#,##0.00")
                .Cells(8).Value = "0"
                .Cells(9).Value = "0"
                .Cells(10).Value = "0"
                .Cells(11).Value = dt_input.Rows(index)("input_remark").ToString()
                .Cells(12).Value = SafeToDecimal(dt_input.Rows(index)("quantity")).ToString("#,##0")
            End With

            ' Each row's location choices are loaded after its Tag and cells are set.
            LoadInputStockLocationItems(DataGridView1_pipe_production_input.Rows(rowIndex))
        Next

        ' When nothing was loaded, a picker row is added so the grid still offers an entry row.
        If CountInputRows() = 0 Then
            AddInputPickerRow()
        End If
    End Sub

End Class
