' Lists received raw-material coils for a chosen date range, optional location and free-text
' search, and gives each row a context menu to edit, delete or print its receiving bill. The
' Activated handler and the search controls all refill the grid through Get_Data_To_GridView1,
' which joins the received, stock, raw-material and supplier tables and adds a bold grey total row
' at the end. A cell click stores the row's hidden bill_receiv_id and its coil number in form
' fields. The edit, delete and print handlers read those fields, so the menu only opens once a
' data row has set them. Edit and new entry both fill and open the shared frm_material_received
' form, and edit locks its field groups once the coil appears in tbl_material_stock_processed.
Imports System.IO

Public Class frm_material_received_list
    ''' <summary>
    ''' True only while the Activated handler is reloading the location list and grid; the handler
    ''' sets it back to False when it finishes.
    ''' </summary>
    Dim activating As Boolean = False

    ''' <summary>
    ''' Set by DataGridView1_CellMouseClick from the clicked row and read by the edit, delete and
    ''' print handlers, so those handlers act on whichever row was clicked last.
    ''' </summary>
    Dim bill_receiv_id, coil_number As String 'เลขที่เก็บในตาราง รับเข้า
    Private Sub frm_material_received_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With Me
            ' The default filter covers the current calendar month, from its first day to its
            ' last.
            .DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
            .DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

            '// กำหนดรูปแบบ DataGrid
            With .DataGridView1
                .Font = New Font("Tahoma", 10, FontStyle.Regular) 'ฟอนต์ข้างใน
                .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular) 'กำหนดขนาดตัวอักษร
                .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
                ' Column 1 is hidden because it only carries bill_receiv_id for the click handler.
                ' Column 2 shows the running row number.
                .Columns(0).Width = 40
                .Columns(1).Visible = False
                .Columns(2).Width = 50
            End With

        End With

    End Sub

    ''' <summary>
    ''' Right-clicking a cell makes it current and selects its row, so the highlighted row is the
    ''' one the context menu acts on.
    ''' </summary>
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        'ตรวจสอบพารามิเตอร์ e คือปุ่มแรก ที่เลือกเป็น triggers เพื่อเรียกใช้ ContextMenuStrip ของตัวเอง
        If e.Button = MouseButtons.Right Then 'e.button เลือกเฉพาะ เมาส์ปุ่มขวา
            Dim hti As DataGridView.HitTestInfo : hti = DataGridView1.HitTest(e.X, e.Y) 'ตำแหน่งที่ Click
            If hti.Type = DataGridViewHitTestType.Cell Then 'เลือกเฉพาะ Cell
                DataGridView1.CurrentCell = DataGridView1.Rows(hti.RowIndex).Cells(hti.ColumnIndex)
                DataGridView1.Rows(hti.RowIndex).Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' frm_material_received is reused for both new entry and editing, and editing can leave it
    ''' disabled and red-labelled. Each field group, the warning label and the confirm button are
    ''' therefore reset here before the form is shown for a new bill.
    ''' </summary>
    Private Sub Btn_Open_New_Click(sender As Object, e As EventArgs) Handles Btn_Open_New.Click
        With frm_material_received
            .Clear_TextBox()  'เคลียร์ค่าใน texbox
            .genarate_Auto_number()
            ' The location combo on the entry form is refilled from the distinct locations already
            ' in stock, so it only offers places that have been used before.
            M_cd.Sql = "select Distinct location from tbl_material_stock  Order by location ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_location) 'เพิ่มสถานที่เก็บวัตถุดิบ

            .PictureBox1.Image = Nothing
            .lbl_pictrue_name.Text = "" 'ที่เก็บรูป

            .lbl_alert_non_edit.Visible = False
            .btn_confirm.Text = "บันทึกข้อมูล"
            .btn_confirm.ForeColor = Color.Blue

            .GroupDL.Enabled = True
            .GroupNumber.Enabled = True
            .GroupCoil_detail.Enabled = True
            .GroupCoil_weiqth.Enabled = True
            .Group_location.Enabled = True

            ' ShowDialog blocks until the entry form closes. Returning here re-activates this
            ' form, and the Activated handler then reloads the grid.
            .ShowDialog()
        End With
    End Sub

    Private Sub frm_supplier_list_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Closing a message box shown during this reload re-activates the form; that activation
        ' does not reload again.
        If activating Then Exit Sub
        activating = True
        ' The current choice is saved before the combo is refilled so it can be restored
        ' afterwards. On first activation the text is empty and not in the list, so it falls back
        ' to the "all" entry.
        Dim selLocation As String = Combo_location.Text
        M_cd.Sql = "select Distinct location from tbl_material_stock  Order by location ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Combo_location) 'เพิ่มสถานที่เก็บวัตถุดิบ

        ' The "all" entry is added after the database locations, so it always sits at the end of
        ' the list. Choosing it skips the location filter in Get_Data_To_GridView1.
        Combo_location.Items.Add("ทั้งหมด")
        If Not Combo_location.Items.Contains(selLocation) Then selLocation = "ทั้งหมด"
        ' Setting Text while the combo has no focus does not trigger a second reload, because
        ' SelectedIndexChanged only reloads for a focused combo.
        Combo_location.Text = selLocation

        Get_Data_To_GridView1()
        activating = False
    End Sub

    Private Sub Combo_location_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_location.SelectedIndexChanged
        ' The focus check limits reloads to user selections, not changes made by code such as the
        ' Activated handler.
        If Combo_location.Focused = True Then
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is the Enter key. Marking it handled keeps the key from reaching the text box
        ' before the search runs.
        If e.KeyChar = Chr(13) Then
            e.Handled = True 'ให้หยุดการทำงาน
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' Rebuilds the whole grid from the database using the date pickers, the search text and the
    ''' location combo, then appends a total row for column 14.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                Dim date_start As String = M_gn.GetdateStart(DateTimePicker1.Value)
                Dim date_end As String = M_gn.GetdateStart(DateTimePicker2.Value)
                Dim take_search As String = M_gn.real_escape_string(Txt_Search.Text)

                ' The date range is always applied. The escaped search text is matched as a
                ' substring in any of nine columns, so an empty box gives '%%', which matches
                ' every non-null value.
                Dim S_take_search As String = "MRV.bill_date Between '" & date_start & "' AND '" & date_end & "' AND (bill_number Like '%" & take_search & "%'
                    OR delivery_number Like '%" & take_search & "%'
                    OR Invoice_number Like '%" & take_search & "%'
                    OR material_code Like '%" & take_search & "%'
                    OR material_name Like '%" & take_search & "%'
                    OR material_spec Like '%" & take_search & "%'
                    OR material_size Like '%" & take_search & "%'
                    OR location Like '%" & take_search & "%'
                    OR coil_number Like '%" & take_search & "%')"

                If Not Combo_location.Text = "ทั้งหมด" Then
                    ' The location filter applies to the stock table's location, unless the "all"
                    ' entry is selected.
                    S_take_search += String.Format(" AND MST.location = '{0}'", M_gn.real_escape_string(Combo_location.Text))
                End If
                ' The inner joins drop any received bill that has no matching stock, raw-material
                ' or supplier row. Because a bill joins to every stock row sharing its bill
                ' number, the grid gets one row per coil, sorted newest bill first and then by
                ' coil.
                M_cd.Sql = String.Format("SELECT 
                    MRV.bill_receiv_id, 
                    MRV.bill_number, 
                    MRV.supplier_id, 
                    MRV.bill_date,
                    MRV.delivery_number, 
                    MRV.Invoice_number, 
                    MRV.bill_remark, 
                    MRV.bill_user,   
	                SUP.supplier_name, 
	                SUP.supplier_phone, 
                    MR.material_code, 
                    MR.material_name, 
                    MR.material_spec, 
                    MR.material_size, 
                    MR.material_source, 
                    MR.material_supplier,
	                MST.material_id, 
                    MST.coil_number, 
                    MST.location, 
                    MST.quantity_in, 
                    MST.quantity_out, 
                    MST.quantity_balance 
                FROM 
                    dbo.tbl_material_received AS MRV 
                INNER JOIN
                    dbo.tbl_material_stock AS MST 
                    ON MRV.bill_number = MST.bill_receiv_order_number 
                INNER JOIN
                    dbo.tbl_material_raw AS MR 
                    ON MST.material_id = MR.material_id
                INNER JOIN
                    dbo.tbl_supplier AS SUP 
                    ON MRV.supplier_id = SUP.supplier_id
                    WHERE {0} ORDER BY MRV.bill_number DESC, MRV.bill_receiv_id DESC, MST.coil_number ASC, MR.material_code ASC", S_take_search)

                ' The grid is cleared only after the query returns, so a failed query leaves the
                ' previous rows on screen and the Catch block shows the error.
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
                .Rows.Clear() 'ล้างข้อมูล

                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        .Rows(i).Cells(1).Value = dt.Rows(i).Item("bill_receiv_id").ToString()
                        .Rows(i).Cells(2).Value = i + 1 'ลำดับ
                        .Rows(i).Cells(3).Value = dt.Rows(i).Item("location").ToString()
                        .Rows(i).Cells(4).Value = dt.Rows(i).Item("coil_number").ToString()
                        ' A bill date is shown as, for example, "05 Mar 24".
                        .Rows(i).Cells(5).Value = Format(dt.Rows(i).Item("bill_date"), "dd MMM yy").ToString
                        .Rows(i).Cells(6).Value = dt.Rows(i).Item("bill_number").ToString()
                        .Rows(i).Cells(7).Value = dt.Rows(i).Item("supplier_name").ToString() + " " + dt.Rows(i).Item("supplier_phone").ToString()
                        .Rows(i).Cells(8).Value = dt.Rows(i).Item("delivery_number").ToString()
                        .Rows(i).Cells(9).Value = dt.Rows(i).Item("Invoice_number").ToString()
                        .Rows(i).Cells(10).Value = dt.Rows(i).Item("material_code").ToString()
                        .Rows(i).Cells(11).Value = dt.Rows(i).Item("material_name").ToString()
                        .Rows(i).Cells(12).Value = dt.Rows(i).Item("material_spec").ToString()
                        .Rows(i).Cells(13).Value = dt.Rows(i).Item("material_size").ToString()
                        ' Quantity is rounded to a whole number with thousands separators, so
                        ' 12345.6 displays as "12,346".
                        .Rows(i).Cells(14).Value = CDbl(dt.Rows(i).Item("quantity_in")).ToString("#,##0")
                        .Rows(i).Cells(15).Value = dt.Rows(i).Item("bill_remark").ToString()
                        .Rows(i).Cells(16).Value = dt.Rows(i).Item("bill_user").ToString()
                        .Rows(i).Cells(3).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(4).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(6).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(14).Style.ForeColor = Color.Blue
                    Next
                End If

                'FUNC ---- รวม
                Dim Total_M As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 14)
                Dim Col_M As String = "###,###,##0" 'น้ำหนัก

                ' Rows.Count read before Add gives the index of the row that Add creates, which
                ' becomes the total row.
                Dim position As Integer = .Rows.Count
                .Rows.Add()
                .Rows(position).Height = 25
                .Rows(position).Cells(13).Value = "ยอดรวม"
                .Rows(position).Cells(13).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                .Rows(position).Cells(14).Value = Format(Total_M, Col_M)

                ' Bold is applied from column 1 onward, while the grey background below covers
                ' every column, including column 0.
                For c_i As Integer = 1 To .Columns.Count - 1
                    .Rows(position).Cells(c_i).Style.Font = New Font("Tahoma", 10, FontStyle.Bold) 'ฟอนต์ข้างใน
                Next

                For co_in As Integer = 0 To .Columns.Count - 1
                    .Rows(position).Cells(co_in).Style.BackColor = Color.LightGray
                Next

            End With
        Catch ex As Exception
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' Placed after Try/Catch so the wait cursor is reset even when loading fails.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Header clicks (index -1) are ignored.
        If (e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0) Then
            With DataGridView1

                Dim dataGridCount As Integer
                dataGridCount = .Rows.Count

                ' The two fields are cleared first so a stale value from an earlier row is not
                ' kept. Clicking the total row reads Nothing from its empty hidden cell, and VB
                ' treats Nothing as equal to "", so no menu opens for that row.
                bill_receiv_id = ""
                coil_number = ""

                bill_receiv_id = .Rows(e.RowIndex).Cells(1).Value 'bill_receiv_id ใน column ที่ซ่อน
                coil_number = .Rows(e.RowIndex).Cells(4).Value

                Dim Location As Point : Location = New Point(MousePosition.X, MousePosition.Y)
                If (e.Button = MouseButtons.Left) Then
                    ' With the left button, the menu only opens from the column whose header is
                    ' "...". With the right button, any cell of a data row opens it.
                    If .Columns(e.ColumnIndex).HeaderText = "..." Then
                        If Not bill_receiv_id = "" Then
                            ContextMenuStrip1.Show(Location)
                        End If
                    End If
                ElseIf (e.Button = MouseButtons.Right) Then
                    If (e.Button = MouseButtons.Right AndAlso Not bill_receiv_id = "") Then
                        ContextMenuStrip1.Show(Location)
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Relies on bill_receiv_id from the last clicked row. If no tbl_material_received row matches
    ''' it, Rows(0) throws, and nothing here catches that.
    ''' </summary>
    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        M_cd.Sql = String.Format("select * from tbl_material_received Where bill_receiv_id='" & bill_receiv_id & "'")
        Dim order_dt As DataTable = M_cd.cmd_excuteTeDataTable()
        Dim bill_number As String = order_dt.Rows(0).Item("bill_number").ToString()

        Cursor.Current = Cursors.WaitCursor
        With frm_material_received
            ' The LEFT JOINs keep the bill even when stock, material, supplier or picture rows are
            ' missing. Only the first result row fills the form.
            M_cd.Sql = String.Format("select MRV.* , MST.*, Mraw.* ,SPE.*,MRVpic.*
                from tbl_material_received MRV 
                LEFT JOIN tbl_material_stock MST ON MRV.bill_number=MST.bill_receiv_order_number
                LEFT JOIN tbl_material_raw Mraw ON MST.material_id=Mraw.material_id 
				LEFT JOIN tbl_supplier SPE ON MRV.supplier_id=SPE.supplier_id
				LEFT JOIN tbl_material_received_pic MRVpic ON MRV.bill_number=MRVpic.bill_number
                Where MRV.bill_receiv_id='" & bill_receiv_id & "'")
            Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
            .lbl_supplier_id.Text = dt.Rows(0).Item("supplier_id").ToString()
            .lbl_bill_receiv_id.Text = dt.Rows(0).Item("bill_receiv_id").ToString()
            .lbl_material_id.Text = dt.Rows(0).Item("material_id").ToString()
            .txt_supplier_code.Text = dt.Rows(0).Item("supplier_code").ToString()

            .txt_supplier_name.Text = dt.Rows(0).Item("supplier_name").ToString()
            .txt_mat_source.Text = dt.Rows(0).Item("material_source").ToString()
            .txt_mat_supplier.Text = dt.Rows(0).Item("material_supplier").ToString()
            ' Address, phone and tax id are joined directly into one text box, without separators.
            .txt_supplier_add.Text = dt.Rows(0).Item("supplier_add").ToString() + dt.Rows(0).Item("supplier_phone").ToString() + dt.Rows(0).Item("supplier_taxid").ToString() 'ที่อยู่
            .txt_bill_number.Text = dt.Rows(0).Item("bill_number").ToString()
            .txt_bill_number.Enabled = False

            .DateTimePicker1.Value = dt.Rows(0).Item("bill_date").ToString()
            .txt_delivery_number.Text = dt.Rows(0).Item("delivery_number").ToString()
            .txt_Invoice_number.Text = dt.Rows(0).Item("Invoice_number").ToString()

            .txt_material_code.Text = dt.Rows(0).Item("material_code").ToString()
            .txt_name.Text = dt.Rows(0).Item("material_name").ToString()
            .txt_spec_mat.Text = dt.Rows(0).Item("material_spec").ToString()
            .txt_size.Text = dt.Rows(0).Item("material_size").ToString()
            .txt_width_mm.Text = dt.Rows(0).Item("material_width_mm").ToString()

            .txt_coil_number.Text = dt.Rows(0).Item("coil_number").ToString()
            .txt_quantity_in.Text = CDbl(dt.Rows(0).Item("quantity_in")).ToString("#,##0")
            .txt_bill_remark.Text = dt.Rows(0).Item("bill_remark").ToString()

            M_cd.Sql = "select Distinct location from tbl_material_stock  Order by location ASC"
            M_cd.cmd_excuteComboBoxAndListBox(.Combo_location) 'เพิ่มสถานที่เก็บวัตถุดิบ
            .Combo_location.Text = dt.Rows(0).Item("location").ToString() 'เพิ่มสถานที่เก็บวัตถุดิบ

            .PictureBox1.Image = Nothing
            .lbl_pictrue_name.Text = "" 'ที่เก็บรูป
            ' A bill with no stored picture yields DBNull, which cannot be cast to Byte(). The
            ' exception is swallowed and the picture box and name label stay empty.
            Try
                Dim bytes As Byte() = DirectCast(dt.Rows(0)("picture"), Byte())
                .PictureBox1.Image = Image.FromStream(New System.IO.MemoryStream(bytes))
                .lbl_pictrue_name.Text = dt.Rows(0).Item("picture_name").ToString() 'ที่เก็บรูป

            Catch ex As Exception
            End Try
            .btn_confirm.Text = "แก้ไขข้อมูล"
            .btn_confirm.ForeColor = Color.Red

            'เช็คว่า กดไปแบ่ง กถาดยังถ้าเบิกยังไม่มีห้ามไม่ให้แก้ไข 
            M_cd.Sql = "select count (*) from tbl_material_stock_processed where coil_number='" & coil_number & "'"
            ' Once the coil appears in tbl_material_stock_processed, every editable group is
            ' disabled and the warning label is shown, so the form can be viewed but not changed.
            ' Otherwise all groups are re-enabled, because the shared form may still be locked
            ' from an earlier coil.
            If M_cd.cmd_excuteScalar > 0 Then 'ถ้าเบิกแล้วห้ามแก้ไข
                .lbl_alert_non_edit.Visible = True
                .GroupDL.Enabled = False
                .GroupNumber.Enabled = False
                .GroupCoil_detail.Enabled = False
                .GroupCoil_weiqth.Enabled = False
                .Group_location.Enabled = False
            Else
                .lbl_alert_non_edit.Visible = False
                .GroupDL.Enabled = True
                .GroupNumber.Enabled = True
                .GroupCoil_detail.Enabled = True
                .GroupCoil_weiqth.Enabled = True
                .Group_location.Enabled = True
            End If

            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Refuses deletion when the coil has been processed. Otherwise it asks for confirmation,
    ''' deletes the received row, and only if that removes at least one row, deletes the bill's
    ''' stock and picture rows that share its bill number.
    ''' </summary>
    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        M_cd.Sql = String.Format("select * from tbl_material_received Where bill_receiv_id='" & bill_receiv_id & "'")
        Dim order_dt As DataTable = M_cd.cmd_excuteTeDataTable()
        Dim bill_number As String = order_dt.Rows(0).Item("bill_number").ToString()

        'เชื่ค่าว่ามีการเปิดบิบ นำเข้า แบ่งกลุ่มหรือยั่ง 
        M_cd.Sql = "select count (*) from tbl_material_stock_processed where coil_number='" & coil_number & "'"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.msg_confirm("ไม่สามารถลบข้อมูล (" & bill_number & ") ได้ ! " & vbNewLine & vbNewLine & "เนื่องจากได้นำเลขที่ coil (" & coil_number & ") เข้าสู่กระบวนการตัดแบ่งแล้ว", "แจ้งเตือน")
        Else
            If M_cd.confirm("คุณต้องการลบรายการ ( " & bill_number & " ) " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            M_cd.Sql = "delete from tbl_material_received where bill_receiv_id='" & bill_receiv_id & "'"
            ' A zero row count means nothing was deleted. The stock and picture rows are then left
            ' untouched and an error is shown.
            If M_cd.cmd_excuteNonquery = 0 Then
                M_cd.msg_error("ไม่สามารถลบข้อมูล (" & bill_number & ") ได้ !", "ผิดพลาด")
            Else

                'สินค้าหมุนเวียน
                M_cd.Sql = "select count (*) from tbl_material_stock where bill_receiv_order_number='" & bill_number & "'"
                If M_cd.cmd_excuteScalar > 0 Then
                    M_cd.Sql = "delete from tbl_material_stock where bill_receiv_order_number='" & bill_number & "'"
                    M_cd.cmd_excuteNonquery()
                End If

                M_cd.Sql = "select count (*) from tbl_material_received_pic where bill_number='" & bill_number & "'"
                If M_cd.cmd_excuteScalar > 0 Then
                    M_cd.Sql = "delete from tbl_material_received_pic where bill_number='" & bill_number & "'"
                    M_cd.cmd_excuteNonquery()
                End If

                ' The grid is reloaded before the success message so the deleted rows are already
                ' gone when the user reads it.
                Get_Data_To_GridView1()
                M_cd.msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
            End If
        End If

    End Sub

    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click
        Cursor.Current = Cursors.WaitCursor
        ' Looks up the bill number from the stored bill_receiv_id and passes it to the shared
        ' print routine. As with edit, this relies on a row having been clicked first.
        M_cd.Sql = String.Format("select * from tbl_material_received Where bill_receiv_id='" & bill_receiv_id & "'")
        Dim order_dt As DataTable = M_cd.cmd_excuteTeDataTable()
        '-------
        Dim bill_number As String = order_dt.Rows(0).Item("bill_number").ToString()
        M_bil.Fuc_Print_material_received(bill_number)
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Both captions are reset on each opening, so the restricted-access suffix from an earlier
        ' opening does not remain once permission is granted.
        btn_edit.Text = "2. แก้ไขข้อมูล"
        btn_delete.Text = "3. ลบออก"

        ' Edit and delete are enabled together only when the "Chk_19" permission is held. Print is
        ' not affected by this check.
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
