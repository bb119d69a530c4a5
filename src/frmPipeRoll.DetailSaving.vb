' Writes the detail records of a pipe roll production into SQL Server and turns the same grids
' into stock movements. AddHeaderParameters binds header fields from the form controls.
' DeleteProductionDetails and the insert routines all run on the caller's connection and
' transaction. InsertProductionInputs returns a map from grid row numbers to new input ids, and
' InsertProductionOutputs needs that map, so inputs must be written before outputs.
' SyncProductionRollStock builds OUT movements from input rows and IN movements from good output
' quantities. A separate routine fills the machine and mold combos from routing data, falling back
' to transform data.
Imports Telerik.Reporting.Processing
Imports DevExpress.XtraEditors
Imports System
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.Data.Helpers
Imports DevExpress.XtraEditors.ButtonsLoadingView.ButtonsLoadingViewInfo
Imports DevExpress.XtraEditors.Filtering.Templates
Imports System.Data.SqlClient

Partial Public Class frmPipeRoll
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub AddHeaderParameters(command As SqlClient.SqlCommand)
        command.Parameters.AddWithValue("@production_number", txt_production_number.Text.Trim())
        command.Parameters.AddWithValue("@production_date", DateTime_production_date.Value.Date)
        command.Parameters.AddWithValue("@process_type", Combo_process_type.Text.Trim())
        ' Same expression as @customer_order_id, so both columns always get the same value.
        command.Parameters.AddWithValue("@source_document_id", If(IsCustomerOrderSource() AndAlso CustomerOrderID > 0, CustomerOrderID, DBNull.Value))
        command.Parameters.AddWithValue("@source_ref", txt_customer_order_number.Text.Trim())
        command.Parameters.AddWithValue("@order_source", combo_order_source.Text.Trim())
        command.Parameters.AddWithValue("@customer_order_id", If(IsCustomerOrderSource() AndAlso CustomerOrderID > 0, CustomerOrderID, DBNull.Value))
        ' Inactive name fields get an empty string rather than DBNull, unlike the id fields.
        command.Parameters.AddWithValue("@customer_order_number", If(IsCustomerOrderSource(), txt_customer_order_number.Text.Trim(), ""))
        command.Parameters.AddWithValue("@stock_customer_id", If(Not IsCustomerOrderSource() AndAlso StockCustomerID > 0, StockCustomerID, DBNull.Value))
        command.Parameters.AddWithValue("@stock_customer_name", If(Not IsCustomerOrderSource(), txt_customer_name.Text.Trim(), ""))
        command.Parameters.AddWithValue("@required_date", CustomerRequiredDate)
        command.Parameters.AddWithValue("@machine_id", CachedMachineID)
        command.Parameters.AddWithValue("@mold_id", CachedMoldID)
        command.Parameters.AddWithValue("@operator_name", txt_operator_name.Text.Trim())
        command.Parameters.AddWithValue("@production_status", Combo_production_status.Text.Trim())
        ' Both times pass the picker value through CombineProductionDateAndTime, so they depend on
        ' the production date picker as well as the time pickers.
        command.Parameters.AddWithValue("@start_time", CombineProductionDateAndTime(DateTime_start_time.Value))
        command.Parameters.AddWithValue("@end_time", CombineProductionDateAndTime(DateTime_end_time.Value))
        command.Parameters.AddWithValue("@production_remark", txt_remark.Text.Trim())
        command.Parameters.AddWithValue("@created_by", M_pipe_production_process.GetPipeCurrentAccountFullName())
    End Sub

    ''' <summary>
    ''' Clears all four detail tables for one production id inside the caller's transaction. If that
    ''' transaction is rolled back, the deleted rows come back along with the failed inserts.
    ''' </summary>
    Private Sub DeleteProductionDetails(productionID As Integer, activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        Using deleteStepCommand As New SqlClient.SqlCommand("DELETE FROM tbl_pipe_production_roll_step WHERE production_id = @production_id", activeConnection, transaction)
            deleteStepCommand.Parameters.AddWithValue("@production_id", productionID)
            deleteStepCommand.ExecuteNonQuery()
        End Using

        Using deleteSpecCommand As New SqlClient.SqlCommand("DELETE FROM tbl_pipe_production_roll_spec WHERE production_id = @production_id", activeConnection, transaction)
            deleteSpecCommand.Parameters.AddWithValue("@production_id", productionID)
            deleteSpecCommand.ExecuteNonQuery()
        End Using

        ' Output rows hold source_input_id values that point at input rows, so outputs are removed
        ' before the inputs.
        Using deleteOutputCommand As New SqlClient.SqlCommand("DELETE FROM tbl_pipe_production_output WHERE production_id = @production_id", activeConnection, transaction)
            deleteOutputCommand.Parameters.AddWithValue("@production_id", productionID)
            deleteOutputCommand.ExecuteNonQuery()
        End Using

        Using deleteInputCommand As New SqlClient.SqlCommand("DELETE FROM tbl_pipe_production_input WHERE production_id = @production_id", activeConnection, transaction)
            deleteInputCommand.Parameters.AddWithValue("@production_id", productionID)
            deleteInputCommand.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Spec rows are written before step rows. Both grids keep their detail text in column index 3.
    ''' </summary>
    Private Sub InsertRollDetailRows(productionID As Integer, activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        InsertRollDetailGridRows(productionID, DataGridView3_roll_spec, "tbl_pipe_production_roll_spec", "spec_detail", activeConnection, transaction)
        InsertRollDetailGridRows(productionID, DataGridView4_roll_step, "tbl_pipe_production_roll_step", "step_detail", activeConnection, transaction)
    End Sub

    ''' <summary>
    ''' The table and column names are concatenated into the SQL, so only the fixed literals passed
    ''' by InsertRollDetailRows reach this text. row_no counts saved rows only, so grid texts "A",
    ''' "", "B" are stored as rows 1 and 2 with no gap.
    ''' </summary>
    Private Sub InsertRollDetailGridRows(productionID As Integer, grid As DataGridView, tableName As String, detailColumnName As String, activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        Dim rowNo As Integer = 1

        For Each row As DataGridViewRow In grid.Rows
            ' Skips the grid's placeholder row for new entries.
            If row.IsNewRow Then Continue For

            Dim detailText As String = GetGridText(row, 3)
            ' Rows whose text is blank or whitespace are skipped and do not advance rowNo.
            If detailText.Trim() = "" Then Continue For

            Dim sql As String = "
                INSERT INTO " & tableName & " (
                    production_id,
                    row_no,
                    " & detailColumnName & ",
                    created_at
                )
                VALUES (
                    @production_id,
                    @row_no,
                    @detail_text,
                    GETDATE()
                )
            "

            Using command As New SqlClient.SqlCommand(sql, activeConnection, transaction)
                command.Parameters.AddWithValue("@production_id", productionID)
                command.Parameters.AddWithValue("@row_no", rowNo)
                command.Parameters.AddWithValue("@detail_text", detailText.Trim())
                command.ExecuteNonQuery()
            End Using

            rowNo += 1
        Next
    End Sub

    ''' <summary>
    ''' Inserts one input record per row accepted by IsInputRow. Quantity comes from column 12,
    ''' standard weight from 6, actual weight from 7 and the remark from 11; unit_cost and
    ''' total_cost are fixed at 0. Returns the row-number-to-input_id map that
    ''' InsertProductionOutputs uses to link outputs back to their inputs.
    ''' </summary>
    Private Function InsertProductionInputs(productionID As Integer, activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction) As Dictionary(Of Integer, Integer)
        Dim inputIDMap As New Dictionary(Of Integer, Integer)

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For

            Dim inputInfo = GetInputRowInfo(row)
            Dim sql As String = "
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

            Using inputCommand As New SqlClient.SqlCommand(sql, activeConnection, transaction)
                inputCommand.Parameters.AddWithValue("@production_id", productionID)
                inputCommand.Parameters.AddWithValue("@source_document_id", If(IsCustomerOrderSource() AndAlso CustomerOrderID > 0, CustomerOrderID, DBNull.Value))
                inputCommand.Parameters.AddWithValue("@source_item_id", inputInfo.SourceItemID)
                inputCommand.Parameters.AddWithValue("@pipe_id", inputInfo.PipeID)
                inputCommand.Parameters.AddWithValue("@warehouse_id", inputInfo.WarehouseID)
                inputCommand.Parameters.AddWithValue("@location_id", inputInfo.LocationID)
                inputCommand.Parameters.AddWithValue("@pipe_stage", inputInfo.PipeStage)
                inputCommand.Parameters.AddWithValue("@quantity", GetGridDecimal(row, 12))
                inputCommand.Parameters.AddWithValue("@weight_std_kg", GetGridDecimal(row, 6))
                inputCommand.Parameters.AddWithValue("@weight_actual_kg", GetGridDecimal(row, 7))
                inputCommand.Parameters.AddWithValue("@input_remark", GetGridText(row, 11))

                ' ExecuteScalar reads the single value emitted by OUTPUT INSERTED.input_id, which
                ' is the database id of this row.
                Dim newInputID As Integer = CInt(inputCommand.ExecuteScalar())
                inputInfo.InputID = newInputID
                ' The row's Tag now holds the info object carrying the new database input id.
                row.Tag = inputInfo

                ' Column 1 holds the row number used as the map key. Non-numeric or non-positive
                ' values leave the row out of the map. If two rows share a number, the later row's
                ' id overwrites the earlier one.
                Dim sourceRowNo As Integer = 0
                Integer.TryParse(GetGridText(row, 1), sourceRowNo)
                If sourceRowNo > 0 Then
                    inputIDMap(sourceRowNo) = newInputID
                End If
            End Using
        Next

        Return inputIDMap
    End Function

    ''' <summary>
    ''' Each output grid row can yield up to two records. A good-goods record uses GetOutputGoodQty
    ''' and the actual weight from column 8. A defective record uses the quantity in column 11 with
    ''' actual weight 0.
    ''' </summary>
    Private Sub InsertProductionOutputs(productionID As Integer, inputIDMap As Dictionary(Of Integer, Integer), activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For

            InsertOutputRow(productionID, row, "สินค้าดี", GetOutputGoodQty(row), GetGridDecimal(row, 8), inputIDMap, activeConnection, transaction)

            ' The defective record is written only when column 11 is positive. InsertOutputRow
            ' also exits on a zero good quantity, so a row with only defects writes just one
            ' record.
            If GetGridDecimal(row, 11) > 0 Then
                InsertOutputRow(productionID, row, "ท่อตำหนิ", GetGridDecimal(row, 11), 0, inputIDMap, activeConnection, transaction)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes nothing when quantity is zero or negative. The location comes from
    ''' GetOutputLocationID, the warehouse is resolved from that location with the row info's
    ''' warehouse passed as the fallback argument, and source_input_id comes from the map built by
    ''' InsertProductionInputs.
    ''' </summary>
    Private Sub InsertOutputRow(productionID As Integer, row As DataGridViewRow, outputType As String, quantity As Decimal, weightActual As Decimal, inputIDMap As Dictionary(Of Integer, Integer), activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        If quantity <= 0 Then Exit Sub

        Dim outputInfo = GetOutputRowInfo(row)
        Dim locationID = GetOutputLocationID(row)
        Dim warehouseID = GetWarehouseIDByLocation(locationID, outputInfo.WarehouseID)
        Dim sourceInputID = GetSourceInputIDForOutput(row, inputIDMap)
        Dim sql As String = "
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

        Using command As New SqlClient.SqlCommand(sql, activeConnection, transaction)
            command.Parameters.AddWithValue("@production_id", productionID)
            command.Parameters.AddWithValue("@source_input_id", sourceInputID)
            command.Parameters.AddWithValue("@source_document_id", If(IsCustomerOrderSource() AndAlso CustomerOrderID > 0, CustomerOrderID, DBNull.Value))
            command.Parameters.AddWithValue("@source_item_id", outputInfo.SourceItemID)
            command.Parameters.AddWithValue("@pipe_id", outputInfo.PipeID)
            command.Parameters.AddWithValue("@warehouse_id", warehouseID)
            command.Parameters.AddWithValue("@location_id", locationID)
            command.Parameters.AddWithValue("@pipe_stage", outputInfo.PipeStage)
            command.Parameters.AddWithValue("@output_type", outputType)
            command.Parameters.AddWithValue("@quantity", quantity)
            ' Only the good record stores the standard weight, taken from column 7; defective
            ' records store 0.
            command.Parameters.AddWithValue("@weight_std_kg", If(outputType = "สินค้าดี", GetGridDecimal(row, 7), 0D))
            command.Parameters.AddWithValue("@weight_actual_kg", weightActual)
            ' On a good record this column repeats the row's defect count; on a defective record
            ' it equals its own quantity. With 10 good and 2 defective, both records store
            ' pipe_defective = 2, and the defective record also has quantity 2.
            command.Parameters.AddWithValue("@pipe_defective", If(outputType = "ท่อตำหนิ", quantity, GetGridDecimal(row, 11)))
            command.Parameters.AddWithValue("@output_remark", GetGridText(row, 12))
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Hands the whole movement list to SyncStockDocument under the "PIPE_PRODUCTION_ROLL" key,
    ''' with the production number and date. The completed-status flag is passed along, and
    ''' everything runs in the same transaction as the detail writes.
    ''' </summary>
    Private Sub SyncProductionRollStock(activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        Dim movements = BuildProductionRollStockMovements(activeConnection, transaction)
        M_pipe_stock.SyncStockDocument(
            "PIPE_PRODUCTION_ROLL",
            txt_production_number.Text.Trim(),
            DateTime_production_date.Value.Date,
            IsProductionRollCompletedStatus(),
            movements,
            activeConnection,
            transaction
        )
    End Sub

    ''' <summary>
    ''' Builds OUT movements from input rows and IN movements from output rows. Only the good
    ''' quantity moves stock, so defective quantities produce no movement. Rows with no pipe id or a
    ''' non-positive quantity are skipped. WeightStd is the per-unit grid weight times the quantity,
    ''' so 2.5 × 4 gives 10, while WeightActual is the grid value as entered.
    ''' </summary>
    Private Function BuildProductionRollStockMovements(activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction) As List(Of PipeStockMovement)
        Dim movements As New List(Of PipeStockMovement)

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For

            Dim inputInfo = GetInputRowInfo(row)
            Dim qty As Decimal = GetGridDecimal(row, 12)
            If inputInfo.PipeID <= 0 OrElse qty <= 0 Then Continue For

            movements.Add(New PipeStockMovement With {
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

            Dim outputInfo = GetOutputRowInfo(row)
            Dim qty As Decimal = GetOutputGoodQty(row)
            If outputInfo.PipeID <= 0 OrElse qty <= 0 Then Continue For

            ' The warehouse is resolved from the location the same way as in InsertOutputRow, so
            ' the ledger and the output table agree.
            Dim locationID = GetOutputLocationID(row)
            movements.Add(New PipeStockMovement With {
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

    ''' <summary>
    ''' True only when the trimmed status text exactly matches this literal.
    ''' </summary>
    Private Function IsProductionRollCompletedStatus() As Boolean
        Return Combo_production_status.Text.Trim() = "รีดเสร็จ"
    End Function

    ''' <summary>
    ''' Turns Nothing, DBNull or a whitespace-only value into DBNull and returns anything else
    ''' unchanged. For example, "" becomes DBNull, while 0 stays 0 because its text is not blank.
    ''' </summary>
    Private Function NullIfBlankObject(value As Object) As Object
        If value Is Nothing OrElse IsDBNull(value) Then Return DBNull.Value
        If value.ToString().Trim() = "" Then Return DBNull.Value
        Return value
    End Function

    ''' <summary>
    ''' Collects the distinct positive pipe ids of the output rows and stops without querying if
    ''' there are none. The query keeps, for each pipe, its first active routing step; a null
    ''' step_no sorts as 9999 and ties are broken by routing_id. That step's machine and mold must
    ''' both have the type ProductionWorkTypeRoll, and the result is the distinct machine/mold
    ''' pairs.
    ''' </summary>
    Private Sub ApplyHeaderMachineMoldFromOutputRouting(showMessage As Boolean)
        Dim outputPipeIDs As New List(Of Integer)

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For

            Dim outputInfo = GetOutputRowInfo(row)
            If outputInfo.PipeID > 0 AndAlso Not outputPipeIDs.Contains(outputInfo.PipeID) Then
                outputPipeIDs.Add(outputInfo.PipeID)
            End If
        Next

        If outputPipeIDs.Count = 0 Then Exit Sub

        ' The ids are Integers, so the joined list holds only digits and commas before it is
        ' placed inside IN ( ).
        Dim outputPipeIDList As String = String.Join(",", outputPipeIDs.Select(Function(id) id.ToString()).ToArray())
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
                WHERE r.pipe_id IN (" & outputPipeIDList & ")
                  AND ISNULL(r.is_active, 1) = 1
                  AND ISNULL(mch.machine_type, N'') = N'" & ProductionWorkTypeRoll.Replace("'", "''") & "'
                  AND ISNULL(mld.mold_type, N'') = N'" & ProductionWorkTypeRoll.Replace("'", "''") & "'
            )
            SELECT DISTINCT machine_id, mold_id, machine_name, mold_name
            FROM RoutingRank
            WHERE rn = 1
              AND machine_id IS NOT NULL
              AND mold_id IS NOT NULL
        "
        ' Falls back to transform data only when routing yields no pair at all. If both queries
        ' return nothing, the combos are left as they were.
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then
            dt = GetHeaderMachineMoldFromTransform(outputPipeIDList)
        End If

        ' Output pipes 5 and 7 whose first steps share machine and mold give one row, which fills
        ' the combos. If pipe 7 uses a different mold, two rows come back and both combos are
        ' cleared so the user must choose.
        If dt.Rows.Count = 1 Then
            Combo_machine_id.Text = dt.Rows(0)("machine_name").ToString()
            Combo_mold_id.Text = dt.Rows(0)("mold_name").ToString()
        ElseIf dt.Rows.Count > 1 Then
            Combo_machine_id.Text = ""
            Combo_mold_id.Text = ""
            ' The warning is shown only when showMessage is true; silent callers just get the
            ' cleared combos.
            If showMessage Then
                M_cd.msg_confirm("รายการสินค้าปลายทางมีเครื่องจักร/แม่พิมพ์จาก Routing ไม่ตรงกัน" & vbCrLf &
                                 "กรุณาเลือกเครื่องจักรและแม่พิมพ์ที่ใช้จริงก่อนบันทึก", "แจ้งเตือน")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns distinct machine/mold pairs from active ROLL transforms whose output pipe is in the
    ''' list, applying the same machine and mold type filter. There is no step ranking here, so one
    ''' pipe with several matching transforms can add several pairs and trigger the mismatch branch.
    ''' </summary>
    Private Function GetHeaderMachineMoldFromTransform(outputPipeIDList As String) As DataTable
        M_cd.Sql = "
            SELECT DISTINCT
                tr.machine_id,
                tr.mold_id,
                ISNULL(mch.machine_name, N'') AS machine_name,
                ISNULL(mld.mold_name, N'') AS mold_name
            FROM tbl_pipe_product_transform tr
            LEFT JOIN tbl_pipe_machine mch ON tr.machine_id = mch.machine_id
            LEFT JOIN tbl_pipe_mold mld ON tr.mold_id = mld.mold_id
            WHERE tr.output_pipe_id IN (" & outputPipeIDList & ")
              AND tr.process_group_code = N'" & "ROLL".Replace("'", "''") & "'
              AND ISNULL(tr.is_active, 1) = 1
              AND ISNULL(mch.machine_type, N'') = N'" & ProductionWorkTypeRoll.Replace("'", "''") & "'
              AND ISNULL(mld.mold_type, N'') = N'" & ProductionWorkTypeRoll.Replace("'", "''") & "'
              AND tr.machine_id IS NOT NULL
              AND tr.mold_id IS NOT NULL
        "
        Return M_cd.cmd_excuteTeDataTable()
    End Function

End Class
