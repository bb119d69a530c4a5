' Shows processed coil stock balances and each coil's movement history, and prints both as
' reports. Get_Data_To_GridView1 builds a summary query from the search box and location combo
' box. It fills DataGridView1 with one row per material, processed item, coil and location, adds a
' bold grey total row, and clears the history panel. Clicking a row copies its hidden id,
' location, coil, spec and size into the form fields, and get_date_story uses the id, location and
' coil to fill DataGridView2 with dated movements and running balances. The print menu reuses both
' queries as report data sources, so the history report depends on a prior row click.
Imports System.ComponentModel
Public Class frm_material_raw_processed_stock_balance_coil
    ''' <summary>
    ''' Guards the Activated handler against re-entry; it is true only while a reload started by
    ''' that handler is running.
    ''' </summary>
    Private activating As Boolean = False
    ''' <summary>
    ''' Set together with the next four fields from the clicked DataGridView1 row; the id, location
    ''' and coil form the filter of both history queries.
    ''' </summary>
    Private processed_location As String
    Private processed_id As String
    Private processed_spec As String
    Private processed_size As String
    Private coil_number As String

    Private Sub frm_material_raw_processed_stock_balance_coil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'DataGridView1
        With Me.DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)                    'ขนาดตัวอักษรใน DataGridView1
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)  'ขนาดตัวอักษร Header DataGridView1
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            ' Column 0 holds the processed_id that row clicks read back, so it is hidden but must
            ' stay first; column 1 holds the running number.
            .Columns(0).Visible = False
            .Columns(1).Width = 40
        End With

        'DataGridView2
        With Me.DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)                    'ขนาดตัวอักษรใน DataGridView2
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)  'ขนาดตัวอักษร Header DataGridView2
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Column 0 of the history grid holds its running number.
            .Columns(0).Width = 30
        End With


    End Sub


    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        ' A right-click over a cell makes that cell current and selects its row, so the row whose
        ' history CellMouseClick then loads is highlighted; right-clicks on headers or empty space
        ' are ignored.
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            Dim hti As DataGridView.HitTestInfo
            hti = DataGridView1.HitTest(e.X, e.Y)

            If hti.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell = DataGridView1.Rows(hti.RowIndex).Cells(hti.ColumnIndex)
                DataGridView1.Rows(hti.RowIndex).Selected = True
            End If
        End If
    End Sub

    Private Sub frm_supplier_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Closing a message box shown during this reload re-activates the form; that activation
        ' does not reload again.
        If activating Then Exit Sub
        activating = True
        ' Runs on every activation, so coming back from another window refills the locations and
        ' reloads the grid, which also clears the history panel. The chosen location is kept while
        ' it is still listed.
        Dim selLocation As String = Combo_location.Text
        ' The combo box is refilled from the distinct locations in stock, in ascending order.
        Sql = "select Distinct processed_location from tbl_material_stock_processed  Order by processed_location ASC"
        cmd_excuteComboBoxAndListBox(Combo_location)
        ' The all-locations entry is added after the query results, so it sits last;
        ' Get_Data_To_GridView1 skips the location filter while this text is chosen.
        Combo_location.Items.Add("ทั้งหมด")
        ' Example: on the first activation the text is empty, which is not listed, so the
        ' all-locations entry is selected.
        If Not Combo_location.Items.Contains(selLocation) Then selLocation = "ทั้งหมด"
        Combo_location.Text = selLocation
        Get_Data_To_GridView1()
        activating = False
    End Sub

    Private Sub Combo_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_location.SelectedIndexChanged
        ' Only reacts while the combo box has focus, which is the case when a user picks a value;
        ' the Activated handler sets the text itself and then reloads once on its own.
        If Combo_location.Focused Then

            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Enter runs the search; marking the key handled keeps it from reaching the text box.
        If (e.KeyChar = ChrW(Keys.Return)) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Friend, so other code in the project can refresh this grid. Any error is reported in a
    ''' message box, and the wait cursor is reset after the Try block either way.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With Me.DataGridView1
                ' The search text goes through real_escape_string before being placed in the LIKE
                ' patterns; an empty search gives '%%', which matches any non-null value.
                Dim Search_text As String = real_escape_string(Txt_Search.Text)
                Dim search_location As String = $"(processed_spec Like '%{Search_text}%' 
                    OR  processed_size Like '%{Search_text}%' 
                    OR total_stp.coil_number Like '%{Search_text}%')"

                If Combo_location.Text <> "ทั้งหมด" Then
                    ' Quotes in the location are doubled so the name stays one SQL string literal,
                    ' e.g. A'1 becomes A''1.
                    search_location &= $" AND total_stp.processed_location = '{Replace(Combo_location.Text, "'", "''")}'"
                End If

                ' The CTE sums tap, in, out and balance quantities per material, processed id,
                ' coil and location; spec and size are joined afterwards so the search can match
                ' them. The ORDER BY puts zero-balance rows last: balances 5, 0 and 3 come out as
                ' 5 and 3, ordered by coil and spec, then the 0.
                Sql = $"WITH total_stp AS (
                    SELECT 
                        STP.material_id,
                        STP.processed_id,
                        STP.coil_number,
                        STP.processed_location,
                        SUM(processed_tap_qty_balance) AS total_tap_qty_balance, 
                        SUM(quantity_in) AS total_in, 
                        SUM(quantity_out) AS total_out,
                        SUM(quantity_balance) AS total_balance 
                    FROM 
                        tbl_material_stock_processed STP
                    LEFT JOIN tbl_material_raw MR ON STP.material_id = MR.material_id
                    GROUP BY 
                        STP.material_id, STP.processed_id, STP.coil_number, STP.processed_location
                )
                SELECT 
                    total_stp.*, 
                    MRP.processed_spec,
                    MRP.processed_size 
                FROM 
                    total_stp 
                LEFT JOIN 
                    tbl_material_raw_processed MRP ON total_stp.processed_id = MRP.processed_id
                WHERE 
                    {search_location}
                ORDER BY 
                    CASE 
                        WHEN total_balance = 0 THEN 1 
                        ELSE 0 
                    END, 
                    total_stp.coil_number, MRP.processed_spec "

                Dim Dt As DataTable = cmd_excuteTeDataTable()
                ' Old rows are cleared before refilling, so an empty result leaves an empty grid
                ' with no total row.
                .Rows.Clear()
                If Dt.Rows.Count > 0 Then
                    For i As Integer = 0 To Dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28

                        ' Cell order must match the grid's columns: 0 id (hidden), 1 running
                        ' number from 1, 2 location, 3 coil, 4 spec, 5 size, then 6 to 9 for tap
                        ' balance, in, out and balance.
                        .Rows(i).Cells(0).Value = Dt.Rows(i)("processed_id").ToString()
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = Dt.Rows(i)("processed_location").ToString()
                        .Rows(i).Cells(3).Value = Dt.Rows(i)("coil_number").ToString()
                        .Rows(i).Cells(4).Value = Dt.Rows(i)("processed_spec").ToString()
                        .Rows(i).Cells(5).Value = Dt.Rows(i)("processed_size").ToString()
                        ' Quantities are shown as grouped whole numbers through FormatQuantity,
                        ' and the location, coil, tap balance and balance cells are coloured blue.
                        .Rows(i).Cells(6).Value = FormatQuantity(Dt.Rows(i)("total_tap_qty_balance"))
                        .Rows(i).Cells(7).Value = FormatQuantity(Dt.Rows(i)("total_in"))
                        .Rows(i).Cells(8).Value = FormatQuantity(Dt.Rows(i)("total_out"))
                        .Rows(i).Cells(9).Value = FormatQuantity(Dt.Rows(i)("total_balance"))
                        'Set Color Font
                        .Rows(i).Cells(2).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(3).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(6).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(9).Style.ForeColor = Color.Blue
                    Next

                    ' Column sums are taken before the total row is added, so the totals cover
                    ' only the data rows.
                    Dim Sum_Qty_tap As Double = Sum_Column_DataGridView(DataGridView1, 6)
                    Dim Sum_Qty_in As Double = Sum_Column_DataGridView(DataGridView1, 7)
                    Dim Sum_Qty_out As Double = Sum_Column_DataGridView(DataGridView1, 8)
                    Dim Sum_Qty_balance As Double = Sum_Column_DataGridView(DataGridView1, 9)

                    ' Example: 1234567 is shown as 1,234,567 and 0 as 0.
                    Dim ForMatNumber As String = "###,###,##0"

                    'เพิ่มแถว
                    Dim RowIndex As Integer = .Rows.Count
                    .Rows.Add()
                    .Rows(RowIndex).Height = 25

                    ' The label goes in the size column so it sits just left of the totals. The
                    ' total row leaves cell 0 empty, so clicking it clears the history panel
                    ' instead of loading one.
                    .Rows(RowIndex).Cells(5).Value = "ยอดรวม"
                    .Rows(RowIndex).Cells(5).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                    .Rows(RowIndex).Cells(6).Value = Format(Sum_Qty_tap, ForMatNumber)
                    .Rows(RowIndex).Cells(7).Value = Format(Sum_Qty_in, ForMatNumber)
                    .Rows(RowIndex).Cells(8).Value = Format(Sum_Qty_out, ForMatNumber)
                    .Rows(RowIndex).Cells(9).Value = Format(Sum_Qty_balance, ForMatNumber)

                    ' Bold starts at column 1 because column 0 is hidden; the grey background then
                    ' covers every column.
                    For Col As Integer = 1 To .Columns.Count - 1
                        With .Rows(RowIndex).Cells(Col)
                            .Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                        End With
                    Next

                    For Col As Integer = 0 To .Columns.Count - 1
                        With .Rows(RowIndex).Cells(Col)
                            .Style.BackColor = Color.LightGray
                        End With
                    Next
                End If

                ' The history panel is cleared after every reload, so it never shows a coil left
                ' over from the previous list.
                clear_material_story()

            End With

        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' DBNull, which SQL SUM returns when every summed value is null, and zero both give "0"; other
    ''' values are rounded to whole numbers with thousand separators, e.g. 1234.6 becomes 1,235 and
    ''' -1500 becomes -1,500.
    ''' </summary>
    Private Function FormatQuantity(value As Object) As String
        If IsDBNull(value) OrElse Convert.ToDouble(value) = 0 Then
            Return "0"
        Else
            Return CDbl(value).ToString("#,##0")
        End If
    End Function


    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Header clicks have a row or column index of -1 and are ignored.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim I As Integer = .Rows.Count
                ' The fields are reset, then read from cells 0 and 2 to 5 of the clicked row, the
                ' same cells Get_Data_To_GridView1 fills.
                processed_id = ""
                processed_location = ""
                coil_number = ""
                processed_spec = ""
                processed_size = ""
                processed_id = .Rows(e.RowIndex).Cells(0).Value
                processed_location = .Rows(e.RowIndex).Cells(2).Value
                coil_number = .Rows(e.RowIndex).Cells(3).Value
                processed_spec = .Rows(e.RowIndex).Cells(4).Value
                processed_size = .Rows(e.RowIndex).Cells(5).Value
                Dim frmp As New Point(MousePosition.X, MousePosition.Y)

                If e.Button = MouseButtons.Left Then
                    ' A VB string comparison treats Nothing as empty, so the total row, whose cell
                    ' 0 is never set, takes the clear branch, while a data row loads its history.
                    If processed_id <> "" Then
                        get_date_story()
                    Else
                        clear_material_story()
                    End If

                ElseIf e.Button = MouseButtons.Right Then
                    ' Right-clicks follow the same rule as left clicks; DataGridView1_MouseDown
                    ' has already selected the row.
                    If e.Button = MouseButtons.Right AndAlso processed_id <> "" Then
                        get_date_story()
                    Else
                        clear_material_story()
                    End If
                End If
            End With
        End If
    End Sub
    ''' <summary>
    ''' Fills the history grid for the coil held in processed_id, processed_location and
    ''' coil_number, so a row click must set those fields first.
    ''' </summary>
    Private Sub get_date_story()
        Try
            Cursor.Current = Cursors.WaitCursor
            With Me.DataGridView2
                ' Each value has its quotes doubled before being placed in the WHERE clause.
                Dim ConWhere As String = "MSP.processed_id= '" & Replace(processed_id, "'", "''") & "' 
                    AND processed_location='" & Replace(processed_location, "'", "''") & "' 
                    AND coil_number='" & Replace(coil_number, "'", "''") & "'"

                ' Rows are grouped per bill, date and status. The two window sums run in ascending
                ' date and bill order, giving the balance after each bill, while the result is
                ' listed newest first. Example: 10 in on the first bill and 4 out on the next give
                ' balances 10 then 6, and the grid shows the row with 6 at the top.
                Sql = String.Format("SELECT  
                    material_id,
                    coil_number,
                    bill_number,
                    processed_date,
                    format(processed_date,'dd MMM yy','TH')as processed_dateTH,
					MRP.processed_spec,
					MRP.processed_size,
                    processed_location,
                    status,
                    SUM(processed_tap_qty) AS processed_tap_qty, 
                    SUM(processed_tap_qty_out) AS processed_tap_qty_out, 
	                SUM(SUM(processed_tap_qty) - SUM(processed_tap_qty_out)) OVER (ORDER BY processed_date, bill_number) AS total_balance_tab,
	                SUM(quantity_in) AS quantity_in, 
                    SUM(quantity_out) AS quantity_out,
                    SUM(SUM(quantity_in) - SUM(quantity_out)) OVER (ORDER BY processed_date, bill_number) AS total_balance
                FROM 
                    tbl_material_stock_processed MSP LEFT JOIN tbl_material_raw_processed MRP ON MSP.processed_id=MRP.processed_id
                WHERE {0} 
                GROUP BY 	
                    material_id,
                    coil_number,
                    bill_number,
                    processed_date,
                    processed_location,
					MRP.processed_spec,
					MRP.processed_size,
                    status               
                     ORDER BY processed_date DESC, bill_number DESC", ConWhere)
                Dim Dt As DataTable = cmd_excuteTeDataTable()
                .Rows.Clear()
                If Dt.Rows.Count > 0 Then
                    For i As Integer = 0 To Dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28

                        .Rows(i).Cells(0).Value = i + 1
                        ' The date is formatted on the client as day, short month name and
                        ' two-digit year.
                        .Rows(i).Cells(1).Value = Format(Dt.Rows(i)("processed_date"), "dd MMM yy").ToString()
                        .Rows(i).Cells(2).Value = Dt.Rows(i)("status").ToString()
                        .Rows(i).Cells(3).Value = Dt.Rows(i)("bill_number").ToString()
                        .Rows(i).Cells(4).Value = FormatQuantity(Dt.Rows(i)("processed_tap_qty"))
                        .Rows(i).Cells(5).Value = FormatQuantity(Dt.Rows(i)("processed_tap_qty_out"))
                        .Rows(i).Cells(6).Value = FormatQuantity(Dt.Rows(i)("total_balance_tab"))
                        .Rows(i).Cells(7).Value = FormatQuantity(Dt.Rows(i)("quantity_in"))
                        .Rows(i).Cells(8).Value = FormatQuantity(Dt.Rows(i)("quantity_out"))
                        .Rows(i).Cells(9).Value = FormatQuantity(Dt.Rows(i)("total_balance"))

                        ' Movement cells are blue for the "received" status and red for any other
                        ' status; the two running-balance columns stay blue either way.
                        If Dt.Rows(i)("status").ToString() = "received" Then
                            .Rows(i).Cells(2).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(3).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(4).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(5).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(7).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(8).Style.ForeColor = Color.Blue
                        Else
                            .Rows(i).Cells(2).Style.ForeColor = Color.Red
                            .Rows(i).Cells(3).Style.ForeColor = Color.Red
                            .Rows(i).Cells(4).Style.ForeColor = Color.Red
                            .Rows(i).Cells(5).Style.ForeColor = Color.Red
                            .Rows(i).Cells(7).Style.ForeColor = Color.Red
                            .Rows(i).Cells(8).Style.ForeColor = Color.Red
                        End If

                        .Rows(i).Cells(6).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(9).Style.ForeColor = Color.Blue

                    Next

                    ' Spec and size are read from the first row; every row is filtered to one
                    ' processed id, so all rows join to the same item.
                    txt_spec_mat.Text = Dt.Rows(0)("processed_spec").ToString()
                    txt_mat_size.Text = Dt.Rows(0)("processed_size").ToString()
                End If
            End With

        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try

        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Empties both spec boxes and the history grid; used after every main-grid reload and for
    ''' clicks on a row without an id.
    ''' </summary>
    Private Sub clear_material_story()
        txt_spec_mat.Text = ""
        txt_mat_size.Text = ""
        DataGridView2.Rows.Clear()

    End Sub

    Private Sub btn_prin_report_Click(sender As Object, e As EventArgs) Handles btn_prin_report.Click
        ' MousePosition is in screen coordinates, which ContextMenuStrip.Show expects, so the menu
        ' opens at the pointer.
        Dim frmp As New Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip1.Show(frmp)
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Both captions are reset on each opening because the disabled branches append a note;
        ' without the reset, the note would remain once data appears.
        btn_print_stock.Text = "1. สรุปสต็อกคงเหลือ"
        btn_print_stock_strory.Text = "2. สต็อกเคลือนไหว"

        ' The summary item needs rows in the main grid, and the history item needs rows in
        ' DataGridView2, which only a row click fills.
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

    ''' <summary>
    ''' Builds the same summary query as Get_Data_To_GridView1 from the current search and location
    ''' text, and hands it to the report instead of the grid.
    ''' </summary>
    Private Sub btn_print_stock_Click(sender As Object, e As EventArgs) Handles btn_print_stock.Click
        With frm_Repot_Print_Preview
            Dim Search_text As String = real_escape_string(Txt_Search.Text)
            Dim search_location As String = $"(processed_spec Like '%{Search_text}%' 
                    OR  processed_size Like '%{Search_text}%' 
                    OR total_stp.coil_number Like '%{Search_text}%')"

            If Combo_location.Text <> "ทั้งหมด" Then
                search_location &= $" AND total_stp.processed_location = '{Replace(Combo_location.Text, "'", "''")}'"
            End If

            Sql = $"WITH total_stp AS (
                    SELECT 
                        STP.material_id,
                        STP.processed_id,
                        STP.coil_number,
                        STP.processed_location,
                        SUM(processed_tap_qty_balance) AS total_tap_qty_balance, 
                        SUM(quantity_in) AS total_in, 
                        SUM(quantity_out) AS total_out,
                        SUM(quantity_balance) AS total_balance 
                    FROM 
                        tbl_material_stock_processed STP
                    LEFT JOIN tbl_material_raw MR ON STP.material_id = MR.material_id
                    GROUP BY 
                        STP.material_id, STP.processed_id, STP.coil_number, STP.processed_location
                )
                SELECT 
                    total_stp.*, 
                    MRP.processed_spec,
                    MRP.processed_size 
                FROM 
                    total_stp 
                LEFT JOIN 
                    tbl_material_raw_processed MRP ON total_stp.processed_id = MRP.processed_id
                WHERE 
                    {search_location}
                ORDER BY 
                    CASE 
                        WHEN total_balance = 0 THEN 1 
                        ELSE 0 
                    END, 
                    total_stp.coil_number, MRP.processed_spec "

            Dim report As New Report_proces_stock_coil
            Dim sqlDataSource1 = New Telerik.Reporting.SqlDataSource()
            ' An empty setting selects Cn_Report and any other value selects Cn_Report2; the query
            ' text is the same in both cases.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDataSource1.ConnectionString = Cn_Report
                sqlDataSource1.SelectCommand = Sql
            Else
                sqlDataSource1.ConnectionString = Cn_Report2
                sqlDataSource1.SelectCommand = Sql
            End If

            ' Sql is overwritten only after SelectCommand has taken the report query, so the shop
            ' lookup does not change it. Row 0 is read directly, so the shop table must return at
            ' least one row.
            Sql = "select * from tbl_shop"
            Dim Dt As DataTable = cmd_excuteTeDataTable()
            report.txt_shop_name.Value = Dt.Rows(0)("Shop_Name").ToString()
            report.txt_shop_add.Value = Dt.Rows(0)("Shop_Address").ToString() & " " & Dt.Rows(0)("Shop_Address2").ToString() & " " & Dt.Rows(0)("Shop_Phone").ToString()
            ' The logo is cleared first, so when Pic is null or its bytes are not an image, the
            ' empty Catch leaves the report without a logo instead of stopping the print.
            report.PictureBox1.Value = Nothing
            Try
                Dim bytes As Byte() = CType(Dt.Rows(0)("Pic"), Byte())
                report.PictureBox1.Value = Image.FromStream(New System.IO.MemoryStream(bytes))
            Catch ex As Exception

            End Try
            report.DataSource = sqlDataSource1
            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()

            ' ShowDialog blocks until the preview is closed, and only then is the cursor reset.
            .ShowDialog()

            Cursor.Current = Cursors.Default
        End With
    End Sub
    ''' <summary>
    ''' Prints the history of the most recently clicked coil, using the same fields and query as
    ''' get_date_story; the menu keeps this item disabled until DataGridView2 has rows.
    ''' </summary>
    Private Sub btn_print_stock_strory_Click(sender As Object, e As EventArgs) Handles btn_print_stock_strory.Click
        With frm_Repot_Print_Preview
            Dim ConWhere As String = "MSP.processed_id= '" & Replace(processed_id, "'", "''") & "' 
                    AND processed_location='" & Replace(processed_location, "'", "''") & "' 
                    AND coil_number='" & Replace(coil_number, "'", "''") & "'"

            Sql = String.Format("SELECT  
                    material_id,
                    coil_number,
                    bill_number,
                    processed_date,
                    format(processed_date,'dd MMM yy','TH')as processed_dateTH,
					MRP.processed_spec,
					MRP.processed_size,
                    processed_location,
                    status,
                    SUM(processed_tap_qty) AS processed_tap_qty, 
                    SUM(processed_tap_qty_out) AS processed_tap_qty_out, 
	                SUM(SUM(processed_tap_qty) - SUM(processed_tap_qty_out)) OVER (ORDER BY processed_date, bill_number) AS total_balance_tab,
	                SUM(quantity_in) AS quantity_in, 
                    SUM(quantity_out) AS quantity_out,
                    SUM(SUM(quantity_in) - SUM(quantity_out)) OVER (ORDER BY processed_date, bill_number) AS total_balance
                FROM 
                    tbl_material_stock_processed MSP LEFT JOIN tbl_material_raw_processed MRP ON MSP.processed_id=MRP.processed_id
                WHERE {0} 
                GROUP BY 	
                    material_id,
                    coil_number,
                    bill_number,
                    processed_date,
                    processed_location,
					MRP.processed_spec,
					MRP.processed_size,
                    status               
                     ORDER BY processed_date DESC, bill_number DESC", ConWhere)

            ' From here the report setup matches btn_print_stock_Click, only with the history
            ' report class.
            Dim report As New Report_proces_stock_coil_story
            Dim sqlDataSource1 = New Telerik.Reporting.SqlDataSource()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                sqlDataSource1.ConnectionString = Cn_Report
                sqlDataSource1.SelectCommand = Sql
            Else
                sqlDataSource1.ConnectionString = Cn_Report2
                sqlDataSource1.SelectCommand = Sql
            End If

            Sql = "select * from tbl_shop"
            Dim Dt As DataTable = cmd_excuteTeDataTable()
            report.txt_shop_name.Value = Dt.Rows(0)("Shop_Name").ToString()
            report.txt_shop_add.Value = Dt.Rows(0)("Shop_Address").ToString() & " " & Dt.Rows(0)("Shop_Address2").ToString() & " " & Dt.Rows(0)("Shop_Phone").ToString()
            report.PictureBox1.Value = Nothing
            Try
                Dim bytes As Byte() = CType(Dt.Rows(0)("Pic"), Byte())
                report.PictureBox1.Value = Image.FromStream(New System.IO.MemoryStream(bytes))
            Catch ex As Exception

            End Try
            report.DataSource = sqlDataSource1
            .ReportViewer_PrintPreview.ReportSource = report
            .ReportViewer_PrintPreview.RefreshReport()

            .ShowDialog()

            Cursor.Current = Cursors.Default
        End With
    End Sub

End Class
