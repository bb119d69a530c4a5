''' <summary>
''' Lists material order bills for a date range, joined with their stock coils and raw-material
''' details, filtered by a free-text search and an optional location. Users open new orders and
''' edit, delete or print existing ones from a context menu. Get_Data_To_GridView1 is the one reload
''' path: form activation, a location change, Enter in the search box, the search button and a
''' successful delete all call it. A grid click stores the clicked row's hidden bill_order_id in a
''' form field, and the edit, delete and print handlers look the order up from that field. The
''' frm_material_order dialog is shared by new and edit modes, and its confirm button caption and
''' colour tell the two apart.
''' </summary>
Public Class frm_material_order_list
    ''' <summary>
    ''' Re-entrancy guard for the Activated handler. It is set for the length of one reload so that
    ''' an activation raised during that reload returns at once.
    ''' </summary>
    Dim activating As Boolean = False
    ''' <summary>
    ''' Order id of the last clicked grid row, taken from hidden column 1. The menu opens only when
    ''' it is not empty. Edit, delete and print each query tbl_material_order with it, so it must
    ''' name an existing order before those handlers run.
    ''' </summary>
    Dim bill_order_id As String
    Private Sub frm_material_order_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The list defaults to the current month, from its first day to its last.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        With Me.DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            .SelectionMode = DataGridViewSelectionMode.FullRowSelect

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            ' Column 1 is hidden because it only carries bill_order_id for the click handler.
            ' Column 2 holds the 1-based row number.
            .Columns(0).Width = 40
            .Columns(1).Visible = False
            .Columns(2).Width = 40
        End With
    End Sub
    ''' <summary>
    ''' A right click makes the cell under the pointer current and selects its row, so the
    ''' highlighted row matches the row the context menu acts on.
    ''' </summary>
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim HTI As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
            If (HTI.Type = DataGridViewHitTestType.Cell) Then
                DataGridView1.CurrentCell = DataGridView1.Rows(HTI.RowIndex).Cells(HTI.ColumnIndex)
                DataGridView1.Rows(HTI.RowIndex).Selected = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Resets the shared order dialog, generates a new number, clears its grid and sets the confirm
    ''' caption to the save text in blue for new mode. ShowDialog blocks until the dialog closes,
    ''' and the Activated reload then refreshes this list.
    ''' </summary>
    Private Sub Btn_Open_New_Click(sender As Object, e As EventArgs) Handles Btn_Open_New.Click
        With frm_material_order
            Call .Clear_TextBox()
            Call .genarate_Auto_number()
            Call .Clear_datagriview()
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue
            Call .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Runs every time the form regains focus, including when the order dialog closes, so the list
    ''' refreshes after a save. It keeps the chosen location while that location is still listed.
    ''' </summary>
    Private Sub frm_material_order_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Closing a message box shown during this reload re-activates the form; that activation
        ' does not reload again.
        If activating Then Exit Sub
        activating = True
        ' The current text is kept so the user's location choice survives the combo being
        ' refilled.
        Dim selLocation As String = Combo_location.Text
        M_cd.Sql = "select Distinct location from tbl_material_stock  Order by location ASC"
        Call M_cd.cmd_excuteComboBoxAndListBox(Combo_location)
        ' The "all locations" entry is added after the distinct locations, so it appears last in
        ' the list.
        Combo_location.Items.Add("ทั้งหมด")
        ' If the remembered location no longer exists in stock, for example after its last stock
        ' row was deleted, the filter falls back to all locations.
        If Not Combo_location.Items.Contains(selLocation) Then selLocation = "ทั้งหมด"
        Combo_location.Text = selLocation

        Call Get_Data_To_GridView1()
        activating = False
    End Sub

    Private Sub Combo_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_location.SelectedIndexChanged
        ' Reloads only while the combo has focus. Text set by code while the combo is unfocused,
        ' as in Activated, does not start a second reload.
        If Combo_location.Focused = True Then
            Call Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            ' Marking the key handled stops the text box from processing the Enter any further.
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
                ' Both bounds are formatted by M_gn and placed in the query as quoted literals.
                ' SQL Between includes both ends.
                Dim Date_1 As String = M_gn.GetdateStart(Me.DateTimePicker1.Value)
                Dim Date_2 As String = M_gn.GetdateStart(Me.DateTimePicker2.Value)
                ' The single search term is matched as a substring against seven columns. With an
                ' empty box every pattern becomes '%%', so any row with a non-null value in one of
                ' those columns passes.
                Dim Search_txt As String = M_gn.real_escape_string(Txt_Search.Text)
                Dim where_txt As String = "MOR.bill_date Between '" & Date_1 & "' AND '" & Date_2 & "' 
                    AND (bill_number Like '%" & Search_txt & "%'
                    OR material_code Like '%" & Search_txt & "%'
                    OR material_name Like '%" & Search_txt & "%'
                    OR material_spec Like '%" & Search_txt & "%'
                    OR material_size Like '%" & Search_txt & "%'
                    OR location Like '%" & Search_txt & "%'
                    OR coil_number Like '%" & Search_txt & "%')"
                ' The "all" entry skips the location filter. Otherwise single quotes in the
                ' location are doubled so the literal stays closed.
                If Me.Combo_location.Text <> "ทั้งหมด" Then
                    where_txt &= String.Format(" AND MST.location = '{0}'", Replace(Combo_location.Text, "'", "''"))
                End If
                ' LEFT joins keep orders that have no stock rows; their material columns come back
                ' empty. An order with several stock coils appears once per coil. Newest bill
                ' numbers sort first.
                M_cd.Sql = String.Format("SELECT
                    MOR.bill_order_id,
                    MOR.bill_number,
                    MOR.bill_date,
                    MOR.bill_weight_befor,
                    MOR.bill_location_befor,
                    MOR.bill_remark,
                    MOR.bill_user,
                    MST.coil_number,
                    MST.location,
                    MST.quantity_out,
                    MST.material_id,
                    MR.material_code,
                    MR.material_name,
                    MR.material_spec,
                    MR.material_size,
                    MR.material_width_mm,
                    MR.material_unit
                FROM
                    dbo.tbl_material_order AS MOR
                LEFT OUTER JOIN
                    dbo.tbl_material_stock AS MST ON MOR.bill_number = MST.bill_receiv_order_number
                LEFT OUTER JOIN
                    dbo.tbl_material_raw AS MR ON MST.material_id = MR.material_id
                    WHERE {0} ORDER BY MOR.bill_number DESC, MOR.bill_order_id DESC, MST.coil_number ASC, MR.material_code ASC", where_txt)
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                ' Old rows are cleared before refilling, so each reload replaces the grid rather
                ' than appending to it.
                .Rows.Clear()

                If dt.Rows.Count > 0 Then
                    For z As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(z).Height = 28
                        .Rows(z).Cells(1).Value = dt.Rows(z)("bill_order_id").ToString()
                        ' Row number is z + 1, so the first data row shows 1.
                        .Rows(z).Cells(2).Value = z + 1
                        .Rows(z).Cells(3).Value = dt.Rows(z)("location").ToString()
                        .Rows(z).Cells(4).Value = dt.Rows(z)("coil_number").ToString()
                        ' Shows the bill date as day, abbreviated month and two-digit year.
                        .Rows(z).Cells(5).Value = Format(dt.Rows(z)("bill_date"), "dd MMM yy").ToString()
                        .Rows(z).Cells(6).Value = dt.Rows(z)("bill_number").ToString()
                        .Rows(z).Cells(7).Value = dt.Rows(z)("material_code").ToString()
                        .Rows(z).Cells(8).Value = dt.Rows(z)("material_name").ToString()
                        .Rows(z).Cells(9).Value = dt.Rows(z)("material_spec").ToString()
                        .Rows(z).Cells(10).Value = dt.Rows(z)("material_size").ToString()
                        .Rows(z).Cells(11).Value = dt.Rows(z)("material_width_mm").ToString()
                        ' A missing quantity_out shows as 0. Values are rounded to whole numbers
                        ' with thousand separators, so 1234.6 displays as "1,235".
                        .Rows(z).Cells(12).Value = If(IsDBNull(dt.Rows(z)("quantity_out")), 0.0, CDbl(dt.Rows(z)("quantity_out"))).ToString("#,##0")
                        .Rows(z).Cells(13).Value = dt.Rows(z)("material_unit").ToString()
                        .Rows(z).Cells(14).Value = dt.Rows(z)("bill_remark").ToString()
                        .Rows(z).Cells(15).Value = dt.Rows(z)("bill_user").ToString()

                        .Rows(z).Cells(3).Style.ForeColor = Color.Blue
                        .Rows(z).Cells(4).Style.ForeColor = Color.Blue
                        .Rows(z).Cells(6).Style.ForeColor = Color.Blue
                        .Rows(z).Cells(12).Style.ForeColor = Color.Blue
                    Next
                End If
                ' The sum of column 12 is taken before the total row is added, so the total does
                ' not count itself.
                Dim Total_ As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 12)
                Dim num_format As String = "###,###,##0"
                ' Rows.Count equals the index the next added row takes, so i addresses the total
                ' row added below.
                Dim i As Integer = DataGridView1.Rows.Count
                .Rows.Add()
                .Rows(i).Height = 25
                ' The "total" label sits in column 11, right-aligned next to the sum in column 12.
                .Rows(i).Cells(11).Value = "ยอดรวม"
                .Rows(i).Cells(11).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(i).Cells(12).Value = Format(Total_, num_format)
                ' The loop starts at column 1, so column 0 of the total row keeps the normal font
                ' while every other cell is bold.
                For z As Integer = 1 To .Columns.Count - 1
                    .Rows(i).Cells(z).Style.Font = New Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
                Next

                'sum ใส่สีเทา
                For S As Integer = 0 To (.Columns.Count - 1)
                    .Rows(i).Cells(S).Style.BackColor = Color.LightGray
                Next
            End With
        Catch ex As Exception
            ' Any failure during the query or the fill is reported with its message instead of
            ' being raised. Rows added before the failure stay in the grid.
            Call M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Sits outside the Try, so the wait cursor is reset whether the load succeeded or failed.
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Header clicks have a row or column index of -1 and are ignored. Every other cell click
    ''' records the row's order id before deciding whether to show the menu.
    ''' </summary>
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        If e.RowIndex >= 0 Then
            If e.ColumnIndex >= 0 Then
                With Me.DataGridView1
                    Dim CountRow As Integer = .Rows.Count
                    Me.bill_order_id = ""
                    ' The total row has no value in column 1. Assigning Nothing to the string and
                    ' comparing it with "" counts as equal in VB, so no menu opens for that row.
                    Me.bill_order_id = .Rows(e.RowIndex).Cells(1).Value

                    Dim pos As Point = New Point(MousePosition.X, MousePosition.Y)

                    If e.Button = Windows.Forms.MouseButtons.Left Then

                        ' A left click opens the menu only on the column whose header is "...". A
                        ' right click opens it on any cell.
                        If .Columns(e.ColumnIndex).HeaderText = "..." Then
                            If Me.bill_order_id <> "" Then
                                ContextMenuStrip1.Show(pos)  'แสดงตำแหน่ง เมาส์ของเรา 
                            End If
                        End If

                    ElseIf e.Button = Windows.Forms.MouseButtons.Right Then

                        If e.Button = Windows.Forms.MouseButtons.Right Then
                            If Me.bill_order_id <> "" Then
                                ContextMenuStrip1.Show(pos)  'แสดงตำแหน่ง เมาส์ของเรา 
                            End If
                        End If

                    End If
                End With
            End If
        End If
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click

        ' The bill number is read from the first matching row. An id with no order row makes
        ' Rows(0) fail.
        M_cd.Sql = String.Format("select * from tbl_material_order Where bill_order_id='" & Replace(Me.bill_order_id, "'", "''") & "'")
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        Dim bill_number As String = dt.Rows(0)("bill_number").ToString
        'ตรวจสอบ ถ้าขนของหมดแล้ว จะไม่สามารถแก้ไขเอกสารได้ ต้องลบทิ้ง หรือยกเลิก
        M_cd.Sql = "select * from tbl_product_order where bill_refereceNo='" & Replace(bill_number, "'", "''") & "'"
        Dim dtcheck As DataTable = M_cd.cmd_excuteTeDataTable()
        ' Once any product order names this bill number as its reference, editing is refused. The
        ' message names the first referencing bill.
        If dtcheck.Rows.Count > 0 Then
            M_cd.msg_confirm("ไม่สามารถแก้ไขข้อมูล (" & bill_number & ") ได้ ! " & vbNewLine & vbNewLine & "เนื่องจากได้นำวัตถุดีบไปแปรรูปแล้ว (" & dtcheck.Rows(0)("bill_number").ToString & ")", "แจ้งเตือน")
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        With frm_material_order

            ' The same joins as the list are used, but only the first returned row fills the
            ' dialog. For an order with several coils, the dialog shows the first coil only.
            M_cd.Sql = String.Format("select MOR.* ,
                    MST.coil_number,
                    MST.location,
                    MST.quantity_out,
                    MR.*  
                    from tbl_material_order MOR 
                    LEFT JOIN tbl_material_stock MST ON MOR.bill_number=MST.bill_receiv_order_number 
                    LEFT JOIN tbl_material_raw MR ON MST.material_id=MR.material_id
                    Where MOR.bill_order_id='" & Replace(Me.bill_order_id, "'", "''") & "'")
            Dim dt2 As DataTable = M_cd.cmd_excuteTeDataTable()
            .lbl_bill_order_id.Text = dt2.Rows(0)("bill_order_id").ToString
            .lbl_material_id.Text = dt2.Rows(0)("material_id").ToString
            .txt_mat_source.Text = dt2.Rows(0)("material_source").ToString
            .txt_mat_supplier.Text = dt2.Rows(0)("material_supplier").ToString
            .txt_quantity_balance.Text = CDbl(dt2.Rows(0)("bill_weight_befor")).ToString("#,##0.00")
            ' The before-location box is filled from the stock row's location column.
            .txt_location_befor.Text = dt2.Rows(0)("location").ToString

            .txt_bill_number.Text = dt2.Rows(0)("bill_number").ToString
            ' The bill number is locked so an edit cannot move the order to another number.
            .txt_bill_number.Enabled = False
            ' The date is converted from its string form, so parsing follows the current culture.
            .DateTimePicker1.Value = CDate(dt2.Rows(0)("bill_date").ToString)
            .txt_material_code.Text = dt2.Rows(0)("material_code").ToString
            .txt_name.Text = dt2.Rows(0)("material_name").ToString
            .txt_spec_mat.Text = dt2.Rows(0)("material_spec").ToString
            .txt_size.Text = dt2.Rows(0)("material_size").ToString
            .txt_width_mm.Text = dt2.Rows(0)("material_width_mm").ToString
            .txt_coil_number.Text = dt2.Rows(0)("coil_number").ToString
            .txt_bill_remark.Text = dt2.Rows(0)("bill_remark").ToString

            'โชว sliter เฮีย
            M_cd.Sql = String.Format("select MSTP.* ,MRP.processed_code,MRP.processed_name,
                    MRP.processed_spec,MRP.processed_size,MRP.processed_width_mm 
                    from tbl_material_stock_processed MSTP 
		            LEFT JOIN tbl_material_raw_processed MRP ON MSTP.processed_id=MRP.processed_id
                    Where MSTP.bill_number='" & Replace(dt2.Rows(0)("bill_number").ToString, "'", "''") & "'")
            Dim dt3 As DataTable = M_cd.cmd_excuteTeDataTable()


            With .DataGridView1
                .Rows.Clear()
                If dt3.Rows.Count > 0 Then
                    For z As Integer = 0 To dt3.Rows.Count - 1
                        .Rows.Add()
                        .Rows(z).Height = 28
                        .Rows(z).Cells(1).Value = dt3.Rows(z)("processed_id").ToString
                        .Rows(z).Cells(2).Value = z + 1
                        .Rows(z).Cells(3).Value = dt3.Rows(z)("processed_code").ToString
                        .Rows(z).Cells(4).Value = dt3.Rows(z)("processed_name").ToString
                        .Rows(z).Cells(5).Value = dt3.Rows(z)("processed_spec").ToString
                        .Rows(z).Cells(6).Value = dt3.Rows(z)("processed_size").ToString
                        .Rows(z).Cells(7).Value = dt3.Rows(z)("processed_width_mm").ToString
                        .Rows(z).Cells(8).Value = dt3.Rows(z)("processed_remark").ToString

                        ' Each row gets its own combo cell with the fixed location choices. The
                        ' cell's value is set from the stored processed_location.
                        Dim Cell5 As New DataGridViewComboBoxCell
                        With Cell5
                            .FlatStyle = FlatStyle.System
                            .Items.AddRange(New Object() {"Slit", "TM2", "TM3", "TM4", "TM5"})
                            .Value = dt3.Rows(z)("processed_location").ToString
                        End With
                        .Item(9, z) = Cell5

                        .Rows(z).Cells(10).Value = dt3.Rows(z)("processed_tap_qty").ToString
                        .Rows(z).Cells(11).Value = dt3.Rows(z)("processed_weight_unit").ToString

                        .Rows(z).Cells(12).Value = CDbl(dt3.Rows(z)("quantity_in")).ToString("#,##0")

                        .Rows(z).Cells(12).Style.ForeColor = Color.Blue
                        ' Columns 2 to 7 are shaded to set the read-only description cells apart
                        ' from the editable ones.
                        .Rows(z).Cells(2).Style.BackColor = System.Drawing.Color.WhiteSmoke
                        .Rows(z).Cells(3).Style.BackColor = System.Drawing.Color.WhiteSmoke
                        .Rows(z).Cells(4).Style.BackColor = System.Drawing.Color.WhiteSmoke
                        .Rows(z).Cells(5).Style.BackColor = System.Drawing.Color.WhiteSmoke
                        .Rows(z).Cells(6).Style.BackColor = System.Drawing.Color.WhiteSmoke
                        .Rows(z).Cells(7).Style.BackColor = System.Drawing.Color.WhiteSmoke
                    Next
                End If
            End With

            ' The dialog's totals are recomputed after its grid is filled, so they match the
            ' loaded lines.
            Call .Sum_total_DataGridView()

            ' A red edit caption marks edit mode, in contrast to the blue save caption set for new
            ' orders.
            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red
            Call .ShowDialog()
        End With

    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        ' Repeats the edit handler's lookup and product-order check, so an order whose material
        ' has been processed cannot be deleted either.
        M_cd.Sql = String.Format("select * from tbl_material_order Where bill_order_id='" & Replace(Me.bill_order_id, "'", "''") & "'")
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        Dim bill_number As String = dt.Rows(0)("bill_number").ToString
        'ตรวจสอบ ถ้าขนของหมดแล้ว จะไม่สามารถแก้ไขเอกสารได้ ต้องลบทิ้ง หรือยกเลิก
        M_cd.Sql = "select * from tbl_product_order where bill_refereceNo='" & Replace(bill_number, "'", "''") & "'"
        Dim dtcheck As DataTable = M_cd.cmd_excuteTeDataTable()
        If dtcheck.Rows.Count > 0 Then
            M_cd.msg_confirm("ไม่สามารถแก้ไขข้อมูล (" & bill_number & ") ได้ ! " & vbNewLine & vbNewLine & "เนื่องจากได้นำวัตถุดีบไปแปรรูปแล้ว (" & dtcheck.Rows(0)("bill_number").ToString & ")", "แจ้งเตือน")
            Exit Sub
        End If

        ' Nothing is deleted unless the user confirms.
        If M_cd.confirm("คุณต้องการลบรายการ ( " & bill_number & " ) " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor

        ' Deletes by bill number rather than by id, so every order row sharing this bill number is
        ' removed.
        M_cd.Sql = "delete from tbl_material_order where bill_number='" & Replace(bill_number, "'", "''") & "'"
        ' Zero affected rows means no order was deleted. Stock and processed rows are then left
        ' untouched and an error is shown.
        If M_cd.cmd_excuteNonquery() = 0 Then
            Call M_cd.msg_error("ไม่สามารถลบข้อมูล (" & bill_number & ") ได้ !", "ผิดพลาด")
        Else
            'ลบที่เกี่ยวข้องกับ stock ทิ้งด้วย
            M_cd.Sql = "select count (*) from tbl_material_stock where bill_receiv_order_number='" & Replace(bill_number, "'", "''") & "'"
            ' The count is checked first so the related stock delete runs only when matching rows
            ' exist.
            If M_cd.cmd_excuteScalar() > 0 Then
                M_cd.Sql = "delete from tbl_material_stock where bill_receiv_order_number='" & Replace(bill_number, "'", "''") & "'"
                M_cd.cmd_excuteNonquery()
            End If
            M_cd.Sql = "select count (*) from tbl_material_stock_processed where bill_number='" & Replace(bill_number, "'", "''") & "'"
            If M_cd.cmd_excuteScalar() > 0 Then
                M_cd.Sql = "delete from tbl_material_stock_processed where bill_number='" & Replace(bill_number, "'", "''") & "'"
                M_cd.cmd_excuteNonquery()
            End If

            ' The list is reloaded before the success message, so the deleted rows are already
            ' gone when the user reads it.
            Call Get_Data_To_GridView1()
            Call M_cd.msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
        End If
    End Sub

    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        ' Printing looks up the bill number from the stored id and passes it to the print routine.
        M_cd.Sql = String.Format("select * from tbl_material_order Where bill_order_id='" & Replace(Me.bill_order_id, "'", "''") & "'")
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        Dim bill_number As String = dt.Rows(0)("bill_number").ToString
        Call M_bil.Fuc_Print_material_order(bill_number)
    End Sub
    '---------------------------------------------------
    'ฟังก์ชั่นกำหนดสิทธิการใช้งานของพนักงาน
    '---------------------------------------------------
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Captions are reset on every opening, because an earlier opening without permission
        ' appended the restricted suffix to them.
        Me.btn_edit.Text = "2. แก้ไขข้อมูล"
        Me.btn_delete.Text = "3. ลบออก"
        ' Edit and delete both depend on the one permission key, and print stays available either
        ' way.
        If M_permiss.HasPermission("Chk_19") Then
            Me.btn_edit.Enabled = True
            Me.btn_delete.Enabled = True
        Else
            Me.btn_edit.Enabled = False
            Me.btn_delete.Enabled = False
            Me.btn_edit.Text = "2. แก้ไขข้อมูล(จำกัดสิทธิ์)"
            Me.btn_delete.Text = "3. ลบออก(จำกัดสิทธิ์)"
        End If
    End Sub

End Class
