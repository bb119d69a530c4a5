' Loads saved cut-production outputs into the output grid and keeps the input and output grids in
' step while the user edits them. Each real data row carries a row-info object in its Tag that
' holds keys and a pre-defective base quantity; the editing handlers read and rewrite this object
' together with the visible cells. A cell edit first recalculates that row's actual weight and
' good quantity, then CalculateTotal recomputes the summary text boxes from the cells it just
' wrote. Rows_level renumbers both grids and remaps output links to their new input numbers, then
' recolours the editable cells. Each grid shows one placeholder picker row only while it has no
' data rows, and a validation pass rejects two input rows with the same pipe, warehouse and
' location.
Partial Public Class frmPipeCut
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub LoadProductionCutOutputs(ByVal productionID As Integer)

        ' Outputs come back sorted by source item and output id, so a source item's rows arrive
        ' together; the left join keeps outputs whose product is missing, and ISNULL turns the
        ' product columns into empty text.
        M_cd.Sql = "
            SELECT
                outp.*,
                ISNULL(prd.pipe_code, N'') AS pipe_code,
                ISNULL(prd.pipe_name, N'') AS pipe_name,
                ISNULL(prd.pipe_tolerance, N'') AS pipe_tolerance
            FROM tbl_pipe_production_output outp
            LEFT JOIN tbl_pipe_product prd ON outp.pipe_id = prd.pipe_id
            WHERE outp.production_id = '" & productionID.ToString() & "'
            ORDER BY outp.source_item_id, outp.output_id
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        ' The grid is rebuilt from scratch on each load, so rows already in it are discarded.
        DataGridView2_pipe_production_output.Rows.Clear()

        ' Maps a pipe|item|input key to the grid row that later rows with the same key fold into
        ' as extra columns.
        Dim goodRowByKey As New Dictionary(Of String, DataGridViewRow)

        For Each dHead As DataRow In dt.Rows

            ' Key example: pipe 5, item 9, null input gives "5|9|", because a DBNull becomes empty
            ' text.
            Dim key As String =
                dHead("pipe_id").ToString() & "|" &
                dHead("source_item_id").ToString() & "|" &
                dHead("source_input_id").ToString()
            Dim outputType As String = dHead("output_type").ToString()
            Dim sourceInputRowNo As Integer = GetInputRowNoByInputID(If(IsDBNull(dHead("source_input_id")), DBNull.Value, dHead("source_input_id")))

            ' A row of the type handled here always gets its own grid line, and any other type
            ' also does when no line exists yet for its key; a later line of this type for the
            ' same key replaces the dictionary entry, so later rows fold into the newest line.
            If outputType = "สินค้าดี" OrElse Not goodRowByKey.ContainsKey(key) Then

                Dim i = DataGridView2_pipe_production_output.Rows.Add()
                With DataGridView2_pipe_production_output.Rows(i)
                    .Height = 28
                    .Tag = New OutputRowInfo With {
                        .SourceInputID = If(IsDBNull(dHead("source_input_id")), DBNull.Value, dHead("source_input_id")),
                        .SourceInputRowNo = sourceInputRowNo,
                        .PipeID = CInt(dHead("pipe_id")),
                        .SourceDocumentID = If(IsDBNull(dHead("source_document_id")), 0, CInt(dHead("source_document_id"))),
                        .SourceItemID = If(IsDBNull(dHead("source_item_id")), DBNull.Value, dHead("source_item_id")),
                        .WarehouseID = If(IsDBNull(dHead("warehouse_id")), DBNull.Value, dHead("warehouse_id")),
                        .LocationID = If(IsDBNull(dHead("location_id")), DBNull.Value, dHead("location_id")),
                        .PipeStage = dHead("pipe_stage").ToString(),
                        .OutputQtyBeforeDefective = SafeToDecimal(dHead("quantity")) + SafeToDecimal(dHead("pipe_defective"))
                    }
                    .Cells(0).Value = "..."
                    ' Column 1 starts as the position in the grid, and Rows_level later renumbers
                    ' it.
                    .Cells(1).Value = i + 1
                    If sourceInputRowNo > 0 Then .Cells(2).Value = GetInputProductCodeByRowNo(sourceInputRowNo)
                    If Not IsDBNull(dHead("location_id")) Then .Cells(3).Value = CInt(dHead("location_id"))
                    .Cells(4).Value = dHead("pipe_code").ToString()
                    .Cells(5).Value = dHead("pipe_name").ToString()
                    .Cells(6).Value = dHead("pipe_tolerance").ToString()
                    .Cells(7).Value = SafeToDecimal(dHead("weight_std_kg")).ToString("#,##0.00")
                    .Cells(8).Value = SafeToDecimal(dHead("weight_actual_kg")).ToString("#,##0.00")
                    ' Columns 9 and 10 start at zero and are filled only when a matching row of
                    ' the other types follows for the same key.
                    .Cells(9).Value = "0"
                    .Cells(10).Value = "0"
                    .Cells(11).Value = SafeToDecimal(dHead("pipe_defective")).ToString("#,##0")
                    .Cells(12).Value = dHead("output_remark").ToString()
                    .Cells(13).Value = SafeToDecimal(dHead("quantity")).ToString("#,##0")
                End With
                goodRowByKey(key) = DataGridView2_pipe_production_output.Rows(i)
            Else
                ' The remaining types never get their own line here; each one writes its quantity
                ' into a column of the line already stored for its key.
                Dim r = goodRowByKey(key)
                If outputType = "ท่อข้อต่อ" Then
                    r.Cells(9).Value = SafeToDecimal(dHead("quantity")).ToString("#,##0.##")
                ElseIf outputType = "ท่อแตก" Then
                    r.Cells(10).Value = SafeToDecimal(dHead("quantity")).ToString("#,##0.##")
                ElseIf outputType = "ท่อตำหนิ" Then
                    Dim defectiveQty As Decimal = SafeToDecimal(dHead("quantity"))
                    Dim defectiveInfo = GetOutputRowInfo(r)
                    ' The base becomes the line's current good quantity plus this defective
                    ' quantity: good 10 and defective 3 give base 13. The good quantity then works
                    ' out as 13 - 3 = 10, so the good count stays the same and only the defective
                    ' column changes.
                    defectiveInfo.OutputQtyBeforeDefective = GetGridDecimal(r, 13) + defectiveQty
                    r.Tag = defectiveInfo
                    r.Cells(11).Value = defectiveQty.ToString("#,##0.##")
                    ApplyOutputGoodQtyAfterDefective(r)
                    r.Cells(8).Value = GetOutputGoodWeightActual(r).ToString("#,##0.00")
                End If
            End If
        Next

        ' An empty result leaves only the placeholder picker row.
        If CountOutputRows() = 0 Then AddOutputPickerRow()

    End Sub

    Private Sub DataGridView_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1_pipe_production_input.CellEndEdit, DataGridView2_pipe_production_output.CellEndEdit
        ' The row recalculation must run before the totals, because CalculateTotal reads the
        ' weight cells that this step rewrites.
        RecalculateWeightActualOnQtyChanged(TryCast(sender, DataGridView), e)
        CalculateTotal()
    End Sub

    Private Sub DataGridView1_pipe_production_input_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DataGridView1_pipe_production_input.CurrentCellDirtyStateChanged
        If DataGridView1_pipe_production_input.CurrentCell Is Nothing Then Return
        If DataGridView1_pipe_production_input.CurrentCell.ColumnIndex <> 2 Then Return
        ' Commits the location cell as soon as it becomes dirty, so CellValueChanged fires and the
        ' row's Tag updates without the user leaving the cell.
        If DataGridView1_pipe_production_input.IsCurrentCellDirty Then
            DataGridView1_pipe_production_input.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    Private Sub DataGridView1_pipe_production_input_CellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1_pipe_production_input.CellValueChanged
        If e.RowIndex < 0 Then Return
        If e.ColumnIndex <> 2 Then Return
        ApplyInputLocationSelection(DataGridView1_pipe_production_input.Rows(e.RowIndex))
    End Sub

    Private Sub ProductionGrid_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles DataGridView1_pipe_production_input.DataError, DataGridView2_pipe_production_output.DataError
        ' Cell values that do not fit a column, such as a location id missing from a dropdown
        ' list, are silently ignored instead of raising an exception.
        e.ThrowException = False
    End Sub

    Private Sub ApplyInputLocationSelection(ByVal row As DataGridViewRow)
        If row Is Nothing OrElse Not IsInputRow(row) Then Return

        ' A value of zero or less, for example from an empty cell, leaves the Tag's location and
        ' warehouse unchanged.
        Dim selectedLocationID As Integer = SafeToInteger(row.Cells(2).Value)
        If selectedLocationID <= 0 Then Return

        Dim info = GetInputRowInfo(row)
        info.LocationID = selectedLocationID
        ' The warehouse is looked up from the chosen location, and the current warehouse is passed
        ' in as the fallback.
        info.WarehouseID = GetWarehouseIDByLocation(selectedLocationID, info.WarehouseID)
        row.Tag = info
    End Sub

    Private Sub RecalculateWeightActualOnQtyChanged(ByVal grid As DataGridView, ByVal e As DataGridViewCellEventArgs)
        If grid Is Nothing OrElse e.RowIndex < 0 Then Return

        If grid Is DataGridView1_pipe_production_input Then
            If e.ColumnIndex <> 12 Then Return
            Dim row = grid.Rows(e.RowIndex)
            If Not IsInputRow(row) Then Return
            ' Input actual weight is the unit weight times the quantity in column 12; for example,
            ' 2.5 kg × 4 gives 10.00.
            row.Cells(7).Value = (GetInputWeightActualUnit(row) * GetGridDecimal(row, 12)).ToString("#,##0.00")
            ' Output rows derived from this input are recomputed after its weight changes.
            RecalculateTransformOutputsForInput(row)
            Return
        End If

        If grid Is DataGridView2_pipe_production_output Then
            If e.ColumnIndex <> 13 AndAlso e.ColumnIndex <> 11 Then Return
            Dim row = grid.Rows(e.RowIndex)
            If Not IsOutputRow(row) Then Return
            ' Editing the good quantity resets the base to good plus defective; editing the
            ' defective quantity keeps the base and recomputes the good quantity from it. The two
            ' paths are opposite directions of the same rule: base = good + defective.
            If e.ColumnIndex = 13 Then UpdateOutputBaseQtyFromGoodQty(row)
            If e.ColumnIndex = 11 Then ApplyOutputGoodQtyAfterDefective(row)
            row.Cells(8).Value = GetOutputGoodWeightActual(row).ToString("#,##0.00")
        End If
    End Sub

    ''' <summary>
    ''' Returns the product of two numeric grid cells chosen by column index.
    ''' </summary>
    Private Function CalculateRowActualWeight(
        ByVal row As DataGridViewRow,
        ByVal weightPerUnitColumnIndex As Integer,
        ByVal qtyColumnIndex As Integer
    ) As Decimal
        Dim weightPerUnit As Decimal = GetGridDecimal(row, weightPerUnitColumnIndex)
        Dim qty As Decimal = GetGridDecimal(row, qtyColumnIndex)
        Return weightPerUnit * qty
    End Function

    Private Function GetOutputGoodQty(ByVal row As DataGridViewRow) As Decimal
        If row Is Nothing Then Return 0D

        Dim goodQty As Decimal = GetGridDecimal(row, 13)
        ' A negative good quantity counts as zero in weight and totals.
        If goodQty < 0 Then Return 0D
        Return goodQty
    End Function

    Private Sub UpdateOutputBaseQtyFromGoodQty(ByVal row As DataGridViewRow)
        If row Is Nothing Then Return

        Dim info = GetOutputRowInfo(row)
        ' For example, good 8 and defective 2 store a base of 12 → 10.
        info.OutputQtyBeforeDefective = GetGridDecimal(row, 13) + GetGridDecimal(row, 11)
        row.Tag = info
    End Sub

    Private Sub ApplyOutputGoodQtyAfterDefective(ByVal row As DataGridViewRow)
        If row Is Nothing Then Return

        Dim info = GetOutputRowInfo(row)
        ' A missing or zero base, as on a row created without one, is rebuilt from the current
        ' cells before it is used.
        If info.OutputQtyBeforeDefective <= 0 Then
            info.OutputQtyBeforeDefective = GetGridDecimal(row, 13) + GetGridDecimal(row, 11)
        End If

        ' For example, base 12 and defective 5 give good 7; a defective count above the base gives
        ' 0 rather than a negative value.
        Dim goodQty As Decimal = info.OutputQtyBeforeDefective - GetGridDecimal(row, 11)
        If goodQty < 0 Then goodQty = 0D

        row.Tag = info
        row.Cells(13).Value = goodQty.ToString("#,##0.##")
    End Sub

    Private Function GetOutputGoodWeightActual(ByVal row As DataGridViewRow) As Decimal
        If row Is Nothing Then Return 0D
        ' The good weight counts only the good pieces: for example, 1.2 kg × 7 gives 8.40.
        Return GetOutputWeightActualUnit(row) * GetOutputGoodQty(row)
    End Function

    Private Function GetInputWeightActualUnit(ByVal row As DataGridViewRow) As Decimal
        Dim info = TryCast(row.Tag, InputRowInfo)
        ' A positive unit weight stored in the Tag takes priority, and the visible column 6 value
        ' is used only as a fallback.
        If info IsNot Nothing AndAlso info.WeightActualUnit > 0 Then Return info.WeightActualUnit
        Return GetGridDecimal(row, 6)
    End Function

    Private Function GetOutputWeightActualUnit(ByVal row As DataGridViewRow) As Decimal
        Dim info = TryCast(row.Tag, OutputRowInfo)
        If info IsNot Nothing AndAlso info.WeightActualUnit > 0 Then Return info.WeightActualUnit
        ' The output grid keeps its fallback unit weight in column 7, one column to the left of
        ' the input grid's.
        Return GetGridDecimal(row, 7)
    End Function


    Private Sub DataGridView2_pipe_production_output_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView2_pipe_production_output.EditingControlShowing
        If DataGridView2_pipe_production_output.CurrentCell Is Nothing Then Return
        ' The editor control for output column 2 gets the same link colours as the cell itself, so
        ' the colour stays the same while editing.
        If DataGridView2_pipe_production_output.CurrentCell.ColumnIndex = 2 Then
            e.Control.BackColor = SourceLinkColumnColor
            e.Control.ForeColor = SourceLinkColumnForeColor
        Else
            e.Control.BackColor = DataGridView2_pipe_production_output.DefaultCellStyle.BackColor
            e.Control.ForeColor = DataGridView2_pipe_production_output.DefaultCellStyle.ForeColor
        End If
    End Sub

    Private Sub DataGridView2_pipe_production_output_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles DataGridView2_pipe_production_output.CellFormatting
        If e.RowIndex < 0 Then Return
        If e.ColumnIndex <> 2 Then Return

        e.CellStyle.BackColor = SourceLinkColumnColor
        e.CellStyle.ForeColor = SourceLinkColumnForeColor
        ' Selection colours are overridden as well, so the link column keeps its colours when
        ' selected.
        e.CellStyle.SelectionBackColor = SourceLinkColumnColor
        e.CellStyle.SelectionForeColor = SourceLinkColumnForeColor
    End Sub


    Friend Sub CalculateTotal()

        Dim totalInputQty As Decimal = 0D
        Dim totalInputWeight As Decimal = 0D
        Dim totalInputWeightActual As Decimal = 0D
        Dim totalOutputQty As Decimal = 0D
        Dim totalOutputWeight As Decimal = 0D
        Dim totalOutputDefective As Decimal = 0D

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For
            ' Input standard weight is column 6 times the quantity, while actual weight sums the
            ' column 7 values already computed per row.
            Dim qty As Decimal = GetGridDecimal(row, 12)
            totalInputQty = totalInputQty + qty
            totalInputWeight = totalInputWeight + (GetGridDecimal(row, 6) * qty)
            totalInputWeightActual = totalInputWeightActual + GetGridDecimal(row, 7)
        Next

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For
            ' Output quantity counts only good pieces, with negative values counted as zero, and
            ' defective pieces are totalled separately from column 11.
            totalOutputQty = totalOutputQty + GetOutputGoodQty(row)
            totalOutputWeight = totalOutputWeight + GetGridDecimal(row, 8)
            totalOutputDefective = totalOutputDefective + GetGridDecimal(row, 11)
        Next

        txt_input_qty_total.Text = totalInputQty.ToString("#,##0")
        txt_input_weight_std_total.Text = totalInputWeight.ToString("#,##0.00")
        txt_input_weight_actual_total.Text = totalInputWeightActual.ToString("#,##0.00")
        txt_output_product_qty_total.Text = totalOutputQty.ToString("#,##0")
        txt_output_product_weight_total.Text = totalOutputWeight.ToString("#,##0.00")
        txt_output_defective_qty_total.Text = totalOutputDefective.ToString("#,##0")
        ' The difference is input actual weight minus output good weight: 120.00 - 112.50 gives
        ' 7.50.
        txt_weight_difference.Text = (totalInputWeightActual - totalOutputWeight).ToString("#,##0.00")

    End Sub


    Private Sub Rows_level()

        ' Maps each input row's number before renumbering to its new number, so output rows that
        ' point at old numbers can be remapped.
        Dim inputRowNoByInputID As New Dictionary(Of Integer, Integer)
        Dim displayLevel As Integer = 1

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If IsInputRow(row) Then
                ' Column 1 is read before it is overwritten, so the key is the number the row
                ' showed before this pass.
                Dim inputID As Integer = SafeToInteger(GetGridText(row, 1))
                row.Cells(1).Value = displayLevel
                ' Only the first row showing a given number is mapped, and blank or zero numbers
                ' are skipped.
                If inputID > 0 AndAlso Not inputRowNoByInputID.ContainsKey(inputID) Then inputRowNoByInputID.Add(inputID, displayLevel)
                displayLevel = displayLevel + 1
            ElseIf IsInputPickerRow(row) Then
                row.Cells(1).Value = ""
            End If
        Next

        displayLevel = 1

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If IsOutputRow(row) Then
                row.Cells(1).Value = displayLevel
                displayLevel = displayLevel + 1
            ElseIf IsOutputPickerRow(row) Then
                row.Cells(1).Value = ""
            End If
        Next

        ' Example: inputs shown as 1, 3, 4 after a deletion become 1, 2, 3; an output linked to 3
        ' is relinked to 2, and an output linked to 2 is left as it was.
        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For
            Dim outputSourceInputRowNo As Integer = GetOutputSourceInputRowNo(row)
            If outputSourceInputRowNo <= 0 OrElse Not inputRowNoByInputID.ContainsKey(outputSourceInputRowNo) Then Continue For
            Dim outputInfo = GetOutputRowInfo(row)
            outputInfo.SourceInputRowNo = inputRowNoByInputID(outputSourceInputRowNo)
            row.Tag = outputInfo
            ApplyOutputSourceInputDisplay(row)
        Next

        ' Run after the links are remapped, so the source dropdown items match the new numbering.
        RefreshOutputSourceInputItems()

        ' Recolouring comes last because the row set and row kinds may have changed above.
        ApplyEditableCellColor()

    End Sub

    Private Sub ApplyEditableColumnDefaultColor(ByVal grid As DataGridView, ByVal columnIndexes() As Integer)

        For Each columnIndex As Integer In columnIndexes
            If columnIndex < 0 OrElse columnIndex >= grid.Columns.Count Then Continue For
            ' Sets the column default, which applies to every cell in the column that has no style
            ' of its own.
            grid.Columns(columnIndex).DefaultCellStyle.BackColor = Color.PaleGreen
        Next

    End Sub

    Private Sub ApplyEditableCellColor()

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            ' Rows that are not data rows get an empty column list, so their cells are only reset
            ' and none are highlighted.
            ApplyEditableCellColorToRow(row, If(IsInputRow(row), InputEditableColumns, New Integer() {}))
            If IsInputRow(row) Then ApplySourceLinkCellColor(row, 3)
        Next

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            ApplyEditableCellColorToRow(row, If(IsOutputRow(row), OutputEditableColumns, New Integer() {}))
            If IsOutputRow(row) Then
                ApplySourceLinkCellColor(row, 2)
                ApplySourceLinkCellForeColor(row, 4)
            End If
        Next

    End Sub

    Private Sub ApplySourceLinkCellColor(ByVal row As DataGridViewRow, ByVal columnIndex As Integer)

        ' The grid's uncommitted new row is skipped, so styling does not touch it.
        If row Is Nothing OrElse row.IsNewRow Then Return
        If columnIndex < 0 OrElse columnIndex >= row.Cells.Count Then Return
        row.Cells(columnIndex).Style.BackColor = SourceLinkColumnColor
        row.Cells(columnIndex).Style.ForeColor = SourceLinkColumnForeColor

    End Sub

    Private Sub ApplySourceLinkCellForeColor(ByVal row As DataGridViewRow, ByVal columnIndex As Integer)

        If row Is Nothing OrElse row.IsNewRow Then Return
        If columnIndex < 0 OrElse columnIndex >= row.Cells.Count Then Return
        row.Cells(columnIndex).Style.ForeColor = SourceLinkColumnForeColor

    End Sub

    Private Sub ApplyEditableCellColorToRow(ByVal row As DataGridViewRow, ByVal columnIndexes() As Integer)

        If row Is Nothing OrElse row.IsNewRow Then Return

        ' All cell backgrounds are cleared first, so a column that is no longer editable loses its
        ' earlier highlight.
        For Each cell As DataGridViewCell In row.Cells
            cell.Style.BackColor = Color.Empty
        Next

        For Each columnIndex As Integer In columnIndexes
            If columnIndex < 0 OrElse columnIndex >= row.Cells.Count Then Continue For
            row.Cells(columnIndex).Style.BackColor = Color.PaleGreen
        Next

    End Sub

    Private Sub AddInputPickerRow()

        ' When data rows exist, this call removes any picker row instead of adding one, so the
        ' picker appears only in an empty grid.
        If CountInputRows() > 0 Then
            RemoveInputPickerRow()
            Return
        End If
        ' A second call on an empty grid does not add a second picker.
        If HasInputPickerRow() Then Return
        Dim idx = DataGridView1_pipe_production_input.Rows.Add()
        With DataGridView1_pipe_production_input.Rows(idx)
            .Height = 28
            ' A Nothing Tag keeps the picker from being treated as a data row by code that reads
            ' row-info objects.
            .Tag = Nothing
            .Cells(0).Value = "..."
            .Cells(1).Value = ""
            .Cells(4).Value = InputPickerRowText
            .Cells(4).Style.ForeColor = Color.Gray
            .Cells(4).Style.Font = New Font(DataGridView1_pipe_production_input.Font, FontStyle.Italic)
        End With

    End Sub

    Private Sub RemoveInputPickerRow()

        Dim lastIndex = DataGridView1_pipe_production_input.Rows.Count - 1
        ' Rows are removed from the end backwards, so indices not yet visited stay valid after
        ' each RemoveAt.
        For i = lastIndex To 0 Step -1
            If IsInputPickerRow(DataGridView1_pipe_production_input.Rows(i)) Then DataGridView1_pipe_production_input.Rows.RemoveAt(i)
        Next

    End Sub

    Private Function HasInputPickerRow() As Boolean

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If IsInputPickerRow(row) Then Return True
        Next
        Return False

    End Function

    Private Sub AddOutputPickerRow()

        ' Same rule as the input grid: the picker row and data rows never appear together.
        If CountOutputRows() > 0 Then
            RemoveOutputPickerRow()
            Return
        End If
        If HasOutputPickerRow() Then Return
        Dim idx = DataGridView2_pipe_production_output.Rows.Add()
        With DataGridView2_pipe_production_output.Rows(idx)
            .Height = 28
            .Tag = Nothing
            .Cells(0).Value = "..."
            .Cells(1).Value = ""
            .Cells(5).Value = OutputPickerRowText
            .Cells(5).Style.ForeColor = Color.Gray
            .Cells(5).Style.Font = New Font(DataGridView2_pipe_production_output.Font, FontStyle.Italic)
        End With

    End Sub

    Private Sub RemoveOutputPickerRow()

        Dim lastIndex = DataGridView2_pipe_production_output.Rows.Count - 1
        For i = lastIndex To 0 Step -1
            If IsOutputPickerRow(DataGridView2_pipe_production_output.Rows(i)) Then DataGridView2_pipe_production_output.Rows.RemoveAt(i)
        Next

    End Sub

    Private Function HasOutputPickerRow() As Boolean

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If IsOutputPickerRow(row) Then Return True
        Next
        Return False

    End Function

    Private Function ProductAlreadyExistsInInput(ByVal pipeID As String) As Boolean

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For
            Dim info = GetInputRowInfo(row)
            ' Matches by the text form of the stored pipe id, so a caller must pass the id
            ' formatted the same way, for example "15".
            If info.PipeID.ToString() = pipeID Then Return True
        Next
        Return False

    End Function

    ''' <summary>
    ''' Checks input rows first and then output rows, and returns on the first match in either grid.
    ''' </summary>
    Private Function ProductAlreadyExistsInAnyGrid(ByVal pipeID As String) As Boolean

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For
            Dim info = GetInputRowInfo(row)
            If info.PipeID.ToString() = pipeID Then Return True
        Next

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For
            Dim info = GetOutputRowInfo(row)
            If info.PipeID.ToString() = pipeID Then Return True
        Next
        Return False

    End Function

    Private Function ValidateNoDuplicateInputPipeLocationRows() As Boolean

        Dim itemasts As New Dictionary(Of String, DataGridViewRow)

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For

            ' The location cell is applied to the Tag first, so the key uses what the user chose
            ' even if no change event has fired.
            ApplyInputLocationSelection(row)
            Dim info = GetInputRowInfo(row)
            Dim locationID As Integer = SafeToInteger(info.LocationID)
            Dim warehouseID As Integer = SafeToInteger(info.WarehouseID)
            ' Rows without a pipe or location are skipped and never count as duplicates.
            If info.PipeID <= 0 OrElse locationID <= 0 Then Continue For

            ' Duplicates are judged on pipe, warehouse and location together; the same pipe in two
            ' locations is allowed.
            Dim key As String = info.PipeID.ToString() & "|" & warehouseID.ToString() & "|" & locationID.ToString()
            If itemasts.ContainsKey(key) Then
                ' On the first repeated key, a warning names the row's code and location, the
                ' location cell gets the focus, and validation stops with False.
                M_cd.msg_confirm(
                    "พบสินค้าต้นทางซ้ำในสถานที่เก็บเดียวกัน" & vbCrLf &
                    "รหัสสินค้า: " & GetGridText(row, 3) & vbCrLf &
                    "สถานที่เก็บ: " & GetGridDisplayText(row, 2) & vbCrLf &
                    "กรุณารวมจำนวนไว้ในแถวเดียว หรือเลือกสถานที่เก็บอื่น",
                    "แจ้งเตือน"
                )
                DataGridView1_pipe_production_input.CurrentCell = row.Cells(2)
                Return False
            End If

            itemasts.Add(key, row)
        Next

        Return True

    End Function

End Class
