' Builds and shows a print preview of production runs whose process_type equals one fixed value,
' limited to a date range and optionally to a search text and a status, all taken from the
' frmPipeRollList form. A WHERE fragment is assembled first, then embedded in a T-SQL query that
' returns one detail row per run, one total row per month and one grand total row. The query goes
' to a Telerik SqlDataSource bound to the report's Table1, with @search and @status added only
' under the same conditions that put them into the fragment. Header fields come from the first
' tbl_shop row, fetched through the shared Sql variable after the report query has been copied out
' of it. The preview form is then shown modally.
Partial Module M_pipe_preview_report
    ''' <summary>
    ''' Always returns an empty string. The real result is the modal preview, and the call does not
    ''' return until that dialog is closed.
    ''' </summary>
    Public Function Fuc_Print_ReportPipeRollList() As String

        With frm_Repot_Print_Preview

            ' The wait cursor stays on while the query is built and the dialog is open, and is put
            ' back only after ShowDialog returns.
            Cursor.Current = Cursors.WaitCursor

            ' .Date drops the time of day from both pickers, so each bound is a midnight value
            ' before it is passed to GetdateStart. BETWEEN includes both ends.
            Dim daystart As Date = frmPipeRollList.DateTimePicker1.Value.Date
            Dim daystop As Date = frmPipeRollList.DateTimePicker2.Value.Date

            ' Trimming makes a blank or whitespace-only entry count as empty, so neither the
            ' filter clause nor its parameter is added.
            Dim searchText As String = frmPipeRollList.txt_search.Text.Trim()
            Dim statusText As String = frmPipeRollList.Combo_production_status.Text.Trim()

            ' The dates are written into the SQL text as literals from GetdateStart, while the
            ' search and status values go in as parameters. Wrapping process_type in ISNULL gives
            ' NULL an empty string, which never equals the literal, so runs with no process type
            ' are left out.
            Dim WHEREs2 As String =
                "hdr.production_date BETWEEN '" & GetdateStart(daystart) & "' AND '" & GetdateStart(daystop) & "'" & vbCrLf &
                "                 AND ISNULL(hdr.process_type, N'') = N'รีดลดขนาด'"

            ' A run matches if the search text is a substring of any of six columns. ISNULL turns
            ' a NULL column into an empty string, so that branch is simply false instead of
            ' unknown. For example, searching "12" matches a production_number of "P-0123" even
            ' when the machine and mold are missing. This condition must stay identical to the one
            ' that adds @search below; otherwise the query names a parameter that was never
            ' supplied.
            If searchText <> "" Then
                WHEREs2 &=
                    vbCrLf &
                    "                    AND (" & vbCrLf &
                    "                        hdr.production_number LIKE N'%' + @search + N'%'" & vbCrLf &
                    "                        OR ISNULL(hdr.source_ref, N'') LIKE N'%' + @search + N'%'" & vbCrLf &
                    "                        OR ISNULL(mc.machine_name, N'') LIKE N'%' + @search + N'%'" & vbCrLf &
                    "                        OR ISNULL(md.mold_name, N'') LIKE N'%' + @search + N'%'" & vbCrLf &
                    "                        OR ISNULL(hdr.operator_name, N'') LIKE N'%' + @search + N'%'" & vbCrLf &
                    "                        OR ISNULL(hdr.production_remark, N'') LIKE N'%' + @search + N'%'" & vbCrLf &
                    vbCrLf &
                    "                    )"
            End If

            ' An empty status or the literal checked here means no status filter. Any other text
            ' must equal production_status exactly, after NULL is turned into an empty string. The
            ' condition is repeated where @status is added and must stay identical to it.
            If statusText <> "" AndAlso statusText <> "ทั้งหมด" Then
                WHEREs2 &=
                    " AND ISNULL(hdr.production_status, N'') = @status"
            End If

            ' Each run's totals are summed from its input and output rows with OUTER APPLY, so a
            ' run with no input or output rows still appears, with zeros. Yield is good output
            ' weight over input weight times 100, and is 0 when input weight is 0; for example, 80
            ' kg good from 100 kg in gives 80. The month and grand rows recompute yield from their
            ' sums rather than averaging run yields: 10 of 20 kg plus 90 of 100 kg gives 100/120 =
            ' 83.3, not 70. The ORDER BY keeps the grand total last and puts each month's total
            ' after that month's detail rows. The sort_id values only order rows
            ' within one type. The grand total has no GROUP BY, so an empty range still returns
            ' that one row, with NULL sums and a yield of 0.
            Sql = $"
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

    WHERE {WHEREs2}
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
            "

            ' A new report instance and data source are created on every call, so no filters or
            ' shop data carry over from an earlier preview.
            Dim objRpt As New ReportPipeRollList
            Dim SourceDataSource As New Telerik.Reporting.SqlDataSource

            ' An empty Swicht_ConnectionString_Control setting selects Cn_Report; any other value
            ' selects Cn_Report2. Both branches set the same SelectCommand.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                SourceDataSource.ConnectionString = Cn_Report
                SourceDataSource.SelectCommand = Sql
            Else
                SourceDataSource.ConnectionString = Cn_Report2
                SourceDataSource.SelectCommand = Sql
            End If

            ' The parameter is declared as a string and holds only the raw search text, because
            ' the query itself adds the % wildcards around it. For example, "abc" becomes the
            ' pattern %abc%.
            If searchText <> "" Then
                SourceDataSource.Parameters.Add("@search", System.Data.DbType.String, searchText)
            End If

            ' This repeats the status check above, so @status exists exactly when the query refers
            ' to it.
            If statusText <> "" AndAlso statusText <> "ทั้งหมด" Then
                SourceDataSource.Parameters.Add("@status", System.Data.DbType.String, statusText)
            End If

            ' The report query is already held in SelectCommand, so overwriting the shared Sql
            ' here does not change what Table1 runs. Sql is set immediately before
            ' cmd_excuteTeDataTable, which is called with no arguments.
            Sql = "select * from tbl_shop"
            Dim db As DataTable = cmd_excuteTeDataTable()

            ' Only the first tbl_shop row is used. If the table is empty, the header text boxes
            ' and picture keep whatever values the report design gives them.
            If db.Rows.Count > 0 Then
                objRpt.txt_shop_name.Value = db.Rows(0)("Shop_Name").ToString
                objRpt.txt_shop_detail.Value = db.Rows(0)("Shop_Detail").ToString
                objRpt.txt_shop_add.Value = db.Rows(0)("Shop_Address").ToString
                objRpt.txt_shop_add2.Value = db.Rows(0)("Shop_Address2").ToString
                ' The phone number and email go into a single text box, separated by one space.
                objRpt.txt_shop_phone_email.Value = db.Rows(0)("Shop_Phone").ToString & " " & db.Rows(0)("Shop_Email").ToString

                ' A DBNull Pic fails the DirectCast, and bytes that are not an image make
                ' Image.FromStream throw. In either case the logo is cleared and the report still
                ' opens.
                Try
                    Dim Pic As Byte() = DirectCast(db.Rows(0)("Pic"), Byte())
                    objRpt.PictureBox1.Value = Image.FromStream(New System.IO.MemoryStream(Pic))
                Catch ex As Exception
                    objRpt.PictureBox1.Value = Nothing
                End Try
            End If

            ' The filter summary is built from the same trimmed values that shaped the query, so
            ' the printed description matches the rows shown.
            objRpt.txt_filter_detail.Value = BuildPipeReportPipeCusOrderListFilterText(
            daystart,
            daystop,
            searchText,
            statusText
        )

            ' The report as a whole is given no data; only Table1 is bound to the SQL source, so
            ' the detail, month and grand total rows appear only in that table.
            objRpt.DataSource = Nothing

            objRpt.Table1.DataSource = SourceDataSource

            ' The report source is assigned and refreshed before ShowDialog, so the preview is
            ' already rendering when the form appears.
            .ReportViewer_PrintPreview.ReportSource = objRpt
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()

            Cursor.Current = Cursors.Default

        End With

        ' Callers get no status back; an empty string is returned whatever the report showed.
        Return ""

    End Function
End Module
