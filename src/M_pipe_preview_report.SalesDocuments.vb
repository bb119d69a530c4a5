' Builds and shows the pipe sale, invoice and billing reports, each as one SQL query that lists
' documents or their items with month subtotals and a grand total. Each method reads its filters
' from a list form and turns them into a WHERE clause. It splices that clause and some display
' expressions into a query held in the shared Sql variable. It then passes that query to
' ShowPipeTableReport with a matching report object and a filter caption. Sale and invoice reports
' share BuildSaleWhere by passing a table alias and column names, while the billing reports build
' their WHERE inline.
Partial Module M_pipe_preview_report

    ''' <summary>
    ''' Lists one row per sale header with its items' quantity and amount summed, newest month
    ''' first, each month followed by its subtotal and the list ending with a grand total.
    ''' </summary>
    Public Function Fuc_Print_ReportPipeSale_list() As String
        ' BuildSaleWhere takes the alias and the status and date column names, so the same filter
        ' logic targets tbl_pipe_sale_header here and tbl_pipe_iv_header in the invoice reports.
        Dim whereSql As String = BuildSaleWhere(frmPipeSale_list.DateTimePicker1.Value.Date, frmPipeSale_list.DateTimePicker2.Value.Date, frmPipeSale_list.CustomerID, frmPipeSale_list.Combo_sale_status.Text, frmPipeSale_list.txt_search.Text, "sale", "sale_status", "sale_date")

        ' A header with no items still appears, with 0 quantity and amount, through the LEFT JOIN
        ' and ISNULL. Every non-aggregated column, including whatever BuildPipeCustomerDisplaySql
        ' and BuildPipeSaleStatusDisplaySql insert, must stay in the GROUP BY. doc_month_key is
        ' style 112 cut to six characters, so 15 May 2024 gives '202405'. The CASE puts the grand
        ' total (group 2) last. Months then sort descending, details (0) before the month subtotal
        ' (1), highest sale_id first. The result is the 202405 rows, the 202405 subtotal, the
        ' 202404 rows, the 202404 subtotal, then the grand total.
        Sql = "
