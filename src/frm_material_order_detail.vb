''' <summary>
''' Shows material orders within a date range as a grid, each joined to its processed stock rows,
''' with an appended totals row. Loading sets the range to the current month and fixes the grid's
''' look. Each activation reloads the location list and then the grid, and the Search button, Enter
''' in the search box and a user pick of location also reload the grid. Get_Data_To_GridView1 builds
''' a filtered query, runs it through the shared Sql variable and refills every row.
''' </summary>
Public Class frm_material_order_detail
    ''' <summary>
    ''' Set while the Activated handler runs so that a nested activation exits at once.
    ''' </summary>
    Private activating As Boolean = False

    Private Sub frm_material_order_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The default range runs from the first to the last day of the current month.
        Me.DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        Me.DateTimePicker2.Value = GetLastDayOfMonth(Today)
        With Me.DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            ' Column 0 holds bill_order_id and stays hidden, and column 1 holds the running row
            ' number.
            .Columns(0).Visible = False
            .Columns(1).Width = 50
        End With
    End Sub

    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        If e.Button = MouseButtons.Right Then
            ' A right-click on a cell moves CurrentCell and the selection to the clicked row
            ' before other handlers act. Clicks on headers or empty space change nothing.
            Dim ht_test = DataGridView1.HitTest(e.X, e.Y)
            If ht_test.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell = DataGridView1.Rows(ht_test.RowIndex).Cells(ht_test.ColumnIndex)
                DataGridView1.Rows(ht_test.RowIndex).Selected = True
            End If
        End If
    End Sub

    Private Sub frm_material_order_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Closing a message box shown during this reload re-activates the form; that activation
        ' does not reload again.
        If activating Then Exit Sub
        activating = True
        ' The current choice is saved first, because the list is rebuilt below.
        Dim selLocation As String = Me.Combo_location.Text
        ' The helper is called with no query, right after Sql is assigned, so the text has to be
        ' set before the call.
        Sql = "select Distinct processed_location from tbl_material_stock_processed  Order by processed_location ASC"
        Call cmd_excuteComboBoxAndListBox(Me.Combo_location) 'เรียกใช้ sub cmd_excuteComboBox
        Me.Combo_location.Items.Add("ทั้งหมด")
        ' If the saved location is no longer in the rebuilt list, the entry that turns off the
        ' location filter is chosen instead.
        If Not Me.Combo_location.Items.Contains(selLocation) Then selLocation = "ทั้งหมด"
        Me.Combo_location.Text = selLocation
        Call Get_Data_To_GridView1()
        activating = False
    End Sub

    Private Sub Combo_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_location.SelectedIndexChanged
        ' Only a change the user makes while the combo has focus reloads here. Setting Text in
        ' code from the Activated handler does not trigger a second reload.
        If Me.Combo_location.Focused Then
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is Enter. Setting Handled stops the default key handling so that only the search
        ' runs.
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
            With Me.DataGridView1
                Dim dateStart As String = GetdateStart(Me.DateTimePicker1.Value)
                Dim dateStop As String = GetdateStart(Me.DateTimePicker2.Value)
                ' The search text is escaped once and then matched as a substring in six columns.
                Dim Txts As String = real_escape_string(Me.Txt_Search.Text)
                '---------------------------------------------------------------------------------
                Dim wh_clause_0501 As String = "BR.bill_date Between '" & dateStart & "' AND '" & dateStop & "' 
                    AND (BR.bill_number Like '%" & Txts & "%'
                    OR processed_code Like '%" & Txts & "%'
                    OR processed_name Like '%" & Txts & "%'
                    OR processed_spec Like '%" & Txts & "%'
                    OR processed_size Like '%" & Txts & "%'
                    OR coil_number Like '%" & Txts & "%')"
                ' Any location other than the catch-all entry adds an equality filter. The OR
                ' group above is in parentheses so that this AND and the date range apply to every
                ' match.
                If Me.Combo_location.Text <> "ทั้งหมด" Then
                    wh_clause_0501 &= String.Format(" AND processed_location = '{0}'", real_escape_string(Me.Combo_location.Text))
                End If
                '---------------------------------------------------------------------------------
                Sql = String.Format("WITH bii_order AS (
                    SELECT DISTINCT 
                        MOR.bill_order_id, 
                        MOR.bill_number, 
                        MOR.bill_date, 
                        MOR.bill_location_befor 
                    FROM 
                        dbo.tbl_material_order AS MOR 
                    LEFT OUTER JOIN 
                        dbo.tbl_material_stock AS MST 
                        ON MOR.bill_number = MST.bill_receiv_order_number)
                SELECT 
                    BR.bill_order_id, 
                    BR.bill_number, 
                    BR.bill_date, 
                    BR.bill_location_befor, 
                    MRP.processed_code,
                    MRP.processed_name,
                    MRP.processed_spec,
                    MRP.processed_size,
                    MRP.processed_width_mm,
	                MSTP.coil_number,
                    MSTP.processed_remark,
                    MSTP.processed_location,
                    MSTP.processed_tap_qty,
                    MSTP.processed_weight_unit,
                    MSTP.quantity_in
                FROM 
                    bii_order AS BR
                LEFT JOIN 
                    tbl_material_stock_processed AS MSTP 
                    ON BR.bill_number = MSTP.bill_number
                LEFT JOIN 
                    tbl_material_raw_processed AS MRP 
                    ON MSTP.processed_id = MRP.processed_id
                    WHERE {0} ORDER BY BR.bill_number DESC, BR.bill_order_id DESC, MSTP.coil_number ASC, MRP.processed_code ASC", wh_clause_0501)

                ' The grid is cleared after the query has run, so it is rebuilt from scratch each
                ' time.
                Dim dt As DataTable = cmd_excuteTeDataTable()
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    ' Grid row i matches table row i only because the grid starts empty and rows
                    ' are added in order.
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 26
                        .Rows(i).Cells(0).Value = dt.Rows(i).Item("bill_order_id").ToString()
                        ' The number shown starts at 1. For example, the third result gets 3.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = dt.Rows(i).Item("processed_location").ToString
                        .Rows(i).Cells(3).Value = dt.Rows(i).Item("coil_number").ToString
                        ' The date is formatted as day, short month and two-digit year.
                        .Rows(i).Cells(4).Value = Format(dt.Rows(i).Item("bill_date"), "dd MMM yy").ToString
                        .Rows(i).Cells(5).Value = dt.Rows(i).Item("bill_number").ToString
                        .Rows(i).Cells(6).Value = dt.Rows(i).Item("processed_code").ToString
                        .Rows(i).Cells(7).Value = dt.Rows(i).Item("processed_name").ToString
                        .Rows(i).Cells(8).Value = dt.Rows(i).Item("processed_spec").ToString
                        .Rows(i).Cells(9).Value = dt.Rows(i).Item("processed_size").ToString

                        ' A bill with no processed row gives DBNull here, which is shown as 0.
                        .Rows(i).Cells(10).Value = CDbl(If(IsDBNull(dt.Rows(i).Item("processed_tap_qty")), 0, dt.Rows(i).Item("processed_tap_qty"))).ToString("#,##0")
                        .Rows(i).Cells(11).Value = CDbl(If(IsDBNull(dt.Rows(i).Item("processed_weight_unit")), 0, dt.Rows(i).Item("processed_weight_unit"))).ToString("#,##0")
                        .Rows(i).Cells(12).Value = CDbl(If(IsDBNull(dt.Rows(i).Item("quantity_in")), 0, dt.Rows(i).Item("quantity_in"))).ToString("#,##0")
                        .Rows(i).Cells(13).Value = dt.Rows(i).Item("processed_remark").ToString

                        .Rows(i).Cells(2).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(3).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(5).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(11).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(13).Style.ForeColor = Color.Blue
                    Next
                End If
                ' Columns 10 and 12 are summed before the totals row is added, so the totals do
                ' not count themselves.
                Dim sumAccountColumns As Double = CDbl(Sum_Column_DataGridView(DataGridView1, 10))
                Dim sumAccountColumns2 As Double = CDbl(Sum_Column_DataGridView(DataGridView1, 12))
                Dim Pattern As String = "###,###,##0"
                ' The totals row index equals the data row count. With 3 data rows it is index 3,
                ' the fourth row, and with no results it is index 0.
                Dim row As Integer = .Rows.Count
                .Rows.Add()
                .Rows(row).Height = 25
                .Rows(row).Cells(9).Value = "ยอดรวม"
                .Rows(row).Cells(9).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(row).Cells(10).Value = Format(sumAccountColumns, Pattern)
                .Rows(row).Cells(12).Value = Format(sumAccountColumns2, Pattern)
                ' Bolding starts at column 1 because column 0 is hidden, while the gray background
                ' covers every column.
                For iii As Integer = 1 To .Columns.Count - 1
                    .Rows(row).Cells(iii).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next
                For j As Integer = 0 To .Columns.Count - 1
                    .Rows(row).Cells(j).Style.BackColor = Color.LightGray
                Next
            End With
        Catch ex As Exception
            ' Any error in the query or the fill is reported in a message box, and the grid may be
            ' left partly filled.
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' The cursor is reset after the Try block, so it goes back to default on both the success
        ' path and the error path.
        Cursor.Current = Cursors.Default
    End Sub

End Class
