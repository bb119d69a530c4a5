<Collection("App")>
Public Class SaleTransactionTests
    Public Sub New(app As AppFixture)
    End Sub

    ''' <summary>A project the user may see, one house in it and a customer; returns the house id.</summary>
    Private Function Seed_House(tag As String) As String
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name) values (@p0, @p1)", "PJ" & tag, "โครงการ " & tag)
        Behind.Scalar("insert into tb_User_Project (PJ_ID, Username) values (@p0, @p1)", "PJ" & tag, Behind.UserName)
        Behind.Scalar("insert into TB_Home (H_ID, PJ_ID, H_Name, H_Detail, H_Status, H_ad1) values (@p0, @p1, @p2, @p3, @p4, @p5)", "H" & tag, "PJ" & tag, "บ้าน " & tag, "บ้านเดี่ยว", "ว่าง", "1/1")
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
End Class