WITH base_data AS (
    SELECT sale.sale_id, sale.sale_number, sale.sale_date, FORMAT(sale.sale_date, 'dd MMM yy', 'TH') AS sale_date_th,
           CONVERT(CHAR(6), sale.sale_date, 112) AS doc_month_key, FORMAT(sale.sale_date, 'MMM yy', 'th-TH') AS doc_month_th,
           ISNULL(sale.customer_order_number, N'') AS customer_order_number,
           " & BuildPipeCustomerDisplaySql("cus") & " AS customer_name,
           ISNULL(SUM(itm.quantity), 0) AS total_qty, ISNULL(SUM(itm.total_amount), 0) AS total_amount,
           ISNULL(sale.vat_amount, 0) AS vat_amount, ISNULL(sale.net_total, 0) AS net_total,
           ISNULL(sale.payment_type, N'') AS payment_type, " & BuildPipeSaleStatusDisplaySql("sale.sale_status") & " AS sale_status,
           ISNULL(sale.sale_remark, N'') AS sale_remark
    FROM tbl_pipe_sale_header sale
    LEFT JOIN tbl_pipe_sale_item itm ON sale.sale_id = itm.sale_id
    LEFT JOIN tbl_pipe_customer cus ON sale.customer_id = cus.customer_id
    " & whereSql & "
    GROUP BY sale.sale_id, sale.sale_number, sale.sale_date, sale.customer_order_number, cus.customer_short_name, cus.customer_name, sale.vat_amount, sale.net_total, sale.payment_type, sale.sale_status, sale.sale_remark
), report_data AS (
    SELECT 0 AS sort_group, sale_id AS sort_id, doc_month_key, sale_number, sale_date_th, customer_order_number, customer_name, total_qty, total_amount, vat_amount, net_total, payment_type, sale_status, sale_remark FROM base_data
    UNION ALL SELECT 1, 0, doc_month_key, N'รวมเดือน ' + MAX(doc_month_th), N'', N'', N'', SUM(total_qty), SUM(total_amount), SUM(vat_amount), SUM(net_total), N'', N'', N'' FROM base_data GROUP BY doc_month_key
    UNION ALL SELECT 2, 0, N'', N'รวมทั้งหมด', N'', N'', N'', SUM(total_qty), SUM(total_amount), SUM(vat_amount), SUM(net_total), N'', N'', N'' FROM base_data
)
SELECT sale_date_th, sale_number, customer_order_number, customer_name, total_qty, total_amount, vat_amount, net_total, payment_type, sale_status, sale_remark
FROM report_data
ORDER BY CASE WHEN sort_group = 2 THEN 1 ELSE 0 END, doc_month_key DESC, sort_group, sort_id DESC"

        ' The caption describes the form's current filters, which are the dates, search text,
        ' status text and customer name, and is printed with the data.
        ShowPipeTableReport(New ReportPipeSale_list(), Sql, BuildPipeReportFilterText(frmPipeSale_list.DateTimePicker1.Value.Date, frmPipeSale_list.DateTimePicker2.Value.Date, frmPipeSale_list.txt_search.Text, frmPipeSale_list.Combo_sale_status.Text, frmPipeSale_list.txt_cus_name.Text))
        ' Always returns an empty string; the report is shown as a side effect of
        ' ShowPipeTableReport.
        Return ""
    End Function

    ''' <summary>
    ''' Item-level version of the sale list: one numbered row per sale item, a subtotal per customer
    ''' within each month, a subtotal per month and a grand total.
    ''' </summary>
    Public Function Fuc_Print_ReportPipeSale_item() As String
        Dim whereSql As String = BuildSaleWhere(frmPipeSale_item.DateTimePicker1.Value.Date, frmPipeSale_item.DateTimePicker2.Value.Date, frmPipeSale_item.CustomerID, frmPipeSale_item.Combo_sale_status.Text, frmPipeSale_item.txt_search.Text, "sale", "sale_status", "sale_date")
        ' The product filter text is appended directly after the BuildSaleWhere output, so it has
        ' to continue that WHERE clause.
        whereSql &= frmPipeSale_item.BuildProductFilterSql()

        ' total_weight_actual multiplies the per-unit weight by quantity, so 30 kg times 4 pieces
        ' gives 120. ROW_NUMBER uses the same keys as the final sort, so detail rows number 1, 2,
        ' 3 down the printout without restarting per month, and subtotal rows get NULL. Customer
        ' subtotals group by month and full customer name and take row_sort 1 to follow that
        ' customer's items. They put their label in the sale_number column and show 0 for the
        ' per-unit weight and price, which are not summed.
        Sql = "
