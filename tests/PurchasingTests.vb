''' <summary>
''' Drives the purchasing, stock and order screens end to end. Each test seeds rows straight into
''' the database through Behind.Scalar with fresh Uid keys, opens a form from the main menu or a
''' My.Forms default instance, acts on it through Ui, and checks the screen, the saved rows or both.
''' Clicks that raise a message box or another form are sent with Ui.Post, so the test can then
''' answer with Ui.AnswerMessage or fetch the form with Ui.WaitFor; reads and field edits go through
''' Ui.Run. The xUnit collection attribute shares one AppFixture across its tests and keeps them
''' from running in parallel.
''' </summary>
<Collection("App")>
Public Class PurchasingTests
    Public Sub New(app As AppFixture)
        ' Dialogs left open by an earlier test of the shared app are closed first, so that WaitFor
        ' and AnswerMessage in this test meet only what this test opens.
        Ui.CloseDialogs()
    End Sub

    ''' <summary>
    ''' Expands the purchase menu group, and its purchase-order sub-group unless inOrders is False,
    ''' so that the button picked by element can be clicked. It then waits for a form of type T. The
    ''' supplier list passes False because its button is not under the order sub-group.
    ''' </summary>
    Private Shared Function Open(Of T As Form)(element As Func(Of Frm_main, Object), Optional inOrders As Boolean = True) As T
        Dim main = Behind.OpenMain()
        Ui.Run(Sub()
                   main.group_menu_purchase.Expanded = True
                   If inOrders Then main.btn_open_purorder.Expanded = True
               End Sub)
        Ui.ClickElement(main, element(main))
        Return Ui.WaitFor(Of T)()
    End Function

    ''' <summary>
    ''' Keeps the first 8 of the 32 hex digits of a new GUID's "N" form, so Uid("PJ") gives "PJ"
    ''' plus 8 hex characters and Uid("") gives just the 8. This is short enough for code columns,
    ''' yet distinct enough that the rows of one run don't meet those of another.
    ''' </summary>
    Private Shared Function Uid(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    Private Shared Function Column(grid As DataGridView, index As Integer) As List(Of String)
        ' Reads one column of every row on the UI thread. Convert.ToString turns an empty cell
        ' into "", so IndexOf on the result never fails on a null cell.
        Return Ui.Run(Function() grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(index).Value)).ToList())
    End Function

    ''' <summary>The row that shows value in the column, once the list has drawn it (a list redraws when it regains focus).</summary>
    Private Shared Function RowOf(grid As DataGridView, col As Integer, value As String) As Integer
        ' Stays -1 until a poll finds the value; WaitUntil retries the whole read each time, so
        ' rows drawn later are picked up.
        Dim row = -1
        Ui.WaitUntil(Function()
                         row = Column(grid, col).IndexOf(value)
                         Return row >= 0
                     End Function)
        Return row
    End Function

    ''' <summary>Picks a list item as a user does (the forms act only on a focused list).</summary>
    Private Shared Sub Pick(box As ComboBox, item As String)
        Ui.Run(Sub()
                   ' Focus is given before the selection changes, because the forms' handlers
                   ' react only while the list is focused.
                   box.Focus()
                   box.SelectedItem = item
               End Sub)
    End Sub

    ''' <summary>A supplier, a material (standard and maximum price) and an approved requisition of it for a new project and house.</summary>
    Private Shared Function SeedRequisition(qty As Integer, price As Decimal) As (pj As String, h As String, prd As String, dl As String, mr As String, material As String)
        ' material is left empty here and filled only after the item row exists, because its id is
        ' read back from the item row rather than chosen by the test.
        Dim s = (pj:=Uid("PJ"), h:=Uid("H"), prd:=Uid("P"), dl:=Uid("DL"), mr:=Uid("MR"), material:="")
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name) values (@p0, @p0)", s.pj)
        Behind.Scalar("insert into TB_Home (H_ID, H_Name, PJ_ID) values (@p0, @p0, @p1)", s.h, s.pj)
        ' Standard price 100 and maximum price 120 are what the price-audit test measures its
        ' three orders against.
        Behind.Scalar("insert into TB_Product (P_ID, P_Name, P_GrName, P_Unit, P_Price, P_Price_max) values (@p0, @p0, @p1, @p2, 100, 120)", s.prd, "ปูน", "ถุง")
        Behind.Scalar("insert into TB_Dealer (DL_ID, DL_Name, DL_Group, DL_CreditM) values (@p0, @p0, @p1, 1000)", s.dl, "วัสดุ")
        ' The header insert returns SCOPE_IDENTITY, the new mr_id, which ties the item row to this
        ' header. The header is stored with the approved status text so the requisition screens
        ' list it.
        Dim mrId = Behind.Scalar("insert into tbl_MR_Header (mr_number, mr_date, request_date, pj_id, h_id, mr_status) values (@p0, @p1, @p1, @p2, @p3, @p4); select SCOPE_IDENTITY()",
                                 s.mr, Today, s.pj, s.h, "อนุมัติ")
        Behind.Scalar("insert into tbl_MR_item (mr_id, product_id, quantity, unit_price, unit_service_cost) values (@p0, @p1, @p2, @p3, 0)", CInt(mrId), s.prd, qty, price)
        s.material = CStr(Behind.Scalar("select material_id from tbl_MR_item where mr_id=@p0", CInt(mrId)))
        ' The user's username and last name are the project id, so the approver list later offers
        ' the fixed first name, a space and s.pj. This is the text that the tests Pick from
        ' combo_approved_by.
        Behind.Scalar("insert into tb_User_Account (Username, FirstName, LastName, Classified) values (@p0, @p1, @p0, @p2)", s.pj, "หัวหน้า", "หัวหน้าควบคุมงาน")
        Return s
    End Function

    ''' <summary>Presses the PO form's supplier button and double-clicks the supplier in frm_Dealer_Select.</summary>
    Private Shared Sub ChooseDealer(po As frm_PO_Create_bill, id As String)
        ' Posted rather than run, so the test thread is free to wait for the supplier form that
        ' the button opens.
        Ui.Post(Sub() po.Txt_Bil_DL_ID.PerformClick(po.Txt_Bil_DL_ID.Properties.Buttons(0)))
        Dim sel = Ui.WaitFor(Of frm_Dealer_Select)()
        Ui.Run(Sub()
                   sel.txt_Search.Text = id
                   ' Searching by the supplier's unique id narrows the list, so item 0 is that
                   ' supplier.
                   sel.Search_Data()
                   sel.ListView1.Items(0).Selected = True
                   sel.ListView1.Items(0).Focused = True
                   ' The protected OnDoubleClick is invoked by reflection to raise DoubleClick as
                   ' a user would. Item 0 is selected and focused first, so the handler reads that
                   ' supplier.
                   GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(sel.ListView1, {EventArgs.Empty})
               End Sub)
    End Sub

    ''' <summary>
    ''' Raises CellClick through the protected OnCellClick on the UI thread. This helper takes the
    ''' row before the column, while Ui.ClickCell as used below takes the column first.
    ''' DataGridViewCellEventArgs itself is built column first.
    ''' </summary>
    Private Shared Sub ClickCell(grid As DataGridView, row As Integer, col As Integer)
        Ui.Run(Sub() GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(col, row)}))
    End Sub

    ''' <summary>A purchase order of two units of a product (as the PO form saves it).</summary>
    Private Shared Sub SeedOrder(prd As String, dl As String, price As Decimal, Optional pj As String = Nothing, Optional h As String = Nothing)
        ' Two units at the given price, 7 percent VAT and no discount, under the approved status.
        ' pj and h are left as Nothing unless a test needs the order tied to a project and house.
        Dim id = Behind.Scalar("insert into tbl_PO_Header (po_number, po_date, po_supplier_id, po_status, pj_id, h_id, type_payment, vat_percent, vat_type, discount_amount) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, 7, 0, 0); select SCOPE_IDENTITY()",
                               Uid("PO"), Today, dl, "อนุมัติ", pj, h, "เครดิต")
        Behind.Scalar("insert into tbl_PO_item (material_id, po_id, product_id, quantity, unit_price, unit_service_cost, discount_amount) values (@p0, @p1, @p2, 2, @p3, 0, 0)", Uid("M"), CInt(id), prd, price)
    End Sub

    <Fact>
    Public Sub Supplier_is_added_with_its_credit_limit_and_shown_in_the_list()
        ' False: the supplier button is opened without expanding the purchase-order sub-group.
        Dim list = Open(Of frm_Dealer_List)(Function(m) m.btn_suppiler, False)
        Ui.Post(Sub() list.Btn_Open.PerformClick())
        Dim ad = Ui.WaitFor(Of frm_Dealer_ad)()
        Dim id = Ui.Run(Function()
                            ' The button on txt_ID fills in a new supplier id, which is read back
                            ' and used as the key for every later check.
                            ad.txt_ID.PerformClick(ad.txt_ID.Properties.Buttons(0))
                            Return ad.txt_ID.Text
                        End Function)
        Ui.Run(Sub()
                   ad.Txt_SmartCard_ID.Text = "1100000000001"
                   ad.Txt_Add1.Text = "1" : ad.Txt_Add2.Text = "2" : ad.Txt_Add6.Text = "กทม" : ad.Txt_Add7.Text = "ไทย" : ad.Txt_Post_ID.Text = "10100"
                   ad.Txt_Credit_Day.Text = "30" : ad.Txt_Credit_Money.Text = "50000"
               End Sub)
        Ui.Post(Sub() ad.btn_Save.PerformClick())
        ' The first save is made without the name field, so the form's required-field message is
        ' expected before any confirmation.
        Assert.Equal("กรุณา ใส่ข้อมูล Name - Lastname !", Ui.AnswerMessage())
        Ui.Run(Sub() ad.txt_Name_Last.Text = "ร้านวัสดุ " & id)
        Ui.Post(Sub() ad.btn_Save.PerformClick())
        ' Answers the save confirmation; the next message is the success notice.
        Ui.AnswerMessage("Yes")
        Assert.Equal("เพิ่มข้อมูล สำเร็จ", Ui.AnswerMessage())
        Assert.Equal(50000D, CDec(Behind.Scalar("select DL_CreditM from TB_Dealer where DL_ID=@p0", id)))
        Ui.CloseDialog(ad)
        ' Column 3 holds the supplier id and column 13 the credit limit, shown with thousands
        ' separators and two decimals, so 50000 reads "50,000.00".
        Dim row = Column(list.DataGridView1, 3).IndexOf(id)
        Assert.Equal("50,000.00", Ui.Run(Function() list.DataGridView1.Rows(row).Cells(13).Value))
        ' The limit is changed behind the form, so the edit form can show 75000 only if it reloads
        ' the row from the database rather than reusing what was typed.
        Behind.Scalar("update TB_Dealer set DL_CreditM=75000 where DL_ID=@p0", id)
        ClickCell(list.DataGridView1, row, 0)
        Ui.Post(Sub() list.Btn_Open_Edit.PerformClick())
        ' The edit button reuses the same form instance that added the supplier.
        Assert.Same(ad, Ui.WaitFor(Of frm_Dealer_ad)())
        Assert.Equal(75000D, CDec(Ui.Run(Function() ad.Txt_Credit_Money.Text)))
        Ui.Run(Sub() ad.Close())
    End Sub

    <Fact>
    Public Sub Requisitioned_material_is_turned_into_a_purchase_order()
        ' 10 units at 150 make the single PO line total of 1,500.00 checked below.
        Dim s = SeedRequisition(10, 150D)
        Dim check = Open(Of frm_PO_check_prd_mr)(Function(m) m.btn_check_produck_mr)
        Pick(check.combo_PJ_Name, s.pj)
        Pick(check.combo_H_Home, s.h)
        ' Column 4 holds the requisition number and column 13 the tick box used to choose the row
        ' for ordering.
        Dim row = Column(check.DataGridView1_Select, 4).IndexOf(s.mr)
        Assert.True(row >= 0)
        Ui.Run(Sub() check.DataGridView1_Select.Rows(row).Cells(13).Value = True)
        ' The user comes back to the screen, e.g. from another window (Windows raises Activated then; Mono does not for a tabbed child): the project and the tick stay.
        Ui.Run(Sub() GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(check, {EventArgs.Empty}))
        ' The project combo and the tick are joined into one string so both survive the Activated
        ' call in a single assertion.
        Assert.Equal(s.pj & " True", Ui.Run(Function() check.combo_PJ_Name.Text & " " & CStr(check.DataGridView1_Select.Rows(row).Cells(13).Value)))
        Ui.Post(Sub() check.Btn_Confirm.PerformClick())
        Ui.AnswerMessage("Yes")
        Dim po = Ui.WaitFor(Of frm_PO_Create_bill)()
        ' Column 10 of the new PO line is its amount: 10 × 150 = 1,500.00.
        Assert.Equal("1,500.00", Ui.Run(Function() Convert.ToString(po.DataGridView1_insertPO.Rows(0).Cells(10).Value)))
        Ui.Run(Sub()
                   ' Delivery date, credit payment, supplier and approver are filled before the
                   ' save.
                   po.DateTimePicker2_delivery.Value = Today.AddDays(3)
                   po.Combo_payment.Text = "เครดิต"
               End Sub)
        ChooseDealer(po, s.dl)
        Pick(po.combo_approved_by, "หัวหน้า " & s.pj)
        Ui.Post(Sub() po.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        ' Saving opens a print preview of the order; ClosePreview closes it and returns its page
        ' count text.
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        ' Sums quantity × price over this material's PO lines for this supplier, so the saved
        ' order must carry 1500 from the requisition.
        Assert.Equal(1500D, CDec(Behind.Scalar("select sum(i.quantity*i.unit_price) from tbl_PO_item i join tbl_PO_Header h on h.po_id=i.po_id where i.material_id=@p0 and h.po_supplier_id=@p1", s.material, s.dl)))
    End Sub

    <Fact>
    Public Sub Past_prices_of_a_material_are_compared_and_the_lowest_filtered()
        ' The requisition is only needed for its supplier and product; its price of 1 is not among
        ' the prices compared below.
        Dim s = SeedRequisition(1, 1D)
        Dim dl2 = Uid("DL")
        Behind.Scalar("insert into TB_Dealer (DL_ID, DL_Name) values (@p0, @p0)", dl2)
        ' The first supplier ordered at 95 and the second at 90, so the lowest is the second
        ' supplier's.
        SeedOrder(s.prd, s.dl, 95D)
        SeedOrder(s.prd, dl2, 90D)
        Dim cmp = Open(Of frm_Comparison_prd_price)(Function(m) m.btn_compare_price)
        Ui.Run(Sub()
                   cmp.txt_Search.Text = s.prd
                   cmp.Btn_Search.PerformClick()
               End Sub)
        ' Column 5 is the unit price, listed lowest first: 90.00 (dl2) before 95.00 (s.dl), with
        ' column 6 giving the matching suppliers.
        Assert.Equal({"90.00", "95.00"}, Column(cmp.DataGridView1, 5))
        Assert.Equal({dl2, s.dl}, Column(cmp.DataGridView1, 6))
        Ui.Run(Sub()
                   ' Focus first, as with Pick, so the check box's handler acts on the change.
                   cmp.CheckEdit_filter_price.Focus()
                   cmp.CheckEdit_filter_price.Checked = True
               End Sub)
        ' With the filter on, only the row with the lowest price, 90 from dl2, is left.
        Assert.Equal({dl2}, Column(cmp.DataGridView1, 6))
    End Sub

    <Fact>
    Public Sub Cash_purchase_order_is_made_from_requisitions_printed_edited_and_cancelled()
        ' 4 units at 25 give the order total of 100 checked after the save.
        Dim s = SeedRequisition(4, 25D)
        ' A bank book for the cash payment. The combo later shows it as name and location joined
        ' by a space, which is the text picked further on.
        Behind.Scalar("insert into TB_Book_Bank (Book_ID, Book_Name, Book_Loca, Book_Status, Activate5) values (@p0, @p1, @p2, @p3, '1')", "B" & s.dl, "บัญชี " & s.dl, "สาขา", "เปิดใช้")
        Dim list = Open(Of frm_PO_bill_list)(Function(m) m.btn_PO_bill_header)
        Ui.Post(Sub() list.Btn_Open_OR.PerformClick())
        Dim po = Ui.WaitFor(Of frm_PO_Create_bill)()
        Ui.Post(Sub() po.Btn_Open_ad.PerformClick())
        Dim sel = Ui.WaitFor(Of frm_PR_select_prd_fromMR)()
        Pick(sel.combo_PJ_Name, s.pj)
        Pick(sel.combo_H_Home, s.h)
        ' Ticks (column 13) the row whose column 4 holds this requisition's number.
        Ui.Run(Sub() sel.DataGridView1_Select.Rows(Column(sel.DataGridView1_Select, 4).IndexOf(s.mr)).Cells(13).Value = True)
        Ui.Post(Sub() sel.Btn_Confirm.PerformClick())
        Ui.AnswerMessage("Yes")
        ' Waits until the PO form is back in front and the selector is hidden, i.e. the
        ' requisition lines have been copied into the order.
        Ui.WaitFor(Function(f) f Is po AndAlso Not sel.Visible, "PO lines")
        ChooseDealer(po, s.dl)
        Ui.Run(Sub()
                   po.DateTimePicker2_delivery.Value = Today.AddDays(2)
                   ' Cash payment, unlike credit, is paid from a bank book, so one is picked
                   ' below.
                   po.Combo_payment.Text = "เงินสด"
               End Sub)
        Pick(po.Combo_MybookName, "บัญชี " & s.dl & " สาขา")
        Pick(po.combo_approved_by, "หัวหน้า " & s.pj)
        Ui.Post(Sub() po.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        ' The supplier is new to this test, so its only order is the one just saved.
        Dim number = CStr(Behind.Scalar("select po_number from tbl_PO_Header where po_supplier_id=@p0", s.dl))
        Assert.Equal(100D, CDec(Behind.Scalar("select sum(quantity*unit_price) from tbl_PO_item i join tbl_PO_Header h on h.po_id=i.po_id where h.po_number=@p0", number)))
        ' The list is refreshed by hand so the new order is in it; column 5 holds the order
        ' number.
        Ui.Run(Sub() list.Search_Data_To_DataGridView1())
        ClickCell(list.DataGridView1, RowOf(list.DataGridView1, 5, number), 2)
        Ui.Post(Sub() list.btn_print_pr.PerformClick())
        ' Printing the selected order from the list also yields a one-page preview.
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        ' Edit: the order shows the book it pays from and saves as it is.
        Ui.Post(Sub() list.Btn_po_Edit.PerformClick())
        po = Ui.WaitFor(Of frm_PO_Create_bill)()
        Assert.Equal("บัญชี " & s.dl & " สาขา", Ui.Run(Function() po.Combo_MybookName.Text))
        Ui.Post(Sub() po.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        ' The edit save shows its own success text, distinct from the first save's.
        Assert.Equal("แก้ไขข้อมูลสำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        ' Cancelling acts on the order still selected in the list.
        Ui.Post(Sub() list.btn_po_cancle.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("ยกเลิกรายการสำเร็จ", Ui.AnswerMessage())
        ' Cancelling removes the header row, not just its status, and the list drops the number
        ' too.
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from tbl_PO_Header where po_number=@p0", number)))
        Assert.DoesNotContain(number, Column(list.DataGridView1, 5))
    End Sub

    <Fact>
    Public Sub Order_emptied_of_its_lines_takes_the_project_of_the_new_lines()
        Dim list = Open(Of frm_PO_bill_list)(Function(m) m.btn_PO_bill_header)
        Ui.Post(Sub() list.Btn_Open_OR.PerformClick())
        Dim po = Ui.WaitFor(Of frm_PO_Create_bill)()
        ' Both requisitions are seeded before the loop starts. The first pass finds no project on
        ' the new order; the second pass finds the first project set.
        For Each s In {SeedRequisition(1, 10D), SeedRequisition(2, 20D)}
            If Ui.Run(Function() po.pj_id) <> "" Then
                ' The first project's line is deleted before the second project's line is picked.
                Ui.ClickCell(po.DataGridView1_insertPO, 1, 0).WaitOne()
                Ui.Post(Sub() po.Btn_Delete.PerformClick())
                Ui.AnswerMessage("Yes")
            End If
            Ui.Post(Sub() po.Btn_Open_ad.PerformClick())
            Dim sel = Ui.WaitFor(Of frm_PR_select_prd_fromMR)()
            Pick(sel.combo_PJ_Name, s.pj)
            Pick(sel.combo_H_Home, s.h)
            Ui.Run(Sub() sel.DataGridView1_Select.Rows(Column(sel.DataGridView1_Select, 4).IndexOf(s.mr)).Cells(13).Value = True)
            Ui.Post(Sub() sel.Btn_Confirm.PerformClick())
            Ui.AnswerMessage("Yes")
            Ui.WaitFor(Function(f) f Is po AndAlso Not sel.Visible, "PO lines")
            ' After its only line was deleted and a line of the second project was added, the
            ' order's pj_id and h_id match the second requisition, not the first.
            Assert.Equal(s.pj & " " & s.h, Ui.Run(Function() po.pj_id & " " & po.h_id))
        Next
        Ui.CloseDialog(po)
    End Sub

    <Fact>
    Public Sub Ordered_lines_are_listed_and_their_order_printed()
        Dim s = SeedRequisition(1, 1D)
        ' One order of 2 × 80 tied to the project and house, so its line total is 160.00.
        SeedOrder(s.prd, s.dl, 80D, s.pj, s.h)
        Dim lines = Open(Of frm_PO_prd_list)(Function(m) m.btn_PO_detail_item)
        Ui.Run(Sub()
                   lines.txt_Search.Text = s.prd
                   lines.Btn_Search.PerformClick()
               End Sub)
        ' Column 7 holds the product id and column 11 the line amount.
        Dim row = Column(lines.DataGridView1, 7).IndexOf(s.prd)
        Assert.Equal("160.00", Ui.Run(Function() Convert.ToString(lines.DataGridView1.Rows(row).Cells(11).Value)))
        ' Selecting the row (column 2) tells the print button which order to print.
        ClickCell(lines.DataGridView1, row, 2)
        Ui.Post(Sub() lines.btn_print.PerformClick())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
    End Sub

    <Fact>
    Public Sub Purchase_prices_are_flagged_against_standard_and_maximum_price()
        ' The product has standard price 100 and maximum 120 from SeedRequisition; the three
        ' orders below fall at, between, and above those.
        Dim s = SeedRequisition(1, 1D)
        SeedOrder(s.prd, s.dl, 100D)
        SeedOrder(s.prd, s.dl, 110D)
        SeedOrder(s.prd, s.dl, 130D)
        Dim audit = Open(Of frm_over_max_price)(Function(m) m.btn_check_price_order)
        Ui.Run(Sub()
                   audit.txt_Search.Text = s.prd
                   audit.Btn_Search.PerformClick()
               End Sub)
        ' Each row is read as price, column 11's amount over the standard, and column 12's flag
        ' text. The rows are sorted, so the check does not depend on the grid's order.
        Dim flags = Ui.Run(Function() audit.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(9).Value & " " & r.Cells(11).Value & " " & r.Cells(12).Value).OrderBy(Function(x) x).ToList())
        ' 100 is 0.00 over the standard and flagged normal; 110 is 10.00 over the standard but
        ' under the 120 cap; 130 is 30.00 over the standard and above the cap.
        Assert.Equal({"100.00 0.00 ปกติ", "110.00 10.00 เกินราคากลาง", "130.00 30.00 เกินเพดาน"}, flags)
    End Sub

    <Fact>
    Public Sub Purchase_order_prints_its_supplier_lines_and_totals()
        Dim s = SeedRequisition(1, 1D)
        Dim prd2 = Uid("P"), number = Uid("PO")
        ' A second product with name and unit but no prices, so the printed line takes its price
        ' only from the order.
        Behind.Scalar("insert into TB_Product (P_ID, P_Name, P_Unit) values (@p0, @p1, @p2)", prd2, "เหล็กเส้น", "เส้น")
        Dim id = CInt(Behind.Scalar("insert into tbl_PO_Header (po_number, po_date, po_supplier_id, po_status, pj_id, h_id, type_payment, vat_percent, vat_type, discount_amount, approved_by) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, 7, 0, 0, @p7); select SCOPE_IDENTITY()",
                                    number, Today, s.dl, "อนุมัติ", s.pj, s.h, "เครดิต", "หัวหน้า " & s.pj))
        ' Two lines: 9 × 118 = 1,062.00 and 12 × 380 = 4,560.00, summing to 5,622.00. At the 7
        ' percent set on the header that adds 393.54, for a net of 6,015.54.
        Behind.Scalar("insert into tbl_PO_item (material_id, po_id, product_id, quantity, unit_price, unit_service_cost, discount_amount) values (@p0, @p1, @p2, 9, 118, 0, 0), (@p3, @p1, @p4, 12, 380, 0, 0)", Uid("M"), id, s.prd, Uid("M"), prd2)
        Dim list = Open(Of frm_PO_bill_list)(Function(m) m.btn_PO_bill_header)
        Ui.Run(Sub() list.Search_Data_To_DataGridView1())
        ClickCell(list.DataGridView1, RowOf(list.DataGridView1, 5, number), 2)
        Ui.Post(Sub() list.btn_print_po.PerformClick())
        ' The preview's text is read as lines joined by vbLf, so each expected part lists label
        ' and value, or a line's cells, in print order.
        Dim text = ReportsTests.PreviewText()
        For Each part In {number, "ผู้จำหน่าย" & vbLf & s.dl, "ผู้อนุมัติ" & vbLf & "หัวหน้า " & s.pj, Join({s.prd, s.prd, "ถุง", "9.00", "118.00", "0.00", "0.00", "1,062.00"}, vbLf),
                          Join({prd2, "เหล็กเส้น", "เส้น", "12.00", "380.00", "0.00", "0.00", "4,560.00"}, vbLf), "รวมเงิน" & vbLf & "5,622.00", "ภาษีมูลค่าเพิ่ม" & vbLf & "393.54", "ยอดสุทธิ" & vbLf & "6,015.54"}
            Assert.Contains(part, text)
        Next
    End Sub

    <Fact>
    Public Sub Two_coils_of_one_product_ticked_together_are_refused_for_delivery_as_two_picks_are()
        Dim code = Uid("PC")
        ' A product in tbl_product, a separate table from TB_Product, used by the delivery
        ' screens.
        Dim id = CInt(Behind.Scalar("insert into tbl_product (product_code,product_name,product_group,product_unit) values (@p0,@p1,'ท่อ','เส้น'); select SCOPE_IDENTITY()", code, "ท่อ " & code))
        For Each coil In {"C1", "C2"}
            ' Two coils of the same product, each with 5 in stock, so either alone could cover the
            ' 2 asked for below.
            Behind.Scalar("insert into tbl_product_stock (bill_number,product_date,coil_number,product_id,product_location,product_weight_unit,quantity_in,product_remark) values (@p0,GETDATE(),@p1,@p2,'A1',10,5,'')", "PP" & code, coil & code, CStr(id))
        Next
        Behind.OpenMain()
        ' The My.Forms default instance is taken on the UI thread, so the test holds the very form
        ' the app shows.
        Dim dl = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_product_delivery)
        Ui.Post(Sub()
                    ' The grid is cleared before ShowDialog so lines from an earlier use of the
                    ' default instance do not remain. The pair is posted because ShowDialog does
                    ' not return until the form closes.
                    dl.Clear_datagriview()
                    dl.ShowDialog()
                End Sub)
        Ui.WaitFor(Function(f) f Is dl, "delivery")
        Ui.Post(Sub() dl.btn_admaterial_processed.PerformClick())
        Dim sel = Ui.WaitFor(Of frm_product_select_delivery)()
        Ui.Run(Sub()
                   sel.Txt_Search.Text = code
                   sel.Get_Data_To_GridView1()
                   For r = 0 To 1
                       ' Both coils get quantity 2 (column 10) and a tick (column 11), so one
                       ' product is chosen twice in one confirm.
                       sel.DataGridView1.Rows(r).Cells(10).Value = "2"
                       sel.DataGridView1.Rows(r).Cells(11).Value = True
                   Next
               End Sub)
        Ui.Post(Sub() sel.btn_confirm.PerformClick())
        ' The confirm is refused with the same already-chosen message, naming the product, that a
        ' second separate pick gets.
        Assert.Equal("รายการ (ท่อ " & code & ") คุณได้เลือกใว้แล้ว !", Ui.AnswerMessage())
        Ui.CloseDialog(sel)
        Ui.CloseDialog(dl)
    End Sub

    <Fact>
    Public Sub Delivery_bill_number_follows_a_bill_of_this_month_dated_in_the_month_before()
        Behind.OpenMain()
        ' Ensures a settings row exists and has a delivery prefix, as the program's settings form
        ' would save one.
        If CInt(Behind.Scalar("select count(*) from tbl_setting")) = 0 Then Behind.Scalar("insert into tbl_setting (product_delivery_bill_number) values ('DL')")
        Behind.Scalar("update tbl_setting set product_delivery_bill_number = 'DL' where product_delivery_bill_number is null") ' as frm_Programsetting saves it
        ' The expected number's stem: the prefix, the current two-digit year and month read with
        ' the English culture, and a hyphen.
        Dim prefix = CStr(Behind.Scalar("select top(1) product_delivery_bill_number + format(GETDATE(),'yyMM','EN') + '-' from tbl_setting"))
        ' Bill 997 is dated now and 998 a month earlier, both with this month's stem. Expecting
        ' 999 below means the 998 bill is counted even though its date falls in the month before.
        Behind.Scalar("insert into tbl_product_delivery (bill_number,bill_date) values (@p0,GETDATE()),(@p1,DATEADD(month,-1,GETDATE()))", prefix & "997", prefix & "998")
        Dim list = Ui.Run(Function()
                              Dim f = ElvoVio._0._0.My.MyProject.Forms.frm_product_delivery_list
                              f.Show()
                              Return f
                          End Function)
        Ui.Post(Sub() list.Btn_Open_New.PerformClick())
        Dim dl = Ui.WaitFor(Of frm_product_delivery)()
        Assert.Equal(prefix & "999", Ui.Run(Function() dl.txt_bill_number.Text))
        Ui.CloseDialog(dl)
        Ui.Run(Sub() list.Close())
    End Sub

    <Fact>
    Public Sub Returning_a_receipt_with_a_line_of_a_deleted_product_leaves_the_stock_of_its_other_lines()
        Behind.OpenMain()
        ' gone is never inserted into TB_Product, standing for a product deleted after it was
        ' received.
        Dim dl = Uid("DL"), bil = Uid("RC"), kept = Uid("P"), gone = Uid("P")
        Behind.Scalar("insert into TB_Dealer (DL_ID, DL_Name) values (@p0, @p0)", dl)
        Behind.Scalar("insert into TB_Product (P_ID, P_Name, P_Qty) values (@p0, @p0, 10)", kept)
        ' A receipt of 6 units worth 60 under the received status, for the shop the app runs as.
        Behind.Scalar("insert into TB_In (Bil_ID, Bil_date, Bil_DL_ID, Bil_Qty, Bil_Price, Bil_Status, Shop_ID) values (@p0, @p1, @p2, 6, 60, @p3, @p4)", bil, Today, dl, "รับเข้า", Behind.ShopID)
        For Each prd In {kept, gone} ' gone: its product was deleted after the receipt
            ' Each product gets a received line of 3 at 10.
            Behind.Scalar("insert into TB_In_Out_Sub (Bil_ID, P_ID, P_Qtyin, P_Price, P_T_Price, P_Status) values (@p0, @p1, 3, 10, 30, @p2)", bil, prd, "รับเข้า")
        Next
        Dim list = Ui.Run(Function()
                              Dim f = ElvoVio._0._0.My.MyProject.Forms.frm_Recive_List
                              f.Show()
                              Return f
                          End Function)
        ' Clicks column 3 of the row whose column 3 holds the receipt id, and waits for the click
        ' to be handled before the return is asked for.
        Ui.ClickCell(list.DataGridView1, 3, RowOf(list.DataGridView1, 3, bil)).WaitOne()
        Ui.Post(Sub() list.Btn_Return.PerformClick())
        Ui.AnswerMessage("Yes")
        ' The return's outcome message is answered whatever its text; the checks are made on the
        ' data.
        Ui.AnswerMessage()
        ' kept stays at 10 and the receipt keeps its received status, so neither its stock nor its
        ' status was changed by a return that met the missing product.
        Assert.Equal(10D, CDec(Behind.Scalar("select P_Qty from TB_Product where P_ID=@p0", kept)))
        Assert.Equal("รับเข้า", CStr(Behind.Scalar("select Bil_Status from TB_In where Bil_ID=@p0", bil)))
        Ui.Run(Sub() list.Close())
    End Sub

    <Fact>
    Public Sub Purchase_request_is_saved_with_its_lines_and_edited_without_duplicating_them()
        Behind.OpenMain()
        ' An 8-character tag shared by every seeded name and code, so this test's rows are found
        ' by it.
        Dim tag = Uid("")
        Dim supplier = CInt(Behind.Scalar("insert into tbl_supplier (supplier_code, supplier_name) values (@p0, @p1); select SCOPE_IDENTITY()", "SP" & tag, "ร้าน " & tag))
        Dim division = CInt(Behind.Scalar("insert into tbl_division (division_name) values (@p0); select SCOPE_IDENTITY()", "ฝ่าย " & tag))
        Dim category = CInt(Behind.Scalar("insert into tbl_expense_category (category_name) values (@p0); select SCOPE_IDENTITY()", "หมวด " & tag))
        For Each item In {"ปูน", "ทราย"}
            ' Two category items, each with code item & tag and name item, a space and tag; the PR
            ' grid's column 5 later holds those names.
            Behind.Scalar("insert into tbl_expense_category_item (category_id, item_code, item_name, item_unit) values (@p0, @p1, @p2, @p3)", category, item & tag, item & " " & tag, "ถุง")
        Next
        Dim list = Ui.Run(Function()
                              Dim f = ElvoVio._0._0.My.MyProject.Forms.frm_PR_bill_list
                              f.Show()
                              Return f
                          End Function)
        Ui.Post(Sub() list.Btn_Open_OR.PerformClick())
        Dim pr = Ui.WaitFor(Of frm_PR_Create_bill)()
        ' The number is read before saving; it is the key used to count and sum the saved lines.
        Dim number = Ui.Run(Function() pr.Txt_bill_Number.Text)
        ' The supplier and division as frm_PR_suppiler_select and frm_division_select set them.
        Ui.Run(Sub()
                   pr.supplier_id = supplier : pr.txt_suppiler_code.Text = "SP" & tag : pr.txt_suppiler_name.Text = "ร้าน " & tag
                   pr.division_id = division : pr.txt_division_name.Text = "ฝ่าย " & tag
               End Sub)
        ' The status is picked through Pick because the form acts only on a focused list.
        Pick(pr.combo_Status, "รออนุมัติ")
        Ui.Post(Sub() pr.Btn_Open_ad.PerformClick())
        Dim sel = Ui.WaitFor(Of frm_PR_category_item_select)()
        ' Clicks column 2 of the category's row so DataGridView2 lists that category's items, then
        ' both items are ticked in column 6.
        Ui.ClickCell(sel.DataGridView1, 2, RowOf(sel.DataGridView1, 2, "หมวด " & tag)).WaitOne()
        Ui.Run(Sub()
                   For r = 0 To 1
                       sel.DataGridView2.Rows(r).Cells(6).Value = True
                   Next
               End Sub)
        Ui.Post(Sub() sel.btn_Confirm.PerformClick())
        ' Confirming closes the selector; waiting for it to hide ensures the items are in the PR
        ' grid before they are edited.
        Ui.WaitUntil(Function() Not Ui.Run(Function() sel.Visible))
        Dim grid = pr.DataGridView1_insertPR
        ' Finds a line by its item name; rows are looked up afresh each time, so edits don't
        ' depend on the order of lines.
        Dim line = Function(name As String) Column(grid, 5).IndexOf(name & " " & tag)
        ' Column 8 is quantity and column 9 unit price: 2 × 150 + 3 × 20 = 360.
        Ui.EditCell(grid, line("ปูน"), 8, "2")
        Ui.EditCell(grid, line("ปูน"), 9, "150")
        Ui.EditCell(grid, line("ทราย"), 8, "3")
        Ui.EditCell(grid, line("ทราย"), 9, "20")
        Ui.Post(Sub() pr.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        ' Gives the line count and the quantity × price sum, formatted to two places, e.g. "2
        ' 360.00".
        Dim lines = Function() CInt(Behind.Scalar("select count(*) from tbl_PR_item i join tbl_PR_Header h on h.pr_id=i.pr_id where h.pr_number=@p0", number)) & " " &
                               CDec(Behind.Scalar("select sum(i.quantity*i.unit_price) from tbl_PR_item i join tbl_PR_Header h on h.pr_id=i.pr_id where h.pr_number=@p0", number)).ToString("0.00")
        Assert.Equal("2 360.00", lines())
        ' Edit: the request's lines are replaced by the grid's, not added to.
        Ui.Run(Sub() list.Search_Data_To_DataGridView1())
        Ui.ClickCell(list.DataGridView1, 2, RowOf(list.DataGridView1, 5, number)).WaitOne()
        Ui.Post(Sub() list.Btn_Open_Edit.PerformClick())
        pr = Ui.WaitFor(Of frm_PR_Create_bill)()
        ' The edit form loads its lines after it opens, so the test waits for the first line
        ' before editing.
        Ui.WaitUntil(Function() line("ปูน") >= 0)
        ' A line whose remark holds the word of the sum row is still checked: its emptied quantity stops the save.
        Ui.EditCell(grid, line("ปูน"), 7, "รวมค่าขนส่ง")
        ' Posted because emptying the quantity raises a message, which the next line answers.
        Ui.Post(Sub() Ui.EditCell(grid, line("ปูน"), 8, ""))
        Ui.AnswerMessage()
        Ui.Post(Sub() pr.btn_Save.PerformClick())
        ' The save is refused with the wrong quantity-and-price message, even though the line's
        ' remark holds the word used on the sum row.
        Assert.Equal("จำนวนและราคาไม่ถูกต้อง", Ui.AnswerMessage())
        Ui.EditCell(grid, line("ปูน"), 8, "4")
        Ui.Post(Sub() pr.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ไขข้อมูลสำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        ' Still 2 lines after the edit, and 4 × 150 + 3 × 20 = 660. The edit replaced the saved
        ' lines rather than adding a second set.
        Assert.Equal("2 660.00", lines())
        Ui.Run(Sub() list.Close())
    End Sub

    <Fact>
    Public Sub Production_order_is_saved_with_its_product_and_slit_rows_and_edited_without_duplicating_them()
        Behind.OpenMain()
        ' Ensures the settings row has an order prefix, as the settings form would save one, so a
        ' new order gets a number.
        If CInt(Behind.Scalar("select count(*) from tbl_setting")) = 0 Then Behind.Scalar("insert into tbl_setting (customer_order_bill_number) values ('OR')")
        Behind.Scalar("update tbl_setting set customer_order_bill_number = 'OR' where customer_order_bill_number is null") ' as frm_Programsetting saves it
        Dim tag = Uid("")
        Dim customer = CInt(Behind.Scalar("insert into tbl_customer (customer_code, customer_name, customer_phone) values (@p0, @p1, '0800000000'); select SCOPE_IDENTITY()", "C" & tag, "ลูกค้า " & tag))
        Behind.Scalar("insert into tbl_product (product_code, product_name, product_group, product_size, product_unit) values (@p0, @p1, 'ท่อ', '1 นิ้ว', 'เส้น')", "PC" & tag, "ท่อ " & tag)
        Dim processed = CInt(Behind.Scalar("insert into tbl_material_raw_processed (processed_code, processed_name, processed_spec, processed_size, processed_width_mm) values (@p0, @p1, @p2, '1.2', '100'); select SCOPE_IDENTITY()", "SL" & tag, "สลิต " & tag, "SPEC" & tag))
        ' A slit coil of 4 strips, 400 kg, as frm_material_order receives it.
        Behind.Scalar("insert into tbl_material_stock_processed (bill_number, processed_date, coil_number, material_id, processed_id, processed_location, processed_tap_qty, processed_weight_unit, quantity_in, processed_remark) values (@p0, GETDATE(), @p1, @p2, @p3, 'A1', 4, 100, 400, '')", "MO" & tag, "CO" & tag, "M" & tag, processed)
        Dim list = Ui.Run(Function()
                              Dim f = ElvoVio._0._0.My.MyProject.Forms.frm_order_lit
                              f.Show()
                              Return f
                          End Function)
        Ui.Post(Sub() list.Btn_Open_New.PerformClick())
        Dim od = Ui.WaitFor(Of frm_order_ad)()
        ' The new order's number is read before saving; it keys the row counts and the next-number
        ' check.
        Dim number = Ui.Run(Function() od.txt_bill_number.Text)
        ' The customer as the list's edit sets it: no picker fills it on this form.
        Ui.Run(Sub()
                   od.lbl_customer_id.Text = CStr(customer) : od.txt_customer_code.Text = "C" & tag : od.txt_customer_name.Text = "ลูกค้า " & tag
               End Sub)
        Ui.Post(Sub() od.btn_ad_prd.PerformClick())
        Dim prd = Ui.WaitFor(Of frm_product_select_order)()
        Ui.Run(Sub()
                   prd.Txt_Search.Text = "PC" & tag
                   prd.Get_Data_To_GridView1()
               End Sub)
        ' Clicking column 11 of the product's row (found by column 4, its code) picks it; the
        ' picker then hides.
        Ui.ClickCell(prd.DataGridView1, 11, RowOf(prd.DataGridView1, 4, "PC" & tag)).WaitOne()
        Ui.WaitUntil(Function() Not Ui.Run(Function() prd.Visible))
        ' Column 7 of the product row is its quantity, 5.
        Ui.EditCell(od.DataGridView1, 0, 7, "5")
        ' The product's slit row: its "..." menu, then the coil.
        Ui.ClickCell(od.DataGridView2, 3, 0).WaitOne()
        Ui.Post(Sub() od.btn_ad_coil_number.PerformClick())
        Dim slit = Ui.WaitFor(Of frm_product_select_slit_order)()
        Ui.Run(Sub()
                   slit.Txt_Search.Text = "CO" & tag
                   slit.Get_Data_To_GridView1()
               End Sub)
        ' Clicking column 12 of the coil's row (found by column 3, its coil number) picks the coil
        ' and closes the picker.
        Ui.ClickCell(slit.DataGridView1, 12, RowOf(slit.DataGridView1, 3, "CO" & tag)).WaitOne()
        Ui.WaitUntil(Function() Not Ui.Run(Function() slit.Visible))
        Ui.Post(Sub() od.btn_confirm.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        ' For each detail table, gives its row count and summed figure for this order: product
        ' quantity for prd, strips × weight per strip for slit. "1 5 1 400" thus means one product
        ' row of 5 and one slit row of 4 × 100.
        Dim rows = Function() String.Join(" ", {"prd", "slit"}.Select(Function(t) CStr(Behind.Scalar("select cast(count(*) as nvarchar) + ' ' + cast(cast(isnull(sum(" & If(t = "prd", "d.order_prd_qty", "d.order_quantity_tab*d.order_weight_tab") & "),0) as int) as nvarchar) from tbl_order_processing_" & t & " d join tbl_order_processing o on o.order_id=d.order_id where o.order_number=@p0", number))))
        Assert.Equal("1 5 1 400", rows())
        ' Edit: the order's rows are replaced by the grids', not added to.
        Ui.Run(Sub() list.Get_Data_To_GridView1())
        Ui.ClickCell(list.DataGridView1, 4, RowOf(list.DataGridView1, 4, number)).WaitOne()
        Ui.Post(Sub() list.btn_edit.PerformClick())
        od = Ui.WaitFor(Of frm_order_ad)()
        ' Only the quantity changes; the counts must stay at one row each, so the edit replaced
        ' the rows rather than adding to them.
        Ui.EditCell(od.DataGridView1, 0, 7, "6")
        Ui.Post(Sub() od.btn_confirm.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        Assert.Equal("1 6 1 400", rows())
        ' The next order takes the next number.
        Ui.Post(Sub() list.Btn_Open_New.PerformClick())
        od = Ui.WaitFor(Of frm_order_ad)()
        ' The next number is this one with its last three characters taken as a number and raised
        ' by one, zero-padded to three, e.g. a number ending 007 is followed by one ending 008.
        Assert.Equal(number.Substring(0, number.Length - 3) & (CInt(number.Substring(number.Length - 3)) + 1).ToString("000"), Ui.Run(Function() od.txt_bill_number.Text))
        Ui.CloseDialog(od)
        Ui.Run(Sub() list.Close())
    End Sub

    <Fact>
    Public Sub Cut_stock_bill_is_turned_into_an_invoice_from_the_bill_list()
        Behind.OpenMain()
        Dim dl = Uid("DL"), bil = Uid("CT"), prd = Uid("P")
        Behind.Scalar("insert into TB_Dealer (DL_ID, DL_Name) values (@p0, @p0)", dl)
        ' Cost 80 and sale price 100 per bag, so the bill's line is 3 × 80 = 240 at cost and 3 ×
        ' 100 = 300 at sale.
        Behind.Scalar("insert into TB_Product (P_ID, P_Name, P_Unit, P_Price, P_PriceS) values (@p0, @p0, 'ถุง', 80, 100)", prd)
        ' A bill of 3 bags as frm_Cut_Stock_ad saves it.
        Behind.Scalar("insert into TB_Out (Line_ID, Bil_ID, Bil_date, Bil_DL_ID, Bil_EM_Name, Bil_Qty, Bil_Price, Bil_Remark, Bil_Status, Shop_ID, Bil_EM_Delivery, Bil_EM_Delivery_Phone) values ('0', @p0, @p1, @p2, @p3, 3, 300, '', @p4, @p5, '', '')", bil, Today, dl, "ผู้ดูแล ระบบ", "ส่งออก", Behind.ShopID)
        Behind.Scalar("insert into TB_In_Out_Sub (Line_ID, Bil_ID, P_ID, P_Lotdate, P_dateEnd, P_Lotid, P_Location, P_Storage, P_Qtyin, P_Qtyout, P_Price, P_T_Price, P_Status, P_PriceS, P_T_PriceS) values ('0', @p0, @p1, @p2, @p2, 'L1', '1', 'A', 0, 3, 80, 240, @p3, 100, 300)", bil, prd, Today, "ส่งออก")
        Dim list = Ui.Run(Function()
                              Dim f = ElvoVio._0._0.My.MyProject.Forms.frm_Cut_Stock_List
                              f.Show()
                              ' Searching by the bill's unique id limits the list so its row is
                              ' found.
                              f.txt_Search.Text = bil
                              f.Search_Data()
                              Return f
                          End Function)
        Ui.ClickCell(list.DataGridView1, 3, RowOf(list.DataGridView1, 3, bil)).WaitOne()
        Ui.Post(Sub() list.Btn_Create_invoice.PerformClick())
        Dim iv = Ui.WaitFor(Of frm_cut_to_invoice)()
        ' The invoice number shown before saving must be the one saved against the bill.
        Dim number = Ui.Run(Function() iv.Txt_invoice_ID.Text)
        Ui.Post(Sub() iv.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        ' Turning the bill into an invoice changes its status to the invoice text and writes an
        ' invoice row for the bill.
        Assert.Equal("ใบแจ้งหนี้", CStr(Behind.Scalar("select Bil_Status from TB_Out where Bil_ID=@p0", bil)))
        Assert.Equal(number, CStr(Behind.Scalar("select iv_id from TB_invoice where Bil_ID=@p0", bil)))
        Ui.Run(Sub() list.Close())
    End Sub
End Class
