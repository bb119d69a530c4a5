' Links the roll process's input grid (source pipes) to its output grid (produced pipes) using
' active transform records from tbl_pipe_product_transform, filtered by process group code.
' Working forward from an input row, ApplyTransformByInputRow adds output rows with quantities
' converted by the stored ratios. Working backward from an output row,
' ApplyTransformInputByOutputRow finds or adds its single source input row. The link is the input
' row's number in column 1, kept as SourceInputRowNo in the output row's Tag, while column 2 shows
' the source product code. Grid rows count as data only when they carry a Tag; picker rows have
' none and are recognised by their text.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Public Class frmPipeRoll
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Adds one output row for each active ROLL transform of the input row's pipe. It returns True
    ''' only when at least one row was added. An empty or Nothing selectedTransformIDs list means
    ''' every transform is used. Example: input qty 10 with ratios 2:3 gives an output qty of
    ''' (10/2)*3 = 15.
    ''' </summary>
    Private Function ApplyTransformByInputRow(inputRow As DataGridViewRow, Optional selectedTransformIDs As List(Of Integer) = Nothing) As Boolean
        If inputRow Is Nothing OrElse IsInputRow(inputRow) = False Then Return False
        Dim inputInfo = GetInputRowInfo(inputRow)
        If inputInfo.PipeID <= 0 Then Return False

        ' Column 12 holds the input quantity. A zero or unparsable value is treated as 1, so the
        ' ratios still produce a usable output quantity.
        Dim inputQty = GetGridDecimal(inputRow, 12)
        If inputQty <= 0D Then inputQty = 1D

        ' Column 1 holds the input row's number, which becomes the output row's SourceInputRowNo.
        ' Without a positive number the new rows would have nothing to link to.
        Dim qtyOfRoll As Integer = 0
        Integer.TryParse(GetGridText(inputRow, 1), qtyOfRoll)
        If qtyOfRoll <= 0 Then Return False

        Dim outputTable = GetTransformOutputs(inputInfo.PipeID, "ROLL")
        If outputTable.Rows.Count = 0 Then Return False

        Dim addedCount As Integer = 0
        For Each outputRow As DataRow In outputTable.Rows
            If selectedTransformIDs IsNot Nothing AndAlso selectedTransformIDs.Count > 0 AndAlso selectedTransformIDs.Contains(CInt(outputRow("transform_id"))) = False Then
                Continue For
            End If

            Dim outputPipeID As Integer = CInt(outputRow("pipe_id"))
            ' Skips an output pipe already present in either grid, so the same product is never
            ' listed twice.
            If ProductAlreadyExistsInAnyGrid(outputPipeID.ToString()) Then Continue For

            Dim outputQty = CalculateTransformOutputQty(inputQty, SafeToDecimal(outputRow("input_qty_ratio")), SafeToDecimal(outputRow("output_qty_ratio")))
            AddTransformOutputRow(outputRow, outputQty, qtyOfRoll)
            addedCount += 1
        Next

        ' Reached only after at least one transform row exists, even if every one of them was
        ' filtered out.
        Rows_level()
        Return addedCount > 0
    End Function

    ''' <summary>
    ''' Returns the active transforms of one input pipe in transform_id order, with the output pipe
    ''' aliased as pipe_id so each row can go straight into AddTransformOutputRow. A NULL is_active
    ''' counts as active. The left joins keep a transform whose product, location or type is
    ''' missing, giving an empty code and name. A zero or NULL actual weight falls back to the
    ''' standard weight, and an empty short type name falls back to the full name.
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
        ' The query text is placed in the form-level Sql field just before this call, which takes
        ' no arguments.
        Return cmd_excuteTeDataTable()
    End Function

    ''' <summary>
    ''' Works backward from an output row to the input pipe that produces it, using only the first
    ''' transform row returned. If that pipe is already an input row, the existing row is reused.
    ''' Otherwise a new input row is allowed only while the input grid is empty. Example: output qty
    ''' 15 with input:output ratios 2:3 needs (15/3)*2 = 10 input.
    ''' </summary>
    Private Function ApplyTransformInputByOutputRow(outputRow As DataGridViewRow, processGroupCode As String, processName As String) As Boolean
        If outputRow Is Nothing OrElse IsOutputRow(outputRow) = False Then Return False

        Dim outputInfo = GetOutputRowInfo(outputRow)
        If outputInfo.PipeID <= 0 Then Return False

        Dim inputTable = GetTransformInputs(outputInfo.PipeID, processGroupCode)
        If inputTable.Rows.Count = 0 Then Return False

        Dim inputData = inputTable.Rows(0)
        Dim inputPipeID As Integer = CInt(inputData("input_pipe_id"))
        Dim sourceInputRow = FindInputRowByPipeID(inputPipeID)
        Dim inputQtyRatio = SafeToDecimal(inputData("input_qty_ratio"))
        Dim outputQtyRatio = SafeToDecimal(inputData("output_qty_ratio"))
        If inputQtyRatio <= 0D Then inputQtyRatio = 1D
        If outputQtyRatio <= 0D Then outputQtyRatio = 1D

        ' The quantity comes from the stored pre-defect quantity, then from column 13, and finally
        ' defaults to 1.
        Dim outputQty = outputInfo.OutputQtyBeforeDefective
        If outputQty <= 0D Then outputQty = GetGridDecimal(outputRow, 13)
        If outputQty <= 0D Then outputQty = 1D

        Dim inputQty = (outputQty / outputQtyRatio) * inputQtyRatio
        If sourceInputRow Is Nothing Then
            ' The roll form allows only one source product, so the code warns and stops here
            ' without changing anything.
            If CountInputRows() > 0 Then
                msg_confirm("ใบรีดลดขนาดจำกัดสินค้าต้นทางเพียง 1 รายการ" & vbCrLf & "หากต้องการใช้สูตรจากสินค้าปลายทาง กรุณาลบสินค้าต้นทางเดิมก่อน", "แจ้งเตือน")
                Return False
            End If
            ' The required input pipe is already in one of the grids, but not as a matching input
            ' row, so adding it again would create a duplicate.
            If ProductAlreadyExistsInAnyGrid(inputPipeID.ToString()) Then
                msg_confirm("สูตรจับคู่ของสินค้าปลายทางนี้อ้างอิงสินค้าต้นทางที่ถูกเลือกอยู่ในตารางแล้ว กรุณาตรวจสอบรายการ", "แจ้งเตือน")
                Return False
            End If

            Dim inputTableData = GetInputProductForTransform(inputPipeID)
            If inputTableData.Rows.Count = 0 Then Return False
            sourceInputRow = AddCustomerOrderInputRow(inputTableData.Rows(0), inputQty)
        End If
        Rows_level()

        ' The row number is read only after the row exists, because a newly added input row gets
        ' its number when it is created.
        Dim sourceInputRowNo As Integer = SafeToInteger(GetGridText(sourceInputRow, 1))
        If sourceInputRowNo <= 0 Then Return False

        outputInfo.SourceInputRowNo = sourceInputRowNo
        outputInfo.InputQtyRatio = inputQtyRatio
        outputInfo.OutputQtyRatio = outputQtyRatio
        outputInfo.AllowAutoSourceInput = False
        ' Writing the info back to Tag matters when Tag held something other than OutputRowInfo,
        ' because GetOutputRowInfo then returned a fresh object that is not yet attached to the
        ' row.
        outputRow.Tag = outputInfo
        outputRow.Cells(2).Value = GetInputProductCodeByRowNo(sourceInputRowNo)

        ' The link has already been made with the first formula at this point. The message only
        ' asks the user to check it.
        If inputTable.Rows.Count > 1 Then
            msg_confirm("สินค้าปลายทางนี้มีสูตรต้นทางมากกว่า 1 สูตรใน " & processName & vbCrLf & "ระบบเลือกสูตรแรกให้ก่อน กรุณาตรวจสอบรายการต้นทางอีกครั้ง", "แจ้งเตือน")
        End If

        Return True
    End Function


    ''' <summary>
    ''' Appends an output row filled from a GetTransformOutputs row. The output picker row is
    ''' removed first. Ratios are stored as read, so a zero ratio in the data leaves the row failing
    ''' IsTransformLinkedOutputRow. SourceItemID is DBNull, so the row is never source-locked.
    ''' Example for cell 8: 2.5 kg per unit times a qty of 4 gives 10.00.
    ''' </summary>
    Private Sub AddTransformOutputRow(transformRow As DataRow, outputQty As Decimal, sourceRowNo As Integer)
        RemoveOutputPickerRow()

        Dim rowIndex As Integer = DataGridView2_pipe_production_output.Rows.Add()
        Dim locationID As Object = If(IsDBNull(transformRow("location_id")), DBNull.Value, transformRow("location_id"))
        Dim weightStdKg = SafeToDecimal(transformRow("pipe_weight_std_kg"))
        Dim weightActualPerUnit = SafeToDecimal(transformRow("pipe_weight_actual_kg"))
        If weightActualPerUnit <= 0D Then weightActualPerUnit = weightStdKg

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
                .WeightActualUnit = weightActualPerUnit
            }
            .Cells(0).Value = "..."
            ' The row number is the grid index plus one, counting every row above it, including
            ' rows that are not data rows.
            .Cells(1).Value = rowIndex + 1
            .Cells(2).Value = GetInputProductCodeByRowNo(sourceRowNo)
            If Not IsDBNull(locationID) Then .Cells(3).Value = CInt(locationID)
            .Cells(4).Value = transformRow("pipe_code").ToString()
            .Cells(5).Value = transformRow("pipe_name").ToString()
            .Cells(6).Value = transformRow("pipe_stage").ToString()
            .Cells(7).Value = weightStdKg.ToString("#,##0.00")
            .Cells(8).Value = (weightActualPerUnit * outputQty).ToString("#,##0.00")
            .Cells(9).Value = "0"
            .Cells(10).Value = "0"
            .Cells(11).Value = "0"
            ' The "#,##0.##" format drops trailing zeros, so a qty of 15.00 shows as 15. Column 13
            ' is later read back as a fallback quantity.
            .Cells(13).Value = outputQty.ToString("#,##0.##")
        End With

        ApplyRollTemplateFromOutputPipe(CInt(transformRow("pipe_id")))
    End Sub

    ''' <summary>
    ''' A non-positive ratio is treated as 1, which keeps the division from failing. Example:
    ''' inputQty 9 with ratios 0:2 gives (9/1)*2 = 18.
    ''' </summary>
    Private Function CalculateTransformOutputQty(inputQty As Decimal, inputQtyRatio As Decimal, outputQtyRatio As Decimal) As Decimal
        If inputQtyRatio <= 0D Then inputQtyRatio = 1D
        If outputQtyRatio <= 0D Then outputQtyRatio = 1D
        Return (inputQty / inputQtyRatio) * outputQtyRatio
    End Function

    ''' <summary>
    ''' Recomputes the quantities of output rows linked to this input row after its quantity
    ''' changes, then reapplies the defect deduction and the good weight. Unlike
    ''' ApplyTransformByInputRow, a zero input quantity is not raised to 1, so the linked outputs
    ''' become 0.
    ''' </summary>
    Private Sub RecalculateTransformOutputsForInput(inputRow As DataGridViewRow)
        If inputRow Is Nothing OrElse IsInputRow(inputRow) = False Then Return

        Dim qtyOfRoll As Integer = 0
        Integer.TryParse(GetGridText(inputRow, 1), qtyOfRoll)
        If qtyOfRoll <= 0 Then Return

        Dim inputQty = GetGridDecimal(inputRow, 12)

        For Each outputRow As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If IsOutputRow(outputRow) = False Then Continue For
            If GetOutputSourceInputRowNo(outputRow) <> qtyOfRoll Then Continue For

            Dim outputInfo = GetOutputRowInfo(outputRow)
            ' Rows with a non-positive stored ratio are not transform-linked and keep their
            ' quantities.
            If outputInfo.InputQtyRatio <= 0D OrElse outputInfo.OutputQtyRatio <= 0D Then Continue For

            Dim outputQty = CalculateTransformOutputQty(inputQty, outputInfo.InputQtyRatio, outputInfo.OutputQtyRatio)
            outputInfo.OutputQtyBeforeDefective = outputQty
            outputRow.Tag = outputInfo
            ApplyOutputGoodQtyAfterDefective(outputRow)
            outputRow.Cells(8).Value = GetOutputGoodWeightActual(outputRow).ToString("#,##0.00")
        Next
    End Sub

    ''' <summary>
    ''' Relinks each output row to the first input row, in grid order, whose pipe has an active ROLL
    ''' transform to the output pipe. It runs one query per input and output pair. An output row
    ''' with no match keeps its previous link and ratios.
    ''' </summary>
    Private Sub RelinkTransformRowsFromCurrentProcessGroup()
        For Each outputRow As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If IsOutputRow(outputRow) = False Then Continue For

            Dim outputInfo = GetOutputRowInfo(outputRow)
            If outputInfo.PipeID <= 0 Then Continue For

            For Each inputRow As DataGridViewRow In DataGridView1_pipe_production_input.Rows
                If IsInputRow(inputRow) = False Then Continue For

                Dim inputInfo = GetInputRowInfo(inputRow)
                If inputInfo.PipeID <= 0 Then Continue For

                Dim ratio = GetTransformRatio(inputInfo.PipeID, outputInfo.PipeID, "ROLL")
                If ratio Is Nothing Then Continue For

                outputInfo.InputQtyRatio = ratio.Item1
                outputInfo.OutputQtyRatio = ratio.Item2
                outputInfo.SourceInputRowNo = SafeToInteger(GetGridText(inputRow, 1))
                outputRow.Tag = outputInfo
                outputRow.Cells(2).Value = GetInputProductCodeByRowNo(outputInfo.SourceInputRowNo)
                Exit For
            Next
        Next
    End Sub

    ''' <summary>
    ''' Returns the ratios of the earliest active transform between two pipes, or Nothing when there
    ''' is none. A non-positive ratio is returned as 1, so any tuple returned holds two positive
    ''' values.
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
        Dim tb = cmd_excuteTeDataTable()
        If tb.Rows.Count = 0 Then Return Nothing

        Dim inputQtyRatio = SafeToDecimal(tb.Rows(0)("input_qty_ratio"))
        Dim outputQtyRatio = SafeToDecimal(tb.Rows(0)("output_qty_ratio"))
        If inputQtyRatio <= 0D Then inputQtyRatio = 1D
        If outputQtyRatio <= 0D Then outputQtyRatio = 1D
        Return Tuple.Create(inputQtyRatio, outputQtyRatio)
    End Function

    ''' <summary>
    ''' Returns 0 for Nothing, DBNull or text that is not a whole number, so "3.5" also gives 0.
    ''' </summary>
    Private Function SafeToInteger(value As Object) As Integer
        Dim result As Integer = 0
        If value Is Nothing OrElse IsDBNull(value) Then Return result
        Integer.TryParse(value.ToString(), result)
        Return result
    End Function

    ''' <summary>
    ''' Returns the number of the first input row, in grid order, that has a positive number, or 0
    ''' when there is none.
    ''' </summary>
    Private Function GetDefaultSourceInputRowNo() As Integer
        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If IsInputRow(row) = False Then Continue For

            Dim rowNo As Integer = 0
            Integer.TryParse(GetGridText(row, 1), rowNo)
            If rowNo > 0 Then Return rowNo
        Next

        Return 0
    End Function


    ''' <summary>
    ''' A row counts as transform-linked only when it has a source row number and both ratios are
    ''' positive.
    ''' </summary>
    Private Function IsTransformLinkedOutputRow(row As DataGridViewRow) As Boolean
        If IsOutputRow(row) = False Then Return False

        Dim info = GetOutputRowInfo(row)
        Return info.SourceInputRowNo > 0 AndAlso info.InputQtyRatio > 0D AndAlso info.OutputQtyRatio > 0D
    End Function

    Private Function GetTransformLinkedOutputRowsForInput(inputRow As DataGridViewRow) As List(Of DataGridViewRow)
        Dim result As New List(Of DataGridViewRow)
        If IsInputRow(inputRow) = False Then Return result

        Dim inputRowNo As Integer = SafeToInteger(GetGridText(inputRow, 1))
        If inputRowNo <= 0 Then Return result

        For Each outputRow As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If IsTransformLinkedOutputRow(outputRow) = False Then Continue For
            If GetOutputSourceInputRowNo(outputRow) = inputRowNo Then result.Add(outputRow)
        Next

        Return result
    End Function

    ''' <summary>
    ''' Rows are excluded by reference, which lets a caller count the other outputs still tied to an
    ''' input row while leaving one out.
    ''' </summary>
    Private Function CountOtherTransformLinkedOutputRowsForInput(excludedOutputRow As DataGridViewRow, inputRow As DataGridViewRow) As Integer
        If IsInputRow(inputRow) = False Then Return 0

        Dim inputRowNo As Integer = SafeToInteger(GetGridText(inputRow, 1))
        If inputRowNo <= 0 Then Return 0

        Dim count As Integer = 0
        For Each outputRow As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If outputRow Is excludedOutputRow Then Continue For
            If IsTransformLinkedOutputRow(outputRow) = False Then Continue For
            If GetOutputSourceInputRowNo(outputRow) = inputRowNo Then count += 1
        Next

        Return count
    End Function

    ''' <summary>
    ''' Returns Nothing when the row is not linked or when no input row carries its source number.
    ''' </summary>
    Private Function GetTransformLinkedInputRowForOutput(outputRow As DataGridViewRow) As DataGridViewRow
        If IsTransformLinkedOutputRow(outputRow) = False Then Return Nothing
        Return GetInputRowByRowNo(GetOutputSourceInputRowNo(outputRow))
    End Function

    ''' <summary>
    ''' Rows are removed in descending index order from a snapshot list, so each removal leaves the
    ''' positions of the rows still to be removed unchanged. Rows belonging to another grid, or
    ''' already removed, are skipped.
    ''' </summary>
    Private Sub RemoveGridRows(grid As DataGridView, rows As List(Of DataGridViewRow))
        If grid Is Nothing OrElse rows Is Nothing OrElse rows.Count = 0 Then Return

        For Each targetRow As DataGridViewRow In rows.OrderByDescending(Function(x) x.Index).ToList()
            If targetRow IsNot Nothing AndAlso targetRow.DataGridView Is grid Then
                grid.Rows.Remove(targetRow)
            End If
        Next
    End Sub


    ''' <summary>
    ''' Prefers the number stored in Tag, then falls back to parsing column 2. That column holds the
    ''' source product code, so the fallback works only when it shows the row number itself.
    ''' GetInputProductCodeByRowNo writes the number there when the product code is blank.
    ''' </summary>
    Private Function GetOutputSourceInputRowNo(row As DataGridViewRow) As Integer
        If row Is Nothing Then Return 0

        Dim outputInfo As OutputRowInfo = TryCast(row.Tag, OutputRowInfo)
        If outputInfo IsNot Nothing AndAlso outputInfo.SourceInputRowNo > 0 Then
            Return outputInfo.SourceInputRowNo
        End If

        Dim value As Object = row.Cells(2).Value
        If value Is Nothing OrElse IsDBNull(value) Then Return 0

        Dim result As Integer = 0
        Integer.TryParse(value.ToString(), result)
        Return result
    End Function

    ''' <summary>
    ''' Returns the input row's product code from column 3, then the row number as text, or "" when
    ''' no such row exists.
    ''' </summary>
    Private Function GetInputProductCodeByRowNo(rowNo As Integer) As String
        Dim row As DataGridViewRow = GetInputRowByRowNo(rowNo)
        If row Is Nothing Then Return ""

        Dim productCode As String = GetGridText(row, 3)
        If productCode.Trim() <> "" Then Return productCode
        Return rowNo.ToString()
    End Function

    ''' <summary>
    ''' Matches by text, so a column 1 value such as "01" does not match row number 1.
    ''' </summary>
    Private Function GetInputRowByRowNo(rowNo As Integer) As DataGridViewRow
        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If IsInputRow(row) = False Then Continue For
            If GetGridText(row, 1) = rowNo.ToString() Then Return row
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' InputID values are compared through their string forms. The method returns 0 when no row
    ''' matches or when the matched row's number cannot be parsed.
    ''' </summary>
    Private Function GetInputRowNoByInputID(inputIDValue As Object) As Integer
        If inputIDValue Is Nothing OrElse IsDBNull(inputIDValue) Then Return 0

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If IsInputRow(row) = False Then Continue For

            Dim info = GetInputRowInfo(row)
            If info.InputID IsNot Nothing AndAlso IsDBNull(info.InputID) = False AndAlso info.InputID.ToString() = inputIDValue.ToString() Then
                Dim rowNo As Integer = 0
                Integer.TryParse(GetGridText(row, 1), rowNo)
                Return rowNo
            End If
        Next

        Return 0
    End Function

    ''' <summary>
    ''' The map from input row number to ID takes priority over the SourceInputID already stored in
    ''' Tag. DBNull is returned when neither source gives a value.
    ''' </summary>
    Private Function GetSourceInputIDForOutput(row As DataGridViewRow, inputIDMap As Dictionary(Of Integer, Integer)) As Object
        Dim inputRowNo As Integer = GetOutputSourceInputRowNo(row)
        If inputRowNo > 0 AndAlso inputIDMap IsNot Nothing AndAlso inputIDMap.ContainsKey(inputRowNo) Then
            Return inputIDMap(inputRowNo)
        End If

        Dim outputInfo = GetOutputRowInfo(row)
        If outputInfo.SourceInputID IsNot Nothing AndAlso IsDBNull(outputInfo.SourceInputID) = False Then
            Return outputInfo.SourceInputID
        End If

        Return DBNull.Value
    End Function


    ''' <summary>
    ''' Input and output rows use the same test, a committed row with any Tag, so the test does not
    ''' check which grid the row belongs to.
    ''' </summary>
    Private Function IsInputRow(row As DataGridViewRow) As Boolean
        Return row IsNot Nothing AndAlso row.IsNewRow = False AndAlso row.Tag IsNot Nothing
    End Function

    ''' <summary>
    ''' Picker rows have no Tag and are recognised only by the marker text in column 4.
    ''' </summary>
    Private Function IsInputPickerRow(row As DataGridViewRow) As Boolean
        If row Is Nothing OrElse row.IsNewRow Then Return False
        If row.Tag IsNot Nothing Then Return False
        Return GetGridText(row, 4) = InputPickerRowText
    End Function

    ''' <summary>
    ''' Output picker rows are recognised by the marker text in column 5 instead.
    ''' </summary>
    Private Function IsOutputPickerRow(row As DataGridViewRow) As Boolean
        If row Is Nothing OrElse row.IsNewRow Then Return False
        If row.Tag IsNot Nothing Then Return False
        Return GetGridText(row, 5) = OutputPickerRowText
    End Function

    Private Function IsOutputRow(row As DataGridViewRow) As Boolean
        Return row IsNot Nothing AndAlso row.IsNewRow = False AndAlso row.Tag IsNot Nothing
    End Function

    ''' <summary>
    ''' An output row is source-locked when SourceItemID holds a real value, neither Nothing nor
    ''' DBNull.
    ''' </summary>
    Private Function IsSourceLockedOutputRow(row As DataGridViewRow) As Boolean
        If IsOutputRow(row) = False Then Return False
        Dim info = GetOutputRowInfo(row)
        Return info.SourceItemID IsNot Nothing AndAlso IsDBNull(info.SourceItemID) = False
    End Function

    ''' <summary>
    ''' Never returns Nothing. When Tag is not an InputRowInfo, changes made to the fresh object are
    ''' lost unless it is assigned to Tag.
    ''' </summary>
    Private Function GetInputRowInfo(row As DataGridViewRow) As InputRowInfo
        Dim info = TryCast(row.Tag, InputRowInfo)
        If info Is Nothing Then info = New InputRowInfo()
        Return info
    End Function

    ''' <summary>
    ''' Same pattern as GetInputRowInfo. This is why callers assign the info back to outputRow.Tag
    ''' after changing it.
    ''' </summary>
    Private Function GetOutputRowInfo(row As DataGridViewRow) As OutputRowInfo
        Dim info = TryCast(row.Tag, OutputRowInfo)
        If info Is Nothing Then info = New OutputRowInfo()
        Return info
    End Function

    ''' <summary>
    ''' Returns the SourceItemID of the first output row, in grid order, whose value is not DBNull.
    ''' It returns DBNull when no row qualifies.
    ''' </summary>
    Private Function GetDefaultOutputSourceItemID() As Object
        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If IsOutputRow(row) = False Then Continue For

            Dim outputInfo = GetOutputRowInfo(row)
            If IsDBNull(outputInfo.SourceItemID) = False Then Return outputInfo.SourceItemID
        Next

        Return DBNull.Value
    End Function

    ''' <summary>
    ''' Gives "" for a missing row or an empty cell and trims everything else, so callers compare
    ''' clean text.
    ''' </summary>
    Private Function GetGridText(row As DataGridViewRow, columnIndex As Integer) As String
        If row Is Nothing OrElse row.Cells(columnIndex).Value Is Nothing Then Return ""
        Return row.Cells(columnIndex).Value.ToString().Trim()
    End Function

    ''' <summary>
    ''' Commas are stripped before parsing, so a displayed "1,234.50" reads back as 1234.5.
    ''' Unparsable text gives 0.
    ''' </summary>
    Private Function GetGridDecimal(row As DataGridViewRow, columnIndex As Integer) As Decimal
        Dim rawText As String = GetGridText(row, columnIndex).Replace(",", "")
        Dim parsedValue As Decimal = 0D
        Decimal.TryParse(rawText, parsedValue)
        Return parsedValue
    End Function

    ''' <summary>
    ''' Reads a TextBox the same way as GetGridDecimal, and returns 0 when the box is Nothing.
    ''' </summary>
    Private Function GetTextBoxDecimal(textBox As TextBox) As Decimal
        If textBox Is Nothing Then Return 0D

        Dim rawText As String = textBox.Text.Trim().Replace(",", "")
        Dim parsedValue As Decimal = 0D
        Decimal.TryParse(rawText, parsedValue)
        Return parsedValue
    End Function

    ''' <summary>
    ''' Returns 0 for Nothing, DBNull or an unparsable value.
    ''' </summary>
    Private Function SafeToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D

        Dim parsedValue As Decimal = 0D
        Decimal.TryParse(value.ToString(), parsedValue)
        Return parsedValue
    End Function


    ''' <summary>
    ''' Takes the date from the production date picker and the time of day from timeValue. Example:
    ''' a production date of the 5th and a timeValue of 14:30 on any day give 14:30 on the 5th.
    ''' </summary>
    Private Function CombineProductionDateAndTime(timeValue As DateTime) As DateTime
        Dim result As DateTime = DateTime_production_date.Value.Date
        Return result.Add(timeValue.TimeOfDay)
    End Function

    ''' <summary>
    ''' True for Nothing, blank text or the literal filter label compared here.
    ''' </summary>
    Private Function IsBlankOrAll(value As String) As Boolean
        Return value Is Nothing OrElse value.Trim() = "" OrElse value.Trim() = "ทั้งหมด"
    End Function

    ''' <summary>
    ''' A SqlTransaction's Connection becomes Nothing once it has been committed or rolled back, so
    ''' finished transactions are skipped. Any error raised by Rollback is swallowed.
    ''' </summary>
    Private Sub RollbackTransactionIfActive(transaction As SqlClient.SqlTransaction)
        If transaction Is Nothing Then Return
        If transaction.Connection Is Nothing Then Return

        Try
            transaction.Rollback()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Column 3 holds the location ID. Blank or non-integer values become DBNull, so the result can
    ''' be written directly as a database parameter value.
    ''' </summary>
    Private Function GetOutputLocationID(row As DataGridViewRow) As Object
        Dim value As Object = row.Cells(3).Value
        If value Is Nothing OrElse IsDBNull(value) OrElse value.ToString().Trim() = "" Then Return DBNull.Value

        Dim result As Integer = 0
        If Integer.TryParse(value.ToString(), result) Then Return result
        Return DBNull.Value
    End Function

End Class
