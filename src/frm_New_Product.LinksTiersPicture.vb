''' <summary>
''' Handlers of the product editor: stock-cut links, quantity-tier prices, the picture and the
''' number boxes.
''' </summary>
Partial Public Class frm_New_Product
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Hint text that marks Txt_Qty_Inbox as empty. GotFocus clears it, Leave puts it back, and
    ''' TextChanged shows it in gray. The save handlers compare against the same text, so a box
    ''' still showing the hint counts as no entry.
    ''' </summary>
    Private Const Qty_Inbox_Hint As String = "จำนวนภายใน"

    Private Sub Select_All(sender As Object, e As EventArgs) Handles txt_Prd_Low.GotFocus, txt_Price_Cos.GotFocus, txt_Price_Sale.GotFocus, Txt_Price_Sale_IF.Click, txt_Qty_Max.Click, txt_Qty_Min.Click
        ' The sender is expected to be either a WinForms TextBox or a DevExpress TextEdit. A
        ' sender of any other type makes CType throw.
        If TypeOf sender Is TextBox Then CType(sender, TextBox).SelectAll() Else CType(sender, DevExpress.XtraEditors.TextEdit).SelectAll()
    End Sub

    Private Sub txt_Prd_ID_GotFocus(sender As Object, e As EventArgs) Handles txt_Prd_ID.GotFocus
        Change_LANG_English()
    End Sub

    ''' <summary>Digits and one point only; Enter goes on to the next box.</summary>
    Private Sub Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Prd_Discount.KeyPress, txt_Prd_Low.KeyPress, txt_Prd_Point.KeyPress, txt_Qty_Max.KeyPress, txt_Qty_Min.KeyPress, Txt_Qty_Inbox.KeyPress, Txt_Price_Sale_IF.KeyPress
        ' Handling Enter stops the key from reaching the box. In the tier-price box, Enter adds
        ' the tier through the confirm button; in every other box it moves focus to the next
        ' control in tab order.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            If sender Is Txt_Price_Sale_IF Then Btn_confrim_Price_sale_IF.PerformClick() Else SelectNextControl(CType(sender, Control), True, True, True, True)
        ElseIf Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso Not (e.KeyChar = "."c AndAlso Not CType(sender, TextBox).Text.Contains(".")) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Txt_Qty_Inbox_GotFocus(sender As Object, e As EventArgs) Handles Txt_Qty_Inbox.GotFocus
        ' Only the hint is cleared, so a value already typed stays and is selected for
        ' overwriting.
        If Txt_Qty_Inbox.Text = Qty_Inbox_Hint Then Txt_Qty_Inbox.Text = ""
        Txt_Qty_Inbox.SelectAll()
    End Sub

    Private Sub Txt_Qty_Inbox_Leave(sender As Object, e As EventArgs) Handles Txt_Qty_Inbox.Leave
        ' Text made only of spaces counts as empty and brings the hint back.
        If Txt_Qty_Inbox.Text.Trim = "" Then Txt_Qty_Inbox.Text = Qty_Inbox_Hint
    End Sub

    Private Sub Txt_Qty_Inbox_TextChanged(sender As Object, e As EventArgs) Handles Txt_Qty_Inbox.TextChanged
        ' The color depends only on whether the text equals the hint, so the hint string typed by
        ' hand also shows in gray.
        Txt_Qty_Inbox.ForeColor = If(Txt_Qty_Inbox.Text = Qty_Inbox_Hint, Color.Gray, Color.Black)
    End Sub

    Private Sub Chk_Prd_Stock_Min_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Prd_Stock_Min.CheckedChanged
        txt_Prd_Low.Enabled = Chk_Prd_Stock_Min.Checked
    End Sub