WITH base_data AS (
    SELECT itm.sale_item_id, sale.sale_id, sale.sale_date,
           FORMAT(sale.sale_date, 'dd MMM yy', 'TH') AS sale_date_th,
           CONVERT(CHAR(6), sale.sale_date, 112) AS doc_month_key,
           FORMAT(sale.sale_date, 'MMM yy', 'th-TH') AS doc_month_th,
           ISNULL(sale.sale_number, N'') AS sale_number,
           ISNULL(sale.customer_order_number, N'') AS customer_order_number,
           " & BuildPipeCustomerDisplaySql("cus") & " AS customer_name,
           ISNULL(cus.customer_name, N'') AS customer_sort,
           ISNULL(NULLIF(cus.customer_short_name, N''), ISNULL(cus.customer_name, N'')) AS customer_short_display,
           ISNULL(prd.pipe_code, N'') AS pipe_code, ISNULL(prd.pipe_name, N'') AS pipe_name,
           ISNULL(itm.quantity, 0) AS quantity,
           ISNULL(itm.weight_actual_kg, 0) AS weight_actual_kg,
           ISNULL(itm.weight_actual_kg, 0) * ISNULL(itm.quantity, 0) AS total_weight_actual,
           ISNULL(itm.unit_price, 0) AS unit_price, ISNULL(itm.total_amount, 0) AS total_amount
    FROM tbl_pipe_sale_item itm
    INNER JOIN tbl_pipe_sale_header sale ON itm.sale_id = sale.sale_id
    LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
    LEFT JOIN tbl_pipe_customer cus ON sale.customer_id = cus.customer_id
    " & whereSql & "
), report_data AS (
    SELECT 0 AS sort_group, customer_sort, 0 AS row_sort, sale_id AS sort_id, sale_item_id AS item_sort_id, doc_month_key,
           ROW_NUMBER() OVER (ORDER BY doc_month_key DESC, customer_sort ASC, sale_id DESC, sale_item_id) AS row_no,
           sale_date_th, sale_number, customer_order_number, customer_name, customer_short_display AS customer_short_name, pipe_code, pipe_name, quantity, weight_actual_kg, total_weight_actual, unit_price, total_amount
    FROM base_data
    UNION ALL
    SELECT 0, customer_sort, 1, 0, 0, doc_month_key, NULL, N'', N'รวม ' + MAX(customer_short_display), N'', MAX(customer_short_display), MAX(customer_short_display), N'', N'', SUM(quantity), 0, SUM(total_weight_actual), 0, SUM(total_amount)
    FROM base_data GROUP BY doc_month_key, customer_sort
    UNION ALL
    SELECT 1, N'', 0, 0, 0, doc_month_key, NULL, N'', N'รวมเดือน ' + MAX(doc_month_th), N'', N'', N'', N'', N'', SUM(quantity), 0, SUM(total_weight_actual), 0, SUM(total_amount)
    FROM base_data GROUP BY doc_month_key
    UNION ALL
    SELECT 2, N'', 0, 0, 0, N'', NULL, N'', N'รวมทั้งหมด', N'', N'', N'', N'', N'', SUM(quantity), 0, SUM(total_weight_actual), 0, SUM(total_amount)
    FROM base_data
)
SELECT row_no, sale_date_th, sale_number, customer_order_number, customer_name, customer_short_name, pipe_code, pipe_name, quantity, weight_actual_kg, total_weight_actual, unit_price, total_amount
FROM report_data
ORDER BY CASE WHEN sort_group = 2 THEN 1 ELSE 0 END, doc_month_key DESC, sort_group, customer_sort ASC, row_sort ASC, sort_id DESC, item_sort_id"

        ' Only the report class and source form differ from the sale list call.
        ShowPipeTableReport(New ReportPipeSale_item(), Sql, BuildPipeReportFilterText(frmPipeSale_item.DateTimePicker1.Value.Date, frmPipeSale_item.DateTimePicker2.Value.Date, frmPipeSale_item.txt_search.Text, frmPipeSale_item.Combo_sale_status.Text, frmPipeSale_item.txt_cus_name.Text))
        Return ""
    End Function

    ''' <summary>
    ''' Same layout as the sale list, but over invoice headers and items, showing the linked sale
    ''' number in place of the customer order number.
    ''' </summary>
    Public Function Fuc_Print_ReportPipeInvoice_list() As String
        ' Passing "iv" and the invoice columns makes BuildSaleWhere filter on invoice date and
        ' invoice status.
        Dim whereSql As String = BuildSaleWhere(frmPipeInvoice_list.DateTimePicker1.Value.Date, frmPipeInvoice_list.DateTimePicker2.Value.Date, frmPipeInvoice_list.CustomerID, frmPipeInvoice_list.Combo_iv_status.Text, frmPipeInvoice_list.txt_search.Text, "iv", "iv_status", "iv_date")

        ' vat_amount and net_total come from the header. They add up correctly in the month and
        ' grand totals because base_data holds one row per iv_id after the GROUP BY. The grouping
        ' rule and the sort order match the sale list query.
        Sql = "
