''' <summary>
''' Shows delivered stock lines for a date range in a grid, filtered by free-text search, storage
''' location and product group, and ends the grid with a bold grey totals row. Every trigger (form
''' activation, combo changes, Enter in the search box, the search button) leads into
''' Get_Data_To_GridView1, which builds one SQL WHERE clause, runs it through M_cd and fills the
''' grid row by row. The shared flag skip_next_activated_reload links the Activated handler and that
''' method, so a failed query does not trigger itself again through the error dialog.
''' </summary>
Public Class frm_product_delivery_detail
    ''' <summary>
    ''' Set to True as soon as the Activated handler starts its reload, and cleared only at the end
    ''' of a successful grid query, so after a failure it stays True and blocks reloads on
    ''' activation.
    ''' </summary>
    Private skip_next_activated_reload As Boolean = False
    Private Sub frm_product_delivery_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '----------------------   สร้าง datagrid
        With DateTimePicker1
            ' The default range is the current month, from its first day to its last.
            .Value = M_gn.GetFirstDayOfMonth(Today)
        End With
        With DateTimePicker2
            .Value = M_gn.GetLastDayOfMonth(Today)
        End With
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells

            ' Column 0 holds the 1-based row number written by Get_Data_To_GridView1, so it is
            ' kept narrow.
            .Columns(0).Width = 50
        End With
    End Sub

    '------------------ Event cell click
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        ' Only right clicks are handled; left clicks keep the grid's normal selection behaviour.
        If e.Button = MouseButtons.Right Then
            Dim HT As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
            ' Clicks on headers or empty grid space are ignored, so HT.RowIndex is a valid data or
            ' totals row here.
            If HT.Type = DataGridViewHitTestType.Cell Then
                ' The row under the pointer becomes both current and selected, so any code that
                ' reads CurrentCell after a right click sees that row, not the one selected
                ' earlier.
                DataGridView1.CurrentCell = DataGridView1.Rows(HT.RowIndex).Cells(HT.ColumnIndex)
                DataGridView1.Rows(HT.RowIndex).Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' This runs every time the form is activated, not just once, except after a grid query that
    ''' failed (its message box also activates the form), until one succeeds. The combos are refilled
    ''' and the grid is queried again each time the user returns to the form.
    ''' </summary>
    Private Sub frm_product_create_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If skip_next_activated_reload Then Exit Sub
        ' The flag is raised before any work, so an activation that happens during the reload,
        ' such as one caused by the error dialog, exits at the check above.
        skip_next_activated_reload = True
        M_cd.Sql = "select Distinct product_location from tbl_product_stock  Order by product_location ASC"
        ' The combo is refilled from the distinct stock locations, and the all-items entry is then
        ' appended last and shown, which Get_Data_To_GridView1 treats as no location filter.
        M_cd.cmd_excuteComboBoxAndListBox(Combo_location)
        Combo_location.Items.Add("ทั้งหมด")
        Combo_location.Text = "ทั้งหมด"

        M_cd.Sql = "select Distinct product_group from tbl_product  Order by product_group ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_group_name)
        Combo_group_name.Items.Add("ทั้งหมด")
        Combo_group_name.Text = "ทั้งหมด"

        Get_Data_To_GridView1()
    End Sub

    Private Sub Combo_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_location.SelectedIndexChanged
        ' Focused is true only while the user is working the combo, so programmatic changes (like
        ' the refill in the Activated handler) do not start extra queries.
        If Combo_location.Focused Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Combo_group_name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_group_name.SelectedIndexChanged
        If Combo_group_name.Focused Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marking the key handled stops the Enter character from being processed further by
            ' the text box.
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    '--------------------------- Functions -------------------------------    
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1

                ' Both bounds come from the pickers as strings and are inserted as quoted
                ' literals; BETWEEN includes both end values.
                Dim datestart As String = M_gn.GetdateStart(DateTimePicker1.Value)
                Dim date_end As String = M_gn.GetdateStart(DateTimePicker2.Value)
                ' The search text is passed through M_gn.real_escape_string before being
                ' concatenated; the combo values below are escaped by doubling single quotes.
                Dim Str_Search = M_gn.real_escape_string(Txt_Search.Text)

                ' The OR list is wrapped in parentheses so the date range applies to every search
                ' column, and LIKE '%text%' matches the text anywhere inside any of them; an empty
                ' search matches every row in the range.
                Dim str_where = "pd.bill_date Between '" & datestart & "' AND '" & date_end & "' 
                    AND (pd.bill_number Like '%" & Str_Search & "%'
                    OR bill_refereceNo Like '%" & Str_Search & "%'
                    OR coil_number Like '%" & Str_Search & "%'
                    OR customer_code Like '%" & Str_Search & "%'
                    OR customer_name Like '%" & Str_Search & "%'
                    OR customer_phone Like '%" & Str_Search & "%'
                    OR product_code Like '%" & Str_Search & "%'
                    OR product_name Like '%" & Str_Search & "%'
                    OR product_unit Like '%" & Str_Search & "%'
                    OR product_size Like '%" & Str_Search & "%'
                    OR ps.product_remark Like '%" & Str_Search & "%')"

                'ค้นหาตามสถานที่เก็บและหมวดหมู่
                If Combo_location.Text <> "ทั้งหมด" Then
                    ' Each active filter is appended with AND, so location and group narrow the
                    ' result together.
                    str_where &= String.Format(" AND ps.product_location = '{0}'", Combo_location.Text.Replace("'", "''"))
                End If
                If Combo_group_name.Text <> "ทั้งหมด" Then
                    str_where &= String.Format(" AND product_group = '{0}'", Combo_group_name.Text.Replace("'", "''"))
                End If

                ' สามารถ select delivery detail ได้เพราะทำ เส้น in bill_number
                M_cd.Sql = String.Format("SELECT
                    pd.bill_number,
                    pd.bill_refereceNo,
                    pd.bill_date,
                    pd.bill_user,
                    pd.customer_id,
                    ct.customer_code,
                    ct.customer_name,
                    ct.customer_add,
                    ct.customer_phone,
                    ct.customer_taxid,
                    ps.coil_number,
                    ps.product_id,
                    ps.product_location,
                    ps.quantity_out,
                    ps.product_weight_unit_out,
	                CAST(ps.product_weight_unit_out * ps.quantity_out AS DECIMAL(10, 2)) AS total_weight_out,
                    ps.product_remark,
                    p.product_code,
                    p.product_name,
                    p.product_group,
                    p.product_size,
                    p.product_unit
                FROM
                    dbo.tbl_product_delivery AS pd
                INNER JOIN
                    dbo.tbl_customer AS ct ON pd.customer_id = ct.customer_id
                INNER JOIN
                    dbo.tbl_product_stock AS ps ON pd.bill_number = ps.bill_number
                INNER JOIN
                    dbo.tbl_product AS p ON ps.product_id = p.product_id
                    WHERE {0} ORDER BY pd.bill_number DESC, pd.bill_delivery_id DESC, ps.coil_number ASC, p.product_code ASC", str_where)
                ' Runs the query held in M_cd.Sql and returns its rows as a DataTable.
                Dim f_dt As DataTable = M_cd.cmd_excuteTeDataTable()

                ' Grid rows are cleared first so that the loop index i equals the grid row index
                ' of each newly added row.
                .Rows.Clear()
                If f_dt.Rows.Count > 0 Then
                    For i = 0 To f_dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        ' Numbering is 1-based: the third result row (i = 2) shows 3.
                        .Rows(i).Cells(0).Value = i + 1
                        .Rows(i).Cells(1).Value = f_dt.Rows(i).Item("product_location").ToString
                        .Rows(i).Cells(2).Value = f_dt.Rows(i).Item("coil_number").ToString
                        .Rows(i).Cells(3).Value = Format(f_dt.Rows(i).Item("bill_date"), "dd MMM yy").ToString
                        .Rows(i).Cells(4).Value = f_dt.Rows(i).Item("bill_number").ToString
                        .Rows(i).Cells(5).Value = f_dt.Rows(i).Item("customer_name").ToString & "  " & f_dt.Rows(i).Item("customer_phone").ToString
                        .Rows(i).Cells(6).Value = f_dt.Rows(i).Item("product_group").ToString
                        .Rows(i).Cells(7).Value = f_dt.Rows(i).Item("product_code").ToString
                        .Rows(i).Cells(8).Value = f_dt.Rows(i).Item("product_name").ToString
                        .Rows(i).Cells(9).Value = f_dt.Rows(i).Item("product_unit").ToString
                        .Rows(i).Cells(10).Value = f_dt.Rows(i).Item("product_size").ToString
                        ' CDbl throws if the column is DBNull, which sends control to the Catch
                        ' and leaves the reload flag set.
                        .Rows(i).Cells(11).Value = CDbl(f_dt.Rows(i).Item("quantity_out")).ToString("#,##0")
                        .Rows(i).Cells(12).Value = f_dt.Rows(i).Item("product_weight_unit_out").ToString
                        .Rows(i).Cells(13).Value = CDbl(f_dt.Rows(i).Item("total_weight_out")).ToString("#,##0")
                        .Rows(i).Cells(14).Value = f_dt.Rows(i).Item("product_remark").ToString
                        .Rows(i).Cells(1).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(2).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(4).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(8).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(11).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(13).Style.ForeColor = Color.Blue
                    Next
                End If

                '-----------------   รวมน้ำหนัก
                Dim c11 As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 11)
                Dim c13 As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 13)
                Dim e_for As String = "###,###,##0"
                ' Rows.Count before Add is the index the new row will get; with 5 data rows the
                ' totals row is row 5.
                Dim LastRow As Integer = .Rows.Count
                .Rows.Add()
                .Rows(LastRow).Height = 25
                .Rows(LastRow).Cells(10).Value = "ยอดรวม"
                .Rows(LastRow).Cells(10).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(LastRow).Cells(11).Value = Format(c11, e_for)
                .Rows(LastRow).Cells(13).Value = Format(c13, e_for)
                ' The loop starts at 1, so the row-number column of the totals row is not bolded,
                ' while the background loop below colours every column.
                For i = 1 To .Columns.Count - 1
                    .Rows(LastRow).Cells(i).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next
                For i = 0 To .Columns.Count - 1
                    .Rows(LastRow).Cells(i).Style.BackColor = Color.LightGray
                Next

            End With
            ' Reached only when the whole fill succeeds, so the next activation of the form
            ' reloads again.
            skip_next_activated_reload = False
        Catch ex As Exception
            ' Showing this dialog activates the form again; the flag is still True here, so the
            ' Activated handler returns at once.
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Placed after the Try block so the cursor is restored on both the success and the failure
        ' path.
        Cursor.Current = Cursors.Default
    End Sub

End Class
