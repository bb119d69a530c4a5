' Builds and shows two receipt reports from the filter controls of a receipt list form and a
' receipt item form, and declares a plain holder for one pipe stock movement. Each print function
' turns the form's date range, customer and status choices into a WHERE clause and splices it into
' a CTE query. That query appends subtotal and grand-total rows and fixes the row order itself, so
' the report receives detail and total rows already interleaved. The query text goes into the
' shared Sql variable and is passed, with a filter caption, to ShowPipeTableReport.
Imports DevExpress.XtraEditors
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms
Partial Module M_pipe_preview_report

    ''' <summary>
    ''' Prints the header-level receipt list, one row per receipt plus monthly and overall totals of
    ''' received_amount, and always returns an empty string.
    ''' </summary>
    Public Function Fuc_Print_ReportPipeReceipet_list() As String

        Dim whereClause As String = "WHERE rh.receipt_date BETWEEN '" & GetdateStart(frmPipeReceipet_list.DateTimePicker1.Value.Date) & "' AND '" & GetdateStart(frmPipeReceipet_list.DateTimePicker2.Value.Date) & "'"

        ' A CustomerID of zero or less adds no customer condition, so every customer is included;
        ' the value is an Integer and goes into the SQL text unquoted.
        If frmPipeReceipet_list.CustomerID > 0 Then
            whereClause &= " AND rh.customer_id = " & frmPipeReceipet_list.CustomerID.ToString()
        End If

        ' A blank status or one that IsAllFilterText accepts adds no condition. Otherwise the
        ' combo's display text is mapped to its stored code, and quotes are doubled so the code
        ' fits inside an N'' literal. ISNULL lets a null status match an empty code.
        If frmPipeReceipet_list.Combo_receipt_status.Text.Trim() <> "" AndAlso Not IsAllFilterText(frmPipeReceipet_list.Combo_receipt_status.Text.Trim()) Then
            whereClause &= " AND ISNULL(rh.receipt_status, N'') = N'" & GetPipeReceiptStatusCode(frmPipeReceipet_list.Combo_receipt_status.Text).Replace("'", "''") & "'"
        End If

        ' The first ORDER BY term pushes the grand total (sort_group 2) to the end. Months then
        ' run newest first, and within a month sort_group puts detail rows (0) before the month
        ' total (1). For months 202402 and 202401 the order is: receipts of 202402 with the
        ' highest receipt_id first, the 202402 total, the 202401 receipts, the 202401 total, then
        ' the grand total.
        Sql = "
