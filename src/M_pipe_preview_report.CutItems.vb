' Builds and shows a print preview of the pipe-cut production report for the date range, search
' text and status chosen on frmPipeCut_item. The filter is assembled into the module's shared Sql
' string. That string is then wrapped as the WHERE clause of one large query, which returns detail
' rows, per-day totals and a grand total, and the query becomes the Telerik table's data source.
' Sql is then reused for the shop header lookup, so the report query must be handed to the data
' source before Sql is overwritten. Shop details, the logo and a filter summary fill the report
' header before the modal preview opens.
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms

Partial Module M_pipe_preview_report

    Public Function Fuc_Print_ReportPipeCut_item() As String
        ' Uses the form's default instance, so the same viewer form is reused on each call.
        Dim f As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        Dim source As New SqlDataSource
        Dim report As New ReportPipeCut_item
        Dim ds As DataTable

        Cursor.Current = Cursors.WaitCursor

        ' Only the date parts are kept; both bounds are formatted through GetdateStart and
        ' embedded as quoted literals in a BETWEEN.
        Dim dateStart As Date = frmPipeCut_item.DateTimePicker1.Value.Date
        Dim dateEnd As Date = frmPipeCut_item.DateTimePicker2.Value.Date
        Dim productionNo As String = frmPipeCut_item.txt_search.Text.Trim()
        Dim productionStatus As String = frmPipeCut_item.Combo_production_status.Text.Trim()

        ' This is only the WHERE body; it is spliced into the RawData CTE below. It also limits
        ' rows to headers whose process_type equals the fixed literal.
        Sql = "hdr.production_date BETWEEN '" & GetdateStart(dateStart) & "' AND '" & GetdateStart(dateEnd) & "'" & vbCrLf &
              "                 AND ISNULL(hdr.process_type, N'') = N'ตัด'"

        ' Doubling single quotes keeps the text inside the N'...' literals. After Trim, an empty
        ' search adds no text condition.
        Dim filterText As String = productionNo.Replace("'", "''")
        If filterText <> "" Then
            ' The text matches a row if it appears anywhere in any of these header, machine, mold,
            ' input product, output product or output type columns.
            Sql &= vbCrLf &
                   "                    AND (" & vbCrLf &
                   "                        hdr.production_number LIKE N'%" & filterText & "%'" & vbCrLf &
                   "                        OR ISNULL(hdr.source_ref, N'') LIKE N'%" & filterText & "%'" & vbCrLf &
                   "                        OR ISNULL(hdr.operator_name, N'') LIKE N'%" & filterText & "%'" & vbCrLf &
                   "                        OR ISNULL(hdr.production_remark, N'') LIKE N'%" & filterText & "%'" & vbCrLf &
                   "                        OR ISNULL(mch.machine_name, N'') LIKE N'%" & filterText & "%'" & vbCrLf &
                   "                        OR ISNULL(mld.mold_name, N'') LIKE N'%" & filterText & "%'" & vbCrLf &
                   "                        OR ISNULL(inpprd.pipe_code, N'') LIKE N'%" & filterText & "%'" & vbCrLf &
                   "                        OR ISNULL(inpprd.pipe_name, N'') LIKE N'%" & filterText & "%'" & vbCrLf &
                   "                        OR ISNULL(outprd.pipe_code, N'') LIKE N'%" & filterText & "%'" & vbCrLf &
                   "                        OR ISNULL(outprd.pipe_name, N'') LIKE N'%" & filterText & "%'" & vbCrLf &
                   "                        OR ISNULL(outp.output_type, N'') LIKE N'%" & filterText & "%'" & vbCrLf &
                   "                    )"
        End If

        ' The status condition is skipped when the combo is empty or IsAllFilterText accepts its
        ' text.
        If productionStatus <> "" AndAlso Not IsAllFilterText(productionStatus) Then
            Sql &= " AND ISNULL(hdr.production_status, N'') = N'" & productionStatus.Replace("'", "''") & "'"
        End If

        Sql = $"
