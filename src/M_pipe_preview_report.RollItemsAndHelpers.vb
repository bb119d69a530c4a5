' Builds and shows Telerik print-preview reports for pipe data, along with shared helpers that
' build SQL text and fill in report items. Fuc_Print_ReportPipeRoll_item reads its filters from
' frmPipeRoll_item and builds one T-SQL statement that returns detail, per-day and grand-total
' rows. It binds that statement to Table1 of a ReportPipeRoll_item and shows
' frm_Repot_Print_Preview modally. ShowPipeTableReport does the same for any report object: it
' finds items by name through GetReportItem and gets the table's data source from
' CreatePipeReportDataSource. The Build* functions return WHERE clauses, CASE expressions or
' filter captions as plain strings. The module-level Sql variable is shared and gets overwritten
' with the shop query while a report is being set up.
Imports Telerik.Reporting

Partial Module M_pipe_preview_report
    ''' <summary>
    ''' Returns an empty string on every path. The real result is the modal preview, which blocks
    ''' until the user closes it.
    ''' </summary>
    Public Function Fuc_Print_ReportPipeRoll_item() As String
        With frm_Repot_Print_Preview
            ' The wait cursor is set back to default only after ShowDialog returns. There is no
            ' Try/Finally here, so an exception on the way leaves the wait cursor showing.
            Cursor.Current = Cursors.WaitCursor

            ' Value.Date drops the picker's time of day, so both bounds are whole dates before
            ' M_gn.GetdateStart formats them.
            Dim dateFrom As Date = frmPipeRoll_item.DateTimePicker1.Value.Date
            Dim dateTo As Date = frmPipeRoll_item.DateTimePicker2.Value.Date
            Dim searchText As String = frmPipeRoll_item.txt_search.Text.Trim()
            Dim statusText As String = frmPipeRoll_item.Combo_production_status.Text.Trim()

            ' Where_condt filters RawData, where each input is repeated once for every output
            ' joined to it. The date range and the fixed process-type literal are always applied.
            ' The search and status terms are only appended when given.
            Dim Where_condt As String = "hdr.production_date BETWEEN '" &
        M_gn.GetdateStart(dateFrom) &
        "' AND '" &
        M_gn.GetdateStart(dateTo) & "'
                 AND ISNULL(hdr.process_type, N'') = N'รีดลดขนาด'"

            ' Doubling single quotes keeps the typed text inside one T-SQL literal. For example,
            ' O'Neil becomes O''Neil. The trimmed, unescaped searchText is kept for the filter
            ' caption.
            Dim safeSearchText As String = searchText.Replace("'", "''")
            If safeSearchText <> "" Then
                ' A single term is matched as a substring across header, machine, mold, input
                ' pipe, output pipe and output type columns. A row matches if any one of them
                ' contains it.
                Where_condt &= "
                    AND (
                        hdr.production_number LIKE N'%" & safeSearchText & "%'
                        OR ISNULL(hdr.source_ref, N'') LIKE N'%" & safeSearchText & "%'
                        OR ISNULL(hdr.operator_name, N'') LIKE N'%" & safeSearchText & "%'
                        OR ISNULL(hdr.production_remark, N'') LIKE N'%" & safeSearchText & "%'
                        OR ISNULL(mch.machine_name, N'') LIKE N'%" & safeSearchText & "%'
                        OR ISNULL(mld.mold_name, N'') LIKE N'%" & safeSearchText & "%'
                        OR ISNULL(inpprd.pipe_code, N'') LIKE N'%" & safeSearchText & "%'
                        OR ISNULL(inpprd.pipe_name, N'') LIKE N'%" & safeSearchText & "%'
                        OR ISNULL(outprd.pipe_code, N'') LIKE N'%" & safeSearchText & "%'
                        OR ISNULL(outprd.pipe_name, N'') LIKE N'%" & safeSearchText & "%'
                        OR ISNULL(outp.output_type, N'') LIKE N'%" & safeSearchText & "%'
                    )"
            End If

            ' An empty status, or one that IsAllFilterText accepts, adds no status condition. The
            ' comparison is exact, not LIKE.
            If statusText <> "" AndAlso Not IsAllFilterText(statusText) Then
                Dim safeStatus As String = statusText.Replace("'", "''")
                Where_condt &= " AND ISNULL(hdr.production_status, N'') = N'" & safeStatus & "'"
            End If

            ' RawData numbers each input's outputs with input_row_no, so DetailData shows the
            ' header and input quantity only on the first row. For example, an input of 100 with 3
            ' outputs shows 100 once, not 300. InputSummary first uses DISTINCT to collapse that
            ' fan-out and then sums per production. OutputSummary counts only the good-type
            ' literal in output_qty and weight. The ORDER BY puts the grand total last, then sorts
            ' by date descending, with details (row_type 1) before the day total (row_type 2).
            ' GrandSummary has no GROUP BY, so it returns one row even when nothing matches, with
            ' NULL sums.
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
        ISNULL(outp.output_type, N'ยังไม่มีปลายทาง') AS output_type,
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
    WHERE {Where_condt}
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

            ' A new report instance is created on each call, so header values from an earlier
            ' preview never carry over.
            Dim Report1 As New ReportPipeRoll_item

            ' The data source holds its own copy of the query text. That lets Sql be reassigned to
            ' the shop query below without changing what the table runs.
            Dim sqlDts_report As New Telerik.Reporting.SqlDataSource
            ' An empty Swicht_ConnectionString_Control setting selects Cn_Report, and anything
            ' else selects Cn_Report2. Both branches use the same query.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDts_report.ConnectionString = Cn_Report
                sqlDts_report.SelectCommand = Sql
            Else
                sqlDts_report.ConnectionString = Cn_Report2
                sqlDts_report.SelectCommand = Sql
            End If

            ' Only the first tbl_shop row is used. With no rows, the shop header items keep their
            ' designer values.
            Sql = "select * from tbl_shop"
            Dim dbShop As DataTable = cmd_excuteTeDataTable()
            If dbShop.Rows.Count > 0 Then
                Report1.txt_shop_name.Value = dbShop.Rows(0).Item("Shop_Name").ToString
                Report1.txt_shop_detail.Value = dbShop.Rows(0).Item("Shop_Detail").ToString
                Report1.txt_shop_add.Value = dbShop.Rows(0).Item("Shop_Address").ToString
                Report1.txt_shop_add2.Value = dbShop.Rows(0).Item("Shop_Address2").ToString
                Report1.txt_shop_phone_email.Value = dbShop.Rows(0).Item("Shop_Phone").ToString & " " & dbShop.Rows(0).Item("Shop_Email").ToString
                ' DirectCast throws when Pic is DBNull or not a byte array, and Image.FromStream
                ' throws on bytes it cannot read. Either way, the logo is cleared instead of
                ' stopping the report.
                Try
                    Dim imageData = DirectCast(dbShop.Rows(0).Item("Pic"), Byte())
                    Report1.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageData))
                Catch ex As Exception
                    Report1.PictureBox1.Value = Nothing
                End Try
            End If

            ' The caption is built from the untrimmed-for-SQL inputs, so it shows the search text
            ' without doubled quotes.
            Report1.txt_filter_detail.Value = BuildPipeCutListFilterText(dateFrom, dateTo, searchText, statusText)
            ' Clearing the report's own DataSource leaves Table1 as the only data-bound item,
            ' running the query built above.
            Report1.DataSource = Nothing
            Report1.Table1.DataSource = sqlDts_report
            .ReportViewer_PrintPreview.ReportSource = Report1
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()

            Cursor.Current = Cursors.Default
        End With
        Return ""
    End Function

    ''' <summary>
    ''' Uses the same setting-based choice between Cn_Report and Cn_Report2 as the roll-item report,
    ''' so both kinds of report connect the same way.
    ''' </summary>
    Private Function CreatePipeReportDataSource(selectCommand As String) As Telerik.Reporting.SqlDataSource
        Dim sqlDataSource As New Telerik.Reporting.SqlDataSource
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource.ConnectionString = Cn_Report
        Else
            sqlDataSource.ConnectionString = Cn_Report2
        End If
        sqlDataSource.SelectCommand = selectCommand
        Return sqlDataSource
    End Function

    ''' <summary>
    ''' Fills the shop header by item name instead of typed fields, so it works on any report class.
    ''' Items a report lacks are simply skipped by the setters.
    ''' </summary>
    Private Sub ApplyPipeReportShopHeader(reportObj As Object)
        Sql = "select * from tbl_shop"
        Dim dbShop As DataTable = cmd_excuteTeDataTable()
        ' With an empty tbl_shop, no item is touched, including the picture box.
        If dbShop.Rows.Count = 0 Then Exit Sub

        SetReportTextBoxValue(reportObj, "txt_shop_name", dbShop.Rows(0).Item("Shop_Name").ToString)
        SetReportTextBoxValue(reportObj, "txt_shop_detail", dbShop.Rows(0).Item("Shop_Detail").ToString)
        SetReportTextBoxValue(reportObj, "txt_shop_add", dbShop.Rows(0).Item("Shop_Address").ToString)
        SetReportTextBoxValue(reportObj, "txt_shop_add2", dbShop.Rows(0).Item("Shop_Address2").ToString)
        SetReportTextBoxValue(reportObj, "txt_shop_phone_email", dbShop.Rows(0).Item("Shop_Phone").ToString & " " & dbShop.Rows(0).Item("Shop_Email").ToString)

        ' A missing or unreadable Pic value clears PictureBox1 rather than leaving a logo from the
        ' designer.
        Try
            Dim imageData = DirectCast(dbShop.Rows(0).Item("Pic"), Byte())
            SetReportPictureBoxValue(reportObj, "PictureBox1", Image.FromStream(New IO.MemoryStream(imageData)))
        Catch ex As Exception
            SetReportPictureBoxValue(reportObj, "PictureBox1", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Any exception, or an item that is missing or of another type, is dropped silently and leaves
    ''' the report unchanged.
    ''' </summary>
    Private Sub SetReportTextBoxValue(reportObj As Object, itemName As String, value As String)
        Try
            Dim report1TextBox As Telerik.Reporting.TextBox = GetReportItem(Of Telerik.Reporting.TextBox)(reportObj, itemName)
            If report1TextBox IsNot Nothing Then
                report1TextBox.Value = value
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as SetReportTextBoxValue, but for PictureBox items. Passing Nothing as
    ''' the value clears the picture.
    ''' </summary>
    Private Sub SetReportPictureBoxValue(reportObj As Object, itemName As String, value As Object)
        Try
            Dim report1PictureBox As Telerik.Reporting.PictureBox = GetReportItem(Of Telerik.Reporting.PictureBox)(reportObj, itemName)
            If report1PictureBox IsNot Nothing Then
                report1PictureBox.Value = value
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Looks for a public or non-public instance field with the exact name first, then a property.
    ''' It returns Nothing for a null report, a blank name, a missing member, or a member whose
    ''' value is not a T. TryCast makes the last case Nothing instead of an exception.
    ''' </summary>
    Private Function GetReportItem(Of T As Class)(reportObj As Object, itemName As String) As T
        If reportObj Is Nothing OrElse itemName.Trim = "" Then Return Nothing
        Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic
        Dim reportField As Reflection.FieldInfo = reportObj.GetType.GetField(itemName, flags)
        If reportField IsNot Nothing Then
            Return TryCast(reportField.GetValue(reportObj), T)
        End If

        Dim reportProperty As Reflection.PropertyInfo = reportObj.GetType.GetProperty(itemName, flags)
        If reportProperty IsNot Nothing Then
            Return TryCast(reportProperty.GetValue(reportObj, Nothing), T)
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' The steps run in order: shop header, filter caption, clearing the report-level DataSource,
    ''' binding Table1, then preview. The report object is wrapped in an InstanceReportSource rather
    ''' than assigned directly.
    ''' </summary>
    Private Sub ShowPipeTableReport(reportObj As Object, selectCommand As String, filterText As String)
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor

            Try
                ApplyPipeReportShopHeader(reportObj)
                SetReportTextBoxValue(reportObj, "txt_filter_detail", filterText)

                ' A reportObj that isn't a Telerik Report leaves report as Nothing. The
                ' report-level reset is then skipped, and the instance source gets Nothing as its
                ' document.
                Dim report = TryCast(reportObj, Telerik.Reporting.Report)
                If report IsNot Nothing Then
                    report.DataSource = Nothing
                End If

                ' A report without an item named Table1 is shown without any query bound.
                Dim reportTable As Telerik.Reporting.Table = GetReportItem(Of Telerik.Reporting.Table)(reportObj, "Table1")
                If reportTable IsNot Nothing Then
                    reportTable.DataSource = CreatePipeReportDataSource(selectCommand)
                End If

                Dim instanceSource As New Telerik.Reporting.InstanceReportSource
                instanceSource.ReportDocument = DirectCast(report, Telerik.Reporting.IReportDocument)
                .ReportViewer_PrintPreview.ReportSource = instanceSource
                .ReportViewer_PrintPreview.RefreshReport()
                .ShowDialog()
            Finally
                Cursor.Current = Cursors.Default
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Returns a clause that already starts with WHERE. The search part refers to the alias cus, so
    ''' the caller's query must join a customer table under that alias.
    ''' </summary>
    Private Function BuildSaleWhere(dateFrom As Date,
                                    dateTo As Date,
                                    customerID As Integer,
                                    statusText As String,
                                    searchText As String,
                                    tableAlias As String,
                                    statusColumn As String,
                                    dateColumn As String) As String
        Dim result As String = "WHERE " & tableAlias & "." & dateColumn & " BETWEEN '" &
            M_gn.GetdateStart(dateFrom) & "' AND '" &
            M_gn.GetdateStart(dateTo) & "'"

        ' A customerID of zero or less means no customer filter.
        If customerID > 0 Then
            result &= " AND " & tableAlias & ".customer_id = " & customerID.ToString
        End If

        ' The displayed status text goes through GetPipeSaleStatusCode before it is quoted, so the
        ' column is compared with that function's result rather than with the combo text.
        If statusText.Trim <> "" AndAlso Not IsAllFilterText(statusText.Trim) Then
            Dim safeStatus As String = GetPipeSaleStatusCode(statusText).Replace("'", "''")
            result &= " AND ISNULL(" & tableAlias & "." & statusColumn & ", N'') = N'" & safeStatus & "'"
        End If

        Dim safeSearchText As String = searchText.Trim.Replace("'", "''")
        If safeSearchText <> "" Then
            ' The number column is derived from the date column name. For example, sale_date
            ' becomes sale_number. Replace changes every "_date" in the name.
            result &= "
                AND (
                    " & tableAlias & "." & dateColumn.Replace("_date", "_number") & " LIKE N'%" & safeSearchText & "%'
                    OR ISNULL(cus.customer_name, N'') LIKE N'%" & safeSearchText & "%'
                    OR ISNULL(cus.customer_short_name, N'') LIKE N'%" & safeSearchText & "%'
                )"
        End If

        Return result
    End Function

    ''' <summary>
    ''' The date range is always the first part. The customer, status and search parts follow in
    ''' that order, only when non-blank, and are joined with " | ".
    ''' </summary>
    Private Function BuildPipeReportFilterText(dateFrom As Date,
                                               dateTo As Date,
                                               searchText As String,
                                               statusText As String,
                                               customerName As String) As String
        Dim filterList As New List(Of String)
        filterList.Add("วันที่ " & dateFrom.ToString("dd/MM/yyyy") & " - " & dateTo.ToString("dd/MM/yyyy"))

        If customerName.Trim <> "" Then
            filterList.Add("ลูกค้า: " & customerName.Trim)
        End If

        If statusText.Trim <> "" AndAlso Not IsAllFilterText(statusText.Trim) Then
            filterList.Add("สถานะ: " & statusText.Trim)
        End If

        If searchText.Trim <> "" Then
            filterList.Add("ค้นหา: " & searchText.Trim)
        End If

        Return String.Join(" | ", filterList)
    End Function

    ''' <summary>
    ''' If both names are present, the result is name (short name). If only the name is present, it
    ''' is the name alone. Otherwise it is the short name, or empty when both are null or blank.
    ''' </summary>
    Private Function BuildPipeCustomerDisplaySql(Optional tableAlias As String = "cus") As String
        Return "CASE WHEN ISNULL(" & tableAlias & ".customer_name, N'') <> N'' " &
               "AND ISNULL(" & tableAlias & ".customer_short_name, N'') <> N'' " &
               "THEN ISNULL(" & tableAlias & ".customer_name, N'') + N' (' + ISNULL(" & tableAlias & ".customer_short_name, N'') + N')' " &
               "WHEN ISNULL(" & tableAlias & ".customer_name, N'') <> N'' THEN ISNULL(" & tableAlias & ".customer_name, N'') " &
               "ELSE ISNULL(" & tableAlias & ".customer_short_name, N'') END"
    End Function

    ''' <summary>
    ''' UPPER makes the code match ignore case. Unknown codes pass through as stored, and NULL shows
    ''' as empty. The Replace calls leave these fixed literals unchanged, since none of them
    ''' contains a quote.
    ''' </summary>
    Private Function BuildPipeSaleStatusDisplaySql(statusExpression As String) As String
        Return "CASE UPPER(ISNULL(" & statusExpression & ", N'')) " &
               "WHEN N'" & "DRAFT".Replace("'", "''") & "' THEN N'" & "ร่าง".Replace("'", "''") & "' " &
               "WHEN N'" & "OPEN".Replace("'", "''") & "' THEN N'" & "รอออกIV".Replace("'", "''") & "' " &
               "WHEN N'" & "PARTIAL".Replace("'", "''") & "' THEN N'" & "ออกIVบางส่วน".Replace("'", "''") & "' " &
               "WHEN N'" & "COMPLETED".Replace("'", "''") & "' THEN N'" & "ออกIVครบ".Replace("'", "''") & "' " &
               "WHEN N'" & "CANCELLED".Replace("'", "''") & "' THEN N'" & "ยกเลิก".Replace("'", "''") & "' " &
               "ELSE ISNULL(" & statusExpression & ", N'') END"
    End Function

    ''' <summary>
    ''' Maps billing status codes the same way as the sale status mapping, with its own set of codes
    ''' and labels.
    ''' </summary>
    Private Function BuildPipeBillingStatusDisplaySql(statusExpression As String) As String
        Return "CASE UPPER(ISNULL(" & statusExpression & ", N'')) " &
               "WHEN N'" & "DRAFT".Replace("'", "''") & "' THEN N'" & "ร่าง".Replace("'", "''") & "' " &
               "WHEN N'" & "BILLED".Replace("'", "''") & "' THEN N'" & "วางบิลแล้ว".Replace("'", "''") & "' " &
               "WHEN N'" & "PARTIAL_PAID".Replace("'", "''") & "' THEN N'" & "ชำระบางส่วน".Replace("'", "''") & "' " &
               "WHEN N'" & "PAID".Replace("'", "''") & "' THEN N'" & "ชำระครบแล้ว".Replace("'", "''") & "' " &
               "WHEN N'" & "CANCELLED".Replace("'", "''") & "' THEN N'" & "ยกเลิก".Replace("'", "''") & "' " &
               "ELSE ISNULL(" & statusExpression & ", N'') END"
    End Function

    ''' <summary>
    ''' Handles only three receipt codes. Any other stored value is shown as it is.
    ''' </summary>
    Private Function BuildPipeReceiptStatusDisplaySql(statusExpression As String) As String
        Return "CASE UPPER(ISNULL(" & statusExpression & ", N'')) " &
               "WHEN N'" & "DRAFT".Replace("'", "''") & "' THEN N'" & "ร่าง".Replace("'", "''") & "' " &
               "WHEN N'" & "RECEIVED".Replace("'", "''") & "' THEN N'" & "รับเงินแล้ว".Replace("'", "''") & "' " &
               "WHEN N'" & "CANCELLED".Replace("'", "''") & "' THEN N'" & "ยกเลิก".Replace("'", "''") & "' " &
               "ELSE ISNULL(" & statusExpression & ", N'') END"
    End Function

End Module
