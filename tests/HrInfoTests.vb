''' <summary>
''' Exercises the HR screens of the main window from end to end. Each test opens a screen through
''' the HR menu group or a pop-up item under it, fills its controls, clicks through the messages the
''' form shows in order, and checks the rows written with SQL through Behind.Scalar. Generated names
''' carry six random hex characters, so counts and lookups only match rows made by the current run.
''' Two tests write rows first to stage a case the screen must handle: a hidden row during a drag,
''' or a sheet number taken by another save.
''' </summary>
<Collection("App")>
Public Class HrInfoTests
    ''' <summary>
    ''' Runs before every test in the App collection, so dialogs left over by an earlier test cannot
    ''' catch this test's clicks or messages.
    ''' </summary>
    Public Sub New(app As AppFixture)
        Ui.CloseDialogs()
    End Sub

    ''' <summary>Clicks a pop-up menu element of the HR group, then the item of its pop-up menu.</summary>
    Private Shared Sub PopupItem(element As Func(Of Frm_main, Object), item As Func(Of Frm_main, ToolStripMenuItem))
        ' The HR group is expanded before the click, so the pop-up element is shown and can be
        ' hit.
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_hr.Expanded = True)
        Ui.ClickElement(main, element(main))
        ' The item is clicked with Post rather than Run, as in every click below that is followed
        ' by WaitFor or AnswerMessage.
        Ui.Post(Sub() item(main).PerformClick())
    End Sub

    ''' <summary>Records two topics for a new position in an information screen (interview topics or
    ''' company rules), checks the empty-field and duplicate messages, then prints them.</summary>
    Private Shared Sub RecordAndPrint(Of T As Form)(table As String, record As Func(Of Frm_main, ToolStripMenuItem), print As Func(Of Frm_main, ToolStripMenuItem),
                                                    fields As Func(Of T, Control()))
        Behind.Seed()
        ' The random suffix keeps the position unique, so the later counts filtered on Division
        ' see only this run's topics.
        Dim cat = "ตำแหน่ง " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0)", cat)
        PopupItem(Function(m) m.Btn_imformation, record)
        Dim f = Ui.WaitFor(Of T)()
        Dim c = Ui.Run(Function() fields(f))
        ' The fields array is read by position: 0 division, 1 detail, 2 save button, 3 search box,
        ' 4 grid.
        Dim save = DirectCast(c(2), DevExpress.XtraEditors.CheckButton)
        ' Only the division is filled and the detail stays empty, so the first save must stop at
        ' the empty-detail message.
        Ui.Run(Sub() c(0).Text = cat)
        Ui.Post(Sub() save.PerformClick())
        Assert.Equal("กรุณาระบุรายการสัมภาษณ์ !", Ui.AnswerMessage())
        ' Each topic is saved inside Run with no message to answer, because a successful save here
        ' shows none.
        For Each d In {cat & " ข้อ 1", cat & " ข้อ 2"}
            Ui.Run(Sub()
                       c(1).Text = d
                       save.PerformClick()
                   End Sub)
        Next
        ' The detail box still holds topic 2, so saving again repeats a name and must raise the
        ' duplicate message.
        Ui.Post(Sub() save.PerformClick())
        Assert.Equal("ชื่อรายการนี้มีแล้ว !", Ui.AnswerMessage())
        ' Two rows prove the refused duplicate was not written.
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from " & table & " where Division=@p0", cat)))
        ' Topic 2 dragged above topic 1 while the search hides a topic between them: that one keeps its place.
        Behind.Scalar("insert into " & table & " (Division, Detail, Row_Order) values (@p0, @p1, '2')", cat, cat & " อื่น")
        ' The "ข้อ%" pattern matches both topics: topic 1 gets order '1' and topic 2 gets '3',
        ' leaving '2' to the extra row. Row_Order is stored as text.
        Behind.Scalar("update " & table & " set Row_Order = case when Detail = @p0 then '1' else '3' end where Detail like @p1", cat & " ข้อ 1", cat & " ข้อ%")
        ' The grid sits at index 4 of the fields array.
        Dim g = DirectCast(c(4), DataGridView)
        Ui.Run(Sub()
                   ' The search text matches both topics but not the " อื่น" row, so the grid
                   ' shows two rows: topic 1 at index 0 and topic 2 at index 1.
                   c(3).Text = cat & " ข้อ"
                   ' Get_datagridview is private, so reflection calls it to fill the grid after
                   ' the rows were changed straight in the database.
                   f.GetType().GetMethod("Get_datagridview", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
                   For Each m In {"OnMouseDown", "OnMouseMove", "OnMouseUp"}
                       ' Mouse down hits column 3 of row 1 (topic 2), while move and up hit row 0.
                       ' This drags topic 2 onto topic 1, five pixels inside the cell and halfway
                       ' down its height.
                       Dim r = g.GetCellDisplayRectangle(3, If(m = "OnMouseDown", 1, 0), False)
                       GetType(DataGridView).GetMethod(m, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New MouseEventArgs(MouseButtons.Left, 1, r.X + 5, r.Y + r.Height \ 2, 0)})
                   Next
               End Sub)
        ' Expected after the drag: topic 2 takes '1', the hidden row keeps '2', and topic 1 moves
        ' to '3'. The hidden row's order does not change even though it lay between the two.
        Assert.Equal({"1", "2", "3"}, {" ข้อ 2", " อื่น", " ข้อ 1"}.Select(Function(d) CStr(Behind.Scalar("select Row_Order from " & table & " where Detail=@p0", cat & d))))
        Ui.Run(Sub() f.Close())

        ' The record form is closed first, and the print screen is then opened through the same
        ' pop-up element.
        PopupItem(Function(m) m.Btn_imformation, print)
        Dim p = Ui.WaitFor(Of frm_Print_information)()
        Ui.Run(Sub() p.Combo_Division.Text = cat)
        Ui.Post(Sub() p.Btn_Print.PerformClick())
        ' The print must fit on one page, since the division holds only the few rows written
        ' above.
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        Ui.CloseDialog(p)
    End Sub

    <Fact>
    Public Sub Interview_topics_are_recorded_and_printed()
        RecordAndPrint(Of frm_job_interview)("TB_Emproyee_interview", Function(m) m.Btn_job_inter_ad, Function(m) m.Btn_job_inter_print,
                                           Function(f) {f.Combo_Division, f.Txt_Detail, f.btn_Save, f.SearchControl1, f.DataGridView1})
    End Sub

    <Fact>
    Public Sub Company_rules_are_recorded_and_printed()
        RecordAndPrint(Of frm_Reguration)("TB_Emproyee_Reguration", Function(m) m.Btn_regu_ad, Function(m) m.Btn_regu_print,
                                       Function(f) {f.Combo_Division, f.Txt_Detail, f.btn_Save, f.SearchControl1, f.DataGridView1})
    End Sub
    <Fact>
    Public Sub Organisation_chart_takes_a_position_name_and_prints()
        ' The organisation chart is one of the items under the information pop-up element.
        PopupItem(Function(m) m.Btn_imformation, Function(m) m.Btn_Organization)
        Dim chart = Ui.WaitFor(Of frm_Organization)()
        Dim name = "ผู้จัดการ " & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The slot is found by name among all nested controls. Its id, "C3", is the label name
        ' without the "Lbl_" prefix, and the asserts below use that id.
        Dim slot = Ui.Run(Function() Ui.AllControls(chart).OfType(Of Label)().First(Function(l) l.Name = "Lbl_C3"))
        Ui.Post(Sub() Ui.RaiseClick(slot))
        Dim dlg = Ui.WaitFor(Of frm_Organiz_Lbl_divisio_name)()
        Ui.Run(Sub() dlg.Txt_Name.Text = name)
        Ui.Post(Sub() dlg.Btn_Save.PerformClick())
        ' Two messages follow the save: a Yes confirmation, then a result message that is only
        ' dismissed.
        Ui.AnswerMessage("Yes")
        Ui.AnswerMessage()
        Assert.Equal(name, Behind.Scalar("select Lbl_Name from TB_Em_Organiz_Division where Lbl_id=@p0", "C3"))
        ' The label must show the new name as well as the table, so the chart refreshes after the
        ' dialog closes.
        Assert.Equal(name, Ui.Run(Function() slot.Text))
        Ui.Post(Sub() chart.Btn_Print.PerformClick())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
    End Sub
    <Fact>
    Public Sub Contact_groups_are_added_for_the_user()
        PopupItem(Function(m) m.Btn_contac_list, Function(m) m.btn_contac_group)
        Dim f = Ui.WaitFor(Of frm_contac_group)()
        Dim g = "กลุ่ม " & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' A two-character name is refused with the same prompt as a missing name.
        Ui.Run(Sub() f.txt_group_ad.Text = "ab")
        Ui.Post(Sub() f.Btn_Save_ad.PerformClick())
        Assert.Equal("กรุณาระบุชื่อกลู่มหรือหมวดหมู่ !", Ui.AnswerMessage())
        ' Each new group needs a Yes before it is saved, and then shows a success message.
        For Each n In {g & "1", g & "2"}
            Ui.Run(Sub() f.txt_group_ad.Text = n)
            Ui.Post(Sub() f.Btn_Save_ad.PerformClick())
            Ui.AnswerMessage("Yes")
            Assert.Equal("บันทึกสำเร็จ", Ui.AnswerMessage())
        Next
        ' Saving the first name a second time must be refused as a duplicate.
        Ui.Run(Sub() f.txt_group_ad.Text = g & "1")
        Ui.Post(Sub() f.Btn_Save_ad.PerformClick())
        Assert.Equal("ชื่อกลู่มหรือหมวดหมู่นี้มีอยู่แล้ว !", Ui.AnswerMessage())
        ' A group with no contacts yet is renamed through the row's "..." menu.
        Ui.ClickCell(f.DataGridView1, 0, Ui.Run(Function() f.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(2).Value) = g & "2").Index)).WaitOne()
        Ui.Post(Sub() f.btn_Edit.PerformClick())
        Dim ed = Ui.WaitFor(Of frm_contac_group_Edit)()
        Ui.Run(Sub() ed.txt_group_New.Text = g & "3")
        Ui.Post(Sub() ed.Btn_Save_Edit.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ไขสำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() ed.Close())
        ' The grid must list the renamed group after the edit form closes.
        Assert.Contains(g & "3", Ui.Run(Function() f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(2).Value)).ToList()))
        ' The pattern matches the group ending in 1 and the renamed one ending in 3. A count of
        ' two shows that the rename replaced the link to the group ending in 2 rather than adding
        ' one.
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from TB_contac_group_user where ct_group like @p0 and ct_username='admin'", g & "%")))
        Ui.Run(Sub() f.Close())
    End Sub
    <Fact>
    Public Sub Meeting_topics_are_recorded()
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_hr.Expanded = True)
        Ui.ClickElement(main, main.Btn_meeting)
        Ui.Post(Sub() main.Btn_meeting_save.PerformClick())
        Dim f = Ui.WaitFor(Of frm_meeting_lis)()
        Dim g = f.DataGridView1
        Dim topic = "ประชุม " & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The click on cell 0 of row 0 comes before each entry, and r is then read as the last
        ' row, where the new topic is typed.
        Ui.ClickCell(g, 0, 0).WaitOne()
        Dim r = Ui.Run(Function() g.Rows.Count - 1)
        ' The save cell (column 6) is clicked before any date is set, so the date prompt must
        ' appear.
        Ui.ClickCell(g, 6, r)
        Assert.Equal("กรุณาระบุวันที่ ! ", Ui.AnswerMessage())
        For Each t In {topic & " ก", topic & " ข"}
            Ui.Run(Sub()
                       ' Cells 3 to 5 hold date, division and topic. They are set straight in the
                       ' grid before the save cell is clicked.
                       g.Rows(r).Cells(3).Value = Today.ToString("MM/MM/yyyy")
                       g.Rows(r).Cells(4).Value = "ฝ่ายผลิต"
                       g.Rows(r).Cells(5).Value = t
                   End Sub)
            Ui.ClickCell(g, 6, r)
            Ui.AnswerMessage("Yes")
            Assert.Equal("บันทึกหัวข้อการประชุมสำเร็จ", Ui.AnswerMessage())
            Ui.ClickCell(g, 0, 0).WaitOne()
            ' The last row is read again after each save, because the grid holds one more row by
            ' then.
            r = Ui.Run(Function() g.Rows.Count - 1)
        Next
        ' Both topics share the prefix, so two rows mean each save wrote exactly one meeting.
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from TB_Meeting where Meet_topic like @p0", topic & "%")))
        Ui.Run(Sub() f.Close())
    End Sub
    <Fact>
    Public Sub Leave_is_recorded_from_the_calendar_and_printed()
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_hr.Expanded = True)
        Ui.ClickElement(main, main.btn_carlandar_horiday)
        Dim cal = Ui.WaitFor(Of frm_Calendar_Vacation)()
        ' The day cell is the label named "20" on the calendar, and clicking it comes before the
        ' form is opened.
        Dim day = Ui.Run(Function() Ui.AllControls(cal).OfType(Of Label)().First(Function(l) l.Name = "20"))
        Ui.Run(Sub() Ui.RaiseClick(day))
        Ui.Post(Sub() cal.Btn_Open_Vacation_ad.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Vacation_ad)()
        Dim kind = "ลากิจ " & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' Saving with nothing filled must stop at the supervisor prompt first.
        Ui.Post(Sub() f.Btn_Save.PerformClick())
        Assert.Equal("กรุณาระบุชื่อ หัวหน้างาน !", Ui.AnswerMessage())
        Ui.Run(Sub()
                   f.Combo_Supervisor_name.Text = "ผู้ดูแล ระบบ"
                   f.ComboBox_Em_name.Text = "ผู้ดูแล ระบบ"
                   f.ComboBox_Type.Text = kind
                   ' The end date is one day after the start, so the leave spans two days.
                   f.DateTimePicker2.Value = f.DateTimePicker1.Value.AddDays(1)
               End Sub)
        Ui.Post(Sub() f.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.StartsWith("บันทึกข้อมูล สำเร็จ รวม (", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        ' The two-day span gives two rows with the requested status. This shows that one row is
        ' written per day.
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from TB_Work_Vacation where V_Type=@p0 and V_Status=@p1", kind, "ขอลาหยุด")))
        ' The form stays open for another leave.
        Ui.Run(Sub()
                   f.Combo_Supervisor_name.Text = "ผู้ดูแล ระบบ"
                   f.ComboBox_Em_name.Text = "ผู้ดูแล ระบบ"
                   f.ComboBox_Type.Text = kind & " ข"
               End Sub)
        Ui.Post(Sub() f.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.StartsWith("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from TB_Work_Vacation where V_Type=@p0 and V_Status=@p1", kind & " ข", "ขอลาหยุด")))
        Ui.Run(Sub() f.Close())
    End Sub
    <Fact>
    Public Sub Leave_requests_are_approved_and_deleted_from_the_list()
        Behind.Seed()
        Dim why = "ธุระ " & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' All staged leaves fall on the first days of the current month.
        Dim first = New DateTime(Today.Year, Today.Month, 1)
        ' Another employee's leave comes first on that day.
        Behind.Scalar("insert into TB_Work_Vacation (V_supervisor_name,V_em_name,V_Vacation_date,V_Vacation_date_end,V_Type,V_detail,V_Status,V_Remark) values (@p0,@p1,@p2,@p2,@p3,@p4,@p5,'')",
                      "ผู้ดูแล ระบบ", "พนักงาน " & why, first, "ลาป่วย", "ไข้", "ขอลาหยุด")
        ' Two leaves on consecutive days share the detail text, which the search below uses.
        For d = 0 To 1
            Behind.Scalar("insert into TB_Work_Vacation (V_supervisor_name,V_em_name,V_Vacation_date,V_Vacation_date_end,V_Type,V_detail,V_Status,V_Remark) values (@p0,@p1,@p2,@p2,@p3,@p4,@p5,'')",
                          "ผู้ดูแล ระบบ", "ผู้ดูแล ระบบ", first.AddDays(d), "ลากิจ", why, "ขอลาหยุด")
        Next
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_hr.Expanded = True)
        Ui.ClickElement(main, main.btn_approve_horiday)
        Dim f = Ui.WaitFor(Of frm_Vacation_List)()
        Ui.Run(Sub()
                   f.Txt_Search.Text = why
                   f.Btn_Search.PerformClick()
               End Sub)
        ' The other employee's row also holds the search text in its name, yet only the two rows
        ' with this detail are expected.
        Assert.Equal(2, Ui.Run(Function() f.DataGridView1.Rows.Count))
        ' Row 0 is approved and row 1 is then deleted. The approve form is shown with Post, since
        ' answering its save comes after WaitFor.
        Ui.ClickCell(f.DataGridView1, 0, 0).WaitOne()
        Ui.Post(Sub() f.Btn_Open_Approve.PerformClick())
        Dim ad = Ui.WaitFor(Of frm_Vacation_ad)()
        Ui.Run(Sub() ad.ComboBox_Status.Text = "อนุมัติ")
        Ui.Post(Sub() ad.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("อัพเดทข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.ClickCell(f.DataGridView1, 0, 1).WaitOne()
        Ui.Post(Sub() f.Btn_Delete_List.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("ลบข้อมูล สำเร็จ", Ui.AnswerMessage())
        ' The only row left with this detail must be the approved one, owned by the same employee,
        ' so neither action reached the other employee's row on the first day.
        Assert.Equal("อนุมัติ", Behind.Scalar("select V_Status from TB_Work_Vacation where V_detail=@p0", why))
        Assert.Equal("ผู้ดูแล ระบบ", Behind.Scalar("select V_em_name from TB_Work_Vacation where V_detail=@p0", why))
        Ui.Run(Sub() f.Close())
    End Sub
    <Fact>
    Public Sub Meeting_solutions_are_recorded_without_a_responsible_person()
        Dim topic = "แก้ไข " & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' SCOPE_IDENTITY comes back as a number, and CStr turns it into the text the later query
        ' matches on Meet_id.
        Dim id = CStr(Behind.Scalar("insert into TB_Meeting (Meet_date,Meet_division,Meet_topic) values (@p0,@p1,@p2); select SCOPE_IDENTITY()", Today, "ฝ่ายผลิต", topic))
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_hr.Expanded = True)
        Ui.ClickElement(main, main.Btn_meeting)
        Ui.Post(Sub() main.Btn_meeting_save.PerformClick())
        Dim f = Ui.WaitFor(Of frm_meeting_lis)()
        Ui.Run(Sub()
                   f.Txt_Search.Text = topic
                   f.Btn_Search.PerformClick()
               End Sub)
        ' Clicking column 5 of the found meeting fills DataGridView2, where the solution is typed.
        Ui.ClickCell(f.DataGridView1, 5, 0).WaitOne()
        Ui.Run(Sub()
                   ' Only the solution and the date cells are filled; the responsible person is
                   ' left empty, and the save must still succeed.
                   f.DataGridView2.Rows(0).Cells(2).Value = "ซ่อมเครื่อง"
                   f.DataGridView2.Rows(0).Cells(3).Value = Today.ToString("MM/MM/yyyy")
               End Sub)
        Ui.Post(Sub() f.Btn_Save_meet_detail.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกเนื้อหาการประชุมสำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        ' One row under this meeting's id with the typed solution proves the detail was saved and
        ' linked.
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from TB_Meeting_sub where Meet_id=@p0 and Meet_1=@p1", id, "ซ่อมเครื่อง")))
        Ui.Run(Sub() f.Close())
    End Sub
    <Fact>
    Public Sub Meeting_action_items_get_their_status_updated()
        Dim topic = "ติดตาม " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim id = CStr(Behind.Scalar("insert into TB_Meeting (Meet_date,Meet_division,Meet_topic) values (@p0,@p1,@p2); select SCOPE_IDENTITY()", Today, "ฝ่ายผลิต", topic))
        For Each item In {"ซ่อมเครื่อง", "สั่งอะไหล่"}
            ' Both items start in progress, with a due date three days ahead.
            Behind.Scalar("insert into TB_Meeting_sub (Meet_1,Meet_2,Meet_3,Meet_4,Meet_id) values (@p0,@p1,@p2,@p3,@p4)", item, Today.AddDays(3), "ช่าง", "กำลังดำเนินการ", id)
        Next
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_hr.Expanded = True)
        Ui.ClickElement(main, main.Btn_meeting)
        Ui.Post(Sub() main.Btn_update_status.PerformClick())
        Dim f = Ui.WaitFor(Of frm_meeting_not_completed)()
        Ui.Run(Sub()
                   f.Txt_Search.Text = topic
                   f.Btn_Search.PerformClick()
               End Sub)
        Assert.Equal(2, Ui.Run(Function() f.DataGridView1.Rows.Count))
        ' Only row 0 gets the new status in cell 9 before its row is selected and saved.
        Ui.Run(Sub() f.DataGridView1.Rows(0).Cells(9).Value = "ดำเนินการสำเร็จ")
        Ui.ClickCell(f.DataGridView1, 0, 0).WaitOne()
        Ui.Post(Sub() f.Btn_Edit.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกอัพเดทสถานะสำเร็จ", Ui.AnswerMessage())
        ' A count of one shows the second item kept its old status.
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from TB_Meeting_sub where Meet_id=@p0 and Meet_4=@p1", id, "ดำเนินการสำเร็จ")))
        Ui.Run(Sub() f.Close())
    End Sub
    <Fact>
    Public Sub Contact_evaluation_criteria_are_recorded()
        PopupItem(Function(m) m.Btn_contac_list, Function(m) m.btn_query_default)
        Dim f = Ui.WaitFor(Of frm_contac_Query_default)()
        Dim q = "ส่งของตรงเวลา " & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' An empty question must be refused before anything is typed.
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Assert.Equal("กรุณาระบุรายการแบบสอบถาม !", Ui.AnswerMessage())
        For Each d In {q & " ก", q & " ข"}
            ' Each criterion is saved inside Run with no message to answer, because a successful
            ' save here shows none.
            Ui.Run(Sub()
                       f.Txt_QR_Detail.Text = d
                       f.btn_Save.PerformClick()
                   End Sub)
        Next
        Ui.Run(Sub() f.Txt_QR_Detail.Text = q & " ก")
        Ui.Post(Sub() f.btn_Save.PerformClick())
        ' The duplicate message quotes the repeated item in parentheses.
        Assert.Equal("รายการ (" & q & " ก) มีอยู่แล้ว !", Ui.AnswerMessage())
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from TB_contac_Query_default where QR_Detail like @p0", q & "%")))
        Ui.Run(Sub() f.Close())
    End Sub
    <Fact>
    Public Sub Contacts_are_added_to_a_group_and_their_list_printed()
        Behind.Seed()
        Dim g = "ผู้ขาย " & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The group is also linked to Behind.UserName, so it can be chosen in the contact form's
        ' group combo.
        Behind.Scalar("insert into TB_contac_group (ct_group) values (@p0); insert into TB_contac_group_user (ct_group,ct_username) values (@p0,@p1)", g, Behind.UserName)
        PopupItem(Function(m) m.Btn_contac_list, Function(m) m.btn_contac_ad)
        Dim f = Ui.WaitFor(Of frm_contac_list)()
        Ui.Post(Sub() f.Btn_Open.PerformClick())
        Dim ad = Ui.WaitFor(Of frm_contac_ad)()
        Ui.Post(Sub() ad.Btn_Save_ad.PerformClick())
        ' The first save is made with no group chosen, so it must stop at the group prompt.
        Assert.Equal("กรุณาเลือกข้อมูลในช่อง Combo_Group_con!", Ui.AnswerMessage())
        For Each n In {g & " ร้าน ก", g & " ร้าน ข"}
            Ui.Run(Sub()
                       ad.Combo_Group_con.SelectedItem = g
                       ad.txt_name_last.Text = n
                       ad.txt_add.Text = "กรุงเทพ"
                       ad.txt_phone_contac.Text = "021234567"
                   End Sub)
            Ui.Post(Sub() ad.Btn_Save_ad.PerformClick())
            Ui.AnswerMessage("Yes")
            Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Next
        Ui.Run(Sub() ad.Close())
        Ui.Run(Sub()
                   f.Txt_Search.Text = g
                   f.Btn_Search.PerformClick()
               End Sub)
        ' Both contacts' names start with the group name, so the search finds exactly two.
        Assert.Equal(2, Ui.Run(Function() f.DataGridView1.Rows.Count))
        Ui.Post(Sub() f.btn_print_contac_list.PerformClick())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        Ui.Run(Sub() f.Close())
    End Sub
    <Fact>
    Public Sub Contacts_are_scored_on_a_sheet()
        Dim n = "ร้านประเมิน " & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The contact is written straight to the table, and its new id is kept to check the
        ' sheet's link.
        Dim id = CStr(Behind.Scalar("insert into TB_contac (ct_group,ct_name,ct_add,ct_conect,ct_detail) values ('ทั่วไป',@p0,'ชลบุรี','0381234','');select SCOPE_IDENTITY()", n))
        ' The question gets the contact's name plus a suffix, so the sheet row for it can be found
        ' later.
        Behind.Scalar("insert into TB_contac_Query_default (QR_Detail) values (@p0)", n & " คุณภาพ")
        PopupItem(Function(m) m.Btn_contac_list, Function(m) m.btn_bil_calculat_contac)
        Dim f = Ui.WaitFor(Of frm_contac_bil_score)()
        Ui.Post(Sub() f.btn_ad_score_contac.PerformClick())
        Dim sheet = Ui.WaitFor(Of frm_contac_ad_score)()
        Dim g = sheet.DataGridView1
        Ui.Post(Sub() sheet.Btn_ad_Query.PerformClick())
        ' The first save is made with no score ticked, so it must be refused.
        Assert.StartsWith("กรุณาเช็คเลือกคะแนนแบบสอบถาม ( ", Ui.AnswerMessage())
        Ui.Run(Sub()
                   For i = 0 To g.Rows.Count - 1
                       ' Each row gets one ticked box in columns 2 to 6, cycling by row: row 0
                       ' ticks column 2, row 4 column 6, row 5 column 2 again.
                       g.Rows(i).Cells(2 + i Mod 5).Value = True
                   Next
               End Sub)
        ' The first button of the name editor opens the contact picker.
        Ui.Post(Sub() sheet.txt_Name_Last.PerformClick(sheet.txt_Name_Last.Properties.Buttons(0)))
        Dim pick = Ui.WaitFor(Of frm_select_contac_name)()
        Ui.Run(Sub()
                   pick.Txt_Search.Text = n
                   pick.Btn_Search.PerformClick()
               End Sub)
        ' The pick column is found by its header text rather than a fixed index.
        Dim col = Ui.Run(Function() pick.DataGridView1.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "เลือก").Index)
        Ui.ClickCell(pick.DataGridView1, col, 0).WaitOne()
        Assert.Equal(id, Ui.Run(Function() sheet.lbl_ct_id.Text))
        ' Another operator saves a sheet with the same new number first: that one stays, this one takes the next number.
        Dim taken = Ui.Run(Function() sheet.Txt_Bil_QR_ID.Text)
        Dim other = CStr(Behind.Scalar("insert into TB_contac (ct_group,ct_name,ct_add,ct_conect,ct_detail) values ('ทั่วไป',@p0,'ชลบุรี','0381235','');select SCOPE_IDENTITY()", n & " อื่น"))
        Behind.Scalar("insert into TB_contac_bil (QR_ID,QR_Date,ct_id,QR_User,QR_Remark) values (@p0,@p1,@p2,'admin','')", taken, Today, other)
        Ui.Post(Sub() sheet.Btn_ad_Query.PerformClick())
        Ui.AnswerMessage("Yes")
        ' The first save is refused because the number is taken. The second save then succeeds,
        ' and the asserts show it took another number.
        Assert.StartsWith("เลขที่นี้ถูกใช้แล้ว", Ui.AnswerMessage())
        Ui.Post(Sub() sheet.Btn_ad_Query.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        ' The staged sheet keeps its number and its contact, so it was not overwritten.
        Assert.Equal(other, CStr(Behind.Scalar("select ct_id from TB_contac_bil where QR_ID=@p0", taken)))
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from TB_contac_bil where ct_id=@p0", id)))
        ' One scored answer row for the staged question proves the sheet's details were saved
        ' under this contact.
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from TB_contac_Query_sub where ct_id=@p0 and SF_Detail=@p1", id, n & " คุณภาพ")))
        Ui.Run(Sub() f.Close())
    End Sub
End Class