#Region "Stock-cut links"
    Private Sub Chk_Prd_Link_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Prd_Link.CheckedChanged
        ListView1.Enabled = Chk_Prd_Link.Checked
        Txt_Prd_ID_Link.Enabled = Chk_Prd_Link.Checked
    End Sub

    Private Sub Txt_Prd_ID_Link_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles Txt_Prd_ID_Link.ButtonClick
        ' The button runs the same code as pressing Enter in the link-code box.
        Txt_Prd_ID_Link_KeyPress(Txt_Prd_ID_Link, New KeyPressEventArgs(ChrW(Keys.Enter)))
    End Sub

    ''' <summary>The linked amount as one part of the inner quantity: 12 inside gives 1/12 of a unit.</summary>
    Private Sub Txt_Amount_Cal_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Amount_Cal.KeyPress
        ' Keys other than Enter go through the Number_KeyPress filter, and the Return after the
        ' colon ends the handler there.
        If e.KeyChar <> ChrW(Keys.Enter) Then Number_KeyPress(sender, e) : Return
        e.Handled = True
        ' Zero and negative values are refused, which also keeps the 1 / x below from dividing by
        ' zero.
        If Not IsNumeric(Txt_Amount_Cal.Text) OrElse CDbl(Txt_Amount_Cal.Text) <= 0 Then msg_confirm("กรุณากรอกข้อมูลเป็นตัวเลขเท่านั้น ! ", "แจ้งเตือน") : Return
        ' Worked example: 12 gives 1/12, shown as 0.083333 by the "0.######" format; 8 gives
        ' 0.125.
        Txt_Amount_Show.Text = (1 / CDbl(Txt_Amount_Cal.Text)).ToString("0.######")
        Txt_Prd_Amount_Link.Text = Txt_Amount_Show.Text
        Txt_Amount_Show.Select()
    End Sub

    Private Sub Txt_Amount_Show_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Amount_Show.KeyPress
        If e.KeyChar <> ChrW(Keys.Enter) Then Number_KeyPress(sender, e) : Return
        e.Handled = True
        ' Text that is not numeric leaves the previous linked amount unchanged, but focus still
        ' moves on to the OK button.
        If IsNumeric(Txt_Amount_Show.Text) Then Txt_Prd_Amount_Link.Text = Txt_Amount_Show.Text
        Btn_Prd_Link_OK.Select()
    End Sub

    Private Sub Btn_Prd_Confrim_Click(sender As Object, e As EventArgs) Handles Btn_Prd_Confrim.Click
        PlaySoundEffect_Click()
        If txt_Prd_ID.Text = "" Then msg_error("กรุณากรอกหมายเลขสินค้าก่อน !", "ผิดพลาด") : Return
        ' An empty list is refused here. Sav_ProductID_Link skips empty lists anyway, so this
        ' button never removes existing links.
        If ListView1.Items.Count = 0 Then msg_confirm("ยังไม่มีรายการเชื่อมโยง !", "แจ้งเตือน") : Return
        Sav_ProductID_Link()
        msg_ok("บันทึกรายการเชื่อมโยง สำเร็จ", "สำเร็จ")
    End Sub
#End Region

#Region "Quantity-tier prices"
    Private Sub Chk_Open_Price_Sale_IF_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Open_Price_Sale_IF.CheckedChanged
        ListView2.Enabled = Chk_Open_Price_Sale_IF.Checked
        Btn_confrim_Price_sale_IF.Enabled = Chk_Open_Price_Sale_IF.Checked
    End Sub

    ''' <summary>Adds the tier: from txt_Qty_Min to txt_Qty_Max the unit price is Txt_Price_Sale_IF.</summary>
    Private Sub Btn_confrim_Price_sale_IF_Click(sender As Object, e As EventArgs) Handles Btn_confrim_Price_sale_IF.Click
        If txt_Prd_ID.Text = "" Then msg_error("กรุณากรอกหมายเลขสินค้าก่อน !", "ผิดพลาด") : Return
        If Not IsNumeric(txt_Qty_Min.Text) OrElse Not IsNumeric(txt_Qty_Max.Text) OrElse Not IsNumeric(Txt_Price_Sale_IF.Text) Then msg_confirm("กรุณากรอกข้อมูลเป็นตัวเลขเท่านั้น ! ", "แจ้งเตือน") : Return
        ' A minimum equal to the maximum passes, which gives a tier covering a single quantity.
        If CDbl(txt_Qty_Min.Text) > CDbl(txt_Qty_Max.Text) Then msg_confirm("จำนวนเริ่มต้น ต้องไม่มากกว่าจำนวนสิ้นสุด !", "แจ้งเตือน") : txt_Qty_Min.Select() : Return
        ' Column order must match what Get_Dat_Form_tb_Price_Sale_IF fills and
        ' Confirm_Sav_Price_Sale_IF reads: 4 min, 5 max, 6 price, 7 detail. The price is shown
        ' with thousands separators, which the save strips before Val.
        ListView2.Items.Add(New ListViewItem({(ListView2.Items.Count + 1).ToString, txt_Prd_ID.Text, txt_Prd_Name.Text, Cmb_Unit.Text, txt_Qty_Min.Text, txt_Qty_Max.Text,
                                             CDbl(Txt_Price_Sale_IF.Text).ToString("#,##0.00"), txt_Qty_Min.Text & " - " & txt_Qty_Max.Text & " " & Cmb_Unit.Text}))
        ' The next tier starts one past this maximum. After adding 1 - 10, both quantity boxes
        ' show 11.
        txt_Qty_Min.Text = (CDbl(txt_Qty_Max.Text) + 1).ToString
        txt_Qty_Max.Text = txt_Qty_Min.Text
        Txt_Price_Sale_IF.Text = "0.00"
        txt_Qty_Min.Select()
    End Sub

    Private Sub Btn_Save_Price_sale_IF_Click(sender As Object, e As EventArgs) Handles Btn_Save_Price_sale_IF.Click
        PlaySoundEffect_Click()
        If txt_Prd_ID.Text = "" Then msg_error("กรุณากรอกหมายเลขสินค้าก่อน !", "ผิดพลาด") : Return
        ' Stored tiers are replaced by the list, then the list is reloaded from the table, so the
        ' numbering and striping follow the saved rows.
        Confirm_Sav_Price_Sale_IF()
        Get_Dat_Form_tb_Price_Sale_IF()
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        If ListView2.SelectedItems.Count = 0 Then msg_error("กรุณาเลือก รายการ !", "ผิดพลาด") : Return
        ' Only the first selected row is removed. Column 0 is then renumbered so it stays 1, 2,
        ' 3…; removing row 2 of 3 turns the old row 3 into row 2.
        ListView2.SelectedItems(0).Remove()
        For i = 0 To ListView2.Items.Count - 1
            ListView2.Items(i).Text = (i + 1).ToString
        Next
    End Sub

    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        ' The confirmation is asked only when there is something to clear.
        If ListView2.Items.Count > 0 AndAlso confirm("คุณต้องการยกเลิกรายการทั้งหมด ใช่หรือไม่ !", "ยืนยัน") = vbYes Then ListView2.Items.Clear()
    End Sub
