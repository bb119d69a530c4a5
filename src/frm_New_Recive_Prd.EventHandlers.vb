' Handles the goods receipt: picking the dealer, loading a purchase order, adding lines by scan or
' from the product list, deleting lines, receiving into stock and printing. Every line in
' ListView1 keeps the same nine columns: line number, product id, name, unit, quantity, cost, sale
' price, total cost and average cost. Each handler that changes the lines or the discount or VAT
' ends by calling Call_Total, so the totals always follow the lines. The receive button runs its
' database steps in a fixed order, then previews the printout and clears the form for the next
' receipt.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

''' <summary>
''' Handlers of the goods receipt: dealer and order, scanning and picking lines, receiving into
''' stock and printing.
''' </summary>
Partial Public Class frm_New_Recive_Prd
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function Rc_Execute(text As String, ParamArray args() As Object) As Integer
        connect()
        Using c As New SqlCommand(text, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
            For i = 0 To args.Length - 1
                c.Parameters.AddWithValue("@p" & i, args(i))
            Next
            Return c.ExecuteNonQuery()
        End Using
    End Function

#Region "Dealer, order and receipt number"
    Private Sub CheckButton7_Click(sender As Object, e As EventArgs) Handles CheckButton7.Click
        PlaySoundEffect_Click()
        frm_New_Rcv_DL_Search.ShowDialog()
    End Sub

    Private Sub txt_DL_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_DL_ID.KeyPress
        ' Only Enter runs the lookup. Setting Handled stops the Enter character from reaching the
        ' box.
        If e.KeyChar <> ChrW(Keys.Enter) Then Return
        e.Handled = True
        Dim Tb As DataTable = Get_Table("select * from tb_Dealer where DL_ID=@p0", txt_DL_ID.Text)
        ' If no dealer is found, the error is shown and the dealer labels keep what they held
        ' before.
        If Tb.Rows.Count = 0 Then msg_error("ไม่พบรหัสผู้จำหน่ายนี้ !", "ผิดพลาด") : Return
        Dim r As DataRow = Tb.Rows(0)
        txt_DL_Name.Text = r("DL_Name").ToString : Lbl_DL_id.Text = r("DL_ID").ToString : Lbl_DL_Name.Text = txt_DL_Name.Text
        Lbl_DL_Address.Text = r("DL_Address").ToString : Lbl_DL_Address2.Text = r("DL_Address2").ToString
        Lbl_DL_Phone.Text = r("DL_Phone").ToString : Lbl_DL_Email.Text = r("DL_Email").ToString : Lbl_Dl_Tax_ID.Text = r("DL_Tax_ID").ToString
    End Sub

    Private Sub txt_Recive_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Recive_ID.ButtonClick
        genarate_ID()
    End Sub

    Private Sub txt_Recive_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Recive_ID.KeyPress
        ' Every key is swallowed, so the receipt number can only come from genarate_ID or be
        ' cleared after a receipt.
        e.Handled = True
    End Sub

    ''' <summary>Takes the lines of the purchase order in txt_Order_ID to receive them.</summary>
    Private Sub txt_Order_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Order_ID.ButtonClick
        ' The order is looked up within the current shop. An unknown number warns the user and
        ' puts the cursor back in the box.
        Dim Tb As DataTable = Get_Table("select * from tb_Order where Shop_ID=@p0 AND Order_ID=@p1", Frm_main.StatusLbl_Shop_ID.Text, txt_Order_ID.Text)
        If Tb.Rows.Count = 0 Then msg_confirm("ไม่พบเลขที่ใบสั่งซื้อนี้ !", "แจ้งเตือน") : txt_Order_ID.Select() : Return
        txt_DL_ID.Text = Tb.Rows(0)("DL_ID").ToString
        ' A synthetic Enter keypress reuses the dealer handler, so the dealer fields fill exactly
        ' as they would if the id had been typed.
        txt_DL_ID_KeyPress(txt_DL_ID, New KeyPressEventArgs(ChrW(Keys.Enter)))
        ' The order replaces every line already in the list instead of being merged with it.
        ListView1.Items.Clear()
        ' The left join keeps an order line even when its product row is missing. Prd_CosAVG is
        ' then null, ToString gives an empty string, Val turns that into 0, and the average cost
        ' column shows 0.00.
        For Each r As DataRow In Get_Table("select D.*,P.Prd_CosAVG from tb_Order_Detail D left join tb_Product P on P.Shop_ID=D.Shop_ID AND P.Prd_ID=D.Prd_ID where D.Shop_ID=@p0 AND D.Order_ID=@p1", Frm_main.StatusLbl_Shop_ID.Text, txt_Order_ID.Text).Rows
            ListView1.Items.Add(New ListViewItem({(ListView1.Items.Count + 1).ToString, r("Prd_ID").ToString, r("Prd_Name").ToString, r("Prd_Unit").ToString,
                CDbl(r("Prd_Qty")).ToString("#,##0.00"), CDbl(r("Prd_Cos")).ToString("#,##0.00"), CDbl(r("Prd_Sale")).ToString("#,##0.00"),
                CDbl(r("Total_Prd_Cos")).ToString("#,##0.00"), Val(r("Prd_CosAVG").ToString).ToString("#,##0.00")}))
        Next
        Call_Total()
    End Sub

    Private Sub Combo_BK_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_BK_Name.KeyPress, Vat_Type.KeyPress
        ' Blocks typing in both the bank and the VAT combos, so only listed entries can be chosen.
        e.Handled = True
    End Sub

    Private Sub Combo_BK_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_BK_Name.SelectedIndexChanged
        Dim Tb As DataTable = Get_Table("select BK_Number from tb_Book_Bank where BK_Name=@p0", Combo_BK_Name.Text)
        ' When no bank row matches, the account number is left unchanged.
        If Tb.Rows.Count > 0 Then Txt_BK_Number.Text = Tb.Rows(0)(0).ToString
    End Sub
#End Region

#Region "Lines"
    Private Sub ListView_Prd_DoubleClick(sender As Object, e As EventArgs) Handles ListView_Prd.DoubleClick
        ' The price dialog opens only when a product row has focus.
        If ListView_Prd.FocusedItem IsNot Nothing Then Get_to_frm_New_Rcv_Prc_Selec_Add()
    End Sub

    Private Sub ListView_Prd_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView_Prd.KeyDown
        ' Enter goes through the double-click path, so the keyboard and the mouse behave the same.
        If e.KeyCode = Keys.Enter Then e.Handled = True : ListView_Prd_DoubleClick(sender, e)
    End Sub

    Private Sub txt_Search_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True : Search_product()
        ElseIf e.KeyCode = Keys.Down AndAlso ListView_Prd.Items.Count > 0 Then
            ' Down moves focus to the first result and selects it, so a product can be picked
            ' without the mouse.
            ListView_Prd.Select() : ListView_Prd.Items(0).Selected = True : ListView_Prd.Items(0).Focused = True
        End If
    End Sub

    Private Sub ListView1_DragEnter(sender As Object, e As DragEventArgs) Handles ListView1.DragEnter
        ' Only dragged ListViewItem data gets the Copy effect. Any other data keeps the default
        ' effect, which refuses the drop.
        If e.Data.GetDataPresent(GetType(ListViewItem)) Then e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub ListView1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView1.KeyDown
        ' Delete goes through btn_del, so it gets the same confirmation and renumbering.
        If e.KeyCode = Keys.Delete Then btn_del.PerformClick()
    End Sub

    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click
        PlaySoundEffect_Click()
        If ListView1.SelectedItems.Count = 0 Then msg_error("กรุณาเลือกรายการที่จะลบ !", "ผิดพลาด") : Return
        ' Only the first selected line is removed, even when several lines are selected.
        Dim Prd_ID As String = ListView1.SelectedItems(0).SubItems(1).Text
        If confirm("คุณต้องการลบรายการ " & ListView1.SelectedItems(0).SubItems(2).Text & " ใช่หรือไม่ !", "ยืนยัน") = vbNo Then Return
        ' Serial numbers stored under this receipt number and product are deleted before the line
        ' disappears, so that no serial rows are left pointing to a line that no longer exists.
        Rc_Execute("delete from tb_Recive_Prd_SN where Rcv_ID=@p0 AND Prd_ID=@p1", txt_Recive_ID.Text, Prd_ID)
        ListView1.SelectedItems(0).Remove()
        For i = 0 To ListView1.Items.Count - 1
            ListView1.Items(i).Text = (i + 1).ToString
        Next
        Call_Total()
        PlaySoundEffect_Delete()
    End Sub

    Private Sub txt_Scan_Barcode_GotFocus(sender As Object, e As EventArgs) Handles txt_Scan_Barcode.GotFocus
        Change_LANG_English()
        txt_Scan_Barcode.SelectAll()
    End Sub

    Private Sub txt_Scan_Barcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Scan_Barcode.KeyDown
        If e.KeyCode = Keys.Down AndAlso ListView1.Items.Count > 0 Then ListView1.Select() : ListView1.Items(0).Selected = True
    End Sub

    ''' <summary>Enter adds the scanned product at its cost with the quantity in txt_Ad_Qty1.</summary>
    Private Sub txt_Scan_Barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Scan_Barcode.KeyPress
        If e.KeyChar <> ChrW(Keys.Enter) Then Return
        e.Handled = True
        ' The scanned code is trimmed, so stray spaces from the scanner do not break the match.
        Dim Tb As DataTable = Get_Table("select * from tb_Product where Shop_ID=@p0 AND Prd_ID=@p1", Frm_main.StatusLbl_Shop_ID.Text, txt_Scan_Barcode.Text.Trim)
        If Tb.Rows.Count = 0 Then msg_error("ไม่พบรหัสสินค้า " & txt_Scan_Barcode.Text & " !", "ผิดพลาด") : txt_Scan_Barcode.SelectAll() : Return
        Dim r As DataRow = Tb.Rows(0)
        ' A product with Prd_SN of 1 cannot be scanned in; it has to be picked from the product
        ' list.
        If Val(r("Prd_SN").ToString) = 1 Then msg_confirm("สินค้ามีหมายเลขซีเรียล กรุณาดับเบิลคลิกเลือกจากรายการสินค้า !", "แจ้งเตือน") : Return
        ' A quantity box that is not numeric counts as 1.
        Dim Qty As Double = If(IsNumeric(txt_Ad_Qty1.Text), CDbl(txt_Ad_Qty1.Text), 1)
        ' Lines are matched on the product id, so a product scanned again adds to its existing
        ' line.
        Dim Line = ListView1.Items.Cast(Of ListViewItem).FirstOrDefault(Function(i) i.SubItems(1).Text = r("Prd_ID").ToString)
        If Line Is Nothing Then
            ' A new line starts with quantity and total at 0.00, so the code below fills both the
            ' same way for new and existing lines.
            Line = ListView1.Items.Add(New ListViewItem({(ListView1.Items.Count + 1).ToString, r("Prd_ID").ToString, r("Prd_Name").ToString, r("Prd_Unit").ToString, "0.00",
                CDbl(r("Prd_Cos")).ToString("#,##0.00"), CDbl(r("Prd_Sale")).ToString("#,##0.00"), "0.00", Val(r("Prd_CosAVG").ToString).ToString("#,##0.00")}))
        End If
        ' If the line holds 2.00, the box holds 3 and the cost is 10.00, the quantity becomes 5.00
        ' and the total 50.00.
        Qty += CDbl(Line.SubItems(4).Text)
        Line.SubItems(4).Text = Qty.ToString("#,##0.00")
        Line.SubItems(7).Text = (Qty * CDbl(Line.SubItems(5).Text)).ToString("#,##0.00")
        Call_Total()
        ' The quantity resets to 1 after each scan, and the code box is cleared for the next one.
        txt_Ad_Qty1.Text = "1"
        txt_Scan_Barcode.Text = ""
    End Sub

    Private Sub txt_Ad_Qty1_GotFocus(sender As Object, e As EventArgs) Handles txt_Ad_Qty1.GotFocus
        txt_Ad_Qty1.SelectAll()
    End Sub

    Private Sub txt_Ad_Qty1_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Ad_Qty1.KeyDown
        ' Enter here moves to the scan box, so the user types a quantity, presses Enter, then
        ' scans.
        If e.KeyCode = Keys.Enter Then e.Handled = True : txt_Scan_Barcode.Select()
    End Sub

    Private Sub Txt_Discount_Leave(sender As Object, e As EventArgs) Handles Txt_Discount.Leave
        ' Text that is not a number becomes 0.00, so Call_Total always reads a valid discount.
        Txt_Discount.Text = If(IsNumeric(Txt_Discount.Text), CDbl(Txt_Discount.Text), 0).ToString("#,##0.00")
        Call_Total()
    End Sub

    Private Sub Vat_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Vat_Type.SelectedIndexChanged
        Call_Total()
    End Sub

    Private Sub ToolStrip_print_Barcode_Click(sender As Object, e As EventArgs) Handles ToolStrip_print_Barcode.Click
        If ListView1.SelectedItems.Count = 0 Then msg_error("กรุณาเลือก รายการสินค้า !", "ผิดพลาด") : Return
        ' Using disposes the barcode form once its dialog closes.
        Using f As New frm_PrintBarcode_prd()
            f.LoadProduct(ListView1.SelectedItems(0).SubItems(1).Text, ListView1.SelectedItems(0).SubItems(2).Text)
            f.ShowDialog()
        End Using
    End Sub
#End Region

#Region "Receive and print"
    ''' <summary>Records the receipt, adds the goods to stock, sets the new cost and sale prices and closes the order.</summary>
    Private Sub CheckButton6_Click(sender As Object, e As EventArgs) Handles CheckButton6.Click
        PlaySoundEffect_Click()
        If txt_DL_ID.Text = "" Then msg_confirm("กรุณาเลือก ผู้จำหน่าย !", "แจ้งเตือน") : Return
        If ListView1.Items.Count = 0 Then msg_confirm("ยังไม่มีรายการสินค้า !", "แจ้งเตือน") : Return
        ' A blank receipt number is generated first. The duplicate check below then refuses a
        ' number that tb_Recive already holds for this shop.
        If txt_Recive_ID.Text = "" Then genarate_ID()
        If Get_Table("select Rcv_ID from tb_Recive where Shop_ID=@p0 AND Rcv_ID=@p1", Frm_main.StatusLbl_Shop_ID.Text, txt_Recive_ID.Text).Rows.Count > 0 Then
            msg_confirm("เลขที่รับสินค้านี้ถูกใช้แล้ว กรุณารันเลขที่ใหม่ !", "แจ้งเตือน") : Return
        End If
        If confirm("คุณต้องการรับสินค้าเข้าสต็อก " & txt_Recive_ID.Text & " ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
        ' Totals are recomputed just before the writes, so what gets stored matches the current
        ' lines, discount and VAT.
        Call_Total()
        Insert_into_tb_Recive()
        Update_Stock_tb_Product()
        Insert_into_tb_Recive_Detail()
        Update_PriceCos()
        Update_PriceSale()
        Update_tb_Recive_Status()
        ' The order status is updated only when the receipt came from an order number.
        If txt_Order_ID.Text <> "" Then Update_tb_Order_Status()
        msg_ok("รับสินค้าเข้าสต็อก " & txt_Recive_ID.Text & " สำเร็จ", "สำเร็จ")
        ' The preview runs before the lines and numbers are cleared, because the print page reads
        ' ListView1 and these text boxes.
        CheckButton4_Click(sender, e)
        ListView1.Items.Clear()
        Call_Total()
        txt_Recive_ID.Text = "" : txt_Order_ID.Text = ""
    End Sub

    Private Sub CheckButton4_Click(sender As Object, e As EventArgs) Handles CheckButton4.Click
        ' An empty receipt is not previewed.
        If ListView1.Items.Count = 0 Then msg_confirm("ยังไม่มีรายการสินค้า !", "แจ้งเตือน") : Return
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ClientSize = New Size(900, 600)
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' y starts at 40 and grows by 24 for each header row and each line, then by 26 for each
        ' total. With six header rows, the last header prints at 184 and the first line at 208.
        ' Text starts at x 40 aligned left, and amounts end at x 780 aligned right.
        Dim g = e.Graphics, y As Integer = 40
        FormatString_fnt_14_bold(g, Lbl_shp_Name.Text, 40, y, StringAlignment.Near)
        FormatString_fnt_14_bold(g, "ใบรับสินค้า / GOODS RECEIPT", 780, y, StringAlignment.Far)
        For Each s In {Lbl_shp_Address.Text, "โทร " & Lbl_shp_Phone.Text, "", "ผู้จำหน่าย " & txt_DL_Name.Text & "   เลขที่ " & txt_Recive_ID.Text,
                       "ใบสั่งซื้อ " & txt_Order_ID.Text & "   ใบส่งของ " & Txt_DL_Invoice_ID.Text & "   วันที่ " & GetdateStart(DateTimePicker1.Value), ""}
            y += 24 : FormatString_Normal(g, s, 40, y, StringAlignment.Near)
        Next
        For Each i As ListViewItem In ListView1.Items
            y += 24
            FormatString_Normal(g, i.Text & "  " & i.SubItems(1).Text & "  " & i.SubItems(2).Text & "  " & i.SubItems(4).Text & " " & i.SubItems(3).Text & " x " & i.SubItems(5).Text, 40, y, StringAlignment.Near)
            FormatString_Normal(g, i.SubItems(7).Text, 780, y, StringAlignment.Far)
        Next
        ' The extra 40 leaves a gap between the last line and the totals.
        y += 40
        For Each s In {"รวม " & txt_Total_Cos.Text, "ส่วนลด " & Txt_Discount.Text, "ภาษีมูลค่าเพิ่ม " & Txt_Vat.Text, "รวมทั้งสิ้น " & txt_Total_Cos_Vat.Text}
            FormatString_total(g, s, 780, y, StringAlignment.Far) : y += 26
        Next
    End Sub
#End Region

End Class