WITH base_data AS (
    SELECT iv.iv_id, iv.iv_number, iv.iv_date, FORMAT(iv.iv_date, 'dd MMM yy', 'TH') AS iv_date_th,
           CONVERT(CHAR(6), iv.iv_date, 112) AS doc_month_key, FORMAT(iv.iv_date, 'MMM yy', 'th-TH') AS doc_month_th,
           ISNULL(iv.sale_number, N'') AS sale_number, " & BuildPipeCustomerDisplaySql("cus") & " AS customer_name,
           ISNULL(SUM(itm.quantity), 0) AS total_qty, ISNULL(SUM(itm.total_amount), 0) AS total_amount,
           ISNULL(iv.vat_amount, 0) AS vat_amount, ISNULL(iv.net_total, 0) AS net_total,
           ISNULL(iv.payment_type, N'') AS payment_type, " & BuildPipeSaleStatusDisplaySql("iv.iv_status") & " AS iv_status, ISNULL(iv.iv_remark, N'') AS iv_remark
    FROM tbl_pipe_iv_header iv
    LEFT JOIN tbl_pipe_iv_item itm ON iv.iv_id = itm.iv_id
    LEFT JOIN tbl_pipe_customer cus ON iv.customer_id = cus.customer_id
    " & whereSql & "
    GROUP BY iv.iv_id, iv.iv_number, iv.iv_date, iv.sale_number, cus.customer_short_name, cus.customer_name, iv.vat_amount, iv.net_total, iv.payment_type, iv.iv_status, iv.iv_remark
), report_data AS (
    SELECT 0 AS sort_group, iv_id AS sort_id, doc_month_key, iv_number, iv_date_th, sale_number, customer_name, total_qty, total_amount, vat_amount, net_total, payment_type, iv_status, iv_remark FROM base_data
    UNION ALL SELECT 1, 0, doc_month_key, N'รวมเดือน ' + MAX(doc_month_th), N'', N'', N'', SUM(total_qty), SUM(total_amount), SUM(vat_amount), SUM(net_total), N'', N'', N'' FROM base_data GROUP BY doc_month_key
    UNION ALL SELECT 2, 0, N'', N'รวมทั้งหมด', N'', N'', N'', SUM(total_qty), SUM(total_amount), SUM(vat_amount), SUM(net_total), N'', N'', N'' FROM base_data
)
SELECT iv_date_th, iv_number, sale_number, customer_name, total_qty, total_amount, vat_amount, net_total, payment_type, iv_status, iv_remark
FROM report_data
ORDER BY CASE WHEN sort_group = 2 THEN 1 ELSE 0 END, doc_month_key DESC, sort_group, sort_id DESC"

        ShowPipeTableReport(New ReportPipeInvoice_list(), Sql, BuildPipeReportFilterText(frmPipeInvoice_list.DateTimePicker1.Value.Date, frmPipeInvoice_list.DateTimePicker2.Value.Date, frmPipeInvoice_list.txt_search.Text, frmPipeInvoice_list.Combo_iv_status.Text, frmPipeInvoice_list.txt_cus_name.Text))
        Return ""
    End Function

    Public Function Fuc_Print_ReportPipeInvoice_item() As String
        Dim whereSql As String = BuildSaleWhere(frmPipeInvoice_item.DateTimePicker1.Value.Date, frmPipeInvoice_item.DateTimePicker2.Value.Date, frmPipeInvoice_item.CustomerID, frmPipeInvoice_item.Combo_iv_status.Text, frmPipeInvoice_item.txt_search.Text, "iv", "iv_status", "iv_date")
        ' The product filter continues the invoice WHERE clause, as in the sale item report.
        whereSql &= frmPipeInvoice_item.BuildProductFilterSql()

        ' Here the item's weight_actual_kg is taken as the line's total weight, and the per-unit
        ' weight is derived by dividing it by quantity, so 120 kg over 4 pieces shows 30 kg each.
        ' The CASE gives 0 for a zero or missing quantity instead of dividing by zero. Row
        ' numbering, subtotal placement and sort order follow the sale item query, with iv_id and
        ' iv_item_id as keys.
        Sql = "
