' Shows a filtered report of pipe sale items, with subtotal rows per customer and per month and
' one grand total. Filters are a date range, a customer, a sale status, a product category, a pipe
' type and a keyword. BuildSearchSql turns the filters into one SQL query, LoadSearchResults runs
' it, and RenderSearchResults turns each result row into a styled grid row. It also records which
' summary rows get a bottom border, which RowPostPaint later draws. Searches start from buttons,
' the Enter key, focused combo changes and form activation. isLoadingResults blocks re-entry, and
' suppressActivationRefresh stops activation refreshes while a dialog or report is open.
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Public Class frmPipeSale_item

    ''' <summary>
    ''' Each cell index used in this form, which must match the order in which SetupDataGridView
    ''' adds columns. AllowUserToOrderColumns only changes DisplayIndex, so these indexes stay valid
    ''' after the user drags columns.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const SaleDate As Integer = 1
        Public Const SaleNumber As Integer = 2
        Public Const NextRefNumber As Integer = 3
        Public Const CustomerOrderNumber As Integer = 4
        Public Const CustomerShortName As Integer = 5
        Public Const CustomerName As Integer = 6
        Public Const PipeCode As Integer = 7
        Public Const PipeName As Integer = 8
        Public Const Qty As Integer = 9
        Public Const WeightActual As Integer = 10
        Public Const TotalWeightActual As Integer = 11
        Public Const UnitPrice As Integer = 12
        Public Const TotalAmount As Integer = 13
        Public Const ItemStatus As Integer = 14
        Public Const Remark As Integer = 15
    End Class

    ''' <summary>
    ''' Zero or less means no customer filter; only a positive id adds a customer_id condition in
    ''' BuildSearchSql.
    ''' </summary>
    Friend CustomerID As Integer = 0
    ''' <summary>
    ''' Holds the summary rows that need a bottom border in RowPostPaint. Keys are row objects
    ''' rather than indexes, so each lookup follows the row itself.
    ''' </summary>
    Private ReadOnly summaryBorderColors As New Dictionary(Of DataGridViewRow, Color)
    ''' <summary>
    ''' Bold copy of the grid font, created on the first render and shared by every CUSTOMER and
    ''' TOTAL row until the form closes.
    ''' </summary>
    Private summaryFont As Font
    ''' <summary>
    ''' Re-entry guard so a search started while another is loading is ignored.
    ''' </summary>
    Private isLoadingResults As Boolean
    ''' <summary>
    ''' Set while a modal window or report is open, so that returning to this form does not run a
    ''' new search.
    ''' </summary>
    Private suppressActivationRefresh As Boolean

    ''' <summary>
    ''' Sets the default filters before building the grid. Because the grid has no columns until
    ''' SetupDataGridView runs, any search triggered earlier exits at once.
    ''' </summary>
    Private Sub frmPipeSale_item_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default range runs from M_gn.GetFirstDayOfMonth of today to M_gn.GetLastDayOfMonth
        ' of the date one month ahead.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today.AddMonths(1))
        ' Fills the status combo from M_pipe_production_process, then selects the placeholder
        ' entry that BuildSearchSql treats as no status filter.
        SetupComboBox(Combo_sale_status, M_pipe_production_process.GetPipeSaleStatusDisplayItems(True))
        Combo_sale_status.Text = "ทั้งหมด"
        txt_cus_name.Text = "ทั้งหมด"
        LoadProductFilters()
        SetupDataGridView()
    End Sub

    ''' <summary>
    ''' Replaces the items and makes the combo list-only, so Text can only be one of the supplied
    ''' entries.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items As Object())
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    ''' <summary>
    ''' Rebuilds every column from scratch. The order of the AddTextColumn calls below defines the
    ''' indexes in GridColumnIndex, so a new column must be added in step with those constants.
    ''' </summary>
    Private Sub SetupDataGridView()
        With DataGridView1
            .Columns.Clear()
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = True

            AddTextColumn("ColumnNo", "ลำดับ", 45, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnDate", "วันที่ขาย", 90, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnSaleNo", "เลขที่ใบขาย", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnNextRef", "อ้างอิง IV", 140, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCustomerOrderNo", "อ้างอิงออเดอร์", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCustomerShortName", "ชื่อย่อ", 120, DataGridViewContentAlignment.MiddleLeft)
            ' Customer name and pipe name use mode None so RenderSearchResults can size them to
            ' their content once per load with AutoResizeColumn.
            AddTextColumn("ColumnCustomerName", "ลูกค้า", 180, DataGridViewContentAlignment.MiddleLeft, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnPipeCode", "รหัสสินค้า", 110, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnPipeName", "ชื่อสินค้า", 260, DataGridViewContentAlignment.MiddleLeft, DataGridViewAutoSizeColumnMode.None)
            .Columns("ColumnPipeName").MinimumWidth = 260
            .Columns("ColumnPipeName").DefaultCellStyle.WrapMode = DataGridViewTriState.False

            AddTextColumn("ColumnQty", "จำนวนเบิก", 80, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnWeightActual", "น้ำหนักจริง", 100, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnTotalWeightActual", "รวมน้ำหนักจริง", 120, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnUnitPrice", "ราคา/หน่วย", 90, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnTotal", "รวมราคา", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnStatus", "สถานะรายการ", 110, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 220, DataGridViewContentAlignment.MiddleLeft)

            ' The order-reference column shows only the first reference plus a "(+n)" count. No
            ' wrapping keeps that on one line, and the header tooltip points to the
            ' click-to-expand behaviour in DataGridView1_CellClick.
            With .Columns(GridColumnIndex.CustomerOrderNumber)
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Width = 140
                .DefaultCellStyle.WrapMode = DataGridViewTriState.False
                .HeaderCell.ToolTipText = "คลิกที่เลขอ้างอิง (+) เพื่อดูและคัดลอกรายการทั้งหมด"
            End With

            ' All cells are display-only; the grid is a report, not an editor.
            For Each column As DataGridViewColumn In .Columns
                column.ReadOnly = True
            Next

            M_pipe_global.EnablePipeGridSorting(DataGridView1)
        End With
    End Sub

    ''' <summary>
    ''' The default NotSet mode makes the column inherit the grid's AutoSizeColumnsMode, which
    ''' SetupDataGridView sets to None, so the given width holds.
    ''' </summary>
    Private Sub AddTextColumn(name As String,
                              headerText As String,
                              width As Integer,
                              alignment As DataGridViewContentAlignment,
                              Optional autoSizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.NotSet)
        Dim column As New DataGridViewTextBoxColumn()
        column.Name = name
        column.HeaderText = headerText
        column.AutoSizeMode = autoSizeMode
        column.Width = width
        column.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(column)
    End Sub

    ''' <summary>
    ''' Re-runs the search each time the form regains focus, unless a dialog opened from this form
    ''' set suppressActivationRefresh.
    ''' </summary>
    Private Sub frmPipeSale_item_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If suppressActivationRefresh Then Exit Sub
        Search_data_to_dataGridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click

        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' The Focused check lets only user picks trigger a search. Text set by Load or btn_reset fires
    ''' this event too but is ignored.
    ''' </summary>
    Private Sub Combo_sale_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_sale_status.SelectedIndexChanged
        If Not Combo_sale_status.Focused Then Exit Sub
        Search_data_to_dataGridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        ' Chr(13) is Enter. Marking it handled stops the key from reaching the text box before the
        ' search runs.
        If e.KeyChar = Chr(13) Then

            e.Handled = True
            Search_data_to_dataGridView1()
        End If
    End Sub

    ''' <summary>
    ''' Clears every filter back to the placeholder entry and runs one search at the end. The combo
    ''' changes made here don't search on their own, because the combos are not focused.
    ''' </summary>
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        CustomerID = 0
        txt_cus_name.Text = "ทั้งหมด"
        txt_search.Text = ""
        combo_category.Text = "ทั้งหมด"
        Combo_pipe_type.Text = "ทั้งหมด"
        Combo_sale_status.Text = "ทั้งหมด"
        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Opens the customer picker in the "frmPipeSale_item" mode. The flag is reset in Finally so
    ''' that a failure in the dialog cannot leave activation refreshes turned off.
    ''' </summary>
    Private Sub txt_cus_name_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_cus_name.ButtonClick
        suppressActivationRefresh = True
        Try
            With frmPipeCustomer_search_select
                .FormMode = "frmPipeSale_item"
                .ShowDialog()
            End With
        Finally
            suppressActivationRefresh = False
        End Try
    End Sub
    ''' <summary>
    ''' Applies a picked customer as the filter and searches again. If no customer row matches, the
    ''' method returns and the previous CustomerID and text are kept.
    ''' </summary>
    Friend Sub get_data_customer(CUS_ID As String)

        ' Doubling single quotes keeps the id inside the quoted literal.
        Sql = "SELECT * FROM tbl_pipe_customer WHERE customer_id='" & CUS_ID.Replace("'", "''") & "'"

        Dim dt As DataTable = cmd_excuteTeDataTable()

        If dt.Rows.Count = 0 Then Return
        ' set data to text box
        CustomerID = CInt(dt.Rows(0).Item("customer_id"))
        txt_cus_name.Text = dt.Rows(0).Item("customer_name").ToString

        Search_data_to_dataGridView1()

    End Sub

    ''' <summary>
    ''' Entry point for every refresh. It exits while the grid has no columns or a load is already
    ''' running, and shows a wait cursor during the query.
    ''' </summary>
    Friend Sub Search_data_to_dataGridView1()

        If DataGridView1.Columns.Count = 0 OrElse isLoadingResults Then Exit Sub

        Dim originalCursor As Cursor = Cursor.Current
        Dim wasUseWaitCursor As Boolean = UseWaitCursor
        isLoadingResults = True
        Try
            UseWaitCursor = True
            Cursor.Current = Cursors.WaitCursor
            LoadSearchResults()
        Finally
            isLoadingResults = False
            UseWaitCursor = wasUseWaitCursor
            Cursor.Current = originalCursor
        End Try

    End Sub

    ''' <summary>
    ''' Builds the whole report query. base_data joins each sale item to its header, and optionally
    ''' to its product and customer. It computes total_weight_actual as weight times quantity (12.5
    ''' kg × 4 = 50.00) and applies the filter text built here. The OUTER APPLY joins the distinct
    ''' iv_number values of non-CANCELLED IV items into one "A, B" string: STUFF removes the leading
    ''' ", ", and when there is no match, ISNULL turns the NULL result into an empty string.
    ''' </summary>
    Private Function BuildSearchSql() As String
        ' The filter begins with WHERE and the sale_date range. Each active filter after it
        ' appends an " AND ..." clause, so only the WHERE must come first.
        Dim periodFilter As String =
            "WHERE sale.sale_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) &
            "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"

        If CustomerID > 0 Then
            periodFilter &= " AND sale.customer_id = " & CustomerID.ToString()
        End If

        If Combo_sale_status.Text.Trim() <> "" AndAlso Combo_sale_status.Text.Trim() <> "ทั้งหมด" Then
            ' The selected display text is mapped back to its status code. A NULL sale_status
            ' compares as an empty string.
            periodFilter &= " AND ISNULL(sale.sale_status, N'') = N'" & M_pipe_production_process.GetPipeSaleStatusCode(Combo_sale_status.Text).Replace("'", "''") & "'"
        End If

        ' Product filters refer to the alias prd, which is in scope because they land inside
        ' base_data.
        periodFilter &= BuildProductFilterSql()

        ' Quotes are doubled because the keyword is placed inside N'...' literals. It is matched
        ' as a substring of the sale, IV, order, customer, product and remark fields.
        Dim keyword As String = txt_search.Text.Trim().Replace("'", "''")

        If keyword <> "" Then
            periodFilter &= "
                AND (
                    sale.sale_number LIKE N'%" & keyword & "%'
                    OR ISNULL(next_ref.next_ref_number, N'') LIKE N'%" & keyword & "%'
                    OR ISNULL(sale.customer_order_number, N'') LIKE N'%" & keyword & "%'
                    OR ISNULL(cus.customer_name, N'') LIKE N'%" & keyword & "%'
                    OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & keyword & "%'
                    OR ISNULL(prd.pipe_code, N'') LIKE N'%" & keyword & "%'
                    OR ISNULL(prd.pipe_name, N'') LIKE N'%" & keyword & "%'
                    OR ISNULL(itm.item_remark, N'') LIKE N'%" & keyword & "%'
                )
            "
        End If

        ' numbered_data numbers detail rows in their display order within a month (customer,
        ' newest sale, then item). report_data joins four row kinds with UNION ALL: DETAIL rows,
        ' CUSTOMER subtotals grouped by month and customer_name, MONTH subtotals and one TOTAL
        ' row. In the final sort, sort_group puts every DETAIL and CUSTOMER row first, then the
        ' MONTH rows, then TOTAL. Within a customer, row_sort 1 puts the subtotal after its
        ' details. RenderSearchResults relies on the row_kind values.
        Return "
            WITH base_data AS
(
    SELECT
        itm.sale_item_id,
        sale.sale_id,
        sale.sale_number,
        sale.sale_date,

        FORMAT(sale.sale_date, 'dd MMM yy', 'th-TH') AS sale_date_th,
        CONVERT(CHAR(6), sale.sale_date, 112) AS doc_month_key,
        FORMAT(sale.sale_date, 'MMM yy', 'th-TH') AS doc_month_th,

        ISNULL(sale.customer_order_number, N'') AS customer_order_number,

        CASE
            WHEN ISNULL(cus.customer_name, N'') <> N'' AND ISNULL(cus.customer_short_name, N'') <> N''
                THEN ISNULL(cus.customer_name, N'') + N' (' + ISNULL(cus.customer_short_name, N'') + N')'
            WHEN ISNULL(cus.customer_name, N'') <> N''
                THEN ISNULL(cus.customer_name, N'')
            ELSE ISNULL(cus.customer_short_name, N'')
        END AS customer_display,
        ISNULL(NULLIF(cus.customer_short_name, N''), ISNULL(cus.customer_name, N'')) AS customer_short_display,

        ISNULL(cus.customer_short_name, N'') AS customer_short_name,
        ISNULL(cus.customer_name, N'') AS customer_name,

        ISNULL(prd.pipe_code, N'') AS pipe_code,
        ISNULL(prd.pipe_name, N'') AS pipe_name,

        ISNULL(itm.quantity, 0) AS quantity,
        ISNULL(itm.weight_actual_kg, 0) AS weight_actual_kg,
        ISNULL(itm.weight_actual_kg, 0) * ISNULL(itm.quantity, 0) AS total_weight_actual,
        ISNULL(itm.unit_price, 0) AS unit_price,
        ISNULL(itm.discount_amount, 0) AS discount_amount,
        ISNULL(itm.total_amount, 0) AS total_amount,

        ISNULL(itm.item_status, N'') AS item_status,
        ISNULL(itm.item_remark, N'') AS item_remark,
        ISNULL(next_ref.next_ref_number, N'') AS next_ref_number

    FROM tbl_pipe_sale_item itm

    INNER JOIN tbl_pipe_sale_header sale
        ON itm.sale_id = sale.sale_id

    LEFT JOIN tbl_pipe_product prd
        ON itm.pipe_id = prd.pipe_id

    LEFT JOIN tbl_pipe_customer cus
        ON sale.customer_id = cus.customer_id

    OUTER APPLY
    (
        SELECT STUFF((
            SELECT DISTINCT
                N', ' + ih.iv_number

            FROM tbl_pipe_iv_item ii

            INNER JOIN tbl_pipe_iv_header ih
                ON ii.iv_id = ih.iv_id

            WHERE ii.sale_item_id = itm.sale_item_id
              AND ISNULL(ih.iv_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'

            FOR XML PATH(''), TYPE
        ).value('.', 'NVARCHAR(MAX)'), 1, 2, N'') AS next_ref_number

    ) next_ref

     " & periodFilter & "
),

numbered_data AS
(
    SELECT
        *,

        ROW_NUMBER() OVER
        (
            ORDER BY
                doc_month_key DESC,
                customer_name ASC,
                sale_id DESC,
                sale_item_id ASC
        ) AS row_no

    FROM base_data
),

report_data AS
(
    /* ===================
       1. รายการสินค้า
       =================== */
    SELECT
        0 AS sort_group,

        doc_month_key,
        customer_name AS customer_sort,
        0 AS row_sort,

        sale_id AS sort_id,
        sale_item_id AS item_sort_id,

        N'DETAIL' AS row_kind,

        row_no,

        sale_item_id,
        sale_number,
        sale_date_th,
        customer_order_number,
        customer_display,
        customer_short_name,
        customer_name,

        pipe_code,
        pipe_name,

        quantity,
        weight_actual_kg,
        total_weight_actual,
        unit_price,
        discount_amount,
        total_amount,

        item_status,
        item_remark,
        next_ref_number

    FROM numbered_data


    UNION ALL


    /* =====================
       2. ผลรวมประจำลูกค้า
       ===================== */
    SELECT
        0 AS sort_group,

        doc_month_key,
        customer_name AS customer_sort,
        1 AS row_sort,

        0 AS sort_id,
        0 AS item_sort_id,

        N'CUSTOMER' AS row_kind,

        NULL AS row_no,

        0 AS sale_item_id,

        N'รวม ' +
        CASE
            WHEN MAX(customer_short_display) <> N''
                THEN MAX(customer_short_display)
            ELSE N'ไม่ระบุชื่อลูกค้า'
        END AS sale_number,

        N'' AS sale_date_th,
        N'' AS customer_order_number,

        MAX(customer_short_display) AS customer_display,
        MAX(customer_short_name) AS customer_short_name,
        customer_name,

        N'' AS pipe_code,
        N'' AS pipe_name,

        SUM(quantity) AS quantity,
        0 AS weight_actual_kg,
        SUM(total_weight_actual) AS total_weight_actual,
        0 AS unit_price,
        SUM(discount_amount) AS discount_amount,
        SUM(total_amount) AS total_amount,

        N'' AS item_status,
        N'' AS item_remark,
        N'' AS next_ref_number

    FROM base_data

    GROUP BY
        doc_month_key,
        customer_name


    UNION ALL


    /* ====================
       3. ผลรวมประจำเดือน
       ==================== */
    SELECT
        1 AS sort_group,

        doc_month_key,
        N'' AS customer_sort,
        0 AS row_sort,

        0 AS sort_id,
        0 AS item_sort_id,

        N'MONTH' AS row_kind,

        NULL AS row_no,

        0 AS sale_item_id,

        N'รวมเดือน ' + MAX(doc_month_th) AS sale_number,

        N'' AS sale_date_th,
        N'' AS customer_order_number,
        N'' AS customer_display,
        N'' AS customer_short_name, N'' AS customer_name,

        N'' AS pipe_code,
        N'' AS pipe_name,

        SUM(quantity) AS quantity,
        0 AS weight_actual_kg,
        SUM(total_weight_actual) AS total_weight_actual,
        0 AS unit_price,
        SUM(discount_amount) AS discount_amount,
        SUM(total_amount) AS total_amount,

        N'' AS item_status,
        N'' AS item_remark,
        N'' AS next_ref_number

    FROM base_data

    GROUP BY
        doc_month_key


    UNION ALL


    /* ====================
       4. ผลรวมทั้งหมด
       ==================== */
    SELECT
        2 AS sort_group,

        N'' AS doc_month_key,
        N'' AS customer_sort,
        0 AS row_sort,

        0 AS sort_id,
        0 AS item_sort_id,

        N'TOTAL' AS row_kind,

        NULL AS row_no,

        0 AS sale_item_id,

        N'รวมทั้งหมด' AS sale_number,

        N'' AS sale_date_th,
        N'' AS customer_order_number,
        N'' AS customer_display,
        N'' AS customer_short_name, N'' AS customer_name,

        N'' AS pipe_code,
        N'' AS pipe_name,

        SUM(quantity) AS quantity,
        0 AS weight_actual_kg,
        SUM(total_weight_actual) AS total_weight_actual,
        0 AS unit_price,
        SUM(discount_amount) AS discount_amount,
        SUM(total_amount) AS total_amount,

        N'' AS item_status,
        N'' AS item_remark,
        N'' AS next_ref_number

    FROM base_data
)

SELECT
    row_no,
    row_kind,

    sale_item_id,
    sale_number,
    sale_date_th,
    customer_order_number,
    customer_display,
    customer_short_name,
    customer_name,

    pipe_code,
    pipe_name,

    quantity,
    weight_actual_kg,
    total_weight_actual,
    unit_price,
    discount_amount,
    total_amount,

    item_status,
    item_remark,
    next_ref_number

FROM report_data

ORDER BY
    sort_group,
    doc_month_key DESC,
    customer_sort ASC,
    row_sort ASC,
    sort_id DESC,
    item_sort_id ASC;
        "
    End Function

    ''' <summary>
    ''' Sets Sql before calling cmd_excuteTeDataTable, the same order every query in this form
    ''' follows.
    ''' </summary>
    Private Sub LoadSearchResults()
        Sql = BuildSearchSql()
        Dim dt As DataTable = cmd_excuteTeDataTable()
        RenderSearchResults(dt)
    End Sub

    ''' <summary>
    ''' Builds all grid rows off-screen first and swaps them in with one AddRange. This avoids a
    ''' repaint and layout pass for each row.
    ''' </summary>
    Private Sub RenderSearchResults(dt As DataTable)

        Dim rowsToAdd As New List(Of DataGridViewRow)(dt.Rows.Count)
        ' Maps a result index to a border colour. An index can be used because the grid is emptied
        ' and refilled in the same order as dt.
        Dim summaryRowColors As New Dictionary(Of Integer, Color)

        ' The font is created once and reused; ItemForm_FormClosed disposes it.
        If summaryFont Is Nothing Then
            summaryFont = New Font(DataGridView1.Font, FontStyle.Bold)
        End If

        For i As Integer = 0 To dt.Rows.Count - 1

            Dim gridRow As New DataGridViewRow()
            ' CreateCells gives the row one cell per grid column, so the GridColumnIndex constants
            ' can address them before the row joins the grid.
            gridRow.CreateCells(DataGridView1)
            gridRow.Height = 28
            Dim rowKind = dt.Rows(i)("row_kind").ToString()

            ' Keeps sale_item_id on the row. Summary rows carry 0, because the query sets
            ' sale_item_id to 0 for them.
            gridRow.Tag = CInt(dt.Rows(i)("sale_item_id"))

            ' Only DETAIL rows show a running number; summary rows have NULL row_no, which would
            ' print as an empty string anyway.
            gridRow.Cells(GridColumnIndex.RowNo).Value = If(rowKind = "DETAIL", dt.Rows(i)("row_no").ToString(), "")
            gridRow.Cells(GridColumnIndex.SaleDate).Value = dt.Rows(i)("sale_date_th").ToString()
            gridRow.Cells(GridColumnIndex.SaleNumber).Value = dt.Rows(i)("sale_number").ToString()
            gridRow.Cells(GridColumnIndex.SaleNumber).Style.ForeColor = Color.Blue
            gridRow.Cells(GridColumnIndex.NextRefNumber).Value = dt.Rows(i)("next_ref_number").ToString()
            ' The comma-separated order references are shown in compact form, and the full list is
            ' kept in the tooltip.
            SetReferenceCell(gridRow.Cells(GridColumnIndex.CustomerOrderNumber), dt.Rows(i)("customer_order_number").ToString())
            gridRow.Cells(GridColumnIndex.CustomerShortName).Value = dt.Rows(i)("customer_short_name").ToString()
            gridRow.Cells(GridColumnIndex.CustomerShortName).ToolTipText = dt.Rows(i)("customer_short_name").ToString()
            gridRow.Cells(GridColumnIndex.CustomerName).Value = dt.Rows(i)("customer_name").ToString()
            gridRow.Cells(GridColumnIndex.CustomerName).ToolTipText = dt.Rows(i)("customer_name").ToString()
            gridRow.Cells(GridColumnIndex.PipeCode).Value = dt.Rows(i)("pipe_code").ToString()
            gridRow.Cells(GridColumnIndex.PipeName).Value = dt.Rows(i)("pipe_name").ToString()
            ' The numbers are reformatted for display; for example, a quantity of 1500 becomes
            ' "1,500" and a total of 1234.5 becomes "1,234.50".
            gridRow.Cells(GridColumnIndex.Qty).Value = FormatNumberValue(dt.Rows(i)("quantity"), "#,##0")
            gridRow.Cells(GridColumnIndex.WeightActual).Value = FormatNumberValue(dt.Rows(i)("weight_actual_kg"), "#,##0.00")
            gridRow.Cells(GridColumnIndex.TotalWeightActual).Value = FormatNumberValue(dt.Rows(i)("total_weight_actual"), "#,##0.00")
            gridRow.Cells(GridColumnIndex.UnitPrice).Value = FormatNumberValue(dt.Rows(i)("unit_price"), "#,##0.00")
            gridRow.Cells(GridColumnIndex.TotalAmount).Value = FormatNumberValue(dt.Rows(i)("total_amount"), "#,##0.00")

            gridRow.Cells(GridColumnIndex.ItemStatus).Value = M_pipe_production_process.GetPipeSaleStatusDisplay(dt.Rows(i)("item_status").ToString())
            gridRow.Cells(GridColumnIndex.Remark).Value = dt.Rows(i)("item_remark").ToString()

            ' Only item rows get a status colour. Summary rows get the summary style, and only
            ' CUSTOMER and TOTAL rows are queued for a bottom border, so MONTH rows get none.
            If rowKind = "DETAIL" Then
                ApplyItemStatusColor(gridRow)
            Else
                ApplySummaryRowStyle(gridRow, rowKind)
                If rowKind = "CUSTOMER" OrElse rowKind = "TOTAL" Then
                    summaryRowColors.Add(i, If(rowKind = "TOTAL", Color.DarkBlue, Color.Black))
                End If
            End If

            rowsToAdd.Add(gridRow)

        Next

        DataGridView1.SuspendLayout()
        Try
            ' The old keys point to rows about to be removed, so the border map is cleared
            ' together with the grid.
            summaryBorderColors.Clear()
            DataGridView1.Rows.Clear()

            If rowsToAdd.Count > 0 Then
                DataGridView1.Rows.AddRange(rowsToAdd.ToArray())
            End If

            ' After the refill, Rows(index) is the newly added row at the same position as in dt,
            ' so each queued colour is moved onto the real row object.
            For Each summaryRowColor In summaryRowColors
                summaryBorderColors.Add(DataGridView1.Rows(summaryRowColor.Key), summaryRowColor.Value)
            Next

            ' These two columns use mode None, so they are sized to their content once per load
            ' instead of on every change.
            DataGridView1.AutoResizeColumn(GridColumnIndex.CustomerName, DataGridViewAutoSizeColumnMode.AllCells)
            DataGridView1.AutoResizeColumn(GridColumnIndex.PipeName, DataGridViewAutoSizeColumnMode.AllCells)
        Finally
            DataGridView1.ResumeLayout()
        End Try
        ' Forces a full repaint so RowPostPaint redraws the borders from the new map.
        DataGridView1.Invalidate()
    End Sub

    ''' <summary>
    ''' Styles subtotal and total rows. The unit price is blanked because summing prices has no
    ''' meaning (the query returns 0 here).
    ''' </summary>
    Private Sub ApplySummaryRowStyle(row As DataGridViewRow, rowKind As String)
        row.Cells(GridColumnIndex.UnitPrice).Value = ""
        ' MONTH rows keep the light tint set here. CUSTOMER rows are overwritten just below, and
        ' TOTAL rows keep the grey.
        row.DefaultCellStyle.BackColor = If(rowKind = "TOTAL",
            Color.FromArgb(230, 230, 230),
            Color.FromArgb(245, 248, 255))

        ' Only CUSTOMER and TOTAL rows are bold; MONTH rows keep the regular grid font.
        If rowKind = "CUSTOMER" Then
            row.DefaultCellStyle.BackColor = Color.Gainsboro
            row.DefaultCellStyle.SelectionBackColor = Color.LightGray
            row.DefaultCellStyle.SelectionForeColor = Color.DarkBlue
            row.DefaultCellStyle.Font = summaryFont
        End If
        If rowKind = "TOTAL" Then
            row.DefaultCellStyle.Font = summaryFont
        End If
        ' The label and the three summed columns are dark blue for every summary kind. This
        ' overrides the blue that RenderSearchResults gave SaleNumber.
        row.Cells(GridColumnIndex.SaleNumber).Style.ForeColor = Color.DarkBlue
        row.Cells(GridColumnIndex.Qty).Style.ForeColor = Color.DarkBlue
        row.Cells(GridColumnIndex.TotalWeightActual).Style.ForeColor = Color.DarkBlue
        row.Cells(GridColumnIndex.TotalAmount).Style.ForeColor = Color.DarkBlue
    End Sub

    ''' <summary>
    ''' Loads the category and pipe-type filters with the placeholder entry first.
    ''' </summary>
    Private Sub LoadProductFilters()

        M_pipe_global.LoadComboBox(combo_category, "tbl_pipe_category", "category_name", "", "ทั้งหมด", True)
        combo_category.DropDownStyle = ComboBoxStyle.DropDownList

        ' The display text here must equal the expression that BuildProductFilterSql matches on,
        ' or a selected type would match no rows. Inactive types are left out, and a NULL
        ' is_active counts as active.
        Sql = "SELECT ISNULL(NULLIF(type_short_name, N''), type_name) AS type_display
               FROM tbl_pipe_type WHERE ISNULL(is_active, 1) = 1 ORDER BY sort_order, type_name"
        Dim dtType As DataTable = cmd_excuteTeDataTable()
        Combo_pipe_type.Items.Clear()
        Combo_pipe_type.Items.Add("ทั้งหมด")
        For Each row As DataRow In dtType.Rows
            Combo_pipe_type.Items.Add(row("type_display").ToString())
        Next
        Combo_pipe_type.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_pipe_type.Text = "ทั้งหมด"
    End Sub

    ''' <summary>
    ''' One handler serves both product combos; the Focused check ignores changes made in code.
    ''' </summary>
    Private Sub ProductFilter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_category.SelectedIndexChanged, Combo_pipe_type.SelectedIndexChanged
        If Not CType(sender, ComboBox).Focused Then Exit Sub
        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Returns zero or more " AND EXISTS" clauses that use the alias prd. An empty string means no
    ''' product filter. The result must be appended after a WHERE in which prd is in scope.
    ''' </summary>
    Friend Function BuildProductFilterSql() As String

        Dim filterSql As String = ""

        ' Category is matched by name, because the combo holds names only.
        If combo_category.Text.Trim() <> "" AndAlso combo_category.Text.Trim() <> "ทั้งหมด" Then
            filterSql &= " AND EXISTS (SELECT 1 FROM tbl_pipe_category cat WHERE cat.category_id = prd.category_id AND cat.category_name = N'" & combo_category.Text.Replace("'", "''") & "')"
        End If

        If Combo_pipe_type.Text.Trim() <> "" AndAlso Combo_pipe_type.Text.Trim() <> "ทั้งหมด" Then
            filterSql &= " AND EXISTS (SELECT 1 FROM tbl_pipe_type typ WHERE typ.type_id = prd.type_id AND ISNULL(NULLIF(typ.type_short_name, N''), typ.type_name) = N'" & Combo_pipe_type.Text.Replace("'", "''") & "')"
        End If

        Return filterSql
    End Function

    ''' <summary>
    ''' Splits a comma list, trims each part and drops the empty ones. For example, "A, B, ,C" gives
    ''' three parts: the cell shows "A (+2)" in blue, and the tooltip lists A, B and C on separate
    ''' lines. An empty string gives no parts and an empty cell.
    ''' </summary>
    Private Sub SetReferenceCell(cell As DataGridViewCell, referenceText As String)
        Dim parts = referenceText.Split(","c).
            Select(Function(value) value.Trim()).
            Where(Function(value) value <> "").ToArray()

        cell.ToolTipText = String.Join(Environment.NewLine, parts)
        cell.Value = If(parts.Length > 0, parts(0), "")
        cell.Style.WrapMode = DataGridViewTriState.False

        ' A single reference is shown as it is, with no count and no colour change.
        If parts.Length > 1 Then
            cell.Value = cell.Value.ToString() & " (+" & (parts.Length - 1).ToString() & ")"
            cell.Style.ForeColor = Color.Blue
        End If
    End Sub

    ''' <summary>
    ''' Opens a read-only window listing every order reference, one per line, when the user clicks a
    ''' reference cell in a data row.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex <> GridColumnIndex.CustomerOrderNumber Then Exit Sub

        Dim selectedRow = DataGridView1.Rows(e.RowIndex)
        Dim fullText = selectedRow.Cells(e.ColumnIndex).ToolTipText
        ' A tooltip with no line break means there is at most one reference, which the cell
        ' already shows in full, so no window opens.
        If String.IsNullOrWhiteSpace(fullText) OrElse Not fullText.Contains(Environment.NewLine) Then Exit Sub

        Using detailForm As New Form()
            ' The window title joins the column header and the row's SaleNumber text, so the
            ' reader can tell which sale the list belongs to.
            detailForm.Text = DataGridView1.Columns(e.ColumnIndex).HeaderText & " - " & selectedRow.Cells(GridColumnIndex.SaleNumber).Value.ToString()
            detailForm.StartPosition = FormStartPosition.CenterParent
            detailForm.Size = New Size(640, 450)
            detailForm.MinimizeBox = False
            detailForm.ShowInTaskbar = False

            Using textBox As New TextBox()
                textBox.Multiline = True
                textBox.ReadOnly = True
                textBox.WordWrap = False
                textBox.ScrollBars = ScrollBars.Both
                textBox.Dock = DockStyle.Fill
                textBox.Font = DataGridView1.Font
                textBox.Text = fullText
                detailForm.Controls.Add(textBox)
                ' Stops the Activated handler from re-running the search when focus returns from
                ' this window; Finally resets the flag even if the window fails.
                suppressActivationRefresh = True
                Try
                    detailForm.ShowDialog(Me)
                Finally
                    suppressActivationRefresh = False
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Draws a bottom line under the summary rows that RenderSearchResults recorded; all other rows
    ''' return at once.
    ''' </summary>
    Private Sub DataGridView1_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        Dim borderColor As Color
        If Not summaryBorderColors.TryGetValue(DataGridView1.Rows(e.RowIndex), borderColor) Then Exit Sub

        ' The pen width follows the colour: black CUSTOMER rows get a 1-pixel line, and dark-blue
        ' TOTAL rows get a 2-pixel line.
        Using borderPen As New Pen(borderColor, If(borderColor = Color.Black, 1.0F, 2.0F))
            e.Graphics.DrawLine(borderPen, e.RowBounds.Left, e.RowBounds.Bottom - 1, e.RowBounds.Right - 1, e.RowBounds.Bottom - 1)
        End Using
    End Sub

    ''' <summary>
    ''' Frees the shared bold font. Setting the field to Nothing makes the next render create a new
    ''' one.
    ''' </summary>
    Private Sub ItemForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If summaryFont IsNot Nothing Then
            summaryFont.Dispose()
            summaryFont = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Turns any database value into formatted text, with NULL shown as zero, for example "0.00".
    ''' </summary>
    Private Function FormatNumberValue(value As Object, formatText As String) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return Decimal.Zero.ToString(formatText)
        Dim result As Decimal
        ' The TryParse result is not checked. On failure the result stays 0, so a value that does
        ' not parse is shown as zero.
        Decimal.TryParse(value.ToString(), result)
        Return result.ToString(formatText)
    End Function

    ''' <summary>
    ''' The status cell holds display text, so it is mapped back to a code. COMPLETED is green,
    ''' CANCELLED is grey, and any other value, including blank, is red.
    ''' </summary>
    Private Sub ApplyItemStatusColor(row As DataGridViewRow)
        Select Case M_pipe_production_process.GetPipeSaleStatusCode(row.Cells(GridColumnIndex.ItemStatus).Value.ToString())
            Case "COMPLETED"
                row.Cells(GridColumnIndex.ItemStatus).Style.ForeColor = Color.Green
            Case "CANCELLED"
                row.Cells(GridColumnIndex.ItemStatus).Style.ForeColor = Color.Gray
            Case Else
                row.Cells(GridColumnIndex.ItemStatus).Style.ForeColor = Color.Red
        End Select
    End Sub


    ''' <summary>
    ''' Blocks activation refreshes while the report preview is open and restores them in Finally.
    ''' </summary>
    Private Sub btn_print_report_Click(sender As Object, e As EventArgs) Handles btn_print_report.Click
        suppressActivationRefresh = True
        Try
            M_pipe_preview_report.Fuc_Print_ReportPipeSale_item()
        Finally
            suppressActivationRefresh = False
        End Try
    End Sub


End Class
