''' <summary>
''' Shows order lines for a date range and search text in a grid: each order's products and the slit
''' coil rows under each product. Activation, Enter in the search box, the search button and the
''' extra-columns check box all reload through Get_Data_To_GridView1. That method builds the SQL,
''' fills the grid row by row, adds a totals row and then sets column visibility.
''' skip_next_activated_reload is shared by the Activated handler and the loader, so a failed load
''' does not start a reload loop. The print button rebuilds the same query from the current controls
''' and hands it to a Telerik report, so the printout does not depend on what the grid last showed.
''' </summary>
Public Class frm_order_detial

    ''' <summary>
    ''' Set True when an activation starts a load, and set back to False only at the end of a load
    ''' that succeeds. Activations that fire while a load is running are ignored as well.
    ''' </summary>
    Private skip_next_activated_reload As Boolean = False

    Private Sub frm_order_detial_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The range defaults to the whole current month, taken from the month helpers, so the
        ' first automatic load has a window to show.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        ' The grid's columns must already exist, at least 17 of them, because later code fills
        ' cells 0 to 16 by index instead of binding a data source.
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)

            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells

            ' Column 0 holds only the running row number written by the loader, so a narrow fixed
            ' width is enough.
            .Columns(0).Width = 25

            'Colum 7 จำนวนสั่ง Tooltip
            .Columns(7).ToolTipText = "จำนวนสั่งแสดงครั้งเดียวต่อสินค้าในใบสั่งผลิต แถวต่อเนื่องเว้นว่างเพื่อไม่รวมซ้ำ"

            'ปิดการ Sort ทุกคอลัมน์
            For Each col As DataGridViewColumn In .Columns
                ' Rows are added by hand in a set order: a product's coil rows sit together, the
                ' quantity appears only on the first of them, stripes follow order changes and a
                ' totals row comes last. Header sorting would break all of this.
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

        End With

    End Sub

    Private Sub frm_supplier_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' A load that fails (its message box also activates the form) stops these reloads until one succeeds.
        If skip_next_activated_reload Then Exit Sub
        skip_next_activated_reload = True
        ' Every successful load clears the flag again, so each later activation reloads the grid
        ' with the latest data.
        Call Get_Data_To_GridView1()
    End Sub

    Private Sub CheckEdit1_colum_ex_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1_colum_ex.CheckedChanged
        ' Focus() tries to move focus to the check box and returns whether it worked, so the
        ' reload runs only when the check box can take focus.
        If CheckEdit1_colum_ex.Focus Then
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is Enter. Setting Handled stops the key from being processed further by the text
        ' box before the search runs.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1

                ' Both bounds go through GetdateStart and are quoted into the SQL as text, so
                ' their format must be one the database can compare with order_date.
                Dim date_start As String = GetdateStart(DateTimePicker1.Value)
                Dim date_end As String = GetdateStart(DateTimePicker2.Value)

                ' The search text is escaped before it is placed inside the LIKE patterns. An
                ' empty box gives '%%', which matches every row in the date range.
                Dim str = real_escape_string(Txt_Search.Text)

                ' Every filter field belongs to the order or its customer. All slit rows of one
                ' order therefore pass or fail together, and a product's row with rn = 1 is never
                ' filtered away while its later rows stay.
                Dim str2 As String =
                "order_date Between '" & date_start & "' AND '" & date_end & "' 
                    AND (order_number Like '%" & str & "%'
                    OR customer_name Like '%" & str & "%'
                    OR customer_phone Like '%" & str & "%')"

                ' Sql is a member read by cmd_excuteTeDataTable, so it must be assigned just
                ' before that call. ROW_NUMBER numbers each order and product pair by coil number.
                ' The outer CASE blanks order_prd_qty on every row after the first. Example: 500
                ' ordered with three coils gives 500, NULL, NULL. Coil numbers that are NULL,
                ' blank or '-' become a Thai placeholder text.
                Sql = $"WITH CTE AS (
                    SELECT 
                        op.order_id,
                        op.order_date,
                        op.order_number,
                        FORMAT(op.order_date, 'dd MMM yy', 'TH') AS order_dateTH,
                        op.customer_id,
                        op.order_remark,
                        opp.order_prd_qty,
                        opp.product_id,
                        opp.order_prd_remark,
                        c.customer_name,
                        c.customer_phone,
                        p.product_name,
                        p.product_size,
                        p.product_unit,
                        p.product_code,
                        p.product_grade,
                        ops.order_material_id,
                        ops.order_processed_id,
                        ops.order_coil_number,
                        ops.order_location,
                        ops.order_quantity_tab,
                        ops.order_weight_tab,
                        ops.order_total_weight,
                        mrp.processed_spec,
                        mrp.processed_thickness_mm,
                        mrp.processed_size,
                        mr.material_source,
                        ROW_NUMBER() OVER (PARTITION BY op.order_id, opp.product_id ORDER BY ops.order_coil_number) AS rn
                    FROM 
                        dbo.tbl_order_processing op
                    LEFT JOIN 
                        dbo.tbl_order_processing_prd opp ON op.order_id = opp.order_id
                    LEFT JOIN 
                        dbo.tbl_order_processing_slit ops ON op.order_id = ops.order_id AND opp.product_id = ops.product_id
                    LEFT JOIN 
                        dbo.tbl_product p ON opp.product_id = p.product_id
                    LEFT JOIN 
                        dbo.tbl_material_raw mr ON ops.order_material_id = mr.material_id
                    LEFT JOIN 
                        dbo.tbl_material_raw_processed mrp ON ops.order_processed_id = mrp.processed_id
                    LEFT JOIN 
                        dbo.tbl_customer c ON op.customer_id = c.customer_id
                )
                SELECT 
                    rn,
                    COALESCE(order_id, 0) AS order_id, 
                    COALESCE(order_number, N'') AS order_number, 
                    COALESCE(order_date, '-') AS order_date, 
                    COALESCE(order_dateTH, N'') AS order_dateTH, 
                    COALESCE(customer_id, 0) AS customer_id, 
                    COALESCE(order_remark, N'') AS order_remark, 
                    COALESCE(product_id, 0) AS product_id, 
                   COALESCE(product_unit, N'') AS product_unit, 

	                COALESCE(product_name, N'') AS product_name, 
	                CASE 
                        WHEN rn > 1 THEN NULL 
                        ELSE COALESCE(order_prd_qty, 0) 
                    END AS order_prd_qty, 
                    COALESCE(product_size, N'') AS product_size, 
                    COALESCE(customer_name, N'') AS customer_name, 
                    COALESCE(customer_phone, N'') AS customer_phone, 
	                COALESCE(order_prd_remark, N'') AS order_prd_remark, 
                    COALESCE(product_code, N'') AS product_code, 
	                COALESCE(product_grade, N'') AS product_grade, 
                    COALESCE(order_material_id, 0) AS order_material_id, 
                    COALESCE(order_processed_id, 0) AS order_processed_id, 
                    CASE WHEN NULLIF(LTRIM(RTRIM(order_coil_number)), N'') IS NULL OR LTRIM(RTRIM(order_coil_number)) = N'-' THEN N'ไม่พบข้อมูล Coil' ELSE order_coil_number END AS order_coil_number,
                    COALESCE(order_location, N'') AS order_location, 
                    COALESCE(order_quantity_tab, 0) AS order_quantity_tab, 
                    COALESCE(order_weight_tab, 0) AS order_weight_tab,
                    COALESCE(order_total_weight, 0) AS order_total_weight,
                    COALESCE(processed_spec, N'') AS processed_spec,
                    COALESCE(processed_thickness_mm, 0) AS processed_thickness_mm,
                    COALESCE(processed_size, N'') AS processed_size,
                    COALESCE(material_source, N'') AS material_source
                FROM 
                    CTE
                WHERE {str2}
                ORDER BY 
                    order_id DESC, product_id, order_coil_number"

                Dim dt As DataTable
                dt = cmd_excuteTeDataTable()

                'ล้าง DataGridView1 
                .Rows.Clear()

                If dt.Rows.Count > 0 Then
                    ' Printing is enabled only when the query returned rows. The print handler
                    ' builds its own query and does not read these rows.
                    btn_prin_report.Enabled = True

                    ' -1 stands for "no previous row yet", so the first row never flips the colour
                    ' and always starts white.
                    Dim lastOrderId As Integer = -1
                    Dim toggleColor As Boolean = False

                    For r As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(r).Height = 28

                        Dim currentOrderId As Integer = CInt(dt.Rows(r)("order_id"))

                        ' The colour flips only when order_id changes. Example: ids 12, 12, 11, 10
                        ' give white, white, light blue, white, so each order's rows share one
                        ' shade.
                        If lastOrderId <> -1 AndAlso lastOrderId <> currentOrderId Then
                            toggleColor = Not toggleColor
                        End If
                        lastOrderId = currentOrderId

                        .Rows(r).DefaultCellStyle.BackColor = If(toggleColor, Color.FromArgb(240, 247, 255), Color.White)

                        ' The row number is the grid position plus one, counted over the whole
                        ' list, not per order.
                        .Rows(r).Cells(0).Value = r + 1
                        .Rows(r).Cells(1).Value = Format(dt.Rows(r)("order_date"), "dd MMM yy").ToString
                        .Rows(r).Cells(2).Value = dt.Rows(r)("order_number").ToString
                        .Rows(r).Cells(3).Value = (dt.Rows(r)("customer_name").ToString + " " + dt.Rows(r)("customer_phone").ToString).Trim
                        .Rows(r).Cells(4).Value = dt.Rows(r)("product_code").ToString
                        .Rows(r).Cells(5).Value = dt.Rows(r)("product_name").ToString
                        .Rows(r).Cells(6).Value = dt.Rows(r)("product_size").ToString
                        ' NULL quantities on continuation rows become an empty cell, not 0, so the
                        ' quantity appears once per product line. Other quantities are shown with
                        ' thousands separators and no decimals.
                        .Rows(r).Cells(7).Value = If(IsDBNull(dt.Rows(r)("order_prd_qty")), Nothing, CDbl(dt.Rows(r)("order_prd_qty")).ToString("#,##0"))
                        ' The tooltip uses rn to tell the first row of a product line from
                        ' continuation rows whose quantity cell is empty.
                        .Rows(r).Cells(7).ToolTipText = If(CInt(dt.Rows(r)("rn")) > 1, "รายการต่อเนื่องของสินค้าเดิม จำนวนสั่งแสดงในแถวแรกแล้ว", "จำนวนสั่งของสินค้านี้ แสดงครั้งเดียวเพื่อไม่รวมซ้ำ")
                        .Rows(r).Cells(8).Value = dt.Rows(r)("order_prd_remark").ToString
                        .Rows(r).Cells(9).Value = dt.Rows(r)("processed_spec").ToString
                        .Rows(r).Cells(10).Value = dt.Rows(r)("processed_size").ToString
                        .Rows(r).Cells(11).Value = dt.Rows(r)("order_coil_number").ToString
                        .Rows(r).Cells(12).Value = dt.Rows(r)("processed_thickness_mm").ToString
                        .Rows(r).Cells(13).Value = dt.Rows(r)("material_source").ToString
                        ' Both tab values are formatted with "#,##0", so any fractional part is
                        ' rounded for display only.
                        .Rows(r).Cells(14).Value = CDbl(dt.Rows(r)("order_quantity_tab")).ToString("#,##0")
                        .Rows(r).Cells(15).Value = CDbl(dt.Rows(r)("order_weight_tab")).ToString("#,##0")
                        ' Total weight is computed here as quantity times weight per tab, for
                        ' example 4 × 250 = 1,000. The query's order_total_weight column is not
                        ' used.
                        .Rows(r).Cells(16).Value = CDbl(dt.Rows(r)("order_quantity_tab") * dt.Rows(r)("order_weight_tab")).ToString("#,##0")

                        ' Order number, quantity, coil number and total weight are coloured blue
                        ' to mark them as the key figures.
                        .Rows(r).Cells(2).Style.ForeColor = Color.Blue
                        .Rows(r).Cells(7).Style.ForeColor = Color.Blue
                        .Rows(r).Cells(11).Style.ForeColor = Color.Blue
                        .Rows(r).Cells(16).Style.ForeColor = Color.Blue
                    Next

                Else
                    btn_prin_report.Enabled = False

                End If
                '===================================================================================================================
                Dim Sumtotal1, Sumtotal2, Sumtotal3 As Double

                ' The sums are read back from grid columns 7, 14 and 16 before the totals row is
                ' added, so the totals row is not counted in its own sums.
                Sumtotal1 = Sum_Column_DataGridView(DataGridView1, 7)
                Sumtotal2 = Sum_Column_DataGridView(DataGridView1, 14)
                Sumtotal3 = Sum_Column_DataGridView(DataGridView1, 16)

                Dim numberformat As String = "###,###,##0"
                Dim idx As Integer

                ' idx is the row count before Add, so it points at the new last row. A totals row
                ' is added even when the query returned nothing.
                idx = .Rows.Count
                .Rows.Add()
                .Rows(idx).Height = 25
                .Rows(idx).Cells(6).Value = "ยอดรวม"
                .Rows(idx).Cells(6).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(idx).Cells(7).Value = Format(Sumtotal1, numberformat)
                .Rows(idx).Cells(14).Value = Format(Sumtotal2, numberformat)
                .Rows(idx).Cells(16).Value = Format(Sumtotal3, numberformat)

                ' Bold starts at column 1, so the row-number column keeps the regular font. The
                ' grey background then covers every column.
                For c1 = 1 To .Columns.Count - 1
                    .Rows(idx).Cells(c1).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next

                For c = 0 To .Columns.Count - 1
                    .Rows(idx).Cells(c).Style.BackColor = Color.LightGray
                Next

                ' Visibility is applied after every load, so toggling the check box and reloading
                ' keeps the five detail columns in step with it.
                If CheckEdit1_colum_ex.Checked Then
                    .Columns(4).Visible = True '"รหัสสินค้า"
                    .Columns(5).Visible = True '"ชื่อสินค้า"
                    .Columns(9).Visible = True '"Sliting Spec"
                    .Columns(12).Visible = True '"ความหนา Thick"
                    .Columns(13).Visible = True '"ผู้ผลิตSource"
                Else
                    .Columns(4).Visible = False '"รหัสสินค้า"
                    .Columns(5).Visible = False '"ชื่อสินค้า"
                    .Columns(9).Visible = False '"Sliting Spec"
                    .Columns(12).Visible = False '"ความหนา Thick"
                    .Columns(13).Visible = False '"ผู้ผลิตSource"
                End If

            End With

            ' This is reached only when the whole load finished. An exception skips it and leaves
            ' the flag True, which is what blocks the reloads from activation.
            skip_next_activated_reload = False
        Catch ex As Exception
            ' The error message is shown to the user and the method returns normally. The wait
            ' cursor is reset below on both the success and the failure path.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
            GoTo line2
        End Try
line2:
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub btn_prin_report_Click(sender As Object, e As EventArgs) Handles btn_prin_report.Click
        ' frm_Repot_Print_Preview is the form's default instance. It is set up inside this With
        ' block and shown as a dialog at the end.
        With frm_Repot_Print_Preview
            Dim date_start As String = GetdateStart(DateTimePicker1.Value)
            Dim date_end As String = GetdateStart(DateTimePicker2.Value)

            Dim str = real_escape_string(Txt_Search.Text)

            ' The filter repeats the grid's filter from the current control values. Editing either
            ' copy alone would make the printout and the grid disagree.
            Dim str2 As String =
                "order_date Between '" & date_start & "' AND '" & date_end & "' 
                    AND (order_number Like '%" & str & "%'
                    OR customer_name Like '%" & str & "%'
                    OR customer_phone Like '%" & str & "%')"

            ' The SELECT list matches the grid query except for column order. The report runs this
            ' text itself through the SqlDataSource below.
            Sql = $"WITH CTE AS (
                    SELECT 
                        op.order_id,
                        op.order_date,
                        op.order_number,
                        FORMAT(op.order_date, 'dd MMM yy', 'TH') AS order_dateTH,
                        op.customer_id,
                        op.order_remark,
                        opp.order_prd_qty,
                        opp.product_id,
                        opp.order_prd_remark,
                        c.customer_name,
                        c.customer_phone,
                        p.product_name,
                        p.product_size,
                        p.product_unit,
                        p.product_code,
                        p.product_grade,
                        ops.order_material_id,
                        ops.order_processed_id,
                        ops.order_coil_number,
                        ops.order_location,
                        ops.order_quantity_tab,
                        ops.order_weight_tab,
                        ops.order_total_weight,
                        mrp.processed_spec,
                        mrp.processed_thickness_mm,
                        mrp.processed_size,
                        mr.material_source,
                        ROW_NUMBER() OVER (PARTITION BY op.order_id, opp.product_id ORDER BY ops.order_coil_number) AS rn
                    FROM 
                        dbo.tbl_order_processing op
                    LEFT JOIN 
                        dbo.tbl_order_processing_prd opp ON op.order_id = opp.order_id
                    LEFT JOIN 
                        dbo.tbl_order_processing_slit ops ON op.order_id = ops.order_id AND opp.product_id = ops.product_id
                    LEFT JOIN 
                        dbo.tbl_product p ON opp.product_id = p.product_id
                    LEFT JOIN 
                        dbo.tbl_material_raw mr ON ops.order_material_id = mr.material_id
                    LEFT JOIN 
                        dbo.tbl_material_raw_processed mrp ON ops.order_processed_id = mrp.processed_id
                    LEFT JOIN 
                        dbo.tbl_customer c ON op.customer_id = c.customer_id
                )
                SELECT 
                    rn,
                    COALESCE(order_id, 0) AS order_id, 
                    COALESCE(order_number, N'') AS order_number, 
                    COALESCE(order_date, '-') AS order_date, 
                    COALESCE(order_dateTH, N'') AS order_dateTH, 
                    COALESCE(customer_id, 0) AS customer_id, 
                    COALESCE(order_remark, N'') AS order_remark, 
                    COALESCE(product_id, 0) AS product_id, 
                    COALESCE(customer_name, N'') AS customer_name, 
                    COALESCE(customer_phone, N'') AS customer_phone, 

	                COALESCE(product_name, N'') AS product_name, 
	                CASE 
                        WHEN rn > 1 THEN NULL 
                        ELSE COALESCE(order_prd_qty, 0) 
                    END AS order_prd_qty, 
                    COALESCE(product_size, N'') AS product_size, 
	                COALESCE(order_prd_remark, N'') AS order_prd_remark, 
                    COALESCE(product_unit, N'') AS product_unit, 
                    COALESCE(product_code, N'') AS product_code, 
	                COALESCE(product_grade, N'') AS product_grade, 
                    COALESCE(order_material_id, 0) AS order_material_id, 
                    COALESCE(order_processed_id, 0) AS order_processed_id, 
                    CASE WHEN NULLIF(LTRIM(RTRIM(order_coil_number)), N'') IS NULL OR LTRIM(RTRIM(order_coil_number)) = N'-' THEN N'ไม่พบข้อมูล Coil' ELSE order_coil_number END AS order_coil_number,
                    COALESCE(order_location, N'') AS order_location, 
                    COALESCE(order_quantity_tab, 0) AS order_quantity_tab, 
                    COALESCE(order_weight_tab, 0) AS order_weight_tab,
                    COALESCE(order_total_weight, 0) AS order_total_weight,
                    COALESCE(processed_spec, N'') AS processed_spec,
                    COALESCE(processed_thickness_mm, 0) AS processed_thickness_mm,
                    COALESCE(processed_size, N'') AS processed_size,
                    COALESCE(material_source, N'') AS material_source
                FROM 
                    CTE
                WHERE {str2}
                ORDER BY 
                    order_id DESC, product_id, order_coil_number"

            Dim Wb As New Report_order_detial
            Dim sqlDataSource1 As New Telerik.Reporting.SqlDataSource()

            ' An empty connection-switch setting selects Cn_Report, and any other value selects
            ' Cn_Report2. The command text is the same in both cases.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDataSource1.ConnectionString = Cn_Report
                ' SelectCommand copies the query text now, which is why reusing Sql for the shop
                ' query below does not change the report's data.
                sqlDataSource1.SelectCommand = Sql
            Else
                sqlDataSource1.ConnectionString = Cn_Report2
                sqlDataSource1.SelectCommand = Sql
            End If

            ' The report header shows the same date strings that were used in the filter.
            Wb.txt_date_from_to.Value = "จากวันที่ " & date_start & " ถึง " & date_end

            'ข้อมูลบริษัท
            Sql = "select * from tbl_shop"
            ' Company details come from the first row of tbl_shop, so at least one row must exist
            ' there or this handler fails before the preview opens.
            Dim shop As DataTable = cmd_excuteTeDataTable()
            Wb.txt_shop_name.Value = shop.Rows(0)("Shop_Name").ToString
            Wb.txt_shop_add.Value = shop.Rows(0)("Shop_Address").ToString + " " +
                    shop.Rows(0)("Shop_Address2").ToString + " " + shop.Rows(0)("Shop_Phone").ToString

            ' The picture is cleared first, so a missing, null or unreadable Pic value leaves the
            ' logo empty instead of stopping the report.
            Wb.PictureBox1.Value = Nothing
            Try
                Dim imageBytes() As Byte = shop.Rows(0)("Pic")
                Wb.PictureBox1.Value = System.Drawing.Image.FromStream(New System.IO.MemoryStream(imageBytes))

            Catch ex As Exception

            End Try


            ' The data source is attached last, after the header fields are filled, and then the
            ' viewer renders it and opens the modal preview.
            Wb.DataSource = sqlDataSource1
            .ReportViewer_PrintPreview.ReportSource = Wb
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()

        End With
        ' The cursor is reset only after the preview dialog has closed, because ShowDialog blocks
        ' until then.
        Cursor.Current = Cursors.Default
    End Sub

End Class
