' Shows a saved sale bill and acts on it: confirming payment turns a bill into a receipt or tax
' invoice/receipt and then prints it, and returning a bill puts its stocked goods and serials
' back. Load_Bill fills the labels, the three lists and the totals, and then runs Call_Vat, which
' derives the VAT and the amount due from the net total. Confirm, return and the lookups all reach
' the database through Sd_Execute and Sd_Table, so every statement here follows the same
' connection setting. The receipt data is rebuilt from this form for each preview and print page,
' so the labels must be up to date before printing.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

''' <summary>
''' Handlers of the bill detail: taking the money of a BILLING bill, printing, and returning a
''' RETURN bill's goods to stock.
''' </summary>
Partial Public Class frm_Sale_Detail
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Arguments come in name/value pairs, so args(0) names the value in args(1), and so on. An odd
    ''' count makes args(i + 1) fall outside the array. The result is the number of rows affected,
    ''' which callers compare with 0.
    ''' </summary>
    Private Function Sd_Execute(text As String, ParamArray args() As Object) As Integer
        connect()
        ' An empty connection setting selects Cn, and any other value selects Cn2. Sd_Table makes
        ' the same choice.
        Using c As New SqlCommand(text, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
            For i = 0 To args.Length - 1 Step 2
                c.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
            Next
            Return c.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' Any text that IsNumeric rejects, including an empty box, counts as 0, so the money
    ''' arithmetic below never throws on bad input.
    ''' </summary>
    Private Function Money(t As String) As Double
        Return If(IsNumeric(t), CDbl(t), 0)
    End Function

    ''' <summary>
    ''' This puts back the default button state and empties the lists and money boxes, so
    ''' Btn_Return_Bill stays hidden unless it is shown again.
    ''' </summary>
    Private Sub frm_Sale_Detail_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Btn_Confirm.Visible = True : Btn_Preview.Visible = True : Btn_Return_Bill.Visible = False
        ListView1.Items.Clear() : ListView2.Items.Clear() : ListView5_SN.Items.Clear()
        Txt_Cas_Monney.Text = "0.00" : Txt_Credit_Monney.Text = "0.00"
    End Sub

    ''' <summary>Takes the money and turns the bill into a receipt (or tax invoice/receipt).</summary>
    Private Sub Btn_Confirm_Click(sender As Object, e As EventArgs) Handles Btn_Confirm.Click
        PlaySoundEffect_Click()
        ' Example: a total of 1,070.00 with 1,000.00 cash and 100.00 credit passes the check and
        ' leaves 30.00 in change, which is stored as SA_Ton_Money.
        Dim Total As Double = Money(Txt_Total_Sale_Vat.Text), Cash As Double = Money(Txt_Cas_Monney.Text), Credit As Double = Money(Txt_Credit_Monney.Text)
        If Cash + Credit < Total Then msg_error("จำนวนเงินที่รับ น้อยกว่ายอดที่ต้องชำระ !", "ผิดพลาด") : Txt_Cas_Monney.Select() : Return
        If confirm("คุณต้องการออก " & Txt_Bil_Head1.Text & " ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
        ' Index 1 of the heading combo selects the tax invoice status.
        ' Txt_Bil_Head1_SelectedIndexChanged uses the same mapping, so keep the two in step.
        Dim Status As String = If(Txt_Bil_Head1.SelectedIndex = 1, "TAXINVOICE/RECEIPET", "RECEIPET")
        If Sd_Execute("Update tb_Sale Set SA_Status=@SA_Status,Receipet_Date=@Receipet_Date,SA_Recive_Money=@SA_Recive_Money,SA_Rv_Credit_Money=@SA_Rv_Credit_Money,SA_Ton_Money=@SA_Ton_Money,Time_Date=@Time_Date,User_Name=@User_Name where Shop_ID=@Shop_ID AND SA_ID=@SA_ID",
                      "@SA_Status", Status, "@Receipet_Date", GetdateStart(DateTimePicker2_Receipet.Value), "@SA_Recive_Money", Cash, "@SA_Rv_Credit_Money", Credit,
                      "@SA_Ton_Money", Cash + Credit - Total, "@Time_Date", Format(TimeOfDay, "H:mm:ss"), "@User_Name", Frm_main.StatusLabel_Username.Text,
                      "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@SA_ID", txt_SA_ID.Text) = 0 Then
            ' If no row matched the shop and bill, the form keeps its old labels and stays open.
            msg_error("อัพเดท ข้อมูล Status เป็น " & Status & " ไม่สำเร็จ !", "ผิดพลาด") : Return
        End If
        ' The labels are updated before the preview because the receipt data is built from this
        ' form.
        Lbl_Bil_Head2.Text = Status
        Lbl_Money.Text = Cash.ToString("#,##0.00") : Lbl_Money_Credid.Text = Credit.ToString("#,##0.00")
        Lbl_Money_Chang.Text = (Cash + Credit - Total).ToString("#,##0.00")
        Btn_Preview_Click(sender, e)
        Me.Close()
    End Sub

    Private Function Receipt_Data() As SaleReceiptData
        Return BuildFromSaleDetail(Me)
    End Function

    Private Sub Btn_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Preview.Click
        ' The serial-number preview runs only when the bill has serials.
        PrintReceipt(PrintDocument1, PrintDocument2, PrintPreviewDialog1, Nothing,
                     Sub() PreviewReceiptReport(Receipt_Data()), Sub() PreviewLaoReceipt(Receipt_Data()),
                     Sub() If ListView5_SN.Items.Count > 0 Then PreviewReceiptSerialNumbers(Receipt_Data()), Nothing, preview80:=True)
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Each document passes its own state field. The last argument is False here and True for
        ' the 80 mm document.
        PrintReceiptPage(e, _receiptA4State, AddressOf Receipt_Data, False)
    End Sub

    Private Sub PrintDocument2_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument2.PrintPage
        PrintReceiptPage(e, _receipt80State, AddressOf Receipt_Data, True)
    End Sub

    Private Sub PrintSerailNumber_Click(sender As Object, e As EventArgs) Handles PrintSerailNumberพมพเอกสารประกอบซเรยลToolStripMenuItem.Click
        If ListView5_SN.Items.Count = 0 Then msg_error("บิลนี้ไม่มีหมายเลข Serial !", "ผิดพลาด") : Return
        PreviewReceiptSerialNumbers(Receipt_Data())
    End Sub

    ''' <summary>Puts the goods of a RETURN bill back into stock and frees its serials.</summary>
    Private Sub Btn_Return_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Return_Bill.Click
        PlaySoundEffect_Click()
        If confirm("ระบบจะคืนจำนวนสินค้าของบิล " & txt_SA_ID.Text & " เข้าสต็อก ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return
        For Each Line As ListViewItem In ListView1.Items
            ' Only lines whose status column holds CUSTOCK are restocked. Marking each line NEW in
            ' the list afterwards keeps a second click in the same session from adding its
            ' quantity again.
            If Line.SubItems(15).Text <> "CUSTOCK" Then Continue For
            ' The quantity column is added back. For example, a line of 2.00 raises Prd_Qty by 2.
            Sd_Execute("Update tb_Product Set Prd_Qty=Prd_Qty+@Qty where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", "@Qty", Money(Line.SubItems(4).Text), "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@Prd_ID", Line.SubItems(1).Text)
            Line.SubItems(15).Text = "NEW"
        Next
        Sd_Execute("Update tb_Sale_Detail Set prd_Status='NEW' where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@SA_ID", txt_SA_ID.Text)
        For Each Sn As ListViewItem In ListView5_SN.Items
            ' Each serial is looked up by its number in column 3 alone.
            Sd_Execute("Update tb_Product_Serieal Set Prd_SN_Status='RECIVE' where Prd_SN=@Prd_SN", "@Prd_SN", Sn.SubItems(3).Text)
        Next
        Sd_Execute("delete from tb_Sale_Prd_serieal where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text, "@SA_ID", txt_SA_ID.Text)
        msg_ok("คืนจำนวนสินค้าเข้าสต็อก สำเร็จ", "สำเร็จ")
        Me.Close()
    End Sub

    Private Sub Show_Columns(Width As Integer)
        ' In the layout built by Load_Bill, columns 6 to 8 are the gross amount, the discount
        ' percent and the discount amount. A width of 0 hides them, and the index check skips any
        ' column that is missing.
        For Each c In {6, 7, 8}
            If c < ListView1.Columns.Count Then ListView1.Columns(c).Width = Width
        Next
    End Sub

    Private Sub ToolStrip_Open_Lis1_Click(sender As Object, e As EventArgs) Handles ToolStrip_Open_Lis1.Click
        Show_Columns(100)
    End Sub

    Private Sub ToolStrip_Close_Lis1_Click(sender As Object, e As EventArgs) Handles ToolStrip_Close_Lis1.Click
        Show_Columns(0)
    End Sub

    Private Sub Pick_Only_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Bil_Head1.KeyPress, Vat_Type.KeyPress
        ' Every key is swallowed, so these combos change only by picking from the list.
        e.Handled = True
    End Sub

    Private Sub Txt_Bil_Head1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Bil_Head1.SelectedIndexChanged
        Lbl_Bil_Head2.Text = If(Txt_Bil_Head1.SelectedIndex = 1, "TAXINVOICE/RECEIPET", "RECEIPET")
    End Sub

    Private Sub Vat_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Vat_Type.SelectedIndexChanged
        Call_Vat()
    End Sub

    Private Sub Combo_Credit_Card_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Credit_Card.SelectedIndexChanged
        Lbl_Credit_Card.Text = Combo_Credit_Card.Text
        ' The credit box is filled only while it is 0, and it takes the remainder. For example, a
        ' total of 1,070.00 with 500.00 cash fills 570.00.
        If Money(Txt_Credit_Monney.Text) = 0 Then Txt_Credit_Monney.Text = (Money(Txt_Total_Sale_Vat.Text) - Money(Txt_Cas_Monney.Text)).ToString("#,##0.00")
    End Sub

    Private Sub Money_Click(sender As Object, e As EventArgs) Handles Txt_Cas_Monney.Click, Txt_Credit_Monney.Click, Txt_Total_Sale_Vat.Click
        CType(sender, TextBox).SelectAll()
    End Sub

    Private Sub Money_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Cas_Monney.KeyPress, Txt_Credit_Monney.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            ' The Leave handler formats whichever box sent the key, so this works for both the
            ' cash and the credit box.
            Txt_Credit_Monney_Leave(sender, e)
            Btn_Confirm.Select()
        ElseIf Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> "."c AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Txt_Credit_Monney_Leave(sender As Object, e As EventArgs) Handles Txt_Credit_Monney.Leave
        Dim Box = CType(sender, TextBox)
        Box.Text = Money(Box.Text).ToString("#,##0.00")
    End Sub

    Private Sub Txt_Credit_Monney_TextChanged(sender As Object, e As EventArgs) Handles Txt_Credit_Monney.TextChanged
        ' The change is recomputed on each edit of the credit box. For example, 1,000 + 100 −
        ' 1,070 gives 30.00.
        Lbl_Money_Chang.Text = (Money(Txt_Cas_Monney.Text) + Money(Txt_Credit_Monney.Text) - Money(Txt_Total_Sale_Vat.Text)).ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' This takes the same name/value argument pairs and makes the same connection choice as
    ''' Sd_Execute. With no match it returns an empty table.
    ''' </summary>
    Private Function Sd_Table(text As String, ParamArray args() As Object) As DataTable
        connect()
        Dim Tb As New DataTable
        Using c As New SqlCommand(text, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2)), da As New SqlDataAdapter(c)
            For i = 0 To args.Length - 1 Step 2
                c.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
            Next
            da.Fill(Tb)
        End Using
        Return Tb
    End Function

    Private Sub Get_data_Shop_totexbox()
        Dim Tb As DataTable = Sd_Table("select * from tb_Shop Where Shop_ID=@Shop_ID", "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        ' Only the first row is read, and a missing shop leaves the shop labels unchanged.
        If Tb.Rows.Count = 0 Then msg_error("ยังไม่พบข้อมูล Shop !", "ผิดพลาด") : Return
        Dim r As DataRow = Tb.Rows(0)
        Lbl_shp_ID.Text = r("Shop_ID").ToString : Lbl_shp_Name.Text = r("Shop_Name").ToString
        Lbl_shp_Address.Text = r("Shop_Address").ToString : Lbl_shp_Address2.Text = r("Shop_Address2").ToString
        Lbl_shp_Phone.Text = r("Shop_Phone").ToString : Lbl_shp_Email.Text = r("Shop_Email").ToString : Lbl_TaxID.Text = r("Shop_Tax_ID").ToString
    End Sub

    ''' <summary>
    ''' VAT of the price after discount by Vat_Type: "Ex vat" adds the shop's Vat_Per, "in vat" takes it
    ''' out of the price (1,070.00 at 7 % holds 70.00), "No vat" has none.
    ''' </summary>
    Private Sub Call_Vat()
        Dim Tb As DataTable = Sd_Table("select Vat_Per from Tb_Program_Setting Where Shop_ID=@Shop_ID", "@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        ' When the setting row is missing, the rate falls back to 7.
        Dim Per As Double = If(Tb.Rows.Count > 0, Val(Tb.Rows(0)(0).ToString), 7)
        Dim Net As Double = Money(txt_Total_SaleNex_Ex_Vat.Text), Vat As Double = 0
        ' Example: a net of 1,000.00 at 7 % gives 70.00 VAT and a total due of 1,070.00. Any other
        ' Vat_Type text leaves the VAT at 0 and the total equal to the net.
        If Vat_Type.Text = "Ex vat" Then Vat = Net * Per / 100
        If Vat_Type.Text = "in vat" Then Vat = Net - Net / (1 + Per / 100)
        Txt_Vat.Text = Vat.ToString("#,##0.00")
        Txt_Total_Sale_Vat.Text = (If(Vat_Type.Text = "Ex vat", Net + Vat, Net)).ToString("#,##0.00")
    End Sub

    Private Sub Stripe(Lv As ListView)
        For i = 0 To Lv.Items.Count - 1
            ' Row 0 is white and the rows then alternate, so the striping has to be run again
            ' after rows are added.
            Lv.Items(i).BackColor = If(i Mod 2 = 0, Color.White, Color.LightYellow)
        Next
    End Sub

    Friend Sub Color_Listview1()
        Stripe(ListView1)
    End Sub

    Friend Sub Color_Listview2()
        Stripe(ListView2)
    End Sub

    ''' <summary>Fills the form with sale bill SA_ID of the signed-in shop: customer, totals, lines, packages and serials.</summary>
    Friend Sub Load_Bill(SA_ID As String)
        Dim Shop As String = Frm_main.StatusLbl_Shop_ID.Text
        Dim Sale As DataTable = Sd_Table("select S.*, C.Cus_Name_Last, C.Cus_Address, C.Cus_Address2, C.Cus_Phone, C.Cus_Email, C.Cus_Tax_ID as Cus_Tax from tb_Sale S left join tb_Customer C ON S.Cus_ID=C.Cus_ID where S.Shop_ID=@Shop_ID AND S.SA_ID=@SA_ID", "@Shop_ID", Shop, "@SA_ID", SA_ID)
        ' An unknown bill returns at once and leaves whatever the form already showed.
        If Sale.Rows.Count = 0 Then Return
        Dim r As DataRow = Sale.Rows(0)
        txt_SA_ID.Text = r("SA_ID").ToString
        ' Because of the left join, a bill without a customer row gives null fields, and ToString
        ' turns them into empty labels.
        Lbl_Cus_id.Text = r("Cus_ID").ToString : Lbl_Cus_Name.Text = r("Cus_Name_Last").ToString : Lbl_Cus_Address.Text = r("Cus_Address").ToString
        Lbl_Cus_Address2.Text = r("Cus_Address2").ToString : Lbl_Cus_Phone.Text = r("Cus_Phone").ToString : Lbl_Cus_Email.Text = r("Cus_Email").ToString : Lbl_Cus_Tax_ID.Text = r("Cus_Tax").ToString
        If Not IsDBNull(r("SA_Date")) Then DateTimePicker1_Sale.Value = CDate(r("SA_Date"))
        If Not IsDBNull(r("Receipet_Date")) Then DateTimePicker2_Receipet.Value = CDate(r("Receipet_Date"))
        Lbl_Bil_Head2.Text = r("SA_Status").ToString
        txt_Total_Qty.Text = Val(r("SA_Qty").ToString).ToString("#,##0.00")
        Txt_Total_DiscountNex.Text = Val(r("SA_Discou_Bill").ToString).ToString("#,##0.00")
        Txt_Total_Price.Text = Val(r("SA_Total_Sale").ToString).ToString("#,##0.00")
        ' The net before VAT is the sale total minus the bill discount. For example, 1,200.00 −
        ' 130.00 gives 1,070.00, which Call_Vat reads later.
        txt_Total_SaleNex_Ex_Vat.Text = (Val(r("SA_Total_Sale").ToString) - Val(r("SA_Discou_Bill").ToString)).ToString("#,##0.00")
        Txt_Cascear.Text = r("User_Name").ToString : Txt_PC_name.Text = r("PC_name").ToString
        ' The payment amounts are copied as stored, without the number formatting used above.
        Lbl_Money.Text = r("SA_Recive_Money").ToString : Lbl_Money_Credid.Text = r("SA_Rv_Credit_Money").ToString : Lbl_Money_Chang.Text = r("SA_Ton_Money").ToString
        Lbl_E_point.Text = Val(r("E_Point").ToString).ToString("#,##0.00") : Lbl_U_point.Text = Val(r("U_Point").ToString).ToString("#,##0.00")
        ListView1.Items.Clear()
        For Each d As DataRow In Sd_Table("select * from tb_Sale_Detail where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Shop_ID", Shop, "@SA_ID", SA_ID).Rows
            ' The line discount is a percent of the gross amount. For example, 2 × 500.00 at 10 %
            ' gives 100.00 off and 900.00 net.
            Dim Qty As Double = Val(d("prd_Qty").ToString), Price As Double = Val(d("Prd_Sale").ToString), Dis As Double = Qty * Price * Val(d("prd_Discount").ToString) / 100
            ' The column order matters elsewhere: 4 holds the quantity and 15 the status that
            ' Btn_Return_Bill reads, and 13 and 14 are left blank.
            ListView1.Items.Add(New ListViewItem({(ListView1.Items.Count + 1).ToString, d("prd_id").ToString, d("prd_name").ToString, d("prd_unit").ToString, Qty.ToString("#,##0.00"), Price.ToString("#,##0.00"),
                (Qty * Price).ToString("#,##0.00"), d("prd_Discount").ToString, Dis.ToString("#,##0.00"), (Qty * Price - Dis).ToString("#,##0.00"), d("PK_ID").ToString,
                Val(d("Prd_Point").ToString).ToString("#,##0.00"), (Qty * Val(d("Prd_Point").ToString)).ToString("#,##0.00"), "", "", d("prd_Status").ToString}))
        Next
        ListView2.Items.Clear()
        For Each d As DataRow In Sd_Table("select * from tb_Sale_Detail_PK where SA_ID=@SA_ID", "@SA_ID", SA_ID).Rows
            ListView2.Items.Add(New ListViewItem({(ListView2.Items.Count + 1).ToString, d("PK_id").ToString, d("PK_name").ToString}))
        Next
        Reset_Listview5_SN()
        Color_Listview1()
        Color_Listview2()
        ' Call_Vat runs last because it reads the net total set above.
        Call_Vat()
    End Sub
End Class