WITH RawData AS (
    SELECT
        hdr.production_id,
        hdr.production_number,
        ISNULL(hdr.source_ref, N'') AS source_ref,
        FORMAT(hdr.production_date, 'dd MMM yy', 'TH') AS production_date_th,
        ISNULL(hdr.production_status, N'') AS production_status,
        ISNULL(hdr.operator_name, N'') AS operator_name,
        ISNULL(mch.machine_name, N'') AS machine_name,
        ISNULL(mld.mold_name, N'') AS mold_name,

        inp.input_id,
        ISNULL(inpprd.pipe_code, N'') AS input_pipe_code,
        ISNULL(inpprd.pipe_name, N'') AS input_pipe_name,
        ISNULL(inp.quantity, 0) AS input_qty_raw,
        ISNULL(inp.weight_actual_kg, 0) AS input_weight_actual_raw,

        outp.output_id,
        ISNULL(outp.output_type, N'{"ยังไม่มีปลายทาง".Replace("'", "''")}') AS output_type,
        ISNULL(outprd.pipe_code, N'') AS output_pipe_code,
        ISNULL(outprd.pipe_name, N'') AS output_pipe_name,
        ISNULL(outp.quantity, 0) AS output_qty,
        ISNULL(outp.weight_actual_kg, 0) AS output_weight_actual,

        CASE WHEN ISNULL(outp.output_type, N'') = N'{"สินค้าดี".Replace("'", "''")}' THEN ISNULL(outp.quantity, 0) ELSE 0 END AS good_qty,
        CASE WHEN ISNULL(outp.output_type, N'') = N'{"ท่อข้อต่อ".Replace("'", "''")}' THEN ISNULL(outp.quantity, 0) ELSE 0 END AS joint_qty,
        CASE WHEN ISNULL(outp.output_type, N'') = N'{"ท่อแตก".Replace("'", "''")}' THEN ISNULL(outp.quantity, 0) ELSE 0 END AS broken_qty,
        CASE WHEN ISNULL(outp.output_type, N'') = N'{"ท่อตำหนิ".Replace("'", "''")}' THEN ISNULL(outp.quantity, 0) ELSE 0 END AS defective_qty,

        COALESCE(NULLIF(outp.output_remark, N''), NULLIF(inp.input_remark, N''), NULLIF(hdr.production_remark, N''), N'') AS detail_remark,

        hdr.production_date AS sort_date,
        hdr.production_id AS sort_production_id,
        inp.input_id AS sort_input_id,
        ISNULL(outp.output_id, 0) AS sort_output_id,
        ROW_NUMBER() OVER (PARTITION BY inp.input_id ORDER BY ISNULL(outp.output_id, 0)) AS input_row_no
    FROM tbl_pipe_production_header hdr
    INNER JOIN tbl_pipe_production_input inp ON hdr.production_id = inp.production_id
    LEFT JOIN tbl_pipe_production_output outp ON inp.input_id = outp.source_input_id
    LEFT JOIN tbl_pipe_product inpprd ON inp.pipe_id = inpprd.pipe_id
    LEFT JOIN tbl_pipe_product outprd ON outp.pipe_id = outprd.pipe_id
    LEFT JOIN tbl_pipe_machine mch ON hdr.machine_id = mch.machine_id
    LEFT JOIN tbl_pipe_mold mld ON hdr.mold_id = mld.mold_id
    WHERE {Sql}
),
DetailData AS (
    SELECT
        1 AS row_type,
        N'DETAIL' AS row_type_code,
        N'รายละเอียด' AS row_type_name,

        production_id,
        CASE WHEN input_row_no = 1 THEN production_number ELSE NULL END AS production_number,
        CASE WHEN input_row_no = 1 THEN source_ref ELSE NULL END AS source_ref,
        CASE WHEN input_row_no = 1 THEN production_date_th ELSE NULL END AS production_date_th,
        CASE WHEN input_row_no = 1 THEN production_status ELSE NULL END AS production_status,
        operator_name,
        machine_name,
        mold_name,

        input_id,
        CASE WHEN input_row_no = 1 THEN input_pipe_code ELSE NULL END AS input_pipe_code,
        CASE WHEN input_row_no = 1 THEN input_pipe_name ELSE NULL END AS input_pipe_name,
        CASE WHEN input_row_no = 1 THEN input_qty_raw ELSE NULL END AS input_qty,
        CASE WHEN input_row_no = 1 THEN input_weight_actual_raw ELSE NULL END AS input_weight_actual,

        output_id,
        output_type,
        output_pipe_code,
        output_pipe_name,
        output_qty,
        output_weight_actual,
        good_qty,
        joint_qty,
        broken_qty,
        defective_qty,
        detail_remark,

        sort_date,
        sort_production_id,
        sort_input_id,
        sort_output_id
    FROM RawData
),
InputSummary AS (
    SELECT
        x.production_id,
        SUM(x.input_qty_raw) AS input_qty,
        SUM(x.input_weight_actual_raw) AS input_weight_actual
    FROM (
        SELECT DISTINCT
            production_id,
            input_id,
            input_qty_raw,
            input_weight_actual_raw
        FROM RawData
    ) x
    GROUP BY x.production_id
),
OutputSummary AS (
    SELECT
        production_id,
        SUM(CASE WHEN output_type = N'{"สินค้าดี".Replace("'", "''")}' THEN output_qty ELSE 0 END) AS output_qty,
        SUM(CASE WHEN output_type = N'{"สินค้าดี".Replace("'", "''")}' THEN output_weight_actual ELSE 0 END) AS output_weight_actual,
        SUM(CASE WHEN output_type = N'{"สินค้าดี".Replace("'", "''")}' THEN output_qty ELSE 0 END) AS good_qty,
        SUM(CASE WHEN output_type = N'{"ท่อข้อต่อ".Replace("'", "''")}' THEN output_qty ELSE 0 END) AS joint_qty,
        SUM(CASE WHEN output_type = N'{"ท่อแตก".Replace("'", "''")}' THEN output_qty ELSE 0 END) AS broken_qty,
        SUM(CASE WHEN output_type = N'{"ท่อตำหนิ".Replace("'", "''")}' THEN output_qty ELSE 0 END) AS defective_qty
    FROM DetailData
    WHERE output_id IS NOT NULL
    GROUP BY production_id
),
DaySummary AS (
    SELECT
        2 AS row_type,
        N'DAY_TOTAL' AS row_type_code,
        N'รวมประจำวัน' AS row_type_name,

        NULL AS production_id,
        N'รวมวันที่ ' + FORMAT(hdr.production_date, 'dd MMM yy', 'TH') AS production_number,
        N'' AS source_ref,
        N'' AS production_date_th,
        N'' AS production_status,
        N'' AS operator_name,
        N'' AS machine_name,
        N'' AS mold_name,

        NULL AS input_id,
        N'' AS input_pipe_code,
        N'รวมประจำวัน' AS input_pipe_name,
        SUM(ISNULL(ins.input_qty, 0)) AS input_qty,
        SUM(ISNULL(ins.input_weight_actual, 0)) AS input_weight_actual,

        NULL AS output_id,
        N'สรุป' AS output_type,
        N'' AS output_pipe_code,
        N'' AS output_pipe_name,
        SUM(ISNULL(outs.output_qty, 0)) AS output_qty,
        SUM(ISNULL(outs.output_weight_actual, 0)) AS output_weight_actual,
        SUM(ISNULL(outs.good_qty, 0)) AS good_qty,
        SUM(ISNULL(outs.joint_qty, 0)) AS joint_qty,
        SUM(ISNULL(outs.broken_qty, 0)) AS broken_qty,
        SUM(ISNULL(outs.defective_qty, 0)) AS defective_qty,
        N'ปลายทางรวมนับเฉพาะสินค้าดี' AS detail_remark,

        hdr.production_date AS sort_date,
        2147483646 AS sort_production_id,
        2147483646 AS sort_input_id,
        2147483646 AS sort_output_id
    FROM tbl_pipe_production_header hdr
    LEFT JOIN InputSummary ins ON hdr.production_id = ins.production_id
    LEFT JOIN OutputSummary outs ON hdr.production_id = outs.production_id
    WHERE hdr.production_id IN (SELECT production_id FROM DetailData)
    GROUP BY hdr.production_date
),
GrandSummary AS (
    SELECT
        3 AS row_type,
        N'GRAND_TOTAL' AS row_type_code,
        N'ยอดรวมสุทธิ' AS row_type_name,

        NULL AS production_id,
        N'ยอดรวมสุทธิ' AS production_number,
        N'' AS source_ref,
        N'' AS production_date_th,
        N'' AS production_status,
        N'' AS operator_name,
        N'' AS machine_name,
        N'' AS mold_name,

        NULL AS input_id,
        N'' AS input_pipe_code,
        N'รวมทั้งหมดตามเงื่อนไข' AS input_pipe_name,
        SUM(ISNULL(ins.input_qty, 0)) AS input_qty,
        SUM(ISNULL(ins.input_weight_actual, 0)) AS input_weight_actual,

        NULL AS output_id,
        N'สรุป' AS output_type,
        N'' AS output_pipe_code,
        N'' AS output_pipe_name,
        SUM(ISNULL(outs.output_qty, 0)) AS output_qty,
        SUM(ISNULL(outs.output_weight_actual, 0)) AS output_weight_actual,
        SUM(ISNULL(outs.good_qty, 0)) AS good_qty,
        SUM(ISNULL(outs.joint_qty, 0)) AS joint_qty,
        SUM(ISNULL(outs.broken_qty, 0)) AS broken_qty,
        SUM(ISNULL(outs.defective_qty, 0)) AS defective_qty,
        N'ยอดรวมสุทธิทุกใบตัดตามเงื่อนไขรายงาน' AS detail_remark,

        CAST('9999-12-31' AS DATE) AS sort_date,
        2147483647 AS sort_production_id,
        2147483647 AS sort_input_id,
        2147483647 AS sort_output_id
    FROM (SELECT DISTINCT production_id FROM DetailData) dtl
    LEFT JOIN InputSummary ins ON dtl.production_id = ins.production_id
    LEFT JOIN OutputSummary outs ON dtl.production_id = outs.production_id
),
FinalData AS (
    SELECT * FROM DetailData
    UNION ALL
    SELECT * FROM DaySummary
    UNION ALL
    SELECT * FROM GrandSummary
)
SELECT
    row_type,
    row_type_code,
    row_type_name,
    production_id,
    production_date_th,
    production_number,
    source_ref,
    production_status,
    operator_name,
    machine_name,
    mold_name,
    input_pipe_code,
    input_pipe_name,
    input_qty,
    input_weight_actual,
    output_type,
    output_pipe_code,
    output_pipe_name,
    output_qty,
    output_weight_actual,
    good_qty,
    joint_qty,
    broken_qty,
    defective_qty,
    detail_remark,
    sort_date,
    sort_production_id,
    sort_input_id,
    sort_output_id
FROM FinalData
ORDER BY
    CASE WHEN row_type = 3 THEN 1 ELSE 0 END,
    sort_date DESC,
    row_type,
    sort_production_id DESC,
    sort_input_id,
    sort_output_id
            "

        ' Either branch uses the same query; only the connection changes. It is Cn_Report when the
        ' setting is empty and Cn_Report2 otherwise.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            source.ConnectionString = Cn_Report
            source.SelectCommand = Sql
        Else
            source.ConnectionString = Cn_Report2
            source.SelectCommand = Sql
        End If

        ' Sql now holds the shop lookup. The report query was already copied into SelectCommand,
        ' and strings are immutable, so the data source keeps the report SQL.
        Sql = "select * from tbl_shop"
        ds = cmd_excuteTeDataTable()
        ' Only the first tbl_shop row is used. With no rows, the header text boxes and logo keep
        ' whatever the report defines.
        If ds.Rows.Count > 0 Then
            report.txt_shop_name.Value = ds.Rows(0)("Shop_Name").ToString
            report.txt_shop_detail.Value = ds.Rows(0)("Shop_Detail").ToString
            report.txt_shop_add.Value = ds.Rows(0)("Shop_Address").ToString
            report.txt_shop_add2.Value = ds.Rows(0)("Shop_Address2").ToString
            ' Phone and email share one text box, separated by a space.
            report.txt_shop_phone_email.Value = ds.Rows(0)("Shop_Phone").ToString + " " + ds.Rows(0)("Shop_Email").ToString
            ' Any failure here is caught and leaves the report without a logo. That includes a
            ' NULL Pic that cannot be cast to Byte() and bytes that are not a valid image.
            Try
                Dim Pic As Byte()
                Pic = ds.Rows(0)("Pic")
                Dim MemStream As New IO.MemoryStream(Pic)
                report.PictureBox1.Value = Image.FromStream(MemStream)
            Catch ex As Exception
                report.PictureBox1.Value = Nothing
            End Try
        End If

        ' Builds the filter summary from the untrimmed-of-quotes user values, not the escaped
        ' filterText used in the SQL.
        report.txt_filter_detail.Value = BuildPipeCutListFilterText(dateStart, dateEnd, productionNo, productionStatus)

        ' The data is bound only to Table1, through the SqlDataSource, which runs the query when
        ' the viewer renders the report.
        report.DataSource = Nothing
        report.Table1.DataSource = source
        f.ReportViewer_PrintPreview.ReportSource = report
        f.ReportViewer_PrintPreview.RefreshReport()
        ' ShowDialog blocks until the preview closes, so the cursor is restored only after the
        ' user dismisses it.
        f.ShowDialog()

        Cursor.Current = Cursors.Default
        f = Nothing
        ' Returns an empty string on every path that reaches here. Exceptions from the shop lookup
        ' or the viewer are not caught in this function.
        Return ""
    End Function

End Module
