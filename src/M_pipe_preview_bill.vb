' Builds and shows print previews of pipe business documents with Telerik Reporting: goods
' receipts, customer orders, delivery notes, invoices, quotations, billing notes, receipts, and
' cutting and rolling production sheets. Each public Fuc_Print_* function returns "" for an id of
' zero or below. Otherwise it composes header and item SELECT statements filtered by that id and
' binds them to a report class, mostly through SqlDataSource objects on Cn_Report or Cn_Report2.
' It then shows the report modally in frm_Repot_Print_Preview and returns the id as text. Private
' helpers locate report items by name through FindReportItem and skip items a report lacks; they
' add shop letterhead, logos, Thai amount-in-words and layout overrides stored in the database.
' Queries run directly are passed through the shared Sql variable to cmd_excuteTeDataTable or
' cmd_excuteScalar, so Sql must be assigned right before each such call.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Module M_pipe_preview_bill
    ''' <summary>
    ''' Previews the goods-receipt document for receive_id _id. The report header holds the receive
    ''' header joined to its supplier. Table1 lists the receive items with product, type, warehouse
    ''' and location names. The letterhead comes from the first tbl_shop row. Returns _id as text
    ''' once the modal preview has been closed.
    ''' </summary>
    Public Function Fuc_Print_Pipe_Receive(_id As Integer) As String
        ' An id of zero or below means there is nothing to print: "" is returned before any query
        ' runs or the cursor changes.
        If _id <= 0 Then Return ""

        ' Refers to the form's default instance rather than creating a new form, so every preview
        ' in this module shows in the same form object.
        Dim _frm As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        ' The wait cursor stays on while the queries are prepared and the report is processed. It
        ' is restored only after the dialog closes.
        Cursor.Current = Cursors.WaitCursor

        ' Header query for the receipt. ISNULL turns missing text into '' and missing numbers into
        ' 0, so report expressions need no null checks, and each date also gets a 'dd MMM yy'
        ' th-TH string next to its raw value. The LEFT JOIN keeps the receipt when its supplier
        ' row is gone. payment_context joins type and status with ' / ' only when both exist; a
        ' type of 'cash' with an empty status gives just 'cash'. supplier_taxid_phone shows
        ' whichever of phone and tax id exists, and adds the Thai captions only when both do.
        Dim _Sql As String =
            $"
               SELECT
    rcv.receive_id,
    rcv.receive_number,
    rcv.receive_date,
    FORMAT(rcv.receive_date, 'dd MMM yy', 'th-TH') AS receive_date_th,

    ISNULL(rcv.receive_type, N'') AS receive_type,
    ISNULL(rcv.receive_status, N'') AS receive_status,
    ISNULL(rcv.reference_no, N'') AS reference_no,
    ISNULL(rcv.receive_remark, N'') AS receive_remark,
    ISNULL(rcv.created_by, N'') AS created_by,

    ISNULL(rcv.supplier_invoice_no, N'') AS supplier_invoice_no,
    rcv.supplier_invoice_date,
    FORMAT(rcv.supplier_invoice_date, 'dd MMM yy', 'th-TH')
        AS supplier_invoice_date_th,

    ISNULL(rcv.supplier_tax_invoice_no, N'')
        AS supplier_tax_invoice_no,

    rcv.supplier_tax_invoice_date,
    FORMAT(rcv.supplier_tax_invoice_date, 'dd MMM yy', 'th-TH')
        AS supplier_tax_invoice_date_th,

    ISNULL(rcv.credit_days, 0) AS credit_days,
    rcv.due_date,
    FORMAT(rcv.due_date, 'dd MMM yy', 'th-TH') AS due_date_th,

    ISNULL(rcv.payment_type, N'') AS payment_type,
    ISNULL(rcv.payment_status, N'') AS payment_status,

    CASE
        WHEN ISNULL(rcv.payment_type, N'') = N''
         AND ISNULL(rcv.payment_status, N'') = N''
            THEN N''

        WHEN ISNULL(rcv.payment_status, N'') = N''
            THEN ISNULL(rcv.payment_type, N'')

        WHEN ISNULL(rcv.payment_type, N'') = N''
            THEN ISNULL(rcv.payment_status, N'')

        ELSE ISNULL(rcv.payment_type, N'')
             + N' / '
             + ISNULL(rcv.payment_status, N'')
    END AS payment_context,

    ISNULL(rcv.total_cost_before_discount, 0)
        AS total_cost_before_discount,

    ISNULL(rcv.discount_amount, 0)
        AS discount_amount,

    ISNULL(rcv.amount_after_discount, 0)
        AS amount_after_discount,

    ISNULL(rcv.vat_type, 0)
        AS vat_type,

    ISNULL(rcv.vat_percent, 0)
        AS vat_percent,

    ISNULL(rcv.vat_amount, 0)
        AS vat_amount,

    ISNULL(rcv.net_total, 0)
        AS net_total,

    ISNULL(spl.supplier_name, N'')
        AS supplier_name,

    ISNULL(spl.supplier_address, N'')
        AS supplier_add,

    ISNULL(spl.supplier_phone, N'')
        AS supplier_phone,

    ISNULL(spl.supplier_taxid, N'')
        AS supplier_taxid,

    CASE
        WHEN ISNULL(spl.supplier_phone, N'') = N''
            THEN ISNULL(spl.supplier_taxid, N'')

        WHEN ISNULL(spl.supplier_taxid, N'') = N''
            THEN ISNULL(spl.supplier_phone, N'')

        ELSE N'โทร. '
             + ISNULL(spl.supplier_phone, N'')
             + N' / เลขผู้เสียภาษี '
             + ISNULL(spl.supplier_taxid, N'')
    END AS supplier_taxid_phone

FROM dbo.tbl_pipe_receive_header AS rcv

LEFT JOIN dbo.tbl_pipe_supplier AS spl
    ON rcv.supplier_id = spl.supplier_id

                WHERE rcv.receive_id = {_id.ToString};
            "

        ' Item rows for the receipt, in receive_item_id order. type_name drops everything up to
        ' and including the first ' - '. For 'PVC - Class 8.5', CHARINDEX returns 4, the substring
        ' starts at 4 + 3 = 7 and gives 'Class 8.5'; names without the separator pass through
        ' unchanged. The warehouse join prefers the item's own warehouse_id and falls back to the
        ' location's warehouse. location_display shows 'warehouse / location', or whichever of the
        ' two is non-empty.
        Dim _item_Sql As String =
           $"
             SELECT
    itm.receive_item_id,
    itm.receive_id,

    ISNULL(prd.pipe_code, N'')
        AS pipe_code,

    ISNULL(prd.pipe_name, N'')
        AS pipe_name,

    ISNULL(prd.pipe_size, N'')
        AS pipe_size,

    ISNULL(prd.pipe_grade, N'')
        AS pipe_grade,

    CASE
        WHEN ISNULL(typ.type_name, N'') = N''
            THEN N''

        WHEN CHARINDEX(N' - ', typ.type_name) > 0
            THEN LTRIM(
                SUBSTRING(
                    typ.type_name,
                    CHARINDEX(N' - ', typ.type_name) + 3,
                    LEN(typ.type_name)
                )
            )

        ELSE typ.type_name
    END AS type_name,

    ISNULL(wh.warehouse_name, N'')
        AS warehouse_name,

    ISNULL(lct.location_name, N'')
        AS location_name,

    CASE
        WHEN ISNULL(wh.warehouse_name, N'') = N''
            THEN ISNULL(lct.location_name, N'')

        WHEN ISNULL(lct.location_name, N'') = N''
            THEN ISNULL(wh.warehouse_name, N'')

        ELSE ISNULL(wh.warehouse_name, N'')
             + N' / '
             + ISNULL(lct.location_name, N'')
    END AS location_display,

    ISNULL(itm.quantity, 0)
        AS quantity,

    ISNULL(itm.weight_std_kg, 0)
        AS weight_std_kg,

    ISNULL(itm.weight_actual_kg, 0)
        AS weight_actual_kg,

    ISNULL(itm.pipe_joints, 0)
        AS pipe_joints,

    ISNULL(itm.pipe_broken, 0)
        AS pipe_broken,

    ISNULL(itm.pipe_defective, 0)
        AS pipe_defective,

    ISNULL(itm.unit_cost, 0)
        AS unit_cost,

    ISNULL(itm.total_cost, 0)
        AS total_cost,

    ISNULL(itm.item_remark, N'')
        AS item_remark

FROM dbo.tbl_pipe_receive_item AS itm

LEFT JOIN dbo.tbl_pipe_product AS prd
    ON itm.pipe_id = prd.pipe_id

LEFT JOIN dbo.tbl_pipe_type AS typ
    ON prd.type_id = typ.type_id

LEFT JOIN dbo.tbl_pipe_location AS lct
    ON itm.location_id = lct.location_id

LEFT JOIN dbo.tbl_pipe_warehouse AS wh
    ON ISNULL(itm.warehouse_id, lct.warehouse_id)
       = wh.warehouse_id

WHERE itm.receive_id = {_id.ToString}

