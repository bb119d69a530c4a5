Imports System.Data.SqlClient
Imports System.Drawing.Printing

''' <summary>
''' The sale screen's totals, bill lists, saving of the bill and its lines, stock cut and its return,
''' and the confirmation of the sale. ListView1 columns: 1 id, 2 name, 3 unit, 4 qty, 5 price,
''' 6 amount, 7 discount %, 8 discount, 9 net, 10 package, 11 point, 12 points, 13 cost, 14 total
''' cost, 15 status (NEW / CUSTOCK), 16 lot.
''' </summary>
Partial Public Class frm_New_Sale
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>The goods-issue slip of the lines cut from stock (Search_Product_Data fills it).</summary>
    Friend WithEvents PrintDocument3 As New PrintDocument
    Private _Stock_Slip As New DataTable
    Private _Bill_Disc_Baht As Double, _Bill_Disc_Persen As Double

    Private Function Num(t As String) As Double
        Return If(IsNumeric(t), CDbl(t), 0)
    End Function

    Private Function Sale_Params(text As String, args() As Object) As SqlCommand
        connect()
        Dim c As New SqlCommand(text, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        For i = 0 To args.Length - 1 Step 2
            c.Parameters.AddWithValue(CStr(args(i)), If(args(i + 1), DBNull.Value))
        Next
        Return c
    End Function

    Private Function Sale_Exec(text As String, ParamArray args() As Object) As Integer
        Using c = Sale_Params(text, args)
            Return c.ExecuteNonQuery()
        End Using
    End Function

    Private Function Sale_Table(text As String, ParamArray args() As Object) As DataTable
        Dim Tb As New DataTable
        Using c = Sale_Params(text, args), da As New SqlDataAdapter(c)
            da.Fill(Tb)
        End Using
        Return Tb
    End Function

    Private ReadOnly Property Shop As String
        Get
            Return Frm_main.StatusLbl_Shop_ID.Text
        End Get
    End Property

#Region "Totals"
    ''' <summary>The end-of-bill discount: baht, plus a percent of the bill's amount.</summary>
    Friend Sub SetManualBillDiscount(Baht As Double, Persen As Double)
        _Bill_Disc_Baht = Baht
        _Bill_Disc_Persen = Persen
    End Sub

    ''' <summary>
    ''' Sums the lines into the total boxes, takes off the line and bill discounts and works out the
    ''' VAT by Vat_Type at the shop's Vat_Per: "Ex vat" adds it, "in vat" holds it, "No vat" has none.
    ''' </summary>
    Friend Sub Call_Total()
        Dim Price As Double = Sum_Column_Currency(ListView1, 6), Disc_List As Double = Sum_Column_Currency(ListView1, 8)
        Dim Disc_Bill As Double = _Bill_Disc_Baht + Price * _Bill_Disc_Persen / 100
        Dim Net As Double = Price - Disc_List - Disc_Bill, Vat As Double = 0
        Dim Tb As DataTable = Sale_Table("select Vat_Per from Tb_Program_Setting Where Shop_ID=@Shop_ID", "@Shop_ID", Shop)
        Dim Per As Double = If(Tb.Rows.Count > 0, Val(Tb.Rows(0)(0).ToString), 0)
        If Vat_Type.Text = "Ex vat" Then Vat = Net * Per / 100
        If Vat_Type.Text = "in vat" Then Vat = Net - Net / (1 + Per / 100)
        Lbl_Total_Qty.Text = Sum_Column_Currency(ListView1, 4).ToString("#,##0.00")
        Txt_Total_Price.Text = Price.ToString("#,##0.00")
        Txt_Total_Discou_List.Text = Disc_List.ToString("#,##0.00")
        Txt_DiscouBil_Baht.Text = Disc_Bill.ToString("#,##0.00")
        Txt_DiscouBil_Persen.Text = _Bill_Disc_Persen.ToString("#,##0.00")
        Txt_Total_Nex_discount.Text = (Disc_List + Disc_Bill).ToString("#,##0.00")
        txt_Total_SaleNex_Ex_Vat.Text = Net.ToString("#,##0.00")
        Txt_Vat.Text = Vat.ToString("#,##0.00")
        Txt_Total_Sale_Vat.Text = (If(Vat_Type.Text = "Ex vat", Net + Vat, Net)).ToString("#,##0.00")
        Lbl_NEW_point.Text = Sum_Column_Currency(ListView1, 12).ToString("#,##0.00")
        Call_Mouney_Chang()
    End Sub

    ''' <summary>Change = cash + credit - the bill's total; below 0 it is what is still owed.</summary>
    Friend Sub Call_Mouney_Chang()
        txt_Money_Chang.Text = (Num(txt_Money_Cas.Text) + Num(txt_Money_Credit.Text) - Num(Txt_Total_Sale_Vat.Text)).ToString("#,##0.00")
    End Sub

    ''' <summary>
    ''' A NEW line of a product with Prd_Open_Price_Sale_IF takes the tb_Price_Sale_IF price whose
    ''' Qty_Min-Qty_Max holds its quantity, else the product's Prd_Sale.
    ''' </summary>
    Friend Sub IF_price_Sale()
        For Each Line As ListViewItem In ListView1.Items
            If Line.SubItems(15).Text <> "NEW" Then Continue For
            Dim P As DataTable = Sale_Table("select Prd_Sale,Prd_Open_Price_Sale_IF from tb_Product where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", "@Shop_ID", Shop, "@Prd_ID", Line.SubItems(1).Text)
            If P.Rows.Count = 0 OrElse IsDBNull(P.Rows(0)(1)) OrElse Not CBool(P.Rows(0)(1)) Then Continue For
            Dim Qty As Double = Num(Line.SubItems(4).Text), Price As Double = Val(P.Rows(0)(0).ToString)
            Dim F As DataTable = Sale_Table("select Price_sale_IF from tb_Price_Sale_IF where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID AND @Qty between Qty_Min AND Qty_Max", "@Shop_ID", Shop, "@Prd_ID", Line.SubItems(1).Text, "@Qty", Qty)
            If F.Rows.Count > 0 Then Price = Val(F.Rows(0)(0).ToString)
            If Price = Num(Line.SubItems(5).Text) Then Continue For
            Line.SubItems(5).Text = Price.ToString("#,##0.00")
            Set_Line_Qty(Line, Qty)
        Next
    End Sub
#End Region

#Region "Lists"
    ''' <summary>The shop's open (NEW) bills: no., bill, customer id, customer name.</summary>
    Friend Sub Reset_Listview3()
        ListView3.Items.Clear()
        For Each r As DataRow In Sale_Table("select SA_ID,Cus_ID,Cus_Name from tb_Sale where Shop_ID=@Shop_ID AND SA_Status='NEW' order by SA_ID", "@Shop_ID", Shop).Rows
            ListView3.Items.Add(New ListViewItem({(ListView3.Items.Count + 1).ToString, r("SA_ID").ToString, r("Cus_ID").ToString, r("Cus_Name").ToString}))
        Next
    End Sub

    ''' <summary>The shop's delivered bills still to be paid (DELIVERY NOTE); bill in column 5, customer in 6.</summary>
    Friend Sub Reset_Listview4()
        ListView4.Items.Clear()
        For Each r As DataRow In Sale_Table("select * from tb_Sale where Shop_ID=@Shop_ID AND SA_Status='DELIVERY NOTE' order by SA_Date,SA_ID", "@Shop_ID", Shop).Rows
            Dim N As Func(Of String, String) = Function(c) Val(r(c).ToString).ToString("#,##0.00")
            ListView4.Items.Add(New ListViewItem({(ListView4.Items.Count + 1).ToString, If(IsDBNull(r("SA_Date")), "", CDate(r("SA_Date")).ToString("dd/MM/yyyy")), r("Cus_Name").ToString,
                N("SA_Total_SaleNex"), r("SA_Status").ToString, r("SA_ID").ToString, r("Cus_ID").ToString, N("SA_Qty"), N("SA_Total_Sale"), N("SA_Discount"),
                N("SA_Recive_Money"), N("SA_Rv_Credit_Money"), r("PO_Number").ToString, r("User_Name").ToString}))
        Next
    End Sub

    ''' <summary>The bill's serial numbers: no., product id, name, serial, bill.</summary>
    Friend Sub Reset_Listview5_SN_tb_Sale_Prd_serieal()
        ListView5_SN.Items.Clear()
        For Each r As DataRow In Sale_Table("select * from tb_Sale_Prd_serieal where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Shop_ID", Shop, "@SA_ID", txt_SA_ID.Text).Rows
            ListView5_SN.Items.Add(New ListViewItem({(ListView5_SN.Items.Count + 1).ToString, r("Prd_ID").ToString, r("Prd_Name").ToString, r("Prd_SN").ToString, r("SA_ID").ToString}))
        Next
        Color_Listview1()
    End Sub
#End Region

#Region "Bill"
    ''' <summary>
    ''' The next bill number: shop id, "-", the bill prefix (IV), the two-digit Thai year and the run
    ''' number (the shop's highest LineID + 1) in six digits. A prefix "-" opens the settings.
    ''' </summary>
    Friend Sub genarate_ID_Auto()
        Dim Tb As DataTable = Sale_Table("select IV from Tb_Program_Setting Where Shop_ID=@Shop_ID", "@Shop_ID", Shop)
        Dim Prefix As String = If(Tb.Rows.Count > 0, Tb.Rows(0)(0).ToString, "-")
        If Prefix = "-" OrElse Prefix = "" Then
            msg_confirm("กรุณาตั้งค่า อักษรนำหน้าหมายเลขเอกสาร !", "แจ้งเตือน")
            frm_Program_Setting.ShowDialog()
            Exit Sub
        End If
        Tb = Sale_Table("select max(LineID) from tb_Sale Where Shop_ID=@Shop_ID", "@Shop_ID", Shop)
        Dim Run As Integer = CInt(Val(Tb.Rows(0)(0).ToString)) + 1
        txt_SA_ID.Text = Shop & "-" & Prefix & Mid(CStr(Date.Now.Year + 543), 3, 2) & Run.ToString.PadLeft(6, "0"c)
    End Sub

    ''' <summary>Writes the screen's customer, totals and VAT to the bill.</summary>
    Friend Sub UpdateDATA_Tb_Sale()
        Call_Total()
        Dim Total As Double = Num(Txt_Total_Sale_Vat.Text), Vat As Double = Num(Txt_Vat.Text)
        Sale_Exec("Update tb_Sale Set SA_Date=@SA_Date,FT_Date=@FT_Date,Cus_ID=@Cus_ID,Cus_Name=@Cus_Name,SA_Qty=@SA_Qty,SA_Total_Sale=@SA_Total_Sale,SA_Discount=@SA_Discount,SA_Total_SaleNex=@SA_Total_SaleNex," &
                  "SA_Total_Cos=@SA_Total_Cos,Cus_Tax_ID=@Cus_Tax_ID,Receipet_Date=@Receipet_Date,SA_Discou_Bill=@SA_Discou_Bill,User_Name=@User_Name,SA_Remark=@SA_Remark,E_Point=@E_Point,S_Ex_vat=@S_Ex_vat,S_Vat=@S_Vat where Shop_ID=@Shop_ID AND SA_ID=@SA_ID",
                  "@SA_Date", GetdateStart(DateTimePicker1_Sale.Value), "@FT_Date", GetdateStart(DateTimePicker1_Sale.Value), "@Cus_ID", If(txt_Cus_ID.Text = "", "0", txt_Cus_ID.Text),
                  "@Cus_Name", If(txt_Cus_Name.Text = "", "-", txt_Cus_Name.Text), "@SA_Qty", Sum_Column_Currency(ListView1, 4), "@SA_Total_Sale", Num(Txt_Total_Price.Text),
                  "@SA_Discount", Num(Txt_Total_Discou_List.Text), "@SA_Total_SaleNex", Num(txt_Total_SaleNex_Ex_Vat.Text), "@SA_Total_Cos", Sum_Column_Currency(ListView1, 14),
                  "@Cus_Tax_ID", Lbl_Taxinvoice.Text, "@Receipet_Date", GetdateStart(DateTimePicker2_Receipet.Value), "@SA_Discou_Bill", Num(Txt_DiscouBil_Baht.Text),
                  "@User_Name", If(Combo_Username.Text = "", Frm_main.StatusLabel_Username.Text, Combo_Username.Text), "@SA_Remark", Combo_Remark.Text, "@E_Point", Num(Lbl_NEW_point.Text),
                  "@S_Ex_vat", Total - Vat, "@S_Vat", Vat, "@Shop_ID", Shop, "@SA_ID", txt_SA_ID.Text)
    End Sub

    ''' <summary>Writes the bill's lines again: the old lines go, each line of ListView1 is inserted.</summary>
    Friend Sub Insert_into_tb_Sale_Detail()
        Sale_Exec("delete from tb_Sale_Detail where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Shop_ID", Shop, "@SA_ID", txt_SA_ID.Text)
        For Each Line As ListViewItem In ListView1.Items
            Dim S As Func(Of Integer, String) = Function(i) If(i < Line.SubItems.Count, Line.SubItems(i).Text, "")
            Sale_Exec("insert into tb_Sale_Detail (FT_Date,SA_ID,Prd_ID,Prd_Name,Prd_Unit,Prd_Qty,Prd_Sale,prd_Discount,PK_ID,Prd_Point,Prd_Cos,Total_Prd_Cos,Total_prd_Discount,Total_Prd_Point,Total_Prd_SaleNex,prd_Status,Prd_Lotid,Shop_ID) " &
                      "values (@FT_Date,@SA_ID,@Prd_ID,@Prd_Name,@Prd_Unit,@Prd_Qty,@Prd_Sale,@prd_Discount,@PK_ID,@Prd_Point,@Prd_Cos,@Total_Prd_Cos,@Total_prd_Discount,@Total_Prd_Point,@Total_Prd_SaleNex,@prd_Status,@Prd_Lotid,@Shop_ID)",
                      "@FT_Date", GetdateStart(DateTimePicker1_Sale.Value), "@SA_ID", txt_SA_ID.Text, "@Prd_ID", S(1), "@Prd_Name", S(2), "@Prd_Unit", S(3), "@Prd_Qty", Num(S(4)), "@Prd_Sale", Num(S(5)),
                      "@prd_Discount", Num(S(7)), "@PK_ID", If(S(10) = "", "NO", S(10)), "@Prd_Point", Num(S(11)), "@Prd_Cos", Num(S(13)), "@Total_Prd_Cos", Num(S(14)), "@Total_prd_Discount", Num(S(8)),
                      "@Total_Prd_Point", Num(S(12)), "@Total_Prd_SaleNex", Num(S(9)), "@prd_Status", If(S(15) = "", "NEW", S(15)), "@Prd_Lotid", S(16), "@Shop_ID", Shop)
        Next
    End Sub

    ''' <summary>Takes the credit topped up on the customer's card again (after frm_Customer_Mouney or frm_New_Sale_Confirm_Adcredit).</summary>
    Friend Sub Check_Customer_Nomal_Credit()
        Dim Tb As DataTable = Sale_Table("select Cus_Credit,Cus_Mouney from tb_Customer where Cus_ID=@Cus_ID", "@Cus_ID", txt_Cus_ID.Text)
        If Tb.Rows.Count = 0 Then Return
        Chk_Credit.Checked = Val(Tb.Rows(0)("Cus_Credit").ToString) <> 0
        txt_Money_Credit.Enabled = Chk_Credit.Checked
        txt_Money_Credit.Text = If(Chk_Credit.Checked, Val(Tb.Rows(0)("Cus_Mouney").ToString), 0).ToString("#,##0.00")
        Call_Mouney_Chang()
    End Sub

    Friend Sub frm_New_Sale_Select_Cus_ShowDialog()
        txt_Cus_ID_ButtonClick(txt_Cus_ID, Nothing)
    End Sub

    ''' <summary>
    ''' Confirms the sale under the bill head given: "ใบส่งของ..." makes a delivery note (paid later),
    ''' "ใบกำกับภาษี/ใบเสร็จรับเงิน" a tax invoice/receipt, anything else a receipt, which needs the
    ''' money. The NEW lines are cut from stock, the money, points and credit are written, the receipt
    ''' is printed and a new bill begins.
    ''' </summary>
    Friend Sub Confirm_sale_full(Bill_Head As String)
        If ListView1.Items.Count = 0 Then msg_error("ยังไม่มีรายการสินค้า !", "ผิดพลาด") : Return
        Call_Total()
        Dim Delivery As Boolean = Bill_Head.StartsWith("ใบส่งของ")
        Dim Total As Double = Num(Txt_Total_Sale_Vat.Text), Cash As Double = Num(txt_Money_Cas.Text)
        Dim Credit As Double = Math.Min(Num(txt_Money_Credit.Text), Math.Max(0, Total - Cash))
        If Not Delivery AndAlso Cash + Credit < Total Then
            msg_error("จำนวนเงินที่รับ น้อยกว่ายอดที่ต้องชำระ !", "ผิดพลาด")
            txt_Money_Cas.Select()
            Return
        End If
        Cus_Stock_Produck()
        Sale_Exec("Update tb_Sale Set SA_Recive_Money=@Cash,SA_Rv_Credit_Money=@Credit,SA_Ton_Money=@Ton,U_Point=0 where Shop_ID=@Shop_ID AND SA_ID=@SA_ID",
                  "@Cash", Cash, "@Credit", Credit, "@Ton", Math.Max(0, Cash + Credit - Total), "@Shop_ID", Shop, "@SA_ID", txt_SA_ID.Text)
        If Delivery Then
            Update_tb_Sale_Status_DELIVERY()
            Insert_Tb_DELIVERY_NOTE()
        Else
            Update_tb_Sale_Status_RECEIPET()
            If Bill_Head = "ใบกำกับภาษี/ใบเสร็จรับเงิน" Then Update_tb_Sale_Status_TAXINVOICE_RECEIPET()
        End If
        If txt_Cus_ID.Text <> "" Then
            Sale_Exec("Update tb_Customer Set Cus_Point=ISNULL(Cus_Point,0)+@Point,Cus_Mouney=ISNULL(Cus_Mouney,0)-@Credit where Cus_ID=@Cus_ID",
                      "@Point", Num(Lbl_NEW_point.Text), "@Credit", Credit, "@Cus_ID", txt_Cus_ID.Text)
        End If
        PlaySoundEffect_Select()
        Btn_Print_Click(Btn_Print, EventArgs.Empty)
        Btn_CearBill_Click(Btn_CearBill, EventArgs.Empty)
        Reset_Listview4()
    End Sub
#End Region

#Region "Stock"
    ''' <summary>
    ''' Cuts the NEW lines from stock: the product (a service product keeps 1), the products linked
    ''' to it, the line's lot; the line turns CUSTOCK and goes on the goods-issue slip
    ''' (tb_BillofLanding_Detail); the bill's serials turn SALE.
    ''' </summary>
    Friend Sub Cus_Stock_Produck()
        For Each Line As ListViewItem In ListView1.Items
            If Line.SubItems(15).Text <> "NEW" Then Continue For
            Dim Prd_ID As String = Line.SubItems(1).Text, Qty As Double = Num(Line.SubItems(4).Text)
            Stock_Move(Prd_ID, -Qty)
            Dim Lot As String = If(Line.SubItems.Count > 16, Line.SubItems(16).Text, "")
            If Lot <> "" Then
                Sale_Exec("insert into tb_Lot_Recive_Sale (Bill_ID,FT_Date,Lot_id,Lot_Prd_id,Lot_RCV_QTY,Lot_Sale_QTY,Lot_Status,Shop_ID) values (@Bill_ID,@FT_Date,@Lot_id,@Prd_ID,0,@Qty,'SALE',@Shop_ID)",
                          "@Bill_ID", txt_SA_ID.Text, "@FT_Date", GetdateStart(DateTimePicker1_Sale.Value), "@Lot_id", Lot, "@Prd_ID", Prd_ID, "@Qty", Qty, "@Shop_ID", Shop)
            End If
            Sale_Exec("insert into tb_BillofLanding_Detail (SA_ID,FT_Date,Prd_ID,Prd_Name,Prd_Unit,Prd_Qty,Shop_ID) values (@SA_ID,@FT_Date,@Prd_ID,@Prd_Name,@Prd_Unit,@Prd_Qty,@Shop_ID)",
                      "@SA_ID", txt_SA_ID.Text, "@FT_Date", GetdateStart(DateTimePicker1_Sale.Value), "@Prd_ID", Prd_ID, "@Prd_Name", Line.SubItems(2).Text, "@Prd_Unit", Line.SubItems(3).Text, "@Prd_Qty", Qty, "@Shop_ID", Shop)
            Line.SubItems(15).Text = "CUSTOCK"
        Next
        For Each Sn As ListViewItem In ListView5_SN.Items
            Sale_Exec("Update tb_Product_Serieal Set Prd_SN_Status='SALE' where Shop_ID=@Shop_ID AND Prd_SN=@Prd_SN", "@Shop_ID", Shop, "@Prd_SN", Sn.SubItems(3).Text)
        Next
        UpdateDATA_Tb_Sale()
        Insert_into_tb_Sale_Detail()
        Color_Listview1()
    End Sub

    ''' <summary>Adds Qty (below 0 takes off) to a product's stock and to the products linked to it, per linked unit.</summary>
    Private Sub Stock_Move(Prd_ID As String, Qty As Double)
        Dim P As DataTable = Sale_Table("select Prd_Srv,Prd_Link from tb_Product where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", "@Shop_ID", Shop, "@Prd_ID", Prd_ID)
        If P.Rows.Count = 0 Then Return
        If Val(P.Rows(0)("Prd_Srv").ToString) <> 0 Then
            Sale_Exec("update tb_Product set Prd_Qty=1 where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", "@Shop_ID", Shop, "@Prd_ID", Prd_ID)
            Return
        End If
        Sale_Exec("update tb_Product set Prd_Qty=Prd_Qty+@Qty where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", "@Qty", Qty, "@Shop_ID", Shop, "@Prd_ID", Prd_ID)
        If Val(P.Rows(0)("Prd_Link").ToString) <> 1 Then Return
        For Each k As DataRow In Sale_Table("select * from tb_Product_Link where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", "@Shop_ID", Shop, "@Prd_ID", Prd_ID).Rows
            Sale_Exec("update tb_Product set Prd_Qty=Prd_Qty+@Qty where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID", "@Qty", Qty * Val(k(4).ToString), "@Shop_ID", Shop, "@Prd_ID", k(1).ToString)
        Next
    End Sub

    ''' <summary>Reads the bill's goods-issue slip for PrintDocument3.</summary>
    Friend Sub Search_Product_Data()
        _Stock_Slip = Sale_Table("select * from tb_BillofLanding_Detail where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Shop_ID", Shop, "@SA_ID", txt_SA_ID.Text)
    End Sub

    Private Sub PrintDocument3_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument3.PrintPage
        Dim y As Integer = 40
        For Each s In {Lbl_shp_Name.Text, "ใบเบิกสินค้า  " & txt_SA_ID.Text, "วันที่ " & GetdateStart(DateTimePicker1_Sale.Value) & "   ลูกค้า " & Lbl_Cus_Name.Text}
            FormatString_fnt_14_bold(e.Graphics, s, 40, y, StringAlignment.Near)
            y += 30
        Next
        For Each r As DataRow In _Stock_Slip.Rows
            FormatString_Normal(e.Graphics, r("Prd_ID").ToString & "  " & r("Prd_Name").ToString, 40, y, StringAlignment.Near)
            FormatString_Normal(e.Graphics, Val(r("Prd_Qty").ToString).ToString("#,##0.00") & " " & r("Prd_Unit").ToString, 700, y, StringAlignment.Far)
            y += 22
        Next
    End Sub

    ''' <summary>Puts the CUSTOCK lines' quantities back into stock and takes their lots and serials back.</summary>
    Friend Sub RETURN_Cus_Stock_tb_Product()
        For Each Line As ListViewItem In ListView1.Items
            If Line.SubItems(15).Text = "CUSTOCK" Then Stock_Move(Line.SubItems(1).Text, Num(Line.SubItems(4).Text))
        Next
        Sale_Exec("delete from tb_Lot_Recive_Sale where Shop_ID=@Shop_ID AND Bill_ID=@SA_ID AND Lot_Status='SALE'", "@Shop_ID", Shop, "@SA_ID", txt_SA_ID.Text)
        For Each Sn As ListViewItem In ListView5_SN.Items
            Sale_Exec("Update tb_Product_Serieal Set Prd_SN_Status='RECIVE' where Shop_ID=@Shop_ID AND Prd_SN=@Prd_SN", "@Shop_ID", Shop, "@Prd_SN", Sn.SubItems(3).Text)
        Next
    End Sub

    Friend Sub RETURN_Status_TO_NEW()
        For Each Line As ListViewItem In ListView1.Items
            If Line.SubItems(15).Text = "CUSTOCK" Then Line.SubItems(15).Text = "NEW"
        Next
    End Sub

    Friend Sub Delete_tb_Billoflanding_Detail()
        Sale_Exec("delete from tb_BillofLanding_Detail where Shop_ID=@Shop_ID AND SA_ID=@SA_ID", "@Shop_ID", Shop, "@SA_ID", txt_SA_ID.Text)
    End Sub
#End Region

End Class