WITH base_data AS (
    SELECT itm.iv_item_id, iv.iv_id, iv.iv_date,
           FORMAT(iv.iv_date, 'dd MMM yy', 'TH') AS iv_date_th,
           CONVERT(CHAR(6), iv.iv_date, 112) AS doc_month_key,
           FORMAT(iv.iv_date, 'MMM yy', 'th-TH') AS doc_month_th,
           ISNULL(iv.iv_number, N'') AS iv_number, ISNULL(iv.sale_number, N'') AS sale_number,
           " & BuildPipeCustomerDisplaySql("cus") & " AS customer_name,
           ISNULL(cus.customer_name, N'') AS customer_sort,
           ISNULL(NULLIF(cus.customer_short_name, N''), ISNULL(cus.customer_name, N'')) AS customer_short_display,
           ISNULL(prd.pipe_code, N'') AS pipe_code, ISNULL(prd.pipe_name, N'') AS pipe_name,
           ISNULL(itm.quantity, 0) AS quantity,
        CASE WHEN ISNULL(itm.quantity, 0) > 0
             THEN ISNULL(itm.weight_actual_kg, 0) / itm.quantity ELSE 0 END AS weight_actual_kg,
        ISNULL(itm.weight_actual_kg, 0) AS total_weight_actual,
           ISNULL(itm.unit_price, 0) AS unit_price, ISNULL(itm.total_amount, 0) AS total_amount
    FROM tbl_pipe_iv_item itm
    INNER JOIN tbl_pipe_iv_header iv ON itm.iv_id = iv.iv_id
    LEFT JOIN tbl_pipe_product prd ON itm.pipe_id = prd.pipe_id
    LEFT JOIN tbl_pipe_customer cus ON iv.customer_id = cus.customer_id
    " & whereSql & "
), report_data AS (
    SELECT 0 AS sort_group, customer_sort, 0 AS row_sort, iv_id AS sort_id, iv_item_id AS item_sort_id, doc_month_key,
           ROW_NUMBER() OVER (ORDER BY doc_month_key DESC, customer_sort ASC, iv_id DESC, iv_item_id) AS row_no,
           iv_date_th, iv_number, sale_number, customer_name, customer_short_display AS customer_short_name, pipe_code, pipe_name, quantity, weight_actual_kg, total_weight_actual, unit_price, total_amount
    FROM base_data
    UNION ALL
    SELECT 0, customer_sort, 1, 0, 0, doc_month_key, NULL, N'', N'รวม ' + MAX(customer_short_display), N'', MAX(customer_short_display), MAX(customer_short_display), N'', N'', SUM(quantity), 0, SUM(total_weight_actual), 0, SUM(total_amount)
    FROM base_data GROUP BY doc_month_key, customer_sort
    UNION ALL
    SELECT 1, N'', 0, 0, 0, doc_month_key, NULL, N'', N'รวมเดือน ' + MAX(doc_month_th), N'', N'', N'', N'', N'', SUM(quantity), 0, SUM(total_weight_actual), 0, SUM(total_amount)
    FROM base_data GROUP BY doc_month_key
    UNION ALL
    SELECT 2, N'', 0, 0, 0, N'', NULL, N'', N'รวมทั้งหมด', N'', N'', N'', N'', N'', SUM(quantity), 0, SUM(total_weight_actual), 0, SUM(total_amount)
    FROM base_data
)
SELECT row_no, iv_date_th, iv_number, sale_number, customer_name, customer_short_name, pipe_code, pipe_name, quantity, weight_actual_kg, total_weight_actual, unit_price, total_amount
FROM report_data
ORDER BY CASE WHEN sort_group = 2 THEN 1 ELSE 0 END, doc_month_key DESC, sort_group, customer_sort ASC, row_sort ASC, sort_id DESC, item_sort_id"

        ShowPipeTableReport(New ReportPipeInvoice_item(), Sql, BuildPipeReportFilterText(frmPipeInvoice_item.DateTimePicker1.Value.Date, frmPipeInvoice_item.DateTimePicker2.Value.Date, frmPipeInvoice_item.txt_search.Text, frmPipeInvoice_item.Combo_iv_status.Text, frmPipeInvoice_item.txt_cus_name.Text))
        Return ""
    End Function

    ''' <summary>
    ''' Lists billing headers with their stored total_amount. No item join or GROUP BY is needed
    ''' because the amount is read from the header row itself.
    ''' </summary>
    Public Function Fuc_Print_ReportPipeBilling_list() As String
        ' Both date bounds pass through M_gn.GetdateStart and are compared with BETWEEN, which
        ' includes both ends.
        Dim whereSql As String = "WHERE bill.billing_date BETWEEN '" & M_gn.GetdateStart(frmPipeBilling_list.DateTimePicker1.Value.Date) & "' AND '" & M_gn.GetdateStart(frmPipeBilling_list.DateTimePicker2.Value.Date) & "'"
        ' A CustomerID of 0 or less adds no customer condition. The id is numeric and is
        ' concatenated without quotes.
        If frmPipeBilling_list.CustomerID > 0 Then whereSql &= " AND bill.customer_id = " & frmPipeBilling_list.CustomerID.ToString()
        ' An empty status, or one that IsAllFilterText treats as all, adds no condition. Otherwise
        ' GetPipeBillingStatusCode maps the shown text to a code, single quotes are doubled for
        ' the literal, and a NULL billing_status compares as empty.
        If frmPipeBilling_list.Combo_billing_status.Text.Trim() <> "" AndAlso Not IsAllFilterText(frmPipeBilling_list.Combo_billing_status.Text.Trim()) Then whereSql &= " AND ISNULL(bill.billing_status, N'') = N'" & M_pipe_production_process.GetPipeBillingStatusCode(frmPipeBilling_list.Combo_billing_status.Text).Replace("'", "''") & "'"

        ' Sorts like the other list reports: newest month first, billing_id descending, each month
        ' subtotal after its documents and the grand total last.
        Sql = "
