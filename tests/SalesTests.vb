' Drives the real sales and finance windows end to end and checks both what they show and what
' they store. Each test seeds rows tagged with digits from the clock, so they stay apart from
' earlier runs in the same database. It then opens the main window through Behind, expands a menu
' group and clicks its way to a form. It fills controls on the UI thread with Ui.Run and posts the
' clicks that bring up windows or message boxes. Replies to the boxes go through Ui.AnswerMessage,
' usually a Yes to a confirmation and then a read of the success text, before Behind.Scalar
' queries the tables.
Imports System.IO

''' <summary>
''' The xUnit collection gives every test here the one shared AppFixture, and the tests in it do not
''' run in parallel with each other, so they take turns on the same application and database.
''' </summary>
<Collection("App")>
Public Class SalesTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this constructor runs before every test and
    ''' clears dialogs a failed earlier test may have left open.
    ''' </summary>
    Public Sub New(app As AppFixture)
        Ui.CloseDialogs()
    End Sub

    <Fact>
    Public Sub Customer_read_from_the_ID_card_is_saved_and_found_by_name_and_phone()
        ' A fresh folder for each run holds the card data, so no file from another run is picked
        ' up.
        Dim dir = Path.Combine(Path.GetTempPath(), "idcard_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        ' Substring(5, 13) drops the slow-changing leading tick digits and keeps 13, which needs a
        ' tick count of at least 18 digits. For ticks 638512345678901234 the ID is 2345678901234.
        Dim citizen = DateTime.Now.Ticks.ToString().Substring(5, 13)
        ' The file holds key=value lines in UTF-8 so the Thai prefix, names and address survive.
        ' The first name carries the ID, which makes it unique to this run and searchable later.
        File.WriteAllLines(Path.Combine(dir, "card.txt"), {"Citizenid=" & citizen, "Th_Prefix=นาย", "Th_Firstname=ทดสอบ" & citizen, "Th_Lastname=บัตร",
                           "Birthday=1980-05-01", "Issue=2020-01-02", "addrHouseNo=12", "addrVillageNo=3", "addrTambol=ในเมือง", "addrAmphur=เมือง", "addrProvince=ขอนแก่น"}, Text.Encoding.UTF8)
        ' The variable is set before the card window opens. The ID and province checked on the
        ' form afterwards are the values written to the file here.
        Environment.SetEnvironmentVariable("THAI_IDCARD_DIR", dir)

        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_customer)
        ' The list window stays open through the whole test and is reused at the end for the name
        ' and phone searches.
        Dim list = Ui.WaitFor(Of frm_customer_list)()
        ' The click is posted, not run, so this thread is free to wait for the window it brings
        ' up. The same holds for every later Post of a click that leads to a form or a message
        ' box.
        Ui.Post(Sub() list.Btn_Open.PerformClick())
        Dim ad = Ui.WaitFor(Of frm_customer_ad)()
        Ui.Post(Sub() ad.Btn_Open_Smart_Card.PerformClick())
        Dim card = Ui.WaitFor(Of frm_Smart_Card_ID)()
        ' Read fills the card window from the file. OK then hands the values to the customer form,
        ' which is checked on the next lines.
        Ui.Run(Sub() card.Btn_Read.PerformClick())
        Ui.Run(Sub() card.Btn_OK.PerformClick())
        ' The province value written to the file is expected in Txt_Add7, so the address parts
        ' land in the numbered address boxes.
        Assert.Equal(citizen, Ui.Run(Function() ad.Txt_SmartCard_ID.Text))
        Assert.Equal("ขอนแก่น", Ui.Run(Function() ad.Txt_Add7.Text))

        ' The post code is left empty first: the save asks for it.
        Ui.Run(Sub() ad.genarate_ID_Auto())
        ' The generated customer ID is the key for the database checks and the expected search
        ' result below.
        Dim id = Ui.Run(Function() ad.txt_ID.Text)
        Ui.Post(Sub() ad.btn_Save.PerformClick())
        ' The first save stops with a message that names the postal code field. Nothing is asked
        ' to confirm, so only one message is answered.
        Assert.Contains("รหัสไปรษณีย์", Ui.AnswerMessage())
        ' Taking eight digits of the ID gives a ten-character phone unique to this run. With ID
        ' 2345678901234 the phone is 0978901234.
        Dim phone = "09" & citizen.Substring(5, 8)
        Ui.Run(Sub()
                   ad.Txt_Post_ID.Text = "40000"
                   ad.txt_Phone.Text = phone
               End Sub)
        Ui.Post(Sub() ad.btn_Save.PerformClick())
        ' The second save asks for confirmation first and then reports success, so two messages
        ' are answered in that order.
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        Assert.Equal(citizen, Behind.Scalar("select CS_Smart_ID from TB_Customer where CS_ID=@p0", id))
        ' The stored name joins prefix, first name and last name with single spaces.
        Assert.Equal("นาย ทดสอบ" & citizen & " บัตร", Behind.Scalar("select CS_Name from TB_Customer where CS_ID=@p0", id))
        Ui.Run(Sub() ad.Close())
        ' Both searches, by first name and by phone, must return exactly one row whose third
        ' column is the new customer's ID.
        For Each word In {"ทดสอบ" & citizen, phone}
            Assert.Equal({id}, Ui.Run(Function()
                                          list.Txt_Search.Text = word
                                          list.Btn_Search.PerformClick()
                                          Return list.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(2).Value)).ToArray()
                                      End Function))
        Next
    End Sub

    <Fact>
    Public Sub Prospect_is_captured_and_a_repeated_phone_is_refused()
        ' Substring(8) keeps the fast-changing end of the ticks. For 638512345678901234 it gives
        ' 5678901234, which serves as project suffix, phone digits and nickname suffix.
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        ' Behind.Scalar is used for plain inserts too. Values bind in order to @p0, @p1 and so on.
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name) values (@p0, @p1)", "PJ" & tag, "พื้นที่ " & tag)
        Dim main = Behind.OpenMain()
        ' The admin's user ID is what the salesperson fields are set to, and it is checked on the
        ' stored row at the end.
        Dim admin = CStr(Behind.Scalar("select user_id from tb_User_Account where Username='admin'"))
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_Customer_interested)
        Ui.Run(Sub() main.btn_Interested.PerformClick())
        Dim list = Ui.WaitFor(Of frm_interested_in_Home_List_ALL)()
        ' Both rounds use the same phone. The first round saves, and the second must be refused as
        ' a repeated phone.
        For Each nick In {"ก" & tag, "ข" & tag}
            Ui.Post(Sub() list.btn_open_ad.PerformClick())
            Dim ad = Ui.WaitFor(Of frm_interested_in_Home_ad)()
            Ui.Run(Sub()
                       ' The project is chosen by its display name, which the insert above makes
                       ' exist.
                       ad.Txt_Project_Name.SelectedItem = "พื้นที่ " & tag
                       ad.txt_Nic_Name.Text = nick
                       ad.Txt_Contac.Text = "09" & tag
                       ' What the salesperson picker fills.
                       ad.Txt_user_name.Text = "ผู้ดูแล ระบบ" : ad.Lbl_user_id.Text = admin : ad.lbl_Theme_id.Text = "3"
                       ' LINE posting is switched off so the save sends nothing and shows no extra
                       ' message.
                       ad.CheckEdit_Line_Post.Checked = False
                   End Sub)
            Ui.Post(Sub() ad.btn_Save.PerformClick())
            ' The first save asks for confirmation and then reports success. The repeated phone is
            ' refused at once with a duplicate phone message, so no confirmation is answered.
            If nick.StartsWith("ก") Then
                Ui.AnswerMessage("Yes")
                Assert.Contains("สำเร็จ", Ui.AnswerMessage())
            Else
                Assert.Contains("เบอร์โทรซ้ำ", Ui.AnswerMessage())
            End If
            Ui.Run(Sub() ad.Close())
            ' The loop waits until the form is neither shown nor modal, so the next round only
            ' starts after this window has gone.
            Do While Ui.Run(Function() ad.Visible OrElse ad.Modal) : Threading.Thread.Sleep(100) : Loop
        Next
        ' The stored row must keep the first nickname, the chosen project name and the admin as
        ' salesperson.
        Assert.Equal("ก" & tag, Behind.Scalar("select IR_Nic_Name from TB_Home_Interested where IR_Contact=@p0 and IR_GroupName=@p1 and IR_user_id=@p2", "09" & tag, "พื้นที่ " & tag, admin))
        ' A count of one for the phone shows that the refused second save wrote nothing.
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from TB_Home_Interested where IR_Contact=@p0", "09" & tag)))
    End Sub

    <Fact>
    Public Sub Prospect_is_sent_to_the_salesperson_by_LINE()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name) values (@p0, @p1)", "PJ" & tag, "พื้นที่ " & tag)
        ' The new salesperson has LINE switched on with a token and user ID built from the tag.
        ' SCOPE_IDENTITY returns the new user_id.
        Dim uid = Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName, Line_Post_ON_OFF, Line_Token, Line_Userid) values (@p0, @p1, @p2, 'ขาย', '1', @p3, @p4); select SCOPE_IDENTITY()", "ln" & tag, Behind.ShopID, "ขาย" & tag, "tok" & tag, "U" & tag & "0123456789")
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_Customer_interested)
        Ui.Run(Sub() main.btn_Interested.PerformClick())
        Dim list = Ui.WaitFor(Of frm_interested_in_Home_List_ALL)()
        Ui.Post(Sub() list.btn_open_ad.PerformClick())
        Dim ad = Ui.WaitFor(Of frm_interested_in_Home_ad)()
        Ui.Run(Sub()
                   ad.Txt_Project_Name.SelectedItem = "พื้นที่ " & tag
                   ' Braces in the nickname check that the name reaches the LINE text literally.
                   ad.txt_Nic_Name.Text = "ค{" & tag & "}"
                   ad.Txt_Contac.Text = "08" & tag
                   ' What the salesperson picker fills.
                   ad.Txt_user_name.Text = "ขาย" & tag & " ขาย" : ad.Lbl_user_id.Text = CStr(uid) : ad.lbl_Theme_id.Text = "3"
                   ' Switching LINE on adds a third message after the success one.
                   ad.CheckEdit_Line_Post.Checked = True
               End Sub)
        Ui.Post(Sub() ad.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        ' The third message shows the text about to be sent, including the nickname. Answering Yes
        ' lets it go.
        Assert.Contains("ชื่อ : ค{" & tag & "}", Ui.AnswerMessage("Yes"))
        Ui.Run(Sub() ad.Close())
        ' The post follows the answer once the message box has returned.
        Dim sent = "", t0 = Now
        ' The log is reread every 200 ms until it holds this run's token or 10 seconds pass. A
        ' timeout leaves the text as it was, and the asserts below then fail.
        Do Until sent.Contains("token=tok" & tag) OrElse Now > t0.AddSeconds(10)
            Threading.Thread.Sleep(200)
            If File.Exists(AppFixture.LineLog) Then sent = File.ReadAllText(AppFixture.LineLog)
        Loop
        ' The logged post starts with the token and LINE user, then a blank line, then the
        ' heading, and carries the project and phone lines.
        Assert.Contains("token=tok" & tag & " user=U" & tag & "0123456789" & vbLf & vbLf & "(ผู้สนใจบ้าน)", sent)
        Assert.Contains("พื้นที่สนใจ : พื้นที่ " & tag & vbLf, sent)
        Assert.Contains("เบอร์โทร : 08" & tag, sent)
    End Sub

    <Fact>
    Public Sub Appointment_reminder_refused_by_LINE_is_reported_and_not_counted()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        ' A salesperson switched on for LINE whose token was left empty, which LINE refuses.
        Dim uid = Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName, Line_Post_ON_OFF, Line_Token, Line_Userid) values (@p0, @p1, @p2, 'ขาย', '1', '', @p3); select SCOPE_IDENTITY()", "nt" & tag, Behind.ShopID, "นัด" & tag, "U" & tag & "0123456789")
        ' The prospect belongs to the new salesperson, so the reminder goes to that user's empty
        ' token.
        Dim rid = Behind.Scalar("insert into TB_Home_Interested (IR_Date, IR_GroupName, IR_Nic_Name, IR_Contact, IR_user_id) values (@p0, @p1, @p2, @p3, @p4); select SCOPE_IDENTITY()", Today, "พื้นที่", "ร" & tag, "05" & tag, CStr(uid))
        ' The follow-up has an appointment for tomorrow, and that appointment is what the reminder
        ' screen lists.
        Behind.Scalar("insert into TB_Home_Interested_Detail (IR_ID, Follo_Date, Follo_Detail, Follo_Appointment, Follo_Appointment_date) values (@p0, @p1, @p2, @p3, @p4)", CStr(rid), Today, "โทรคุย", "ดูบ้าน", Today.AddDays(1))
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_Customer_interested)
        Ui.Run(Sub() main.btn_Interested.PerformClick())
        Dim list = Ui.WaitFor(Of frm_interested_in_Home_List_ALL)()
        Ui.Post(Sub() list.btn_Line_Post.PerformClick())
        Dim f = Ui.WaitFor(Of frm_interested_Follo_LinePost)()
        Ui.Run(Sub()
                   ' A range from yesterday to tomorrow takes in the appointment date.
                   ' Get_datagridview reloads the grid for that range.
                   f.DateTimePicker1.Value = Today.AddDays(-1)
                   f.DateTimePicker2.Value = Today.AddDays(1)
                   f.Get_datagridview()
                   ' The row is found by the nickname in column 4 and ticked in column 10, so only
                   ' this reminder is sent.
                   f.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(4).Value).Contains("ร" & tag)).Cells(10).Value = True
               End Sub)
        Ui.Post(Sub() f.Btn_Line_Post.PerformClick())
        Ui.AnswerMessage("Yes")
        ' After the confirmation the send fails, and the message reports an error sending by LINE.
        Assert.StartsWith("เกิดความผิดพลาดในการส่งข้อมูลทางไลน์!", Ui.AnswerMessage())
        Ui.CloseDialog(f)
        Ui.Run(Sub() list.Close())
        ' Follo_LinePost stays "0", so the failed reminder is not counted as sent.
        Assert.Equal("0", CStr(Behind.Scalar("select Follo_LinePost from TB_Home_Interested_Detail where IR_ID = @p0", CStr(rid))))
    End Sub

    <Fact>
    Public Sub Home_type_picklist_name_is_deleted_from_the_follow_up_screen()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim admin = CStr(Behind.Scalar("select user_id from tb_User_Account where Username='admin'"))
        ' A prospect with a unique nickname gives the follow-up screen a row to open.
        Behind.Scalar("insert into TB_Home_Interested (IR_Date, IR_Nic_Name, IR_Contact, IR_user_id) values (@p0, @p1, @p2, @p3)", Today, "ป" & tag, "06" & tag, admin)
        ' The entry goes under the home type group, so it appears in the follow-up screen's home
        ' type list.
        Behind.Scalar("insert into TB_Home_Interested_dataDefault (group_name, name_select) values (@p0, @p1)", "ประเภทบ้าน", "ทาวน์" & tag)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_Customer_interested)
        Ui.Run(Sub() main.btn_Interested.PerformClick())
        Dim list = Ui.WaitFor(Of frm_interested_in_Home_List_ALL)()
        Ui.Run(Sub()
                   list.Txt_Search.Text = "ป" & tag
                   ' The search narrows the list to this prospect, so the clicked cell at 0,0 is
                   ' the row seeded above.
                   list.Get_Data_To_GridView1()
               End Sub)
        ' ClickCell hands back a handle, and the test waits on it so the selection is made before
        ' the follow-up button is pressed.
        Ui.ClickCell(list.DataGridView1, 0, 0).WaitOne()
        Ui.Post(Sub() list.Btn_Follo_ad.PerformClick())
        Dim follo = Ui.WaitFor(Of frm_interested_Follo)()
        ' The lambda rereads the combo on every call, so the later check sees the list as it is
        ' after the delete.
        Dim types = Function() Ui.Run(Function() follo.Combo_home_type.Items.Cast(Of Object)().Select(Function(x) CStr(x)).ToList())
        Assert.Contains("ทาวน์" & tag, types())
        Ui.Post(Sub() follo.btn_homeType_ad.PerformClick())
        Dim pick = Ui.WaitFor(Of frm_interrested_dataDfault_select)()
        Dim row = Ui.Run(Function() pick.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(3).Value) = "ทาวน์" & tag).Index)
        Ui.ClickCell(pick.DataGridView1, 0, row).WaitOne()
        Ui.Post(Sub() pick.btn_delete.PerformClick())
        ' The confirmation names the entry about to go. Yes deletes it, and a success message
        ' follows.
        Assert.Contains("ทาวน์" & tag, Ui.AnswerMessage("Yes"))
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        ' The entry must be gone from the picker grid, the follow-up combo and the table alike.
        Assert.DoesNotContain("ทาวน์" & tag, Ui.Run(Function() pick.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(3).Value)).ToList()))
        Assert.DoesNotContain("ทาวน์" & tag, types())
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from TB_Home_Interested_dataDefault where name_select=@p0", "ทาวน์" & tag)))
        Ui.Run(Sub() pick.Close())
        Ui.Run(Sub() follo.Close())
    End Sub

    ''' <summary>Raises a grid's cell click (and mouse click) as a user's click on that cell does.</summary>
    Private Sub Click_Cell(grid As DataGridView, col As Integer, row As Integer)
        ' The grid's protected OnCellClick and OnCellMouseClick are reached by reflection and run
        ' on the calling thread, so callers wrap this in Ui.Run. The mouse arguments say one left
        ' click at point 1,1 inside the cell.
        Dim t = GetType(DataGridView), f = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        t.GetMethod("OnCellClick", f).Invoke(grid, {New DataGridViewCellEventArgs(col, row)})
        t.GetMethod("OnCellMouseClick", f).Invoke(grid, {New DataGridViewCellMouseEventArgs(col, row, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
    End Sub

    <Fact>
    Public Sub Follow_up_team_gets_a_leader()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim uid = Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName, Division) values (@p0, @p1, @p2, @p3, @p4); select SCOPE_IDENTITY()", "tm" & tag, Behind.ShopID, "ทีม" & tag, "หนึ่ง", "ฝ่ายขาย")
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_Customer_interested)
        Ui.Post(Sub() main.btn_Interested_Theme.PerformClick())
        Dim theme = Ui.WaitFor(Of frm_interested_Theme)()
        ' A two-letter name is refused with a message about the theme name, before any
        ' confirmation.
        Ui.Run(Sub() theme.txt_theme_ad.Text = "ab")
        Ui.Post(Sub() theme.Btn_Save_ad.PerformClick())
        Assert.Contains("ชื่อธีม", Ui.AnswerMessage())
        Ui.Run(Sub() theme.txt_theme_ad.Text = "ทีมขาย " & tag)
        Ui.Post(Sub() theme.Btn_Save_ad.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        ' The new theme is found by its name in column 3. Its row index is kept for the final
        ' check of the leader column.
        Dim row = Ui.Run(Function() theme.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(3).Value) = "ทีมขาย " & tag).Index)
        ' Clicking the theme row selects it, so the access window opens for this theme.
        Ui.Run(Sub() Click_Cell(theme.DataGridView1, 3, row))
        Ui.Post(Sub() theme.btn_user_access.PerformClick())
        Dim access = Ui.WaitFor(Of frm_interested_user_access)()
        Dim hits = Ui.Run(Function()
                              access.Text_Search.Text = "ทีม" & tag
                              access.Get_Data_To_GridView1()
                              ' The search must leave only the new user, and clicking column 5 of
                              ' that row picks it as the team member.
                              Click_Cell(access.DataGridView1, 5, 0)
                              Return access.DataGridView1.Rows.Count
                          End Function)
        Assert.Equal(1, hits)
        Ui.Post(Sub() access.Btn_ad_name_access.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        ' The user must be stored for this theme as a team member and as its leader.
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from TB_Home_Interested_User_Theme ut join tb_Home_Interested_Tracking_Theme t on t.ThemeID=ut.ThemeID where t.ThemeName=@p0 and ut.user_id=@p1 and ut.IsTeam=1 and ut.IsTeamLeader=1", "ทีมขาย " & tag, CInt(uid))))
        ' Column 4 of the theme row then shows the leader's first and last name.
        Assert.Equal("ทีม" & tag & " หนึ่ง", Ui.Run(Function() CStr(theme.DataGridView1.Rows(row).Cells(4).Value)))
        Ui.Run(Sub() theme.Close())
    End Sub

    <Fact>
    Public Sub Prospect_is_transferred_to_another_salesperson_with_history()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim ins = "insert into tb_User_Account (Username, Shop_ID, FirstName, LastName, Division) values (@p0, @p1, @p2, @p3, @p4); select SCOPE_IDENTITY()"
        ' Both salespeople come from the same insert text and differ only in their values. The
        ' prospect starts with the first one.
        Dim fromId = CInt(Behind.Scalar(ins, "fa" & tag, Behind.ShopID, "เก่า" & tag, "ก", "ฝ่ายขาย"))
        Dim toId = CInt(Behind.Scalar(ins, "fb" & tag, Behind.ShopID, "ใหม่" & tag, "ข", "ฝ่ายขาย"))
        Dim themeId = CInt(Behind.Scalar("insert into tb_Home_Interested_Tracking_Theme (ThemeName) values (@p0); select SCOPE_IDENTITY()", "ทีมโอน " & tag))
        ' The prospect carries the theme, so the transfer keeps that theme for the new owner.
        Behind.Scalar("insert into TB_Home_Interested (IR_Date, IR_GroupName, IR_Nic_Name, IR_Contact, IR_user_id, ThemeID) values (@p0, @p1, @p2, @p3, @p4, @p5)", Today, "พื้นที่", "นัด" & tag, "08" & tag, CStr(fromId), CStr(themeId))
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_Customer_interested)
        Ui.Run(Sub() main.btn_interested_transfer.PerformClick())
        Dim hist = Ui.WaitFor(Of frm_interested_Tranfer_Hist)()
        Ui.Post(Sub() hist.Btn_Open.PerformClick())
        Dim tr = Ui.WaitFor(Of frm_interested_Transfer_EM)()
        ' No new salesperson yet: the save asks for one.
        Ui.Post(Sub() tr.btn_Save.PerformClick())
        ' A save with no new salesperson is refused with a message asking for the new employee.
        Assert.Contains("พนง. ใหม่", Ui.AnswerMessage())
        Dim n = Ui.Run(Function()
                           tr.Txt_Search.Text = "นัด" & tag
                           tr.Get_Data_To_GridView1()
                           ' Only rows owned by the old salesperson are ticked in column 12.
                           ' Exactly one must match, which proves the search found just this
                           ' prospect.
                           Dim rows = tr.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) CStr(r.Cells(1).Value) = CStr(fromId)).ToList()
                           For Each r In rows
                               r.Cells(12).Value = True
                           Next
                           ' What the salesperson picker fills.
                           tr.Lbl_user_id_new.Text = CStr(toId) : tr.lbl_Theme_id_New.Text = CStr(themeId) : tr.Txt_user_name_New.Text = "ใหม่" & tag & " ข"
                           Return rows.Count
                       End Function)
        Assert.Equal(1, n)
        Ui.Post(Sub() tr.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        ' The success message shows the number of moved prospects in parentheses.
        Assert.Contains("( 1 )", Ui.AnswerMessage())
        Assert.Equal(CStr(toId), Behind.Scalar("select IR_user_id from TB_Home_Interested where IR_Contact=@p0", "08" & tag))
        ' The move leaves a transfer row from the old salesperson to the new one.
        Assert.Equal(CStr(fromId), Behind.Scalar("select FromUser from TB_Home_Interested_Tracking_Transfer where ToUser=@p0", CStr(toId)))
    End Sub

    <Fact>
    Public Sub Sales_KPI_target_is_set_for_a_follow_up_status()
        Dim status = "โทรนัด" & DateTime.Now.Ticks.ToString().Substring(8)
        ' A follow-up with a unique status makes that status appear as a row in the target grid.
        Behind.Scalar("insert into TB_Home_Interested_Detail (IR_ID, Follo_Date, Follo_Status) values (@p0, @p1, @p2)", "1", Today, status)
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_kpi_sale)
        Ui.Post(Sub() main.btn_kpi_sale_target.PerformClick())
        Dim tg = Ui.WaitFor(Of frm_kpi_sale_Target)()
        Dim row = Ui.Run(Function() tg.DataGridView1_Interested.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(1).Value) = status))
        Ui.Run(Sub()
                   ' Column 3 holds the target and column 4 switches it on. A number written in
                   ' Thai words is refused with a message asking for a number.
                   row.Cells(3).Value = "สิบ"
                   row.Cells(4).Value = True
               End Sub)
        Ui.Post(Sub() tg.Btn_Save.PerformClick())
        Assert.Contains("ตัวเลข", Ui.AnswerMessage())
        Ui.Run(Sub() row.Cells(3).Value = "12")
        Ui.Post(Sub() tg.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Contains("สำเร็จ", Ui.AnswerMessage())
        ' The saved target is 12, stored under the status name and switched on.
        Assert.Equal(12D, CDec(Behind.Scalar("select target_value from TB_Home_Interested_target where target_id=@p0 and target_on_off=1", status)))
        ' The save must leave exactly three grand default targets with a value above zero.
        Assert.Equal(3, CInt(Behind.Scalar("select count(*) from TB_Grand_Default_target where target_value > 0")))
    End Sub

    <Fact>
    Public Sub Sales_KPI_dashboard_opens_before_targets_are_set_and_counts_a_salespersons_reservations()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName, Division) values (@p0, @p1, @p2, @p3, @p4)", "kp" & tag, Behind.ShopID, "เคพี" & tag, "ขาย", "ฝ่ายขาย")
        ' Two reservations by the new salesperson on today's date give a count of 2 for the
        ' dashboard.
        For Each n In {1, 2}
            Behind.Scalar("insert into TB_Reservation (Shop_ID, Re_ID, Re_date, Cus_ID, Re_Price, User_EM) values (@p0, @p1, @p2, @p3, @p4, @p5)", Behind.ShopID, "RK" & tag & n, Today, "CS", 1000, "kp" & tag)
        Next
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_kpi_sale)
        ' Opens the dashboard; the only message it may show is that of the interest grid before any
        ' follow-up target is switched on.
        Dim open = Function()
                       Ui.Post(Sub() main.btn_kpi_sale_open.PerformClick())
                       Do
                           Dim f = Ui.WaitFor(Function(x) TypeOf x Is frm_kpi_sale OrElse x.GetType().Name = "MessageBoxForm", "dashboard")
                           If TypeOf f Is frm_kpi_sale Then Return DirectCast(f, frm_kpi_sale)
                           Assert.Equal("ไม่มีข้อมูลที่จะแสดง", Ui.AnswerMessage())
                       Loop
                   End Function
        ' The targets a new catalog starts with.
        Dim first = open()
        ' The salesperson shows in the reservation grid even before any reservation target is set.
        Assert.Contains("เคพี" & tag & " ขาย", Ui.Run(Function() first.DataGridView3_Reservation.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(2).Value)).ToList()))
        Ui.Run(Sub() first.Close())
        ' The reservation target becomes 4, so the second opening can work out a percentage.
        Behind.Scalar("update TB_Grand_Default_target set target_value=4 where target_id=@p0", "เปิดใบจอง")
        Dim kpi = open()
        ' Mono's DataGridView inserts the link cell that the code puts in column 4 instead of replacing it,
        ' so the percentage may sit one cell further right: look for it in the row.
        Dim cells = Ui.Run(Function() kpi.DataGridView3_Reservation.Rows.Cast(Of DataGridViewRow)().
                               Where(Function(r) CStr(r.Cells(2).Value) = "เคพี" & tag & " ขาย").
                               Select(Function(r) r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)).ToList()).ToList())
        Assert.Single(cells)
        ' Column 3 is the target, 4.00, and column 4 the count, 2.
        Assert.Equal({"4.00", "2"}, {cells(0)(3), cells(0)(4)})
        ' Two reservations against a target of 4 give 2 / 4 = 50.00 %.
        Assert.Contains("50.00 %", cells(0))
    End Sub

    <Fact>
    Public Sub Daily_follow_up_count_is_checked_against_its_target()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Dim uid = CInt(Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName, Division) values (@p0, @p1, @p2, @p3, @p4); select SCOPE_IDENTITY()", "fd" & tag, Behind.ShopID, "ตาม" & tag, "วัน", "ฝ่ายขาย"))
        Dim rid = CInt(Behind.Scalar("insert into TB_Home_Interested (IR_Date, IR_Nic_Name, IR_Contact, IR_user_id) values (@p0, @p1, @p2, @p3); select SCOPE_IDENTITY()", Today, "ลูก" & tag, "07" & tag, CStr(uid)))
        ' Two follow-ups today under different statuses both count for the salesperson.
        For Each st In {"โทร", "นัดดูบ้าน"}
            Behind.Scalar("insert into TB_Home_Interested_Detail (IR_ID, Follo_Date, Follo_Detail, Follo_Status) values (@p0, @p1, @p2, @p3)", CStr(rid), Today, "คุย", st)
        Next
        ' The daily follow-up target is set to 4 before the window opens.
        Behind.Scalar("update TB_Grand_Default_target set target_value=4 where target_id=@p0", "ติดตามผู้สนใจ")
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_kpi_sale)
        Ui.Run(Sub() main.btn_check_count_follo.PerformClick())
        Dim day = Ui.WaitFor(Of frm_Kpi_count_follo_day)()
        Ui.Run(Sub() day.Btn_Search.PerformClick())
        Dim row = Ui.Run(Function()
                             Dim i = day.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(2).Value) = "ตาม" & tag & " วัน").Index
                             Return {CStr(day.DataGridView1.Rows(i).Cells(4).Value), CStr(day.DataGridView1.Rows(i).Cells(5).Value)}
                         End Function)
        ' Column 4 shows the 2 follow-ups, and column 5 shows 2 / 4 as 50.00 %.
        Assert.Equal({"2", "50.00 %"}, row)
    End Sub

    <Fact>
    Public Sub Saved_KPI_targets_stay_when_a_switched_off_status_has_no_number()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        ' Two unique statuses give two target rows. The first is switched on with 7, and the
        ' second stays off.
        For Each st In {"ก" & tag, "ข" & tag}
            Behind.Scalar("insert into TB_Home_Interested_Detail (IR_ID, Follo_Date, Follo_Status) values (@p0, @p1, @p2)", "1", Today, "นัด" & st)
        Next
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_kpi_sale)
        ' The first round saves 7. The second round clears the number of the switched-off status,
        ' and that save must not touch the stored 7.
        For Each value In {"7", ""}
            Ui.Post(Sub() main.btn_kpi_sale_target.PerformClick())
            Dim tg = Ui.WaitFor(Of frm_kpi_sale_Target)()
            Ui.Run(Sub()
                       Dim rows = tg.DataGridView1_Interested.Rows.Cast(Of DataGridViewRow)()
                       If value = "7" Then
                           rows.Single(Function(r) CStr(r.Cells(1).Value) = "นัดก" & tag).Cells(3).Value = "7"
                           rows.Single(Function(r) CStr(r.Cells(1).Value) = "นัดก" & tag).Cells(4).Value = True
                       Else
                           ' The other status stays switched off; its number is cleared.
                           rows.Single(Function(r) CStr(r.Cells(1).Value) = "นัดข" & tag).Cells(3).Value = ""
                       End If
                   End Sub)
            Ui.Post(Sub() tg.Btn_Save.PerformClick())
            If value = "7" Then
                Ui.AnswerMessage("Yes")
                Assert.Contains("สำเร็จ", Ui.AnswerMessage())
                ' The window must stop being modal before the next round opens a new one.
                Ui.WaitUntil(Function() Not Ui.Run(Function() tg.Modal))
            Else
                ' The empty number is refused with the number message, and the window is then
                ' closed without saving.
                Assert.Contains("ตัวเลข", Ui.AnswerMessage())
                Ui.CloseDialog(tg)
            End If
        Next
        ' The switched-on target still holds 7 after the refused save.
        Assert.Equal(7D, CDec(Behind.Scalar("select target_value from TB_Home_Interested_target where target_id=@p0 and target_on_off=1", "นัดก" & tag)))
    End Sub

    <Fact>
    Public Sub Reservation_with_two_receipts_counts_once_on_the_KPI_dashboard_and_its_list()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName, Division) values (@p0, @p1, @p2, @p3, @p4)", "rd" & tag, Behind.ShopID, "จอง" & tag, "ขาย", "ฝ่ายขาย")
        Behind.Scalar("insert into TB_Customer (CS_ID, CS_Name) values (@p0, @p1)", "CR" & tag, "ลูกค้า " & tag)
        ' The reservation is tagged with the reservation target, so it counts toward that KPI.
        Behind.Scalar("insert into TB_Reservation (Shop_ID, Re_ID, Re_date, Cus_ID, Re_Price, User_EM, kpi_target_id) values (@p0, @p1, @p2, @p3, 1000, @p4, 'เปิดใบจอง')", Behind.ShopID, "RD" & tag, Today, "CR" & tag, "rd" & tag)
        ' Two receipts for the reservation, as the receipt screen stores them.
        For Each n In {1, 2}
            ' Each receipt points back to the reservation through Bil_Tax_SaleID, giving one
            ' reservation with two receipts of 500.
            Behind.Scalar("insert into tbl_receipt (Bil_Tax_ID, Bil_Tax_Date, Bil_Tax_CusID, Bil_Tax_Shop_ID, Bil_Tax_SaleID, Bil_Tax_PriceSNext_Vat) values (@p0, @p1, @p2, @p3, @p4, 500)", "RR" & tag & n, Today, "CR" & tag, Behind.ShopID, "RD" & tag)
        Next
        Dim main = Behind.OpenMain()
        ' A dashboard left open by an earlier job shows its old rows: it is opened anew.
        Ui.Run(Sub() Application.OpenForms.OfType(Of frm_kpi_sale)().ToList().ForEach(Sub(f) f.Close()))
        Ui.Run(Sub() main.group_menu_sale.Expanded = True)
        Ui.ClickElement(main, main.btn_kpi_sale)
        Ui.Post(Sub() main.btn_kpi_sale_open.PerformClick())
        Dim kpi As frm_kpi_sale
        Do
            ' Any message box that comes up before the dashboard is answered and the wait repeats.
            Dim f = Ui.WaitFor(Function(x) TypeOf x Is frm_kpi_sale OrElse x.GetType().Name = "MessageBoxForm", "dashboard")
            kpi = TryCast(f, frm_kpi_sale)
            If kpi Is Nothing Then Ui.AnswerMessage()
        Loop While kpi Is Nothing
        Dim row = Ui.Run(Function() kpi.DataGridView3_Reservation.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(2).Value) = "จอง" & tag & " ขาย").Index)
        ' Column 4 counts the reservation once, despite its two receipts.
        Assert.Equal("1", Ui.Run(Function() CStr(kpi.DataGridView3_Reservation.Rows(row).Cells(4).Value)))
        Ui.ClickCell(kpi.DataGridView3_Reservation, 4, row).WaitOne()
        Ui.Post(Sub() kpi.btn_Shows_Reservation_detail.PerformClick())
        Dim detail = Ui.WaitFor(Of frm_kpi_sale_Reservation_detail)()
        Dim cells = Ui.Run(Function() detail.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(6).Value) & "|" & CStr(r.Cells(11).Value)).ToList())
        ' The detail window lists one row for each receipt. Only the first row carries the
        ' reservation ID, and both rows show the 1,000.00 price.
        Assert.Equal({"RD" & tag & "|1,000.00", "|1,000.00"}, cells)
        Ui.CloseDialog(detail)
        Ui.Run(Sub() kpi.Close())
    End Sub

    <Fact>
    Public Sub Picked_customer_lists_only_their_own_houses_when_another_has_the_same_name()
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        ' Two customers whose names an edit made equal, each with a contract for a house and one instalment.
        For Each c In {"A", "B"}
            ' Both customers get the same name but their own ID, house, agreement and one 3,500
            ' instalment.
            Behind.Scalar("insert into TB_Customer (CS_ID, CS_Name) values (@p0, @p1)", "CN" & c & tag, "ชื่อซ้ำ " & tag)
            Behind.Scalar("insert into TB_Home (H_ID, H_Name) values (@p0, @p1)", "HN" & c & tag, "บ้าน" & c & tag)
            Behind.Scalar("insert into TB_Purchase_agreement (Pu_ID, Cus_ID, Home_ID, PJ_Name, Home_name, Home_Detail, Pu_instalment_Price) values (@p0, @p1, @p2, 'โครงการ ก', @p3, 'บ้านแฝด', 3500)", "PN" & c & tag, "CN" & c & tag, "HN" & c & tag, "บ้าน" & c & tag)
            Behind.Scalar("insert into TB_Purchase_numofpay (Pu_ID, Num_of_Pay, Num_date_Pay, Num_instalment_Price) values (@p0, '1', GETDATE(), 3500)", "PN" & c & tag)
        Next
        Dim main = Behind.OpenMain()
        Ui.Run(Sub()
                   main.group_menu_finance.Expanded = True
                   ' The nested accordion groups are expanded so the instalment list item can be
                   ' clicked.
                   main.AccordionControlElement3.Expanded = True
                   main.AccordionControlElement2.Expanded = True
                   main.btn_create_receipt.Expanded = True
               End Sub)
        Ui.ClickElement(main, main.btn_instalment_num_Of_pay_lit)
        Dim pay = Ui.WaitFor(Of frm_instalment_NumOfpay)()
        Ui.Post(Sub() pay.Txt_Cus_Name.PerformClick(Nothing))
        Dim cs = Ui.WaitFor(Of frm_customer_select)()
        Ui.Run(Sub()
                   ' The search is by customer A's ID, so the first row is that customer even
                   ' though the names match.
                   cs.Txt_Search.Text = "CNA" & tag
                   cs.Btn_Search.PerformClick()
               End Sub)
        ' The pick column is found by its header text, so the click does not depend on the
        ' column's position.
        Dim col = Ui.Run(Function() cs.DataGridView1.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "เลือก").Index)
        ' A pick closes the window, so only the content click is raised, as FinanceTests does.
        Ui.Post(Sub() GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cs.DataGridView1, {New DataGridViewCellEventArgs(col, 0)}))
        ' Picking a customer closes the select window. The test waits for that before reading the
        ' houses.
        Ui.WaitUntil(Function() Not Ui.Run(Function() cs.Visible))
        Assert.False(Ui.Run(Function() cs.Visible))
        ' Only customer A's house is listed, followed by the all entry, and none of customer B's.
        Assert.Equal({"บ้านA" & tag, "ทั้งหมด"}, Ui.Run(Function() pay.Combo_Home_Name.Items.Cast(Of Object)().Select(Function(x) CStr(x)).ToArray()))
        Ui.Run(Sub() pay.Close())
    End Sub
End Class
