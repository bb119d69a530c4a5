' Provides the field-level handlers of the product entry form. The product ID box is kept trimmed
' and capped at MaxProductIdLength while typing and again on validation. Other handlers move
' focus, select text, and open helper dialogs. The quantity edit writes a new Prd_Qty for the shop
' shown on Frm_main, then reads the row back to confirm the write. Before writing, it checks that
' a single shop is chosen, that the user's Chk_7 flag is nonzero, that the product exists and that
' the input is numeric.
Partial Public Class frm_New_Product
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub txt_Prd_ID_EditValueChanged(sender As Object, e As EventArgs) Handles txt_Prd_ID.EditValueChanged
        Dim currentValue As String = CType(txt_Prd_ID, DevExpress.XtraEditors.TextEdit).Text
        Dim limitedValue As String = LimitProductIdLength(currentValue)

        ' The text is reassigned only when limiting changed it. The assignment raises
        ' EditValueChanged again, and that second pass sees no difference and stops. Because
        ' limiting also trims, a space typed at either end is removed at once.
        If currentValue <> limitedValue Then
            Dim cursorPos As Integer = CType(txt_Prd_ID, DevExpress.XtraEditors.TextEdit).SelectionStart
            CType(txt_Prd_ID, DevExpress.XtraEditors.TextEdit).Text = limitedValue
            ' The caret is clamped to the new length. For example, a caret at 25 after cutting the
            ' text to 20 characters lands at 20.
            CType(txt_Prd_ID, DevExpress.XtraEditors.TextEdit).SelectionStart = Math.Min(cursorPos, CType(txt_Prd_ID, DevExpress.XtraEditors.TextEdit).Text.Length)
        End If
    End Sub

    Private Sub Txt_Qty_Click(sender As Object, e As EventArgs) Handles Txt_New_Qty.Click
        Module_database.Change_LANG_English()
        Txt_New_Qty.Focus()
        Txt_New_Qty.SelectAll()
    End Sub

    Private Sub Btn_Edit_Qty_Click(sender As Object, e As EventArgs) Handles Btn_Edit_Qty.Click

        ' "ALL Shop" means no single shop is chosen, and the update below filters by Shop_ID. The
        ' selection dialog opens, then the handler returns, so the user must click the button
        ' again.
        If Frm_main.StatusLbl_Shop_ID.Text = "ALL Shop" Then
            Module_database.msg_confirm("กรุณาเลือกชื่อหน้าร้านก่อน !", "แจ้งเตือน")
            frm_Shop_Select.ShowDialog()
            Return
        End If

        '-------แอดมินให้สิทธิ ลูกน้อง แก้ไขจำนวนสินค้าได้หรือยัง
        Module_database.Sql = "select Chk_7 from tb_User_Account where Username=N'" & Replace(Frm_main.StatusLabel_Username.Text, "'", "''") & "'"
        ' A Chk_7 value of zero on the user's account blocks the edit.
        Dim check As Double = Module_database.cmd_excuteScalar
        If check = 0 Then
            Module_database.msg_confirm("คุณไม่ได้รับสิทธิ์ในการแก้ไขจำนวนสินค้า !", "แจ้งเตือน")
            Return
        End If
        '-------แอดมินให้สิทธิ ลูกน้อง แก้ไขจำนวนสินค้าได้หรือยัง

        Module_database.Sql = "select Prd_Qty from tb_Product Where Shop_ID=N'" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "'" & " AND Prd_ID=N'" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
        Dim dt0 As DataTable = Module_database.cmd_excuteTeDataTable
        If dt0.Rows.Count = 0 Then
            Module_database.msg_error("ไม่พบรหัสสินค้านี้ในหน้าร้านที่เลือก !", "ผิดพลาด")
            Return
        End If
        ' The old quantity is kept only to show it in the confirmation prompt.
        Dim Qty_Update_Befor As String = dt0.Rows(0)("Prd_Qty").ToString
        If Not IsNumeric(Txt_New_Qty.Text) Then
            Module_database.msg_error("กรุณากรอกจำนวนสินค้าเป็นตัวเลข !", "ผิดพลาด")
            Return
        End If
        ' CDbl is called only after IsNumeric passed, so the conversion does not throw here.
        Dim Qty_New As Double = CDbl(Txt_New_Qty.Text)
        If Module_database.confirm("คุณต้องการแก้ไขจำนวนสินค้าจาก " & Qty_Update_Befor & " เป็น " & Txt_New_Qty.Text & " ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return
        Cursor.Current = Cursors.WaitCursor

        ' The Double is concatenated into the SQL text. The number is therefore formatted by the
        ' current culture before being stored.
        Module_database.Sql = "update tb_Product Set Prd_Qty=N'" & CDbl(Txt_New_Qty.Text) & "' where Shop_ID=N'" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "'" & " AND prd_ID=N'" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
        Module_database.cmd_excuteNonquery()

        ' The row is read back so that the box shows what was actually saved. The product was
        ' found earlier, so Rows(0) is expected to exist.
        Module_database.Sql = "select Prd_Qty from tb_Product Where Shop_ID=N'" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "'" & " AND Prd_ID=N'" & Replace(txt_Prd_ID.Text, "'", "''") & "'"
        dt0 = Module_database.cmd_excuteTeDataTable
        Txt_New_Qty.Text = dt0.Rows(0)("Prd_Qty").ToString

        ' Success is judged by the stored quantity matching the value entered.
        If Qty_New = CDbl(Txt_New_Qty.Text) Then
            ' Refreshes the product search on frm_Product so that it shows the new quantity.
            frm_Product.Search_Product()
            msg_ok("แก้ไขจำนวนสินค้าสำเร็จ ", "สำเร็จ")
        Else
            msg_error("แก้ไขจำนวนสินค้าไม่สำเร็จ !", "ผิดพลาด")
        End If

    End Sub

    Private Sub Combo_Grub_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Grub_Name.SelectedIndexChanged
        Try
            ' If no group has this name, Rows(0) throws, and the Catch shows a message instead.
            Module_database.Sql = "select Grp_prd_ID from tb_Gruop_Product where Grp_prd_Name=N'" & Replace(Combo_Grub_Name.Text, "'", "''") & "'"
            Dim dt As DataTable = Module_database.cmd_excuteTeDataTable
            lBL_Grub_ID.Text = dt.Rows(0)("Grp_prd_ID").ToString
        Catch ex As Exception
            Module_database.msg_confirm("เลือกข้อมูลผิดพลาด !", "แจ้งเตือน")
        End Try
    End Sub

    Private Sub CheckButton3_Click_1(sender As Object, e As EventArgs) Handles CheckButton3.Click
        PlaySoundEffect_Click()
        frm_New_Prd_Selec_Grp.ShowDialog()
    End Sub

    Private Sub Combo_Grub_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Grub_Name.KeyPress
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter)) Then
            ' Marking Enter as handled stops the combo from acting on it, then focus jumps to
            ' txt_Prd_Low with its text selected.
            e.Handled = True
            txt_Prd_Low.Focus()
            txt_Prd_Low.SelectAll()
        End If
    End Sub

    Private Sub CheckButton4_Click(sender As Object, e As EventArgs) Handles CheckButton4.Click
        PlaySoundEffect_Click()
        frm_Prd_Unit.ShowDialog()
        Cmb_Unit.Focus()
        Cmb_Unit.SelectAll()
    End Sub

    Private Sub txt_Price_Cos_Click(sender As Object, e As EventArgs) Handles txt_Price_Cos.Click
        CType(txt_Price_Cos, DevExpress.XtraEditors.TextEdit).SelectAll()
    End Sub

    Private Sub txt_Price_Sale_Click(sender As Object, e As EventArgs) Handles txt_Price_Sale.Click
        CType(txt_Price_Sale, DevExpress.XtraEditors.TextEdit).SelectAll()
    End Sub

    Private Sub Combo_Type_Prd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Type_Prd.KeyPress
        ' Every key is swallowed, so the type can be changed only by picking from the list.
        e.Handled = True
    End Sub

    Private Sub Txt_Price_Sale_Unit_TextChanged(sender As Object, e As EventArgs) Handles Txt_Price_Sale_Unit.TextChanged

        ' Any text other than exactly "1" unchecks Chk_Open_Price_Sale_IF, including "2", "1.0" or
        ' an empty box.
        If Txt_Price_Sale_Unit.Text = "1" Then
            Exit Sub
        End If

        Chk_Open_Price_Sale_IF.Checked = False
    End Sub

    Private Sub Btn_Ad_Search_Prd_Click(sender As Object, e As EventArgs) Handles Btn_Ad_Search_Prd.Click


        '---------------------------------------------
        '---------ต้องต่ออินเทอร์เน็ตถึงเข้าได้---------
        If InternetConnecttion() = False Then
            Module_database.msg_confirm("กรุณาเชื่อมต่ออินเทอร์เน็ต !", "แจ้งเตือน")
            Exit Sub
        End If
        '---------ต้องต่ออินเทอร์เน็ตถึงเข้าได้---------
        '---------------------------------------------

        frm_Ad_Search_Product_Cloud.Text = "สร้างรายการสินค้าใหม่จากหน้าเพิ่มรายการ"
        frm_Ad_Search_Product_Cloud.ShowDialog()
    End Sub

    ''' <summary>
    ''' Null or empty input returns an empty string. Otherwise the input is trimmed, then cut to
    ''' MaxProductIdLength. For example, with a limit of 5, "  ABCDEFG " becomes "ABCDE".
    ''' </summary>
    Private Function LimitProductIdLength(productId As String) As String
        If String.IsNullOrEmpty(productId) Then
            Return String.Empty
        End If

        Dim trimmedId As String = productId.Trim()
        If trimmedId.Length <= MaxProductIdLength Then
            Return trimmedId
        End If

        Return trimmedId.Substring(0, MaxProductIdLength)
    End Function

    Private Function ValidateProductIdLength() As Boolean
        ' A null Text is treated as empty. Trimming first means a later difference from limitedId
        ' comes only from truncation.
        Dim originalId As String = If(CType(txt_Prd_ID, DevExpress.XtraEditors.TextEdit).Text, String.Empty).Trim()
        Dim limitedId As String = LimitProductIdLength(originalId)

        ' On an over-long ID, the cut value is written back and an error is shown. Focus returns
        ' with the text selected, and False is returned so the caller can stop the save.
        If originalId <> limitedId Then
            CType(txt_Prd_ID, DevExpress.XtraEditors.TextEdit).Text = limitedId
            Module_database.msg_error("รหัสสินค้าต้องไม่เกิน " & MaxProductIdLength.ToString() & " ตัวอักษร", "ผิดพลาด")
            CType(txt_Prd_ID, DevExpress.XtraEditors.TextEdit).Focus()
            CType(txt_Prd_ID, DevExpress.XtraEditors.TextEdit).SelectAll()
            Return False
        End If

        If limitedId.Length > MaxProductIdLength Then
            Module_database.msg_error("รหัสสินค้าต้องไม่เกิน " & MaxProductIdLength.ToString() & " ตัวอักษร", "ผิดพลาด")
            CType(txt_Prd_ID, DevExpress.XtraEditors.TextEdit).Focus()
            CType(txt_Prd_ID, DevExpress.XtraEditors.TextEdit).SelectAll()
            Return False
        End If

        Return True
    End Function

End Class
