' Records a material order bill: one raw material with its balance, plus a grid of processed
' items, each with a strip count, a weight per strip and a line weight. Editing the grid
' recomputes each line and the total weight. Confirm validates the grid and the balance, then
' inserts a new bill or updates an existing one, chosen by the confirm button's caption. Both
' paths write the bill header first, then Insert_update_stock replaces the bill's stock row and
' Insert_update_stock_slit replaces its processed rows. The last step sets the shared success
' flag, which decides whether the form reports success, prints and closes.
Imports DevExpress.XtraEditors.Controls

Public Class frm_material_order
    ''' <summary>
    ''' Set from hidden cell 1 of the row whose "..." cell was clicked.
    ''' </summary>
    Private rows_id As String
    ''' <summary>
    ''' Set from cell 2 of the clicked row, which btn_delete_Click renumbers as a running line
    ''' number.
    ''' </summary>
    Private material_id As String
    ''' <summary>
    ''' Set from hidden cell 4 and shown only in the delete confirmation.
    ''' </summary>
    Private material_name As String
    ''' <summary>
    ''' Reset to False by btn_confirm_Click before each save and set to True only at the end of
    ''' Insert_update_stock_slit, so any earlier failure in the chain leaves it False.
    ''' </summary>
    Private success As Boolean = False
    ''' <summary>
    ''' Both code boxes are read-only, so their values arrive only from the picker dialog or the
    ''' auto-number button; column indexes here must match those read elsewhere in the form.
    ''' </summary>
    Private Sub frm_material_order_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        txt_material_code.ReadOnly = True
        txt_bill_number.ReadOnly = True
        With Me.DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Width = 40
            .Columns(1).Visible = False
            .Columns(2).Width = 50
            .Columns(4).Visible = False
        End With
    End Sub
    ''' <summary>
    ''' Resets the header fields for a new bill; the two totals are set to "0.00" rather than empty
    ''' so the CDbl calls in btn_confirm_Click can still parse them.
    ''' </summary>
    Friend Sub Clear_TextBox()
        lbl_bill_order_id.Text = ""
        lbl_material_id.Text = ""
        txt_mat_source.Text = ""
        txt_mat_supplier.Text = ""
        txt_bill_number.Text = ""
        DateTimePicker1.Value = Today()
        ' The bill number box is re-enabled here, so a new bill can take a generated number.
        txt_bill_number.Enabled = True
        txt_material_code.Text = ""
        txt_name.Text = ""
        txt_spec_mat.Text = ""
        txt_size.Text = ""
        txt_width_mm.Text = ""
        txt_coil_number.Text = ""
        txt_quantity_balance.Text = "0.00"
        txt_total_weight.Text = "0.00"
        txt_bill_remark.Text = ""
    End Sub
    Private Sub txt_bill_number_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_bill_number.ButtonClick
        genarate_Auto_number()
    End Sub
    ''' <summary>
    ''' Reads the prefix from the first row of tbl_setting and the year-month from the database
    ''' server clock, so the number follows the server date and not the date picker.
    ''' </summary>
    Friend Sub genarate_Auto_number()
        Try
            M_cd.Sql = "Select material_order_bill_number, format(Getdate(),'yyMM','EN') as yyMM, format(Getdate(),'MM','EN') as MM from tbl_setting"
            Dim dt = M_cd.cmd_excuteTeDataTable()
            Dim DateSequence As String = dt.Rows(0)("yyMM")
            Dim MonthNow As String = dt.Rows(0)("MM")

            ' Bills are grouped by the setting prefix and the server month in their number, so a
            ' bill dated into another month still counts toward the current sequence.
            M_cd.connect()
            ' Each query in this form sends its command to Cn when the switch setting is empty and
            ' to Cn2 otherwise.
            M_cd.cmd = New SqlClient.SqlCommand("select TOP(1) (bill_number) as Max_ID from tbl_material_order where bill_number like @prefix ORDER BY bill_number DESC", If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
            ' The LIKE pattern is prefix + yyMM + "-" followed by anything, so only this month's
            ' bills are searched.
            M_cd.cmd.Parameters.AddWithValue("prefix", dt.Rows(0)("material_order_bill_number").ToString + DateSequence + "-%")
            ' ExecuteScalar returns Nothing when no bill matches the pattern, which sends control
            ' to the first-of-month branch below.
            Dim Max_Id As Object = M_cd.cmd.ExecuteScalar()
            M_cd.CloseConnect()
            If Max_Id IsNot Nothing Then
                ' The ORDER BY compares text, so it matches the numeric order only while every
                ' bill in the month has a three-digit suffix.
                ' The next number is the setting prefix, then yyMM, a dash, and the last three
                ' characters of this month's highest bill number plus one, padded to three digits.
                ' If that bill ends in 2405-007, the new one ends in 2405-008.
                Me.txt_bill_number.Text = dt.Rows(0)("material_order_bill_number").ToString + DateSequence + "-" + (CInt(Max_Id.Substring(Max_Id.Length - 3)) + 1).ToString.PadLeft(3, "0")
            Else
                ' With no bill yet this month, the sequence starts at 001.
                Me.txt_bill_number.Text = dt.Rows(0)("material_order_bill_number").ToString + DateSequence + "-" + "001"
            End If
        Catch ex As Exception
            ' Errors are only shown to the user; the bill number box keeps whatever it held
            ' before.
            M_cd.msg_error("สร้าง Auto number ผิดพลาด! " & ex.Message, "ผิดพลาด")
        End Try
    End Sub
    ''' <summary>
    ''' Empties the grid and leaves a single added row at 28 pixels high; rowIndex is read before
    ''' the add so that it points at the added row.
    ''' </summary>
    Friend Sub Clear_datagriview()
        With DataGridView1
            .Rows.Clear()
            Dim rowIndex As Integer = .Rows.Count
            .Rows.Add(1)
            .Rows(rowIndex).Height = 28
        End With
    End Sub
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            With DataGridView1
                ' Only the column whose header is "..." opens the row menu; clicks elsewhere,
                ' including on a header where RowIndex is -1, fall to the empty Catch or do
                ' nothing.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then

                    ' Cells 1, 2 and 4 are kept for the context menu, and material_name is shown in
                    ' the delete confirmation.
                    rows_id = .Rows(e.RowIndex).Cells(1).Value
                    material_id = .Rows(e.RowIndex).Cells(2).Value
                    material_name = .Rows(e.RowIndex).Cells(4).Value
                    Dim pos As New Point(MousePosition.X, MousePosition.Y) ' แสดง แป้นที่ mouse
                    ' MousePosition is in screen coordinates, which is what
                    ' ContextMenuStrip.Show(Point) expects, so the menu opens at the pointer.
                    ContextMenuStrip1.Show(pos)

                End If
            End With
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txt_material_code_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_material_code.ButtonClick
        frm_material_raw_select_order.ShowDialog()
    End Sub
    Private Sub btn_admaterial_processed_Click(sender As Object, e As EventArgs) Handles btn_admaterial_processed.Click
        frm_material_raw_processed_select.ShowDialog()
    End Sub
    ''' <summary>
    ''' Delete is offered only while the grid holds more than one row, so the last remaining row
    ''' cannot be removed from the menu.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        If DataGridView1.Rows.Count > 1 Then
            btn_delete.Enabled = True
        Else
            btn_delete.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Every finished cell edit recomputes all line weights and the total, and may move the current
    ''' cell to the first invalid entry.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Sum_total_DataGridView()
    End Sub
    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        If M_cd.confirm("ลบรายการ ( " & material_name & " ) ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        ' The row removed is the grid's current row; clicking the "..." cell makes that row
        ' current before the menu opens.
        DataGridView1.Rows.RemoveAt(DataGridView1.CurrentRow.Index) ' ลบ แถว
        'ระบบจะทำการ run column ใน DataGried ตั้งแต่ แถว 1 จนถึง แถวสุดท้าย 
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(2).Value = i + 1 ' ให้ column ที่ 2 มีค่า เท่ากับ i+1
        Next
        Sum_total_DataGridView()
    End Sub
    ''' <summary>
    ''' Walks every row, checking strip count (cell 10) and weight per strip (cell 11); the first
    ''' non-numeric cell is selected, a warning is shown and the method stops, leaving later rows
    ''' and the total unchanged.
    ''' </summary>
    Friend Sub Sum_total_DataGridView()
        With DataGridView1
            Try
                For i As Integer = 0 To .Rows.Count - 1
                    If IsNumeric(.Rows(i).Cells(10).Value) = False Then
                        .CurrentCell = .Rows(i).Cells(10)
                        M_cd.msg_confirm("กรุณาระบุจำนวนแถบให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    ElseIf IsNumeric(.Rows(i).Cells(11).Value) = False Then
                        .CurrentCell = .Rows(i).Cells(11)
                        M_cd.msg_confirm("กรุณาระบุน้ำหนัก/แถบให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    End If
                    ' Weight per strip is rewritten as a whole number with thousands separators
                    ' before the product is taken, so the product uses the rounded value: 10
                    ' strips at 12.6 becomes 13, giving a line weight of 130.
                    .Rows(i).Cells(11).Value = CDbl(.Rows(i).Cells(11).Value).ToString("#,##0")
                    .Rows(i).Cells(12).Value = (CDbl(.Rows(i).Cells(10).Value) * CDbl(.Rows(i).Cells(11).Value)).ToString("#,##0")
                Next i
                Try
                    ' The total comes from column 12 of every row; if summing or formatting fails,
                    ' the inner Catch keeps the previous total text.
                    Dim sum = CDbl(M_listview.Sum_Column_DataGridView(DataGridView1, 12))
                    Dim myFormat = "###,###,##0"
                    txt_total_weight.Text = Format(sum, myFormat)
                Catch ex As Exception
                End Try
            Catch ex As Exception
                M_cd.msg_confirm("การระบุข้อมูลไม่ถูกต้อง !" & ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Checks run in order: material chosen, bill number present, material id loaded, then each
    ''' grid row, then total against balance; the first failure shows a warning and stops the save.
    ''' </summary>
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        If txt_material_code.Text = "" Then
            M_cd.msg_confirm("กรุณาเลือกวัตถุดิบ !", "แจ้งเตือน")
            Exit Sub
        ElseIf txt_bill_number.Text = "" Then
            M_cd.msg_confirm("กรุณารันหมายเลขบิล !", "แจ้งเตือน")
            Exit Sub
        ElseIf lbl_material_id.Text = "" Then
            M_cd.msg_confirm("ไม่พบข้อมูล lbl_material_id !", "แจ้งเตือน")
            Exit Sub
        Else
            With DataGridView1
                For i As Integer = 0 To .Rows.Count - 1
                    If IsNumeric(.Rows(i).Cells(10).Value) = False Then
                        .CurrentCell = .Rows(i).Cells(10)
                        M_cd.msg_confirm("กรุณาระบุจำนวนแถบให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    ElseIf CDbl(.Rows(i).Cells(10).Value) < 1 Then
                        .CurrentCell = .Rows(i).Cells(10)
                        M_cd.msg_confirm("กรุณาระบุจำนวนมากกว่า 0 !", "แจ้งเตือน")
                        Exit Sub
                    ElseIf IsNumeric(.Rows(i).Cells(11).Value) = False Then
                        .CurrentCell = .Rows(i).Cells(11)
                        M_cd.msg_confirm("กรุณาระบุน้ำหนัก/แถบให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    ElseIf CDbl(.Rows(i).Cells(11).Value) < 10 Then
                        .CurrentCell = .Rows(i).Cells(11)
                        M_cd.msg_confirm("กรุณาระบุน้ำหนัก/แถบ มากกว่า 10 !", "แจ้งเตือน")
                        Exit Sub
                    End If
                Next
            End With
            ' Both boxes are parsed with CDbl, so they must hold numbers; the formatted total with
            ' thousands separators parses under the current culture.
            If CDbl(txt_total_weight.Text) > CDbl(txt_quantity_balance.Text) Then
                M_cd.msg_confirm("น้ำหนักผลิตภัณท์(kg)ไม่เพียงพอ !" & vbNewLine & vbNewLine &
                                 "น้ำหนักสุทธิ (kg)ไม่ควรมากกว่า น้ำหนักผลิตภัณท์(kg) !",
                                "แจ้งเตือน")
                Exit Sub
            End If
            success = False
            ' The button caption selects the mode: the "save data" caption inserts a new bill and
            ' the "edit data" caption updates the bill identified by lbl_bill_order_id.
            If btn_confirm.Text = "บันทึกข้อมูล" Then

                ' Single quotes in the bill number are doubled so the literal stays inside the SQL
                ' string.
                M_cd.Sql = "select count (*) from tbl_material_order where bill_number='" & txt_bill_number.Text.Replace("'", "''") & "'"
                ' Any existing bill with the same number blocks the insert; the user must generate
                ' or type another number.
                If M_cd.cmd_excuteScalar > 0 Then
                    M_cd.msg_confirm("เลขบิลซ้ำ คุณไม่สามารถเพิ่มเลขบิลซ้ำกันได้ !", "แจ้งเตือน")
                Else
                    If M_cd.confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub Else Insert_into()
                End If
            ElseIf btn_confirm.Text = "แก้ไขข้อมูล" Then
                If lbl_bill_order_id.Text = "" Then
                    M_cd.msg_confirm("ไม่พบข้อมูล lbl_bill_order_id !", "แจ้งเตือน")
                    Exit Sub
                End If
                If M_cd.confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub Else Update_Table()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Writes the header row, then the stock and processed rows through Insert_update_stock, and on
    ''' success refreshes the list form if it is open, prints the bill, clears the fields and
    ''' closes.
    ''' </summary>
    Private Sub Insert_into()

        Try
            Cursor.Current = Cursors.WaitCursor
            M_cd.connect()
            M_cd.Sql = "insert into tbl_material_order (bill_number,bill_date,bill_weight_befor,bill_location_befor,bill_remark,bill_user) values(@bill_number,@bill_date,@bill_weight_befor,@bill_location_befor,@bill_remark,@bill_user)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("bill_number", txt_bill_number.Text)
            M_cd.cmd.Parameters.AddWithValue("bill_date", M_gn.GetdateStart(DateTimePicker1.Value))
            ' The header stores the balance shown at save time as the before weight, not the total
            ' taken from it.
            M_cd.cmd.Parameters.AddWithValue("bill_weight_befor", CDbl(txt_quantity_balance.Text))
            M_cd.cmd.Parameters.AddWithValue("bill_location_befor", txt_location_befor.Text)
            M_cd.cmd.Parameters.AddWithValue("bill_remark", txt_bill_remark.Text)
            ' The user name is read from the main form's label, so Frm_main must be loaded.
            M_cd.cmd.Parameters.AddWithValue("bill_user", Frm_main.Lbl_User_Ful_Name.Text)

            ' Zero affected rows counts as a failure and stops before any stock rows are written.
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            Else
                ' Insert_update_stock shows its own errors and does not throw, so the outcome is
                ' read from the success flag afterward.
                Insert_update_stock()
                If success = True Then
                    If frm_material_order_list.Visible = True Then
                        frm_material_order_list.Get_Data_To_GridView1()
                    End If
                    M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")

                    M_bil.Fuc_Print_material_order(txt_bill_number.Text)

                    Clear_TextBox()
                    Me.Close()
                Else
                    ' Remove the rows this save wrote so the bill number can be saved again.
                    M_cd.connect()
                    ' The three deletes run as one batch in the order processed rows, stock row,
                    ' header, so a retry with the same number passes the duplicate check in
                    ' btn_confirm_Click.
                    M_cd.cmd = New SqlClient.SqlCommand("delete from tbl_material_stock_processed where bill_number=@bill_number; delete from tbl_material_stock where bill_receiv_order_number=@bill_number; delete from tbl_material_order where bill_number=@bill_number", If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
                    M_cd.cmd.Parameters.AddWithValue("bill_number", txt_bill_number.Text)
                    M_cd.cmd.ExecuteNonQuery()
                    M_cd.msg_confirm(" not success บันทึกข้อมูลไม่สำเร็จ ! ( " & txt_bill_number.Text & " )", "แจ้งเตือน")
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            M_cd.msg_confirm("บันทึกข้อมูลผิดพลาด ! (tbl_material_order)" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Only the date, remark and user are changed on the header row; the bill number and before
    ''' weight keep their saved values.
    ''' </summary>
    Private Sub Update_Table()
        Try
            Cursor.Current = Cursors.WaitCursor
            M_cd.connect()
            M_cd.Sql = "Update tbl_material_order set bill_date=@bill_date,bill_remark=@bill_remark,bill_user=@bill_user Where bill_order_id=@bill_order_id"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            ' The id is sent as the label's text, and the update matches on it; zero matched rows
            ' ends the save with a warning.
            M_cd.cmd.Parameters.AddWithValue("bill_order_id", lbl_bill_order_id.Text)
            M_cd.cmd.Parameters.AddWithValue("bill_date", M_gn.GetdateStart(DateTimePicker1.Value))
            M_cd.cmd.Parameters.AddWithValue("bill_remark", txt_bill_remark.Text)
            M_cd.cmd.Parameters.AddWithValue("bill_user", Frm_main.Lbl_User_Ful_Name.Text)
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            Else
                ' Stock and processed rows are rebuilt from the current form contents, since both
                ' stock methods delete the bill's old rows before inserting.
                Insert_update_stock()
                If success = True Then
                    If frm_material_order_list.Visible = True Then
                        frm_material_order_list.Get_Data_To_GridView1()
                    End If
                    M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")

                    M_bil.Fuc_Print_material_order(txt_bill_number.Text)

                    Clear_TextBox()
                    Me.Close()
                Else
                    M_cd.msg_confirm(" not success บันทึกข้อมูลไม่สำเร็จ ! ( " & txt_bill_number.Text & " )", "แจ้งเตือน")
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            M_cd.msg_confirm("แก้ไขข้อมูลผิดพลาด ! (tbl_material_order)" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the bill's single stock row: any rows already under this bill number are deleted,
    ''' then one row with status "order" is inserted for the whole bill.
    ''' </summary>
    Private Sub Insert_update_stock()
        Try
            Cursor.Current = Cursors.WaitCursor
            M_cd.Sql = "select count (*) from tbl_material_stock where bill_receiv_order_number='" & txt_bill_number.Text.Replace("'", "''") & "'"
            If M_cd.cmd_excuteScalar > 0 Then
                ' Deleting first makes a repeated save, such as an edit, replace the stock row
                ' rather than add a second one.
                M_cd.Sql = "delete from tbl_material_stock where bill_receiv_order_number='" & txt_bill_number.Text.Replace("'", "''") & "'"
                M_cd.cmd_excuteNonquery()
            End If
            M_cd.connect()
            M_cd.Sql = "insert into tbl_material_stock (bill_date,status,bill_receiv_order_number,material_id,coil_number,location,quantity_out,quantity_coil_out) values(@bill_date,@status,@bill_receiv_order_number,@material_id,@coil_number,@location,@quantity_out,@quantity_coil_out)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("bill_date", M_gn.GetdateStart_datetime(DateTimePicker1.Value))
            M_cd.cmd.Parameters.AddWithValue("status", "order")
            M_cd.cmd.Parameters.AddWithValue("bill_receiv_order_number", txt_bill_number.Text)
            M_cd.cmd.Parameters.AddWithValue("material_id", lbl_material_id.Text)
            M_cd.cmd.Parameters.AddWithValue("coil_number", txt_coil_number.Text)
            M_cd.cmd.Parameters.AddWithValue("location", txt_location_befor.Text)
            ' The total weight of all grid lines is booked as a single outgoing quantity of one
            ' coil from the chosen material.
            M_cd.cmd.Parameters.AddWithValue("quantity_out", CDbl(txt_total_weight.Text))
            M_cd.cmd.Parameters.AddWithValue("quantity_coil_out", 1)
            ' If the insert affects no rows, the processed rows are never written and success
            ' stays False.
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("อัพเดทจำนวนสต็อก ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            Else
                Insert_update_stock_slit()
            End If
        Catch ex As Exception
            M_cd.msg_confirm("อัพเดทจำนวนสต็อกผิดพลาด ! (tbl_material_stock)" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the bill's processed rows with one row per grid line, using hidden cell 1 as the
    ''' processed id, cell 8 as remark, cell 9 as location, and cells 10 to 12 as strip count,
    ''' weight per strip and line weight.
    ''' </summary>
    Private Sub Insert_update_stock_slit()
        Try
            Cursor.Current = Cursors.WaitCursor
            M_cd.Sql = "select count (*) from tbl_material_stock_processed where bill_number='" & txt_bill_number.Text.Replace("'", "''") & "'"
            If M_cd.cmd_excuteScalar > 0 Then
                M_cd.Sql = "delete from tbl_material_stock_processed where bill_number='" & txt_bill_number.Text.Replace("'", "''") & "'"
                M_cd.cmd_excuteNonquery()
            End If
            With Me.DataGridView1

                ' One connection is opened for the whole loop, and each row gets a new command on
                ' that connection.
                M_cd.connect()
                For i As Integer = 0 To .Rows.Count - 1
                    Dim processed_id As String = .Rows(i).Cells(1).Value
                    Dim rmk As String = .Rows(i).Cells(8).Value
                    Dim location_dest As String = .Rows(i).Cells(9).Value
                    ' These CDbl calls throw on a blank or non-numeric cell; the Catch then
                    ' reports the error and skips setting success.
                    Dim tap_qty = CDbl(.Rows(i).Cells(10).Value)
                    Dim weight_unit = CDbl(.Rows(i).Cells(11).Value)
                    ' Cell 12 holds the text formatted by Sum_total_DataGridView, such as "1,300",
                    ' which CDbl parses back under the current culture.
                    Dim qty = CDbl(.Rows(i).Cells(12).Value)
                    M_cd.Sql = "insert into tbl_material_stock_processed(bill_number,processed_date,coil_number,material_id,processed_id,processed_location,processed_tap_qty,processed_weight_unit,quantity_in,processed_remark) values(@bill_number,@processed_date,@coil_number,@material_id,@processed_id,@processed_location,@processed_tap_qty,@processed_weight_unit,@quantity_in,@processed_remark)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("bill_number", txt_bill_number.Text)
                    M_cd.cmd.Parameters.AddWithValue("processed_date", M_gn.GetdateStart_datetime(DateTimePicker1.Value))
                    M_cd.cmd.Parameters.AddWithValue("material_id", lbl_material_id.Text)
                    M_cd.cmd.Parameters.AddWithValue("coil_number", txt_coil_number.Text)
                    M_cd.cmd.Parameters.AddWithValue("processed_id", processed_id)
                    M_cd.cmd.Parameters.AddWithValue("processed_location", location_dest)
                    M_cd.cmd.Parameters.AddWithValue("processed_tap_qty", tap_qty)
                    M_cd.cmd.Parameters.AddWithValue("processed_weight_unit", weight_unit)
                    M_cd.cmd.Parameters.AddWithValue("quantity_in", qty)
                    M_cd.cmd.Parameters.AddWithValue("processed_remark", rmk)
                    M_cd.cmd.ExecuteNonQuery()
                Next i
            End With
            ' Reached only after every grid row has been inserted, so True means the header, stock
            ' row and all processed rows were written.
            success = True
        Catch ex As Exception
            M_cd.msg_confirm("อัพเดทจำนวนสต็อกผิดพลาด ! (tbl_material_stock_processed)" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
End Class