WITH base_data AS (
    SELECT bill.billing_id, bill.billing_number, bill.billing_date, FORMAT(bill.billing_date, 'dd MMM yy', 'TH') AS billing_date_th,
           CONVERT(CHAR(6), bill.billing_date, 112) AS doc_month_key, FORMAT(bill.billing_date, 'MMM yy', 'th-TH') AS doc_month_th,
           " & BuildPipeCustomerDisplaySql("cus") & " AS customer_name,
           ISNULL(bill.total_amount, 0) AS total_amount, " & BuildPipeBillingStatusDisplaySql("bill.billing_status") & " AS billing_status, ISNULL(bill.billing_remark, N'') AS billing_remark
    FROM tbl_pipe_billing_header bill
    LEFT JOIN tbl_pipe_customer cus ON bill.customer_id = cus.customer_id
    " & whereSql & "
), report_data AS (
    SELECT 0 AS sort_group, billing_id AS sort_id, doc_month_key, billing_number, billing_date_th, customer_name, total_amount, billing_status, billing_remark FROM base_data
    UNION ALL SELECT 1, 0, doc_month_key, N'รวมเดือน ' + MAX(doc_month_th), N'', N'', SUM(total_amount), N'', N'' FROM base_data GROUP BY doc_month_key
    UNION ALL SELECT 2, 0, N'', N'รวมทั้งหมด', N'', N'', SUM(total_amount), N'', N'' FROM base_data
)
SELECT billing_date_th, billing_number, customer_name, total_amount, billing_status, billing_remark
FROM report_data
ORDER BY CASE WHEN sort_group = 2 THEN 1 ELSE 0 END, doc_month_key DESC, sort_group, sort_id DESC"

        ShowPipeTableReport(New ReportPipeBilling_list(), Sql, BuildPipeReportFilterText(frmPipeBilling_list.DateTimePicker1.Value.Date, frmPipeBilling_list.DateTimePicker2.Value.Date, frmPipeBilling_list.txt_search.Text, frmPipeBilling_list.Combo_billing_status.Text, frmPipeBilling_list.txt_cus_name.Text))
        Return ""
    End Function

    ''' <summary>
    ''' Item-level billing report: one numbered row per billed invoice with its amount, subtotals
    ''' per customer within each month, per month, and a grand total.
    ''' </summary>
    Public Function Fuc_Print_ReportPipeBilling_item() As String
        ' Same inline date filter as the billing list, applied to the header joined to each
        ' billing item.
        Dim whereSql As String = "WHERE bill.billing_date BETWEEN '" & M_gn.GetdateStart(frmPipeBilling_item.DateTimePicker1.Value.Date) & "' AND '" & M_gn.GetdateStart(frmPipeBilling_item.DateTimePicker2.Value.Date) & "'"
        If frmPipeBilling_item.CustomerID > 0 Then whereSql &= " AND bill.customer_id = " & frmPipeBilling_item.CustomerID.ToString()
        ' The billing status condition is built as in the billing list, reading this form's
        ' Combo_iv_status.
        If frmPipeBilling_item.Combo_iv_status.Text.Trim() <> "" AndAlso Not IsAllFilterText(frmPipeBilling_item.Combo_iv_status.Text.Trim()) Then whereSql &= " AND ISNULL(bill.billing_status, N'') = N'" & M_pipe_production_process.GetPipeBillingStatusCode(frmPipeBilling_item.Combo_iv_status.Text).Replace("'", "''") & "'"

        ' Each billing item is joined to its header, and its invoice number is looked up by iv_id.
        ' An unmatched invoice shows an empty number but still counts its iv_amount. The customer
        ' subtotal puts its label in the billing_number column and the short name in
        ' customer_name, and sums only iv_amount. Numbering and sort keys follow the sale item
        ' report, with billing_id and billing_item_id as keys.
        Sql = "
