' Links rows of the pipe-cut form's output grid to rows of its input grid through active recipes
' in tbl_pipe_product_transform, and sizes output quantities from input quantities by each
' recipe's ratio pair. ApplyTransformByInputRow works forward from an input row and adds one
' output row per recipe under process group "CUT". ApplyTransformInputByOutputRow works backward,
' reusing or adding the input row an output needs. The link lives in each output row's Tag
' (OutputRowInfo.SourceInputRowNo plus both ratios) and points at the input row's number in cell
' 1. RecalculateTransformOutputsForInput, RelinkTransformRowsFromCurrentProcessGroup and
' RefreshOutputSourceInputItems keep those links and quantities current as the grids change.
Partial Public Class frmPipeCut
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Gathers every positive input pipe ID into a set, then stops at the first output row whose
    ''' pipe ID is also an input. It warns, moves focus to that row's product code cell, and returns
    ''' True. IDs of zero or below are ignored on both sides.
    ''' </summary>
    Private Function HasDuplicatePipeIDInProductionRows() As Boolean
        Dim inputPipeIDs As New HashSet(Of Integer)

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For

            Dim inputInfo As InputRowInfo = GetInputRowInfo(row)
            If inputInfo.PipeID > 0 Then
                inputPipeIDs.Add(inputInfo.PipeID)
            End If
        Next

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For

            Dim outputInfo As OutputRowInfo = GetOutputRowInfo(row)
            If outputInfo.PipeID > 0 AndAlso inputPipeIDs.Contains(outputInfo.PipeID) Then
                msg_confirm(
                    "พบ pipe_id ซ้ำระหว่างตารางต้นทางและปลายทาง: " & GetGridText(row, 4) &
                    vbCrLf &
                    "ระบบไม่อนุญาตให้นำสินค้ารหัสเดียวกันมาเป็นทั้งต้นทางและปลายทางในใบตัดเดียวกัน",
                    "แจ้งเตือน"
                )
                DataGridView2_pipe_production_output.CurrentCell = row.Cells(4)
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' Only data rows count, so a grid holding just the new row or a picker row returns 0.
    ''' </summary>
    Private Function CountInputRows() As Integer
        Dim total As Integer = 0
        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If IsInputRow(row) Then
                total += 1
            End If
        Next
        Return total
    End Function

    Private Function CountOutputRows() As Integer
        Dim total As Integer = 0
        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If IsOutputRow(row) Then
                total += 1
            End If
        Next
        Return total
    End Function

    Private Sub RefreshOutputSourceInputItems()
        ' A default source exists only when there is exactly one input row. With zero inputs or
        ' two or more, it stays 0 and nothing is auto-assigned. Example: one input numbered 1
        ' gives unlinked auto-allowed outputs source 1.
        Dim defaultSourceInputRowNo As Integer = If(CountInputRows() = 1, GetDefaultSourceInputRowNo(), 0)

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For

            Dim outputInfo As OutputRowInfo = GetOutputRowInfo(row)
            Dim sourceRowNo As Integer = GetOutputSourceInputRowNo(row)

            ' An unset source takes the default when auto-linking is allowed. A source whose input
            ' row no longer exists takes the default if allowed, otherwise it is cleared to 0. A
            ' valid existing source is left as is.
            If sourceRowNo <= 0 AndAlso defaultSourceInputRowNo > 0 AndAlso outputInfo.AllowAutoSourceInput Then
                outputInfo.SourceInputRowNo = defaultSourceInputRowNo
                row.Tag = outputInfo
            ElseIf sourceRowNo > 0 AndAlso Not SourceInputRowNoExists(sourceRowNo) Then
                If defaultSourceInputRowNo > 0 AndAlso outputInfo.AllowAutoSourceInput Then
                    outputInfo.SourceInputRowNo = defaultSourceInputRowNo
                    row.Tag = outputInfo
                Else
                    outputInfo.SourceInputRowNo = 0
                    row.Tag = outputInfo
                End If
            End If

            ' Cell 2 is redrawn for every output row, so product code edits on input rows show up
            ' even where the link did not change.
            ApplyOutputSourceInputDisplay(row)
        Next
    End Sub

    Private Sub ApplyOutputSourceInputDisplay(row As DataGridViewRow)
        If Not IsOutputRow(row) Then Exit Sub

        Dim sourceRowNo As Integer = GetOutputSourceInputRowNo(row)
        ' Cell 2 shows the source input's product code, or an empty string when unlinked.
        row.Cells(2).Value = If(sourceRowNo > 0, GetInputProductCodeByRowNo(sourceRowNo), "")
    End Sub

    ''' <summary>
    ''' Returns the trimmed code from input cell 3, or the row number as text when that code is
    ''' blank. It returns "" when no input row has this number.
    ''' </summary>
    Private Function GetInputProductCodeByRowNo(rowNo As Integer) As String
        Dim inputRow As DataGridViewRow = GetInputRowByRowNo(rowNo)
        If inputRow Is Nothing Then Return ""

        Dim pipeCode As String = GetGridText(inputRow, 3)
        If pipeCode.Trim() <> "" Then
            Return pipeCode.Trim()
        End If

        Return rowNo.ToString()
    End Function

    ''' <summary>
    ''' The match is an exact text comparison of cell 1 with the number's string form.
    ''' </summary>
    Private Function SourceInputRowNoExists(rowNo As Integer) As Boolean
        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For
            If GetGridText(row, 1) = rowNo.ToString() Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Requires a data row with a positive pipe ID and a positive row number in cell 1. For each
    ''' matching CUT recipe it adds an output row linked to that number. It returns True only if at
    ''' least one row was added.
    ''' </summary>
    Private Function ApplyTransformByInputRow(
        inputRow As DataGridViewRow,
        Optional selectedTransformIDs As List(Of Integer) = Nothing
    ) As Boolean
        If inputRow Is Nothing OrElse Not IsInputRow(inputRow) Then Return False

        Dim inputInfo As InputRowInfo = GetInputRowInfo(inputRow)
        If inputInfo.PipeID <= 0 Then Return False

        Dim inputQty As Decimal = GetGridDecimal(inputRow, 12)
        ' A blank or non-positive quantity counts as one piece, so each recipe still yields a
        ' quantity.
        If inputQty <= 0 Then inputQty = 1

        Dim sourceRowNo As Integer = 0
        Integer.TryParse(GetGridText(inputRow, 1), sourceRowNo)
        If sourceRowNo <= 0 Then Return False

        Dim transformDt As DataTable = GetTransformOutputs(inputInfo.PipeID, "CUT")
        If transformDt.Rows.Count = 0 Then Return False

        Dim addedCount As Integer = 0

        For Each dr As DataRow In transformDt.Rows
            Dim transformID As Integer = SafeToInteger(dr("transform_id"))
            ' Nothing means use every recipe. An empty list skips them all.
            If selectedTransformIDs IsNot Nothing AndAlso
               Not selectedTransformIDs.Contains(transformID) Then
                Continue For
            End If

            Dim outputPipeID As Integer = CInt(dr("pipe_id"))
            ' A product already present in either grid is skipped. Because of this, calling again
            ' for the same input adds no duplicate rows.
            If ProductAlreadyExistsInAnyGrid(outputPipeID.ToString()) Then Continue For

            Dim outputQty As Decimal = CalculateTransformOutputQty(
            inputQty:=inputQty,
            inputQtyRatio:=SafeToDecimal(dr("input_qty_ratio")),
            outputQtyRatio:=SafeToDecimal(dr("output_qty_ratio"))
        )

            AddTransformOutputRow(dr, outputQty, sourceRowNo)
            addedCount += 1
        Next

        ' Rows_level runs even when no row was added.
        Rows_level()
        Return addedCount > 0
    End Function

    ''' <summary>
    ''' The output product is aliased as pipe_id so AddTransformOutputRow can read it as the row's
    ''' product. Actual weight falls back to standard weight when it is null or zero. A NULL
    ''' is_active counts as active. Single quotes in the group code are doubled so the value stays
    ''' inside its N'' literal.
    ''' </summary>
    Private Function GetTransformOutputs(inputPipeID As Integer, processGroupCode As String) As DataTable
        Sql = "
            SELECT
                tr.transform_id,
                tr.input_pipe_id,
                tr.output_pipe_id AS pipe_id,
                tr.input_qty_ratio,
                tr.output_qty_ratio,
                ISNULL(prd.pipe_code, N'') AS pipe_code,
                ISNULL(prd.pipe_name, N'') AS pipe_name,
                ISNULL(prd.pipe_tolerance, N'') AS pipe_tolerance,
                prd.location_id,
                lct.warehouse_id,
                ISNULL(prd.pipe_weight_std_kg, 0) AS pipe_weight_std_kg,
                ISNULL(NULLIF(prd.pipe_weight_actual_kg, 0), prd.pipe_weight_std_kg) AS pipe_weight_actual_kg,
                ISNULL(NULLIF(ty.type_short_name, N''), ty.type_name) AS pipe_stage
            FROM tbl_pipe_product_transform tr
            LEFT JOIN tbl_pipe_product prd ON tr.output_pipe_id = prd.pipe_id
            LEFT JOIN tbl_pipe_location lct ON prd.location_id = lct.location_id
            LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
            WHERE tr.input_pipe_id = " & inputPipeID & "
              AND tr.process_group_code = N'" & processGroupCode.Replace("'", "''") & "'
              AND ISNULL(tr.is_active, 1) = 1
            ORDER BY tr.transform_id
        "
        ' Executes the statement just stored in the shared Sql field.
        Return cmd_excuteTeDataTable()
    End Function

    ''' <summary>
    ''' Works backward from an output row and applies only the first recipe returned. Example:
    ''' quantity before defects 10, output ratio 5, input ratio 1 gives an input quantity of (10 /
    ''' 5) * 1 = 2.
    ''' </summary>
    Private Function ApplyTransformInputByOutputRow(outputRow As DataGridViewRow, processGroupCode As String, processName As String) As Boolean
        If outputRow Is Nothing OrElse Not IsOutputRow(outputRow) Then Return False

        Dim outputInfo As OutputRowInfo = GetOutputRowInfo(outputRow)
        If outputInfo.PipeID <= 0 Then Return False

        Dim transformDt As DataTable = GetTransformInputs(outputInfo.PipeID, processGroupCode)
        If transformDt.Rows.Count = 0 Then Return False

        Dim transformRow As DataRow = transformDt.Rows(0)
        Dim inputPipeID As Integer = CInt(transformRow("input_pipe_id"))
        ' If the input product is already in the input grid, that row is reused and its quantity
        ' is not changed.
        Dim inputRow As DataGridViewRow = FindInputRowByPipeID(inputPipeID)
        Dim inputQtyRatio As Decimal = SafeToDecimal(transformRow("input_qty_ratio"))
        Dim outputQtyRatio As Decimal = SafeToDecimal(transformRow("output_qty_ratio"))

        If inputQtyRatio <= 0 Then inputQtyRatio = 1
        If outputQtyRatio <= 0 Then outputQtyRatio = 1

        Dim qtyBeforeDefective As Decimal = outputInfo.OutputQtyBeforeDefective
        ' The quantity comes from Tag first, then from cell 13, then defaults to 1.
        If qtyBeforeDefective <= 0 Then qtyBeforeDefective = GetGridDecimal(outputRow, 13)
        If qtyBeforeDefective <= 0 Then qtyBeforeDefective = 1

        Dim calculatedInputQty As Decimal = (qtyBeforeDefective / outputQtyRatio) * inputQtyRatio

        If inputRow Is Nothing Then
            ' The input product is not an input row but does sit in some grid, such as the output
            ' grid. Adding it here would duplicate it, so the method warns and stops.
            If ProductAlreadyExistsInAnyGrid(inputPipeID.ToString()) Then
                msg_confirm("สูตรจับคู่ของสินค้าปลายทางนี้อ้างอิงสินค้าต้นทางที่ถูกเลือกอยู่ในตารางแล้ว กรุณาตรวจสอบรายการ", "แจ้งเตือน")
                Return False
            End If

            Dim inputDt As DataTable = GetInputProductForTransform(inputPipeID)
            If inputDt.Rows.Count = 0 Then Return False

            ' The new input row is created with the quantity computed from the ratios.
            inputRow = AddCustomerOrderInputRow(inputDt.Rows(0), calculatedInputQty)
        End If

        Rows_level()

        Dim sourceRowNo As Integer = SafeToInteger(GetGridText(inputRow, 1))
        If sourceRowNo <= 0 Then Return False

        outputInfo.SourceInputRowNo = sourceRowNo
        outputInfo.InputQtyRatio = inputQtyRatio
        outputInfo.OutputQtyRatio = outputQtyRatio
        ' Clearing AllowAutoSourceInput stops RefreshOutputSourceInputItems from reassigning this
        ' row to the default input. If the linked input disappears, the link is cleared to 0
        ' instead.
        outputInfo.AllowAutoSourceInput = False
        outputRow.Tag = outputInfo
        ApplyOutputSourceInputDisplay(outputRow)

        ' Only the first recipe was used, so the user is warned when others exist.
        If transformDt.Rows.Count > 1 Then
            msg_confirm("สินค้าปลายทางนี้มีสูตรต้นทางมากกว่า 1 สูตรใน " & processName & vbCrLf & "ระบบเลือกสูตรแรกให้ก่อน กรุณาตรวจสอบรายการต้นทางอีกครั้ง", "แจ้งเตือน")
        End If

        Return True
    End Function

    ''' <summary>
    ''' Adds one output row from a GetTransformOutputs row. The recipe ratios are stored in Tag so
    ''' RecalculateTransformOutputsForInput can rescale the row later. AllowAutoSourceInput is
    ''' False, which keeps the link fixed to sourceRowNo.
    ''' </summary>
    Private Sub AddTransformOutputRow(transformRow As DataRow, outputQty As Decimal, sourceRowNo As Integer)
        RemoveOutputPickerRow()

        Dim rowIndex As Integer = DataGridView2_pipe_production_output.Rows.Add()
        Dim locationID As Object = If(IsDBNull(transformRow("location_id")), DBNull.Value, transformRow("location_id"))
        Dim moldWeight As Decimal = SafeToDecimal(transformRow("pipe_weight_std_kg"))
        Dim productWeight As Decimal = SafeToDecimal(transformRow("pipe_weight_actual_kg"))
        ' If the actual weight is still zero or below, the standard weight is used.
        If productWeight <= 0 Then productWeight = moldWeight

        With DataGridView2_pipe_production_output.Rows(rowIndex)
            .Height = 28
            .Tag = New OutputRowInfo With {
                .SourceInputRowNo = sourceRowNo,
                .AllowAutoSourceInput = False,
                .PipeID = CInt(transformRow("pipe_id")),
                .SourceDocumentID = SelectedSourceDocumentID,
                .SourceItemID = DBNull.Value,
                .WarehouseID = If(IsDBNull(transformRow("warehouse_id")), DBNull.Value, transformRow("warehouse_id")),
                .LocationID = locationID,
                .PipeStage = transformRow("pipe_stage").ToString(),
                .OutputQtyBeforeDefective = outputQty,
                .InputQtyRatio = SafeToDecimal(transformRow("input_qty_ratio")),
                .OutputQtyRatio = SafeToDecimal(transformRow("output_qty_ratio")),
                .WeightActualUnit = productWeight
            }
            .Cells(0).Value = "..."
            ' The display number is the 1-based grid index.
            .Cells(1).Value = rowIndex + 1
            .Cells(2).Value = GetInputProductCodeByRowNo(sourceRowNo)
            If Not IsDBNull(locationID) Then .Cells(3).Value = CInt(locationID)
            .Cells(4).Value = transformRow("pipe_code").ToString()
            .Cells(5).Value = transformRow("pipe_name").ToString()
            .Cells(6).Value = transformRow("pipe_tolerance").ToString()
            .Cells(7).Value = moldWeight.ToString("#,##0.00")
            ' The total weight is unit weight times quantity. Example: 2.5 kg × 4 gives "10.00".
            .Cells(8).Value = (productWeight * outputQty).ToString("#,##0.00")
            .Cells(9).Value = "0"
            .Cells(10).Value = "0"
            .Cells(11).Value = "0"
            ' The format drops trailing zeros, so 2.5 shows "2.5" and 3 shows "3".
            .Cells(13).Value = outputQty.ToString("#,##0.##")
        End With
    End Sub

    ''' <summary>
    ''' Divides by the input ratio and multiplies by the output ratio. Example: input 3, ratios 1
    ''' and 4 give 12. Non-positive ratios become 1, so the division never uses zero.
    ''' </summary>
    Private Function CalculateTransformOutputQty(inputQty As Decimal, inputQtyRatio As Decimal, outputQtyRatio As Decimal) As Decimal
        If inputQtyRatio <= 0 Then inputQtyRatio = 1
        If outputQtyRatio <= 0 Then outputQtyRatio = 1
        Return (inputQty / inputQtyRatio) * outputQtyRatio
    End Function

    ''' <summary>
    ''' Rescales every output row linked to this input's row number using the ratios stored in each
    ''' row's Tag. Rows lacking two positive ratios are left unchanged. Unlike
    ''' ApplyTransformByInputRow, a zero or blank input quantity is not raised to 1, so linked
    ''' outputs become 0.
    ''' </summary>
    Private Sub RecalculateTransformOutputsForInput(inputRow As DataGridViewRow)
        If inputRow Is Nothing OrElse Not IsInputRow(inputRow) Then Exit Sub

        Dim sourceRowNo As Integer = 0
        Integer.TryParse(GetGridText(inputRow, 1), sourceRowNo)
        If sourceRowNo <= 0 Then Exit Sub

        Dim inputQty As Decimal = GetGridDecimal(inputRow, 12)

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) OrElse GetOutputSourceInputRowNo(row) <> sourceRowNo Then Continue For

            Dim outputInfo As OutputRowInfo = GetOutputRowInfo(row)
            If outputInfo.InputQtyRatio <= 0 OrElse outputInfo.OutputQtyRatio <= 0 Then Continue For

            Dim outputQty As Decimal = CalculateTransformOutputQty(
                inputQty:=inputQty,
                inputQtyRatio:=outputInfo.InputQtyRatio,
                outputQtyRatio:=outputInfo.OutputQtyRatio
            )
            outputInfo.OutputQtyBeforeDefective = outputQty
            row.Tag = outputInfo
            ' The quantity before defects is stored first. The good quantity is then derived from
            ' it, and the weight cell is computed from that result.
            ApplyOutputGoodQtyAfterDefective(row)
            row.Cells(8).Value = GetOutputGoodWeightActual(row).ToString("#,##0.00")
        Next
    End Sub

    ''' <summary>
    ''' For each output product, links the first input row in grid order that has an active CUT
    ''' recipe to it, copying that recipe's ratios. Outputs with no matching input keep their
    ''' current link. Each input/output pair costs one query.
    ''' </summary>
    Private Sub RelinkTransformRowsFromCurrentProcessGroup()
        For Each outputRow As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(outputRow) Then Continue For

            Dim outputInfo As OutputRowInfo = GetOutputRowInfo(outputRow)
            If outputInfo.PipeID <= 0 Then Continue For

            For Each inputRow As DataGridViewRow In DataGridView1_pipe_production_input.Rows
                If Not IsInputRow(inputRow) Then Continue For

                Dim inputInfo As InputRowInfo = GetInputRowInfo(inputRow)
                If inputInfo.PipeID <= 0 Then Continue For

                Dim ratio As Tuple(Of Decimal, Decimal) = GetTransformRatio(inputInfo.PipeID, outputInfo.PipeID, "CUT")
                If ratio Is Nothing Then Continue For

                outputInfo.InputQtyRatio = ratio.Item1
                outputInfo.OutputQtyRatio = ratio.Item2
                outputInfo.SourceInputRowNo = SafeToInteger(GetGridText(inputRow, 1))
                outputRow.Tag = outputInfo
                ApplyOutputSourceInputDisplay(outputRow)
                Exit For
            Next
        Next
    End Sub

    ''' <summary>
    ''' Returns the lowest-transform_id active recipe for the pair, or Nothing. A found recipe
    ''' always yields positive ratios, so an output row relinked with them counts as
    ''' transform-linked.
    ''' </summary>
    Private Function GetTransformRatio(inputPipeID As Integer, outputPipeID As Integer, processGroupCode As String) As Tuple(Of Decimal, Decimal)
        Sql = "
            SELECT TOP (1)
                input_qty_ratio,
                output_qty_ratio
            FROM tbl_pipe_product_transform
            WHERE input_pipe_id = " & inputPipeID & "
              AND output_pipe_id = " & outputPipeID & "
              AND process_group_code = N'" & processGroupCode.Replace("'", "''") & "'
              AND ISNULL(is_active, 1) = 1
            ORDER BY transform_id
        "
        Dim dt As DataTable = cmd_excuteTeDataTable()
        If dt.Rows.Count = 0 Then Return Nothing

        Dim inputQtyRatio As Decimal = SafeToDecimal(dt.Rows(0)("input_qty_ratio"))
        Dim outputQtyRatio As Decimal = SafeToDecimal(dt.Rows(0)("output_qty_ratio"))
        If inputQtyRatio <= 0 Then inputQtyRatio = 1
        If outputQtyRatio <= 0 Then outputQtyRatio = 1

        Return Tuple.Create(inputQtyRatio, outputQtyRatio)
    End Function
    ''' <summary>
    ''' Nothing, DBNull and unparsable text all give 0, since TryParse leaves result at 0 on
    ''' failure. Decimal text such as "2.5" also gives 0.
    ''' </summary>
    Private Function SafeToInteger(value As Object) As Integer
        Dim result As Integer = 0
        If value Is Nothing OrElse IsDBNull(value) Then Return result
        Integer.TryParse(value.ToString(), result)
        Return result
    End Function
    ''' <summary>
    ''' Returns the number of the first input row in grid order that has a positive number, or 0.
    ''' </summary>
    Private Function GetDefaultSourceInputRowNo() As Integer
        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For

            Dim rowNo As Integer = 0
            Integer.TryParse(GetGridText(row, 1), rowNo)
            If rowNo > 0 Then Return rowNo
        Next
        Return 0
    End Function

    ''' <summary>
    ''' A row counts as linked only when its source number and both ratios are positive. An output
    ''' with a source but no ratios is not included.
    ''' </summary>
    Private Function IsTransformLinkedOutputRow(row As DataGridViewRow) As Boolean
        If Not IsOutputRow(row) Then Return False

        Dim outputInfo As OutputRowInfo = GetOutputRowInfo(row)
        Return outputInfo.SourceInputRowNo > 0 AndAlso
               outputInfo.InputQtyRatio > 0 AndAlso
               outputInfo.OutputQtyRatio > 0
    End Function

    ''' <summary>
    ''' Returns an empty list for non-data rows or unnumbered inputs.
    ''' </summary>
    Private Function GetTransformLinkedOutputRowsForInput(inputRow As DataGridViewRow) As List(Of DataGridViewRow)
        Dim linkedRows As New List(Of DataGridViewRow)
        If Not IsInputRow(inputRow) Then Return linkedRows

        Dim sourceRowNo As Integer = SafeToInteger(GetGridText(inputRow, 1))
        If sourceRowNo <= 0 Then Return linkedRows

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsTransformLinkedOutputRow(row) Then Continue For
            If GetOutputSourceInputRowNo(row) = sourceRowNo Then
                linkedRows.Add(row)
            End If
        Next

        Return linkedRows
    End Function

    Private Function GetTransformLinkedInputRowForOutput(outputRow As DataGridViewRow) As DataGridViewRow
        If Not IsTransformLinkedOutputRow(outputRow) Then Return Nothing
        Return GetInputRowByRowNo(GetOutputSourceInputRowNo(outputRow))
    End Function

    ''' <summary>
    ''' excludedOutputRow is skipped by reference, which lets a caller ask whether the input still
    ''' feeds other outputs once this one is gone.
    ''' </summary>
    Private Function HasOtherTransformLinkedOutputRowsForInput(inputRow As DataGridViewRow, excludedOutputRow As DataGridViewRow) As Boolean
        If Not IsInputRow(inputRow) Then Return False

        Dim sourceRowNo As Integer = SafeToInteger(GetGridText(inputRow, 1))
        If sourceRowNo <= 0 Then Return False

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If row Is excludedOutputRow Then Continue For
            If Not IsTransformLinkedOutputRow(row) Then Continue For
            If GetOutputSourceInputRowNo(row) = sourceRowNo Then Return True
        Next

        Return False
    End Function

    ''' <summary>
    ''' Snapshots the rows ordered by descending index, then removes them. Removing high indexes
    ''' first keeps the indexes of rows not yet removed unchanged. Rows belonging to another grid,
    ''' or already removed, are skipped.
    ''' </summary>
    Private Sub RemoveGridRows(grid As DataGridView, rows As List(Of DataGridViewRow))
        If grid Is Nothing OrElse rows Is Nothing OrElse rows.Count = 0 Then Exit Sub

        For Each row As DataGridViewRow In rows.OrderByDescending(Function(x) x.Index).ToList()
            If row Is Nothing Then Continue For
            If row.DataGridView Is grid Then grid.Rows.Remove(row)
        Next
    End Sub

    ''' <summary>
    ''' The row number in Tag wins. Otherwise cell 2 is parsed, which works only when that cell
    ''' holds a bare row number. Example: an input numbered 3 with a blank code shows "3" and yields
    ''' 3, but "P-100" yields 0.
    ''' </summary>
    Private Function GetOutputSourceInputRowNo(row As DataGridViewRow) As Integer
        If row Is Nothing Then Return 0

        Dim outputInfo As OutputRowInfo = TryCast(row.Tag, OutputRowInfo)
        If outputInfo IsNot Nothing AndAlso outputInfo.SourceInputRowNo > 0 Then Return outputInfo.SourceInputRowNo

        Dim sourceInputPipeCell As Object = row.Cells(2).Value
        Dim rowNo As Integer = 0
        If sourceInputPipeCell IsNot Nothing AndAlso Not IsDBNull(sourceInputPipeCell) Then
            Integer.TryParse(sourceInputPipeCell.ToString(), rowNo)
        End If
        If rowNo > 0 Then Return rowNo

        Return 0
    End Function
    ''' <summary>
    ''' Returns the first input row whose cell 1 text equals rowNo, or Nothing.
    ''' </summary>
    Private Function GetInputRowByRowNo(rowNo As Integer) As DataGridViewRow
        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For
            If GetGridText(row, 1) = rowNo.ToString() Then
                Return row
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Compares InputID values as text and returns the matching row's number. It returns 0 for a
    ''' null argument, no match, or an unparsable number.
    ''' </summary>
    Private Function GetInputRowNoByInputID(inputIDValue As Object) As Integer
        If inputIDValue Is Nothing OrElse IsDBNull(inputIDValue) Then Return 0

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For

            Dim inputInfo As InputRowInfo = GetInputRowInfo(row)
            If inputInfo.InputID IsNot Nothing AndAlso Not IsDBNull(inputInfo.InputID) AndAlso
               inputInfo.InputID.ToString() = inputIDValue.ToString() Then
                Dim rowNo As Integer = 0
                Integer.TryParse(GetGridText(row, 1), rowNo)
                Return rowNo
            End If
        Next

        Return 0
    End Function
    ''' <summary>
    ''' The map keyed by source row number wins. Example: source row 2 with map {2→57} returns 57.
    ''' Otherwise the SourceInputID from Tag is used, else DBNull.
    ''' </summary>
    Private Function GetSourceInputIDForOutput(row As DataGridViewRow, inputIDMap As Dictionary(Of Integer, Integer)) As Object
        Dim sourceRowNo As Integer = GetOutputSourceInputRowNo(row)
        If sourceRowNo > 0 AndAlso inputIDMap IsNot Nothing AndAlso inputIDMap.ContainsKey(sourceRowNo) Then
            Return inputIDMap(sourceRowNo)
        End If

        Dim outputInfo As OutputRowInfo = GetOutputRowInfo(row)
        If outputInfo.SourceInputID IsNot Nothing AndAlso Not IsDBNull(outputInfo.SourceInputID) Then
            Return outputInfo.SourceInputID
        End If

        Return DBNull.Value
    End Function
    ''' <summary>
    ''' Data rows are recognised by a non-null Tag. Picker rows and the new row have no Tag.
    ''' </summary>
    Private Function IsInputRow(row As DataGridViewRow) As Boolean
        Return row IsNot Nothing AndAlso Not row.IsNewRow AndAlso row.Tag IsNot Nothing
    End Function
    ''' <summary>
    ''' A picker row has no Tag and carries InputPickerRowText in cell 4. The output grid's picker
    ''' is checked in cell 5.
    ''' </summary>
    Private Function IsInputPickerRow(row As DataGridViewRow) As Boolean
        If row Is Nothing OrElse row.IsNewRow Then Return False
        If row.Tag IsNot Nothing Then Return False

        Return GetGridText(row, 4) = InputPickerRowText
    End Function

    Private Function IsOutputPickerRow(row As DataGridViewRow) As Boolean
        If row Is Nothing OrElse row.IsNewRow Then Return False
        If row.Tag IsNot Nothing Then Return False

        Return GetGridText(row, 5) = OutputPickerRowText
    End Function

End Class