WITH base_data AS (
    SELECT rh.receipt_id, rh.receipt_number, rh.receipt_date, FORMAT(rh.receipt_date, 'dd MMM yy', 'TH') AS receipt_date_th,
           CONVERT(CHAR(6), rh.receipt_date, 112) AS doc_month_key, FORMAT(rh.receipt_date, 'MMM yy', 'th-TH') AS doc_month_th,
           ISNULL(rh.billing_number, N'') AS billing_number, " & BuildPipeCustomerDisplaySql("cus") & " AS customer_name,
           ISNULL(rh.payment_method, N'') AS payment_method, FORMAT(rh.payment_date, 'dd MMM yy', 'TH') AS payment_date_th,
           ISNULL(rh.received_amount, 0) AS received_amount, " & BuildPipeReceiptStatusDisplaySql("rh.receipt_status") & " AS receipt_status, ISNULL(rh.receipt_remark, N'') AS receipt_remark
    FROM tbl_pipe_receipt_header rh
    LEFT JOIN tbl_pipe_customer cus ON rh.customer_id = cus.customer_id
    " & whereClause & "
), report_data AS (
    SELECT 0 AS sort_group, receipt_id AS sort_id, doc_month_key, receipt_number, receipt_date_th, billing_number, customer_name, payment_method, payment_date_th, received_amount, receipt_status, receipt_remark FROM base_data
    UNION ALL SELECT 1, 0, doc_month_key, N'รวมเดือน ' + MAX(doc_month_th), N'', N'', N'', N'', N'', SUM(received_amount), N'', N'' FROM base_data GROUP BY doc_month_key
    UNION ALL SELECT 2, 0, N'', N'รวมทั้งหมด', N'', N'', N'', N'', N'', SUM(received_amount), N'', N'' FROM base_data
)
SELECT receipt_date_th, receipt_number, billing_number, customer_name, payment_method, payment_date_th, received_amount, receipt_status, receipt_remark
FROM report_data
ORDER BY CASE WHEN sort_group = 2 THEN 1 ELSE 0 END, doc_month_key DESC, sort_group, sort_id DESC"

        ' The caption shown on the report is built from the same form's controls as the query.
        Dim reportFilterText As String = BuildPipeReportFilterText(frmPipeReceipet_list.DateTimePicker1.Value.Date,
                                                                  frmPipeReceipet_list.DateTimePicker2.Value.Date,
                                                                  frmPipeReceipet_list.txt_search.Text,
                                                                  frmPipeReceipet_list.Combo_receipt_status.Text,
                                                                  frmPipeReceipet_list.txt_cus_name.Text)
        ShowPipeTableReport(New ElvoVio._0._0.ReportPipeReceipet_list, Sql, reportFilterText)
        Return ""
    End Function

    ''' <summary>
    ''' Prints one row per receipt item with its invoice number, plus per-customer, monthly and
    ''' overall totals of paid_amount. Its filters are the same as the list report's but read from
    ''' the item form.
    ''' </summary>
    Public Function Fuc_Print_ReportPipeReceipet_item() As String

        Dim whereClause As String = "WHERE rh.receipt_date BETWEEN '" & GetdateStart(frmPipeReceipet_item.DateTimePicker1.Value.Date) & "' AND '" & GetdateStart(frmPipeReceipet_item.DateTimePicker2.Value.Date) & "'"

        If frmPipeReceipet_item.CustomerID > 0 Then
            whereClause &= " AND rh.customer_id = " & frmPipeReceipet_item.CustomerID.ToString()
        End If

        If frmPipeReceipet_item.Combo_receipt_status.Text.Trim() <> "" AndAlso Not IsAllFilterText(frmPipeReceipet_item.Combo_receipt_status.Text.Trim()) Then
            whereClause &= " AND ISNULL(rh.receipt_status, N'') = N'" & GetPipeReceiptStatusCode(frmPipeReceipet_item.Combo_receipt_status.Text).Replace("'", "''") & "'"
        End If

        ' Within each month, rows are grouped by customer name ascending. row_sort puts a
        ' customer's items (0) before that customer's subtotal (1), and the month total
        ' (sort_group 1) comes after every customer in the month. ROW_NUMBER uses the same keys as
        ' the final ORDER BY, so row_no counts detail rows 1, 2, 3… straight down the printed
        ' order. Every total row gets NULL for row_no.
        Sql = "
WITH base_data AS (
    SELECT ri.receipt_item_id, rh.receipt_id, rh.receipt_date,
           FORMAT(rh.receipt_date, 'dd MMM yy', 'TH') AS receipt_date_th,
           CONVERT(CHAR(6), rh.receipt_date, 112) AS doc_month_key,
           FORMAT(rh.receipt_date, 'MMM yy', 'th-TH') AS doc_month_th,
           ISNULL(rh.receipt_number, N'') AS receipt_number, ISNULL(rh.billing_number, N'') AS billing_number,
           ISNULL(iv.iv_number, N'') AS iv_number,
           " & BuildPipeCustomerDisplaySql("cus") & " AS customer_name,
           ISNULL(cus.customer_name, N'') AS customer_sort,
           ISNULL(NULLIF(cus.customer_short_name, N''), ISNULL(cus.customer_name, N'')) AS customer_short_display,
           ISNULL(rh.payment_method, N'') AS payment_method, ISNULL(ri.paid_amount, 0) AS paid_amount
    FROM tbl_pipe_receipt_item ri
    INNER JOIN tbl_pipe_receipt_header rh ON ri.receipt_id = rh.receipt_id
    LEFT JOIN tbl_pipe_iv_header iv ON ri.iv_id = iv.iv_id
    LEFT JOIN tbl_pipe_customer cus ON rh.customer_id = cus.customer_id
    " & whereClause & "
), report_data AS (
    SELECT 0 AS sort_group, customer_sort, 0 AS row_sort, receipt_id AS sort_id, receipt_item_id AS item_sort_id, doc_month_key,
           ROW_NUMBER() OVER (ORDER BY doc_month_key DESC, customer_sort ASC, receipt_id DESC, receipt_item_id) AS row_no,
           receipt_date_th, receipt_number, billing_number, iv_number, customer_name, payment_method, paid_amount
    FROM base_data
    UNION ALL
    SELECT 0, customer_sort, 1, 0, 0, doc_month_key, NULL, N'', N'รวม ' + MAX(customer_short_display), N'', N'', MAX(customer_short_display), N'', SUM(paid_amount)
    FROM base_data GROUP BY doc_month_key, customer_sort
    UNION ALL
    SELECT 1, N'', 0, 0, 0, doc_month_key, NULL, N'', N'รวมเดือน ' + MAX(doc_month_th), N'', N'', N'', N'', SUM(paid_amount)
    FROM base_data GROUP BY doc_month_key
    UNION ALL
    SELECT 2, N'', 0, 0, 0, N'', NULL, N'', N'รวมทั้งหมด', N'', N'', N'', N'', SUM(paid_amount)
    FROM base_data
)
SELECT row_no, receipt_date_th, receipt_number, billing_number, iv_number, customer_name, payment_method, paid_amount
FROM report_data
ORDER BY CASE WHEN sort_group = 2 THEN 1 ELSE 0 END, doc_month_key DESC, sort_group, customer_sort ASC, row_sort ASC, sort_id DESC, item_sort_id"

        Dim reportFilterText As String = BuildPipeReportFilterText(frmPipeReceipet_item.DateTimePicker1.Value.Date,
                                                                  frmPipeReceipet_item.DateTimePicker2.Value.Date,
                                                                  frmPipeReceipet_item.txt_search.Text,
                                                                  frmPipeReceipet_item.Combo_receipt_status.Text,
                                                                  frmPipeReceipet_item.txt_cus_name.Text)
        ShowPipeTableReport(New ElvoVio._0._0.ReportPipeReceipet_item, Sql, reportFilterText)
        Return ""
    End Function

End Module

''' <summary>
''' Holds the values for one stock movement of a pipe: date, pipe, quantity, standard and actual
''' weight, remark and creator.
''' </summary>
Class PipeStockMovement
    Friend Property MoveDate As DateTime
    Friend Property PipeID As Integer
    ''' <summary>
    ''' These three are typed Object and default to DBNull.Value, so an unset warehouse, location or
    ''' stage stays a database null rather than becoming Nothing or zero.
    ''' </summary>
    Friend Property WarehouseID As Object = DBNull.Value
    Friend Property LocationID As Object = DBNull.Value
    Friend Property PipeStage As Object = DBNull.Value
    ''' <summary>
    ''' A new movement is an inbound one ("IN") with zero quantity and weights until these are set.
    ''' </summary>
    Friend Property MoveType As String = "IN"
    Friend Property Quantity As Decimal = 0D
    Friend Property WeightStd As Decimal = 0D
    Friend Property WeightActual As Decimal = 0D
    Friend Property Remark As String = ""
    Friend Property CreatedBy As String = ""
End Class