WITH base_data AS (
    SELECT bi.billing_item_id, bill.billing_id, bill.billing_date,
           FORMAT(bill.billing_date, 'dd MMM yy', 'TH') AS billing_date_th,
           CONVERT(CHAR(6), bill.billing_date, 112) AS doc_month_key,
           FORMAT(bill.billing_date, 'MMM yy', 'th-TH') AS doc_month_th,
           ISNULL(bill.billing_number, N'') AS billing_number,
           " & BuildPipeCustomerDisplaySql("cus") & " AS customer_name,
           ISNULL(cus.customer_name, N'') AS customer_sort,
           ISNULL(NULLIF(cus.customer_short_name, N''), ISNULL(cus.customer_name, N'')) AS customer_short_display,
           ISNULL(iv.iv_number, N'') AS iv_number, ISNULL(bi.iv_amount, 0) AS iv_amount
    FROM tbl_pipe_billing_item bi
    INNER JOIN tbl_pipe_billing_header bill ON bi.billing_id = bill.billing_id
    LEFT JOIN tbl_pipe_iv_header iv ON bi.iv_id = iv.iv_id
    LEFT JOIN tbl_pipe_customer cus ON bill.customer_id = cus.customer_id
    " & whereSql & "
), report_data AS (
    SELECT 0 AS sort_group, customer_sort, 0 AS row_sort, billing_id AS sort_id, billing_item_id AS item_sort_id, doc_month_key,
           ROW_NUMBER() OVER (ORDER BY doc_month_key DESC, customer_sort ASC, billing_id DESC, billing_item_id) AS row_no,
           billing_date_th, billing_number, customer_name, iv_number, iv_amount
    FROM base_data
    UNION ALL
    SELECT 0, customer_sort, 1, 0, 0, doc_month_key, NULL, N'', N'รวม ' + MAX(customer_short_display), MAX(customer_short_display), N'', SUM(iv_amount)
    FROM base_data GROUP BY doc_month_key, customer_sort
    UNION ALL
    SELECT 1, N'', 0, 0, 0, doc_month_key, NULL, N'', N'รวมเดือน ' + MAX(doc_month_th), N'', N'', SUM(iv_amount)
    FROM base_data GROUP BY doc_month_key
    UNION ALL
    SELECT 2, N'', 0, 0, 0, N'', NULL, N'', N'รวมทั้งหมด', N'', N'', SUM(iv_amount)
    FROM base_data
)
SELECT row_no, billing_date_th, billing_number, customer_name, iv_number, iv_amount
FROM report_data
ORDER BY CASE WHEN sort_group = 2 THEN 1 ELSE 0 END, doc_month_key DESC, sort_group, customer_sort ASC, row_sort ASC, sort_id DESC, item_sort_id"

        ' The caption includes txt_search and this form's status text, like the other reports.
        ShowPipeTableReport(New ReportPipeBilling_item(), Sql, BuildPipeReportFilterText(frmPipeBilling_item.DateTimePicker1.Value.Date, frmPipeBilling_item.DateTimePicker2.Value.Date, frmPipeBilling_item.txt_search.Text, frmPipeBilling_item.Combo_iv_status.Text, frmPipeBilling_item.txt_cus_name.Text))
        Return ""
    End Function

End Module
