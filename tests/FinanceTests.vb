''' <summary>
''' Drives the finance screens through the UI: bank books and transfers, receipts and instalments,
''' supplier invoices, payment vouchers, credit POs, claim payments, printed bills, balance notices
''' and pawn terms. Each test seeds its own rows with GUID-based ids. It then opens the screen
''' through Open, which first closes every other open form, and clicks grid cells and buttons,
''' answering the message boxes a save raises. Rows and columns are located by value and header with
''' RowOf, RowWith and ColOf rather than by fixed index. The result is read back by SQL through
''' Behind.Scalar, from grid cells, or from the print preview's text.
''' </summary>
<Collection("App")>
Public Class FinanceTests
    Public Sub New(app As AppFixture)
        ' Dialogs left open by an earlier test are closed before each test.
        Ui.CloseDialogs()
    End Sub

    ''' <summary>Opens the element's groups, clicks it in Frm_main's menu and waits for its screen.</summary>
    Private Shared Function Open(Of T As Form)(element As Func(Of Frm_main, Object), group As Func(Of Frm_main, DevExpress.XtraBars.Navigation.AccordionControlElement)) As T
        ' The group argument may be Nothing when the element needs only the three groups that are
        ' always expanded here. Returns the screen of type T that the click opens.
        Dim main = Behind.OpenMain()
        Ui.Run(Sub()
                   ' ToList copies the open forms first, because closing a form removes it from
                   ' Application.OpenForms while the loop is walking it. Closing them means a
                   ' screen left by an earlier test cannot be the one WaitFor finds.
                   For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot main).ToList()
                       f.Close()
                   Next
                   main.group_menu_finance.Expanded = True
                   main.AccordionControlElement3.Expanded = True
                   main.AccordionControlElement2.Expanded = True
                   If group IsNot Nothing Then group(main).Expanded = True
               End Sub)
        Ui.ClickElement(main, element(main))
        Return Ui.WaitFor(Of T)()
    End Function

    <Fact>
    Public Sub Bank_book_is_added_with_the_users_access_and_a_duplicate_is_refused()
        Dim list = Open(Of frm_Book_Bank_Lis)(Function(m) m.btn_book_bank, Nothing)
        ' "FB" plus eight hex characters of a GUID gives a book id unique to this run.
        Dim id = "FB" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Ui.Post(Sub() list.Btn_Open.PerformClick())
        Dim ad = Ui.WaitFor(Of frm_Book_Bank_ad)()
        Ui.Run(Sub()
                   ad.Txt_Book_ID.Text = id
                   ad.Txt_Book_Name.Text = "บัญชีทดสอบ"
                   ad.Txt_Bank_Name.Text = "กสิกรไทย"
                   ad.Txt_Loca.Text = "สีลม"
               End Sub)
        ' The first save is refused while no book type is chosen in Combo_Type_Book.
        Ui.Post(Sub() ad.btn_Save.PerformClick())
        Assert.Equal("กรุณาระบุกลุ่ม/ประเภท !", Ui.AnswerMessage())
        Ui.Run(Sub() ad.Combo_Type_Book.Text = "ออมทรัพย์")
        Ui.Post(Sub() ad.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("เพิ่มข้อมูล สำเร็จ", Ui.AnswerMessage())
        ' Saving also writes a permission row that grants the logged-in user access to the new
        ' book.
        Assert.Equal(Behind.UserName, Behind.Scalar("select User_Permiss from TB_Book_Bank_Permiss where Book_ID=@p0", id))
        Ui.Run(Sub()
                   ' The same form is filled again with the id just saved and other values, and
                   ' this save must be refused because the account number repeats.
                   ad.Txt_Book_ID.Text = id
                   ad.Txt_Book_Name.Text = "x" : ad.Txt_Bank_Name.Text = "x" : ad.Txt_Loca.Text = "x" : ad.Combo_Type_Book.Text = "x"
               End Sub)
        Ui.Post(Sub() ad.btn_Save.PerformClick())
        Assert.Equal("เลขบัญชีซ้ำ ไม่สามารถลงหมายเลขบัญชี ซ้ำกันได้ !", Ui.AnswerMessage())
        Ui.Run(Sub() ad.Close())
        ' Once the add form is closed, column 3 of the list shows the new id.
        Assert.Contains(id, Ui.Run(Function() list.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(3).Value)).ToList()))
    End Sub

    ''' <summary>Clicks the content of a grid cell (a button column) as the user does.</summary>
    Private Shared Sub ClickCell(grid As DataGridView, col As Integer, row As Integer)
        ' The click is posted rather than waited for, because it can open a context menu or a
        ' modal picker. Callers then wait for that menu or form. This helper takes the column
        ' before the row.
        Ui.Post(Sub() GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(col, row)}))
    End Sub

    Private Shared Function RowOf(grid As DataGridView, col As Integer, value As String) As Integer
        ' Returns the first row whose cell in column col equals value as a string. First throws
        ' when no row matches.
        Return Ui.Run(Function() grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(col).Value) = value).Index)
    End Function

    Private Shared Function NewBook(type As String) As String
        ' All nine Activate flags are set, the status is open, and the current user gets a
        ' permission row. Tests then choose the book in combos by the text "บัญชี " & id & "
        ' บางนา", which is its name and location.
        Dim id = "FB" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Behind.Scalar("insert into TB_Book_Bank (Book_ID,Book_Name,Book_Bank_Name,Book_Loca,Book_Type,Book_Status,Book_Remark,Activate1,Activate2,Activate3,Activate4,Activate5,Activate6,Activate7,Activate8,Activate9) values (@p0,@p1,'กรุงไทย','บางนา',@p2,'เปิดใช้','',1,1,1,1,1,1,1,1,1)", id, "บัญชี " & id, type)
        Behind.Scalar("insert into TB_Book_Bank_Permiss (Book_ID,User_Permiss) values (@p0,@p1)", id, Behind.UserName)
        Return id
    End Function

    <Fact>
    Public Sub Money_is_transferred_between_two_books_and_more_than_the_balance_is_refused()
        ' Three books of the same type: a is the source, b the first destination and c the
        ' destination after the edit.
        Dim a = NewBook("กระแสรายวัน"), b = NewBook("กระแสรายวัน"), c = NewBook("กระแสรายวัน")
        ' The transfer numbers of this month have passed 999.
        Dim p = CStr(Behind.Scalar("select FORMAT(GETDATE(),'yyMM','TH')"))
        ' The -999 row gives book a its 5,000 balance. The -1000 row adds nothing but already
        ' holds the number after 999, so the next transfer must get a TransID of its own beyond
        ' both.
        Behind.Scalar("insert into TB_Book_Bank_Transaction (TransID,Trans_book_id,Income) values (@p0,@p1,5000)", p & "-999", a)
        Behind.Scalar("insert into TB_Book_Bank_Transaction (TransID,Trans_book_id,Income) values (@p0,@p1,0)", p & "-1000", a)
        Dim list = Open(Of frm_Book_Bank_Lis)(Function(m) m.btn_book_bank, Nothing)
        Ui.Run(Sub() list.Get_Data_To_GridView1())
        ' Column 0 of book a's row opens the row's context menu. The test waits until the menu
        ' shows before clicking its transfer item.
        ClickCell(list.DataGridView1, 0, RowOf(list.DataGridView1, 3, a))
        Ui.WaitFor(Function(f) Ui.Run(Function() list.ContextMenuStrip1.Visible), "menu")
        Ui.Post(Sub() list.Btn_Trans_monney.PerformClick())
        Dim tr = Ui.WaitFor(Of frm_Book_Bank_Trans_money)()
        ' The transfer form starts with book a's balance of 5,000.00 from the seeded row.
        Assert.Equal("5,000.00", Ui.Run(Function() tr.Txt_Money_Balance.Text))
        Ui.Post(Sub() tr.Txt_Book_ID_2.PerformClick(Nothing))
        Dim sel = Ui.WaitFor(Of frm_Book_Bank_select)()
        ' Column 5 of the picker row whose column 2 is b chooses b as the destination. The wait
        ' below ends once the transfer form shows it.
        ClickCell(sel.DataGridView1, 5, RowOf(sel.DataGridView1, 2, b))
        Ui.WaitFor(Function(f) f Is tr AndAlso Ui.Run(Function() tr.Txt_Book_ID_2.Text) = b, "destination")
        ' 6,000 is more than the 5,000 balance, so this transfer is refused.
        Ui.Run(Sub() tr.Txt_Money_Trans.Text = "6000")
        Ui.Post(Sub() tr.btn_confrim.PerformClick())
        Assert.Equal("ยอดเงินคงเหลือ ไม่เพียงพอต่อการโอน !", Ui.AnswerMessage())
        ' 1,200 goes through: b gains 1,200 and a drops to 5,000 − 1,200 = 3,800.00.
        Ui.Run(Sub() tr.Txt_Money_Trans.Text = "1200")
        Ui.Post(Sub() tr.btn_confrim.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("โอนยอดเงิน สำเร็จ", Ui.AnswerMessage())
        Assert.Equal(1200D, CDec(Behind.Scalar("select Income from TB_Book_Bank_Transaction where Trans_book_id=@p0", b)))
        Assert.Equal("3,800.00", Ui.Run(Function() GetTotal_Money_Balanse(a)))
        ' The transfer has a number of its own, and its edit moves the income to another book.
        Dim id = CStr(Behind.Scalar("select TransID from TB_Book_Bank_Transaction where Trans_book_id=@p0", b))
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from TB_Book_Bank_Transaction where TransID=@p0", id)))

        ClickCell(list.DataGridView1, 0, RowOf(list.DataGridView1, 3, a))
        Ui.WaitFor(Function(f) Ui.Run(Function() list.ContextMenuStrip1.Visible), "menu")
        Ui.Post(Sub() list.Btn_Trans_monney_detail.PerformClick())
        Dim det = Ui.WaitFor(Of frm_Book_Bank_Trans_detail)()
        ' In the transfer detail list, the "..." cell of the row whose column 3 is this TransID
        ' opens the row menu that holds Edit.
        ClickCell(det.DataGridView1, ColOf(det.DataGridView1, "..."), RowOf(det.DataGridView1, 3, id))
        Ui.WaitFor(Function(f) Ui.Run(Function() det.ContextMenuStrip1.Visible), "menu")
        Ui.Post(Sub() det.Btn_Edit.PerformClick())
        tr = Ui.WaitFor(Of frm_Book_Bank_Trans_money)()
        Ui.Post(Sub() tr.Txt_Book_ID_2.PerformClick(Nothing))
        ' The picker opened from the edit form is found twice through WaitFor, once for its grid
        ' and once for RowOf, to choose book c.
        ClickCell(Ui.WaitFor(Of frm_Book_Bank_select)().DataGridView1, 5, RowOf(Ui.WaitFor(Of frm_Book_Bank_select)().DataGridView1, 2, c))
        Ui.WaitFor(Function(f) f Is tr AndAlso Ui.Run(Function() tr.Txt_Book_ID_2.Text) = c, "destination")
        Ui.Post(Sub() tr.btn_confrim.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ไขโอนยอดเงิน สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() det.Close())
        ' After the edit, the incoming row under the same TransID is on c with the same 1,200, and
        ' b has no rows left.
        Assert.Equal(1200D, CDec(Behind.Scalar("select Income from TB_Book_Bank_Transaction where TransID=@p0 and Trans_book_id=@p1", id, c)))
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from TB_Book_Bank_Transaction where Trans_book_id=@p0", b)))
    End Sub

    Private Shared Function ColOf(grid As DataGridView, header As String) As Integer
        ' Returns the index of the first column whose header text equals header, so tests do not
        ' depend on column order. First throws when no header matches.
        Return Ui.Run(Function() grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = header).Index)
    End Function

    Private Shared Function NewCustomer() As String
        ' The customer's name is built from its unique id, so a search by that id finds only this
        ' customer.
        Dim id = "FC" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Behind.Scalar("insert into TB_Customer (CS_ID,CS_Name) values (@p0,@p1)", id, "ลูกค้า " & id)
        Return id
    End Function

    <Fact>
    Public Sub Receipt_for_a_reservation_is_saved_with_its_line_and_receiver_and_previewed()
        Dim cus = NewCustomer(), book = NewBook("ออมทรัพย์"), re = "RE" & cus
        ' A 25,000 reservation for the new customer. Its Re_ID is later looked up in column 5 of
        ' the bill picker.
        Behind.Scalar("insert into TB_Reservation (Re_ID,Re_date,Cus_ID,PJ_Name,Home_name,Home_Detail,Re_Price) values (@p0,GETDATE(),@p1,'โครงการ ก','A-1','บ้านเดี่ยว',25000)", re, cus)
        Dim list = Open(Of frm_receipt_Bil_List)(Function(m) m.btn_create_receipt_lit, Function(m) m.btn_create_receipt)
        Ui.Post(Sub() list.Btn_Open.PerformClick())
        Dim rc = Ui.WaitFor(Of frm_receipt_create)()
        Ui.Post(Sub() rc.btn_Save.PerformClick())
        ' A save is refused until a customer is chosen.
        Assert.Equal("กรุณาลงชื่อลูกค้า !", Ui.AnswerMessage())
        Ui.Post(Sub() rc.Txt_Cus_ID.PerformClick(Nothing))
        Dim cs = Ui.WaitFor(Of frm_customer_select)()
        Ui.Run(Sub()
                   cs.Txt_Search.Text = cus
                   cs.Btn_Search.PerformClick()
               End Sub)
        ' Takes row 0 of the search result, which the search by the unique id is expected to fill
        ' with this customer.
        ClickCell(cs.DataGridView1, ColOf(cs.DataGridView1, "เลือก"), 0)
        Ui.WaitFor(Function(f) f Is rc AndAlso Ui.Run(Function() rc.Txt_Cus_ID.Text) = cus, "customer")
        Ui.Post(Sub() rc.Txt_Bil_ID_Form_Service.PerformClick(Nothing))
        Dim sb = Ui.WaitFor(Of frm_receipt_selece_fom_Bil)()
        ClickCell(sb.DataGridView1, ColOf(sb.DataGridView1, "เลือก"), RowOf(sb.DataGridView1, 5, re))
        Ui.WaitFor(Function(f) f Is rc AndAlso Ui.Run(Function() rc.Txt_Bil_ID_Form_Service.Text) = re, "bill")
        Ui.Run(Sub()
                   ' An empty bill number box is clicked to get a number before it is read below.
                   ' The book is chosen by its position among the combo's items, using NewBook's
                   ' name-and-location text.
                   If rc.Txt_Bil_ID.Text = "" Then rc.Txt_Bil_ID.PerformClick(Nothing)
                   rc.Combo_EM_Money.Text = "ผู้ดูแล ระบบ"
                   rc.Combo_Book_Name.Focus()
                   rc.Combo_Book_Name.SelectedIndex = rc.Combo_Book_Name.Items.IndexOf("บัญชี " & book & " บางนา")
               End Sub)
        Dim bil = Ui.Run(Function() rc.Txt_Bil_ID.Text)
        Ui.Post(Sub() rc.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        ' The stored receipt must hold the chosen book and the reservation as its sale reference,
        ' with a total of 25,000, one detail line and the receiver chosen in Combo_EM_Money.
        Assert.Equal(book, Behind.Scalar("select Bil_Book_ID from tbl_receipt where Bil_Tax_ID=@p0 and Bil_Tax_SaleID=@p1", bil, re))
        Assert.Equal(25000D, CDec(Behind.Scalar("select Bil_Tax_PriceSNext_Vat from tbl_receipt where Bil_Tax_ID=@p0", bil)))
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from tbl_receipt_detail where BilS_Tax_ID=@p0", bil)))
        Assert.Equal("ผู้ดูแล ระบบ", Behind.Scalar("select Bil_Tax_EM_Money from tbl_receipt where Bil_Tax_ID=@p0", bil))
    End Sub

    <Fact>
    Public Sub Receipt_is_opened_for_edit_from_its_list_and_saved()
        ' The receipt stores 7 % VAT included in 25,000: 25,000 / 1.07 = 23,364.49 before VAT, and
        ' 25,000 − 23,364.49 = 1,635.51 VAT.
        Dim cus = NewCustomer(), book = NewBook("ออมทรัพย์"), bil = "RC" & cus
        ' A receipt as the receipt screen stores it, with one line.
        Behind.Scalar("insert into tbl_receipt (RowsID,Bil_Tax_ID,Bil_Tax_Date,Bil_Tax_CusID,Bil_Tax_Shop_ID,Bil_Tax_SaleID,Bil_Tax_Type_Sale,Bil_Tax_Type_VatName,Bil_Tax_Remark,Bil_Tax_Qty,Bil_Tax_PriceS,Bil_Tax_Discount,Bil_Tax_PriceSNext,Bil_Tax_PriceSExvat,Bil_Tax_Vat_Persen,Bil_Tax_Vat,Bil_Tax_PriceSNext_Vat,Bil_Tax_Approve,Bil_Tax_EM_Money,Bil_Tax_BankName,Bil_Tax_BankNameSub,Bil_Tax_NumberCheck,Bil_Tax_DateCheck,Bil_Book_ID) " &
                      "values ('1',@p0,@p1,@p2,@p3,@p4,N'เงินสด',N'ราคารวมภาษี','',1,25000,0,25000,23364.49,7,1635.51,25000,'-',N'ผู้ดูแล ระบบ','','','',@p1,@p5)", bil, Today, cus, Behind.ShopID, "RE" & cus, book)
        ' One detail line of 1 × 25,000 with no discount, matching the header.
        Behind.Scalar("insert into tbl_receipt_detail (BilS_Tax_Shop_ID,BilS_Tax_ID,BilS_Prd_ID,BilS_Prd_Name,BilS_Prd_Unit,BilS_Qty,BilS_Price,BilS_Discount) values (@p0,@p1,'-',N'เงินจอง',N'หลัง',1,25000,0)", Behind.ShopID, bil)
        Dim list = Open(Of frm_receipt_Bil_List)(Function(m) m.btn_create_receipt_lit, Function(m) m.btn_create_receipt)
        ' Search_Data is called directly, so the seeded receipt is in the list before its row is
        ' looked up.
        Ui.Run(Sub() list.Search_Data())
        ClickCell(list.DataGridView1, 0, RowOf(list.DataGridView1, 3, bil))
        Ui.WaitFor(Function(f) Ui.Run(Function() list.ContextMenuStrip1.Visible), "menu")
        Ui.Post(Sub() list.Btn_Open_Edit.PerformClick())
        ' The create form also serves for editing. The wait accepts it only once its save button
        ' shows the edit caption, so the form is known to be in edit mode before its grid is read.
        Dim ed = DirectCast(Ui.WaitFor(Function(f) TypeOf f Is frm_receipt_create AndAlso Ui.Run(Function() DirectCast(f, frm_receipt_create).btn_Save.Text) = "แก้ไขข้อมูล", "receipt edit"), frm_receipt_create)
        ' The line comes back with its net.
        Assert.Equal({"เงินจอง", "25,000.00"}, Ui.Run(Function() {CStr(ed.DataGridView1.Rows(0).Cells(3).Value), CStr(ed.DataGridView1.Rows(0).Cells(8).Value)}))
        Ui.Run(Sub()
                   ed.Txt_Remark.Text = "แก้ไข " & cus
                   ' The print option is unchecked before the save.
                   ed.CheckEdit_Print_Poppy.Checked = False
               End Sub)
        Ui.Post(Sub() ed.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ไขข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        ' The changed remark is stored, and the receipt still has exactly one detail line.
        Assert.Equal("แก้ไข " & cus & "|1", CStr(Behind.Scalar("select Bil_Tax_Remark+'|'+cast((select count(*) from tbl_receipt_detail where BilS_Tax_ID=@p0) as nvarchar(9)) from tbl_receipt where Bil_Tax_ID=@p0", bil)))
    End Sub

    Private Shared Sub PickCustomer(cus As String)
        ' Waits for the customer picker the caller has just opened, searches by the id, and posts
        ' a click on the "เลือก" cell of row 0.
        Dim cs = Ui.WaitFor(Of frm_customer_select)()
        Ui.Run(Sub()
                   cs.Txt_Search.Text = cus
                   cs.Btn_Search.PerformClick()
               End Sub)
        ClickCell(cs.DataGridView1, ColOf(cs.DataGridView1, "เลือก"), 0)
    End Sub

    <Fact>
    Public Sub Instalment_of_a_contract_is_collected_by_receipt()
        ' The contract, house and book ids are all derived from the new customer's id.
        Dim cus = NewCustomer(), book = NewBook("ออมทรัพย์"), pu = "PU" & cus, home = "H" & cus
        Behind.Scalar("insert into TB_Home (H_ID,H_Name) values (@p0,@p0)", home)
        Behind.Scalar("insert into TB_Purchase_agreement (Pu_ID,Cus_ID,Home_ID,PJ_Name,Home_name,Home_Detail,Pu_instalment_Price) values (@p0,@p1,@p2,'โครงการ ก',@p2,'บ้านแฝด',3500)", pu, cus, home)
        ' Two instalments of 3,500 each, numbered 1 and 2 and due one and two months from now.
        For n = 1 To 2
            Behind.Scalar("insert into TB_Purchase_numofpay (Pu_ID,Num_of_Pay,Num_date_Pay,Num_instalment_Price) values (@p0,@p1,DATEADD(month,@p1,GETDATE()),3500)", pu, n)
        Next
        Dim list = Open(Of frm_instalment_NumOfpay)(Function(m) m.btn_instalment_num_Of_pay_lit, Function(m) m.btn_create_receipt)
        Ui.Post(Sub() list.Txt_Cus_Name.PerformClick(Nothing))
        PickCustomer(cus)
        ' The wait ends once the instalment grid, loaded for the picked customer, has three rows.
        Ui.WaitFor(Function(f) f Is list AndAlso Ui.Run(Function() list.DataGridView1.Rows.Count) = 3, "instalments")
        ' The "เลือก" cell of row 0 opens the row menu, whose create item opens a receipt for that
        ' instalment.
        ClickCell(list.DataGridView1, ColOf(list.DataGridView1, "เลือก"), 0)
        Ui.WaitFor(Function(f) Ui.Run(Function() list.ContextMenuStrip1.Visible), "menu")
        Ui.Post(Sub() list.Btn_Open_Create.PerformClick())
        Dim rc = Ui.WaitFor(Of frm_receipt_create)()
        Ui.Run(Sub()
                   If rc.Txt_Bil_ID.Text = "" Then rc.Txt_Bil_ID.PerformClick(Nothing)
                   rc.Combo_Book_Name.Focus()
                   rc.Combo_Book_Name.SelectedIndex = rc.Combo_Book_Name.Items.IndexOf("บัญชี " & book & " บางนา")
               End Sub)
        Dim bil = Ui.Run(Function() rc.Txt_Bil_ID.Text)
        Ui.Post(Sub() rc.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        ' The receipt is tied to the contract's first instalment, pu & "-1", for its 3,500.
        Assert.Equal(3500D, CDec(Behind.Scalar("select Bil_Tax_PriceSNext_Vat from tbl_receipt where Bil_Tax_ID=@p0 and Bil_Tax_SaleID=@p1", bil, pu & "-1")))
        ' After the save, column 11 of the list's row 0 shows the new receipt number.
        Ui.WaitFor(Function(f) f Is list AndAlso Ui.Run(Function() CStr(list.DataGridView1.Rows(0).Cells(11).Value)) = bil, "paid instalment")
    End Sub

    Private Shared Function NewCreditPO(dealer As String) As Integer
        ' Seeds a dealer with 30-day credit and an approved credit PO with two lines: 2 × 500 + 1
        ' × 1,000 = 2,000, plus 7 % VAT of 140, for a total of 2,140. Returns the PO's identity.
        Behind.Scalar("insert into TB_Dealer (DL_ID,DL_Name,DL_Credit) values (@p0,@p1,'30')", dealer, "ร้าน " & dealer)
        Dim po = CInt(Behind.Scalar("insert into tbl_PO_Header (po_number,po_date,type_payment,po_status,po_supplier_id,discount_amount,vat_type,vat_percent,vat_amount,total_amount) values (@p0,GETDATE(),'เครดิต','อนุมัติ',@p1,0,0,7,140,2140); select SCOPE_IDENTITY()", "PO" & dealer, dealer))
        Behind.Scalar("insert into tbl_PO_item (po_id,product_id,quantity,unit_price,unit_service_cost,discount_amount) values (@p0,'P1',2,500,0,0),(@p0,'P2',1,1000,0,0)", po)
        Return po
    End Function

    <Fact>
    Public Sub Supplier_invoice_is_recorded_against_a_credit_PO()
        Dim dealer = "FD" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim po = NewCreditPO(dealer)
        Dim list = Open(Of frm_invoice_AP_check_bill_PO)(Function(m) m.btn_check_po_bill, Function(m) m.btn_AP_invoice_suppiler)
        ' Column 4 of the list holds the PO number.
        Dim row = RowOf(list.DataGridView1, 4, "PO" & dealer)
        ' Raises CellClick on the "เลือก" column of that row, as a mouse click does, before
        ' waiting for the invoice form.
        Ui.Post(Sub() GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list.DataGridView1, {New DataGridViewCellEventArgs(ColOf(list.DataGridView1, "เลือก"), row)}))
        Dim iv = Ui.WaitFor(Of frm_invoice_AP_create_bill)()
        ' Both PO lines are carried into the invoice grid.
        Assert.Equal(2, Ui.Run(Function() iv.DataGridView1_insert_invoice.Rows.Count))
        Ui.Post(Sub() iv.btn_Save.PerformClick())
        ' A save is refused until the supplier's own invoice reference is filled in.
        Assert.Equal("กรุณาระบุเลขอ้างอิงใบแจ้งหนี้จากผู้จำหน่าย !", Ui.AnswerMessage())
        Ui.Run(Sub()
                   iv.txt_DL_invoice_no.Text = "INV-" & dealer
                   ' The amount due is set to the grand total that the form computed.
                   iv.txt_amount_due.Text = iv.txt_total_price_Grand.Text
               End Sub)
        Dim number = Ui.Run(Function() iv.Txt_bill_Number.Text)
        ' A line whose quantity the user emptied cannot be stored: the save stops and no invoice without lines is left.
        Ui.Post(Sub() Ui.EditCell(iv.DataGridView1_insert_invoice, 0, 5, ""))
        Ui.AnswerMessage()
        Ui.Post(Sub() iv.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.StartsWith("ไม่สามารถบันทึกข้อมูลรายการได้ !", Ui.AnswerMessage())
        ' Even though the save passed its confirmation, no header is left under this number.
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from tbl_invoice_Header_ap where invoice_number=@p0", number)))
        ' Restoring the quantity to 2 lets the same form be saved.
        Ui.EditCell(iv.DataGridView1_insert_invoice, 0, 5, "2")
        Ui.Post(Sub() iv.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        ' The stored header must carry the 2,140 total and the PO id, with two item rows. The
        ' list's column 10 for the PO row then shows the new invoice number.
        Assert.Equal(2140D, CDec(Behind.Scalar("select total_amount from tbl_invoice_Header_ap where invoice_number=@p0 and po_id=@p1", number, po)))
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from tbl_invoice_item_ap i join tbl_invoice_Header_ap h on h.invoice_id=i.invoice_id where h.invoice_number=@p0", number)))
        Assert.Equal(number, Ui.Run(Function() CStr(list.DataGridView1.Rows(row).Cells(10).Value)))
    End Sub

    <Fact>
    Public Sub Supplier_invoice_takes_a_discount_typed_with_a_separator_and_saves_an_emptied_one()
        Dim dealer = "FD" & Guid.NewGuid().ToString("N").Substring(0, 8)
        NewCreditPO(dealer)
        Dim list = Open(Of frm_invoice_AP_check_bill_PO)(Function(m) m.btn_check_po_bill, Function(m) m.btn_AP_invoice_suppiler)
        Dim row = RowOf(list.DataGridView1, 4, "PO" & dealer)
        Ui.Post(Sub() GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list.DataGridView1, {New DataGridViewCellEventArgs(ColOf(list.DataGridView1, "เลือก"), row)}))
        Dim iv = Ui.WaitFor(Of frm_invoice_AP_create_bill)()
        ' (2,000 − 1,000) + 7 % VAT.
        Ui.Run(Sub()
                   iv.txt_discountAmount.Focus()
                   ' "1,000" is typed with a thousands separator, and the total must read it as
                   ' 1,000: (2,000 − 1,000) × 1.07 = 1,070.00.
                   iv.txt_discountAmount.Text = "1,000"
               End Sub)
        Assert.Equal("1,070.00", Ui.Run(Function() iv.txt_total_price_Grand.Text))
        Ui.Run(Sub()
                   ' The discount box is emptied before saving, so the stored discount must be 0
                   ' and the total back at 2,140.
                   iv.txt_discountAmount.Text = ""
                   iv.txt_DL_invoice_no.Text = "INV-" & dealer
                   iv.txt_amount_due.Text = iv.txt_total_price_Grand.Text
               End Sub)
        Dim number = Ui.Run(Function() iv.Txt_bill_Number.Text)
        Ui.Post(Sub() iv.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        ' Both amounts are formatted with two decimals and joined with a bar.
        Assert.Equal("0.00|2140.00", CStr(Behind.Scalar("select format(discount_amount,'0.00')+'|'+format(total_amount,'0.00') from tbl_invoice_Header_ap where invoice_number=@p0", number)))
    End Sub

    <Fact>
    Public Sub Payment_voucher_pays_two_supplier_invoices_from_a_book()
        Dim dealer = "FD" & Guid.NewGuid().ToString("N").Substring(0, 8), book = NewBook("กระแสรายวัน")
        ' A dealer with bank details, to be chosen as the creditor in the picker.
        Behind.Scalar("insert into TB_Dealer (DL_ID,DL_Name,DL_Credit,DL_BankName,DL_BookNumber,DL_BookName) values (@p0,@p1,'30','ออมสิน','123-4','ร้าน')", dealer, "ร้าน " & dealer)
        ' Two unpaid invoices of 1,000 and 2,500. The index n from Select gives the numbers
        ' "AP0"&dealer and "AP1"&dealer, and the list holds their identities as strings.
        Dim ids = {1000, 2500}.Select(Function(amount, n) CStr(Behind.Scalar("insert into tbl_invoice_Header_ap (invoice_number,invoice_date,supplier_id,invoice_no,amount_due,due_date,total_amount) values (@p0,GETDATE(),@p1,@p0,@p2,DATEADD(day,30,GETDATE()),@p2); select SCOPE_IDENTITY()", "AP" & n & dealer, dealer, amount))).ToList()
        Dim list = Open(Of frm_Payment_bill_list)(Function(m) m.btn_Payment, Function(m) m.btn_AP_invoice_suppiler)
        Ui.Post(Sub() list.Btn_Open_create.PerformClick())
        Dim pm = Ui.WaitFor(Of frm_Payment_create_bill)()
        Ui.Post(Sub() pm.btn_Save.PerformClick())
        ' A save is refused until a creditor is chosen.
        Assert.Equal("กรุณา เลือกเจ้าหนี้ !", Ui.AnswerMessage())
        Ui.Post(Sub() pm.txt_supplier_id.PerformClick(Nothing))
        Dim sel = Ui.WaitFor(Of frm_Payment_select_bill_invoice)()
        Ui.Run(Sub()
                   sel.combo_dealer_Name.Focus()
                   ' The dealer is picked by its position in the combo. Then column 11 is ticked
                   ' on each row whose column 0 holds one of the invoice identities.
                   sel.combo_dealer_Name.SelectedIndex = sel.combo_dealer_Name.Items.IndexOf("ร้าน " & dealer)
                   For Each id In ids
                       sel.DataGridView1.Rows(RowOf(sel.DataGridView1, 0, id)).Cells(11).Value = True
                   Next
               End Sub)
        Ui.Post(Sub() sel.Btn_confirm.PerformClick())
        Ui.AnswerMessage("Yes")
        ' Waits until the voucher form shows the dealer id brought back by the picker.
        Ui.WaitFor(Function(f) f Is pm AndAlso Ui.Run(Function() pm.txt_supplier_id.Text) = dealer, "supplier")
        Ui.Run(Sub()
                   pm.txt_payment_ref.Text = "TR-" & dealer
                   pm.Combo_MybookName.Text = "บัญชี " & book & " บางนา"
               End Sub)
        Dim number = Ui.Run(Function() pm.Txt_bill_Number.Text)
        Ui.Post(Sub() pm.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from tbl_payment_item i join tbl_payment_header h on h.payment_id=i.payment_id where h.payment_number=@p0", number)))
        ' The new book has no income, so paying 1,000 + 2,500 from it leaves a balance of
        ' −3,500.00.
        Assert.Equal("-3,500.00", Ui.Run(Function() CDec(GetTotal_Money_Balanse(book)).ToString("#,##0.00")))
    End Sub

    <Fact>
    Public Sub Payment_voucher_total_is_refreshed_when_an_invoice_picked_again_is_refused()
        Dim dealer = "FD" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Behind.Scalar("insert into TB_Dealer (DL_ID,DL_Name,DL_Credit,DL_BankName,DL_BookNumber,DL_BookName) values (@p0,@p1,'30','ออมสิน','123-4','ร้าน')", dealer, "ร้าน " & dealer)
        Dim ids = {1000, 2500}.Select(Function(amount, n) CStr(Behind.Scalar("insert into tbl_invoice_Header_ap (invoice_number,invoice_date,supplier_id,invoice_no,amount_due,due_date,total_amount) values (@p0,GETDATE(),@p1,@p0,@p2,DATEADD(day,30,GETDATE()),@p2); select SCOPE_IDENTITY()", "AP" & n & dealer, dealer, amount))).ToList()
        Dim list = Open(Of frm_Payment_bill_list)(Function(m) m.btn_Payment, Function(m) m.btn_AP_invoice_suppiler)
        Ui.Post(Sub() list.Btn_Open_create.PerformClick())
        Dim pm = Ui.WaitFor(Of frm_Payment_create_bill)()
        ' First the second invoice alone, then both: the first is added, the second is refused as already chosen.
        For Each picked In {ids.Skip(1), ids}
            Ui.Post(Sub() pm.txt_supplier_id.PerformClick(Nothing))
            Dim sel = Ui.WaitFor(Of frm_Payment_select_bill_invoice)()
            Ui.Run(Sub()
                       sel.combo_dealer_Name.Focus()
                       sel.combo_dealer_Name.SelectedIndex = sel.combo_dealer_Name.Items.IndexOf("ร้าน " & dealer)
                       For Each id In picked
                           sel.DataGridView1.Rows(RowOf(sel.DataGridView1, 0, id)).Cells(11).Value = True
                       Next
                   End Sub)
            Ui.Post(Sub() sel.Btn_confirm.PerformClick())
            Ui.AnswerMessage("Yes")
            ' On the second pass, the second invoice, which was already added, raises this
            ' message, and the picker is closed by the test.
            If picked Is ids Then Assert.Contains("คุณได้เลือกใว้แล้ว", Ui.AnswerMessage()) : Ui.CloseDialog(sel)
            ' Waits until the picker is no longer modal before the next pass or the totals check.
            Ui.WaitUntil(Function() Not Ui.Run(Function() sel.Modal))
        Next
        ' The last grid row is the totals row: 2,500 from the first pick plus 1,000 added on the
        ' second pass gives 3,500.00.
        Dim total = Ui.Run(Function() pm.DataGridView1_payment.Rows(pm.DataGridView1_payment.Rows.Count - 1))
        Assert.Equal({"ยอดรวม", "3,500.00"}, Ui.Run(Function() {CStr(total.Cells(7).Value), CStr(total.Cells(8).Value)}))
        Ui.CloseDialog(pm)
    End Sub

    <Fact>
    Public Sub Credit_POs_show_whether_they_are_paid_and_one_is_printed()
        Dim dealer = "FD" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim paid = NewCreditPO(dealer)
        ' The second PO, for dealer & "b", gets no invoice and no payment.
        NewCreditPO(dealer & "b")
        ' Only the first PO gets an invoice, which sits on a payment header with the paid status.
        Dim iv = Behind.Scalar("insert into tbl_invoice_Header_ap (invoice_number,po_id,supplier_id) values (@p0,@p1,@p2); select SCOPE_IDENTITY()", "IV" & dealer, paid, dealer)
        Dim pm = Behind.Scalar("insert into tbl_payment_header (payment_number,payment_status) values (@p0,N'ชำระแล้ว'); select SCOPE_IDENTITY()", "PM" & dealer)
        Behind.Scalar("insert into tbl_payment_item (payment_id,invoice_id) values (@p0,@p1)", CInt(pm), CInt(iv))
        Dim list = Open(Of frm_PO_bill_credit)(Function(m) m.btn_PO_bill_credit, Function(m) m.btn_open_Payment)
        Dim rows = {RowOf(list.DataGridView1, 5, "PO" & dealer), RowOf(list.DataGridView1, 5, "PO" & dealer & "b")}
        ' Column 6 holds the supplier name and column 22 the payment status, joined here with a
        ' space.
        Assert.Equal({"ร้าน " & dealer & " ชำระแล้ว", "ร้าน " & dealer & "b ค้างชำระ"}, Ui.Run(Function() rows.Select(Function(r) list.DataGridView1.Rows(r).Cells(6).Value & " " & list.DataGridView1.Rows(r).Cells(22).Value).ToArray()))
        Ui.ClickCell(list.DataGridView1, 0, rows(0)).WaitOne()
        Ui.Post(Sub() list.Btn_po_Print.PerformClick())
        Dim pv = Ui.WaitFor(Of frm_Repot_Print_Preview)()
        ' The preview's Telerik report reads through a SqlDataSource, whose SelectCommand must
        ' filter on the clicked PO's id.
        Assert.Contains("po.po_id = '" & paid & "'", Ui.Run(Function() DirectCast(DirectCast(pv.ReportViewer_PrintPreview.ReportSource, Telerik.Reporting.Report).DataSource, Telerik.Reporting.SqlDataSource).SelectCommand))
        Ui.CloseDialog(pv)
    End Sub

    <Fact>
    Public Sub Repair_claim_is_paid_to_its_technician_by_a_cash_voucher()
        ' The book is of the cash type, chosen later as the voucher's book.
        Dim cus = NewCustomer(), cl = "CL" & cus, book = NewBook("เงินสด")
        Behind.Scalar("insert into TB_Project (PJ_ID,PJ_Name) values (@p0,@p0)", "PJ" & cus)
        Behind.Scalar("insert into TB_Home (H_ID,H_Name,PJ_ID) values (@p0,@p0,@p1)", "H" & cus, "PJ" & cus)
        Behind.Scalar("insert into TB_Dealer (DL_ID,DL_Name) values (@p0,@p1)", "T" & cus, "ช่าง " & cus)
        ' The claim header holds 500 for parts and 300 for service, matching its lines: 2 × 150 +
        ' 1 × 200 = 500 and 2 × 100 + 1 × 100 = 300.
        Behind.Scalar("insert into TB_Claim (CL_ID,CL_Date,Cus_ID,PJ_ID,Home_ID,DL_ID,CL_Remark,Total_Price,Total_PriceSV) values (@p0,GETDATE(),@p1,@p2,@p3,@p4,'',500,300)", cl, cus, "PJ" & cus, "H" & cus, "T" & cus)
        Behind.Scalar("insert into TB_Claim_Sub (CL_ID,Prd_Name,Prd_Unit,Prd_Qty,Prd_Price,Prd_PriceSV) values (@p0,'ท่อ PVC','เส้น',2,150,100),(@p0,'ก๊อกน้ำ','ตัว',1,200,100)", cl)
        Dim list = Open(Of frm_cash_create_from_billClaim)(Function(m) m.btn_service_claim_payment, Function(m) m.btn_paid_service)
        Dim row = RowOf(list.DataGridView1, 3, cl)
        ' Column 8 lists the claim's item names joined with vbCr, and column 12 shows the 800.00
        ' total, 500 + 300.
        Assert.Equal({"ก๊อกน้ำ" & vbCr & "ท่อ PVC", "800.00"}, Ui.Run(Function() {CStr(list.DataGridView1.Rows(row).Cells(8).Value), CStr(list.DataGridView1.Rows(row).Cells(12).Value)}))
        ClickCell(list.DataGridView1, 0, row)
        Ui.WaitFor(Function(f) Ui.Run(Function() list.ContextMenuStrip1.Visible), "menu")
        Ui.Post(Sub() list.Btn_Open_Edit.PerformClick())
        ' The voucher form opens with the claim's 800.00 already filled in as its total.
        Dim ex = Ui.WaitFor(Of frm_cash_expense_create)()
        Assert.Equal("800.00", Ui.Run(Function() ex.txt_total_amount.Text))
        Ui.Run(Sub() ex.Combo_MybookName.Text = "บัญชี " & book & " บางนา")
        Dim number = Ui.Run(Function() ex.Txt_bill_Number.Text)
        Ui.Post(Sub() ex.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        ' The stored voucher must carry the technician as supplier, the chosen book through the
        ' bookid join, and the claim id as ref_number.
        Assert.Equal("800.00|T" & cus & "|" & book, CStr(Behind.Scalar("select format(total_amount,'0.00')+'|'+supplier_id+'|'+b.Book_ID from tbl_cash_expense_header h join TB_Book_Bank b on b.bookid=h.mybook_id where expense_number=@p0 and ref_number=@p1", number, cl)))
        ' The list's column 13 for the claim's row then shows the claim id as the voucher
        ' reference.
        Ui.WaitFor(Function(f) f Is list AndAlso Ui.Run(Function() CStr(list.DataGridView1.Rows(RowOf(list.DataGridView1, 3, cl)).Cells(13).Value)) = cl, "voucher reference")
    End Sub

    Private Shared Function RowWith(grid As DataGridView, value As String) As Integer
        ' Returns the first row in which any cell equals value. It is used where the test names no
        ' column. First throws when nothing matches.
        Return Ui.Run(Function() grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) CStr(c.Value) = value)).Index)
    End Function

    <Fact>
    Public Sub Supplier_invoice_prints_its_supplier_lines_and_totals()
        Dim dealer = "FD" & Guid.NewGuid().ToString("N").Substring(0, 8), number = "AP" & dealer
        Dim po = NewCreditPO(dealer)
        ' The header repeats the PO's figures: 140 VAT and a total of 2,140.
        Dim iv = CInt(Behind.Scalar("insert into tbl_invoice_Header_ap (invoice_number,invoice_date,created_by,po_id,supplier_id,invoice_no,amount_due,due_date,remark,discount_amount,vat_type,vat_percent,vat_amount,total_amount) values (@p0,GETDATE(),@p1,@p2,@p3,@p4,2140,DATEADD(day,30,GETDATE()),'',0,0,7,140,2140); select SCOPE_IDENTITY()",
                                    number, "ผู้ดูแล ระบบ", po, dealer, "INV-" & dealer))
        ' The invoice lines are copied from the PO's lines, so the invoice has the same two items.
        Behind.Scalar("insert into tbl_invoice_item_ap (invoice_id,po_item_id,product_id,quantity,unit_price,unit_service_cost,discount_amount) select @p0,po_item_id,product_id,quantity,unit_price,unit_service_cost,discount_amount from tbl_PO_item where po_id=@p1", iv, po)
        Dim list = Open(Of frm_invoice_AP_bill_list)(Function(m) m.btn_AP_invoice, Function(m) m.btn_AP_invoice_suppiler)
        Ui.ClickCell(list.DataGridView1, 2, RowWith(list.DataGridView1, number)).WaitOne()
        Ui.Post(Sub() list.Btn_po_Print.PerformClick())
        ' The expected parts assume that the preview text puts consecutive cells on separate
        ' lines. Empty strings stand for empty cells between them.
        Dim text = ReportsTests.PreviewText()
        ' Line totals are 2 × 500 = 1,000 and 1 × 1,000 = 1,000, giving a sum of 2,000, VAT of 140
        ' and a net of 2,140.
        For Each part In {number, "ผู้จำหน่าย" & vbLf & "ร้าน " & dealer, "INV-" & dealer, Join({"P1", "", "", "2.00", "500.00", "0.00", "0.00", "1,000.00"}, vbLf),
                          Join({"P2", "", "", "1.00", "1,000.00", "0.00", "0.00", "1,000.00"}, vbLf), "รวมเงิน" & vbLf & "2,000.00", "ภาษีมูลค่าเพิ่ม" & vbLf & "140.00", "ยอดสุทธิ" & vbLf & "2,140.00"}
            Assert.Contains(part, text)
        Next
    End Sub

    <Fact>
    Public Sub Supplier_invoice_edited_with_an_emptied_quantity_keeps_its_stored_lines()
        Dim dealer = "FD" & Guid.NewGuid().ToString("N").Substring(0, 8), number = "AP" & dealer
        Dim po = NewCreditPO(dealer)
        Dim iv = CInt(Behind.Scalar("insert into tbl_invoice_Header_ap (invoice_number,invoice_date,created_by,po_id,supplier_id,invoice_no,amount_due,due_date,remark,discount_amount,vat_type,vat_percent,vat_amount,total_amount) values (@p0,GETDATE(),@p1,@p2,@p3,@p4,2140,DATEADD(day,30,GETDATE()),'',0,0,7,140,2140); select SCOPE_IDENTITY()",
                                    number, "ผู้ดูแล ระบบ", po, dealer, "INV-" & dealer))
        Behind.Scalar("insert into tbl_invoice_item_ap (invoice_id,po_item_id,product_id,quantity,unit_price,unit_service_cost,discount_amount) select @p0,po_item_id,product_id,quantity,unit_price,unit_service_cost,discount_amount from tbl_PO_item where po_id=@p1", iv, po)
        Dim list = Open(Of frm_invoice_AP_bill_list)(Function(m) m.btn_AP_invoice, Function(m) m.btn_AP_invoice_suppiler)
        Ui.ClickCell(list.DataGridView1, 2, RowWith(list.DataGridView1, number)).WaitOne()
        Ui.Post(Sub() list.Btn_po_Edit.PerformClick())
        Dim ed = Ui.WaitFor(Of frm_invoice_AP_create_bill)()
        ' Returns the line count and the quantity sum, for example "2 3" for two lines with
        ' quantities 2 and 1. The format "0.##" drops trailing zeros.
        Dim lines = Function() CInt(Behind.Scalar("select count(*) from tbl_invoice_item_ap where invoice_id=@p0", iv)) & " " & CDec(Behind.Scalar("select coalesce(sum(quantity),0) from tbl_invoice_item_ap where invoice_id=@p0", iv)).ToString("0.##")
        ' The user empties the first line's quantity and saves: the save stops, the stored lines stay and the form stays open.
        Ui.Post(Sub() Ui.EditCell(ed.DataGridView1_insert_invoice, 0, 5, ""))
        Ui.AnswerMessage()
        Ui.Post(Sub() ed.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.StartsWith("ไม่สามารถบันทึกข้อมูลรายการได้ !", Ui.AnswerMessage())
        ' Both stored lines are unchanged after the refused save, and the form is still open.
        Assert.Equal("2 3", lines())
        Assert.True(Ui.Run(Function() ed.Visible))
        Ui.EditCell(ed.DataGridView1_insert_invoice, 0, 5, "3")
        Ui.Post(Sub() ed.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ไขข้อมูลสำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        ' With the first quantity now 3, the sum is 3 + 1 = 4 across the same two lines.
        Assert.Equal("2 4", lines())
    End Sub

    <Fact>
    Public Sub Supplier_invoice_on_two_vouchers_is_listed_and_totalled_once()
        Dim dealer = "FD" & Guid.NewGuid().ToString("N").Substring(0, 8), number = "AP" & dealer
        Behind.Scalar("insert into TB_Dealer (DL_ID,DL_Name,DL_Credit) values (@p0,@p1,'30')", dealer, "ร้าน " & dealer)
        Dim iv = CInt(Behind.Scalar("insert into tbl_invoice_Header_ap (invoice_number,invoice_date,supplier_id,invoice_no,amount_due,due_date,total_amount) values (@p0,GETDATE(),@p1,@p0,2140,DATEADD(day,30,GETDATE()),2140); select SCOPE_IDENTITY()", number, dealer))
        ' The same invoice sits on two payment headers, one pending and one paid.
        For Each status In {"รออนุมัติ", "ชำระแล้ว"}
            Dim pm = CInt(Behind.Scalar("insert into tbl_payment_header (payment_number,payment_status) values (@p0,@p1); select SCOPE_IDENTITY()", "PM" & status & dealer, status))
            Behind.Scalar("insert into tbl_payment_item (payment_id,invoice_id) values (@p0,@p1)", pm, iv)
        Next
        Dim list = Open(Of frm_invoice_AP_bill_list)(Function(m) m.btn_AP_invoice, Function(m) m.btn_AP_invoice_suppiler)
        Ui.Run(Sub()
                   list.combo_dealer_Name.Text = "ร้าน " & dealer
                   ' The list is filtered by the dealer's name and reloaded directly.
                   list.Search_Data_To_DataGridView1()
               End Sub)
        Dim rows = Ui.Run(Function() list.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(5).Value) & "|" & CStr(r.Cells(6).Value) & "|" & CStr(r.Cells(16).Value)).ToList())
        ' The invoice row shows 2,140.00, and the total row at the end also shows 2,140.00, not
        ' 4,280.00 as one row per voucher would give.
        Assert.Equal({number & "|ร้าน " & dealer & "|2,140.00", "|รวมทั้งหมด |2,140.00"}, {rows.First(), rows.Last()})
        Assert.Equal(1, rows.Where(Function(r) r.StartsWith(number)).Count())
    End Sub

    <Fact>
    Public Sub Cash_bill_prints_its_supplier_lines_and_totals()
        Behind.OpenMain()
        ' dl is a nine-digit number below 1,000,000,000, so CInt(dl) fits an Integer.
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 8), dl = CStr(New Random().Next(100000000, 999999999))
        Behind.Scalar("insert into TB_Dealer (DL_ID,DL_Name,DL_Taxid) values (@p0,@p1,'0105500000001')", dl, "ร้าน " & u)
        ' Two expense items with tag-suffixed codes. Their identities feed the cash lines below.
        Dim items = {"ปูน", "ทราย"}.Select(Function(n) CInt(Behind.Scalar("insert into tbl_expense_category_item (item_code,item_name,item_unit) values (@p0,@p1,'ถุง'); select SCOPE_IDENTITY()", n & u, n))).ToList()
        Dim cash = CInt(Behind.Scalar("insert into tbl_cash_Header (cash_number,cash_date,created_by,supplier_id,remark,discount_amount,vat_type,vat_percent,vat_amount,total_amount,withholding_percen,withholding_amount,total_after_withholding) values (@p0,@p1,@p2,@p3,'',0,0,7,63,963,0,0,963); select SCOPE_IDENTITY()",
                                      "CS" & u, Today, "ผู้ดูแล ระบบ", CInt(dl)))
        ' The lines are 3 × 100 = 300 and 2 × 300 = 600, making 900 before VAT. 7 % of 900 is 63,
        ' and 900 + 63 = 963.
        Behind.Scalar("insert into tbl_cash_item (cash_id,item_id,quantity,unit_price,unit_discount) values (@p0,@p1,3,100,0),(@p0,@p2,2,300,0)", cash, items(0), items(1))
        Dim list = Ui.Run(Function()
                              ' The list is opened from its default instance and searched directly
                              ' instead of through the menu.
                              Dim f = ElvoVio._0._0.My.MyProject.Forms.frm_cash_bill_list
                              f.Show()
                              f.Search_Data_To_DataGridView1()
                              Return f
                          End Function)
        Ui.ClickCell(list.DataGridView1, 2, RowWith(list.DataGridView1, "CS" & u)).WaitOne()
        Ui.Post(Sub() list.Btn_Print.PerformClick())
        Dim text = ReportsTests.PreviewText()
        ' The list is closed once the preview text has been read.
        Ui.Run(Sub() list.Close())
        For Each part In {"CS" & u, "ผู้จำหน่าย" & vbLf & "ร้าน " & u, Join({"ปูน" & u, "ปูน", "ถุง", "3.00", "100.00", "0.00", "300.00"}, vbLf),
                          Join({"ทราย" & u, "ทราย", "ถุง", "2.00", "300.00", "0.00", "600.00"}, vbLf), "รวมเงิน" & vbLf & "900.00", "ภาษีมูลค่าเพิ่ม" & vbLf & "63.00", "ยอดรวมสุทธิ" & vbLf & "963.00"}
            Assert.Contains(part, text)
        Next
    End Sub
    <Fact>
    Public Sub Receipt_keeps_a_quantity_of_two_and_a_half_and_asks_for_a_numeric_VAT_rate()
        Dim cus = NewCustomer(), book = NewBook("ออมทรัพย์"), re = "RE" & cus
        Behind.Scalar("insert into TB_Reservation (Re_ID,Re_date,Cus_ID,PJ_Name,Home_name,Home_Detail,Re_Price) values (@p0,GETDATE(),@p1,'โครงการ ก','A-2','บ้านเดี่ยว',1000)", re, cus)
        Dim list = Open(Of frm_receipt_Bil_List)(Function(m) m.btn_create_receipt_lit, Function(m) m.btn_create_receipt)
        Ui.Post(Sub() list.Btn_Open.PerformClick())
        Dim rc = Ui.WaitFor(Of frm_receipt_create)()
        Ui.Post(Sub() rc.Txt_Cus_ID.PerformClick(Nothing))
        PickCustomer(cus)
        Ui.WaitFor(Function(f) f Is rc AndAlso Ui.Run(Function() rc.Txt_Cus_ID.Text) = cus, "customer")
        Ui.Post(Sub() rc.Txt_Bil_ID_Form_Service.PerformClick(Nothing))
        Dim sb = Ui.WaitFor(Of frm_receipt_selece_fom_Bil)()
        ClickCell(sb.DataGridView1, ColOf(sb.DataGridView1, "เลือก"), RowOf(sb.DataGridView1, 5, re))
        Ui.WaitFor(Function(f) f Is rc AndAlso Ui.Run(Function() rc.Txt_Bil_ID_Form_Service.Text) = re, "bill")
        ' The user types 2.5 into the line's quantity and empties the VAT rate box.
        Ui.Run(Sub()
                   ' The quantity cell gets 2.5. OnCellEndEdit then raises CellEndEdit for column
                   ' 4 of row 0, as leaving the cell would.
                   rc.DataGridView1.Rows(0).Cells(4).Value = "2.5"
                   GetType(DataGridView).GetMethod("OnCellEndEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(rc.DataGridView1, {New DataGridViewCellEventArgs(4, 0)})
                   If rc.Txt_Bil_ID.Text = "" Then rc.Txt_Bil_ID.PerformClick(Nothing)
                   rc.Combo_EM_Money.Text = "ผู้ดูแล ระบบ"
                   rc.Combo_Book_Name.Focus()
                   rc.Combo_Book_Name.SelectedIndex = rc.Combo_Book_Name.Items.IndexOf("บัญชี " & book & " บางนา")
                   ' The VAT rate box is emptied, so the save below is refused.
                   rc.Combo_Vat_Persen.Text = ""
                   rc.CheckEdit_Print_Poppy.Checked = False
               End Sub)
        ' The total quantity keeps the half and shows 2.50.
        Assert.Equal("2.50", Ui.Run(Function() rc.Txt_Total_Qty.Text))
        Ui.Post(Sub() rc.btn_Save.PerformClick())
        Assert.Equal("กรุณาระบุภาษีเป็นตัวเลข !", Ui.AnswerMessage())
        Ui.Run(Sub() rc.Combo_Vat_Persen.Text = "7")
        Dim bil = Ui.Run(Function() rc.Txt_Bil_ID.Text)
        Ui.Post(Sub() rc.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        ' The stored quantity is 2.5, not a whole number.
        Assert.Equal(2.5D, CDec(Behind.Scalar("select Bil_Tax_Qty from tbl_receipt where Bil_Tax_ID=@p0 and Bil_Tax_SaleID=@p1", bil, re)))
    End Sub

    <Fact>
    Public Sub Supplier_invoice_on_two_vouchers_prints_each_line_once()
        Dim dealer = "FD" & Guid.NewGuid().ToString("N").Substring(0, 8), number = "AP" & dealer
        Dim po = NewCreditPO(dealer)
        Dim iv = CInt(Behind.Scalar("insert into tbl_invoice_Header_ap (invoice_number,invoice_date,created_by,po_id,supplier_id,invoice_no,amount_due,due_date,remark,discount_amount,vat_type,vat_percent,vat_amount,total_amount) values (@p0,GETDATE(),@p1,@p2,@p3,@p4,2140,DATEADD(day,30,GETDATE()),'',0,0,7,140,2140); select SCOPE_IDENTITY()",
                                    number, "ผู้ดูแล ระบบ", po, dealer, "INV-" & dealer))
        Behind.Scalar("insert into tbl_invoice_item_ap (invoice_id,po_item_id,product_id,quantity,unit_price,unit_service_cost,discount_amount) select @p0,po_item_id,product_id,quantity,unit_price,unit_service_cost,discount_amount from tbl_PO_item where po_id=@p1", iv, po)
        For Each status In {"รออนุมัติ", "ชำระแล้ว"}
            Dim pm = CInt(Behind.Scalar("insert into tbl_payment_header (payment_number,payment_status) values (@p0,@p1); select SCOPE_IDENTITY()", "PM" & status & dealer, status))
            Behind.Scalar("insert into tbl_payment_item (payment_id,invoice_id) values (@p0,@p1)", pm, iv)
        Next
        Dim list = Open(Of frm_invoice_AP_bill_list)(Function(m) m.btn_AP_invoice, Function(m) m.btn_AP_invoice_suppiler)
        Ui.ClickCell(list.DataGridView1, 2, RowWith(list.DataGridView1, number)).WaitOne()
        Ui.Post(Sub() list.Btn_po_Print.PerformClick())
        ' line is the P1 line as it is laid out in the preview.
        Dim text = ReportsTests.PreviewText(), line = Join({"P1", "", "", "2.00", "500.00", "0.00", "0.00", "1,000.00"}, vbLf)
        ' Counts the occurrences as the length removed over the line's length. One copy gives 1; a
        ' line printed once per voucher would give 2.
        Assert.Equal(1, (text.Length - text.Replace(line, "").Length) \ line.Length)
    End Sub

    <Fact>
    Public Sub Book_entry_notify_sends_the_balance_of_the_shops_own_book()
        Dim main = Behind.OpenMain()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8), shop = "S" & tag, book = "บัญชี " & tag
        ' The shop id and its token are unique to this run, so the log can be searched for this
        ' send alone.
        Behind.Scalar("insert into Tb_Program_Setting (Shop_ID, Token) values (@p0, @p1)", shop, "tok" & tag)
        ' The shop's book took 5,000.25 and paid 1,200; another shop has a book of the same name that took 1,000.
        Behind.Scalar("insert into tb_Book_Bank (Bills, Book_Name, Type, T_M_RCV, T_M_Pay, Shop_ID) values (@p0, @p1, N'รายรับ', 5000.25, 0, @p2), (@p3, @p1, N'รายจ่าย', 0, 1200, @p2), (@p4, @p1, N'รายรับ', 1000, 0, 'S_other')",
                      "R" & tag, book, shop, "P" & tag, "O" & tag)
        ' The test shop id goes into the main form's status label, and the book is chosen by name.
        ' The balance sent must be 5,000.25 − 1,200 = 3,800.25, leaving out the other shop's
        ' 1,000, which would have made it 4,800.25.
        Dim f = Ui.Run(Function()
                           main.StatusLbl_Shop_ID.Text = shop
                           Dim x = ElvoVio._0._0.My.MyProject.Forms.frm_insert_Mouney
                           x.Combo_BK_Name.Text = book
                           Return x
                       End Function)
        Ui.Post(Sub() f.Save_Monney_ToolStripMenuItem.PerformClick())
        ' Waits, with a limit of 30, for the fixture's log file to hold a send that carries this
        ' token.
        Ui.WaitUntil(Function() IO.File.Exists(AppFixture.LineLog) AndAlso IO.File.ReadAllText(AppFixture.LineLog).Contains("token=tok" & tag), 30)
        ' The fixture's own shop id is put back into the label for later tests.
        Ui.Run(Sub() main.StatusLbl_Shop_ID.Text = Behind.ShopID)
        Dim sent = IO.File.ReadAllText(AppFixture.LineLog)
        Assert.Contains("token=tok" & tag, sent)
        ' Only the text after this token is searched, so an earlier send in the log cannot satisfy
        ' the check.
        Assert.Contains("ยอดเงินคงเหลือ> 3,800.25 บาท", sent.Substring(sent.IndexOf("token=tok" & tag)))
    End Sub

    <Fact>
    Public Sub Pawn_term_saved_again_with_an_empty_price_keeps_its_stored_row()
        Dim main = Behind.OpenMain()
        ' The label gets the fixture's shop id, which the seeded term row also uses.
        Ui.Run(Sub() main.StatusLbl_Shop_ID.Text = Behind.ShopID)
        Dim bil = "J" & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' A stored term row with a price of 500, which the failed save below must leave in place.
        Behind.Scalar("insert into tb_Jumnum_Sub (Bil_ID, Level_ID, Shop_ID, Prd_Price) values (@p0, '1', @p1, 500)", bil, Behind.ShopID)
        ' The default form instances get the bill id, level 1 and an empty price before the save
        ' is called.
        Ui.Run(Sub()
                   ElvoVio._0._0.My.MyProject.Forms.Ad_New_Jumnum.txt_Bil_ID.Text = bil
                   ElvoVio._0._0.My.MyProject.Forms.Ad_New_Jumnum_Level.txt_Count_Level_ID.Text = "1"
                   ElvoVio._0._0.My.MyProject.Forms.Ad_New_Jumnum_Level.Txt_Prd_Price.Text = ""
               End Sub)
        ' The save stops on the empty price, and the term row it was to replace stays.
        Assert.ThrowsAny(Of Exception)(Sub() Ui.Run(Sub() ElvoVio._0._0.My.MyProject.Forms.Ad_New_Jumnum.insert_into_tb_Jumnum_Sub()))
        ' After the save throws, the stored price is still 500.
        Assert.Equal(500D, CDec(Behind.Scalar("select Prd_Price from tb_Jumnum_Sub where Bil_ID=@p0", bil)))
    End Sub
End Class
