''' <summary>
''' Lets the user pick a source pipe product for a cut job and hand it to frmPipeCut, either with
''' chosen CUT transforms or on its own. Get_Data_To_GridView1 fills the left grid from a product,
''' stock and location query and clears any previous selection. Clicking a row stores its pipe,
''' warehouse and location in the Selected* fields and loads that product's active CUT transforms
''' into the right grid as unchecked rows. btn_confirm collects the checked transform IDs and passes
''' them, with the stored selection, to frmPipeCut.get_pipe_product_input. Double-clicking a row
''' skips the right grid and sends the row to the output or input side, depending on
''' SelectionTargetMode.
''' </summary>
Public Class frmPipeProduct_search_select_to_cut
    ' Grid1 สินค้าต้นทาง: เลือกสินค้าแล้วดึง transform เดิมมา
    ' Grid2 สินค้าปลายทาง: เลือกรายการที่ต้องใช้จริง แล้วกดยืนยันนำไปใช้
    Private Const ProcessGroupCutCode As String = "CUT"
    ''' <summary>
    ''' First item of both filter combos; IsAllFilterText treats it like a blank value, which means
    ''' no filter.
    ''' </summary>
    Private Const AllFilterText As String = "ทั้งหมด"
    ''' <summary>
    ''' The two allowed values of SelectionTargetMode. IsSelectionTargetOutput trims and upper-cases
    ''' the mode first, so a caller may set "output" in any case.
    ''' </summary>
    Friend Const SelectionTargetInput As String = "INPUT"
    Friend Const SelectionTargetOutput As String = "OUTPUT"

    ''' <summary>
    ''' Fixed cell positions in the left grid. Indexes from 5 upward assume
    ''' EnsureInputWarehouseLocationColumn has inserted its column at position 5.
    ''' </summary>
    Private Class InputGridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const PipeType As Integer = 1
        Public Const Category As Integer = 2
        Public Const ProductCode As Integer = 3
        Public Const ProductName As Integer = 4
        Public Const WarehouseLocation As Integer = 5
        Public Const QuantityBalance As Integer = 6
        Public Const ProcessGroup As Integer = 7
    End Class

    ''' <summary>
    ''' IsSelected is the only cell that SetupGrid leaves editable in the right grid.
    ''' </summary>
    Private Class OutputGridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const ProductCode As Integer = 1
        Public Const ProductName As Integer = 2
        Public Const IsSelected As Integer = 3
    End Class

    ''' <summary>
    ''' Stored in each left-grid row's Tag, so selection reads IDs from here rather than from cell
    ''' text; warehouse and location stay DBNull when the query gives none.
    ''' </summary>
    Private Class InputProductInfo
        Public Property PipeID As Integer
        Public Property PipeCode As String
        Public Property PipeName As String
        Public Property WarehouseID As Object = DBNull.Value
        Public Property LocationID As Object = DBNull.Value
    End Class

    ''' <summary>
    ''' Stored in each right-grid row's Tag; btn_confirm reads only TransformID from it.
    ''' </summary>
    Private Class OutputTransformInfo
        Public Property TransformID As Integer
        Public Property PipeID As Integer
        Public Property InputQtyRatio As Decimal
        Public Property OutputQtyRatio As Decimal
    End Class

    ''' <summary>
    ''' Friend so the opening form can set it before showing; Load falls back to INPUT when it is
    ''' blank.
    ''' </summary>
    Friend SelectionTargetMode As String = SelectionTargetInput
    ''' <summary>
    ''' 0 means no source row chosen yet; btn_confirm refuses to continue while it is 0 or less.
    ''' </summary>
    Private SelectedInputID As Integer = 0
    Private SelectedWarehouseID As Object = DBNull.Value
    Private SelectedLocationID As Object = DBNull.Value

    Private Sub frmPipeProduct_search_select_to_cut_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
        lbl_alert.Text = ""
        ' A blank mode is reset to INPUT so the double-click branch has a defined target.
        If SelectionTargetMode.Trim = "" Then SelectionTargetMode = SelectionTargetInput
        SetupGrid()
        ' When the search box already holds text at load, the combos and the first query are
        ' skipped and the left grid stays empty until Get_Data_To_GridView1 is called, which is
        ' Friend so the caller can do that.
        If txt_search.Text = "" Then
            LoadActivePipeTypeComboBox()
            LoadComboBox(Combo_category, "tbl_pipe_category", "category_name", "", AllFilterText, True)
            ' Runs after SetupGrid, because the column-count guard in
            ' ApplyProductDetailColumnVisibility needs the inserted column to reach index 7.
            ApplyProductDetailColumnVisibility()
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub CheckEdit_Ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_Ex_colum.CheckedChanged
        ApplyProductDetailColumnVisibility()
    End Sub

    Private Sub ApplyProductDetailColumnVisibility()
        ' Needs at least eight columns so ProcessGroup (index 7) exists; otherwise it does
        ' nothing.
        If DataGridView1 Is Nothing OrElse DataGridView1.Columns.Count <= 7 Then Return
        Dim isChecked As Boolean = (CheckEdit_Ex_colum IsNot Nothing AndAlso CheckEdit_Ex_colum.Checked)
        ' Category and the transform-status column are shown only while the checkbox is ticked.
        Dim detailColumnIndexes() As Integer = {InputGridColumnIndex.Category, InputGridColumnIndex.ProcessGroup}

        For Each columnIndex As Integer In detailColumnIndexes
            DataGridView1.Columns(columnIndex).Visible = isChecked
        Next
    End Sub

    Private Sub SetupGrid()
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .ReadOnly = True
            ' The warehouse column is inserted before the header is renamed, so index 7 points at
            ' the status column and not at the one it has shifted.
            EnsureInputWarehouseLocationColumn()
            If .Columns.Count > InputGridColumnIndex.ProcessGroup Then .Columns(InputGridColumnIndex.ProcessGroup).HeaderText = "สูตรจับคู่"
        End With

        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' The grid itself is editable, but the loop below locks every column except the
            ' checkbox, so the checkbox is the only thing a user can change.
            .ReadOnly = False
            For Each col As DataGridViewColumn In .Columns
                col.ReadOnly = col.Index <> OutputGridColumnIndex.IsSelected
            Next
        End With
    End Sub

    Private Sub EnsureInputWarehouseLocationColumn()
        ' Checking by name keeps a second SetupGrid call from adding a duplicate column.
        If DataGridView1.Columns.Contains("ColumnWarehouseLocation") Then Return

        Dim warehouseLocationColumn As New DataGridViewTextBoxColumn With {
            .Name = "ColumnWarehouseLocation",
            .HeaderText = "คลัง/ที่เก็บ",
            .FillWeight = 130,
            .ReadOnly = True
        }
        warehouseLocationColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        ' Inserting at position 5 moves the designer columns previously at 5 and above one place
        ' right, which is what QuantityBalance = 6 and ProcessGroup = 7 expect.
        DataGridView1.Columns.Insert(InputGridColumnIndex.WarehouseLocation, warehouseLocationColumn)
    End Sub

    Private Sub LoadActivePipeTypeComboBox()
        ' Shows the short name when it is non-empty and the full name otherwise.
        ' Get_Data_To_GridView1 filters on the same expression, so a chosen item matches its rows.
        ' A NULL is_active counts as active.
        Sql = "
            SELECT ISNULL(NULLIF(type_short_name, N''), type_name) AS type_display
            FROM tbl_pipe_type
            WHERE ISNULL(is_active, 1) = 1
            ORDER BY sort_order, type_name
        "

        Dim dtPipeType As DataTable = cmd_excuteTeDataTable()
        Combo_pipe_type.Items.Clear()
        Combo_pipe_type.Items.Add(AllFilterText)

        For Each rowPipeType As DataRow In dtPipeType.Rows
            Combo_pipe_type.Items.Add(rowPipeType("type_display").ToString)
        Next

        ' DropDownList keeps the text limited to list items; setting it to RAW selects that entry
        ' when the list has one.
        Combo_pipe_type.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_pipe_type.Text = "RAW"
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Enter (char 13) runs the search; marking it handled stops the key from reaching the text
        ' box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Combo_pipe_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_pipe_type.SelectedIndexChanged
        ' Only user changes trigger a reload; changes made in code while the combo has no focus,
        ' such as during load, are ignored.
        If Combo_pipe_type.Focused Then Get_Data_To_GridView1()
    End Sub

    Private Sub Combo_group_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_category.SelectedIndexChanged
        If Combo_category.Focused Then Get_Data_To_GridView1()
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Every reload drops the previous source choice and the right grid's transforms, so
            ' confirm cannot use a row that is no longer listed.
            SelectedInputID = 0
            SelectedWarehouseID = DBNull.Value
            SelectedLocationID = DBNull.Value
            DataGridView2.Rows.Clear()
            lbl_alert.Text = ""

            ' Doubling single quotes keeps the keyword inside the N'...' literal. An empty keyword
            ' yields LIKE '%%', which matches any non-null value.
            Dim keyword As String = CleanTextinput(txt_search.Text).Replace("'", "''")
            ' The keyword may match code, name, size, grade, type name or type short name.
            Dim whereSql As String = "(prd.pipe_code LIKE N'%" & keyword & "%' OR prd.pipe_name LIKE N'%" & keyword & "%' OR prd.pipe_size LIKE N'%" & keyword & "%' OR prd.pipe_grade LIKE N'%" & keyword & "%' OR ty.type_name LIKE N'%" & keyword & "%' OR ISNULL(ty.type_short_name, N'') LIKE N'%" & keyword & "%')"
            whereSql &= " AND ISNULL(ty.is_active, 1) = 1"

            If Not IsAllFilterText(Combo_pipe_type.Text) Then
                whereSql &= " AND ISNULL(NULLIF(ty.type_short_name, N''), ty.type_name) = N'" & Combo_pipe_type.Text.Replace("'", "''") & "'"
            End If

            If Not IsAllFilterText(Combo_category.Text) Then
                whereSql &= " AND cat.category_name = N'" & Combo_category.Text.Replace("'", "''") & "'"
            End If

            ' Warehouse and location come from the stock-balance row when there is one, and
            ' otherwise from the product's own location and that location's warehouse. The balance
            ' join gives one row per balance record, so a pipe stocked in two places is listed
            ' twice, and a pipe with no balance is listed once with quantity 0. The place shows as
            ' "warehouse / location", or just whichever part is non-empty. Status is the first
            ' label when an active CUT transform uses this pipe as input.
            Sql = "
                SELECT
                    prd.pipe_id,
                    ISNULL(NULLIF(ty.type_short_name, N''), ty.type_name) AS type_name,
                    ISNULL(cat.category_name, N'') AS category_name,
                    ISNULL(prd.pipe_code, N'') AS pipe_code,
                    ISNULL(prd.pipe_name, N'') AS pipe_name,
                    ISNULL(bal.warehouse_id, lct.warehouse_id) AS warehouse_id,
                    ISNULL(bal.location_id, prd.location_id) AS location_id,
                    CASE
                        WHEN ISNULL(wh.warehouse_name, N'') = N'' THEN ISNULL(lct.location_name, N'')
                        WHEN ISNULL(lct.location_name, N'') = N'' THEN ISNULL(wh.warehouse_name, N'')
                        ELSE wh.warehouse_name + N' / ' + lct.location_name
                    END AS warehouse_location_display,
                    ISNULL(bal.quantity_balance, 0) AS quantity_balance,
                    CASE
                        WHEN EXISTS (
                            SELECT 1
                            FROM tbl_pipe_product_transform tr
                            WHERE tr.input_pipe_id = prd.pipe_id
                              AND tr.process_group_code = N'CUT'
                              AND ISNULL(tr.is_active, 1) = 1
                        ) THEN N'มีสูตร'
                        ELSE N'ไม่มีสูตร'
                    END AS transform_status_display
                FROM tbl_pipe_product prd
                LEFT JOIN tbl_pipe_category cat ON prd.category_id = cat.category_id
                LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
                LEFT JOIN tbl_pipe_stock_balance bal ON prd.pipe_id = bal.pipe_id
                LEFT JOIN tbl_pipe_location lct ON ISNULL(bal.location_id, prd.location_id) = lct.location_id
                LEFT JOIN tbl_pipe_warehouse wh ON ISNULL(bal.warehouse_id, lct.warehouse_id) = wh.warehouse_id
                WHERE " & whereSql & "
                ORDER BY ty.type_name, cat.category_name, prd.pipe_code, prd.pipe_name, wh.warehouse_name, lct.location_name
            "

            ' The old rows are cleared only after the query returns, so a failing query leaves
            ' them on screen while the selection fields are already reset.
            Dim dt As DataTable = cmd_excuteTeDataTable()
            DataGridView1.Rows.Clear()

            For i As Integer = 0 To dt.Rows.Count - 1
                Dim index As Integer = DataGridView1.Rows.Add()
                Dim row As DataGridViewRow = DataGridView1.Rows(index)
                row.Height = 28
                ' Keeps DBNull as it is, so a missing warehouse or location is passed on to
                ' frmPipeCut as DBNull.
                row.Tag = New InputProductInfo With {
                    .PipeID = CInt(dt.Rows(i)("pipe_id")),
                    .PipeCode = dt.Rows(i)("pipe_code").ToString,
                    .PipeName = dt.Rows(i)("pipe_name").ToString,
                    .WarehouseID = If(IsDBNull(dt.Rows(i)("warehouse_id")), DBNull.Value, dt.Rows(i)("warehouse_id")),
                    .LocationID = If(IsDBNull(dt.Rows(i)("location_id")), DBNull.Value, dt.Rows(i)("location_id"))
                }

                ' Row numbers start at 1.
                row.Cells(0).Value = i + 1
                row.Cells(InputGridColumnIndex.PipeType).Value = dt.Rows(i)("type_name").ToString
                ApplyPipeTypeCellStyle(row.Cells(InputGridColumnIndex.PipeType), dt.Rows(i)("type_name").ToString)
                row.Cells(InputGridColumnIndex.Category).Value = dt.Rows(i)("category_name").ToString
                row.Cells(InputGridColumnIndex.ProductCode).Value = dt.Rows(i)("pipe_code").ToString
                row.Cells(InputGridColumnIndex.ProductName).Value = dt.Rows(i)("pipe_name").ToString
                row.Cells(InputGridColumnIndex.WarehouseLocation).Value = dt.Rows(i)("warehouse_location_display").ToString
                ' Shown with thousands separators and at most two decimals, e.g. 1234.5 shows as
                ' "1,234.5" and 10 as "10".
                row.Cells(InputGridColumnIndex.QuantityBalance).Value = FormatNumberValue(dt.Rows(i)("quantity_balance"))
                row.Cells(InputGridColumnIndex.ProcessGroup).Value = dt.Rows(i)("transform_status_display").ToString
                ApplyTransformStatusCellStyle(row.Cells(InputGridColumnIndex.ProcessGroup), dt.Rows(i)("transform_status_display").ToString)
                row.Cells(InputGridColumnIndex.ProductCode).Style.ForeColor = Color.Blue
            Next

        Catch ex As Exception
            ' Errors are shown in a message box instead of being raised to the caller.
            msg_confirm("แสดงรายการสินค้าต้นทางสำหรับใบตัดผิดพลาด: " & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' A single click chooses the source and previews its transforms without leaving the form.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Return
        Dim info = TryCast(DataGridView1.Rows(e.RowIndex).Tag, InputProductInfo)
        ' Rows without an InputProductInfo tag or with a non-positive ID are ignored.
        If info Is Nothing OrElse info.PipeID <= 0 Then Return

        SelectedInputID = info.PipeID
        SelectedWarehouseID = info.WarehouseID
        SelectedLocationID = info.LocationID
        LoadTransformOutputs(info.PipeID)
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Return
        Dim info = TryCast(DataGridView1.Rows(e.RowIndex).Tag, InputProductInfo)
        If info Is Nothing OrElse info.PipeID <= 0 Then Return

        SelectedInputID = info.PipeID
        SelectedWarehouseID = info.WarehouseID
        SelectedLocationID = info.LocationID

        ' In output mode the row goes straight to the output side. In input mode the transforms
        ' are reloaded first, because SendSelectedGrid1ProductToInput decides what to do from the
        ' right grid's row count.
        If IsSelectionTargetOutput() Then
            SendSelectedGrid1ProductToOutput(info)
        Else
            LoadTransformOutputs(info.PipeID)
            SendSelectedGrid1ProductToInput(info)
        End If
    End Sub

    Private Function IsSelectionTargetOutput() As Boolean
        Return SelectionTargetMode.Trim.ToUpper = SelectionTargetOutput
    End Function

    Private Sub SendSelectedGrid1ProductToOutput(info As InputProductInfo)
        If info Is Nothing OrElse info.PipeID <= 0 Then Return
        ' Answering No leaves the form open; the prompt states the pairing will not be saved as a
        ' permanent transform.
        If confirm("ต้องการนำรายการนี้ไปใส่ตารางสินค้าปลายทางแบบเลือกเองหรือไม่ ?" & vbNewLine & "รายการนี้จะไม่ถูกบันทึกเป็นสูตรจับคู่ถาวร", "ยืนยัน") = vbNo Then Return

        ' The pipe ID is passed as a string, and the form closes after the hand-off.
        frmPipeCut.get_pipe_product_output(info.PipeID.ToString)
        Me.Close()
    End Sub

    Private Sub SendSelectedGrid1ProductToInput(info As InputProductInfo)
        If info Is Nothing OrElse info.PipeID <= 0 Then Return
        ' When transforms exist, a double-click only tells the user to tick them and confirm, so
        ' the row is not sent without them.
        If DataGridView2.Rows.Count > 0 Then
            msg_confirm("สินค้าต้นทางนี้มีสูตรจับคู่แล้ว กรุณาเช็คเลือกรายการปลายทางด้านขวา แล้วกดยืนยันรายการ", "แจ้งเตือน")
            Return
        End If

        If confirm("สินค้าต้นทางนี้ยังไม่มีสูตรจับคู่ปลายทาง" & vbNewLine & "ต้องการนำเข้าตารางต้นทางก่อน แล้วเลือกสินค้าปลายทางเองหรือไม่ ?", "ยืนยัน") = vbNo Then Return

        ' An empty transform list sends the input product alone, together with the warehouse and
        ' location of the clicked row.
        frmPipeCut.get_pipe_product_input(info.PipeID.ToString, New List(Of Integer), SelectedWarehouseID, SelectedLocationID)
        Me.Close()
    End Sub

    Private Sub LoadTransformOutputs(inputPipeID As Integer)
        Try
            ' inputPipeID is an Integer, so only digits go into the query text. Ordering by
            ' transform_id gives a stable list order. The LEFT JOIN turns a missing output product
            ' into empty code and name.
            Sql = "
                SELECT
                    tr.transform_id,
                    tr.output_pipe_id AS pipe_id,
                    tr.input_qty_ratio,
                    tr.output_qty_ratio,
                    ISNULL(prd.pipe_code, N'') AS pipe_code,
                    ISNULL(prd.pipe_name, N'') AS pipe_name
                FROM tbl_pipe_product_transform tr
                LEFT JOIN tbl_pipe_product prd ON tr.output_pipe_id = prd.pipe_id
                WHERE tr.input_pipe_id = " & inputPipeID & "
                  AND tr.process_group_code = N'CUT'
                  AND ISNULL(tr.is_active, 1) = 1
                ORDER BY tr.transform_id
            "

            Dim dt As DataTable = cmd_excuteTeDataTable()
            DataGridView2.Rows.Clear()
            lbl_alert.Text = ""

            ' With no transforms the grid stays empty and the label explains it, which lets the
            ' double-click path offer the manual choice.
            If dt.Rows.Count = 0 Then
                lbl_alert.Text = "สินค้าต้นทางที่เลือกยังไม่มีสูตรจับคู่ปลายทาง กรุณาเลือกสินค้าปลายทางเอง หรือตั้งค่าสูตรจับคู่ก่อนใช้งานครั้งถัดไป"
                Return
            End If

            For i As Integer = 0 To dt.Rows.Count - 1
                Dim index As Integer = DataGridView2.Rows.Add()
                Dim row As DataGridViewRow = DataGridView2.Rows(index)
                row.Height = 28
                ' A NULL ratio becomes 0 through SafeToDecimal.
                row.Tag = New OutputTransformInfo With {
                    .TransformID = CInt(dt.Rows(i)("transform_id")),
                    .PipeID = CInt(dt.Rows(i)("pipe_id")),
                    .InputQtyRatio = SafeToDecimal(dt.Rows(i)("input_qty_ratio")),
                    .OutputQtyRatio = SafeToDecimal(dt.Rows(i)("output_qty_ratio"))
                }
                row.Cells(OutputGridColumnIndex.RowNo).Value = i + 1
                row.Cells(OutputGridColumnIndex.ProductCode).Value = dt.Rows(i)("pipe_code").ToString
                row.Cells(OutputGridColumnIndex.ProductName).Value = dt.Rows(i)("pipe_name").ToString
                ' Every transform starts unchecked, so the user has to opt in to each output.
                row.Cells(OutputGridColumnIndex.IsSelected).Value = False
                row.Cells(OutputGridColumnIndex.ProductCode).Style.ForeColor = Color.Blue
            Next

        Catch ex As Exception
            msg_confirm("แสดงรายการสินค้าปลายทางที่จับคู่ไว้ผิดพลาด: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub DataGridView2_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles DataGridView2.CurrentCellDirtyStateChanged
        ' Commits the checkbox at once, so its value changes on the click itself and not only when
        ' the cell loses focus.
        If DataGridView2.IsCurrentCellDirty Then
            DataGridView2.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        ' Flushes any edit still pending before the checkbox values are read.
        DataGridView2.EndEdit()

        If SelectedInputID <= 0 Then
            msg_confirm("กรุณาเลือกสินค้าต้นทางทางด้านซ้ายก่อน !", "แจ้งเตือน")
            Return
        End If

        Dim selectedTransformIDs As New List(Of Integer)
        For Each row As DataGridViewRow In DataGridView2.Rows
            Dim info = TryCast(row.Tag, OutputTransformInfo)
            ' Rows without a transform tag or with a non-positive ID are skipped.
            If info Is Nothing OrElse info.TransformID <= 0 Then
            Else

                Dim isSelected As Boolean = False
                ' The checkbox value turns into "True" or "False" through ToString; an empty cell
                ' stays False.
                If row.Cells(OutputGridColumnIndex.IsSelected).Value IsNot Nothing Then Boolean.TryParse(row.Cells(OutputGridColumnIndex.IsSelected).Value.ToString, isSelected)
                If isSelected Then selectedTransformIDs.Add(info.TransformID)
            End If
        Next

        If selectedTransformIDs.Count = 0 Then
            msg_confirm("กรุณาเช็คเลือกรายการสินค้าปลายทางอย่างน้อย 1 รายการ !", "แจ้งเตือน")
            Return
        End If

        ' The IDs follow the right grid's row order, which is transform_id order.
        frmPipeCut.get_pipe_product_input(SelectedInputID.ToString, selectedTransformIDs, SelectedWarehouseID, SelectedLocationID)
        Me.Close()
    End Sub

    Private Function FormatNumberValue(value As Object) As String
        ' Rounds to at most two decimals and drops trailing zeros, e.g. 2.50 gives "2.5".
        Return SafeToDecimal(value).ToString("#,##0.##")
    End Function

    Private Function SafeToDecimal(value As Object) As Decimal
        ' Nothing and DBNull give 0. Text that fails to parse also gives 0, because TryParse
        ' leaves the value at 0. Parsing uses the current culture.
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D
        Dim numberValue As Decimal = 0D
        Decimal.TryParse(value.ToString, numberValue)
        Return numberValue
    End Function

    Private Function IsAllFilterText(value As String) As Boolean
        ' Treats Nothing as empty, so a cleared combo counts as the "all" choice.
        Dim filterText As String = If(value, "").Trim
        Return filterText = "" OrElse filterText = AllFilterText
    End Function

    Private Sub ApplyTransformStatusCellStyle(cell As DataGridViewCell, statusText As String)
        Dim backColor As Color = Color.MistyRose
        Dim foreColor As Color = Color.Red

        ' Only the exact label for "has transform", after trimming, gets green; any other text
        ' keeps the red styling.
        If (statusText & "").Trim = "มีสูตร" Then
            backColor = Color.Honeydew
            foreColor = Color.DarkGreen
        End If

        cell.Style.BackColor = backColor
        cell.Style.ForeColor = foreColor
        ' The selection colors match the normal ones, so the status color stays visible when the
        ' row is selected.
        cell.Style.SelectionBackColor = backColor
        cell.Style.SelectionForeColor = foreColor
        cell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub

    Private Sub ApplyPipeTypeCellStyle(cell As DataGridViewCell, pipeTypeName As String)
        Dim backColor As Color = Color.White
        Dim foreColor As Color = Color.Black
        Dim typeText As String = (pipeTypeName & "").Trim

        ' Matches codes, English names or Thai substrings, and the first branch that matches wins.
        ' A type that matches none keeps black on white.
        If typeText.Equals("RAW", StringComparison.OrdinalIgnoreCase) OrElse typeText.Contains("วัตถุดิบ") OrElse typeText.Equals("Raw Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(255, 242, 204)
            foreColor = Color.FromArgb(126, 87, 0)
        ElseIf typeText.Equals(ProcessGroupCutCode, StringComparison.OrdinalIgnoreCase) OrElse typeText.Contains("ตัด") OrElse typeText.Equals("Cut Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(221, 235, 247)
            foreColor = Color.FromArgb(31, 78, 121)
        ElseIf typeText.Equals("ROLL", StringComparison.OrdinalIgnoreCase) OrElse typeText.Equals("RM", StringComparison.OrdinalIgnoreCase) OrElse typeText.Contains("ลดขนาด") OrElse typeText.Contains("รีด") OrElse typeText.Equals("Roll Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(226, 239, 218)
            foreColor = Color.FromArgb(55, 86, 35)
        ElseIf typeText.Equals("FIN", StringComparison.OrdinalIgnoreCase) OrElse typeText.Contains("พร้อมขาย") OrElse typeText.Equals("Finished Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(232, 222, 248)
            foreColor = Color.FromArgb(91, 44, 111)
        End If

        cell.Style.BackColor = backColor
        cell.Style.ForeColor = foreColor
        cell.Style.SelectionBackColor = backColor
        cell.Style.SelectionForeColor = foreColor
        ' The bold font is built from the grid's font, so it follows the Tahoma size set in
        ' SetupGrid.
        cell.Style.Font = New Font(DataGridView1.Font, FontStyle.Bold)
        cell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub
End Class
