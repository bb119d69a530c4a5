''' <summary>
''' Drives the sales workflow screens end to end: reservations, contracts, closing sales,
''' cancellations, freebie search, LINE link posting and project media. Each test derives a tag from
''' the clock ticks and seeds rows with Seed_House, Seed_Receipt or direct SQL through Behind. It
''' then opens a screen from the main window, the sales dashboard, Open_List or Open_Media and works
''' it on the UI thread through Ui. Clicks that raise a message box or a form are posted, then met
''' by AnswerMessage or WaitFor in the order the screen shows them. Results are checked in the
''' screens, in the database and in files under the fixture's media and log paths.
''' </summary>
<Collection("App")>
Public Class SaleTransactionTests
    ''' <summary>
    ''' Only dialogs are closed here. Screens from earlier tests stay open, which is why one test
    ''' below closes the reservation list itself.
    ''' </summary>
    Public Sub New(app As AppFixture)
        Ui.CloseDialogs()
    End Sub

    ''' <summary>A project the user may see, one house in it and a customer; returns the house id.</summary>
    Private Function Seed_House(tag As String) As String
        ' Every id is a prefix plus tag, so callers rebuild them as PJ, H, CS or sale plus tag.
        ' The user-project row gives the logged-in user this project. The house is seeded with
        ' status ว่าง and price 1,500,000. The salesperson has first name ขาย plus tag and last
        ' name ดี.
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name) values (@p0, @p1)", "PJ" & tag, "โครงการ " & tag)
        Behind.Scalar("insert into tb_User_Project (PJ_ID, Username) values (@p0, @p1)", "PJ" & tag, Behind.UserName)
        Behind.Scalar("insert into TB_Home (H_ID, PJ_ID, H_Name, H_Detail, H_Status, H_ad1, H_Price_Sale) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6)", "H" & tag, "PJ" & tag, "บ้าน " & tag, "บ้านเดี่ยว", "ว่าง", "1/1", 1500000)
        Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName, Division) values (@p0, @p1, @p2, @p3, @p4)", "sale" & tag, Behind.ShopID, "ขาย" & tag, "ดี", "ฝ่ายขาย")
        Behind.Scalar("insert into TB_Customer (CS_ID, CS_Name, CS_Phone) values (@p0, @p1, @p2)", "CS" & tag, "ลูกค้า " & tag, "0800000000")
        Return "H" & tag
    End Function

    <Fact>
    Public Sub House_is_reserved_from_the_sales_dashboard()
        ' tag is the tick count without its first eight digits, which keeps the fast-changing
        ' ones, so each run gets new ids.
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim hid = Seed_House(tag)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        ' The dashboard is opened from the sale group. Its project and house buttons are named by
        ' PJ id and house id, which is what the Controls lookups below rely on.
        Ui.ClickElement(main, main.btn_menu_sale)
        Dim dash = Ui.WaitFor(Of frm_Project_Main_Sale)()
        ' Searching fills FlowLayoutPanel1 with project buttons, and clicking one fills
        ' FlowLayoutPanel2 with its houses, so these three steps run in this order.
        Ui.Run(Sub() dash.Btn_Search_Project.PerformClick())
        Ui.Run(Sub() CType(dash.FlowLayoutPanel1.Controls("PJ" & tag), Button).PerformClick())
        Ui.Run(Sub() CType(dash.FlowLayoutPanel2.Controls(hid), Button).PerformClick())
        Ui.Post(Sub() dash.Btn_Re_Create.PerformClick())
        Dim re = Ui.WaitFor(Of frm_Reservation_ad)()
        ' The reservation id shown on the form is kept so the database checks can find the saved
        ' row.
        Dim reId = Ui.Run(Function()
                              re.Txt_Cus_ID.Text = "CS" & tag
                              re.Txt_Cus_Name.Text = "ลูกค้า " & tag
                              re.Txt_Price.Text = "5,000.00"
                              re.CheckEdit_Create_invoice.Checked = False
                              ' The combo item is first name, a space and last name, e.g. ขาย plus
                              ' tag then ดี. The saved row stores the username sale plus tag, as
                              ' checked below.
                              re.Combo_EM_Name.SelectedItem = "ขาย" & tag & " ดี"
                              Return re.Txt_Bil_Re_ID.Text
                          End Function)
        ' No freebie ticked: the save asks for one.
        Ui.Post(Sub() re.btn_Save.PerformClick())
        Assert.Contains("ของแถม", Ui.AnswerMessage())
        Ui.Run(Sub()
                   ' Cells 3, 4 and 5 of the first freebie row are set to tick it and give its
                   ' name and price.
                   re.DataGridView1.Rows(0).Cells(3).Value = True
                   re.DataGridView1.Rows(0).Cells(4).Value = "แอร์"
                   re.DataGridView1.Rows(0).Cells(5).Value = "12,000.00"
               End Sub)
        Ui.Post(Sub() re.btn_Save.PerformClick())
        ' A successful save runs in this order: a confirmation answered Yes, a success message,
        ' then a print preview that ClosePreview dismisses.
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        Assert.Equal(5000D, CDec(Behind.Scalar("select Re_Price from TB_Reservation where Re_ID=@p0 and Home_ID=@p1", reId, hid)))
        Assert.Equal("sale" & tag, Behind.Scalar("select User_EM from TB_Reservation where Re_ID=@p0", reId))
        Assert.Equal("แอร์", Behind.Scalar("select Extra_Free from TB_Reservation_Extra_Free where Re_ID=@p0", reId))
    End Sub

    <Fact>
    Public Sub Sale_contract_is_made_for_a_reserved_house()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim hid = Seed_House(tag)
        ' The house already has a reservation. The contract form is expected to pick it up into
        ' Txt_Re_ID, checked before saving.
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
                              ' Five payments are requested. The deposit stays 0 for now so the
                              ' first save is refused.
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
        Ui.ClosePreview()
        ' The contract is looked up by its own id, the reservation id and the house together, so a
        ' row linked to the wrong reservation or house fails.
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
        ' The reservation, the contract and a 50,000 receipt for the contract are seeded only now,
        ' with the dashboard still open. The second click finds them, so the check reads the
        ' database at click time.
        Behind.Scalar("insert into TB_Reservation (Shop_ID, Re_ID, Re_date, Cus_ID, Home_ID, Re_Price) values (@p0, @p1, @p2, @p3, @p4, @p5)", Behind.ShopID, "RS" & tag, Today, "CS" & tag, hid, 5000)
        Behind.Scalar("insert into TB_Purchase_agreement (Shop_ID, Pu_ID, Pu_date, Re_ID, Cus_ID, Home_ID, Pu_H_Price, Pu_H_Deposit) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)", Behind.ShopID, "PS" & tag, Today, "RS" & tag, "CS" & tag, hid, 1500000, 50000)
        ' The receipt is tied to the contract id PS plus tag and the customer CS plus tag.
        Seed_Receipt("RCS" & tag, "PS" & tag, tag, 50000)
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
        ' Saving the sale changes the house status to ปิดการขาย.
        Assert.Equal("ปิดการขาย", Behind.Scalar("select H_Status from TB_Home where H_ID=@p0", hid))
        Assert.Equal("PS" & tag, Behind.Scalar("select S_Pu_ID from TB_Home_Sale where S_Bil_ID=@p0 and S_H_ID=@p1", sid, hid))
        ' The house has no budget lines: left to pay is its price less the contract's receipt.
        Assert.Equal(1450000D, CDec(Behind.Scalar("select S_Price_Sale from TB_Home_Sale where S_Bil_ID=@p0", sid)))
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
        ' The dashboard's Btn_Re_Delete opens a cancellation request for the selected house,
        ' showing its reservation in Lbl_Re_ID.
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
        ' The cancellation row is found by its own id and the house, and must record the
        ' reservation RX plus tag.
        Assert.Equal("RX" & tag, Behind.Scalar("select Re_ID from TB_Cancle_Bil where CL_ID=@p0 and H_ID=@p1", clId, hid))
    End Sub

    ''' <summary>A receipt (with one detail line) for a reservation, contract or sale.</summary>
    Private Sub Seed_Receipt(id As String, saleId As String, tag As String, amount As Decimal)
        ' The customer is always CS plus tag, so tag must be the one given to Seed_House. amount
        ' is stored as the total including tax, and the detail row carries only the receipt id.
        Behind.Scalar("insert into tbl_receipt (Bil_Tax_ID, Bil_Tax_SaleID, Bil_Tax_Shop_ID, Bil_Tax_CusID, Bil_Tax_Date, Bil_Tax_PriceSNext_Vat, Bil_Tax_Type_Sale) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6)", id, saleId, Behind.ShopID, "CS" & tag, Today, amount, "เงินสด")
        Behind.Scalar("insert into tbl_receipt_detail (BilS_Tax_ID) values (@p0)", id)
    End Sub

    ''' <summary>Opens a list screen of the sales group, searches it for search and clicks the "..." button of id's row.</summary>
    Private Function Open_List(Of T As Form)(element As Func(Of Frm_main, Object), search As String, id As String) As T
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, element(main))
        Dim list = Ui.WaitFor(Of T)()
        Dim grid = Ui.Run(Function()
                              ' c finds a control anywhere in the form by name, ignoring case, and
                              ' returns Nothing when there is none. Only the combo is checked for
                              ' Nothing; Txt_Search, Btn_Search and DataGridView1 are used as if
                              ' present.
                              Dim c = Function(name As String) Ui.AllControls(list).FirstOrDefault(Function(x) x.Name.ToLower() = name.ToLower())
                              If c("Combo_EM_Name") IsNot Nothing Then c("Combo_EM_Name").Text = "ทั้งหมด"
                              c("Txt_Search").Text = search
                              CType(c("Btn_Search"), Button).PerformClick()
                              Return CType(c("DataGridView1"), DataGridView)
                          End Function)
        ' The row is chosen by exact equality of a cell value with id. search can therefore be
        ' wider, such as a customer name, while id picks the single row. First throws if the
        ' search did not bring that row up.
        Dim row = Ui.Run(Function() grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) Equals(c.Value, id))).Index)
        ' Column 0 is clicked and its wait handle awaited, so the row is selected before the
        ' caller presses a list button.
        Ui.ClickCell(grid, 0, row).WaitOne()
        Return list
    End Function

    <Fact>
    Public Sub Reservation_is_edited_and_cancelled_from_its_list()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim hid = Seed_House(tag)
        Behind.Scalar("insert into TB_Reservation (Shop_ID, Re_ID, Re_date, Cus_ID, Home_ID, Home_name, PJ_Name, Re_Day1, Re_Day2, Re_Price, User_EM) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, 7, 30, @p7, @p8)", Behind.ShopID, "RL" & tag, Today, "CS" & tag, hid, "บ้าน " & tag, "โครงการ " & tag, 5000, "sale" & tag)
        Behind.Scalar("insert into TB_Reservation_Extra_Free (Re_ID, Extra_Free, Extra_Price) values (@p0, @p1, @p2)", "RL" & tag, "แอร์", 12000)
        ' Here the search text and the row id are both the reservation id.
        Dim list = Open_List(Of frm_Reservation_list)(Function(m) m.btn_reservation_list, "RL" & tag, "RL" & tag)
        ' Edit (no receipt yet; the salesperson is of ฝ่ายขาย): a new remark, same customer and price.
        Ui.Post(Sub() list.Btn_Open_Edit.PerformClick())
        Dim re = Ui.WaitFor(Of frm_Reservation_ad)()
        Assert.Equal("5,000.00", Ui.Run(Function() re.Txt_Price.Text))
        Ui.Run(Sub() re.txt_Remark.Text = "โอนภายในเดือนนี้")
        Ui.Post(Sub() re.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        ' The edit save also opens a preview, closed before the remark is read back.
        Ui.ClosePreview()
        Assert.Equal("โอนภายในเดือนนี้", Behind.Scalar("select Re_Remark from TB_Reservation where Re_ID=@p0", "RL" & tag))
        ' Cancel: a request for the reservation's house.
        Ui.Post(Sub() list.Btn_Delete.PerformClick())
        Dim cl = Ui.WaitFor(Of frm_Cancle_ad)()
        Dim clId = Ui.Run(Function()
                              cl.Txt_Cancle_Detail.Text = "ลูกค้าขอยกเลิก"
                              Return cl.Txt_CL_ID.Text
                          End Function)
        Ui.Post(Sub() cl.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        ' The cancellation made from the list records the reservation and its house.
        Assert.Equal("RL" & tag, Behind.Scalar("select Re_ID from TB_Cancle_Bil where CL_ID=@p0 and H_ID=@p1", clId, hid))
    End Sub

    <Fact>
    Public Sub Reservation_without_extra_items_opens_for_editing()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim hid = Seed_House(tag)
        Behind.Scalar("insert into TB_Reservation (Shop_ID, Re_ID, Re_date, Cus_ID, Home_ID, Home_name, PJ_Name, Re_Day1, Re_Day2, Re_Price, User_EM) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, 7, 30, @p7, @p8)", Behind.ShopID, "RN" & tag, Today, "CS" & tag, hid, "บ้าน " & tag, "โครงการ " & tag, 5000, "sale" & tag)
        Dim list = Open_List(Of frm_Reservation_list)(Function(m) m.btn_reservation_list, "RN" & tag, "RN" & tag)
        Ui.Post(Sub() list.Btn_Open_Edit.PerformClick())
        Dim re = Ui.WaitFor(Of frm_Reservation_ad)()
        ' The seeded reservation has no freebie rows, and the form is expected to open with an
        ' empty grid.
        Assert.Equal(0, Ui.Run(Function() re.DataGridView1.Rows.Count))
        Ui.CloseDialog(re)
    End Sub

    <Fact>
    Public Sub Reservation_without_a_receipt_is_saved_with_a_new_price()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim hid = Seed_House(tag)
        Behind.Scalar("insert into TB_Reservation (Shop_ID, Re_ID, Re_date, Cus_ID, Home_ID, Home_name, PJ_Name, Re_Day1, Re_Day2, Re_Price, User_EM) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, 7, 30, @p7, @p8)", Behind.ShopID, "RP" & tag, Today, "CS" & tag, hid, "บ้าน " & tag, "โครงการ " & tag, 5000, "sale" & tag)
        Behind.Scalar("insert into TB_Reservation_Extra_Free (Re_ID, Extra_Free, Extra_Price) values (@p0, @p1, @p2)", "RP" & tag, "แอร์", 12000)
        Dim list = Open_List(Of frm_Reservation_list)(Function(m) m.btn_reservation_list, "RP" & tag, "RP" & tag)
        Ui.Post(Sub() list.Btn_Open_Edit.PerformClick())
        Dim re = Ui.WaitFor(Of frm_Reservation_ad)()
        ' The price goes from the seeded 5,000 to 6,000, which the final query checks.
        Ui.Run(Sub() re.Txt_Price.Text = "6,000.00")
        Ui.Post(Sub() re.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        ' There is no receipt to open for editing, so the form closes.
        Ui.WaitUntil(Function() Not Ui.Run(Function() re.Visible))
        Assert.False(Ui.Run(Function() re.Visible))
        Assert.Equal(6000D, CDec(Behind.Scalar("select Re_Price from TB_Reservation where Re_ID=@p0", "RP" & tag)))
    End Sub

    <Fact>
    Public Sub Extra_free_items_are_searched_by_a_name_with_braces()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Behind.OpenMain()
        Behind.Scalar("insert into TB_Re_Extra_Free (Prd_Name, Prd_Price) values (@p0, 100)", "แอร์ {" & tag & "}")
        ' The form is the default My.Forms instance, taken on the UI thread. ShowDialog is posted
        ' because it blocks until the dialog closes.
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_Re_Extra_Free)
        Ui.Post(Sub() f.ShowDialog())
        Ui.WaitFor(Of frm_Re_Extra_Free)()
        ' The search text starts with an opening brace. The match must treat { as plain text to
        ' find the seeded name containing {tag}.
        Ui.Run(Sub() f.SearchControl1.Text = "{" & tag)
        Ui.Run(Sub() f.Get_datagridview())
        ' Cell 3 of the first row holds the item name.
        Assert.Equal("แอร์ {" & tag & "}", Ui.Run(Function() f.DataGridView1.Rows(0).Cells(3).Value))
        Ui.CloseDialog(f)
    End Sub

    <Fact>
    Public Sub Reservations_of_a_salesperson_without_a_last_name_are_listed()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim hid = Seed_House(tag)
        ' This salesperson has no LastName value, and its Division is ขาย.
        Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, Division) values (@p0, @p1, @p2, 'ขาย')", "sn" & tag, Behind.ShopID, "นก" & tag)
        Behind.Scalar("insert into TB_Reservation (Shop_ID, Re_ID, Re_date, Cus_ID, Home_ID, Re_Price, User_EM) values (@p0, @p1, @p2, @p3, @p4, 5000, @p5)", Behind.ShopID, "RS" & tag, Today, "CS" & tag, hid, "sn" & tag)
        ' The list is opened anew, so its salesperson combo holds the new user.
        Ui.Run(Sub() ElvoVio._0._0.My.MyProject.Forms.frm_Reservation_list.Close())
        Dim list = Open_List(Of frm_Reservation_list)(Function(m) m.btn_reservation_list, "RS" & tag, "RS" & tag)
        Dim ids = Ui.Run(Function()
                             ' The combo text is the first name alone with nothing after it.
                             ' Column 6 of the grid holds the reservation id.
                             list.Combo_EM_Name.Text = "นก" & tag
                             list.Btn_Search.PerformClick()
                             Return list.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(6).Value)).ToList()
                         End Function)
        Assert.Contains("RS" & tag, ids)
    End Sub

    <Fact>
    Public Sub Contract_opened_for_editing_shows_its_land_department_date()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim hid = Seed_House(tag)
        Behind.Scalar("insert into TB_Reservation (Shop_ID, Re_ID, Re_date, Cus_ID, Home_ID, Re_Price) values (@p0, @p1, @p2, @p3, @p4, 5000)", Behind.ShopID, "RD" & tag, Today, "CS" & tag, hid)
        ' The within date is today plus 90 and the land department date today plus 120, so the
        ' picker checked below passes only if it reads the second. The amounts agree: 1,500,000
        ' less the 50,000 deposit and the 5,000 reservation leaves 1,445,000, which is 5
        ' instalments of 289,000.
        Behind.Scalar("insert into TB_Purchase_agreement (Shop_ID, Pu_ID, Pu_date, Re_ID, Cus_ID, Home_ID, Pu_H_Price, Pu_H_Deposit, Pu_H_Remaining_balance, Pu_Num_of_payment, Pu_instalment_Price, Pu_Within_date, Pu_Department_Date, Pu_Pay_Damager) values (@p0, @p1, @p2, @p3, @p4, @p5, 1500000, 50000, 1445000, 5, 289000, @p6, @p7, 0)", Behind.ShopID, "PD" & tag, Today, "RD" & tag, "CS" & tag, hid, Today.AddDays(90), Today.AddDays(120))
        Dim list = Open_List(Of frm_Purchase_Agreement_List)(Function(m) m.btn_purchase_agreement, "PD" & tag, "PD" & tag)
        Ui.Post(Sub() list.Btn_Open_Edit.PerformClick())
        Dim pu = Ui.WaitFor(Of frm_Purchase_Agreement_ad)()
        Assert.Equal(Today.AddDays(120), Ui.Run(Function() pu.DateTime_Department_date.Value.Date))
        Ui.CloseDialog(pu)
    End Sub

    <Fact>
    Public Sub Project_link_is_sent_to_staff_by_LINE()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name) values (@p0, @p1)", "PJ" & tag, "โครงการ " & tag)
        Behind.Scalar("insert into tb_User_Project (PJ_ID, Username) values (@p0, @p1)", "PJ" & tag, Behind.UserName)
        ' The link row belongs to the project the logged-in user was given just above.
        Behind.Scalar("insert into TB_Home_images_link (pj_id, link_category, link_detail, link_name) values (@p0, 'แบบบ้าน', @p1, @p2)", "PJ" & tag, "ผังบ้าน " & tag, "https://example.com/" & tag)
        ' The staff user has LINE posting on ('1'), a token and a LINE user id. These values must
        ' turn up in the log line.
        Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName, Line_Post_ON_OFF, Line_Token, Line_Userid) values (@p0, @p1, @p2, 'ลิงค์', '1', @p3, @p4)", "lk" & tag, Behind.ShopID, "ช่าง" & tag, "tok" & tag, "U" & tag & "0123456789")
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_imege_project)
        Dim f = Ui.WaitFor(Of frm_image_project)()
        Ui.Run(Sub() f.FlowLayoutPanel1.Controls.Cast(Of Button)().Single(Function(b) b.Name = "PJ" & tag).PerformClick())
        ' Clicking cell 4 of the first link row selects the link to send.
        Ui.ClickCell(f.DataGridView1, 4, 0)
        Ui.Post(Sub() f.btn_sen_to_EM.PerformClick())
        Dim post = Ui.WaitFor(Of frm_image_link_post_toEM)()
        ' The recipient row is found by username in cell 0 and ticked in cell 4.
        Ui.Run(Sub() post.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = "lk" & tag).Cells(4).Value = True)
        Ui.Post(Sub() post.Btn_post.PerformClick())
        Ui.AnswerMessage("Yes")
        ' The message names the staff member as first name, a space and last name.
        Assert.StartsWith("ส่งลิงค์ (ช่าง" & tag & " ลิงค์) สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() post.Close())
        Ui.Run(Sub() f.Close())
        ' The send is checked in the fixture's LINE log. It must hold the token and user id, then
        ' the heading, detail and link on separate lines joined by line feeds.
        Assert.Contains("token=tok" & tag & " user=U" & tag & "0123456789" & vbLf & "(ลิงค์ข้อมูล)" & vbLf & "รายละเอียดลิงค์ : ผังบ้าน " & tag & vbLf & "คลิกลิงค์ดูข้อมูล : https://example.com/" & tag, IO.File.ReadAllText(AppFixture.LineLog))
    End Sub

    <Fact>
    Public Sub Approved_cancellation_rolls_back_reservation_contract_sale_and_receipts()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim hid = Seed_House(tag)
        ' The house is marked ปิดการขาย and then chained to a reservation RA, a contract PA and a
        ' sale SA.
        Behind.Scalar("update TB_Home set H_Status=@p0 where H_ID=@p1", "ปิดการขาย", hid)
        Behind.Scalar("insert into TB_Reservation (Shop_ID, Re_ID, Re_date, Cus_ID, Home_ID, Re_Price) values (@p0, @p1, @p2, @p3, @p4, 5000)", Behind.ShopID, "RA" & tag, Today, "CS" & tag, hid)
        Behind.Scalar("insert into TB_Purchase_agreement (Shop_ID, Pu_ID, Pu_date, Re_ID, Cus_ID, Home_ID, Pu_H_Price, Pu_H_Deposit) values (@p0, @p1, @p2, @p3, @p4, @p5, 1500000, 50000)", Behind.ShopID, "PA" & tag, Today, "RA" & tag, "CS" & tag, hid)
        Behind.Scalar("insert into TB_Home_Sale (S_Bil_ID, S_Pu_ID, S_H_ID, S_Cus_ID) values (@p0, @p1, @p2, @p3)", "SA" & tag, "PA" & tag, hid, "CS" & tag)
        ' Each document gets one receipt. For id PA the receipt is RCPA plus tag, tied to sale id
        ' PA plus tag. All are for customer CS plus tag.
        For Each id In {"RA", "PA", "SA"}
            Seed_Receipt("RC" & id & tag, id & tag, tag, 5000)
        Next
        ' The cancellation waits with status รออนุมัติ and a 55,000 price, which the form must
        ' show.
        Behind.Scalar("insert into TB_Cancle_Bil (CL_ID, CL_date, Cus_ID, H_ID, Re_ID, CL_Detail, CL_Price, CL_Status) values (@p0, @p1, @p2, @p3, @p4, @p5, 55000, @p6)", "CA" & tag, Today, "CS" & tag, hid, "RA" & tag, "ลูกค้าขอยกเลิก", "รออนุมัติ")
        ' The list is searched by customer name, while the row is matched on the cancellation id.
        Dim list = Open_List(Of frm_Cancle_List)(Function(m) m.btn_cancale_bill, "ลูกค้า " & tag, "CA" & tag)
        Ui.Post(Sub() list.Btn_Open_Confrim.PerformClick())
        Dim cl = Ui.WaitFor(Of frm_Cancle_ad)()
        Assert.Equal("55,000.00", Ui.Run(Function() cl.Txt_Price_Cancle.Text))
        Ui.Post(Sub() cl.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("ใบปิดการขาย ใบสัญญา ใบจอง", Ui.AnswerMessage())
        ' Approval also opens a print preview; PreviewText reads it and closes it.
        Assert.Contains("ลูกค้า " & tag, ReportsTests.PreviewText())
        Assert.Equal("อนุมัติ", Behind.Scalar("select CL_Status from TB_Cancle_Bil where CL_ID=@p0", "CA" & tag))
        ' After approval the house status is ก่อสร้าง and the cancellation is อนุมัติ.
        Assert.Equal("ก่อสร้าง", Behind.Scalar("select H_Status from TB_Home where H_ID=@p0", hid))
        ' Five counts are summed and must be zero. They cover the reservation, contract and sale
        ' rows for the house, the receipts for the customer, and the detail rows matching RC%tag,
        ' which covers RCRA, RCPA and RCSA plus tag.
        Assert.Equal(0, CInt(Behind.Scalar("select (select count(*) from TB_Reservation where Home_ID=@p0) + (select count(*) from TB_Purchase_agreement where Home_ID=@p0) + (select count(*) from TB_Home_Sale where S_H_ID=@p0) + (select count(*) from tbl_receipt where Bil_Tax_CusID=@p1) + (select count(*) from tbl_receipt_detail where BilS_Tax_ID like @p2)", hid, "CS" & tag, "RC%" & tag)))
    End Sub

    <Fact>
    Public Sub Contract_is_printed_for_the_bank_edited_and_cancelled_from_its_list()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim hid = Seed_House(tag)
        Behind.Scalar("insert into TB_Reservation (Shop_ID, Re_ID, Re_date, Cus_ID, Home_ID, Re_Price, User_EM) values (@p0, @p1, @p2, @p3, @p4, 5000, @p5)", Behind.ShopID, "RP" & tag, Today, "CS" & tag, hid, "sale" & tag)
        ' This contract is seeded with the house, project and amount columns the bank form and the
        ' print read.
        Behind.Scalar("insert into TB_Purchase_agreement (Shop_ID, Pu_ID, Pu_date, Re_ID, Cus_ID, PJ_Name, Home_ID, Home_name, Home_Detail, Home_Qty, Pu_H_Price, Pu_H_Deposit, Pu_H_Remaining_balance, Pu_Num_of_payment, Pu_instalment_Price, Pu_Within_date, Pu_Department_date, Pu_Pay_Damager) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, 1, 1500000, 50000, 1445000, 5, 10000, @p2, @p2, 1000)", Behind.ShopID, "PL" & tag, Today, "RP" & tag, "CS" & tag, "โครงการ " & tag, hid, "บ้าน " & tag, "บ้านเดี่ยว")
        Dim list = Open_List(Of frm_Purchase_Agreement_List)(Function(m) m.btn_purchase_agreement, "PL" & tag, "PL" & tag)
        ' Bank copy: the price typed for the bank, written out in words.
        Ui.Post(Sub() list.Btn_Pu_Print1_2.PerformClick())
        Dim bank = Ui.WaitFor(Of frm_Print_Pu_to_Bank)()
        Assert.Equal("ลูกค้า " & tag, Ui.Run(Function() bank.Txt_Cus_Name.Text))
        ' Clearing the bank price first checks that printing is refused without one.
        Ui.Run(Sub() bank.Txt_H_Price_Print.Text = "")
        Ui.Post(Sub() bank.btn_Print.PerformClick())
        Assert.Contains("ราคา", Ui.AnswerMessage())
        Ui.Run(Sub() bank.Txt_H_Price_Print.Text = "1,400,000.00")
        Ui.Post(Sub() bank.btn_Print.PerformClick())
        Dim text = ReportsTests.PreviewText()
        ' The expected words come from the application's own converter. The check is that the
        ' typed 1,400,000 reaches the print in words, not how they are spelled.
        Assert.Contains(New M_gn.MoneyExt().NumberToThaiWord(1400000), text)
        Assert.Contains("ลูกค้า " & tag, text)
        Assert.Contains("50,000.00", text)
        ' The bank form is closed before the list is used again.
        Ui.Run(Sub() bank.Close())
        ' Edit (no receipt yet): a remark, same deposit.
        Ui.Post(Sub() list.Btn_Open_Edit.PerformClick())
        Dim pu = Ui.WaitFor(Of frm_Purchase_Agreement_ad)()
        Ui.Run(Sub() pu.txt_Remark.Text = "ธนาคารอนุมัติแล้ว")
        Ui.Post(Sub() pu.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        ' The remark is read back from the contract row after the edit save.
        Assert.Equal("ธนาคารอนุมัติแล้ว", Behind.Scalar("select Pu_Remark from TB_Purchase_agreement where Pu_ID=@p0", "PL" & tag))
        ' Cancel: a request for the contract's house.
        Ui.Post(Sub() list.Btn_Delete.PerformClick())
        Dim cl = Ui.WaitFor(Of frm_Cancle_ad)()
        Dim clId = Ui.Run(Function()
                              cl.Txt_Cancle_Detail.Text = "กู้ไม่ผ่าน"
                              Return cl.Txt_CL_ID.Text
                          End Function)
        Ui.Post(Sub() cl.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        ' The request made from a contract records the reservation behind it, RP plus tag.
        Assert.Equal("RP" & tag, Behind.Scalar("select Re_ID from TB_Cancle_Bil where CL_ID=@p0 and H_ID=@p1", clId, hid))
    End Sub

    <Fact>
    Public Sub Sale_is_cancelled_from_its_list()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim hid = Seed_House(tag)
        Behind.Scalar("insert into TB_Reservation (Shop_ID, Re_ID, Re_date, Cus_ID, Home_ID, Re_Price) values (@p0, @p1, @p2, @p3, @p4, 5000)", Behind.ShopID, "RH" & tag, Today, "CS" & tag, hid)
        Behind.Scalar("insert into TB_Purchase_agreement (Shop_ID, Pu_ID, Pu_date, Re_ID, Cus_ID, PJ_Name, Home_ID, Home_name, Pu_H_Price, Pu_H_Deposit) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, 1500000, 50000)", Behind.ShopID, "PH" & tag, Today, "RH" & tag, "CS" & tag, "โครงการ " & tag, hid, "บ้าน " & tag)
        ' The sale SH points to contract PH, which points to reservation RH.
        Behind.Scalar("insert into TB_Home_Sale (S_Bil_ID, S_Pu_ID, S_H_ID, S_Cus_ID, S_Date, S_Price_Sale) values (@p0, @p1, @p2, @p3, @p4, 1445000)", "SH" & tag, "PH" & tag, hid, "CS" & tag, Today)
        Dim list = Open_List(Of frm_Home_Sale_List)(Function(m) m.btn_bill_sale, "ลูกค้า " & tag, "SH" & tag)
        ' No receipt yet: printing is refused.
        Ui.Post(Sub() list.Btn_Re_Print.PerformClick())
        Assert.Contains("ใบเสร็จ", Ui.AnswerMessage())
        ' The print refusal leaves the row selected, so Btn_Delete acts on the same sale.
        Ui.Post(Sub() list.Btn_Delete.PerformClick())
        Dim cl = Ui.WaitFor(Of frm_Cancle_ad)()
        Dim clId = Ui.Run(Function()
                              cl.Txt_Cancle_Detail.Text = "ลูกค้าเปลี่ยนใจ"
                              Return cl.Txt_CL_ID.Text
                          End Function)
        Ui.Post(Sub() cl.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        ' The request made from a sale records the reservation reached through its contract: SH to
        ' PH to RH.
        Assert.Equal("RH" & tag, Behind.Scalar("select Re_ID from TB_Cancle_Bil where CL_ID=@p0 and H_ID=@p1", clId, hid))
    End Sub

    ''' <summary>Opens the project media screen (pictures, videos, links) on a new project of its own.</summary>
    Private Function Open_Media(tag As String, Optional make As Boolean = True) As frm_image_project
        ' With make False, the project rows from an earlier call are reused. The project is seeded
        ' with 5, 2 and 10 in its picture, video and video size limit columns.
        If make Then Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name, PJ_Limit_image, PJ_Limit_video, PJ_videoMaxziseMB) values (@p0, @p1, 5, 2, 10)", "PM" & tag, "โครงการ " & tag)
        If make Then Behind.Scalar("insert into tb_User_Project (PJ_ID, Username) values (@p0, @p1)", "PM" & tag, Behind.UserName)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_imege_project)
        Dim f = Ui.WaitFor(Of frm_image_project)()
        ' Searching fills FlowLayoutPanel1. Single requires exactly one button named PM plus tag.
        Ui.Run(Sub() f.Btn_Search_Project.PerformClick())
        Ui.Run(Sub() f.FlowLayoutPanel1.Controls.Cast(Of Button)().Single(Function(b) b.Name = "PM" & tag).PerformClick())
        Return f
    End Function

    <Fact>
    Public Sub Project_link_is_added_edited_recategorised_and_deleted()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim f = Open_Media(tag)
        ' Links are on the second tab page, which is selected before the add button is pressed.
        Ui.Run(Sub() f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2)
        Ui.Post(Sub() f.btn_ad_link.PerformClick())
        Dim ad = Ui.WaitFor(Of frm_image_link_ad)()
        Ui.Run(Sub()
                   ad.txt_linkDetail.Text = "ผังโครงการ"
                   ad.txt_linkName.Text = "https://example.com/" & tag
               End Sub)
        ' No category: refused.
        Ui.Post(Sub() ad.Btn_Save.PerformClick())
        Assert.Contains("หมวดหมู่", Ui.AnswerMessage())
        ' The category is typed as new text rather than picked from the combo.
        Ui.Run(Sub() ad.Combo_Category_Link.Text = "ลิงค์" & tag)
        Ui.Post(Sub() ad.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        Ui.CloseDialog(ad)
        ' The dialog is closed, then polled every 100 ms until it is neither visible nor modal, so
        ' the next click reaches the media screen.
        Do While Ui.Run(Function() ad.Visible OrElse ad.Modal) : Threading.Thread.Sleep(100) : Loop
        ' Row 0 is the new link, the only one of this new project.
        Ui.ClickCell(f.DataGridView1, 0, 0).WaitOne()
        Ui.Post(Sub() f.btn_edit_link.PerformClick())
        ad = Ui.WaitFor(Of frm_image_link_ad)()
        Assert.Equal("https://example.com/" & tag, Ui.Run(Function() ad.txt_linkName.Text))
        Ui.Run(Sub() ad.txt_linkDetail.Text = "ผังโครงการ ฉบับแก้")
        Ui.Post(Sub() ad.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        Ui.Post(Sub() f.btn_edit_category_link.PerformClick())
        Dim cat = Ui.WaitFor(Of frm_image_edit_category)()
        Ui.Run(Sub()
                   ' The old category is picked from the combo's items and the new one typed.
                   ' Saving moves the project's links from the old category to the new.
                   cat.Combo_Category_old.SelectedItem = "ลิงค์" & tag
                   cat.Combo_Category_new.Text = "เอกสาร" & tag
               End Sub)
        Ui.Post(Sub() cat.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        Assert.Equal("ผังโครงการ ฉบับแก้", Behind.Scalar("select link_detail from TB_Home_images_link where pj_id=@p0 and link_category=@p1", "PM" & tag, "เอกสาร" & tag))
        Ui.Run(Sub() f.btn_search_link.PerformClick())
        ' Searching again refreshes the grid, so cell 3 shows the new category.
        Assert.Equal("เอกสาร" & tag, Ui.Run(Function() f.DataGridView1.Rows(0).Cells(3).Value))
        Ui.ClickCell(f.DataGridView1, 0, 0).WaitOne()
        Ui.Post(Sub() f.btn_delete_link.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        ' Deleting the only link leaves no link row for the project.
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from TB_Home_images_link where pj_id=@p0", "PM" & tag)))
        Ui.Run(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub Project_picture_is_not_renamed_to_the_name_of_another()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        ' The picture files are written straight into the media folder, and their rows point at
        ' them by relative path. The project row itself is made later, by Open_Media.
        Dim folder = IO.Path.Combine(AppFixture.MediaData, "Images", "Home_images")
        IO.Directory.CreateDirectory(folder)
        For Each n In {"หน้าบ้าน", "ห้องนอน"}
            Using b As New Bitmap(40, 30)
                b.Save(IO.Path.Combine(folder, n & tag & ".jpg"), Imaging.ImageFormat.Jpeg)
            End Using
            Behind.Scalar("insert into TB_Home_images (category_image, pj_id, image_name, image_path) values (@p0, @p1, @p2, @p3)", "ภาพ" & tag, "PM" & tag, n & tag, "Images/Home_images/" & n & tag & ".jpg")
        Next
        ' The image_id of the second picture is also the name of its tile button.
        Dim id = CStr(Behind.Scalar("select image_id from TB_Home_images where image_name=@p0", "ห้องนอน" & tag))
        Dim f = Open_Media(tag)
        Ui.Run(Sub() f.FlowLayoutPanel2.Controls.Cast(Of Button)().Single(Function(b) b.Name = id).PerformClick())
        Ui.Post(Sub() f.Btn_edit_image.PerformClick())
        Dim im = Ui.WaitFor(Of frm_image_project_ad)()
        ' The second picture is given the first one's name, which the save must refuse.
        Ui.Run(Sub() im.txt_imageName.Text = "หน้าบ้าน" & tag)
        Ui.Post(Sub() im.Btn_Save.PerformClick())
        Assert.Equal("ชื่อรูปภาพนี้มีแล้วในระบบ ไม่ควรตั้งชื่อที่ซ้ำกัน !", Ui.AnswerMessage())
        Ui.CloseDialog(im)
        Ui.Run(Sub() f.Close())
        ' The stored name is still the original one.
        Assert.Equal("ห้องนอน" & tag, Behind.Scalar("select image_name from TB_Home_images where image_id=@p0", CInt(id)))
    End Sub

    <Fact>
    Public Sub Project_picture_keeps_its_file_when_its_replacement_is_not_uploaded()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim folder = IO.Path.Combine(AppFixture.MediaData, "Images", "Home_images")
        IO.Directory.CreateDirectory(folder)
        Using b As New Bitmap(40, 30)
            b.Save(IO.Path.Combine(folder, "ห้องครัว" & tag & ".jpg"), Imaging.ImageFormat.Jpeg)
        End Using
        Behind.Scalar("insert into TB_Home_images (category_image, pj_id, image_name, image_path) values (@p0, @p1, @p2, @p3)", "ภาพ" & tag, "PM" & tag, "ห้องครัว" & tag, "Images/Home_images/ห้องครัว" & tag & ".jpg")
        Dim id = CStr(Behind.Scalar("select image_id from TB_Home_images where image_name=@p0", "ห้องครัว" & tag))
        Dim f = Open_Media(tag)
        Ui.Run(Sub() f.FlowLayoutPanel2.Controls.Cast(Of Button)().Single(Function(b) b.Name = id).PerformClick())
        Ui.Post(Sub() f.Btn_edit_image.PerformClick())
        Dim im = Ui.WaitFor(Of frm_image_project_ad)()
        ' A name of spaces passes the form's check but names no file, so the server copy is refused.
        Ui.Run(Sub() im.txt_imageName.Text = "   ")
        Ui.Post(Sub() im.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        ' The upload failure message is matched exactly.
        Assert.Equal("อัปโหลดภาพไม่สำเร็จ กรุณาตรวจสอบเซิร์ฟเวอร์", Ui.AnswerMessage())
        Ui.CloseDialog(im)
        Ui.Run(Sub() f.Close())
        ' Both the stored path and the file itself survive the failed replacement.
        Assert.Equal("Images/Home_images/ห้องครัว" & tag & ".jpg", Behind.Scalar("select image_path from TB_Home_images where image_id=@p0", CInt(id)))
        Assert.True(IO.File.Exists(IO.Path.Combine(folder, "ห้องครัว" & tag & ".jpg")))
    End Sub

    <Fact>
    Public Sub Project_video_and_picture_are_stored_on_the_media_server_shown_again_and_deleted()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim clip = IO.Path.Combine(IO.Path.GetTempPath(), "clip" & tag & ".mp4"), pic = IO.Path.Combine(IO.Path.GetTempPath(), "pic" & tag & ".png")
        ' The clip is 70,000 bytes cycling through 0 to 250, so the byte comparisons below catch
        ' any change in the stored copy.
        IO.File.WriteAllBytes(clip, Enumerable.Range(0, 70000).Select(Function(i) CByte(i Mod 251)).ToArray())
        Using b As New Bitmap(40, 30)
            b.Save(pic, Imaging.ImageFormat.Png)
        End Using
        Dim f = Open_Media(tag)
        Ui.Run(Sub() f.XtraTabControl1.SelectedTabPage = f.XtraTabPage3)
        Ui.Post(Sub() f.btn_adNew_video.PerformClick())
        Dim vd = Ui.WaitFor(Of frm_video_project_ad)()
        Ui.Post(Sub() vd.btn_Selec_Video.PerformClick())
        ' PickFile answers the file dialog that the posted click opened.
        Ui.PickFile(clip)
        ' Picking the clip loads the player and fills the name with the file name minus its
        ' extension.
        Assert.Equal("Playing: clip" & tag & ".mp4", Ui.Run(Function() vd.AxWindowsMediaPlayer1.Text))
        Assert.Equal("clip" & tag, Ui.Run(Function() vd.txt_videoName.Text))
        Ui.Run(Sub() vd.Combo_Category_video.Text = "วิดีโอ" & tag)
        ' No cover picture: refused.
        Ui.Post(Sub() vd.Btn_Save.PerformClick())
        Assert.Contains("ภาพปก", Ui.AnswerMessage())
        Ui.Post(Sub() vd.btn_Selec_Pic.PerformClick())
        Ui.PickFile(pic)
        Ui.Post(Sub() vd.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Ui.CloseDialog(vd)
        ' The stored clip is named after the video name, so its path is rebuilt from tag.
        Dim stored = IO.Path.Combine(AppFixture.MediaData, "Videos", "Home_videos", "clip" & tag)
        Assert.Equal(IO.File.ReadAllBytes(clip), IO.File.ReadAllBytes(stored & ".mp4"))
        Ui.Run(Sub() f.XtraTabControl1.SelectedTabPage = f.XtraTabPage1)
        Ui.Post(Sub() f.btn_adNew_image.PerformClick())
        Dim im = Ui.WaitFor(Of frm_image_project_ad)()
        Ui.Post(Sub() im.btn_Selec_Pic.PerformClick())
        Ui.PickFile(pic)
        Ui.Run(Sub()
                   im.Combo_Category_image.Text = "ภาพ" & tag
                   im.txt_imageName.Text = "หน้าบ้าน" & tag
               End Sub)
        Ui.Post(Sub() im.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Ui.CloseDialog(im)
        Ui.Run(Sub() f.Close())
        ' Reopened: the tiles and the edit forms show what the server holds (pictures are fitted to 600x400 on upload).
        f = Open_Media(tag, False)
        Dim tile = Ui.Run(Function() CType(f.FlowLayoutPanel2.Controls(0), Button))
        ' 533 is the 40x30 picture fitted to 600x400. The height bound gives a scale of 400/30,
        ' and 40 times that is 533.3, so the width is 533.
        Assert.Equal(533, Ui.Run(Function() tile.BackgroundImage.Width))
        Ui.Run(Sub() tile.PerformClick())
        Ui.Post(Sub() f.Btn_edit_image.PerformClick())
        im = Ui.WaitFor(Of frm_image_project_ad)()
        ' The edit form shows the same stored picture, so its width is also 533.
        Assert.Equal(533, Ui.Run(Function() im.PictureBox1.Image.Width))
        Ui.Run(Sub() im.Close())
        Ui.Run(Sub() tile.PerformClick())
        Ui.Post(Sub() f.Btn_delete_image.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("ลบข้อมูลสำเร็จ", Ui.AnswerMessage())
        ' The picture was picked as a PNG but is expected stored as a .jpg in the picture folder.
        ' Deleting it removes that file.
        Assert.False(IO.File.Exists(IO.Path.Combine(AppFixture.MediaData, "Images", "Home_images", "หน้าบ้าน" & tag & ".jpg")))
        Ui.Run(Sub() f.XtraTabControl1.SelectedTabPage = f.XtraTabPage3)
        ' The video tile shows its cover picture, fitted the same way to width 533.
        tile = Ui.Run(Function() CType(f.FlowLayoutPanel3.Controls(0), Button))
        Assert.Equal(533, Ui.Run(Function() tile.BackgroundImage.Width))
        Ui.Run(Sub() tile.PerformClick())
        Ui.Post(Sub() f.btn_edit_video.PerformClick())
        vd = Ui.WaitFor(Of frm_video_project_ad)()
        ' The edit form plays the stored copy. Its URL is read back and compared byte by byte with
        ' the original clip.
        Assert.Equal(IO.File.ReadAllBytes(clip), IO.File.ReadAllBytes(Ui.Run(Function() vd.AxWindowsMediaPlayer1.URL)))
        Assert.Equal(533, Ui.Run(Function() vd.PictureBox1.Image.Width))
        Ui.Run(Sub() vd.Close())
        Ui.Run(Sub() tile.PerformClick())
        Ui.Post(Sub() f.btn_delete_video.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("ลบข้อมูลสำเร็จ", Ui.AnswerMessage())
        ' Deleting the video removes both its .mp4 and the .jpg cover of the same name beside it.
        Assert.False(IO.File.Exists(stored & ".mp4") OrElse IO.File.Exists(stored & ".jpg"))
        Ui.Run(Sub() f.Close())
        ' No video or picture rows remain for the project.
        Assert.Equal(0, CInt(Behind.Scalar("select (select count(*) from TB_Home_videos where pj_id=@p0) + (select count(*) from TB_Home_images where pj_id=@p0)", "PM" & tag)))
    End Sub
End Class
