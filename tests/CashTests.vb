' Drives the petty-cash, ledger, profit-report and category screens end to end through the app's
' UI, then reads back what was stored with SQL through Behind.Scalar. Each test opens a screen
' from Frm_main's accordion menu or from a form's default instance, fills its grid cells and
' fields, and answers the message boxes that a save raises. Rows the test depends on carry a short
' random tag in their ids and names, so the pickers' searches and the SQL lookups find only that
' test's data. ClickCell and ClickRowButton stand in for mouse clicks on grid button cells.
' ReportRow polls a report grid until the wanted row appears.
Imports System.Reflection

''' <summary>
''' xUnit runs the tests of one collection one at a time and hands each the same AppFixture, so
''' every test here drives the one running app.
''' </summary>
<Collection("App")>
Public Class CashTests
    Public Sub New(app As AppFixture)
        ' xUnit builds a new instance for each test, so dialogs left open by an earlier, failed
        ' test are closed before this one starts.
        Ui.CloseDialogs()
    End Sub

    ''' <summary>
    ''' Both the finance group and the daily-cash element are expanded before the click, so the
    ''' element that pick chooses is reachable in the menu. Returns the form of type T that the
    ''' click opens.
    ''' </summary>
    Private Shared Function OpenCash(Of T As Form)(pick As Func(Of Frm_main, Object)) As T
        Dim main = Behind.OpenMain()
        Ui.Run(Sub()
                   main.group_menu_finance.Expanded = True
                   main.btn_cash_daily.Expanded = True
               End Sub)
        Ui.ClickElement(main, pick(main))
        Return Ui.WaitFor(Of T)()
    End Function

    ''' <summary>A user's click on a cell's content (the grid's "+" / "-" / "..." buttons).</summary>
    Private Shared Sub ClickCell(g As DataGridView, row As Integer, col As Integer)
        ' Invoking the protected DataGridView.OnCellContentClick raises CellContentClick as a real
        ' click on the cell would, without hit-testing the screen. This helper takes the row
        ' before the column, while DataGridViewCellEventArgs and Ui.ClickCell take the column
        ' first.
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(col, row)})
    End Sub

    <Fact>
    Public Sub Daily_budget_received_is_saved_with_its_lines_and_previewed()
        ' Opens the receipt list, and its create button opens the receipt form.
        Dim bill = OpenCash(Of frm_cash_income_bill)(Function(m) m.btn_cash_budget_daily)
        Ui.Post(Sub() bill.Btn_Open_create.PerformClick())
        Dim f = Ui.WaitFor(Of frm_cash_income_create)()
        ' Row 0 gets 1,500.00, and the click on row 0's column-0 button adds the second row, which
        ' gets 250.50. CalculateTotal then brings the total to 1,750.50. The bill number shown on
        ' the form is kept so the stored header can be found afterwards.
        Dim number = Ui.Run(Function()
                                f.DataGridView1.Rows(0).Cells(4).Value = "1,500.00"
                                ClickCell(f.DataGridView1, 0, 0)
                                f.DataGridView1.Rows(1).Cells(4).Value = "250.50"
                                f.CalculateTotal()
                                Return f.Txt_bill_Number.Text
                            End Function)
        ' This first save is refused: the second row has an amount but nothing yet in column 3,
        ' its description.
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Assert.Equal("กรุณากรอกรายการ ให้ครบทุกแถว", Ui.AnswerMessage())
        Ui.Run(Sub() f.DataGridView1.Rows(1).Cells(3).Value = "รับเพิ่ม")
        Ui.Post(Sub() f.btn_Save.PerformClick())
        ' A save that passes the checks first asks for confirmation (answered Yes), then reports
        ' success and opens a one-page print preview.
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        ' The header must hold 1,500.00 + 250.50 = 1,750.50, and there must be one detail row per
        ' grid row, so two.
        Assert.Equal(1750.5, CDbl(Behind.Scalar("select total_amount from tbl_cash_income_header where income_number=@p0", number)))
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from tbl_cash_income_detail d join tbl_cash_income_header h on h.income_id=d.income_id where income_number=@p0", number)))
    End Sub

    ''' <summary>Clicks the button cell (column captioned caption) of the grid row that shows text.</summary>
    Private Shared Sub ClickRowButton(owner As Form, text As String, caption As String)
        Ui.Run(Sub()
                   ' The first grid on the form is used. First throws when no row shows text or no
                   ' column has the caption, which fails the test at that step.
                   Dim g = Ui.AllControls(owner).OfType(Of DataGridView)().First()
                   ' A row matches only when one of its cells equals text exactly once converted
                   ' to a string.
                   Dim row = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) Convert.ToString(c.Value) = text))
                   Dim col = g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = caption)
                   ClickCell(g, row.Index, col.Index)
               End Sub)
    End Sub

    Private Shared Sub Search(box As DevExpress.XtraEditors.SearchControl, text As String)
        ' Types the text into the DevExpress SearchControl and fires its button with no particular
        ' button given, as a user does before picking from the list.
        Ui.Run(Sub()
                   box.Text = text
                   box.PerformClick(Nothing)
               End Sub)
    End Sub

    <Fact>
    Public Sub Petty_cash_expense_for_a_house_and_supplier_is_saved_and_previewed()
        ' Six hex characters of a new GUID make the project, house, supplier and book names unique
        ' to this run, so the pickers' searches return just these rows.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' Random.Next excludes its upper bound, so the dealer id is a six-digit number from 100000
        ' to 999998.
        Dim dl = New Random().Next(100000, 999999).ToString()
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name) values (@p0, @p1)", "PJ" & tag, "โครงการ " & tag)
        Behind.Scalar("insert into TB_Home (H_ID, H_Name, H_Detail, PJ_ID) values (@p0, @p1, @p2, @p3)", "H" & tag, "บ้าน " & tag, "2 ชั้น", "PJ" & tag)
        Behind.Scalar("insert into TB_Dealer (DL_ID, DL_Name, DL_Group) values (@p0, @p1, @p2)", dl, "ร้านวัสดุ " & tag, "วัสดุ")
        ' SCOPE_IDENTITY returns the new book's identity, which is compared later with the voucher
        ' header's mybook_id.
        Dim bk = CInt(Behind.Scalar("insert into tb_Book_Bank (Book_Name, Book_Loca, Book_Status, Activate5) values (@p0, @p1, N'เปิดใช้', 1); select SCOPE_IDENTITY()", "เงินสด", "สาขา" & tag))
        Dim bill = OpenCash(Of frm_cash_expense_bill)(Function(m) m.btn_cash_budget_expense)
        Ui.Post(Sub() bill.Btn_Open_create.PerformClick())
        Dim f = Ui.WaitFor(Of frm_cash_expense_create)()
        Ui.Post(Sub() f.btn_Save.PerformClick())
        ' A save is refused until a project and house have been picked.
        Assert.Equal("กรุณา เลือกโครงการและตัวบ้าน !", Ui.AnswerMessage())
        ' The first button of the project box opens the project/house picker. The house row is
        ' then chosen through its button column captioned "เลือก".
        Ui.Post(Sub() f.txt_pj_id.PerformClick(f.txt_pj_id.Properties.Buttons(0)))
        Dim pick = Ui.WaitFor(Of frm_cash_select_project_home)()
        Search(pick.SearchControl1, tag)
        ClickRowButton(pick, "บ้าน " & tag, "เลือก")
        Ui.Post(Sub() f.txt_suplier_id.PerformClick(f.txt_suplier_id.Properties.Buttons(0)))
        Dim sup = Ui.WaitFor(Of frm_cash_select_suplier)()
        Search(sup.SearchControl1, tag)
        ClickRowButton(sup, "ร้านวัสดุ " & tag, "เลือก")
        ' The two lines are 10 × 120.00 = 1,200.00 and 2 × 450.00 = 900.00, so CalculateTotal
        ' gives 2,100.00. The book combo text is the seeded book's name and location joined by a
        ' space.
        Dim number = Ui.Run(Function()
                                Dim g = f.DataGridView1
                                g.Rows(0).Cells(3).Value = "ปูน"
                                g.Rows(0).Cells(4).Value = "ถุง"
                                g.Rows(0).Cells(5).Value = "10"
                                g.Rows(0).Cells(6).Value = "120.00"
                                ClickCell(g, 0, 0)
                                g.Rows(1).Cells(3).Value = "ทราย"
                                g.Rows(1).Cells(4).Value = "คิว"
                                g.Rows(1).Cells(5).Value = "2"
                                g.Rows(1).Cells(6).Value = "450.00"
                                f.CalculateTotal()
                                f.Combo_MybookName.Text = "เงินสด สาขา" & tag
                                Return f.Txt_bill_Number.Text
                            End Function)
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        ' The header must carry the 2,100.00 total, the picked house and project ids, and the
        ' identity of the book chosen in the combo, all in one concatenated string.
        Assert.Equal("2100.00|H" & tag & "|PJ" & tag & "|" & bk, CStr(Behind.Scalar("select format(total_amount,'0.00')+'|'+h_id+'|'+pj_id+'|'+mybook_id from tbl_cash_expense_header where expense_number=@p0", number)))
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from tbl_cash_expense_detail d join tbl_cash_expense_header h on h.expense_id=d.expense_id where expense_number=@p0", number)))
    End Sub

    <Fact>
    Public Sub Petty_cash_expense_is_opened_for_edit_from_its_list_and_saved()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' A voucher as the expense screen stores it: a supplier, a house, a cash book and two lines.
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name) values (@p0, @p1)", "PJ" & tag, "โครงการ " & tag)
        Behind.Scalar("insert into TB_Home (H_ID, H_Name, H_Detail, PJ_ID) values (@p0, @p1, @p2, @p3)", "H" & tag, "บ้าน " & tag, "2 ชั้น", "PJ" & tag)
        Dim bk = CInt(Behind.Scalar("insert into tb_Book_Bank (Book_Name, Book_Loca, Book_Status, Activate5) values (@p0, @p1, N'เปิดใช้', 1); select SCOPE_IDENTITY()", "เงินสด", "สาขา" & tag))
        Dim dl = New Random().Next(100000, 999999).ToString()
        Behind.Scalar("insert into TB_Dealer (DL_ID, DL_Name, DL_Group) values (@p0, @p1, @p2)", dl, "ร้านวัสดุ " & tag, "วัสดุ")
        ' The total of 2100 matches the two detail lines inserted next (10 × 120 + 2 × 450). An
        ' unchanged total after the edit therefore shows that the lines were reloaded and saved as
        ' they were.
        Dim id = CInt(Behind.Scalar("insert into tbl_cash_expense_header (expense_number, expense_date, supplier_id, pj_id, h_id, total_amount, remark, created_by, mybook_id) values (@p0, @p1, @p2, @p3, @p4, 2100, '', @p5, @p6); select SCOPE_IDENTITY()", "EX" & tag, Today, dl, "PJ" & tag, "H" & tag, "ผู้ดูแล ระบบ", CStr(bk)))
        Behind.Scalar("insert into tbl_cash_expense_detail (expense_id, description, unit, quantity, unit_price) values (@p0, N'ปูน', N'ถุง', 10, 120), (@p0, N'ทราย', N'คิว', 2, 450)", id)
        Dim bill = OpenCash(Of frm_cash_expense_bill)(Function(m) m.btn_cash_budget_expense)
        ' Returns the index of the "..." column and the index of the list row that shows this
        ' voucher's number. Only rows whose Tag is set are considered.
        Dim at = Ui.Run(Function()
                            bill.Search_Data_To_DataGridView1()
                            Return {bill.DataGridView1.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "...").Index,
                                    bill.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Tag IsNot Nothing AndAlso r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) Convert.ToString(c.Value) = "EX" & tag)).Index}
                        End Function)
        ' The wait on the handle that Ui.ClickCell returns lets the "..." click finish before the
        ' Edit button is clicked.
        Ui.ClickCell(bill.DataGridView1, at(0), at(1)).WaitOne()
        Ui.Post(Sub() bill.Btn_pm_Edit.PerformClick())
        ' The wait accepts either the edit form or a message box. An error box shown in place of
        ' the form then fails the IsType check at once, rather than timing out.
        Dim ed = Ui.WaitFor(Function(x) TypeOf x Is frm_cash_expense_create OrElse x.GetType().Name = "MessageBoxForm", "expense edit")
        Assert.IsType(Of frm_cash_expense_create)(ed)
        Dim f = DirectCast(ed, frm_cash_expense_create)
        ' Rows with an empty description are dropped, so the check sees exactly the two stored
        ' lines in their stored order.
        Assert.Equal({"ปูน", "ทราย"}, Ui.Run(Function() f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(3).Value)).Where(Function(t) t <> "").ToArray()))
        Ui.Run(Sub() f.Txt_Remark.Text = "แก้ไข " & tag)
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ไขข้อมูลสำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        ' Only the remark was changed. The total must still be 2100.00, and the same expense_id
        ' must still have two detail rows.
        Assert.Equal("แก้ไข " & tag & "|2100.00|2", CStr(Behind.Scalar("select remark+'|'+format(total_amount,'0.00')+'|'+cast((select count(*) from tbl_cash_expense_detail where expense_id=@p0) as nvarchar(9)) from tbl_cash_expense_header where expense_id=@p0", id)))
    End Sub

    <Fact>
    Public Sub Cash_ledger_shows_a_new_receipt_with_its_running_balance_and_prints_it()
        Dim ledger = OpenCash(Of frm_cash_balance_history)(Function(m) m.btn_cash_budget_balance)
        Ui.Post(Sub() ledger.btn_create_income.PerformClick())
        Dim f = Ui.WaitFor(Of frm_cash_income_create)()
        ' A 300.00 receipt is created from the ledger's own create button.
        Dim number = Ui.Run(Function()
                                f.DataGridView1.Rows(0).Cells(4).Value = "300.00"
                                f.CalculateTotal()
                                Return f.Txt_bill_Number.Text
                            End Function)
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        Dim row = Ui.Run(Function()
                             ledger.Search_Data_To_DataGridView1()
                             ' Column 4 of the ledger grid holds the document number.
                             Return ledger.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(4).Value) = number).Index
                         End Function)
        Dim cells = Ui.Run(Function() ledger.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.Value)).ToArray()).ToArray())
        ' Column 3 is the entry type, column 8 the income and column 9 the expense.
        Assert.Equal({"รายรับ", "300.00", "0.00"}, {cells(row)(3), cells(row)(8), cells(row)(9)})
        ' Column 10 is the running balance. If the row before shows, say, 1,000.00, this row must
        ' show 1,300.00. A receipt in row 0 starts from 0.
        Dim before = If(row = 0, 0, CDbl(cells(row - 1)(10)))
        Assert.Equal(before + 300, CDbl(cells(row)(10)))
        ' Raises CellClick, rather than the content click, on column 1 of the new row before the
        ' print button is clicked.
        Ui.Run(Sub() GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ledger.DataGridView1, {New DataGridViewCellEventArgs(1, row)}))
        Ui.Post(Sub() ledger.Btn_pm_Print.PerformClick())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
    End Sub

    <Fact>
    Public Sub Cash_ledger_balance_carries_the_receipts_before_the_chosen_days()
        ' The tag makes the two receipt numbers unique. The day is picked at random 3,000 to 8,999
        ' days before today.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6), day = Today.AddDays(-New Random().Next(3000, 9000))
        ' Two receipts as the receipt screen stores them, on the day before the chosen day and on it.
        Behind.Scalar("insert into tbl_cash_income_header (income_number, income_date, total_amount, created_by, remark) values (@p0, @p1, 400, @p2, ''), (@p3, @p4, 300, @p2, '')", "CR" & tag & "a", day.AddDays(-1), "ผู้ดูแล ระบบ", "CR" & tag & "b", day)
        Dim ledger = OpenCash(Of frm_cash_balance_history)(Function(m) m.btn_cash_budget_balance)
        ' The range is set to the single chosen day. Receipt "b" lies inside it, and its balance
        ' must still include receipt "a", which is dated before the range.
        Dim balance = Ui.Run(Function()
                                 ledger.DateTimePicker1.Value = day
                                 ledger.DateTimePicker2.Value = day
                                 ledger.Search_Data_To_DataGridView1()
                                 Return CDbl(ledger.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(4).Value) = "CR" & tag & "b").Cells(10).Value)
                             End Function)
        ' The expected figure is every receipt minus every expense dated up to that day, so other
        ' rows in the tables count too. With none, it is 400 + 300 = 700.
        Dim expected = CDbl(Behind.Scalar("select isnull(sum(total_amount),0) from tbl_cash_income_header where income_date <= @p0", day)) - CDbl(Behind.Scalar("select isnull(sum(total_amount),0) from tbl_cash_expense_header where expense_date <= @p0", day))
        Assert.Equal(expected, balance)
    End Sub

    ''' <summary>A project of the user's with one closed-sale house: sale 1,000,000, cash spent 850,000.</summary>
    Private Shared Function ProfitProject() As String
        ' The project is linked to the logged-in user in tb_User_Project. The cash expense header
        ' uses the house id as its number. Profit is 1,000,000 − 850,000 = 150,000, which is 15 %
        ' of the sale.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name) values (@p0, @p1)", "PJ" & tag, "กำไร " & tag)
        Behind.Scalar("insert into tb_User_Project (PJ_ID, Username) values (@p0, @p1)", "PJ" & tag, Behind.UserName)
        Behind.Scalar("insert into TB_Home (H_ID, H_Name, PJ_ID, H_Status) values (@p0, @p1, @p2, N'ปิดการขาย')", "H" & tag, "บ้าน " & tag, "PJ" & tag)
        Behind.Scalar("insert into TB_Home_Sale (S_H_ID, S_PJ_ID, S_Price_Sale) values (@p0, @p1, 1000000)", "H" & tag, "PJ" & tag)
        Behind.Scalar("insert into tbl_cash_expense_header (expense_number, h_id, pj_id, total_amount) values (@p0, @p0, @p1, 850000)", "H" & tag, "PJ" & tag)
        Return tag
    End Function

    ''' <summary>
    ''' Expands the report group, clicks element, and waits for an MDI child of main for which grid
    ''' returns a grid. It then re-reads that grid every 200 ms for up to 10 seconds until a row
    ''' holds key, and throws TimeoutException if none does.
    ''' </summary>
    Private Shared Function ReportRow(main As Frm_main, element As Object, grid As Func(Of Form, DataGridView), key As String) As String()
        Ui.Run(Sub() main.group_menu_report.Expanded = True)
        Ui.ClickElement(main, element)
        Dim f = Ui.WaitFor(Function(x) x.MdiParent Is main AndAlso Ui.Run(Function() grid(x) IsNot Nothing), "report")
        Dim until = DateTime.Now.AddSeconds(10)
        Do
            ' Contains here works on the row's array of cell strings, so key must equal a whole
            ' cell, not part of one.
            Dim r = Ui.Run(Function() grid(f).Rows.Cast(Of DataGridViewRow)().Select(Function(x) x.Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.Value)).ToArray()).FirstOrDefault(Function(c) c.Contains(key)))
            If r IsNot Nothing Then Return r
            Threading.Thread.Sleep(200)
        Loop While DateTime.Now < until
        Throw New TimeoutException(key & " not shown")
    End Function

    <Fact>
    Public Sub Profit_per_house_is_sales_less_spending()
        Dim tag = ProfitProject()
        Dim main = Behind.OpenMain()
        ' The grid function returns Nothing for any form that is not the house profit report, so
        ' ReportRow's wait passes over those forms.
        Dim r = ReportRow(main, main.Btn_Home_Profit, Function(x) If(TypeOf x Is frm_Money_Total_Home, DirectCast(x, frm_Money_Total_Home).DataGridView1, Nothing), "บ้าน " & tag)
        ' Columns 7, 11, 13 and 14 are the cash spent, the sale price, the profit and the profit
        ' as a share of the sale: 150,000 / 1,000,000 = 15.00 %.
        Assert.Equal({"850,000.00", "1,000,000.00", "150,000.00", "15.00 %"}, {r(7), r(11), r(13), r(14)})
    End Sub

    <Fact>
    Public Sub Profit_per_project_sums_its_houses()
        Dim tag = ProfitProject()
        Dim main = Behind.OpenMain()
        Dim r = ReportRow(main, main.Btn_Project_Profit, Function(x) If(TypeOf x Is frm_Money_Total_Project, DirectCast(x, frm_Money_Total_Project).DataGridView1, Nothing), "PJ" & tag)
        ' The project report shows the same four figures in columns 9, 13, 15 and 16. With a
        ' single house, the project's sums equal that house's figures.
        Assert.Equal({"850,000.00", "1,000,000.00", "150,000.00", "15.00 %"}, {r(9), r(13), r(15), r(16)})
    End Sub

    <Fact>
    Public Sub Category_renamed_to_a_name_already_listed_is_refused()
        Behind.OpenMain()
        ' The digits of Ticks from position 8 onwards make both category names unique to this run.
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        For Each name In {"ก" & tag, "ข" & tag}
            Behind.Scalar("insert into tb_Gruoup_Type (GroupType) values (@p0)", name)
        Next
        ' A book account refers to the first category by name. A rename that went through would
        ' therefore leave its Group_Detail pointing at a name that no longer exists in the list.
        Behind.Scalar("insert into tb_Book_ACC (Number, Group_Detail, Shop_ID) values (@p0, @p1, @p2)", "AC" & tag, "ก" & tag, Behind.ShopID)
        ' The form comes from its My.Forms default instance. ShowDialog is posted because it
        ' blocks until the dialog closes.
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_Group_Type)
        Ui.Post(Sub() f.ShowDialog())
        Ui.WaitFor(Of frm_Group_Type)()
        Dim row = Ui.Run(Function()
                             f.Txt_Search.Text = tag
                             f.Search_Data()
                             Return f.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(2).Value) = "ก" & tag).Index
                         End Function)
        ' Clicks column 2, the name cell, of the category found by the search, and waits for that
        ' click to complete.
        Ui.ClickCell(f.DataGridView1, 2, row).WaitOne()
        Ui.Run(Sub() f.Txt_Group_Type.Text = "ข" & tag)
        Ui.Post(Sub() f.Btn_Save.PerformClick())
        ' Renaming the first category to the second category's name is refused as a duplicate.
        Assert.Equal("ข้อมูลนี้มีอยู่แล้ว ไม่สามารถดำเนินการได้ !", Ui.AnswerMessage())
        ' Saving the row under its own name (a new picture, say) is not a duplicate.
        Ui.Run(Sub() f.Txt_Group_Type.Text = "ก" & tag)
        Ui.Post(Sub() f.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ใขข้อมูลสำเร็จ", Ui.AnswerMessage())
        Ui.CloseDialog(f)
        ' Exactly one category with the second name remains, and the book account still holds the
        ' first name.
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from tb_Gruoup_Type where GroupType=@p0", "ข" & tag)))
        Assert.Equal("ก" & tag, CStr(Behind.Scalar("select Group_Detail from tb_Book_ACC where Number=@p0", "AC" & tag)))
    End Sub
End Class
