' Builds and shows two Telerik print previews for pipe stock: a balance report as of a chosen day,
' and a movement ledger for one pipe. Each public Fuc_Print_* function builds a SQL string, places
' it in a Telerik SqlDataSource on one of two report connections, loads the shop logo from
' tbl_shop, and opens frm_Repot_Print_Preview modally. The Friend BuildPipeStockMovement* helpers
' each produce one SQL fragment or label. Those pieces are composed so that the row count, the
' optional opening-balance row, the running balance and the row numbering all agree. cm.Sql is
' shared state: each report query must be copied out of it before the logo query overwrites it.
Imports System.Drawing.Printing
Imports System.IO
Imports cm = ElvoVio._0._0.M_cd
Partial Module M_pipe_preview_report

    ''' <summary>
    ''' Shows the stock balance report. It returns the raw txt_search it was given. pipe_type and
    ''' category are exact-match filters, skipped when blank or when they hold the fixed all-items
    ''' label. view_mode chooses between one row per product and one row per location and stage.
    ''' stock_end_date limits the movements that are summed.
    ''' </summary>
    Public Function Fuc_Print_ReportPipeStockBalamce(ByVal txt_search As String, ByVal pipe_type As String, ByVal category As String, Optional ByVal view_mode As String = "", Optional ByVal stock_end_date As DateTime = Nothing) As String
        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor

            ' An omitted stock_end_date arrives as Nothing, which is DateTime.MinValue, and that
            ' equals the time-only literal #12:00:00 AM#. So an unset date falls back to today,
            ' and a given date loses its time part.
            Dim stock_as_of_date As Date = If(stock_end_date = #12:00:00 AM#, Today(), stock_end_date.Date)

            ' The string from M_gn.GetdateStart goes into the bal subquery as a quoted literal.
            ' Only movements with move_date before one day after it are summed, so the whole as-of
            ' day is included. Later movements are excluded from every total.
            Dim GetdateStart As String = M_gn.GetdateStart(stock_as_of_date)

            ' The condition starts as the always-true "1=1", so each optional filter below can
            ' append its own " AND ..." clause without checking whether an earlier one was added.
            Dim sql_condition As String = "1=1"

            ' Single quotes are doubled so the text can sit inside an N'...' literal. The search
            ' is a substring match over product, warehouse, location and stage columns. In summary
            ' mode it runs before grouping, so a product's totals include only the locations and
            ' stages that matched.
            Dim txt_search_safe As String = txt_search.Trim.Replace("'", "''")
            If txt_search_safe <> "" Then
                sql_condition &= "
                    AND (
                        prd.pipe_code LIKE N'%" & txt_search_safe & "%'
                        OR prd.pipe_name LIKE N'%" & txt_search_safe & "%'
                        OR prd.pipe_size LIKE N'%" & txt_search_safe & "%'
                        OR prd.pipe_grade LIKE N'%" & txt_search_safe & "%'
                        OR wh.warehouse_name LIKE N'%" & txt_search_safe & "%'
                        OR lct.location_name LIKE N'%" & txt_search_safe & "%'
                        OR ISNULL(loc.pipe_stage, N'') LIKE N'%" & txt_search_safe & "%'
                    )"
            End If

            ' This comparison uses the same short-name-or-full-name expression that the SELECT
            ' shows as type_name, so the filter matches exactly what the user sees in the report.
            If pipe_type.Trim <> "" AndAlso Not IsAllFilterText(pipe_type) Then
                sql_condition &= " AND ISNULL(NULLIF(typ.type_short_name, N''), typ.type_name) = N'" & pipe_type.Replace("'", "''") & "'"
            End If

            ' Category is an exact match on category_name. Products with no category cannot match,
            ' because the LEFT JOIN leaves cat.category_name NULL.
            If category.Trim <> "" AndAlso Not IsAllFilterText(category) Then
                sql_condition &= " AND cat.category_name = N'" & category.Replace("'", "''") & "'"
            End If

            ' The loc subquery lists every (pipe, warehouse, location, stage) key found in
            ' movements, in stored balances, or in the product's own default location and type. So
            ' each product yields at least one row, even with no stock. Stage values are
            ' normalised to the pipe type's short name by matching type_code, short name or full
            ' name, and fall back to the raw text. The bal subquery groups dated movements by the
            ' same normalised key. Its join wraps NULL ids and stages in ISNULL, so rows with
            ' missing warehouse or location still meet their sums. Keys with no movements show
            ' zeros.
            Dim from_sql As String = "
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
                    WHERE mv.move_date < DATEADD(DAY, 1, '" & GetdateStart & "')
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
                WHERE " & sql_condition

            ' Summary mode groups all location rows per product. It sums the balances, blanks the
            ' warehouse, labels the location ALL, and takes the latest movement date. When more
            ' than one distinct stage is grouped, the stage column shows a fixed Thai label;
            ' otherwise it shows the single stage.
            If IsStockBalanceProductSummaryMode(view_mode) Then
                ' The shared FROM/WHERE text is spliced in at {0}. GROUP BY follows the WHERE, so
                ' the filters act on location rows before they are summed.
                cm.Sql = String.Format("
                    SELECT
                        prd.pipe_code,
                        prd.pipe_name,
                        prd.pipe_size,
                        prd.pipe_grade,
					    ISNULL(NULLIF(typ.type_short_name, N''), typ.type_name) AS type_name,
                        ISNULL(cat.category_name, N'') AS category_name,
                        N'' AS warehouse_name,
                        N'ALL' AS location_name,
                        CASE
                            WHEN COUNT(DISTINCT ISNULL(loc.pipe_stage, N'')) <= 1 THEN MAX(ISNULL(loc.pipe_stage, N''))
                            ELSE N'รวมหลายสถานะ'
                        END AS pipe_stage,
                        ISNULL(SUM(bal.quantity_in), 0) AS quantity_in,
                        ISNULL(SUM(bal.quantity_out), 0) AS quantity_out,
                        ISNULL(SUM(bal.quantity_balance), 0) AS quantity_balance,
                        ISNULL(SUM(bal.weight_balance_std), 0) AS weight_balance_std,
                        ISNULL(SUM(bal.weight_balance_actual), 0) AS weight_balance_actual,
                        FORMAT(MAX(bal.updated_at), 'dd MMM yy', 'TH') AS updated_at_th
                    {0}
                    GROUP BY prd.pipe_id, prd.pipe_code, prd.pipe_name, prd.pipe_size, prd.pipe_grade, ISNULL(NULLIF(typ.type_short_name, N''), typ.type_name), cat.category_name
                    ORDER BY pipe_size, pipe_grade
                ", from_sql)
            Else
                ' Detail mode returns one row per loc key with no grouping. A product with several
                ' locations or stages appears several times. Missing balances show as 0 and names
                ' as empty text.
                cm.Sql = String.Format("
                    SELECT
                        prd.pipe_code,
                        prd.pipe_name,
                        prd.pipe_size,
                        prd.pipe_grade,
					    ISNULL(NULLIF(typ.type_short_name, N''), typ.type_name) AS type_name,
                        ISNULL(cat.category_name, N'') AS category_name,
                        ISNULL(wh.warehouse_name, N'') AS warehouse_name,
                        ISNULL(lct.location_name, N'') AS location_name,
                        ISNULL(loc.pipe_stage, N'') AS pipe_stage,
                        ISNULL(bal.quantity_in, 0) AS quantity_in,
                        ISNULL(bal.quantity_out, 0) AS quantity_out,
                        ISNULL(bal.quantity_balance, 0) AS quantity_balance,
                        ISNULL(bal.weight_balance_std, 0) AS weight_balance_std,
                        ISNULL(bal.weight_balance_actual, 0) AS weight_balance_actual,
                        FORMAT(bal.updated_at, 'dd MMM yy', 'TH') AS updated_at_th
                    {0}
                    ORDER BY prd.pipe_size, prd.pipe_grade
                ", from_sql)
            End If

            Dim rpt As New ReportPipeStockBalamce

            Dim cs As New Telerik.Reporting.SqlDataSource
            ' An empty Swicht_ConnectionString_Control setting selects Cn_Report; any other value
            ' selects Cn_Report2. Both branches assign the same SelectCommand.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cs.ConnectionString = cm.Cn_Report
                cs.SelectCommand = cm.Sql
            Else
                cs.ConnectionString = cm.Cn_Report2
                cs.SelectCommand = cm.Sql
            End If

            ' cm.Sql is reused for the logo query. This works only because the report SQL was
            ' already copied into cs.SelectCommand above.
            cm.Sql = "select * from tbl_shop"
            Dim dtShop As DataTable = cm.cmd_excuteTeDataTable
            ' Only the first tbl_shop row is used, and with no rows the picture box keeps whatever
            ' the report defines.
            If dtShop.Rows.Count > 0 Then
                ' Any failure leaves the logo empty, such as a NULL Pic value that cannot be cast
                ' to Byte() or bytes that are not an image.
                Try
                    Dim b() As Byte = dtShop.Rows(0).Item("Pic")
                    ' The MemoryStream is not disposed, because Image.FromStream needs its stream
                    ' to stay open for the image's lifetime.
                    Dim MonStrm As Stream = New MemoryStream(b)
                    rpt.PictureBox1.Value = System.Drawing.Image.FromStream(MonStrm)
                Catch ex As Exception
                    rpt.PictureBox1.Value = Nothing
                End Try
            End If

            ' The filter caption is built from the same inputs, including the resolved as-of date
            ' rather than the raw parameter.
            rpt.txt_filter_detail.Value = BuildStockBalanceFilterText(txt_search, pipe_type, category, view_mode, stock_as_of_date)
            ' The report-level DataSource is cleared, so only Table1 runs the SQL through cs.
            rpt.DataSource = Nothing
            rpt.Table1.DataSource = cs
            .ReportViewer_PrintPreview.ReportSource = rpt
            .ReportViewer_PrintPreview.RefreshReport()
            ' ShowDialog blocks until the preview closes, so the cursor reset below runs only
            ' after the user dismisses it.
            .ShowDialog()
            Cursor.Current = Cursors.Default

        End With
        Return txt_search.ToString
    End Function

    ''' <summary>
    ''' Builds the WHERE filter for one pipe's movements. The pipe id is compared as a quoted
    ''' string. A locationID of zero or less adds no location filter, so every location is included.
    ''' The mv alias is fixed, so callers must name the movement table mv.
    ''' </summary>
    Friend Function BuildPipeStockMovementCondition(ByVal pipeID As String, ByVal locationID As Integer) As String
        Dim sql As String = "mv.pipe_id = '" & pipeID.Trim.Replace("'", "''") & "'"
        ' Invariant culture keeps the number free of group separators in the SQL.
        If locationID > 0 Then sql &= " AND mv.location_id = " & locationID.ToString(Globalization.CultureInfo.InvariantCulture)
        Return sql
    End Function

    ''' <summary>
    ''' Returns either an empty string or clauses that each begin with " AND", for appending after
    ''' an existing condition. Only the date part of each bound is used.
    ''' </summary>
    Friend Function BuildPipeStockMovementDateCondition(Optional ByVal dateFrom? As DateTime = Nothing, Optional ByVal dateTo? As DateTime = Nothing) As String
        ' A start day later than the end day throws ArgumentException with a Thai message. Equal
        ' days are allowed.
        If dateFrom IsNot Nothing AndAlso dateTo IsNot Nothing AndAlso dateFrom.Value.Date > dateTo.Value.Date Then
            Throw New ArgumentException("วันที่เริ่มต้นต้องไม่มากกว่าวันที่สิ้นสุด")
        End If

        Dim sql As String = ""
        If dateFrom IsNot Nothing Then sql &= " AND mv.move_date >= '" & dateFrom.Value.Date.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'"
        ' The end bound is exclusive and set to the following day, so every time on the end day is
        ' included. A dateTo of day D produces move_date < D+1 in yyyyMMdd form.
        If dateTo IsNot Nothing Then sql &= " AND mv.move_date < '" & dateTo.Value.Date.AddDays(1).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'"
        Return sql
    End Function

    ''' <summary>
    ''' Builds the report's period caption. With both bounds it shows "from - to". With one bound it
    ''' shows a Thai prefix and that date. With neither it returns a fixed Thai "all" text.
    ''' </summary>
    Friend Function BuildPipeStockMovementPeriodText(Optional ByVal dateFrom? As DateTime = Nothing, Optional ByVal dateTo? As DateTime = Nothing) As String
        ' The th-TH culture formats dates with its default Thai Buddhist calendar, so the printed
        ' years differ from Gregorian years.
        Dim cultureTh As New Globalization.CultureInfo("th-TH")

        If dateFrom IsNot Nothing AndAlso dateTo IsNot Nothing Then
            Return dateFrom.Value.ToString("dd/MM/yyyy", cultureTh) & " - " & dateTo.Value.ToString("dd/MM/yyyy", cultureTh)
        ElseIf dateFrom IsNot Nothing Then
            Return "ตั้งแต่วันที่ " & dateFrom.Value.ToString("dd/MM/yyyy", cultureTh)
        ElseIf dateTo IsNot Nothing Then
            Return "ถึงวันที่ " & dateTo.Value.ToString("dd/MM/yyyy", cultureTh)
        End If
        Return "ช่วงวันที่: ทั้งหมด"
    End Function

    ''' <summary>
    ''' Counts the rows BuildPipeStockMovementSql will return for the same arguments. The extra 1
    ''' when dateFrom is set stands for the synthetic opening-balance row, so page totals match the
    ''' rows that are fetched.
    ''' </summary>
    Friend Function BuildPipeStockMovementCountSql(ByVal pipeID As String, ByVal locationID As Integer, Optional ByVal dateFrom? As DateTime = Nothing, Optional ByVal dateTo? As DateTime = Nothing) As String
        Return "SELECT COUNT(1) + " & If(dateFrom IsNot Nothing, "1", "0") & " AS total_rows FROM tbl_pipe_stock_movement mv WHERE " & BuildPipeStockMovementCondition(pipeID, locationID) & BuildPipeStockMovementDateCondition(dateFrom, dateTo)
    End Function

    ''' <summary>
    ''' Builds one synthetic row carrying the balance before dateFrom: the sum of quantity_in minus
    ''' quantity_out over all earlier movements. An aggregate with no GROUP BY always returns one
    ''' row, and ISNULL turns an empty sum into 0. The product and location are LEFT JOINed by
    ''' literal id, so the row still appears with blank names when they are missing or locationID is
    ''' 0.
    ''' </summary>
    Friend Function BuildPipeStockMovementOpeningSql(ByVal pipeID As String, ByVal locationID As Integer, ByVal dateFrom As DateTime) As String
        ' The column list and order must match the movement query exactly for UNION ALL.
        ' Placeholders are {0} for the start date as yyyyMMdd, {1} for the escaped pipe id, {2}
        ' for the location id, and {3} for the shared condition.
        Return String.Format("
            SELECT
                1 AS is_opening_balance,
                CONVERT(datetime, '{0}', 112) AS sort_move_date,
                0 AS sort_move_id,
                FORMAT(CONVERT(date, '{0}', 112), 'dd MMM yy', 'TH') AS move_date_th,
                N'OPENING_BALANCE' AS doc_type,
                N'' AS doc_number,
                N'' AS pipe_stage,
                N'' AS move_type,
                N'ยอดยกมา' AS movement_description,
                CAST(NULL AS decimal(18,2)) AS quantity_in,
                CAST(NULL AS decimal(18,2)) AS quantity_out,
                CAST(NULL AS decimal(18,2)) AS weight_in_actual,
                CAST(NULL AS decimal(18,2)) AS weight_out_actual,
                opening_balance.balance_after,
                N'' AS remark,
                N'' AS created_by,
                ISNULL(prd.pipe_code, N'') AS pipe_code,
                ISNULL(prd.pipe_name, N'') AS pipe_name,
                ISNULL(prd.pipe_size, N'') AS pipe_size,
                ISNULL(prd.pipe_grade, N'') AS pipe_grade,
                ISNULL(wh.warehouse_name, N'') AS warehouse_name,
                ISNULL(lct.location_name, N'') AS location_name
            FROM (
                SELECT ISNULL(SUM(ISNULL(mv.quantity_in, 0) - ISNULL(mv.quantity_out, 0)), 0) AS balance_after
                FROM tbl_pipe_stock_movement mv
                WHERE {3} AND mv.move_date < '{0}'
            ) opening_balance
            LEFT JOIN tbl_pipe_product prd ON prd.pipe_id = '{1}'
            LEFT JOIN tbl_pipe_location lct ON lct.location_id = {2}
            LEFT JOIN tbl_pipe_warehouse wh ON wh.warehouse_id = lct.warehouse_id
        ", dateFrom.Date.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture), pipeID.Trim.Replace("'", "''"), locationID.ToString(Globalization.CultureInfo.InvariantCulture), BuildPipeStockMovementCondition(pipeID, locationID))
    End Function

    ''' <summary>
    ''' Builds the movement ledger query with an optional opening row, a running balance, row
    ''' numbers and optional paging. Description text combines a Thai doc-type label, the first
    ''' non-empty customer or supplier short name or code, and the first non-empty item or movement
    ''' remark, trimmed.
    ''' </summary>
    Friend Function BuildPipeStockMovementSql(ByVal pipeID As String, ByVal locationID As Integer, Optional ByVal offsetRows As Integer = 0, Optional ByVal pageSize As Integer = Integer.MaxValue, Optional ByVal dateFrom? As DateTime = Nothing, Optional ByVal dateTo? As DateTime = Nothing) As String
        ' This full range (both bounds) is applied only in the outer WHERE.
        Dim dateCondition As String = BuildPipeStockMovementDateCondition(dateFrom, dateTo)
        ' The inner subquery filters by pipe, location and only the end date before computing the
        ' windowed SUM, so the running balance counts all earlier history. Example: +10 on day 1,
        ' -3 on day 5, dateFrom day 3. The opening row shows 10, and the day-5 row shows 7, not
        ' -3. Ties on move_date are ordered by move_id.
        Dim sql As String = String.Format("
                SELECT
                    0 AS is_opening_balance,
                    mv.move_date AS sort_move_date,
                    mv.move_id AS sort_move_id,
                    FORMAT(mv.move_date, 'dd MMM yy', 'TH') AS move_date_th,
                    mv.doc_type,
                    mv.doc_number,
                    mv.pipe_stage,
                    mv.move_type,
                    LTRIM(RTRIM(
                        CASE
                            WHEN mv.doc_type = N'PIPE_RECEIVE' THEN N'รับ'
                            WHEN mv.doc_type = N'PIPE_PRODUCTION_CUT' THEN N'ตัด'
                            WHEN mv.doc_type = N'PIPE_PRODUCTION_ROLL' THEN N'รีด'
                            WHEN mv.doc_type = N'PIPE_SALE' THEN N'ขาย/เบิก'
                            WHEN mv.doc_type = N'PIPE_STOCK_ADJUST' AND (mv.move_type = N'IN' OR ISNULL(mv.quantity_in, 0) > 0) THEN N'ปรับเพิ่มสต็อก'
                            WHEN mv.doc_type = N'PIPE_STOCK_ADJUST' AND (mv.move_type = N'OUT' OR ISNULL(mv.quantity_out, 0) > 0) THEN N'ปรับลดสต็อก'
                            WHEN mv.doc_type = N'PIPE_STOCK_ADJUST' THEN N'ปรับสต็อก'
                            ELSE ISNULL(mv.doc_type, N'')
                        END
                        + CASE
                            WHEN COALESCE(NULLIF(cus.customer_short_name, N''), NULLIF(stock_cus.customer_short_name, N''), NULLIF(sale_cus.customer_short_name, N''), NULLIF(sup.supplier_short_name, N''), NULLIF(cus.customer_code, N''), NULLIF(stock_cus.customer_code, N''), NULLIF(sale_cus.customer_code, N''), NULLIF(sup.supplier_code, N''), N'') <> N''
                            THEN N' ' + COALESCE(NULLIF(cus.customer_short_name, N''), NULLIF(stock_cus.customer_short_name, N''), NULLIF(sale_cus.customer_short_name, N''), NULLIF(sup.supplier_short_name, N''), NULLIF(cus.customer_code, N''), NULLIF(stock_cus.customer_code, N''), NULLIF(sale_cus.customer_code, N''), NULLIF(sup.supplier_code, N''))
                            ELSE N''
                        END
                        + CASE
                            WHEN COALESCE(NULLIF(receive_detail.item_remark, N''), NULLIF(production_detail.item_remark, N''), NULLIF(sale_detail.item_remark, N''), NULLIF(mv.remark, N''), N'') <> N''
                            THEN N' ' + COALESCE(NULLIF(receive_detail.item_remark, N''), NULLIF(production_detail.item_remark, N''), NULLIF(sale_detail.item_remark, N''), NULLIF(mv.remark, N''))
                            ELSE N''
                        END
                    )) AS movement_description,
                    ISNULL(mv.quantity_in, 0) AS quantity_in,
                    ISNULL(mv.quantity_out, 0) AS quantity_out,
                    ISNULL(mv.weight_in_actual, 0) AS weight_in_actual,
                    ISNULL(mv.weight_out_actual, 0) AS weight_out_actual,
                    mv.movement_balance_after AS balance_after,
                    ISNULL(mv.remark, N'') AS remark,
                    ISNULL(mv.created_by, N'') AS created_by,
                    ISNULL(prd.pipe_code, N'') AS pipe_code,
                    ISNULL(prd.pipe_name, N'') AS pipe_name,
                    ISNULL(prd.pipe_size, N'') AS pipe_size,
                    ISNULL(prd.pipe_grade, N'') AS pipe_grade,
                    ISNULL(wh.warehouse_name, N'') AS warehouse_name,
                    ISNULL(lct.location_name, N'') AS location_name
                FROM (
                    SELECT mv.*,
                        SUM(ISNULL(mv.quantity_in, 0) - ISNULL(mv.quantity_out, 0)) OVER (
                            ORDER BY mv.move_date, mv.move_id
                            ROWS BETWEEN UNBOUNDED PRECEDING AND CURRENT ROW
                        ) AS movement_balance_after
                    FROM tbl_pipe_stock_movement mv
                    WHERE {0}
                ) mv
                LEFT JOIN tbl_pipe_product prd ON mv.pipe_id = prd.pipe_id
                LEFT JOIN tbl_pipe_location lct ON mv.location_id = lct.location_id
                LEFT JOIN tbl_pipe_warehouse wh ON ISNULL(mv.warehouse_id, lct.warehouse_id) = wh.warehouse_id
                LEFT JOIN tbl_pipe_receive_header rcv ON mv.doc_type = N'PIPE_RECEIVE' AND mv.doc_number = rcv.receive_number
                LEFT JOIN tbl_pipe_supplier sup ON rcv.supplier_id = sup.supplier_id
                LEFT JOIN tbl_pipe_sale_header sale ON mv.doc_type = N'PIPE_SALE' AND mv.doc_number = sale.sale_number
                LEFT JOIN tbl_pipe_customer sale_cus ON sale.customer_id = sale_cus.customer_id
                LEFT JOIN tbl_pipe_production_header prod ON mv.doc_type IN (N'PIPE_PRODUCTION_CUT', N'PIPE_PRODUCTION_ROLL') AND mv.doc_number = prod.production_number
                LEFT JOIN tbl_pipe_customer_order_header ord ON prod.customer_order_id = ord.customer_order_id
                LEFT JOIN tbl_pipe_customer cus ON ord.customer_id = cus.customer_id
                LEFT JOIN tbl_pipe_customer stock_cus ON prod.stock_customer_id = stock_cus.customer_id
                OUTER APPLY (
                    SELECT TOP 1 ISNULL(ritem.item_remark, N'') AS item_remark
                    FROM tbl_pipe_receive_item ritem
                    WHERE ritem.receive_id = rcv.receive_id
                      AND ritem.pipe_id = mv.pipe_id
                    ORDER BY ritem.receive_item_id
                ) receive_detail
                OUTER APPLY (
                    SELECT TOP 1
                        CASE
                            WHEN mv.move_type = N'OUT' THEN ISNULL(pin.input_remark, N'')
                            ELSE ISNULL(pout.output_remark, N'')
                        END AS item_remark
                    FROM tbl_pipe_production_header ph
                    LEFT JOIN tbl_pipe_production_input pin
                        ON ph.production_id = pin.production_id
                       AND pin.pipe_id = mv.pipe_id
                       AND mv.move_type = N'OUT'
                    LEFT JOIN tbl_pipe_production_output pout
                        ON ph.production_id = pout.production_id
                       AND pout.pipe_id = mv.pipe_id
                       AND mv.move_type = N'IN'
                    WHERE ph.production_number = mv.doc_number
                      AND mv.doc_type IN (N'PIPE_PRODUCTION_CUT', N'PIPE_PRODUCTION_ROLL')
                      AND (pin.input_id IS NOT NULL OR pout.output_id IS NOT NULL)
                    ORDER BY ISNULL(pin.input_id, pout.output_id)
                ) production_detail
                OUTER APPLY (
                    SELECT TOP 1 ISNULL(sitem.item_remark, N'') AS item_remark
                    FROM tbl_pipe_sale_item sitem
                    WHERE sitem.sale_id = sale.sale_id
                      AND sitem.pipe_id = mv.pipe_id
                    ORDER BY sitem.sale_item_id
                ) sale_detail
                WHERE 1=1 {1}
            ", BuildPipeStockMovementCondition(pipeID, locationID) & BuildPipeStockMovementDateCondition(Nothing, dateTo), dateCondition)

        ' The opening row is placed first in the UNION. It exists only when a start date is given,
        ' since otherwise the running balance already starts at zero.
        If dateFrom IsNot Nothing Then sql = BuildPipeStockMovementOpeningSql(pipeID, locationID, dateFrom.Value) & " UNION ALL " & sql
        ' The wrapper orders by is_opening_balance DESC, so the opening row always leads. Its
        ' row_no is NULL, and 1 is subtracted from every other ROW_NUMBER. Example: the opening
        ' row gets ROW_NUMBER 1, so the first movement's 2 becomes row_no 1.
        sql = "SELECT stock_rows.*, CASE WHEN is_opening_balance = 1 THEN NULL ELSE ROW_NUMBER() OVER (ORDER BY is_opening_balance DESC, sort_move_date, sort_move_id) - " & If(dateFrom IsNot Nothing, "1", "0") & " END AS row_no FROM (" & sql & ") stock_rows ORDER BY is_opening_balance DESC, sort_move_date, sort_move_id"
        ' Integer.MaxValue means no paging. Otherwise OFFSET/FETCH relies on the wrapper's ORDER
        ' BY, and the opening row takes offset 0 on the first page.
        If pageSize <> Integer.MaxValue Then sql &= " OFFSET " & offsetRows.ToString(Globalization.CultureInfo.InvariantCulture) & " ROWS FETCH NEXT " & pageSize.ToString(Globalization.CultureInfo.InvariantCulture) & " ROWS ONLY"
        Return sql
    End Function

    ''' <summary>
    ''' Shows the movement ledger for one pipe, optionally for one location and date range. It
    ''' returns pipeID, or an empty string when no pipe was chosen.
    ''' </summary>
    Public Function Fuc_Print_ReportPipeStockMovement(ByVal pipeID As String, ByVal pipeName As String, Optional ByVal locationID As Integer = 0, Optional ByVal locationName As String = "", Optional ByVal dateFrom? As DateTime = Nothing, Optional ByVal dateTo? As DateTime = Nothing) As String
        ' A blank pipe id stops here with a Thai warning, before any SQL is built or the form is
        ' touched.
        If pipeID.Trim = "" Then
            cm.msg_confirm("กรุณาเลือกสินค้าที่ต้องการพิมพ์รายงานความเคลื่อนไหวก่อน", "แจ้งเตือน")
            Return ""
        End If

        With frm_Repot_Print_Preview
            Cursor.Current = Cursors.WaitCursor

            ' Offset 0 with Integer.MaxValue fetches every row, so the printed report is never
            ' paged.
            cm.Sql = BuildPipeStockMovementSql(pipeID, locationID, 0, Integer.MaxValue, dateFrom, dateTo)

            Dim rpt As New ReportPipeStockMovement
            Dim cs As New Telerik.Reporting.SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cs.ConnectionString = cm.Cn_Report
                cs.SelectCommand = cm.Sql
            Else
                cs.ConnectionString = cm.Cn_Report2
                cs.SelectCommand = cm.Sql
            End If

            ' As in the balance report, the ledger SQL has already been copied into cs before
            ' cm.Sql is overwritten here.
            cm.Sql = "select * from tbl_shop"
            Dim dtShop As DataTable = cm.cmd_excuteTeDataTable
            If dtShop.Rows.Count > 0 Then
                Try
                    Dim b() As Byte = dtShop.Rows(0).Item("Pic")
                    Dim MonStrm As Stream = New MemoryStream(b)
                    rpt.PictureBox1.Value = System.Drawing.Image.FromStream(MonStrm)
                Catch ex As Exception
                    rpt.PictureBox1.Value = Nothing
                End Try
            End If

            rpt.txt_filter_detail.Value = BuildStockMovementFilterText(pipeID, pipeName, locationID, locationName)
            ' The period caption uses the untrimmed DateTime values, while the SQL uses only their
            ' date parts.
            rpt.txt_between.Value = BuildPipeStockMovementPeriodText(dateFrom, dateTo)
            rpt.DataSource = Nothing
            rpt.Table1.DataSource = cs
            .ReportViewer_PrintPreview.ReportSource = rpt
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
            Cursor.Current = Cursors.Default

        End With

        Return pipeID
    End Function

    ''' <summary>
    ''' Treats blank text and the fixed Thai "all" label, after trimming, as meaning no filter.
    ''' value must not be Nothing, since Trim is called on it directly.
    ''' </summary>
    Private Function IsAllFilterText(ByVal value As String) As Boolean
        Dim filterText As String = value.Trim()
        Return filterText = "" OrElse filterText = "ทั้งหมด"
    End Function

End Module
