' Records a production bill that turns one slit-steel material into products: the user picks the
' source material, the reference orders and a quantity, then fills a grid of output products, and
' the form saves a bill header plus stock rows. Typing the source quantity sets the net weight,
' grid edits recompute the weight of each row and the totals, and confirm only saves when the
' grid's total weight equals that net weight. Saving is a chain: a header insert or update, then
' Insert_update_stock_slit, which calls Insert_update_stock_product. Only that last step sets the
' shared success flag, which the header methods read to decide whether to refresh, print, clear
' and close. Every database call picks Cn or Cn2 from the same setting and goes through the shared
' M_cd.cmd.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient

Public Class frm_product_processing

    ''' <summary>
    ''' Filled from the grid row whose "..." cell was last clicked. material_name supplies the text
    ''' of the delete confirmation.
    ''' </summary>
    Dim rows_id, material_id, material_name As String
    ''' <summary>
    ''' btn_confirm_Click resets this to False before each save. It becomes True only when
    ''' Insert_update_stock_product has written every product row, so the header methods can tell
    ''' whether the whole stock chain finished.
    ''' </summary>
    Dim success As Boolean = False
    Private Sub frm_product_order_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' These fields are filled only through their buttons and selection dialogs, so typing into
        ' them is blocked.
        txt_processed_code.ReadOnly = True
        txt_bill_number.ReadOnly = True
        txt_RefereceNO_slit_number.ReadOnly = True
        txt_RefereceNO_order_number.ReadOnly = True
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns(0).Width = 40
            ' Column 1 is hidden but holds the product id that Insert_update_stock_product saves
            ' as product_id.
            .Columns(1).Visible = False
            .Columns(2).Width = 50
        End With
    End Sub
    ''' <summary>
    ''' Numeric totals are reset to "0.00" rather than blank, so later CDbl calls on
    ''' txt_quantity_balance and txt_total_weight still convert. The grid, coil number, tap quantity
    ''' and location are not touched here.
    ''' </summary>
    Friend Sub Clear_TextBox()
        lbl_bill_order_id.Text = ""
        lbl_processed_id.Text = ""
        txt_bill_number.Text = ""
        ' Today has no time part, so the picker resets to midnight of the current day.
        DateTimePicker1.Value = Today
        txt_bill_number.Enabled = True
        txt_processed_code.Text = ""
        txt_name.Text = ""
        txt_spec_mat.Text = ""
        txt_size.Text = ""
        txt_width_mm.Text = ""
        txt_quantity_balance.Text = "0.00"
        txt_total_weight.Text = "0.00"
        txt_bill_remark.Text = ""
        txt_RefereceNO_slit_number.Text = ""
        txt_RefereceNO_order_number.Text = ""

    End Sub
    Private Sub txt_bill_number_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_bill_number.ButtonClick
        ' Each click builds a fresh number from the database. Nothing is reserved, which is why
        ' btn_confirm_Click checks for a duplicate again before inserting.
        genarate_Auto_number()
    End Sub
    Private Sub txt_bill_number_RefereceNO_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_RefereceNO_slit_number.ButtonClick
        ' The reference box is read-only, so this dialog is the only way its value gets set.
        frm_select_bill_slit_RefereceNO_order.ShowDialog()
    End Sub

    Private Sub txt_RefereceNO_order_number_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_RefereceNO_order_number.ButtonClick
        frm_select_bill_cut_order_RefereceNO.ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens the shared connection and builds a one-parameter command on Cn when the switch setting
    ''' is empty, otherwise on Cn2. It replaces M_cd.cmd each time, so any later code that reads
    ''' M_cd.cmd sees the latest command.
    ''' </summary>
    Private Function Create_Command(sql As String, name As String, value As Object) As SqlCommand
        M_cd.connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlCommand(sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlCommand(sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.AddWithValue(name, value)
        Return M_cd.cmd
    End Function
    ''' <summary>
    ''' Builds the next bill number as setting prefix + server yyMM + "-" + a three-digit counter.
    ''' For example, with prefix "PO" and month "2405", the pattern is "PO2405-%"; if the highest
    ''' match is "PO2405-007", the result is "PO2405-008".
    ''' </summary>
    Friend Sub genarate_Auto_number()
        Try
                ' The date parts come from the database server's clock, not the workstation's.
                ' Only the first row of tbl_setting is read.
                M_cd.Sql = "Select product_order_bill_number, format(Getdate(),'yyMM','EN') as yyMM, format(Getdate(),'MM','EN') as MM from tbl_setting"
                Dim da As DataTable = M_cd.cmd_excuteTeDataTable
                Dim NowYY As String = da.Rows(0)("yyMM")
                Dim NowMM As String = da.Rows(0)("MM")

                ' The month's bills are those whose number carries the prefix and yyMM, whatever
                ' their bill date.
                Dim prefix As String = da.Rows(0)("product_order_bill_number").ToString & NowYY & "-%"
                M_cd.Sql = "select count(bill_number) from tbl_product_order where bill_number like @prefix"
                ' When no bill matches this month's pattern, the counter starts over at 001.
                If Create_Command(M_cd.Sql, "@prefix", prefix).ExecuteScalar > 0 Then
                    ' Sorting text in descending order finds the highest counter because every
                    ' counter is padded to the same three digits.
                    M_cd.Sql = "select TOP(1) (bill_number) as Max_ID from tbl_product_order where bill_number like @prefix ORDER BY bill_number DESC"
                    Dim MX_incoming_number As String = Create_Command(M_cd.Sql, "@prefix", prefix).ExecuteScalar

                    ' Takes the last three characters of the highest number, adds one, and pads
                    ' back to three digits. For example, "007" becomes 8, which becomes "008".
                    txt_bill_number.Text = da.Rows(0)("product_order_bill_number").ToString & NowYY & "-" & (CInt(MX_incoming_number.Substring(MX_incoming_number.Length - 3)) + 1).ToString.PadLeft(3, "0")
                Else
                    txt_bill_number.Text = da.Rows(0)("product_order_bill_number").ToString & NowYY & "-" & "001"
                End If

        Catch ex As Exception
            ' On any failure the bill number keeps its previous text.
            M_cd.msg_error("สร้าง Auto number ผิดพลาด! " + ex.Message, "ผิดพลาด")

        End Try
    End Sub
    ''' <summary>
    ''' Keeps the source quantity between 1 and the remaining amount, and turns it into the net
    ''' weight shown in txt_quantity_balance.
    ''' </summary>
    Private Sub txt_processed_tap_qty_TextChanged(sender As Object, e As EventArgs) Handles txt_processed_tap_qty.TextChanged
        ' The check runs only while the user is typing in the box, so text set by code while the
        ' box is unfocused is accepted without checks.
        If txt_processed_tap_qty.Focused = True Then
            If txt_processed_tap_qty.Text = "" Then
            Else
                If IsNumeric(txt_processed_tap_qty.Text) = False Then
                    ' Setting Text raises TextChanged again while the box still has focus. The
                    ' nested call then validates the new value and recomputes the weight for it.
                    txt_processed_tap_qty.Text = 1
                    txt_processed_tap_qty.Focus()
                Else
                    Dim Quantity As Double = txt_processed_tap_qty.Text
                    ' Tag holds the maximum allowed quantity and must be set by whatever fills
                    ' this field.
                    Dim Max_Quantity As Double = txt_processed_tap_qty.Tag
                    If Quantity <= 0 Then
                        txt_processed_tap_qty.Text = 1
                        M_cd.msg_confirm("กรุณาระบุจำนวนให้มากกว่า 0 !", "แจ้งเตือน")
                        txt_processed_tap_qty.Focus()
                        Exit Sub
                    End If
                    If Quantity > Max_Quantity Then
                        M_cd.msg_confirm("จำนวนคงเหลือ ( " & Max_Quantity & " )" & vbNewLine & "กรุณาระบุจำนวนไม่เกิน " & Max_Quantity.ToString("#,##0") & " !", "แจ้งเตือน")
                        ' The clamped value goes through the same nested TextChanged run, so the
                        ' weight is recomputed for the maximum.
                        txt_processed_tap_qty.Text = Max_Quantity.ToString("#,##0")
                        txt_processed_tap_qty.Focus()
                        Exit Sub
                    End If

                    ' The weight is rounded up to a whole kilogram. For example, a unit weight of
                    ' 12.5 and a quantity of 3 give 37.5, which is shown as 38.
                    Dim Sum_Weight_unit_of_Row As Double = txt_processed_weight_unit.Text * Quantity
                    txt_quantity_balance.Text = Math.Ceiling(Sum_Weight_unit_of_Row).ToString("#,##0")

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Leaves the grid with one fresh row of height 28. The height is applied at the index equal to
    ''' the row count taken before the add.
    ''' </summary>
    Friend Sub Clear_datagriview()
        With DataGridView1
            .Rows.Clear()
            Dim i As Integer = .Rows.Count
            .Rows.Add(1)
            .Rows(i).Height = 28
        End With
    End Sub
    ''' <summary>
    ''' Clicks on a "..." column remember the row's cells 1 to 3 and open the row menu. Header
    ''' clicks have a negative index and throw, and the empty Catch silently swallows that.
    ''' </summary>
    Private Sub DataGridView1_CellClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            With DataGridView1
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    rows_id = .Rows(e.RowIndex).Cells(1).Value
                    material_id = .Rows(e.RowIndex).Cells(2).Value
                    material_name = .Rows(e.RowIndex).Cells(3).Value
                    ' MousePosition is in screen coordinates, which is what
                    ' ContextMenuStrip.Show(Point) expects.
                    Dim Pos = New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(Pos)
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txt_material_code_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_processed_code.ButtonClick
        With frm_product_select_slit_order
            .Lbl_Title.Text = "เลือกวัตถุดิบเหล็กSlit-ผลิต"
            .ShowDialog()
        End With

    End Sub
    Private Sub btn_admaterial_processed_Click(sender As Object, e As EventArgs) Handles btn_admaterial_processed.Click
        With frm_product_select_order
            .Lbl_Title.Text = "เลือกสินค้า-สำหรับผลิต"
            .ShowDialog()
        End With

    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Delete is disabled when only one row is left, so the grid cannot be emptied from the
        ' menu.
        If DataGridView1.Rows.Count > 1 Then
            btn_delete.Enabled = True
        Else
            btn_delete.Enabled = False
        End If
    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' Any edited cell triggers a full recalculation of row weights and totals.
        Sum_total_DataGridView()
    End Sub

    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        Dim answer As DialogResult = M_cd.confirm("ลบรายการ ( " & material_name & " ) ใช่หรือไม่ ?", "ยืนยัน")
        If answer = vbNo Then Exit Sub
        With DataGridView1
            ' The clicked "..." cell became the current cell in CellClick, so CurrentRow is the
            ' row named in the confirmation.
            .Rows.RemoveAt(DataGridView1.CurrentRow.Index)

            ' Column 2 is renumbered 1..n so the sequence stays unbroken after a removal.
            For r As Integer = 0 To .Rows.Count - 1
                .Rows(r).Cells(2).Value = r + 1
            Next
            Sum_total_DataGridView()
        End With
    End Sub
    ''' <summary>
    ''' Validates pieces (cell 10) and weight per piece (cell 11) for each row, writes the row
    ''' weight to cell 12, then refreshes the totals. It stops at the first invalid row, leaving
    ''' that cell current and the totals unchanged.
    ''' </summary>
    Friend Sub Sum_total_DataGridView()

        With DataGridView1
            Try
                For i As Integer = 0 To .Rows.Count - 1
                    'จำนวนชิ้น
                    If IsNumeric(.Rows(i).Cells(10).Value) = False Then
                        ' Moving CurrentCell puts the user on the failing cell before the warning
                        ' appears.
                        .CurrentCell = .Rows(i).Cells(10)
                        M_cd.msg_confirm("กรุณาระบุจำนวนให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    End If
                    'น้ำหนัก/ชิ้น
                    If IsNumeric(.Rows(i).Cells(11).Value) = False Then
                        .CurrentCell = .Rows(i).Cells(11)
                        M_cd.msg_confirm("กรุณาระบุน้ำหนัก/ชิ้นให้ถูกต้อง !", "แจ้งเตือน")
                        Exit Sub
                    End If
                    ' Weight per piece keeps two decimals before the row total is computed.
                    ' For example, 10 pieces at 2.6 shows as 2.60, so the row total becomes 26.
                    .Rows(i).Cells(11).Value = CDbl(.Rows(i).Cells(11).Value).ToString("#,##0.00")
                    'รวมน้ำหนัก (kg)
                    .Rows(i).Cells(12).Value = ((CDbl(.Rows(i).Cells(10).Value) * CDbl(.Rows(i).Cells(11).Value))).ToString("#,##0")
                Next
                Try
                    ' Column 10 totals the pieces and column 12 totals the weight. The weights are
                    ' already whole-kilogram strings, so for example 3 × 2.35 = 7.05 is added as
                    ' 7. If summing fails, the previous totals stay.
                    Dim Sum_Weight As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 10)
                    Dim Sum_Weight_bill As Double = M_listview.Sum_Column_DataGridView(DataGridView1, 12)
                    txt_total_quatity.Text = Sum_Weight.ToString("#,##0")
                    txt_total_weight.Text = Sum_Weight_bill.ToString("#,##0")
                Catch
                End Try
            Catch ex As Exception
                ' Exceptions from converting cells end the recalculation partway; rows already
                ' processed keep their new values.
                M_cd.msg_confirm("การระบุข้อมูลไม่ถูกต้อง !" & ex.Message, "แจ้งเตือน")
                Exit Sub
            End Try

        End With
    End Sub
    ''' <summary>
    ''' Checks the header fields, then each grid row, then the weight balance. Only after all of
    ''' these does it insert or update, depending on the button caption.
    ''' </summary>
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        If txt_processed_code.Text = "" Then
            M_cd.msg_confirm("กรุณาเลือกวัตถุดิบ !", "แจ้งเตือน")
            Exit Sub
        End If
        If txt_bill_number.Text = "" Then
            M_cd.msg_confirm("กรุณารันหมายเลขบิล !", "แจ้งเตือน")
            Exit Sub
        End If
        If txt_RefereceNO_slit_number.Text = "" Then
            M_cd.msg_confirm("กรุณาเลือกอ้างอิงใบสั่งเหล็กSli !", "แจ้งเตือน")
            Exit Sub
        End If
        If IsNumeric(txt_processed_tap_qty.Text) = False Then
            txt_processed_tap_qty.Focus()
            M_cd.msg_confirm("กรุณาระบุจำนวนเป็นตัวเลข !", "แจ้งเตือน")
            Exit Sub
        End If
        If lbl_processed_id.Text = "" Then
            M_cd.msg_confirm("ไม่พบข้อมูล lbl_processed_id !", "แจ้งเตือน")
            Exit Sub
        End If
        With DataGridView1
            ' Each row needs at least 1 piece and at least 0.1 kg per piece. The first failing
            ' cell is focused and the save stops.
            For r As Integer = 0 To .Rows.Count - 1
                If IsNumeric(.Rows(r).Cells(10).Value) = False Then
                    'จำนวนชิ้น
                    .CurrentCell = .Rows(r).Cells(10)
                    M_cd.msg_confirm("กรุณาระบุจำนวนให้ถูกต้อง !", "แจ้งเตือน")
                    Exit Sub
                ElseIf CDbl(.Rows(r).Cells(10).Value) < 1 Then
                    .CurrentCell = .Rows(r).Cells(10)
                    M_cd.msg_confirm("กรุณาระบุจำนวนมากกว่า 0 !", "แจ้งเตือน")
                    Exit Sub
                End If
                'น้ำหนัก/ชิ้น
                If IsNumeric(.Rows(r).Cells(11).Value) = False Then
                    .CurrentCell = .Rows(r).Cells(11)
                    M_cd.msg_confirm("กรุณาระบุน้ำหนัก/ชิ้นให้ถูกต้อง !", "แจ้งเตือน")
                    Exit Sub
                ElseIf CDbl(.Rows(r).Cells(11).Value) < 0.1 Then
                    .CurrentCell = .Rows(r).Cells(11)
                    M_cd.msg_confirm("กรุณาระบุน้ำหนัก/ชิ้น มากกว่า 0.1 !", "แจ้งเตือน")
                    Exit Sub
                End If
            Next
        End With
        ' Both boxes hold whole-kilogram strings, so they must match after rounding. For example,
        ' a net weight of 38 against grid rows totalling 37 blocks the save until a scrap row
        ' covers the missing 1 kg.
        If CDbl(txt_total_weight.Text) <> CDbl(txt_quantity_balance.Text) Then
            M_cd.msg_confirm("น้ำหนักผลิตภัณท์ที่ใช้ (kg) ควรเท่ากับ น้ำหนักสุทธิ (kg) !" & vbNewLine & vbNewLine & "คุณสามารถเพิ่มรายการสินค้า (เศษจากการตัดได้)", "แจ้งเตือน")
            Exit Sub
        End If
        ' Reset before each attempt so a True value from an earlier save cannot count for this
        ' one.
        success = False
        ' The caption selects the mode: the save caption inserts a new bill, and the edit caption
        ' updates an existing one by lbl_bill_order_id.
        If btn_confirm.Text = "บันทึกข้อมูล" Then
                M_cd.Sql = "select count (*) from tbl_product_order where bill_number=@bill_number"
                ' The bill number must be unique in tbl_product_order. A regenerated number can
                ' still collide if another bill was saved since it was generated.
                If Create_Command(M_cd.Sql, "@bill_number", txt_bill_number.Text).ExecuteScalar > 0 Then
                    M_cd.msg_confirm("เลขบิลซ้ำ คุณไม่สามารถเพิ่มเลขบิลซ้ำกันได้ !", "แจ้งเตือน")
                    Exit Sub
                Else
                    Dim aw As DialogResult = M_cd.confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน")
                    If aw = vbNo Then Exit Sub
                    Insert_into()
                End If
        ElseIf btn_confirm.Text = "แก้ไขข้อมูล" Then
            ' Edit mode needs the row id loaded into lbl_bill_order_id, because the update is
            ' keyed on it and not on the bill number.
            If lbl_bill_order_id.Text = "" Then
                M_cd.msg_confirm("ไม่พบข้อมูล lbl_bill_order_id !", "แจ้งเตือน")
                Exit Sub
            End If
            Dim aw As DialogResult = M_cd.confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน")
            If aw = vbNo Then Exit Sub
            Update_Table()
        End If
    End Sub
    ''' <summary>
    ''' Inserts the bill header and then runs the stock chain. It refreshes, prints, clears and
    ''' closes only when the chain sets success.
    ''' </summary>
    Private Sub Insert_into()
        Try
            Cursor.Current = Cursors.WaitCursor

                M_cd.connect()
                M_cd.Sql = "insert into tbl_product_order (bill_number,bill_refereceNo,bill_refereceNo_order,bill_date,bill_weight_befor,bill_location_befor,bill_remark,bill_user) values(@bill_number,@bill_refereceNo,@bill_refereceNo_order,@bill_date,@bill_weight_befor,@bill_location_befor,@bill_remark,@bill_user)"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If

                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("bill_number", txt_bill_number.Text)
                M_cd.cmd.Parameters.AddWithValue("bill_refereceNo", txt_RefereceNO_slit_number.Text)
                M_cd.cmd.Parameters.AddWithValue("bill_refereceNo_order", txt_RefereceNO_order_number.Text)
                M_cd.cmd.Parameters.AddWithValue("bill_date", M_gn.GetdateStart(DateTimePicker1.Value))
                ' The net weight from txt_quantity_balance is stored as the header's
                ' bill_weight_befor.
                M_cd.cmd.Parameters.AddWithValue("bill_weight_befor", CDbl(txt_quantity_balance.Text))
                M_cd.cmd.Parameters.AddWithValue("bill_location_befor", txt_location_befor.Text)
                M_cd.cmd.Parameters.AddWithValue("bill_remark", txt_bill_remark.Text)
                M_cd.cmd.Parameters.AddWithValue("bill_user", Frm_main.Lbl_User_Ful_Name.Text)
                ' Zero affected rows means the header was not written, so the stock chain is
                ' skipped.
                If M_cd.cmd.ExecuteNonQuery = 0 Then
                    M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Else

                    Insert_update_stock_slit() 'บันทึก และ อัพเดทจำนวนสต็อก
                    If success Then
                        If frm_product_processing_list.Visible = True Then
                            frm_product_processing_list.Get_Data_To_GridView1()
                        End If

                        M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
                        ' Printing looks the bill up by number, so it runs only after every row
                        ' has been written.
                        M_bil.Fuc_Print_product_processing(txt_bill_number.Text)
                        Clear_TextBox()
                        Me.Close()
                    Else
                        M_cd.msg_confirm(" not success บันทึกข้อมูลผิดพลาด ! ( " & txt_bill_number.Text & " )", "แจ้งเตือน")
                        Exit Sub
                    End If

                End If
        Catch ex As Exception
            M_cd.msg_confirm("บันทึกข้อมูลผิดพลาด ! (tbl_product_order)" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Updates the header of an existing bill, then rewrites its stock rows through the same chain
    ''' as Insert_into.
    ''' </summary>
    Private Sub Update_Table()
        Try
            Cursor.Current = Cursors.WaitCursor

                M_cd.connect()
                ' bill_number and bill_weight_befor are not in the SET list. The stock rows are
                ' rewritten under the unchanged bill number.
                M_cd.Sql = "Update tbl_product_order set bill_refereceNo=@bill_refereceNo,bill_refereceNo_order=@bill_refereceNo_order,bill_date=@bill_date,bill_remark=@bill_remark,bill_user=@bill_user Where bill_order_id=@bill_order_id"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If

                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("bill_order_id", lbl_bill_order_id.Text)
                M_cd.cmd.Parameters.AddWithValue("bill_refereceNo", txt_RefereceNO_slit_number.Text)
                M_cd.cmd.Parameters.AddWithValue("bill_refereceNo_order", txt_RefereceNO_order_number.Text)
                M_cd.cmd.Parameters.AddWithValue("bill_date", M_gn.GetdateStart(DateTimePicker1.Value))
                M_cd.cmd.Parameters.AddWithValue("bill_remark", txt_bill_remark.Text)
                M_cd.cmd.Parameters.AddWithValue("bill_user", Frm_main.Lbl_User_Ful_Name.Text)
                If M_cd.cmd.ExecuteNonQuery = 0 Then
                    M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Else

                    Insert_update_stock_slit() 'บันทึก และ อัพเดทจำนวนสต็อก
                    If success Then
                        If frm_product_processing_list.Visible = True Then
                            frm_product_processing_list.Get_Data_To_GridView1()
                        End If

                        M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
                        M_bil.Fuc_Print_product_processing(txt_bill_number.Text)
                        Clear_TextBox()
                        Me.Close()
                    Else
                        M_cd.msg_confirm(" not success แก้ไขข้อมูลผิดพลาด ! ( " & txt_bill_number.Text & " )", "แจ้งเตือน")
                        Exit Sub
                    End If
                End If
        Catch ex As Exception
            M_cd.msg_confirm("แก้ไขข้อมูลผิดพลาด ! (tbl_product_order)" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the source-material stock entry for this bill with one row built from the header
    ''' fields, then continues to the product rows.
    ''' </summary>
    Private Sub Insert_update_stock_slit()
        Try
            Cursor.Current = Cursors.WaitCursor
                M_cd.Sql = "select count (*) from tbl_material_stock_processed where bill_number=@bill_number"
                ' Deleting before inserting lets a bill be saved again, for example on edit,
                ' without leaving earlier stock rows behind.
                If Create_Command(M_cd.Sql, "@bill_number", txt_bill_number.Text).ExecuteScalar > 0 Then
                    M_cd.Sql = "delete from tbl_material_stock_processed where bill_number=@bill_number"
                    Create_Command(M_cd.Sql, "@bill_number", txt_bill_number.Text).ExecuteNonQuery()
                End If
                M_cd.connect()
                M_cd.Sql = "insert into tbl_material_stock_processed (bill_number,processed_date,status,material_id,coil_number,processed_id,processed_location,processed_tap_qty_out,processed_weight_unit,quantity_out) values(@bill_number,@processed_date,@status,@material_id,@coil_number,@processed_id,@processed_location,@processed_tap_qty_out,@processed_weight_unit,@quantity_out)"

                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If


                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("bill_number", txt_bill_number.Text)
                M_cd.cmd.Parameters.AddWithValue("processed_date", M_gn.GetdateStart_datetime(DateTimePicker1.Value))
                ' Every row written here gets the status "order".
                M_cd.cmd.Parameters.AddWithValue("status", "order")
                M_cd.cmd.Parameters.AddWithValue("material_id", lbl_material_id.Text)
                M_cd.cmd.Parameters.AddWithValue("coil_number", txt_coil_number.Text)
                M_cd.cmd.Parameters.AddWithValue("processed_id", lbl_processed_id.Text)
                M_cd.cmd.Parameters.AddWithValue("processed_location", txt_location_befor.Text)
                M_cd.cmd.Parameters.AddWithValue("processed_tap_qty_out", CDbl(txt_processed_tap_qty.Text))
                M_cd.cmd.Parameters.AddWithValue("processed_weight_unit", CDbl(txt_processed_weight_unit.Text))
                ' quantity_out is the rounded net weight, the same value stored as
                ' bill_weight_befor and matched against the grid total.
                M_cd.cmd.Parameters.AddWithValue("quantity_out", CDbl(txt_quantity_balance.Text))

                ' When nothing is inserted, the product step is skipped and success stays False
                ' from btn_confirm_Click.
                If M_cd.cmd.ExecuteNonQuery = 0 Then
                    M_cd.msg_confirm("อัพเดทจำนวนสต็อก ไม่สำเร็จ !", "แจ้งเตือน")
                Else
                    Insert_update_stock_product() 'บันทึก และ อัพเดทจำนวนสต็อก

                End If
        Catch ex As Exception
            success = False
            M_cd.msg_confirm("อัพเดทจำนวนสต็อกผิดพลาด ! (tbl_material_stock_processed)" & ex.Message, "แจ้งเตือน")

        End Try
    End Sub
    ''' <summary>
    ''' Replaces this bill's product stock rows with one row per grid row, then sets success. Any
    ''' exception in between clears success.
    ''' </summary>
    Private Sub Insert_update_stock_product()
        Try
            Cursor.Current = Cursors.WaitCursor
                M_cd.Sql = "select count (*) from tbl_product_stock where bill_number=@bill_number"

                If Create_Command(M_cd.Sql, "@bill_number", txt_bill_number.Text).ExecuteScalar > 0 Then
                    M_cd.Sql = "delete from tbl_product_stock where bill_number=@bill_number"
                    Create_Command(M_cd.Sql, "@bill_number", txt_bill_number.Text).ExecuteNonQuery()
                End If

                With DataGridView1
                    M_cd.connect()
                    ' Cell 1 holds the product id, 8 the remark, 9 the location, 10 the pieces and
                    ' 11 the weight per piece. Pieces are stored as quantity_in.
                    For r As Integer = 0 To .Rows.Count - 1
                        Dim material_id As String = .Rows(r).Cells(1).Value
                        Dim remark As String = .Rows(r).Cells(8).Value
                        Dim location_slit_dest As String = .Rows(r).Cells(9).Value
                        Dim quantity_out As Double = .Rows(r).Cells(10).Value
                        ' Cell 11 holds the "#,##0.00" text from Sum_total_DataGridView, which is
                        ' converted back to Double here.
                        Dim weight_unit As Double = .Rows(r).Cells(11).Value
                        M_cd.Sql = "insert into tbl_product_stock (bill_number,product_date,coil_number,product_id,product_location,product_weight_unit,quantity_in,product_remark) values(@bill_number,@product_date,@coil_number,@product_id,@product_location,@product_weight_unit,@quantity_in,@product_remark)"

                        If My.Settings.Swicht_ConnectionString_Control = "" Then
                            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                        Else
                            M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                        End If
                        M_cd.cmd.Parameters.Clear()
                        M_cd.cmd.Parameters.AddWithValue("bill_number", txt_bill_number.Text)
                        M_cd.cmd.Parameters.AddWithValue("product_date", M_gn.GetdateStart_datetime(DateTimePicker1.Value))
                        M_cd.cmd.Parameters.AddWithValue("coil_number", txt_coil_number.Text)
                        M_cd.cmd.Parameters.AddWithValue("product_id", material_id)
                        M_cd.cmd.Parameters.AddWithValue("product_location", location_slit_dest)
                        M_cd.cmd.Parameters.AddWithValue("product_weight_unit", weight_unit)
                        M_cd.cmd.Parameters.AddWithValue("quantity_in", quantity_out)
                        M_cd.cmd.Parameters.AddWithValue("product_remark", remark)
                        M_cd.cmd.ExecuteNonQuery()
                    Next
                End With
                ' Reached only after every grid row's insert has run without throwing.
                success = True
        Catch ex As Exception
            success = False
            M_cd.msg_confirm("อัพเดทจำนวนสต็อกผิดพลาด ! (tbl_product_stock)" & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
End Class
