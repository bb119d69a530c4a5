' Runs the sale screen, where a bill is started, filled with products by barcode, tied to a
' customer, paid, confirmed and printed. Each row of ListView1 is one product line, and its
' sub-items carry the quantity, price, discount, points, cost, package ID and a status. Lines
' marked NEW can still be changed, while lines marked CUSTOCK are refused by the delete paths. The
' handlers here that add, edit or remove lines finish by calling Save_Lines, which updates the
' tb_Sale row and then writes the detail lines. The current bill is keyed by txt_SA_ID together
' with the shop ID shown on Frm_main.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

''' <summary>
''' The sale screen's event handlers: scanning, lines, customer, money, printing and the menus.
''' </summary>
Partial Public Class frm_New_Sale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the screen once on open: shop fields, card names, the shop's VAT setting and this
    ''' user's rights, then date pickers, bill lists and, when no bill is loaded, a new bill.
    ''' </summary>
    Private Sub frm_New_Sale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Get_data_Shop_totexbox()
        ' cmd_excuteComboBoxAndListBox reads the shared Sql field, so the query must be assigned
        ' before the call.
        Sql = "select Card_Name from tb_Credit_Card_Name Group By Card_Name ORDER BY Card_Name ASC "
        cmd_excuteComboBoxAndListBox(Combo_Credit_Card)
        Combo_Credit_Card.Text = ""
        Dim Tb As DataTable = Get_Table_Param("select Vat_Ount from Tb_Program_Setting Where Shop_ID=@Shop_ID", New SqlParameter("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text))
        If Tb.Rows.Count > 0 Then Vat_Type.Text = Tb.Rows(0)(0).ToString
        ' These rights are kept as text. Btn_Confirm_Click tests Chk_5 against "1".
        Tb = Get_Table_Param("select Chk_5,Chk_7,Chk_8,Chk_9 from tb_User_Account where Username=@Username", New SqlParameter("@Username", Frm_main.StatusLabel_Username.Text))
        If Tb.Rows.Count > 0 Then
            Chk_5 = Tb.Rows(0)("Chk_5").ToString : Chk_7 = Tb.Rows(0)("Chk_7").ToString
            Chk_8 = Tb.Rows(0)("Chk_8").ToString : Chk_9 = Tb.Rows(0)("Chk_9").ToString
        End If
        Chk_Print_Remark_to_Receipe.Checked = My.Settings.Print_Remark_to_Receipe = "ON"
        ' Called by hand because the handler only runs on a change, and the pickers must match the
        ' box's initial state.
        Chk_Open_Date_CheckedChanged(Nothing, Nothing)
        Reset_Listview3()
        Reset_Listview4()
        ' A bill already in txt_SA_ID is kept. Otherwise a fresh bill ID and its tb_Sale row are
        ' made.
        If txt_SA_ID.Text = "" Then Btn_CearBill_Click(Nothing, Nothing)
        txt_Scan_Barcode.Select()
    End Sub

    Private Sub frm_New_Sale_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Clear_texbox()
        ListView1.Items.Clear() : ListView2.Items.Clear() : ListView5_SN.Items.Clear()
        ' Emptying the ID lets the next Load start a new bill through the check at the end of
        ' Load.
        txt_SA_ID.Text = ""
    End Sub

    ''' <summary>Function keys of the sale screen, shared by its list and entry boxes.</summary>
    Private Sub Sale_Keys(e As KeyEventArgs)
        ' Only the keys listed here are marked handled. Every other key returns early and reaches
        ' the control as usual.
        Select Case e.KeyCode
            Case Keys.F1 : txt_Scan_Barcode.Select()
            Case Keys.F2 : txt_Cus_ID.Select()
            Case Keys.F3 : txt_Ad_Qty1.Select()
            Case Keys.F4 : txt_Money_Cas.Select()
            Case Keys.F5 : Btn_CearBill.PerformClick()
            Case Keys.F9 : Btn_Confirm.PerformClick()
            Case Keys.F10 : Btn_Print.PerformClick()
            Case Else : Return
        End Select
        e.Handled = True
    End Sub

    Private Sub Number_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Digits, the dot, Backspace and Enter pass through. A second dot is not blocked, so later
        ' code still checks the text with IsNumeric.
        If Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "."c AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> ChrW(Keys.Enter) Then e.Handled = True
    End Sub

    Private Sub Select_All_Text(sender As Object, e As EventArgs) Handles txt_Ad_Qty1.Click, txt_Ad_Qty1.GotFocus, txt_Money_Cas.Click, txt_Money_Cas.GotFocus, txt_Money_Credit.Click, txt_Money_Credit.GotFocus, txt_Scan_Barcode.Click
        ' Each control in the Handles list must be a TextBox, because the cast would fail for any
        ' other type.
        CType(sender, TextBox).SelectAll()
    End Sub

    Private Sub Keys_KeyDown(sender As Object, e As KeyEventArgs) Handles Btn_CearBill.KeyDown, txt_Ad_Qty1.KeyDown, txt_Cus_ID.KeyDown, txt_Money_Cas.KeyDown, txt_Money_Credit.KeyDown
        Sale_Keys(e)
    End Sub

