' Shows processed-material stock as one summary row per item and storage location, and on
' selection shows that item's dated movement history for a date range. Activation and the search
' controls fill the summary grid through Get_Data_To_GridView1. Clicking a summary row stores its
' id, location, spec and size in form fields, and get_date_story then loads the movement grid from
' them. Both print actions rebuild the same queries and hand them to Telerik reports, adding a
' shop header read from tbl_shop. Every query goes through the shared Sql variable, so it must be
' assigned just before each helper call that runs it.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraEditors.Filtering.Templates
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing

Public Class frm_material_raw_processed_stock_balance
    ''' <summary>
    ''' Re-entry guard for the Activated handler. It is set while a reload runs so that a nested
    ''' activation returns at once.
    ''' </summary>
    Dim activating As Boolean = False
    ''' <summary>
    ''' Sets up fonts and layout for both grids, whose columns come from the designer. In grid 1,
    ''' column 0 holds the hidden processed_id and column 1 the row number. The date pickers start
    ''' at the first and last day of the current month.
    ''' </summary>
    Private Sub frm_material_raw_processed_stock_balance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .Columns(0).Visible = False
            .Columns(1).Width = 40
        End With
        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Width = 30
        End With
        ' These dates bound the movement history query and the movement report until the user
        ' changes them.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
    End Sub
    'คลิกขวาติดริ้ว
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        ' Right-click selects the row under the pointer, so the row that CellMouseClick then reads
        ' is also the highlighted one.
        If e.Button = MouseButtons.Right Then
            Dim ht = DataGridView1.HitTest(e.X, e.Y)
            ' Hits on headers or empty space are ignored, so the selection is left as it was.
            If ht.Type = DataGridViewHitTestType.Cell Then
                ' เลือกเซลล์ที่ถูกคลิกขวา
                DataGridView1.CurrentCell = DataGridView1.Rows(ht.RowIndex).Cells(ht.ColumnIndex)
                DataGridView1.Rows(ht.RowIndex).Selected = True ' เลือกแถว
            End If
        End If
    End Sub
    ''' <summary>
    ''' This runs on every activation, including the return from the print preview dialog. Each time
    ''' it reloads the grid and keeps the chosen location while that location is still listed.
    ''' </summary>
    Private Sub frm_supplier_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Closing a message box shown during this reload re-activates the form; that activation
        ' does not reload again.
        If activating Then Exit Sub
        ' Fields such as processed_id are not reset here, so the last clicked row stays the target
        ' of the history print even after the reload.
        activating = True
        ' Keeps the current choice so that refilling the combo does not lose it.
        Dim selLocation As String = Combo_location.Text
        Sql = "select Distinct processed_location from tbl_material_stock_processed  Order by processed_location ASC"
        ' Refills the combo with the distinct locations. The all-locations entry is appended after
        ' them, and the later filters treat it as meaning no location filter.
        cmd_excuteComboBoxAndListBox(Combo_location)
        Combo_location.Items.Add("ทั้งหมด")
        ' On the first activation the combo text is empty, so it falls back to the all-locations
        ' entry. It does the same when the saved location has disappeared from the table.
        If Not Combo_location.Items.Contains(selLocation) Then selLocation = "ทั้งหมด"
        Combo_location.Text = selLocation
        Get_Data_To_GridView1()
        activating = False
    End Sub
    ''' <summary>
    ''' Reloads only when the combo has focus. Setting Combo_location.Text from code in the
    ''' Activated handler therefore does not trigger a second reload.
    ''' </summary>
    Private Sub Combo_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_location.SelectedIndexChanged
        If Combo_location.Focused = True Then
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Enter runs the search. Marking the key handled stops the text box from processing the
        ' Enter character further.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Rebuilds grid 1 from a grouped stock query filtered by search text and location, then
    ''' appends a bold grey totals row. The movement panel is cleared afterwards. Errors are
    ''' reported through msg_confirm and leave the grid as far as it got.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                Dim T_text As String
                Dim tb As DataTable
                Dim where As String
                ' The search text is passed through real_escape_string before it is placed inside
                ' the LIKE patterns, and the location value has its single quotes doubled.
                Dim q = real_escape_string(Txt_Search.Text)
                ' The search text is matched as a substring of code, name, spec or size. An empty
                ' search gives '%%', which matches every non-null value.
                where = $"(processed_code Like '%{q}%' 
                    OR processed_name Like '%{q}%' 
                    OR processed_spec Like '%{q}%' 
                    OR processed_size Like '%{q}%')"
                ' กรณีเลือกเฉพาะสถานที่เก็บ
                If Combo_location.Text <> "ทั้งหมด" Then
                    where += $" AND processed_location = '{Combo_location.Text.Replace("'", "''")}'"
                End If
                ' The CTE sums every stock row per (processed_id, processed_location), so one item
                ' kept in two locations yields two grid rows. The inner join drops items that have
                ' no stock rows at all.
                Sql = $"WITH total AS (
                        SELECT 
                            processed_id,
                            processed_location,
							SUM(processed_tap_qty) AS total_tap_qty, 
							SUM(processed_tap_qty_out) AS total_tap_qty_out, 
							SUM(processed_tap_qty_balance) AS total_tap_qty_balance, 
                            SUM(quantity_in) AS total_in, 
                            SUM(quantity_out) AS total_out,
                            SUM(quantity_balance) AS total_balance 
                        FROM 
                            tbl_material_stock_processed 
                        GROUP BY 
                            processed_id, processed_location
                    )
					SELECT 
	                    MRP.processed_id, 
                        MRP.processed_code, 
                        MRP.processed_name, 
                        MRP.processed_spec, 
                        MRP.processed_size,
	                    total.processed_location,
						total_tap_qty,
						total_tap_qty_out, 
						total.total_tap_qty_balance,
	                    total.total_in, 
                        total.total_out, 
                        total.total_balance
                    FROM 
                        dbo.tbl_material_raw_processed AS MRP 
	                    INNER JOIN total 
                        ON MRP.processed_id=total.processed_id
                    WHERE {where} ORDER BY processed_location,processed_spec "
                tb = cmd_excuteTeDataTable()

                ' Clearing first makes each grid row index equal to its DataTable row index i.
                .Rows.Clear()
                If tb.Rows.Count > 0 Then
                    For i As Integer = 0 To tb.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        .Rows(i).Cells(0).Value = tb.Rows(i)("processed_id").ToString
                        ' The row number starts at 1 and is stored in visible column 1.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = tb.Rows(i)("processed_location").ToString
                        .Rows(i).Cells(3).Value = tb.Rows(i)("processed_code").ToString
                        .Rows(i).Cells(4).Value = tb.Rows(i)("processed_spec").ToString
                        .Rows(i).Cells(5).Value = tb.Rows(i)("processed_size").ToString
                        .Rows(i).Cells(6).Value = FormatQuantity(tb.Rows(i)("total_tap_qty"))
                        .Rows(i).Cells(7).Value = FormatQuantity(tb.Rows(i)("total_tap_qty_out"))
                        .Rows(i).Cells(8).Value = FormatQuantity(tb.Rows(i)("total_tap_qty_balance"))
                        .Rows(i).Cells(9).Value = FormatQuantity(tb.Rows(i)("total_in"))
                        .Rows(i).Cells(10).Value = FormatQuantity(tb.Rows(i)("total_out"))
                        .Rows(i).Cells(11).Value = FormatQuantity(tb.Rows(i)("total_balance"))
                        .Rows(i).Cells(2).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(3).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(8).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(11).Style.ForeColor = Color.Blue
                    Next
                    ' The sums are taken before the totals row is appended, so they cover only the
                    ' item rows. Column indices 6 to 11 match the quantity cells filled above.
                    Dim count_tap_qty As Double = Sum_Column_DataGridView(DataGridView1, 6)
                    Dim count_tap_qty_out As Double = Sum_Column_DataGridView(DataGridView1, 7)
                    Dim count_tap_qty_balance As Double = Sum_Column_DataGridView(DataGridView1, 8)
                    Dim count_tol_in As Double = Sum_Column_DataGridView(DataGridView1, 9)
                    Dim count_tol_out As Double = Sum_Column_DataGridView(DataGridView1, 10)
                    Dim count_tol_Balance As Double = Sum_Column_DataGridView(DataGridView1, 11)
                    ' Formats a total of 1234567 as "1,234,567".
                    Dim dFormat As String = "###,###,##0"
                    Dim newRowIndex As Integer = .Rows.Count
                    .Rows.Add()
                    .Rows(newRowIndex).Height = 25
                    ' The totals row leaves hidden cell 0 empty. Clicking it therefore yields an
                    ' empty processed_id, and CellMouseClick clears the history panel instead of
                    ' querying it.
                    .Rows(newRowIndex).Cells(5).Value = "ยอดรวม"
                    .Rows(newRowIndex).Cells(5).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    .Rows(newRowIndex).Cells(6).Value = Format(count_tap_qty, dFormat)
                    .Rows(newRowIndex).Cells(7).Value = Format(count_tap_qty_out, dFormat)
                    .Rows(newRowIndex).Cells(8).Value = Format(count_tap_qty_balance, dFormat)
                    .Rows(newRowIndex).Cells(9).Value = Format(count_tol_in, dFormat)
                    .Rows(newRowIndex).Cells(10).Value = Format(count_tol_out, dFormat)
                    .Rows(newRowIndex).Cells(11).Value = Format(count_tol_Balance, dFormat)
                    For c As Integer = 1 To .Columns.Count - 1
                        .Rows(newRowIndex).Cells(c).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                    Next
                    For c As Integer = 0 To .Columns.Count - 1
                        .Rows(newRowIndex).Cells(c).Style.BackColor = Color.LightGray
                    Next
                End If
                ' The grid was rebuilt, so any history shown for a previously clicked row is
                ' cleared.
                clear_material_story()

            End With
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Turns a database quantity into a display string with thousands separators. DBNull and zero
    ''' both give "0". A non-numeric value throws, which the callers' Try blocks report. For
    ''' example, 1234.6 becomes "1,235" and -50 becomes "-50".
    ''' </summary>
    Private Function FormatQuantity(value) As String
        If IsDBNull(value) OrElse Convert.ToDouble(value) = 0 Then
            Return "0"
        End If
        Return CDbl(value).ToString("#,##0") 'ฟังก์ชันแปลงตัวเลขให้มีคอมม่า
    End Function
    ''' <summary>
    ''' The key of the row last clicked in grid 1. get_date_story and the movement print both read
    ''' these fields, so a print uses the last clicked row even after the grid is reloaded.
    ''' </summary>
    Dim processed_location As String
    Dim processed_id As String
    Dim processed_spec As String
    Dim processed_size As String
    ''' <summary>
    ''' Copies processed_id, location, spec and size from the clicked row, then loads or clears the
    ''' history. Both the left and the right button lead to the same choice.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim NoRow As Integer = .Rows.Count
                processed_id = ""
                processed_location = ""
                processed_spec = ""
                processed_size = ""
                ' A String that receives an empty cell becomes Nothing, and VB compares Nothing as
                ' equal to "". Rows without an id, such as the totals row, therefore take the
                ' clear branch.
                processed_id = .Rows(e.RowIndex).Cells(0).Value 'processed_id
                processed_location = .Rows(e.RowIndex).Cells(2).Value 'สถานที่เก็บ
                processed_spec = .Rows(e.RowIndex).Cells(4).Value 'ชื่อมาตรฐาน
                processed_size = .Rows(e.RowIndex).Cells(5).Value 'ขนาด
                Dim Contex_Position As System.Drawing.Point
                Contex_Position = New System.Drawing.Point(MousePosition.X, MousePosition.Y)
                If e.Button = MouseButtons.Left Then
                    If processed_id <> "" Then
                        get_date_story()
                    Else
                        clear_material_story()
                    End If
                ElseIf e.Button = MouseButtons.Right Then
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
    ''' Re-runs the history query for the stored row, so changed dates take effect without clicking
    ''' the row again.
    ''' </summary>
    Private Sub btn_reset_story_Click(sender As Object, e As EventArgs) Handles btn_reset_story.Click
        get_date_story()
    End Sub
    ''' <summary>
    ''' Loads grid 2 with the movements of the stored item and location inside the picked date
    ''' range, newest first. Each row carries running balances for taps and quantity.
    ''' </summary>
    Private Sub get_date_story()
        Try
            Cursor.Current = Cursors.WaitCursor
            txt_spec_mat.Text = processed_spec
            txt_mat_size.Text = processed_size
            With DataGridView2
                Dim T_text As String
                Dim tb As DataTable
                Dim where As String
                Dim timeStart As String = GetdateStart(DateTimePicker1.Value)
                ' The upper bound is computed from the day after the second picker and compared
                ' with a strict <. For a 1–31 January range the bound comes from 1 February.
                Dim timeEnd As String = GetdateStart(DateTimePicker2.Value.AddDays(1))
                where = "processed_date >= '" & timeStart & "' AND processed_date < '" & timeEnd & "' 
                    AND MSTP.processed_id= '" & Replace(processed_id, "'", "''") & "' 
                    AND processed_location='" & Replace(processed_location, "'", "''") & "'"
                ' The window SUMs run in ascending date and bill_number order while the output is
                ' sorted descending, so the top row carries the latest running balance. For
                ' example, in 100 then out 30 gives running 100 then 70, shown as 70 above 100.
                ' WHERE is applied before the window, so movements before the start date are not
                ' counted in these balances.
                Sql = $"SELECT 
                    bill_number, 
                    processed_date, 
                    status, 
                    coil_number, 
                    processed_id, 
                    processed_location, 
                    processed_tap_qty, 
                    processed_tap_qty_out, 
                    SUM(MSTP.processed_tap_qty - MSTP.processed_tap_qty_out) 
                        OVER (ORDER BY MSTP.processed_date, MSTP.bill_number ROWS BETWEEN UNBOUNDED PRECEDING AND CURRENT ROW) AS total_balance_tab,
                    processed_weight_unit, 
                    quantity_in, 
                    quantity_out,
                    SUM(MSTP.quantity_in - MSTP.quantity_out) 
                        OVER (ORDER BY MSTP.processed_date, MSTP.bill_number ROWS BETWEEN UNBOUNDED PRECEDING AND CURRENT ROW) AS total_balance
                FROM 
                    dbo.tbl_material_stock_processed AS MSTP  
                WHERE {where} 
                     ORDER BY MSTP.processed_date DESC, MSTP.bill_number DESC"
                tb = cmd_excuteTeDataTable()
                .Rows.Clear()
                If tb.Rows.Count > 0 Then
                    For i As Integer = 0 To tb.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        .Rows(i).Cells(0).Value = i + 1
                        .Rows(i).Cells(1).Value = tb.Rows(i)("coil_number").ToString
                        ' The date is formatted on the client as day, short month and two-digit
                        ' year.
                        .Rows(i).Cells(2).Value = Format(tb.Rows(i)("processed_date"), "dd MMM yy").ToString
                        .Rows(i).Cells(3).Value = tb.Rows(i)("status").ToString
                        .Rows(i).Cells(4).Value = tb.Rows(i)("bill_number").ToString
                        .Rows(i).Cells(5).Value = FormatQuantity(tb.Rows(i)("processed_tap_qty"))
                        .Rows(i).Cells(6).Value = FormatQuantity(tb.Rows(i)("processed_tap_qty_out"))
                        .Rows(i).Cells(7).Value = FormatQuantity(tb.Rows(i)("total_balance_tab"))
                        .Rows(i).Cells(8).Value = FormatQuantity(tb.Rows(i)("quantity_in"))
                        .Rows(i).Cells(9).Value = FormatQuantity(tb.Rows(i)("quantity_out"))
                        .Rows(i).Cells(10).Value = FormatQuantity(tb.Rows(i)("total_balance"))
                        ' Rows with status "received" colour the incoming columns (5 and 8) blue.
                        ' Every other status colours the outgoing columns (6 and 9) red. Columns
                        ' 1, 3 and 4 follow the same colour in both cases.
                        If tb.Rows(i)("status").ToString = "received" Then
                            .Rows(i).Cells(1).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(3).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(4).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(5).Style.ForeColor = Color.Blue
                            .Rows(i).Cells(8).Style.ForeColor = Color.Blue
                        Else
                            .Rows(i).Cells(1).Style.ForeColor = Color.Red
                            .Rows(i).Cells(3).Style.ForeColor = Color.Red
                            .Rows(i).Cells(4).Style.ForeColor = Color.Red
                            .Rows(i).Cells(6).Style.ForeColor = Color.Red
                            .Rows(i).Cells(9).Style.ForeColor = Color.Red
                        End If
                        ' The running balance columns stay blue whatever the status.
                        .Rows(i).Cells(7).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(10).Style.ForeColor = Color.Blue
                    Next
                End If
            End With
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Empties the history panel: the spec and size boxes and grid 2.
    ''' </summary>
    Private Sub clear_material_story()
        txt_spec_mat.Text = ""
        txt_mat_size.Text = ""
        DataGridView2.Rows.Clear()
    End Sub
    '---------------------------------------รายงาน-----------------------------------------
    Private Sub btn_prin_report_Click(sender As Object, e As EventArgs) Handles btn_prin_report.Click
        Dim Contex_Position As System.Drawing.Point
        Contex_Position = New System.Drawing.Point(MousePosition.X, MousePosition.Y)
        ContextMenuStrip1.Show(Contex_Position)
    End Sub
    ''' <summary>
    ''' Resets the item captions each time the menu opens, then disables an item when its grid is
    ''' empty. The second item needs a row to have been clicked so that grid 2 has been filled.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        btn_print_stock.Text = "1. สรุปสต็อกคงเหลือ"
        btn_print_stock_strory.Text = "2. สต็อกเคลือนไหว"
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
    ''' Prints the stock summary with the same search and location filter as grid 1, so the report
    ''' lists the same rows. The report runs the SQL itself through a Telerik SqlDataSource, not
    ''' from the grid's data.
    ''' </summary>
    Private Sub btn_print_stock_Click(sender As Object, e As EventArgs) Handles btn_print_stock.Click
        Dim f As frm_Repot_Print_Preview = My.Forms.frm_Repot_Print_Preview
        Dim T_text As String
        Dim tb As DataTable
        Dim where As String
        Dim q = real_escape_string(Txt_Search.Text)
        where = $"(processed_code Like '%{q}%' 
                    OR processed_name Like '%{q}%' 
                    OR processed_spec Like '%{q}%' 
                    OR processed_size Like '%{q}%')"
        ' กรณีเลือกเฉพาะสถานที่เก็บ
        If Combo_location.Text <> "ทั้งหมด" Then
            where += $" AND processed_location = '{Combo_location.Text.Replace("'", "''")}'"
        End If
        ' This query text must match the one in Get_Data_To_GridView1, or the printout will differ
        ' from the grid.
        Sql = $"WITH total AS (
                        SELECT 
                            processed_id,
                            processed_location,
							SUM(processed_tap_qty) AS total_tap_qty, 
							SUM(processed_tap_qty_out) AS total_tap_qty_out, 
							SUM(processed_tap_qty_balance) AS total_tap_qty_balance, 
                            SUM(quantity_in) AS total_in, 
                            SUM(quantity_out) AS total_out,
                            SUM(quantity_balance) AS total_balance 
                        FROM 
                            tbl_material_stock_processed 
                        GROUP BY 
                            processed_id, processed_location
                    )
					SELECT 
	                    MRP.processed_id, 
                        MRP.processed_code, 
                        MRP.processed_name, 
                        MRP.processed_spec, 
                        MRP.processed_size,
	                    total.processed_location,
						total_tap_qty,
						total_tap_qty_out, 
						total.total_tap_qty_balance,
	                    total.total_in, 
                        total.total_out, 
                        total.total_balance
                    FROM 
                        dbo.tbl_material_raw_processed AS MRP 
	                    INNER JOIN total 
                        ON MRP.processed_id=total.processed_id
                    WHERE {where} ORDER BY processed_location,processed_spec "

        Dim report1 As New Report_proces_stock
        Dim sqlDataSource As New Telerik.Reporting.SqlDataSource()

        ' The setting chooses between the two report connection strings. SelectCommand is copied
        ' from Sql here, before Sql is reused for the shop query below, so the order of these
        ' steps matters.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource.ConnectionString = Cn_Report
            sqlDataSource.SelectCommand = Sql
        Else
            sqlDataSource.ConnectionString = Cn_Report2
            sqlDataSource.SelectCommand = Sql
        End If
        Sql = "select * from tbl_shop"
        ' The header is taken from the first tbl_shop row, and the indexing assumes that row
        ' exists.
        Dim dtShop As DataTable = cmd_excuteTeDataTable()
        report1.txt_shop_name.Value = dtShop.Rows(0)("Shop_Name").ToString
        report1.txt_shop_add.Value = dtShop.Rows(0)("Shop_Address").ToString & " " & dtShop.Rows(0)("Shop_Address2").ToString & " " & dtShop.Rows(0)("Shop_Phone").ToString
        ' The logo is cleared first so that a missing or unreadable image leaves it empty. The
        ' empty Catch then lets printing go on.
        report1.PictureBox1.Value = Nothing
        Try
            Dim imageBytes As Byte() = DirectCast(dtShop.Rows(0)("Pic"), Byte())
            report1.PictureBox1.Value = Image.FromStream(New MemoryStream(imageBytes)) ' รูปภาพโลโก้
        Catch ex As Exception
        End Try
        report1.DataSource = sqlDataSource
        f.ReportViewer_PrintPreview.ReportSource = report1
        f.ReportViewer_PrintPreview.RefreshReport()
        ' f is the default form instance and is shown modally. Closing it re-activates this form,
        ' which reloads grid 1.
        f.ShowDialog()
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Prints the movement history for the last clicked row and date range. The query mirrors
    ''' get_date_story but also joins tbl_material_raw_processed, which adds code, spec and size for
    ''' the report.
    ''' </summary>
    Private Sub btn_print_stock_strory_Click(sender As Object, e As EventArgs) Handles btn_print_stock_strory.Click
        Dim f As frm_Repot_Print_Preview = My.Forms.frm_Repot_Print_Preview
        Dim T_text As String
        Dim tb As DataTable
        Dim where As String
        Dim timeStart As String = GetdateStart(DateTimePicker1.Value)
        Dim timeEnd As String = GetdateStart(DateTimePicker2.Value.AddDays(1))
        where = "processed_date >= '" & timeStart & "' AND processed_date < '" & timeEnd & "' 
                    AND MSTP.processed_id= '" & Replace(processed_id, "'", "''") & "' 
                    AND processed_location='" & Replace(processed_location, "'", "''") & "'"
        ' The date is formatted in SQL with FORMAT and the 'TH' culture, while the on-screen grid
        ' formats it on the client.
        Sql = $"SELECT 
                    bill_number, 
                    Format(processed_date,'dd MMM yy','TH')as processed_dateTH, 
                    status, 
                    coil_number, 
                    MRP.processed_id, 
					MRP.processed_code, 
					MRP.processed_spec, 
					MRP.processed_size, 
                    processed_location, 
					processed_tap_qty, 
                    processed_tap_qty_out, 
                    SUM(MSTP.processed_tap_qty - MSTP.processed_tap_qty_out) 
                        OVER (ORDER BY MSTP.processed_date, MSTP.bill_number ROWS BETWEEN UNBOUNDED PRECEDING AND CURRENT ROW) AS total_balance_tab,
                    processed_weight_unit, 
                    quantity_in, 
                    quantity_out,
                    SUM(MSTP.quantity_in - MSTP.quantity_out) 
                        OVER (ORDER BY MSTP.processed_date, MSTP.bill_number ROWS BETWEEN UNBOUNDED PRECEDING AND CURRENT ROW) AS total_balance
                FROM 
                    dbo.tbl_material_stock_processed AS MSTP
				INNER JOIN tbl_material_raw_processed MRP ON MSTP.processed_id=MRP.processed_id  
                WHERE {where} 
                     ORDER BY MSTP.processed_date DESC, MSTP.bill_number DESC"
        Dim report1 As New Report_proces_stock_story
        Dim sqlDataSource As New Telerik.Reporting.SqlDataSource()

        ' As in the summary print, SelectCommand takes Sql before Sql is overwritten by the shop
        ' query.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            sqlDataSource.ConnectionString = Cn_Report
            sqlDataSource.SelectCommand = Sql
        Else
            sqlDataSource.ConnectionString = Cn_Report2
            sqlDataSource.SelectCommand = Sql
        End If
        Sql = "select * from tbl_shop"
        Dim dtShop As DataTable = cmd_excuteTeDataTable()
        report1.txt_shop_name.Value = dtShop.Rows(0)("Shop_Name").ToString
        report1.txt_shop_add.Value = dtShop.Rows(0)("Shop_Address").ToString & " " & dtShop.Rows(0)("Shop_Address2").ToString & " " & dtShop.Rows(0)("Shop_Phone").ToString
        ' Clearing the logo first means a failed image decode, swallowed below, leaves the picture
        ' empty and printing continues.
        report1.PictureBox1.Value = Nothing
        Try
            Dim imageBytes As Byte() = DirectCast(dtShop.Rows(0)("Pic"), Byte())
            report1.PictureBox1.Value = Image.FromStream(New MemoryStream(imageBytes)) ' รูปภาพโลโก้
        Catch ex As Exception
        End Try
        report1.DataSource = sqlDataSource
        f.ReportViewer_PrintPreview.ReportSource = report1
        f.ReportViewer_PrintPreview.RefreshReport()
        f.ShowDialog()
        Cursor.Current = Cursors.Default
    End Sub
End Class
