<Collection("App")>
Public Class SaleTransactionTests
    Public Sub New(app As AppFixture)
        Ui.CloseDialogs()
    End Sub

    ''' <summary>A project the user may see, one house in it and a customer; returns the house id.</summary>
    Private Function Seed_House(tag As String) As String
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name) values (@p0, @p1)", "PJ" & tag, "โครงการ " & tag)
        Behind.Scalar("insert into tb_User_Project (PJ_ID, Username) values (@p0, @p1)", "PJ" & tag, Behind.UserName)
        Behind.Scalar("insert into TB_Home (H_ID, PJ_ID, H_Name, H_Detail, H_Status, H_ad1, H_Price_Sale) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6)", "H" & tag, "PJ" & tag, "บ้าน " & tag, "บ้านเดี่ยว", "ว่าง", "1/1", 1500000)
        Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName, Division) values (@p0, @p1, @p2, @p3, @p4)", "sale" & tag, Behind.ShopID, "ขาย" & tag, "ดี", "ฝ่ายขาย")
        Behind.Scalar("insert into TB_Customer (CS_ID, CS_Name, CS_Phone) values (@p0, @p1, @p2)", "CS" & tag, "ลูกค้า " & tag, "0800000000")
        Return "H" & tag
    End Function

    <Fact>
    Public Sub House_is_reserved_from_the_sales_dashboard()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim hid = Seed_House(tag)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_menu_sale)
        Dim dash = Ui.WaitFor(Of frm_Project_Main_Sale)()
        Ui.Run(Sub() dash.Btn_Search_Project.PerformClick())
        Ui.Run(Sub() CType(dash.FlowLayoutPanel1.Controls("PJ" & tag), Button).PerformClick())
        Ui.Run(Sub() CType(dash.FlowLayoutPanel2.Controls(hid), Button).PerformClick())
        Ui.Post(Sub() dash.Btn_Re_Create.PerformClick())
        Dim re = Ui.WaitFor(Of frm_Reservation_ad)()
        Dim reId = Ui.Run(Function()
                              re.Txt_Cus_ID.Text = "CS" & tag
                              re.Txt_Cus_Name.Text = "ลูกค้า " & tag
                              re.Txt_Price.Text = "5,000.00"
                              re.CheckEdit_Create_invoice.Checked = False
                              re.Combo_EM_Name.SelectedItem = "ขาย" & tag & " ดี"
                              Return re.Txt_Bil_Re_ID.Text
                          End Function)
        ' No freebie ticked: the save asks for one.
        Ui.Post(Sub() re.btn_Save.PerformClick())
        Assert.Contains("ของแถม", Ui.AnswerMessage())
        Ui.Run(Sub()
                   re.DataGridView1.Rows(0).Cells(3).Value = True
                   re.DataGridView1.Rows(0).Cells(4).Value = "แอร์"
                   re.DataGridView1.Rows(0).Cells(5).Value = "12,000.00"
               End Sub)
        Ui.Post(Sub() re.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        Dim preview = Ui.WaitFor(Of frm_Repot_Print_Preview)()
        Ui.Run(Sub() preview.Close())
        Assert.Equal(5000D, CDec(Behind.Scalar("select Re_Price from TB_Reservation where Re_ID=@p0 and Home_ID=@p1", reId, hid)))
        Assert.Equal("sale" & tag, Behind.Scalar("select User_EM from TB_Reservation where Re_ID=@p0", reId))
        Assert.Equal("แอร์", Behind.Scalar("select Extra_Free from TB_Reservation_Extra_Free where Re_ID=@p0", reId))
    End Sub

    <Fact>
    Public Sub Sale_contract_is_made_for_a_reserved_house()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim hid = Seed_House(tag)
        Behind.Scalar("insert into TB_Reservation (Shop_ID, Re_ID, Re_date, Cus_ID, Home_ID, Re_Price, User_EM) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6)", Behind.ShopID, "RC" & tag, Today, "CS" & tag, hid, 5000, "sale" & tag)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_menu_sale)
        Dim dash = Ui.WaitFor(Of frm_Project_Main_Sale)()
        Ui.Run(Sub() dash.Btn_Search_Project.PerformClick())
        Ui.Run(Sub() CType(dash.FlowLayoutPanel1.Controls("PJ" & tag), Button).PerformClick())
        Ui.Run(Sub() CType(dash.FlowLayoutPanel2.Controls(hid), Button).PerformClick())
        Ui.Post(Sub() dash.Btn_Pu_Create.PerformClick())
        Dim pu = Ui.WaitFor(Of frm_Purchase_Agreement_ad)()
        Dim puId = Ui.Run(Function()
                              pu.Txt_Qty.Text = "1"
                              pu.Txt_H_Deposit.Text = "0"
                              pu.Txt_Number_Of_Payment.Text = "5"
                              pu.CheckEdit_Create_invoice.Checked = False
                              Return pu.Txt_Bil_ID.Text
                          End Function)
        Assert.Equal("RC" & tag, Ui.Run(Function() pu.Txt_Re_ID.Text))
        ' A zero deposit is refused.
        Ui.Post(Sub() pu.btn_Save.PerformClick())
        Assert.Contains("เงินมัดจำ", Ui.AnswerMessage())
        Ui.Run(Sub() pu.Txt_H_Deposit.Text = "50,000.00")
        Ui.Post(Sub() pu.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        Dim preview = Ui.WaitFor(Of frm_Repot_Print_Preview)()
        Ui.Run(Sub() preview.Close())
        Assert.Equal(50000D, CDec(Behind.Scalar("select Pu_H_Deposit from TB_Purchase_agreement where Pu_ID=@p0 and Re_ID=@p1 and Home_ID=@p2", puId, "RC" & tag, hid)))
    End Sub

    <Fact>
    Public Sub House_sale_is_closed_after_its_contract()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim hid = Seed_House(tag)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_menu_sale)
        Dim dash = Ui.WaitFor(Of frm_Project_Main_Sale)()
        Ui.Run(Sub() dash.Btn_Search_Project.PerformClick())
        Ui.Run(Sub() CType(dash.FlowLayoutPanel1.Controls("PJ" & tag), Button).PerformClick())
        Ui.Run(Sub() CType(dash.FlowLayoutPanel2.Controls(hid), Button).PerformClick())
        ' No contract yet: closing the sale is refused.
        Ui.Post(Sub() dash.Btn_Sale_Create.PerformClick())
        Assert.Contains("ใบสัญญา", Ui.AnswerMessage())
        Behind.Scalar("insert into TB_Reservation (Shop_ID, Re_ID, Re_date, Cus_ID, Home_ID, Re_Price) values (@p0, @p1, @p2, @p3, @p4, @p5)", Behind.ShopID, "RS" & tag, Today, "CS" & tag, hid, 5000)
        Behind.Scalar("insert into TB_Purchase_agreement (Shop_ID, Pu_ID, Pu_date, Re_ID, Cus_ID, Home_ID, Pu_H_Price, Pu_H_Deposit) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)", Behind.ShopID, "PS" & tag, Today, "RS" & tag, "CS" & tag, hid, 1500000, 50000)
        Ui.Post(Sub() dash.Btn_Sale_Create.PerformClick())
        Dim sale = Ui.WaitFor(Of frm_Home_Sale)()
        Dim sid = Ui.Run(Function()
                             sale.CheckEdit_Create_invoice.Checked = False
                             Return sale.Txt_Bil_SID.Text
                         End Function)
        Assert.Equal("ลูกค้า " & tag, Ui.Run(Function() sale.Txt_Cus_Name.Text))
        Ui.Post(Sub() sale.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        Assert.Equal("ปิดการขาย", Behind.Scalar("select H_Status from TB_Home where H_ID=@p0", hid))
        Assert.Equal("PS" & tag, Behind.Scalar("select S_Pu_ID from TB_Home_Sale where S_Bil_ID=@p0 and S_H_ID=@p1", sid, hid))
    End Sub

    <Fact>
    Public Sub Cancellation_of_a_reservation_is_requested()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim hid = Seed_House(tag)
        Behind.Scalar("insert into TB_Reservation (Shop_ID, Re_ID, Re_date, Cus_ID, Home_ID, Re_Price) values (@p0, @p1, @p2, @p3, @p4, @p5)", Behind.ShopID, "RX" & tag, Today, "CS" & tag, hid, 5000)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_menu_sale)
        Dim dash = Ui.WaitFor(Of frm_Project_Main_Sale)()
        Ui.Run(Sub() dash.Btn_Search_Project.PerformClick())
        Ui.Run(Sub() CType(dash.FlowLayoutPanel1.Controls("PJ" & tag), Button).PerformClick())
        Ui.Run(Sub() CType(dash.FlowLayoutPanel2.Controls(hid), Button).PerformClick())
        Ui.Post(Sub() dash.Btn_Re_Delete.PerformClick())
        Dim cl = Ui.WaitFor(Of frm_Cancle_ad)()
        Dim clId = Ui.Run(Function() cl.Txt_CL_ID.Text)
        Assert.Equal("RX" & tag, Ui.Run(Function() cl.Lbl_Re_ID.Text))
        ' No reason given: the request is refused.
        Ui.Post(Sub() cl.btn_Save.PerformClick())
        Assert.Contains("เหตุผล", Ui.AnswerMessage())
        Ui.Run(Sub() cl.Txt_Cancle_Detail.Text = "ลูกค้าขอยกเลิก")
        Ui.Post(Sub() cl.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        Assert.Equal("RX" & tag, Behind.Scalar("select Re_ID from TB_Cancle_Bil where CL_ID=@p0 and H_ID=@p1", clId, hid))
    End Sub
End Class
