' Searches invoice (IV) item lines by date range, customer, IV status, product category, pipe type
' and free text, and shows them in a read-only grid. Filters from the controls are combined into
' one WHERE clause, placed inside a single SQL query that also returns subtotal rows, and the
' result table is turned into styled grid rows. Every search goes through
' Search_data_to_dataGridView1, which blocks re-entry and manages the wait cursor. The form
' re-runs the search whenever it is activated, unless suppressActivationRefresh is set while one
' of its own modal windows is open. Summary rows get a bottom border drawn in RowPostPaint from
' summaryBorderColors, which each render rebuilds.
Imports DevExpress.XtraEditors.Controls

Public Class frmPipeInvoice_item
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Column positions used by index throughout the form. They must match the order of the
    ''' AddTextColumn calls in SetupDataGridView, and RenderSearchResults fills cells 0 to 15 in
    ''' this same order.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const IVDate As Integer = 1
        Public Const IVNumber As Integer = 2
        Public Const NextRefNumber As Integer = 3
        Public Const SaleNumber As Integer = 4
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
    ''' Customer filter; 0 means no customer filter. get_data_customer sets it and btn_reset_Click
    ''' clears it.
    ''' </summary>
    Friend CustomerID As Integer = 0
    ''' <summary>
    ''' Maps each customer-subtotal row and the grand-total row to the colour of its bottom border
    ''' line. The keys are the row objects themselves, so the map must be cleared whenever the grid
    ''' rows are replaced.
    ''' </summary>
    Private ReadOnly summaryBorderColors As New Dictionary(Of DataGridViewRow, Color)()
    ''' <summary>
    ''' Bold copy of the grid font, created on the first render, shared by all summary rows, and
    ''' disposed when the form closes.
    ''' </summary>
    Private summaryFont As Font
    ''' <summary>
    ''' True while a query runs, so a nested call, for example from Activated, returns at once
    ''' instead of reloading.
    ''' </summary>
    Private isLoadingResults As Boolean = False
    ''' <summary>
    ''' Set while this form opens a modal window, so the Activated event that fires when the window
    ''' closes does not reload the grid.
    ''' </summary>
    Private suppressActivationRefresh As Boolean = False

    Private Sub frmPipeInvoice_item_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' Default range: the date from GetFirstDayOfMonth for today through the date from
        ' GetLastDayOfMonth for one month ahead.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today.AddMonths(1))
        SetupComboBox(Combo_iv_status, M_pipe_production_process.GetPipeIVStatusDisplayItems(True))
        ' "ทั้งหมด" is the no-filter value. BuildSearchSql and BuildProductFilterSql skip any
        ' combo whose text equals it.
        Combo_iv_status.Text = "ทั้งหมด"
        txt_cus_name.Text = "ทั้งหมด"
        LoadProductFilters()
        ' The grid is built last. Search_data_to_dataGridView1 does nothing while the grid has no
        ' columns, so no search can run before this point.
        SetupDataGridView()
    End Sub

    ''' <summary>
    ''' Replaces the items and locks the combo to list selection, so its Text can only be one of the
    ''' given items.
    ''' </summary>
    Private Sub SetupComboBox(combo As ComboBox, items() As Object)
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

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
            AddTextColumn("ColumnDate", "วันที่ IV", 90, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnIVNo", "เลขที่ IV", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnNextRef", "อ้างอิงวางบิล", 140, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnSaleNo", "อ้างอิง IS", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCustomerShortName", "ชื่อย่อ", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnCustomerName", "ลูกค้า", 180, DataGridViewContentAlignment.MiddleLeft, DataGridViewAutoSizeColumnMode.None)

            AddTextColumn("ColumnPipeCode", "รหัสสินค้า", 110, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnPipeName", "ชื่อสินค้า", 260, DataGridViewContentAlignment.MiddleLeft, DataGridViewAutoSizeColumnMode.None)
            .Columns("ColumnPipeName").MinimumWidth = 260
            .Columns("ColumnPipeName").DefaultCellStyle.WrapMode = DataGridViewTriState.False
            AddTextColumn("ColumnQty", "จำนวนขาย", 80, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnWeightActual", "น้ำหนัก/หน่วย (กก.)", 100, DataGridViewContentAlignment.MiddleRight)
            AddTextColumn("ColumnTotalWeightActual", "รวมน้ำหนักจริง", 120, DataGridViewContentAlignment.MiddleRight)

            AddTextColumn("ColumnUnitPrice", "ราคา/หน่วย", 90, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnTotal", "รวมราคา", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)

            AddTextColumn("ColumnStatus", "สถานะ IV", 110, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 220, DataGridViewContentAlignment.MiddleLeft)
            ' The IS reference column shows only the first reference plus a "(+n)" count, so it
            ' keeps a fixed width without wrapping. Clicking it opens the full list (see
            ' DataGridView1_CellClick).
            With .Columns(GridColumnIndex.SaleNumber)
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
                .Width = 140
                .DefaultCellStyle.WrapMode = DataGridViewTriState.False
                .HeaderCell.ToolTipText = "คลิกที่เลขอ้างอิง (+) เพื่อดูและคัดลอกรายการทั้งหมด"
            End With
            ' Cells are only displayed or clicked, never edited.
            For Each oColumn As DataGridViewColumn In .Columns
                oColumn.ReadOnly = True
            Next

            M_pipe_global.EnablePipeGridSorting(DataGridView1)
        End With
    End Sub

    ''' <summary>
    ''' With the default NotSet, a column follows the grid's AutoSizeColumnsMode, which
    ''' SetupDataGridView sets to None, so the given width stays.
    ''' </summary>
    Private Sub AddTextColumn(name As String, headerText As String, width As Integer, alignment As DataGridViewContentAlignment,
        Optional autoSizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.NotSet)
        Dim oColumn As New DataGridViewTextBoxColumn()
        oColumn.Name = name
        oColumn.HeaderText = headerText
        oColumn.AutoSizeMode = autoSizeMode
        oColumn.Width = width
        oColumn.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(oColumn)
    End Sub

    ''' <summary>
    ''' Refreshes each time the form regains focus, so changes made in other forms appear without
    ''' pressing search.
    ''' </summary>
    Private Sub frmPipeInvoice_item_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If suppressActivationRefresh Then Return
        Search_data_to_dataGridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Focused is true only when the user changes the selection. Text assignments in Load and
    ''' btn_reset_Click therefore do not start a search each.
    ''' </summary>
    Private Sub Combo_iv_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_iv_status.SelectedIndexChanged
        If Combo_iv_status.Focused Then Search_data_to_dataGridView1()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marks the Enter key as handled so the text box does not process it further.
            e.Handled = True
            Search_data_to_dataGridView1()
        End If
    End Sub

    ''' <summary>
    ''' The combos are reset while the button has focus, so their change handlers skip searching.
    ''' Only the final call below queries, once.
    ''' </summary>
    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        CustomerID = 0
        txt_cus_name.Text = "ทั้งหมด"
        txt_search.Text = ""
        combo_category.Text = "ทั้งหมด"
        Combo_pipe_type.Text = "ทั้งหมด"
        Combo_iv_status.Text = "ทั้งหมด"
        Search_data_to_dataGridView1()
    End Sub

    Private Sub txt_cus_name_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_cus_name.ButtonClick
        suppressActivationRefresh = True
        Try
            ' FormMode tells the customer search window which form opened it. Activation refresh
            ' stays off until the dialog closes, so closing it does not run a search by itself.
            With frmPipeCustomer_search_select
                .FormMode = "frmPipeInvoice_item"
                .ShowDialog()
            End With
        Finally
            suppressActivationRefresh = False
        End Try
    End Sub

    ''' <summary>
    ''' Loads one customer by id, stores it as the filter and searches again. If no row matches, the
    ''' current filter and grid stay unchanged.
    ''' </summary>
    Friend Sub get_data_customer(CUS_ID As String)
        M_cd.Sql = "SELECT * FROM tbl_pipe_customer WHERE customer_id='" & CUS_ID.Replace("'", "''") & "'"
        Dim dt As DataTable = DirectCast(cmd_excuteTeDataTable(), DataTable)
        If dt.Rows.Count = 0 Then Exit Sub

        CustomerID = CInt(dt.Rows(0).Item("customer_id"))
        txt_cus_name.Text = dt.Rows(0).Item("customer_name").ToString()
        Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Entry point for every search. It exits if the grid has no columns yet or a search is already
    ''' running. The Finally block resets the flag and restores both cursor settings even when the
    ''' query throws, so later searches are not blocked.
    ''' </summary>
    Friend Sub Search_data_to_dataGridView1()
        If DataGridView1.Columns.Count = 0 OrElse isLoadingResults Then Exit Sub

        Dim previousCursor As Cursor = Cursor.Current
        Dim previousUseWaitCursor As Boolean = UseWaitCursor
        isLoadingResults = True
        Try
            UseWaitCursor = True
            Cursor.Current = Cursors.WaitCursor
            LoadSearchResults()
        Finally
            isLoadingResults = False
            UseWaitCursor = previousUseWaitCursor
            Cursor.Current = previousCursor
        End Try
    End Sub

    ''' <summary>
    ''' Builds the full report query. The WHERE clause is assembled first and inserted into the
    ''' base_data CTE, so every subtotal is computed from the same filtered rows. BETWEEN includes
    ''' both ends, and both picker values go through GetdateStart.
    ''' </summary>
    Private Function BuildSearchSql() As String
        Dim sSql As String = "WHERE iv.iv_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) &
               "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"

        ' A customer condition is added only when a customer is chosen (CustomerID > 0).
        If CustomerID > 0 Then
            sSql &= " AND iv.customer_id = " & CustomerID.ToString()
        End If

        ' The status combo shows display text. GetPipeIVStatusCode turns it back into the stored
        ' code, and a NULL status compares as an empty string.
        If Combo_iv_status.Text.Trim() <> "" AndAlso Combo_iv_status.Text.Trim() <> "ทั้งหมด" Then
            sSql &= " AND ISNULL(iv.iv_status, N'') = N'" & M_pipe_production_process.GetPipeIVStatusCode(Combo_iv_status.Text).Replace("'", "''") & "'"
        End If

        ' The product conditions refer to the alias prd, so they only work inside base_data, where
        ' tbl_pipe_product is joined under that name.
        sSql &= BuildProductFilterSql()

        Dim searchText As String = txt_search.Text.Trim().Replace("'", "''")
        ' The text is matched as a substring against the IV number, IS reference, customer names,
        ' pipe code, pipe name and item remark. A line matches if any one of them contains it.
        If searchText <> "" Then
            sSql &= "
                AND (
                    iv.iv_number LIKE N'%" & searchText & "%'
                    OR ISNULL(iv.sale_number, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(cus.customer_name, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(prd.pipe_code, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(prd.pipe_name, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(itm.item_remark, N'') LIKE N'%" & searchText & "%'
                )"
        End If

        ' base_data has one row per IV item. The per-unit weight is the stored line weight divided
        ' by quantity, for example 120 kg over 4 units shows 30 and the total column shows 120; a
        ' quantity of 0 gives 0. next_ref_number joins the distinct billing numbers of
        ' non-cancelled billings for the IV with ", ", and STUFF removes the leading separator.
        ' report_data adds subtotals per month and customer, per month, and overall. The grand
        ' total is an aggregate without GROUP BY, so it is returned even when nothing matches,
        ' with NULL sums.
        Return "
            WITH base_data AS
(
    SELECT
        itm.iv_item_id,
        iv.iv_id,
        iv.iv_number,
        iv.iv_date,
        FORMAT(iv.iv_date, 'dd MMM yy', 'th-TH') AS iv_date_th,
        CONVERT(CHAR(6), iv.iv_date, 112) AS doc_month_key,
        FORMAT(iv.iv_date, 'MMM yy', 'th-TH') AS doc_month_th,

        ISNULL(iv.sale_number, N'') AS sale_number,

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
        -- IV stores the total row weight. Derive the per-unit display only.
        CASE WHEN ISNULL(itm.quantity, 0) > 0
             THEN ISNULL(itm.weight_actual_kg, 0) / itm.quantity ELSE 0 END AS weight_actual_kg,
        ISNULL(itm.weight_actual_kg, 0) AS total_weight_actual,
        ISNULL(itm.unit_price, 0) AS unit_price,
        ISNULL(itm.discount_amount, 0) AS discount_amount,
        ISNULL(itm.total_amount, 0) AS total_amount,

        ISNULL(iv.iv_status, N'') AS iv_status,
        ISNULL(itm.item_remark, N'') AS item_remark,
        ISNULL(next_ref.next_ref_number, N'') AS next_ref_number

    FROM tbl_pipe_iv_item itm

    INNER JOIN tbl_pipe_iv_header iv
        ON itm.iv_id = iv.iv_id

    LEFT JOIN tbl_pipe_product prd
        ON itm.pipe_id = prd.pipe_id

    LEFT JOIN tbl_pipe_customer cus
        ON iv.customer_id = cus.customer_id

    OUTER APPLY
    (
        SELECT STUFF((
            SELECT DISTINCT
                N', ' + bh.billing_number
            FROM tbl_pipe_billing_item bi

            INNER JOIN tbl_pipe_billing_header bh
                ON bi.billing_id = bh.billing_id

            WHERE bi.iv_id = itm.iv_id
              AND ISNULL(bh.billing_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'

            FOR XML PATH(''), TYPE
        ).value('.', 'NVARCHAR(MAX)'), 1, 2, N'') AS next_ref_number

    ) next_ref

     " & sSql & "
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
                iv_id DESC,
                iv_item_id ASC
        ) AS row_no
    FROM base_data
),

report_data AS
(
    /* =========================
       DETAIL
       ========================= */
    SELECT
        0 AS sort_group,
        doc_month_key,
        customer_name AS customer_sort,
        0 AS row_sort,

        iv_id AS sort_id,
        iv_item_id AS item_sort_id,

        N'DETAIL' AS row_kind,

        row_no,

        iv_item_id,
        iv_number,
        iv_date_th,
        sale_number,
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

        iv_status,
        item_remark,
        next_ref_number

    FROM numbered_data


    UNION ALL


    /* =========================
       CUSTOMER TOTAL
       ========================= */
    SELECT
        0 AS sort_group,
        doc_month_key,
        customer_name AS customer_sort,
        1 AS row_sort,

        0 AS sort_id,
        0 AS item_sort_id,

        N'CUSTOMER' AS row_kind,

        NULL AS row_no,

        0 AS iv_item_id,

        N'รวม ' +
        CASE
            WHEN MAX(customer_short_display) <> N''
                THEN MAX(customer_short_display)
            ELSE N'ไม่ระบุชื่อลูกค้า'
        END AS iv_number,

        N'' AS iv_date_th,
        N'' AS sale_number,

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

        N'' AS iv_status,
        N'' AS item_remark,
        N'' AS next_ref_number

    FROM base_data

    GROUP BY
        doc_month_key,
        customer_name


    UNION ALL


    /* =========================
       MONTH TOTAL
       ========================= */
    SELECT
        1 AS sort_group,
        doc_month_key,
        N'' AS customer_sort,
        0 AS row_sort,

        0 AS sort_id,
        0 AS item_sort_id,

        N'MONTH' AS row_kind,

        NULL AS row_no,

        0 AS iv_item_id,

        N'รวมเดือน ' + MAX(doc_month_th) AS iv_number,

        N'' AS iv_date_th,
        N'' AS sale_number,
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

        N'' AS iv_status,
        N'' AS item_remark,
        N'' AS next_ref_number

    FROM base_data

    GROUP BY
        doc_month_key


    UNION ALL


    /* =========================
       GRAND TOTAL
       ========================= */
    SELECT
        2 AS sort_group,
        N'' AS doc_month_key,
        N'' AS customer_sort,
        0 AS row_sort,

        0 AS sort_id,
        0 AS item_sort_id,

        N'TOTAL' AS row_kind,

        NULL AS row_no,

        0 AS iv_item_id,

        N'รวมทั้งหมด' AS iv_number,

        N'' AS iv_date_th,
        N'' AS sale_number,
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

        N'' AS iv_status,
        N'' AS item_remark,
        N'' AS next_ref_number

    FROM base_data
)

SELECT
    row_no,
    row_kind,

    iv_item_id,
    iv_number,
    iv_date_th,
    sale_number,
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

    iv_status,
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
    ''' Runs the query through the shared M_cd command and renders the returned table.
    ''' </summary>
    Private Sub LoadSearchResults()
        M_cd.Sql = BuildSearchSql()
        Dim dt As DataTable = DirectCast(cmd_excuteTeDataTable(), DataTable)
        RenderSearchResults(dt)
    End Sub

    ''' <summary>
    ''' Builds every grid row off-screen first and then swaps them in together. Detail rows get
    ''' status colours; CUSTOMER, MONTH and TOTAL rows get summary styling, and only CUSTOMER and
    ''' TOTAL rows are queued for a border line. The queued rows are keyed by their index in the
    ''' DataTable.
    ''' </summary>
    Private Sub RenderSearchResults(dt As DataTable)
        Dim rows As New List(Of DataGridViewRow)(dt.Rows.Count)
        Dim summaryRows As New Dictionary(Of Integer, Color)()
        If summaryFont Is Nothing Then summaryFont = New Font(DataGridView1.Font, FontStyle.Bold)

        For i As Integer = 0 To dt.Rows.Count - 1
            Dim oRow As New DataGridViewRow()
            oRow.CreateCells(DataGridView1)
            oRow.Height = 28
            Dim sRowKind As String = dt.Rows(i)("row_kind").ToString()
            ' Tag holds the IV item id, which is 0 for every summary row.
            oRow.Tag = CInt(dt.Rows(i)("iv_item_id"))
            ' Only detail rows show a running number. row_no is NULL for summary rows.
            oRow.Cells(0).Value = If(sRowKind = "DETAIL", dt.Rows(i)("row_no").ToString(), "")
            oRow.Cells(1).Value = dt.Rows(i)("iv_date_th").ToString()
            oRow.Cells(2).Value = dt.Rows(i)("iv_number").ToString()
            oRow.Cells(2).Style.ForeColor = Color.Blue
            oRow.Cells(3).Value = dt.Rows(i)("next_ref_number").ToString()
            ' Summary rows carry an empty IS reference, which leaves this cell blank.
            SetReferenceCell(oRow.Cells(4), dt.Rows(i)("sale_number").ToString())
            oRow.Cells(5).Value = dt.Rows(i)("customer_short_name").ToString()
            oRow.Cells(5).ToolTipText = dt.Rows(i)("customer_short_name").ToString()
            oRow.Cells(6).Value = dt.Rows(i)("customer_name").ToString()
            oRow.Cells(6).ToolTipText = dt.Rows(i)("customer_name").ToString()
            oRow.Cells(7).Value = dt.Rows(i)("pipe_code").ToString()
            oRow.Cells(8).Value = dt.Rows(i)("pipe_name").ToString()
            ' Summary rows carry their sums in the same columns. The NULL sums of an empty grand
            ' total appear as 0 through FormatNumberValue.
            oRow.Cells(9).Value = FormatNumberValue(dt.Rows(i)("quantity"), "#,##0.##")
            oRow.Cells(10).Value = FormatNumberValue(dt.Rows(i)("weight_actual_kg"), "#,##0.00")
            oRow.Cells(11).Value = FormatNumberValue(dt.Rows(i)("total_weight_actual"), "#,##0.00")
            oRow.Cells(12).Value = FormatNumberValue(dt.Rows(i)("unit_price"), "#,##0.00")
            oRow.Cells(13).Value = FormatNumberValue(dt.Rows(i)("total_amount"), "#,##0.00")
            ' Summary rows pass an empty status here, whatever GetPipeIVStatusDisplay returns for
            ' it.
            oRow.Cells(14).Value = M_pipe_production_process.GetPipeIVStatusDisplay(dt.Rows(i)("iv_status").ToString())
            oRow.Cells(15).Value = dt.Rows(i)("item_remark").ToString()

            If sRowKind = "DETAIL" Then
                ApplyStatusColor(oRow)
            Else
                ApplySummaryRowStyle(oRow, sRowKind)
                If sRowKind = "CUSTOMER" OrElse sRowKind = "TOTAL" Then
                    ' The grand total gets a dark blue line, which RowPostPaint draws 2 px wide;
                    ' each customer subtotal gets a 1 px black line.
                    Dim borderColor As Color = If(sRowKind = "TOTAL", Color.DarkBlue, Color.Black)
                    summaryRows.Add(i, borderColor)
                End If
            End If

            rows.Add(oRow)
        Next

        ' The old border map is cleared before the rows it refers to are removed. Because the rows
        ' are added after Clear in table order, each DataTable index equals the grid row index,
        ' which lets the queued indexes be resolved to the new row objects.
        DataGridView1.SuspendLayout()
        Try
            summaryBorderColors.Clear()
            DataGridView1.Rows.Clear()
            If rows.Count > 0 Then DataGridView1.Rows.AddRange(rows.ToArray())
            For Each item In summaryRows
                summaryBorderColors.Add(DataGridView1.Rows(item.Key), item.Value)
            Next
            ' These two columns have AutoSizeMode None, so they are fitted to their content once
            ' here after the fill rather than on every change.
            DataGridView1.AutoResizeColumn(GridColumnIndex.CustomerName, DataGridViewAutoSizeColumnMode.AllCells)
            DataGridView1.AutoResizeColumn(GridColumnIndex.PipeName, DataGridViewAutoSizeColumnMode.AllCells)
        Finally
            DataGridView1.ResumeLayout()
        End Try
        ' Forces a repaint so RowPostPaint draws the border lines for the new rows.
        DataGridView1.Invalidate()
    End Sub

    ''' <summary>
    ''' Styles a summary row. The unit price, 0 for summaries, is blanked. TOTAL rows get grey and
    ''' other kinds a light blue, but CUSTOMER rows then switch to Gainsboro with their own
    ''' selection colours. Only CUSTOMER and TOTAL rows use the bold font; MONTH rows keep the
    ''' regular font.
    ''' </summary>
    Private Sub ApplySummaryRowStyle(row As DataGridViewRow, rowKind As String)
        row.Cells(GridColumnIndex.UnitPrice).Value = ""
        row.DefaultCellStyle.BackColor = If((rowKind = "TOTAL"), Color.FromArgb(230, 230, 230), Color.FromArgb(245, 248, 255))
        row.Cells(GridColumnIndex.IVNumber).Style.ForeColor = Color.DarkBlue

        If rowKind = "CUSTOMER" Then
            row.DefaultCellStyle.BackColor = Color.Gainsboro
            row.DefaultCellStyle.SelectionBackColor = Color.LightGray
            row.DefaultCellStyle.SelectionForeColor = Color.DarkBlue
            row.DefaultCellStyle.Font = summaryFont
        End If

        If rowKind = "TOTAL" Then row.DefaultCellStyle.Font = summaryFont
        row.Cells(GridColumnIndex.Qty).Style.ForeColor = Color.DarkBlue
        row.Cells(GridColumnIndex.TotalWeightActual).Style.ForeColor = Color.DarkBlue
        row.Cells(GridColumnIndex.TotalAmount).Style.ForeColor = Color.DarkBlue
    End Sub

    ''' <summary>
    ''' Reads the status display text already placed in the cell and maps it back to a code. PAID,
    ''' COMPLETED and CANCELLED get their own colours, and every other code, including an empty
    ''' status, shows in red.
    ''' </summary>
    Private Sub ApplyStatusColor(row As DataGridViewRow)
        Dim sCode As String = M_pipe_production_process.GetPipeIVStatusCode(row.Cells(GridColumnIndex.ItemStatus).Value.ToString())

        Select Case sCode
            Case "PAID"
                row.Cells(GridColumnIndex.ItemStatus).Style.ForeColor = Color.Blue
            Case "COMPLETED"
                row.Cells(GridColumnIndex.ItemStatus).Style.ForeColor = Color.Green
            Case "CANCELLED"
                row.Cells(GridColumnIndex.ItemStatus).Style.ForeColor = Color.Gray
            Case Else
                row.Cells(GridColumnIndex.ItemStatus).Style.ForeColor = Color.Red
        End Select
    End Sub

    ''' <summary>
    ''' Fills the category and pipe type filters. Each type is listed by its short name, or by its
    ''' full name when the short name is empty. BuildProductFilterSql compares against the same
    ''' expression, so the two must stay in step.
    ''' </summary>
    Private Sub LoadProductFilters()
        LoadComboBox(combo_category, "tbl_pipe_category", "category_name", "", "ทั้งหมด", True)
        combo_category.DropDownStyle = ComboBoxStyle.DropDownList

        M_cd.Sql = "SELECT ISNULL(NULLIF(type_short_name, N''), type_name) AS type_display
               FROM tbl_pipe_type WHERE ISNULL(is_active, 1) = 1 ORDER BY sort_order, type_name"
        Dim dt As DataTable = DirectCast(cmd_excuteTeDataTable(), DataTable)
        Combo_pipe_type.Items.Clear()
        Combo_pipe_type.Items.Add("ทั้งหมด")
        For Each oRow As DataRow In dt.Rows
            Combo_pipe_type.Items.Add(oRow("type_display").ToString())
        Next
        Combo_pipe_type.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_pipe_type.Text = "ทั้งหมด"
    End Sub

    ''' <summary>
    ''' Shared by both product combos. As with the status combo, only a change made by the user
    ''' starts a search.
    ''' </summary>
    Private Sub ProductFilter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_category.SelectedIndexChanged, Combo_pipe_type.SelectedIndexChanged
        If DirectCast(sender, ComboBox).Focused Then Search_data_to_dataGridView1()
    End Sub

    ''' <summary>
    ''' Returns extra AND conditions matching the selected category name and pipe type display name
    ''' through EXISTS subqueries on prd. When either filter is set, item lines without a matching
    ''' product row drop out, because prd is NULL for them.
    ''' </summary>
    Friend Function BuildProductFilterSql() As String
        Dim sSql As String = ""

        If combo_category.Text.Trim() <> "" AndAlso combo_category.Text.Trim() <> "ทั้งหมด" Then
            sSql &= " AND EXISTS (SELECT 1 FROM tbl_pipe_category cat WHERE cat.category_id = prd.category_id AND cat.category_name = N'" & combo_category.Text.Replace("'", "''") & "')"
        End If

        If Combo_pipe_type.Text.Trim() <> "" AndAlso Combo_pipe_type.Text.Trim() <> "ทั้งหมด" Then
            sSql &= " AND EXISTS (SELECT 1 FROM tbl_pipe_type typ WHERE typ.type_id = prd.type_id AND ISNULL(NULLIF(typ.type_short_name, N''), typ.type_name) = N'" & Combo_pipe_type.Text.Replace("'", "''") & "')"
        End If

        Return sSql
    End Function

    ''' <summary>
    ''' Splits a comma-separated reference list, trims it and drops empty parts. The cell shows the
    ''' first value, plus a "(+n)" suffix in blue when there are more, and the tooltip holds every
    ''' value on its own line. For example "A, B, C" shows "A (+2)". An empty input leaves the cell
    ''' blank.
    ''' </summary>
    Private Sub SetReferenceCell(cell As DataGridViewCell, referenceText As String)
        Dim values() As String = referenceText.Split(","c).Select(Function(value) value.Trim()).Where(Function(value) value <> "").ToArray()
        cell.ToolTipText = String.Join(Environment.NewLine, values)
        cell.Value = If(values.Length > 0, values(0), "")
        cell.Style.WrapMode = DataGridViewTriState.False
        If values.Length > 1 Then
            cell.Value = cell.Value.ToString() & " (+" & (values.Length - 1).ToString() & ")"
            cell.Style.ForeColor = Color.Blue
        End If
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Only clicks on data rows in the IS reference column are handled.
        If e.RowIndex < 0 OrElse e.ColumnIndex <> GridColumnIndex.SaleNumber Then Exit Sub
        Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        Dim refValue As String = row.Cells(e.ColumnIndex).ToolTipText
        ' A newline in the tooltip means there is more than one reference. Single or empty
        ' references open nothing.
        If String.IsNullOrWhiteSpace(refValue) OrElse Not refValue.Contains(Environment.NewLine) Then Exit Sub

        ' Builds a temporary window holding the references in a read-only text box, so they can be
        ' selected and copied. The window title combines the column header with the row's IV
        ' number.
        Using frm As New Form()
            frm.Text = DataGridView1.Columns(e.ColumnIndex).HeaderText & " - " & row.Cells(GridColumnIndex.IVNumber).Value.ToString()
            frm.StartPosition = FormStartPosition.CenterParent
            frm.Size = New Size(640, 450)
            frm.MinimizeBox = False
            frm.ShowInTaskbar = False

            Using txt As New TextBox()
                txt.Multiline = True
                txt.ReadOnly = True
                txt.WordWrap = False
                txt.ScrollBars = ScrollBars.Both
                txt.Dock = DockStyle.Fill
                txt.Font = DataGridView1.Font
                txt.Text = refValue
                frm.Controls.Add(txt)

                ' Blocks the refresh that Activated would run when this window closes and focus
                ' returns to the grid.
                suppressActivationRefresh = True
                Try
                    frm.ShowDialog(Me)
                Finally
                    suppressActivationRefresh = False
                End Try
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Draws a line along the bottom edge of rows found in summaryBorderColors, drawn after the row
    ''' so it sits on top. Black lines are 1 px and all others 2 px.
    ''' </summary>
    Private Sub DataGridView1_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        Dim borderColor As Color
        If Not summaryBorderColors.TryGetValue(DataGridView1.Rows(e.RowIndex), borderColor) Then Exit Sub

        Using pen As New Pen(borderColor, If(borderColor = Color.Black, 1, 2))
            e.Graphics.DrawLine(pen, e.RowBounds.Left, e.RowBounds.Bottom - 1, e.RowBounds.Right - 1, e.RowBounds.Bottom - 1)
        End Using
    End Sub

    ''' <summary>
    ''' Releases the shared bold font. It is set to Nothing so a later render would create a new one
    ''' instead of using the disposed font.
    ''' </summary>
    Private Sub ItemForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If summaryFont IsNot Nothing Then
            summaryFont.Dispose()
            summaryFont = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Formats a database value as a number in the current culture. Nothing, DBNull and text that
    ''' does not parse all show as 0. For example 1234.5 with "#,##0.##" gives "1,234.5".
    ''' </summary>
    Private Function FormatNumberValue(value As Object, formatText As String) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D.ToString(formatText)

        Dim oValue As Decimal = 0D
        Decimal.TryParse(value.ToString(), oValue)
        Return oValue.ToString(formatText)
    End Function

    ''' <summary>
    ''' Activation refresh stays off while the report runs, so returning from a preview does not
    ''' reload the grid.
    ''' </summary>
    Private Sub btn_print_report_Click(sender As Object, e As EventArgs) Handles btn_print_report.Click
        suppressActivationRefresh = True
        Try
            M_pipe_preview_report.Fuc_Print_ReportPipeInvoice_item()
        Finally
            suppressActivationRefresh = False
        End Try
    End Sub

End Class
