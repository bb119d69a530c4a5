' Builds a supplier purchase order in ListView1 from the product lists, then saves, reloads and
' prints it. Double-clicking a product (or a listed line, in edit mode) fills
' frm_New_Oder_Prc_Selec from tb_Product and shows it. Od_Command and Od_Table build parameterized
' commands that always bind @Shop_ID and @Order_ID from the form. Saving replaces every row stored
' for the order ID with ListView1's columns (1 ID, 2 name, 3 unit, 4 quantity, 5 cost, 6 sale, 7
' line cost) and then opens the print preview. Loading rebuilds the same columns and calls
' Call_Total.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

''' <summary>
''' Handlers of the purchase order: picking products into ListView1, saving the order to tb_Order
''' and tb_Order_Detail, loading it back and printing it.
''' </summary>
Partial Public Class frm_New_order_prd
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function Od_Command(text As String, ParamArray args() As Object) As SqlCommand
        connect()
        Dim c As New SqlCommand(text, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        c.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        c.Parameters.AddWithValue("@Order_ID", txt_Order_ID.Text)
        For i = 0 To args.Length - 1 Step 2
            c.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
        Next
        Return c
    End Function

    Private Function Od_Table(text As String, ParamArray args() As Object) As DataTable
        Dim Tb As New DataTable
        ' The ParamArray array is handed on as it is, so the pairs reach Od_Command unchanged.
        Using da As New SqlDataAdapter(Od_Command(text, args))
            da.Fill(Tb)
        End Using
        Return Tb
    End Function

    ''' <summary>Opens the price and quantity dialog for one product; its OK adds the line, or with Edit its edit button sets the listed line.</summary>
    Private Sub Pick_Product(Prd_ID As String, Optional Edit As Boolean = False)
        ' Edit changes only which confirm button is visible. The quantity is always reset to 1 and
        ' the prices to the product's current cost and sale, even when a listed line is being
        ' edited.
        Dim Tb As DataTable = Od_Table("select * from tb_Product where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", "@Prd_ID", Prd_ID)
        If Tb.Rows.Count = 0 Then msg_error("กรุณาเลือก รายการสินค้า !", "ผิดพลาด") : Return
        With frm_New_Oder_Prc_Selec
            .txt_Prd_ID.Text = Tb.Rows(0)("Prd_ID").ToString
            .Lbl_Prd_Name.Text = Tb.Rows(0)("Prd_Name").ToString
            .Lbl_Unit.Text = Tb.Rows(0)("Prd_Unit").ToString
            .txt_Prc_Cos.Text = CDbl(Tb.Rows(0)("Prd_Cos")).ToString("#,##0.00")
            .txt_Prc_Sale.Text = CDbl(Tb.Rows(0)("Prd_Sale")).ToString("#,##0.00")
            .txt_Prd_Qty.Text = "1"
            .btn_Confirm.Visible = Not Edit : .btn_Confirm_Edit.Visible = Edit
            .ShowDialog()
        End With
    End Sub

    Private Sub ListView_Prd_DoubleClick(sender As Object, e As EventArgs) Handles ListView_Prd.DoubleClick
        If ListView_Prd.FocusedItem IsNot Nothing Then Pick_Product(ListView_Prd.FocusedItem.SubItems(1).Text)
    End Sub

    Private Sub ListView_prd_Pic_DoubleClick(sender As Object, e As EventArgs) Handles ListView_prd_Pic.DoubleClick
        ' Items in the picture list carry text of the form "ID | ...", so the ID is the part
        ' before the first "|", trimmed.
        If ListView_prd_Pic.FocusedItem IsNot Nothing Then Pick_Product(ListView_prd_Pic.FocusedItem.Text.Split("|"c)(0).Trim)
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        If ListView1.FocusedItem IsNot Nothing Then Pick_Product(ListView1.FocusedItem.SubItems(1).Text, True)
    End Sub

    ''' <summary>
    ''' A drop is accepted, as a copy, only when the dragged data is a ListViewItem; the two product
    ''' lists supply that in List_ItemDrag.
    ''' </summary>
    Private Sub List_DragEnter(sender As Object, e As DragEventArgs) Handles ListView1.DragEnter, ListView_Prd.DragEnter, ListView_prd_Pic.DragEnter
        If e.Data.GetDataPresent(GetType(ListViewItem)) Then e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub List_ItemDrag(sender As Object, e As ItemDragEventArgs) Handles ListView_Prd.ItemDrag, ListView_prd_Pic.ItemDrag
        CType(sender, ListView).DoDragDrop(e.Item, DragDropEffects.Copy)
    End Sub

    Private Sub Chk_Show_Pic_Click(sender As Object, e As EventArgs) Handles Chk_Show_Pic.Click
        PlaySoundEffect_Click()
        ' The picture list is filled only when the box ends up unchecked while that list is still
        ' empty, so it is built once and then reused.
        If Not Chk_Show_Pic.Checked AndAlso ListView_prd_Pic.Items.Count = 0 Then Reset_Listview_Prd_Pic()
    End Sub

    Private Sub txt_Search_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter runs the search and is marked handled. Down moves focus to the first result so
            ' the arrow keys carry on in ListView_Prd.
            e.Handled = True : Search_product()
        ElseIf e.KeyCode = Keys.Down AndAlso ListView_Prd.Items.Count > 0 Then
            ListView_Prd.Select() : ListView_Prd.Items(0).Selected = True : ListView_Prd.Items(0).Focused = True
        End If
    End Sub

    Private Sub Vat_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Vat_Type.SelectedIndexChanged
        Call_Total()
    End Sub

    Private Sub btn_del_Click(sender As Object, e As EventArgs) Handles btn_del.Click
        PlaySoundEffect_Click()
        If ListView1.SelectedItems.Count = 0 Then msg_error("กรุณาเลือกรายการที่จะลบ !", "ผิดพลาด") : Return
        ' Only the first selected line is removed; the remaining lines are then renumbered from 1
        ' so column 0 stays a running count.
        If confirm("คุณต้องการลบรายการ " & ListView1.SelectedItems(0).SubItems(2).Text & " ใช่หรือไม่ !", "ยืนยัน") = vbNo Then Return
        ListView1.SelectedItems(0).Remove()
        For i = 0 To ListView1.Items.Count - 1
            ListView1.Items(i).Text = (i + 1).ToString
        Next
        Call_Total()
        PlaySoundEffect_Delete()
    End Sub

    Private Sub txt_Order_ID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_Order_ID.ButtonClick
        genarate_ID()
    End Sub

    ''' <summary>Loads the order in txt_Order_ID back into the form.</summary>
    Private Sub CheckButton5_Click(sender As Object, e As EventArgs) Handles CheckButton5.Click
        PlaySoundEffect_Click()
        Dim Tb As DataTable = Od_Table("select * from tb_Order where Shop_ID=@Shop_ID AND Order_ID=@Order_ID")
        ' If the ID is unknown, the current lines are left untouched and focus goes back to the ID
        ' box.
        If Tb.Rows.Count = 0 Then msg_confirm("ไม่พบเลขที่ใบสั่งซื้อนี้ !", "แจ้งเตือน") : txt_Order_ID.Select() : Return
        txt_DL_ID.Text = Tb.Rows(0)("DL_ID").ToString : txt_DL_Name.Text = Tb.Rows(0)("DL_Name").ToString
        DateTimePicker1.Value = CDate(Tb.Rows(0)("Order_Date"))
        ListView1.Items.Clear()
        ' Line numbers are regenerated from the list count and are not read from the stored rows.
        For Each r As DataRow In Od_Table("select * from tb_Order_Detail where Shop_ID=@Shop_ID AND Order_ID=@Order_ID").Rows
            ListView1.Items.Add(New ListViewItem({(ListView1.Items.Count + 1).ToString, r("Prd_ID").ToString, r("Prd_Name").ToString, r("Prd_Unit").ToString,
                CDbl(r("Prd_Qty")).ToString("#,##0.00"), CDbl(r("Prd_Cos")).ToString("#,##0.00"), CDbl(r("Prd_Sale")).ToString("#,##0.00"), CDbl(r("Total_Prd_Cos")).ToString("#,##0.00")}))
        Next
        Call_Total()
    End Sub

    ''' <summary>Saves the order: the head in tb_Order (status NEW) and one tb_Order_Detail row per line.</summary>
    Private Sub CheckButton2_Click(sender As Object, e As EventArgs) Handles CheckButton2.Click
        PlaySoundEffect_Click()
        If txt_DL_ID.Text = "" Then msg_confirm("กรุณาเลือก ผู้จำหน่าย !", "แจ้งเตือน") : Return
        If ListView1.Items.Count = 0 Then msg_confirm("ยังไม่มีรายการสินค้า !", "แจ้งเตือน") : Return
        ' If genarate_ID still leaves the box empty, the save stops without a message.
        If txt_Order_ID.Text = "" Then genarate_ID()
        If txt_Order_ID.Text = "" OrElse confirm("คุณต้องการบันทึกใบสั่งซื้อ " & txt_Order_ID.Text & " ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
        ' Deleting both tables' rows for this ID before inserting means that saving a reloaded
        ' order again stores exactly the current lines, with no duplicates.
        Od_Command("delete from tb_Order_Detail where Shop_ID=@Shop_ID AND Order_ID=@Order_ID").ExecuteNonQuery()
        Od_Command("delete from tb_Order where Shop_ID=@Shop_ID AND Order_ID=@Order_ID").ExecuteNonQuery()
        ' The head stores the sum of the quantity column (4) and of the line-cost column (7), both
        ' taken from the displayed list.
        Od_Command("insert into tb_Order (Order_Date,FT_Date,Order_ID,DL_ID,DL_Name,Order_Qty,Order_Total_Cos,Order_Status,Shop_ID) values (@Order_Date,@FT_Date,@Order_ID,@DL_ID,@DL_Name,@Order_Qty,@Order_Total_Cos,'NEW',@Shop_ID)",
                   "@Order_Date", Format(DateTimePicker1.Value, "yyyy-MM-dd"), "@FT_Date", GetdateStart(DateTimePicker1.Value), "@DL_ID", txt_DL_ID.Text, "@DL_Name", txt_DL_Name.Text,
                   "@Order_Qty", Sum_Column_Currency(ListView1, 4), "@Order_Total_Cos", Sum_Column_Currency(ListView1, 7)).ExecuteNonQuery()
        For Each i As ListViewItem In ListView1.Items
            ' Every numeric value is parsed back from its formatted display text in the list.
            Od_Command("insert into tb_Order_Detail (FT_Date,Order_ID,Prd_ID,Prd_Name,Prd_Unit,Prd_Qty,Prd_Cos,Prd_Sale,Total_Prd_Cos,Shop_ID) values (@FT_Date,@Order_ID,@Prd_ID,@Prd_Name,@Prd_Unit,@Prd_Qty,@Prd_Cos,@Prd_Sale,@Total_Prd_Cos,@Shop_ID)",
                       "@FT_Date", GetdateStart(DateTimePicker1.Value), "@Prd_ID", i.SubItems(1).Text, "@Prd_Name", i.SubItems(2).Text, "@Prd_Unit", i.SubItems(3).Text,
                       "@Prd_Qty", CDbl(i.SubItems(4).Text), "@Prd_Cos", CDbl(i.SubItems(5).Text), "@Prd_Sale", CDbl(i.SubItems(6).Text), "@Total_Prd_Cos", CDbl(i.SubItems(7).Text)).ExecuteNonQuery()
        Next
        msg_ok("บันทึกใบสั่งซื้อ " & txt_Order_ID.Text & " สำเร็จ", "สำเร็จ")
        ' A successful save goes straight on to the print preview.
        CheckButton4_Click(sender, e)
    End Sub

    Private Sub CheckButton4_Click(sender As Object, e As EventArgs) Handles CheckButton4.Click
        If ListView1.Items.Count = 0 Then msg_confirm("ยังไม่มีรายการสินค้า !", "แจ้งเตือน") : Return
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ClientSize = New Size(900, 600)
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The page is laid out top-down from y = 40: each header and order line adds 24, the
        ' totals start 40 below the last line and are 26 apart, with left text at x 40 and
        ' right-aligned text at 780.
        Dim g = e.Graphics, y As Integer = 40
        FormatString_fnt_14_bold(g, Lbl_shp_Name.Text, 40, y, StringAlignment.Near)
        FormatString_fnt_14_bold(g, "ใบสั่งซื้อ / PURCHASE ORDER", 780, y, StringAlignment.Far)
        For Each s In {Lbl_shp_Address.Text, "โทร " & Lbl_shp_Phone.Text, "", "ผู้จำหน่าย " & txt_DL_Name.Text & "   เลขที่ " & txt_Order_ID.Text,
                       "วันที่ " & GetdateStart(DateTimePicker1.Value), ""}
            y += 24 : FormatString_Normal(g, s, 40, y, StringAlignment.Near)
        Next
        For Each i As ListViewItem In ListView1.Items
            y += 24
            ' Each printed line reads as number, ID, name, quantity and unit "x" unit cost, with
            ' the line's cost total right-aligned.
            FormatString_Normal(g, i.Text & "  " & i.SubItems(1).Text & "  " & i.SubItems(2).Text & "  " & i.SubItems(4).Text & " " & i.SubItems(3).Text & " x " & i.SubItems(5).Text, 40, y, StringAlignment.Near)
            FormatString_Normal(g, i.SubItems(7).Text, 780, y, StringAlignment.Far)
        Next
        y += 40
        For Each s In {"รวม " & txt_Total_Cos.Text, "ภาษีมูลค่าเพิ่ม " & Txt_Vat.Text, "รวมทั้งสิ้น " & txt_Total_Cos_Vat.Text}
            FormatString_total(g, s, 780, y, StringAlignment.Far) : y += 26
        Next
    End Sub

End Class
