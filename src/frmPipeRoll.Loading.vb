' Loads a saved pipe roll production record into the edit form and keeps its grids consistent
' while the user edits them. LoadProductionRoll reads the header row and fills the header
' controls. It then fills the input grid, the output grid and the spec and step grids, relinks
' rows and recalculates totals. Inputs must load before outputs, because each output row looks up
' its source input's row number and product code in the input grid. Each grid row keeps its
' database IDs and weight bases in a Tag object, and the edit handlers update that Tag alongside
' the visible cells.
Partial Public Class frmPipeRoll
    Inherits DevExpress.XtraEditors.XtraForm

    Friend Sub LoadProductionRoll(productionID As Integer)
        ' The customer is reached through the order for customer-order documents and through
        ' stock_customer_id for stock documents. The stock code and name fall back to source_ref
        ' and stock_customer_name, so stock documents still get display text.
        M_cd.Sql =
        "
            SELECT
                hdr.*,
                ISNULL(cus.customer_name, N'') AS customer_name,
                ISNULL(stock_cus.customer_code, ISNULL(hdr.source_ref, N'')) AS stock_customer_display_code,
                ISNULL(stock_cus.customer_name, ISNULL(hdr.stock_customer_name, N'')) AS stock_customer_display_name
            FROM tbl_pipe_production_header hdr
            LEFT JOIN tbl_pipe_customer_order_header ord ON hdr.customer_order_id = ord.customer_order_id
            LEFT JOIN tbl_pipe_customer cus ON ord.customer_id = cus.customer_id
            LEFT JOIN tbl_pipe_customer stock_cus ON hdr.stock_customer_id = stock_cus.customer_id
            WHERE hdr.production_id = '" & productionID.ToString & "'
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        ' When no header matches, only a message is shown: FormMode, EditID and every control keep
        ' their previous values.
        If dt.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบข้อมูลใบรีดลดขนาดที่ต้องการแก้ไข !", "แจ้งเตือน")
            Return
        End If

        Dim row As DataRow = dt.Rows(0)
        FormMode = "Edit"
        EditID = productionID
        ' Missing or null IDs become 0, which the later checks treat as none. The Columns.Contains
        ' guards let the optional columns be absent from hdr.*. CustomerRequiredDate keeps DBNull
        ' instead of a default date.
        SelectedSourceDocumentID = If(IsDBNull(row("source_document_id")), 0, CInt(row("source_document_id")))
        CustomerOrderID = If(dt.Columns.Contains("customer_order_id") AndAlso Not IsDBNull(row("customer_order_id")), CInt(row("customer_order_id")), 0)
        StockCustomerID = If(dt.Columns.Contains("stock_customer_id") AndAlso Not IsDBNull(row("stock_customer_id")), CInt(row("stock_customer_id")), 0)
        CustomerRequiredDate = If(dt.Columns.Contains("required_date") AndAlso Not IsDBNull(row("required_date")), row("required_date"), DBNull.Value)

        txt_production_number.Text = row("production_number").ToString
        DateTime_production_date.Value = If(IsDBNull(row("production_date")), Today, CDate(row("production_date")))
        Combo_process_type.Text = row("process_type").ToString
        ' The order source is chosen in this order: the stored order_source text if it is
        ' non-blank, then the customer-order source when CustomerOrderID > 0, otherwise stock.
        ' Example: a blank order_source with customer_order_id 15 gives OrderSourceCustomerOrder.
        If dt.Columns.Contains("order_source") AndAlso row("order_source").ToString.Trim <> "" Then
            combo_order_source.Text = row("order_source").ToString
        ElseIf CustomerOrderID > 0 Then
            combo_order_source.Text = OrderSourceCustomerOrder
        Else
            combo_order_source.Text = OrderSourceStock
        End If
        ' IsCustomerOrderSource is evaluated after combo_order_source has been set above, so this
        ' branch and the next one depend on that assignment running first. For stock documents,
        ' the order-number box shows the stock customer code.
        If Not IsCustomerOrderSource() Then
            txt_customer_order_number.Text = If(dt.Columns.Contains("stock_customer_display_code"), row("stock_customer_display_code").ToString, "")
        Else
            ' A non-blank customer_order_number wins; otherwise source_ref is shown.
            txt_customer_order_number.Text = If(dt.Columns.Contains("customer_order_number") AndAlso row("customer_order_number").ToString.Trim <> "", row("customer_order_number").ToString, row("source_ref").ToString)
        End If
        If Not IsCustomerOrderSource() Then
            txt_customer_name.Text = If(dt.Columns.Contains("stock_customer_display_name"), row("stock_customer_display_name").ToString, "")
            lbl_customer_name.Text = txt_customer_name.Text
        Else
            txt_customer_name.Text = If(dt.Columns.Contains("customer_name"), row("customer_name").ToString, "")
            lbl_customer_name.Text = If(dt.Columns.Contains("customer_name"), row("customer_name").ToString, "")
        End If
        Combo_machine_id.Text = GetMachineName(row("machine_id"))
        Combo_mold_id.Text = GetMoldName(row("mold_id"))
        txt_operator_name.Text = row("operator_name").ToString
        Combo_production_status.Text = row("production_status").ToString
        ApplyProductionStatusColor()
        ' Defaults apply only when both times are null. If just one is null, a missing start
        ' becomes Now and a missing end becomes start plus one hour. Example: a stored start of
        ' 08:00 with a null end gives an end of 09:00.
        If IsDBNull(row("start_time")) AndAlso IsDBNull(row("end_time")) Then
            ApplyDefaultProductionTimeRange()
        Else
            DateTime_start_time.Value = If(IsDBNull(row("start_time")), Now, CDate(row("start_time")))
            DateTime_end_time.Value = If(IsDBNull(row("end_time")), DateTime_start_time.Value.AddHours(1), CDate(row("end_time")))
        End If
        txt_remark.Text = row("production_remark").ToString

        ' Outputs resolve their source input rows from the input grid, so inputs and
        ' RefreshOutputSourceInputItems must run first. Rows_level runs again after the relink so
        ' it also covers rows the relink changed. CalculateTotal runs last, once every grid is
        ' filled.
        LoadProductionRollInputs(productionID)
        RefreshOutputSourceInputItems()
        LoadProductionRollOutputs(productionID)
        LoadRollDetailRows(productionID)
        LoadOutputProductImageFromFirstOutput()
        Rows_level()
        RelinkTransformRowsFromCurrentProcessGroup()
        Rows_level()
        CalculateTotal()

        ' The confirm button gets the edit caption in red, marking that saving updates an existing
        ' record.
        btn_confirm.Text = "แก้ไขข้อมูล"
        btn_confirm.ForeColor = Color.Red
    End Sub

    ''' <summary>
    ''' Rows are added in input_id order, so the displayed row numbers follow insertion order in the
    ''' database.
    ''' </summary>
    Private Sub LoadProductionRollInputs(productionID As Integer)
        M_cd.Sql =
        "
            SELECT
                inp.*,
                ISNULL(prd.pipe_code, N'') AS pipe_code,
                ISNULL(prd.pipe_name, N'') AS pipe_name,
                ISNULL(prd.pipe_tolerance, N'') AS pipe_tolerance,
                CASE
                    WHEN ISNULL(wh.warehouse_name, N'') = N'' THEN ISNULL(lct.location_name, N'')
                    ELSE wh.warehouse_name + N' / ' + ISNULL(lct.location_name, N'')
                END AS location_display
            FROM tbl_pipe_production_input inp
            LEFT JOIN tbl_pipe_product prd ON inp.pipe_id = prd.pipe_id
            LEFT JOIN tbl_pipe_location lct ON inp.location_id = lct.location_id
            LEFT JOIN tbl_pipe_warehouse wh ON inp.warehouse_id = wh.warehouse_id
            WHERE inp.production_id = '" & productionID.ToString & "'
            ORDER BY inp.input_id
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        ' The grid is cleared first so that loading twice does not duplicate rows.
        DataGridView1_pipe_production_input.Rows.Clear()

        For i = 0 To dt.Rows.Count - 1
            Dim rowIndex As Integer = DataGridView1_pipe_production_input.Rows.Add()
            With DataGridView1_pipe_production_input.Rows(rowIndex)
                .Height = 28
                ' The Tag holds the row's database identity. Nullable IDs stay DBNull rather than
                ' 0, except SourceDocumentID, which defaults to 0. pipe_id must be non-null,
                ' because CInt on DBNull throws.
                .Tag = New InputRowInfo With {
                    .InputID = If(IsDBNull(dt.Rows(i)("input_id")), DBNull.Value, dt.Rows(i)("input_id")),
                    .PipeID = CInt(dt.Rows(i)("pipe_id")),
                    .SourceDocumentID = If(IsDBNull(dt.Rows(i)("source_document_id")), 0, CInt(dt.Rows(i)("source_document_id"))),
                    .SourceItemID = If(IsDBNull(dt.Rows(i)("source_item_id")), DBNull.Value, dt.Rows(i)("source_item_id")),
                    .WarehouseID = If(IsDBNull(dt.Rows(i)("warehouse_id")), DBNull.Value, dt.Rows(i)("warehouse_id")),
                    .LocationID = If(IsDBNull(dt.Rows(i)("location_id")), DBNull.Value, dt.Rows(i)("location_id")),
                    .PipeStage = dt.Rows(i)("pipe_stage").ToString
                }

                .Cells(0).Value = "..."
                ' Column 1 is the 1-based display row number.
                .Cells(1).Value = rowIndex + 1
                ' The location cell is set only when location_id is present; a null leaves the
                ' cell empty.
                If Not IsDBNull(dt.Rows(i)("location_id")) Then .Cells(2).Value = CInt(dt.Rows(i)("location_id"))
                .Cells(3).Value = dt.Rows(i)("pipe_code").ToString
                .Cells(4).Value = dt.Rows(i)("pipe_name").ToString
                .Cells(5).Value = dt.Rows(i)("pipe_tolerance").ToString
                .Cells(6).Value = SafeToDecimal(dt.Rows(i)("weight_std_kg")).ToString("#,##0.00")
                .Cells(7).Value = SafeToDecimal(dt.Rows(i)("weight_actual_kg")).ToString("#,##0.00")
                ' Columns 8 to 10 are not stored per input and start at "0" on load.
                .Cells(8).Value = "0"
                .Cells(9).Value = "0"
                .Cells(10).Value = "0"
                .Cells(11).Value = dt.Rows(i)("input_remark").ToString
                ' Quantity is formatted with no decimals, so a fractional stored quantity displays
                ' rounded.
                .Cells(12).Value = SafeToDecimal(dt.Rows(i)("quantity")).ToString("#,##0")
            End With
            ' This call runs after the Tag is filled, so it sees this row's IDs.
            LoadInputStockLocationItems(DataGridView1_pipe_production_input.Rows(rowIndex))
        Next

        ' This guarantees the grid has at least one row for picking an input.
        If CountInputRows() = 0 Then AddInputPickerRow()
    End Sub

    ''' <summary>
    ''' Rows are ordered by source_item_id, then output_id, so the records for one source item
    ''' arrive together. Secondary output records can then merge into the row already created for
    ''' their key.
    ''' </summary>
    Private Sub LoadProductionRollOutputs(productionID As Integer)
        M_cd.Sql =
        "
            SELECT
                outp.*,
                ISNULL(prd.pipe_code, N'') AS pipe_code,
                ISNULL(prd.pipe_name, N'') AS pipe_name
            FROM tbl_pipe_production_output outp
            LEFT JOIN tbl_pipe_product prd ON outp.pipe_id = prd.pipe_id
            WHERE outp.production_id = '" & productionID.ToString & "'
            ORDER BY outp.source_item_id, outp.output_id
        "

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        DataGridView2_pipe_production_output.Rows.Clear()
        ' Maps a "pipe|source item|source input" key to the grid row that later records with the
        ' same key merge into.
        Dim rowLookup As New Dictionary(Of String, DataGridViewRow)

        For Each dr As DataRow In dt.Rows
            ' DBNull.ToString is empty, so pipe 12, source item 7 and a null source input give the
            ' key "12|7|".
            Dim outputKey As String = dr("pipe_id").ToString & "|" & dr("source_item_id").ToString & "|" & dr("source_input_id").ToString
            Dim outputType As String = dr("output_type").ToString
            Dim sourceInputRowNo As Integer = GetInputRowNoByInputID(If(IsDBNull(dr("source_input_id")), DBNull.Value, dr("source_input_id")))

            ' A record of the first output type in this check always gets a new grid row. Any
            ' other type gets a new row only when no row exists yet for its key; otherwise its
            ' quantity is merged into that row's columns.
            If outputType = "สินค้าดี" OrElse Not rowLookup.ContainsKey(outputKey) Then
                Dim rowIndex As Integer = DataGridView2_pipe_production_output.Rows.Add()
                With DataGridView2_pipe_production_output.Rows(rowIndex)
                    .Height = 28
                    ' OutputQtyBeforeDefective starts as quantity plus pipe_defective, the total
                    ' before defects are subtracted. Example: 90 good and 10 defective give 100.
                    .Tag = New OutputRowInfo With {
                        .SourceInputID = If(IsDBNull(dr("source_input_id")), DBNull.Value, dr("source_input_id")),
                        .SourceInputRowNo = sourceInputRowNo,
                        .PipeID = CInt(dr("pipe_id")),
                        .SourceDocumentID = If(IsDBNull(dr("source_document_id")), 0, CInt(dr("source_document_id"))),
                        .SourceItemID = If(IsDBNull(dr("source_item_id")), DBNull.Value, dr("source_item_id")),
                        .WarehouseID = If(IsDBNull(dr("warehouse_id")), DBNull.Value, dr("warehouse_id")),
                        .LocationID = If(IsDBNull(dr("location_id")), DBNull.Value, dr("location_id")),
                        .PipeStage = dr("pipe_stage").ToString,
                        .OutputQtyBeforeDefective = SafeToDecimal(dr("quantity")) + SafeToDecimal(dr("pipe_defective"))
                    }
                    .Cells(0).Value = "..."
                    .Cells(1).Value = rowIndex + 1
                    ' The source product code is shown only when the source input was found in the
                    ' input grid, that is, when its row number is above 0.
                    If sourceInputRowNo > 0 Then .Cells(2).Value = GetInputProductCodeByRowNo(sourceInputRowNo)
                    If Not IsDBNull(dr("location_id")) Then .Cells(3).Value = CInt(dr("location_id"))
                    .Cells(4).Value = dr("pipe_code").ToString
                    .Cells(5).Value = dr("pipe_name").ToString
                    .Cells(6).Value = dr("pipe_stage").ToString
                    .Cells(7).Value = SafeToDecimal(dr("weight_std_kg")).ToString("#,##0.00")
                    .Cells(8).Value = SafeToDecimal(dr("weight_actual_kg")).ToString("#,##0.00")
                    .Cells(9).Value = "0"
                    .Cells(10).Value = "0"
                    .Cells(11).Value = SafeToDecimal(dr("pipe_defective")).ToString("#,##0")
                    .Cells(12).Value = dr("output_remark").ToString
                    .Cells(13).Value = SafeToDecimal(dr("quantity")).ToString("#,##0")
                End With
                ' The entry is overwritten, so later records with the same key merge into the
                ' newest row for that key.
                rowLookup(outputKey) = DataGridView2_pipe_production_output.Rows(rowIndex)
            Else
                Dim targetRow As DataGridViewRow = rowLookup(outputKey)
                If outputType = "ท่อข้อต่อ" Then
                    ' Merged records of this type fill column 9, and those of the next type fill
                    ' column 10, without changing good quantity or weight.
                    targetRow.Cells(9).Value = SafeToDecimal(dr("quantity")).ToString("#,##0.##")
                ElseIf outputType = "ท่อแตก" Then
                    targetRow.Cells(10).Value = SafeToDecimal(dr("quantity")).ToString("#,##0.##")
                ElseIf outputType = "ท่อตำหนิ" Then
                    ' A defect record rebuilds the base as the row's current good quantity (column
                    ' 13) plus this defect, writes the defect into column 11, and recomputes the
                    ' good quantity and actual weight. Example: good 100 and defect 5 give a base
                    ' of 105, then good 105 − 5 = 100, and a weight of unit × 100.
                    Dim defectiveQty As Decimal = SafeToDecimal(dr("quantity"))
                    Dim info As OutputRowInfo = GetOutputRowInfo(targetRow)
                    info.OutputQtyBeforeDefective = GetGridDecimal(targetRow, 13) + defectiveQty
                    targetRow.Tag = info
                    targetRow.Cells(11).Value = defectiveQty.ToString("#,##0.##")
                    ApplyOutputGoodQtyAfterDefective(targetRow)
                    targetRow.Cells(8).Value = GetOutputGoodWeightActual(targetRow).ToString("#,##0.00")
                End If
            End If
        Next

        ' This guarantees the output grid has at least one row for picking an output.
        If CountOutputRows() = 0 Then AddOutputPickerRow()
    End Sub

    ''' <summary>
    ''' Spec rows load into DataGridView3 and step rows into DataGridView4.
    ''' </summary>
    Private Sub LoadRollDetailRows(productionID As Integer)
        LoadRollDetailGridRows(productionID, DataGridView3_roll_spec, "tbl_pipe_production_roll_spec", "spec_detail")
        LoadRollDetailGridRows(productionID, DataGridView4_roll_step, "tbl_pipe_production_roll_step", "step_detail")
    End Sub

    ''' <summary>
    ''' The table and column names are spliced into the SQL text, so callers pass only the fixed
    ''' names above. ISNULL(row_no, 9999) puts unnumbered rows last. Stored row numbers are not
    ''' reused: rows are added with -1 and then renumbered by RefreshRollDetailRowNo.
    ''' </summary>
    Private Sub LoadRollDetailGridRows(productionID As Integer, grid As DataGridView, tableName As String, detailColumnName As String)
        M_cd.Sql =
        "
            SELECT row_no, " & detailColumnName & " AS detail_text
            FROM " & tableName & "
            WHERE production_id = '" & productionID.ToString & "'
            ORDER BY ISNULL(row_no, 9999), 1
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        grid.Rows.Clear()

        For Each dr As DataRow In dt.Rows
            AddRollDetailRow(grid, dr("detail_text").ToString, -1)
        Next

        ' An empty result still leaves one blank row to type into.
        If grid.Rows.Count = 0 Then AddRollDetailRow(grid, "", -1)
        RefreshRollDetailRowNo(grid)
    End Sub

    ''' <summary>
    ''' Fills both detail grids from the output pipe's templates. This happens only for a positive
    ''' pipe ID, and only when neither grid has any non-blank detail text, so text the user has
    ''' entered is never replaced.
    ''' </summary>
    Private Sub ApplyRollTemplateFromOutputPipe(outputPipeID As Integer)
        If outputPipeID <= 0 Then Return
        If HasMeaningfulRollDetailRows(DataGridView3_roll_spec) OrElse HasMeaningfulRollDetailRows(DataGridView4_roll_step) Then Return

        DataGridView3_roll_spec.Rows.Clear()
        DataGridView4_roll_step.Rows.Clear()
        LoadProductRollTemplateGridRows(outputPipeID, DataGridView3_roll_spec, "tbl_pipe_product_roll_spec_template", "spec_detail")
        LoadProductRollTemplateGridRows(outputPipeID, DataGridView4_roll_step, "tbl_pipe_product_roll_step_template", "step_detail")
        ' A grid whose template has no rows gets one blank row.
        If DataGridView3_roll_spec.Rows.Count = 0 Then AddRollDetailRow(DataGridView3_roll_spec, "", -1)
        If DataGridView4_roll_step.Rows.Count = 0 Then AddRollDetailRow(DataGridView4_roll_step, "", -1)
        RefreshRollDetailRowNo(DataGridView3_roll_spec)
        RefreshRollDetailRowNo(DataGridView4_roll_step)
    End Sub

    ''' <summary>
    ''' Only active template rows are loaded, and a null is_active counts as active. The grid is not
    ''' cleared here; the caller clears it first.
    ''' </summary>
    Private Sub LoadProductRollTemplateGridRows(outputPipeID As Integer, grid As DataGridView, tableName As String, detailColumnName As String)
        M_cd.Sql =
        "
            SELECT row_no, " & detailColumnName & " AS detail_text
            FROM " & tableName & "
            WHERE pipe_id = " & outputPipeID & "
              AND ISNULL(is_active, 1) = 1
            ORDER BY ISNULL(row_no, 9999), 1
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        For Each dr As DataRow In dt.Rows
            AddRollDetailRow(grid, dr("detail_text").ToString, -1)
        Next
    End Sub

    ''' <summary>
    ''' Returns True at the first non-new row whose column 3 text is non-blank, so blank placeholder
    ''' rows do not count as content.
    ''' </summary>
    Private Function HasMeaningfulRollDetailRows(grid As DataGridView) As Boolean
        For Each dr As DataGridViewRow In grid.Rows
            If dr.IsNewRow Then Continue For
            If GetGridText(dr, 3).Trim <> "" Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Resets both detail grids to a single blank, numbered row each.
    ''' </summary>
    Private Sub ClearRollDetailGrids()
        DataGridView3_roll_spec.Rows.Clear()
        DataGridView4_roll_step.Rows.Clear()
        AddRollDetailRow(DataGridView3_roll_spec, "", -1)
        AddRollDetailRow(DataGridView4_roll_step, "", -1)
        RefreshRollDetailRowNo(DataGridView3_roll_spec)
        RefreshRollDetailRowNo(DataGridView4_roll_step)
    End Sub

    ''' <summary>
    ''' Shared by both grids. Row weights are recalculated before CalculateTotal so the totals see
    ''' the updated weights.
    ''' </summary>
    Private Sub DataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1_pipe_production_input.CellEndEdit, DataGridView2_pipe_production_output.CellEndEdit
        RecalculateWeightActualOnQtyChanged(TryCast(sender, DataGridView), e)
        CalculateTotal()
    End Sub

    ''' <summary>
    ''' For the location column only, a dirty edit is committed at once. CellValueChanged then fires
    ''' as soon as a location is picked, not only when the cell is left.
    ''' </summary>
    Private Sub DataGridView1_pipe_production_input_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1_pipe_production_input.CurrentCellDirtyStateChanged
        If DataGridView1_pipe_production_input.CurrentCell Is Nothing Then Return
        If DataGridView1_pipe_production_input.CurrentCell.ColumnIndex <> 2 Then Return
        If DataGridView1_pipe_production_input.IsCurrentCellDirty Then DataGridView1_pipe_production_input.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    Private Sub DataGridView1_pipe_production_input_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1_pipe_production_input.CellValueChanged
        If e.RowIndex < 0 Then Return
        ' Only a location change updates the row's Tag.
        If e.ColumnIndex <> 2 Then Return
        ApplyInputLocationSelection(DataGridView1_pipe_production_input.Rows(e.RowIndex))
    End Sub

    ''' <summary>
    ''' Data errors in either grid are not rethrown as exceptions.
    ''' </summary>
    Private Sub ProductionGrid_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1_pipe_production_input.DataError, DataGridView2_pipe_production_output.DataError
        e.ThrowException = False
    End Sub

    ''' <summary>
    ''' A selected location is copied into the Tag, and the warehouse is looked up from it, with the
    ''' current WarehouseID passed as the fallback. A selection of zero or below leaves the Tag
    ''' unchanged.
    ''' </summary>
    Private Sub ApplyInputLocationSelection(row As DataGridViewRow)
        If row Is Nothing OrElse Not IsInputRow(row) Then Return

        Dim locationID As Integer = SafeToInteger(row.Cells(2).Value)
        If locationID <= 0 Then Return

        Dim info As InputRowInfo = GetInputRowInfo(row)
        info.LocationID = locationID
        info.WarehouseID = GetWarehouseIDByLocation(locationID, info.WarehouseID)
        row.Tag = info
    End Sub

    ''' <summary>
    ''' On the input grid, a quantity edit in column 12 sets the actual weight in column 7 to unit
    ''' weight × quantity, then refreshes the outputs derived from that input. Example: 2.5 kg × 4
    ''' gives "10.00". On the output grid, a good-quantity or defect edit ends with column 8 set to
    ''' unit weight × good quantity.
    ''' </summary>
    Private Sub RecalculateWeightActualOnQtyChanged(grid As DataGridView, e As DataGridViewCellEventArgs)
        If grid Is Nothing OrElse e.RowIndex < 0 Then Return

        If grid Is DataGridView1_pipe_production_input Then
            If e.ColumnIndex <> 12 Then Return
            Dim row As DataGridViewRow = grid.Rows(e.RowIndex)
            If Not IsInputRow(row) Then Return
            row.Cells(7).Value = (GetInputWeightActualUnit(row) * GetGridDecimal(row, 12)).ToString("#,##0.00")
            RecalculateTransformOutputsForInput(row)
        ElseIf grid Is DataGridView2_pipe_production_output Then
            If e.ColumnIndex <> 13 AndAlso e.ColumnIndex <> 11 Then Return
            Dim row As DataGridViewRow = grid.Rows(e.RowIndex)
            If Not IsOutputRow(row) Then Return
            If e.ColumnIndex = 13 Then
                UpdateOutputBaseQtyFromGoodQty(row)
            ElseIf e.ColumnIndex = 11 Then
                ApplyOutputGoodQtyAfterDefective(row)
            End If
            row.Cells(8).Value = GetOutputGoodWeightActual(row).ToString("#,##0.00")
        End If
    End Sub

    ''' <summary>
    ''' Multiplies the two given columns, with both read through GetGridDecimal.
    ''' </summary>
    Private Function CalculateRowActualWeight(row As DataGridViewRow, weightPerUnitColumnIndex As Int32, qtyColumnIndex As Int32) As Decimal
        Dim weightPerUnit As Decimal = GetGridDecimal(row, weightPerUnitColumnIndex)
        Dim qty As Decimal = GetGridDecimal(row, qtyColumnIndex)
        Return weightPerUnit * qty
    End Function

    ''' <summary>
    ''' A negative good quantity counts as 0, so the weight is never negative.
    ''' </summary>
    Private Function GetOutputGoodQty(row As DataGridViewRow) As Decimal
        If row Is Nothing Then Return 0
        Dim qty As Decimal = GetGridDecimal(row, 13)
        Return If(qty < 0, 0, qty)
    End Function

    ''' <summary>
    ''' Editing the good quantity makes good + defect the new total, so later defect edits subtract
    ''' from it. Example: good 80 and defect 5 give a base of 85.
    ''' </summary>
    Private Sub UpdateOutputBaseQtyFromGoodQty(row As DataGridViewRow)
        If row Is Nothing Then Return
        Dim info As OutputRowInfo = GetOutputRowInfo(row)
        info.OutputQtyBeforeDefective = GetGridDecimal(row, 13) + GetGridDecimal(row, 11)
        row.Tag = info
    End Sub

    ''' <summary>
    ''' A base of zero or below is rebuilt from the current cells. Good quantity is then base −
    ''' defect, clamped at 0. Example: base 100 with defect 120 gives 0.
    ''' </summary>
    Private Sub ApplyOutputGoodQtyAfterDefective(row As DataGridViewRow)
        If row Is Nothing Then Return
        Dim info As OutputRowInfo = GetOutputRowInfo(row)
        If info.OutputQtyBeforeDefective <= 0 Then
            info.OutputQtyBeforeDefective = GetGridDecimal(row, 13) + GetGridDecimal(row, 11)
        End If
        Dim goodQty As Decimal = info.OutputQtyBeforeDefective - GetGridDecimal(row, 11)
        If goodQty < 0 Then goodQty = 0
        row.Tag = info
        row.Cells(13).Value = goodQty.ToString("#,##0.##")
    End Sub

    Private Function GetOutputGoodWeightActual(row As DataGridViewRow) As Decimal
        If row Is Nothing Then Return 0
        Return GetOutputWeightActualUnit(row) * GetOutputGoodQty(row)
    End Function

    ''' <summary>
    ''' A positive WeightActualUnit stored in the Tag wins; otherwise the standard weight in column
    ''' 6 is used. Outputs do the same with column 7.
    ''' </summary>
    Private Function GetInputWeightActualUnit(row As DataGridViewRow) As Decimal
        Dim info As InputRowInfo = TryCast(row.Tag, InputRowInfo)
        If info IsNot Nothing AndAlso info.WeightActualUnit > 0 Then Return info.WeightActualUnit
        Return GetGridDecimal(row, 6)
    End Function

    Private Function GetOutputWeightActualUnit(row As DataGridViewRow) As Decimal
        Dim info As OutputRowInfo = TryCast(row.Tag, OutputRowInfo)
        If info IsNot Nothing AndAlso info.WeightActualUnit > 0 Then Return info.WeightActualUnit
        Return GetGridDecimal(row, 7)
    End Function

    ''' <summary>
    ''' Column 2 gets the source-link colors. Every other column resets to the grid defaults,
    ''' because the grid reuses editing controls between cells, so colors set for column 2 would
    ''' otherwise carry over.
    ''' </summary>
    Private Sub DataGridView2_pipe_production_output_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView2_pipe_production_output.EditingControlShowing
        If DataGridView2_pipe_production_output.CurrentCell Is Nothing Then Return
        If DataGridView2_pipe_production_output.CurrentCell.ColumnIndex = 2 Then
            e.Control.BackColor = SourceLinkColumnColor
            e.Control.ForeColor = SourceLinkColumnForeColor
        Else
            e.Control.BackColor = DataGridView2_pipe_production_output.DefaultCellStyle.BackColor
            e.Control.ForeColor = DataGridView2_pipe_production_output.DefaultCellStyle.ForeColor
        End If
    End Sub

End Class