#Region "Bill"
    ''' <summary>
    ''' Clears the screen and lists first and then makes the new bill ID, so no line from the
    ''' previous bill is carried over or saved under the new ID.
    ''' </summary>
    Private Sub Btn_CearBill_Click(sender As Object, e As EventArgs) Handles Btn_CearBill.Click
        PlaySoundEffect_Click()
        Clear_texbox()
        ListView1.Items.Clear() : ListView2.Items.Clear() : ListView5_SN.Items.Clear()
        genarate_ID_Auto()
        Insert_Tb_sale_CearID()
        txt_Scan_Barcode.Select()
    End Sub

    Private Sub Btn_Save_Update_Click(sender As Object, e As EventArgs) Handles Btn_Save_Update.Click
        PlaySoundEffect_Click()
        ' Saving runs before the bill list is refreshed, so the list shows the updated bill.
        Save_Lines()
        Reset_Listview3()
        msg_ok("บันทึกบิลขาย " & txt_SA_ID.Text & " เรียบร้อย", "บันทึก")
    End Sub

    ''' <summary>Writes the bill and its lines back, as the list changes.</summary>
    Private Sub Save_Lines()
        UpdateDATA_Tb_Sale()
        Insert_into_tb_Sale_Detail()
    End Sub

    Private Sub txt_SA_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_SA_ID.ButtonClick
        Reset_Listview3()
        XtraTabControl1.SelectedTabPage = XtraTabPage7
    End Sub

    Private Sub txt_SA_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_SA_ID.KeyPress
        ' Swallowing every key keeps the ID read-only. It changes only through the bill lists or a
        ' new bill.
        e.Handled = True
    End Sub

    Private Sub ListView3_DoubleClick(sender As Object, e As EventArgs) Handles ListView3.DoubleClick
        ' The guard matters because Get_Data_ID_Sale reads FocusedItem before any error handling.
        If ListView3.FocusedItem IsNot Nothing Then Get_Data_ID_Sale()
    End Sub

    Private Sub ListView3_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView3.KeyDown
        ' Enter opens the focused bill the same way a double click does. Other keys go to the
        ' shared function keys.
        If e.KeyCode = Keys.Enter Then ListView3_DoubleClick(sender, e) Else Sale_Keys(e)
    End Sub

    Private Sub CheckButton5_Click(sender As Object, e As EventArgs) Handles CheckButton5.Click
        PlaySoundEffect_Click()
        frm_New_Sale_select_Quotation.ShowDialog()
    End Sub

    Private Sub Chk_Open_Date_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_Open_Date.CheckedChanged
        DateTimePicker1_Sale.Enabled = Chk_Open_Date.Checked
        DateTimePicker2_Receipet.Enabled = Chk_Open_Date.Checked
    End Sub

    Private Sub DateTimePicker1_Sale_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1_Sale.ValueChanged
        ' If the sale date moves past the receipt date, the receipt date is pulled up to match.
        ' That assignment fires the other handler, which finds the dates in order and stops.
        If DateTimePicker2_Receipet.Value < DateTimePicker1_Sale.Value Then DateTimePicker2_Receipet.Value = DateTimePicker1_Sale.Value
    End Sub

    Private Sub DateTimePicker2_Receipet_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker2_Receipet.ValueChanged
        If DateTimePicker2_Receipet.Value < DateTimePicker1_Sale.Value Then DateTimePicker2_Receipet.Value = DateTimePicker1_Sale.Value
    End Sub

    Private Sub Combo_Username_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Username.KeyPress
        ' Typing is blocked, so the seller can only be chosen from the list.
        e.Handled = True
    End Sub

    Private Sub Combo_Username_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Username.SelectedIndexChanged
        Lbl_User_Sale.Text = Combo_Username.Text
    End Sub

    Private Sub Combo_BK_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_BK_Name.SelectedIndexChanged
        Dim Tb As DataTable = Get_Table_Param("select BK_Number from tb_Book_Bank where BK_Name=@BK_Name", New SqlParameter("@BK_Name", Combo_BK_Name.Text))
        ' When the bank name has no row, the previous account number stays in the box.
        If Tb.Rows.Count > 0 Then Txt_BK_Number.Text = Tb.Rows(0)(0).ToString
    End Sub

    Private Sub Btn_Discount_CheckedChanged(sender As Object, e As EventArgs) Handles Btn_Discount.CheckedChanged
        ' The toggle button works as a push button. Resetting Checked to False fires this handler
        ' again, and this guard ends that second call.
        If Not Btn_Discount.Checked Then Return
        frm_New_Sale_Discount.ShowDialog()
        Btn_Discount.Checked = False
    End Sub
#End Region

#Region "Customer"
    Private Sub txt_Cus_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Cus_ID.ButtonClick
        ' Lbl_Open tells the customer picker which form opened it.
        frm_Select_Cus.Lbl_Open.Text = "frm_New_Sale"
        frm_Select_Cus.ShowDialog()
        ' After the picker closes, a non-empty txt_Cus_ID is loaded and written to the bill.
        If txt_Cus_ID.Text <> "" Then Load_Customer(txt_Cus_ID.Text)
    End Sub

    Private Sub Customer_Label_Click(sender As Object, e As EventArgs) Handles Lbl_Cus_Group.Click, Lbl_Cus_Name.Click, Lbl_Cus_id.Click
        ' The e argument is not used by the target handler, so Nothing is passed.
        txt_Cus_ID_ButtonClick(sender, Nothing)
    End Sub

    Private Sub txt_Cus_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Cus_ID.KeyPress
        ' Only Enter loads the typed customer ID. Other keys type normally.
        If e.KeyChar <> ChrW(Keys.Enter) Then Return
        e.Handled = True
        Load_Customer(txt_Cus_ID.Text)
    End Sub

    ''' <summary>Fills the customer boxes from tb_Customer and writes the customer to the bill.</summary>
    Private Sub Load_Customer(Cus_ID As String)
        Dim Tb As DataTable = Get_Table_Param("select * from tb_Customer where Cus_ID=@Cus_ID", New SqlParameter("@Cus_ID", Cus_ID))
        ' An unknown ID shows an error and leaves the bill's customer unchanged, because the
        ' tb_Sale update is never reached.
        If Tb.Rows.Count = 0 Then
            msg_error("ไม่พบรหัสลูกค้านี้ !", "ผิดพลาด")
            txt_Cus_ID.SelectAll()
            Return
        End If
        Dim r As DataRow = Tb.Rows(0)
        txt_Cus_ID.Text = r("Cus_ID").ToString : Lbl_Cus_id.Text = txt_Cus_ID.Text
        txt_Cus_Name.Text = r("Cus_Name_Last").ToString
        Lbl_Cus_Address.Text = r("Cus_Address").ToString : Lbl_Cus_Address2.Text = r("Cus_Address2").ToString
        Lbl_Cus_Phone.Text = r("Cus_Phone").ToString : Lbl_Cus_Email.Text = r("Cus_Email").ToString
        ' Val reads a non-numeric point value as 0, so the label shows 0.00 instead of failing.
        Lbl_Cus_Point.Text = Val(r("Cus_Point").ToString).ToString("#,##0.00") : Lbl_Cus_Point_Show.Text = Lbl_Cus_Point.Text
        Chk_Credit.Checked = CBool(r("Cus_Credit"))
        Lbl_Taxinvoice.Text = r("Cus_Tax_ID").ToString
        Lbl_Cus_Group.Text = r("Grp_Cus_Name").ToString
        txt_Money_Credit.Enabled = Chk_Credit.Checked
        ' Non-credit customers cannot pay on credit, so the credit amount is zeroed as well as
        ' locked.
        If Not Chk_Credit.Checked Then txt_Money_Credit.Text = "0.00"
        ' The customer is saved to the bill at once and does not wait for the next Save_Lines.
        Execute_Param("Update tb_Sale Set Cus_ID=@Cus_ID,Cus_Name=@Cus_Name,Cus_Tax_ID=@Cus_Tax_ID where Shop_ID=@Shop_ID AND SA_ID=@SA_ID",
                      New SqlParameter("@Cus_ID", txt_Cus_ID.Text), New SqlParameter("@Cus_Name", txt_Cus_Name.Text), New SqlParameter("@Cus_Tax_ID", Lbl_Taxinvoice.Text),
                      New SqlParameter("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text), New SqlParameter("@SA_ID", txt_SA_ID.Text))
        ' Totals are worked out again because they can depend on the customer.
        Call_Total()
        txt_Scan_Barcode.Select()
    End Sub

    Private Sub txt_Cus_Name_TextChanged(sender As Object, e As EventArgs) Handles txt_Cus_Name.TextChanged
        Lbl_Cus_Name.Text = txt_Cus_Name.Text
    End Sub
#End Region

#Region "Lines"
    Private Sub txt_Scan_Barcode_GotFocus(sender As Object, e As EventArgs) Handles txt_Scan_Barcode.GotFocus
        Change_LANG_English()
        txt_Scan_Barcode.SelectAll()
    End Sub

    Private Sub txt_Scan_Barcode_Leave(sender As Object, e As EventArgs) Handles txt_Scan_Barcode.Leave
        ' Trimming on leave keeps stray spaces from a scanner out of the product lookup.
        txt_Scan_Barcode.Text = txt_Scan_Barcode.Text.Trim
    End Sub

    Private Sub txt_Scan_Barcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Scan_Barcode.KeyDown
        ' Down moves into the line list and selects its first row, but only when the list has
        ' rows. Other keys go to the shared function keys.
        If e.KeyCode = Keys.Down AndAlso ListView1.Items.Count > 0 Then ListView1.Select() : ListView1.Items(0).Selected = True Else Sale_Keys(e)
    End Sub

    ''' <summary>Enter adds the scanned product with the quantity in txt_Ad_Qty1, or adds to its NEW line.</summary>
    Private Sub txt_Scan_Barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Scan_Barcode.KeyPress
        If e.KeyChar <> ChrW(Keys.Enter) Then Return
        e.Handled = True
        Dim Prd_ID As String = txt_Scan_Barcode.Text.Trim
        ' Nothing is added without a product code and an open bill.
        If Prd_ID = "" OrElse txt_SA_ID.Text = "" Then Return
        Dim Tb As DataTable = Get_Table_Param("select * from tb_Product where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", New SqlParameter("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text), New SqlParameter("@Prd_ID", Prd_ID))
        If Tb.Rows.Count = 0 Then
            msg_error("ไม่พบรหัสสินค้า " & Prd_ID & " !", "ผิดพลาด")
            txt_Scan_Barcode.SelectAll()
            Return
        End If
        ' A non-numeric quantity box counts as 1.
        Dim Qty As Double = If(IsNumeric(txt_Ad_Qty1.Text), CDbl(txt_Ad_Qty1.Text), 1)
        ' Only a NEW line of the same product is merged. A CUSTOCK line of that product is left
        ' alone, and a new line is added instead.
        Dim Line As ListViewItem = ListView1.Items.Cast(Of ListViewItem).FirstOrDefault(Function(i) i.SubItems(1).Text = Tb.Rows(0)("Prd_ID").ToString AndAlso i.SubItems(15).Text = "NEW")
        ' Adnew_Prd_ID adds a line and the code takes the last row as that line. Taking one off
        ' the quantity treats that new line as already holding one unit. Example: scanning with
        ' quantity 3 leaves Qty at 2, which is then added to the new line's quantity. Scanning
        ' with quantity 1 leaves 0, and the line is not touched again.
        If Line Is Nothing Then
            Adnew_Prd_ID(Tb)
            Line = ListView1.Items(ListView1.Items.Count - 1)
            Qty -= 1
        End If
        ' An existing line gets the quantity added to what it already holds. Example: a NEW line
        ' with 2.00, scanned with quantity 3, becomes 5.00.
        If Qty <> 0 Then Set_Line_Qty(Line, CDbl(Line.SubItems(4).Text) + Qty)
        ' Showing the unit price changes txt_Show_Price, and its TextChanged handler works out the
        ' change again.
        txt_Show_Price.Text = Line.SubItems(5).Text
        ' The picture is shown only when the product row has a non-null Prd_Pic. Otherwise the
        ' picture panel is left as it was.
        If Tb.Columns.Contains("Prd_Pic") AndAlso Not IsDBNull(Tb.Rows(0)("Prd_Pic")) Then
            Picture_Scan_items.Image = Image.FromStream(New IO.MemoryStream(CType(Tb.Rows(0)("Prd_Pic"), Byte())))
            Group_Pic_Scan_items.Visible = True
        End If
        ' Every scan saves the bill, and the quantity box goes back to 1 for the next scan.
        Save_Lines()
        txt_Ad_Qty1.Text = "1"
        txt_Scan_Barcode.Text = ""
        txt_Scan_Barcode.Select()
    End Sub

    ''' <summary>Sets a line's quantity and works out its amount, discount, net, points and cost again.</summary>
    Private Sub Set_Line_Qty(Line As ListViewItem, Qty As Double)
        ' The formatted texts are parsed back with CDbl in the current culture. Example: qty 3 at
        ' price 50.00 with 10 percent discount gives amount 150.00, discount 15.00 and net 135.00.
        ' With 2.00 points and a unit cost of 30.00, it also gives points 6.00 and cost 90.00.
        With Line.SubItems
            .Item(4).Text = Qty.ToString("#,##0.00")
            Dim Amount As Double = Qty * CDbl(.Item(5).Text)
            .Item(6).Text = Amount.ToString("#,##0.00")
            .Item(8).Text = (Amount * CDbl(.Item(7).Text) / 100).ToString("#,##0.00")
            ' Net subtracts the rounded discount text, so net always equals the shown amount minus
            ' the shown discount.
            .Item(9).Text = (Amount - CDbl(.Item(8).Text)).ToString("#,##0.00")
            .Item(12).Text = (Qty * CDbl(.Item(11).Text)).ToString("#,##0.00")
            .Item(14).Text = (Qty * CDbl(.Item(13).Text)).ToString("#,##0.00")
        End With
        Call_Total()
        Color_Listview1()
    End Sub

    Private Sub txt_Ad_Qty1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Ad_Qty1.KeyPress
        ' The digit filter runs first. A blocked key is marked handled but still reaches the Enter
        ' check.
        Number_KeyPress(sender, e)
        If e.KeyChar <> ChrW(Keys.Enter) Then Return
        e.Handled = True
        ' A quantity that is empty, non-numeric, zero or negative becomes 1.
        If Not IsNumeric(txt_Ad_Qty1.Text) OrElse CDbl(txt_Ad_Qty1.Text) <= 0 Then txt_Ad_Qty1.Text = "1"
        ' With a NEW line selected, the box sets that line's quantity outright instead of adding
        ' to it, and the bill is saved. With no editable line selected, the value stays in the box
        ' and is used by the next scan.
        If ListView1.SelectedItems.Count > 0 AndAlso ListView1.SelectedItems(0).SubItems(15).Text = "NEW" Then
            Set_Line_Qty(ListView1.SelectedItems(0), CDbl(txt_Ad_Qty1.Text))
            Save_Lines()
            txt_Ad_Qty1.Text = "1"
        End If
        txt_Scan_Barcode.Select()
    End Sub

    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        If ListView1.SelectedItems.Count = 0 Then Return
        Dim Tb As DataTable = Get_Table_Param("select Prd_Pic from tb_Product where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", New SqlParameter("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text), New SqlParameter("@Prd_ID", ListView1.SelectedItems(0).SubItems(1).Text))
        ' The picture panel is hidden when the product has no row or no picture.
        Group_Pic_Scan_items.Visible = Tb.Rows.Count > 0 AndAlso Not IsDBNull(Tb.Rows(0)(0))
        If Group_Pic_Scan_items.Visible Then Picture_Scan_items.Image = Image.FromStream(New IO.MemoryStream(CType(Tb.Rows(0)(0), Byte())))
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        If ListView1.SelectedItems.Count = 0 Then Return
        ' The current quantity is copied into the box, so Enter there replaces it with the edited
        ' value.
        txt_Ad_Qty1.Text = ListView1.SelectedItems(0).SubItems(4).Text
        txt_Ad_Qty1.Select()
    End Sub

    Private Sub ListView1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView1.KeyDown
        If e.KeyCode = Keys.Delete Then btn_del_L1.PerformClick() Else Sale_Keys(e)
    End Sub

    Private Sub ListView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ListView1.KeyPress
        ' Enter acts like a double click and sends the line's quantity to the quantity box for
        ' editing.
        If e.KeyChar = ChrW(Keys.Enter) Then e.Handled = True : ListView1_DoubleClick(sender, e)
    End Sub

    Private Sub btn_del_L1_Click(sender As Object, e As EventArgs) Handles btn_del_L1.Click
        PlaySoundEffect_Click()
        If ListView1.SelectedItems.Count = 0 Then msg_error("กรุณาเลือกรายการสินค้าที่ต้องการลบ !", "ผิดพลาด") : Return
        Dim Line As ListViewItem = ListView1.SelectedItems(0)
        ' A CUSTOCK line cannot be deleted.
        If Line.SubItems(15).Text = "CUSTOCK" Then msg_error("รายการนี้ถูกตัดสต็อกไปแล้ว ไม่สามารถลบได้ !", "ผิดพลาด") : Return
        If confirm("คุณต้องการลบรายการ " & Line.SubItems(2).Text & " ใช่หรือไม่ !", "ยืนยัน") = vbNo Then Return
        Line.Remove()
        ' The remaining lines are numbered again from 1 in their first column.
        For i = 0 To ListView1.Items.Count - 1
            ListView1.Items(i).Text = (i + 1).ToString
        Next
        Call_Total()
        Color_Listview1()
        ' Totals and colours are updated before the save, and the bill is then written back
        ' without the removed line.
        Save_Lines()
        PlaySoundEffect_Delete()
        txt_Scan_Barcode.Select()
    End Sub

    Private Sub btn_DelSN_Click(sender As Object, e As EventArgs) Handles btn_DelSN.Click
        PlaySoundEffect_Click()
        If ListView5_SN.SelectedItems.Count = 0 Then msg_error("กรุณาเลือกหมายเลขซีเรียลที่ต้องการลบ !", "ผิดพลาด") : Return
        Dim Prd_SN As String = ListView5_SN.SelectedItems(0).SubItems(3).Text
        If confirm("คุณต้องการลบหมายเลขซีเรียล " & Prd_SN & " ใช่หรือไม่ !", "ยืนยัน") = vbNo Then Return
        ' The serial is set back to RECIVE before its link to this bill is deleted, and the SN
        ' list is then reloaded from the table.
        Execute_Param("Update tb_Product_Serieal Set Prd_SN_Status='RECIVE' where Prd_SN=@Prd_SN", New SqlParameter("@Prd_SN", Prd_SN))
        Execute_Param("delete from tb_Sale_Prd_serieal where Shop_ID=@Shop_ID AND SA_ID=@SA_ID AND Prd_SN=@Prd_SN", New SqlParameter("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text), New SqlParameter("@SA_ID", txt_SA_ID.Text), New SqlParameter("@Prd_SN", Prd_SN))
        Reset_Listview5_SN_tb_Sale_Prd_serieal()
        PlaySoundEffect_Delete()
    End Sub

    Private Sub ListView5_SN_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView5_SN.KeyDown
        If e.KeyCode = Keys.Delete Then btn_DelSN.PerformClick() Else Sale_Keys(e)
    End Sub

    Private Sub Btn_Pin_DeleteL1_DragEnter(sender As Object, e As DragEventArgs) Handles Btn_Pin_DeleteL1.DragEnter
        ' Deleting starts as soon as a dragged row enters the pin, not on drop. Rows from any
        ' other list are ignored.
        Dim Item = TryCast(e.Data.GetData(GetType(ListViewItem)), ListViewItem)
        ' The row is selected first because btn_del_L1_Click deletes the selected row.
        If Item Is Nothing OrElse Item.ListView IsNot ListView1 Then Return
        e.Effect = DragDropEffects.Move
        Item.Selected = True
        btn_del_L1.PerformClick()
    End Sub

    Private Sub Btn_Pin_DeleteL2_DragEnter(sender As Object, e As DragEventArgs) Handles Btn_Pin_DeleteL2.DragEnter
        Dim Item = TryCast(e.Data.GetData(GetType(ListViewItem)), ListViewItem)
        ' The same drag-to-delete rule applies to package rows, which go through the package
        ' delete command.
        If Item Is Nothing OrElse Item.ListView IsNot ListView2 Then Return
        e.Effect = DragDropEffects.Move
        Item.Selected = True
        ToolStrip_Delete_PK.PerformClick()
    End Sub
#End Region

#Region "Packages"
    Private Sub Btn_Package_Click(sender As Object, e As EventArgs) Handles Btn_Package.Click, PackToolStripMenuItem.Click
        PlaySoundEffect_Click()
        frm_Package_select.ShowDialog()
        ' The package colours are refreshed after the picker dialog closes.
        Color_Listview2()
    End Sub

    Private Sub Btn_Package_ArrowButtonClick(sender As Object, e As EventArgs) Handles Btn_Package.ArrowButtonClick
        ' The menu opens just below the split button.
        ContextMenuStrip_identify.Show(Btn_Package, 0, Btn_Package.Height)
    End Sub

    Private Sub ServivseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ServivseToolStripMenuItem.Click
        frm_ad_identify.ShowDialog()
    End Sub

    Private Sub Btn_Search_Prd_Click(sender As Object, e As EventArgs) Handles Btn_Search_Prd.Click
        frm_Ad_Search_Product_Cloud.ShowDialog()
        ' Totals and line colours are worked out again after the product search dialog closes.
        Call_Total()
        Color_Listview1()
    End Sub

    Private Sub ContextMenuStrip_identify_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip_identify.Opening
        ' The add menu does not open while no bill is open.
        e.Cancel = txt_SA_ID.Text = ""
    End Sub

    Private Sub ListView2_Click(sender As Object, e As EventArgs) Handles ListView2.Click
        If ListView2.SelectedItems.Count = 0 Then Return
        ' Lines whose package ID in sub-item 10 matches the chosen package become selected, and
        ' all other lines are deselected.
        For Each Line As ListViewItem In ListView1.Items
            Line.Selected = Line.SubItems(10).Text = ListView2.SelectedItems(0).SubItems(1).Text
        Next
    End Sub

    Private Sub ListView2_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView2.KeyDown
        If e.KeyCode = Keys.Delete Then ToolStrip_Delete_PK.PerformClick() Else Sale_Keys(e)
    End Sub

    Private Sub ToolStrip_Delete_PK_Click(sender As Object, e As EventArgs) Handles ToolStrip_Delete_PK.Click
        If ListView2.SelectedItems.Count = 0 Then Return
        Dim PK_ID As String = ListView2.SelectedItems(0).SubItems(1).Text
        ' A package cannot be removed once any of its lines is CUSTOCK.
        If ListView1.Items.Cast(Of ListViewItem).Any(Function(i) i.SubItems(10).Text = PK_ID AndAlso i.SubItems(15).Text = "CUSTOCK") Then
            msg_error("สินค้าใน Package นี้ถูกตัดสต็อกไปแล้ว ไม่สามารถลบได้ !", "ผิดพลาด") : Return
        End If
        If confirm("คุณต้องการลบ Package " & ListView2.SelectedItems(0).SubItems(2).Text & " ใช่หรือไม่ !", "ยืนยัน") = vbNo Then Return
        ' ToList takes a copy first, so removing lines does not disturb the collection being
        ' walked.
        For Each Line In ListView1.Items.Cast(Of ListViewItem).Where(Function(i) i.SubItems(10).Text = PK_ID).ToList
            Line.Remove()
        Next
        ListView2.SelectedItems(0).Remove()
        ' The package row is deleted by sale and package ID only. Its lines leave the stored
        ' detail through the Save_Lines call below.
        Execute_Param("delete from tb_Sale_Detail_PK where SA_ID=@SA_ID AND PK_ID=@PK_ID", New SqlParameter("@SA_ID", txt_SA_ID.Text), New SqlParameter("@PK_ID", PK_ID))
        Call_Total()
        Color_Listview1()
        Color_Listview2()
        Save_Lines()
        PlaySoundEffect_Delete()
    End Sub
#End Region

#Region "Money and confirm"
    Private Sub Money_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Money_Cas.KeyPress, txt_Money_Credit.KeyPress
        Number_KeyPress(sender, e)
        If e.KeyChar <> ChrW(Keys.Enter) Then Return
        e.Handled = True
        Dim Box = CType(sender, TextBox)
        ' Enter formats the amount, for example 1500 becomes 1,500.00. Text that is not a number
        ' becomes 0.00. Focus then moves to the confirm button.
        If IsNumeric(Box.Text) Then Box.Text = CDbl(Box.Text).ToString("#,##0.00") Else Box.Text = "0.00"
        Btn_Confirm.Select()
    End Sub

    Private Sub Money_TextChanged(sender As Object, e As EventArgs) Handles txt_Money_Cas.TextChanged, txt_Money_Credit.TextChanged, txt_Show_Price.TextChanged
        ' The change is worked out again only while both amounts parse as numbers, so a half-typed
        ' value is skipped.
        If IsNumeric(txt_Money_Cas.Text) AndAlso IsNumeric(txt_Money_Credit.Text) Then Call_Mouney_Chang()
    End Sub

    Private Sub Combo_Credit_Card_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Credit_Card.SelectedIndexChanged
        Call_Mouney_Chang()
    End Sub

    ''' <summary>A user with the sale right (Chk_5) confirms at once; others pass the supervisor check.</summary>
    Private Sub Btn_Confirm_Click(sender As Object, e As EventArgs) Handles Btn_Confirm.Click
        PlaySoundEffect_Click()
        If ListView1.Items.Count = 0 Then msg_error("ยังไม่มีรายการสินค้า !", "ผิดพลาด") : Return
        ' The saved bill-header setting is passed in for printing with the confirmed sale.
        If Chk_5 = "1" Then
            If confirm("คุณยืนยันการขายสินค้า ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
            Confirm_sale_full(My.Settings.Bill_Heath_Recipe)
        Else
            frm_Confrm_Sale_Pass.ShowDialog()
        End If
    End Sub

    Private Sub Btn_Confirm_ArrowButtonClick(sender As Object, e As EventArgs) Handles Btn_Confirm.ArrowButtonClick
        ContextMenuStrip5_Confirm.Show(Btn_Confirm, 0, Btn_Confirm.Height)
    End Sub

    Private Sub Bill_Menu_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip4_Preview.Opening, ContextMenuStrip5_Confirm.Opening
        ' These menus do not open on an empty bill.
        e.Cancel = ListView1.Items.Count = 0
    End Sub

    Private Sub ToolStripMenuItem5_Delivery_Note_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5_Delivery_Note.Click
        frm_New_Sale_Confirm_Dilevery_Adcredit.ShowDialog()
    End Sub

    Private Sub Btn_CutStock_1_Click(sender As Object, e As EventArgs) Handles Btn_CutStock_1.Click
        frm_Confrm_Cutstock_Pass.ShowDialog()
    End Sub

    Private Sub ContextMenuStrip3_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip3.Opening
        ' Returning a cut-stock line is offered only when the selected line is CUSTOCK.
        ToolStrip_RETURN_CustockL4.Enabled = ListView1.SelectedItems.Count > 0 AndAlso ListView1.SelectedItems(0).SubItems(15).Text = "CUSTOCK"
    End Sub

    Private Sub ToolStrip_RETURN_CustockL4_Click(sender As Object, e As EventArgs) Handles ToolStrip_RETURN_CustockL4.Click
        frm_Confrm_Return_Custock.ShowDialog()
    End Sub
#End Region

#Region "Printing"
    Private Function Receipt_Data() As SaleReceiptData
        ' A new snapshot is built on every call, so each print or preview reads the screen as it
        ' is at that moment.
        Return BuildFromNewSale(Me)
    End Function

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        PlaySoundEffect_Click()
        If ListView1.Items.Count = 0 Then msg_error("ยังไม่มีรายการสินค้า !", "ผิดพลาด") : Return
        ' The A4 report and Lao receipt actions are passed as delegates. The two serial-number
        ' actions do nothing when the bill has no serials.
        PrintReceipt(PrintDocument1, PrintDocument2, PrintPreviewDialog1, PrintDialog1,
                     Sub() PreviewReceiptReport(Receipt_Data()), Sub() PreviewLaoReceipt(Receipt_Data()),
                     Sub() If ListView5_SN.Items.Count > 0 Then PreviewReceiptSerialNumbers(Receipt_Data()),
                     Sub() If ListView5_SN.Items.Count > 0 Then PrintDocument6.Print())
    End Sub

    Private Sub Btn_Print_ArrowButtonClick(sender As Object, e As EventArgs) Handles Btn_Print.ArrowButtonClick
        ContextMenuStrip4_Preview.Show(Btn_Print, 0, Btn_Print.Height)
    End Sub

    Private Sub Preview_Document(Document As PrintDocument)
        PrintPreviewDialog1.Document = Document
        PrintPreviewDialog1.ClientSize = New Size(900, 600)
        ' A zoom of 1 shows the page at full size.
        PrintPreviewDialog1.PrintPreviewControl.Zoom = 1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        Preview_Document(PrintDocument1)
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        Preview_Document(PrintDocument2)
    End Sub

    Private Sub ShowPriceSaleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowPriceSaleToolStripMenuItem.Click
        PreviewReceiptReport(Receipt_Data(), True)
    End Sub

    Private Sub PrintPost_Click(sender As Object, e As EventArgs) Handles PrintPostพมพใบปะหนากลองสงสนคาToolStripMenuItem.Click
        Preview_Document(PrintDocument7)
    End Sub

    Private Sub PrintDocument1_BeginPrint(sender As Object, e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' A new print state is made at the start of every job, so a preview followed by a real
        ' print begins again from a clean state.
        _receiptA4State = New SaleReceiptPrintState()
    End Sub

    Private Sub PrintDocument2_BeginPrint(sender As Object, e As PrintEventArgs) Handles PrintDocument2.BeginPrint
        _receipt80State = New SaleReceiptPrintState()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Both receipt documents share one page routine. PrintDocument1 passes False and
        ' PrintDocument2 passes True, and each keeps its own state.
        PrintReceiptPage(e, _receiptA4State, AddressOf Receipt_Data, False)
    End Sub

    Private Sub PrintDocument2_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument2.PrintPage
        PrintReceiptPage(e, _receipt80State, AddressOf Receipt_Data, True)
    End Sub

    ''' <summary>The bill's serial numbers: A4 (PrintDocument5) or 80 mm (PrintDocument6).</summary>
    Private Sub Serial_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument5.PrintPage, PrintDocument6.PrintPage
        ' The left margin is 40 for PrintDocument5 and 5 for PrintDocument6. Serial rows start 30
        ' below the title and are 20 apart, so the third serial is drawn at y = 20 + 30 + 40 = 90.
        ' HasMorePages is never set, so all serials go on one page.
        Dim x As Integer = If(sender Is PrintDocument5, 40, 5), y As Integer = 20
        FormatString_fnt_14_bold(e.Graphics, "หมายเลขซีเรียล บิล " & txt_SA_ID.Text, x, y, StringAlignment.Near)
        y += 30
        For Each Line As ListViewItem In ListView5_SN.Items
            FormatString_Normal(e.Graphics, Line.SubItems(2).Text & "  " & Line.SubItems(3).Text, x, y, StringAlignment.Near)
            y += 20
        Next
    End Sub

    ''' <summary>The parcel label: the customer to send to, then the shop sending it.</summary>
    Private Sub PrintDocument7_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument7.PrintPage
        Dim y As Integer = 40
        ' Eleven rows are drawn 28 apart from y = 40, so the last one lands at 320. The empty
        ' string leaves a blank row between the receiver and the sender.
        For Each s In {"ผู้รับ", Lbl_Cus_Name.Text, Lbl_Cus_Address.Text, Lbl_Cus_Address2.Text, "โทร " & Lbl_Cus_Phone.Text, "",
                       "ผู้ส่ง", Lbl_shp_Name.Text, Lbl_shp_Address.Text, Lbl_shp_Address2.Text, "โทร " & Lbl_shp_Phone.Text}
            FormatString_fnt_14_bold(e.Graphics, s, 40, y, StringAlignment.Near)
            y += 28
        Next
    End Sub
#End Region

End Class
