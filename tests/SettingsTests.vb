''' <summary>
''' Tests of the settings and admin screens, driven through the Ui module's single UI thread. Each
''' test opens a screen from the main window's accordion with Open and fills its controls inside
''' Ui.Run. Clicks that raise a modal box go through Ui.Post, and each box is then answered with
''' Ui.AnswerMessage in the exact order the screen shows them. Results are checked in the database
''' through Behind.Scalar or in My.MySettings. Rows are keyed by random GUID tags so that tests
''' sharing the fixture's database never collide with each other or with earlier runs.
''' </summary>
<Collection("App")>
Public Class SettingsTests
    ''' <summary>
    ''' The main window from Behind.OpenMain; Open and the status-label checks act on it.
    ''' </summary>
    Private ReadOnly main As Frm_main

    Public Sub New(app As AppFixture)
        ' A modal dialog left by a failed test would keep the main window from taking clicks, so
        ' it is closed before the main window is fetched.
        Ui.CloseDialogs()
        main = Behind.OpenMain()
    End Sub

    ''' <summary>
    ''' The group is expanded first because ClickElement only finds an element's button among the
    ''' form's controls when its group is open. The click is posted so a modal screen it opens does
    ''' not block this thread.
    ''' </summary>
    Private Sub Open(group As Object, element As Object)
        Ui.Run(Sub() group.Expanded = True)
        Ui.ClickElement(main, element)
    End Sub

    ''' <summary>A user's click on a grid row's "..." cell (column 1), which opens the row menu.</summary>
    Private Shared Sub ClickMenuCell(grid As DataGridView, row As Integer)
        ' Invokes the grid's protected OnCellMouseClick directly with column 1, the given row and
        ' a single left click. It runs synchronously, so callers run it inside Ui.Run.
        GetType(DataGridView).GetMethod("OnCellMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellMouseEventArgs(1, row, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))})
    End Sub

    <Fact>
    Public Sub Connect_database_lists_the_catalogs_and_saves_the_connection()
        Open(main.group_menu_config, main.Btn_ConnectDatabase)
        Dim f = Ui.WaitFor(Of frm_connect_database)()
        ' The catalog list is read on the UI thread; the app's own database must be among the
        ' catalogs found.
        Assert.Contains("ElvoVio", Ui.Run(Function() f.Combo_Database_Name.Items.Cast(Of Object)().Select(Function(x) CStr(x)).ToList()))
        ' An empty password is tried first to reach the incomplete-input refusal, then the correct
        ' one.
        Ui.Run(Sub() f.Txt_Password.Text = "")
        ' Posted rather than run, since the click shows a modal box and Run would wait until it is
        ' answered.
        Ui.Post(Sub() f.Btn_Connect_Test.PerformClick())
        Assert.Equal("กรุณาระบุค่าการเชื่อมต่อให้ครบถ้วน", Ui.AnswerMessage())
        Ui.Run(Sub() f.Txt_Password.Text = "test")
        Ui.Post(Sub() f.Btn_Connect_Test.PerformClick())
        Assert.StartsWith("เชื่อมต่อข้อมูล สำเร็จแล้ว", Ui.AnswerMessage())
        ' The screen then closes the main window, which asks first; keep it open.
        Ui.AnswerMessage("No")
        Assert.Equal("Server", ElvoVio._0._0.My.MySettings.Default.Swicht_ConnectionString_Control)
        Assert.Equal("127.0.0.1," & AppFixture.Port, ElvoVio._0._0.My.MySettings.Default.ServerName_Cn_Control)
    End Sub

    <Fact>
    Public Sub New_database_is_created_with_its_tables_and_first_shop_and_user()
        ' The first 8 hex digits of a dash-less GUID, e.g. "3f2a9c1b", make the product, database
        ' and table names unique.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        ' A product placed in the current database beforehand; the check on the new database's
        ' TB_Product proves the rows were copied.
        Behind.Scalar("insert into TB_Product (Prd_ID, Prd_Name) values (@p0, @p1)", "P" & tag, "สินค้า " & tag)
        Open(main.group_menu_config, main.Btn_ConnectDatabase)
        Dim f = Ui.WaitFor(Of frm_connect_database)()
        Ui.Run(Sub() f.Txt_Password.Text = "test")
        Ui.Post(Sub() f.btn_create_new_database.PerformClick())
        ' The password prompt is found by its caption; its only TextBox is filled and its
        ' AcceptButton clicked in one UI call.
        Dim prompt = Ui.WaitFor(Function(x) x.Text = "ยืนยันรหัสผ่าน", "password prompt")
        Ui.Run(Sub()
                   prompt.Controls.OfType(Of TextBox)().Single().Text = "jo1234"
                   prompt.AcceptButton.PerformClick()
               End Sub)
        Dim c = Ui.WaitFor(Of frm_create_newDatabase)()
        ' An existing database name is tried first, to get the duplicate-name refusal before the
        ' real create.
        Ui.Run(Sub() c.txtNewDatabaseName.Text = "ElvoVio")
        Ui.Post(Sub() c.btn_create_new_database.PerformClick())
        Assert.Equal("ไม่สามารถสร้างฐานข้อมูลได้ เนื่องจากชื่อ 'ElvoVio' มีอยู่แล้ว", Ui.AnswerMessage())
        Ui.Run(Sub() c.txtNewDatabaseName.Text = "Db" & tag)
        Ui.Post(Sub() c.btn_create_new_database.PerformClick())
        ' Yes confirms the create. Two boxes then follow in order: the done message, then the
        ' copied table names joined by CRLF.
        Ui.AnswerMessage("Yes")
        Assert.Equal("ดำเนินการสร้างฐานข้อมูลและใส่ค่าพื้นฐานเรียบร้อยแล้ว", Ui.AnswerMessage())
        ' A source table with no rows (no screen here fills tbl_program_config) is copied too.
        Assert.Equal("คัดลอกตารางสำเร็จ: " & vbCrLf & String.Join(vbCrLf, {"TB_Product", "tb_User_Permission", "tbl_help_menu", "tbl_program_config"}), Ui.AnswerMessage())
        ' Closes the creation screens still open, so the next test starts from the main window.
        Ui.CloseDialogs()
        ' The new database is queried by its three-part name; it must hold an admin account for
        ' shop S01.
        Assert.Equal("1234", CStr(Behind.Scalar("select Password from [Db" & tag & "].dbo.tb_User_Account where Username = 'admin' and Shop_ID = 'S01'")))
        Assert.Equal("สินค้า " & tag, CStr(Behind.Scalar("select Prd_Name from [Db" & tag & "].dbo.TB_Product where Prd_ID = @p0", "P" & tag)))
        ' A count of 0 shows TB_Home was created but got no rows; the query would fail if the
        ' table were missing.
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from [Db" & tag & "].dbo.TB_Home")))
    End Sub

    <Fact>
    Public Sub Register_screen_finds_no_licence_and_checks_its_fields()
        ' frm_Login enables this element for an executive, as the seeded user is.
        Ui.Run(Sub() main.btn_register_program.Enabled = True)
        Open(main.group_menu_help, main.btn_register_program)
        Dim f = Ui.WaitFor(Of frm_Register)()
        ' With no licence, the register button does not carry the registered marker text.
        Assert.NotEqual("**ลงทะเบียนแล้ว**", Ui.Run(Function() f.Btn_Register.Text))
        ' An empty name must be refused before anything is saved.
        Ui.Run(Sub() f.Txt_Name.Text = "")
        Ui.Post(Sub() f.Btn_Register.PerformClick())
        Assert.Equal("กรุณาระบุชื่อผู้ใช้งาน !", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub Shop_profile_is_updated_and_an_empty_address_refused()
        Open(main.group_menu_config, main.Btn_OpenShop)
        Dim f = Ui.WaitFor(Of frm_Shop)()
        ' The shop screen opens on the seeded shop.
        Assert.Equal(Behind.ShopID, Ui.Run(Function() f.txt_Shop_ID.Text))
        Ui.Run(Sub() f.txt_Shop_Address.Text = "")
        Ui.Post(Sub() f.btn_Update.PerformClick())
        Assert.Equal("กรุณา ใส่ข้อมูล Address !", Ui.AnswerMessage())
        ' A 6-character random suffix makes each run's address differ, so the check below cannot
        ' pass on a value saved earlier.
        Dim address = "99 ถนนพหลโยธิน " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Ui.Run(Sub()
                   f.txt_Shop_Address.Text = address
                   f.txt_Shop_Phone.Text = "021234567"
                   f.Combo_Z_X.Text = "1"
                   f.Combo_Z_Y.Text = "1"
               End Sub)
        Ui.Post(Sub() f.btn_Update.PerformClick())
        ' Yes answers the save confirmation; the success box follows.
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ไขข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        ' Both edited fields are read back from tb_Shop for the seeded shop.
        Assert.Equal(address, CStr(Behind.Scalar("select Shop_Address from tb_Shop where Shop_ID = @p0", Behind.ShopID)))
        Assert.Equal("021234567", CStr(Behind.Scalar("select Shop_Phone from tb_Shop where Shop_ID = @p0", Behind.ShopID)))
    End Sub

    <Fact>
    Public Sub Shop_picker_finds_a_shop_name_with_braces()
        Dim id = "B" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' Braces in the name and the search text check that they are matched literally.
        Behind.Scalar("insert into tb_Shop (Shop_ID, Shop_Name) values (@p0, @p1)", id, "ร้าน {" & id & "}")
        Dim f = Ui.Run(Function()
                           ' The form's default instance is shown modelessly, so this Run returns
                           ' after the search instead of waiting on a dialog.
                           Dim x = ElvoVio._0._0.My.MyProject.Forms.frm_Select_Shop
                           x.Show()
                           x.Txt_Search.Text = "{" & id & "}"
                           x.Btn_Search.PerformClick()
                           Return x
                       End Function)
        ' Column 2 of the result grid holds the shop name; exactly one row is expected.
        Dim names = Ui.Run(Function() f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(2).Value)).ToList())
        Ui.Run(Sub() f.Close())
        ' The shop row is deleted before the assert, so a failed assert does not leave it behind.
        Behind.Scalar("delete from tb_Shop where Shop_ID = @p0", id)
        Assert.Equal({"ร้าน {" & id & "}"}, names)
    End Sub

    <Fact>
    Public Sub Shop_id_is_renamed_in_the_shop_its_users_and_receipts()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' A shop with one user and one receipt, all under the old ID "O"+tag.
        Behind.Scalar("insert into tb_Shop (Shop_ID, Shop_Name) values (@p0, @p1)", "O" & tag, "ร้าน " & tag)
        Behind.Scalar("insert into tb_User_Account (Username, Shop_ID) values (@p0, @p1)", "u" & tag, "O" & tag)
        Behind.Scalar("insert into TB_In (Bil_ID, Shop_ID) values (@p0, @p1)", "B" & tag, "O" & tag)
        ' The main window's shop label is saved and put back after the rename, together with the
        ' shop screen's ID box, so later tests still see the seeded shop.
        Dim status = Ui.Run(Function() main.StatusLbl_Shop_ID.Text)
        Open(main.group_menu_config, main.Btn_OpenShop)
        Dim shop = Ui.WaitFor(Of frm_Shop)()
        ' The ID-edit screen opens modally, hence the post and the wait.
        Ui.Post(Sub() shop.Btn_Edit_item.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Shop_Edit_id)()
        Ui.Run(Sub()
                   f.txt_ID_OLD.Text = "O" & tag
                   f.txt_ID_New.Text = "N" & tag
               End Sub)
        Ui.Post(Sub() f.Btn_Chang.PerformClick())
        ' Yes confirms the rename, the next box reports success, and No answers the question that
        ' follows.
        Ui.AnswerMessage("Yes")
        Assert.StartsWith("เปลี่ยนแปลงหมายเลขสำเร็จ", Ui.AnswerMessage())
        Ui.AnswerMessage("No")
        Ui.Run(Sub()
                   shop.txt_Shop_ID.Text = Behind.ShopID
                   main.StatusLbl_Shop_ID.Text = status
               End Sub)
        ' Waits until the shop screen's ShowDialog has returned, so later tests can open it again.
        Ui.CloseDialog(shop)
        ' The new ID must have reached all three tables.
        Assert.Equal("ร้าน " & tag, CStr(Behind.Scalar("select Shop_Name from tb_Shop where Shop_ID = @p0", "N" & tag)))
        Assert.Equal("N" & tag, CStr(Behind.Scalar("select Shop_ID from tb_User_Account where Username = @p0", "u" & tag)))
        Assert.Equal("N" & tag, CStr(Behind.Scalar("select Shop_ID from TB_In where Bil_ID = @p0", "B" & tag)))
    End Sub

    <Fact>
    Public Sub User_is_created_for_an_employee_with_permissions()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        ' SCOPE_IDENTITY returns the new category's ID, which the employee insert then uses.
        Dim catId = Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0); select SCOPE_IDENTITY()", "ฝ่ายขาย" & tag)
        Behind.Scalar("insert into TB_Emproyee (EM_ID, EM_Name, category_id) values (@p0, @p1, @p2)", "EU" & tag, "พนักงาน" & tag, catId)
        ' A permission with a unique code, so its row in the permission grid can be found later.
        Behind.Scalar("insert into tb_User_Permission (permiss_catgory, permiss_code, permiss_name, permiss_rows) values (@p0, @p1, @p2, 1)", "หมวด" & tag, "chk_" & tag, "ดูรายงาน")
        Open(main.group_menu_config, main.Btn_UserLogin)
        Dim list = Ui.WaitFor(Of frm_user_list)()
        Ui.Post(Sub() list.btn_ad_user.PerformClick())
        Dim f = Ui.WaitFor(Of frm_user_create)()
        ' Clicking the editor's first button opens the employee picker modally, so it is posted.
        Ui.Post(Sub() f.txt_Emproyee_Name.PerformClick(f.txt_Emproyee_Name.Properties.Buttons(0)))
        Dim pick = Ui.WaitFor(Of frm_em_select)()
        Ui.Run(Sub()
                   pick.Txt_Search.Text = tag
                   pick.Btn_Search.PerformClick()
                   ' The pick column is found by its header. After the search by tag, row 0 is the
                   ' one seeded employee, and a cell click on it chooses that employee.
                   Dim col = pick.DataGridView1.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "เลือก").Index
                   GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pick.DataGridView1, {New DataGridViewCellEventArgs(col, 0)})
               End Sub)
        Ui.Run(Sub()
                   f.txt_Username.Text = "u" & tag
                   f.txt_password.Text = "abcd"
                   f.txt_Last_name.Text = "ใจดี"
                   f.Combo_category_division.Text = "ฝ่ายขาย" & tag
                   f.Combo_Brodt_Master_CEO.Text = "พนักงาน" & tag
                   f.Combo_manage.Text = "พนักงาน" & tag
                   f.Combo_supervisor.Text = "พนักงาน" & tag
                   ' Column 1 holds the permission code; the tick box in column 3 is set for the
                   ' seeded permission.
                   f.DataGridView_permission.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "chk_" & tag).Cells(3).Value = True
               End Sub)
        Ui.Post(Sub() f.btn_Save.PerformClick())
        ' "abcd" is refused because the password must be numeric; a numeric one is then used.
        Assert.Equal("รหัสผ่าน ต้องเป็นตัวเลขเท่านั้น !", Ui.AnswerMessage())
        Ui.Run(Sub() f.txt_password.Text = "4321")
        Ui.Post(Sub() f.btn_Save.PerformClick())
        ' Yes confirms. The permission-saved box and then the user-added box follow, in that
        ' order.
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกการตั้งค่าสิทธิ์การใช้งานสำเร็จ", Ui.AnswerMessage())
        Assert.Equal("เพิ่มข้อมูลและกำหนดสิทธิ์ผู้ใช้งาน สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        Ui.Run(Sub() list.Close())
        Assert.Equal("EU" & tag, CStr(Behind.Scalar("select EM_ID from tb_User_Account where Username = @p0", "u" & tag)))
        ' Exactly one access row must link the new user to the seeded permission.
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from tb_User_Permission_access a join tb_User_Account u on u.user_id = a.user_id where u.Username = @p0 and a.permiss_code = @p1", "u" & tag, "chk_" & tag)))
    End Sub

    <Fact>
    Public Sub Program_settings_save_the_image_size_and_limits()
        ' Ensures TB_Project has a row before the screen loads.
        If CInt(Behind.Scalar("select count(*) from TB_Project")) = 0 Then Behind.Scalar("insert into TB_Project (PJ_Limit_image) values (@p0)", 10)
        Open(main.group_menu_config, main.Btn_ProgramSetting)
        Dim f = Ui.WaitFor(Of frm_program_config)()
        Ui.Run(Sub()
                   ' The second tab is selected before its controls are set; all are set in one UI
                   ' call.
                   f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2
                   f.ToggleSwitch1.IsOn = True
                   f.Combo_SizeImage.Text = "800 x 600"
                   f.Numeric_MaximumImage_inspection.Value = 7
               End Sub)
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลการตั้งค่าขนาดรูปภาพ สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        ' The "800 x 600" choice is stored as a width of 800 in the settings; the limit 7 lands in
        ' tb_Setting.
        Assert.Equal(800, ElvoVio._0._0.My.MySettings.Default.SizeImage_Width)
        Assert.Equal(7, CInt(Behind.Scalar("select max(LimitImage_inspection) from tb_Setting")))
    End Sub

    <Fact>
    Public Sub Help_topic_row_is_added_and_saved()
        ' A saved row, so row 0 exists and its menu offers to add a row.
        Behind.Scalar("insert into tbl_help_menu (menu_category, menu_title) values (@p0, @p1)", "การขาย", "เริ่มต้น")
        Open(main.group_menu_help, main.btn_open_help_menu)
        Dim f = Ui.WaitFor(Of frm_help_menu)()
        Dim title = "วิธีออกบิล " & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' A click on a row's "..." cell opens the row menu (add a row on a saved row, save on a new one).
        Ui.Run(Sub()
                   ClickMenuCell(f.DataGridView1, 0)
                   f.btn_ad.PerformClick()
                   ' The added row is the grid's last. Cells 3, 4, 5 and 11 get category, code,
                   ' title and link, and the link is checked after saving.
                   Dim r = f.DataGridView1.Rows(f.DataGridView1.Rows.Count - 1)
                   r.Cells(3).Value = "การขาย"
                   r.Cells(4).Value = "H01"
                   r.Cells(5).Value = title
                   r.Cells(11).Value = "https://example.org/v"
                   ' The new row is made current before its menu cell is clicked, so the menu acts
                   ' on that row.
                   f.DataGridView1.CurrentCell = r.Cells(3)
                   ClickMenuCell(f.DataGridView1, r.Index)
               End Sub)
        ' On the new row, the menu's button saves; it is posted because a confirmation box opens.
        Ui.Post(Sub() f.btn_ad.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        Assert.Equal("https://example.org/v", CStr(Behind.Scalar("select youtube_link from tbl_help_menu where menu_title = @p0", title)))
    End Sub

    <Fact>
    Public Sub Help_link_of_a_topic_deleted_meanwhile_is_reported()
        Dim title = "ลิงก์ " & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' SCOPE_IDENTITY gives the new topic's ID, used to delete it after the grid has loaded.
        Dim id = Behind.Scalar("insert into tbl_help_menu (menu_category, menu_title, youtube_link) values (@p0, @p1, @p2); select SCOPE_IDENTITY()", "การขาย", title, "https://example.org/h")
        Open(main.group_menu_help, main.btn_open_help_menu)
        Dim f = Ui.WaitFor(Of frm_help_menu)()
        ' The topic's row is found by its title in column 5.
        Dim row = Ui.Run(Function() f.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(5).Value) = title).Index)
        ' WaitOne holds the test until the click's handlers have returned, so the row is selected
        ' before the database row is removed.
        Ui.ClickCell(f.DataGridView1, 10, row).WaitOne()
        ' Another user deletes the topic after this grid was loaded.
        Behind.Scalar("delete from tbl_help_menu where menu_id = @p0", id)
        Ui.Post(Sub() f.btn_Open_link.PerformClick())
        ' Opening the link must report that the row is no longer found.
        Assert.Equal("ไม่พบข้อมูลรายการนี้ !", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub Program_setting_row_added_unticked_is_saved_as_off()
        ' The new setting's key; the pre-existing setting uses "s" plus the same key, so both stay
        ' unique.
        Dim key = "k" & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' A setting the database came with, so the grid has a row whose menu adds another.
        Behind.Scalar("insert into tbl_program_config (config_category, config_key, config_description, config_value) values (@p0, @p1, @p2, '1')", "ทั่วไป", "s" & key, "ค่าที่มีอยู่")
        Open(main.group_menu_config, main.Btn_ProgramSetting)
        Dim f = Ui.WaitFor(Of frm_program_config)()
        ' The new row's setting box is left unticked.
        Ui.Run(Sub()
                   ClickMenuCell(f.DataGridView1, 0)
                   f.btn_ad.PerformClick()
                   Dim r = f.DataGridView1.Rows(f.DataGridView1.Rows.Count - 1)
                   r.Cells(3).Value = "ทั่วไป"
                   r.Cells(4).Value = key
                   r.Cells(5).Value = "ปิดไว้ก่อน"
                   f.DataGridView1.CurrentCell = r.Cells(3)
                   ClickMenuCell(f.DataGridView1, r.Index)
               End Sub)
        Ui.Post(Sub() f.btn_ad.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        ' The unticked box must be stored as "0".
        Assert.Equal("0", CStr(Behind.Scalar("select config_value from tbl_program_config where config_key = @p0", key)))
    End Sub

    <Fact>
    Public Sub User_whose_shop_was_deleted_opens_for_editing()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        ' The account's shop has since been deleted in the shop list.
        Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName, Line_Post_ON_OFF) values (@p0, @p1, @p2, @p3, '0')", "u" & tag, "X" & tag, "ชื่อ" & tag, "ใจดี")
        Open(main.group_menu_config, main.Btn_UserLogin)
        Dim list = Ui.WaitFor(Of frm_user_list)()
        Ui.Run(Sub()
                   list.SearchControl1.Text = tag
                   ' The search is started by the editor's button of search type.
                   list.SearchControl1.PerformClick(list.SearchControl1.Properties.Buttons.OfType(Of DevExpress.XtraEditors.Repository.SearchButton)().First())
               End Sub)
        Dim cell = Ui.Run(Function()
                              ' The DataGridView is found among GridControl1's nested controls.
                              ' Its columns are matched through the GridColumn in each column's
                              ' Tag by FieldName, and the user's row by the formatted Username.
                              ' The grid, row index and edit column are returned together.
                              Dim g = Ui.AllControls(list.GridControl1).OfType(Of DataGridView)().First()
                              Dim colOf = Function(n As String) g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) TypeOf c.Tag Is DevExpress.XtraGrid.Columns.GridColumn AndAlso CType(c.Tag, DevExpress.XtraGrid.Columns.GridColumn).FieldName = n).Index
                              Dim user = colOf("Username")
                              Return Tuple.Create(g, g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(user).FormattedValue) = "u" & tag).Index, colOf("btn_edit"))
                          End Function)
        ' ClickCell takes the column before the row, so the edit column comes before the row index
        ' here.
        Ui.ClickCell(cell.Item1, cell.Item3, cell.Item2).WaitOne()
        Ui.Post(Sub() list.Btn_Edit.PerformClick())
        Dim f = Ui.WaitFor(Of frm_user_create)()
        ' The edit screen must open with the account's username even though its shop is gone.
        Assert.Equal("u" & tag, Ui.Run(Function() f.txt_Username.Text))
        ' Waits for the edit screen's ShowDialog to return before the list is closed.
        Ui.CloseDialog(f)
        Ui.Run(Sub() list.Close())
    End Sub
End Class
