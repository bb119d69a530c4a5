' Builds the print previews for the steel-pipe receipt list and the customer order list, plus the
' one-line filter summaries printed on these and other stock and cutting reports. Each print
' function reads the user's current filters straight from the matching list form and turns them
' into a SQL WHERE fragment. That fragment goes into one query that returns detail rows, per-month
' subtotal rows and a single grand-total row in display order. The query is handed to a Telerik
' SqlDataSource bound to the report's table, the shop header is loaded from tbl_shop, and the
' report is shown in a modal preview. The module-level Sql field is reused for both the report
' query and the shop lookup, so the order of those steps matters.
Imports DevExpress.XtraEditors
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports System.IO

Partial Module M_pipe_preview_report
    ''' <summary>
    ''' Builds the filter line for a stock balance report, joining each non-empty part with " | ".
    ''' The balance date is always added first. Type and category are skipped when blank or when
    ''' IsAllFilterText accepts them. For example, a product-summary view with search "abc" and no
    ''' date gives "เงื่อนไขรายงาน : คงเหลือ ณ วันที่: &lt;today&gt; | รูปแบบ: รวมตามสินค้า |
    ''' คำค้นหา: abc".
    ''' </summary>
    Private Function BuildStockBalanceFilterText(ByVal txt_search As String, ByVal pipe_type As String, ByVal category As String, Optional ByVal view_mode As String = "", Optional ByVal stock_end_date As Date = Nothing) As String
        Dim filters As New List(Of String)

        ' An omitted date parameter holds the Date default, which equals Nothing, so today is
        ' used. A supplied date has its time part dropped before it is formatted.
        Dim effective_end_date As Date = If(stock_end_date = Nothing, Today, stock_end_date.Date)
        filters.Add("คงเหลือ ณ วันที่: " & effective_end_date.ToString("dd/MM/yyyy"))

        If view_mode.Trim <> "" Then
            filters.Add("รูปแบบ: " & view_mode.Trim)
        End If

        If txt_search.Trim <> "" Then
            filters.Add("คำค้นหา: " & txt_search.Trim)
        End If

        If pipe_type.Trim <> "" AndAlso Not IsAllFilterText(pipe_type) Then
            filters.Add("ประเภท: " & pipe_type.Trim)
        End If

        If category.Trim <> "" AndAlso Not IsAllFilterText(category) Then
            filters.Add("หมวดหมู่: " & category.Trim)
        End If

        If filters.Count = 0 Then
            Return "เงื่อนไขรายงาน : ทั้งหมด"
        End If

        Return "เงื่อนไขรายงาน : " & String.Join(" | ", filters)
    End Function

    ''' <summary>
    ''' Only the exact trimmed text "รวมตามสินค้า" returns True. An empty mode or any other mode
    ''' returns False.
    ''' </summary>
    Private Function IsStockBalanceProductSummaryMode(ByVal view_mode As String) As Boolean
        Return view_mode.Trim = "รวมตามสินค้า"
    End Function

    ''' <summary>
    ''' Builds the filter line for a stock movement report. An empty product ID returns the "all"
    ''' text at once, so a location is never listed without a product. The product name is
    ''' preferred, with the raw ID used when the name is blank.
    ''' </summary>
    Private Function BuildStockMovementFilterText(ByVal pipeID As String, ByVal pipeName As String, Optional ByVal locationID As Integer = 0, Optional ByVal locationName As String = "") As String
        Dim filters As New List(Of String)

        If pipeID.Trim = "" Then
            Return "เงื่อนไขรายงาน : ทั้งหมด"
        End If

        If pipeName.Trim <> "" Then
            filters.Add("สินค้า: " & pipeName.Trim)
        Else
            filters.Add("รหัสสินค้าอ้างอิง: " & pipeID.Trim)
        End If

        ' A location ID of zero or less is treated as no location filter. When the ID is positive
        ' but its name is blank, the numeric ID is printed instead.
        If locationID > 0 Then
            If locationName.Trim <> "" Then
                filters.Add("สถานที่เก็บ: " & locationName.Trim)
            Else
                filters.Add("สถานที่เก็บ ID: " & locationID.ToString)
            End If
        End If

        Return "เงื่อนไขรายงาน : " & String.Join(" | ", filters)
    End Function

    ' -------------------------------------------------------------------
    ' ฟังก์ชันช่วยสร้างข้อความสรุป Filter สำหรับรายงานรับท่อเหล็กเข้า
    ' ใช้แสดงเป็นบรรทัด "เงื่อนไขรายงาน : ..." บนรายงาน
    ' -------------------------------------------------------------------
    Private Function BuildPipeReceiveFilterText(ByVal dateFrom As Date, ByVal dateTo As Date, ByVal txt_search As String, ByVal supplierName As String, ByVal receiveType As String) As String
        Dim filters As List(Of String) = New List(Of String)

        ' The date range is always the first entry, so the result never falls back to an "all"
        ' text the way the stock helpers can.
        filters.Add("วันที่รับ: " & dateFrom.ToString("dd/MM/yyyy") & " - " & dateTo.ToString("dd/MM/yyyy"))

        If txt_search.Trim <> "" Then
            filters.Add("คำค้นหา: " & txt_search.Trim)
        End If

        ' A supplier or receive type is listed only when it is not blank and IsAllFilterText does
        ' not accept it. The same test guards the SQL conditions in Fuc_Print_ReportPipeReceive,
        ' so the printed line and the query stay in step.
        If supplierName.Trim <> "" AndAlso Not IsAllFilterText(supplierName) Then
            filters.Add("ผู้จำหน่าย: " & supplierName.Trim)
        End If

        If receiveType.Trim <> "" AndAlso Not IsAllFilterText(receiveType) Then
            filters.Add("ประเภทรับเข้า: " & receiveType.Trim)
        End If

        Return "เงื่อนไขรายงาน : " & String.Join(" | ", filters)
    End Function

    ''' <summary>
    ''' Prints the steel-pipe receipt list with the filters currently set on frmPipeReceiveList. It
    ''' returns an empty string once the modal preview has been closed.
    ''' </summary>
    Function Fuc_Print_ReportPipeReceive() As String
        ' This is the form's default instance. The same preview window is reused on every call,
        ' and clearing frm at the end only clears this local reference.
        Dim frm As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        Dim dateFrom As Date
        Dim dateTo As Date
        Dim keyword As String
        Dim supplierName As String
        Dim receiveType As String
        Dim wherePart As String
        Dim filterText As String

        Cursor.Current = Cursors.WaitCursor

        ' -------------------------------------------------------------------
        ' 1) อ่านค่าเงื่อนไขจากหน้าจอ "รายการรับท่อเหล็กเข้า"
        ' -------------------------------------------------------------------
        dateFrom = frmPipeReceiveList.DateTimePicker1.Value.Date
        ' The values are read from the list form's own controls, so that form must already hold
        ' the user's choices. The trimmed texts are reused for both the SQL and the printed filter
        ' line.
        dateTo = frmPipeReceiveList.DateTimePicker2.Value.Date
        keyword = frmPipeReceiveList.txt_search.Text.Trim
        supplierName = frmPipeReceiveList.txt_suppiler_Name.Text.Trim
        receiveType = frmPipeReceiveList.Combo_receive_type.Text.Trim

        ' -------------------------------------------------------------------
        ' 2) สร้างเงื่อนไข WHERE ฝั่ง SQL ให้ตรงกับที่แสดงใน GridView
        '    ใช้ทั้งวันที่รับ + keyword + supplier + receive_type
        ' -------------------------------------------------------------------
        wherePart = "rcv.receive_date BETWEEN '" & M_gn.GetdateStart(dateFrom) & "' AND '" & M_gn.GetdateStart(dateTo) & "'"

        ' Single quotes are doubled so that a quote in the keyword does not end the N'...' literal
        ' it is pasted into. The N prefix keeps Thai text as Unicode.
        Dim safeKeyword As String = keyword.Replace("'", "''")
        If safeKeyword <> "" Then
            ' A receipt is kept when the keyword appears anywhere in any one of these eight header
            ' columns.
            wherePart &= "
                        AND (
                            rcv.receive_number LIKE N'%" & safeKeyword & "%'
                            OR rcv.receive_type LIKE N'%" & safeKeyword & "%'
                            OR rcv.receive_status LIKE N'%" & safeKeyword & "%'
                            OR rcv.payment_type LIKE N'%" & safeKeyword & "%'
                            OR rcv.payment_status LIKE N'%" & safeKeyword & "%'
                            OR rcv.supplier_invoice_no LIKE N'%" & safeKeyword & "%'
                            OR rcv.supplier_tax_invoice_no LIKE N'%" & safeKeyword & "%'
                            OR rcv.created_by LIKE N'%" & safeKeyword & "%'
                        )"
        End If

        ' The supplier uses an exact name match, unlike the keyword's partial LIKE match. A
        ' supplier text accepted by IsAllFilterText adds no condition at all.
        If supplierName <> "" AndAlso Not IsAllFilterText(supplierName) Then
            wherePart &= " AND spl.supplier_name = N'" & supplierName.Replace("'", "''") & "'"
        End If

        If receiveType <> "" AndAlso Not IsAllFilterText(receiveType) Then
            wherePart &= " AND rcv.receive_type = N'" & receiveType.Replace("'", "''") & "'"
        End If

        ' -------------------------------------------------------------------
        ' 3) สร้าง SQL ให้แต่ละแถว 1 ใบรับ (ไม่เอารายการสินค้า)
        '    และ SUM จำนวน น้ำหนัก รวม จ่าย VAT ยอดสุทธิ เหมือน GridView
        ' -------------------------------------------------------------------
        Sql = String.Format("
                    WITH ItemTotal AS (
                        SELECT
                            receive_id,
                            SUM(ISNULL(quantity, 0)) AS total_qty,
                            SUM(ISNULL(weight_actual_kg, 0)) AS total_weight_actual,
                            SUM(ISNULL(total_cost, 0)) AS total_cost
                        FROM tbl_pipe_receive_item
                        GROUP BY receive_id
                    ),
                    BillMain AS (
                        SELECT
                            FORMAT(rcv.receive_date, 'dd MMM yy', 'TH') AS receive_date_th,
                            rcv.receive_id,
                            rcv.receive_number,
                            rcv.receive_date,
                            rcv.receive_type,
                            ISNULL(spl.supplier_name, N'') AS supplier_name,
                            rcv.payment_type,
                            rcv.payment_status,
                            ISNULL(rcv.supplier_invoice_no, N'') AS supplier_invoice_no,
                            CASE WHEN rcv.supplier_invoice_date IS NULL THEN N'' ELSE FORMAT(rcv.supplier_invoice_date, 'dd MMM yy', 'TH') END AS supplier_invoice_date_th,
                            ISNULL(rcv.supplier_tax_invoice_no, N'') AS supplier_tax_invoice_no,
                            CASE WHEN rcv.supplier_tax_invoice_date IS NULL THEN N'' ELSE FORMAT(rcv.supplier_tax_invoice_date, 'dd MMM yy', 'TH') END AS supplier_tax_invoice_date_th,
                            ISNULL(rcv.credit_days, 0) AS credit_days,
                            CASE WHEN rcv.due_date IS NULL THEN N'' ELSE FORMAT(rcv.due_date, 'dd MMM yy', 'TH') END AS due_date_th,
                            CASE WHEN rcv.receive_type = N'ซื้อสินค้า' THEN 1 ELSE 0 END AS is_purchase_context,
                            rcv.receive_status,
                            rcv.created_by,
                            rcv.receive_remark,
                            ISNULL(item.total_qty, 0) AS total_qty,
                            ISNULL(item.total_weight_actual, 0) AS total_weight_actual,
                            ISNULL(rcv.total_cost_before_discount, 0) AS total_cost,
                            ISNULL(rcv.discount_amount, 0) AS discount_amount,
                            ISNULL(rcv.amount_after_discount, 0) AS amount_after_discount,
                            CASE WHEN ISNULL(rcv.vat_type, 0) = 1 THEN N'ใน' ELSE N'นอก' END AS vat_type_text,
                            ISNULL(rcv.vat_amount, 0) AS vat_amount,
                            ISNULL(rcv.net_total, 0) AS net_total,
                            CAST(FORMAT(rcv.receive_date, 'yyyy-MM-01') AS DATE) AS group_month,
                            1 AS rows_order
                        FROM tbl_pipe_receive_header rcv
                        LEFT JOIN tbl_pipe_supplier spl ON rcv.supplier_id = spl.supplier_id
                        LEFT JOIN ItemTotal item ON rcv.receive_id = item.receive_id
                        WHERE {0}
                    ),
                    MonthlySummary AS (
                        SELECT
                            NULL AS receive_date_th,
                            NULL AS receive_id,
                            NULL AS receive_number,
                            MIN(receive_date) AS receive_date,
                            NULL AS receive_type,
                            'รวม: (' + FORMAT(MIN(receive_date), 'MMM yy', 'TH') +')' AS supplier_name,
                            NULL AS payment_type,
                            NULL AS payment_status,
                            NULL AS supplier_invoice_no,
                            NULL AS supplier_invoice_date_th,
                            NULL AS supplier_tax_invoice_no,
                            NULL AS supplier_tax_invoice_date_th,
                            NULL AS credit_days,
                            NULL AS due_date_th,
                            0 AS is_purchase_context,
                            NULL AS receive_status,
                            NULL AS created_by,
                            NULL AS receive_remark,
                            SUM(total_qty) AS total_qty,
                            SUM(total_weight_actual) AS total_weight_actual,
                            SUM(total_cost) AS total_cost,
                            SUM(discount_amount) AS discount_amount,
                            SUM(amount_after_discount) AS amount_after_discount,
                            NULL AS vat_type_text,
                            SUM(vat_amount) AS vat_amount,
                            SUM(net_total) AS net_total,
                            CAST(FORMAT(MIN(receive_date), 'yyyy-MM-01') AS DATE) AS group_month,
                            2 AS rows_order
                        FROM BillMain
                        GROUP BY YEAR(receive_date), MONTH(receive_date)
                    ),
                    TotalSummary AS (
                        SELECT
                            NULL AS receive_date_th,
                            NULL AS receive_id,
                            NULL AS receive_number,
                            NULL AS receive_date,
                            NULL AS receive_type,
                           'รวมสุทธิ: ' AS supplier_name,
                            NULL AS payment_type,
                            NULL AS payment_status,
                            NULL AS supplier_invoice_no,
                            NULL AS supplier_invoice_date_th,
                            NULL AS supplier_tax_invoice_no,
                            NULL AS supplier_tax_invoice_date_th,
                            NULL AS credit_days,
                            NULL AS due_date_th,
                            0 AS is_purchase_context,
                            NULL AS receive_status,
                            NULL AS created_by,
                            NULL AS receive_remark,
                            ISNULL(SUM(total_qty), 0) AS total_qty,
                            ISNULL(SUM(total_weight_actual), 0) AS total_weight_actual,
                            ISNULL(SUM(total_cost), 0) AS total_cost,
                            ISNULL(SUM(discount_amount), 0) AS discount_amount,
                            ISNULL(SUM(amount_after_discount), 0) AS amount_after_discount,
                            NULL AS vat_type_text,
                            ISNULL(SUM(vat_amount), 0) AS vat_amount,
                            ISNULL(SUM(net_total), 0) AS net_total,
                            NULL AS group_month,
                            3 AS rows_order
                        FROM BillMain
                    )
                    SELECT * FROM (
                        SELECT * FROM BillMain
                        UNION ALL
                        SELECT * FROM MonthlySummary
                        UNION ALL
                        SELECT * FROM TotalSummary
                    ) AS AllRows
                    ORDER BY
                        CASE WHEN rows_order = 3 THEN 1 ELSE 0 END,
                        group_month DESC,
                        rows_order,
                        receive_date DESC,
                        receive_id DESC
                ", wherePart)

        ' -------------------------------------------------------------------
        ' 4) สร้าง report + dataset + filter_detail
        ' -------------------------------------------------------------------
        Dim cr As New ReportPipeReceive
        ' The SqlDataSource only stores the connection and the query text here. Telerik runs the
        ' query when the report is rendered.
        Dim db As New SqlDataSource

        ' แยก Connection String ตาม Settings
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            db.ConnectionString = Cn_Report
            db.SelectCommand = Sql
        Else
            db.ConnectionString = Cn_Report2
            db.SelectCommand = Sql
        End If

        ' ดึงข้อมูลร้านค้าจากฐานข้อมูล
        Sql = "select * from tbl_shop"
        Dim TBS As DataTable = cmd_excuteTeDataTable()
        ' Only the first row of tbl_shop is used. If the table is empty, the header fields keep
        ' whatever values the report layout gives them.
        If TBS.Rows.Count > 0 Then

            cr.txt_shop_name.Value = TBS.Rows(0).Item("Shop_Name").ToString
            cr.txt_shop_detail.Value = TBS.Rows(0).Item("Shop_Detail").ToString
            cr.txt_shop_add.Value = TBS.Rows(0).Item("Shop_Address").ToString
            cr.txt_shop_add2.Value = TBS.Rows(0).Item("Shop_Address2").ToString
            cr.txt_shop_phone_email.Value = TBS.Rows(0).Item("Shop_Phone").ToString & " " & TBS.Rows(0).Item("Shop_Email").ToString

            ' A DBNull or non-byte value in Pic fails the cast, and bytes that are not an image
            ' make FromStream throw. In both cases the logo is cleared instead of stopping the
            ' preview.
            Try
                Dim PictureShop() As Byte = TBS.Rows(0).Item("Pic")
                cr.PictureBox1.Value = Image.FromStream(New MemoryStream(PictureShop))
            Catch ex As Exception
                cr.PictureBox1.Value = Nothing
            End Try

        End If

        ' ส่ง Filter Detail ขึ้น Report
        filterText = BuildPipeReceiveFilterText(dateFrom, dateTo, keyword, supplierName, receiveType)
        cr.txt_filter_detail.Value = filterText

        ' The report itself gets no data. Only Table1 is bound to the SqlDataSource, so the
        ' receipt rows come from that table.
        cr.DataSource = Nothing
        cr.Table1.DataSource = db

        frm.ReportViewer_PrintPreview.ReportSource = cr
        frm.ReportViewer_PrintPreview.RefreshReport()
        ' ShowDialog blocks until the preview is closed. Only after that is the wait cursor reset.
        frm.ShowDialog()

        Cursor.Current = Cursors.Default
        frm = Nothing
        Return ""
    End Function

    ''' <summary>
    ''' Builds the filter line for the customer order list: the date range always, then the keyword
    ''' and order status when present. The status is skipped when it is blank or when
    ''' IsAllFilterText accepts it.
    ''' </summary>
    Private Function BuildPipeReportPipeCusOrderListFilterText(ByVal dateFrom As Date, ByVal dateTo As Date, ByVal txt_search As String, ByVal orderStatus As String) As String
        Dim filters As List(Of String) = New List(Of String)

        filters.Add("วันที่: " & dateFrom.ToString("dd/MM/yyyy") & " - " & dateTo.ToString("dd/MM/yyyy"))

        If txt_search.Trim <> "" Then
            filters.Add("คำค้นหา: " & txt_search.Trim)
        End If
        If orderStatus.Trim <> "" AndAlso Not IsAllFilterText(orderStatus) Then
            filters.Add("สถานะออเดอร์: " & orderStatus.Trim)
        End If

        Return "เงื่อนไขรายงาน : " & String.Join(" | ", filters)
    End Function

    ''' <summary>
    ''' Builds the filter line for a pipe cutting list in the same pattern, with the production
    ''' status in place of the order status.
    ''' </summary>
    Private Function BuildPipeCutListFilterText(ByVal dateFrom As Date, ByVal dateTo As Date, ByVal txt_search As String, ByVal productionStatus As String) As String
        Dim filters As List(Of String) = New List(Of String)

        filters.Add("วันที่: " & dateFrom.ToString("dd/MM/yyyy") & " - " & dateTo.ToString("dd/MM/yyyy"))

        If txt_search.Trim <> "" Then
            filters.Add("คำค้นหา: " & txt_search.Trim)
        End If

        If productionStatus.Trim <> "" AndAlso Not IsAllFilterText(productionStatus) Then
            filters.Add("สถานะใบตัด: " & productionStatus.Trim)
        End If

        Return "เงื่อนไขรายงาน : " & String.Join(" | ", filters)
    End Function

    ''' <summary>
    ''' Prints the customer order list with the filters currently set on frmPipeCustomerOrderList.
    ''' It follows the same steps as the receipt report: read filters, build the WHERE fragment and
    ''' query, bind the data source, load the shop header, then show the preview modally.
    ''' </summary>
    Function Fuc_Print_ReportPipeCus_order_list() As String
        Dim frm As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        Dim dateFrom As Date
        Dim dateTo As Date
        Dim keyword As String
        Dim customerName As String
        Dim customerOrderStatus As String
        Dim wherePart As String
        Dim filterText As String

        Cursor.Current = Cursors.WaitCursor

        dateFrom = frmPipeCustomerOrderList.DateTimePicker1.Value.Date
        dateTo = frmPipeCustomerOrderList.DateTimePicker2.Value.Date
        keyword = frmPipeCustomerOrderList.txt_search.Text.Trim
        ' CustomerID is turned into text so it can be pasted into the SQL. The CDbl check further
        ' down reads it back as a number.
        customerName = CStr(frmPipeCustomerOrderList.CustomerID)
        customerOrderStatus = frmPipeCustomerOrderList.Combo_order_status.Text.Trim

        wherePart = "ord.customer_order_date BETWEEN '" & M_gn.GetdateStart(dateFrom) & "' AND '" & M_gn.GetdateStart(dateTo) & "'"

        ' The keyword was already trimmed when read. Doubling single quotes keeps it inside the
        ' N'%...%' literals.
        Dim safeKeyword As String = keyword.Trim.Replace("'", "''")
        If safeKeyword <> "" Then
            ' Customer code and name come from the joined customer row, so an order is also found
            ' by its customer's details.
            wherePart &= "
                    AND (
                        ord.customer_order_number LIKE N'%" & safeKeyword & "%'
                        OR ord.customer_reference_no LIKE N'%" & safeKeyword & "%'
                        OR ord.order_status LIKE N'%" & safeKeyword & "%'
                        OR ord.payment_type LIKE N'%" & safeKeyword & "%'
                        OR cus.customer_code LIKE N'%" & safeKeyword & "%'
                        OR cus.customer_name LIKE N'%" & safeKeyword & "%'
                        OR ord.created_by LIKE N'%" & safeKeyword & "%'
                    )"
        End If

        ' A customer ID of zero or less adds no customer condition, so orders for all customers
        ' are listed. A positive ID restricts the list to that customer's orders.
        If CDbl(customerName) > 0 Then
            wherePart &= " AND ord.customer_id = " & customerName
        End If

        ' The order status is compared against the literal "ทั้งหมด" here, not through
        ' IsAllFilterText. Any other non-empty status becomes an exact match on order_status.
        If customerOrderStatus <> "" AndAlso customerOrderStatus <> "ทั้งหมด" Then
            wherePart &= " AND ord.order_status = N'" & customerOrderStatus.Replace("'", "''") & "'"
        End If

        ' BaseData pre-sums item quantities per order, so each order header still gives one row.
        ' Cash payments, written in Thai or as "Cash", get a blank due date and zero credit days.
        ' The final SELECT stacks three row types: DETAIL rows, one MONTH_TOTAL row per month_key,
        ' and one GRAND_TOTAL row. Because the grand total aggregates without GROUP BY, it appears
        ' even when no orders match.
        Sql = String.Format("
                WITH ItemTotal AS (
                    SELECT
                        customer_order_id,
                        SUM(ISNULL(quantity_ordered, 0)) AS total_qty
                    FROM tbl_pipe_customer_order_item
                    GROUP BY customer_order_id
                ),
                BaseData AS (
                    SELECT
                        ord.customer_order_id,
                        ord.customer_order_date,
                        FORMAT(ord.customer_order_date, 'dd MMM yy', 'TH') AS order_date_th,
                        FORMAT(ord.customer_order_date, 'yyyyMM') AS month_key,
                        FORMAT(ord.customer_order_date, 'MMMM yyyy', 'TH') AS month_name_th,
                        CASE WHEN ord.required_date IS NULL THEN N'' ELSE FORMAT(ord.required_date, 'dd MMM yy', 'TH') END AS required_date_th,
                        CASE
                            WHEN ISNULL(ord.payment_type, N'') IN (N'เงินสด', N'Cash') THEN N''
                            WHEN ord.due_date IS NULL THEN N''
                            ELSE FORMAT(ord.due_date, 'dd MMM yy', 'TH')
                        END AS due_date_th,
                        ord.customer_order_number,
                        " & BuildPipeCustomerDisplaySql("cus") & " AS customer_name,
                        ISNULL(ord.customer_reference_no, N'') AS customer_reference_no,
                        ISNULL(item.total_qty, 0) AS total_qty,
                        ISNULL(ord.total_before_discount, 0) AS total_before_discount,
                        ISNULL(ord.discount_amount, 0) AS discount_amount,
                        ISNULL(ord.amount_after_discount, 0) AS amount_after_discount,
                        CASE WHEN ISNULL(ord.vat_type, 0) = 1 THEN N'IN' ELSE N'OUT' END AS vat_type_text,
                        ISNULL(ord.vat_amount, 0) AS vat_amount,
                        ISNULL(ord.net_total, 0) AS net_total,
                        ISNULL(ord.order_status, N'') AS order_status,
                        ISNULL(ord.payment_type, N'') AS payment_type,
                        CASE
                            WHEN ISNULL(ord.payment_type, N'') IN (N'เงินสด', N'Cash') THEN 0
                            ELSE ISNULL(ord.credit_days, 0)
                        END AS credit_days,
                        ISNULL(ord.created_by, N'') AS created_by,
                        ISNULL(ord.order_remark, N'') AS order_remark
                    FROM tbl_pipe_customer_order_header ord
                    LEFT JOIN tbl_pipe_customer cus ON ord.customer_id = cus.customer_id
                    LEFT JOIN ItemTotal item ON ord.customer_order_id = item.customer_order_id
                    WHERE {0}
                )
                SELECT *
                FROM (
                SELECT
                    N'DETAIL' AS row_type,
                    month_key,
                    1 AS row_sort,
                    customer_order_id,
                    order_date_th,
                    required_date_th,
                    due_date_th,
                    customer_order_number,
                    customer_name,
                    customer_reference_no,
                    total_qty,
                    total_before_discount,
                    discount_amount,
                    amount_after_discount,
                    vat_type_text,
                    vat_amount,
                    net_total,
                    order_status,
                    payment_type,
                    credit_days,
                    created_by,
                    order_remark
                FROM BaseData
                UNION ALL
                SELECT
                    N'MONTH_TOTAL' AS row_type,
                    month_key,
                    2 AS row_sort,
                    NULL AS customer_order_id,
                    N'' AS order_date_th,
                    N'' AS required_date_th,
                    N'' AS due_date_th,
                    N'รวมรายเดือน' AS customer_order_number,
                    month_name_th AS customer_name,
                    N'' AS customer_reference_no,
                    SUM(total_qty),
                    SUM(total_before_discount),
                    SUM(discount_amount),
                    SUM(amount_after_discount),
                    N'' AS vat_type_text,
                    SUM(vat_amount),
                    SUM(net_total),
                    N'' AS order_status,
                    N'' AS payment_type,
                    0 AS credit_days,
                    N'' AS created_by,
                    N'' AS order_remark
                FROM BaseData
                GROUP BY month_key, month_name_th
                UNION ALL
                SELECT
                    N'GRAND_TOTAL' AS row_type,
                    N'999999' AS month_key,
                    3 AS row_sort,
                    NULL AS customer_order_id,
                    N'' AS order_date_th,
                    N'' AS required_date_th,
                    N'' AS due_date_th,
                    N'รวมสุทธิ' AS customer_order_number,
                    N'' AS customer_name,
                    N'' AS customer_reference_no,
                    SUM(total_qty),
                    SUM(total_before_discount),
                    SUM(discount_amount),
                    SUM(amount_after_discount),
                    N'' AS vat_type_text,
                    SUM(vat_amount),
                    SUM(net_total),
                    N'' AS order_status,
                    N'' AS payment_type,
                    0 AS credit_days,
                    N'' AS created_by,
                    N'' AS order_remark
                FROM BaseData
                ) AS AllRows
                ORDER BY
                    CASE WHEN row_sort = 3 THEN 1 ELSE 0 END,
                    month_key DESC,
                    row_sort,
                    customer_order_id DESC
            ", wherePart)

        ' The report gets the same connection choice, shop header and logo handling as the receipt
        ' report.
        Dim cr As New ReportPipeCus_order_list
        Dim db As New SqlDataSource

        ' แยก Connection String ตาม Settings
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            db.ConnectionString = Cn_Report
            db.SelectCommand = Sql
        Else
            db.ConnectionString = Cn_Report2
            db.SelectCommand = Sql
        End If

        ' ดึงข้อมูลร้านค้าจากฐานข้อมูล
        Sql = "select * from tbl_shop"
        Dim TBS As DataTable = cmd_excuteTeDataTable()
        If TBS.Rows.Count > 0 Then

            cr.txt_shop_name.Value = TBS.Rows(0).Item("Shop_Name").ToString
            cr.txt_shop_detail.Value = TBS.Rows(0).Item("Shop_Detail").ToString
            cr.txt_shop_add.Value = TBS.Rows(0).Item("Shop_Address").ToString
            cr.txt_shop_add2.Value = TBS.Rows(0).Item("Shop_Address2").ToString
            cr.txt_shop_phone_email.Value = TBS.Rows(0).Item("Shop_Phone").ToString & " " & TBS.Rows(0).Item("Shop_Email").ToString

            ' A logo that is missing or cannot be decoded leaves the picture empty rather than
            ' stopping the print.
            Try
                Dim PictureShop() As Byte = TBS.Rows(0).Item("Pic")
                cr.PictureBox1.Value = Image.FromStream(New MemoryStream(PictureShop))
            Catch ex As Exception
                cr.PictureBox1.Value = Nothing
            End Try

        End If

        ' The customer ID is not passed here. The printed filter line shows only the dates,
        ' keyword and status.
        filterText = BuildPipeReportPipeCusOrderListFilterText(dateFrom, dateTo, keyword, customerOrderStatus)
        cr.txt_filter_detail.Value = filterText

        ' The report-level source is cleared, and Table1 alone reads the order rows through the
        ' SqlDataSource when the preview renders.
        cr.DataSource = Nothing
        cr.Table1.DataSource = db

        frm.ReportViewer_PrintPreview.ReportSource = cr
        frm.ReportViewer_PrintPreview.RefreshReport()
        frm.ShowDialog()

        ' This runs only after the modal preview closes. The function always returns an empty
        ' string.
        Cursor.Current = Cursors.Default
        frm = Nothing
        Return ""
    End Function

End Module
