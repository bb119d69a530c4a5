' Lists pipe products in a paged, searchable grid and lets the user create, edit, delete or open
' transform formulas for the selected product. Every filter, search and paging control calls
' Search_data_To_DataGridView1, which builds one WHERE clause, counts matching rows, clamps the
' page, and fills the grid with one row per product. Each grid row carries the product id and name
' in its Tag. A cell click copies them into _id and _name, which the context-menu actions then
' use. currentPage, pageSize and totalRows are shared paging state between the search, the paging
' buttons and the label. The first data load waits until the form has been shown.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class frmPipeProduct
    ''' <summary>
    ''' One-based page number. Searches reset it to 1 unless told not to, and after counting rows it
    ''' is clamped into 1..total pages.
    ''' </summary>
    Dim currentPage As Integer = 1
    ''' <summary>
    ''' Rows per page, where 0 means no paging (all rows). This default is replaced by
    ''' GetSelectedPageSize on every search.
    ''' </summary>
    Dim pageSize As Integer = 100
    ''' <summary>
    ''' Row count from the last COUNT query. It is used for page math and the label, and is set to 0
    ''' when a search fails.
    ''' </summary>
    Dim totalRows As Integer = 0
    ''' <summary>
    ''' Guards BeginInitialProductLoad so Shown and Activated together trigger only one initial
    ''' load.
    ''' </summary>
    Dim initialLoadStarted As Boolean = False
    ''' <summary>
    ''' Product id of the last clicked row, or Nothing for the placeholder row. Edit, delete and
    ''' transform actions read it.
    ''' </summary>
    Dim _id As String
    ''' <summary>
    ''' Product name of the last clicked row, used in the delete confirmation and block messages.
    ''' </summary>
    Dim _name As String
    ''' <summary>
    ''' Styles the grid and adds the extra weight column before any data is loaded. Setting
    ''' ComboPageSize.SelectedIndex here does not start a search, because that handler only reacts
    ''' when the combo has focus.
    ''' </summary>
    Private Sub frmPipeProduct_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.False
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
            .RowTemplate.Height = 26
            .AllowUserToResizeRows = True
            ' Freezing columns 0 and 1 keeps the menu-marker column and the row number visible
            ' while scrolling sideways.
            .Columns(0).Frozen = True
            .Columns(1).Frozen = True
            ' ApplyPipeTypeCellStyle later reuses this bold font for every type cell.
            .Columns(2).DefaultCellStyle.Font = New Font(.Font, FontStyle.Bold)
            ' Sorting is turned off on every column, including ones added later with their own
            ' setting. The grid is filled page by page from an ORDER BY query, so a client-side
            ' sort would only reorder the current page.
            For Each c As DataGridViewColumn In .Columns
                c.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
            .AllowUserToOrderColumns = True
        End With

        SetupWeightActualColumn()
        ApplyProductDetailColumnVisibility()
        If ComboPageSize IsNot Nothing AndAlso ComboPageSize.Items.Count > 0 Then
            ComboPageSize.SelectedIndex = 0
        End If
        UpdatePagingInfo()
    End Sub

    ''' <summary>
    ''' Adds the actual-weight column once; later calls return early because the name is already
    ''' present, which lets each search call it freely. Columns.Add appends the column at the end of
    ''' the cell order. DisplayIndex only moves it visually so it appears right after Column12. For
    ''' that reason the fill loop finds its cell by name rather than by a fixed position.
    ''' </summary>
    Private Sub SetupWeightActualColumn()
        If DataGridView1.Columns.Contains("ColumnWeightActual") Then
            Return
        End If

        Dim colWeightActual As New DataGridViewTextBoxColumn()
        colWeightActual.Name = "ColumnWeightActual"
        colWeightActual.HeaderText = "น้ำหนักจริง (กก.)"
        colWeightActual.HeaderCell.ToolTipText = "น้ำหนักจริงต่อหน่วยจากข้อมูลสินค้า"
        colWeightActual.ReadOnly = True
        ' Cells receive the raw database value rather than a pre-formatted string, so ValueType
        ' plus Format "#,##0.##" control the display. For example, 1234.5 shows as "1,234.5".
        colWeightActual.ValueType = GetType(Decimal)
        colWeightActual.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        colWeightActual.DefaultCellStyle.Format = "#,##0.##"
        colWeightActual.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        colWeightActual.Width = 125
        colWeightActual.SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView1.Columns.Add(colWeightActual)
        colWeightActual.DisplayIndex = DataGridView1.Columns("Column12").DisplayIndex + 1
    End Sub
    ''' <summary>
    ''' Adds the placeholder row shown when a search returns nothing. The row has no Tag, so
    ''' clicking it clears _id and the context menu disables edit and delete.
    ''' </summary>
    Private Sub addNew_row(ByRef dgv As DataGridView)
        Dim row = dgv.Rows(dgv.Rows.Add())
        With row
            .Height = 28
            .Cells(0).Value = "..."
        End With
    End Sub

    ''' <summary>
    ''' Both Shown and Activated request the first load; the initialLoadStarted flag lets only the
    ''' first request through.
    ''' </summary>
    Private Sub frmPipeProduct_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        BeginInitialProductLoad()
    End Sub

    Private Sub frmPipeProduct_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        BeginInitialProductLoad()
    End Sub

    ''' <summary>
    ''' BeginInvoke posts LoadInitialProductData to the message queue instead of running it inside
    ''' the event. The form therefore finishes its Shown/Activated handling and can paint before the
    ''' wait dialog and queries run.
    ''' </summary>
    Private Sub BeginInitialProductLoad()
        If initialLoadStarted Then
            Return
        End If

        initialLoadStarted = True
        BeginInvoke(New MethodInvoker(AddressOf LoadInitialProductData))
    End Sub

    ''' <summary>
    ''' Refresh and DoEvents repaint the form so it is visible behind the wait dialog. Filters are
    ''' loaded before the search because the search reads both combo texts as filters. The search
    ''' gets showWait = False because this method already owns the wait dialog, which the Finally
    ''' block closes even if a query throws.
    ''' </summary>
    Private Sub LoadInitialProductData()
        Refresh()
        Application.DoEvents()
        Frm_main.ShowProductWait("กำลังโหลดรายการสินค้า", "กำลังเตรียมตัวกรองและข้อมูลสินค้า...")
        Try
            LoadPipeTypeFilterCombo()
            M_pipe_global.LoadComboBox(combo_category, "tbl_pipe_category", "category_name", "", "ทั้งหมด", True)
            Search_data_To_DataGridView1(True, False)
        Finally
            Frm_main.CloseProductWait()
        End Try
    End Sub

    ''' <summary>
    ''' Refills the type filter with the "all" entry first and then the active types. The display
    ''' expression matches the one the search uses in its type filter, so a chosen item compares
    ''' equal to the stored value.
    ''' </summary>
    Private Sub LoadPipeTypeFilterCombo()
        M_cd.Sql = "
            SELECT ISNULL(NULLIF(type_short_name, N''), type_name) AS type_display
            FROM tbl_pipe_type
            WHERE ISNULL(is_active, 1) = 1
            ORDER BY sort_order, type_name
        "
        ' The current text is captured before Items.Clear, so a reload keeps the user's choice
        ' when that type still exists and otherwise falls back to the "all" entry.
        Dim previousText As String = Combo_pipe_type.Text.Trim()
        Dim dtPipeType As DataTable = M_cd.cmd_excuteTeDataTable()
        Combo_pipe_type.Items.Clear()
        Combo_pipe_type.Items.Add("ทั้งหมด")
        For Each row As DataRow In dtPipeType.Rows
            Combo_pipe_type.Items.Add(row("type_display").ToString())
        Next
        ' DropDownList limits the text to list items, so the search never filters on a typed value
        ' that is not in the list.
        Combo_pipe_type.DropDownStyle = ComboBoxStyle.DropDownList
        If previousText <> "" AndAlso Combo_pipe_type.Items.Contains(previousText) Then
            Combo_pipe_type.Text = previousText
        Else
            Combo_pipe_type.Text = "ทั้งหมด"
        End If
    End Sub

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        ApplyProductDetailColumnVisibility()
    End Sub

    ''' <summary>
    ''' Shows or hides a fixed set of column positions to match CheckEdit1. Before the designer
    ''' columns exist (12 or fewer), it returns without touching anything, so the index list cannot
    ''' go out of range.
    ''' </summary>
    Private Sub ApplyProductDetailColumnVisibility()
        If DataGridView1 Is Nothing OrElse
           DataGridView1.Columns.Count <= 12 Then
            Return
        End If

        Dim showDetailColumns As Boolean = (CheckEdit1 IsNot Nothing AndAlso CheckEdit1.Checked)
        Dim productDetailColumns As Integer() = {7, 8, 9, 10, 11, 12, 13, 14}
        For Each columnIndex As Integer In productDetailColumns
            DataGridView1.Columns(columnIndex).Visible = showDetailColumns
        Next
    End Sub
    ''' <summary>
    ''' Reuses the default instance of the create/update form. Clear_TextBox runs first so values
    ''' from an earlier edit do not carry into a new record.
    ''' </summary>
    Private Sub btn_create_Click(sender As Object, e As EventArgs) Handles btn_create.Click
        With frmPipeProduct_create_update
            .Clear_TextBox()
            .FormMode = "AddNew"
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub
    Private Sub combo_category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_category.SelectedIndexChanged
        ' The Focused check limits searches to user selections. Programmatic changes, such as
        ' filling the combo during the initial load, do not start extra queries.
        If combo_category.Focused Then
            Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub Combo_pipe_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_pipe_type.SelectedIndexChanged
        If Combo_pipe_type.Focused Then
            Search_data_To_DataGridView1()
        End If

    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' ChrW(13) is Enter. Marking the key handled stops the text box from processing it further
        ' after the search runs.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            Search_data_To_DataGridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_To_DataGridView1()
    End Sub
    ''' <summary>
    ''' Paging passes resetPage = False so the search keeps the page just changed. The search still
    ''' clamps it against the fresh row count.
    ''' </summary>
    Private Sub BtnPagePrev_Click(sender As Object, e As EventArgs) Handles BtnPagePrev.Click
        If currentPage > 1 Then
            currentPage -= 1
            Search_data_To_DataGridView1(False)
        End If
    End Sub

    Private Sub BtnPageNext_Click(sender As Object, e As EventArgs) Handles BtnPageNext.Click
        ' The total page count comes from totalRows of the previous search. The search then
        ' recounts and clamps if rows changed in between.
        Dim totalPage As Integer = GetTotalPage()
        If currentPage < totalPage Then
            currentPage += 1
            Search_data_To_DataGridView1(False)
        End If
    End Sub

    Private Sub ComboPageSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboPageSize.SelectedIndexChanged
        ' Changing the page size always restarts at page 1, because the old page number means
        ' different rows under a new size.
        If ComboPageSize.Focused Then
            currentPage = 1
            Search_data_To_DataGridView1(False)
        End If
    End Sub

    ''' <summary>
    ''' Returns 0 (no paging) when the combo is missing, empty or shows the "all" entry. Numeric
    ''' text such as "50" returns 50. Any other text falls back to 25.
    ''' </summary>
    Private Function GetSelectedPageSize() As Integer
        If ComboPageSize Is Nothing OrElse IsAllFilterText(ComboPageSize.Text) Then
            Return 0
        End If

        Dim result As Integer = 25
        If Integer.TryParse(ComboPageSize.Text, result) Then
            Return result
        End If

        Return 25
    End Function

    ''' <summary>
    ''' With paging off, everything fits on one page. Otherwise the page count is the rounded-up
    ''' division, never below 1: 250 rows at 100 per page gives ceiling(2.5) = 3, and 0 rows gives
    ''' 1.
    ''' </summary>
    Private Function GetTotalPage() As Integer
        If pageSize <= 0 Then
            Return 1
        End If

        Return Math.Max(1, CInt(Math.Ceiling(totalRows / pageSize)))
    End Function

    ''' <summary>
    ''' Builds the "page x/y | showing a-b of n" label and enables the paging buttons. For example,
    ''' page 3 of size 100 with 250 rows shows rows 201-250 (endRow is capped at totalRows). With no
    ''' rows, both bounds stay 0. With paging off, both buttons are disabled.
    ''' </summary>
    Private Sub UpdatePagingInfo()
        If LblPageInfo Is Nothing Then Return

        Dim totalPage As Integer = GetTotalPage()
        Dim startRow As Integer = 0
        Dim endRow As Integer = 0
        If totalRows > 0 Then
            If pageSize <= 0 Then
                startRow = 1
                endRow = totalRows
            Else
                startRow = ((currentPage - 1) * pageSize) + 1
                endRow = Math.Min(currentPage * pageSize, totalRows)
            End If
        End If

        LblPageInfo.Text = "หน้า " & currentPage.ToString("#,##0") & "/" & totalPage.ToString("#,##0") &
                           " | แสดง " & startRow.ToString("#,##0") & "-" & endRow.ToString("#,##0") &
                           " จาก " & totalRows.ToString("#,##0") & " รายการ"
        If BtnPagePrev IsNot Nothing Then
            BtnPagePrev.Enabled = (pageSize > 0 AndAlso currentPage > 1)
        End If

        If BtnPageNext IsNot Nothing Then
            BtnPageNext.Enabled = (pageSize > 0 AndAlso currentPage < totalPage)
        End If
    End Sub

    ''' <summary>
    ''' Runs the full search. It builds the WHERE text from the search box and both filters, counts
    ''' matches, clamps currentPage, fetches one page with display columns prepared in SQL, and
    ''' rebuilds every grid row. resetPage = False keeps the current page (used by paging). showWait
    ''' = False is used when the caller already shows the wait dialog. On any error, it zeroes
    ''' totalRows, updates the label and shows the message. The cursor is always restored.
    ''' </summary>
    Friend Sub Search_data_To_DataGridView1(Optional resetPage As Boolean = True, Optional showWait As Boolean = True)
        Try
            ' Called again here so the by-name lookup of ColumnWeightActual below always finds the
            ' column.
            SetupWeightActualColumn()
            If showWait Then
                Frm_main.ShowProductWait("กำลังโหลดรายการสินค้า", "กำลังค้นหาและจัดรูปแบบข้อมูลสินค้า...")
            End If
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                If resetPage Then
                    currentPage = 1
                End If
                pageSize = GetSelectedPageSize()

                ' The cleaned search text has single quotes doubled before it is embedded in the
                ' SQL literals. An empty search text produces LIKE '%%', which matches every
                ' non-null value.
                Dim searchText As String = M_gn.CleanTextinput(txt_search.Text).Replace("'", "''")
                ' The text matches product fields, location, warehouse, type name or short name,
                ' or the machine or mold name of any active routing step. The EXISTS test keeps
                ' one result row per product even when several routing steps match.
                Dim whereSql As String = "(prd.pipe_code LIKE '%" & searchText & "%' OR prd.pipe_name LIKE '%" & searchText & "%' OR prd.pipe_size LIKE '%" & searchText & "%' OR prd.pipe_grade LIKE '%" & searchText & "%' OR lct.location_name LIKE '%" & searchText & "%' OR wh.warehouse_name LIKE '%" & searchText & "%' OR ty.type_name LIKE '%" & searchText & "%' OR ISNULL(ty.type_short_name, '') LIKE '%" & searchText & "%' OR EXISTS (
                    SELECT 1
                    FROM tbl_pipe_product_routing r_search
                    LEFT JOIN tbl_pipe_machine mch_search ON r_search.machine_id = mch_search.machine_id
                    LEFT JOIN tbl_pipe_mold mdl_search ON r_search.mold_id = mdl_search.mold_id
                    WHERE r_search.pipe_id = prd.pipe_id
                    AND ISNULL(r_search.is_active, 1) = 1
                    AND (
                        mch_search.machine_name LIKE '%" & searchText & "%'
                        OR mdl_search.mold_name LIKE '%" & searchText & "%'
                    )
                ))"
                ' The "all" entry, or an empty text, adds no type filter. Otherwise the type is
                ' compared using the same short-name-else-full-name expression that fills the
                ' combo.
                If Not IsAllFilterText(Combo_pipe_type.Text) Then
                    whereSql &= " AND ISNULL(NULLIF(ty.type_short_name, ''), ty.type_name) = '" & Combo_pipe_type.Text.Replace("'", "''") & "'"
                End If

                If Not IsAllFilterText(combo_category.Text) Then
                    whereSql &= " AND cat.category_name = '" & combo_category.Text.Replace("'", "''") & "'"
                End If

                ' The count uses the same joins and WHERE text as the page query but without the
                ' OUTER APPLY display columns. Those APPLYs each return exactly one row per
                ' product, so the count equals the number of rows the page query can return.
                M_cd.Sql = String.Format("SELECT COUNT(*)
                    FROM tbl_pipe_product prd
                    LEFT JOIN tbl_pipe_category cat ON prd.category_id = cat.category_id
                    LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
                    LEFT JOIN tbl_pipe_location lct ON prd.location_id = lct.location_id
                    LEFT JOIN tbl_pipe_warehouse wh ON lct.warehouse_id = wh.warehouse_id
                    WHERE {0}", whereSql)
                totalRows = CInt(M_cd.cmd_excuteScalar)
                Dim totalPage As Integer = GetTotalPage()
                ' Clamps the page after counting. Example: on page 5 with size 100, a narrower
                ' filter leaving 120 rows gives 2 pages, so page 2 is loaded instead of an empty
                ' page. With 0 rows, the page becomes 1.
                If currentPage > totalPage Then
                    currentPage = totalPage
                End If
                If currentPage < 1 Then
                    currentPage = 1
                End If

                Dim pagingSql As String = ""
                ' OFFSET/FETCH is added only when paging is on. Page 3 of size 100 skips 200 rows
                ' and fetches 100. It depends on the query's ORDER BY, which ends with pipe_id so
                ' rows with the same type, category and name keep a fixed order from page to page.
                If pageSize > 0 Then
                    pagingSql = " OFFSET " & ((currentPage - 1) * pageSize).ToString() & " ROWS FETCH NEXT " & pageSize.ToString() & " ROWS ONLY"
                End If

                ' Each FOR XML PATH(''), TYPE subquery joins its rows into one string, each part
                ' prefixed with CHAR(10), and STUFF(...,1,1,'') drops the first line break.
                ' Example routing: steps "1. M1 / D1" and "2. M2" become "1. M1 / D1" newline "2.
                ' M2". Transform counts cover both directions. The name list covers transforms
                ' where the product is input or output. Process groups and paths cover only
                ' transforms where it is the input.
                M_cd.Sql = String.Format("SELECT
                    prd.pipe_id,
                    prd.location_id,
                    prd.category_id,
                    cat.category_name,
                    prd.pipe_code,
                    prd.pipe_name,
                    prd.pipe_size,
                    prd.pipe_grade,
                    prd.pipe_tolerance,
                    prd.pipe_thickness,
                    prd.pipe_length,
                    prd.pipe_weight_std_kg,
                    prd.pipe_weight_actual_kg,
                    prd.pipe_unit,
                    prd.pipe_remark,
                    prd.is_active,
                    prd.created_at,
                    prd.updated_at,
                    ty.type_code,
                    ty.type_name,
                    ISNULL(NULLIF(ty.type_short_name, ''), ty.type_name) AS type_display,
                    CASE
                        WHEN wh.warehouse_name IS NULL OR wh.warehouse_name = '' THEN lct.location_name
                        ELSE wh.warehouse_name + ' / ' + lct.location_name
                    END AS location_display,
                    ISNULL(rt.routing_display, '') AS routing_display,
                    ISNULL(tr.input_transform_count, 0) AS input_transform_count,
                    ISNULL(tr.output_transform_count, 0) AS output_transform_count,
                    ISNULL(tr.process_group_display, '') AS process_group_display,
                    ISNULL(tr.transform_name_display, '') AS transform_name_display,
                    ISNULL(tr.transform_path_display, '') AS transform_path_display
                    FROM tbl_pipe_product prd
                    LEFT JOIN tbl_pipe_category cat ON prd.category_id = cat.category_id
                    LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
                    LEFT JOIN tbl_pipe_location lct ON prd.location_id = lct.location_id
                    LEFT JOIN tbl_pipe_warehouse wh ON lct.warehouse_id = wh.warehouse_id
                    OUTER APPLY (
                        SELECT STUFF((
                            SELECT CHAR(10)
                                + CAST(ISNULL(r.step_no, 0) AS NVARCHAR(10))
                                + '. '
                                + ISNULL(mch.machine_name, '')
                                + CASE
                                    WHEN mdl.mold_name IS NULL OR mdl.mold_name = '' THEN ''
                                    ELSE ' / ' + mdl.mold_name
                                  END
                            FROM tbl_pipe_product_routing r
                            LEFT JOIN tbl_pipe_machine mch ON r.machine_id = mch.machine_id
                            LEFT JOIN tbl_pipe_mold mdl ON r.mold_id = mdl.mold_id
                            WHERE r.pipe_id = prd.pipe_id
                            AND ISNULL(r.is_active, 1) = 1
                            ORDER BY r.step_no, r.routing_id
                            FOR XML PATH(''), TYPE
                        ).value('.', 'NVARCHAR(MAX)'), 1, 1, '') AS routing_display
                    ) rt
                    OUTER APPLY (
                        SELECT
                            (
                                SELECT COUNT(*)
                                FROM tbl_pipe_product_transform tr_input
                                WHERE tr_input.input_pipe_id = prd.pipe_id
                                  AND ISNULL(tr_input.is_active, 1) = 1
                            ) AS input_transform_count,
                            (
                                SELECT COUNT(*)
                                FROM tbl_pipe_product_transform tr_output
                                WHERE tr_output.output_pipe_id = prd.pipe_id
                                  AND ISNULL(tr_output.is_active, 1) = 1
                            ) AS output_transform_count,
                            ISNULL(STUFF((
                                SELECT CHAR(10) + transform_names.transform_name
                                FROM (
                                    SELECT DISTINCT
                                        ISNULL(NULLIF(LTRIM(RTRIM(transform_name)), ''), process_group_name) AS transform_name
                                    FROM tbl_pipe_product_transform tr_name
                                    WHERE (tr_name.input_pipe_id = prd.pipe_id OR tr_name.output_pipe_id = prd.pipe_id)
                                      AND ISNULL(tr_name.is_active, 1) = 1
                                ) transform_names
                                WHERE ISNULL(transform_names.transform_name, '') <> ''
                                ORDER BY transform_names.transform_name
                                FOR XML PATH(''), TYPE
                            ).value('.', 'NVARCHAR(MAX)'), 1, 1, ''), '') AS transform_name_display
                            ,
                            ISNULL(STUFF((
                                SELECT CHAR(10) + process_groups.process_group_name
                                FROM (
                                    SELECT DISTINCT
                                        ISNULL(NULLIF(LTRIM(RTRIM(process_group_name)), ''), process_group_code) AS process_group_name
                                    FROM tbl_pipe_product_transform tr_group
                                    WHERE tr_group.input_pipe_id = prd.pipe_id
                                      AND ISNULL(tr_group.is_active, 1) = 1
                                ) process_groups
                                WHERE ISNULL(process_groups.process_group_name, '') <> ''
                                ORDER BY process_groups.process_group_name
                                FOR XML PATH(''), TYPE
                            ).value('.', 'NVARCHAR(MAX)'), 1, 1, ''), '') AS process_group_display
                            ,
                            ISNULL(STUFF((
                                SELECT CHAR(10) + transform_paths.path_text
                                FROM (
                                    SELECT DISTINCT
                                        ISNULL(input_prd.pipe_code, '') + ' -> ' + ISNULL(output_prd.pipe_code, '')
                                        + CASE
                                            WHEN ISNULL(NULLIF(LTRIM(RTRIM(tr_path.process_group_name)), ''), tr_path.process_group_code) IS NULL
                                                 OR ISNULL(NULLIF(LTRIM(RTRIM(tr_path.process_group_name)), ''), tr_path.process_group_code) = '' THEN ''
                                            ELSE ' [' + ISNULL(NULLIF(LTRIM(RTRIM(tr_path.process_group_name)), ''), tr_path.process_group_code) + ']'
                                          END AS path_text
                                    FROM tbl_pipe_product_transform tr_path
                                    LEFT JOIN tbl_pipe_product input_prd ON tr_path.input_pipe_id = input_prd.pipe_id
                                    LEFT JOIN tbl_pipe_product output_prd ON tr_path.output_pipe_id = output_prd.pipe_id
                                    WHERE tr_path.input_pipe_id = prd.pipe_id
                                      AND ISNULL(tr_path.is_active, 1) = 1
                                ) transform_paths
                                WHERE ISNULL(transform_paths.path_text, '') <> ''
                                ORDER BY transform_paths.path_text
                                FOR XML PATH(''), TYPE
                            ).value('.', 'NVARCHAR(MAX)'), 1, 1, ''), '') AS transform_path_display
                    ) tr
                    WHERE {0}
                    ORDER BY ty.type_name,cat.category_name,prd.pipe_name,prd.pipe_id" & pagingSql, whereSql)
                Dim dtRead As DataTable = M_cd.cmd_excuteTeDataTable()

                ' Layout is suspended and column auto-size is turned off while rows are rebuilt.
                ' The Finally block restores the saved mode and resumes layout even if filling
                ' fails.
                Dim oldAutoSizeColumnsMode = .AutoSizeColumnsMode
                .SuspendLayout()
                Try
                    .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
                    .Rows.Clear()

                    If dtRead.Rows.Count > 0 Then
                        ' All rows are built first and added with one AddRange call rather than
                        ' one Rows.Add per product.
                        Dim productRows As New List(Of DataGridViewRow)(dtRead.Rows.Count)
                        Dim weightActualColumnIndex As Integer = .Columns("ColumnWeightActual").Index
                        For i As Integer = 0 To dtRead.Rows.Count - 1
                            Dim productRow As New DataGridViewRow()
                            productRow.CreateCells(DataGridView1)
                            productRow.Height = 26
                            ' The Tag tuple holds (pipe_id, pipe_name) as strings. The cell-click
                            ' handler casts it back to read the selected product.
                            productRow.Tag = Tuple.Create(dtRead.Rows(i)("pipe_id").ToString, dtRead.Rows(i)("pipe_name").ToString)
                            ' The row number continues across pages and matches the label's
                            ' startRow. For example, page 3 of size 100 numbers its first row 201.
                            ' Without paging, numbering starts at 1.
                            If pageSize > 0 Then
                                productRow.Cells(1).Value = ((currentPage - 1) * pageSize) + i + 1
                            Else
                                productRow.Cells(1).Value = i + 1
                            End If
                            Dim pipeTypeDisplay As String = dtRead.Rows(i)("type_display").ToString()
                            productRow.Cells(2).Value = pipeTypeDisplay
                            ' Colors are chosen from type_code, while the cell shows type_display.
                            ApplyPipeTypeCellStyle(productRow.Cells(2), dtRead.Rows(i)("type_code").ToString())
                            productRow.Cells(3).Value = dtRead.Rows(i)("category_name").ToString()
                            productRow.Cells(4).Value = dtRead.Rows(i)("location_display").ToString()
                            productRow.Cells(5).Value = dtRead.Rows(i)("pipe_code").ToString()
                            productRow.Cells(5).Style.ForeColor = Color.DarkBlue
                            productRow.Cells(6).Value = dtRead.Rows(i)("pipe_name").ToString()
                            productRow.Cells(7).Value = dtRead.Rows(i)("pipe_size").ToString()
                            productRow.Cells(8).Value = dtRead.Rows(i)("pipe_grade").ToString()
                            productRow.Cells(9).Value = FormatNumberValue(dtRead.Rows(i)("pipe_tolerance"))
                            productRow.Cells(10).Value = FormatNumberValue(dtRead.Rows(i)("pipe_thickness"))
                            productRow.Cells(11).Value = FormatNumberValue(dtRead.Rows(i)("pipe_length"))
                            productRow.Cells(12).Value = FormatNumberValue(dtRead.Rows(i)("pipe_weight_std_kg"))
                            ' The actual weight stays a raw value so the column's Decimal format
                            ' applies. The neighbouring numeric columns receive pre-formatted
                            ' strings from FormatNumberValue.
                            productRow.Cells(weightActualColumnIndex).Value = dtRead.Rows(i)("pipe_weight_actual_kg")
                            productRow.Cells(13).Value = dtRead.Rows(i)("pipe_unit").ToString()

                            ' A null is_active is shown as disabled in this list.
                            Dim isActive As Boolean = False
                            If Not IsDBNull(dtRead.Rows(i)("is_active")) Then
                                isActive = Convert.ToBoolean(dtRead.Rows(i)("is_active"))
                            End If

                            If isActive Then
                                productRow.Cells(14).Value = "เปิดใช้งาน"
                                productRow.Cells(14).Style.BackColor = Color.LightGreen
                            Else
                                productRow.Cells(14).Value = "ปิดใช้งาน"
                                productRow.Cells(14).Style.BackColor = Color.OrangeRed
                            End If
                            productRow.Cells(15).Value = dtRead.Rows(i)("routing_display").ToString()
                            ' ApplyTransformProcessGroupCell rewrites this value trimmed and adds
                            ' color and a tooltip.
                            productRow.Cells(16).Value = dtRead.Rows(i)("process_group_display").ToString()
                            ApplyTransformProcessGroupCell(productRow.Cells(16), dtRead.Rows(i)("process_group_display").ToString())
                            ' The status cell must be set before the transform names are appended.
                            ' ApplyTransformNameToStatusCell adds to whatever text is already in
                            ' the cell.
                            ApplyTransformStatusCell(productRow.Cells(17),
                                                    SafeToInteger(dtRead.Rows(i)("input_transform_count")),
                                                    SafeToInteger(dtRead.Rows(i)("output_transform_count")))
                            ApplyTransformNameToStatusCell(productRow.Cells(17), dtRead.Rows(i)("transform_name_display").ToString())
                            productRow.Cells(18).Value = dtRead.Rows(i)("transform_path_display").ToString()
                            ApplyTransformPathCell(productRow.Cells(18), dtRead.Rows(i)("transform_path_display").ToString())
                            productRow.Cells(19).Value = dtRead.Rows(i)("pipe_remark").ToString()
                            productRows.Add(productRow)
                        Next
                        .Rows.AddRange(productRows.ToArray())
                    Else
                        addNew_row(DataGridView1)
                    End If
                    UpdatePagingInfo()
                Finally
                    .AutoSizeColumnsMode = oldAutoSizeColumnsMode
                    .ResumeLayout()
                End Try
            End With
        Catch ex As Exception
            totalRows = 0
            UpdatePagingInfo()
            M_cd.msg_confirm("แสดงรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
            ' The wait dialog is closed only if this call opened it. When the caller opened it
            ' (the initial load), the caller closes it.
            If showWait Then
                Frm_main.CloseProductWait()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Null or DBNull gives an empty cell. Parsable numbers get thousands separators and at most
    ''' two decimals, so 1234.5 becomes "1,234.5" and 2.000 becomes "2". Anything unparsable is
    ''' shown as its own text.
    ''' </summary>
    Private Function FormatNumberValue(value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return ""

        Dim numberValue As Decimal
        If Decimal.TryParse(value.ToString(), numberValue) Then
            Return numberValue.ToString("#,##0.##")
        End If

        Return value.ToString()
    End Function
    ''' <summary>
    ''' Null, DBNull or unparsable text all yield 0, because TryParse sets result to 0 when it
    ''' fails.
    ''' </summary>
    Private Function SafeToInteger(value As Object) As Integer
        If value Is Nothing OrElse IsDBNull(value) Then Return 0

        Dim result As Integer = 0
        Integer.TryParse(value.ToString(), result)
        Return result
    End Function
    ''' <summary>
    ''' Colors the process-group cell by keyword. The ROLL / rolling check comes before CUT /
    ''' cutting, so text containing both gets the ROLL colors, and an empty value is greyed.
    ''' Selection colors equal the normal colors so a selected row keeps the coloring.
    ''' </summary>
    Private Sub ApplyTransformProcessGroupCell(cell As DataGridViewCell, processGroupDisplay As String)
        If cell Is Nothing Then Return

        Dim displayText As String = (processGroupDisplay & "").Trim()
        cell.Value = displayText
        cell.ToolTipText = displayText
        cell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        cell.Style.Font = DataGridView1.Font

        If displayText = "" Then
            cell.Style.BackColor = Color.White
            cell.Style.ForeColor = Color.Gray
            cell.Style.SelectionBackColor = Color.White
            cell.Style.SelectionForeColor = Color.Gray
        ElseIf displayText.Contains("ROLL") OrElse displayText.Contains("รีด") Then
            cell.Style.BackColor = Color.Lavender
            cell.Style.ForeColor = Color.DarkMagenta
            cell.Style.SelectionBackColor = Color.Lavender
            cell.Style.SelectionForeColor = Color.DarkMagenta
        ElseIf displayText.Contains("CUT") OrElse displayText.Contains("ตัด") Then
            cell.Style.BackColor = Color.LightCyan
            cell.Style.ForeColor = Color.DarkBlue
            cell.Style.SelectionBackColor = Color.LightCyan
            cell.Style.SelectionForeColor = Color.DarkBlue
        Else
            cell.Style.BackColor = Color.AliceBlue
            cell.Style.ForeColor = Color.DarkSlateGray
            cell.Style.SelectionBackColor = Color.AliceBlue
            cell.Style.SelectionForeColor = Color.DarkSlateGray
        End If
    End Sub

    ''' <summary>
    ''' Uses the combined count of input and output transforms. Example: 2 as input and 1 as output
    ''' shows "has formulas 3" on green. A combined count of 0 shows the no-formula text on red.
    ''' </summary>
    Private Sub ApplyTransformStatusCell(cell As DataGridViewCell, inputCount As Integer, outputCount As Integer)
        If cell Is Nothing Then Return
        Dim totalCount As Integer = inputCount + outputCount
        If totalCount > 0 Then
            cell.Value = "มีสูตร " & totalCount.ToString("#,##0")
            cell.Style.BackColor = Color.Honeydew
            cell.Style.ForeColor = Color.DarkGreen
            cell.Style.SelectionBackColor = Color.Honeydew
            cell.Style.SelectionForeColor = Color.DarkGreen
        Else
            cell.Value = "ยังไม่มีสูตร"
            cell.Style.BackColor = Color.MistyRose
            cell.Style.ForeColor = Color.Red
            cell.Style.SelectionBackColor = Color.MistyRose
            cell.Style.SelectionForeColor = Color.Red
        End If
        cell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        cell.Style.Font = DataGridView1.Font
    End Sub

    ''' <summary>
    ''' Appends the distinct transform names to the status text on one line. Example: "...3" plus
    ''' names A and B becomes "...3 : A, B". vbCrLf is replaced before vbLf so a CRLF pair becomes
    ''' one separator. The tooltip keeps the original multi-line list. With no names, the status
    ''' text is left alone and the tooltip is cleared.
    ''' </summary>
    Private Sub ApplyTransformNameToStatusCell(cell As DataGridViewCell, transformNameDisplay As String)
        If cell Is Nothing Then Return

        Dim nameText As String = (transformNameDisplay & "").Trim()
        If nameText = "" Then
            cell.ToolTipText = ""
            Return
        End If

        cell.Value = Convert.ToString(cell.Value) & " : " & nameText.Replace(vbCrLf, ", ").Replace(vbLf, ", ")
        cell.ToolTipText = nameText
        cell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
        cell.Style.WrapMode = DataGridViewTriState.False
        cell.Style.Font = DataGridView1.Font
    End Sub

    ''' <summary>
    ''' The tooltip always holds the full path list, while the cell shows a shortened single line.
    ''' An empty path list shows "-" in grey.
    ''' </summary>
    Private Sub ApplyTransformPathCell(cell As DataGridViewCell, transformPathDisplay As String)
        If cell Is Nothing Then Return

        Dim pathText As String = (transformPathDisplay & "").Trim()
        cell.ToolTipText = pathText
        cell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
        cell.Style.WrapMode = DataGridViewTriState.False
        cell.Style.Font = DataGridView1.Font

        If pathText = "" Then
            cell.Value = "-"
            cell.Style.BackColor = Color.White
            cell.Style.ForeColor = Color.Gray
            cell.Style.SelectionBackColor = Color.White
            cell.Style.SelectionForeColor = Color.Gray
            Return
        End If

        cell.Value = ShortTransformPathText(pathText)
        cell.Style.BackColor = Color.FromArgb(235, 248, 255)
        cell.Style.ForeColor = Color.DarkBlue
        cell.Style.SelectionBackColor = Color.FromArgb(235, 248, 255)
        cell.Style.SelectionForeColor = Color.DarkBlue
    End Sub

    ''' <summary>
    ''' Joins the path lines with " | " and cuts the result at 120 characters plus "...". A
    ''' 150-character result becomes 123 characters. Text of 120 characters or fewer is returned
    ''' unchanged.
    ''' </summary>
    Private Function ShortTransformPathText(transformPathDisplay As String) As String
        Dim text As String = (transformPathDisplay & "").Trim().Replace(ChrW(13) & ChrW(10), " | ").Replace(ChrW(10), " | ")
        If text.Length <= 120 Then Return text
        Return text.Substring(0, 120) & "..."
    End Function
    ''' <summary>
    ''' Empty, whitespace-only or Nothing input counts as "all", the same as the list's "all" entry.
    ''' In each case no filter is applied.
    ''' </summary>
    Private Function IsAllFilterText(value As String) As Boolean
        Dim normalized As String = (value & "").Trim()
        Dim allText = "ทั้งหมด"
        Return normalized = "" OrElse normalized = allText
    End Function

    ''' <summary>
    ''' Checks are made in order and the first match wins: raw, cut, roll, then finished, each by
    ''' code or keyword. Any other value keeps white on black. Selection colors match the normal
    ''' colors so the type color stays visible on selected rows.
    ''' </summary>
    Private Sub ApplyPipeTypeCellStyle(cell As DataGridViewCell, pipeTypeName As String)
        Dim backgroundColor As Color = Color.White
        Dim foreColor As Color = Color.Black

        Dim normalizedType As String = (pipeTypeName & "").Trim()
        If normalizedType.Equals("RAW", StringComparison.OrdinalIgnoreCase) OrElse
           normalizedType.Contains("วัตถุดิบ") OrElse normalizedType.Equals("Raw Pipe", StringComparison.OrdinalIgnoreCase) Then
            backgroundColor = Color.FromArgb(255, 242, 204)
            foreColor = Color.FromArgb(126, 87, 0)
        ElseIf normalizedType.Equals("CUT", StringComparison.OrdinalIgnoreCase) OrElse
               normalizedType.Contains("ตัด") OrElse normalizedType.Equals("Cut Pipe", StringComparison.OrdinalIgnoreCase) Then
            backgroundColor = Color.FromArgb(221, 235, 247)
            foreColor = Color.FromArgb(31, 78, 121)
        ElseIf normalizedType.Equals("ROLL", StringComparison.OrdinalIgnoreCase) OrElse
               normalizedType.Equals("RM", StringComparison.OrdinalIgnoreCase) OrElse
               normalizedType.Contains("ลดขนาด") OrElse normalizedType.Contains("รีด") OrElse
               normalizedType.Equals("Roll Pipe", StringComparison.OrdinalIgnoreCase) Then
            backgroundColor = Color.FromArgb(226, 239, 218)
            foreColor = Color.FromArgb(55, 86, 35)
        ElseIf normalizedType.Equals("FIN", StringComparison.OrdinalIgnoreCase) OrElse
               normalizedType.Contains("พร้อมขาย") OrElse normalizedType.Equals("Finished Pipe", StringComparison.OrdinalIgnoreCase) Then
            backgroundColor = Color.FromArgb(232, 222, 248)
            foreColor = Color.FromArgb(91, 44, 111)
        End If

        cell.Style.BackColor = backgroundColor
        cell.Style.ForeColor = foreColor
        cell.Style.SelectionBackColor = backgroundColor
        cell.Style.SelectionForeColor = foreColor
        cell.Style.Font = DataGridView1.Columns(2).DefaultCellStyle.Font
        cell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
    End Sub
    ''' <summary>
    ''' Every click on a real cell updates _id and _name, including clicks on the placeholder row,
    ''' which clears them. Only a click in the column whose header text is "..." opens the context
    ''' menu, placed at the mouse's screen position.
    ''' </summary>
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        With DataGridView1
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Dim row As DataGridViewRow = .Rows(e.RowIndex)
                If row.Tag IsNot Nothing Then
                    Dim tuple = CType(row.Tag, Tuple(Of String, String))
                    _id = tuple.Item1
                    _name = tuple.Item2
                Else
                    _id = Nothing
                    _name = Nothing
                End If
                Dim col = .Columns(e.ColumnIndex)
                If col.HeaderText = "..." Then
                    Dim cursor_position As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(cursor_position)
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' Loads the selected product with SELECT * and fills the default instance of the create/update
    ''' form. If no row matches _id, it returns without opening the form. Null type, category or
    ''' location ids become 0.
    ''' </summary>
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        With frmPipeProduct_create_update
            M_cd.Sql = String.Format("SELECT * FROM tbl_pipe_product prd 
                LEFT JOIN tbl_pipe_category cat ON prd.category_id = cat.category_id
                LEFT JOIN tbl_pipe_type ty ON prd.type_id = ty.type_id
                LEFT JOIN tbl_pipe_location lct ON prd.location_id = lct.location_id
                Where pipe_id='" & (_id & "").Replace("'", "''") & "'")
            Dim dtRead = M_cd.cmd_excuteTeDataTable
            If dtRead.Rows.Count = 0 Then
                Exit Sub
            End If
            .FormMode = "Edit"
            .EditID = dtRead.Rows(0)("pipe_id")
            .TypeID = If(IsDBNull(dtRead.Rows(0)("type_id")), 0, dtRead.Rows(0)("type_id"))
            .OriginalTypeID = .TypeID
            .CategoryID = If(IsDBNull(dtRead.Rows(0)("category_id")), 0, dtRead.Rows(0)("category_id"))
            .LocationID = If(IsDBNull(dtRead.Rows(0)("location_id")), 0, dtRead.Rows(0)("location_id"))
            .txt_code.Text = dtRead.Rows(0)("pipe_code").ToString()
            .txt_name.Text = dtRead.Rows(0)("pipe_name").ToString()
            .txt_size.Text = dtRead.Rows(0)("pipe_size").ToString()
            .txt_grade.Text = dtRead.Rows(0)("pipe_grade").ToString()
            .txt_thickness.Text = dtRead.Rows(0)("pipe_thickness").ToString()
            .txt_length.Text = dtRead.Rows(0)("pipe_length").ToString()
            .txt_weight_std.Text = dtRead.Rows(0)("pipe_weight_std_kg").ToString()
            ' Columns.Contains guards fields that may be absent from the result. A missing
            ' actual-weight column defaults to "0", and a missing tolerance column defaults to
            ' empty.
            .txt_weight_actual.Text = If(dtRead.Columns.Contains("pipe_weight_actual_kg"), dtRead.Rows(0)("pipe_weight_actual_kg").ToString(), "0")
            .txt_tolerance.Text = If(dtRead.Columns.Contains("pipe_tolerance"), dtRead.Rows(0)("pipe_tolerance").ToString(), "")
            .txt_unit.Text = dtRead.Rows(0)("pipe_unit").ToString()
            .txt_remark.Text = dtRead.Rows(0)("pipe_remark").ToString()
            .txt_joints.Text = dtRead.Rows(0)("pipe_joints").ToString()
            .txt_broken.Text = dtRead.Rows(0)("pipe_broken").ToString()
            .txt_defective.Text = dtRead.Rows(0)("pipe_defective").ToString()
            .txt_price_cos.Text = dtRead.Rows(0)("price_cos").ToString()
            .txt_price_sale.Text = dtRead.Rows(0)("price_sale").ToString()
            ' Each combo is loaded before its SelectedValue is set, so the saved id is set on a
            ' combo that already holds its items.
            .LoadTypeCombo()
            .combo_type.SelectedValue = .TypeID
            .LoadCategoryCombo()
            .combo_category.SelectedValue = .CategoryID
            .LoadLocationCombo()
            .combo_location.SelectedValue = .LocationID
            .LoadRoutingData()
            .LoadRollTemplateData()
            .LoadProductImage()
            .ApplyProductTypeEditLock()
            ' Here a null is_active counts as active, so the toggle starts on.
            Dim isActive As Boolean = IsDBNull(dtRead.Rows(0)("is_active")) OrElse Convert.ToBoolean(dtRead.Rows(0)("is_active"))
            .ToggleSwitch1.IsOn = isActive
            M_pipe_global.SetToggleStatus(.ToggleSwitch1)
            ' The product code is locked in edit mode; only the other fields can be changed.
            .txt_code.Enabled = False
            .FormMode = "Edit"
            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Permissions are applied first. Without a selected product, edit and delete are then forced
    ''' off, so the permission call cannot re-enable them. In VB, a String compared with "= Nothing"
    ''' is also true for an empty string.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        M_permiss.ApplyPipeFactoryEditDeletePermission(btn_edit, btn_delete)
        If _id = Nothing Then
            btn_edit.Enabled = False
            btn_delete.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs the delete in order: validate the id, refuse if the product is referenced elsewhere,
    ''' confirm, read image paths, delete the rows in one transaction, remove image files, then
    ''' reload the grid from page 1.
    ''' </summary>
    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        Dim pipeID As Integer = 0
        If Not Integer.TryParse(_id, pipeID) OrElse pipeID <= 0 Then
            M_cd.msg_confirm("ไม่พบรหัสสินค้าที่ต้องการลบ !", "แจ้งเตือน")
            Return
        End If

        Dim blockMessage As String = GetProductDeleteBlockMessage(pipeID)
        If blockMessage <> "" Then
            M_cd.msg_confirm(blockMessage, "แจ้งเตือน")
            Return
        End If

        If M_cd.confirm("คุณต้องการลบรายการสินค้า ( " & _name & " ) ใช่หรือไม่ ?" & vbCrLf & vbCrLf &
                        "ระบบจะลบข้อมูลประกอบของสินค้านี้ด้วย เช่น ขั้นตอนผลิต/รูปภาพสินค้า", "ยืนยัน") = MsgBoxResult.No Then
            Return
        End If

        ' Image paths are read before the delete because the image rows are removed with the
        ' product. File removal happens only after a successful commit, so a failed delete leaves
        ' the files in place.
        Dim imagePaths As List(Of String) = GetProductImagePathsForDelete(pipeID)
        If Not DeleteProductWithChildData(pipeID) Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลสินค้า (" & _name & ") ได้ !", "ผิดพลาด")
            Return
        End If

        DeleteProductImageFilesAfterDelete(imagePaths)
        Search_data_To_DataGridView1()
        M_cd.msg_ok("ลบข้อมูลสินค้าสำเร็จ", "สำเร็จ")
    End Sub

    ''' <summary>
    ''' The six UNION ALL branches each return one labelled count, so the table always has six rows.
    ''' Each nonzero count adds a line. Example: 3 stock movements adds "- &lt;label&gt; : 3 ...".
    ''' An empty result string means the product is not referenced and may be deleted.
    ''' </summary>
    Private Function GetProductDeleteBlockMessage(pipeID As Integer) As String
        M_cd.Sql = "
            SELECT N'รายการรับเข้าสินค้า' AS usage_name, COUNT(*) AS usage_count
            FROM tbl_pipe_receive_item
            WHERE pipe_id = " & pipeID & "
            UNION ALL
            SELECT N'สต็อกคงเหลือ', COUNT(*)
            FROM tbl_pipe_stock_balance
            WHERE pipe_id = " & pipeID & "
            UNION ALL
            SELECT N'สต็อกเคลื่อนไหว', COUNT(*)
            FROM tbl_pipe_stock_movement
            WHERE pipe_id = " & pipeID & "
            UNION ALL
            SELECT N'รายการออเดอร์ลูกค้า', COUNT(*)
            FROM tbl_pipe_customer_order_item
            WHERE pipe_id = " & pipeID & "
            UNION ALL
            SELECT N'รายการสินค้าต้นทางในใบตัด/ผลิต', COUNT(*)
            FROM tbl_pipe_production_input
            WHERE pipe_id = " & pipeID & "
            UNION ALL
            SELECT N'รายการสินค้าปลายทางในใบตัด/ผลิต', COUNT(*)
            FROM tbl_pipe_production_output
            WHERE pipe_id = " & pipeID & "
        "

        Dim dtUsage As DataTable = M_cd.cmd_excuteTeDataTable()
        Dim usageText As String = ""
        For Each row As DataRow In dtUsage.Rows
            Dim usageCount As Integer = 0
            Integer.TryParse(row("usage_count").ToString(), usageCount)
            If usageCount > 0 Then
                usageText &= "- " & row("usage_name").ToString() & " : " & usageCount.ToString("#,##0") & " รายการ" & vbCrLf
            End If
        Next

        If usageText = "" Then Return ""
        Return "ไม่สามารถลบสินค้า (" & _name & ") ได้ เนื่องจากสินค้านี้ถูกนำไปใช้งานแล้ว" & vbCrLf & vbCrLf &
               usageText & vbCrLf &
               "คำแนะนำ: หากไม่ต้องการให้ผู้ใช้เลือกสินค้านี้ ให้แก้ไขสินค้าแล้วปิดสถานะการใช้งานแทนการลบ"
    End Function

    ''' <summary>
    ''' Blank or whitespace-only paths are skipped, so only non-empty file paths are passed on for
    ''' removal.
    ''' </summary>
    Private Function GetProductImagePathsForDelete(pipeID As Integer) As List(Of String)
        Dim imagePaths As New List(Of String)
        M_cd.Sql = "
            SELECT image_path
            FROM tbl_pipe_product_image
            WHERE pipe_id = " & pipeID & "
        "
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        For Each row As DataRow In dt.Rows
            Dim imagePath As String = row("image_path").ToString()
            If imagePath.Trim() <> "" Then
                imagePaths.Add(imagePath)
            End If
        Next
        Return imagePaths
    End Function

    ''' <summary>
    ''' Child rows are deleted first (images, routing, transforms in either direction, roll
    ''' templates) and the product row last, all in one transaction. If the product delete affects 0
    ''' rows, everything is rolled back and False is returned. Any exception also rolls back and
    ''' shows the error, and a failing rollback is ignored so the original error still gets
    ''' reported.
    ''' </summary>
    Private Function DeleteProductWithChildData(pipeID As Integer) As Boolean
        M_cd.connect()
        Dim activeConnection As SqlConnection = GetActiveConnection()
        ' The transaction is started on the same connection GetActiveConnection returns. Each
        ' command must receive this transaction, because SqlCommand rejects a command on a
        ' connection with a pending local transaction unless it is enlisted.
        Dim transaction As SqlTransaction = activeConnection.BeginTransaction()
        Try
            ExecuteDeleteProductChildCommand(activeConnection, transaction, "DELETE FROM tbl_pipe_product_image WHERE pipe_id = @pipe_id", pipeID)
            ExecuteDeleteProductChildCommand(activeConnection, transaction, "DELETE FROM tbl_pipe_product_routing WHERE pipe_id = @pipe_id", pipeID)
            ExecuteDeleteProductChildCommand(activeConnection, transaction, "DELETE FROM tbl_pipe_product_transform WHERE input_pipe_id = @pipe_id OR output_pipe_id = @pipe_id", pipeID)
            ExecuteDeleteProductChildCommand(activeConnection, transaction, "DELETE FROM tbl_pipe_product_roll_spec_template WHERE pipe_id = @pipe_id", pipeID)
            ExecuteDeleteProductChildCommand(activeConnection, transaction, "DELETE FROM tbl_pipe_product_roll_step_template WHERE pipe_id = @pipe_id", pipeID)
            Dim deletedProduct As Integer = ExecuteDeleteProductChildCommand(activeConnection, transaction, "DELETE FROM tbl_pipe_product WHERE pipe_id = @pipe_id", pipeID)
            If deletedProduct = 0 Then
                transaction.Rollback()
                Return False
            End If
            transaction.Commit()
            Return True
        Catch ex As Exception
            Try
                transaction.Rollback()
            Catch
            End Try
            M_cd.msg_confirm("ลบข้อมูลสินค้าผิดพลาด: " & ex.Message, "แจ้งเตือน")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs one parameterized delete inside the caller's transaction and returns the affected row
    ''' count. Only the final product delete's count is checked.
    ''' </summary>
    Private Function ExecuteDeleteProductChildCommand(activeConnection As SqlConnection, transaction As SqlTransaction,
                                                      sqlText As String, pipeID As Integer) As Integer
        Using cmd As New SqlCommand(sqlText, activeConnection, transaction)
            cmd.Parameters.AddWithValue("@pipe_id", pipeID)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' An empty Swicht_ConnectionString_Control setting selects M_cd.Cn; any other value selects
    ''' M_cd.Cn2.
    ''' </summary>
    Private Function GetActiveConnection() As System.Data.SqlClient.SqlConnection
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return M_cd.Cn
        End If
        Return M_cd.Cn2
    End Function

    ''' <summary>
    ''' Each file is removed in its own Try, so one failing path does not stop the rest. Errors are
    ''' ignored because the database rows are already committed.
    ''' </summary>
    Private Sub DeleteProductImageFilesAfterDelete(imagePaths As List(Of String))
        If imagePaths Is Nothing Then Return
        For Each imagePath In imagePaths
            Try
                M_pipe_product_image.DeletePipeProductImageFile(imagePath)
            Catch
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Checks separately for no selection and for an id that is not a positive integer, each with
    ''' its own message. Only then does it pass the parsed id to the transform form as the input
    ''' product.
    ''' </summary>
    Private Sub btn_PipeProductTrans_Click(sender As Object, e As EventArgs) Handles btn_PipeProductTrans.Click
        If _id = Nothing Then
            M_cd.msg_confirm("กรุณาเลือกรายการสินค้าก่อนกำหนดสูตรจับคู่สินค้า !", "แจ้งเตือน")
            Return
        End If

        Dim inputPipeID As Integer = 0
        If Not Integer.TryParse(_id, inputPipeID) OrElse inputPipeID <= 0 Then
            M_cd.msg_confirm("ไม่พบรหัสสินค้าที่ต้องการกำหนดสูตรจับคู่สินค้า !", "แจ้งเตือน")
            Return
        End If

        With frmPipeProductTransform_create_update
            .InputPipeID = inputPipeID
            .ShowDialog()
        End With
    End Sub

End Class