#End Region

#Region "Picture"
    Private Sub btn_Selec_Pic_Click(sender As Object, e As EventArgs) Handles btn_Selec_Pic.Click
        OpenFileDialog1.Filter = "Image Files|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Return
        ' The loaded image is copied into a new Bitmap, so the PictureBox does not depend on the
        ' stream, which closes at End Using.
        Using s As New IO.FileStream(OpenFileDialog1.FileName, IO.FileMode.Open, IO.FileAccess.Read)
            PictureBox1.Image = New Bitmap(Image.FromStream(s))
        End Using
        Lbl_Path.Text = OpenFileDialog1.FileName
        Lbl_Name_pic.Text = IO.Path.GetFileName(OpenFileDialog1.FileName)
    End Sub

    Private Sub btn_Del_Pic_Click(sender As Object, e As EventArgs) Handles btn_Del_Pic.Click
        If PictureBox1.Image Is Nothing Then Return
        If confirm("คุณต้องการลบรูปสินค้า ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
        PictureBox1.Image = Nothing
        Lbl_Path.Text = "Path" : Lbl_Name_pic.Text = "Name"
        ' A visible edit button means an existing product is open. Only then is the stored picture
        ' cleared at once; when adding, only the form is reset.
        If btn_Edit.Visible Then
            Sql = "Update tb_Product Set Prd_Pic=NULL where Shop_ID=@Shop_ID AND Prd_ID=@prd_ID"
            Shop_Prd_Command(Sql, txt_Prd_ID.Text).ExecuteNonQuery()
        End If
    End Sub

    Private Sub btn_Sen_Pic_Click(sender As Object, e As EventArgs) Handles btn_Sen_Pic.Click
        If PictureBox1.Image Is Nothing Then msg_error("ยังไม่มีรูปสินค้า !", "ผิดพลาด") : Return
        SaveFileDialog1.Filter = "PNG|*.png"
        SaveFileDialog1.FileName = txt_Prd_ID.Text & ".png"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Return
        ' The image currently in the box is written as PNG, with a default file name built from
        ' the product code.
        PictureBox1.Image.Save(SaveFileDialog1.FileName, Imaging.ImageFormat.Png)
        msg_ok("ส่งรูปออก สำเร็จ" & vbCrLf & "( " & SaveFileDialog1.FileName & " )", "สำเร็จ")
    End Sub
#End Region

End Class