ORDER BY
    itm.receive_item_id;
            "

        ' XSqlDataSource4 feeds the report's own fields (the header) and XSqlDataSource5 feeds
        ' Table1 (the item rows). A SqlDataSource only holds the connection string and SELECT
        ' text; Telerik runs the query when the viewer processes the report.
        Dim Report1 As New Print_PreviewPipe_Receive_bill
        Dim XSqlDataSource4 As New SqlDataSource
        Dim XSqlDataSource5 As New SqlDataSource

        ' An empty Swicht_ConnectionString_Control setting selects Cn_Report and any other value
        ' selects Cn_Report2. Both data sources always get the same connection.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            XSqlDataSource4.ConnectionString = Cn_Report
            XSqlDataSource4.SelectCommand = _Sql

            XSqlDataSource5.ConnectionString = Cn_Report
            XSqlDataSource5.SelectCommand = _item_Sql
        Else
            XSqlDataSource4.ConnectionString = Cn_Report2
            XSqlDataSource4.SelectCommand = _Sql

            XSqlDataSource5.ConnectionString = Cn_Report2
            XSqlDataSource5.SelectCommand = _item_Sql
        End If
        ' The letterhead is read through the shared Sql variable. cmd_excuteTeDataTable is called
        ' with no arguments, so the statement must be placed in Sql just before the call.
        Sql = "select * from tbl_shop"

        Dim _Dt As DataTable = cmd_excuteTeDataTable()

        ' Only the first tbl_shop row is used. With no rows, the letterhead text boxes and the
        ' logo keep whatever the report design holds.
        If _Dt.Rows.Count > 0 Then
            Report1.txt_shop_name.Value = _Dt.Rows(0).Item("Shop_Name").ToString
            Report1.txt_shop_detail.Value = _Dt.Rows(0).Item("Shop_Detail").ToString
            Report1.txt_shop_add.Value = _Dt.Rows(0).Item("Shop_Address").ToString
            Report1.txt_shop_add2.Value = _Dt.Rows(0).Item("Shop_Address2").ToString
            ' Phone and email share one text box, separated by a space. If either one is empty, a
            ' leading or trailing space remains.
            Report1.txt_shop_phone_email.Value = _Dt.Rows(0).Item("Shop_Phone").ToString & " " & _Dt.Rows(0).Item("Shop_Email").ToString
            ' The logo bytes come from the Pic column. A DBNull value fails the Byte() conversion
            ' and a non-image blob fails Image.FromStream; either case ends with an empty picture
            ' box instead of an error. The MemoryStream is not disposed here, because
            ' Image.FromStream needs its stream open while the image is in use.
            Try
                Dim bytes() As Byte = _Dt.Rows(0).Item("Pic")
                Dim ms As New System.IO.MemoryStream(bytes)
                Report1.PictureBox1.Value = System.Drawing.Image.FromStream(ms)
            Catch ex As Exception
                Report1.PictureBox1.Value = Nothing
            End Try
        End If
        ' The header source binds to the report itself and the item source binds to Table1, which
        ' iterates its own rows independently of the report's data.
        Report1.DataSource = XSqlDataSource4
        Report1.Table1.DataSource = XSqlDataSource5

        ' ShowDialog blocks until the user closes the preview, so the cursor reset and the return
        ' run only afterwards.
        _frm.ReportViewer_PrintPreview.ReportSource = Report1
        _frm.ReportViewer_PrintPreview.RefreshReport()
        _frm.ShowDialog()

        Cursor.Current = Cursors.Default
        _frm = Nothing

        ' Returning _id as text distinguishes a shown preview from the "" returned for an invalid
        ' id.
        Return _id.ToString
    End Function
    ''' <summary>
    ''' Previews a customer order. The header comes from tbl_pipe_customer_order_header with the
    ''' customer code and name, the items carry product code, name and size, and the letterhead
    ''' comes from tbl_shop. Connection choice, data sources and modal display work as in
    ''' Fuc_Print_Pipe_Receive.
    ''' </summary>
    Public Function Fuc_Print_preview_customer_order(_id As Integer) As String

        If _id <= 0 Then Return ""

        Dim _frm As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        Cursor.Current = Cursors.WaitCursor

        ' Most header columns come back without ISNULL, so NULLs reach the report as they are.
        ' Only the order and due dates are preformatted, using the 'TH' culture with a four-digit
        ' year ('dd MMM yyyy').
        Dim _Sql As String = $"
                SELECT
                    -- Header
                    ord.customer_order_id,
                    ord.customer_order_number,
                    FORMAT(ord.customer_order_date,'dd MMM yyyy','TH') AS customer_order_date_th,
                    ord.customer_id,
                    ord.customer_reference_no,
                    ord.required_date,
                    ord.customer_order_contact,
                    ord.customer_order_phone,
                    ord.delivery_address,
                    ord.payment_type,
	                ord.payment_status,
                    ord.credit_days,
	                FORMAT(ord.due_date,'dd MMM yyyy','TH') AS due_date_th,
                    ord.order_status,
                    ord.total_before_discount,
                    ord.discount_amount,
                    ord.amount_after_discount,
                    ord.vat_type,
                    ord.vat_percent,
                    ord.vat_amount,
                    ord.net_total,
                    ord.order_remark,
                    ord.created_by,
                    ord.created_at,
                    ord.updated_at,

                    ISNULL(cus.customer_code, N'') AS customer_code,
                    ISNULL(cus.customer_name, N'') AS customer_name

                FROM dbo.tbl_pipe_customer_order_header AS ord

                LEFT JOIN dbo.tbl_pipe_customer AS cus
                    ON ord.customer_id = cus.customer_id

                WHERE ord.customer_order_id = {_id.ToString};
            "

        ' Item rows in customer_order_item_id order. The line discount is exposed as
        ' item_discount_amount, a name distinct from the header's discount_amount field.
        Dim _item_Sql As String =
            $"
                SELECT
                    itm.customer_order_item_id,
                    itm.pipe_id,
                    itm.warehouse_id,
                    itm.location_id,
                    itm.quantity_ordered,
                    itm.weight_std_kg,
                    itm.weight_actual_kg,
                    itm.unit_price,
                    itm.discount_amount AS item_discount_amount,
                    itm.total_amount,
                    itm.production_required,
                    itm.item_status,
                    itm.item_remark,

                    -- Product
                    ISNULL(prd.pipe_code, N'') AS pipe_code,
                    ISNULL(prd.pipe_name, N'') AS pipe_name,
                    ISNULL(prd.pipe_size, N'') AS pipe_size

                FROM dbo.tbl_pipe_customer_order_item AS itm

                LEFT JOIN dbo.tbl_pipe_product AS prd
                    ON itm.pipe_id = prd.pipe_id

                WHERE itm.customer_order_id = {_id.ToString}

                    ORDER BY
                    itm.customer_order_item_id;
            "

        Dim Report1 As New Print_preview_customer_order
        Dim XSqlDataSource4 As New SqlDataSource
        Dim XSqlDataSource5 As New SqlDataSource

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            XSqlDataSource4.ConnectionString = Cn_Report
            XSqlDataSource4.SelectCommand = _Sql

            XSqlDataSource5.ConnectionString = Cn_Report
            XSqlDataSource5.SelectCommand = _item_Sql
        Else
            XSqlDataSource4.ConnectionString = Cn_Report2
            XSqlDataSource4.SelectCommand = _Sql

            XSqlDataSource5.ConnectionString = Cn_Report2
            XSqlDataSource5.SelectCommand = _item_Sql
        End If
        Sql = "select * from tbl_shop"

        Dim _Dt As DataTable = cmd_excuteTeDataTable()

        If _Dt.Rows.Count > 0 Then
            Report1.txt_shop_name.Value = _Dt.Rows(0).Item("Shop_Name").ToString
            Report1.txt_shop_detail.Value = _Dt.Rows(0).Item("Shop_Detail").ToString
            Report1.txt_shop_add.Value = _Dt.Rows(0).Item("Shop_Address").ToString
            Report1.txt_shop_add2.Value = _Dt.Rows(0).Item("Shop_Address2").ToString
            Report1.txt_shop_phone_email.Value = _Dt.Rows(0).Item("Shop_Phone").ToString & " " & _Dt.Rows(0).Item("Shop_Email").ToString
            Try
                Dim bytes() As Byte = _Dt.Rows(0).Item("Pic")
                Dim ms As New System.IO.MemoryStream(bytes)
                Report1.PictureBox1.Value = System.Drawing.Image.FromStream(ms)
            Catch ex As Exception
                Report1.PictureBox1.Value = Nothing
            End Try
        End If
        Report1.DataSource = XSqlDataSource4
        Report1.Table1.DataSource = XSqlDataSource5

        _frm.ReportViewer_PrintPreview.ReportSource = Report1
        _frm.ReportViewer_PrintPreview.RefreshReport()
        _frm.ShowDialog()

        Cursor.Current = Cursors.Default
        _frm = Nothing

        Return _id.ToString
    End Function

    ''' <summary>
    ''' Previews a delivery (sale) document. The header is bound through a SqlDataSource, while the
    ''' item rows are read once into a DataTable that feeds both Table1 and Table2. Only the shop
    ''' logo is applied here, to PictureBox1 and PictureBox2; no letterhead text boxes are set.
    ''' </summary>
    Public Function Fuc_Print_preview_Delivery(_id As Integer) As String
        If _id <= 0 Then Return ""

        Dim _frm As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        Cursor.Current = Cursors.WaitCursor

        ' Header for the sale. Sale and delivery dates are preformatted as dd/MM/yyyy in th-TH,
        ' and the header discount is renamed sale_discount_amount. Customer fields default to ''
        ' so the header row still comes back when the customer row is missing.
        Dim _Sql = $"
                SELECT
                    sh.sale_id,
                    sh.sale_number,
                    sh.sale_date,
                    FORMAT(sh.sale_date, 'dd/MM/yyyy', 'th-TH') AS sale_date_th,

                    sh.customer_id,
                    sh.customer_order_id,
                    sh.customer_order_number,
                    sh.customer_reference_no,

                    sh.payment_type,
                    sh.payment_status,
                    sh.credit_days,
                    sh.due_date,

                    sh.delivery_address,
                    FORMAT(sh.delivery_date, 'dd/MM/yyyy', 'th-TH') AS delivery_date_th,

                    sh.sale_status,
                    sh.sale_remark,

                    sh.total_before_discount,
                    sh.discount_amount AS sale_discount_amount,
                    sh.amount_after_discount,
                    sh.vat_type,
                    sh.vat_percent,
                    sh.vat_amount,
                    sh.net_total,

                    ISNULL(cus.customer_code, N'') AS customer_code,
                    ISNULL(cus.customer_name, N'') AS customer_name,
                    ISNULL(cus.customer_short_name, N'') AS customer_short_name,
                    ISNULL(cus.customer_contact, N'') AS customer_contact,
                    ISNULL(cus.customer_taxid, N'') AS customer_taxid,
                    ISNULL(cus.customer_branch, N'') AS customer_branch,
                    ISNULL(cus.customer_address, N'') AS customer_address,
                    ISNULL(cus.customer_address2, N'') AS customer_address2,
                    ISNULL(cus.customer_phone, N'') AS customer_phone

                FROM dbo.tbl_pipe_sale_header AS sh
                LEFT JOIN dbo.tbl_pipe_customer AS cus
                    ON sh.customer_id = cus.customer_id
                WHERE sh.sale_id = {_id.ToString};
            "

        ' Item rows ordered by sale_item_id. Numbers default to 0 and text to ''. The item's own
        ' product name and grade come back alongside the catalogue values from tbl_pipe_product.
        Dim _item_Sql = $"
                SELECT
                    itm.sale_item_id,
                    itm.sale_id,
                    itm.customer_order_item_id,
                    itm.pipe_id,
                    itm.warehouse_id,
                    itm.location_id,

                    ISNULL(lc.location_name, N'') AS location_name,
                    ISNULL(itm.quantity, 0) AS quantity,
                    ISNULL(itm.weight_std_kg, 0) AS weight_std_kg,
                    ISNULL(itm.weight_actual_kg, 0) AS weight_actual_kg,
                    ISNULL(itm.unit_price, 0) AS unit_price,
                    ISNULL(itm.discount_amount, 0) AS item_discount_amount,
                    ISNULL(itm.total_amount, 0) AS total_amount,
                    ISNULL(itm.item_status, N'') AS item_status,
                    ISNULL(itm.item_remark, N'') AS item_remark,
					ISNULL(itm.item_product_name, N'') AS item_product_name,
					ISNULL(itm.item_pipe_grade, N'') AS item_pipe_grade,

                    ISNULL(p.pipe_code, N'') AS pipe_code,
                    ISNULL(p.pipe_name, N'') AS pipe_name,
                    ISNULL(p.pipe_size, N'') AS pipe_size

                FROM dbo.tbl_pipe_sale_item AS itm
                LEFT JOIN dbo.tbl_pipe_product AS p
                    ON itm.pipe_id = p.pipe_id
                LEFT JOIN dbo.tbl_pipe_location AS lc
                    ON itm.location_id = lc.location_id
                WHERE itm.sale_id = {_id.ToString}
                ORDER BY itm.sale_item_id ASC;
            "

        Dim Report1 As New Print_preview_Delivery
        ' A single SqlDataSource, for the header only; the items come from the DataTable read just
        ' below.
        Dim SqlDS As New SqlDataSource

        ' The item query runs now, before Sql is reused for the shop lookup. Swapping these two
        ' steps would leave _ItemDt holding shop rows. This read goes through
        ' cmd_excuteTeDataTable, not through the Cn_Report / Cn_Report2 choice made below for the
        ' header.
        Sql = _item_Sql
        Dim _ItemDt As DataTable = cmd_excuteTeDataTable()

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            SqlDS.ConnectionString = Cn_Report
            SqlDS.SelectCommand = _Sql
        Else
            SqlDS.ConnectionString = Cn_Report2
            SqlDS.SelectCommand = _Sql
        End If

        Sql = "select * from tbl_shop"
        Dim _Dt As DataTable = cmd_excuteTeDataTable()

        ' One Image instance is assigned to both picture boxes, and any failure while reading or
        ' decoding Pic clears both. When tbl_shop is empty, both pictures keep their design
        ' content.
        If _Dt.Rows.Count > 0 Then
            Try
                Dim bytes() As Byte = _Dt.Rows(0).Item("Pic")
                Dim Img As Image = Image.FromStream(New IO.MemoryStream(bytes))
                SetReportPictureBoxValue(Report1, "PictureBox1", Img)
                SetReportPictureBoxValue(Report1, "PictureBox2", Img)
            Catch
                SetReportPictureBoxValue(Report1, "PictureBox1", Nothing)
                SetReportPictureBoxValue(Report1, "PictureBox2", Nothing)
            End Try
        End If

        Report1.DataSource = SqlDS
        ' SetReportTableDataSource skips a table name the report lacks, so a layout with only
        ' Table1 still binds.
        SetReportTableDataSource(Report1, "Table1", _ItemDt)
        SetReportTableDataSource(Report1, "Table2", _ItemDt)

        _frm.ReportViewer_PrintPreview.ReportSource = Report1
        _frm.ReportViewer_PrintPreview.RefreshReport()
        _frm.ShowDialog()

        Cursor.Current = Cursors.Default
        _frm = Nothing

        Return _id.ToString
    End Function

    ''' <summary>
    ''' Zeroes every money column present in the row, so a delivery note can print without prices.
    ''' The list mixes item columns (unit_price, item_discount_amount, total_amount) and header
    ''' columns (sale_discount_amount, net_total and others). Names missing from the row's table are
    ''' skipped, which lets the same routine serve header rows and item rows. Quantities and weights
    ''' are never touched.
    ''' </summary>
    Private Sub MaskDeliveryPriceValues(ByVal row As DataRow)
        Dim priceColumns() As String = {
            "unit_price",
            "item_discount_amount",
            "total_amount",
            "total_before_discount",
            "sale_discount_amount",
            "amount_after_discount",
            "vat_amount",
            "net_total"
        }

        For Each _columnName As String In priceColumns
            If row.Table.Columns.Contains(_columnName) Then
                row(_columnName) = 0D
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns a full copy of the header table, schema and rows, so the caller's table keeps its
    ''' values; prices are zeroed in the copy when showPrices is False. ReadOnly is cleared on every
    ''' column first, because columns loaded from a query can come back read-only and
    ''' MaskDeliveryPriceValues must be able to write them.
    ''' </summary>
    Private Function CopyDeliveryPriceHeader(ByVal source As DataTable, ByVal showPrices As Boolean) As DataTable
        Dim result As DataTable = source.Copy

        For Each column As DataColumn In result.Columns
            column.ReadOnly = False
        Next

        If showPrices = False Then
            For Each row As DataRow In result.Rows
                MaskDeliveryPriceValues(row)
            Next
        End If

        Return result
    End Function

    ''' <summary>
    ''' Splits the item rows into pages of exactly 18 rows, padding the last page with blank rows.
    ''' Each row gets row_no (its 1-based position across all pages, 0 on padding) and is_blank (0
    ''' for real rows, 1 for padding). For example, 40 items give Ceiling(40 / 18) = 3 pages. Page 3
    ''' holds items 37 to 40 with row_no 37 to 40, followed by 14 blank rows. An empty source still
    ''' produces one page of 18 blank rows.
    ''' </summary>
    Private Function BuildDeliveryPricePages(ByVal source As DataTable, ByVal showPrices As Boolean) As List(Of DataTable)
        ' Clone copies structure only. The primary key, constraints, AutoIncrement and Unique
        ' settings are removed next, because padding rows repeat the same empty values and copied
        ' ids must be stored exactly as given.
        Dim pageSchema As DataTable = source.Clone
        pageSchema.PrimaryKey = New DataColumn() {}
        pageSchema.Constraints.Clear()

        For Each column As DataColumn In pageSchema.Columns
            column.ReadOnly = False
            column.AutoIncrement = False
            column.Unique = False
        Next

        ' These two columns do not exist in the source; the loop below fills them for every row.
        pageSchema.Columns.Add("row_no", GetType(Integer))
        pageSchema.Columns.Add("is_blank", GetType(Integer))

        Dim pages As New List(Of DataTable)
        Dim itemsPerPage As Integer = 18
        ' VB's / operator is floating-point division, so Ceiling rounds a partial page up.
        ' Math.Max keeps at least one page when there are no items.
        Dim totalPages As Integer = Math.Max(1, CInt(Math.Ceiling(source.Rows.Count / itemsPerPage)))

        For pageIndex As Integer = 0 To totalPages - 1
            ' Each page clones the prepared schema, giving an independent, empty table that
            ' already has the extra columns.
            Dim pageTable As DataTable = pageSchema.Clone

            For slotIndex As Integer = 0 To itemsPerPage - 1
                ' Maps a page and slot to a source row. Page index 1, slot 0 reads source row 18,
                ' which is the 19th item.
                Dim sourceIndex As Integer = (pageIndex * itemsPerPage) + slotIndex
                Dim newRow As DataRow = pageTable.NewRow

                If sourceIndex < source.Rows.Count Then
                    For Each column As DataColumn In source.Columns
                        ' Values are copied column by column, by name. This works because
                        ' pageSchema started as a clone of source.
                        newRow(column.ColumnName) = source.Rows(sourceIndex)(column.ColumnName)
                    Next

                    newRow("row_no") = sourceIndex + 1
                    newRow("is_blank") = 0

                    If showPrices = False Then
                        ' Masking is done on the page copy, so itemSource keeps its real prices.
                        MaskDeliveryPriceValues(newRow)
                    End If
                Else
                    ' For a padding row, strings become '' and the listed numeric types become 0,
                    ' so sums and formats never meet DBNull. Columns of other types, such as
                    ' dates, stay DBNull. row_no is an Integer column, so it ends up 0 here.
                    For Each column As DataColumn In pageTable.Columns
                        If column.DataType Is GetType(String) Then
                            newRow(column) = ""
                        ElseIf column.DataType Is GetType(Integer) OrElse column.DataType Is GetType(Long) OrElse column.DataType Is GetType(Short) OrElse column.DataType Is GetType(Decimal) OrElse column.DataType Is GetType(Double) OrElse column.DataType Is GetType(Single) OrElse column.DataType Is GetType(Byte) Then
                            newRow(column) = 0
                        End If
                    Next

                    newRow("is_blank") = 1
                End If

                pageTable.Rows.Add(newRow)
            Next

            pages.Add(pageTable)
        Next

        Return pages
    End Function

    ''' <summary>
    ''' Previews the delivery note as a multi-page book. Header and items are read into DataTables,
    ''' the items are cut into 18-row pages, and each page becomes its own Print_preview_Delivery_P
    ''' report inside a ReportBook. With showPrices False, every money value in header and items is
    ''' zeroed and the amount in words is a fixed text. A missing sale, a sale with no items, or any
    ''' exception returns "" after a message. The Finally block restores the cursor on every exit
    ''' path.
    ''' </summary>
    Public Function Fuc_Print_preview_Delivery_P(_id As Integer, Optional ByVal showPrices As Boolean = True) As String
        If _id <= 0 Then Return ""

        Try
            Cursor.Current = Cursors.WaitCursor

            ' Same header and item statements as Fuc_Print_preview_Delivery, except that
            ' delivery_date is also returned raw next to its formatted text.
            Dim headerSql As String =
                $"
                SELECT
                    sh.sale_id,
                    sh.sale_number,
                    sh.sale_date,
                    FORMAT(sh.sale_date, 'dd/MM/yyyy', 'th-TH') AS sale_date_th,

                    sh.customer_id,
                    sh.customer_order_id,
                    sh.customer_order_number,
                    sh.customer_reference_no,

                    sh.payment_type,
                    sh.payment_status,
                    sh.credit_days,
                    sh.due_date,

                    sh.delivery_address,
                    sh.delivery_date,
                    FORMAT(sh.delivery_date, 'dd/MM/yyyy', 'th-TH') AS delivery_date_th,

                    sh.sale_status,
                    sh.sale_remark,

                    sh.total_before_discount,
                    sh.discount_amount AS sale_discount_amount,
                    sh.amount_after_discount,
                    sh.vat_type,
                    sh.vat_percent,
                    sh.vat_amount,
                    sh.net_total,

                    ISNULL(cus.customer_code, N'') AS customer_code,
                    ISNULL(cus.customer_name, N'') AS customer_name,
                    ISNULL(cus.customer_short_name, N'') AS customer_short_name,
                    ISNULL(cus.customer_contact, N'') AS customer_contact,
                    ISNULL(cus.customer_taxid, N'') AS customer_taxid,
                    ISNULL(cus.customer_branch, N'') AS customer_branch,
                    ISNULL(cus.customer_address, N'') AS customer_address,
                    ISNULL(cus.customer_address2, N'') AS customer_address2,
                    ISNULL(cus.customer_phone, N'') AS customer_phone

                FROM dbo.tbl_pipe_sale_header AS sh
                LEFT JOIN dbo.tbl_pipe_customer AS cus
                    ON sh.customer_id = cus.customer_id
                WHERE sh.sale_id = {_id.ToString};
            "

            Dim itemSql As String =
                $"
                SELECT
                    itm.sale_item_id,
                    itm.sale_id,
                    itm.customer_order_item_id,
                    itm.pipe_id,
                    itm.warehouse_id,
                    itm.location_id,

                    ISNULL(lc.location_name, N'') AS location_name,
                    ISNULL(itm.quantity, 0) AS quantity,
                    ISNULL(itm.weight_std_kg, 0) AS weight_std_kg,
                    ISNULL(itm.weight_actual_kg, 0) AS weight_actual_kg,
                    ISNULL(itm.unit_price, 0) AS unit_price,
                    ISNULL(itm.discount_amount, 0) AS item_discount_amount,
                    ISNULL(itm.total_amount, 0) AS total_amount,
                    ISNULL(itm.item_status, N'') AS item_status,
                    ISNULL(itm.item_remark, N'') AS item_remark,
					ISNULL(itm.item_product_name, N'') AS item_product_name,
					ISNULL(itm.item_pipe_grade, N'') AS item_pipe_grade,

                    ISNULL(p.pipe_code, N'') AS pipe_code,
                    ISNULL(p.pipe_name, N'') AS pipe_name,
                    ISNULL(p.pipe_size, N'') AS pipe_size

                FROM dbo.tbl_pipe_sale_item AS itm
                LEFT JOIN dbo.tbl_pipe_product AS p
                    ON itm.pipe_id = p.pipe_id
                LEFT JOIN dbo.tbl_pipe_location AS lc
                    ON itm.location_id = lc.location_id
                WHERE itm.sale_id = {_id.ToString}
                ORDER BY itm.sale_item_id ASC;
            "

            ' The header is read first. A sale id with no header row stops here with a message,
            ' before the item query runs.
            Sql = headerSql
            Dim headerSource As DataTable = cmd_excuteTeDataTable()
            If headerSource.Rows.Count = 0 Then
                msg_confirm("ไม่พบใบขาย/เบิกที่ต้องการพิมพ์", "แจ้งเตือน")
                Return ""
            End If

            Sql = itemSql
            Dim itemSource As DataTable = cmd_excuteTeDataTable()
            ' A sale without items also stops with a message, so this function never passes an
            ' empty table to BuildDeliveryPricePages.
            If itemSource.Rows.Count = 0 Then
                msg_confirm("ไม่พบรายการสินค้าในใบขาย/เบิกนี้", "แจ้งเตือน")
                Return ""
            End If

            Dim sqlHeaderDataTable As DataTable = CopyDeliveryPriceHeader(headerSource, showPrices)
            Dim pages As List(Of DataTable) = BuildDeliveryPricePages(itemSource, showPrices)

            ' The words are based on net_total minus vat_amount, each read as 0 when NULL;
            ' net_total 1,070.00 with vat_amount 70.00 gives 1,000.00. The value comes from the
            ' possibly masked copy. When showPrices is False the fixed text below is used instead,
            ' so the masked zeros never reach GetThaiMoneyText.
            Dim netTotal As Decimal = If(sqlHeaderDataTable.Rows(0).IsNull("net_total"), 0D, CDec(sqlHeaderDataTable.Rows(0)("net_total"))) - If(sqlHeaderDataTable.Rows(0).IsNull("vat_amount"), 0D, CDec(sqlHeaderDataTable.Rows(0)("vat_amount")))
            Dim grandTotalText As String = If(showPrices, GetThaiMoneyText(netTotal), "ศูนย์บาทถ้วน")

            ' ReportBook strings the page reports together, so the viewer shows them as one
            ' document.
            Dim reportBook As New ReportBook()
            For pageIndex As Integer = 0 To pages.Count - 1
                Dim Report1 As New Print_preview_Delivery_P()
                ' Every page binds to the same header table, so every page repeats the same header
                ' values.
                Report1.DataSource = sqlHeaderDataTable

                ' The page subtotal adds total_amount over the page's 18 rows. Padding rows add 0,
                ' and with prices hidden the masked rows add 0 as well, so the subtotal is then 0.
                Dim pageItemsTotal As Decimal = 0D
                For Each pageItemRow As DataRow In pages(pageIndex).Rows
                    pageItemsTotal += CDec(pageItemRow("total_amount"))
                Next

                ' ConfigurePage receives the header row, the 1-based page number and the page
                ' count (for example 2 and 3), the price flag, the page subtotal and the words for
                ' the grand total. The layout is applied under the name
                ' 'Print_preview_Delivery_P', which makes ApplyPipePrintLayout size this report's
                ' sections from height_mm.
                Report1.ConfigurePage(sqlHeaderDataTable.Rows(0), pageIndex + 1, pages.Count, showPrices, pageItemsTotal, grandTotalText)
                ApplyPipePrintLayout(Report1, "Print_preview_Delivery_P")
                Report1.SetItemRows(pages(pageIndex))

                ' ReportBook.ReportSources holds report sources, so each page report is wrapped in
                ' its own InstanceReportSource.
                reportBook.ReportSources.Add(New InstanceReportSource() With {.ReportDocument = Report1})
            Next

            ' The default form instance is used directly here, and the book is wrapped in one more
            ' InstanceReportSource for the viewer.
            With frm_Repot_Print_Preview
                .ReportViewer_PrintPreview.ReportSource = New InstanceReportSource() With {.ReportDocument = reportBook}
                .ReportViewer_PrintPreview.RefreshReport()
                .ShowDialog()
            End With

            Return _id.ToString
        Catch ex As Exception
            ' Any exception from the queries, the paging or the report setup is shown with its
            ' message and turns into an "" result.
            msg_confirm("แสดงตัวอย่างใบส่งสินค้ามีราคาผิดพลาด: " & ex.Message, "แจ้งเตือน")
            Return ""
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Function


    ''' <summary>
    ''' Previews an invoice whose item lines are merged per product and price. The customer branch
    ''' is shown in parentheses, and the net total in Thai words is looked up from
    ''' tbl_pipe_iv_header. No letterhead text is set here, but the layout rows stored for
    ''' 'Print_preview_Invoice' are applied before display.
    ''' </summary>
    Public Function Fuc_Print_preview_Invoice(_id As Integer) As String
        If _id <= 0 Then Return ""

        Dim _frm As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        Cursor.Current = Cursors.WaitCursor

        ' payment_type_display turns the credit payment-type literal into that literal followed by
        ' the credit days and the days literal, with NULL credit_days counted as 0. Any other
        ' payment type is shown as stored.
        Dim _Sql = $"
                SELECT
                    iv.iv_id,
                    iv.iv_number,
                    iv.iv_date,
                    FORMAT(iv.iv_date, 'dd/MM/yyyy', 'th-TH') AS iv_date_th,
                    iv.sale_id,
                    iv.sale_number,
                    iv.customer_id,
                    iv.customer_reference_no,
                    iv.delivery_address,
                    iv.payment_type,
                    iv.payment_status,
                    iv.credit_days,
                        CASE
                    WHEN iv.payment_type = N'เครดิต' THEN
                        N'เครดิต ' + CAST(ISNULL(iv.credit_days, 0) AS NVARCHAR(10)) + N' วัน'
                    ELSE
                        ISNULL(iv.payment_type, N'')
                    END AS payment_type_display,
                    iv.due_date,
                    FORMAT(iv.due_date, 'dd/MM/yyyy', 'th-TH') AS due_date_th,
                    iv.iv_status,

                    iv.total_before_discount,
                    iv.discount_amount,
                    iv.amount_after_discount,
                    iv.vat_type,
                    iv.vat_percent,
                    iv.vat_amount,
                    iv.net_total,
                    iv.iv_remark,

                    ISNULL(cus.customer_code, N'') AS customer_code,
                    ISNULL(cus.customer_name, N'') AS customer_name,
                    ISNULL(cus.customer_short_name, N'') AS customer_short_name,
                    ISNULL(cus.customer_contact, N'') AS customer_contact,
                    ISNULL(cus.customer_taxid, N'') AS customer_taxid,
                    ISNULL(cus.customer_branch, N'') AS customer_branch,
                    ISNULL(cus.customer_address, N'') AS customer_address,
                    ISNULL(cus.customer_address2, N'') AS customer_address2,
                    ISNULL(cus.customer_phone, N'') AS customer_phone

                FROM dbo.tbl_pipe_iv_header AS iv
                LEFT JOIN dbo.tbl_pipe_customer AS cus
                    ON iv.customer_id = cus.customer_id
                WHERE iv.iv_id = {_id.ToString};
            "

        ' Repeated lines of the same pipe collapse into one line when they share product name,
        ' grade, unit price, both remarks and catalogue data. Quantities, weights, discounts and
        ' totals are summed, and the smallest line, sale and sale-line ids are kept, so ORDER BY
        ' iv_item_id sorts groups by their first line. item_display_name joins the product name,
        ' the item remark and a sale remark that is non-blank and differs from the item remark.
        ' 'Pipe 4in' with 'cut 6m' and 'cut 6m' gives 'Pipe 4in cut 6m'.
        Dim _item_Sql = $"
                SELECT
                    MIN(itm.iv_item_id) AS iv_item_id,
                    itm.iv_id,
                    MIN(ISNULL(itm.sale_id, 0)) AS sale_id,
                    MIN(ISNULL(itm.sale_item_id, 0)) AS sale_item_id,
                    itm.pipe_id,

                    SUM(ISNULL(itm.quantity, 0)) AS quantity,
                    SUM(ISNULL(itm.weight_std_kg, 0)) AS weight_std_kg,
                    SUM(ISNULL(itm.weight_actual_kg, 0)) AS weight_actual_kg,
                    ISNULL(itm.unit_price, 0) AS unit_price,
                    SUM(ISNULL(itm.discount_amount, 0)) AS item_discount_amount,
                    SUM(ISNULL(itm.total_amount, 0)) AS total_amount,
                    ISNULL(itm.item_remark, N'') AS item_remark,
                    ISNULL(itm.item_product_name, N'') AS item_product_name,
                    ISNULL(sale_itm.item_remark, N'') AS sale_item_remark,
                    LTRIM(RTRIM(
                        ISNULL(itm.item_product_name, N'')
                        + CASE WHEN LTRIM(RTRIM(ISNULL(itm.item_remark, N''))) = N'' THEN N''
                               ELSE N' ' + LTRIM(RTRIM(ISNULL(itm.item_remark, N''))) END
                        + CASE WHEN LTRIM(RTRIM(ISNULL(sale_itm.item_remark, N''))) = N''
                                    OR LTRIM(RTRIM(ISNULL(sale_itm.item_remark, N''))) = LTRIM(RTRIM(ISNULL(itm.item_remark, N''))) THEN N''
                               ELSE N' ' + LTRIM(RTRIM(ISNULL(sale_itm.item_remark, N''))) END
                    )) AS item_display_name,
                    ISNULL(itm.item_pipe_grade, N'') AS item_pipe_grade,

                    ISNULL(p.pipe_code, N'') AS pipe_code,
                    ISNULL(p.pipe_name, N'') AS pipe_name,
                    ISNULL(p.pipe_size, N'') AS pipe_size,
                    ISNULL(p.pipe_grade, N'') AS pipe_grade,
                    ISNULL(p.pipe_unit, N'') AS pipe_unit

                FROM dbo.tbl_pipe_iv_item AS itm
                LEFT JOIN dbo.tbl_pipe_sale_item AS sale_itm
                    ON itm.sale_item_id = sale_itm.sale_item_id
                LEFT JOIN dbo.tbl_pipe_product AS p
                    ON itm.pipe_id = p.pipe_id
                WHERE itm.iv_id = {_id.ToString}
                GROUP BY
                    itm.iv_id,
                    itm.pipe_id,
                    ISNULL(itm.item_product_name, N''),
                    ISNULL(itm.item_pipe_grade, N''),
                    ISNULL(itm.unit_price, 0),
                    ISNULL(itm.item_remark, N''),
                    ISNULL(sale_itm.item_remark, N''),
                    ISNULL(p.pipe_code, N''),
                    ISNULL(p.pipe_name, N''),
                    ISNULL(p.pipe_size, N''),
                    ISNULL(p.pipe_grade, N''),
                    ISNULL(p.pipe_unit, N'')
                ORDER BY iv_item_id ASC;
            "

        Dim Report1 As New Print_preview_Invoice
        ' A value starting with '=' is a Telerik expression, evaluated against the data. It shows
        ' the trimmed customer_branch in parentheses, such as '(00001)', and nothing when the
        ' branch is blank or NULL. It replaces whatever the report design put in that text box.
        SetReportTextBoxValue(Report1, "txt_customer_branch", "= IIf(Trim(IsNull(Fields.customer_branch, '')) = '', '', '(' + Trim(IsNull(Fields.customer_branch, '')) + ')')")

        Dim SqlDS As New SqlDataSource
        Dim SqlDS1 As New SqlDataSource

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            SqlDS.ConnectionString = Cn_Report
            SqlDS.SelectCommand = _Sql
            SqlDS1.ConnectionString = Cn_Report
            SqlDS1.SelectCommand = _item_Sql
        Else
            SqlDS.ConnectionString = Cn_Report2
            SqlDS.SelectCommand = _Sql
            SqlDS1.ConnectionString = Cn_Report2
            SqlDS1.SelectCommand = _item_Sql
        End If

        Report1.DataSource = SqlDS
        SetReportTableDataSource(Report1, "Table1", SqlDS1)
        ' The words come from a separate scalar query on this invoice's net_total, not from the
        ' report's data source. A missing or unreadable value counts as 0, and an error yields ''.
        SetReportTextBoxValue(Report1, "txt_grand_total_text_thai", GetThaiMoneyText(_id, "tbl_pipe_iv_header", "iv_id", "net_total"))
        ' The layout is applied after the text boxes are filled, so a layout row marked inactive
        ' blanks that text; if applied earlier, the calls above would refill it.
        ApplyPipePrintLayout(Report1, "Print_preview_Invoice")

        _frm.ReportViewer_PrintPreview.ReportSource = Report1
        _frm.ReportViewer_PrintPreview.RefreshReport()
        _frm.ShowDialog()

        Cursor.Current = Cursors.Default
        _frm = Nothing

        Return _id.ToString
    End Function
    ''' <summary>
    ''' Previews a quotation that must fit on one page of 15 item rows. The item count is checked
    ''' first. The item query then always returns exactly 15 rows, padding unused slots with blank
    ''' rows, and the letterhead and the Thai total are added before display.
    ''' </summary>
    Public Function Fuc_Print_preview_Quotation(_id As Integer) As String
        If _id <= 0 Then Return ""

        ' Must stay equal to the number of rows in the nums CTE of the item query. The LEFT JOIN
        ' from nums drops any item whose row_no is above that count.
        Const MAX_ITEM_PER_PAGE As Integer = 15

        ' Counts the quotation's items. sql is the same variable as Sql, since VB names are
        ' case-insensitive.
        sql = $"
            SELECT COUNT(1)
            FROM dbo.tbl_pipe_quotation_item
            WHERE quotation_id = {_id}"

        ' The Nothing/DBNull guard and TryParse leave itemCount at 0 when the scalar result is
        ' unusable, and the preview then continues.
        Dim cnt = CType(cmd_excuteScalar(), Object)

        Dim itemCount As Integer = 0
        If cnt IsNot Nothing AndAlso Not IsDBNull(cnt) Then
            Integer.TryParse(cnt.ToString(), itemCount)
        End If

        ' Above the limit, a message with the count and the limit is shown and "" is returned
        ' before the form or cursor is touched. For example, 16 items are refused.
        If itemCount > MAX_ITEM_PER_PAGE Then
            msg_confirm($"รายการสินค้าในใบเสนอราคาเกินพื้นที่พิมพ์ 1 หน้า
จำนวนรายการ: {itemCount} รายการ
รองรับสูงสุด: {MAX_ITEM_PER_PAGE} รายการ
กรุณาแยกใบเสนอราคาเพื่อไม่ให้เอกสารขึ้นหน้า 2", "แจ้งเตือน")
            Return ""
        End If

        Dim _frm As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        Cursor.Current = Cursors.WaitCursor

        Dim _Sql = $"
                SELECT
                    q.quotation_id,
                    q.quotation_number,
                    q.quotation_date,
                    FORMAT(q.quotation_date, 'dd/MM/yyyy', 'th-TH') AS quotation_date_th,
                    q.customer_id,
                    q.customer_order_id,
                    ISNULL(q.customer_order_number, N'') AS customer_order_number,
                    ISNULL(q.customer_reference_no, N'') AS customer_reference_no,
                    ISNULL(q.payment_type, N'') AS payment_type,
                    ISNULL(q.payment_status, N'') AS payment_status,
                    ISNULL(q.credit_days, 0) AS credit_days,
                    q.due_date,
                    FORMAT(q.due_date, 'dd/MM/yyyy', 'th-TH') AS due_date_th,
                    ISNULL(q.delivery_address, N'') AS delivery_address,
                    q.delivery_date,
                    FORMAT(q.delivery_date, 'dd/MM/yyyy', 'th-TH') AS delivery_date_th,
                    ISNULL(q.quotation_status, N'') AS quotation_status,
                    ISNULL(q.total_before_discount, 0) AS total_before_discount,
                    ISNULL(q.discount_amount, 0) AS discount_amount,
                    ISNULL(q.amount_after_discount, 0) AS amount_after_discount,
                    ISNULL(q.vat_type, 0) AS vat_type,
                    ISNULL(q.vat_percent, 0) AS vat_percent,
                    ISNULL(q.vat_amount, 0) AS vat_amount,
                    ISNULL(q.net_total, 0) AS net_total,
                    ISNULL(q.quotation_remark, N'') AS quotation_remark,
                    ISNULL(q.created_by, N'') AS created_by,

                    ISNULL(cus.customer_code, N'') AS customer_code,
                    ISNULL(cus.customer_name, N'') AS customer_name,
                    ISNULL(cus.customer_short_name, N'') AS customer_short_name,
                    CASE
                        WHEN ISNULL(cus.customer_name, N'') <> N'' AND ISNULL(cus.customer_short_name, N'') <> N''
                            THEN ISNULL(cus.customer_name, N'') + N' (' + ISNULL(cus.customer_short_name, N'') + N')'
                        WHEN ISNULL(cus.customer_name, N'') <> N'' THEN ISNULL(cus.customer_name, N'')
                        ELSE ISNULL(cus.customer_short_name, N'')
                    END AS customer_display,
                    ISNULL(cus.customer_contact, N'') AS customer_contact,
                    ISNULL(cus.customer_taxid, N'') AS customer_taxid,
                    ISNULL(cus.customer_branch, N'') AS customer_branch,
                    ISNULL(cus.customer_address, N'') AS customer_address,
                    ISNULL(cus.customer_phone, N'') AS customer_phone

                FROM dbo.tbl_pipe_quotation_header AS q
                LEFT JOIN dbo.tbl_pipe_customer AS cus
                    ON q.customer_id = cus.customer_id
                WHERE q.quotation_id = {_id.ToString};
            "

        ' nums supplies slots 1 to 15, and real_items numbers the quotation's items 1, 2, 3… by
        ' quotation_item_id; the LEFT JOIN yields one row per slot. Empty slots get zeros, '',
        ' NULL warehouse and location, quotation_id = _id and is_blank = 1, so 4 items give 4
        ' filled rows and 11 blank ones. Product name and grade fall back to the catalogue values
        ' when the item's are NULL or empty. Stock sums every balance row of the pipe, and both
        ' balance columns carry that total.
        Dim _item_Sql = $"
                WITH nums AS
                (
                    SELECT 1 AS row_no
                    UNION ALL SELECT 2
                    UNION ALL SELECT 3
                    UNION ALL SELECT 4
                    UNION ALL SELECT 5
                    UNION ALL SELECT 6
                    UNION ALL SELECT 7
                    UNION ALL SELECT 8
                    UNION ALL SELECT 9
                    UNION ALL SELECT 10
                    UNION ALL SELECT 11
                    UNION ALL SELECT 12
                    UNION ALL SELECT 13
                    UNION ALL SELECT 14
                    UNION ALL SELECT 15
                ),
                real_items AS
                (
                    SELECT
                        ROW_NUMBER() OVER (ORDER BY itm.quotation_item_id ASC) AS row_no,
                        itm.quotation_item_id,
                        itm.quotation_id,
                        itm.pipe_id,
                        itm.warehouse_id,
                        itm.location_id,
                        ISNULL(itm.quantity, 0) AS quantity,
                        ISNULL(itm.weight_actual_kg, 0) AS weight_actual_kg,
                        ISNULL(itm.unit_price, 0) AS unit_price,
                        ISNULL(itm.discount_amount, 0) AS item_discount_amount,
                        ISNULL(itm.total_amount, 0) AS total_amount,
                        ISNULL(itm.item_status, N'') AS item_status,
                        ISNULL(itm.item_remark, N'') AS item_remark,
                        COALESCE(NULLIF(itm.item_product_name, N''), NULLIF(prd.pipe_name, N''), N'') AS item_product_name,
                        COALESCE(NULLIF(itm.item_pipe_grade, N''), NULLIF(prd.pipe_grade, N''), N'') AS item_pipe_grade,

                        ISNULL(prd.pipe_code, N'') AS pipe_code,
                        ISNULL(prd.pipe_name, N'') AS pipe_name,
                        ISNULL(prd.pipe_grade, N'') AS pipe_grade,
                        ISNULL(prd.pipe_size, N'') AS pipe_size,
                        ISNULL(prd.pipe_unit, N'') AS pipe_unit,
                        ISNULL(stock.total_quantity_balance, 0) AS total_quantity_balance,
                        ISNULL(stock.total_quantity_balance, 0) AS quantity_balance,
                        CAST(0 AS INT) AS is_blank

                    FROM dbo.tbl_pipe_quotation_item AS itm
                    LEFT JOIN dbo.tbl_pipe_product AS prd
                        ON itm.pipe_id = prd.pipe_id
                    OUTER APPLY
                    (
                        SELECT SUM(ISNULL(bal.quantity_balance, 0)) AS total_quantity_balance
                        FROM dbo.tbl_pipe_stock_balance AS bal
                        WHERE bal.pipe_id = itm.pipe_id
                    ) AS stock
                    WHERE itm.quotation_id = {_id.ToString}
                )
                SELECT
                    nums.row_no,
                    ISNULL(real_items.quotation_item_id, 0) AS quotation_item_id,
                    ISNULL(real_items.quotation_id, {_id.ToString}) AS quotation_id,
                    ISNULL(real_items.pipe_id, 0) AS pipe_id,
                    real_items.warehouse_id,
                    real_items.location_id,
                    ISNULL(real_items.quantity, 0) AS quantity,
                    ISNULL(real_items.weight_actual_kg, 0) AS weight_actual_kg,
                    ISNULL(real_items.unit_price, 0) AS unit_price,
                    ISNULL(real_items.item_discount_amount, 0) AS item_discount_amount,
                    ISNULL(real_items.total_amount, 0) AS total_amount,
                    ISNULL(real_items.item_status, N'') AS item_status,
                    ISNULL(real_items.item_remark, N'') AS item_remark,
                    ISNULL(real_items.item_product_name, N'') AS item_product_name,
                    ISNULL(real_items.item_pipe_grade, N'') AS item_pipe_grade,
                    ISNULL(real_items.pipe_code, N'') AS pipe_code,
                    ISNULL(real_items.pipe_name, N'') AS pipe_name,
                    ISNULL(real_items.pipe_grade, N'') AS pipe_grade,
                    ISNULL(real_items.pipe_size, N'') AS pipe_size,
                    ISNULL(real_items.pipe_unit, N'') AS pipe_unit,
                    ISNULL(real_items.total_quantity_balance, 0) AS total_quantity_balance,
                    ISNULL(real_items.quantity_balance, 0) AS quantity_balance,
                    CASE WHEN real_items.quotation_item_id IS NULL THEN 1 ELSE 0 END AS is_blank
                FROM nums
                LEFT JOIN real_items
                    ON nums.row_no = real_items.row_no
                ORDER BY nums.row_no ASC;
            "

        ' The header binds to the report and the 15 padded item rows bind to Table1.
        Dim Report1 As New Print_preview_Quotation
        Dim SqlDS As New SqlDataSource
        Dim SqlDS1 As New SqlDataSource

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            SqlDS.ConnectionString = Cn_Report
            SqlDS.SelectCommand = _Sql

            SqlDS1.ConnectionString = Cn_Report
            SqlDS1.SelectCommand = _item_Sql
        Else
            SqlDS.ConnectionString = Cn_Report2
            SqlDS.SelectCommand = _Sql

            SqlDS1.ConnectionString = Cn_Report2
            SqlDS1.SelectCommand = _item_Sql
        End If

        Report1.DataSource = SqlDS
        SetReportTableDataSource(Report1, "Table1", SqlDS1)
        SetReportTextBoxValue(Report1, "txt_grand_total_text_thai", GetThaiMoneyText(_id, "tbl_pipe_quotation_header", "quotation_id", "net_total"))
        ' Letterhead and logo are set by name. Unlike the direct field access in
        ' Fuc_Print_Pipe_Receive, a missing column or text box is simply skipped.
        ApplyShopHeaderToReport(Report1)

        _frm.ReportViewer_PrintPreview.ReportSource = Report1
        _frm.ReportViewer_PrintPreview.RefreshReport()
        _frm.ShowDialog()

        Cursor.Current = Cursors.Default
        _frm = Nothing

        Return _id.ToString
    End Function


    ''' <summary>
    ''' Previews a billing note listing the invoices billed under one billing_id. originalCopyText
    ''' is written, trimmed, into txt_original_copy.
    ''' </summary>
    Public Function Fuc_Print_preview_billing(_id As Integer, Optional ByVal originalCopyText As String = "Original") As String
        If _id <= 0 Then Return ""

        ' Whitespace-only text counts as blank, so '  ' becomes 'Original'.
        If originalCopyText.Trim = "" Then originalCopyText = "Original"

        Dim _frm As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        Cursor.Current = Cursors.WaitCursor

        Dim _Sql = $"
                SELECT
                    bill.billing_id,
                    bill.billing_number,
                    bill.billing_date,
                    FORMAT(bill.billing_date, 'dd/MM/yyyy', 'th-TH') AS billing_date_th,
                    bill.due_date,
                    FORMAT(bill.due_date, 'dd/MM/yyyy', 'th-TH') AS due_date_th,
                    bill.customer_id,
                    bill.billing_status,
                    bill.total_amount,
                    bill.billing_remark,
                    bill.created_by,

                    ISNULL(cus.customer_code, N'') AS customer_code,
                    ISNULL(cus.customer_name, N'') AS customer_name,
                    ISNULL(cus.customer_short_name, N'') AS customer_short_name,
                    ISNULL(cus.customer_contact, N'') AS customer_contact,
                    ISNULL(cus.customer_taxid, N'') AS customer_taxid,
                    ISNULL(cus.customer_branch, N'') AS customer_branch,
                    ISNULL(cus.customer_address, N'') AS customer_address,
                    ISNULL(cus.customer_address2, N'') AS customer_address2,
                    ISNULL(cus.customer_phone, N'') AS customer_phone
                FROM dbo.tbl_pipe_billing_header AS bill
                LEFT JOIN dbo.tbl_pipe_customer AS cus
                    ON bill.customer_id = cus.customer_id
                WHERE bill.billing_id = {_id.ToString};
            "

        ' One row per billed invoice, ordered by invoice number and then item id. Invoice figures
        ' come from tbl_pipe_iv_header. When that header is missing or its net_total is NULL,
        ' net_total falls back to the billing item's iv_amount, then to 0.
        Dim _item_Sql = $"
                SELECT
                    bi.billing_item_id,
                    bi.billing_id,
                    bi.iv_id,
                    ISNULL(bi.iv_number, N'') AS iv_number,
                    bi.iv_date,
                    FORMAT(bi.iv_date, 'dd/MM/yyyy', 'th-TH') AS iv_date_th,
                    bi.iv_amount,
                    ISNULL(bi.item_remark, N'') AS item_remark,

                    ISNULL(iv.total_before_discount, 0) AS total_before_discount,
                    ISNULL(iv.discount_amount, 0) AS discount_amount,
                    ISNULL(iv.amount_after_discount, 0) AS amount_after_discount,
                    ISNULL(iv.vat_amount, 0) AS vat_amount,
                    ISNULL(iv.net_total, ISNULL(bi.iv_amount, 0)) AS net_total,
                    ISNULL(iv.sale_number, N'') AS sale_number,
                    ISNULL(iv.payment_type, N'') AS payment_type,
                    iv.due_date,
                    FORMAT(iv.due_date, 'dd/MM/yyyy', 'th-TH') AS due_date_th
                FROM dbo.tbl_pipe_billing_item AS bi
                LEFT JOIN dbo.tbl_pipe_iv_header AS iv
                    ON bi.iv_id = iv.iv_id
                WHERE bi.billing_id = {_id.ToString}
                ORDER BY bi.iv_number ASC, bi.billing_item_id ASC;
            "

        Dim Report1 As New Print_preview_billing
        Dim SqlDS As New SqlDataSource
        Dim SqlDS1 As New SqlDataSource

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            SqlDS.ConnectionString = Cn_Report
            SqlDS.SelectCommand = _Sql
            SqlDS1.ConnectionString = Cn_Report
            SqlDS1.SelectCommand = _item_Sql
        Else
            SqlDS.ConnectionString = Cn_Report2
            SqlDS.SelectCommand = _Sql
            SqlDS1.ConnectionString = Cn_Report2
            SqlDS1.SelectCommand = _item_Sql
        End If

        Report1.DataSource = SqlDS
        SetReportTableDataSource(Report1, "Table1", SqlDS1)
        ApplyShopHeaderToReport(Report1)
        ' The value is trimmed first, so ' Copy ' prints as 'Copy'.
        SetReportTextBoxValue(Report1, "txt_original_copy", originalCopyText.Trim)

        _frm.ReportViewer_PrintPreview.ReportSource = Report1
        _frm.ReportViewer_PrintPreview.RefreshReport()
        _frm.ShowDialog()

        Cursor.Current = Cursors.Default
        _frm = Nothing

        Return _id.ToString
    End Function

    ''' <summary>
    ''' Previews a receipt. The header and the paid invoice lines bind through SqlDataSource. The
    ''' grand total and its Thai words are computed beforehand and written into text boxes,
    ''' independent of the report's own grand_total_amount field.
    ''' </summary>
    Public Function Fuc_Print_preview_Receipet(_id As Integer) As String
        If _id <= 0 Then Return ""

        Dim _frm As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        Cursor.Current = Cursors.WaitCursor

        ' grand_total_amount prefers the sum of item payments, where each item counts paid_amount
        ' or, when that is NULL, iv_amount. When the sum is 0 or there are no items, it falls back
        ' to received_amount. Items paying 500 and (NULL paid, iv_amount 300) give 800.
        ' payment_type_display shows the customer's credit days with the credit literal when
        ' credit_day is above 0, and the receipt's payment_method otherwise.
        Dim _Sql = $"
                SELECT
                    rh.receipt_id,
                    rh.receipt_number,
                    rh.receipt_date,
                    FORMAT(rh.receipt_date, 'dd/MM/yyyy', 'th-TH') AS receipt_date_th,
                    rh.customer_id,
                    rh.billing_id,
                    ISNULL(rh.billing_number, N'') AS billing_number,
                    ISNULL(rh.payment_method, N'') AS payment_method,
                    rh.payment_date,
                    FORMAT(rh.payment_date, 'dd/MM/yyyy', 'th-TH') AS payment_date_th,
                    ISNULL(rh.payment_reference, N'') AS payment_reference,
                    ISNULL(rh.received_amount, 0) AS received_amount,
                    CASE
                        WHEN ISNULL(item_total.grand_total_amount, 0) > 0 THEN ISNULL(item_total.grand_total_amount, 0)
                        ELSE ISNULL(rh.received_amount, 0)
                    END AS grand_total_amount,
                    ISNULL(rh.receipt_status, N'') AS receipt_status,
                    ISNULL(rh.receipt_remark, N'') AS receipt_remark,
                    ISNULL(rh.created_by, N'') AS created_by,

                    ISNULL(cus.customer_code, N'') AS customer_code,
                    ISNULL(cus.customer_name, N'') AS customer_name,
                    ISNULL(cus.customer_short_name, N'') AS customer_short_name,
                    ISNULL(cus.customer_contact, N'') AS customer_contact,
                    ISNULL(cus.customer_taxid, N'') AS customer_taxid,
                    ISNULL(cus.customer_branch, N'') AS customer_branch,
                    ISNULL(cus.customer_address, N'') AS customer_address,
                    ISNULL(cus.customer_address2, N'') AS customer_address2,
                    ISNULL(cus.customer_phone, N'') AS customer_phone,
					ISNULL(cus.credit_day, N'') AS credit_day,
					CASE WHEN cus.credit_day > 0 THEN
                        N'เครดิต ' + CAST(ISNULL(cus.credit_day, 0) AS NVARCHAR(10)) + N' วัน'
                    ELSE
                        ISNULL(rh.payment_method, N'')
                    END AS payment_type_display
                FROM dbo.tbl_pipe_receipt_header AS rh
                LEFT JOIN dbo.tbl_pipe_customer AS cus
                    ON rh.customer_id = cus.customer_id
                OUTER APPLY
                (
                    SELECT SUM(ISNULL(ri.paid_amount, ISNULL(ri.iv_amount, 0))) AS grand_total_amount
                    FROM dbo.tbl_pipe_receipt_item AS ri
                    WHERE ri.receipt_id = rh.receipt_id
                ) AS item_total
                WHERE rh.receipt_id = {_id.ToString};
            "

        ' Items are ordered by invoice number and then item id. paid_amount and net_total fall
        ' back to iv_amount when the paid value or the invoice header is missing.
        Dim _item_Sql = $"
                SELECT
                    ri.receipt_item_id,
                    ri.receipt_id,
                    ri.iv_id,
                    ISNULL(ri.iv_number, N'') AS iv_number,
                    ri.billing_id,
                    ISNULL(ri.iv_amount, 0) AS iv_amount,
                    ISNULL(ri.paid_amount, ISNULL(ri.iv_amount, 0)) AS paid_amount,
                    ISNULL(ri.item_remark, N'') AS item_remark,

                    iv.iv_date,
                    FORMAT(iv.iv_date, 'dd/MM/yyyy', 'th-TH') AS iv_date_th,
                    iv.due_date,
                    FORMAT(iv.due_date, 'dd/MM/yyyy', 'th-TH') AS due_date_th,
                    ISNULL(iv.total_before_discount, 0) AS total_before_discount,
                    ISNULL(iv.discount_amount, 0) AS discount_amount,
                    ISNULL(iv.amount_after_discount, 0) AS amount_after_discount,
                    ISNULL(iv.vat_amount, 0) AS vat_amount,
                    ISNULL(iv.net_total, ISNULL(ri.iv_amount, 0)) AS net_total,
                    ISNULL(iv.sale_number, N'') AS sale_number,
                    ISNULL(iv.payment_type, N'') AS payment_type,
                    ISNULL(iv.iv_status, N'') AS iv_status
                FROM dbo.tbl_pipe_receipt_item AS ri
                LEFT JOIN dbo.tbl_pipe_iv_header AS iv
                    ON ri.iv_id = iv.iv_id
                WHERE ri.receipt_id = {_id.ToString}
                ORDER BY ri.iv_number ASC, ri.receipt_item_id ASC;
            "

        Dim Report1 As New Print_preview_Receipet
        ' Same parenthesised branch expression as on the invoice.
        SetReportTextBoxValue(Report1, "txt_customer_branch", "= IIf(Trim(IsNull(Fields.customer_branch, '')) = '', '', '(' + Trim(IsNull(Fields.customer_branch, '')) + ')')")

        Dim SqlDS As New SqlDataSource
        Dim SqlDS1 As New SqlDataSource

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            SqlDS.ConnectionString = Cn_Report
            SqlDS.SelectCommand = _Sql
            SqlDS1.ConnectionString = Cn_Report
            SqlDS1.SelectCommand = _item_Sql
        Else
            SqlDS.ConnectionString = Cn_Report2
            SqlDS.SelectCommand = _Sql
            SqlDS1.ConnectionString = Cn_Report2
            SqlDS1.SelectCommand = _item_Sql
        End If

        ' Uses the same rule as grand_total_amount in the header query. An invalid id or a failed
        ' query gives 0.
        Dim grandTotalAmount As Decimal = GetReceiptGrandTotalAmount(_id)

        Report1.DataSource = SqlDS
        SetReportTableDataSource(Report1, "Table1", SqlDS1)
        ' Formatted with the current culture, so 1234.5 shows as '1,234.50' where the culture
        ' groups digits with commas.
        SetReportTextBoxValue(Report1, "txt_grand_total_amount", grandTotalAmount.ToString("#,##0.00"))
        SetReportTextBoxValue(Report1, "txt_grand_total_text_thai", GetThaiMoneyText(grandTotalAmount))
        ' The layout rows stored for 'Print_preview_Receipet' are applied last, after the totals
        ' are written.
        ApplyPipePrintLayout(Report1, "Print_preview_Receipet")

        _frm.ReportViewer_PrintPreview.ReportSource = Report1
        _frm.ReportViewer_PrintPreview.RefreshReport()
        _frm.ShowDialog()

        Cursor.Current = Cursors.Default
        _frm = Nothing

        Return _id.ToString
    End Function

    ''' <summary>
    ''' Previews a cutting production sheet. Builds the header, input and output queries for
    ''' production_id _id and passes them, with a new Print_preview_Cut, to PreviewCutReport for
    ''' binding and display.
    ''' </summary>
    Public Function Fuc_Print_preview_Cut(_id As Integer) As String
        If _id <= 0 Then Return ""

        ' One row per production. Inputs and outputs are summed in two OUTER APPLY blocks, so a
        ' production without inputs or outputs still returns its header with zeros. Output
        ' quantities are split by output_type literal into good, joint, broken and defective
        ' counts, while total_output_weight_actual sums every type. weight_difference is input
        ' weight minus output weight. good_yield_percent is good weight divided by input weight
        ' times 100, or 0 without input weight, so 200 kg in and 180 kg good give 90.
        Dim headerSql As String =
            $"
                SELECT
                    hdr.production_id,
	                hdr.production_number,
	                hdr.source_ref,
                    hdr.order_source,
	                hdr.operator_name,
	                FORMAT(hdr.production_date,'dd MMM yyyy','TH') AS production_date_th,
	                hdr.production_status,
	                hdr.created_by,
	                hdr.start_time,
	                hdr.end_time,
	                hdr.production_remark,
	                mc.machine_name,
	                md.mold_name,
                    CASE
                        WHEN hdr.customer_order_id IS NOT NULL THEN ISNULL(ord.customer_order_number, ISNULL(hdr.customer_order_number, N''))
                        ELSE N''
                    END AS customer_order_number,
                    COALESCE(NULLIF(cus.customer_name, N''), NULLIF(stock_cus.customer_name, N''), NULLIF(hdr.stock_customer_name, N''), N'') AS customer_name,
                    COALESCE(NULLIF(cus.customer_short_name, N''), NULLIF(stock_cus.customer_short_name, N''), N'') AS customer_short_name,
                    ISNULL(stock_cus.customer_code, N'') AS stock_customer_code,
                    ISNULL(stock_cus.customer_name, ISNULL(hdr.stock_customer_name, N'')) AS stock_customer_name,
                    CASE
                        WHEN hdr.customer_order_id IS NOT NULL THEN N'ผลิตตามออเดอร์ลูกค้า'
                        WHEN ISNULL(stock_cus.customer_name, ISNULL(hdr.stock_customer_name, N'')) <> N''
                            THEN N'ผลิตเข้าเก็บสต็อกสำหรับลูกค้า'
                        ELSE N'ผลิตเข้าเก็บสต็อกทั่วไป'
                    END AS customer_display_caption,
                    CASE
                        WHEN hdr.required_date IS NOT NULL THEN FORMAT(hdr.required_date, 'dd MMM yy', 'TH')
                        WHEN ord.required_date IS NOT NULL THEN FORMAT(ord.required_date, 'dd MMM yy', 'TH')
                        ELSE N''
                    END AS delivery_date_th,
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
                LEFT JOIN tbl_pipe_machine mc ON hdr.machine_id=mc.machine_id
                LEFT JOIN tbl_pipe_mold md ON hdr.mold_id=md.mold_id
                LEFT JOIN dbo.tbl_pipe_customer_order_header AS ord
                    ON hdr.customer_order_id = ord.customer_order_id
                LEFT JOIN dbo.tbl_pipe_customer AS cus
                    ON ord.customer_id = cus.customer_id
                LEFT JOIN dbo.tbl_pipe_customer AS stock_cus
                    ON hdr.stock_customer_id = stock_cus.customer_id
                OUTER APPLY
                (
                    SELECT
                        SUM(ISNULL(i.quantity, 0)) AS total_input_qty,
                        SUM(ISNULL(i.weight_std_kg, 0)) AS total_input_weight_std,
                        SUM(ISNULL(i.weight_actual_kg, 0)) AS total_input_weight_actual
                    FROM dbo.tbl_pipe_production_input AS i
                    WHERE i.production_id = hdr.production_id
                ) AS inp

                OUTER APPLY
                (
                    SELECT
                        SUM(
                            CASE WHEN o.output_type = N'สินค้าดี'
                                 THEN ISNULL(o.quantity, 0) ELSE 0 END
                        ) AS good_qty,

                        SUM(
                            CASE WHEN o.output_type = N'สินค้าดี'
                                 THEN ISNULL(o.weight_actual_kg, 0) ELSE 0 END
                        ) AS good_weight_actual,

                        SUM(
                            CASE WHEN o.output_type = N'ท่อข้อต่อ'
                                 THEN ISNULL(o.quantity, 0) ELSE 0 END
                        ) AS joints_qty,

                        SUM(
                            CASE WHEN o.output_type = N'ท่อแตก'
                                 THEN ISNULL(o.quantity, 0) ELSE 0 END
                        ) AS broken_qty,

                        SUM(
                            CASE WHEN o.output_type = N'ท่อตำหนิ'
                                 THEN ISNULL(o.quantity, 0) ELSE 0 END
                        ) AS defective_qty,

                        SUM(ISNULL(o.weight_actual_kg, 0))
                            AS total_output_weight_actual

                    FROM dbo.tbl_pipe_production_output AS o
                    WHERE o.production_id = hdr.production_id
                ) AS outp

                WHERE hdr.production_id = {_id.ToString};
            "

        ' One row per input, ordered by input_id and numbered 1, 2, 3… in row_no. The INNER JOIN
        ' to tbl_pipe_product leaves out inputs whose pipe_id has no product row, while warehouse
        ' and location names are optional. pipe_length is converted to text, so a NULL length
        ' shows as ''.
        Dim itemSql_input As String =
            $"
                SELECT
                    ROW_NUMBER() OVER (ORDER BY inp.input_id) AS row_no,
                    inp.input_id AS source_input_id,
                    inp.pipe_id AS input_pipe_id,
                    input_prd.pipe_code AS input_pipe_code,
                    input_prd.pipe_name AS input_pipe_name,
                    input_prd.pipe_size AS input_pipe_size,
                    ISNULL(input_prd.pipe_grade, N'') AS input_pipe_grade,
                    ISNULL(input_prd.pipe_tolerance, N'') AS input_tolerance,
                    ISNULL(CONVERT(NVARCHAR(50), input_prd.pipe_length), N'') AS input_pipe_length,
                    input_prd.pipe_unit AS input_unit,
                    inp.quantity AS input_qty,
                    inp.weight_std_kg AS input_weight_std,
                    inp.weight_actual_kg AS input_weight_actual,
                    ISNULL(inp.input_remark, N'') AS input_remark,
					ISNULL(wh.warehouse_name, N'') AS input_warehouse_name,
					ISNULL(cl.location_name, N'') AS input_location_name
                FROM dbo.tbl_pipe_production_header AS hdr
                INNER JOIN dbo.tbl_pipe_production_input AS inp ON hdr.production_id = inp.production_id
                INNER JOIN dbo.tbl_pipe_product AS input_prd ON inp.pipe_id = input_prd.pipe_id
				LEFT JOIN dbo.tbl_pipe_warehouse AS wh ON inp.warehouse_id = wh.warehouse_id
				LEFT JOIN dbo.tbl_pipe_location AS cl ON inp.location_id = cl.location_id
                WHERE hdr.production_id = {_id.ToString}
                ORDER BY
                    inp.input_id;
            "

        ' Only good-type outputs are listed, summed per pipe, warehouse, location, stage and
        ' remark. Two good outputs of the same pipe into the same place with the same remark print
        ' as one line with their quantities added. Lines are ordered by warehouse_id, location_id
        ' and pipe_code.
        Dim itemSql_output As String =
            $"
                SELECT
                    outp.pipe_id,
                    prd.pipe_code,
                    prd.pipe_name,
                    prd.pipe_size,
                    ISNULL(prd.pipe_grade, N'') AS pipe_grade,
                    ISNULL(prd.pipe_tolerance, N'') AS pipe_tolerance,
                    prd.pipe_length,
                    prd.pipe_unit,

                    outp.warehouse_id,
                    outp.location_id,
                    outp.pipe_stage,
                    outp.output_type,

                    SUM(ISNULL(outp.quantity, 0)) AS quantity,

                    ISNULL(outp.output_remark, N'') AS output_remark

                FROM dbo.tbl_pipe_production_output AS outp

                LEFT JOIN dbo.tbl_pipe_product AS prd
                    ON outp.pipe_id = prd.pipe_id

                WHERE outp.production_id = {_id.ToString}
                  AND ISNULL(outp.output_type, N'') = N'สินค้าดี'

                GROUP BY
                    outp.pipe_id,

                    prd.pipe_code,
                    prd.pipe_name,
                    prd.pipe_size,
                    prd.pipe_grade,
                    prd.pipe_tolerance,
                    prd.pipe_length,
                    prd.pipe_unit,

                    outp.warehouse_id,
                    outp.location_id,
                    outp.pipe_stage,
                    outp.output_type,
                    outp.output_remark

                ORDER BY
                    outp.warehouse_id,
                    outp.location_id, 
                    prd.pipe_code;
            "

        ' The caller only builds the SQL; the binding and display happen in PreviewCutReport.
        Return PreviewCutReport(_id, New Print_preview_Cut, headerSql, itemSql_input, itemSql_output)
    End Function

    ''' <summary>
    ''' Binds the three queries to the cut report on the connection chosen by
    ''' Swicht_ConnectionString_Control, sets the shop logo, shows the report modally and returns
    ''' _id as text. It repeats the id check, so it rejects bad ids on its own.
    ''' </summary>
    Private Function PreviewCutReport(_id As Integer, ByVal Report1 As Print_preview_Cut, ByVal headerSql As String, _
                                      ByVal itemSql_input As String, ByVal itemSql_output As String) As String
        If _id <= 0 Then Return ""

        Dim _frm As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        Cursor.Current = Cursors.WaitCursor

        Dim sqlHeaderDataSource As New SqlDataSource
        Dim sqlItemInputDataSource As New SqlDataSource
        Dim sqlItemOutputDataSource As New SqlDataSource

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlHeaderDataSource.ConnectionString = Cn_Report
            sqlHeaderDataSource.SelectCommand = headerSql

            sqlItemInputDataSource.ConnectionString = Cn_Report
            sqlItemInputDataSource.SelectCommand = itemSql_input

            sqlItemOutputDataSource.ConnectionString = Cn_Report
            sqlItemOutputDataSource.SelectCommand = itemSql_output
        Else
            sqlHeaderDataSource.ConnectionString = Cn_Report2
            sqlHeaderDataSource.SelectCommand = headerSql

            sqlItemInputDataSource.ConnectionString = Cn_Report2
            sqlItemInputDataSource.SelectCommand = itemSql_input

            sqlItemOutputDataSource.ConnectionString = Cn_Report2
            sqlItemOutputDataSource.SelectCommand = itemSql_output
        End If

        ' Only the logo is read from tbl_shop here; the letterhead text boxes keep their design
        ' content.
        Sql = "select * from tbl_shop"

        Dim _Dt As DataTable = cmd_excuteTeDataTable()

        If _Dt.Rows.Count > 0 Then
            Try
                Dim bytes() As Byte = _Dt.Rows(0).Item("Pic")
                Dim ms As New System.IO.MemoryStream(bytes)
                SetReportPictureBoxValue(Report1, "PictureBox1", System.Drawing.Image.FromStream(ms))
            Catch ex As Exception
                SetReportPictureBoxValue(Report1, "PictureBox1", Nothing)
            End Try
        End If
        ' The header binds to the report, inputs to Table_input and outputs to Table_output. These
        ' are accessed as fields of Print_preview_Cut, not looked up by name.
        Report1.DataSource = sqlHeaderDataSource
        Report1.Table_input.DataSource = sqlItemInputDataSource
        Report1.Table_output.DataSource = sqlItemOutputDataSource

        _frm.ReportViewer_PrintPreview.ReportSource = Report1
        _frm.ReportViewer_PrintPreview.RefreshReport()
        _frm.ShowDialog()

        Cursor.Current = Cursors.Default
        _frm = Nothing

        Return _id.ToString
    End Function

    ''' <summary>
    ''' Previews a rolling production sheet. The header, an input-to-output product table, spec
    ''' lines and step lines are queried for production_id _id and passed to PreviewRollReport.
    ''' </summary>
    Public Function Fuc_Print_preview_Roll(_id As Integer) As String
        If _id <= 0 Then Return ""

        ' Same header as the cut sheet. customer_order_number is filled only when the production
        ' links to a customer order, taking the order's number first and then the number copied
        ' onto the header. customer_name tries the order's customer, then the stock customer, then
        ' the header's stock_customer_name, skipping empty strings. customer_display_caption picks
        ' one of three captions: order-linked, stock for a named customer, or general stock.
        ' delivery_date_th prefers the header's required_date over the order's.
        Dim headerSql As String =
            $"
                SELECT
                    hdr.production_id,
	                hdr.production_number,
	                hdr.source_ref,
                    hdr.order_source,
	                hdr.operator_name,
	                FORMAT(hdr.production_date,'dd MMM yyyy','TH') AS production_date_th,
	                hdr.production_status,
	                hdr.created_by,
	                hdr.start_time,
	                hdr.end_time,
	                hdr.production_remark,
	                mc.machine_name,
	                md.mold_name,
                    CASE
                        WHEN hdr.customer_order_id IS NOT NULL THEN ISNULL(ord.customer_order_number, ISNULL(hdr.customer_order_number, N''))
                        ELSE N''
                    END AS customer_order_number,
                    COALESCE(NULLIF(cus.customer_name, N''), NULLIF(stock_cus.customer_name, N''), NULLIF(hdr.stock_customer_name, N''), N'') AS customer_name,
                    COALESCE(NULLIF(cus.customer_short_name, N''), NULLIF(stock_cus.customer_short_name, N''), N'') AS customer_short_name,
                    ISNULL(stock_cus.customer_code, N'') AS stock_customer_code,
                    ISNULL(stock_cus.customer_name, ISNULL(hdr.stock_customer_name, N'')) AS stock_customer_name,
                    CASE
                        WHEN hdr.customer_order_id IS NOT NULL THEN N'ผลิตตามออเดอร์ลูกค้า'
                        WHEN ISNULL(stock_cus.customer_name, ISNULL(hdr.stock_customer_name, N'')) <> N''
                            THEN N'ผลิตเข้าเก็บสต็อกสำหรับลูกค้า'
                        ELSE N'ผลิตเข้าเก็บสต็อกทั่วไป'
                    END AS customer_display_caption,
                    CASE
                        WHEN hdr.required_date IS NOT NULL THEN FORMAT(hdr.required_date, 'dd MMM yy', 'TH')
                        WHEN ord.required_date IS NOT NULL THEN FORMAT(ord.required_date, 'dd MMM yy', 'TH')
                        ELSE N''
                    END AS delivery_date_th,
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
                LEFT JOIN tbl_pipe_machine mc ON hdr.machine_id=mc.machine_id
                LEFT JOIN tbl_pipe_mold md ON hdr.mold_id=md.mold_id
                LEFT JOIN dbo.tbl_pipe_customer_order_header AS ord
                    ON hdr.customer_order_id = ord.customer_order_id
                LEFT JOIN dbo.tbl_pipe_customer AS cus
                    ON ord.customer_id = cus.customer_id
                LEFT JOIN dbo.tbl_pipe_customer AS stock_cus
                    ON hdr.stock_customer_id = stock_cus.customer_id
                OUTER APPLY
                (
                    SELECT
                        SUM(ISNULL(i.quantity, 0)) AS total_input_qty,
                        SUM(ISNULL(i.weight_std_kg, 0)) AS total_input_weight_std,
                        SUM(ISNULL(i.weight_actual_kg, 0)) AS total_input_weight_actual
                    FROM dbo.tbl_pipe_production_input AS i
                    WHERE i.production_id = hdr.production_id
                ) AS inp

                OUTER APPLY
                (
                    SELECT
                        SUM(
                            CASE WHEN o.output_type = N'สินค้าดี'
                                 THEN ISNULL(o.quantity, 0) ELSE 0 END
                        ) AS good_qty,

                        SUM(
                            CASE WHEN o.output_type = N'สินค้าดี'
                                 THEN ISNULL(o.weight_actual_kg, 0) ELSE 0 END
                        ) AS good_weight_actual,

                        SUM(
                            CASE WHEN o.output_type = N'ท่อข้อต่อ'
                                 THEN ISNULL(o.quantity, 0) ELSE 0 END
                        ) AS joints_qty,

                        SUM(
                            CASE WHEN o.output_type = N'ท่อแตก'
                                 THEN ISNULL(o.quantity, 0) ELSE 0 END
                        ) AS broken_qty,

                        SUM(
                            CASE WHEN o.output_type = N'ท่อตำหนิ'
                                 THEN ISNULL(o.quantity, 0) ELSE 0 END
                        ) AS defective_qty,

                        SUM(ISNULL(o.weight_actual_kg, 0))
                            AS total_output_weight_actual

                    FROM dbo.tbl_pipe_production_output AS o
                    WHERE o.production_id = hdr.production_id
                ) AS outp

                WHERE hdr.production_id = {_id.ToString};
            "

        ' One row per production input, paired with at most one good output: the first one (lowest
        ' output_id) whose source_input_id is that input. Later good outputs from the same input
        ' do not appear. Defective outputs with the same input and pipe are summed beside it, and
        ' the total_output_* columns add good and defective, so 10 good plus 2 defective give 12.
        ' Inputs with no good output still appear, with zeros and empty output text. Inputs
        ' without a product row are omitted.
        Dim itemSql_product As String =
            $"
                SELECT
                    inp.input_id,
                    outp.output_id,
                    inp.pipe_id AS input_pipe_id,
                    ISNULL(src.pipe_code, N'') AS input_pipe_code,
                    ISNULL(src.pipe_name, N'') AS input_pipe_name,
                    ISNULL(src.pipe_size, N'') AS input_pipe_size,
					ISNULL(src.pipe_grade, N'') AS input_pipe_grade,
                    ISNULL(src.pipe_unit, N'') AS input_pipe_unit,
                    ISNULL(inp.pipe_stage, N'') AS input_pipe_stage,
                    ISNULL(inp.quantity, 0) AS input_qty,
                    ISNULL(inp.weight_std_kg, 0) AS input_weight_std_kg,
                    ISNULL(inp.weight_actual_kg, 0) AS input_weight_actual_kg,
                    ISNULL(input_wh.warehouse_name, N'') AS input_warehouse_name,
                    ISNULL(input_loc.location_name, N'') AS input_location_name,
                    ISNULL(inp.input_remark, N'') AS input_remark,
                    outp.output_pipe_id,
                    ISNULL(dst.pipe_code, N'') AS output_pipe_code,
                    ISNULL(dst.pipe_name, N'') AS output_pipe_name,
					   ISNULL(dst.pipe_size, N'') AS output_pipe_size,
					      ISNULL(dst.pipe_grade, N'') AS output_pipe_grade,
                    ISNULL(dst.pipe_unit, N'') AS output_pipe_unit,
                    ISNULL(outp.output_pipe_stage, N'') AS output_pipe_stage,
                    N'สินค้าดี/ตำหนิ' AS output_type,
                    ISNULL(outp.good_qty, 0) AS output_qty,
                    ISNULL(outp.good_weight_std_kg, 0) AS output_weight_std_kg,
                    ISNULL(outp.good_weight_actual_kg, 0) AS output_weight_actual_kg,
                    ISNULL(outp.defective_qty, 0) AS defective_qty,
                    ISNULL(outp.defective_weight_std_kg, 0) AS defective_weight_std_kg,
                    ISNULL(outp.defective_weight_actual_kg, 0) AS defective_weight_actual_kg,
                    ISNULL(outp.total_output_qty, 0) AS total_output_qty,
                    ISNULL(outp.total_output_weight_std_kg, 0) AS total_output_weight_std_kg,
                    ISNULL(outp.total_output_weight_actual_kg, 0) AS total_output_weight_actual_kg,
                    ISNULL(output_wh.warehouse_name, N'') AS output_warehouse_name,
                    ISNULL(output_loc.location_name, N'') AS output_location_name,
                    ISNULL(outp.output_remark, N'') AS output_remark
                FROM dbo.tbl_pipe_production_input AS inp
                INNER JOIN dbo.tbl_pipe_product AS src
                    ON inp.pipe_id = src.pipe_id
                OUTER APPLY (
                    SELECT TOP(1)
                        good.output_id,
                        good.pipe_id AS output_pipe_id,
                        ISNULL(good.pipe_stage, N'') AS output_pipe_stage,
                        ISNULL(good.quantity, 0) AS good_qty,
                        ISNULL(good.weight_std_kg, 0) AS good_weight_std_kg,
                        ISNULL(good.weight_actual_kg, 0) AS good_weight_actual_kg,
                        ISNULL(defective.defective_qty, 0) AS defective_qty,
                        ISNULL(defective.defective_weight_std_kg, 0) AS defective_weight_std_kg,
                        ISNULL(defective.defective_weight_actual_kg, 0) AS defective_weight_actual_kg,
                        ISNULL(good.quantity, 0) + ISNULL(defective.defective_qty, 0) AS total_output_qty,
                        ISNULL(good.weight_std_kg, 0) + ISNULL(defective.defective_weight_std_kg, 0) AS total_output_weight_std_kg,
                        ISNULL(good.weight_actual_kg, 0) + ISNULL(defective.defective_weight_actual_kg, 0) AS total_output_weight_actual_kg,
                        good.warehouse_id,
                        good.location_id,
                        ISNULL(good.output_remark, N'') AS output_remark
                    FROM dbo.tbl_pipe_production_output AS good
                    OUTER APPLY (
                        SELECT
                            SUM(ISNULL(d.quantity, 0)) AS defective_qty,
                            SUM(ISNULL(d.weight_std_kg, 0)) AS defective_weight_std_kg,
                            SUM(ISNULL(d.weight_actual_kg, 0)) AS defective_weight_actual_kg
                        FROM dbo.tbl_pipe_production_output AS d
                        WHERE d.production_id = good.production_id
                          AND d.source_input_id = good.source_input_id
                          AND d.pipe_id = good.pipe_id
                          AND ISNULL(d.output_type, N'') = N'ท่อตำหนิ'
                    ) AS defective
                    WHERE good.production_id = inp.production_id
                      AND good.source_input_id = inp.input_id
                      AND ISNULL(good.output_type, N'') = N'สินค้าดี'
                    ORDER BY good.output_id
                ) AS outp
                LEFT JOIN dbo.tbl_pipe_product AS dst
                    ON outp.output_pipe_id = dst.pipe_id
                LEFT JOIN dbo.tbl_pipe_warehouse AS input_wh
                    ON inp.warehouse_id = input_wh.warehouse_id
                LEFT JOIN dbo.tbl_pipe_location AS input_loc
                    ON inp.location_id = input_loc.location_id
                LEFT JOIN dbo.tbl_pipe_warehouse AS output_wh
                    ON outp.warehouse_id = output_wh.warehouse_id
                LEFT JOIN dbo.tbl_pipe_location AS output_loc
                    ON outp.location_id = output_loc.location_id
                WHERE inp.production_id = {_id.ToString}
                ORDER BY inp.input_id, outp.output_id;
            "

        ' Non-blank spec lines in row_no order. A NULL row_no sorts as 9999, which puts such lines
        ' after the numbered ones, and spec_id breaks ties.
        Dim itemSql_spec As String =
            $"
                SELECT
                    spec.spec_id,
                    spec.production_id,
                    spec.row_no,
                    spec.spec_detail
                FROM dbo.tbl_pipe_production_roll_spec AS spec
                WHERE spec.production_id = {_id.ToString}
                  AND ISNULL(spec.spec_detail, N'') <> N''
                ORDER BY ISNULL(spec.row_no, 9999), spec.spec_id;


            "

        ' Step lines use the same filter and ordering as the spec lines.
        Dim itemSql_step As String =
            $"
                SELECT
                    step.step_id,
                    step.production_id,
                    step.row_no,
                    step.step_detail
                FROM dbo.tbl_pipe_production_roll_step AS step
                WHERE step.production_id = {_id.ToString}
                  AND ISNULL(step.step_detail, N'') <> N''
                ORDER BY ISNULL(step.row_no, 9999), step.step_id;

            "

        Return PreviewRollReport(_id, New Print_preview_Roll, headerSql, itemSql_product, itemSql_spec, itemSql_step)
    End Function

    ''' <summary>
    ''' Binds the header to the report, products to Table1, specs to Table2 and steps to Table3 on
    ''' the selected connection. Sets the shop logo in PictureBox1 and the product image in
    ''' PictureBox2_pipe_output, then shows the report modally. Table3 is bound by name, so a report
    ''' without it is left as it is.
    ''' </summary>
    Private Function PreviewRollReport(_id As Integer, ByVal Report1 As Print_preview_Roll, ByVal headerSql As String, _
                                       ByVal itemSql_product As String, ByVal itemSql_spec As String, ByVal itemSql_step As String) As String
        If _id <= 0 Then Return ""

        Dim _frm As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        Cursor.Current = Cursors.WaitCursor

        Dim sqlHeaderDataSource As New SqlDataSource
        Dim sqlItemDataSource As New SqlDataSource
        Dim sqlSpecDataSource As New SqlDataSource
        Dim sqlStepDataSource As New SqlDataSource

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlHeaderDataSource.ConnectionString = Cn_Report
            sqlHeaderDataSource.SelectCommand = headerSql

            sqlItemDataSource.ConnectionString = Cn_Report
            sqlItemDataSource.SelectCommand = itemSql_product

            sqlSpecDataSource.ConnectionString = Cn_Report
            sqlSpecDataSource.SelectCommand = itemSql_spec

            sqlStepDataSource.ConnectionString = Cn_Report
            sqlStepDataSource.SelectCommand = itemSql_step
        Else
            sqlHeaderDataSource.ConnectionString = Cn_Report2
            sqlHeaderDataSource.SelectCommand = headerSql

            sqlItemDataSource.ConnectionString = Cn_Report2
            sqlItemDataSource.SelectCommand = itemSql_product

            sqlSpecDataSource.ConnectionString = Cn_Report2
            sqlSpecDataSource.SelectCommand = itemSql_spec

            sqlStepDataSource.ConnectionString = Cn_Report2
            sqlStepDataSource.SelectCommand = itemSql_step
        End If

        Sql = "select * from tbl_shop"

        Dim _Dt As DataTable = cmd_excuteTeDataTable()

        If _Dt.Rows.Count > 0 Then
            Try
                Dim bytes() As Byte = _Dt.Rows(0).Item("Pic")
                Dim ms As New System.IO.MemoryStream(bytes)
                SetReportPictureBoxValue(Report1, "PictureBox1", System.Drawing.Image.FromStream(ms))
            Catch ex As Exception
                SetReportPictureBoxValue(Report1, "PictureBox1", Nothing)
            End Try
        End If
        ' Runs after the shop lookup because LoadPipeRollOutputImage reuses Sql. A result of
        ' Nothing clears the picture.
        SetReportPictureBoxValue(Report1, "PictureBox2_pipe_output", LoadPipeRollOutputImage(_id))
        Report1.DataSource = sqlHeaderDataSource
        Report1.Table1.DataSource = sqlItemDataSource
        Report1.Table2.DataSource = sqlSpecDataSource
        SetReportTableDataSource(Report1, "Table3", sqlStepDataSource)

        _frm.ReportViewer_PrintPreview.ReportSource = Report1
        _frm.ReportViewer_PrintPreview.RefreshReport()
        _frm.ShowDialog()

        Cursor.Current = Cursors.Default
        _frm = Nothing

        Return _id.ToString
    End Function

    ''' <summary>
    ''' Finds an image for a good-type output of the production and loads it from its stored path.
    ''' Images count as active when is_active is 1 or NULL. Main images come first, then the highest
    ''' image_id. No match, a failed query or a failed load all return Nothing.
    ''' </summary>
    Private Function LoadPipeRollOutputImage(ByVal productionID As Integer) As Image
        If productionID <= 0 Then Return Nothing

        Try
            Sql = "
                SELECT TOP 1 img.image_path
                FROM tbl_pipe_production_output outp
                INNER JOIN tbl_pipe_product_image img
                    ON outp.pipe_id = img.pipe_id
                WHERE outp.production_id = '" & productionID.ToString & "'
                  AND ISNULL(outp.output_type, N'') = N'สินค้าดี'
                  AND ISNULL(img.is_active, 1) = 1
                ORDER BY ISNULL(img.is_main, 0) DESC, img.image_id DESC
            "

            Dim Dt As DataTable = cmd_excuteTeDataTable()

            If Dt.Rows.Count = 0 Then Return Nothing
            ' Only the first row's path is used, and it is handed to LoadImageWithoutLock in
            ' M_pipe_product_image.
            Return M_pipe_product_image.LoadImageWithoutLock(Dt.Rows(0).Item("image_path").ToString)

        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Writes value as text into the text box named itemName, searching the whole report tree. A
    ''' missing name or an item that is not a TextBox is ignored, and Nothing becomes ''. Telerik
    ''' treats a string starting with '=' as an expression rather than literal text.
    ''' </summary>
    Private Sub SetReportTextBoxValue(ByVal report As Telerik.Reporting.Report, ByVal itemName As String, ByVal value As Object)
        Dim txt = TryCast(FindReportItem(report, itemName), TextBox)
        If txt Is Nothing Then Exit Sub

        txt.Value = If(value Is Nothing, "", value.ToString)
    End Sub

    ''' <summary>
    ''' Reads one amount column of one row, selected by id, and returns it in Thai words through
    ''' M_gn.MoneyExt.NumberToThaiWord. The table and column names are concatenated into the SQL,
    ''' and the callers here pass literal names. An id of zero or below returns '' without a query.
    ''' A missing row or a NULL or unparsable value counts as 0, and any exception returns ''.
    ''' </summary>
    Private Function GetThaiMoneyText(ByVal id As Integer, ByVal tableName As String, ByVal idColumnName As String, ByVal amountColumnName As String) As String
        If id <= 0 Then Return ""

        Try
            Sql = "
                SELECT ISNULL(" & amountColumnName & ", 0)
                FROM dbo." & tableName & "
                WHERE " & idColumnName & " = " & id.ToString & "
            "

            Dim netTotalObj As Object = cmd_excuteScalar()
            Dim netTotal As Decimal = 0D

            If netTotalObj IsNot Nothing AndAlso Not IsDBNull(netTotalObj) Then
                Decimal.TryParse(netTotalObj.ToString, netTotal)
            End If

            Dim money As New M_gn.MoneyExt()
            ' NumberToThaiWord takes a Double, so the Decimal is converted first.
            Return money.NumberToThaiWord(CDbl(netTotal))
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Converts an amount already in hand to Thai words, returning '' if the conversion throws.
    ''' </summary>
    Private Function GetThaiMoneyText(ByVal amount As Decimal) As String
        Try
            Dim money As New M_gn.MoneyExt()
            Return money.NumberToThaiWord(CDbl(amount))
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Computes a receipt's total in code: the item sum of paid_amount, or iv_amount where paid is
    ''' NULL, when that sum is above 0, and the header's received_amount otherwise. The LEFT JOIN
    ''' keeps the header when there are no items, so SUM reads as 0 and received_amount is taken; no
    ''' items with 1,500 received gives 1,500. MAX only brings received_amount into the aggregate,
    ''' since every joined row repeats it. No header row, an invalid id or an error gives 0.
    ''' </summary>
    Private Function GetReceiptGrandTotalAmount(ByVal receiptID As Integer) As Decimal
        If receiptID <= 0 Then Return 0D

        Try
            Sql = "
                SELECT
                    CASE
                        WHEN ISNULL(SUM(ISNULL(ri.paid_amount, ISNULL(ri.iv_amount, 0))), 0) > 0
                            THEN ISNULL(SUM(ISNULL(ri.paid_amount, ISNULL(ri.iv_amount, 0))), 0)
                        ELSE ISNULL(MAX(rh.received_amount), 0)
                    END AS grand_total_amount
                FROM dbo.tbl_pipe_receipt_header AS rh
                LEFT JOIN dbo.tbl_pipe_receipt_item AS ri
                    ON rh.receipt_id = ri.receipt_id
                WHERE rh.receipt_id = " & receiptID.ToString & "
            "

            Dim totalObj As Object = cmd_excuteScalar()
            Dim totalAmount As Decimal = 0D

            If totalObj IsNot Nothing AndAlso Not IsDBNull(totalObj) Then
                Decimal.TryParse(totalObj.ToString, totalAmount)
            End If

            Return totalAmount
        Catch ex As Exception
            Return 0D
        End Try
    End Function

    ''' <summary>
    ''' Fills the letterhead text boxes and PictureBox1 from the first tbl_shop row, looking up
    ''' items and columns by name and skipping absent ones. With no shop row only the logo is
    ''' cleared, and the text boxes keep their design values. The logo comes from Shop_Logo, or from
    ''' Pic only when the table has no Shop_Logo column, since GetDataRowValue returns Nothing only
    ''' for a missing column; a NULL Shop_Logo clears the picture. An error clears the logo but
    ''' keeps any text already written.
    ''' </summary>
    Private Sub ApplyShopHeaderToReport(ByVal report As Report)
        If report Is Nothing Then Exit Sub

        Try
            ' TOP 1 fetches only the row that is used.
            Sql = "SELECT TOP 1 * FROM tbl_shop"

            Dim dtShop As DataTable = cmd_excuteTeDataTable()

            If dtShop.Rows.Count = 0 Then
                SetReportPictureBoxValue(report, "PictureBox1", Nothing)
                Exit Sub
            End If

            Dim shopRow As DataRow = dtShop.Rows(0)
            SetReportTextBoxValue(report, "txt_shop_name", GetDataRowText(shopRow, "Shop_Name"))
            SetReportTextBoxValue(report, "txt_shop_detail", GetDataRowText(shopRow, "Shop_Detail"))
            SetReportTextBoxValue(report, "txt_shop_add", GetDataRowText(shopRow, "Shop_Address"))
            SetReportTextBoxValue(report, "txt_shop_add2", GetDataRowText(shopRow, "Shop_Address2"))
            ' Trimmed, so a missing phone or email leaves no stray space: '' and 'x' give 'x'.
            SetReportTextBoxValue(report, "txt_shop_phone_email", (GetDataRowText(shopRow, "Shop_Phone") & " " & GetDataRowText(shopRow, "Shop_Email")).Trim)

            Dim logoValue As Object = GetDataRowValue(shopRow, "Shop_Logo")
            If logoValue Is Nothing Then logoValue = GetDataRowValue(shopRow, "Pic")

            ' The logo value must be a Byte array. Any other type throws, and the catch clears the
            ' picture.
            If logoValue IsNot Nothing AndAlso Not IsDBNull(logoValue) Then
                Dim bytes() As Byte = CType(logoValue, Byte())
                Dim ms As New System.IO.MemoryStream(bytes)
                SetReportPictureBoxValue(report, "PictureBox1", System.Drawing.Image.FromStream(ms))
            Else
                SetReportPictureBoxValue(report, "PictureBox1", Nothing)
            End If
        Catch ex As Exception
            SetReportPictureBoxValue(report, "PictureBox1", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the column's text, or '' when the column is missing or the cell is NULL.
    ''' </summary>
    Private Function GetDataRowText(ByVal row As DataRow, ByVal columnName As String) As String
        Dim value As Object = GetDataRowValue(row, columnName)
        If value Is Nothing OrElse IsDBNull(value) Then Return ""

        Return value.ToString
    End Function

    ''' <summary>
    ''' Returns Nothing for a missing row, table or column, and otherwise the raw cell, which may be
    ''' DBNull. Callers use this difference to tell a missing column from an empty cell.
    ''' </summary>
    Private Function GetDataRowValue(ByVal row As DataRow, ByVal columnName As String) As Object
        If row Is Nothing OrElse row.Table Is Nothing OrElse Not row.Table.Columns.Contains(columnName) Then
            Return Nothing
        End If

        Return row(columnName)
    End Function

    ''' <summary>
    ''' Sets the picture box named itemName. A missing name or an item of another type is ignored,
    ''' and Nothing clears the picture.
    ''' </summary>
    Private Sub SetReportPictureBoxValue(ByVal report As Telerik.Reporting.Report, ByVal itemName As String, ByVal value As Object)
        Dim pic = TryCast(FindReportItem(report, itemName), PictureBox)
        If pic Is Nothing Then Exit Sub

        pic.Value = value
    End Sub

    ''' <summary>
    ''' Binds a data source (a SqlDataSource or a DataTable in this module) to the table named
    ''' itemName, or does nothing if the report has no such Table.
    ''' </summary>
    Private Sub SetReportTableDataSource(ByVal report As Telerik.Reporting.Report, ByVal itemName As String, ByVal dataSource As Object)
        Dim targetTable = TryCast(FindReportItem(report, itemName), Table)
        If targetTable Is Nothing Then Exit Sub

        targetTable.DataSource = dataSource
    End Sub

    ''' <summary>
    ''' Adjusts a report at run time from the tbl_pipe_print_layout rows whose report_name matches.
    ''' For each named item it can blank or hide the item, move it, resize it, set a text box's font
    ''' size or change a section height. Positions and sizes are in millimetres and font sizes in
    ''' points. Items the report lacks are skipped. Any exception ends the pass silently and keeps
    ''' the changes already made.
    ''' </summary>
    Friend Sub ApplyPipePrintLayout(ByVal report As Telerik.Reporting.Report, ByVal reportName As String)
        If report Is Nothing OrElse String.IsNullOrWhiteSpace(reportName) Then Exit Sub

        Try
            ' The report name is embedded as an N'' literal with its single quotes doubled, so a'b
            ' becomes a''b.
            Sql = "
                SELECT
                    item_name,
                    location_x_mm,
                    location_y_mm,
                    width_mm,
                    height_mm,
                    page_header_height_mm,
                    report_header_height_mm,
                    font_size,
                    is_active
                FROM tbl_pipe_print_layout
                WHERE report_name = N'" & reportName.Replace("'", "''") & "'
            "

            ' Rows are applied in the order the query returns them, and it has no ORDER BY. When
            ' two rows target the same item, the last one read wins.
            Dim Dt As DataTable = cmd_excuteTeDataTable()
            ' Read before any row is processed, so the offset below compares against the design
            ' height and not a height already changed by this loop.
            Dim originalPageHeaderHeight As Decimal = GetReportSectionHeightMm(report, "pageHeaderSection1")
            Dim pageHeaderOffsetFromHeight As Decimal = 0D
            Dim pageHeaderOffsetApplied As Boolean = False

            For Each _row As DataRow In Dt.Rows
                ' A NULL item_name becomes '', which FindReportItem rejects, so that row is
                ' skipped.
                Dim _itemName As String = _row("item_name").ToString
                Dim _item = FindReportItem(report, _itemName)
                If _item Is Nothing Then Continue For

                ' Inactive rows only blank or hide the item; they set no size or position.
                If Not IsPrintLayoutItemActive(_row) Then
                    DisableReportPrintItem(_item)
                    Continue For
                End If

                ' For the paged delivery note, any section row sets that section's height from
                ' height_mm alone, bypassing the cross-section rules below.
                If reportName = "Print_preview_Delivery_P" Then
                    Dim deliverySection As ReportSectionBase = TryCast(_item, ReportSectionBase)
                    If Not deliverySection Is Nothing Then
                        Dim deliveryHeight As Decimal = 0D
                        If TryGetReportDecimal(_row("height_mm"), deliveryHeight) Then deliverySection.Height = Unit.Mm(deliveryHeight)
                        Continue For
                    End If
                End If

                ' For section rows the first matching rule wins. A ReportHeaderSection1 row with
                ' page_header_height_mm resizes pageHeaderSection1 and records the change, and a
                ' detail row with report_header_height_mm resizes ReportHeaderSection1. A
                ' pageHeaderSection1 row uses page_header_height_mm. A ReportHeaderSection1 row
                ' without a usable page header value uses report_header_height_mm. Any other
                ' section row uses height_mm.
                Dim _section = TryCast(_item, ReportSection)
                If Not _section Is Nothing Then
                    Dim sectionPageHeaderHeight As Decimal = 0D
                    Dim sectionReportHeaderHeight As Decimal = 0D
                    Dim sectionItemHeight As Decimal = 0D
                    If _itemName = "ReportHeaderSection1" AndAlso TryGetReportDecimal(_row("page_header_height_mm"), sectionPageHeaderHeight) Then
                        SetReportSectionHeight(report, "pageHeaderSection1", sectionPageHeaderHeight)
                        ' A design page header of 30 mm with a stored 35 mm gives +5, so
                        ' ReportHeaderSection1's items move down 5 mm after the loop; a stored 25
                        ' mm moves them up 5 mm. If pageHeaderSection1 is missing, the original
                        ' height reads 0 and the offset equals the whole stored height.
                        pageHeaderOffsetFromHeight = sectionPageHeaderHeight - originalPageHeaderHeight
                        pageHeaderOffsetApplied = True
                    ElseIf _itemName = "detail" AndAlso TryGetReportDecimal(_row("report_header_height_mm"), sectionReportHeaderHeight) Then
                        SetReportSectionHeight(report, "ReportHeaderSection1", sectionReportHeaderHeight)
                    ElseIf _itemName = "pageHeaderSection1" AndAlso TryGetReportDecimal(_row("page_header_height_mm"), sectionPageHeaderHeight) Then
                        _section.Height = Unit.Mm(sectionPageHeaderHeight)
                    ElseIf _itemName = "ReportHeaderSection1" AndAlso TryGetReportDecimal(_row("report_header_height_mm"), sectionReportHeaderHeight) Then
                        _section.Height = Unit.Mm(sectionReportHeaderHeight)
                    ElseIf TryGetReportDecimal(_row("height_mm"), sectionItemHeight) Then
                        _section.Height = Unit.Mm(sectionItemHeight)
                    End If
                    ' Section rows never reach the position, size or font code below.
                    Continue For
                End If

                Dim _reportItem = TryCast(_item, ReportItem)
                If _reportItem Is Nothing Then Continue For

                Dim x As Decimal = 0D
                Dim y As Decimal = 0D
                ' Items are moved only when both x and y parse, and resized only when both width
                ' and height parse. A single value on its own is ignored.
                If TryGetReportDecimal(_row("location_x_mm"), x) AndAlso TryGetReportDecimal(_row("location_y_mm"), y) Then
                    _reportItem.Location = New Telerik.Reporting.Drawing.PointU(Unit.Mm(x), Unit.Mm(y))
                End If

                Dim width As Decimal = 0D
                Dim height As Decimal = 0D
                If TryGetReportDecimal(_row("width_mm"), width) AndAlso TryGetReportDecimal(_row("height_mm"), height) Then
                    _reportItem.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Mm(width), Unit.Mm(height))
                End If

                Dim fontSize As Decimal = 0D
                Dim txt = TryCast(_item, TextBox)
                If Not txt Is Nothing AndAlso TryGetReportDecimal(_row("font_size"), fontSize) Then
                    ' Sets the font size only for text boxes, in points, so a stored 9 gives 9 pt.
                    txt.Style.Font.Size = Unit.Point(fontSize)
                End If
            Next

            ' Applied once, after all rows, and only when a ReportHeaderSection1 row carried
            ' page_header_height_mm. Positions set in the loop for items in ReportHeaderSection1
            ' are therefore shifted as well.
            If pageHeaderOffsetApplied Then
                ShiftReportSectionItems(report, "ReportHeaderSection1", pageHeaderOffsetFromHeight)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A row counts as active when the is_active column is missing or NULL. Otherwise
    ''' Convert.ToBoolean decides; a value it cannot convert throws into ApplyPipePrintLayout's
    ''' catch, which ends the pass.
    ''' </summary>
    Private Function IsPrintLayoutItemActive(ByVal row As DataRow) As Boolean
        If row Is Nothing OrElse row.Table Is Nothing OrElse Not row.Table.Columns.Contains("is_active") Then Return True
        If IsDBNull(row("is_active")) Then Return True

        Return Convert.ToBoolean(row("is_active"))
    End Function

    ''' <summary>
    ''' Text boxes are emptied and pictures cleared, but both stay visible and keep their space; any
    ''' other ReportItem is hidden. The TextBox and PictureBox checks come first because both are
    ''' ReportItems and would otherwise be hidden. Items that are not ReportItems are left as they
    ''' are.
    ''' </summary>
    Private Sub DisableReportPrintItem(ByVal item As ReportItemBase)
        Dim txt = TryCast(item, TextBox)
        If Not txt Is Nothing Then
            txt.Value = ""
            Exit Sub
        End If

        Dim pic = TryCast(item, PictureBox)
        If Not pic Is Nothing Then
            pic.Value = Nothing
            Exit Sub
        End If

        Dim reportItem = TryCast(item, ReportItem)
        If Not reportItem Is Nothing Then
            reportItem.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Sets a section's height in millimetres. A missing name or an item that is not a
    ''' ReportSection is ignored.
    ''' </summary>
    Private Sub SetReportSectionHeight(ByVal report As Telerik.Reporting.Report, ByVal sectionName As String, ByVal heightMm As Decimal)
        Dim _section = TryCast(FindReportItem(report, sectionName), ReportSection)
        If _section Is Nothing Then Exit Sub
        _section.Height = Unit.Mm(heightMm)
    End Sub

    ''' <summary>
    ''' Returns a section's height converted to millimetres, so 1 inch gives 25.4. A missing section
    ''' or a failed conversion returns 0.
    ''' </summary>
    Private Function GetReportSectionHeightMm(ByVal report As Telerik.Reporting.Report, ByVal sectionName As String) As Decimal
        Dim _section = TryCast(FindReportItem(report, sectionName), ReportSection)
        If _section Is Nothing Then Return 0D

        Try
            Dim height As Unit = _section.Height
            height = height.ChangeType(Telerik.Reporting.Drawing.UnitType.Mm)
            Return CDec(height.Value)
        Catch
            Return 0D
        End Try
    End Function

    ''' <summary>
    ''' Moves the direct children of a section vertically by offsetMm and keeps their X. Items
    ''' nested in containers keep their position relative to the container. A position that would go
    ''' above the top is clamped to 0, so an item at 3 mm shifted by -5 ends at 0 mm. A zero offset
    ''' or a missing section does nothing.
    ''' </summary>
    Private Sub ShiftReportSectionItems(ByVal report As Telerik.Reporting.Report, ByVal sectionName As String, ByVal offsetMm As Decimal)
        If offsetMm = 0D Then Exit Sub

        Dim _section = TryCast(FindReportItem(report, sectionName), ReportSection)
        If _section Is Nothing Then Exit Sub

        For Each _item As ReportItemBase In _section.Items
            Dim _reportItem = TryCast(_item, ReportItem)
            If _reportItem Is Nothing Then Continue For

            ' The current Y is converted to millimetres, whatever unit the design used, before the
            ' offset is added.
            Dim currentY As Decimal = CDec(_reportItem.Location.Y.ChangeType(Telerik.Reporting.Drawing.UnitType.Mm).Value)
            Dim newY As Decimal = currentY + offsetMm
            If newY < 0D Then newY = 0D

            _reportItem.Location = New Telerik.Reporting.Drawing.PointU(_reportItem.Location.X, Unit.Mm(newY))
        Next
    End Sub

    ''' <summary>
    ''' Parses a layout cell as a Decimal through its text, using the current culture. Nothing,
    ''' DBNull or text that does not parse return False, and the caller then leaves that setting
    ''' alone.
    ''' </summary>
    Private Function TryGetReportDecimal(ByVal value As Object, ByRef result As Decimal) As Boolean
        If value Is Nothing OrElse IsDBNull(value) Then Return False
        Return Decimal.TryParse(value.ToString, result)
    End Function

    ''' <summary>
    ''' Depth-first search for the first item with this exact name. Each child's name is checked
    ''' before the search descends into it and before the next sibling is tried. The report's Items
    ''' are its sections, so section names are found too. A null parent, a blank name or no match
    ''' returns Nothing.
    ''' </summary>
    Private Function FindReportItem(ByVal parent As ReportItemBase, ByVal itemName As String) As ReportItemBase
        If parent Is Nothing OrElse String.IsNullOrWhiteSpace(itemName) Then Return Nothing

        For Each _item As ReportItemBase In parent.Items
            If _item.Name = itemName Then Return _item

            Dim _foundItem As ReportItemBase = FindReportItem(_item, itemName)
            If Not _foundItem Is Nothing Then Return _foundItem
        Next

        Return Nothing
    End Function

End Module
