''' <summary>
''' Tests that drive the shop program's real forms and check the rows they leave in the database.
''' Each test builds ids from a tick-based tag, seeds rows with Behind.Scalar, then sets control
''' text and clicks buttons. A click that leads to a message box is handed to Ui.Post and followed
''' by Ui.AnswerMessage. Plain steps go through Ui.Run. At the end a test asserts on stored rows or
''' on shown text. The seeding helpers, Raise, Eventually and Close_Preview are shared by all tests.
''' Forms come from My.Forms default instances and all tests use the same Behind.ShopID, so a test
''' that changes shared state sets it back: the VAT rate, and the sale form's customer id.
''' </summary>
<Collection("App")>
Public Class PosTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this constructor runs before every test. The
    ''' AppFixture comes from the "App" collection.
    ''' </summary>
    Public Sub New(app As AppFixture)
        Ui.CloseDialogs()
    End Sub

    ''' <summary>Frm_main behind the licence with the shop and the cashier (sale rights) of the retail screens; a product of the shop; returns its id.</summary>
    Private Function Seed_Product(tag As String, Optional qty As Integer = 10) As String
        ' The main form is opened first because the retail screens read the shop id and user name
        ' from its status labels.
        Dim main = Behind.OpenMain()
        Ui.Run(Sub()
                   main.StatusLbl_Shop_ID.Text = Behind.ShopID
                   main.StatusLabel_Username.Text = "cashier"
               End Sub)
        ' The cashier account is inserted only when no row with that user name exists yet. The
        ' table therefore keeps one cashier however many tests seed products.
        If CInt(Behind.Scalar("select count(*) from tb_User_Account where Username='cashier'")) = 0 Then
            ' The four Chk_ flags set to '1' are the rights the retail screens check for this
            ' user. The first name is the cashier's display name.
            Behind.Scalar("insert into tb_User_Account (Username, Password, Shop_ID, FirstName, Chk_3, Chk_5, Chk_11, Chk_13) values ('cashier', '1234', @p0, N'แคชเชียร์', '1', '1', '1', '1')", Behind.ShopID)
        End If
        ' Every seeded product costs 60, sells for 100 and starts with qty units in stock (10 by
        ' default). The stock, sale and receipt tests below work their expected numbers from these
        ' values, for example 10 - 3 sold = 7.
        Behind.Scalar("insert into tb_Product (Prd_Date, Prd_ID, Prd_Name, Prd_Detail, Prd_Qty, Prd_Unit, Prd_Cos, Prd_Sale, Prd_Grp_ID, Prd_Grp_Name, Prd_Srv, Prd_Low, Prd_Discount, Prd_Point, Prd_Link, Prd_Chk_Stock, Prd_SN, Prd_Open_Price_Sale_IF, Shop_ID, Prd_QtyInbox, Prd_CosAVG, Price_Unit) values (@p0, @p1, @p2, '', @p3, N'ชิ้น', 60, 100, 'G1', N'ทั่วไป', '0', '0', 0, 0, 0, 1, '0', 0, @p4, 1, 60, 1)",
                      Today, "P" & tag, "สินค้า " & tag, qty, Behind.ShopID)
        ' The id is "P" plus the tag, so callers can rebuild it without keeping the return value.
        Return "P" & tag
    End Function

    ''' <summary>The shop's bill prefixes and VAT rate, and its profit share, as the settings screens leave them.</summary>
    Private Sub Seed_Setting()
        ' The settings row is written only if the shop has none. A row left by an earlier run is
        ' kept as it is.
        If CInt(Behind.Scalar("select count(*) from Tb_Program_Setting where Shop_ID=@p0", Behind.ShopID)) = 0 Then
            Behind.Scalar("insert into Tb_Program_Setting (Shop_ID, IV, RV, OD, BL, Vat_Ount, Vat_Per) values (@p0, 'IV', 'RV', 'OD', 'BL', 'No vat', 7)", Behind.ShopID)
            ' The profit share is zeroed only together with the first settings insert, in the same
            ' branch.
            Behind.Scalar("update tb_Shop set Shop_persen_profit=0 where Shop_ID=@p0", Behind.ShopID)
        End If
    End Sub

    ''' <summary>Raises a control's event as a user's key or click does (OnKeyPress, OnDoubleClick...).</summary>
    Private Sub Raise(c As Control, what As String, Optional e As EventArgs = Nothing)
        ' The protected On... method is looked up by name on Control through reflection and
        ' invoked on c, so its handlers run as if a user had pressed the key or double-clicked.
        ' With no argument, EventArgs.Empty is passed. For a key press the caller passes a
        ' KeyPressEventArgs.
        Ui.Run(Sub() GetType(Control).GetMethod(what, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {If(e, EventArgs.Empty)}))
    End Sub

    ''' <summary>Waits for the preview the job opens and closes it.</summary>
    Private Sub Close_Preview(Of T As Form)()
        ' The generic type picks the preview window to wait for: PrintPreviewDialog for most jobs,
        ' frm_Repot_Print_Preview for the tax invoice.
        Dim w = Ui.WaitFor(Of T)()
        Ui.Run(Sub() w.Close())
    End Sub

    ''' <summary>A bill of the shop dated today with one line of 2 x 100 of the product.</summary>
    Private Sub Seed_Bill(bill As String, pid As String, status As String)
        ' The header holds 2 pieces for 200, no VAT (S_Ex_vat 200, S_vat 0) and no money taken, so
        ' a test that pays it can work out the change from 200. The status is the caller's, for
        ' example NEW, BILLING or DELIVERY NOTE.
        Behind.Scalar("insert into tb_Sale (SA_Date, SA_ID, Cus_ID, Cus_Name, SA_Qty, SA_Total_Sale, SA_Discount, SA_Status, SA_Recive_Money, SA_Rv_Credit_Money, SA_Ton_Money, SA_Discou_Bill, User_Name, Shop_ID, S_Ex_vat, S_vat) values (@p0, @p1, '0', '-', 2, 200, 0, @p2, 0, 0, 0, 0, 'cashier', @p3, 200, 0)",
                      Today, bill, status, Behind.ShopID)
        ' The single line is 2 x 100 with status CUSTOCK. Its name is fixed, and the bill-detail
        ' test reads it back from the list.
        Behind.Scalar("insert into tb_Sale_Detail (FT_Date, SA_ID, Prd_ID, Prd_Name, Prd_Unit, Prd_Qty, Prd_Sale, prd_Discount, PK_ID, prd_Status, Shop_ID) values (@p0, @p1, @p2, N'สินค้า', N'ชิ้น', 2, 100, 0, 'NO', 'CUSTOCK', @p3)", Today, bill, pid, Behind.ShopID)
    End Sub

    ''' <summary>frm_Sale as frm_Sale_calendar opens it, showing the bill.</summary>
    Private Function Open_Bills(bill As String) As frm_Sale
        ' frm_Sale is shown inside the main form through showform, then searched by bill id.
        Dim main = Behind.OpenMain()
        Dim list = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_Sale)
        Ui.Run(Sub()
                   main.showform(list)
                   list.txt_Search.Text = bill
                   list.Btn_Search.PerformClick()
                   ' The first row is both selected and focused because the list's buttons and
                   ' double-click act on the current row.
                   list.ListView1.Items(0).Selected = True
                   list.ListView1.Items(0).Focused = True
               End Sub)
        Return list
    End Function

    ''' <summary>What a handler does after its message box returns comes a moment after the answer: reads until it shows, up to 10 seconds.</summary>
    Private Shared Function Eventually(Of T)(read As Func(Of T), want As T) As T
        ' The deadline is ten seconds from the first read. Between reads the thread sleeps 100 ms,
        ' so there are at most about a hundred reads.
        Dim until = Now.AddSeconds(10)
        Do
            Dim v = read()
            ' The last value read is returned even when the deadline passes without a match. The
            ' caller's Assert.Equal then fails and shows what was actually there.
            If Equals(v, want) OrElse Now > until Then Return v
            Threading.Thread.Sleep(100)
        Loop
    End Function

    <Fact>
    Public Sub Product_list_searches_and_deletes_a_product()
        ' The tag is the tick count with its first eight digits dropped. The remaining
        ' fast-changing digits make each run's ids different from those left by earlier runs.
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim pid = Seed_Product(tag)
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_Product)
        Ui.Post(Sub() f.ShowDialog())
        Ui.WaitFor(Of frm_Product)()
        Ui.Run(Sub()
                   f.txt_Search.Text = pid
                   f.Btn_Search.PerformClick()
               End Sub)
        ' SubItems 3 and 5 are the name and the stock. The seeded qty of 10 shows as "10.00".
        Assert.Equal({"สินค้า " & tag, "10.00"}, Ui.Run(Function() {f.ListView1.Items(0).SubItems(3).Text, f.ListView1.Items(0).SubItems(5).Text}))
        Ui.Run(Sub() f.ListView1.Items(0).Selected = True)
        ' The delete click is posted because it opens a confirmation, which AnswerMessage then
        ' answers "Yes".
        Ui.Post(Sub() f.btn_Delete.PerformClick())
        Ui.AnswerMessage("Yes")
        ' The delete is polled with Eventually because the row goes only after the handler resumes
        ' past the message box.
        Assert.Equal(0, Eventually(Function() CInt(Behind.Scalar("select count(*) from tb_Product where Prd_ID=@p0", pid)), 0))
        Ui.Run(Sub() f.Close())
    End Sub
    <Fact>
    Public Sub Product_code_made_for_a_rename_is_not_one_another_shop_made_today()
        ' The product to rename belongs to this shop and has a "P" id.
        Dim pid = Seed_Product(DateTime.Now.Ticks.ToString().Substring(8))
        ' The date part of a generated code, yyMMdd, is taken from the database server's clock so
        ' that it matches what the form builds.
        Dim day = CStr(Behind.Scalar("select format(getdate(),'yyMMdd')"))
        ' own is the highest four-digit sequence among this shop's 10-character codes of today, or
        ' 0 if there are none. For example, with codes ending 0001 to 0003, own is 3.
        Dim own = CInt(Behind.Scalar("select isnull(max(cast(right(Prd_ID,4) as int)),0) from tb_Product where Shop_ID=@p0 and left(Prd_ID,6)=@p1 and len(Prd_ID)=10", Behind.ShopID, day))
        ' The next code, day & (own + 1), is taken by shop S99. With own 3, the code ending 0004
        ' already exists for another shop when the form makes its new code.
        Behind.Scalar("insert into tb_Product (Prd_Date, Prd_ID, Prd_Name, Shop_ID) values (@p0, @p1, N'ร้านอื่น', 'S99')", Today, day & (own + 1).ToString("0000"))
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_Product_Edit_Prd_ID)
        ' The old id is set before the dialog is shown, so the form has it when it opens.
        Ui.Run(Sub() f.txt_Prd_ID_OLD.Text = pid)
        Ui.Post(Sub() f.ShowDialog())
        Ui.WaitFor(Of frm_Product_Edit_Prd_ID)()
        Ui.Run(Sub() f.Btn_CreateID.PerformClick())
        ' The generated code is read before saving so that the assert can look up exactly that id.
        Dim made = Ui.Run(Function() f.txt_Prd_ID_New.Text)
        Ui.Post(Sub() f.Btn_Chang_prd_ID.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("เปลี่ยนแปลงหมายเลขสินค้าสำเร็จ", Ui.AnswerMessage())
        ' Exactly one product of this shop must carry the new code.
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from tb_Product where Prd_ID=@p0 and Shop_ID=@p1", made, Behind.ShopID)))
        ' Closed, it is disposed here: left to the finalizer after the run, Mono fails on its owner.
        Ui.WaitUntil(Function() Not Ui.Run(Function() f.Modal))
        Ui.Run(Sub() f.Dispose())
    End Sub

    <Fact>
    Public Sub Unit_is_not_renamed_to_the_name_of_another_unit()
        ' Two units get the tag: one whose name the edit will copy, and one that is edited.
        Dim k = DateTime.Now.Ticks.ToString().Substring(8)
        Behind.Scalar("insert into tb_Unit (Unit) values (@p0)", "กล่อง" & k)
        ' SCOPE_IDENTITY returns the id of the unit just inserted, which the form needs as its
        ' line id.
        Dim id = CStr(Behind.Scalar("insert into tb_Unit (Unit) values (@p0); select SCOPE_IDENTITY()", "ลัง" & k))
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_Prd_Unit)
        Ui.Post(Sub() f.ShowDialog())
        Ui.WaitFor(Of frm_Prd_Unit)()
        Ui.Run(Sub()
                   ' The edit targets the second unit but gives it the first unit's name.
                   f.txt_Line_ID.Text = id
                   f.txt_Edit_Unit.Text = "กล่อง" & k
               End Sub)
        Ui.Post(Sub() f.btn_Edit.PerformClick())
        ' The edit is refused with the duplicate message shown, and the test expects that exact
        ' text, leading space included.
        Assert.Equal(" รายการนี้มีแล้ว Unit ซ้ำ !", Ui.AnswerMessage())
        Ui.CloseDialog(f)
        ' Only one unit carries the copied name afterwards, so no second row with it was made.
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from tb_Unit where Unit=@p0", "กล่อง" & k)))
    End Sub

    <Fact>
    Public Sub New_product_is_added_with_its_prices()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Seed_Product(tag)
        ' The unit and the group must exist first, because the new-product form picks them by name
        ' from its combo boxes.
        Behind.Scalar("insert into tb_Unit (Unit) values (@p0)", "กล่อง" & tag)
        Behind.Scalar("insert into tb_Gruop_Product (Grp_prd_ID, Grp_prd_Name) values (@p0, @p1)", "G" & tag, "กลุ่ม" & tag)
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_Product)
        Ui.Post(Sub() f.ShowDialog())
        Ui.WaitFor(Of frm_Product)()
        ' btn_Ad_Save on the product list opens frm_New_Product, which is waited for as its own
        ' window.
        Ui.Post(Sub() f.btn_Ad_Save.PerformClick())
        Dim n = Ui.WaitFor(Of frm_New_Product)()
        Ui.Run(Sub()
                   n.txt_Prd_ID.Text = "N" & tag
                   n.txt_Prd_Name.Text = "ใหม่ " & tag
                   n.Cmb_Unit.Text = "กล่อง" & tag
                   n.txt_Price_Cos.Text = "40.00"
                   n.txt_Price_Sale.Text = "55.50"
                   n.Combo_Grub_Name.Text = "กลุ่ม" & tag
                   ' With the minimum-stock check cleared, the form has no low-stock amount to ask
                   ' for.
                   n.Chk_Prd_Stock_Min.Checked = False
                   n.Txt_Qty_Inbox.Text = "12"
               End Sub)
        Ui.Post(Sub() n.btn_Ad_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() n.Close())
        Ui.Run(Sub() f.Close())
        ' The stored product must match on sale price 55.5, cost 40 and unit together, so one
        ' query checks all three values typed into the form.
        Assert.Equal(55.5D, CDec(Behind.Scalar("select Prd_Sale from tb_Product where Prd_ID=@p0 and Shop_ID=@p1 and Prd_Cos=40 and Prd_Unit=@p2", "N" & tag, Behind.ShopID, "กล่อง" & tag)))
        ' The per-box quantity typed as "12" is stored as 12.
        Assert.Equal(12D, CDec(Behind.Scalar("select Prd_QtyInbox from tb_Product where Prd_ID=@p0 and Shop_ID=@p1", "N" & tag, Behind.ShopID)))
    End Sub

    <Fact>
    Public Sub Sale_of_a_scanned_product_cuts_its_stock()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim pid = Seed_Product(tag)
        Seed_Setting()
        Dim main = Behind.OpenMain()
        Dim list = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_Sale)
        ' The sale list is shown inside the main form, and CheckButton1 on it opens a new sale.
        Ui.Run(Sub() main.showform(list))
        Ui.Run(Sub() list.CheckButton1.PerformClick())
        Dim f = Ui.WaitFor(Of frm_New_Sale)()
        ' The bill number is read from the new sale before it is saved, so its stored rows can be
        ' found afterwards.
        Dim bill = Ui.Run(Function() f.txt_SA_ID.Text)
        Ui.Run(Sub()
                   ' The quantity box is set before the barcode, so the scan adds 3 pieces.
                   f.txt_Ad_Qty1.Text = "3"
                   f.txt_Scan_Barcode.Text = pid
               End Sub)
        ' Enter (character 13) in the barcode box adds the line. 3 x 100 = 300, so the total shows
        ' "300.00".
        Raise(f.txt_Scan_Barcode, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Assert.Equal("300.00", Ui.Run(Function() f.Txt_Total_Sale_Vat.Text))
        Ui.Run(Sub()
                   ' The cash field is on XtraTabPage9, which is brought to the front before the
                   ' amount is typed.
                   f.XtraTabControl3.SelectedTabPage = f.XtraTabPage9
                   f.txt_Money_Cas.Text = "500"
               End Sub)
        Ui.Post(Sub() f.Btn_Confirm.PerformClick())
        Ui.AnswerMessage("Yes")
        Close_Preview(Of PrintPreviewDialog)()
        Ui.Run(Sub() f.Close())
        ' Stock goes from 10 to 7 after the 3 pieces sold.
        Assert.Equal(7D, CDec(Behind.Scalar("select Prd_Qty from tb_Product where Prd_ID=@p0", pid)))
        ' The bill is stored as RECEIPET with change 500 - 300 = 200 in SA_Ton_Money.
        Assert.Equal(200D, CDec(Behind.Scalar("select SA_Ton_Money from tb_Sale where SA_ID=@p0 and SA_Status='RECEIPET'", bill)))
        ' The detail line keeps the 3 pieces under status CUSTOCK.
        Assert.Equal(3D, CDec(Behind.Scalar("select Prd_Qty from tb_Sale_Detail where SA_ID=@p0 and Prd_ID=@p1 and prd_Status='CUSTOCK'", bill, pid)))
    End Sub

    <Fact>
    Public Sub Second_card_keeps_its_credit_when_the_sale_customer_is_not_credited()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Seed_Product(tag)
        ' Card K holds 1000 credit (Cus_Mouney) and has its credit flag set.
        Behind.Scalar("insert into tb_Customer (Cus_ID, Cus_Name_Last, Cus_Credit, Cus_Mouney) values (@p0, @p1, 1, 1000)", "K" & tag, "บัตร " & tag)
        ' The sale's customer is gone (deleted by another user) when the second card's credit is moved to it.
        Dim sale = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_New_Sale)
        ' The sale form is a shared default instance, so its customer id is kept here and put back
        ' before the test ends.
        Dim was = Ui.Run(Function() sale.txt_Cus_ID.Text)
        ' "C" & tag has no customer row yet, so the credit will be moved to a customer that does
        ' not exist.
        Ui.Run(Sub() sale.txt_Cus_ID.Text = "C" & tag)
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_New_Sale_Confirm_Adcredit)
        Ui.Post(Sub() f.ShowDialog())
        Ui.WaitFor(Of frm_New_Sale_Confirm_Adcredit)()
        Ui.Run(Sub() f.txt_Cus_ID.Text = "K" & tag)
        ' Enter in the card box loads card K into the dialog.
        Raise(f.txt_Cus_ID, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Ui.Run(Sub() f.txt_Mouney_Credit_Pay.Text = "400")
        Ui.Post(Sub() f.btn_Ad_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        ' The first save fails with a failure message, and card K still holds all 1000.
        Assert.Contains("ไม่สำเร็จ", Ui.AnswerMessage())
        Assert.Equal(1000D, CDec(Behind.Scalar("select Cus_Mouney from tb_Customer where Cus_ID=@p0", "K" & tag)))
        ' The customer back, the same move goes through once.
        Behind.Scalar("insert into tb_Customer (Cus_ID, Cus_Name_Last, Cus_Credit, Cus_Mouney) values (@p0, @p1, 1, 200)", "C" & tag, "ลูกค้า " & tag)
        ' The dialog is still open after the failed save, so the same button is clicked again once
        ' customer C exists with 200.
        Ui.Post(Sub() f.btn_Ad_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        ' The test waits until the dialog is no longer modal before going on, so the save has
        ' finished.
        Ui.WaitUntil(Function() Not Ui.Run(Function() f.Modal))
        Ui.Run(Sub() sale.txt_Cus_ID.Text = was)
        ' The 400 moved leaves 1000 - 400 = 600 on K and gives 200 + 400 = 600 to C. Both equal
        ' 600 only if the move ran exactly once.
        Assert.Equal({600D, 600D}, {CDec(Behind.Scalar("select Cus_Mouney from tb_Customer where Cus_ID=@p0", "K" & tag)), CDec(Behind.Scalar("select Cus_Mouney from tb_Customer where Cus_ID=@p0", "C" & tag))})
    End Sub

    <Fact>
    Public Sub Bill_list_cancels_a_new_bill()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Seed_Bill("B" & tag, Seed_Product(tag), "NEW")
        Dim list = Open_Bills("B" & tag)
        ' SubItems 2, 10 and 11 are the bill id, the total and the status. The seeded bill shows
        ' 200.00 and NEW.
        Assert.Equal({"B" & tag, "200.00", "NEW"}, Ui.Run(Function() {list.ListView1.Items(0).SubItems(2).Text, list.ListView1.Items(0).SubItems(10).Text, list.ListView1.Items(0).SubItems(11).Text}))
        Ui.Post(Sub() list.Btn_Canceled.PerformClick())
        Ui.AnswerMessage("Yes")
        ' The new status is polled, because the row is refreshed only after the confirmation
        ' returns.
        Assert.Equal("Canceled", Eventually(Function() Ui.Run(Function() list.ListView1.Items(0).SubItems(11).Text), "Canceled"))
        Ui.Run(Sub() list.Close())
        ' The stored status must match the row text exactly, including its case.
        Assert.Equal("Canceled", Behind.Scalar("select SA_Status from tb_Sale where SA_ID=@p0", "B" & tag))
    End Sub

    <Fact>
    Public Sub Bill_detail_takes_the_money_of_a_billing_bill()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Seed_Bill("B" & tag, Seed_Product(tag), "BILLING")
        Dim list = Open_Bills("B" & tag)
        ' The double-click is posted because it opens frm_Sale_Detail, which is then waited for.
        Ui.Post(Sub() Raise(list.ListView1, "OnDoubleClick"))
        Dim d = Ui.WaitFor(Of frm_Sale_Detail)()
        ' The detail shows the bill's 200 total, and its first line shows the product name written
        ' by Seed_Bill.
        Assert.Equal({"200.00", "สินค้า"}, Ui.Run(Function() {d.Txt_Total_Sale_Vat.Text, d.ListView1.Items(0).SubItems(2).Text}))
        Ui.Run(Sub() d.Txt_Cas_Monney.Text = "250")
        Ui.Post(Sub() d.Btn_Confirm.PerformClick())
        Ui.AnswerMessage("Yes")
        Close_Preview(Of PrintPreviewDialog)()
        Ui.Run(Sub() list.Close())
        ' Paying 250 on the 200 bill stores it as RECEIPET with 250 received and 50 change.
        Assert.Equal(50D, CDec(Behind.Scalar("select SA_Ton_Money from tb_Sale where SA_ID=@p0 and SA_Status='RECEIPET' and SA_Recive_Money=250", "B" & tag)))
    End Sub

    <Fact>
    Public Sub Goods_are_received_into_stock()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim pid = Seed_Product(tag)
        Seed_Setting()
        Behind.Scalar("insert into tb_Dealer (DL_ID, DL_Name) values (@p0, @p1)", "D" & tag, "ผู้ขาย " & tag)
        ' The shop's last receipt came after one that was deleted, so its number is one more than the count of receipts.
        Dim used = Behind.ShopID & "-" & CStr(Behind.Scalar("select RV from Tb_Program_Setting where Shop_ID=@p0", Behind.ShopID)) & ((Today.Year + 543) Mod 100).ToString("00") &
                   (CInt(Behind.Scalar("select count(*) from tb_Recive where Shop_ID=@p0", Behind.ShopID)) + 2).ToString("000000")
        Behind.Scalar("insert into tb_Recive (Rcv_Date, FT_Date, Rcv_ID, DL_ID, DL_Name, Rcv_Qty, Rcv_Total_Cos, Rcv_Status, Rcv_OrderID, Rcv_DL_inv_ID, Shop_ID, Discount, Ex_Vat, C_Vat, RCV_Remark) values (@p0, @p0, @p1, @p2, @p3, 1, 60, 'RECIVE', '', '', @p4, 0, 0, 0, '')",
                      Today, used, "E" & tag, "ผู้ขาย " & tag, Behind.ShopID)
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_New_Recive_Prd)
        Ui.Post(Sub() f.ShowDialog())
        Ui.WaitFor(Of frm_New_Recive_Prd)()
        ' Enter in the dealer box loads the dealer seeded above.
        Ui.Run(Sub() f.txt_DL_ID.Text = "D" & tag)
        Raise(f.txt_DL_ID, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Ui.Run(Sub()
                   f.txt_Ad_Qty1.Text = "5"
                   f.txt_Scan_Barcode.Text = pid
               End Sub)
        ' With quantity 5 set first, the scan adds a line of 5 pieces.
        Raise(f.txt_Scan_Barcode, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Ui.Post(Sub() f.CheckButton6.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        Close_Preview(Of PrintPreviewDialog)()
        Ui.Run(Sub() f.Close())
        ' Stock goes from 10 to 10 + 5 = 15.
        Assert.Equal(15D, CDec(Behind.Scalar("select Prd_Qty from tb_Product where Prd_ID=@p0", pid)))
        ' The dealer's receipt stores 5 received. The dealer is new, so the test's new receipt is
        ' the only row with this DL_ID.
        Assert.Equal(5D, CDec(Behind.Scalar("select Rcv_Qty from tb_Recive where DL_ID=@p0", "D" & tag)))
    End Sub

    <Fact>
    Public Sub Purchase_order_is_saved_with_its_lines()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim pid = Seed_Product(tag)
        Seed_Setting()
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_New_order_prd)
        Ui.Post(Sub() f.ShowDialog())
        Ui.WaitFor(Of frm_New_order_prd)()
        Ui.Run(Sub()
                   f.txt_DL_ID.Text = "D" & tag
                   f.txt_DL_Name.Text = "ผู้ขาย " & tag
                   f.txt_Search.Text = pid
                   f.Btn_Search.PerformClick()
                   ' The found product is focused so that the posted double-click opens the price
                   ' dialog for it.
                   f.ListView_Prd.Items(0).Focused = True
               End Sub)
        Ui.Post(Sub() Raise(f.ListView_Prd, "OnDoubleClick"))
        Dim p = Ui.WaitFor(Of frm_New_Oder_Prc_Selec)()
        Ui.Run(Sub()
                   p.txt_Prd_Qty.Text = "4"
                   ' The quantity is confirmed inside the same UI step, so the line is added
                   ' before the next read.
                   p.btn_Confirm.PerformClick()
               End Sub)
        ' The line total uses the cost, not the sale price: 4 x 60 = 240.
        Assert.Equal("240.00", Ui.Run(Function() f.ListView1.Items(0).SubItems(7).Text))
        Ui.Post(Sub() f.CheckButton2.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        Close_Preview(Of PrintPreviewDialog)()
        Ui.Run(Sub() f.Close())
        ' The order is found through its dealer and must be NEW with a detail line of 4 pieces.
        Assert.Equal(4D, CDec(Behind.Scalar("select D.Prd_Qty from tb_Order O join tb_Order_Detail D on D.Order_ID=O.Order_ID where O.DL_ID=@p0 and D.Prd_ID=@p1 and O.Order_Status='NEW'", "D" & tag, pid)))
    End Sub

    <Fact>
    Public Sub Billing_note_is_made_from_delivered_bills()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Seed_Bill("B" & tag, Seed_Product(tag), "DELIVERY NOTE")
        Seed_Setting()
        Behind.Scalar("insert into tb_Customer (Cus_ID, Cus_Name_Last) values (@p0, @p1)", "C" & tag, "ลูกค้า " & tag)
        ' The sale gets the customer and a net total of 200, the amount the billing note form adds
        ' up.
        Behind.Scalar("update tb_Sale set Cus_ID=@p1, SA_Total_SaleNex=200 where SA_ID=@p0", "B" & tag, "C" & tag)
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_New_Billing_Note)
        Ui.Post(Sub() f.ShowDialog())
        Ui.WaitFor(Of frm_New_Billing_Note)()
        Ui.Run(Sub() f.Txt_cus_ID.Text = "C" & tag)
        ' Enter in the customer box lists that customer's delivered bills in ListView2.
        Raise(f.Txt_cus_ID, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Ui.Run(Sub() f.ListView2.Items(0).Selected = True)
        ' Double-clicking the selected bill moves it into the note, so its 200 appears in the
        ' total.
        Raise(f.ListView2, "OnDoubleClick")
        Assert.Equal("200.00", Ui.Run(Function() f.txt_Total_SaleNex_Vat.Text))
        Ui.Post(Sub() f.Btn_Confirm.PerformClick())
        Ui.AnswerMessage("Yes")
        ' A second message follows the confirmation. It is dismissed here and its text is not
        ' checked.
        Ui.AnswerMessage()
        Close_Preview(Of PrintPreviewDialog)()
        Ui.Run(Sub() f.Close())
        ' The note's total of 200 is found through its detail row, which links the note to the
        ' bill and the customer.
        Assert.Equal(200D, CDec(Behind.Scalar("select Bil_Total_Monney from tb_BilLing B join tb_BilLing_Detail D on D.Bil_ID=B.Bil_ID where D.SA_ID=@p0 and B.Bil_Cus_ID=@p1", "B" & tag, "C" & tag)))
        ' Putting a bill on a billing note changes its status from DELIVERY NOTE to BILLING.
        Assert.Equal("BILLING", Behind.Scalar("select SA_Status from tb_Sale where SA_ID=@p0", "B" & tag))
    End Sub

    <Fact>
    Public Sub Delivery_note_list_turns_its_order_with_the_sort_button()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim pid = Seed_Product(tag)
        Seed_Setting()
        ' Two bills, ending in 1 and 2, are seeded the same way, so only their order tells them
        ' apart.
        For Each bill In {"D" & tag & "1", "D" & tag & "2"}
            Seed_Bill(bill, pid, "DELIVERY NOTE")
            Behind.Scalar("update tb_Sale set SA_Total_SaleNex=200 where SA_ID=@p0", bill)
            ' Each bill gets a delivery-note row whose status uses a different letter case from
            ' the one on the sale row.
            Behind.Scalar("insert into tb_Delivery_Note (SA_Date, FT_Date, SA_ID, Cus_ID, Cus_Name, SA_Status, Shop_ID) values (@p0, @p0, @p1, '0', '-', 'DELIVERY Note', @p2)", Today, bill, Behind.ShopID)
        Next
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_Delivery_Note)
        ' first reads the bill id of the top row again each time it is called, so it reflects the
        ' current order.
        Dim first = Function() Ui.Run(Function() f.ListView1.Items(0).SubItems(2).Text)
        Ui.Run(Sub()
                   f.Show()
                   f.txt_Search.Text = tag
                   f.Btn_Search.PerformClick()
               End Sub)
        Assert.Equal("D" & tag & "1", first())
        ' One click on the sort button puts the second bill on top.
        Ui.Run(Sub() f.Btn_AZ.PerformClick())
        Assert.Equal("D" & tag & "2", first())
        ' Prices include VAT here: at a shop rate of 10 percent the 200 splits into 181.82 and 18.18.
        Behind.Scalar("update Tb_Program_Setting set Vat_Per=10 where Shop_ID=@p0", Behind.ShopID)
        Try
            ' The list is searched again so that it reads the new rate.
            Ui.Run(Sub() f.Btn_Search.PerformClick())
            Assert.Equal({"181.82", "18.18", "200.00"}, Ui.Run(Function() {f.ListView1.Items(0).SubItems(8).Text, f.ListView1.Items(0).SubItems(9).Text, f.ListView1.Items(0).SubItems(10).Text}))
        Finally
            ' The rate is set back to 7, the value Seed_Setting writes, even if the assert fails,
            ' so other tests see the usual rate.
            Behind.Scalar("update Tb_Program_Setting set Vat_Per=7 where Shop_ID=@p0", Behind.ShopID)
        End Try
        Ui.Run(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub Sale_of_a_phone_is_listed_with_its_profit()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Seed_Product(tag)
        Behind.Scalar("insert into tb_Customer (Cus_ID, Cus_Name_Last) values (@p0, @p1)", "C" & tag, "ลูกค้า " & tag)
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.Frm_Sale_New)
        Ui.Run(Sub()
                   f.Show()
                   f.txt_Bil_ID.Text = "S" & tag
                   f.txt_Bil_ID_2.Text = "S" & tag
                   f.txt_Cus_ID.Text = "C" & tag
                   f.Txt_Prd_id.Text = "P" & tag
                   f.Txt_Prd_IMEI_Serieal.Text = "I" & tag
                   f.Txt_Prd_Name_Model.Text = "โทรศัพท์"
                   ' The brand, type and stock boxes get "-" so that no field is empty.
                   f.Txt_Prd_Bran.Text = "-" : f.Txt_Prd_Type.Text = "-" : f.Txt_Prd_Stock.Text = "-"
                   f.Txt_EM_Name.Text = "cashier"
                   f.Txt_Status.Text = "New"
                   f.Txt_Price_Cost.Text = "100.00"
                   f.Txt_Price_Sale.Text = "300.00"
               End Sub)
        Ui.Post(Sub() f.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        Dim list = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.Frm_Sale_List)
        ' The list rows for this bill are matched on cell 3. Cell 15 is the profit: 300 sale - 100
        ' cost = 200.00.
        Assert.Contains("200.00", Ui.Run(Function() list.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CStr(r.Cells(3).Value) = "S" & tag).Select(Function(r) CStr(r.Cells(15).Value)).ToList()))
    End Sub

    <Fact>
    Public Sub Tax_invoice_is_saved_with_its_lines_and_totals()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim pid = Seed_Product(tag)
        Behind.Scalar("insert into tb_Customer (Cus_ID, Cus_Name_Last) values (@p0, @p1)", "C" & tag, "ลูกค้า " & tag)
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_invoice_ad)
        Ui.Post(Sub() f.ShowDialog())
        Ui.WaitFor(Of frm_invoice_ad)()
        Ui.Run(Sub() f.Txt_Cus_ID.Text = "C" & tag)
        ' Enter in the customer box fills in its name, which is checked below.
        Raise(f.Txt_Cus_ID, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Ui.Run(Sub() f.Txt_Prd_ID.Text = pid)
        Raise(f.Txt_Prd_ID, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Dim bill = Ui.Run(Function()
                              ' Quantity 3 and the add button are done in the same UI step that
                              ' reads the bill id, so the id belongs to the bill that now holds
                              ' the line.
                              f.Txt_Prd_Qty.Text = "3"
                              f.Btn_Ad_Prd.PerformClick()
                              f.Combo_Approve.Text = "cashier"
                              f.Combo_EM_Money.Text = "cashier"
                              Return f.Txt_Bil_ID.Text
                          End Function)
        ' At the form's starting 7 percent, VAT is taken out of the 300 inclusive total: 300 x 7 /
        ' 107 = 19.626..., shown as 19.63.
        Assert.Equal({"ลูกค้า " & tag, "300.00", "19.63"}, Ui.Run(Function() {f.Txt_CusName.Text, f.Txt_Total_Next_vat.Text, f.Txt_Vat.Text}))
        Ui.Run(Sub() f.Combo_Vat_Persen.Text = "10")
        ' At 10 percent, 300 / 1.10 = 272.727... gives 272.73 ex VAT and 27.27 VAT.
        Assert.Equal({"272.73", "27.27"}, Ui.Run(Function() {f.Txt_Total_Ex_Vat.Text, f.Txt_Vat.Text}))
        ' A line whose amount the user cleared cannot be written: the save says so, keeps no header and leaves the bill on the form.
        Ui.EditCell(f.DataGridView1, 0, 7, "")
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("ไม่สามารถบันทึกข้อมูล", Ui.AnswerMessage())
        ' After the failed save no header row exists for the bill.
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from TB_Bil_Taxinvoice where Bil_Tax_ID=@p0", bill)))
        ' The amount is put back so that the second save of the same bill can go through.
        Ui.EditCell(f.DataGridView1, 0, 7, "300.00")
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        Close_Preview(Of frm_Repot_Print_Preview)()
        Ui.Run(Sub() f.Close())
        Assert.Equal(300D, CDec(Behind.Scalar("select Bil_Tax_PriceSNext_Vat from TB_Bil_Taxinvoice where Bil_Tax_ID=@p0 and Bil_Tax_CusID=@p1", bill, "C" & tag)))
        ' The stored VAT is the 10 percent figure, 27.27, not 19.63.
        Assert.Equal(27.27D, CDec(Behind.Scalar("select Bil_Tax_Vat from TB_Bil_Taxinvoice where Bil_Tax_ID=@p0", bill)))
        Assert.Equal(3D, CDec(Behind.Scalar("select BilS_Qty from TB_Bil_Taxinvoice_Sub where BilS_Tax_ID=@p0 and BilS_Prd_ID=@p1", bill, pid)))
    End Sub

    <Fact>
    Public Sub Quotation_issues_its_lines_from_stock()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim pid = Seed_Product(tag)
        Seed_Setting()
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_New_Quotation_prd)
        Ui.Post(Sub() f.ShowDialog())
        Ui.WaitFor(Of frm_New_Quotation_prd)()
        Ui.Run(Sub()
                   ' The first Button among the controls inside txt_Qt_ID is clicked to make the
                   ' quotation number.
                   Ui.AllControls(f.txt_Qt_ID).OfType(Of Button)().First().PerformClick()
                   f.txt_Cus_ID.Text = "C" & tag
                   f.Combo_Detail.Text = "ใช้งาน " & tag
                   ' The product search is on XtraTabPage4, so that tab is selected before
                   ' searching.
                   f.XtraTabControl2.SelectedTabPage = f.XtraTabPage4
                   f.txt_Search.Text = pid
                   f.Btn_Search.PerformClick()
                   f.ListView_Prd.Items(0).Focused = True
               End Sub)
        Ui.Post(Sub() Raise(f.ListView_Prd, "OnDoubleClick"))
        Dim p = Ui.WaitFor(Of frm_New_Quotation_Prc_Selec)()
        Ui.Run(Sub()
                   p.txt_Prd_Qty.Text = "2"
                   p.btn_Confirm.PerformClick()
               End Sub)
        ' The quotation number is read after the first line is added and used later to look up the
        ' stored rows.
        Dim qt = Ui.Run(Function() f.txt_Qt_ID.Text)
        ' SubItems 4 is the line's quantity, 2.
        Assert.Equal("2", Ui.Run(Function() f.ListView1.Items(0).SubItems(4).Text))
        ' A second line whose product is deleted before the save: the save stops with no stock taken and no issue stored.
        Dim pid2 = Seed_Product(tag & "2")
        Ui.Run(Sub()
                   f.XtraTabControl2.SelectedTabPage = f.XtraTabPage4
                   f.txt_Search.Text = pid2
                   f.Btn_Search.PerformClick()
                   f.ListView_Prd.Items(0).Focused = True
               End Sub)
        Ui.Post(Sub() Raise(f.ListView_Prd, "OnDoubleClick"))
        p = Ui.WaitFor(Of frm_New_Quotation_Prc_Selec)()
        Ui.Run(Sub()
                   p.txt_Prd_Qty.Text = "2"
                   p.btn_Confirm.PerformClick()
               End Sub)
        ' The second product is deleted only after its line is on the quotation, so the form still
        ' lists it.
        Behind.Scalar("delete from tb_Product where Prd_ID=@p0", pid2)
        Ui.Post(Sub() f.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("ไม่สำเร็จ", Ui.AnswerMessage())
        ' The first product keeps its 10, so nothing was taken from stock by the failed save.
        Assert.Equal(10D, CDec(Behind.Scalar("select Prd_Qty from tb_Product where Prd_ID=@p0", pid)))
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from tb_Quotation where Qt_ID=@p0", qt)))
        ' The product back in place, the same save goes through and takes each line's stock once.
        Seed_Product(tag & "2")
        Ui.Post(Sub() f.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        Close_Preview(Of PrintPreviewDialog)()
        Ui.Run(Sub() f.Close())
        ' Each product goes from 10 to 10 - 2 = 8. With 6 the first line's stock would have been
        ' taken twice.
        Assert.Equal(8D, CDec(Behind.Scalar("select Prd_Qty from tb_Product where Prd_ID=@p0", pid)))
        Assert.Equal(8D, CDec(Behind.Scalar("select Prd_Qty from tb_Product where Prd_ID=@p0", pid2)))
        Assert.Equal(2D, CDec(Behind.Scalar("select Prd_Qty from tb_Quotation_Detail where Qt_ID=@p0 and Prd_ID=@p1", qt, pid)))
    End Sub

    <Fact>
    Public Sub Quotation_serials_cleared_keep_the_sale_serials()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim pid = Seed_Product(tag)
        ' A sale serial for the product exists before the quotation's serial screen is used.
        Behind.Scalar("insert into tb_Sale_Prd_SN (Prd_ID, Prd_SN, Shop_ID) values (@p0, @p1, @p2)", pid, "SN" & tag, Behind.ShopID)
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_New_Quotation_prd_SN)
        Ui.Run(Sub()
                   f.Txt_Prd_Id.Text = pid
                   f.LbL_QT_ID.Text = "Q" & tag
                   ' The list row is added before the dialog opens and holds a quotation serial
                   ' different from the sale serial.
                   f.ListView1.Items.Add(New ListViewItem({"1", pid, "สินค้า", "SQ" & tag}))
               End Sub)
        Ui.Post(Sub() f.ShowDialog())
        Ui.WaitFor(Of frm_New_Quotation_prd_SN)()
        Ui.Post(Sub() f.btn_Del_All.PerformClick())
        Ui.AnswerMessage("Yes")
        ' The list is polled until it is empty, because clearing happens after the confirmation
        ' returns.
        Assert.Equal(0, Eventually(Function() Ui.Run(Function() f.ListView1.Items.Count), 0))
        Ui.Run(Sub() f.Close())
        ' The sale serial row is still there after the quotation's list was cleared.
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from tb_Sale_Prd_SN where Prd_SN=@p0", "SN" & tag)))
    End Sub

    <Fact>
    Public Sub Invoice_list_finds_a_dealer_name_with_braces()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        ' The dealer name has the tag inside braces, the same text that is searched for below.
        Behind.Scalar("insert into TB_Dealer (DL_ID, DL_Name) values (@p0, @p1)", "D" & tag, "ร้าน {" & tag & "}")
        Behind.Scalar("insert into TB_Out (Bil_ID, Bil_DL_ID, Bil_Price, Shop_ID) values (@p0, @p1, 500, @p2)", "O" & tag, "D" & tag, Behind.ShopID)
        Behind.Scalar("insert into TB_invoice (Bil_ID, iv_id, IV_date) values (@p0, @p1, @p2)", "O" & tag, "IV" & tag, Today)
        Dim f = Ui.Run(Function()
                           Dim x = ElvoVio._0._0.My.MyProject.Forms.frm_invoice_list
                           x.Show()
                           ' The search text is set inside the function that builds the form,
                           ' before the search click is posted.
                           x.txt_Search.Text = "{" & tag & "}"
                           Return x
                       End Function)
        Ui.Post(Sub() f.Btn_Search.PerformClick())
        ' The invoice ids in cell 3 of all non-empty rows are joined with commas. The result
        ' equals "IV" & tag only when that invoice is the single hit.
        Dim ids = Eventually(Function() Ui.Run(Function() String.Join(",", f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(3).Value)).Where(Function(v) Not String.IsNullOrEmpty(v)))), "IV" & tag)
        ' Ui.CloseDialogs is called before the list is closed. The ids were already read above.
        Ui.CloseDialogs()
        Ui.Run(Sub() f.Close())
        Assert.Equal("IV" & tag, ids)
    End Sub

    <Fact>
    Public Sub A4_receipt_of_twenty_five_lines_prints_its_totals_below_them()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim pid = Seed_Product(tag)
        ' M_uptable.EnsureSaleDepositTables is called before the seeding below.
        Ui.Run(Sub() M_uptable.EnsureSaleDepositTables())
        Behind.Scalar("insert into tb_Customer (Cus_ID, Cus_Name_Last) values (@p0, @p1)", "C" & tag, "ลูกค้า " & tag)
        Behind.Scalar("insert into tb_Car (Car_Vin, Cus_ID) values (@p0, @p1)", "V" & tag, "C" & tag)
        ' The sale holds 25 pieces for 2500 and no VAT, matching the 25 lines of 1 x 100 below.
        Behind.Scalar("insert into tb_Sale (SA_ID, Shop_ID, Cus_ID, Car_Vin, SA_Qty, SA_Total_Sale, SaleEx_Vat, vat_type) values (@p0, @p1, @p2, @p3, 25, 2500, 2500, 'no vat')", "B" & tag, Behind.ShopID, "C" & tag, "V" & tag)
        For n = 1 To 25
            Behind.Scalar("insert into tb_Sale_Detail (SA_ID, Shop_ID, Prd_ID, Prd_Qty, Prd_Sale, prd_Discount) values (@p0, @p1, @p2, 1, 100, 0)", "B" & tag, Behind.ShopID, pid)
        Next
        ' The A4 preview is posted because it opens a PrintPreviewDialog. Its document is taken,
        ' the dialog is closed, and the page is drawn by the test.
        Ui.Post(Sub() Call New M_sale.PrinterSaleReceiptA4().Preview("B" & tag, "ใบส่งของ/ใบแจ้งหนี้"))
        Dim dlg = Ui.WaitFor(Of PrintPreviewDialog)()
        Dim doc = Ui.Run(Function() dlg.Document)
        Ui.CloseDialog(dlg)
        Dim page = Ui.DrawPage(doc)
        ' Under the totals' rule (the third across the page) the number column stays empty: no product row runs into the totals.
        Dim totals = Ui.Rules(page, 50, 780)(2)
        ' The 18 x 30 box just below that rule at x 50 is the number column. It must have no ink.
        Assert.False(Ui.Inked(page, New Rectangle(50, totals + 1, 18, 30)), "a product row is drawn over the totals at " & totals)
    End Sub

    ''' <summary>A customer, seller/witness and place of the guarantee screens, with the shop's user allowed to edit (Chk_12).</summary>
    Private Sub Seed_Parties(tag As String)
        ' The main form is opened for the shop id and the user name used below.
        Behind.OpenMain()
        ' Chk_12 is set on the current user's account, the flag the guarantee screens check before
        ' letting the user edit.
        Behind.Scalar("update tb_User_Account set Chk_12='1' where Username=@p0", Behind.UserName)
        Behind.Scalar("insert into TB_Customer (CS_ID, CS_Name) values (@p0, @p1)", "C" & tag, "ลูกค้า " & tag)
        Behind.Scalar("insert into TB_Emproyee (EM_ID, EM_Name, Shop_ID) values (@p0, @p1, @p2)", "E" & tag, "พนักงาน " & tag, Behind.ShopID)
        ' The place row carries the id "A" & tag, which the agreement and loan rows below point to
        ' as their add id.
        Behind.Scalar("insert into TB_AddPurchase (AD_ID, AD_ad1) values (@p0, N'สาขา')", "A" & tag)
    End Sub

    <Fact>
    Public Sub Debt_agreement_edit_keeps_the_outstanding_amount_as_its_original_debt()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8), ex = "EX" & tag
        Seed_Parties(tag)
        ' A sale contract of 20,000 whose two instalments of 1,500 left were taken into the agreement.
        Behind.Scalar("insert into TB_Guarantee_Ful (GF_ID, GF_Date, GF_CusID, GF_Product, GF_PriceS, Shop_ID) values (@p0, @p1, @p2, N'โทรศัพท์', 20000, @p3)", "G" & tag, Today, "C" & tag, Behind.ShopID)
        ' Both instalments of 1500 are marked as taken into agreement ex, so together they owe
        ' 3000.
        For n = 1 To 2
            Behind.Scalar("insert into TB_Guarantee_Ful_Sub (GFS_ID, GFS_Cycle, GFS_CycleDate, GFS_PriceCycle, GFS_Status, EX_ID, Shop_ID) values (@p0, @p1, @p2, 1500, N'รับสภาพหนี้', @p3, @p4)", "G" & tag, CStr(n), Today.AddMonths(n), ex, Behind.ShopID)
        Next
        ' The agreement's price and net price are both 3000 = 2 x 1500, over 3 cycles of 1000.
        Behind.Scalar("insert into TB_Guarantee_EX (RowsID, EX_ID, EX_AddID, EX_Date, EX_CusID, EX_SaleID, EX_SaleID2, EX_SaleID3, EX_PriceS, EX_PriceS_Net, EX_Type_Cycle, EX_Amount_Day, EX_Cycle, EX_Price_Cycle, EX_ChageM, UserName, Shop_ID) values ('1', @p0, @p1, @p2, @p3, @p4, @p4, @p4, 3000, 3000, N'รายเดือน', 30, 3, 1000, 0, 'admin', @p5)",
                      ex, "A" & tag, Today, "C" & tag, "E" & tag, Behind.ShopID)
        Dim list = Ui.Run(Function()
                              Dim x = ElvoVio._0._0.My.MyProject.Forms.Frm_Guarantee_Extran_list
                              x.Show()
                              x.txt_Search.Text = ex
                              x.Btn_Search.PerformClick()
                              x.ListView1.Items(0).Selected = True
                              x.ListView1.Items(0).Focused = True
                              Return x
                          End Function)
        ' SubItems 3 shows the customer's name, looked up from the customer seeded by
        ' Seed_Parties.
        Assert.Equal("ลูกค้า " & tag, Ui.Run(Function() list.ListView1.Items(0).SubItems(3).Text))
        Ui.Post(Sub() list.Btn_Return_Edit.PerformClick())
        Ui.AnswerMessage("Yes")
        Dim ed = Ui.WaitFor(Of Frm_Guarantee_Extran_Ad)()
        ' Resetting the cycles before saving makes the form work out its figures again.
        Ui.Run(Sub() ed.Btn_Reset_Cycle.PerformClick())
        Ui.Post(Sub() ed.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ใขข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        Ui.CloseDialog(ed)
        Ui.Run(Sub() list.Close())
        ' The saved agreement still holds 3000 as its price.
        Assert.Equal(3000D, CDec(Behind.Scalar("select EX_PriceS from TB_Guarantee_EX where EX_ID=@p0", ex)))
    End Sub

    <Fact>
    Public Sub Sale_contract_list_totals_row_double_clicked_opens_no_contract()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8), gf = "G" & tag
        Seed_Parties(tag)
        Behind.Scalar("insert into TB_Guarantee_Ful (GF_ID, GF_Date, GF_CusID, GF_Product, GF_PriceC, GF_Persen, GF_PriceS, GF_Money_Dow, GF_PriceS_Net, GF_Type_Cycle, GF_Cycle, GF_Price_Cycle, Shop_ID) values (@p0, @p1, @p2, N'โทรศัพท์', 20000, 10, 22000, 2000, 20000, N'รายเดือน', 10, 2000, @p3)", gf, Today, "C" & tag, Behind.ShopID)
        ' The list shows the contract and, below it, the totals row, which the user double-clicks.
        Dim list = Ui.Run(Function()
                              Dim x = ElvoVio._0._0.My.MyProject.Forms.Frm_Guarantee_Ful_list
                              x.Show()
                              x.txt_Search.Text = gf
                              x.Btn_Search.PerformClick()
                              ' Items(1) is the totals row below the single contract. It is
                              ' selected and focused so that the double-click acts on it.
                              x.ListView1.Items(1).Selected = True
                              x.ListView1.Items(1).Focused = True
                              Return x
                          End Function)
        Raise(list.ListView1, "OnDoubleClick")
        ' The check is whether any Frm_Guarantee_Ful_Ad form is open and visible after the
        ' double-click.
        Dim opened = Ui.Run(Function() Application.OpenForms.OfType(Of Frm_Guarantee_Ful_Ad)().Any(Function(f) f.Visible))
        Ui.Run(Sub() list.Close())
        Assert.False(opened)
    End Sub

    <Fact>
    Public Sub Deleted_sale_contract_takes_the_bank_book_rows_of_all_its_pay_bills()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8), gf = "G" & tag
        Seed_Parties(tag)
        ' A sale contract whose two instalments were paid on two pay bills, each with its bank-book row, as the payment screen stores them.
        Behind.Scalar("insert into TB_Guarantee_Ful (GF_ID, GF_Date, GF_CusID, GF_Product, GF_PriceC, GF_Persen, GF_PriceS, GF_Money_Dow, GF_PriceS_Net, GF_Type_Cycle, GF_Cycle, GF_Price_Cycle, Shop_ID) values (@p0, @p1, @p2, N'โทรศัพท์', 2000, 0, 2000, 0, 2000, N'รายเดือน', 2, 1000, @p3)", gf, Today, "C" & tag, Behind.ShopID)
        Behind.Scalar("insert into TB_Book_Bank (Book_ID, Book_Name, Shop_ID) values (@p0, @p1, @p2)", "B" & tag, "บัญชี " & tag, Behind.ShopID)
        For n = 1 To 2
            ' Each instalment of 1000 is paid on its own bill, PB1 or PB2 followed by the tag.
            Behind.Scalar("insert into TB_Guarantee_Ful_Sub (GFS_ID, GFS_Cycle, GFS_CycleDate, GFS_PriceS, GFS_PriceCycle, GFS_PriceS_Net, GFS_Status, GFS_BilPay_ID, Shop_ID) values (@p0, @p1, @p2, 2000, 1000, 1000, N'ชำระแล้ว', @p3, @p4)", gf, CStr(n), Today.AddMonths(n), "PB" & n & tag, Behind.ShopID)
            Behind.Scalar("insert into TB_Bil_Pay (RowsID, Pay_Bil_ID, Pay_Date, Pay_EM_Money, Pay_ShopID, UserName, Pay_SlipID) values (@p0, @p1, @p2, N'ผู้ดูแล ระบบ', @p3, 'admin', '')", CStr(n), "PB" & n & tag, Today, Behind.ShopID)
            ' Each bill gets a bank-book income row of 1000, linked through Bil_Number.
            Behind.Scalar("insert into TB_Book_Bank_Sub (Shop_ID, Date1, Type1, Book_ID, Cus_ID, Bil_ID, Bil_Number, Bil_Detail, RCV) values (@p0, @p1, N'รายรับ', @p2, @p3, @p4, @p5, N'สัญญาซื้อขาย', 1000)", Behind.ShopID, Today, "B" & tag, "C" & tag, "BB" & n & tag, "PB" & n & tag)
        Next
        Dim list = Ui.Run(Function()
                              Dim x = ElvoVio._0._0.My.MyProject.Forms.Frm_Guarantee_Ful_list
                              x.Show()
                              x.txt_Search.Text = gf
                              x.Btn_Search.PerformClick()
                              x.ListView1.Items(0).Selected = True
                              x.ListView1.Items(0).Focused = True
                              Return x
                          End Function)
        Ui.Post(Sub() list.Btn_Delete.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("ดำเนินการลบข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() list.Close())
        ' Neither bill's bank-book row may remain, only the first bill's removal would leave PB2's
        ' row.
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from TB_Book_Bank_Sub where Bil_Number in (@p0, @p1)", "PB1" & tag, "PB2" & tag)))
    End Sub

    <Fact>
    Public Sub Paid_loan_instalment_opens_for_edit_with_its_cashier()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8), gf = "GU" & tag, pay = "PB" & tag
        Seed_Parties(tag)
        ' The cashier's first and last names, joined by a space, give the same text that
        ' Pay_EM_Money holds below.
        Behind.Scalar("insert into tb_User_Account (Username, Password, Shop_ID, FirstName, LastName, Status) values (@p0, '1234', @p1, N'แคชเชียร์', @p2, N'ทำงาน')", "U" & tag, Behind.ShopID, tag)
        ' A loan contract with one instalment paid by a bill, as the payment screen stores it (the cashier's name in Pay_EM_Money).
        Behind.Scalar("insert into TB_Gumoney (GF_ID, GF_AddID, GF_Date, GF_CusID, GF_SaleID, GF_SaleID2, GF_SaleID3, GF_Product, Shop_ID) values (@p0, @p1, @p2, @p3, @p4, @p4, @p4, N'เงินกู้', @p5)", gf, "A" & tag, Today, "C" & tag, "E" & tag, Behind.ShopID)
        Behind.Scalar("insert into TB_Gumoney_Sub (GFS_ID, GFS_Cycle, GFS_CycleDate, GFS_PriceS, GFS_PriceCycle, GFS_PriceS_Net, GFS_Date_Over, GFS_Bath_Chage, GFS_Bath_Flo1, GFS_Bath_Flo2, GFS_TPriceCycle, GFS_Status, GFS_BilPay_ID, Shop_ID) values (@p0, 1, @p1, 3000, 1000, 2000, 0, 0, 0, 0, 1000, N'ชำระแล้ว', @p2, @p3)", gf, Today, pay, Behind.ShopID)
        Behind.Scalar("insert into TB_Bil_Pay (RowsID, Pay_Bil_ID, Pay_Date, Pay_EM_Money, Pay_ShopID, UserName, Pay_SlipID) values ('1', @p0, @p1, @p2, @p3, 'admin', '')", pay, Today, "แคชเชียร์ " & tag, Behind.ShopID)
        Behind.Scalar("insert into TB_Book_Bank (Book_ID, Book_Name, Shop_ID) values (@p0, @p1, @p2)", "B" & tag, "บัญชี " & tag, Behind.ShopID)
        Behind.Scalar("insert into TB_Book_Bank_Sub (Book_ID, Bil_Number, Bil_ID, Shop_ID) values (@p0, @p1, @p2, @p3)", "B" & tag, pay, "BB" & tag, Behind.ShopID)
        Dim list = Ui.Run(Function()
                              Dim x = ElvoVio._0._0.My.MyProject.Forms.Frm_Recive_Money_GU_List
                              x.Show()
                              x.txt_Search.Text = gf
                              x.Btn_Search.PerformClick()
                              x.ListView1.Items(0).Selected = True
                              x.ListView1.Items(0).Focused = True
                              Return x
                          End Function)
        ' The edit click is posted because it opens Frm_Recive_Money_GU, which is waited for.
        Ui.Post(Sub() list.Btn_Edit.PerformClick())
        Dim ed = Ui.WaitFor(Of Frm_Recive_Money_GU)()
        ' The cashier combo is read before the dialog is closed.
        Dim cashier = Ui.Run(Function() ed.Combo1_EM_Money.Text)
        Ui.CloseDialog(ed)
        Ui.Run(Sub() list.Close())
        Assert.Equal("แคชเชียร์ " & tag, cashier)
    End Sub

    <Fact>
    Public Sub Deleted_loan_contract_takes_the_bank_book_rows_of_all_its_pay_bills()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8), gf = "GU" & tag
        Seed_Parties(tag)
        ' A loan contract whose two instalments were paid on two pay bills, each with its bank-book row, as the payment screen stores them.
        Behind.Scalar("insert into TB_Gumoney (GF_ID, GF_AddID, GF_Date, GF_CusID, GF_SaleID, GF_SaleID2, GF_SaleID3, GF_Product, GF_PriceS_Net, GF_Type_Cycle, GF_Cycle, GF_Price_Cycle, Shop_ID) values (@p0, @p1, @p2, @p3, @p4, @p4, @p4, N'เงินกู้', 2000, N'รายเดือน', 2, 1000, @p5)", gf, "A" & tag, Today, "C" & tag, "E" & tag, Behind.ShopID)
        Behind.Scalar("insert into TB_Book_Bank (Book_ID, Book_Name, Shop_ID) values (@p0, @p1, @p2)", "B" & tag, "บัญชี " & tag, Behind.ShopID)
        For n = 1 To 2
            ' GFS_Cycle is passed as the number n here, while the sale-contract test passes
            ' CStr(n).
            Behind.Scalar("insert into TB_Gumoney_Sub (GFS_ID, GFS_Cycle, GFS_CycleDate, GFS_PriceS, GFS_PriceCycle, GFS_PriceS_Net, GFS_Dok, GFS_Date_Over, GFS_Bath_Chage, GFS_Bath_Flo1, GFS_Bath_Flo2, GFS_TPriceCycle, GFS_Status, GFS_BilPay_ID, Shop_ID) values (@p0, @p1, @p2, 2000, 1000, 1000, 0, 0, 0, 0, 0, 1000, N'ชำระแล้ว', @p3, @p4)", gf, n, Today.AddMonths(n), "PB" & n & tag, Behind.ShopID)
            Behind.Scalar("insert into TB_Bil_Pay (RowsID, Pay_Bil_ID, Pay_Date, Pay_EM_Money, Pay_ShopID, UserName, Pay_SlipID) values (@p0, @p1, @p2, N'ผู้ดูแล ระบบ', @p3, 'admin', '')", CStr(n), "PB" & n & tag, Today, Behind.ShopID)
            Behind.Scalar("insert into TB_Book_Bank_Sub (Shop_ID, Date1, Type1, Book_ID, Cus_ID, Bil_ID, Bil_Number, Bil_Detail, RCV) values (@p0, @p1, N'รายรับ', @p2, @p3, @p4, @p5, N'สัญญาเงินกู้', 1000)", Behind.ShopID, Today, "B" & tag, "C" & tag, "BB" & n & tag, "PB" & n & tag)
        Next
        Dim list = Ui.Run(Function()
                              Dim x = ElvoVio._0._0.My.MyProject.Forms.Frm_Gu_List
                              x.Show()
                              x.txt_Search.Text = gf
                              x.Btn_Search.PerformClick()
                              x.ListView1.Items(0).Selected = True
                              x.ListView1.Items(0).Focused = True
                              Return x
                          End Function)
        Ui.Post(Sub() list.Btn_Delete.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("ดำเนินการลบข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() list.Close())
        ' As with the sale contract, the bank-book rows of both pay bills must be gone.
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from TB_Book_Bank_Sub where Bil_Number in (@p0, @p1)", "PB1" & tag, "PB2" & tag)))
    End Sub

    <Fact>
    Public Sub Processing_bill_keeps_a_fractional_weight_per_piece()
        Behind.OpenMain()
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_product_processing)
        Ui.Run(Sub()
                   f.Show()
                   f.DataGridView1.Rows.Add()
                   ' Cell 10 holds the piece count, 10.
                   f.DataGridView1.Rows(0).Cells(10).Value = "10"
               End Sub)
        ' The weight per piece goes into cell 11 through an edit, so the grid's edit handlers run.
        Ui.EditCell(f.DataGridView1, 0, 11, "2.6")
        Dim shown = Ui.Run(Function() {CStr(f.DataGridView1.Rows(0).Cells(11).Value), CStr(f.DataGridView1.Rows(0).Cells(12).Value), f.txt_total_weight.Text})
        Ui.Run(Sub() f.Close())
        ' The weight is shown as 2.60, and 10 x 2.6 = 26 appears both in cell 12 and in the total
        ' weight box.
        Assert.Equal({"2.60", "26", "26"}, shown)
    End Sub
End Class
