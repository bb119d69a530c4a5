''' <summary>
''' Shows stock totals per product and storage location in an upper grid and, for a clicked row, its
''' dated stock movements in a lower grid; both lists can be printed as reports. Activation, the two
''' filter combos, Enter in the search box and the search button all lead to Get_Data_To_GridView1,
''' which rebuilds the summary grid from one grouped query and then empties the movement view.
''' Clicking a summary row copies its hidden product id, location, name and size into form fields.
''' get_date_story and the movement report read those fields, so they reflect whichever row was
''' clicked last. Every query goes through the shared Sql variable, which is assigned just before
''' each execute helper is called, so the order of assignment and call matters.
''' </summary>
Public Class frm_product_stock_balance
    ''' <summary>
    ''' Key of the last clicked summary row, together with product_id. Both are reset on every cell
    ''' click and quoted into the movement queries.
    ''' </summary>
    Dim product_location As String
    Dim product_id As String
    ''' <summary>
    ''' Name and size of the last clicked row, which get_date_story shows above the movement grid.
    ''' </summary>
    Dim product_name As String
    Dim product_size As String
    ''' <summary>
    ''' Guard shared by the Activated handler and Get_Data_To_GridView1. It starts False, so the
    ''' first activation always loads.
    ''' </summary>
    Dim skip_next_activation As Boolean = False

    Private Sub frm_product_stock_balance_Load(sender As Object, e As EventArgs) Handles Me.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            ' Column 0 holds the product_id that the click handler reads back by index, even
            ' though the column is hidden.
            .Columns(0).Visible = False
            .Columns(1).Width = 40 ' คอลัมน์ ลำดับ ลำดับ
        End With
        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Width = 30 ' คอลัมน์ ลำดับ ลำดับ
        End With
        ' The movement date range defaults to the whole current month. The summary grid ignores
        ' these dates.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today())
        DateTimePicker2.Value = GetLastDayOfMonth(Today())
    End Sub

    Private Sub DataGridView1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles DataGridView1.MouseDown
        ' A plain DataGridView only moves the current cell on a left click, so the row under a
        ' right click is highlighted here as well.
        If e.Button = MouseButtons.Right Then
            ' คลิกขวา
            Dim hitTestInfo = DataGridView1.HitTest(e.X, e.Y)
            ' Clicks on headers or empty space are ignored.
            If hitTestInfo.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell = DataGridView1.Rows(hitTestInfo.RowIndex).Cells(hitTestInfo.ColumnIndex)
                DataGridView1.Rows(hitTestInfo.RowIndex).Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This runs every time the form is activated, except after a grid query that failed (its
    ''' message box also activates the form), until one succeeds. It reloads both lists, resets both
    ''' filters to all, and requeries the grid.
    ''' </summary>
    Private Sub rm_product_stock_balance_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If skip_next_activation Then Exit Sub
        ' Set before any loading starts, so an activation raised while this runs returns at once.
        skip_next_activation = True
        Sql = "select Distinct product_location from tbl_product_stock  Order by product_location ASC"
        ' The 'all' item is appended after the distinct locations. Get_Data_To_GridView1 compares
        ' against that text to skip the location filter.
        cmd_excuteComboBoxAndListBox(Combo_location)
        Combo_location.Items.Add("ทั้งหมด")
        Combo_location.Text = "ทั้งหมด"

        ' Groups come from the product table, not the stock table. A listed group may have no
        ' stock rows and then give an empty grid, because the summary query inner-joins on stock
        ' totals.
        Sql = "select Distinct product_group from tbl_product  Order by product_group ASC"
        cmd_excuteComboBoxAndListBox(Combo_group_name)
        Combo_group_name.Items.Add("ทั้งหมด")
        Combo_group_name.Text = "ทั้งหมด"

        Get_Data_To_GridView1()
    End Sub

    Private Sub Combo_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_location.SelectedIndexChanged
        ' Setting Text during activation can raise this event. The Focused check stops that from
        ' starting a second query, so only a user's pick reloads.
        If Combo_location.Focused = True Then '  ถ้า Focus ใน combobox จึงทำการเรียกฟั่งก์ชั่น
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Combo_group_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_group_name.SelectedIndexChanged
        If Combo_group_name.Focused = True Then '  ถ้า Focus ใน combobox จึงทำการเรียกฟั่งก์ชั่น
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is Enter. Marking it handled keeps the key from reaching the text box as input.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Friend, so other forms can refresh this grid. Any exception, from the query or from filling
    ''' rows, lands in the catch and leaves skip_next_activation True.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try

            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                Dim search As String = real_escape_string(Txt_Search.Text)
                ' The OR group is wrapped in parentheses so each AND added below restricts the
                ' whole search; without them, AND would bind only to the last LIKE. An empty
                ' search gives LIKE '%%', which matches every non-null value.
                Dim Str As String = String.Format("(product_code Like '%{0}%' 
                    OR product_name Like '%{0}%' 
                    OR product_group Like '%{0}%' 
                    OR product_size Like '%{0}%')", search)
                ' Choosing the 'all' item adds no condition. Any other text is matched exactly
                ' after single quotes are doubled, so A'1 becomes A''1 in the SQL.
                If Combo_location.Text <> "ทั้งหมด" Then
                    Str &= String.Format(" AND product_location = '{0}'", Combo_location.Text.Replace("'", "''"))
                End If

                If Combo_group_name.Text <> "ทั้งหมด" Then
                    Str &= String.Format(" AND product_group = '{0}'", Combo_group_name.Text.Replace("'", "''"))
                End If

                ' Stock rows are first totalled per product and location, then joined to product
                ' details; the INNER JOIN drops totals whose product_id has no tbl_product row.
                ' total_balance is the sum of the stored quantity_balance column, not total_in
                ' minus total_out. total_weight_balance is fetched but not shown.
                Sql = String.Format("WITH total AS (
                    SELECT 
                        product_id, 
                        product_location, 
                        SUM(quantity_in) AS total_in, 
                        SUM(quantity_out) AS total_out, 
		                CAST(SUM(quantity_balance) AS DECIMAL(10, 2)) AS total_balance,
                        CAST(SUM(weight_balance) AS DECIMAL(10, 2)) AS total_weight_balance
                    FROM 
                        dbo.tbl_product_stock
                    GROUP BY 
                        product_id, 
                        product_location)
                SELECT 
                    TP.product_code, 
                    TP.product_name, 
                    TP.product_group, 
                    TP.product_size, 
                    TP.product_unit,
                    total.product_id, 
                    total.product_location, 
                    total.total_in, 
                    total.total_out, 
                    total.total_balance, 
                    total.total_weight_balance 
                FROM 
                    total
                INNER JOIN
                    dbo.tbl_product AS TP 
                    ON total.product_id = TP.product_id  
                    WHERE {0} ORDER BY product_location,product_name", Str)

                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' The grid is cleared before the count test, so an empty result leaves it empty
                ' with no totals row.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For r = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(r).Height = 28
                        .Rows(r).Cells(0).Value = dt.Rows(r)("product_id").ToString()
                        ' Visible running number starting at 1, while the row index r is
                        ' zero-based.
                        .Rows(r).Cells(1).Value = r + 1
                        .Rows(r).Cells(2).Value = dt.Rows(r)("product_location").ToString()
                        .Rows(r).Cells(3).Value = dt.Rows(r)("product_group").ToString()
                        .Rows(r).Cells(4).Value = dt.Rows(r)("product_code").ToString()
                        .Rows(r).Cells(5).Value = dt.Rows(r)("product_name").ToString()
                        .Rows(r).Cells(6).Value = dt.Rows(r)("product_unit").ToString()
                        .Rows(r).Cells(7).Value = dt.Rows(r)("product_size").ToString()
                        ' Quantities show as whole numbers with thousands separators, so 1234.56
                        ' becomes 1,235, while zero or NULL shows as 0.00.
                        .Rows(r).Cells(8).Value = FormatQuantity(dt.Rows(r)("total_in"))
                        .Rows(r).Cells(9).Value = FormatQuantity(dt.Rows(r)("total_out"))
                        .Rows(r).Cells(10).Value = FormatQuantity(dt.Rows(r)("total_balance"))
                        .Rows(r).Cells(2).Style.ForeColor = Color.Blue
                        .Rows(r).Cells(4).Style.ForeColor = Color.Blue
                        .Rows(r).Cells(10).Style.ForeColor = Color.Blue
                    Next
                    ' Totals are taken from the grid's displayed cells, not from dt. They are
                    ' computed before the totals row is appended, so that row does not count
                    ' itself.
                    Dim sum_in As Double = Sum_Column_DataGridView(DataGridView1, 8)
                    Dim sum_out As Double = Sum_Column_DataGridView(DataGridView1, 9)
                    Dim sum_balance As Double = Sum_Column_DataGridView(DataGridView1, 10)

                    Dim format_array As String = "###,###,##0.00"
                    ' Rows.Count before the Add is the index the totals row will get; with 5 data
                    ' rows it lands at index 5.
                    Dim count_ As Integer = .Rows.Count

                    .Rows.Add()
                    .Rows(count_).Height = 25
                    ' The label goes in the size column so it sits just left of the three summed
                    ' columns. Cell 0 stays empty, so clicking this row clears the movement grid.
                    .Rows(count_).Cells(7).Value = "ยอดรวม"
                    .Rows(count_).Cells(7).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Rows(count_).Cells(8).Value = Format(sum_in, format_array)
                    .Rows(count_).Cells(9).Value = Format(sum_out, format_array)
                    .Rows(count_).Cells(10).Value = Format(sum_balance, format_array)
                    ' Bold starts at column 1 because column 0 is hidden. The grey background
                    ' covers every column.
                    For c = 1 To .Columns.Count - 1
                        .Rows(count_).Cells(c).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    Next
                    For c = 0 To .Columns.Count - 1
                        .Rows(count_).Cells(c).Style.BackColor = Color.LightGray
                    Next
                End If
                ' The movement grid is emptied after every reload, since its product may no longer
                ' be listed under the new filters.
                clear_material_story()
            End With
            ' Reached only when no exception was raised, which re-enables reloading on the next
            ' activation.
            skip_next_activation = False
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns 0.00 for DBNull or zero but whole numbers otherwise, so 0 and 3 show as 0.00 and 3.
    ''' Callers pass raw DataRow values of any numeric type.
    ''' </summary>
    Private Function FormatQuantity(value As Object) As String
        If IsDBNull(value) OrElse Convert.ToDouble(value) = 0 Then
            Return "0.00"
        End If
        Return CDbl(value).ToString("#,##0")
    End Function

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Header clicks give -1 indexes and are ignored.
        If (e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0) Then
            With DataGridView1
                Dim Count_Item As Integer = .Rows.Count
                product_id = ""
                product_location = ""
                product_name = ""
                product_size = ""
                ' For the totals row, cells 0, 2 and 5 were never set, so these fields become
                ' Nothing. In VB, Nothing <> "" is False, so that click falls through to
                ' clear_material_story below.
                product_id = .Rows(e.RowIndex).Cells(0).Value
                product_location = .Rows(e.RowIndex).Cells(2).Value
                product_name = .Rows(e.RowIndex).Cells(5).Value
                product_size = .Rows(e.RowIndex).Cells(7).Value


                Dim contextMenuPosition As Point = New Point(MousePosition.X, MousePosition.Y)
                '================================================ 
                If e.Button = MouseButtons.Left Then
                    ' ถ้าคลิกซ้าย
                    If product_id <> "" Then
                        get_date_story()
                    Else
                        clear_material_story()
                    End If
                ElseIf e.Button = MouseButtons.Right Then
                    ' ถ้าคลิกขวา
                    If e.Button = MouseButtons.Right AndAlso product_id <> "" Then
                        get_date_story()
                    Else
                        clear_material_story()
                    End If
                End If
            End With
        End If

    End Sub

    Private Sub btn_reset_story_Click(sender As Object, e As EventArgs) Handles btn_reset_story.Click
        ' Re-runs the movement query for the last clicked row, for example after the date pickers
        ' change, since they have no handler in this class.
        If product_id <> "" Then
            get_date_story()
        Else
            clear_material_story()
        End If

    End Sub

    ''' <summary>
    ''' Loads the movements of the product and location held in the fields for the chosen date
    ''' range, with a running balance, newest first.
    ''' </summary>
    Private Sub get_date_story()
        Try
            Cursor.Current = Cursors.WaitCursor
            txt_prd_name.Text = product_name
            txt_product_size.Text = product_size
            With DataGridView2
                Dim Str_Start As String = GetdateStart(DateTimePicker1.Value)
                ' The end date is moved one day forward so that movements made later on the last
                ' chosen day still fall before the exclusive end.
                Dim Str_End As String = GetdateStart(DateTimePicker2.Value.AddDays(+1))
                ' Filters on the exact id and location from the clicked row, with quotes doubled.
                ' The date bounds are half-open: the start is inclusive and the end exclusive.
                Dim Str As String = "STP.product_date >= '" & Str_Start & "' AND STP.product_date < '" & Str_End & "' 
               AND STP.product_id= '" & product_id.Replace("'", "''") & "' AND product_location ='" & product_location.Replace("'", "''") & "'"
                ' The window SUM runs only over rows that pass the WHERE, so the running balance
                ' starts from zero at the start date and ignores earlier movements. Rows are
                ' summed in date and bill order but listed newest first, so the top row shows the
                ' latest balance; in 10 then out 4 shows 6 above 10. Rows sharing date and bill
                ' number get the same total under SQL Server's default window frame.
                Sql = String.Format(" 
                SELECT 
					coil_number,
                    bill_number, 
	                product_date, 
	                status, 
	                STP.product_id, 
	                product_location, 
	                quantity_in, 
	                quantity_out,
	                SUM(STP.quantity_in - STP.quantity_out) OVER (ORDER BY STP.product_date, STP.bill_number) AS total_balance
                FROM  
	                dbo.tbl_product_stock AS STP 
                INNER JOIN tbl_product TP ON STP.product_id=TP.product_id
                WHERE {0} 
                ORDER BY STP.product_date DESC", Str)
                Dim dt As DataTable = cmd_excuteTeDataTable()
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For r = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(r).Height = 28
                        .Rows(r).Cells(0).Value = r + 1
                        ' Gives day, abbreviated month and two-digit year in the current culture.
                        .Rows(r).Cells(1).Value = Format(dt.Rows(r)("product_date"), "dd MMM yy").ToString()
                        .Rows(r).Cells(2).Value = dt.Rows(r)("coil_number").ToString()
                        .Rows(r).Cells(3).Value = dt.Rows(r)("status").ToString()
                        .Rows(r).Cells(4).Value = dt.Rows(r)("bill_number").ToString()
                        .Rows(r).Cells(5).Value = FormatQuantity(dt.Rows(r)("quantity_in"))
                        .Rows(r).Cells(6).Value = FormatQuantity(dt.Rows(r)("quantity_out"))
                        .Rows(r).Cells(7).Value = FormatQuantity(dt.Rows(r)("total_balance"))
                        ' Only the exact status text received counts as incoming. Every other
                        ' status, including empty, is coloured as outgoing, and only the matching
                        ' quantity column is coloured.
                        If dt.Rows(r)("status").ToString() = "received" Then
                            .Rows(r).Cells(2).Style.ForeColor = Color.Blue
                            .Rows(r).Cells(3).Style.ForeColor = Color.Blue
                            .Rows(r).Cells(4).Style.ForeColor = Color.Blue
                            .Rows(r).Cells(5).Style.ForeColor = Color.Blue
                        Else
                            .Rows(r).Cells(2).Style.ForeColor = Color.Red
                            .Rows(r).Cells(3).Style.ForeColor = Color.Red
                            .Rows(r).Cells(4).Style.ForeColor = Color.Red
                            .Rows(r).Cells(6).Style.ForeColor = Color.Red
                        End If
                        .Rows(r).Cells(7).Style.ForeColor = Color.Blue
                    Next
                End If

            End With
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Runs whenever no valid row is clicked or the summary grid reloads, so the name, size and
    ''' movement grid don't keep showing a previous product.
    ''' </summary>
    Private Sub clear_material_story()
        ' เคลียร์สินค้าเคลื่อนไหว 
        txt_product_size.Text = ""
        txt_prd_name.Text = ""
        DataGridView2.Rows.Clear()
    End Sub

    Private Sub btn_prin_report_Click(sender As Object, e As EventArgs) Handles btn_prin_report.Click
        ' The print choices open as a menu at the pointer instead of printing directly.
        Dim contextMenuPosition As Point = New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip1.Show(contextMenuPosition)
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Texts are reset on every opening because the disabled variants below append a hint to
        ' them.
        btn_print_stock.Text = "1. สรุปสต็อกคงเหลือ"
        btn_print_stock_strory.Text = "2. สต็อกเคลือนไหว"
        ' The summary count includes the totals row, but that row is only added alongside data
        ' rows, so any non-zero count means data.
        If DataGridView1.Rows.Count > 0 Then
            btn_print_stock.Enabled = True
        Else
            btn_print_stock.Enabled = False
            btn_print_stock.Text = "1. สรุปสต็อกคงเหลือ(ไม่พบข้อมูล)"
        End If
        ' The movement report needs a clicked row, and a filled movement grid is taken as the sign
        ' that one was clicked.
        If DataGridView2.Rows.Count > 0 Then
            btn_print_stock_strory.Enabled = True
        Else
            btn_print_stock_strory.Enabled = False
            btn_print_stock_strory.Text = "2. สต็อกเคลือนไหว(กรุณากดเลือกรายการจากตารางทางซ้ายก่อน)"
        End If
    End Sub

    Private Sub btn_print_stock_Click(sender As Object, e As EventArgs) Handles btn_print_stock.Click
        ' frm_Repot_Print_Preview is used through its default instance and shown modally with the
        ' report attached.
        With frm_Repot_Print_Preview
            ' The filter is rebuilt the same way as in Get_Data_To_GridView1, so the report
            ' matches the on-screen filters at the moment of printing.
            Dim search As String = real_escape_string(Txt_Search.Text)
            Dim Str As String = String.Format("(product_code Like '%{0}%' 
                    OR product_name Like '%{0}%' 
                    OR product_group Like '%{0}%' 
                    OR product_size Like '%{0}%')", search)
            If Combo_location.Text <> "ทั้งหมด" Then
                Str &= String.Format(" AND product_location = '{0}'", Combo_location.Text.Replace("'", "''"))
            End If

            If Combo_group_name.Text <> "ทั้งหมด" Then
                Str &= String.Format(" AND product_group = '{0}'", Combo_group_name.Text.Replace("'", "''"))
            End If

            ' Same grouped query as the summary grid. The report runs it itself through the
            ' SqlDataSource instead of using the grid rows.
            Sql = String.Format("WITH total AS (
                    SELECT 
                        product_id, 
                        product_location, 
                        SUM(quantity_in) AS total_in, 
                        SUM(quantity_out) AS total_out, 
		                CAST(SUM(quantity_balance) AS DECIMAL(10, 2)) AS total_balance,
                        CAST(SUM(weight_balance) AS DECIMAL(10, 2)) AS total_weight_balance
                    FROM 
                        dbo.tbl_product_stock
                    GROUP BY 
                        product_id, 
                        product_location)
                SELECT 
                    TP.product_code, 
                    TP.product_name, 
                    TP.product_group, 
                    TP.product_size, 
                    TP.product_unit,
                    total.product_id, 
                    total.product_location, 
                    total.total_in, 
                    total.total_out, 
                    total.total_balance, 
                    total.total_weight_balance 
                FROM 
                    total
                INNER JOIN
                    dbo.tbl_product AS TP 
                    ON total.product_id = TP.product_id  
                    WHERE {0} ORDER BY product_location,product_name", Str)

            Dim rpt As New Report_product_stock

            Dim sqldb As New Telerik.Reporting.SqlDataSource
            ' The report's connection depends on the switch setting: an empty value picks
            ' Cn_Report, anything else Cn_Report2.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqldb.ConnectionString = Cn_Report
                sqldb.SelectCommand = Sql
            Else
                sqldb.ConnectionString = Cn_Report2
                sqldb.SelectCommand = Sql
            End If

            ' Sql is reused for the shop query only after SelectCommand already holds the report
            ' query string, so this reassignment does not change what the report runs.
            Sql = "select * from tbl_shop"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            ' The first tbl_shop row supplies the report heading, so the table needs at least one
            ' row.
            rpt.txt_shop_name.Value = dt.Rows(0)("Shop_Name").ToString()
            rpt.txt_shop_add.Value = dt.Rows(0)("Shop_Address").ToString() & " " & dt.Rows(0)("Shop_Address2").ToString() & " " & dt.Rows(0)("Shop_Phone").ToString()
            rpt.PictureBox1.Value = Nothing
            ' A missing or unreadable logo is swallowed, leaving the picture Nothing so the report
            ' still prints.
            Try
                Dim imageBytes As Byte() = DirectCast(dt.Rows(0)("Pic"), Byte())
                rpt.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageBytes))
            Catch ex As Exception

            End Try

            ' The report fetches its own rows when RefreshReport runs in the preview form.
            rpt.DataSource = sqldb
            .ReportViewer_PrintPreview.ReportSource = rpt
            .ReportViewer_PrintPreview.RefreshReport()

            ' ShowDialog blocks until the preview closes, so the cursor reset runs afterward.
            .ShowDialog()
            Cursor.Current = Cursors.Default
        End With
    End Sub

    Private Sub btn_print_stock_strory_Click(sender As Object, e As EventArgs) Handles btn_print_stock_strory.Click
        With frm_Repot_Print_Preview


            ' Unlike the on-screen movement list, this report has no date condition and covers the
            ' product's whole history at the clicked location. Its running balance can therefore
            ' differ from the grid's.
            Dim Str As String = "STP.product_id= '" & product_id.Replace("'", "''") & "' AND product_location ='" & product_location.Replace("'", "''") & "'"
            ' FORMAT with culture TH builds the date text in SQL. The running balance window is
            ' the same as in get_date_story.
            Sql = String.Format(" 
                SELECT 
                    bill_number, 
	                Format(product_date,'dd MMM yy','TH')as product_dateTH, 
	                status, 
	                STP.product_id, 
					TP.product_code, 
					TP.product_name, 
					TP.product_size, 
	                product_location, 
	                quantity_in, 
	                quantity_out,
	                SUM(STP.quantity_in - STP.quantity_out) OVER (ORDER BY STP.product_date, STP.bill_number) AS total_balance
                FROM  
	                dbo.tbl_product_stock AS STP 
                INNER JOIN tbl_product TP ON STP.product_id=TP.product_id
                WHERE {0} 
                ORDER BY STP.product_date DESC", Str)
            Dim rpt As New Report_product_stock_story

            Dim sqldb As New Telerik.Reporting.SqlDataSource
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqldb.ConnectionString = Cn_Report
                sqldb.SelectCommand = Sql
            Else
                sqldb.ConnectionString = Cn_Report2
                sqldb.SelectCommand = Sql
            End If

            ' As in the summary report, SelectCommand already holds the movement query before Sql
            ' is reused for the shop details.
            Sql = "select * from tbl_shop"
            Dim dt As DataTable = cmd_excuteTeDataTable()
            rpt.txt_shop_name.Value = dt.Rows(0)("Shop_Name").ToString()
            rpt.txt_shop_add.Value = dt.Rows(0)("Shop_Address").ToString() & " " & dt.Rows(0)("Shop_Address2").ToString() & " " & dt.Rows(0)("Shop_Phone").ToString()
            rpt.PictureBox1.Value = Nothing
            Try
                Dim imageBytes As Byte() = DirectCast(dt.Rows(0)("Pic"), Byte())
                rpt.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(imageBytes))
            Catch ex As Exception

            End Try

            rpt.DataSource = sqldb
            .ReportViewer_PrintPreview.ReportSource = rpt
            .ReportViewer_PrintPreview.RefreshReport()

            .ShowDialog()
            Cursor.Current = Cursors.Default
        End With
    End Sub
End Class
