' Shows pipe stock balances as of a chosen date, either one row per product and storage location
' or one row per product, with paging, a grand-total row and a drill-down into stock movements.
' The form's Load event sets up the controls under the isInitializing flag so that change handlers
' stay quiet. The first Shown or Activated event then queues a single initial load that fills the
' filter combos and runs Search_data_To_DataGridView1. Each search runs two SQL queries over the
' same FROM/WHERE text: a count-and-totals query, then the page of rows. The fields currentPage,
' totalRows, sortColumnName and sortDescending carry paging and sort state between searches.
Imports DevExpress.XtraEditors

Public Class frmPipeStockBalance
    ''' <summary>
    ''' The view-mode combo holds these two texts, and IsProductSummaryMode compares the combo's
    ''' text with ViewModeByProduct to choose between the two SQL shapes.
    ''' </summary>
    Private Const ViewModeByLocation As String = "แยกตามคลัง/ที่เก็บ"
    Private Const ViewModeByProduct As String = "รวมตามสินค้า"
    ''' <summary>
    ''' Set once the filter combos are filled, so later Shown or Activated events do not query the
    ''' type and category lists again.
    ''' </summary>
    Private comboLoaded As Boolean = False
    Private currentPage As Integer = 1
    ''' <summary>
    ''' Row count from the last count query; GetTotalPages and the pager label read it, so it must
    ''' be updated before paging is clamped.
    ''' </summary>
    Private totalRows As Integer = 0
    ''' <summary>
    ''' True while Load runs; change handlers return early so that filling controls does not start
    ''' searches before the grid exists.
    ''' </summary>
    Private isInitializing As Boolean = False
    ''' <summary>
    ''' Makes BeginInitialStockBalanceLoad run once, and keeps the date picker from searching before
    ''' that first load is queued.
    ''' </summary>
    Private initialLoadStarted As Boolean = False
    ''' <summary>
    ''' Last column the user sorted by and its direction, captured in DataGridView1_Sorted and
    ''' reapplied to each freshly loaded page.
    ''' </summary>
    Private sortColumnName As String = ""
    Private sortDescending As Boolean = False
    ''' <summary>
    ''' Fixed cell positions that match the column order created in SetupDataGridView; adding or
    ''' reordering columns there shifts every index used here and in the cell code.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const PipeCode As Integer = 1
        Public Const PipeName As Integer = 2
        Public Const PipeGrade As Integer = 3
        Public Const PipeSize As Integer = 4
        Public Const PipeThickness As Integer = 5
        Public Const PipeType As Integer = 6
        Public Const Category As Integer = 7
        Public Const Warehouse As Integer = 8
        Public Const Location As Integer = 9
        Public Const QuantityIn As Integer = 10
        Public Const QuantityOut As Integer = 11
        Public Const QuantityBalance As Integer = 12
        Public Const WeightStdBalance As Integer = 13
        Public Const WeightActualBalance As Integer = 14
        Public Const UpdatedAt As Integer = 15
    End Class

    ''' <summary>
    ''' Attached to each grid row. PipeID and LocationID feed the movement drill-down (LocationID is
    ''' 0 in product-summary mode), and IsTotal marks the grand-total row so that sorting and clicks
    ''' can treat it apart.
    ''' </summary>
    Private Class StockBalanceRowTag
        Public Property PipeID As Integer
        Public Property LocationID As Integer
        Public Property IsTotal As Boolean
    End Class

    Private Sub frmPipeStockBalance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting the date picker and combos below raises their change events; the flag makes
        ' those handlers return, and Finally clears it even if setup throws.
        isInitializing = True
        Try
            DateTimePicker1_stock_End.Value = Today
            SetupViewModeCombo()
            SetupDataGridView()
            SetupPagination()
        Finally
            isInitializing = False
        End Try
    End Sub

    ''' <summary>
    ''' Shown and Activated both call the same starter, and whichever fires first wins.
    ''' </summary>
    Private Sub frmPipeStockBalance_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        BeginInitialStockBalanceLoad()
    End Sub

    Private Sub frmPipeStockBalance_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        BeginInitialStockBalanceLoad()
    End Sub

    ''' <summary>
    ''' Uses BeginInvoke so the load runs after the current event finishes and the form can appear
    ''' first; the flag is set before queuing, so a second Activated event cannot queue another
    ''' load.
    ''' </summary>
    Private Sub BeginInitialStockBalanceLoad()
        If initialLoadStarted Then Return

        initialLoadStarted = True
        BeginInvoke(New MethodInvoker(AddressOf LoadInitialStockBalanceData))
    End Sub

    Private Sub LoadInitialStockBalanceData()
        ' Repaints the form and pumps pending messages so the window is drawn before the wait
        ' dialog opens and the blocking queries start.
        Refresh()
        Application.DoEvents()
        Frm_main.ShowProductWait("กำลังโหลดสต็อกคงเหลือ", "กำลังเตรียมตัวกรองและคำนวณยอดคงเหลือตามวันที่...")
        Try
            LoadFilterCombo()
            ' Passes False because the wait dialog is already open here; the Finally block below
            ' closes it once.
            Search_data_To_DataGridView1(False)
        Finally
            Frm_main.CloseProductWait()
        End Try
    End Sub

    Private Sub LoadFilterCombo()
        If comboLoaded Then Return

        LoadPipeTypeFilterCombo()
        M_pipe_global.LoadComboBox(combo_category, "tbl_pipe_category", "category_name", "", "ทั้งหมด", True)
        comboLoaded = True
    End Sub

    ''' <summary>
    ''' Display text is the short type name, or the full name when the short name is empty. The
    ''' search filter and the row query build the same expression, so the chosen text matches rows
    ''' exactly. Rows with a NULL is_active count as active.
    ''' </summary>
    Private Sub LoadPipeTypeFilterCombo()
        M_cd.Sql = "
            SELECT ISNULL(NULLIF(type_short_name, N''), type_name) AS type_display
            FROM tbl_pipe_type
            WHERE ISNULL(is_active, 1) = 1
            ORDER BY sort_order, type_name
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

        Combo_pipe_type.Items.Clear()
        ' The first entry is the all-types text, which IsAllFilterText treats as "no filter".
        Combo_pipe_type.Items.Add("ทั้งหมด")

        For Each row As DataRow In dt.Rows
            Combo_pipe_type.Items.Add(row("type_display").ToString())
        Next

        ' DropDownList blocks free typing, so the filter text is always a listed entry.
        Combo_pipe_type.DropDownStyle = ComboBoxStyle.DropDownList
        ' Setting Text here raises SelectedIndexChanged, but the handler only searches when the
        ' combo has focus, so this does not start a query.
        Combo_pipe_type.Text = "ทั้งหมด"
    End Sub

    Private Sub SetupViewModeCombo()
        Combo_view_mode.Items.Clear()
        Combo_view_mode.Items.Add(ViewModeByLocation)
        Combo_view_mode.Items.Add(ViewModeByProduct)
        Combo_view_mode.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_view_mode.Text = ViewModeByLocation
    End Sub

    ''' <summary>
    ''' Builds 16 unbound text columns in the order GridColumnIndex expects, then sets value types
    ''' and formats by index. Search_data_To_DataGridView1 refuses to run unless more than 15
    ''' columns exist.
    ''' </summary>
    Private Sub SetupDataGridView()
        With DataGridView1
            .Columns.Clear()
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AllowUserToOrderColumns = True

            AddTextColumn("ColumnNo", "ลำดับ", 50, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnPipeCode", "รหัสสินค้า", 110, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnPipeName", "ชื่อสินค้า", 220, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnGrade", "เกรด", 100, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnSize", "ขนาด", 100, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnThickness", "ความหนา", 90, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnType", "ประเภท", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnCategory", "หมวดหมู่", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnWarehouse", "คลัง", 140, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnLocation", "ที่เก็บ", 160, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnQtyIn", "จำนวนเข้า", 90, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnQtyOut", "จำนวนออก", 90, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnQty", "จำนวนคงเหลือ", 90, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnWeightStd", "น้ำหนัก std คงเหลือ", 120, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnWeightActual", "น้ำหนักจริงคงเหลือ", 120, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnUpdated", "อัพเดตล่าสุด", 140, DataGridViewContentAlignment.MiddleCenter)

            ' Name and size columns use fixed width with no wrapping; ApplyPipeNameColumnAutoWidth
            ' and ApplySizeColumnAutoWidth resize them to content after each load.
            With .Columns("ColumnSize")
                .MinimumWidth = 100
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .DefaultCellStyle.WrapMode = DataGridViewTriState.False
            End With

            With .Columns("ColumnPipeName")
                .MinimumWidth = 220
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .DefaultCellStyle.WrapMode = DataGridViewTriState.False
            End With

            For Each column As DataGridViewColumn In .Columns
                column.SortMode = DataGridViewColumnSortMode.Automatic
                column.ReadOnly = True
            Next

            ' Quantity and weight columns (10 to 14) are typed Decimal so sorting is numeric
            ' rather than text-based, and shown with two decimals, e.g. 1234.5 shows as 1,234.50.
            For Each columnIndex As Integer In {10, 11, 12, 13, 14}
                .Columns(columnIndex).ValueType = GetType(Decimal)
                .Columns(columnIndex).DefaultCellStyle.Format = "#,##0.00"
            Next
            ' Thickness shows up to two decimals with no trailing zeros, e.g. 2.5 shows as 2.5 and
            ' 3 shows as 3.
            With .Columns(5)
                .ValueType = GetType(Decimal)
                .DefaultCellStyle.Format = "#,##0.##"
            End With

            ' The updated-at column holds Date values and formats them with the Thai culture, so
            ' sorting follows the date and the display uses that culture's calendar and month
            ' names.
            With .Columns(15)
                .ValueType = GetType(Date)
                .DefaultCellStyle.Format = "dd MMM yy"
                .DefaultCellStyle.FormatProvider = New Globalization.CultureInfo("th-TH")
            End With

            ' Row numbers are not sortable; DataGridView1_Sorted renumbers them after every sort
            ' instead.
            .Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(12).DefaultCellStyle.ForeColor = Color.Blue
            .Columns(6).DefaultCellStyle.Font = New Font(.Font, FontStyle.Bold)
        End With

        ' Hides or shows the two weight columns to match the checkbox state at startup.
        ApplyExtraColumnVisibility()
    End Sub

    ''' <summary>
    ''' SQL Server's OFFSET/FETCH paging needs an ORDER BY, and the trailing keys make the order
    ''' stable so pages do not overlap. Summary mode uses the bare names pipe_size and pipe_grade,
    ''' which are grouped output columns, and leaves out location keys because summary rows have
    ''' none. Location mode adds warehouse, location and stage, with NULLs mapped to 0 or empty so
    ''' they sort together.
    ''' </summary>
    Private Function GetStockBalanceOrderBy(ByVal isProductSummary As Boolean) As String
        Dim orderBy As String

        If isProductSummary Then
            orderBy = "pipe_size, pipe_grade"
        Else
            orderBy = "prd.pipe_size, prd.pipe_grade"
        End If

        orderBy &= ", prd.pipe_id"
        If Not isProductSummary Then
            orderBy &= ", ISNULL(loc.warehouse_id, 0), ISNULL(loc.location_id, 0), ISNULL(loc.pipe_stage, N'')"
        End If

        Return orderBy
    End Function

    ''' <summary>
    ''' Re-sorts only the rows of the current page, in memory. The Sorted event it raises then moves
    ''' the total row back to the bottom and renumbers the rows.
    ''' </summary>
    Private Sub ApplyStockBalanceLocalSort()
        If sortColumnName = "" OrElse Not DataGridView1.Columns.Contains(sortColumnName) Then Return
        DataGridView1.Sort(DataGridView1.Columns(sortColumnName), If(sortDescending, System.ComponentModel.ListSortDirection.Descending, System.ComponentModel.ListSortDirection.Ascending))
    End Sub

    ''' <summary>
    ''' Runs after every sort, whether the user clicked a header or ApplyStockBalanceLocalSort
    ''' sorted. It saves the sort, moves the grand-total row back to the last position, and
    ''' renumbers the data rows from the page offset.
    ''' </summary>
    Private Sub DataGridView1_Sorted(sender As Object, e As EventArgs) Handles DataGridView1.Sorted
        If DataGridView1.SortedColumn Is Nothing Then Return

        sortColumnName = DataGridView1.SortedColumn.Name
        sortDescending = (DataGridView1.SortOrder = SortOrder.Descending)

        Dim totalRowRef As DataGridViewRow = Nothing
        For Each row As DataGridViewRow In DataGridView1.Rows
            Dim rowTag As StockBalanceRowTag = TryCast(row.Tag, StockBalanceRowTag)
            If rowTag IsNot Nothing AndAlso rowTag.IsTotal Then
                totalRowRef = row
                Exit For
            End If
        Next

        ' Removing and re-adding the same row object keeps its tag, values and styles while moving
        ' it to the end.
        If totalRowRef IsNot Nothing AndAlso totalRowRef.Index <> DataGridView1.Rows.Count - 1 Then
            DataGridView1.Rows.Remove(totalRowRef)
            DataGridView1.Rows.Add(totalRowRef)
        End If

        ' Numbering restarts from the page offset: page 3 with 100 rows per page gives 200, so the
        ' first row becomes 201. The all-rows mode starts from 0.
        Dim rowNo As Integer = If(GetPageSize() = Integer.MaxValue, 0, (currentPage - 1) * GetPageSize())
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row Is totalRowRef OrElse row.IsNewRow Then Continue For

            rowNo += 1
            row.Cells(0).Value = rowNo
        Next
    End Sub

    Private Sub AddTextColumn(name As String, headerText As String, width As Integer, alignment As DataGridViewContentAlignment)
        Dim column As New DataGridViewTextBoxColumn With {
            .Name = name,
            .HeaderText = headerText,
            .Width = width
        }
        column.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(column)
    End Sub

    ''' <summary>
    ''' Search button and Enter in the search box both restart at page 1, because a new filter can
    ''' change the page count.
    ''' </summary>
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        currentPage = 1
        Search_data_To_DataGridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marks the key as handled so Enter does not also reach the text box.
            e.Handled = True
            currentPage = 1
            Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub Combo_pipe_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_pipe_type.SelectedIndexChanged
        If isInitializing Then Return
        ' Searches only when the user changed the selection, since a focused combo means user
        ' input; programmatic Text changes during loading are ignored.
        If Combo_pipe_type.Focused Then
            currentPage = 1
            Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub combo_category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_category.SelectedIndexChanged
        If isInitializing Then Return
        If combo_category.Focused Then
            currentPage = 1
            Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub Combo_view_mode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_view_mode.SelectedIndexChanged
        If isInitializing Then Return
        If Combo_view_mode.Focused Then
            currentPage = 1
            Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub CheckEdit_Ex_colum_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit_Ex_colum.CheckedChanged
        If isInitializing Then Return
        ApplyExtraColumnVisibility()
    End Sub

    ''' <summary>
    ''' Columns 13 and 14 are the standard and actual weight balances; the count check avoids index
    ''' errors if this runs before the grid columns exist.
    ''' </summary>
    Private Sub ApplyExtraColumnVisibility()
        If DataGridView1 Is Nothing Then Return
        If DataGridView1.Columns.Count <= 14 Then Return

        DataGridView1.Columns(13).Visible = CheckEdit_Ex_colum.Checked
        DataGridView1.Columns(14).Visible = CheckEdit_Ex_colum.Checked
    End Sub

    ''' <summary>
    ''' Defaults to 100 rows per page when the designer-supplied list has items but none is
    ''' selected, then draws the pager label.
    ''' </summary>
    Private Sub SetupPagination()
        If ComboPageSize.Items.Count > 0 AndAlso ComboPageSize.SelectedIndex < 0 Then
            ComboPageSize.Text = "100"
        End If
        UpdatePaginationStatus()
    End Sub

    ''' <summary>
    ''' The all-rows text returns Integer.MaxValue, which every caller treats as "no paging". Text
    ''' that is not a number, or that parses to zero or less, falls back to 100.
    ''' </summary>
    Private Function GetPageSize() As Integer
        If ComboPageSize.Text.Trim() = "ทั้งหมด" Then
            Return Integer.MaxValue
        End If

        Dim pageSize As Integer = 100
        Integer.TryParse(ComboPageSize.Text.Trim(), pageSize)
        If pageSize <= 0 Then pageSize = 100
        Return pageSize
    End Function

    ''' <summary>
    ''' Example: 250 rows at 100 per page gives Ceiling(2.5) = 3 pages. An empty result still
    ''' reports 1 page, so currentPage never clamps to 0.
    ''' </summary>
    Private Function GetTotalPages() As Integer
        If totalRows <= 0 Then Return 1
        Dim pageSize As Integer = GetPageSize()
        If pageSize = Integer.MaxValue Then Return 1
        Return CInt(Math.Ceiling(CDbl(totalRows) / CDbl(pageSize)))
    End Function

    ''' <summary>
    ''' Clamps currentPage into 1..totalPages before drawing, so Prev is disabled on page 1 and Next
    ''' is disabled on the last page.
    ''' </summary>
    Private Sub UpdatePaginationStatus()
        Dim totalPages As Integer = GetTotalPages()
        If currentPage < 1 Then currentPage = 1
        If currentPage > totalPages Then currentPage = totalPages

        LblPageInfo.Text = "หน้า " & currentPage.ToString() & " / " & totalPages.ToString() & " | ทั้งหมด " & totalRows.ToString("#,##0") & " รายการ"
        BtnPagePrev.Enabled = currentPage > 1
        BtnPageNext.Enabled = currentPage < totalPages
    End Sub

    Private Sub BtnPagePrev_Click(sender As Object, e As EventArgs) Handles BtnPagePrev.Click
        If currentPage <= 1 Then Return
        currentPage -= 1
        Search_data_To_DataGridView1()
    End Sub

    Private Sub BtnPageNext_Click(sender As Object, e As EventArgs) Handles BtnPageNext.Click
        ' Checks against the page count from the last count query, so Next cannot go beyond the
        ' known rows.
        If currentPage >= GetTotalPages() Then Return
        currentPage += 1
        Search_data_To_DataGridView1()
    End Sub

    Private Sub ComboPageSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPageSize.SelectedIndexChanged
        If isInitializing Then Return
        currentPage = 1
        Search_data_To_DataGridView1()
    End Sub
    Private Sub DateTimePicker1_stock_End_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1_stock_End.ValueChanged
        ' Also waits for initialLoadStarted, because the picker can change before the first queued
        ' load begins.
        If isInitializing OrElse Not initialLoadStarted Then Return
        currentPage = 1
        Search_data_To_DataGridView1()
    End Sub

    ''' <summary>
    ''' Runs the full search. It builds one shared FROM/WHERE text, runs a count query that also
    ''' yields grand totals over all matching rows, clamps the page, then fetches one page in the
    ''' selected view mode. It then refills the grid, adds the total row, resizes columns, reapplies
    ''' the user's sort and updates the pager. Any exception is shown in a message, and the wait
    ''' dialog is closed only if this call opened it.
    ''' </summary>
    Friend Sub Search_data_To_DataGridView1(Optional showWait As Boolean = True)
        Try
            If isInitializing Then Return
            If DataGridView1 Is Nothing Then Return
            ' Needs all 16 columns, because the rows below write cells 0 to 15.
            If DataGridView1.Columns.Count <= 15 Then Return

            If showWait Then Frm_main.ShowProductWait("กำลังโหลดสต็อกคงเหลือ", "กำลังคำนวณยอดคงเหลือตามวันที่และเงื่อนไขค้นหา...")
            Cursor.Current = Cursors.WaitCursor
            ' The string returned for the picked date is spliced into the movement filter below as
            ' a date literal.
            Dim asOfDateStart As String = M_gn.GetdateStart(DateTimePicker1_stock_End.Value)

            Dim whereClause As String = "1=1"
            ' Doubling single quotes keeps the keyword inside the N'...' literals it is
            ' concatenated into.
            Dim keyword As String = txt_search.Text.Trim().Replace("'", "''")

            ' The keyword matches as a substring on code, name, size, grade, warehouse name,
            ' location name or stage, so location-level fields filter rows in both view modes.
            If keyword <> "" Then
                whereClause &= "
                    AND (
                        prd.pipe_code LIKE N'%" & keyword & "%'
                        OR prd.pipe_name LIKE N'%" & keyword & "%'
                        OR prd.pipe_size LIKE N'%" & keyword & "%'
                        OR prd.pipe_grade LIKE N'%" & keyword & "%'
                        OR wh.warehouse_name LIKE N'%" & keyword & "%'
                        OR lct.location_name LIKE N'%" & keyword & "%'
                        OR ISNULL(loc.pipe_stage, N'') LIKE N'%" & keyword & "%'
                    )"
            End If

            ' The type filter compares the same short-name-or-full-name expression that
            ' LoadPipeTypeFilterCombo showed in the list.
            If Combo_pipe_type.Text.Trim() <> "" AndAlso Not IsAllFilterText(Combo_pipe_type.Text) Then
                whereClause &= " AND ISNULL(NULLIF(typ.type_short_name, N''), typ.type_name) = N'" & Combo_pipe_type.Text.Replace("'", "''") & "'"
            End If

            If combo_category.Text.Trim() <> "" AndAlso Not IsAllFilterText(combo_category.Text) Then
                whereClause &= " AND cat.category_name = N'" & combo_category.Text.Replace("'", "''") & "'"
            End If

            ' The loc subquery lists every pipe, warehouse, location and stage combination seen in
            ' movements, in the balance table, or as the product's default location, so products
            ' with no movements still appear. Stage text is normalized to a type short name by
            ' matching type code, short name or full name, and falls back to the raw text. The bal
            ' subquery sums movements up to the end of the as-of day using the same stage rule, so
            ' its keys line up with loc. ISNULL on both sides lets NULL keys match each other.
            Dim fromClause = "
                FROM tbl_pipe_product prd
                LEFT JOIN tbl_pipe_type typ ON prd.type_id = typ.type_id
                LEFT JOIN tbl_pipe_category cat ON prd.category_id = cat.category_id
                LEFT JOIN (
                    SELECT DISTINCT
                        loc_raw.pipe_id,
                        loc_raw.warehouse_id,
                        loc_raw.location_id,
                        COALESCE(NULLIF(stage_typ.type_short_name, N''), NULLIF(stage_typ_by_name.type_short_name, N''), NULLIF(loc_raw.pipe_stage, N''), N'') AS pipe_stage
                    FROM (
                        SELECT
                            pipe_id,
                            warehouse_id,
                            location_id,
                            ISNULL(pipe_stage, N'') AS pipe_stage
                        FROM tbl_pipe_stock_movement

                        UNION

                        SELECT
                            pipe_id,
                            warehouse_id,
                            location_id,
                            ISNULL(pipe_stage, N'') AS pipe_stage
                        FROM tbl_pipe_stock_balance

                        UNION

                        SELECT
                            prd_default.pipe_id,
                            lct_default.warehouse_id,
                            prd_default.location_id,
                            ISNULL(NULLIF(typ_default.type_short_name, N''), typ_default.type_name) AS pipe_stage
                        FROM tbl_pipe_product prd_default
                        LEFT JOIN tbl_pipe_location lct_default ON prd_default.location_id = lct_default.location_id
                        LEFT JOIN tbl_pipe_type typ_default ON prd_default.type_id = typ_default.type_id
                    ) loc_raw
                    LEFT JOIN tbl_pipe_type stage_typ
                        ON loc_raw.pipe_stage = stage_typ.type_code
                        OR loc_raw.pipe_stage = stage_typ.type_short_name
                    LEFT JOIN tbl_pipe_type stage_typ_by_name
                        ON loc_raw.pipe_stage = stage_typ_by_name.type_name
                ) loc ON loc.pipe_id = prd.pipe_id
                LEFT JOIN (
                    SELECT
                        mv.pipe_id,
                        mv.warehouse_id,
                        mv.location_id,
                        COALESCE(NULLIF(mv_stage_typ.type_short_name, N''), NULLIF(mv_stage_typ_by_name.type_short_name, N''), NULLIF(mv.pipe_stage, N''), N'') AS pipe_stage,
                        SUM(ISNULL(mv.quantity_in, 0)) AS quantity_in,
                        SUM(ISNULL(mv.quantity_out, 0)) AS quantity_out,
                        SUM(ISNULL(mv.quantity_in, 0) - ISNULL(mv.quantity_out, 0)) AS quantity_balance,
                        SUM(ISNULL(mv.weight_in_std, 0) - ISNULL(mv.weight_out_std, 0)) AS weight_balance_std,
                        SUM(ISNULL(mv.weight_in_actual, 0) - ISNULL(mv.weight_out_actual, 0)) AS weight_balance_actual,
                        MAX(mv.move_date) AS updated_at
                    FROM tbl_pipe_stock_movement mv
                    LEFT JOIN tbl_pipe_type mv_stage_typ
                        ON mv.pipe_stage = mv_stage_typ.type_code
                        OR mv.pipe_stage = mv_stage_typ.type_short_name
                    LEFT JOIN tbl_pipe_type mv_stage_typ_by_name
                        ON mv.pipe_stage = mv_stage_typ_by_name.type_name
                    WHERE mv.move_date < DATEADD(DAY, 1, '" & asOfDateStart & "')
                    GROUP BY
                        mv.pipe_id,
                        mv.warehouse_id,
                        mv.location_id,
                        COALESCE(NULLIF(mv_stage_typ.type_short_name, N''), NULLIF(mv_stage_typ_by_name.type_short_name, N''), NULLIF(mv.pipe_stage, N''), N'')
                ) bal ON bal.pipe_id = loc.pipe_id
                    AND ISNULL(bal.warehouse_id, 0) = ISNULL(loc.warehouse_id, 0)
                    AND ISNULL(bal.location_id, 0) = ISNULL(loc.location_id, 0)
                    AND ISNULL(bal.pipe_stage, N'') = ISNULL(loc.pipe_stage, N'')
                LEFT JOIN tbl_pipe_location lct ON ISNULL(loc.location_id, prd.location_id) = lct.location_id
                LEFT JOIN tbl_pipe_warehouse wh ON ISNULL(loc.warehouse_id, lct.warehouse_id) = wh.warehouse_id
                WHERE " & whereClause

            ' The count differs by mode: distinct products in summary mode, joined
            ' product-location rows otherwise. In both modes the SUMs cover every matching row,
            ' not just the current page.
            Dim isProductSummary As Boolean = IsProductSummaryMode()
            M_cd.Sql = "SELECT " & If(isProductSummary, "COUNT(DISTINCT prd.pipe_id)", "COUNT(1)") & " AS total_rows,
                    ISNULL(SUM(bal.quantity_in), 0) AS total_qty_in,
                    ISNULL(SUM(bal.quantity_out), 0) AS total_qty_out,
                    ISNULL(SUM(bal.quantity_balance), 0) AS total_qty,
                    ISNULL(SUM(bal.weight_balance_std), 0) AS total_weight_std,
                    ISNULL(SUM(bal.weight_balance_actual), 0) AS total_weight_actual
                " & fromClause
            Dim dtCount As DataTable = M_cd.cmd_excuteTeDataTable()

            totalRows = 0
            Dim totalQtyIn As Decimal = 0D
            Dim totalQtyOut As Decimal = 0D
            Dim totalQty As Decimal = 0D
            Dim totalWeightStd As Decimal = 0D
            Dim totalWeightActual As Decimal = 0D
            If dtCount.Rows.Count > 0 Then
                ' TryParse leaves totalRows at 0 if the count cannot be read, which GetTotalPages
                ' treats as a single page.
                Integer.TryParse(dtCount.Rows(0)("total_rows").ToString(), totalRows)
                totalQtyIn = ToDecimal(dtCount.Rows(0)("total_qty_in"))
                totalQtyOut = ToDecimal(dtCount.Rows(0)("total_qty_out"))
                totalQty = ToDecimal(dtCount.Rows(0)("total_qty"))
                totalWeightStd = ToDecimal(dtCount.Rows(0)("total_weight_std"))
                totalWeightActual = ToDecimal(dtCount.Rows(0)("total_weight_actual"))
            End If

            ' Clamps after recounting, since a narrower filter can shrink the result. Example: on
            ' page 5, a filter that leaves 120 rows at 100 per page moves the search to page 2.
            Dim totalPages As Integer = GetTotalPages()
            If currentPage > totalPages Then currentPage = totalPages
            If currentPage < 1 Then currentPage = 1

            Dim paginationClause As String = ""
            Dim pageSize As Integer = GetPageSize()
            If pageSize <> Integer.MaxValue Then
                ' Example: page 3 at 100 rows per page gives OFFSET 200 ROWS FETCH NEXT 100 ROWS
                ' ONLY. In all-rows mode the clause stays empty, so every row is returned.
                Dim offset As Integer = (currentPage - 1) * pageSize
                paginationClause = " OFFSET " & offset.ToString() & " ROWS FETCH NEXT " & pageSize.ToString() & " ROWS ONLY"
            End If

            ' Summary mode groups the shared joins by product, sums every location's balance, and
            ' uses fixed text for warehouse and location. Its stage column shows the single stage
            ' when only one exists, or a combined label when there are several.
            If isProductSummary Then
                M_cd.Sql = String.Format("
                    SELECT
                        prd.pipe_id,
                        prd.pipe_code,
                        prd.pipe_name,
                        prd.pipe_size,
                        prd.pipe_thickness,
                        prd.pipe_grade,
                        ISNULL(NULLIF(typ.type_short_name, N''), typ.type_name) AS type_name,
                        ISNULL(cat.category_name, N'') AS category_name,
                        0 AS location_id,
                        N'ทุกคลัง' AS warehouse_name,
                        N'ทุกที่เก็บ' AS location_name,
                        CASE
                            WHEN COUNT(DISTINCT ISNULL(loc.pipe_stage, N'')) <= 1 THEN MAX(ISNULL(loc.pipe_stage, N''))
                            ELSE N'รวมหลายสถานะ'
                        END AS pipe_stage,
                        ISNULL(SUM(bal.quantity_in), 0) AS quantity_in,
                        ISNULL(SUM(bal.quantity_out), 0) AS quantity_out,
                        ISNULL(SUM(bal.quantity_balance), 0) AS quantity_balance,
                        ISNULL(SUM(bal.weight_balance_std), 0) AS weight_balance_std,
                        ISNULL(SUM(bal.weight_balance_actual), 0) AS weight_balance_actual,
                        MAX(bal.updated_at) AS updated_at,
                        FORMAT(MAX(bal.updated_at), 'dd MMM yy', 'TH') AS updated_at_th
                    {0}
                    GROUP BY prd.pipe_id, prd.pipe_code, prd.pipe_name, prd.pipe_size, prd.pipe_thickness, prd.pipe_grade, ISNULL(NULLIF(typ.type_short_name, N''), typ.type_name), cat.category_name
                    ORDER BY {2}
                    {1}
                ", fromClause, paginationClause, GetStockBalanceOrderBy(True))
            Else
                ' Location mode returns one row per joined product-location-stage combination. The
                ' location falls back to the product's default location when no loc row exists,
                ' and the balance fields fall back to 0 when no movements exist up to the date.
                M_cd.Sql = String.Format("
                    SELECT
                        prd.pipe_id,
                        prd.pipe_code,
                        prd.pipe_name,
                        prd.pipe_size,
                        prd.pipe_thickness,
                        prd.pipe_grade,
                        ISNULL(NULLIF(typ.type_short_name, N''), typ.type_name) AS type_name,
                        ISNULL(cat.category_name, N'') AS category_name,
                        ISNULL(loc.location_id, prd.location_id) AS location_id,
                        ISNULL(wh.warehouse_name, N'') AS warehouse_name,
                        ISNULL(lct.location_name, N'') AS location_name,
                        ISNULL(loc.pipe_stage, N'') AS pipe_stage,
                        ISNULL(bal.quantity_in, 0) AS quantity_in,
                        ISNULL(bal.quantity_out, 0) AS quantity_out,
                        ISNULL(bal.quantity_balance, 0) AS quantity_balance,
                        ISNULL(bal.weight_balance_std, 0) AS weight_balance_std,
                        ISNULL(bal.weight_balance_actual, 0) AS weight_balance_actual,
                        bal.updated_at AS updated_at,
                        FORMAT(bal.updated_at, 'dd MMM yy', 'TH') AS updated_at_th
                    {0}
                    ORDER BY {2}
                    {1}
                ", fromClause, paginationClause, GetStockBalanceOrderBy(False))
            End If

            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()

            ' Auto-sizing is switched off while rows are added, to avoid re-measuring after each
            ' one; Finally restores the previous mode even if filling fails.
            Dim oldAutoSizeMode = DataGridView1.AutoSizeColumnsMode
            DataGridView1.SuspendLayout()
            Try
                DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
                DataGridView1.Rows.Clear()
                Dim rowsToAdd As New List(Of DataGridViewRow)(dt.Rows.Count)

                For i As Integer = 0 To dt.Rows.Count - 1
                    Dim row As New DataGridViewRow()
                    row.CreateCells(DataGridView1)
                    With row
                        .Height = 28
                        ' The tag keeps the keys needed for the drill-down after sorting reorders
                        ' rows. NULL keys become 0, and CellClick ignores rows whose PipeID is 0.
                        .Tag = New StockBalanceRowTag With {
                            .PipeID = If(IsDBNull(dt.Rows(i)("pipe_id")), 0, CInt(dt.Rows(i)("pipe_id"))),
                            .LocationID = If(IsDBNull(dt.Rows(i)("location_id")), 0, CInt(dt.Rows(i)("location_id")))
                        }

                        ' Row number counts from the page offset: page 2 at 100 rows per page
                        ' numbers the first row 101.
                        .Cells(0).Value = If(pageSize = Integer.MaxValue, (i + 1), (currentPage - 1) * pageSize + (i + 1))
                        .Cells(1).Value = dt.Rows(i)("pipe_code").ToString()
                        .Cells(2).Value = dt.Rows(i)("pipe_name").ToString()
                        .Cells(3).Value = dt.Rows(i)("pipe_grade").ToString()
                        .Cells(4).Value = dt.Rows(i)("pipe_size").ToString()
                        .Cells(5).Value = If(IsDBNull(dt.Rows(i)("pipe_thickness")), Nothing, dt.Rows(i)("pipe_thickness"))
                        .Cells(6).Value = dt.Rows(i)("type_name").ToString()
                        ApplyPipeTypeCellStyle(.Cells(6), dt.Rows(i)("type_name").ToString())
                        .Cells(7).Value = dt.Rows(i)("category_name").ToString()
                        .Cells(8).Value = dt.Rows(i)("warehouse_name").ToString()
                        .Cells(9).Value = dt.Rows(i)("location_name").ToString()
                        .Cells(10).Value = ToDecimal(dt.Rows(i)("quantity_in"))
                        .Cells(11).Value = ToDecimal(dt.Rows(i)("quantity_out"))
                        .Cells(12).Value = ToDecimal(dt.Rows(i)("quantity_balance"))
                        .Cells(13).Value = ToDecimal(dt.Rows(i)("weight_balance_std"))
                        .Cells(14).Value = ToDecimal(dt.Rows(i)("weight_balance_actual"))
                        .Cells(15).Value = If(IsDBNull(dt.Rows(i)("updated_at")), Nothing, dt.Rows(i)("updated_at"))

                        .Cells(1).Style.ForeColor = Color.Blue
                        .Cells(10).Style.ForeColor = Color.Green
                        .Cells(11).Style.ForeColor = Color.DarkOrange
                        .Cells(12).Style.ForeColor = Color.Blue
                        ' Zero or negative balances are shown in gray instead of blue.
                        If ToDecimal(dt.Rows(i)("quantity_balance")) <= 0D Then
                            .Cells(12).Style.ForeColor = Color.Gray
                        End If
                        .Cells(14).Style.ForeColor = Color.Blue
                        .Cells(12).ToolTipText = "คลิกเพื่อดูความเคลื่อนไหวของสินค้านี้"
                    End With
                    rowsToAdd.Add(row)
                Next

                ' AddRange with the prepared rows inserts the page in one call instead of adding
                ' rows one at a time.
                If rowsToAdd.Count > 0 Then
                    DataGridView1.Rows.AddRange(rowsToAdd.ToArray())
                End If
                ' The order matters: the total row must exist before the local sort, so that
                ' DataGridView1_Sorted can find it and move it back to the end.
                AddTotalRow(totalQtyIn, totalQtyOut, totalQty, totalWeightStd, totalWeightActual)
                ApplyPipeNameColumnAutoWidth()
                ApplySizeColumnAutoWidth()
                ApplyStockBalanceLocalSort()
                UpdatePaginationStatus()
            Finally
                DataGridView1.AutoSizeColumnsMode = oldAutoSizeMode
                DataGridView1.ResumeLayout()
            End Try

        Catch ex As Exception
            M_cd.msg_confirm("แสดงสต็อกคงเหลือผิดพลาด !" & ex.Message, "แจ้งเตือน")
        Finally
            If showWait Then Frm_main.CloseProductWait()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a balance cell opens the movement form filtered to that row's product and location.
    ''' Header clicks and the total row are ignored because the total row's tag has no PipeID.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex <> GridColumnIndex.QuantityBalance Then Return

        Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        Dim rowTag As StockBalanceRowTag = TryCast(row.Tag, StockBalanceRowTag)
        If rowTag Is Nothing OrElse rowTag.PipeID <= 0 Then Return

        OpenStockMovement(rowTag.PipeID, rowTag.LocationID)
    End Sub

    ''' <summary>
    ''' The hand cursor marks the balance column as clickable; every other cell, and leaving the
    ''' grid, restores the default cursor.
    ''' </summary>
    Private Sub DataGridView1_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseMove
        If e.RowIndex >= 0 AndAlso e.ColumnIndex = GridColumnIndex.QuantityBalance Then
            DataGridView1.Cursor = Cursors.Hand
        Else
            DataGridView1.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub DataGridView1_MouseLeave(sender As Object, e As EventArgs) Handles DataGridView1.MouseLeave
        DataGridView1.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Reuses an open movement form if one exists: it maximizes and activates it instead of opening
    ''' a second copy. It then applies the product and location filter in both cases.
    ''' </summary>
    Private Sub OpenStockMovement(selectedPipeID As Integer, selectedLocationID As Integer)
        Dim frmOpen As frmPipeStockMovement = Nothing

        For Each openForm As Form In Application.OpenForms
            If TypeOf openForm Is frmPipeStockMovement Then
                frmOpen = DirectCast(openForm, frmPipeStockMovement)
                Exit For
            End If
        Next

        If frmOpen Is Nothing OrElse frmOpen.IsDisposed Then
            frmOpen = New frmPipeStockMovement()
            Frm_main.showform(frmOpen)
        Else
            frmOpen.WindowState = FormWindowState.Maximized
            frmOpen.Show()
            frmOpen.Activate()
        End If

        frmOpen.ApplyStockBalanceFilter(selectedPipeID, selectedLocationID)
    End Sub
    ''' <summary>
    ''' Resets the pipe-name column to a fixed mode with its 220-pixel minimum, then fits it to the
    ''' widest cell on the current page.
    ''' </summary>
    Private Sub ApplyPipeNameColumnAutoWidth()
        If DataGridView1 Is Nothing OrElse Not DataGridView1.Columns.Contains("ColumnPipeName") Then Return

        With DataGridView1.Columns("ColumnPipeName")
            .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            .MinimumWidth = 220
        End With

        DataGridView1.AutoResizeColumn(GridColumnIndex.PipeName, DataGridViewAutoSizeColumnMode.AllCells)
    End Sub
    Private Sub ApplySizeColumnAutoWidth()
        If DataGridView1 Is Nothing OrElse Not DataGridView1.Columns.Contains("ColumnSize") Then Return

        DataGridView1.AutoResizeColumn(GridColumnIndex.PipeSize, DataGridViewAutoSizeColumnMode.AllCells)
    End Sub
    ''' <summary>
    ''' Appends a gray, bold-font row with grand totals from the count query, not from the visible
    ''' page. It is skipped when the grid has no rows. The IsTotal tag lets sorting and clicks
    ''' recognize it.
    ''' </summary>
    Private Sub AddTotalRow(totalQtyIn As Decimal, totalQtyOut As Decimal, totalQty As Decimal, totalWeightStd As Decimal, totalWeightActual As Decimal)
        If DataGridView1.Rows.Count = 0 Then Return

        Dim index As Integer = DataGridView1.Rows.Add()
        Dim row As DataGridViewRow = DataGridView1.Rows(index)
        With row
            .Height = 28
            .Tag = New StockBalanceRowTag With {.IsTotal = True}
            .Cells(2).Value = "รวมทั้งหมด"
            .Cells(2).Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .Cells(10).Value = totalQtyIn
            .Cells(11).Value = totalQtyOut
            .Cells(12).Value = totalQty
            .Cells(13).Value = totalWeightStd
            .Cells(14).Value = totalWeightActual
            .DefaultCellStyle.BackColor = Color.LightGray
            ' Reuses the bold font that SetupDataGridView set on the type column.
            .DefaultCellStyle.Font = DataGridView1.Columns(6).DefaultCellStyle.Font
        End With
    End Sub


    Private Function FormatNumberValue(value As Object) As String
        Return ToDecimal(value).ToString("#,##0.00")
    End Function

    ''' <summary>
    ''' Nothing and DBNull give 0, and so does text that Decimal.TryParse cannot read with the
    ''' current culture, so a bad value shows as 0 instead of raising an error.
    ''' </summary>
    Private Function ToDecimal(value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D
        Dim result As Decimal = 0D
        Decimal.TryParse(value.ToString(), result)
        Return result
    End Function

    ''' <summary>
    ''' Blank text and the all-entry text both mean "no filter" for the type and category combos.
    ''' </summary>
    Private Function IsAllFilterText(value As String) As Boolean
        Dim text As String = value.Trim()
        Return text = "" OrElse text = "ทั้งหมด"
    End Function

    Private Function IsProductSummaryMode() As Boolean
        Return Combo_view_mode.Text.Trim() = ViewModeByProduct
    End Function

    Private Sub ApplyPipeTypeCellStyle(cell As DataGridViewCell, pipeTypeName As String)
        ' กำหนดสีพื้นหลังตามสถานะสินค้าเพื่อช่วยแยกประเภทให้เห็นชัดขึ้น
        Dim backColor As Color = Color.White
        Dim foreColor As Color = Color.Black
        ' The type text matches one of four colour groups by code, English name or a Thai keyword.
        ' Checks run in order, so the first match wins. Anything unmatched keeps a white
        ' background with black text.
        Dim normalized As String = If(pipeTypeName, "").Trim()

        If normalized.Equals("RAW", StringComparison.OrdinalIgnoreCase) OrElse normalized.Contains("วัตถุดิบ") OrElse normalized.Equals("Raw Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(255, 242, 204)
            foreColor = Color.FromArgb(126, 87, 0)
        ElseIf normalized.Equals("CUT", StringComparison.OrdinalIgnoreCase) OrElse normalized.Contains("ตัด") OrElse normalized.Equals("Cut Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(221, 235, 247)
            foreColor = Color.FromArgb(31, 78, 121)
        ElseIf normalized.Equals("ROLL", StringComparison.OrdinalIgnoreCase) OrElse normalized.Equals("RM", StringComparison.OrdinalIgnoreCase) OrElse normalized.Contains("ลดขนาด") OrElse normalized.Contains("รีด") OrElse normalized.Equals("Roll Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(226, 239, 218)
            foreColor = Color.FromArgb(55, 86, 35)
        ElseIf normalized.Equals("FIN", StringComparison.OrdinalIgnoreCase) OrElse normalized.Contains("พร้อมขาย") OrElse normalized.Equals("Finished Pipe", StringComparison.OrdinalIgnoreCase) Then
            backColor = Color.FromArgb(232, 222, 248)
            foreColor = Color.FromArgb(91, 44, 111)
        End If

        cell.Style.BackColor = backColor
        cell.Style.ForeColor = foreColor
        ' Selection colours match the normal colours, so the type colour stays visible when the
        ' row is selected.
        cell.Style.SelectionBackColor = backColor
        cell.Style.SelectionForeColor = foreColor
        cell.Style.Font = DataGridView1.Columns(6).DefaultCellStyle.Font
        cell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub

    ''' <summary>
    ''' Passes the current keyword (with quotes doubled, as in the search), type, category, view
    ''' mode and date to the report module; page and sort settings are not passed.
    ''' </summary>
    Private Sub btn_print_report_Click(sender As Object, e As EventArgs) Handles btn_print_report.Click
        Dim keyword As String = txt_search.Text.Trim().Replace("'", "''")
        M_pipe_preview_report.Fuc_Print_ReportPipeStockBalamce(keyword, Combo_pipe_type.Text.Trim(), combo_category.Text.Trim(), Combo_view_mode.Text.Trim(), DateTimePicker1_stock_End.Value.Date)
    End Sub
End Class
