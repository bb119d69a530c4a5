<Collection("App")>
Public Class HrTests
    Private ReadOnly main As Frm_main

    Public Sub New(app As AppFixture)
        main = Behind.OpenMain()
    End Sub

    ''' <summary>Clicks an item of one of the main window's HR context menus (as a user does after opening it).</summary>
    Private Sub ClickItem(item As ToolStripMenuItem)
        Ui.Post(Sub()
                    item.Enabled = True
                    item.PerformClick()
                End Sub)
    End Sub

    Private Shared Function Unique(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    <Fact>
    Public Sub Category_is_saved_once_and_a_short_name_is_refused()
        ClickItem(main.btn_em_category)
        Dim f = Ui.WaitFor(Of frm_em_category)()
        Ui.Run(Sub() f.txt_group_ad.Text = "ab")
        Ui.Post(Sub() f.Btn_Save_ad.PerformClick())
        Assert.Equal("กรุณาระบุชื่อกลู่มหรือหมวดหมู่ !", Ui.AnswerMessage())
        Dim name = Unique("ฝ่ายช่าง")
        Ui.Run(Sub() f.txt_group_ad.Text = name)
        Ui.Post(Sub() f.Btn_Save_ad.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกสำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.txt_group_ad.Text = name)
        Ui.Post(Sub() f.Btn_Save_ad.PerformClick())
        Assert.Equal("ชื่อกลู่มหรือหมวดหมู่นี้มีอยู่แล้ว !", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from TB_Emproyee_Category where category_name = @p0", name)))
    End Sub

    <Fact>
    Public Sub Duty_topic_is_saved_under_a_position()
        Dim cat = Unique("ตำแหน่ง")
        Dim catId = Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0); select SCOPE_IDENTITY()", cat)
        Behind.Scalar("insert into TB_Emproyee (EM_ID, EM_Name, category_id) values (@p0, @p1, @p2)", Unique("E"), "สมชาย", catId)
        ClickItem(main.btn_Responsibility_list)
        Dim f = Ui.WaitFor(Of frm_Responsibility)()
        Dim detail = Unique("ตรวจงาน")
        Ui.Run(Sub()
                   f.Combo_Division.Text = cat
                   f.Txt_Detail.Text = detail
                   f.btn_Save.PerformClick()
               End Sub)
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Assert.Equal("ชื่อรายการนี้มีแล้ว !", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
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
        Ui.Run(Sub() f.Close())
        Assert.Equal(cat, CStr(Behind.Scalar("select Division from TB_Emproyee_compensation where Detail = @p0", detail)))
    End Sub

    ''' <summary>Waits for the print preview, returns its page line ("Pages: n" or the error) and closes it.</summary>
    Private Shared Function ClosePreview() As String
        Dim p = Ui.WaitFor(Of frm_Repot_Print_Preview)()
        Return Ui.Run(Function()
                          Dim info = Ui.AllControls(p).OfType(Of ToolStrip)().SelectMany(Function(b) b.Items.Cast(Of ToolStripItem)()).First(Function(i) i.Name = "PageInfo").Text
                          p.Close()
                          Return info
                      End Function)
    End Function

    <Fact>
    Public Sub Employee_is_added_and_its_application_form_previewed()
        Dim cat = Unique("ช่างไม้")
        Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0)", cat)
        ClickItem(main.btn_emproyee_list)
        Dim list = Ui.WaitFor(Of frm_em_list)()
        ClickItem(list.Btn_Em_ad)
        Dim f = Ui.WaitFor(Of frm_em_ad)()
        Dim id = Unique("EM")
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
                   f.Combo_category_Division.Focus()
                   f.Combo_category_Division.SelectedItem = cat
                   f.Combo_status.Text = "ทำงาน"
                   f.DateTime_Date_Of_Bridth.Value = New Date(1990, 5, 1)
               End Sub)
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("เพิ่มข้อมูล สำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", ClosePreview())
        Ui.Run(Sub() f.Close())
        Assert.Equal(cat, CStr(Behind.Scalar("select c.category_name from TB_Emproyee e join TB_Emproyee_Category c on c.category_id = e.category_id where e.EM_ID = @p0", id)))
    End Sub

    <Fact>
    Public Sub Pay_slip_is_issued_for_an_employee_and_previewed()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim catId = Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0); select SCOPE_IDENTITY()", "ฝ่ายบัญชี" & tag)
        Behind.Scalar("insert into TB_Emproyee (EM_ID, EM_Name, category_id) values (@p0, @p1, @p2)", "ES" & tag, "พนักงาน" & tag, catId)
        Behind.Scalar("insert into TB_Book_Bank (Book_ID, Book_Name, Book_Loca, Book_Status, Activate7) values (@p0, @p1, @p2, @p3, '1')", "B" & tag, "บัญชี" & tag, "สาขา1", "เปิดใช้")
        ClickItem(main.btn_salary_bil)
        Dim bil = Ui.WaitFor(Of frm_em_salary_bil)()
        Ui.Post(Sub() bil.Btn_ad_bil.PerformClick())
        Dim f = Ui.WaitFor(Of frm_em_salary_slip_ad)()
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Assert.Equal("กรุณาเลือรายชื่อพนักงาน !", Ui.AnswerMessage())
        Ui.Post(Sub() f.txt_Name_Last.PerformClick(f.txt_Name_Last.Properties.Buttons(0)))
        Dim pick = Ui.WaitFor(Of frm_em_select)()
        Ui.Run(Sub()
                   pick.Txt_Search.Text = tag
                   pick.Btn_Search.PerformClick()
                   Dim col = pick.DataGridView1.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "เลือก").Index
                   GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pick.DataGridView1, {New DataGridViewCellEventArgs(col, 0)})
               End Sub)
        Ui.Run(Sub()
                   If f.DataGridView1.Rows.Count = 0 Then f.Gridview1_adnew_rows()
                   f.DataGridView1.Rows(0).Cells(3).Value = "เงินเดือน"
                   f.DataGridView1.Rows(0).Cells(4).Value = "15000"
                   f.Datagridview_Sum_Price()
                   f.Combo_Book_Name.Focus()
                   f.Combo_Book_Name.SelectedItem = "บัญชี" & tag & " สาขา1"
               End Sub)
        Assert.Equal("15,000.00", Ui.Run(Function() f.Txt_total_income.Text))
        Dim slip = Ui.Run(Function() f.Txt_slip_id.Text)
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", ClosePreview())
        Ui.Run(Sub() f.Close())
        Assert.Equal("ES" & tag, CStr(Behind.Scalar("select Em_id from TB_Emproyee_salary_bil where bil_id = @p0", slip)))
    End Sub
End Class
