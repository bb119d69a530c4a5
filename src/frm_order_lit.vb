''' <summary>
''' Lists production orders in a grid for a chosen date range and search text, and opens a shared
''' order dialog (frm_order_ad) to add or edit them, plus actions to delete or print them.
''' Get_Data_To_GridView1 is the central loader: the Activated handler, the search box, the search
''' button and a successful delete all call it to rebuild the grid. A click on a row stores that
''' row's hidden id in order_id. The context-menu actions (edit, delete, print) then read that
''' field, so a row must be clicked before any of them runs. Each query is placed in M_cd.Sql just
''' before the matching M_cd execute call.
''' </summary>
Public Class frm_order_lit
    ''' <summary>
    ''' Id of the last clicked grid row, read from hidden column 1; the edit, delete and print
    ''' actions all act on it, so it holds until another row is clicked.
    ''' </summary>
    Private order_id As String
    ''' <summary>
    ''' Set before each reload from Activated and cleared only when Get_Data_To_GridView1 finishes
    ''' without an exception.
    ''' </summary>
    Private skip_next_activated_reload As Boolean = False

    Private Sub frm_order_lit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The filter starts on the current month: first day to last day.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Column 1 is hidden because it carries the order_id that row clicks read; column 2
            ' carries the running row number.
            .Columns(0).Width = 40
            .Columns(1).Visible = False
            .Columns(2).Width = 50
        End With
    End Sub
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        If e.Button = MouseButtons.Right Then
            ' MouseDown runs before CellMouseClick, so selecting the row under the pointer here
            ' makes a right-click act on the row that was clicked.
            Dim selectedCell As DataGridView.HitTestInfo = Me.DataGridView1.HitTest(e.X, e.Y)
            If selectedCell.Type = DataGridViewHitTestType.Cell Then
                DataGridView1.CurrentCell = DataGridView1.Rows(selectedCell.RowIndex).Cells(selectedCell.ColumnIndex)
                DataGridView1.Rows(selectedCell.RowIndex).Selected = True
            End If
        End If
    End Sub
    Private Sub Btn_Open_New_Click(sender As Object, e As EventArgs) Handles Btn_Open_New.Click
        With frm_order_ad
            ' The dialog is reused for add and edit, so its boxes and grids are reset before it is
            ' shown for a new order.
            .Clear_TextBox()
            .Clear_datagriview()
            .genarate_Auto_number()

            '==============combo check =================
            M_cd.Sql = "select Distinct order_machine from tbl_order_processing  Order by order_machine ASC"
            Call M_cd.cmd_excuteComboBoxAndListBox(.Combo_machine)

            ' The blue caption here and the red caption in btn_edit_Click are what set the two
            ' modes of the dialog apart on screen.
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub frm_supplier_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' A load that fails (its message box also activates the form) stops these reloads until one succeeds.
        If skip_next_activated_reload Then Exit Sub
        ' The flag is set before the load, so any activation raised during the load returns early
        ' instead of starting a second load.
        skip_next_activated_reload = True
        Call Get_Data_To_GridView1()
    End Sub
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Enter runs the search, and Handled stops the key from being passed on to the text box.
        If e.KeyChar = Chr(Keys.Enter) Then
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

                Dim _dateStart As String = M_gn.GetdateStart(DateTimePicker1.Value)
                Dim _dateEnd As String = M_gn.GetdateStart(DateTimePicker2.Value)
                ' The term is escaped and then concatenated into the WHERE text. An empty box
                ' gives '%%', which matches any non-null order number, name or phone, so only the
                ' date range filters.
                Dim item_searchQ As String = M_gn.real_escape_string(Txt_Search.Text)
                Dim itemSearch As String = "op.order_date Between '" & _dateStart & "' AND '" & _dateEnd & "' 
                    AND (ps.order_number Like '%" & item_searchQ & "%'
                    OR c.customer_name Like '%" & item_searchQ & "%'
                    OR c.customer_phone Like '%" & item_searchQ & "%')"

                ' Product quantities and slit lines are summed in separate CTEs, one row per order
                ' each, so joining them cannot multiply totals. For example, with 2 product lines
                ' and 3 slit lines a direct join would give 6 rows and triple the product sum.
                ' ISNULL turns the NULL sum of an order with no child rows into 0, which keeps the
                ' CDbl calls below working.
                M_cd.Sql = String.Format("WITH CTE_Product_Summary AS (
                    SELECT 
                        op.order_id,
                        op.order_number,
                        SUM(opp.order_prd_qty) AS total_order_prd_qty
                    FROM 
                        dbo.tbl_order_processing op
                    LEFT JOIN 
                        dbo.tbl_order_processing_prd opp ON op.order_id = opp.order_id
                    GROUP BY 
                        op.order_id, 
                        op.order_number),
                CTE_Slit_Summary AS (
                    SELECT 
                        op.order_id,
                        SUM(ops.order_quantity_tab) AS total_order_quantity_tab,
                        SUM(ops.order_total_weight) AS total_order_weight
                    FROM 
                        dbo.tbl_order_processing op
                    LEFT JOIN 
                        dbo.tbl_order_processing_slit ops ON op.order_id = ops.order_id
                    GROUP BY 
                        op.order_id
                )
                SELECT 
	                op.order_id,
	                op.order_date,
	                op.order_remark,
                    op.order_machine,
                    op.order_user,
                    ps.order_number,
                    c.customer_name,
                    c.customer_phone,
                    isnull(ps.total_order_prd_qty,0)as total_order_prd_qty,
                    isnull(ss.total_order_quantity_tab,0)as total_order_quantity_tab,
                    isnull(ss.total_order_weight,0)as total_order_weight
                FROM 
                    CTE_Product_Summary ps
                LEFT JOIN 
                    CTE_Slit_Summary ss ON ps.order_id = ss.order_id
                LEFT JOIN 
                    dbo.tbl_order_processing op ON ps.order_id = op.order_id
                LEFT JOIN 
                    dbo.tbl_customer c ON op.customer_id = c.customer_id
                WHERE {0} ORDER BY op.order_number DESC, op.order_id DESC", itemSearch)
                Dim dt_item As DataTable = M_cd.cmd_excuteTeDataTable

                ' The grid is cleared first, so the loop index r is also the index of the row it
                ' just added.
                .Rows.Clear()
                If dt_item.Rows.Count > 0 Then
                    For r As Integer = 0 To dt_item.Rows.Count - 1
                        .Rows.Add()
                        .Rows(r).Height = 28
                        .Rows(r).Cells(1).Value = dt_item.Rows(r)("order_id").ToString
                        .Rows(r).Cells(2).Value = r + 1
                        .Rows(r).Cells(3).Value = Format(dt_item.Rows(r)("order_date"), "dd MMM yy").ToString
                        .Rows(r).Cells(4).Value = dt_item.Rows(r)("order_number").ToString
                        .Rows(r).Cells(5).Value = dt_item.Rows(r)("order_machine").ToString
                        .Rows(r).Cells(6).Value = dt_item.Rows(r)("customer_name").ToString & " " & dt_item.Rows(r)("customer_phone").ToString
                        ' "#,##0" rounds away decimals and groups thousands, so 1234.6 shows as
                        ' "1,235".
                        .Rows(r).Cells(7).Value = CDbl(dt_item.Rows(r)("total_order_prd_qty")).ToString("#,##0")
                        .Rows(r).Cells(8).Value = CDbl(dt_item.Rows(r)("total_order_quantity_tab")).ToString("#,##0")
                        .Rows(r).Cells(9).Value = CDbl(dt_item.Rows(r)("total_order_weight")).ToString("#,##0")
                        .Rows(r).Cells(10).Value = dt_item.Rows(r)("order_remark").ToString
                        .Rows(r).Cells(11).Value = dt_item.Rows(r)("order_user").ToString

                        .Rows(r).Cells(4).Style.ForeColor = Color.Blue
                        .Rows(r).Cells(9).Style.ForeColor = Color.Blue
                    Next

                End If
                ' The columns are summed after the data rows are added and before the total row
                ' exists, so the totals never include themselves.
                Dim sum_total As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 7)
                Dim sum_total_tab As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 8)
                Dim sum_total_weight As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 9)
                Dim _f1 As String = "###,###,##0"
                ' The row count is read just before Add and used as the index of the appended
                ' total row.
                Dim aa As Integer = .Rows.Count
                .Rows.Add()
                .Rows(aa).Height = 25
                ' The total row leaves column 1 empty, so clicking it gives an empty order_id and
                ' no context menu opens.
                .Rows(aa).Cells(6).Value = "ยอดรวม"
                .Rows(aa).Cells(6).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(aa).Cells(7).Value = Format(sum_total, _f1)
                .Rows(aa).Cells(8).Value = Format(sum_total_tab, _f1)
                .Rows(aa).Cells(9).Value = Format(sum_total_weight, _f1)
                For i As Integer = 1 To .Columns.Count - 1
                    .Rows(aa).Cells(i).Style.Font = New Font("Tahoma", 10, FontStyle.Bold)
                Next
                For c As Integer = 0 To .Columns.Count - 1
                    .Rows(aa).Cells(c).Style.BackColor = Color.LightGray
                Next

            End With
            ' Reached only when the load succeeds, which lets the next activation reload again.
            skip_next_activated_reload = False
        Catch ex As Exception
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Placed outside the Try, so the cursor is restored after a caught error too.
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim rowCount As Integer = .Rows.Count 'จำนวนแถว
                order_id = ""
                ' The id comes from hidden column 1, filled by Get_Data_To_GridView1.
                order_id = .Rows(e.RowIndex).Cells(1).Value
                Dim m As New Point(MousePosition.X, MousePosition.Y)
                If e.Button = MouseButtons.Left Then ' คลิ้กซ้าย
                    ' A left click opens the menu only on the column whose header is "...", while
                    ' a right click opens it on any cell.
                    Select Case .Columns(e.ColumnIndex).HeaderText
                        Case "..."
                            If Not order_id = "" Then
                                ' The menu is shown at the screen mouse position, not relative to
                                ' the grid.
                                ContextMenuStrip1.Show(m)
                            End If
                    End Select
                ElseIf e.Button = MouseButtons.Right Then ' คลิ้กขวา
                    If e.Button = MouseButtons.Right AndAlso order_id <> "" Then
                        ContextMenuStrip1.Show(m)
                    End If
                End If
            End With
        End If
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        ' The same escaped id is reused in all three queries below.
        Dim order_id_q As String = M_gn.real_escape_string(order_id)
        With frm_order_ad
            ' The inner join means an order whose customer row is missing returns nothing and ends
            ' in the not-found message.
            M_cd.Sql = String.Format("select * from tbl_order_processing op inner join tbl_customer cs ON op.customer_id=cs.customer_id Where op.order_id='" & order_id_q & "'")
            Dim dt1 As DataTable = M_cd.cmd_excuteTeDataTable
            If dt1.Rows.Count > 0 Then
                .lbl_customer_id.Text = dt1.Rows(0)("customer_id").ToString
                .txt_customer_code.Text = dt1.Rows(0)("customer_code").ToString
                .txt_customer_name.Text = dt1.Rows(0)("customer_name").ToString
                ' Address, phone and tax id are joined with no separator into one text box.
                .txt_customer_add.Text = dt1.Rows(0)("customer_add").ToString & dt1.Rows(0)("customer_phone").ToString & dt1.Rows(0)("customer_taxid").ToString
                .txt_bill_number.Text = dt1.Rows(0)("order_number").ToString
                .DateTimePicker1.Value = CDate(dt1.Rows(0)("order_date").ToString)
                .lbl_order_id.Text = dt1.Rows(0)("order_id").ToString
                '==============combo check =================
                M_cd.Sql = "select Distinct order_machine from tbl_order_processing  Order by order_machine ASC"
                Call M_cd.cmd_excuteComboBoxAndListBox(.Combo_machine)
                ' The machine is set after the combo is refilled, so the refill cannot overwrite
                ' the stored value.
                .Combo_machine.Text = dt1.Rows(0)("order_machine").ToString
                'ผลิตเหมา---------------------------------------
                M_cd.Sql = String.Format("select * from tbl_order_processing_prd opp inner join tbl_product pd ON opp.product_id=pd.product_id Where opp.order_id='" & order_id_q & "'")
                Dim dt2 As DataTable = M_cd.cmd_excuteTeDataTable
                If dt2.Rows.Count > 0 Then
                    With .DataGridView1
                        For r As Integer = 0 To dt2.Rows.Count - 1
                            .Rows.Add()
                            .Rows(r).Height = 28
                            .Rows(r).Cells(1).Value = dt2.Rows(r)("product_id").ToString
                            .Rows(r).Cells(2).Value = r + 1
                            .Rows(r).Cells(3).Value = dt2.Rows(r)("product_code").ToString
                            .Rows(r).Cells(4).Value = dt2.Rows(r)("product_name").ToString
                            .Rows(r).Cells(5).Value = dt2.Rows(r)("product_size").ToString
                            .Rows(r).Cells(6).Value = dt2.Rows(r)("order_prd_remark").ToString
                            .Rows(r).Cells(7).Value = CDbl(dt2.Rows(r)("order_prd_qty")).ToString("#,##0")
                        Next
                    End With
                End If
                'ผลิตลิต---------------------------------------
                M_cd.Sql = String.Format("select ops.*, pd.product_name,mrp.processed_spec from tbl_order_processing_slit ops 
                    inner join tbl_product pd ON ops.product_id=pd.product_id 
                    inner join tbl_material_raw_processed mrp ON ops.order_processed_id=mrp.processed_id
                    Where ops.order_id='" & order_id_q & "'")
                Dim dt3 As DataTable = M_cd.cmd_excuteTeDataTable
                If dt3.Rows.Count > 0 Then
                    With .DataGridView2
                        For r As Integer = 0 To dt3.Rows.Count - 1
                            .Rows.Add()
                            .Rows(r).Height = 28
                            .Rows(r).Cells(0).Value = dt3.Rows(r)("product_id").ToString
                            .Rows(r).Cells(1).Value = r + 1
                            .Rows(r).Cells(2).Value = dt3.Rows(r)("product_name").ToString
                            .Rows(r).Cells(4).Value = dt3.Rows(r)("order_coil_number").ToString
                            .Rows(r).Cells(5).Value = dt3.Rows(r)("processed_spec").ToString
                            .Rows(r).Cells(6).Value = dt3.Rows(r)("order_material_id").ToString
                            .Rows(r).Cells(7).Value = dt3.Rows(r)("order_processed_id").ToString
                            .Rows(r).Cells(8).Value = dt3.Rows(r)("order_location").ToString
                            .Rows(r).Cells(9).Value = CDbl(dt3.Rows(r)("order_quantity_tab")).ToString("#,##0")
                            .Rows(r).Cells(10).Value = CDbl(dt3.Rows(r)("order_weight_tab")).ToString("#,##0")
                            .Rows(r).Cells(11).Value = CDbl(dt3.Rows(r)("order_total_weight")).ToString("#,##0")
                        Next
                    End With
                End If
                ' The dialog's totals are recomputed only after both grids are filled.
                Call .Sum_total_DataGridView()
                Call .Sum_total_DataGridView2()
                .btn_confirm.Text = "แก้ไขข้อมูล"
                .btn_confirm.ForeColor = Color.Red
                .ShowDialog()
            Else
                M_cd.msg_confirm("ไม่พบรายการที่เรียก !", "แจ้งเตือน")
                Exit Sub
            End If
        End With
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        Dim order_id_q As String = M_gn.real_escape_string(order_id)
        ' The first read confirms the order exists and supplies its number for the confirmation
        ' text.
        M_cd.Sql = String.Format("select * from tbl_order_processing Where order_id='" & order_id_q & "'")
        Dim dt_Bl As DataTable = M_cd.cmd_excuteTeDataTable
        If dt_Bl.Rows.Count = 0 Then
            M_cd.msg_confirm("ไม่พบรายการที่เรียก !", "แจ้งเตือน")
            Exit Sub
        End If
        If M_cd.confirm("คุณต้องการลบรายการ ( " & dt_Bl.Rows(0)("order_number").ToString & " ) 

   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        ' cnt counts how many of the three tables had rows to delete; zero means nothing was
        ' removed.
        Dim cnt As Integer = 0
        M_cd.Sql = "select count (*) from tbl_order_processing Where order_id='" & order_id_q & "'"
        ' Each table is counted first so that cnt only grows for tables that actually held rows
        ' for this order.
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_order_processing Where order_id='" & order_id_q & "'"
            M_cd.cmd_excuteNonquery()
            cnt += 1
        End If

        M_cd.Sql = "select count (*) from tbl_order_processing_prd Where order_id='" & order_id_q & "'"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_order_processing_prd Where order_id='" & order_id_q & "'"
            M_cd.cmd_excuteNonquery()
            cnt += 1
        End If

        M_cd.Sql = "select count (*) from tbl_order_processing_slit Where order_id='" & order_id_q & "'"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.Sql = "delete from tbl_order_processing_slit Where order_id='" & order_id_q & "'"
            M_cd.cmd_excuteNonquery()
            cnt += 1
        End If

        If cnt = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูล (" & dt_Bl.Rows(0)("order_number").ToString & ") ได้ !", "ผิดพลาด")
        Else
            ' A successful delete reloads the list so the removed order disappears.
            Call Get_Data_To_GridView1()
            M_cd.msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
        End If
    End Sub
    Private Sub btn_print_order_detail_Click(sender As Object, e As EventArgs) Handles btn_print_order_detail.Click
        Call Print_order_detail()

    End Sub
    Private Sub Print_order_detail()
        ' Prints using whatever order_id the last row click stored.
        M_bil.Fuc_Print_order_form_customer(order_id)
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        ' The captions are reset every time the menu opens because the restricted branch adds a
        ' suffix. Without the reset, the restricted text would stay after access was granted.
        btn_edit.Text = "2. แก้ไขข้อมูล"
        btn_delete.Text = "3. ลบออก"

        ' A single permission key controls both edit and delete. Without it, both items stay
        ' visible but disabled.
        If M_permiss.HasPermission("Chk_19") Then
            btn_edit.Enabled = True
            btn_delete.Enabled = True

        Else
            btn_edit.Enabled = False
            btn_delete.Enabled = False
            btn_edit.Text = "2. แก้ไขข้อมูล(จำกัดสิทธิ์)"
            btn_delete.Text = "3. ลบออก(จำกัดสิทธิ์)"
        End If

    End Sub
End Class
