''' <summary>
''' Lets the user pick one stock-balance row (a product at a warehouse, location and stage) and
''' hands it to frmPipeAdjust. On load it fills the view-mode, pipe-type and category combos, sets
''' up the designer-defined grid, then runs the first search. Each search builds a WHERE clause from
''' the text box and the two combos, fills the grid, and stores each row's balance keys in its Tag
''' as a BalanceRowInfo. Clicking the select column or double-clicking a row reads that Tag, passes
''' the keys to frmPipeAdjust.get_pipe_product_balance and closes the form. Grid cells are found by
''' lists of candidate column names, so a missing column is skipped rather than raising an error.
''' </summary>
Public Class frmPipeAdjust_select_product
    Friend FormMode As String = ""
    Private Const ViewModeByLocation As String = "แยกตามคลัง/ที่เก็บ"
    Private comboLoaded As Boolean = False

    ''' <summary>
    ''' Holds the keys that identify one balance row. The IDs default to DBNull.Value, so a row with
    ''' no warehouse or location passes DBNull to frmPipeAdjust instead of a zero ID.
    ''' </summary>
    Private Class BalanceRowInfo
        Public Property PipeID As Integer
        Public Property WarehouseID As Object = DBNull.Value
        Public Property LocationID As Object = DBNull.Value
        Public Property PipeStage As String = ""
    End Class

    Private Sub frmPipeAdjust_select_product_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' The combos are filled before the first search because Search_data_To_DataGridView1 reads
        ' their Text to build its filters.
        SetupViewModeCombo()
        SetupDataGridView()
        LoadFilterCombo()
        Search_data_To_DataGridView1()
    End Sub

    Private Sub SetupViewModeCombo()
        ' The only item is the by-location mode, and the combo is disabled, so it shows the
        ' current view and cannot be changed.
        Combo_view_mode.Items.Clear()
        Combo_view_mode.Items.Add(ViewModeByLocation)
        Combo_view_mode.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_view_mode.Text = ViewModeByLocation
        Combo_view_mode.Enabled = False
    End Sub

    Private Sub LoadFilterCombo()
        ' The flag stops a repeat call from rebuilding the combo lists and resetting the user's
        ' choices.
        If comboLoaded Then Return
        LoadPipeTypeFilterCombo()
        LoadComboBox(combo_category, "tbl_pipe_category", "category_name", "", "ทั้งหมด", True)
        comboLoaded = True
    End Sub

    Private Sub LoadPipeTypeFilterCombo()
        ' Lists active types only, treating a NULL is_active as active. Each type's short name is
        ' shown when it is not empty, otherwise its full name, matching the expression the search
        ' filter compares against.
        Sql = "
            SELECT ISNULL(NULLIF(type_short_name, N''), type_name) AS type_display
            FROM tbl_pipe_type
            WHERE ISNULL(is_active, 1) = 1
            ORDER BY sort_order, type_name
        "

        Dim dt As DataTable = cmd_excuteTeDataTable()
        Combo_pipe_type.Items.Clear()
        ' The first entry is the value IsAllFilterText treats as "no filter", so it never limits
        ' the search.
        Combo_pipe_type.Items.Add("ทั้งหมด")

        For Each dr As DataRow In dt.Rows
            Combo_pipe_type.Items.Add(dr("type_display").ToString())
        Next

        Combo_pipe_type.DropDownStyle = ComboBoxStyle.DropDownList
        ' Setting Text here raises SelectedIndexChanged, but the combo is not focused during load,
        ' so no extra search runs.
        Combo_pipe_type.Text = "ทั้งหมด"
    End Sub

    Private Sub SetupDataGridView()
        With DataGridView1
            .Rows.Clear()
            ' The columns come from the designer, and the loop below only changes the columns that
            ' already exist.
            .AutoGenerateColumns = False
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .ReadOnly = True
            .AllowUserToOrderColumns = True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .MultiSelect = False
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            For Each column As DataGridViewColumn In .Columns
                column.SortMode = DataGridViewColumnSortMode.NotSortable
                column.ReadOnly = True
            Next
        End With
    End Sub

    Private Sub SetColumnAlignment(columnNames() As String, alignment As DataGridViewContentAlignment)
        ' Does nothing when none of the candidate names is a column in the grid.
        Dim col As DataGridViewColumn = FindGridColumn(columnNames)

        If col Is Nothing Then Return

        col.DefaultCellStyle.Alignment = alignment
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_To_DataGridView1()
    End Sub

    Private Sub txt_search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Enter runs the search. Marking the key handled stops it from being processed further as
        ' a normal keystroke in the text box.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            e.Handled = True
            Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub Combo_pipe_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_pipe_type.SelectedIndexChanged
        ' The Focused check limits searches to selections made by the user, not Text changes made
        ' in code.
        If Combo_pipe_type.Focused Then Search_data_To_DataGridView1()
    End Sub

    Private Sub combo_category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_category.SelectedIndexChanged
        If combo_category.Focused Then Search_data_To_DataGridView1()
    End Sub

    Private Sub Search_data_To_DataGridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            ' Starting with "1=1" lets every filter below be added with a leading AND, whichever
            ' filters are present.
            Dim whereText As String = "1=1"
            ' Single quotes are doubled so the text stays inside the N'...' literals. For example,
            ' O'Ring becomes O''Ring.
            Dim searchKey As String = txt_search.Text.Trim.Replace("'", "''")

            If searchKey <> "" Then
                ' One search term is matched as a substring against product, warehouse, location
                ' and stage fields at once, so a match in any of these keeps the row.
                whereText &= "
                    AND (
                        prd.pipe_code LIKE N'%" & searchKey & "%'
                        OR prd.pipe_name LIKE N'%" & searchKey & "%'
                        OR prd.pipe_size LIKE N'%" & searchKey & "%'
                        OR prd.pipe_grade LIKE N'%" & searchKey & "%'
                        OR wh.warehouse_name LIKE N'%" & searchKey & "%'
                        OR lct.location_name LIKE N'%" & searchKey & "%'
                        OR bal.pipe_stage LIKE N'%" & searchKey & "%'
                    )"
            End If

            If Combo_pipe_type.Text.Trim <> "" AndAlso Not IsAllFilterText(Combo_pipe_type.Text) Then
                ' Compares against the same short-name-or-full-name expression used to fill the
                ' combo, so the shown text matches the stored type.
                whereText &= " AND ISNULL(NULLIF(typ.type_short_name, N''), typ.type_name) = N'" & Combo_pipe_type.Text.Replace("'", "''") & "'"
            End If

            If combo_category.Text.Trim <> "" AndAlso Not IsAllFilterText(combo_category.Text) Then
                whereText &= " AND cat.category_name = N'" & combo_category.Text.Replace("'", "''") & "'"
            End If

            ' The shared Sql text is set here, and cmd_excuteTeDataTable is then called with no
            ' arguments, so the assignment must come first. The LEFT JOINs keep balance rows whose
            ' product, type or category is missing, and the ISNULL calls turn those gaps into
            ' empty text or zero.
            Sql = "
                SELECT
                    bal.pipe_id,
                    bal.warehouse_id,
                    bal.location_id,
                    prd.pipe_code,
                    prd.pipe_name,
                    ISNULL(NULLIF(typ.type_short_name, N''), typ.type_name) AS type_name,
                    ISNULL(cat.category_name, N'') AS category_name,
                    ISNULL(wh.warehouse_name, N'') AS warehouse_name,
                    ISNULL(lct.location_name, N'') AS location_name,
                    ISNULL(bal.pipe_stage, N'') AS pipe_stage,
                    ISNULL(bal.quantity_balance, 0) AS quantity_balance,
                    ISNULL(bal.weight_balance_std, 0) AS weight_balance_std,
                    ISNULL(bal.weight_balance_actual, 0) AS weight_balance_actual,
                    FORMAT(bal.updated_at, 'dd MMM yy', 'TH') AS updated_at_th
                FROM tbl_pipe_stock_balance bal
                LEFT JOIN tbl_pipe_product prd ON bal.pipe_id = prd.pipe_id
                LEFT JOIN tbl_pipe_type typ ON prd.type_id = typ.type_id
                LEFT JOIN tbl_pipe_category cat ON prd.category_id = cat.category_id
                LEFT JOIN tbl_pipe_location lct ON bal.location_id = lct.location_id
                LEFT JOIN tbl_pipe_warehouse wh ON ISNULL(bal.warehouse_id, lct.warehouse_id) = wh.warehouse_id
                WHERE " & whereText & "
                ORDER BY typ.type_name, cat.category_name, prd.pipe_code, wh.warehouse_name, lct.location_name, bal.pipe_stage
            "

            Dim dt As DataTable = cmd_excuteTeDataTable()
            ' Rows are cleared only after the query returns. If the query throws, the old rows
            ' stay on screen.
            DataGridView1.Rows.Clear()

            For i As Integer = 0 To dt.Rows.Count - 1
                ' Row numbers shown in the grid start at 1.
                AddGridRow(dt.Rows(i), i + 1)
            Next

        Catch ex As Exception
            msg_confirm("แสดงรายการสินค้าปรับสต็อกผิดพลาด !" & ex.Message, "แจ้งเตือน")
        Finally
            ' Restores the cursor on both success and failure.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub AddGridRow(dr As DataRow, rowNo As Integer)
        Dim idx As Integer = DataGridView1.Rows.Add()
        Dim row As DataGridViewRow = DataGridView1.Rows(idx)

        row.Height = 28
        ' The Tag carries the raw keys so that selecting a row does not depend on reading the
        ' formatted cell text.
        row.Tag = New BalanceRowInfo With {
            .PipeID = ToIntValue(dr("pipe_id")),
            .WarehouseID = If(IsDBNull(dr("warehouse_id")), DBNull.Value, dr("warehouse_id")),
            .LocationID = If(IsDBNull(dr("location_id")), DBNull.Value, dr("location_id")),
            .PipeStage = dr("pipe_stage").ToString()
        }

        ' Each call lists candidate column names, and the first one found in the grid gets the
        ' value. For example, a grid with only ColumnCode still shows pipe_code there.
        SetCellValue(row, {"Column1", "ColumnButton", "ColumnSelect"}, "เลือก")
        SetCellValue(row, {"Column2", "ColumnNo", "ColumnRowNo"}, rowNo)

        SetCellValue(row, {"Column6", "ColumnPipeCode", "ColumnCode"}, dr("pipe_code").ToString())
        SetCellValue(row, {"Column7", "ColumnPipeName", "ColumnName"}, dr("pipe_name").ToString())
        SetCellValue(row, {"Column5", "ColumnType", "ColumnPipeType"}, dr("type_name").ToString())

        SetCellValue(row, {"Column4", "ColumnCategory"}, dr("category_name").ToString())
        ' Shows the warehouse and location together, for example "WH1 / A1". The separate location
        ' column is filled only if the grid has one.
        SetCellValue(row, {"Column11", "ColumnWarehouse"}, GetWarehouseLocationDisplay(dr("warehouse_name").ToString(), dr("location_name").ToString()))
        SetCellValue(row, {"ColumnLocation"}, dr("location_name").ToString())
        SetCellValue(row, {"ColumnStage", "ColumnPipeStage"}, dr("pipe_stage").ToString())

        SetCellValue(row, {"Column9", "ColumnQty", "ColumnQuantityBalance", "ColumnBalanceQty"}, FormatNumberValue(dr("quantity_balance")))
        SetCellValue(row, {"ColumnWeightStd", "ColumnWeightStdBalance"}, FormatNumberValue(dr("weight_balance_std")))
        SetCellValue(row, {"ColumnWeightActual", "ColumnWeightActualBalance"}, FormatNumberValue(dr("weight_balance_actual")))


        SetCellValue(row, {"ColumnUpdated", "ColumnUpdatedAt"}, dr("updated_at_th").ToString())

        SetCellForeColor(row, {"Column6", "ColumnPipeCode", "ColumnCode"}, Color.Blue)
        SetCellForeColor(row, {"Column9", "ColumnQty", "ColumnQuantityBalance", "ColumnBalanceQty"}, Color.Blue)
        SetCellForeColor(row, {"ColumnWeightActual", "ColumnWeightActualBalance"}, Color.Blue)

        ' The type cell colours are set last, so they override any style set earlier in this row.
        ApplyPipeTypeCellStyle(row, dr("type_name").ToString())
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Return

        ' A single click selects only in the button or select column. A double click, handled
        ' below, selects from any cell.
        If IsSelectColumn(e.ColumnIndex) Then
            SelectCurrentRow(e.RowIndex)
        End If
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Return
        SelectCurrentRow(e.RowIndex)
    End Sub

    Private Sub SelectCurrentRow(rowIndex As Integer)
        ' Guards against stale indexes, because the grid can be cleared by a new search.
        If rowIndex < 0 OrElse rowIndex >= DataGridView1.Rows.Count Then Return

        Dim rowInfo As BalanceRowInfo = TryCast(DataGridView1.Rows(rowIndex).Tag, BalanceRowInfo)

        ' Rows without a BalanceRowInfo Tag, or with a pipe ID that converted to 0 (for example a
        ' DBNull pipe_id), cannot be selected.
        If rowInfo Is Nothing OrElse rowInfo.PipeID <= 0 Then Return

        frmPipeAdjust.get_pipe_product_balance(rowInfo.PipeID, rowInfo.WarehouseID, rowInfo.LocationID, rowInfo.PipeStage)
        Me.Close()
    End Sub

    Private Function FindGridColumn(columnNames() As String) As DataGridViewColumn
        ' Names are tried in array order, so an earlier name wins when the grid has more than one
        ' of them.
        For Each columnName As String In columnNames
            If DataGridView1.Columns.Contains(columnName) Then
                Return DataGridView1.Columns(columnName)
            End If
        Next

        Return Nothing
    End Function

    Private Function FindGridCell(row As DataGridViewRow, columnNames() As String) As DataGridViewCell
        Dim col As DataGridViewColumn = FindGridColumn(columnNames)

        If col Is Nothing Then Return Nothing

        Return row.Cells(col.Index)
    End Function

    Private Sub SetCellValue(row As DataGridViewRow, columnNames() As String, value As Object)
        Dim cell As DataGridViewCell = FindGridCell(row, columnNames)

        If cell Is Nothing Then Return
        cell.Value = value
    End Sub

    Private Sub SetCellForeColor(row As DataGridViewRow, columnNames() As String, foreColor As Color)
        Dim cell As DataGridViewCell = FindGridCell(row, columnNames)

        If cell Is Nothing Then Return
        cell.Style.ForeColor = foreColor
    End Sub

    Private Sub SetColumnVisible(columnNames() As String, visible As Boolean)
        Dim col As DataGridViewColumn = FindGridColumn(columnNames)

        If col Is Nothing Then Return
        col.Visible = visible
    End Sub

    Private Function GetWarehouseLocationDisplay(warehouseName As String, locationName As String) As String
        ' Null inputs become empty strings before trimming, so the checks below only deal with
        ' empty or non-empty text.
        Dim warehouse As String = If(warehouseName, "").Trim
        Dim locationText As String = If(locationName, "").Trim

        ' If both parts are empty, this returns an empty string. The separator is used only when
        ' both parts have text.
        If warehouse = "" Then Return locationText
        If locationText = "" Then Return warehouse

        Return warehouse & " / " & locationText
    End Function

    Private Function IsSelectColumn(columnIndex As Integer) As Boolean
        If columnIndex < 0 OrElse columnIndex >= DataGridView1.Columns.Count Then Return False

        Dim col As DataGridViewColumn = DataGridView1.Columns(columnIndex)
        ' A column counts as the select column if it is a button column of any name, or has one of
        ' the listed names, compared case-insensitively.
        Return TypeOf col Is DataGridViewButtonColumn OrElse col.Name.Equals("Column1", StringComparison.OrdinalIgnoreCase) OrElse col.Name.Equals("ColumnButton", StringComparison.OrdinalIgnoreCase) OrElse col.Name.Equals("ColumnSelect", StringComparison.OrdinalIgnoreCase)
    End Function

    Private Function FormatNumberValue(value As Object) As String
        ' Always shows two decimal places with thousands separators. For example, 1234.5 becomes
        ' "1,234.50" and DBNull becomes "0.00".
        Return ToDecimalValue(value).ToString("#,##0.00")
    End Function

    Private Function ToDecimalValue(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D

        Dim result As Decimal = 0D
        ' Commas are removed first so that already-formatted text such as "1,234.50" parses. Text
        ' that cannot be parsed leaves the result at 0.
        Decimal.TryParse(value.ToString().Replace(",", ""), result)
        Return result
    End Function

    Private Function ToIntValue(value As Object) As Integer
        If value Is Nothing OrElse IsDBNull(value) Then Return 0

        Dim result As Integer = 0
        ' Text that is not a whole number, such as "12.5", fails to parse and gives 0.
        Integer.TryParse(value.ToString(), result)
        Return result
    End Function

    Private Function IsAllFilterText(value As String) As Boolean
        Dim filterValue As String = value.Trim

        ' Blank text and the all entry both mean that no filter is applied.
        Return filterValue = "" OrElse filterValue = "ทั้งหมด"
    End Function

    Private Sub ApplyPipeTypeCellStyle(row As DataGridViewRow, pipeTypeName As String)
        Dim cell As DataGridViewCell = FindGridCell(row, {"Column5", "ColumnType", "ColumnPipeType"})
        If cell Is Nothing Then Return

        Dim backColor As Color = Color.White
        Dim foreColor As Color = Color.Black
        Dim typeText As String = If(pipeTypeName, "").Trim

        ' The checks run in order and the first match wins. A type matching none of them keeps
        ' white and black, but is still made bold and centred.
        If typeText.Equals("RAW", StringComparison.OrdinalIgnoreCase) OrElse typeText.Contains("วัตถุดิบ") Then
            backColor = Color.FromArgb(255, 242, 204)
            foreColor = Color.FromArgb(126, 87, 0)
        ElseIf typeText.Equals("CUT", StringComparison.OrdinalIgnoreCase) OrElse typeText.Contains("ตัด") Then
            backColor = Color.FromArgb(221, 235, 247)
            foreColor = Color.FromArgb(31, 78, 121)
        ElseIf typeText.Equals("ROLL", StringComparison.OrdinalIgnoreCase) OrElse typeText.Equals("RM", StringComparison.OrdinalIgnoreCase) OrElse typeText.Contains("ลดขนาด") OrElse typeText.Contains("รีด") Then
            backColor = Color.FromArgb(226, 239, 218)
            foreColor = Color.FromArgb(55, 86, 35)
        ElseIf typeText.Equals("FIN", StringComparison.OrdinalIgnoreCase) OrElse typeText.Contains("พร้อมขาย") Then
            backColor = Color.FromArgb(232, 222, 248)
            foreColor = Color.FromArgb(91, 44, 111)
        End If

        cell.Style.BackColor = backColor
        cell.Style.ForeColor = foreColor
        ' The selection colours are set to the same values, so a selected row keeps its type
        ' colours instead of the grid's highlight.
        cell.Style.SelectionBackColor = backColor
        cell.Style.SelectionForeColor = foreColor
        cell.Style.Font = New Font(DataGridView1.Font, FontStyle.Bold)
        cell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub
End Class
