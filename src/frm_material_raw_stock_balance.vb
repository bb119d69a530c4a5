' Shows raw-material stock totals per material and location, lets the user drill into one row's
' dated movements, and prints either view as a Telerik report. Activation, the location combo,
' Enter in the search box and the search button all lead to Get_Data_To_GridView1, which fills the
' left grid with one row per material and location plus a totals row. A row click copies that
' row's id, location, spec and size into the form fields, and get_date_material_story reads those
' fields together with the two date pickers to fill the right grid. Query text is handed over
' through the shared Sql variable, so each assignment must come right before the
' cmd_excuteTeDataTable call that uses it. The print menu rebuilds the same filters from the same
' controls and fields, so the reports match what is on screen.
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports System.Data.SqlClient
Imports System.Net.Mime.MediaTypeNames
Imports System.Runtime.CompilerServices
Imports ElvoVio._0._0.EDMX_Model
Imports ElvoVio._0._0.M_code
Imports DevExpress.Utils.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Public Class frm_material_raw_stock_balance
    ''' <summary>
    ''' Guard flag for the Activated handler; it stays True only while a reload is running.
    ''' </summary>
    Dim activating As Boolean = False
    ''' <summary>
    ''' The four material fields are set by a left-grid click and later read by
    ''' get_date_material_story and the movement report. Until a row is clicked they are Nothing,
    ''' and a search reload does not reset them.
    ''' </summary>
    Dim material_id As String
    Dim material_spec As String
    Dim material_size As String
    Dim material_location As String


    Private Sub frm_material_raw_stock_balance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            ' DisplayedCells sizes columns from visible rows only, so widths follow the search
            ' results currently shown.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .Columns(0).Visible = False 'เก็บไดีของMaterial_id
            .Columns(1).Width = 40
        End With

        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' The right grid uses cell selection, unlike the full-row selection on the left grid.
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Width = 40

        End With

        ' The date range defaults to the current calendar month and is only applied to the
        ' movement history and its report, never to the left-hand totals.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
    End Sub

    ''' <summary>
    ''' A right click does not move the current cell on its own, so the row under the cursor is
    ''' selected first. Right clicks then behave like left clicks in CellMouseClick.
    ''' </summary>
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        If e.Button = MouseButtons.Right Then
            Dim hti As DataGridView.HitTestInfo = Me.DataGridView1.HitTest(e.X, e.Y)
            ' Hits on headers or empty space are ignored, so the selection only changes when a
            ' real cell is under the cursor.
            If hti.Type = DataGridViewHitTestType.Cell Then
                Me.DataGridView1.CurrentCell = Me.DataGridView1.Rows(hti.RowIndex).Cells(hti.ColumnIndex)
                Me.DataGridView1.Rows(hti.RowIndex).Selected = True
            End If
        End If
    End Sub
    Private Sub frm_supplier_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Closing a message box shown during this reload re-activates the form; that activation
        ' does not reload again.
        If activating Then Exit Sub
        activating = True
        ' The current choice is saved before the combo is refilled, so a reload keeps the user's
        ' location.
        Dim selLocation As String = Combo_location.Text
        Sql = "select Distinct location from tbl_material_stock  Order by location ASC"
        cmd_excuteComboBoxAndListBox(Combo_location)
        ' The extra entry is appended after the query results. Get_Data_To_GridView1 compares the
        ' combo text against it and skips the location filter when they match.
        Combo_location.Items.Add("ทั้งหมด")
        ' If the saved location no longer appears in the stock table, the combo falls back to the
        ' extra entry. This avoids filtering on a value that matches no rows.
        If Not Combo_location.Items.Contains(selLocation) Then selLocation = "ทั้งหมด"
        Combo_location.Text = selLocation
        ' Every activation reloads the totals, including a return from the print preview dialog.
        Get_Data_To_GridView1()
        ' The flag is reset only after a normal finish. Get_Data_To_GridView1 catches its own
        ' exceptions, so the line is still reached when the load fails.
        activating = False
    End Sub
    Private Sub Combo_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_location.SelectedIndexChanged
        ' Only a change made by the user reloads here. Setting Combo_location.Text from the
        ' Activated handler changes the selection without focus, so it does not start a second
        ' load.
        If Combo_location.Focused = True Then
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking the key as handled stops the Enter character from reaching the text box.
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Try
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            With DataGridView1
                Dim Str As String
                ' The search text goes through real_escape_string before it is placed inside the
                ' LIKE patterns. The same pattern is matched against code, name, spec and size, so
                ' an empty search matches every row.
                Dim search = real_escape_string(Txt_Search.Text)
                Str = "(material_code Like '%" & search & "%'
                    OR material_name Like '%" & search & "%'
                    OR material_spec Like '%" & search & "%'
                    OR material_size Like '%" & search & "%')"
                If Combo_location.Text <> "ทั้งหมด" Then
                    ' The location is embedded as a literal with each single quote doubled, so a
                    ' name containing an apostrophe stays inside the quotes.
                    Str = Str & String.Format(" AND location = '{0}'", Replace(Combo_location.Text, "'", "''"))
                End If

                ' The CTE collapses stock rows into one total per material and location, so a
                ' material kept in two locations produces two grid rows. For example, rows (A, in
                ' 100), (A, out 40) and (B, in 50) become A: in 100, out 40 and B: in 50. The
                ' INNER JOIN leaves out materials that have no stock rows. total_balance and
                ' total_balance_coil are sums of the stored balance columns, not in minus out.
                Sql = String.Format("
                    WITH total AS (
                        SELECT 
                            material_id,
                            location,
                            SUM(quantity_in) AS total_in, 
                            SUM(quantity_out) AS total_out,
                            SUM(quantity_balance) AS total_balance,
                            SUM(quantity_coil_in) AS total_coil_in, 
                            SUM(quantity_coil_out) AS total_coil_out,
                            SUM(quantity_balance_coil) AS total_balance_coil 
                        FROM 
                            tbl_material_stock 
                        GROUP BY 
                            material_id, location
                    )
                    SELECT 
	                    MR.material_id, 
                        MR.material_code, 
                        MR.material_name, 
                        MR.material_spec, 
                        MR.material_size,
	                    total.location,
	                    total.total_in, 
                        total.total_out, 
                        total.total_balance,
	                    total.total_coil_in, 
                        total.total_coil_out, 
                        total.total_balance_coil
                    FROM 
                        dbo.tbl_material_raw AS MR 
	                    INNER JOIN total 
                        ON MR.material_id=total.material_id 
                    WHERE {0} Order By MR.material_spec", Str)


                ' The statement just assigned to Sql is the one executed here.
                Dim DT = cmd_excuteTeDataTable()
                .Rows.Clear()
                Dim total_in, total_out, total_balance, total_coil_in, total_coil_out, total_balance_coil As Double
                ' When no rows match, the grid stays cleared and no totals row is added.
                If DT.Rows.Count > 0 Then
                    For i As Integer = 0 To DT.Rows.Count - 1
                        .Rows.Add()
                        ' Grid row i mirrors table row i because the grid was cleared first; the
                        ' cell indexes below follow the designer column order (0 id, 1 sequence, 2
                        ' location, 3 to 6 descriptions, 7 to 9 coil figures, 10 to 12 quantity
                        ' figures).
                        .Rows(i).Height = 28
                        .Rows(i).Cells(0).Value = DT.Rows(i)("material_id").ToString
                        ' The visible sequence number starts at 1, while the hidden column 0 keeps
                        ' the id that row clicks read.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = DT.Rows(i)("location").ToString
                        .Rows(i).Cells(3).Value = DT.Rows(i)("material_code").ToString
                        .Rows(i).Cells(4).Value = DT.Rows(i)("material_name").ToString
                        .Rows(i).Cells(5).Value = DT.Rows(i)("material_spec").ToString
                        .Rows(i).Cells(6).Value = DT.Rows(i)("material_size").ToString
                        .Rows(i).Cells(7).Value = FormatQuantity(DT.Rows(i)("total_coil_in"))
                        .Rows(i).Cells(8).Value = FormatQuantity(DT.Rows(i)("total_coil_out"))
                        .Rows(i).Cells(9).Value = FormatQuantity(DT.Rows(i)("total_balance_coil"))
                        .Rows(i).Cells(10).Value = FormatQuantity(DT.Rows(i)("total_in"))
                        .Rows(i).Cells(11).Value = FormatQuantity(DT.Rows(i)("total_out"))
                        .Rows(i).Cells(12).Value = FormatQuantity(DT.Rows(i)("total_balance"))
                        .Rows(i).Cells(2).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(9).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(12).Style.ForeColor = Color.Blue
                    Next
                    ' The totals are taken from the grid cells, which now hold the formatted
                    ' strings written above, not from the DataTable.
                    total_coil_in = Sum_Column_DataGridView(DataGridView1, 7)
                    total_coil_out = Sum_Column_DataGridView(DataGridView1, 8)
                    total_balance_coil = Sum_Column_DataGridView(DataGridView1, 9)
                    total_in = Sum_Column_DataGridView(DataGridView1, 10)
                    total_out = Sum_Column_DataGridView(DataGridView1, 11)
                    total_balance = Sum_Column_DataGridView(DataGridView1, 12)
                    Dim style As String = "###,###,##0"
                    ' The totals row goes right after the data rows, so its index equals the row
                    ' count taken before it is added.
                    Dim n As Integer = .Rows.Count
                    .Rows.Add()
                    .Rows(n).Height = 25
                    ' The label goes in the size column, just left of the first total, and its
                    ' Cells(0) stays empty. CellMouseClick relies on that empty id to clear the
                    ' history when this row is clicked.
                    .Rows(n).Cells(6).Value = "ยอดรวม"
                    .Rows(n).Cells(6).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Rows(n).Cells(7).Value = Format(total_coil_in, style)
                    .Rows(n).Cells(8).Value = Format(total_coil_out, style)
                    .Rows(n).Cells(9).Value = Format(total_balance_coil, style)
                    .Rows(n).Cells(10).Value = Format(total_in, style)
                    .Rows(n).Cells(11).Value = Format(total_out, style)
                    .Rows(n).Cells(12).Value = Format(total_balance, style)
                    ' The bold font starts at column 1, but the gray background loop below starts
                    ' at 0 and so also covers the hidden id column.
                    For i As Integer = 1 To .Columns.Count - 1
                        .Rows(n).Cells(i).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    Next
                    For i As Integer = 0 To .Columns.Count - 1
                        .Rows(n).Cells(i).Style.BackColor = Color.LightGray
                    Next
                End If
                ' Each reload clears the right-hand history and the spec and size boxes. The
                ' material fields keep their last values, so btn_reset_story can still reload the
                ' last clicked material.
                clear_material_story()
            End With

        Catch ex As Exception
            ' Any failure while querying or filling the grid is shown to the user with the
            ' exception text instead of being raised.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" + ex.Message, "แจ้งเตือน")
        End Try
        ' The cursor reset sits after the Try block, so it runs on both the success path and the
        ' error path.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Null or zero values give "0". Other values are rounded to whole numbers with thousands
    ''' separators, so 12345.6 becomes "12,346".
    ''' </summary>
    Private Function FormatQuantity(value As Object) As String
        If IsDBNull(value) OrElse Convert.ToDouble(value) = 0 Then
            Return "0"
        Else
            Return CDbl(value).ToString("#,##0") ' แปลงเป็นตัวเลขและใช้รูปแบบ #,##0
        End If
    End Function
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim n As Integer = .Rows.Count
                material_id = ""
                material_location = ""
                material_spec = ""
                material_size = ""
                ' Column 0 holds the id as text. On the totals row it is Nothing, and Nothing
                ' compares equal to "" in Visual Basic, so the checks below clear the history for
                ' that row.
                material_id = .Rows(e.RowIndex).Cells(0).Value
                ' Location and spec come from the clicked row, so the history is limited to that
                ' material at that one location.
                material_location = .Rows(e.RowIndex).Cells(2).Value
                material_spec = .Rows(e.RowIndex).Cells(5).Value
                material_size = .Rows(e.RowIndex).Cells(6).Value
                Dim pos As New Point(MousePosition.X, MousePosition.Y)

                If e.Button = System.Windows.Forms.MouseButtons.Left Then
                    ' Both mouse buttons lead to the same outcome: load the history when the row
                    ' has an id, clear it otherwise.
                    If material_id <> "" Then
                        get_date_material_story()
                    Else
                        clear_material_story()
                    End If
                ElseIf e.Button = System.Windows.Forms.MouseButtons.Right Then
                    If e.Button = System.Windows.Forms.MouseButtons.Right AndAlso material_id <> "" Then
                        get_date_material_story()
                    Else
                        clear_material_story()
                    End If
                End If

            End With
        End If
    End Sub
    Private Sub btn_reset_story_Click(sender As Object, e As EventArgs) Handles btn_reset_story.Click
        ' Reruns the history for the last clicked material and location with the current pickers,
        ' which is how a date change takes effect.
        get_date_material_story()
    End Sub
    Private Sub get_date_material_story()
        Try
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            ' The spec and size boxes show which material the right grid belongs to.
            txt_mat_spec.Text = material_spec
            txt_mat_size.Text = material_size
            With DataGridView2
                Dim date_start As String = GetdateStart(DateTimePicker1.Value)
                ' The end date is moved one day forward and compared with <, so the whole last
                ' picked day is included. A pick of the 31st gives a bound of the 1st of the next
                ' month, and a bill at 23:59 on the 31st still qualifies.
                Dim date_end As String = GetdateStart(DateTimePicker2.Value.AddDays(1))
                Dim Str As String
                Str = "bill_date >= '" & date_start & "' AND bill_date < '" & date_end & "' 
                    AND material_id= '" & Replace(material_id, "'", "''") & "' AND location= '" & Replace(material_location, "'", "''") & "'"
                ' The window SUMs give a running balance in ascending date and bill-number order,
                ' while the output is sorted descending. The newest row is listed first and shows
                ' the latest balance. The window only sees rows inside the date range, so the
                ' balance starts from zero at date_start. For example, in 100 and then out 30
                ' produce balances 100 and 70.
                Sql = String.Format("SELECT 
                    location,
                    bill_date, 
                    status, 
                    bill_receiv_order_number, 
                    coil_number, 
                    material_id,   
                    quantity_coil_in, 
                    quantity_coil_out, 
                    SUM(MST.quantity_coil_in - MST.quantity_coil_out) 
                        OVER (ORDER BY MST.bill_date, MST.bill_receiv_order_number) AS total_balance_coil,
                    quantity_in, 
                    quantity_out, 
                    SUM(MST.quantity_in - MST.quantity_out) 
                        OVER (ORDER BY MST.bill_date, MST.bill_receiv_order_number) AS total_balance
                FROM 
                    tbl_material_stock MST
                WHERE {0}  Order by MST.bill_date DESC, MST.bill_receiv_order_number DESC", Str)


                Dim DT = cmd_excuteTeDataTable()
                .Rows.Clear()

                If DT.Rows.Count > 0 Then
                    For i As Integer = 0 To DT.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        .Rows(i).Cells(0).Value = i + 1
                        ' Format uses the current culture's month names, for example "05 Jan 24".
                        .Rows(i).Cells(1).Value = Format(DT.Rows(i)("bill_date"), "dd MMM yy").ToString
                        .Rows(i).Cells(2).Value = DT.Rows(i)("status").ToString
                        .Rows(i).Cells(3).Value = DT.Rows(i)("coil_number").ToString
                        .Rows(i).Cells(4).Value = DT.Rows(i)("bill_receiv_order_number").ToString
                        .Rows(i).Cells(5).Value = FormatQuantity(DT.Rows(i)("quantity_in"))
                        .Rows(i).Cells(6).Value = FormatQuantity(DT.Rows(i)("quantity_out"))
                        ' Only the quantity running balance is shown here; the coil figures
                        ' returned by the query are not placed in this grid.
                        .Rows(i).Cells(7).Value = FormatQuantity(DT.Rows(i)("total_balance"))
                        .Rows(i).Cells(7).Style.ForeColor = Color.Blue
                        ' Received rows show their in quantity in blue; every other status shows
                        ' its out quantity in red, so each row's direction is marked by color.
                        If DT.Rows(i)("status").ToString = "received" Then
                            .Rows(i).Cells(2).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(3).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(4).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(5).Style.ForeColor = Color.Blue
                        Else
                            .Rows(i).Cells(2).Style.ForeColor = Color.Red
                            .Rows(i).Cells(3).Style.ForeColor = Color.Red
                            .Rows(i).Cells(4).Style.ForeColor = Color.Red
                            .Rows(i).Cells(6).Style.ForeColor = Color.Red
                        End If
                    Next

                End If

            End With

        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" + ex.Message, "แจ้งเตือน")
        End Try
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Also called after every left-grid reload, so the right side never shows history for a list
    ''' it no longer belongs to.
    ''' </summary>
    Private Sub clear_material_story()
        txt_mat_spec.Text = ""
        txt_mat_size.Text = ""
        DataGridView2.Rows.Clear()
    End Sub

    Private Sub btn_prin_report_Click(sender As Object, e As EventArgs) Handles btn_prin_report.Click
        Dim pos As New Point(MousePosition.X, MousePosition.Y)
        ' MousePosition is in screen coordinates, which is what ContextMenuStrip.Show(Point)
        ' expects, so the menu opens at the cursor.
        ContextMenuStrip1.Show(pos)
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Both labels are reset every time the menu opens, so a suffix added while an item was
        ' disabled is removed once data exists.
        btn_print_stock.Text = "1. สรุปสต็อกคงเหลือ"
        btn_print_stock_strory.Text = "2. สต็อกเคลือนไหว"
        ' The summary report is enabled only when the left grid has rows, and the movement report
        ' only when the right grid has rows, that is, after a material has been clicked.
        If DataGridView1.Rows.Count > 0 Then
            btn_print_stock.Enabled = True
        Else
            btn_print_stock.Enabled = False
            btn_print_stock.Text = "1. สรุปสต็อกคงเหลือ(ไม่พบข้อมูล)"
        End If
        If DataGridView2.Rows.Count > 0 Then
            btn_print_stock_strory.Enabled = True
        Else
            btn_print_stock_strory.Enabled = False
            btn_print_stock_strory.Text = "2. สต็อกเคลือนไหว(กรุณากดเลือกรายการจากตารางทางซ้ายก่อน)"
        End If
    End Sub
    Private Sub btn_print_stock_Click(sender As Object, e As EventArgs) Handles btn_print_stock.Click
        With frm_Repot_Print_Preview
            Dim Str As String
            Dim search = real_escape_string(Txt_Search.Text)
            ' The filter and query repeat Get_Data_To_GridView1, so the printed summary lists the
            ' same rows as the grid, apart from the totals row.
            Str = "(material_code Like '%" & search & "%'
                    OR material_name Like '%" & search & "%'
                    OR material_spec Like '%" & search & "%'
                    OR material_size Like '%" & search & "%')"
            If Combo_location.Text <> "ทั้งหมด" Then
                Str = Str & String.Format(" AND location = '{0}'", Replace(Combo_location.Text, "'", "''"))
            End If
            Sql = String.Format("
                    WITH total AS (
                        SELECT 
                            material_id,
                            location,
                            SUM(quantity_in) AS total_in, 
                            SUM(quantity_out) AS total_out,
                            SUM(quantity_balance) AS total_balance,
                            SUM(quantity_coil_in) AS total_coil_in, 
                            SUM(quantity_coil_out) AS total_coil_out,
                            SUM(quantity_balance_coil) AS total_balance_coil 
                        FROM 
                            tbl_material_stock 
                        GROUP BY 
                            material_id, location
                    )
                    SELECT 
	                    MR.material_id, 
                        MR.material_code, 
                        MR.material_name, 
                        MR.material_spec, 
                        MR.material_size,
	                    total.location,
	                    total.total_in, 
                        total.total_out, 
                        total.total_balance,
	                    total.total_coil_in, 
                        total.total_coil_out, 
                        total.total_balance_coil
                    FROM 
                        dbo.tbl_material_raw AS MR 
	                    INNER JOIN total 
                        ON MR.material_id=total.material_id 
                    WHERE {0} Order By MR.material_spec", Str)
            'ดึงไฟล์รายงาน
            Dim rpt As New Report_mat_stock
            'ดึงคำสั่ง SQL
            Dim DbSource As New Telerik.Reporting.SqlDataSource
            ' An empty connection setting selects Cn_Report and any other value selects
            ' Cn_Report2. The report's SqlDataSource runs the query itself rather than using the
            ' grid data.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                DbSource.ConnectionString = Cn_Report 'ต่อServer
                DbSource.SelectCommand = Sql
            Else
                DbSource.ConnectionString = Cn_Report2  'ต่อServer2
                DbSource.SelectCommand = Sql  'ต่อServer2
            End If
            ' Sql is reused for the shop header only after SelectCommand has taken the summary
            ' query text, so the order of these steps matters.
            Sql = "select * from tbl_shop"
            Dim DT As DataTable = cmd_excuteTeDataTable()
            ' Only the first row of tbl_shop is used, and that table must hold at least one row
            ' for the header to be filled.
            rpt.txt_shop_name.Value = DT.Rows(0).Item("Shop_Name").ToString
            rpt.txt_shop_add.Value = DT.Rows(0).Item("Shop_Address").ToString & " " & DT.Rows(0).Item("Shop_Address2").ToString & " " & DT.Rows(0).Item("Shop_Phone").ToString
            ' The picture is cleared first, so when the logo can't be read the inner Try leaves it
            ' blank and the report still prints.
            rpt.PictureBox1.Value = Nothing
            Try
                Dim img As Byte() = DT.Rows(0)("Pic")
                rpt.PictureBox1.Value = System.Drawing.Image.FromStream(New System.IO.MemoryStream(img))
            Catch ex As Exception
            End Try
            rpt.DataSource = DbSource
            .ReportViewer_PrintPreview.ReportSource = rpt
            .ReportViewer_PrintPreview.RefreshReport()
            ' ShowDialog blocks until the preview is closed. The cursor reset then runs, and
            ' closing the dialog re-activates this form, which reloads the grid.
            .ShowDialog()
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End With
    End Sub
    Private Sub btn_print_stock_strory_Click(sender As Object, e As EventArgs) Handles btn_print_stock_strory.Click
        With frm_Repot_Print_Preview
            ' The date bounds use the same one-day offset as get_date_material_story, so the
            ' report covers the same range as the right grid.
            Dim date_start As String = GetdateStart(DateTimePicker1.Value)
            Dim date_end As String = GetdateStart(DateTimePicker2.Value.AddDays(1))
            Dim Str As String
            ' material_id is qualified with MR because both joined tables have that column. The id
            ' and location come from the last clicked row, not from the current search.
            Str = "bill_date >= '" & date_start & "' AND bill_date < '" & date_end & "' 
                    AND MR.material_id= '" & Replace(material_id, "'", "''") & "' AND location= '" & Replace(material_location, "'", "''") & "'"

            ' The same running-balance window as the on-screen history is used here. SQL Server
            ' formats bill_date with the 'TH' culture, and the join to tbl_material_raw adds code,
            ' spec and size for the report.
            Sql = String.Format("SELECT 
                    location,
                    format(bill_date,'dd MMM yy','TH')as bill_dateTH, 
                    status, 
                    bill_receiv_order_number, 
                    coil_number, 
                    MR.material_id, 
	                MR.material_code,
	                MR.material_spec,
	                MR.material_size,
                    quantity_coil_in, 
                    quantity_coil_out, 
                    SUM(MST.quantity_coil_in - MST.quantity_coil_out) 
                        OVER (ORDER BY MST.bill_date, MST.bill_receiv_order_number) AS total_balance_coil,
                    quantity_in, 
                    quantity_out, 
                    SUM(MST.quantity_in - MST.quantity_out) 
                        OVER (ORDER BY MST.bill_date, MST.bill_receiv_order_number) AS total_balance
                FROM 
                    tbl_material_stock MST INNER JOIN tbl_material_raw MR ON MST.material_id=MR.material_id 
                WHERE {0}  Order by MST.bill_date DESC, MST.bill_receiv_order_number DESC", Str)
            'ดึงไฟล์รายงาน
            Dim rpt As New Report_mat_stock_story
            'ดึงคำสั่ง SQL
            Dim DbSource As New Telerik.Reporting.SqlDataSource
            ' Connection selection and the shop header follow the same steps as the summary
            ' report, including the one-row requirement on tbl_shop.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                DbSource.ConnectionString = Cn_Report 'ต่อServer
                DbSource.SelectCommand = Sql
            Else
                DbSource.ConnectionString = Cn_Report2  'ต่อServer2
                DbSource.SelectCommand = Sql  'ต่อServer2
            End If
            Sql = "select * from tbl_shop"
            Dim DT As DataTable = cmd_excuteTeDataTable()
            rpt.txt_shop_name.Value = DT.Rows(0).Item("Shop_Name").ToString
            rpt.txt_shop_add.Value = DT.Rows(0).Item("Shop_Address").ToString & " " & DT.Rows(0).Item("Shop_Address2").ToString & " " & DT.Rows(0).Item("Shop_Phone").ToString
            rpt.PictureBox1.Value = Nothing
            Try
                ' A missing or unreadable logo is ignored, and the picture stays Nothing.
                Dim img As Byte() = DT.Rows(0)("Pic")
                rpt.PictureBox1.Value = System.Drawing.Image.FromStream(New System.IO.MemoryStream(img))
            Catch ex As Exception
            End Try
            rpt.DataSource = DbSource
            .ReportViewer_PrintPreview.ReportSource = rpt
            .ReportViewer_PrintPreview.RefreshReport()
            ' The preview opens modally, and the cursor is restored once it closes.
            .ShowDialog()
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        End With
    End Sub

End Class
