' Handles editing on the pipe roll form's input, output, roll-spec and roll-step grids. It adds,
' removes and numbers rows, colours editable and link cells, keeps a placeholder picker row,
' totals quantities and weights, and shows the first output product's image. Rows_level renumbers
' both production grids, then re-links each output row to its source input row number, repaints
' cells and reloads the image, in that order. The spec and step grids share one set of handlers,
' and their right-click menu saves the grid's text rows as the template of the first output
' pipe_id in one SQL transaction (delete, then insert). CurrentOutputImagePipeID records which
' pipe's image is on screen, so repeated refreshes skip the database.
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing


Imports System.Data.SqlClient
Imports System.Data
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports ElvoVio._0._0.PictureSearchControl
Imports REP = Telerik.Reporting
Imports Proc = Telerik.Reporting.Processing


Partial Public Class frmPipeRoll
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Header cells (RowIndex &lt; 0) keep their own style. Column 4 gets only the link fore
    ''' colour, while column 2 gets both back and fore colours. The selection colours are set to the
    ''' same values so the link look stays when the row is selected.
    ''' </summary>
    Private Sub DataGridView2_pipe_production_output_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView2_pipe_production_output.CellFormatting
        If e.RowIndex < 0 Then Exit Sub

        If e.ColumnIndex = 4 Then
            e.CellStyle.ForeColor = SourceLinkColumnForeColor
            e.CellStyle.SelectionForeColor = SourceLinkColumnForeColor
            Exit Sub

        ElseIf e.ColumnIndex = 2 Then
            e.CellStyle.BackColor = SourceLinkColumnColor
            e.CellStyle.ForeColor = SourceLinkColumnForeColor
            e.CellStyle.SelectionBackColor = SourceLinkColumnColor
            e.CellStyle.SelectionForeColor = SourceLinkColumnForeColor
        End If
    End Sub

    ''' <summary>
    ''' Shared by the spec and step grids: column 0 ("+") inserts a blank row directly below the
    ''' clicked row, and column 1 ("-") deletes the clicked row. For example, clicking "+" on row
    ''' index 2 inserts at index 3, which is shown as number 4. Every click ends by renumbering all
    ''' rows.
    ''' </summary>
    Private Sub RollDetailGrid_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3_roll_spec.CellClick, DataGridView4_roll_step.CellClick
        If e.RowIndex < 0 Then Exit Sub

        Dim grid As DataGridView = TryCast(sender, DataGridView)
        If grid Is Nothing Then Exit Sub

        ' ผลคลิก  + เพิ่มแถว:สเป็ค  - ลบแถว:สเป็ค

        If e.ColumnIndex = 0 Then
            AddRollDetailRow(grid, "", e.RowIndex + 1)
        ElseIf e.ColumnIndex = 1 Then
            If grid.Rows.Count > 0 Then
                grid.Rows.RemoveAt(e.RowIndex)
            End If

            ' Deleting the last row would leave nothing to click "+" on, so an empty grid always
            ' gets one blank row back.
            If grid.Rows.Count = 0 Then
                AddRollDetailRow(grid)
            End If
        End If


        RefreshRollDetailRowNo(grid)
    End Sub

    ''' <summary>
    ''' Right-click only. It stores the grid in CurrentRollTemplateMenuGrid and selects the clicked
    ''' cell. It enables only the menu button that matches this grid, so the spec grid can never
    ''' trigger the step template update or the reverse.
    ''' </summary>
    Private Sub RollDetailGrid_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView3_roll_spec.CellMouseDown, DataGridView4_roll_step.CellMouseDown
        If e.Button <> MouseButtons.Right Then Exit Sub

        Dim grid As DataGridView = TryCast(sender, DataGridView)
        If grid Is Nothing Then Exit Sub

        ' ผลคลิกขวา  เลือกแถว และแสดง Menu
        CurrentRollTemplateMenuGrid = grid
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            grid.CurrentCell = grid.Rows(e.RowIndex).Cells(e.ColumnIndex)
        End If

        btn_ad_update_template_roll_spec.Enabled = (grid Is DataGridView3_roll_spec)
        btn_ad_update_template_roll_step.Enabled = (grid Is DataGridView4_roll_step)

        Dim p As Point
        ' The menu opens just under the clicked cell. A click outside any cell, such as on a
        ' header, has no cell rectangle, so the cursor position converted to grid coordinates is
        ' used instead.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            Dim rect As Rectangle = grid.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
            p = New Point(rect.Left, rect.Bottom)
        Else
            p = grid.PointToClient(Cursor.Position)
        End If

        ContextMenuStrip_ad_update_template.Show(grid, p)
    End Sub

    ' Template Roll
    Private Sub btn_ad_update_template_roll_spec_Click(sender As Object, e As EventArgs) Handles btn_ad_update_template_roll_spec.Click
        UpdateRollTemplateFromCurrentBill(DataGridView3_roll_spec, "tbl_pipe_product_roll_spec_template", "spec_detail", "Spec")
    End Sub

    Private Sub btn_ad_update_template_roll_step_Click(sender As Object, e As EventArgs) Handles btn_ad_update_template_roll_step.Click
        UpdateRollTemplateFromCurrentBill(DataGridView4_roll_step, "tbl_pipe_product_roll_step_template", "step_detail", "Step")
    End Sub

    ''' <summary>
    ''' Preconditions run in order: an output product with pipe_id &gt; 0 must exist, the grid must
    ''' hold detail rows that HasMeaningfulRollDetailRows accepts, and the user must confirm.
    ''' Failing any of them exits before any database work.
    ''' </summary>
    Private Sub UpdateRollTemplateFromCurrentBill(grid As DataGridView, tableName As String, detailColumnName As String, templateName As String)
        Dim outputPipeID As Integer = GetFirstOutputPipeID()

        If outputPipeID <= 0 Then
            M_cd.msg_confirm("กรุณาเลือกสินค้าปลายทางก่อนอัปเดต Template", "แจ้งเตือน")
            Exit Sub
        End If

        If Not HasMeaningfulRollDetailRows(grid) Then
            M_cd.msg_confirm("ยังไม่มีรายละเอียด " & templateName & " สำหรับอัปเดตเป็น Template", "แจ้งเตือน")
            Exit Sub
        End If

        If M_cd.confirm("ต้องการอัปเดต Template " & templateName & " ของสินค้าปลายทางนี้เป็นค่าล่าสุด ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        M_cd.connect()

        Dim activeConnection As SqlClient.SqlConnection
        ' An empty Swicht_ConnectionString_Control setting selects M_cd.Cn, and any other value
        ' selects M_cd.Cn2. Both the delete and the insert run on that same connection.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            activeConnection = M_cd.Cn
        Else
            activeConnection = M_cd.Cn2
        End If

        ' Delete and insert share this transaction, so the template is either replaced entirely
        ' or, after a rollback, left as it was. The success message is reached only after Commit.
        Dim transaction As SqlClient.SqlTransaction = activeConnection.BeginTransaction()

        Try
            DeleteRollTemplateRows(outputPipeID, tableName, activeConnection, transaction)
            InsertRollTemplateRows(outputPipeID, grid, tableName, detailColumnName, activeConnection, transaction)
            transaction.Commit()
        Catch ex As Exception
            RollbackTransactionIfActive(transaction)
            M_cd.msg_confirm("อัปเดต Template " & templateName & " ผิดพลาด: " & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try

        M_cd.msg_ok("อัปเดต Template " & templateName & " สำเร็จ", "สำเร็จ")
    End Sub

    ''' <summary>
    ''' Removes every template row of the pipe, active or not, so the following insert defines the
    ''' whole template. tableName is one of the two literals passed by the button handlers.
    ''' </summary>
    Private Sub DeleteRollTemplateRows(pipeID As Integer, tableName As String, activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        Using cmd As New SqlClient.SqlCommand("DELETE FROM " & tableName & " WHERE pipe_id = @pipe_id", activeConnection, transaction)
            cmd.Parameters.AddWithValue("@pipe_id", pipeID)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Reads the detail text from column 3 and skips the new-row placeholder and blank or
    ''' whitespace rows. row_no counts only the rows that are saved, so gaps close up: grid rows
    ''' "A", "", "B" are stored as row_no 1 and 2. The text is trimmed, is_active is true, and
    ''' created_at comes from the server clock.
    ''' </summary>
    Private Sub InsertRollTemplateRows(pipeID As Integer, grid As DataGridView, tableName As String, detailColumnName As String, activeConnection As SqlClient.SqlConnection, transaction As SqlClient.SqlTransaction)
        Dim rowNo As Integer = 1

        For Each row As DataGridViewRow In grid.Rows
            If row.IsNewRow Then Continue For

            Dim detailText As String = GetGridText(row, 3)
            If detailText.Trim = "" Then Continue For

            Dim sqlInsert As String =
                "
                INSERT INTO " & tableName & " (
                    pipe_id,
                    row_no,
                    " & detailColumnName & ",
                    is_active,
                    created_at
                )
                VALUES (
                    @pipe_id,
                    @row_no,
                    @detail_text,
                    @is_active,
                    GETDATE()
                )
            "

            Using cmd As New SqlClient.SqlCommand(sqlInsert, activeConnection, transaction)
                cmd.Parameters.AddWithValue("@pipe_id", pipeID)
                cmd.Parameters.AddWithValue("@row_no", rowNo)
                cmd.Parameters.AddWithValue("@detail_text", detailText.Trim)
                cmd.Parameters.AddWithValue("@is_active", True)
                cmd.ExecuteNonQuery()
            End Using

            rowNo += 1
        Next
    End Sub

    ''' <summary>
    ''' An insertIndex from 0 to Rows.Count inserts there. Any other value, including the default
    ''' -1, appends at the end. Cells 0 and 1 hold the "+" and "-" glyphs, cell 2 the number and
    ''' cell 3 the detail text.
    ''' </summary>
    Private Function AddRollDetailRow(grid As DataGridView, Optional detailText As String = "", Optional insertIndex As Integer = -1) As DataGridViewRow
        Dim rowIndex As Integer

        If insertIndex >= 0 AndAlso insertIndex <= grid.Rows.Count Then
            grid.Rows.Insert(insertIndex, 1)
            rowIndex = insertIndex
        Else
            rowIndex = grid.Rows.Add()
        End If

        Dim newRow As DataGridViewRow = grid.Rows(rowIndex)

        With newRow
            .Height = 28
            .Cells(0).Value = "+"
            .Cells(1).Value = "-"
            .Cells(2).Value = rowIndex + 1
            .Cells(3).Value = detailText
        End With

        ' An insert in the middle shifts every row below it, so the whole grid is renumbered, not
        ' only the new row.
        RefreshRollDetailRowNo(grid)
        Return grid.Rows(rowIndex)
    End Function

    ''' <summary>
    ''' Column 2 is rewritten as the 1-based position of each row, and the "+" and "-" glyphs are
    ''' restored in every row, including rows added without AddRollDetailRow.
    ''' </summary>
    Private Sub RefreshRollDetailRowNo(grid As DataGridView)
        For i As Integer = 0 To grid.Rows.Count - 1
            grid.Rows(i).Cells(2).Value = i + 1
            grid.Rows(i).Cells(0).Value = "+"
            grid.Rows(i).Cells(1).Value = "-"
        Next
    End Sub

    ''' <summary>
    ''' Totals only the rows that IsInputRow or IsOutputRow accept, so picker rows add nothing.
    ''' Input quantity comes from column 12, and actual input weight from column 7 added as it is.
    ''' </summary>
    Friend Sub CalculateTotal()
        Dim inputQtyTotal As Decimal = 0D
        Dim inputWeightStdTotal As Decimal = 0D ' น้ำหนักตามมาตรฐาน
        Dim inputWeightActualTotal As Decimal = 0D

        Dim outputProductQtyTotal As Decimal = 0D
        Dim outputProductWeightTotal As Decimal = 0D
        Dim outputDefectiveQtyTotal As Decimal = 0D

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For

            Dim qty As Decimal = GetGridDecimal(row, 12)

            inputQtyTotal += qty
            ' Column 6 is multiplied by the quantity, so it counts as a per-unit standard weight:
            ' 3 pieces at 2.50 add 7.50.
            inputWeightStdTotal += GetGridDecimal(row, 6) * qty
            inputWeightActualTotal += GetGridDecimal(row, 7)
        Next

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For

            ' The good quantity comes from GetOutputGoodQty rather than a single column. Product
            ' weight is read from column 8 and defective quantity from column 11.
            outputProductQtyTotal += GetOutputGoodQty(row)
            outputProductWeightTotal += GetGridDecimal(row, 8)
            outputDefectiveQtyTotal += GetGridDecimal(row, 11)
        Next

        txt_input_qty_total.Text = inputQtyTotal.ToString("#,##0")
        txt_input_weight_std_total.Text = inputWeightStdTotal.ToString("#,##0.00")
        txt_input_weight_actual_total.Text = inputWeightActualTotal.ToString("#,##0.00")

        txt_output_product_qty_total.Text = outputProductQtyTotal.ToString("#,##0")
        txt_output_product_weight_total.Text = outputProductWeightTotal.ToString("#,##0.00")
        txt_output_defective_qty_total.Text = outputDefectiveQtyTotal.ToString("#,##0")

        ' The difference is actual input weight minus output product weight, for example 120.00 -
        ' 115.50 shows 4.50. It turns negative when the output outweighs the input.
        txt_weight_difference.Text = (inputWeightActualTotal - outputProductWeightTotal).ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' Numbers data rows 1, 2, 3… in column 1 of each production grid, blanks the number cell of
    ''' picker rows, and leaves other rows untouched.
    ''' </summary>
    Private Sub Rows_level()
        Dim inputRowNo As Integer = 1

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If IsInputRow(row) Then
                row.Cells(1).Value = inputRowNo
                inputRowNo += 1
            ElseIf IsInputPickerRow(row) Then
                row.Cells(1).Value = ""
            End If
        Next

        Dim outputRowNo As Integer = 1

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If IsOutputRow(row) Then
                row.Cells(1).Value = outputRowNo
                outputRowNo += 1
            ElseIf IsOutputPickerRow(row) Then
                row.Cells(1).Value = ""
            End If
        Next

        ' Must follow the numbering, because output source links are resolved by matching the
        ' column 1 numbers of input rows.
        RefreshOutputSourceInputItems()

        ApplyEditableCellColor()
        LoadOutputProductImageFromFirstOutput()
    End Sub


    Private Sub LoadOutputProductImageFromFirstOutput()
        Dim outputPipeID As Integer = GetFirstOutputPipeID()

        If outputPipeID <= 0 Then
            ClearOutputProductImage()
            Exit Sub
        End If

        LoadOutputProductImage(outputPipeID)
    End Sub

    ''' <summary>
    ''' Returns the pipe_id of the first output row in grid order whose PipeID is above 0, or 0 when
    ''' there is none. Both the template update and the image loader treat 0 as "no output product".
    ''' </summary>
    Private Function GetFirstOutputPipeID() As Integer
        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For

            Dim outputInfo As OutputRowInfo = GetOutputRowInfo(row)

            If outputInfo.PipeID > 0 Then Return outputInfo.PipeID
        Next

        Return 0
    End Function

    ''' <summary>
    ''' Exits early when this pipe's image is already showing. The query treats a NULL is_active as
    ''' active, puts the main image first and then the highest image_id. Having no row, failing to
    ''' load the file, or any exception all fall back to the placeholder.
    ''' </summary>
    Private Sub LoadOutputProductImage(pipeID As Integer)
        If CurrentOutputImagePipeID = pipeID AndAlso PictureBox1.Image IsNot Nothing Then Exit Sub

        Try

            M_cd.Sql =
            "
                SELECT TOP 1 image_path
                FROM tbl_pipe_product_image
                WHERE pipe_id = '" & pipeID.ToString() & "'
                  AND ISNULL(is_active, 1) = 1
                ORDER BY ISNULL(is_main, 0) DESC, image_id DESC
            "

            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

            If dt.Rows.Count = 0 Then
                ClearOutputProductImage()
                Exit Sub
            End If

            Dim imagePath As String = dt.Rows(0)("image_path").ToString()
            Dim img As Image = M_pipe_product_image.LoadImageWithoutLock(imagePath)

            If img Is Nothing Then
                ClearOutputProductImage()
                Exit Sub
            End If

            SetOutputProductImage(img)
            ' The cache ID is set only after the image is actually shown, so a failed load is
            ' retried on the next refresh.
            CurrentOutputImagePipeID = pipeID

        Catch
            ClearOutputProductImage()
        End Try
    End Sub

    ''' <summary>
    ''' The old image is detached from the PictureBox before it is disposed, so the control never
    ''' holds a disposed image. Clearing BackgroundImage removes the placeholder icon from behind
    ''' the product picture.
    ''' </summary>
    Private Sub SetOutputProductImage(productImage As Image)
        If PictureBox1.Image IsNot Nothing Then
            Dim oldImage As Image = PictureBox1.Image
            PictureBox1.Image = Nothing
            oldImage.Dispose()
        End If

        PictureBox1.Image = productImage
        PictureBox1.BackgroundImage = Nothing
    End Sub

    ''' <summary>
    ''' Disposes any current image and shows the no-picture icon centred. Resetting the cache to -1
    ''' means the next LoadOutputProductImage for any positive pipe_id queries again.
    ''' </summary>
    Private Sub ClearOutputProductImage()
        If PictureBox1.Image IsNot Nothing Then
            Dim oldImage As Image = PictureBox1.Image
            PictureBox1.Image = Nothing
            oldImage.Dispose()
        End If

        PictureBox1.BackgroundImage = My.Resources.icon_nopicture
        PictureBox1.BackgroundImageLayout = ImageLayout.Center
        CurrentOutputImagePipeID = -1
    End Sub


    ' Input/Output
    Private Sub ApplyEditableColumnDefaultColor(grid As DataGridView, columnIndexes As Integer())
        For Each colIndex As Integer In columnIndexes
            If colIndex < 0 OrElse colIndex >= grid.Columns.Count Then Continue For

            grid.Columns(colIndex).DefaultCellStyle.BackColor = Color.PaleGreen
        Next
    End Sub

    ' สีตารางใบรีดลดขนาด
    Private Sub ApplyEditableCellColor()
        ' Every row is reset. Picker and other non-data rows get an empty column list, so their
        ' green is only cleared. The link colours then match CellFormatting: input column 3 and
        ' output column 2 get back and fore colours, and output column 4 gets only the fore
        ' colour.
        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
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

    Private Sub ApplySourceLinkCellColor(row As DataGridViewRow, columnIndex As Integer)
        If row Is Nothing OrElse row.IsNewRow Then Exit Sub
        If columnIndex < 0 OrElse columnIndex >= row.Cells.Count Then Exit Sub

        row.Cells(columnIndex).Style.BackColor = SourceLinkColumnColor
        row.Cells(columnIndex).Style.ForeColor = SourceLinkColumnForeColor
    End Sub

    Private Sub ApplySourceLinkCellForeColor(row As DataGridViewRow, columnIndex As Integer)
        If row Is Nothing OrElse row.IsNewRow Then Exit Sub
        If columnIndex < 0 OrElse columnIndex >= row.Cells.Count Then Exit Sub

        row.Cells(columnIndex).Style.ForeColor = SourceLinkColumnForeColor
    End Sub

    ''' <summary>
    ''' Clears every cell's back colour first, so a cell dropped from the editable list loses its
    ''' green. Only the listed in-range columns are then painted green.
    ''' </summary>
    Private Sub ApplyEditableCellColorToRow(row As DataGridViewRow, columnIndexes As Integer())
        If row Is Nothing OrElse row.IsNewRow Then Exit Sub

        For Each cell As DataGridViewCell In row.Cells
            cell.Style.BackColor = Color.Empty
        Next

        For Each colIndex As Integer In columnIndexes
            If colIndex < 0 OrElse colIndex >= row.Cells.Count Then Continue For

            row.Cells(colIndex).Style.BackColor = Color.PaleGreen
        Next
    End Sub

    ' แถว คลิกจะขึ้นตัวเลือก
    Private Sub AddInputPickerRow()
        ' The picker row exists only while the input grid has no data rows. Once any input row
        ' exists, all picker rows are removed. Otherwise one is added, unless one is already
        ' there. Its Tag is Nothing, and its text sits grey and italic in column 4.
        If CountInputRows() > 0 Then
            RemoveInputPickerRow()
            Exit Sub
        End If

        If HasInputPickerRow() Then Exit Sub

        Dim rowIndex As Integer = DataGridView1_pipe_production_input.Rows.Add()
        Dim newRow As DataGridViewRow = DataGridView1_pipe_production_input.Rows(rowIndex)

        With newRow
            .Height = 28
            .Tag = Nothing
            .Cells(0).Value = "..."
            .Cells(1).Value = ""
            .Cells(4).Value = InputPickerRowText
            .Cells(4).Style.ForeColor = Color.Gray
            .Cells(4).Style.Font = New Font(DataGridView1_pipe_production_input.Font, FontStyle.Italic)
        End With
    End Sub

    Private Sub RemoveInputPickerRow()
        ' Walks backwards so that RemoveAt does not shift rows that have not been visited yet.
        For index As Integer = DataGridView1_pipe_production_input.Rows.Count - 1 To 0 Step -1
            If IsInputPickerRow(DataGridView1_pipe_production_input.Rows(index)) Then
                DataGridView1_pipe_production_input.Rows.RemoveAt(index)
            End If
        Next
    End Sub

    Private Function HasInputPickerRow() As Boolean
        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If IsInputPickerRow(row) Then Return True
        Next

        Return False
    End Function

    ''' <summary>
    ''' Mirrors AddInputPickerRow for the output grid, except that the placeholder text goes in
    ''' column 5.
    ''' </summary>
    Private Sub AddOutputPickerRow()
        If CountOutputRows() > 0 Then
            RemoveOutputPickerRow()
            Exit Sub
        End If

        If HasOutputPickerRow() Then Exit Sub

        Dim rowIndex As Integer = DataGridView2_pipe_production_output.Rows.Add()
        Dim newRow As DataGridViewRow = DataGridView2_pipe_production_output.Rows(rowIndex)

        With newRow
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
        For index As Integer = DataGridView2_pipe_production_output.Rows.Count - 1 To 0 Step -1
            If IsOutputPickerRow(DataGridView2_pipe_production_output.Rows(index)) Then
                DataGridView2_pipe_production_output.Rows.RemoveAt(index)
            End If
        Next
    End Sub

    Private Function HasOutputPickerRow() As Boolean
        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If IsOutputPickerRow(row) Then Return True
        Next

        Return False
    End Function

    ''' <summary>
    ''' The IDs are compared as text: a PipeID of 7 matches "7" but not "007" or " 7".
    ''' </summary>
    Private Function ProductAlreadyExistsInInput(pipeID As String) As Boolean
        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For

            Dim rowInfo As InputRowInfo = GetInputRowInfo(row)

            If rowInfo.PipeID.ToString() = pipeID Then Return True
        Next

        Return False
    End Function

    ''' <summary>
    ''' Uses the same text comparison as ProductAlreadyExistsInInput, applied to the data rows of
    ''' both the input and the output grid.
    ''' </summary>
    Private Function ProductAlreadyExistsInAnyGrid(pipeID As String) As Boolean
        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For

            Dim rowInfo As InputRowInfo = GetInputRowInfo(row)

            If rowInfo.PipeID.ToString() = pipeID Then Return True
        Next

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For

            Dim rowInfo As OutputRowInfo = GetOutputRowInfo(row)

            If rowInfo.PipeID.ToString() = pipeID Then Return True
        Next

        Return False
    End Function

    ''' <summary>
    ''' A pipe_id may appear only once across both grids together, and IDs of 0 or less are ignored.
    ''' Input rows are checked first, so an output row that repeats an input product is reported on
    ''' the output row. On the first duplicate, the offending product cell (input column 3, output
    ''' column 4) is selected and True is returned.
    ''' </summary>
    Private Function HasDuplicatePipeIDInProductionRows() As Boolean
        Dim usedPipeIDs As New Dictionary(Of Integer, String)

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For

            Dim rowInfo As InputRowInfo = GetInputRowInfo(row)
            If rowInfo.PipeID <= 0 Then Continue For

            If usedPipeIDs.ContainsKey(rowInfo.PipeID) Then
                M_cd.msg_confirm("พบ pipe_id ซ้ำระหว่างตารางต้นทางและปลายทาง: " & GetGridText(row, 3) & vbCrLf & "ระบบไม่อนุญาตให้ใช้สินค้ารหัสเดียวกันซ้ำในใบรีดลดขนาดเดียวกัน", "แจ้งเตือน")
                DataGridView1_pipe_production_input.CurrentCell = row.Cells(3)
                Return True
            End If

            usedPipeIDs.Add(rowInfo.PipeID, "Input")
        Next

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(row) Then Continue For

            Dim rowInfo As OutputRowInfo = GetOutputRowInfo(row)
            If rowInfo.PipeID <= 0 Then Continue For

            If usedPipeIDs.ContainsKey(rowInfo.PipeID) Then
                M_cd.msg_confirm("พบ pipe_id ซ้ำระหว่างตารางต้นทางและปลายทาง: " & GetGridText(row, 4) & vbCrLf & "ระบบไม่อนุญาตให้ใช้สินค้ารหัสเดียวกันซ้ำในใบรีดลดขนาดเดียวกัน", "แจ้งเตือน")
                DataGridView2_pipe_production_output.CurrentCell = row.Cells(4)
                Return True
            End If

            usedPipeIDs.Add(rowInfo.PipeID, "Output")
        Next

        Return False
    End Function

    Private Function CountInputRows() As Integer
        Dim count As Integer = 0

        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If IsInputRow(row) Then count += 1
        Next

        Return count
    End Function

    Private Function CountOutputRows() As Integer
        Dim count As Integer = 0

        For Each row As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If IsOutputRow(row) Then count += 1
        Next

        Return count
    End Function

    ''' <summary>
    ''' Collects the distinct positive input row numbers from column 1, so it relies on Rows_level
    ''' having numbered them. singleInputRowNo is set only when exactly one input row exists.
    ''' </summary>
    Private Sub RefreshOutputSourceInputItems()
        Dim inputRowNos As New List(Of Integer)

        For Each inputRow As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(inputRow) Then Continue For

            Dim inputRowNo As Integer = 0
            Integer.TryParse(GetGridText(inputRow, 1), inputRowNo)

            If inputRowNo <= 0 Then Continue For
            If Not inputRowNos.Contains(inputRowNo) Then inputRowNos.Add(inputRowNo)
        Next

        Dim singleInputRowNo As Integer = If(inputRowNos.Count = 1, inputRowNos(0), 0)

        For Each outputRow As DataGridViewRow In DataGridView2_pipe_production_output.Rows
            If Not IsOutputRow(outputRow) Then Continue For

            Dim outputInfo As OutputRowInfo = GetOutputRowInfo(outputRow)
            Dim sourceRowNo As Integer = GetOutputSourceInputRowNo(outputRow)

            ' An unlinked output that allows auto-linking joins the single input row. An output
            ' linked to a number that no longer exists is re-linked to the single input row when
            ' allowed, or else cleared to 0. For example, with inputs 1 and 2 and an output still
            ' pointing at a deleted row 3, the link becomes 0.
            If sourceRowNo <= 0 AndAlso singleInputRowNo > 0 AndAlso outputInfo.AllowAutoSourceInput Then
                outputInfo.SourceInputRowNo = singleInputRowNo
                ' The changed info is written back into Tag, because the link is read from the row
                ' again later.
                outputRow.Tag = outputInfo
            ElseIf sourceRowNo > 0 AndAlso Not SourceInputRowNoExists(sourceRowNo) Then
                outputInfo.SourceInputRowNo = If(singleInputRowNo > 0 AndAlso outputInfo.AllowAutoSourceInput, singleInputRowNo, 0)
                outputRow.Tag = outputInfo
            End If

            ApplyOutputSourceInputDisplay(outputRow)
        Next
    End Sub

    ''' <summary>
    ''' Column 2 shows the product code of the linked input row, or stays empty when no link is set.
    ''' </summary>
    Private Sub ApplyOutputSourceInputDisplay(row As DataGridViewRow)
        If Not IsOutputRow(row) Then Exit Sub

        Dim sourceRowNo As Integer = GetOutputSourceInputRowNo(row)
        row.Cells(2).Value = If(sourceRowNo > 0, GetInputProductCodeByRowNo(sourceRowNo), "")
    End Sub

    ''' <summary>
    ''' Matches on the text of column 1, so a number exists only if Rows_level has written it to an
    ''' input data row.
    ''' </summary>
    Private Function SourceInputRowNoExists(rowNo As Integer) As Boolean
        For Each row As DataGridViewRow In DataGridView1_pipe_production_input.Rows
            If Not IsInputRow(row) Then Continue For
            If GetGridText(row, 1) = rowNo.ToString() Then Return True
        Next

        Return False
    End Function

End Class
