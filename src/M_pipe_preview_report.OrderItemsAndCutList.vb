' Two report builders for the pipe module. Each reads the filters from a list form, turns them
' into a WHERE condition text, and wraps that in a CTE query that yields detail rows, period
' subtotal rows and one grand-total row. It then shows the result modally in the default
' frm_Repot_Print_Preview. The query text goes to a Telerik SqlDataSource on Cn_Report or
' Cn_Report2, and that data source runs it when the report is processed. Both functions use the
' module's shared Sql twice, first for the report query and then for the tbl_shop query, so
' SelectCommand must be copied from Sql before the shop query overwrites it.
Imports DevExpress.XtraEditors
Imports Telerik.Reporting.Processing
Imports System.Text.RegularExpressions

Partial Module M_pipe_preview_report

    ''' <summary>
    ''' Builds the customer order item report from the filters on frmPipeCustomerOrder_Item and
    ''' shows it modally in frm_Repot_Print_Preview.
    ''' </summary>
    Public Function Fuc_Print_ReportPipeCus_order_item() As String

        ' Every member call starting with a dot in this block goes to the default instance of
        ' frm_Repot_Print_Preview, so each call fills and shows the same preview window.
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor

            ' .Date drops the time part of both pickers before they go into the BETWEEN condition.
            Dim formStartDate As Date = frmPipeCustomerOrder_Item.DateTimePicker1.Value.Date
            Dim formEndDate As Date = frmPipeCustomerOrder_Item.DateTimePicker2.Value.Date
            ' The search is trimmed at both ends only; spaces inside it stay and become part of
            ' the LIKE pattern.
            Dim searchText As String = frmPipeCustomerOrder_Item.txt_search.Text.Trim()
            ' CustomerID is held here as text; the check below adds a customer condition only when
            ' it is above 0.
            Dim customerId As String = frmPipeCustomerOrder_Item.CustomerID
            ' Trimming makes a blank combo count as empty, so it adds no status filter below.
            Dim orderStatus As String = frmPipeCustomerOrder_Item.Combo_order_status.Text.Trim()

            ' The condition starts as the date range and every later filter is appended with a
            ' leading AND, so each one only narrows it; BETWEEN keeps both end dates.
            Dim whereOrderDate As String = "ord.customer_order_date BETWEEN '" & GetdateStart(formStartDate) & "' AND '" &
                                           GetdateStart(formEndDate) & "'"

            ' Doubling single quotes keeps the text inside the N'...' literals. A % or _ typed in
            ' the search still acts as a LIKE wildcard.
            Dim safeSearch As String = searchText.Replace("'", "''")

            ' An empty search adds no condition; otherwise the text must appear in any one of the
            ' listed order, customer, product or item columns.
            If safeSearch <> "" Then
                ' The OR alternatives sit in one bracketed group so they form a single condition
                ' under the AND; without the brackets, one text match could bypass the date range.
                whereOrderDate &= "
                    AND (
                        ord.customer_order_number LIKE N'%" & safeSearch & "%'
                        OR ord.customer_reference_no LIKE N'%" & safeSearch & "%'
                        OR ord.order_status LIKE N'%" & safeSearch & "%'
                        OR ord.payment_type LIKE N'%" & safeSearch & "%'
                        OR cus.customer_code LIKE N'%" & safeSearch & "%'
                        OR cus.customer_name LIKE N'%" & safeSearch & "%'
                        OR prd.pipe_code LIKE N'%" & safeSearch & "%'
                        OR prd.pipe_name LIKE N'%" & safeSearch & "%'
                        OR prd.pipe_size LIKE N'%" & safeSearch & "%'
                        OR itm.item_status LIKE N'%" & safeSearch & "%'
                    )"
            End If

            If customerId > 0 Then
                ' The id goes into the SQL as an unquoted number, unlike the text filters, which
                ' are quoted literals.
                whereOrderDate &= " AND ord.customer_id = " & customerId.ToString()
            End If

            ' No status filter is added when the combo is empty or holds ทั้งหมด; otherwise the
            ' order status must equal the combo text exactly.
            If orderStatus <> "" And orderStatus <> "ทั้งหมด" Then
                ' Quotes in the status are doubled like the search, but here the whole text must
                ' equal order_status, so there is no partial match.
                whereOrderDate &= " AND ord.order_status = N'" & orderStatus.Replace("'", "''") & "'"
            End If

            ' UNION ALL matches columns by position, so all three branches must keep the same
            ' column count and order; column names come from the DETAIL branch.
            Sql = String.Format("
                WITH BaseData AS (
                    SELECT
                        ord.customer_order_id,
                        itm.customer_order_item_id,
                        ord.customer_order_date,
                        FORMAT(ord.customer_order_date, 'yyyyMM') AS month_key,
                        FORMAT(ord.customer_order_date, 'MMMM yyyy', 'TH') AS month_name_th,
                        FORMAT(ord.customer_order_date, 'dd MMM yy', 'TH') AS order_date_th,
                        CASE WHEN ord.required_date IS NULL THEN N'' ELSE FORMAT(ord.required_date, 'dd MMM yy', 'TH') END AS required_date_th,
                        ord.customer_order_number,
                        " & BuildPipeCustomerDisplaySql("cus") & " AS customer_name,
                        ISNULL(prd.pipe_code, N'') AS pipe_code,
                        ISNULL(prd.pipe_name, N'') AS pipe_name,
                        ISNULL(prd.pipe_size, N'') AS pipe_size,
                        ISNULL(itm.quantity_ordered, 0) AS quantity_ordered,
                        ISNULL(itm.weight_std_kg, 0) AS weight_std_kg,
                        ISNULL(itm.unit_price, 0) AS unit_price,
                        ISNULL(itm.discount_amount, 0) AS discount_amount,
                        ISNULL(itm.total_amount, 0) AS total_amount,
                        ISNULL(itm.production_required, 0) AS production_required,
                        ISNULL(itm.item_status, N'') AS item_status,
                        ISNULL(ord.order_status, N'') AS order_status,
                        ISNULL(ord.payment_type, N'') AS payment_type,
                        ISNULL(itm.item_remark, N'') AS item_remark
                    FROM tbl_pipe_customer_order_item itm
                    INNER JOIN tbl_pipe_customer_order_header ord ON itm.customer_order_id = ord.customer_order_id
                    LEFT JOIN tbl_pipe_customer cus ON ord.customer_id = cus.customer_id
                    LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
                    WHERE {0}
                )
                SELECT *
                FROM (
                SELECT
                    N'DETAIL' AS row_type,
                    month_key,
                    1 AS row_sort,
                    customer_order_id,
                    customer_order_item_id,
                    order_date_th,
                    required_date_th,
                    customer_order_number,
                    customer_name,
                    pipe_code,
                    pipe_name,
                    pipe_size,
                    quantity_ordered,
                    weight_std_kg,
                    unit_price,
                    discount_amount,
                    total_amount,
                    production_required,
                    item_status,
                    order_status,
                    payment_type,
                    item_remark
                FROM BaseData
                UNION ALL
                SELECT
                    N'MONTH_TOTAL' AS row_type,
                    month_key,
                    2 AS row_sort,
                    NULL AS customer_order_id,
                    NULL AS customer_order_item_id,
                    N'' AS order_date_th,
                    N'' AS required_date_th,
                    N'รวมรายเดือน' AS customer_order_number,
                    month_name_th AS customer_name,
                    N'' AS pipe_code,
                    N'' AS pipe_name,
                    N'' AS pipe_size,
                    SUM(quantity_ordered),
                    SUM(weight_std_kg),
                    0 AS unit_price,
                    SUM(discount_amount),
                    SUM(total_amount),
                    SUM(production_required),
                    N'' AS item_status,
                    N'' AS order_status,
                    N'' AS payment_type,
                    N'' AS item_remark
                FROM BaseData
                GROUP BY month_key, month_name_th
                UNION ALL
                SELECT
                    N'GRAND_TOTAL' AS row_type,
                    N'999999' AS month_key,
                    3 AS row_sort,
                    NULL AS customer_order_id,
                    NULL AS customer_order_item_id,
                    N'' AS order_date_th,
                    N'' AS required_date_th,
                    N'รวมสุทธิ' AS customer_order_number,
                    N'' AS customer_name,
                    N'' AS pipe_code,
                    N'' AS pipe_name,
                    N'' AS pipe_size,
                    SUM(quantity_ordered),
                    SUM(weight_std_kg),
                    0 AS unit_price,
                    SUM(discount_amount),
                    SUM(total_amount),
                    SUM(production_required),
                    N'' AS item_status,
                    N'' AS order_status,
                    N'' AS payment_type,
                    N'' AS item_remark
                FROM BaseData
                ) AS AllRows
                ORDER BY
                    CASE WHEN row_sort = 3 THEN 1 ELSE 0 END,
                    month_key DESC,
                    row_sort,
                    customer_order_id DESC,
                    customer_order_item_id DESC
            ", whereOrderDate)

            ' In the query above, month_key is yyyyMM text, so descending order puts the newest
            ' month first, for example 202405 before 202312. Within a month, row_sort puts item
            ' rows before that month's total, and items run newest order first. The grand total's
            ' month_key of 999999 would sort first under DESC, so the first ORDER BY key moves it
            ' to the end. With no matching items, the grand total still returns one row, because
            ' an aggregate without GROUP BY always yields a row, and its sums are NULL.
            Dim cr As New ReportPipeCus_order_item
            ' BaseData keeps only items whose header exists, through the INNER JOIN. The LEFT
            ' JOINs keep items that have no customer or product row, and these show empty names.
            ' The alias passed to BuildPipeCustomerDisplaySql must stay cus to match the join.
            ' Total rows carry 0 as unit price rather than a sum.
            Dim db As New Telerik.Reporting.SqlDataSource

            ' An empty setting selects Cn_Report and any other value selects Cn_Report2; the query
            ' text is the same for both.
            Dim connectionStringTmp As String =
            My.Settings.Swicht_ConnectionString_Control

            ' SelectCommand takes the report query now, because Sql is the same variable that is
            ' reassigned to the shop query just below.
            If connectionStringTmp = "" Then
                db.ConnectionString = Cn_Report
                db.SelectCommand = Sql
            Else
                db.ConnectionString = Cn_Report2
                db.SelectCommand = Sql
            End If

            '================= รายละเอียดร้านค้า================
            Sql = "select * from tbl_shop"
            ' cmd_excuteTeDataTable takes no argument and gets the shop query through the Sql just
            ' assigned; the report query is already kept by the data source.
            Dim shopTable As DataTable = cmd_excuteTeDataTable()
            ' Only the first tbl_shop row is used; with no rows, the shop header fields and logo
            ' are left unset here.
            If shopTable.Rows.Count > 0 Then
                Dim row As DataRow = shopTable.Rows(0)

                cr.txt_shop_name.Value = row("Shop_Name").ToString()
                cr.txt_shop_detail.Value = row("Shop_Detail").ToString()
                cr.txt_shop_add.Value = row("Shop_Address").ToString()
                cr.txt_shop_add2.Value = row("Shop_Address2").ToString()
                ' ToString turns a DBNull column into an empty string, so a missing email leaves
                ' the phone followed by one space.
                cr.txt_shop_phone_email.Value = row("Shop_Phone").ToString() & " " & row("Shop_Email").ToString

                Try
                    ' A NULL or non-byte Pic makes this cast throw, and a byte array that is not
                    ' an image makes FromStream throw; either way the catch leaves the report
                    ' without a logo.
                    Dim data As Byte() = CType(row("Pic"), Byte())
                    ' Image.FromStream needs its stream to stay open for as long as the image is
                    ' used, so the MemoryStream is not disposed here.
                    cr.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(data))
                Catch ex As Exception
                    cr.PictureBox1.Value = Nothing
                End Try

            End If

            ' The filter caption gets the trimmed but unescaped search and status, so a quote
            ' shows once, as typed; the customer choice is not passed to it.
            cr.txt_filter_detail.Value = BuildPipeReportPipeCusOrderListFilterText(
        formStartDate,
        formEndDate,
        searchText,
        orderStatus
    )
            ' The report itself has no data source; rows reach it only through Table1.
            cr.DataSource = Nothing
            ' Binding Table1 to the SqlDataSource means the query runs when the report is
            ' processed, not at this line.
            cr.Table1.DataSource = db
            ' The report source is set first, and RefreshReport then processes the new report in
            ' the viewer.
            .ReportViewer_PrintPreview.ReportSource = cr
            .ReportViewer_PrintPreview.RefreshReport()
            ' ShowDialog blocks until the preview closes, so the wait cursor is reset only after
            ' that.
            .ShowDialog()

            Cursor.Current = Cursors.Default
        End With

        ' Always returns an empty string.
        Return ""

    End Function

    ''' <summary>
    ''' Builds the pipe-cutting run report from the filters on frmPipeCutList, filtered by
    ''' production_date, and shows it modally in frm_Repot_Print_Preview.
    ''' </summary>
    Public Function Fuc_Print_ReportPipeCutList() As String

        ' As in the order report, the dot members refer to the default preview form.
        With frm_Repot_Print_Preview

            Cursor.Current = Cursors.WaitCursor

            ' .Date drops the time part of both pickers before they reach the BETWEEN condition.
            Dim formStartDate As Date = frmPipeCutList.DateTimePicker1.Value.Date
            Dim formEndDate As Date = frmPipeCutList.DateTimePicker2.Value.Date

            Dim searchText As String = frmPipeCutList.txt_search.Text.Trim()
            ' Trimming makes a blank combo count as empty, so no status filter is added for it.
            Dim productionStatus As String = frmPipeCutList.Combo_production_status.Text.Trim()

            ' Only runs whose process_type is the literal ตัด are included; a NULL process_type
            ' becomes N'' and is left out.
            Dim whereProductionDate As String =
        "hdr.production_date BETWEEN '" &
        GetdateStart(formStartDate) &
        "' AND '" &
        GetdateStart(formEndDate) &
        "'
                 AND ISNULL(hdr.process_type, N'') = N'ตัด'"

            ' Doubling single quotes keeps the search inside the N'...' literals; % and _ typed in
            ' it still act as LIKE wildcards.
            Dim safeSearch As String =
        searchText.Replace("'", "''")

            ' An empty search adds no condition; otherwise the text must appear in any one of the
            ' listed run, machine, mold, operator or remark columns.
            If safeSearch <> "" Then

                ' The aliases hdr, mc and md must match the FROM clause of ProductionData, where
                ' this condition is placed. Input and output columns are not searchable, because
                ' they are aggregated in the OUTER APPLY parts rather than joined as rows.
                whereProductionDate &= "
                    AND (
                        hdr.production_number LIKE N'%" & safeSearch & "%'
                        OR ISNULL(hdr.source_ref, N'') LIKE N'%" & safeSearch & "%'
                        OR ISNULL(mc.machine_name, N'') LIKE N'%" & safeSearch & "%'
                        OR ISNULL(md.mold_name, N'') LIKE N'%" & safeSearch & "%'
                        OR ISNULL(hdr.operator_name, N'') LIKE N'%" & safeSearch & "%'
                        OR ISNULL(hdr.production_remark, N'') LIKE N'%" & safeSearch & "%'

                    )"
            End If

            ' Same status rule as the order report. Because of ISNULL, a run with NULL status is
            ' shown only when no status filter applies.
            If productionStatus <> "" And
           productionStatus <> "ทั้งหมด" Then

                ' The status must equal production_status exactly, with its quotes doubled; there
                ' is no wildcard match.
                whereProductionDate &=
            " AND ISNULL(hdr.production_status, N'') = N'" &
            productionStatus.Replace("'", "''") & "'"

            End If


            ' The yield is good weight over actual input weight times 100, so 480 kg good from 500
            ' kg input gives 96; a run with no input weight gets 0 instead of a division by zero.
            Sql = String.Format("
             WITH ProductionData AS
(
    SELECT
        hdr.production_id,
        hdr.production_number,
        hdr.source_ref,
        hdr.operator_name,
        hdr.production_date,
        hdr.production_status,
        hdr.created_by,
        hdr.start_time,
        hdr.end_time,
        hdr.production_remark,

        ISNULL(mc.machine_name, N'') AS machine_name,
        ISNULL(md.mold_name, N'') AS mold_name,

        ISNULL(inp.total_input_qty, 0) AS total_input_qty,
        ISNULL(inp.total_input_weight_std, 0) AS total_input_weight_std,
        ISNULL(inp.total_input_weight_actual, 0) AS total_input_weight_actual,

        ISNULL(outp.good_qty, 0) AS good_qty,
        ISNULL(outp.good_weight_actual, 0) AS good_weight_actual,

        ISNULL(outp.joints_qty, 0) AS joints_qty,
        ISNULL(outp.broken_qty, 0) AS broken_qty,
        ISNULL(outp.defective_qty, 0) AS defective_qty,

        ISNULL(outp.total_output_weight_actual, 0)
            AS total_output_weight_actual,

        ISNULL(inp.total_input_weight_actual, 0)
            - ISNULL(outp.total_output_weight_actual, 0)
            AS weight_difference,

        CASE
            WHEN ISNULL(inp.total_input_weight_actual, 0) > 0
            THEN
                ISNULL(outp.good_weight_actual, 0)
                / inp.total_input_weight_actual * 100
            ELSE 0
        END AS good_yield_percent

    FROM dbo.tbl_pipe_production_header AS hdr

    LEFT JOIN dbo.tbl_pipe_machine AS mc
        ON hdr.machine_id = mc.machine_id

    LEFT JOIN dbo.tbl_pipe_mold AS md
        ON hdr.mold_id = md.mold_id

    OUTER APPLY
    (
        SELECT
            SUM(ISNULL(i.quantity, 0))
                AS total_input_qty,

            SUM(ISNULL(i.weight_std_kg, 0))
                AS total_input_weight_std,

            SUM(ISNULL(i.weight_actual_kg, 0))
                AS total_input_weight_actual

        FROM dbo.tbl_pipe_production_input AS i

        WHERE i.production_id = hdr.production_id
    ) AS inp

    OUTER APPLY
    (
        SELECT
            SUM(
                CASE
                    WHEN o.output_type = N'สินค้าดี'
                    THEN ISNULL(o.quantity, 0)
                    ELSE 0
                END
            ) AS good_qty,

            SUM(
                CASE
                    WHEN o.output_type = N'สินค้าดี'
                    THEN ISNULL(o.weight_actual_kg, 0)
                    ELSE 0
                END
            ) AS good_weight_actual,

            SUM(
                CASE
                    WHEN o.output_type = N'ท่อข้อต่อ'
                    THEN ISNULL(o.quantity, 0)
                    ELSE 0
                END
            ) AS joints_qty,

            SUM(
                CASE
                    WHEN o.output_type = N'ท่อแตก'
                    THEN ISNULL(o.quantity, 0)
                    ELSE 0
                END
            ) AS broken_qty,

            SUM(
                CASE
                    WHEN o.output_type = N'ท่อตำหนิ'
                    THEN ISNULL(o.quantity, 0)
                    ELSE 0
                END
            ) AS defective_qty,

            SUM(ISNULL(o.weight_actual_kg, 0))
                AS total_output_weight_actual

        FROM dbo.tbl_pipe_production_output AS o

        WHERE o.production_id = hdr.production_id
    ) AS outp

    WHERE {0}
),

ReportData AS
(
    /* =========================================================
       1. รายละเอียดใบตัดแต่ละใบ
       ========================================================= */
    SELECT
        1 AS row_type,

        YEAR(p.production_date) AS sort_year,
        MONTH(p.production_date) AS sort_month,
        p.production_date AS sort_date,
        p.production_id AS sort_id,

        N'DETAIL' AS row_type_code,
        N'รายละเอียด' AS row_type_name,

        p.production_number,
        p.source_ref,
        p.operator_name,

        FORMAT(
            p.production_date,
            'dd MMM yy',
            'th-TH'
        ) AS production_date_th,

        p.production_status,
        p.created_by,
        p.start_time,
        p.end_time,
        p.production_remark,
        p.machine_name,
        p.mold_name,

        p.total_input_qty,
        p.total_input_weight_std,
        p.total_input_weight_actual,

        p.good_qty,
        p.good_weight_actual,

        p.joints_qty,
        p.broken_qty,
        p.defective_qty,

        p.total_output_weight_actual,
        p.weight_difference,
        p.good_yield_percent

    FROM ProductionData AS p

    UNION ALL

    /* =========================================================
       2. แถวรวมประจำเดือน
       ========================================================= */
    SELECT
        2 AS row_type,

        YEAR(p.production_date) AS sort_year,
        MONTH(p.production_date) AS sort_month,
        DATEFROMPARTS(
            YEAR(p.production_date),
            MONTH(p.production_date),
            1
        ) AS sort_date,

        2147483646 AS sort_id,

        N'MONTH_TOTAL' AS row_type_code,
        N'รวมประจำ' AS row_type_name,

        CONCAT(
            N'รวมประจำ ',
            FORMAT(
                MIN(p.production_date),
                'MMM yy',
                'th-TH'
            )
        ) AS production_number,

        NULL AS source_ref,
        NULL AS operator_name,

        FORMAT(
            MIN(p.production_date),
            'MMM yy',
            'th-TH'
        ) AS production_date_th,

        NULL AS production_status,
        NULL AS created_by,
        NULL AS start_time,
        NULL AS end_time,
        NULL AS production_remark,
        NULL AS machine_name,
        NULL AS mold_name,

        SUM(p.total_input_qty)
            AS total_input_qty,

        SUM(p.total_input_weight_std)
            AS total_input_weight_std,

        SUM(p.total_input_weight_actual)
            AS total_input_weight_actual,

        SUM(p.good_qty)
            AS good_qty,

        SUM(p.good_weight_actual)
            AS good_weight_actual,

        SUM(p.joints_qty)
            AS joints_qty,

        SUM(p.broken_qty)
            AS broken_qty,

        SUM(p.defective_qty)
            AS defective_qty,

        SUM(p.total_output_weight_actual)
            AS total_output_weight_actual,

        SUM(p.total_input_weight_actual)
            - SUM(p.total_output_weight_actual)
            AS weight_difference,

        CASE
            WHEN SUM(p.total_input_weight_actual) > 0
            THEN
                SUM(p.good_weight_actual)
                / SUM(p.total_input_weight_actual) * 100
            ELSE 0
        END AS good_yield_percent

    FROM ProductionData AS p

    GROUP BY
        YEAR(p.production_date),
        MONTH(p.production_date)

    UNION ALL

    /* =========================================================
       3. แถวสุดท้าย ยอดรวมสุทธิ
       ========================================================= */
    SELECT
        3 AS row_type,

        9999 AS sort_year,
        12 AS sort_month,
        CAST('9999-12-31' AS DATE) AS sort_date,
        2147483647 AS sort_id,

        N'GRAND_TOTAL' AS row_type_code,
        N'ยอดรวมสุทธิ' AS row_type_name,

        N'ยอดรวมสุทธิ' AS production_number,

        NULL AS source_ref,
        NULL AS operator_name,
        NULL AS production_date_th,
        NULL AS production_status,
        NULL AS created_by,
        NULL AS start_time,
        NULL AS end_time,
        NULL AS production_remark,
        NULL AS machine_name,
        NULL AS mold_name,

        SUM(p.total_input_qty)
            AS total_input_qty,

        SUM(p.total_input_weight_std)
            AS total_input_weight_std,

        SUM(p.total_input_weight_actual)
            AS total_input_weight_actual,

        SUM(p.good_qty)
            AS good_qty,

        SUM(p.good_weight_actual)
            AS good_weight_actual,

        SUM(p.joints_qty)
            AS joints_qty,

        SUM(p.broken_qty)
            AS broken_qty,

        SUM(p.defective_qty)
            AS defective_qty,

        SUM(p.total_output_weight_actual)
            AS total_output_weight_actual,

        SUM(p.total_input_weight_actual)
            - SUM(p.total_output_weight_actual)
            AS weight_difference,

        CASE
            WHEN SUM(p.total_input_weight_actual) > 0
            THEN
                SUM(p.good_weight_actual)
                / SUM(p.total_input_weight_actual) * 100
            ELSE 0
        END AS good_yield_percent

    FROM ProductionData AS p
)

SELECT
    row_type,
    row_type_code,
    row_type_name,

    production_number,
    source_ref,
    operator_name,
    production_date_th,
    production_status,
    created_by,
    start_time,
    end_time,
    production_remark,
    machine_name,
    mold_name,

    total_input_qty,
    total_input_weight_std,
    total_input_weight_actual,

    good_qty,
    good_weight_actual,

    joints_qty,
    broken_qty,
    defective_qty,

    total_output_weight_actual,
    weight_difference,
    good_yield_percent

FROM ReportData
                ORDER BY
    CASE WHEN row_type = 3 THEN 1 ELSE 0 END,
    sort_year DESC,
    sort_month DESC,
    row_type,
    sort_date DESC,
    sort_id DESC;
            ", whereProductionDate)

            ' In the query above, each OUTER APPLY sums inputs or outputs per run on its own. A
            ' run is therefore one row, and its input weight is not repeated once per output as a
            ' join would do. A run with no inputs or outputs gets NULL sums, which ISNULL turns
            ' into 0. weight_difference is the input actual weight minus all output weight, good
            ' or not: 500 kg in and 490 kg out gives 10.
            Dim cr As New ReportPipeCutList
            ' Month and grand totals recompute the yield from summed weights instead of averaging
            ' percentages. Runs of 480 of 500 kg and 90 of 100 kg give 570 / 600 × 100 = 95, not
            ' the mean of 96 and 90, which is 93. With no matching runs, the grand total still
            ' returns one row; its sums are NULL, and NULL > 0 is not true, so its yield is 0.
            Dim db As New Telerik.Reporting.SqlDataSource

            ' Rows sort by year and then month, newest first. row_type puts a month's runs before
            ' its total, and runs go by newest date, then highest id. The grand total's year 9999
            ' would lead under DESC, so the first ORDER BY key moves it to the end.
            Dim connectionStringTmp As String =
        My.Settings.Swicht_ConnectionString_Control

            ' SelectCommand must be copied from Sql here, before Sql is reused for the shop query.
            If connectionStringTmp = "" Then
                db.ConnectionString = Cn_Report
                db.SelectCommand = Sql
            Else
                db.ConnectionString = Cn_Report2
                db.SelectCommand = Sql
            End If

            '================= รายละเอียดร้านค้า================
            Sql = "select * from tbl_shop"
            ' Sql now holds the shop query, which cmd_excuteTeDataTable reads; the data source
            ' already keeps the cutting query.
            Dim shopTable As DataTable = cmd_excuteTeDataTable()

            ' As above, only the first tbl_shop row fills the header.
            If shopTable.Rows.Count > 0 Then

                Dim row As DataRow = shopTable.Rows(0)

                cr.txt_shop_name.Value = row("Shop_Name").ToString()
                cr.txt_shop_detail.Value = row("Shop_Detail").ToString()
                cr.txt_shop_add.Value = row("Shop_Address").ToString()
                cr.txt_shop_add2.Value = row("Shop_Address2").ToString()
                ' A DBNull phone or email becomes an empty string here, as in the order report.
                cr.txt_shop_phone_email.Value = row("Shop_Phone").ToString() & " " & row("Shop_Email").ToString

                Try

                    ' Same logo handling as the order report: any failure leaves PictureBox1
                    ' empty, and the stream stays open for the image's lifetime.
                    Dim data As Byte() = CType(row("Pic"), Byte())
                    cr.PictureBox1.Value =
                Image.FromStream(
                    New IO.MemoryStream(data)
                )

                Catch ex As Exception
                    cr.PictureBox1.Value = Nothing
                End Try

            End If

            ' The caption is built by the order-list helper from the raw dates, the trimmed
            ' unescaped search and the production status.
            cr.txt_filter_detail.Value = BuildPipeReportPipeCusOrderListFilterText(
        formStartDate,
        formEndDate,
        searchText,
        productionStatus
    )
            cr.DataSource = Nothing
            ' Only Table1 is bound, so the query runs when the viewer processes the report.
            cr.Table1.DataSource = db

            .ReportViewer_PrintPreview.ReportSource = cr
            .ReportViewer_PrintPreview.RefreshReport()
            ' ShowDialog blocks until the preview is closed, so the cursor below is reset only
            ' after that.
            .ShowDialog()

            Cursor.Current = Cursors.Default

        End With

        ' The function ends with an empty string as its result.
        Return ""

    End Function

End Module
