''' <summary>
''' Drives the HR screens of the main window end to end and checks both the messages the user sees
''' and the rows left in the database. Each test seeds what it needs with Behind.Scalar, opens a
''' screen through ClickItem, and steps through it with Ui. Ui.Run is used for edits that finish at
''' once. Ui.Post is used for clicks that raise a message box, which Ui.AnswerMessage then reads and
''' answers. Names carry a random tag from Unique, so rows left by earlier runs never match a test's
''' searches or asserts. Each test ends with SQL checks on what the screens stored, and xUnit runs
''' the tests of the "App" collection one at a time.
''' </summary>
<Collection("App")>
Public Class HrTests
    ''' <summary>
    ''' xUnit builds a new instance for every test, so this is the main window opened for the
    ''' current test only.
    ''' </summary>
    Private ReadOnly main As Frm_main

    ''' <summary>
    ''' The fixture parameter binds the class to the shared "App" collection fixture. Dialogs left
    ''' open by an earlier test are closed before the main window is opened, so that WaitFor cannot
    ''' pick up a stale form.
    ''' </summary>
    Public Sub New(app As AppFixture)
        Ui.CloseDialogs()
        main = Behind.OpenMain()
    End Sub

    ''' <summary>Clicks an item of one of the main window's HR context menus (as a user does after opening it).</summary>
    Private Sub ClickItem(item As ToolStripMenuItem)
        ' The item is enabled first because ToolStripItem.PerformClick does nothing on a disabled
        ' item, and its state may depend on what is selected. The click is posted because its
        ' handler may open a modal form that the test must then wait for.
        Ui.Post(Sub()
                    item.Enabled = True
                    item.PerformClick()
                End Sub)
    End Sub

    ''' <summary>
    ''' The "N" format gives 32 hex digits with no hyphens, and the first 8 are kept. Unique("E")
    ''' gives "E" plus 8 hex characters, and Unique("") gives a bare 8-character tag.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    <Fact>
    Public Sub Category_is_saved_once_and_a_short_name_is_refused()
        ClickItem(main.btn_em_category)
        Dim f = Ui.WaitFor(Of frm_em_category)()
        ' A two-character name must be refused, and the message is the only outcome expected from
        ' this save.
        Ui.Run(Sub() f.txt_group_ad.Text = "ab")
        Ui.Post(Sub() f.Btn_Save_ad.PerformClick())
        Assert.Equal("กรุณาระบุชื่อกลู่มหรือหมวดหมู่ !", Ui.AnswerMessage())
        Dim name = Unique("ฝ่ายช่าง")
        Ui.Run(Sub() f.txt_group_ad.Text = name)
        Ui.Post(Sub() f.Btn_Save_ad.PerformClick())
        ' The first message is the save confirmation, answered "Yes", and the second is the
        ' result.
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกสำเร็จ", Ui.AnswerMessage())
        ' Saving the same name again must hit the duplicate check, not add a second row.
        Ui.Run(Sub() f.txt_group_ad.Text = name)
        Ui.Post(Sub() f.Btn_Save_ad.PerformClick())
        Assert.Equal("ชื่อกลู่มหรือหมวดหมู่นี้มีอยู่แล้ว !", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        ' Parameters @p0, @p1 and so on are bound in order from the arguments after the SQL. A
        ' count of exactly 1 proves that neither the short name nor the repeat reached the table.
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from TB_Emproyee_Category where category_name = @p0", name)))
    End Sub

    <Fact>
    Public Sub Duty_topic_is_saved_under_a_position()
        Dim cat = Unique("ตำแหน่ง")
        ' SCOPE_IDENTITY returns the new category_id in the same call, so the employee below can
        ' be placed in this category.
        Dim catId = Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0); select SCOPE_IDENTITY()", cat)
        Behind.Scalar("insert into TB_Emproyee (EM_ID, EM_Name, category_id) values (@p0, @p1, @p2)", Unique("E"), "สมชาย", catId)
        ClickItem(main.btn_Responsibility_list)
        Dim f = Ui.WaitFor(Of frm_Responsibility)()
        Dim detail = Unique("ตรวจงาน")
        ' The first save runs inside Run with no message answered, so this test expects it to
        ' complete without a prompt.
        Ui.Run(Sub()
                   f.Combo_Division.Text = cat
                   f.Txt_Detail.Text = detail
                   f.btn_Save.PerformClick()
               End Sub)
        ' The same detail is saved a second time and must be refused as a duplicate.
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Assert.Equal("ชื่อรายการนี้มีแล้ว !", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        ' Division stores the category name taken from the combo text, not its id.
        Assert.Equal(cat, CStr(Behind.Scalar("select Division from TB_Emproyee_Responsi where Detail = @p0", detail)))
    End Sub

    <Fact>
    Public Sub Compensation_item_is_saved_under_a_position()
        Dim cat = Unique("ตำแหน่ง")
        Dim catId = Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0); select SCOPE_IDENTITY()", cat)
        Behind.Scalar("insert into TB_Emproyee (EM_ID, EM_Name, category_id) values (@p0, @p1, @p2)", Unique("E"), "สมหญิง", catId)
        ClickItem(main.btn_compensation_list)
        Dim f = Ui.WaitFor(Of frm_compensation)()
        Dim detail = Unique("ค่าเดินทาง")
        Ui.Run(Sub()
                   f.Combo_Division.Text = cat
                   f.Txt_Detail.Text = detail
                   f.btn_Save.PerformClick()
               End Sub)
        ' Renamed through the row's "..." menu, it keeps its position.
        Ui.ClickCell(f.DataGridView1, 0, Ui.Run(Function() f.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(4).Value) = detail).Index)).WaitOne()
        ' btn_edit is a menu item on the list form, so it goes through the same enable-and-click
        ' path as the main menu.
        ClickItem(f.btn_edit)
        Dim ed = Ui.WaitFor(Of frm_compensation_edit)()
        Ui.Run(Sub() ed.Txt_Detail.Text = detail & "มือถือ")
        Ui.Post(Sub() ed.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ไข สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        ' Finding the row by its new detail proves the rename was stored, and comparing Division
        ' proves the position was kept.
        Assert.Equal(cat, CStr(Behind.Scalar("select Division from TB_Emproyee_compensation where Detail = @p0", detail & "มือถือ")))
    End Sub

    <Fact>
    Public Sub Employee_is_added_and_its_application_form_previewed()
        Dim cat = Unique("ช่างไม้")
        ' No identity is needed here because the form picks the category by name.
        Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0)", cat)
        ClickItem(main.btn_emproyee_list)
        Dim list = Ui.WaitFor(Of frm_em_list)()
        ClickItem(list.Btn_Em_ad)
        Dim f = Ui.WaitFor(Of frm_em_ad)()
        Dim id = Unique("EM")
        ' An empty ID is the first check the save makes.
        Ui.Run(Sub() f.txt_Em_ID.Text = "")
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Assert.Equal("กรุณา ใส่ข้อมูล ID !", Ui.AnswerMessage())
        Ui.Run(Sub()
                   f.txt_Em_ID.Text = id
                   f.Txt_SmartCard_ID.Text = "1103700000001"
                   f.txt_Name_Last.Text = "นาย " & id
                   f.Txt_Add1.Text = "1/2"
                   f.Txt_Add2.Text = "ถนนสุขุมวิท"
                   f.Txt_Add6.Text = "เขตวัฒนา"
                   f.Txt_Add7.Text = "กรุงเทพ"
                   f.Txt_Post_ID.Text = "10110"
                   ' The combo gets focus before SelectedItem is set, the same order used for the
                   ' bank-book combo in the pay-slip test. SelectedItem only takes a value already
                   ' in the list.
                   f.Combo_category_Division.Focus()
                   f.Combo_category_Division.SelectedItem = cat
                   f.Combo_status.Text = "ทำงาน"
                   ' Today minus 18 years plus one day falls one day short of an 18th birthday.
                   ' The form must therefore compare whole dates, not only years.
                   f.DateTime_Date_Of_Bridth.Value = Date.Today.AddYears(-18).AddDays(1)
               End Sub)
        ' Born in the year eighteen years back but not yet eighteen.
        Ui.Post(Sub() f.btn_Save.PerformClick())
        ' Only the end of the message is pinned, so whatever text comes before the age rule does
        ' not matter.
        Assert.EndsWith("อายุต้องไม่ต่ำกว่า 18 ปี !", Ui.AnswerMessage())
        ' This birth date is far enough back to pass the age rule whenever the test runs.
        Ui.Run(Sub() f.DateTime_Date_Of_Bridth.Value = New Date(1990, 5, 1))
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("เพิ่มข้อมูล สำเร็จ", Ui.AnswerMessage())
        ' A successful add opens a print preview of the application form, and ClosePreview reports
        ' its page count as text.
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        Ui.Run(Sub() f.Close())
        ' The join proves that the stored category_id points at the category chosen by name in the
        ' combo.
        Assert.Equal(cat, CStr(Behind.Scalar("select c.category_name from TB_Emproyee e join TB_Emproyee_Category c on c.category_id = e.category_id where e.EM_ID = @p0", id)))
    End Sub

    <Fact>
    Public Sub Pay_slip_is_issued_for_an_employee_and_previewed()
        ' Every seeded name carries this tag, so searching for the tag shows only this test's
        ' rows.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim catId = Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0); select SCOPE_IDENTITY()", "ฝ่ายบัญชี" & tag)
        Behind.Scalar("insert into TB_Emproyee (EM_ID, EM_Name, category_id) values (@p0, @p1, @p2)", "ES" & tag, "พนักงาน" & tag, catId)
        ' The bank book's name and branch, joined by a space, make up the combo text that is
        ' selected later.
        Behind.Scalar("insert into TB_Book_Bank (Book_ID, Book_Name, Book_Loca, Book_Status, Activate7) values (@p0, @p1, @p2, @p3, '1')", "B" & tag, "บัญชี" & tag, "สาขา1", "เปิดใช้")
        ' A slip whose lines were never written (an edit whose lines failed) lists with zero amounts.
        Behind.Scalar("insert into TB_Emproyee_salary_bil (bil_id, Em_id, Book_ID, sr_date, sr_dateF_cycle, sr_dateT_cycle, sr_payment_date) values (@p0, @p1, @p2, @p3, @p3, @p3, @p3)", "SN" & tag, "ES" & tag, "B" & tag, Date.Today)
        ClickItem(main.btn_salary_bil)
        Dim bil = Ui.WaitFor(Of frm_em_salary_bil)()
        ' The search is posted, and the grid is then polled rather than read at once.
        Ui.Post(Sub() bil.Btn_Search.PerformClick())
        ' Each call re-reads the grid on the UI thread and returns the row whose column 2 holds
        ' the seeded slip number, or Nothing while it is not listed yet.
        Dim listed = Function() Ui.Run(Function() bil.DataGridView1.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CStr(r.Cells(2).Value) = "SN" & tag))
        Ui.WaitUntil(Function() listed() IsNot Nothing)
        ' Column 11 shows the amount formatted with two decimals, so a slip with no lines reads
        ' "0.00" rather than blank.
        Assert.Equal("0.00", Ui.Run(Function() CStr(listed().Cells(11).Value)))
        Ui.Post(Sub() bil.Btn_ad_bil.PerformClick())
        Dim f = Ui.WaitFor(Of frm_em_salary_slip_ad)()
        ' Saving before any employee is picked must be refused.
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Assert.Equal("กรุณาเลือรายชื่อพนักงาน !", Ui.AnswerMessage())
        ' This is reused for a second slip in the same window. It opens the employee picker
        ' through the first button of the name editor, picks the tagged employee, then types one
        ' salary line and recalculates the totals.
        Dim pickEmployeeAndSalary = Sub()
                                        Ui.Post(Sub() f.txt_Name_Last.PerformClick(f.txt_Name_Last.Properties.Buttons(0)))
                                        Dim pick = Ui.WaitFor(Of frm_em_select)()
                                        Ui.Run(Sub()
                                                   pick.Txt_Search.Text = tag
                                                   pick.Btn_Search.PerformClick()
                                                   ' The select column is found by its header text, so
                                                   ' a change in column order does not break the pick.
                                                   Dim col = pick.DataGridView1.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "เลือก").Index
                                                   CellClick(pick.DataGridView1, col, 0)
                                               End Sub)
                                        Ui.Run(Sub()
                                                   ' A row is added only when the grid is empty, as it
                                                   ' can be when a new slip starts after a save.
                                                   If f.DataGridView1.Rows.Count = 0 Then f.Gridview1_adnew_rows()
                                                   f.DataGridView1.Rows(0).Cells(3).Value = "เงินเดือน"
                                                   f.DataGridView1.Rows(0).Cells(4).Value = "15000"
                                                   ' The totals are recalculated by hand after writing
                                                   ' cells directly. With one line of 15000, the income
                                                   ' total becomes "15,000.00".
                                                   f.Datagridview_Sum_Price()
                                               End Sub)
                                    End Sub
        pickEmployeeAndSalary()
        Ui.Run(Sub()
                   f.Combo_Book_Name.Focus()
                   f.Combo_Book_Name.SelectedItem = "บัญชี" & tag & " สาขา1"
               End Sub)
        Assert.Equal("15,000.00", Ui.Run(Function() f.Txt_total_income.Text))
        ' The slip number is read before saving so the database checks at the end can find it.
        Dim slip = Ui.Run(Function() f.Txt_slip_id.Text)
        ' A mistyped amount is warned of; saving then fails on the line and stores nothing of the slip.
        Ui.Run(Sub() f.DataGridView1.Rows(0).Cells(4).Value = "15000 บาท")
        ' The recalculation is posted because the bad amount makes it raise a warning.
        Ui.Post(Sub() f.Datagridview_Sum_Price())
        Assert.Equal("กรุณาระบุจำนวนเงินให้ถูกต้อง !", Ui.AnswerMessage())
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        ' Only the start of the message is fixed, and any detail after it is ignored.
        Assert.StartsWith("ไม่สามารถบันทึกข้อมูล (รายการเงินได้) ได้ !", Ui.AnswerMessage())
        ' The amount is fixed and the same slip number is saved again. The count check at the end
        ' shows that the failed attempt left no slip row behind.
        Ui.Run(Sub() f.DataGridView1.Rows(0).Cells(4).Value = "15000")
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        ' The next slip in the same window asks for the bank book again.
        pickEmployeeAndSalary()
        ' The employee and salary are filled again, so the missing bank book is the only thing
        ' that can block this save.
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Assert.Equal("กรุณาเลือกสมุดบัญชีบริษัท !", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        ' The slip row belongs to the tagged employee and exists once. Its lines sum to 15000, so
        ' only the successful save wrote lines.
        Assert.Equal("ES" & tag, CStr(Behind.Scalar("select Em_id from TB_Emproyee_salary_bil where bil_id = @p0", slip)))
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from TB_Emproyee_salary_bil where bil_id = @p0", slip)))
        Assert.Equal(15000, CInt(Behind.Scalar("select sum(M_income) from TB_Emproyee_salary_sub where bil_id = @p0", slip)))
    End Sub

    ''' <summary>
    ''' Reflection calls the protected OnCellClick to raise the grid's CellClick handlers for (col,
    ''' row) as a user click would. Every caller runs it on the UI thread inside Ui.Run or Ui.Post.
    ''' </summary>
    Private Shared Sub CellClick(g As DataGridView, col As Integer, row As Integer)
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(col, row)})
    End Sub

    <Fact>
    Public Sub Duty_is_assigned_to_an_employee_and_previewed()
        ' An empty prefix gives a bare 8-character tag, used as the suffix of every seeded name.
        Dim tag = Unique("")
        Dim cat = "ฝ่ายขาย" & tag
        Dim catId = Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0); select SCOPE_IDENTITY()", cat)
        Behind.Scalar("insert into TB_Emproyee (EM_ID, EM_Name, category_id, Em_status) values (@p0, @p1, @p2, 'ทำงาน')", "ER" & tag, "พนักงาน" & tag, catId)
        ' The duty id is kept so the final check can compare it with the id linked to the
        ' employee.
        Dim rid = Behind.Scalar("insert into TB_Emproyee_Responsi (Division, Detail) values (@p0, @p1); select SCOPE_IDENTITY()", cat, "ดูแลลูกค้า" & tag)
        ClickItem(main.btn_Responsibility_em)
        Dim f = Ui.WaitFor(Of frm_em_Responsibility)()
        Ui.Run(Sub()
                   f.Txt_Search.Text = tag
                   f.Btn_Search.PerformClick()
                   ' The tag search leaves this employee as row 0, and the click on column 5
                   ' selects it for the duty menu below.
                   CellClick(f.DataGridView1, 5, 0)
               End Sub)
        ClickItem(f.btn_ad_Responsi_id)
        Dim pick = Ui.WaitFor(Of frm_Responsibility_select)()
        ' Saving with nothing checked must be refused.
        Ui.Post(Sub() pick.Btn_save.PerformClick())
        Assert.Equal("กรุณาเช็คเลือกรายการ !", Ui.AnswerMessage())
        ' Column 4 is the check box, and row 0 is the only duty seeded for this category.
        Ui.Run(Sub() pick.DataGridView1.Rows(0).Cells(4).Value = True)
        Ui.Post(Sub() pick.Btn_save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกสำเร็จ", Ui.AnswerMessage())
        ' After the save, the employee's duty grid lists the new duty's detail in column 3.
        Assert.Equal("ดูแลลูกค้า" & tag, Ui.Run(Function() CStr(f.DataGridView2.Rows(0).Cells(3).Value)))
        ClickItem(f.btn_print_respn)
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        Ui.Run(Sub() f.Close())
        ' SCOPE_IDENTITY comes back as a decimal, so both sides are converted with CInt before
        ' they are compared.
        Assert.Equal(CInt(rid), CInt(Behind.Scalar("select Responsi_id from TB_Emproyee_Responsi_s where em_id = @p0", "ER" & tag)))
    End Sub

    <Fact>
    Public Sub Compensation_is_assigned_to_an_employee_and_previewed()
        Dim tag = Unique("")
        Dim cat = "ฝ่ายผลิต" & tag
        Dim catId = Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0); select SCOPE_IDENTITY()", cat)
        Behind.Scalar("insert into TB_Emproyee (EM_ID, EM_Name, category_id) values (@p0, @p1, @p2)", "EC" & tag, "พนักงาน" & tag, catId)
        ' One multi-row insert adds two items under the same division, reusing @p0.
        Behind.Scalar("insert into TB_Emproyee_compensation (Division, Detail) values (@p0, @p1), (@p0, @p2)", cat, "ค่าเดินทาง" & tag, "ค่าอาหาร" & tag)
        ClickItem(main.btn_compensation_em)
        Dim list = Ui.WaitFor(Of frm_compensa_emproyee_list)()
        Ui.Run(Sub()
                   list.Txt_Search.Text = tag
                   list.Btn_Search.PerformClick()
                   CellClick(list.DataGridView1, 4, 0)
               End Sub)
        ClickItem(list.Btn_ad_com)
        Dim f = Ui.WaitFor(Of frm_em_ad_compensation)()
        ClickItem(f.Btn_ad_com)
        Dim pick = Ui.WaitFor(Of frm_select_compensation)()
        Ui.Run(Sub()
                   For Each r As DataGridViewRow In pick.DataGridView1.Rows
                       ' Both rows are checked, but row 0 gets the non-numeric "x", so the save
                       ' must refuse the whole selection.
                       r.Cells(4).Value = If(r.Index = 0, "x", "700")
                       r.Cells(5).Value = True
                   Next
               End Sub)
        Ui.Post(Sub() pick.btn_Save.PerformClick())
        Assert.Equal("กรุณระบุจำนวนเงินเป็นตัวเลข !", Ui.AnswerMessage())
        ' With row 0 fixed to 1500, the total becomes 1500 + 700 = 2200.
        Ui.Run(Sub() pick.DataGridView1.Rows(0).Cells(4).Value = "1500")
        Ui.Post(Sub() pick.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        ' The third row shows the sum of the two items, 1500 + 700, as "2,200.00".
        Assert.Equal("2,200.00", Ui.Run(Function() CStr(f.DataGridView1.Rows(2).Cells(5).Value)))
        Ui.Run(Sub() f.Close())
        ' Printing is done from the list after the edit window closes, with the employee still
        ' selected there.
        ClickItem(list.Btn_print_com)
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        Ui.Run(Sub() list.Close())
        ' The stored amounts must also add up to 2200, matching what the screen showed.
        Assert.Equal(2200, CInt(Behind.Scalar("select sum(Amount) from TB_Emproyee_compensation_record where Em_ID = @p0", "EC" & tag)))
    End Sub

    <Fact>
    Public Sub Compensation_row_whose_remark_was_cleared_is_saved_beside_the_earlier_items()
        Dim tag = Unique("")
        Dim cat = "ฝ่ายขนส่ง" & tag
        Dim catId = Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0); select SCOPE_IDENTITY()", cat)
        Behind.Scalar("insert into TB_Emproyee (EM_ID, EM_Name, category_id) values (@p0, @p1, @p2)", "EK" & tag, "พนักงาน" & tag, catId)
        Dim item = Behind.Scalar("insert into TB_Emproyee_compensation (Division, Detail) values (@p0, @p1); select SCOPE_IDENTITY()", cat, "ค่าเดินทาง" & tag)
        Behind.Scalar("insert into TB_Emproyee_compensation (Division, Detail) values (@p0, @p1)", cat, "ค่าอาหาร" & tag)
        ' What an earlier save from this screen stored.
        Behind.Scalar("insert into TB_Emproyee_compensation_record (Em_ID, Compensation_ID, Amount, Remark) values (@p0, @p1, 1500, '')", "EK" & tag, CStr(CInt(item)))
        ClickItem(main.btn_compensation_em)
        Dim list = Ui.WaitFor(Of frm_compensa_emproyee_list)()
        Ui.Run(Sub()
                   list.Txt_Search.Text = tag
                   list.Btn_Search.PerformClick()
                   CellClick(list.DataGridView1, 4, 0)
               End Sub)
        ClickItem(list.Btn_ad_com)
        Dim f = Ui.WaitFor(Of frm_em_ad_compensation)()
        ClickItem(f.Btn_ad_com)
        Dim pick = Ui.WaitFor(Of frm_select_compensation)()
        Ui.Run(Sub()
                   ' Only the food item is picked, found by its detail in column 3. The travel
                   ' item already has a record and is left unchecked.
                   Dim r = pick.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(x) CStr(x.Cells(3).Value) = "ค่าอาหาร" & tag)
                   r.Cells(4).Value = "700"
                   r.Cells(5).Value = True
                   ' The user cleared the row's remark, which leaves the cell DBNull.
                   r.Cells(6).Value = DBNull.Value
               End Sub)
        Ui.Post(Sub() pick.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        Ui.Run(Sub() list.Close())
        ' 1500 + 700 = 2200 shows that the earlier record is kept and the new one is added beside
        ' it.
        Assert.Equal(2200, CInt(Behind.Scalar("select sum(Amount) from TB_Emproyee_compensation_record where Em_ID = @p0", "EK" & tag)))
        ' The cleared remark, DBNull in the grid, must be stored as an empty string.
        Assert.Equal("", CStr(Behind.Scalar("select Remark from TB_Emproyee_compensation_record where Em_ID = @p0 and Amount = 700", "EK" & tag)))
    End Sub

    <Fact>
    Public Sub Evaluation_criterion_is_saved_once_and_renamed()
        Dim tag = Unique("")
        Dim cat = "ฝ่ายประเมิน" & tag
        Dim catId = Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0); select SCOPE_IDENTITY()", cat)
        Behind.Scalar("insert into TB_Emproyee (EM_ID, EM_Name, category_id) values (@p0, @p1, @p2)", "EQ" & tag, "พนักงาน" & tag, catId)
        ClickItem(main.btn_ad_query_default)
        Dim f = Ui.WaitFor(Of frm_em_query_default)()
        Dim detail = "ตรงต่อเวลา" & tag
        Ui.Run(Sub() f.Txt_QR_Detail.Text = detail)
        ' A detail with no division chosen must be refused.
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Assert.Equal("กรุณาระบุหมวดหมู่/ฝ่าย !", Ui.AnswerMessage())
        ' The first save runs synchronously, and the detail is then typed again so the posted
        ' second save sends exactly the same text.
        Ui.Run(Sub()
                   f.Combo_Division.SelectedItem = cat
                   f.Txt_QR_Detail.Text = detail
                   f.btn_Save.PerformClick()
                   f.Txt_QR_Detail.Text = detail
               End Sub)
        ' Saving the same detail under the same division must hit the duplicate check.
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Assert.Equal("รายการนี้มีอยู่แล้ว !", Ui.AnswerMessage())
        Ui.Run(Sub()
                   Dim row = f.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(4).Value) = detail).Index
                   ' Reflection raises CellMouseClick for column 0 of the saved row with a single
                   ' left click at (0, 0), which selects the row for the rename menu.
                   GetType(DataGridView).GetMethod("OnCellMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView1, {New DataGridViewCellMouseEventArgs(0, row, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
               End Sub)
        ClickItem(f.btn_edit_name)
        Dim ed = Ui.WaitFor(Of frm_em_query_default_editName)()
        Ui.Run(Sub() ed.txt_Name_New.Text = "ขยัน" & tag)
        Ui.Post(Sub() ed.Btn_Save_Edit.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ไขสำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        ' QR_Group stores the category name, and finding the row by its new detail proves the
        ' rename kept the group.
        Assert.Equal(cat, CStr(Behind.Scalar("select QR_Group from TB_Emproyee_Query_default where QR_Detail = @p0", "ขยัน" & tag)))
    End Sub

    <Fact>
    Public Sub Employee_is_scored_only_with_a_login_and_the_sheet_previewed()
        Dim tag = Unique("")
        Dim cat = "ฝ่ายคะแนน" & tag
        Dim catId = Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0); select SCOPE_IDENTITY()", cat)
        ' Two employees share one category, and only the second gets a user account below.
        Behind.Scalar("insert into TB_Emproyee (EM_ID, EM_Name, category_id) values (@p0, @p1, @p2), (@p3, @p4, @p2)", "EN" & tag, "ไร้ยูสเซอร์" & tag, catId, "EU" & tag, "มียูสเซอร์" & tag)
        Dim uid = Behind.Scalar("insert into tb_User_Account (Username, EM_ID, Shop_ID) values (@p0, @p1, 'S01'); select SCOPE_IDENTITY()", "u" & tag, "EU" & tag)
        ' The current login user gets view-all access to the category. The new user gets a row
        ' with view-all set to 0.
        Behind.Scalar("insert into TB_Emproyee_Category_access (category_id, user_id, can_view_all) values (@p0, @p1, 1), (@p0, @p2, 0)", catId, CInt(M_permiss.Login_userid), uid)
        ' Two criteria with Row_Order 1 and 2 give the score grid two rows.
        Behind.Scalar("insert into TB_Emproyee_Query_default (QR_Group, QR_Detail, Row_Order) values (@p0, @p1, 1), (@p0, @p2, 2)", cat, "ตรงเวลา" & tag, "ขยัน" & tag)
        ClickItem(main.btn_query_bill_em)
        Dim list = Ui.WaitFor(Of frm_em_query_bil)()
        Ui.Post(Sub() list.Btn_ad_score_em.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Emproyee_ad_score)()
        ' The employee without an account is picked first and must be refused. The loop then picks
        ' the one with an account.
        For Each who In {"ไร้ยูสเซอร์", "มียูสเซอร์"}
            Ui.Post(Sub() f.txt_Name_Last.PerformClick(f.txt_Name_Last.Properties.Buttons(0)))
            Dim pick = Ui.WaitFor(Of frm_em_select)()
            ' The whole pick is posted because picking can raise a refusal message that the test
            ' answers next.
            Ui.Post(Sub()
                        pick.Txt_Search.Text = who & tag
                        pick.Btn_Search.PerformClick()
                        CellClick(pick.DataGridView1, pick.DataGridView1.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "เลือก").Index, 0)
                    End Sub)
            If who = "ไร้ยูสเซอร์" Then
                Assert.Equal("รายชื่อนี้ยังไม่มีการสร้างยูเชอร์สำหรับล็อกอินเข้าระบบ ไม่สามารถให้คะแนนได้ !", Ui.AnswerMessage())
                Ui.Run(Sub() pick.Close())
                ' The loop waits until the picker is neither visible nor modal, so the next
                ' WaitFor for the same form type does not return this closing instance.
                While Ui.Run(Function() pick.Visible OrElse pick.Modal) : Threading.Thread.Sleep(100) : End While
            End If
        Next
        Dim bill = Ui.Run(Function()
                              ' One box is checked in each criterion row, so the bill gets two
                              ' score lines, matching the count of 2 at the end.
                              f.DataGridView1.Rows(0).Cells(7).Value = True
                              f.DataGridView1.Rows(1).Cells(5).Value = True
                              ' The bill number is read in the same UI call, before the save.
                              Return f.Txt_Bil_QR_ID.Text
                          End Function)
        Ui.Post(Sub() f.Btn_ad_Query.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub()
                   ' The list shows the new bill number in column 3, and a click on column 4 of
                   ' that row selects it for printing.
                   Dim row = list.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(3).Value) = bill).Index
                   CellClick(list.DataGridView1, 4, row)
               End Sub)
        ClickItem(list.btn_print_bill_score)
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        Ui.Run(Sub() list.Close())
        ' The bill belongs to the employee with an account, not the refused one.
        Assert.Equal("EU" & tag, CStr(Behind.Scalar("select QR_em_id from TB_Emproyee_Query_bil where QR_bill = @p0", bill)))
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from TB_Emproyee_Query_sub where QR_bill = @p0", bill)))
    End Sub

    <Fact>
    Public Sub Score_bill_whose_number_another_user_saved_meanwhile_keeps_both()
        Dim tag = Unique("")
        Dim cat = "ฝ่ายประเมิน" & tag
        Dim catId = Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0); select SCOPE_IDENTITY()", cat)
        Behind.Scalar("insert into TB_Emproyee (EM_ID, EM_Name, category_id) values (@p0, @p1, @p2)", "ES" & tag, "ประเมิน" & tag, catId)
        Dim uid = Behind.Scalar("insert into tb_User_Account (Username, EM_ID, Shop_ID) values (@p0, @p1, 'S01'); select SCOPE_IDENTITY()", "s" & tag, "ES" & tag)
        ' Only the login user gets access here. The scored employee's account is used just as the
        ' user of the competing bill.
        Behind.Scalar("insert into TB_Emproyee_Category_access (category_id, user_id, can_view_all) values (@p0, @p1, 1)", catId, CInt(M_permiss.Login_userid))
        Dim qid = Behind.Scalar("insert into TB_Emproyee_Query_default (QR_Group, QR_Detail, Row_Order) values (@p0, @p1, 1); select SCOPE_IDENTITY()", cat, "ตรงเวลา" & tag)
        ClickItem(main.btn_query_bill_em)
        Dim list = Ui.WaitFor(Of frm_em_query_bil)()
        Ui.Post(Sub() list.Btn_ad_score_em.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Emproyee_ad_score)()
        Ui.Post(Sub() f.txt_Name_Last.PerformClick(f.txt_Name_Last.Properties.Buttons(0)))
        Dim pick = Ui.WaitFor(Of frm_em_select)()
        Ui.Post(Sub()
                    pick.Txt_Search.Text = "ประเมิน" & tag
                    pick.Btn_Search.PerformClick()
                    CellClick(pick.DataGridView1, pick.DataGridView1.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "เลือก").Index, 0)
                End Sub)
        Dim bill = Ui.Run(Function()
                              ' Row 0 is the only criterion, and its column 4 box is checked.
                              f.DataGridView1.Rows(0).Cells(4).Value = True
                              Return f.Txt_Bil_QR_ID.Text
                          End Function)
        ' Another user, whose form was given the same number, saves first.
        Behind.Scalar("insert into TB_Emproyee_Query_bil (QR_bill, QR_date, QR_em_id, user_id, userid_recorde, QR_Remark) values (@p0, @p1, @p2, @p3, '1', @p4)", bill, Today, "ES" & tag, CInt(uid), "อีกคน" & tag)
        ' One score line with score1 = 1 belongs to the competing bill.
        Behind.Scalar("insert into TB_Emproyee_Query_sub (QR_em_id, QR_bill, QR_ID, SF_score1, SF_score2, SF_score3, SF_score4, SF_score5) values (@p0, @p1, @p2, 1, 0, 0, 0, 0)", "ES" & tag, bill, CInt(qid))
        Ui.Post(Sub() f.Btn_ad_Query.PerformClick())
        Ui.AnswerMessage("Yes")
        ' The save must still succeed even though its number is already taken.
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() list.Close())
        ' The remark and the single score1 line under that number show the earlier bill is
        ' untouched. Two bills for the employee show this save stored its own.
        Assert.Equal("อีกคน" & tag, CStr(Behind.Scalar("select QR_Remark from TB_Emproyee_Query_bil where QR_bill = @p0", bill)))
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from TB_Emproyee_Query_sub where QR_bill = @p0 and SF_score1 = 1", bill)))
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from TB_Emproyee_Query_bil where QR_em_id = @p0", "ES" & tag)))
    End Sub

    <Fact>
    Public Sub Salary_income_and_deduction_items_are_set_for_an_employee()
        Dim tag = Unique("")
        Dim catId = Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0); select SCOPE_IDENTITY()", "ฝ่ายเงินเดือน" & tag)
        Behind.Scalar("insert into TB_Emproyee (EM_ID, EM_Name, category_id, Em_status) values (@p0, @p1, @p2, 'ทำงาน')", "EF" & tag, "พนักงาน" & tag, catId)
        ClickItem(main.btn_emproyee_list)
        Dim list = Ui.WaitFor(Of frm_em_list)()
        Ui.Run(Sub()
                   list.Txt_Search.Text = tag
                   list.Btn_Search.PerformClick()
                   ' The tag search leaves this employee as row 0, and the click on column 5
                   ' selects it for the salary-setup menu.
                   CellClick(list.DataGridView1, 5, 0)
               End Sub)
        ClickItem(list.Btn_salary_start)
        Dim s = Ui.WaitFor(Of frm_em_salary_start)()
        ' Each tuple holds the button to press, the detail and the amount. Two incomes go through
        ' Btn_salary_1 and one deduction through Btn_salary_2.
        For Each item In {Tuple.Create(s.Btn_salary_1, "เงินเดือน", "15000"), Tuple.Create(s.Btn_salary_1, "ค่าตำแหน่ง", "2000"), Tuple.Create(s.Btn_salary_2, "ประกันสังคม", "750")}
            ClickItem(item.Item1)
            Dim f = Ui.WaitFor(Of frm_em_salary_start_ad)()
            ' The empty-detail and non-numeric-amount checks are run only on the first item.
            If item.Item2 = "เงินเดือน" Then
                Ui.Post(Sub() f.btn_Save.PerformClick())
                Assert.Equal("กรุณาระบุรายการ !", Ui.AnswerMessage())
                Ui.Run(Sub()
                           f.Txt_detail.Text = item.Item2
                           f.Txt_M_money.Text = "abc"
                       End Sub)
                Ui.Post(Sub() f.btn_Save.PerformClick())
                Assert.Equal("กรุณาระบุจำนวนเงินให้ถูกต้อง !", Ui.AnswerMessage())
            End If
            Ui.Run(Sub()
                       f.Txt_detail.Text = item.Item2
                       f.Txt_M_money.Text = item.Item3
                   End Sub)
            Ui.Post(Sub() f.btn_Save.PerformClick())
            Ui.AnswerMessage("Yes")
            Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
            Ui.Run(Sub() f.Close())
            ' The loop waits for the entry form to finish closing so the next WaitFor gets a fresh
            ' instance.
            While Ui.Run(Function() f.Visible OrElse f.Modal) : Threading.Thread.Sleep(100) : End While
        Next
        ' After the two income rows, the third row holds their sum, 15000 + 2000, shown as
        ' "17,000.00".
        Assert.Equal("17,000.00", Ui.Run(Function() CStr(s.DataGridView1.Rows(2).Cells(4).Value)))
        ' The deduction grid lists the single 750 line.
        Assert.Equal("750.00", Ui.Run(Function() CStr(s.DataGridView2.Rows(0).Cells(4).Value)))
        Ui.Run(Sub()
                   s.Close()
                   list.Close()
               End Sub)
        ' Total income minus total deductions: 17000 - 750 = 16250.
        Assert.Equal(16250, CInt(Behind.Scalar("select sum(M_income) - sum(M_paid) from TB_Emproyee_salary_start where Em_id = @p0", "EF" & tag)))
    End Sub

    <Fact>
    Public Sub Payroll_details_are_listed_with_totals_and_previewed()
        Dim tag = Unique("")
        Dim catId = Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0); select SCOPE_IDENTITY()", "ฝ่ายจ่าย" & tag)
        Behind.Scalar("insert into TB_Emproyee (EM_ID, EM_Name, category_id) values (@p0, @p1, @p2)", "ED" & tag, "พนักงาน" & tag, catId)
        Behind.Scalar("insert into TB_Emproyee_salary_bil (bil_id, Em_id, sr_date, sr_dateF_cycle, sr_dateT_cycle, sr_payment_date) values (@p0, @p1, @p2, @p2, @p2, @p2)", "SB" & tag, "ED" & tag, Date.Today)
        ' One income line of 12000 and one deduction line of 600 go under the same bill.
        Behind.Scalar("insert into TB_Emproyee_salary_sub (bil_id, Em_id, M_type, M_detail, M_income, M_paid) values (@p0, @p1, 'รายการเงินได้', 'เงินเดือน', 12000, 0), (@p0, @p1, 'รายการเงินหัก', 'ประกันสังคม', 0, 600)", "SB" & tag, "ED" & tag)
        ClickItem(main.btn_salary_bil_detail)
        Dim f = Ui.WaitFor(Of frm_em_salary_detail)()
        Dim total = Ui.Run(Function()
                               f.Txt_Search.Text = "พนักงาน" & tag
                               f.Btn_Search.PerformClick()
                               ' After the two lines, the third row holds the totals. Columns 10
                               ' to 12 are income, deduction and net, 12000 - 600 = 11400.
                               Dim last = f.DataGridView1.Rows(2)
                               ' Joining the cell values keeps them as the grid formatted them, so
                               ' the separators and decimals are checked as shown.
                               Return String.Join("|", last.Cells(10).Value, last.Cells(11).Value, last.Cells(12).Value)
                           End Function)
        Assert.Equal("12,000.00|600.00|11,400.00", total)
        Ui.Post(Sub() f.Btn_Print.PerformClick())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        Ui.Run(Sub() f.Close())
    End Sub
End Class
