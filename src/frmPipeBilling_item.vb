' Shows billing items for a date range in a read-only grid, with customer, month and grand-total
' rows added below the details. Load fills the filter controls and builds the grid columns.
' Search_data_to_dataGridView1 then turns the dates, CustomerID, the status combo and the search
' box into one WHERE clause, runs a single SQL batch through M_cd and fills DataGridView1 one row
' at a time. The columns must exist before any search, because cells are addressed by
' GridColumnIndex positions. CustomerID is the shared customer filter: get_data_customer sets it
' and the reset button clears it.
Option Explicit On
Imports DevExpress.XtraEditors.Controls

Public Class frmPipeBilling_item

    ''' <summary>
    ''' Zero means no customer filter; the search adds a customer condition only when the value is
    ''' greater than zero.
    ''' </summary>
    Friend CustomerID As Integer = 0

    ''' <summary>
    ''' These positions must match the order of the AddTextColumn calls in SetupDataGridView,
    ''' because cells are written by index. Letting users reorder columns changes only DisplayIndex,
    ''' so these indexes stay valid after a drag.
    ''' </summary>
    Private Class GridColumnIndex
        Public Const RowNo As Integer = 0
        Public Const BillingDate As Integer = 1
        Public Const BillingNumber As Integer = 2
        Public Const NextRefNumber As Integer = 3
        Public Const CustomerShortName As Integer = 4
        Public Const CustomerName As Integer = 5
        Public Const IVDate As Integer = 6
        Public Const IVNumber As Integer = 7
        Public Const IVAmount As Integer = 8
        Public Const BillingStatus As Integer = 9
        Public Const CreatedBy As Integer = 10
        Public Const Remark As Integer = 11
    End Class

    Private Sub frmPipeBilling_item_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' The default range is the current month, from its first day to its last.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        SetupComboBox(Combo_iv_status, M_pipe_production_process.GetPipeBillingStatusDisplayItems(True))
        ' This text is also the value the search treats as "no status filter", so it must match
        ' the check in Search_data_to_dataGridView1.
        Combo_iv_status.Text = "ทั้งหมด"
        txt_cus_name.Text = "ทั้งหมด"

        SetupDataGridView()

    End Sub

    Private Sub SetupComboBox(combo As ComboBox,
                              items As Object())
        combo.Items.Clear()
        combo.Items.AddRange(items)
        ' With DropDownList the user can only choose listed items, so the combo text is always one
        ' of the status display items.
        combo.DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    Private Sub SetupDataGridView()

        With DataGridView1

            ' Clearing first means a second call rebuilds the columns instead of adding a
            ' duplicate set.
            .Columns.Clear()

            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' Columns left at NotSet take their width from this content-based mode, so their given
            ' widths are only starting values. The IV amount column passes None and keeps its
            ' fixed 140.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = True

            AddTextColumn("ColumnNo", "ลำดับ", 45, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnBillingDate", "วันที่วางบิล", 90, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnBillingNo", "เลขที่ใบวางบิล", 130, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnNextRef", "อ้างอิงใบเสร็จ", 140, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCustomerShortName", "ชื่อย่อ", 120, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnCustomerName", "ลูกค้า", 180, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnIVDate", "วันที่ IV", 90, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnIVNo", "เลขที่ IV", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnIVAmount", "ยอด IV", 140, DataGridViewContentAlignment.MiddleRight, DataGridViewAutoSizeColumnMode.None)
            AddTextColumn("ColumnStatus", "สถานะวางบิล", 120, DataGridViewContentAlignment.MiddleCenter)
            AddTextColumn("ColumnCreatedBy", "ผู้บันทึก", 110, DataGridViewContentAlignment.MiddleLeft)
            AddTextColumn("ColumnRemark", "หมายเหตุ", 220, DataGridViewContentAlignment.MiddleLeft)

            ' The grid only displays query results; nothing typed into it is saved.
            For Each gv_Column As DataGridViewColumn In .Columns
                gv_Column.ReadOnly = True
            Next

            M_pipe_global.EnablePipeGridSorting(DataGridView1)

        End With

    End Sub

    ''' <summary>
    ''' With the default NotSet, the column follows the grid's AutoSizeColumnsMode. Pass None to
    ''' keep the width exactly as given.
    ''' </summary>
    Private Sub AddTextColumn(name As String,
                             headerText As String,
                             width As Integer,
                             alignment As DataGridViewContentAlignment,
                             Optional autoSizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.NotSet)

        Dim col As New DataGridViewTextBoxColumn
        col.Name = name
        col.HeaderText = headerText
        col.AutoSizeMode = autoSizeMode
        col.Width = width
        col.DefaultCellStyle.Alignment = alignment
        DataGridView1.Columns.Add(col)

    End Sub

    ' Set while the Activated search runs, so the reactivation that follows closing an error
    ' message does not query again.
    Private _activatedSearchRunning As Boolean
    ''' <summary>
    ''' Activated fires every time the form gets focus back, for example after the customer dialog
    ''' closes, so the grid refreshes on return. The flag stops a nested Activated from starting a
    ''' second query while one is running.
    ''' </summary>
    Private Sub frmPipeBilling_item_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If _activatedSearchRunning Then Exit Sub
        _activatedSearchRunning = True
        Search_data_to_dataGridView1()
        _activatedSearchRunning = False
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_data_to_dataGridView1()
    End Sub

    Private Sub Combo_iv_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_iv_status.SelectedIndexChanged
        ' Only a change the user makes while the combo has focus triggers a search. Text set in
        ' code during Load or reset does not; reset runs its own search.
        If Combo_iv_status.Focused = True Then
            Search_data_to_dataGridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_search.KeyPress
        ' Chr(13) is Enter. Marking it handled stops the key from reaching the text box, and the
        ' search runs in its place.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_data_to_dataGridView1()
        End If
    End Sub

    Private Sub btn_reset_Click(sender As Object, e As EventArgs) Handles btn_reset.Click
        ' All filters go back to their defaults before the refresh, so the search sees no
        ' customer, no status and no text.
        CustomerID = 0
        txt_cus_name.Text = "ทั้งหมด"
        txt_search.Text = ""
        Combo_iv_status.Text = "ทั้งหมด"
        Search_data_to_dataGridView1()
    End Sub

    Private Sub txt_cus_name_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_cus_name.ButtonClick
        With frmPipeCustomer_search_select
            .FormMode = "frmPipeBilling_item"
            .ShowDialog()
        End With
    End Sub

    Friend Sub get_data_customer(ByVal CUS_ID As String)

        ' Quotes are doubled so the id becomes a single SQL string literal.
        M_cd.Sql = "SELECT * FROM tbl_pipe_customer WHERE customer_id='" & CUS_ID.Replace("'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        ' An unknown id leaves the current customer filter and grid unchanged.
        If dt.Rows.Count = 0 Then Exit Sub
        ' CInt expects customer_id to hold a whole number; the text box then shows the customer's
        ' full name.
        CustomerID = CInt(dt.Rows(0).Item("customer_id"))
        txt_cus_name.Text = dt.Rows(0).Item("customer_name").ToString
        Search_data_to_dataGridView1()

    End Sub

    Friend Sub Search_data_to_dataGridView1()
        ' Cells are written by column index, so the search does nothing until SetupDataGridView
        ' has built the columns.
        If DataGridView1.Columns.Count = 0 Then Exit Sub

        ' BETWEEN includes both ends. Both picker values go through the same GetdateStart helper
        ' before they are embedded as quoted literals.
        Dim whereSql As String =
        "WHERE bill.billing_date BETWEEN '" & M_gn.GetdateStart(DateTimePicker1.Value) &
        "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "'"

        If CustomerID > 0 Then
            whereSql &= " AND bill.customer_id = " & CustomerID.ToString()
        End If


        ' The stored status code is compared, not the display text. ISNULL makes a NULL status
        ' match an empty code.
        If Combo_iv_status.Text.Trim <> "" AndAlso Combo_iv_status.Text.Trim <> "ทั้งหมด" Then
            whereSql &= " AND ISNULL(bill.billing_status, N'') = N'" & M_pipe_production_process.GetPipeBillingStatusCode(Combo_iv_status.Text).Replace("'", "''") & "'"
        End If

        ' Quotes are doubled once here because the same text goes into five LIKE patterns. Any %
        ' or _ typed by the user still works as a wildcard.
        Dim searchText As String = txt_search.Text.Trim.Replace("'", "''")
        If searchText <> "" Then
            whereSql &= "
                AND (
                    bill.billing_number LIKE N'%" & searchText & "%'
                    OR ISNULL(bi.iv_number, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(cus.customer_name, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & searchText & "%'
                    OR ISNULL(bill.billing_remark, N'') LIKE N'%" & searchText & "%'
                )"
        End If

        ' base_data has one row per billing item joined to its header. The customer join is LEFT,
        ' so items with no customer row still appear with empty names. The OUTER APPLY collects
        ' the distinct non-cancelled receipt numbers for the same billing and IV, and
        ' STUFF(...,1,2,...) removes the leading ", ". For example, receipts R1 and R2 give ", R1,
        ' R2", which becomes "R1, R2"; with no receipts the result is NULL and shows as empty.
        ' row_no numbers the details in the same month, customer and billing order used for
        ' display.
        M_cd.Sql = "
            WITH base_data AS
(
    SELECT
        bi.billing_item_id,
        bill.billing_id,
        bill.billing_number,
        bill.billing_date,

        FORMAT(bill.billing_date, 'dd MMM yy', 'th-TH') AS billing_date_th,
        CONVERT(CHAR(6), bill.billing_date, 112) AS doc_month_key,
        FORMAT(bill.billing_date, 'MMM yy', 'th-TH') AS doc_month_th,

        CASE
            WHEN ISNULL(cus.customer_name, N'') <> N'' AND ISNULL(cus.customer_short_name, N'') <> N''
                THEN ISNULL(cus.customer_name, N'') + N' (' + ISNULL(cus.customer_short_name, N'') + N')'
            WHEN ISNULL(cus.customer_name, N'') <> N''
                THEN ISNULL(cus.customer_name, N'')
            ELSE ISNULL(cus.customer_short_name, N'')
        END AS customer_display,
        ISNULL(NULLIF(cus.customer_short_name, N''), ISNULL(cus.customer_name, N'')) AS customer_short_display,

        ISNULL(cus.customer_name, N'') AS customer_name,
        ISNULL(cus.customer_short_name, N'') AS customer_short_name,

        FORMAT(bi.iv_date, 'dd MMM yy', 'th-TH') AS iv_date_th,
        ISNULL(bi.iv_number, N'') AS iv_number,
        ISNULL(bi.iv_amount, 0) AS iv_amount,

        ISNULL(bill.billing_status, N'') AS billing_status,
        ISNULL(bill.created_by, N'') AS created_by,
        ISNULL(bill.billing_remark, N'') AS billing_remark,
        ISNULL(next_ref.next_ref_number, N'') AS next_ref_number

    FROM tbl_pipe_billing_item bi

    INNER JOIN tbl_pipe_billing_header bill
        ON bi.billing_id = bill.billing_id

    LEFT JOIN tbl_pipe_customer cus
        ON bill.customer_id = cus.customer_id

    OUTER APPLY
    (
        SELECT STUFF((
            SELECT DISTINCT
                N', ' + rh.receipt_number

            FROM tbl_pipe_receipt_item ri

            INNER JOIN tbl_pipe_receipt_header rh
                ON ri.receipt_id = rh.receipt_id

            WHERE ri.billing_id = bill.billing_id
              AND ri.iv_id = bi.iv_id
              AND ISNULL(rh.receipt_status, N'') <> N'" & "CANCELLED".Replace("'", "''") & "'
            FOR XML PATH(''), TYPE
        ).value('.', 'NVARCHAR(MAX)'), 1, 2, N'') AS next_ref_number

    ) next_ref

    " & whereSql & "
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
                billing_id DESC,
                billing_item_id ASC
        ) AS row_no

    FROM base_data
),

report_data AS
(
    /* ==============
       DETAIL
       ============== */
    SELECT
        0 AS sort_group,
        doc_month_key,
        customer_name AS customer_sort,
        0 AS row_sort,

        billing_id AS sort_id,
        billing_item_id AS item_sort_id,

        N'DETAIL' AS row_kind,
        row_no,

        billing_item_id,
        billing_number,
        billing_date_th,
        customer_display,
        customer_name,
        customer_short_name,

        iv_date_th,
        iv_number,
        iv_amount,

        billing_status,
        created_by,
        billing_remark,
        next_ref_number

    FROM numbered_data


    UNION ALL


    /* =================
       CUSTOMER TOTAL
       ================= */
    SELECT
        0 AS sort_group,
        doc_month_key,
        customer_name AS customer_sort,
        1 AS row_sort,

        0 AS sort_id,
        0 AS item_sort_id,

        N'CUSTOMER' AS row_kind,
        NULL AS row_no,

        0 AS billing_item_id,

        N'รวม ' +
        CASE
            WHEN MAX(customer_short_display) <> N''
                THEN MAX(customer_short_display)
            ELSE N'ไม่ระบุชื่อลูกค้า'
        END AS billing_number,

        N'' AS billing_date_th,

        MAX(customer_short_display) AS customer_display,
        customer_name,
        MAX(customer_short_name) AS customer_short_name,

        N'' AS iv_date_th,
        N'' AS iv_number,

        SUM(iv_amount) AS iv_amount,

        N'' AS billing_status,
        N'' AS created_by,
        N'' AS billing_remark,
        N'' AS next_ref_number

    FROM base_data

    GROUP BY
        doc_month_key,
        customer_name


    UNION ALL


    /* =======================
       MONTH TOTAL
       ======================= */
    SELECT
        1 AS sort_group,
        doc_month_key,
        N'' AS customer_sort,
        0 AS row_sort,

        0 AS sort_id,
        0 AS item_sort_id,

        N'MONTH' AS row_kind,
        NULL AS row_no,

        0 AS billing_item_id,

        N'รวมเดือน ' + MAX(doc_month_th) AS billing_number,

        N'' AS billing_date_th,
        N'' AS customer_display,
        N'' AS customer_name,
        N'' AS customer_short_name,

        N'' AS iv_date_th,
        N'' AS iv_number,

        SUM(iv_amount) AS iv_amount,

        N'' AS billing_status,
        N'' AS created_by,
        N'' AS billing_remark,
        N'' AS next_ref_number

    FROM base_data

    GROUP BY
        doc_month_key


    UNION ALL


    /* ======================
       GRAND TOTAL
       ====================== */
    SELECT
        2 AS sort_group,
        N'' AS doc_month_key,
        N'' AS customer_sort,
        0 AS row_sort,

        0 AS sort_id,
        0 AS item_sort_id,

        N'TOTAL' AS row_kind,
        NULL AS row_no,

        0 AS billing_item_id,

        N'รวมทั้งหมด' AS billing_number,

        N'' AS billing_date_th,
        N'' AS customer_display,
        N'' AS customer_name,
        N'' AS customer_short_name,

        N'' AS iv_date_th,
        N'' AS iv_number,

        SUM(iv_amount) AS iv_amount,

        N'' AS billing_status,
        N'' AS created_by,
        N'' AS billing_remark,
        N'' AS next_ref_number

    FROM base_data
)

SELECT
    row_no,
    row_kind,

    billing_item_id,
    billing_number,
    billing_date_th,

    customer_display,
    customer_name,
    customer_short_name,

    iv_date_th,
    iv_number,
    iv_amount,

    billing_status,
    created_by,
    billing_remark,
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

        ' report_data adds summary rows after the details. Each month-and-customer group gets a
        ' CUSTOMER row with row_sort 1, so it sorts after that group's details. sort_group leads
        ' the ORDER BY, so every MONTH row (group 1) comes after all detail groups, and TOTAL
        ' (group 2) comes last. For months 202405 and 202404 the order is: May details and
        ' customer totals, April details and customer totals, the May total, the April total, then
        ' the grand total.
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        ' Old rows are removed so each search replaces the grid contents instead of adding to
        ' them.
        DataGridView1.Rows.Clear()

        ' With no matching items, the grand-total SELECT still returns one row, because it has no
        ' GROUP BY. Its SUM is NULL and shows as 0.00, so an empty search still shows a TOTAL row.
        For i As Integer = 0 To dt.Rows.Count - 1

            Dim dr As Integer = DataGridView1.Rows.Add
            With DataGridView1.Rows(dr)

                .Height = 27

                Dim rowKind As String = dt.Rows(i)("row_kind").ToString()

                ' Detail rows carry their billing_item_id. Every summary row carries 0, so a Tag
                ' of 0 marks a row that is not an item.
                .Tag = CInt(dt.Rows(i)("billing_item_id"))

                ' Summary rows have a NULL row_no in SQL, so they show no number.
                .Cells(GridColumnIndex.RowNo).Value =
                If(rowKind = "DETAIL", dt.Rows(i)("row_no").ToString(), "")

                .Cells(GridColumnIndex.BillingDate).Value = dt.Rows(i)("billing_date_th").ToString()
                .Cells(GridColumnIndex.BillingNumber).Value = dt.Rows(i)("billing_number").ToString()
                ' Blue is set on every row first and then overridden: ApplySummaryRowStyle changes
                ' it for summary rows, and ApplyStatusColor recolours the receipt column for paid
                ' and partly paid rows.
                .Cells(GridColumnIndex.BillingNumber).Style.ForeColor = Color.Blue
                .Cells(GridColumnIndex.NextRefNumber).Value = dt.Rows(i)("next_ref_number").ToString()
                .Cells(GridColumnIndex.NextRefNumber).Style.ForeColor = Color.Blue
                .Cells(GridColumnIndex.CustomerShortName).Value = dt.Rows(i)("customer_short_name").ToString()
                .Cells(GridColumnIndex.CustomerShortName).ToolTipText = dt.Rows(i)("customer_short_name").ToString()
                .Cells(GridColumnIndex.CustomerName).Value = dt.Rows(i)("customer_name").ToString()
                .Cells(GridColumnIndex.CustomerName).ToolTipText = dt.Rows(i)("customer_name").ToString()
                .Cells(GridColumnIndex.IVDate).Value = dt.Rows(i)("iv_date_th").ToString()
                .Cells(GridColumnIndex.IVNumber).Value = dt.Rows(i)("iv_number").ToString()
                ' Amounts show with thousands separators and two decimals; for example, 1234.5
                ' becomes "1,234.50".
                .Cells(GridColumnIndex.IVAmount).Value = FormatNumberValue(dt.Rows(i)("iv_amount"), "#,##0.00")
                ' The stored code is turned into display text here. ApplyStatusColor turns it back
                ' with GetPipeBillingStatusCode, so the two helpers must map each status both
                ' ways.
                .Cells(GridColumnIndex.BillingStatus).Value = M_pipe_production_process.GetPipeBillingStatusDisplay(dt.Rows(i)("billing_status").ToString())
                .Cells(GridColumnIndex.CreatedBy).Value = dt.Rows(i)("created_by").ToString()
                .Cells(GridColumnIndex.Remark).Value = dt.Rows(i)("billing_remark").ToString()

                If rowKind = "DETAIL" Then
                    ApplyStatusColor(DataGridView1.Rows(dr))
                Else
                    ApplySummaryRowStyle(DataGridView1.Rows(dr), rowKind)
                End If

            End With

        Next

    End Sub

    ''' <summary>
    ''' TOTAL rows get grey and bold text. CUSTOMER and MONTH rows share the light blue background.
    ''' </summary>
    Private Sub ApplySummaryRowStyle(row As DataGridViewRow, rowKind As String)

        row.DefaultCellStyle.BackColor = If(rowKind = "TOTAL",
        Color.FromArgb(230, 230, 230),
        Color.FromArgb(245, 248, 255))

        If rowKind = "TOTAL" Then
            ' Building on the grid font keeps the Tahoma 10 set in SetupDataGridView and adds
            ' bold.
            row.DefaultCellStyle.Font = New Font(DataGridView1.Font, FontStyle.Bold)
        End If

        row.Cells(GridColumnIndex.BillingNumber).Style.ForeColor = Color.DarkBlue
        row.Cells(GridColumnIndex.IVAmount).Style.ForeColor = Color.DarkBlue

    End Sub

    Private Sub ApplyStatusColor(row As DataGridViewRow)
        ' The status is read back from the cell's display text. Any code not listed here,
        ' including an empty status, falls to red.
        Select Case M_pipe_production_process.GetPipeBillingStatusCode(row.Cells(GridColumnIndex.BillingStatus).Value.ToString())
            Case "PAID"
                row.Cells(GridColumnIndex.BillingStatus).Style.ForeColor = Color.Green
                row.Cells(GridColumnIndex.NextRefNumber).Style.ForeColor = Color.Green
            Case "BILLED"
                row.Cells(GridColumnIndex.BillingStatus).Style.ForeColor = Color.Blue
            Case "PARTIAL_PAID"
                row.Cells(GridColumnIndex.BillingStatus).Style.ForeColor = Color.DarkOrange
                row.Cells(GridColumnIndex.NextRefNumber).Style.ForeColor = Color.DarkOrange
            Case "CANCELLED"
                row.Cells(GridColumnIndex.BillingStatus).Style.ForeColor = Color.Gray
            Case Else
                row.Cells(GridColumnIndex.BillingStatus).Style.ForeColor = Color.Red
        End Select
    End Sub

    ''' <summary>
    ''' Nothing and DBNull format as zero, for example "0.00". Text that cannot be parsed also gives
    ''' zero, because TryParse sets the result to 0 when it fails.
    ''' </summary>
    Private Function FormatNumberValue(value As Object,
                                   formatText As String) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D.ToString(formatText)

        Dim numValue As Decimal = 0D
        Decimal.TryParse(value.ToString(), numValue)
        Return numValue.ToString(formatText)
    End Function

    Private Sub btn_print_report_Click(sender As Object, e As EventArgs) Handles btn_print_report.Click

        ' No filter values or grid rows are passed from this form to the print call.
        M_pipe_preview_report.Fuc_Print_ReportPipeBilling_item()

    End Sub

End Class
