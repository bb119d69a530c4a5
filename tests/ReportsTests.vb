' Prints each report screen of the application and checks the printed text against rows seeded
' straight into the database. Each test inserts rows tagged with a fresh six-character suffix
' taken from a GUID. It then opens a screen through Open (main window, accordion groups, then one
' element) and presses a print button through Print or PrintRow. PreviewText reads the resulting
' preview by walking the report viewer's rendered pages through reflection. Windows are found by
' type through Ui.WaitFor, so each preview is read and closed by PreviewText before the next print
' starts. MDI screens are closed before and after each test so data loaded earlier cannot turn up
' in a print.
Imports System.Reflection

''' <summary>
''' Tests in the App collection share one AppFixture, and xUnit runs the tests of one collection one
''' at a time, so they never drive the UI at the same moment.
''' </summary>
<Collection("App")>
Public Class ReportsTests
    Implements IDisposable
    ''' <summary>
    ''' The fixture is injected by xUnit and only taken as a parameter; nothing of it is kept on the
    ''' instance.
    ''' </summary>
    Public Sub New(app As AppFixture)
        ' Dialogs left by an earlier test are closed first, then its MDI screens, so the windows
        ' awaited here are ones this test opened.
        Ui.CloseDialogs()
        CloseScreens()
    End Sub

    ''' <summary>Screens other tests left open would print what they loaded then, and those printed here would do the same to later tests.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseScreens()
    End Sub

    ''' <summary>
    ''' The MDI children are copied into a list on the UI thread before any is closed, because
    ''' closing a form while still enumerating Application.OpenForms would change the collection
    ''' being walked.
    ''' </summary>
    Private Shared Sub CloseScreens()
        Ui.Run(Sub() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.IsMdiChild).ToList().ForEach(Sub(f) f.Close()))
    End Sub

    ''' <summary>Waits for the print preview, returns the texts its pages show (or its error line) and closes it.</summary>
    Friend Shared Function PreviewText() As String
        ' This blocks until the preview form exists. The reading itself runs inside Ui.Run because
        ' the viewer and its controls belong to the UI thread.
        Dim p = Ui.WaitFor(Of frm_Repot_Print_Preview)()
        PreviewText = Ui.Run(Function()
                          ' The viewer keeps its rendered pages in a private field of its base
                          ' class, so _pages is read from BaseType with non-public instance flags.
                          Dim v = p.ReportViewer_PrintPreview, fl = BindingFlags.NonPublic Or BindingFlags.Instance
                          Dim pages As IEnumerable = v.GetType().BaseType.GetField("_pages", fl).GetValue(v)
                          ' The text engine type is looked up by name in the viewer's own
                          ' assembly. One engine per page is created through the non-public
                          ' constructor (the True argument), and that page's report is set into
                          ' its private _report field before TextOf is invoked.
                          Dim eng = v.GetType().Assembly.GetType("Telerik.Reporting.Processing.Engine")
                          Dim texts As New List(Of String)
                          ' The pages, bands and items are used late bound as Object, so members
                          ' such as Report, Bands, Items and Value are resolved only at run time,
                          ' and a renamed member fails when it is reached.
                          For Each pg In pages
                              Dim e = Activator.CreateInstance(eng, True)
                              eng.GetField("_report", fl).SetValue(e, pg.Report)
                              For Each b In pg.Bands
                                  For Each pl In b.Items
                                      ' Only items that have a Value property holding a String are
                                      ' passed to TextOf. TypeOf on Nothing is False, so empty
                                      ' values and non-text items add no line.
                                      If pl.Item.GetType().GetProperty("Value") IsNot Nothing AndAlso TypeOf pl.Item.Value Is String Then texts.Add(eng.GetMethod("TextOf", fl).Invoke(e, {pl.Item, pl.C}))
                                  Next
                              Next
                          Next
                          ' The first line comes from the toolbar item named PageInfo, searched
                          ' across every ToolStrip on the preview. First throws if no such item
                          ' exists.
                          Dim info = Ui.AllControls(p).OfType(Of ToolStrip)().SelectMany(Function(b) b.Items.Cast(Of ToolStripItem)()).First(Function(i) i.Name = "PageInfo").Text
                          ' Lines are joined with line feeds. Callers only test with Contains, so
                          ' the order of items does not matter to them.
                          Return info & vbLf & String.Join(vbLf, texts)
                      End Function)
        ' The preview is closed only after its text has been taken, so each call leaves no preview
        ' open behind it.
        Ui.CloseDialog(p)
    End Function

    ''' <summary>Opens a screen from an accordion element (its groups expanded first) or a menu item of the main window.</summary>
    Private Shared Function Open(Of T As Form)(groups As Func(Of Frm_main, Object()), element As Func(Of Frm_main, Object)) As T
        ' Groups are expanded on the UI thread before the element is fetched, so an element inside
        ' a collapsed group can be clicked.
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() groups(main).ToList().ForEach(Sub(g) g.Expanded = True))
        Dim el = element(main)
        ' A menu item is clicked through a posted PerformClick so the call returns at once.
        ' Anything else goes through Ui.ClickElement. Either way the new screen is then picked up
        ' by its type T.
        If TypeOf el Is ToolStripItem Then Ui.Post(Sub() el.PerformClick()) Else Ui.ClickElement(main, el)
        Return Ui.WaitFor(Of T)()
    End Function

    ''' <summary>Clicks the screen's print button and returns what the preview shows.</summary>
    Private Shared Function Print(f As Form, Optional button As String = "Btn_Print") As String
        ' Controls.Find with True also searches nested containers, and the first match is used. If
        ' no control has that name, the (0) index throws. The click is posted so the preview it
        ' opens can be awaited by PreviewText.
        Ui.Post(Sub() DirectCast(f.Controls.Find(button, True)(0), Button).PerformClick())
        Return PreviewText()
    End Function

    <Fact>
    Public Sub Loan_lists_print_the_lenders_types_contracts_and_payments_made()
        ' u is the first six hex digits of a new GUID. It goes into every seeded value so the
        ' assertions find this test's rows among any others.
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The creditor code uses u read as a hexadecimal number, e.g. u = 00ff10 gives CR65296.
        ' Each insert ends with SCOPE_IDENTITY so the new key can be passed into the next row.
        Dim cr = Behind.Scalar("insert into tbl_loan_creditor (creditor_code,creditor_name,phone,interest_rate) values (@p0,@p1,'0812345678',6); select SCOPE_IDENTITY()", "CR" & CInt("&H" & u), "ผู้ให้กู้ " & u)
        Dim lt = Behind.Scalar("insert into tbl_loan_type (loan_type_code,loan_type_name) values (@p0,@p1); select SCOPE_IDENTITY()", "LT" & u, "เงินกู้ " & u)
        ' The contract is 12,000 lent plus 720 interest, 12,720 in total. The payment row below
        ' takes 1,060 off it.
        Dim lc = Behind.Scalar("insert into tbl_loan_contract (contract_no,contract_date,creditor_id,loan_type_id,loan_amount,Interest_Amount,total_amount,interest_rate,year_count) values (@p0,GETDATE(),@p1,@p2,12000,720,12720,6,1); select SCOPE_IDENTITY()", "LC" & u, cr, lt)
        Behind.Scalar("insert into tbl_loan_payment (contract_id,payment_no,payment_date,payment_amount) values (@p0,@p1,GETDATE(),1060)", lc, "LP" & u)
        ' The same two groups are expanded before each of the four loan screens is opened.
        Dim groups As Func(Of Frm_main, Object()) = Function(m) {m.group_menu_loan_contract, m.btn_loan}
        Dim text = Print(Open(Of frm_Loan_creditor_list)(groups, Function(m) m.btn_loan_creditor))
        Assert.Contains("ผู้ให้กู้ " & u, text)
        ' 11,660.00 is 12,720 less the 1,060 paid.
        Assert.Contains("11,660.00", text)
        text = Print(Open(Of frm_Loan_type_list)(groups, Function(m) m.btn_Loan_type))
        Assert.Contains("เงินกู้ " & u, text)
        text = Print(Open(Of frm_Loan_list)(groups, Function(m) m.btn_loan_contract))
        Assert.Contains("LC" & u, text)
        text = Print(Open(Of frm_Loan_paid_list)(groups, Function(m) m.btn_loan_payment))
        Assert.Contains("LP" & u, text)
    End Sub

    ''' <summary>Finds the list's rows by the word (any salesperson), clicks the "..." cell of the row showing it and prints it with the row menu's item.</summary>
    Private Shared Function PrintRow(Of T As Form)(element As Func(Of Frm_main, Object), word As String, item As Func(Of T, ToolStripItem)) As String
        ' Every list printed by row here sits under the sale group.
        Dim f = Open(Of T)(Function(m) {m.group_menu_sale}, element)
        Dim g = Ui.Run(Function()
                           Dim c = f.Controls.Find("Combo_EM_Name", True)
                           ' Only some lists have a salesperson combo; the others skip this step.
                           If c.Length > 0 Then c(0).Text = "ทั้งหมด"
                           f.Controls.Find("Txt_Search", True)(0).Text = word
                           DirectCast(f.Controls.Find("Btn_Search", True)(0), Button).PerformClick()
                           ' The grid is taken after the search click has been handled on the UI
                           ' thread, so it holds the filtered rows.
                           Return Ui.AllControls(f).OfType(Of DataGridView)().First()
                       End Function)
        ' at(0) is the index of the column headed "...", and at(1) is the first row with any cell
        ' containing word (Like with * on both sides). First throws when nothing matches, which
        ' fails the test here.
        Dim at = Ui.Run(Function() {g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "...").Index,
                                    g.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) CStr(c.Value) Like "*" & word & "*")).Index})
        ' WaitOne blocks until the click on that cell has been handled, so the row is selected
        ' before the menu item is pressed.
        Ui.ClickCell(g, at(0), at(1)).WaitOne()
        ' The caller picks the print entry from the typed screen, e.g. Btn_Re_Print or
        ' Btn_Pu_Print1_1.
        Ui.Post(Sub() item(f).PerformClick())
        Return PreviewText()
    End Function

    <Fact>
    Public Sub Sale_documents_print_the_reservation_contract_cancellation_and_closing_receipt_made()
        ' The customer name is both the search word for every list and text the contract print
        ' must show.
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6), cus = "ลูกค้า " & u
        Behind.Scalar("insert into TB_Customer (CS_ID,CS_Name,CS_Phone) values (@p0,@p1,'0899999999')", "C" & u, cus)
        Behind.Scalar("insert into TB_Project (PJ_ID,PJ_Name) values (@p0,@p1)", "PJ" & u, "โครงการ " & u)
        Behind.Scalar("insert into TB_Home (H_ID,H_Name,PJ_ID,H_Detail) values (@p0,@p1,@p2,'บ้านเดี่ยว')", "H" & u, "A-" & u, "PJ" & u)
        ' The reservation's 25,000 price is the figure its print is checked for.
        Behind.Scalar("insert into TB_Reservation (Shop_ID,Re_ID,Re_date,Cus_ID,Home_ID,PJ_Name,Home_name,Home_Detail,Re_Price) values ('S01',@p0,GETDATE(),@p1,@p2,@p3,@p4,'บ้านเดี่ยว',25000)", "RE" & u, "C" & u, "H" & u, "โครงการ " & u, "A-" & u)
        ' The contract's 1,850,000 house price is checked in its print.
        Behind.Scalar("insert into TB_Purchase_agreement (Shop_ID,Pu_ID,Pu_date,Re_ID,Cus_ID,Home_ID,PJ_Name,Home_name,Home_Detail,Pu_H_Price,Pu_H_Deposit,Pu_instalment_Price,Pu_Pay_Damager) values ('S01',@p0,GETDATE(),@p1,@p2,@p3,@p4,@p5,'บ้านเดี่ยว',1850000,50000,12500,5000)", "PU" & u, "RE" & u, "C" & u, "H" & u, "โครงการ " & u, "A-" & u)
        Behind.Scalar("insert into TB_Cancle_Bil (CL_ID,CL_date,Re_ID,Cus_ID,H_ID,CL_Detail,CL_Price) values (@p0,GETDATE(),@p1,@p2,@p3,'ลูกค้าขอยกเลิก',25000)", "CL" & u, "RE" & u, "C" & u, "H" & u)
        Behind.Scalar("insert into TB_Home_Sale (S_Bil_ID,S_Date,S_Cus_ID,S_Pu_ID,S_PJ_ID,S_H_ID,S_Price_Sale) values (@p0,GETDATE(),@p1,@p2,@p3,@p4,1850000)", "HS" & u, "C" & u, "PU" & u, "PJ" & u, "H" & u)
        ' The receipt splits 1,850,000 into 1,728,971.96 before tax and 121,028.04 tax. The
        ' closing print is checked for that tax figure.
        Behind.Scalar("insert into tbl_receipt (Bil_Tax_ID,Bil_Tax_Date,Bil_Tax_Shop_ID,Bil_Tax_CusID,Bil_Tax_SaleID,Bil_Tax_Type_Sale,Bil_Tax_PriceSNext,Bil_Tax_Vat,Bil_Tax_PriceSNext_Vat) values (@p0,GETDATE(),'S01',@p1,@p2,'เงินสด',1728971.96,121028.04,1850000)", "RC" & u, "C" & u, "HS" & u)
        Behind.Scalar("insert into tbl_receipt_detail (BilS_Tax_ID,BilS_Prd_Name,BilS_Qty,BilS_Price) values (@p0,'ค่าบ้าน',1,1850000)", "RC" & u)
        ' Each PrintRow call opens the list, finds the row by customer name, prints it and returns
        ' the preview text for the asserts that follow.
        Dim text = PrintRow(Of frm_Reservation_list)(Function(m) m.btn_reservation_list, cus, Function(f) f.Btn_Re_Print)
        Assert.Contains("RE" & u, text)
        Assert.Contains("25,000.00", text)
        text = PrintRow(Of frm_Purchase_Agreement_List)(Function(m) m.btn_purchase_agreement, cus, Function(f) f.Btn_Pu_Print1_1)
        Assert.Contains(cus, text)
        Assert.Contains("1,850,000.00", text)
        text = PrintRow(Of frm_Cancle_List)(Function(m) m.btn_cancale_bill, cus, Function(f) f.Btn_Re_Print)
        Assert.Contains("CL" & u, text)
        text = PrintRow(Of frm_Home_Sale_List)(Function(m) m.btn_bill_sale, cus, Function(f) f.Btn_Re_Print)
        Assert.Contains("RC" & u, text)
        Assert.Contains("121,028.04", text)
        ' Rows seeded with only the columns these prints read would trip the sale screens of later tests.
        Behind.Scalar("delete from tbl_receipt_detail where BilS_Tax_ID=@p0; delete from tbl_receipt where Bil_Tax_ID=@p0; delete from TB_Home_Sale where S_Bil_ID=@p1; delete from TB_Cancle_Bil where CL_ID=@p2; delete from TB_Purchase_agreement where Pu_ID=@p3; delete from TB_Reservation where Re_ID=@p4; delete from TB_Home where H_ID=@p5; delete from TB_Project where PJ_ID=@p6; delete from TB_Customer where CS_ID=@p7", "RC" & u, "HS" & u, "CL" & u, "PU" & u, "RE" & u, "H" & u, "PJ" & u, "C" & u)
    End Sub
    <Fact>
    Public Sub List_screens_print_the_suppliers_inspections_leaves_meetings_and_prospects_made()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        Behind.Scalar("insert into TB_Dealer (DL_ID,DL_Name,DL_Credit,DL_Phone) values (@p0,@p1,'45','021234567')", "DL" & u, "ร้านวัสดุ " & u)
        Behind.Scalar("insert into TB_Work_Vacation (V_Vacation_date,V_Vacation_date_end,V_detail,V_em_name,V_supervisor_name,V_Type,V_Status) values (GETDATE(),GETDATE(),@p0,@p1,'หัวหน้า','ลาป่วย','อนุมัติ')", "ไข้หวัด " & u, "พนักงาน " & u)
        ' The prospect is owned by the user named admin through a subquery. Its identity is kept
        ' for the follow-up row.
        Dim ir = Behind.Scalar("insert into TB_Home_Interested (IR_Date,IR_Nic_Name,IR_Contact,IR_GroupName,IR_user_id) values (GETDATE(),@p0,'0811111111','โครงการ ก',(select user_id from tb_User_Account where Username='admin')); select SCOPE_IDENTITY()", "คุณ " & u)
        ' Parameters follow the order of the arguments, not the columns: @p0 is the prospect id,
        ' @p1 the follow-up text and @p2 today, which fills Follo_Date.
        Behind.Scalar("insert into TB_Home_Interested_Detail (IR_ID,Follo_Date,Follo_Detail,Follo_Status) values (@p0,@p2,@p1,'สนใจมาก')", CStr(ir), "โทรนัด " & u, Date.Today)
        ' The supplier list names its print button Btn_Print_Report, so Print is given that name
        ' instead of the default.
        Dim text = Print(Open(Of frm_Dealer_List)(Function(m) {m.group_menu_purchase}, Function(m) m.btn_suppiler), "Btn_Print_Report")
        Assert.Contains("ร้านวัสดุ " & u, text)
        ' The inspection print must show both the house name seeded here and the owner name on the
        ' inspection row.
        Behind.Scalar("insert into TB_Project (PJ_ID,PJ_Name) values (@p0,@p1)", "PI" & u, "โครงการ " & u)
        Behind.Scalar("insert into TB_Home (H_ID,H_Name,PJ_ID) values (@p0,@p1,@p2)", "HI" & u, "บ้าน " & u, "PI" & u)
        Behind.Scalar("insert into TB_Home_inspection (inspection_id,H_ID,owner_name,inspector_name,inspection_date,appointment_date,checklist_name,checklist_status) values (@p0,@p1,@p2,'ช่างตรวจ',@p3,@p3,'ระบบประปา','รอแก้ไข')", "IN" & u, "HI" & u, "เจ้าของ " & u, Date.Today)
        text = Print(Open(Of frm_Home_inspection_List)(Function(m) {m.group_menu_forman}, Function(m) m.btn_home_inspection))
        Assert.Contains("บ้าน " & u, text)
        Assert.Contains("เจ้าของ " & u, text)
        text = Print(Open(Of frm_Vacation_List)(Function(m) {m.group_menu_hr}, Function(m) m.btn_approve_horiday))
        Assert.Contains("ไข้หวัด " & u, text)
        Assert.Contains("พนักงาน " & u, text)
        ' The meeting's identity is passed as text to the sub-item row so both topic and sub-item
        ' can be checked in one print.
        Dim mt = Behind.Scalar("insert into TB_Meeting (Meet_date,Meet_division,Meet_topic) values (@p0,'ฝ่ายขาย',@p1); select SCOPE_IDENTITY()", Date.Today, "ประชุม " & u)
        Behind.Scalar("insert into TB_Meeting_sub (Meet_id,Meet_1,Meet_2,Meet_3,Meet_4) values (@p0,@p1,@p2,'ทีมขาย','รอดำเนินการ')", CStr(mt), "เรื่องย่อย " & u, Date.Today)
        ' An empty group array expands nothing. The meeting and prospect screens are reached from
        ' elements of the main window directly.
        text = Print(Open(Of frm_meeting_lis)(Function(m) {}, Function(m) m.Btn_meeting_save))
        Assert.Contains("ประชุม " & u, text)
        Assert.Contains("เรื่องย่อย " & u, text)
        text = Print(Open(Of frm_interested_in_Home_List_ALL)(Function(m) {}, Function(m) m.btn_Interested))
        Assert.Contains("คุณ " & u, text)
        Assert.Contains("โทรนัด " & u, text)
    End Sub

    <Fact>
    Public Sub Employee_and_pay_slip_lists_print_the_employee_and_pay_made()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The category identity links the employee row, whose category name is checked in the
        ' print.
        Dim cat = Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0); select SCOPE_IDENTITY()", "ช่างปูน " & u)
        Behind.Scalar("insert into TB_Emproyee (Em_ID,Em_Name,Em_Phone,category_id,Em_status) values (@p0,@p1,'0822222222',@p2,'ทำงาน')", "EM" & u, "นาย " & u, cat)
        Behind.Scalar("insert into TB_Emproyee_salary_bil (bil_id,Em_id,sr_date,sr_dateF_cycle,sr_dateT_cycle,sr_payment_date) values (@p0,@p1,@p2,@p2,@p2,@p2)", "SR" & u, "EM" & u, Date.Today)
        ' One slip with two lines: 15,300 income and 750 deducted.
        Behind.Scalar("insert into TB_Emproyee_salary_sub (bil_id,Em_id,M_type,M_detail,M_income,M_paid) values (@p0,@p1,'รายการเงินได้','เงินเดือน',15300,0),(@p0,@p1,'รายการเงินหัก','ประกันสังคม',0,750)", "SR" & u, "EM" & u)
        Dim f = Open(Of frm_em_list)(Function(m) {}, Function(m) m.btn_emproyee_list)
        ' The employee list's print button is reached through the form's field, so it is clicked
        ' directly rather than through Print.
        Ui.Post(Sub() f.Btn_print1.PerformClick())
        Dim text = PreviewText()
        Assert.Contains("นาย " & u, text)
        Assert.Contains("ช่างปูน " & u, text)
        text = Print(Open(Of frm_em_salary_bil)(Function(m) {}, Function(m) m.btn_salary_bil))
        Assert.Contains("นาย " & u, text)
        ' 14,550.00 is the net pay: 15,300 less 750.
        Assert.Contains("14,550.00", text)
    End Sub

    <Fact>
    Public Sub Goal_and_action_lists_print_the_goal_and_step_made()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The plan group is granted to admin in the permission table before its goal and step rows
        ' are added.
        Behind.Scalar("insert into TB_taget_permiss (Group_name,User_Permiss) values (@p0,'admin')", "แผน " & u)
        Dim tg = Behind.Scalar("insert into TB_taget_week (Group_name,tg_name,tg_date_start,tg_date_End) values (@p0,@p1,@p2,@p2); select SCOPE_IDENTITY()", "แผน " & u, "เป้าหมาย " & u, Date.Today)
        Behind.Scalar("insert into TB_taget_week_sub (tg_id,detail,date_start,date_end) values (@p0,@p1,@p2,@p2)", tg, "ขั้นตอน " & u, Date.Today)
        Dim f = Open(Of frm_target_week_Check)(Function(m) {}, Function(m) m.btn_Traget_check)
        ' Both print buttons are pressed on the same open screen. PreviewText closes the first
        ' preview before the second click.
        Ui.Post(Sub() f.btn_print_target_name.PerformClick())
        Assert.Contains("เป้าหมาย " & u, PreviewText())
        Ui.Post(Sub() f.btn_print_task.PerformClick())
        Assert.Contains("ขั้นตอน " & u, PreviewText())
    End Sub

    <Fact>
    Public Sub Sales_KPI_reports_print_the_salespersons_prospects_reservations_and_contracts()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The new user, with first name เซลส์ plus u, is the salesperson three of the KPI prints
        ' are checked for.
        Dim uid = Behind.Scalar("insert into tb_User_Account (Username,Shop_ID,FirstName,LastName,Division) values (@p0,'S01',@p1,'ขาย','ขาย'); select SCOPE_IDENTITY()", "kp" & u, "เซลส์" & u)
        Dim ir = Behind.Scalar("insert into TB_Home_Interested (IR_Date,IR_Nic_Name,IR_Contact,IR_user_id) values (@p0,@p1,'0833333333',@p2); select SCOPE_IDENTITY()", Date.Today, "คุณ " & u, CStr(uid))
        Behind.Scalar("insert into TB_Home_Interested_Detail (IR_ID,Follo_Date,Follo_Detail,Follo_Status) values (@p0,@p1,@p2,@p3)", CStr(ir), Date.Today, "คุยแล้ว " & u, "โทร" & u)
        ' The follow-up status string is also used as a target id, with value 3 and switched on.
        ' The prospect print is expected to show it.
        Behind.Scalar("insert into TB_Home_Interested_target (target_id,target_value,target_on_off) values (@p0,3,'1')", "โทร" & u)
        Behind.Scalar("insert into TB_Reservation (Shop_ID,Re_ID,Re_date,Cus_ID,Re_Price,User_EM,kpi_target_id) values ('S01',@p0,@p1,'CS',1000,@p2,'เปิดใบจอง')", "RK" & u, Date.Today, "kp" & u)
        Behind.Scalar("insert into TB_Purchase_agreement (Shop_ID,Pu_ID,Pu_date,Re_ID,Cus_ID,Pu_H_Price,kpi_target_id) values ('S01',@p0,@p1,@p2,'CS',1500000,'เปิดใบสัญญา')", "PK" & u, Date.Today, "RK" & u)
        ' The default targets for the reservation and contract KPI ids are set to 4 for every
        ' user, and the update is left in place.
        Behind.Scalar("update TB_Grand_Default_target set target_value=4 where target_id in ('เปิดใบจอง','เปิดใบสัญญา')")
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        ' The KPI element is clicked inside the sale group, its open item is then run on the UI
        ' thread, and the KPI screen is awaited by type.
        Ui.ClickElement(main, main.btn_kpi_sale)
        Ui.Run(Sub() main.btn_kpi_sale_open.PerformClick())
        Dim kpi = Ui.WaitFor(Of frm_kpi_sale)()
        ' For the prospect print the expected text is โทร plus u; for the other three it is เซลส์
        ' plus u. Each click is posted and its preview read before the next one.
        For Each item In {kpi.btn_Print_report_follo_day, kpi.btn_Print_report_Interested, kpi.btn_Print_Report_Reservation, kpi.btn_Print_Report_Agreement}
            Ui.Post(Sub() item.PerformClick())
            Assert.Contains(If(item Is kpi.btn_Print_report_Interested, "โทร", "เซลส์") & u, PreviewText())
        Next
    End Sub
End Class
