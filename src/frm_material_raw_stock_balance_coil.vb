''' <summary>
''' Shows raw-material stock balances per material, coil number and location, and lets the user open
''' one coil's movement history and print either view as a report. When the form is first activated
''' it fills the location list and loads the left grid (DataGridView1) from a grouped query over
''' tbl_material_stock joined to tbl_material_raw, filtered by the search box and the chosen
''' location. Clicking a row copies that row's material id, location, coil number, spec and size
''' into the form fields, and get_date_material_story uses them to fill the right grid
''' (DataGridView2) with dated movements and a running balance. The print menu rebuilds the same two
''' queries and passes them to Telerik report data sources, so the printed reports follow the same
''' filters and the same last-clicked coil. Each query is placed in the shared Sql variable just
''' before cmd_excuteTeDataTable is called, because that call takes no query argument.
''' </summary>
Public Class frm_material_raw_stock_balance_coil
    Private material_id As String
    Private material_spec As String
    Private material_size As String
    Private material_location As String
    Private coil_number As String
    Private data_loaded As Boolean
    Private Sub frm_material_raw_stock_balance_coil_Load(sender As Object, e As EventArgs) Handles Me.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            ' Column 0 stays hidden and holds material_id, which row clicks read back. Column 1
            ' shows the running row number.
            .Columns(0).Visible = False
            .Columns(1).Width = 40
        End With
        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Width = 40
        End With
    End Sub
    Private Sub DataGridView1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' On a right-click, the row under the pointer is made current and selected, so the row
            ' that is clicked is also the row that is highlighted.
            Dim currentMouseOverRow As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
            If currentMouseOverRow.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell = DataGridView1.Rows(currentMouseOverRow.RowIndex).Cells(currentMouseOverRow.ColumnIndex)
                DataGridView1.Rows(currentMouseOverRow.RowIndex).Selected = True
            End If
        End If
    End Sub
    Private Sub frm_material_raw_stock_balance_coil_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' This runs on the first activation only. It fills the locations, appends the "all" entry
        ' last, selects it, and loads the grid.
        If data_loaded Then Exit Sub
        ' The flag is set before any loading, so a later activation is skipped even when this
        ' first load fails, and a message box that re-activates the form cannot start a second
        ' load.
        data_loaded = True
        Sql = "select Distinct location from tbl_material_stock  Order by location ASC"
        cmd_excuteComboBoxAndListBox(Combo_location)
        ' The all entry is added after the query results, so it always comes last in the list.
        ' Setting Text to it leaves the location filter off in Get_Data_To_GridView1.
        Combo_location.Items.Add("ทั้งหมด")
        Combo_location.Text = "ทั้งหมด"
        Get_Data_To_GridView1()
    End Sub
    Private Sub Combo_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_location.SelectedIndexChanged
        ' Only a change the user makes while the combo has focus reloads the grid. Changes made in
        ' code, such as the Text set during activation, do not trigger a second load.
        If Combo_location.Focused Then
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Marking Enter as handled keeps the key from reaching the text box, so pressing Enter
            ' in the search box just runs the search.
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor

            With DataGridView1
                Dim txt_search As String = real_escape_string(Me.Txt_Search.Text)
                ' One search term is matched as a substring against source, spec, size and coil
                ' number. An empty term becomes '%%', which matches every non-null value.
                Dim where As String = "(MR.material_source Like '%" & txt_search & "%'
                    OR MR.material_spec Like '%" & txt_search & "%'
                    OR MR.material_size Like '%" & txt_search & "%'
                    OR total_st.coil_number Like '%" & txt_search & "%')"
                If Combo_location.Text <> "ทั้งหมด" Then
                    where &= String.Format(" AND total_st.location = '{0}'", Replace(Combo_location.Text, "'", "''"))
                End If

                ' The CTE sums in, out and balance once for each material, coil and location. The
                ' CASE in ORDER BY moves empty coils to the end: balances 0, 150 and 20 are listed
                ' as 150, 20, 0, and each group is then sorted by spec and coil number.
                Sql = String.Format("WITH total_st AS (SELECT 
	                material_id,
	                coil_number,
	                location,
	                SUM(quantity_in) AS total_in, 
	                SUM(quantity_out) AS total_out,
	                SUM(quantity_balance) AS total_balance 
                FROM 
	                tbl_material_stock 
                GROUP BY 
	                material_id,
	                coil_number,
	                location)
                SELECT 
	                total_st.material_id,
	                total_st.location,
	                total_st.coil_number,
	                MR.material_name,
	                MR.material_source,
                    MR.material_spec,
	                MR.material_size,
	                total_st.total_in,
	                total_st.total_out,
	                total_st.total_balance
                 FROM 
	                total_st
	                INNER JOIN tbl_material_raw MR ON total_st.material_id=MR.material_id
                WHERE {0} 
                Order By 
                         CASE 
                             WHEN total_balance = 0 THEN 1 
                                 ELSE 0 
                             END, 
                MR.material_spec,total_st.coil_number", where)
                Dim item As DataTable = cmd_excuteTeDataTable()
                ' Old rows are cleared before the new ones are added. The loop writes by index I,
                ' which matches each freshly added row only because the grid starts empty.
                .Rows.Clear()
                If item.Rows.Count > 0 Then
                    For I As Integer = 0 To item.Rows.Count - 1
                        .Rows.Add()
                        .Rows(I).Height = 28
                        .Rows(I).Cells(0).Value = item.Rows(I)("material_id").ToString()
                        .Rows(I).Cells(1).Value = I + 1
                        .Rows(I).Cells(2).Value = item.Rows(I)("location").ToString()
                        .Rows(I).Cells(3).Value = item.Rows(I)("material_source").ToString()
                        .Rows(I).Cells(4).Value = item.Rows(I)("material_name").ToString()
                        .Rows(I).Cells(5).Value = item.Rows(I)("coil_number").ToString()
                        .Rows(I).Cells(6).Value = item.Rows(I)("material_spec").ToString()
                        .Rows(I).Cells(7).Value = item.Rows(I)("material_size").ToString()
                        ' Quantities go through FormatQuantity and are stored as text with
                        ' thousands separators. The column sums below are taken from these
                        ' formatted cells.
                        .Rows(I).Cells(8).Value = (FormatQuantity(item.Rows(I)("total_in")))
                        .Rows(I).Cells(9).Value = (FormatQuantity(item.Rows(I)("total_out")))
                        .Rows(I).Cells(10).Value = (FormatQuantity(item.Rows(I)("total_balance")))

                        .Rows(I).Cells(2).Style.ForeColor = Color.Blue
                        .Rows(I).Cells(5).Style.ForeColor = Color.Blue
                        .Rows(I).Cells(10).Style.ForeColor = Color.Blue
                    Next
                    Dim frmtStock_in1 As Double
                    Dim frmtStock_in2 As Double
                    Dim frmtStock_in3 As Double
                    ' Columns 8, 9 and 10 are summed over the rows just filled, before the totals
                    ' row is added, so the totals are not counted in their own sum.
                    frmtStock_in1 = Sum_Column_DataGridView(DataGridView1, 8)
                    frmtStock_in2 = Sum_Column_DataGridView(DataGridView1, 9)
                    frmtStock_in3 = Sum_Column_DataGridView(DataGridView1, 10)

                    Dim formatNum1 As String = "###,###,##0"
                    ' The totals row goes at index Rows.Count, straight after the data rows. Its
                    ' label sits in the size column, next to the three sums.
                    Dim I1 As Integer = .Rows.Count
                    .Rows.Add()
                    .Rows(I1).Height = 25

                    .Rows(I1).Cells(7).Value = "ยอดรวม"
                    .Rows(I1).Cells(7).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    ' The format groups thousands without decimals: 1234567 is shown as 1,234,567
                    ' and 0 is shown as 0.
                    .Rows(I1).Cells(8).Value = Format(frmtStock_in1, formatNum1)
                    .Rows(I1).Cells(9).Value = Format(frmtStock_in2, formatNum1)
                    .Rows(I1).Cells(10).Value = Format(frmtStock_in3, formatNum1)
                    ' The bold font starts at column 1 because column 0 is hidden. The grey
                    ' background covers every column, including the hidden one.
                    For I2 As Integer = 1 To .Columns.Count - 1
                        .Rows(I1).Cells(I2).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    Next
                    For I3 As Integer = 0 To .Columns.Count - 1
                        .Rows(I1).Cells(I3).Style.BackColor = Color.LightGray
                    Next
                End If
                ' The history grid is cleared on every reload, because the coil it was showing may
                ' no longer be in the list.
                clear_material_story()
            End With
        Catch ex As Exception
            ' Any failure in the query or in filling the grid is reported in a message box, and
            ' the grid keeps whatever rows were added up to that point.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This line is outside the Try, so the wait cursor is reset on the error path as well.
        Cursor.Current = Cursors.Default
    End Sub
    Private Function FormatQuantity(value As Object) As String
        If IsDBNull(value) OrElse Convert.ToDouble(value) = 0 Then
            Return "0" ' ถ้าค่าเป็น NULL หรือ 0 ให้แสดง "0"
        Else
            ' The result is rounded to whole units with thousands separators: 1234.6 becomes
            ' "1,235".
            Return CDbl(value).ToString("#,##0") ' แสดงในรูปแบบเดิม
        End If
    End Function
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim r As Integer = .Rows.Count
                ' The five fields are shared with get_date_material_story and
                ' btn_print_stock_strory_Click, so they always describe the last row the user
                ' clicked.
                material_id = ""
                material_location = ""
                material_spec = ""
                material_size = ""
                coil_number = ""
                ' A click on the totals row gives empty cells, so coil_number becomes Nothing. In
                ' Visual Basic, Nothing compares equal to "", so such a click clears the history
                ' instead of loading it.
                material_id = .Rows(e.RowIndex).Cells(0).Value
                material_location = .Rows(e.RowIndex).Cells(2).Value
                coil_number = .Rows(e.RowIndex).Cells(5).Value
                material_spec = .Rows(e.RowIndex).Cells(6).Value
                material_size = .Rows(e.RowIndex).Cells(7).Value
                Dim CurPos As New Point(MousePosition.X, MousePosition.Y)
                ' A left-click and a right-click both load the history for a row that has a coil
                ' number. Any other button leaves the fields updated but does not touch the right
                ' grid.
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    If coil_number <> "" Then
                        get_date_material_story()
                    Else
                        clear_material_story()
                    End If
                ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
                    If e.Button = Windows.Forms.MouseButtons.Right AndAlso coil_number <> "" Then
                        get_date_material_story()
                    Else
                        clear_material_story()
                    End If
                End If
            End With
        End If
    End Sub
    Private Sub get_date_material_story()
        Try
            Cursor.Current = Cursors.WaitCursor
            txt_mat_spec.Text = material_spec
            txt_mat_size.Text = material_size
            With DataGridView2
                ' The filter names one exact coil: material, location and coil number, with quotes
                ' doubled in each value.
                Dim where As String = "material_id= '" & Replace(material_id, "'", "''") & "' AND location= '" & Replace(material_location, "'", "''") & "' AND coil_number= '" & Replace(coil_number, "'", "''") & "'"
                ' The window SUM adds up in minus out in ascending date and bill order, and the
                ' rows are then shown newest first. For example, movements of +100 and then -30
                ' give balances 100 and 70, displayed as 70 above 100.
                Sql = String.Format("SELECT 
                    location,
                    bill_date, 
                    status, 
                    bill_receiv_order_number, 
                    coil_number, 
                    material_id,   
                    quantity_in, 
                    quantity_out, 
                    SUM(MST.quantity_in - MST.quantity_out) 
                        OVER (ORDER BY MST.bill_date, MST.bill_receiv_order_number) AS total_balance
                FROM 
                    tbl_material_stock MST 
                WHERE {0}  Order by MST.bill_date DESC, MST.bill_receiv_order_number DESC", where)

                Dim item As DataTable = cmd_excuteTeDataTable()
                .Rows.Clear()
                If item.Rows.Count > 0 Then
                    For I As Integer = 0 To item.Rows.Count - 1
                        .Rows.Add()
                        .Rows(I).Height = 28
                        .Rows(I).Cells(0).Value = I + 1
                        ' The bill date is formatted as day, short month name and two-digit year,
                        ' using the current culture.
                        .Rows(I).Cells(1).Value = Format(item.Rows(I)("bill_date"), "dd MMM yy").ToString()
                        .Rows(I).Cells(2).Value = item.Rows(I)("status").ToString()
                        .Rows(I).Cells(3).Value = item.Rows(I)("bill_receiv_order_number").ToString()
                        .Rows(I).Cells(4).Value = (FormatQuantity(item.Rows(I)("quantity_in")))
                        .Rows(I).Cells(5).Value = (FormatQuantity(item.Rows(I)("quantity_out")))
                        .Rows(I).Cells(6).Value = (FormatQuantity(item.Rows(I)("total_balance")))
                        ' Rows with status received are shown in blue up to the in column. Every
                        ' other status is shown in red, and the out column is included as well.
                        If item.Rows(I)("status").ToString() = "received" Then
                            .Rows(I).Cells(2).Style.ForeColor = Color.Blue
                            .Rows(I).Cells(3).Style.ForeColor = Color.Blue
                            .Rows(I).Cells(4).Style.ForeColor = Color.Blue
                        Else
                            .Rows(I).Cells(2).Style.ForeColor = Color.Red
                            .Rows(I).Cells(3).Style.ForeColor = Color.Red
                            .Rows(I).Cells(4).Style.ForeColor = Color.Red
                            .Rows(I).Cells(5).Style.ForeColor = Color.Red
                        End If

                        ' The running balance stays blue whatever the status.
                        .Rows(I).Cells(6).Style.ForeColor = Color.Blue
                    Next
                End If
            End With
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub clear_material_story()
        txt_mat_spec.Text = ""
        txt_mat_size.Text = ""
        With DataGridView2
            .Rows.Clear()
        End With
    End Sub
    ''' <summary>
    ''' The report menu opens at the mouse pointer, just below the button that was clicked.
    ''' </summary>
    Private Sub btn_prin_report_Click(sender As Object, e As EventArgs) Handles btn_prin_report.Click
        Dim CurPos As New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip1.Show(CurPos)
    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Both captions are reset on every opening, because the disabled branches below add a note
        ' to them that would otherwise stay.
        btn_print_stock.Text = "1. สรุปสต็อกคงเหลือ"
        btn_print_stock_strory.Text = "2. สต็อกเคลือนไหว"

        If DataGridView1.Rows.Count > 0 Then
            btn_print_stock.Enabled = True
        Else
            btn_print_stock.Enabled = False
            btn_print_stock.Text = "1. สรุปสต็อกคงเหลือ(ไม่พบข้อมูล)"
        End If

        ' The history report is enabled only after a coil has filled the right grid, which happens
        ' through a row click.
        If DataGridView2.Rows.Count > 0 Then
            btn_print_stock_strory.Enabled = True
        Else
            btn_print_stock_strory.Enabled = False
            btn_print_stock_strory.Text = "2. สต็อกเคลือนไหว(กรุณากดเลือกรายการจากตารางทางซ้ายก่อน)"
        End If

    End Sub
    Private Sub btn_print_stock_Click(sender As Object, e As EventArgs) Handles btn_print_stock.Click
        Dim pm As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        ' The filter is rebuilt from the current search text and location, so the report follows
        ' the live filters even if they changed since the grid was last loaded.
        Dim txt_search As String = real_escape_string(Me.Txt_Search.Text)
        ' The print search matches the same columns as the grid search.
        Dim where As String = "(MR.material_source Like '%" & txt_search & "%'
                    OR MR.material_spec Like '%" & txt_search & "%'
                    OR MR.material_size Like '%" & txt_search & "%'
                    OR total_st.coil_number Like '%" & txt_search & "%')"
        If Combo_location.Text <> "ทั้งหมด" Then
            where &= String.Format(" AND total_st.location = '{0}'", Replace(Combo_location.Text, "'", "''"))
        End If
        ' The query gives the same rows and order as the left grid. Only the column order in the
        ' SELECT differs, which the report binds to by name.
        Sql = String.Format("
                    WITH total_st AS (SELECT 
	                material_id,
	                coil_number,
	                location,
	                SUM(quantity_in) AS total_in, 
	                SUM(quantity_out) AS total_out,
	                SUM(quantity_balance) AS total_balance 
                FROM 
	                tbl_material_stock 
                GROUP BY 
	                material_id,
	                coil_number,
	                location)
                SELECT 
	                total_st.material_id,
	                total_st.location,
	                total_st.coil_number,
	                MR.material_name,
	                MR.material_spec,
	                MR.material_size,
	                MR.material_source,
	                total_st.total_in,
	                total_st.total_out,
	                total_st.total_balance
                 FROM 
	                total_st
	                INNER JOIN tbl_material_raw MR ON total_st.material_id=MR.material_id
                WHERE {0} 
                Order By 
                         CASE 
                             WHEN total_balance = 0 THEN 1 
                                 ELSE 0 
                             END, 
                MR.material_spec,total_st.coil_number", where)

        Dim newReport As New Report_mat_stock_coil
        Dim sqlDataSource As New Telerik.Reporting.SqlDataSource()
        ' An empty switch setting selects Cn_Report, and any other value selects Cn_Report2. Both
        ' branches set the same select command.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource.ConnectionString = Cn_Report
            sqlDataSource.SelectCommand = Sql
        Else
            sqlDataSource.ConnectionString = Cn_Report2
            sqlDataSource.SelectCommand = Sql
        End If

        newReport.txt_date_print.Value = Format(Now, "dd MMMM yyyy").ToString()
        ' Sql is reused here. This is fine because the coil query has already been copied into
        ' SelectCommand.
        Sql = "select * from tbl_shop"
        Dim _dt_shop As DataTable = cmd_excuteTeDataTable()

        ' The shop name, address and phone are taken from the first row of tbl_shop.
        newReport.txt_shop_name.Value = _dt_shop.Rows(0)("Shop_Name").ToString()
        newReport.txt_shop_add.Value = _dt_shop.Rows(0)("Shop_Address").ToString() & " " & _dt_shop.Rows(0)("Shop_Address2").ToString() & " " & _dt_shop.Rows(0)("Shop_Phone").ToString()

        ' The logo is cleared first. If the bytes are missing or are not an image, the empty Catch
        ' leaves the report without a picture.
        newReport.PictureBox1.Value = Nothing
        Try
            Dim ImageByte() As Byte = _dt_shop.Rows(0)("Pic")
            newReport.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(ImageByte))
        Catch ex As Exception
        End Try
        newReport.DataSource = sqlDataSource
        pm.ReportViewer_PrintPreview.ReportSource = newReport
        pm.ReportViewer_PrintPreview.RefreshReport()

        ' The preview opens as a modal dialog, so the lines after it run only once it is closed.
        pm.ShowDialog()

        Cursor.Current = Cursors.Default
        pm = Nothing
    End Sub
    Private Sub btn_print_stock_strory_Click(sender As Object, e As EventArgs) Handles btn_print_stock_strory.Click
        Dim pm As frm_Repot_Print_Preview = frm_Repot_Print_Preview
        ' The filter uses the fields from the last clicked row, so the printed history matches the
        ' coil shown in the right grid.
        Dim where As String = "MR.material_id= '" & Replace(material_id, "'", "''") & "' AND MST.location= '" & Replace(material_location, "'", "''") & "' AND MST.coil_number= '" & Replace(coil_number, "'", "''") & "'"
        ' The LEFT JOIN keeps movements that have no matching raw-material row, with spec and size
        ' left empty. The date is formatted in the query using the TH culture, and the running
        ' balance uses the same window as the on-screen grid.
        Sql = String.Format("SELECT 
                    MST.location,
                    Format(MST.bill_date,'dd MMM yy','TH')as bill_dateTH, 
                    MST.status, 
                    MST.bill_receiv_order_number, 
                    MST.coil_number, 
                    MST.material_id,   
                    MST.quantity_in, 
                    MST.quantity_out, 
					MR.material_spec,
					MR.material_size,
                    SUM(MST.quantity_in - MST.quantity_out) 
                        OVER (ORDER BY MST.bill_date, MST.bill_receiv_order_number) AS total_balance
                FROM 
                    tbl_material_stock MST 
					LEFT JOIN tbl_material_raw MR ON MST.material_id=MR.material_id
                       WHERE {0}  ORDER BY MST.bill_date DESC, MST.bill_receiv_order_number DESC", where)

        Dim newReport As New Report_mat_stock_coil_story
        Dim sqlDataSource As New Telerik.Reporting.SqlDataSource()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource.ConnectionString = Cn_Report
            sqlDataSource.SelectCommand = Sql
        Else
            sqlDataSource.ConnectionString = Cn_Report2
            sqlDataSource.SelectCommand = Sql
        End If
        ' The shop header query runs after the report's select command has already been captured.
        Sql = "select * from tbl_shop"
        Dim _dt_shop As DataTable = cmd_excuteTeDataTable()

        newReport.txt_shop_name.Value = _dt_shop.Rows(0)("Shop_Name").ToString()
        newReport.txt_shop_add.Value = _dt_shop.Rows(0)("Shop_Address").ToString() & " " & _dt_shop.Rows(0)("Shop_Address2").ToString() & " " & _dt_shop.Rows(0)("Shop_Phone").ToString()

        newReport.PictureBox1.Value = Nothing
        Try
            Dim ImageByte() As Byte = _dt_shop.Rows(0)("Pic")
            newReport.PictureBox1.Value = Image.FromStream(New IO.MemoryStream(ImageByte))
        Catch ex As Exception
        End Try

        newReport.DataSource = sqlDataSource
        pm.ReportViewer_PrintPreview.ReportSource = newReport
        pm.ReportViewer_PrintPreview.RefreshReport()

        pm.ShowDialog()

        Cursor.Current = Cursors.Default
        pm = Nothing
    End Sub
End Class
