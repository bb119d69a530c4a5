''' <summary>
''' Lists pipe receipt items in a read-only grid, filtered by a date range, an optional customer, a
''' status and free text, with totals per customer, per month and overall. Load sets the default
''' filters and builds the columns. Every search (activation, the search button, Enter, a status
''' pick, reset, a chosen customer) goes through Search_data_to_dataGridView1, which wraps
''' LoadSearchResults in a wait cursor. LoadSearchResults builds a WHERE clause from the controls
''' and CustomerID. It runs one SQL query that returns detail and summary rows already in display
''' order, then fills the grid by fixed column position and colours each row by its kind and status.
''' CustomerID is the shared filter state, and 0 means all customers.
''' </summary>
Public Class frmPipeReceipet_item

#Region "State"

    ''' <summary>
    ''' Customer filter. The WHERE clause adds a customer condition only when this is above 0.
    ''' get_data_customer sets it and btn_reset puts it back to 0.
    ''' </summary>
    Friend CustomerID As Integer = 0

    ''' <summary>
    ''' These values match the order in which SetupDataGridView adds its columns, from ColumnNo at 0
    ''' to ColumnRemark at 12. If that order changes, these values and the Cells(n) indexes in
    ''' LoadSearchResults must change with it.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const ReceiptDate As Integer = 1
        Public Const ReceiptNumber As Integer = 2
        Public Const BillingNumber As Integer = 3
        Public Const CustomerShortName As Integer = 4
        Public Const CustomerName As Integer = 5
        Public Const IVNumber As Integer = 6
        Public Const IVAmount As Integer = 7
        Public Const PaidAmount As Integer = 8
        Public Const PaymentMethod As Integer = 9
        Public Const ReceiptStatus As Integer = 10
        Public Const CreatedBy As Integer = 11
        Public Const Remark As Integer = 12
    End Class

#End Region

#Region "Form Load"

    Private Sub frmPipeReceipet_item_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' The default window runs from the first day of the current month to the last day of next
        ' month. For example, opened in May it covers 1 May to 31 June's end, that is, the whole
        ' of May and June.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today.AddMonths(1))

        SetupComboBox(Combo_receipt_status, M_pipe_production_process.GetPipeReceiptStatusDisplayItems(True))
        ' The combo is a DropDownList, so assigning Text selects the matching item.
        ' LoadSearchResults treats this same text as "no status filter".
        Combo_receipt_status.Text = "ทั้งหมด"

        txt_cus_name.Text = "ทั้งหมด"

        ' The grid is built last. Search_data_to_dataGridView1 does nothing while the grid has no
        ' columns, so any search fired before this point is skipped.
        SetupDataGridView()
    End Sub

    ''' <summary>
    ''' Clearing first lets the combo be refilled without duplicate items. DropDownList limits the
    ''' user to the listed items, so its Text is always one that GetPipeReceiptStatusCode is given.
    ''' </summary>
    Private Sub SetupComboBox(ByVal combo As ComboBox, ByVal items As Object())
        combo.Items.Clear()
        combo.Items.AddRange(items)
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

#End Region

#Region "DataGridView"

    Private Sub SetupDataGridView()
        With DataGridView1
            ' Clearing the columns first means a repeated call rebuilds the grid instead of adding
            ' a second set of thirteen columns.
            .Columns.Clear()

            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = True

            ' The order of these calls fixes the cell indexes 0 to 12 that LoadSearchResults
            ' writes to by position.
            AddTextColumn("ColumnNo", "ลำดับ", 45, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnReceiptDate", "วันที่ใบเสร็จ", 95, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnReceiptNo", "เลขที่ใบเสร็จ", 130, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnBillingNo", "อ้างอิงวางบิล", 130, DataGridViewContentAlignment.MiddleCenter)

            AddTextColumn("ColumnCustomerShortName", "ชื่อย่อ", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnCustomerName", "ลูกค้า", 180, DataGridViewContentAlignment.MiddleLeft)

            AddTextColumn("ColumnIVNo", "อ้างอิงเลขที่ IV", 120, DataGridViewContentAlignment.MiddleCenter)

            ' The two amount columns use AutoSizeMode None, so they keep a fixed 140 width. The
            ' other columns follow the grid's DisplayedCells sizing.
            AddTextColumn("ColumnIVAmount", "ยอด IV", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnPaidAmount", "ยอดรับชำระ", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)

            AddTextColumn("ColumnPaymentMethod", "ช่องทาง", 90, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnStatus", "สถานะ", 100, DataGridViewContentAlignment.MiddleCenter)

            AddTextColumn("ColumnCreatedBy", "ผู้บันทึก", 110, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 220, DataGridViewContentAlignment.MiddleLeft)

            ' Every column is read-only, so cells show query results and cannot be edited in
            ' place.
            For Each col As DataGridViewColumn In .Columns
                col.ReadOnly = True
            Next

            EnablePipeGridSorting(DataGridView1)
        End With
    End Sub

    ''' <summary>
    ''' With the default NotSet, a column inherits the grid's AutoSizeColumnsMode, and width is only
    ''' its starting width. Passing None keeps the width fixed.
    ''' </summary>
    Private Sub AddTextColumn(ByVal name As String,
                          ByVal headerText As String,
                          ByVal width As Integer,
                          ByVal alignment As DataGridViewContentAlignment,
                          Optional ByVal autoSizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.NotSet)
        Dim col As New DataGridViewTextBoxColumn
        col.Name = name
        col.HeaderText = headerText
        col.AutoSizeMode = autoSizeMode
        col.Width = width
        col.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(col)
    End Sub

#End Region

#Region "Display"

    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean
    ''' <summary>
    ''' Runs the search on every activation, including a return from the customer search dialog or
    ''' from another window. The list is therefore re-read whenever the form comes back to the
    ''' front.
    ''' </summary>
    Private Sub frmPipeReceipet_item_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        Search_data_to_dataGridView1()
        _activatedSearchRunning = False
    End Sub

    Private Sub Btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Search.Click
        Search_data_to_dataGridView1()
    End Sub

    Private Sub Combo_receipt_status_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo_receipt_status.SelectedIndexChanged
        ' The Focused check lets only a user's pick trigger a search. Setting Text in code, as
        ' Load and btn_reset do, does not query again.
        If Combo_receipt_status.Focused Then
            Search_data_to_dataGridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txt_search.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Marking the key handled stops the Enter key from getting its default handling in the
            ' text box once the search has been run.
            e.Handled = True
            Search_data_to_dataGridView1()
        End If
    End Sub

    Private Sub btn_reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_reset.Click
        CustomerID = 0
        txt_cus_name.Text = "ทั้งหมด"
        txt_search.Text = ""
        ' The combo is not focused during this click, so this assignment does not search by
        ' itself. The explicit call below does the one search.
        Combo_receipt_status.Text = "ทั้งหมด"
        Search_data_to_dataGridView1()
    End Sub

    Private Sub txt_cus_name_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_cus_name.ButtonClick
        With frmPipeCustomer_search_select
            ' The dialog is told which form it was opened from. get_data_customer is the Friend
            ' entry point on this form that takes a customer id.
            .FormMode = "frmPipeReceipet_item"
            .ShowDialog()
        End With
    End Sub

    Friend Sub get_data_customer(ByVal CUS_ID As String)
        ' Single quotes in the id are doubled so it stays one SQL string literal.
        M_cd.Sql = "SELECT * FROM tbl_pipe_customer WHERE customer_id='" & CUS_ID.Replace("'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        ' If no customer matches, the method returns without changes, so the previous CustomerID,
        ' name text and grid stay as they were.
        If dt.Rows.Count = 0 Then Exit Sub

        CustomerID = CInt(dt.Rows(0)("customer_id"))
        txt_cus_name.Text = dt.Rows(0)("customer_name").ToString()

        Search_data_to_dataGridView1()
    End Sub

    Friend Sub Search_data_to_dataGridView1()
        If DataGridView1.Columns.Count = 0 Then Exit Sub

        ' The previous cursor state is saved so the Finally block can restore it even if
        ' LoadSearchResults throws.
        Dim oldCursor As Cursor = Cursor.Current
        Dim oldUseWaitCursor As Boolean = UseWaitCursor

        Try
            UseWaitCursor = True
            Cursor.Current = Cursors.WaitCursor

            LoadSearchResults()

        Finally
            UseWaitCursor = oldUseWaitCursor
            Cursor.Current = oldCursor
        End Try
    End Sub

    Private Sub LoadSearchResults()
        ' BETWEEN is inclusive at both ends. Both picker values pass through the same
        ' M_gn.GetdateStart call before being placed in the SQL text.
        Dim whereClause As String =
        "WHERE rh.receipt_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) &
        "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

        If CustomerID > 0 Then
            whereClause &= " AND rh.customer_id = " & CustomerID.ToString()
        End If

        If Combo_receipt_status.Text.Trim() <> "" AndAlso
       Combo_receipt_status.Text.Trim() <> "ทั้งหมด" Then
            ' The shown display text is turned back into its stored code. ISNULL makes a NULL
            ' status compare as empty text, and quotes in the code are doubled.
            whereClause &= " AND ISNULL(rh.receipt_status, N'') = N'" & M_pipe_production_process.GetPipeReceiptStatusCode(Combo_receipt_status.Text).Replace("'", "''") & "'"
        End If

        ' Quotes in the search text are doubled once here, so every LIKE pattern below can reuse
        ' the text as-is.
        Dim searchText As String = txt_search.Text.Trim().Replace("'", "''")

        If searchText <> "" Then
            ' A row matches when the text appears anywhere in any of the seven fields: receipt
            ' number, billing number, IV number, customer name, short name, payment reference or
            ' remark.
            whereClause &= "
                AND (
                    rh.receipt_number LIKE N'%" & searchText & "%'
                    OR ISNULL(rh.billing_number, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(ri.iv_number, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(cus.customer_name, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(rh.payment_reference, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(rh.receipt_remark, N'') LIKE N'%" & searchText & "%'
                )"
        End If

        ' base_data holds one row per receipt item, filtered by the WHERE clause. The LEFT JOIN
        ' lets a receipt with no matching customer appear with empty names. report_data adds
        ' summary rows to the details. Group 0 holds details, with each customer's total (row_sort
        ' 1) placed after that customer's details within a month. Group 1 holds the month totals
        ' and group 2 the grand total. Example: items for customers A and B in 2024-05 and for A
        ' in 2024-04 are shown as May A details, A total, B details, B total, then April A
        ' details, A total, then the May and April month totals, then the grand total.
        M_cd.Sql = "
            WITH base_data AS
(
    SELECT
        ri.receipt_item_id,
        rh.receipt_id,
        rh.receipt_date,

        FORMAT(rh.receipt_date, 'dd MMM yy', 'th-TH') AS receipt_date_th,
        CONVERT(CHAR(6), rh.receipt_date, 112) AS doc_month_key,
        FORMAT(rh.receipt_date, 'MMM yy', 'th-TH') AS doc_month_th,

        ISNULL(rh.receipt_number, N'') AS receipt_number,
        ISNULL(rh.billing_number, N'') AS billing_number,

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

        ISNULL(ri.iv_number, N'') AS iv_number,
        ISNULL(ri.iv_amount, 0) AS iv_amount,
        ISNULL(ri.paid_amount, 0) AS paid_amount,

        ISNULL(rh.payment_method, N'') AS payment_method,
        ISNULL(rh.receipt_status, N'') AS receipt_status,
        ISNULL(rh.created_by, N'') AS created_by,
        ISNULL(rh.receipt_remark, N'') AS receipt_remark

    FROM tbl_pipe_receipt_item ri

    INNER JOIN tbl_pipe_receipt_header rh
        ON ri.receipt_id = rh.receipt_id

    LEFT JOIN tbl_pipe_customer cus
        ON rh.customer_id = cus.customer_id

   " & whereClause & "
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
                receipt_id DESC,
                receipt_item_id ASC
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

        receipt_id AS sort_id,
        receipt_item_id AS item_sort_id,

        N'DETAIL' AS row_kind,
        row_no,

        receipt_item_id,
        receipt_date_th,
        receipt_number,
        billing_number,

        customer_display,
        customer_short_name,
        customer_name,

        iv_number,
        iv_amount,
        paid_amount,

        payment_method,
        receipt_status,
        created_by,
        receipt_remark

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

        0 AS receipt_item_id,
        N'' AS receipt_date_th,

        N'รวม ' +
        CASE
            WHEN MAX(customer_short_display) <> N''
                THEN MAX(customer_short_display)
            ELSE N'ไม่ระบุชื่อลูกค้า'
        END AS receipt_number,

        N'' AS billing_number,

        MAX(customer_short_display) AS customer_display,
        MAX(customer_short_name) AS customer_short_name,
        customer_name,

        N'' AS iv_number,

        SUM(iv_amount) AS iv_amount,
        SUM(paid_amount) AS paid_amount,

        N'' AS payment_method,
        N'' AS receipt_status,
        N'' AS created_by,
        N'' AS receipt_remark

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

        0 AS receipt_item_id,
        N'' AS receipt_date_th,

        N'รวมเดือน ' + MAX(doc_month_th) AS receipt_number,

        N'' AS billing_number,
        N'' AS customer_display,
        N'' AS customer_short_name, N'' AS customer_name,

        N'' AS iv_number,

        SUM(iv_amount) AS iv_amount,
        SUM(paid_amount) AS paid_amount,

        N'' AS payment_method,
        N'' AS receipt_status,
        N'' AS created_by,
        N'' AS receipt_remark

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

        0 AS receipt_item_id,
        N'' AS receipt_date_th,

        N'รวมทั้งหมด' AS receipt_number,

        N'' AS billing_number,
        N'' AS customer_display,
        N'' AS customer_short_name, N'' AS customer_name,

        N'' AS iv_number,

        SUM(iv_amount) AS iv_amount,
        SUM(paid_amount) AS paid_amount,

        N'' AS payment_method,
        N'' AS receipt_status,
        N'' AS created_by,
        N'' AS receipt_remark

    FROM base_data
)

SELECT
    row_no,
    row_kind,

    receipt_item_id,
    receipt_date_th,
    receipt_number,
    billing_number,

    customer_display,
    customer_short_name,
    customer_name,

    iv_number,
    iv_amount,
    paid_amount,

    payment_method,
    receipt_status,
    created_by,
    receipt_remark

FROM report_data

ORDER BY
    sort_group,
    doc_month_key DESC,
    customer_sort ASC,
    row_sort ASC,
    sort_id DESC,
    item_sort_id ASC;
        "

        ' The grand-total part aggregates with no GROUP BY, so it returns one row even when
        ' nothing matches. Its NULL sums then show as 0.00.
        Dim db_data As DataTable = M_cd.cmd_excuteTeDataTable()

        ' Existing rows are removed first, so each search fully replaces the grid contents.
        DataGridView1.Rows.Clear()

        For r As Integer = 0 To db_data.Rows.Count - 1
            Dim idx As Integer = DataGridView1.Rows.Add()
            Dim row As DataGridViewRow = DataGridView1.Rows(idx)

            row.Height = 27

            ' row_kind is DETAIL, CUSTOMER, MONTH or TOTAL. It controls the row number cell and
            ' which styling routine runs.
            Dim rowKind As String = db_data.Rows(r)("row_kind").ToString()

            ' Use receipt_item_id as Tag
            row.Tag = CInt(db_data.Rows(r)("receipt_item_id"))

            ' Fill Columns
            row.Cells(0).Value = If(rowKind = "DETAIL", db_data.Rows(r)("row_no").ToString(), "")
            ' The query returns summary rows with receipt_item_id 0, so 0 in a row's Tag marks it
            ' as a summary row. Only DETAIL rows show row_no. row_no is numbered in the same order
            ' as the final sort, so it reads 1 to n down the detail rows.
            row.Cells(1).Value = db_data.Rows(r)("receipt_date_th").ToString()
            row.Cells(2).Value = db_data.Rows(r)("receipt_number").ToString()
            ' Receipt numbers are blue on every row. ApplySummaryRowStyle later changes summary
            ' rows to dark blue, and summary rows carry their label text in this column.
            row.Cells(2).Style.ForeColor = Color.Blue

            row.Cells(3).Value = db_data.Rows(r)("billing_number").ToString()

            row.Cells(4).Value = db_data.Rows(r)("customer_short_name").ToString()
            row.Cells(4).ToolTipText = db_data.Rows(r)("customer_short_name").ToString()

            row.Cells(5).Value = db_data.Rows(r)("customer_name").ToString()
            row.Cells(5).ToolTipText = db_data.Rows(r)("customer_name").ToString()

            row.Cells(6).Value = db_data.Rows(r)("iv_number").ToString()
            ' The amounts are formatted as text with a thousands separator and two decimals. A
            ' NULL sum shows as 0.00.
            row.Cells(7).Value = FormatNumberValue(db_data.Rows(r)("iv_amount"), "#,##0.00")
            row.Cells(8).Value = FormatNumberValue(db_data.Rows(r)("paid_amount"), "#,##0.00")
            row.Cells(9).Value = db_data.Rows(r)("payment_method").ToString()

            ' Stored status codes are converted to display text here. ApplyStatusColor converts
            ' this text back to a code to choose a colour.
            row.Cells(10).Value = M_pipe_production_process.GetPipeReceiptStatusDisplay(db_data.Rows(r)("receipt_status").ToString())

            row.Cells(11).Value = db_data.Rows(r)("created_by").ToString()
            row.Cells(12).Value = db_data.Rows(r)("receipt_remark").ToString()

            If rowKind = "DETAIL" Then
                ApplyStatusColor(row)
            Else
                ApplySummaryRowStyle(row, rowKind)
            End If
        Next
    End Sub

    ' =========================
    ' Row Style
    ' =========================
    Private Sub ApplySummaryRowStyle(ByVal row As DataGridViewRow, ByVal rowKind As String)
        ' The grand total is grey and bold. Customer and month totals share a light blue
        ' background with the regular font.
        row.DefaultCellStyle.BackColor = If(rowKind = "TOTAL",
                                            Color.FromArgb(230, 230, 230),
                                            Color.FromArgb(245, 248, 255))

        If rowKind = "TOTAL" Then
            row.DefaultCellStyle.Font = New Font(DataGridView1.Font, FontStyle.Bold)
        End If

        row.Cells(2).Style.ForeColor = Color.DarkBlue
        row.Cells(7).Style.ForeColor = Color.DarkBlue
        row.Cells(8).Style.ForeColor = Color.DarkBlue
    End Sub

    Private Sub ApplyStatusColor(ByVal row As DataGridViewRow)
        ' RECEIVED is green and CANCELLED is gray. Any other code, including one whose text cannot
        ' be mapped, is shown in red.
        Select Case M_pipe_production_process.GetPipeReceiptStatusCode(row.Cells(10).Value.ToString())
            Case "RECEIVED"
                row.Cells(10).Style.ForeColor = Color.Green
            Case "CANCELLED"
                row.Cells(10).Style.ForeColor = Color.Gray
            Case Else
                row.Cells(10).Style.ForeColor = Color.Red
        End Select
    End Sub

#End Region

#Region "Helper"

    ''' <summary>
    ''' A missing value or DBNull yields zero, and so does text that fails to parse. For example,
    ''' 1234.5 becomes "1,234.50", and NULL becomes "0.00". Parsing uses the current culture.
    ''' </summary>
    Private Function FormatNumberValue(ByVal value As Object, ByVal formatText As String) As String
        Dim numberValue As Decimal

        If value Is Nothing OrElse IsDBNull(value) Then
            Return Decimal.Zero.ToString(formatText)
        End If

        numberValue = 0D
        Decimal.TryParse(value.ToString(), numberValue)

        Return numberValue.ToString(formatText)
    End Function

    Private Sub btn_print_report_Click(sender As Object, e As EventArgs) Handles btn_print_report.Click
        ' The call passes no values, so none of this form's filter settings are handed over in
        ' this call.
        M_pipe_preview_report.Fuc_Print_ReportPipeReceipet_item()
    End Sub

#End Region

End Class
