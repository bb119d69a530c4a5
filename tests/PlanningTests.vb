''' <summary>
''' Drives the loan, plan-category, work-plan and OKR goal screens from the main window's menu,
''' checking each refusal message and then the rows saved to the database. Each test builds names
''' from six hex characters of a new GUID, so its rows can be found and do not clash with other
''' runs. It seeds what it needs with Behind.Scalar and answers the modal messages raised by posted
''' clicks with Ui.AnswerMessage, in the order the form shows them. Pick searches a frm_select_
''' pick-up dialog for a word and clicks the matching row. OpenGoal seeds a goal with its group and
''' admin permission, then opens and selects it on the goal check screen, and the chat and KPI tests
''' build on the window it returns.
''' </summary>
<Collection("App")>
Public Class PlanningTests
    ''' <summary>
    ''' Closes dialogs a previous test left open, since all three classes share the App collection.
    ''' </summary>
    Public Sub New(app As AppFixture)
        Ui.CloseDialogs()
    End Sub

    <Fact>
    Public Sub Loan_type_is_saved_once_and_a_repeated_code_is_refused()
        ' The code is LT plus six hex characters, e.g. LT3f9a0c, and both saves below reuse it.
        Dim code = "LT" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub()
                   ' Both the menu group and the loan element are expanded so the loan type item
                   ' can be clicked.
                   main.group_menu_loan_contract.Expanded = True
                   main.btn_loan.Expanded = True
               End Sub)
        Ui.ClickElement(main, main.btn_Loan_type)
        Dim list = Ui.WaitFor(Of frm_Loan_type_list)()
        Ui.Post(Sub() list.btn_create.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Loan_type)()
        ' Saving the empty form must be refused first, with the missing-code message.
        Ui.Post(Sub() f.btn_Confrim.PerformClick())
        Assert.Equal("กรุณาระบุ รหัสหรืออักษรย่อ !", Ui.AnswerMessage())
        ' The same code is saved twice. The first name is accepted, and the second must be refused
        ' as a duplicate.
        For Each name In {"เงินกู้ธนาคาร", "เงินกู้ซ้ำ"}
            Ui.Run(Sub()
                       f.txt_type_code.Text = code
                       f.txt_type_name.Text = name
                   End Sub)
            Ui.Post(Sub() f.btn_Confrim.PerformClick())
            If name = "เงินกู้ธนาคาร" Then
                ' Yes confirms the save, and the success message follows.
                Ui.AnswerMessage("Yes")
                Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
                ' The form clears itself once the message has returned: wait for that before typing again.
                Dim t0 = Now
                Do While Ui.Run(Function() f.txt_type_code.Text <> "") AndAlso Now < t0.AddSeconds(10) : Threading.Thread.Sleep(100) : Loop
            Else
                Assert.Equal("รหัสหรืออักษรย่อนี้ มีอยู่แล้วไม่ควรซ้ำกัน !", Ui.AnswerMessage())
            End If
        Next
        Ui.Run(Sub() f.Close())
        ' Joins max(name) and count(*) with a bar. Only one row under the code, holding the first
        ' name, gives the expected value; a second saved row would make it end in |2.
        Assert.Equal("เงินกู้ธนาคาร|1", CStr(Behind.Scalar("select max(loan_type_name)+'|'+cast(count(*) as nvarchar(10)) from tbl_loan_type where loan_type_code=@p0", code)))
    End Sub

    <Fact>
    Public Sub Lender_gets_the_next_code_and_needs_a_numeric_rate()
        Dim name = "เจ้าหนี้ " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub()
                   main.group_menu_loan_contract.Expanded = True
                   main.btn_loan.Expanded = True
               End Sub)
        Ui.ClickElement(main, main.btn_loan_creditor)
        Dim list = Ui.WaitFor(Of frm_Loan_creditor_list)()
        ' Reads the highest number after the two-character prefix before the form opens, e.g.
        ' CR007 gives 7. An empty table gives DBNull.
        Dim last = Behind.Scalar("select max(cast(substring(creditor_code,3,20) as int)) from tbl_loan_creditor")
        Ui.Post(Sub() list.btn_create.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Loan_creditor)()
        Dim code = Ui.Run(Function()
                              f.txt_creditor_name.Text = name
                              ' A rate written in words is not a number, so the first save is
                              ' refused.
                              f.txt_interest_rate.Text = "ห้า"
                              Return f.txt_creditor_code.Text
                          End Function)
        ' The next code is the prefix plus the last number plus one, in three digits: 7 becomes
        ' CR008, and DBNull becomes CR001.
        Assert.Equal("CR" & (If(IsDBNull(last), 0, CInt(last)) + 1).ToString("000"), code)
        Ui.Post(Sub() f.btn_Confrim.PerformClick())
        Assert.Equal("กรุณาระบุอัตราดอกเบี้ยให้เป็นตัวเลข !", Ui.AnswerMessage())
        ' A rate carrying a space and a percent sign is accepted and stored as 5.50.
        Ui.Run(Sub() f.txt_interest_rate.Text = "5.5 %")
        Ui.Post(Sub() f.btn_Confrim.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        ' The row is found by its unique name. Its code must match the one the form showed, and
        ' its rate formats to 5.50.
        Assert.Equal(code & "|5.50", CStr(Behind.Scalar("select creditor_code+'|'+format(interest_rate,'0.00') from tbl_loan_creditor where creditor_name=@p0", name)))
    End Sub

    <Fact>
    Public Sub Plan_category_is_added_renamed_and_a_short_name_is_refused()
        Dim name = "หมวด " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_paln.Expanded = True)
        Ui.ClickElement(main, main.btn_Traget_main)
        ' The category window is opened from a button of the main window once the plan page is
        ' shown.
        Ui.Post(Sub() main.btn_target_group.PerformClick())
        Dim f = Ui.WaitFor(Of frm_target_Group)()
        ' A two-letter name is refused with the missing-name message.
        Ui.Run(Sub() f.txt_group_ad.Text = "ab")
        Ui.Post(Sub() f.Btn_Save_ad.PerformClick())
        Assert.Equal("กรุณาระบุชื่อกลู่มหรือหมวดหมู่ !", Ui.AnswerMessage())
        Ui.Run(Sub() f.txt_group_ad.Text = name)
        Ui.Post(Sub() f.Btn_Save_ad.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกสำเร็จ", Ui.AnswerMessage())
        ' Gets the row index of the new category, found by its name in column 2.
        Dim row = Ui.Run(Function() f.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(2).Value) = name).Index)
        ' The row is clicked so that Edit works on it, and the wait on the click is capped at 5000
        ' ms.
        Ui.ClickCell(f.DataGridView1, 2, row).WaitOne(5000)
        Ui.Post(Sub() f.btn_Edit.PerformClick())
        Dim ed = Ui.WaitFor(Of frm_target_group_Edit)()
        Ui.Run(Sub() ed.txt_group_New.Text = name & "x")
        Ui.Post(Sub() ed.Btn_Save_Edit.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ไขสำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        ' Counts the groups with the new name and, in a subquery, the permission rows with it. 1|1
        ' means the rename reached both tables with no duplicates.
        Assert.Equal("1|1", CStr(Behind.Scalar("select cast(count(*) as nvarchar(9))+'|'+(select cast(count(*) as nvarchar(9)) from TB_taget_permiss where Group_name=@p0) from TB_target_Group where Group_name=@p0", name & "x")))
    End Sub

    <Fact>
    Public Sub Loan_contract_takes_the_picked_lender_and_type_and_needs_a_lender()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' A loan type, a lender with a 12 percent rate and an open bank book are seeded, each
        ' carrying the tag so that Pick and the book box can find them.
        Behind.Scalar("insert into tbl_loan_type (loan_type_code,loan_type_name) values(@p0,@p1)", "LC" & u, "ประเภท " & u)
        ' The lender code is CR plus the tag read as a hex number, e.g. tag 00001a gives CR26.
        Behind.Scalar("insert into tbl_loan_creditor (creditor_code,creditor_name,interest_rate) values(@p0,@p1,12)", "CR" & CInt("&H" & u), "ผู้ให้กู้ " & u)
        Behind.Scalar("insert into TB_Book_Bank (Book_ID,Book_Name,Book_Status,Activate8) values(@p0,@p1,N'เปิดใช้','1')", "BK" & u, "บัญชี " & u)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub()
                   main.group_menu_loan_contract.Expanded = True
                   main.btn_loan.Expanded = True
               End Sub)
        Ui.ClickElement(main, main.btn_loan_contract)
        Dim list = Ui.WaitFor(Of frm_Loan_list)()
        Ui.Post(Sub() list.Btn_Open_ad.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Loan_create)()
        ' With no lender chosen, saving is refused first.
        Ui.Post(Sub() f.btn_Confrim.PerformClick())
        Assert.Equal("กรุณาเลือก ชื่อเจ้าหนี้ !", Ui.AnswerMessage())
        ' Pick searches the lender dialog for the tag, which the lender name ends with.
        Pick(Sub() f.txt_creditor_code.PerformClick(f.txt_creditor_code.Properties.Buttons(0)), u)
        Pick(Sub() f.txt_type_code.PerformClick(f.txt_type_code.Properties.Buttons(0)), u)
        Ui.Run(Sub()
                   f.Txt_Loan_Amount.Text = "12000"
                   ' Two is entered as the count, and the query below reads it back as year_count.
                   f.Combo_Countvalue.Text = "2"
                   f.Combo_Book_Name.Text = "บัญชี " & u
               End Sub)
        Ui.Post(Sub() f.btn_Confrim.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        ' The save is followed by a preview, which is closed here.
        Ui.ClosePreview()
        ' Joins contract, type and lender. The contract must hold the picked type, amount 12000,
        ' the lender's 12 percent rate and year_count 2.
        Assert.Equal("LC" & u & "|12000.00|12.00|2", CStr(Behind.Scalar("select lt.loan_type_code+'|'+format(c.loan_amount,'0.00')+'|'+format(c.interest_rate,'0.00')+'|'+cast(c.year_count as nvarchar(9)) from tbl_loan_contract c join tbl_loan_type lt on lt.loan_type_id=c.loan_type_id join tbl_loan_creditor cr on cr.creditor_id=c.creditor_id where cr.creditor_code=@p0", "CR" & CInt("&H" & u))))
    End Sub

    ''' <summary>Opens a pick-up dialog with the given action, finds the row holding the word and clicks its "เลือก" cell.</summary>
    Private Sub Pick(open As Action, word As String)
        ' The open action is posted, and the dialog is then awaited by the start of its form name.
        Ui.Post(open)
        Dim d = Ui.WaitFor(Function(x) x.Name.StartsWith("frm_select_"), "pick-up")
        ' The first DataGridView anywhere in the dialog's control tree holds the candidates.
        Dim grid = Ui.Run(Function() Ui.AllControls(d).OfType(Of DataGridView)().First())
        Dim at = Ui.Run(Function()
                            d.Controls.Find("Txt_Search", True)(0).Text = word
                            ' The dialog's non-public Get_Data_To_GridView1 is invoked through
                            ' reflection, reloading the grid with the typed search without
                            ' pressing a button.
                            d.GetType().GetMethod("Get_Data_To_GridView1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(d, Nothing)
                            ' Returns two indexes: the column headed with the choose text, and the
                            ' first row with any cell whose text ends with the word, matched by
                            ' Like with a leading star.
                            Return {grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "เลือก").Index,
                                    grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) CStr(c.Value) Like "*" & word)).Index}
                        End Function)
        ' Clicking that cell picks the row, and the wait on the click is capped at 5000 ms.
        Ui.ClickCell(grid, at(0), at(1)).WaitOne(5000)
    End Sub

    <Fact>
    Public Sub Loan_repayment_refuses_an_overpayment_closes_a_paid_off_contract_and_is_edited()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        Behind.Scalar("insert into tbl_loan_type (loan_type_code,loan_type_name) values(@p0,@p1)", "LP" & u, "ประเภท " & u)
        Behind.Scalar("insert into tbl_loan_creditor (creditor_code,creditor_name,interest_rate) values(@p0,@p1,5)", "CR" & CInt("&H" & u), "ผู้ให้กู้ " & u)
        Behind.Scalar("insert into TB_Book_Bank (Book_ID,Book_Name,Book_Status,Activate8) values(@p0,@p1,N'เปิดใช้','1')", "BP" & u, "บัญชี " & u)
        ' A contract of 1000 with 50 interest, so 1050 is owed in total, at 525 a month. The two
        ' lookups fill in the lender and type ids from the seeded codes.
        Behind.Scalar("insert into tbl_loan_contract (contract_no,creditor_id,loan_type_id,contract_date,loan_amount,loan_mode,interest_rate,Interest_type,year_count,Interest_Amount,total_amount,Monthly_amount) select @p0,(select creditor_id from tbl_loan_creditor where creditor_code=@p1),(select loan_type_id from tbl_loan_type where loan_type_code=@p2),cast(getdate() as date),1000,N'รายเดือน',5,'Flat',2,50,1050,525", "LN-T-" & u, "CR" & CInt("&H" & u), "LP" & u)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub()
                   main.group_menu_loan_contract.Expanded = True
                   main.btn_loan.Expanded = True
               End Sub)
        Ui.ClickElement(main, main.btn_loan_payment)
        Dim list = Ui.WaitFor(Of frm_Loan_paid_list)()
        Ui.Post(Sub() list.Btn_Open_ad.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Loan_paid)()
        Ui.Post(Sub() f.btn_Confrim.PerformClick())
        Assert.Equal("กรุณาเลือกเลขที่สัญญา !", Ui.AnswerMessage())
        ' Pick finds the contract by the tag at the end of its LN-T- number.
        Pick(Sub() f.txt_contract_no.PerformClick(f.txt_contract_no.Properties.Buttons(0)), u)
        ' 1100 exceeds the 1050 owed and is refused, and 1050 then pays the contract off.
        For Each amount In {"1100", "1050"}
            Ui.Run(Sub()
                       f.Combo_method.Text = "เงินสด"
                       f.txt_payment_amount.Text = amount
                       ' The book box is focused before its item is chosen, as when a user selects
                       ' it.
                       f.Combo_Book_Name.Focus()
                       f.Combo_Book_Name.SelectedIndex = f.Combo_Book_Name.Items.IndexOf("บัญชี " & u)
                   End Sub)
            Ui.Post(Sub() f.btn_Confrim.PerformClick())
            ' Only the 1100 round checks a message here. The messages of the 1050 round are
            ' answered after the loop.
            If amount = "1100" Then Assert.Equal("คุณไม่ควรชำระเกินกว่ายอดคงค้าง !", Ui.AnswerMessage())
        Next
        Ui.AnswerMessage("Yes")
        ' One more message appears between the confirmation and the success text, and it is
        ' answered without a check.
        Ui.AnswerMessage()
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        ' Grouped by status, the contract must read CLOSE, with payments adding up to 1050, the
        ' one accepted payment.
        Assert.Equal("CLOSE|1050.00", CStr(Behind.Scalar("select c.status+'|'+format(sum(p.payment_amount),'0.00') from tbl_loan_contract c join tbl_loan_payment p on p.contract_id=c.contract_id where c.contract_no=@p0 group by c.status", "LN-T-" & u)))
        ' Edited from the list's row menu: the repayment opens with its amount and a remark is saved.
        Dim at = Ui.Run(Function()
                            ' The list is reloaded so the new payment row is present before its
                            ' menu column and row are looked up.
                            list.Get_Data_To_GridView1()
                            ' The column headed ... opens the row menu, and the row is the one
                            ' whose column 3 holds this contract number.
                            Return {list.DataGridView1.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "...").Index,
                                    list.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(3).Value) = "LN-T-" & u).Index}
                        End Function)
        Ui.ClickCell(list.DataGridView1, at(0), at(1)).WaitOne()
        ' The row menu enables its edit item as it opens.
        Ui.WaitUntil(Function() Ui.Run(Function() list.Btn_Edit.Enabled))
        Ui.Post(Sub() list.Btn_Edit.PerformClick())
        ' Waits for either the repayment form in edit mode, known by its confirm button text, or a
        ' message box. A message shown instead then fails the type check below rather than timing
        ' out.
        Dim ed = Ui.WaitFor(Function(x) (TypeOf x Is frm_Loan_paid AndAlso Ui.Run(Function() DirectCast(x, frm_Loan_paid).btn_Confrim.Text) = "แก้ไขข้อมูล") OrElse x.GetType().Name = "MessageBoxForm", "repayment edit")
        Assert.IsType(Of frm_Loan_paid)(ed)
        f = DirectCast(ed, frm_Loan_paid)
        ' The amount comes back with a thousands separator and two decimals.
        Assert.Equal("1,050.00", Ui.Run(Function() f.txt_payment_amount.Text))
        Ui.Run(Sub() f.txt_pay_remark.Text = "แก้ไข " & u)
        Ui.Post(Sub() f.btn_Confrim.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ไขข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.ClosePreview()
        ' Reads the remark, amount and bank book of the single payment. The edit must keep 1050
        ' and the picked BP book.
        Assert.Equal("แก้ไข " & u & "|1050.00|BP" & u, CStr(Behind.Scalar("select p.remark+'|'+format(p.payment_amount,'0.00')+'|'+p.book_id from tbl_loan_payment p join tbl_loan_contract c on c.contract_id=p.contract_id where c.contract_no=@p0", "LN-T-" & u)))
    End Sub

    <Fact>
    Public Sub Work_plan_is_made_from_a_calendar_day_and_needs_a_detail()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_paln.Expanded = True)
        Ui.ClickElement(main, main.AccordionControlElement30)
        Dim cal = Ui.WaitFor(Of frm_Calendar_Work)()
        ' The calendar's Get_Date_Number handler is called with the label named 15 as sender, as a
        ' click on day 15 would call it.
        Ui.Run(Sub() cal.Get_Date_Number(Ui.AllControls(cal).OfType(Of Label)().First(Function(l) l.Name = "15"), EventArgs.Empty))
        Ui.Post(Sub() cal.Btn_Open_Work_Plan.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Work_Plan)()
        Ui.Run(Sub()
                   f.Combo_Supervisor_name.Text = "หัวหน้า " & u
                   f.ComboBox_Em_name.Text = "พนักงาน " & u
                   ' An empty detail must be refused with the missing-detail message.
                   f.ComboBox_Detail.Text = ""
               End Sub)
        Ui.Post(Sub() f.Btn_Save.PerformClick())
        Assert.Equal("กรุณาระบุ รายละเอียด !", Ui.AnswerMessage())
        Ui.Run(Sub() f.ComboBox_Detail.Text = "ตรวจงาน " & u)
        Ui.Post(Sub() f.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        ' Day 15 of the current month, the day picked on the calendar.
        Dim day = Ui.Run(Function() New Date(Date.Today.Year, Date.Today.Month, 15))
        ' The plan's perform date must be that day, with the typed supervisor and the pending
        ' status the form gives new plans.
        Assert.Equal(day.ToString("yyyy-MM-dd") & "|หัวหน้า " & u & "|รอดำเนินการ", CStr(Behind.Scalar("select format(W_Perform_date,'yyyy-MM-dd','EN')+'|'+W_supervisor_name+'|'+W_Status from TB_Work_Plan where W_detail=@p0 and W_em_name=@p1", "ตรวจงาน " & u, "พนักงาน " & u)))
    End Sub

    <Fact>
    Public Sub Work_plan_is_copied_to_a_ticked_extra_employee()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim day = Ui.Run(Function() New Date(Date.Today.Year, Date.Today.Month, 15))
        ' An extra employee account in this shop. The plan form's grid shows it as first name, a
        ' space and last name.
        Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName, Division) values (@p0, @p1, @p2, N'ผู้ช่วย', N'ช่าง')", "wp" & u, Behind.ShopID, "ช่าง" & u)
        ' A plan already exists on day 15 at 08:00 before the form opens.
        Behind.Scalar("insert into TB_Work_Plan (W_date,W_supervisor_name,W_em_name,W_Perform_date,W_Closing_date,W_success_date,W_detail,W_Status) values(@p0,N'หัวหน้า',N'พนักงาน',@p0,@p0,@p0,@p1,N'รอดำเนินการ')", day.AddHours(8), "ก่อน" & u)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_paln.Expanded = True)
        Ui.ClickElement(main, main.AccordionControlElement30)
        Dim cal = Ui.WaitFor(Of frm_Calendar_Work)()
        Ui.Run(Sub() cal.Get_Date_Number(Ui.AllControls(cal).OfType(Of Label)().First(Function(l) l.Name = "15"), EventArgs.Empty))
        Ui.Post(Sub() cal.Btn_Open_Work_Plan.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Work_Plan)()
        Ui.Run(Sub()
                   ' Start at 09:00 on day 15 and close five days later at 17:00.
                   f.DateTimePicker2.Value = day.AddHours(9)
                   f.DateTimePicker3.Value = day.AddDays(5).AddHours(17)
                   f.Combo_Supervisor_name.Text = "หัวหน้า " & u
                   f.ComboBox_Em_name.Text = "พนักงาน " & u
                   f.ComboBox_Detail.Text = "เทปูน " & u
                   ' Ticks column 3 of the row whose column 2 shows the extra employee, matched as
                   ' first name, space, last name.
                   f.DataGridView2.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(2).Value) = "ช่าง" & u & " ผู้ช่วย").Cells(3).Value = True
               End Sub)
        Ui.Post(Sub() f.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        ' A further Yes is answered after the success message.
        Ui.AnswerMessage("Yes")
        Ui.Run(Sub() f.Close())
        ' The copy saved under the extra employee must keep the closing time and the supervisor,
        ' i.e. day 20 of the month at 17:00.
        Assert.Equal(day.AddDays(5).AddHours(17).ToString("yyyy-MM-dd HH:mm") & "|หัวหน้า " & u, CStr(Behind.Scalar("select format(W_Closing_date,'yyyy-MM-dd HH:mm','EN')+'|'+W_supervisor_name from TB_Work_Plan where W_detail=@p0 and W_em_name=@p1", "เทปูน " & u, "ช่าง" & u & " ผู้ช่วย")))
    End Sub

    <Fact>
    Public Sub Work_plan_list_updates_a_status_deletes_a_plan_and_prints()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        For Each d In {"A", "B"}
            ' Plan A's perform date is now and plan B's is one minute later. The test expects A in
            ' row 0 and B in row 1.
            Behind.Scalar("insert into TB_Work_Plan (W_date,W_supervisor_name,W_em_name,W_Perform_date,W_Closing_date,W_success_date,W_detail,W_Status) values(cast(getdate() as date),N'หัวหน้า',N'พนักงาน',dateadd(minute,@p1,getdate()),getdate(),getdate(),@p0,N'รอดำเนินการ')", "งาน" & d & u, If(d = "A", 0, 1))
        Next
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_paln.Expanded = True)
        Ui.ClickElement(main, main.AccordionControlElement31)
        Dim list = Ui.WaitFor(Of frm_Work_Plan_List)()
        Ui.Run(Sub()
                   list.Txt_Search.Text = u
                   list.Btn_Search.PerformClick()
               End Sub)
        ' Column 6 holds the detail, and the search must list both seeded plans.
        Assert.Equal(2, Ui.Run(Function() list.DataGridView1.Rows.Cast(Of DataGridViewRow)().Count(Function(r) CStr(r.Cells(6).Value) Like "งาน*" & u)))
        ' Row 0, plan A, is selected, and then its status window is opened.
        Ui.ClickCell(list.DataGridView1, 0, 0).WaitOne(5000)
        Ui.Post(Sub() list.Btn_Open.PerformClick())
        Dim st = Ui.WaitFor(Of frm_Work_Plan_update_status)()
        Ui.Run(Sub() st.ComboBox_Status.Text = "ดำเนินการแล้ว")
        Ui.Post(Sub() st.Btn_save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("อัพเดทข้อมูล สำเร็จ", Ui.AnswerMessage())
        ' Row 1, plan B, is selected and deleted after a Yes.
        Ui.ClickCell(list.DataGridView1, 0, 1).WaitOne(5000)
        Ui.Post(Sub() list.Btn_Delete_List.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("ลบข้อมูล สำเร็จ", Ui.AnswerMessage())
        ' Print opens a preview, which is closed at once.
        Ui.Post(Sub() list.Btn_Print.PerformClick())
        Ui.ClosePreview()
        ' string_agg runs over all plans ending with the tag. Only A must remain, with its new
        ' status.
        Assert.Equal("งานA" & u & "|ดำเนินการแล้ว", CStr(Behind.Scalar("select string_agg(W_detail+'|'+W_Status,',') from TB_Work_Plan where W_detail like @p0", "%" & u)))
    End Sub

    <Fact>
    Public Sub Okr_goal_is_saved_under_a_category_and_needs_more_than_a_day()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The group and its admin permission are seeded so the new goal can be filed under it.
        Behind.Scalar("insert into TB_target_Group (Group_name) values(@p0)", "ฝ่าย " & u)
        Behind.Scalar("insert into TB_taget_permiss (Group_name,User_Permiss) values(@p0,'admin')", "ฝ่าย " & u)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_paln.Expanded = True)
        Ui.ClickElement(main, main.btn_Traget_main)
        Ui.Post(Sub() main.btn_Traget_check.PerformClick())
        Dim wk = Ui.WaitFor(Of frm_target_week_Check)()
        Ui.Post(Sub() wk.btn_ad_target_name.PerformClick())
        Dim f = Ui.WaitFor(Of frm_target_ad_New)()
        Ui.Run(Sub()
                   f.Combo_group_Name.Text = "ฝ่าย " & u
                   f.combo_taget_name.Text = "ยอดขาย " & u
                   ' The form's clear step picks an account without a name, when another test left one.
                   f.Combo_EmName.SelectedItem = "ผู้ดูแล ระบบ"
               End Sub)
        Ui.Post(Sub() f.Btn_Save_taget.PerformClick())
        ' Before any day count is typed, the first save is refused with the span message.
        Assert.Equal("ระยะการวางแผนงานควรมากกว่า 1 วัน !", Ui.AnswerMessage())
        Dim em = Ui.Run(Function()
                            ' Typed as a user does, in the focused box, so the end date moves with the count.
                            f.Txt_Amont_Day.Focus()
                            f.Txt_Amont_Day.Text = "5"
                            ' The chosen employee's text is kept to compare with the saved row.
                            Return f.Combo_EmName.Text
                        End Function)
        Ui.Post(Sub() f.Btn_Save_taget.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกหัวข้อแผนงานสำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        ' Reads the goal name, status (? when null) and employee of the one goal in the seeded
        ' group.
        Assert.Equal("ยอดขาย " & u & "|รอดำเนินการ|" & em, CStr(Behind.Scalar("select tg_name+'|'+isnull(tg_status,'?')+'|'+isnull(W_em_name,'?') from TB_taget_week where Group_name=@p0", "ฝ่าย " & u)))
    End Sub

    <Fact>
    Public Sub Okr_goal_chat_shows_a_sent_message_with_its_time()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' A second account of the same shop is the chat partner, and its username, ch plus the
        ' tag, names its button.
        Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName) values (@p0, @p1, @p2, @p3)", "ch" & u, Behind.ShopID, "แชท" & u, "เพื่อน")
        Dim wk = OpenGoal("แชท " & u, "คุย " & u, u)
        Ui.Post(Sub() wk.btn_post_message.PerformClick())
        Dim chat = Ui.WaitFor(Of frm_target_Chat)()
        Dim shown = Ui.Run(Function()
                               ' The partner is chosen by the button named after its username. The
                               ' message is then sent, and the labels of the message panel are
                               ' read back.
                               Ui.AllControls(chat.FlowLayoutPanel1).OfType(Of Button)().First(Function(b) b.Name = "ch" & u).PerformClick()
                               chat.txtMessage.Text = "นัดประชุม " & u
                               chat.btnSend.PerformClick()
                               Return Ui.AllControls(chat.FlowLayoutPanel2_message).OfType(Of Label)().Select(Function(l) l.Text).ToList()
                           End Function)
        Ui.Run(Sub() chat.Close())
        ' A label must hold the message, a line break and a time matched as two digits, colon, two
        ' digits.
        Assert.Contains(shown, Function(t) t Like "นัดประชุม " & u & vbCrLf & "##:##")
        ' The stored message time must fall on today.
        Assert.Equal(Today, CDate(Behind.Scalar("select message_datetime from TB_taget_chat_msg where user_receiver=@p0", "ch" & u)).Date)
    End Sub

    ''' <summary>A goal of a group the user may see, picked on the goal check screen opened from the menu.</summary>
    Private Function OpenGoal(group As String, goal As String, search As String, Optional first As Date = Nothing, Optional last As Date = Nothing) As frm_target_week_Check
        ' The group and its admin permission come first, so the goal is listed for the logged-in
        ' user.
        Behind.Scalar("insert into TB_target_Group (Group_name) values(@p0)", group)
        Behind.Scalar("insert into TB_taget_permiss (Group_name,User_Permiss) values(@p0,'admin')", group)
        ' A Date left out equals Nothing, the type's default. In that case the goal runs from
        ' today to tomorrow.
        If first = Nothing Then
            Behind.Scalar("insert into TB_taget_week (tg_date_start,tg_date_End,tg_date_Success,Group_name,tg_name,W_em_name) values(cast(getdate() as date),dateadd(day,1,cast(getdate() as date)),cast(getdate() as date),@p0,@p1,N'ผู้ดูแล ระบบ')", group, goal)
        Else
            ' Otherwise the goal spans first to last, and last is also its success date.
            Behind.Scalar("insert into TB_taget_week (tg_date_start,tg_date_End,tg_date_Success,Group_name,tg_name,W_em_name) values(@p0,@p1,@p1,@p2,@p3,N'ผู้ดูแล ระบบ')", first, last, group, goal)
        End If
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_paln.Expanded = True)
        Ui.ClickElement(main, main.btn_Traget_main)
        Ui.Post(Sub() main.btn_Traget_check.PerformClick())
        Dim wk = Ui.WaitFor(Of frm_target_week_Check)()
        Ui.Run(Sub()
                   ' In this single-line If, both pickers are set only when first was given: to
                   ' first and to the last day of its month, e.g. the 1st of December to the 31st.
                   If first <> Nothing Then wk.DateTimePicker1.Value = first : wk.DateTimePicker2.Value = first.AddMonths(1).AddDays(-1)
                   wk.SearchControl1.Text = search
                   wk.Btn_Search.PerformClick()
               End Sub)
        Dim hit = Ui.Run(Function()
                             Dim g = Ui.AllControls(wk.GridControl1).OfType(Of DataGridView)().First()
                             ' Finds the row whose formatted cell text equals the goal name
                             ' exactly.
                             Return Tuple.Create(g, g.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) CStr(c.FormattedValue) = goal)).Index)
                         End Function)
        ' Clicking column 1 of that row selects the goal for the buttons the callers press next.
        Ui.ClickCell(hit.Item1, 1, hit.Item2).WaitOne(5000)
        Return wk
    End Function

    <Fact>
    Public Sub Kpi_action_is_added_to_a_picked_goal_and_needs_a_step()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim wk = OpenGoal("ทีม " & u, "เป้า " & u, u)
        Ui.Post(Sub() wk.Btn_ad_task.PerformClick())
        Dim f = Ui.WaitFor(Of frm_target_ad_task)()
        ' Saving without a step is refused first.
        Ui.Post(Sub() f.Btn_Save_taget.PerformClick())
        Assert.Equal("กรุณาระบุขั้นตอนดำเนินการ !", Ui.AnswerMessage())
        Ui.Run(Sub() f.Txt_detail.Text = "โทรหาลูกค้า " & u)
        Ui.Post(Sub() f.Btn_Save_taget.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกการดำเนินงานสำเร็จ", Ui.AnswerMessage())
        ' The form is closed only if it is still visible after saving.
        Ui.Run(Sub() If f.Visible Then f.Close())
        ' The task row is joined to its goal by tg_id, and it must belong to the picked goal.
        Assert.Equal("เป้า " & u, CStr(Behind.Scalar("select w.tg_name from TB_taget_week_sub s join TB_taget_week w on w.tg_id=s.tg_id where s.detail=@p0", "โทรหาลูกค้า " & u)))
    End Sub
    <Fact>
    Public Sub Plan_category_name_with_an_underscore_is_stored_as_typed_when_added_and_renamed()
        ' The name carries an underscore, a LIKE wildcard in SQL, and must be stored and renamed
        ' exactly as typed.
        Dim name = "หมวด_" & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_paln.Expanded = True)
        Ui.ClickElement(main, main.btn_Traget_main)
        Ui.Post(Sub() main.btn_target_group.PerformClick())
        Dim f = Ui.WaitFor(Of frm_target_Group)()
        Ui.Run(Sub() f.txt_group_ad.Text = name)
        Ui.Post(Sub() f.Btn_Save_ad.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกสำเร็จ", Ui.AnswerMessage())
        ' One group row and one permission row must carry the name right after adding, before the
        ' rename.
        Assert.Equal("1|1", CStr(Behind.Scalar("select cast(count(*) as nvarchar(9))+'|'+(select cast(count(*) as nvarchar(9)) from TB_taget_permiss where Group_name=@p0) from TB_target_Group where Group_name=@p0", name)))
        Dim row = Ui.Run(Function() f.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(2).Value) = name).Index)
        Ui.ClickCell(f.DataGridView1, 2, row).WaitOne(5000)
        Ui.Post(Sub() f.btn_Edit.PerformClick())
        Dim ed = Ui.WaitFor(Of frm_target_group_Edit)()
        ' The new name adds _2, a second underscore.
        Ui.Run(Sub() ed.txt_group_New.Text = name & "_2")
        Ui.Post(Sub() ed.Btn_Save_Edit.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ไขสำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        ' The same counts must hold for the new name: 1|1.
        Assert.Equal("1|1", CStr(Behind.Scalar("select cast(count(*) as nvarchar(9))+'|'+(select cast(count(*) as nvarchar(9)) from TB_taget_permiss where Group_name=@p0) from TB_target_Group where Group_name=@p0", name & "_2")))
    End Sub

    <Fact>
    Public Sub Okr_goal_chat_keeps_the_newest_message_of_the_other_user_on_the_left()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName) values (@p0, @p1, @p2, @p3)", "cl" & u, Behind.ShopID, "แชท" & u, "ซ้าย")
        Dim wk = OpenGoal("ซ้าย " & u, "ตอบ " & u, u)
        Dim tg = Behind.Scalar("select tg_id from TB_taget_week where tg_name=@p0", "ตอบ " & u)
        ' A message from the partner to the logged-in user is stored before the chat opens.
        Behind.Scalar("insert into TB_taget_chat_msg (tg_id, user_sender, user_receiver, message_text) values (@p0, @p1, @p2, @p3)", tg, "cl" & u, Behind.UserName, "สวัสดีครับ " & u)
        Ui.Post(Sub() wk.btn_post_message.PerformClick())
        Dim chat = Ui.WaitFor(Of frm_target_Chat)()
        Dim lefts = Ui.Run(Function()
                               Ui.AllControls(chat.FlowLayoutPanel1).OfType(Of Button)().First(Function(b) b.Name = "cl" & u).PerformClick()
                               ' Exactly one bubble Panel is expected. Its left margin and half
                               ' the panel width are returned.
                               Return {chat.FlowLayoutPanel2_message.Controls.OfType(Of Panel)().Single().Margin.Left, chat.FlowLayoutPanel2_message.Width \ 2}
                           End Function)
        Ui.Run(Sub() chat.Close())
        ' A left margin below half the width puts the partner's bubble on the left side.
        Assert.True(lefts(0) < lefts(1), "the other user's bubble starts at " & lefts(0))
    End Sub

    <Fact>
    Public Sub Okr_goal_whose_start_is_moved_past_its_end_is_refused()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        Behind.Scalar("insert into TB_target_Group (Group_name) values(@p0)", "ฝ่าย " & u)
        Behind.Scalar("insert into TB_taget_permiss (Group_name,User_Permiss) values(@p0,'admin')", "ฝ่าย " & u)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_paln.Expanded = True)
        Ui.ClickElement(main, main.btn_Traget_main)
        Ui.Post(Sub() main.btn_Traget_check.PerformClick())
        Dim wk = Ui.WaitFor(Of frm_target_week_Check)()
        Ui.Post(Sub() wk.btn_ad_target_name.PerformClick())
        Dim f = Ui.WaitFor(Of frm_target_ad_New)()
        Ui.Run(Sub()
                   f.Combo_group_Name.Text = "ฝ่าย " & u
                   f.combo_taget_name.Text = "ยอดขาย " & u
                   f.Combo_EmName.SelectedItem = "ผู้ดูแล ระบบ"
                   f.Txt_Amont_Day.Focus()
                   ' A count of 5 fixes the end before the start is moved.
                   f.Txt_Amont_Day.Text = "5"
                   ' The start is then picked a week later, after the end the count gave.
                   f.DateTimePicker1_date_Start.Value = f.DateTimePicker1_date_Start.Value.AddDays(7)
               End Sub)
        Ui.Post(Sub() f.Btn_Save_taget.PerformClick())
        ' The reversed span gets the same span message as a missing count.
        Assert.Equal("ระยะการวางแผนงานควรมากกว่า 1 วัน !", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        ' Nothing may be saved under the group.
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from TB_taget_week where Group_name=@p0", "ฝ่าย " & u)))
    End Sub

    <Fact>
    Public Sub Kpi_action_due_in_december_of_a_goal_ending_in_january_is_saved()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim y = Today.Year
        ' The goal runs from the 1st of December to the 31st of January next year, and OpenGoal
        ' sets the search range to December.
        Dim wk = OpenGoal("ทีม " & u, "เป้า " & u, u, New Date(y, 12, 1), New Date(y + 1, 1, 31))
        Ui.Post(Sub() wk.Btn_ad_task.PerformClick())
        Dim f = Ui.WaitFor(Of frm_target_ad_task)()
        Ui.Run(Sub()
                   f.Txt_detail.Text = "ปิดยอด " & u
                   ' The task ends on the 20th of December, inside the goal but before its year
                   ' ends.
                   f.DateTimePicker4_End.Value = New Date(y, 12, 20)
               End Sub)
        Ui.Post(Sub() f.Btn_Save_taget.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกการดำเนินงานสำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() If f.Visible Then f.Close())
        ' The saved end date must be the 20th of December of the goal's first year.
        Assert.Equal(y & "-12-20", CStr(Behind.Scalar("select format(date_end,'yyyy-MM-dd','EN') from TB_taget_week_sub where detail=@p0", "ปิดยอด " & u)))
    End Sub

    <Fact>
    Public Sub Kpi_action_finished_on_the_28th_shows_its_finish_day_green()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim wk = OpenGoal("ทีม " & u, "เป้า " & u, u)
        ' The 28th of December of last year. The task starts eight days earlier and is marked
        ' finished on that day.
        Dim d = New Date(Today.Year - 1, 12, 28)
        Behind.Scalar("insert into TB_taget_week_sub (tg_id,detail,date_start,date_end,date_success,status) select tg_id,@p1,@p2,@p3,@p3,N'ดำเนินการสำเร็จ' from TB_taget_week where tg_name=@p0", "เป้า " & u, "ตรวจรับ " & u, d.AddDays(-8), d)
        Dim back = Ui.Run(Function()
                              ' LoadDataToGrid redraws the grid with the inserted task, and the
                              ' day column named Day1228 is read from row 0.
                              wk.LoadDataToGrid()
                              Return wk.DataGridView1.Rows(0).Cells(wk.DataGridView1.Columns("Day1228").Index).Style.BackColor
                          End Function)
        ' The finish day must be painted with this exact green.
        Assert.Equal(Color.FromArgb(0, 230, 0), back)
    End Sub

    <Fact>
    Public Sub Kpi_action_across_new_year_is_drawn_in_the_months_of_its_own_years()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim wk = OpenGoal("ทีม " & u, "เป้า " & u, u)
        Dim y = Today.Year
        ' The task runs from the 1st of November last year to the 10th of February this year.
        Behind.Scalar("insert into TB_taget_week_sub (tg_id,detail,date_start,date_end,date_success) select tg_id,@p1,@p2,@p3,@p3 from TB_taget_week where tg_name=@p0", "เป้า " & u, "ติดตั้ง " & u, New Date(y - 1, 11, 1), New Date(y, 2, 10))
        ' The February columns of both years: the earlier keeps its last day, the later shows the task's last day.
        Dim shown = Ui.Run(Function()
                               wk.LoadDataToGrid()
                               Dim g = wk.DataGridView1
                               Return {y - 1, y}.Select(Function(n) CStr(g.Rows(0).Cells(g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = New Date(n, 2, 1).ToString("MMM yy")).Index).Value)).ToArray()
                           End Function)
        ' Last year's February cell must hold that month's day count, 28 or 29, and this year's
        ' must hold 10.
        Assert.Equal({Date.DaysInMonth(y - 1, 2).ToString(), "10"}, shown)
    End Sub

    <Fact>
    Public Sub Loan_contract_lender_pick_leaves_out_a_switched_off_lender_found_by_name()
        Dim u = Guid.NewGuid().ToString("N").Substring(0, 6)
        For Each active In {1, 0}
            ' Seeds an active and a switched-off lender with the same tag. Each code is the hex
            ' tag as a number times ten plus the flag, e.g. tag 00001a gives CR261 and CR260.
            Behind.Scalar("insert into tbl_loan_creditor (creditor_code,creditor_name,interest_rate,is_active) values(@p0,@p1,5,@p2)", "CR" & (CInt("&H" & u) * 10 + active), "ผู้ให้กู้ " & active & u, active)
        Next
        Dim main = Behind.OpenMain()
        Ui.Run(Sub()
                   main.group_menu_loan_contract.Expanded = True
                   main.btn_loan.Expanded = True
               End Sub)
        Ui.ClickElement(main, main.btn_loan_contract)
        Dim list = Ui.WaitFor(Of frm_Loan_list)()
        Ui.Post(Sub() list.Btn_Open_ad.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Loan_create)()
        Ui.Post(Sub() f.txt_creditor_code.PerformClick(f.txt_creditor_code.Properties.Buttons(0)))
        Dim d = Ui.WaitFor(Of frm_select_creditor)()
        Dim names = Ui.Run(Function()
                               ' The search text is set and the dialog's grid reload is called
                               ' directly.
                               d.Txt_Search.Text = u
                               d.Get_Data_To_GridView1()
                               Return d.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(2).Value)).ToList()
                           End Function)
        Ui.CloseDialog(d)
        Ui.CloseDialog(f)
        ' Column 2 lists the names, and only the active lender may appear.
        Assert.Equal({"ผู้ให้กู้ 1" & u}, names)
    End Sub
End Class
