' UI tests drive the foreman screens of the desktop app and check their effect in the database and
' on printouts. Each test first seeds its own project, house, budget and products with MakeHouse,
' under a random six-character key k. It then opens screens through the main menu with OpenHouse
' or OpenRequisitions, or with direct menu clicks. Forms are worked through Ui, and message boxes
' and print previews are answered in the order the app raises them. Behind.Scalar then reads the
' stored rows back and checks them against the key.
Imports ElvoVio._0._0

''' <summary>
''' xUnit gives every class in the "App" collection the same AppFixture instance, and tests in one
''' collection do not run in parallel, so the screens and database are used by one test at a time.
''' </summary>
<Collection("App")>
Public Class ForemanTests
    ''' <summary>
    ''' The fixture is injected by xUnit. Closing dialogs at the start of each test stops a window
    ''' left open by an earlier failed test from catching this test's clicks.
    ''' </summary>
    Public Sub New(app As AppFixture)
        Ui.CloseDialogs()
    End Sub

    ''' <summary>A project the admin may see, one house under it with a budget of two materials.</summary>
    Private Shared Function MakeHouse(Optional status As String = "ก่อสร้าง") As String
        ' Six hex characters of a new GUID form the suffix of every id and name this house uses,
        ' so repeated runs on the same database do not collide on keys.
        Dim k = Guid.NewGuid().ToString("N").Substring(0, 6)
        Behind.Seed()
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name) values (@p0, @p1)", "PJ" & k, "โครงการ " & k)
        ' Linking the project to Behind.UserName is the row that makes it one the signed-in user
        ' may see.
        Behind.Scalar("insert into tb_User_Project (PJ_ID, Username) values (@p0, @p1)", "PJ" & k, Behind.UserName)
        Behind.Scalar("insert into TB_Home (H_ID, H_Name, PJ_ID, H_Status) values (@p0, @p1, @p2, @p3)", "H" & k, "บ้าน " & k, "PJ" & k, status)
        For Each p In {"A", "B"}
            ' Each product costs 150 with a P_PriceS of 20. Its budget row below is 10 units at
            ' 150, so each budget line totals 1,500 and the house's budget totals 3,000.
            Behind.Scalar("insert into TB_Product (P_ID, P_Name, P_GrName, P_Unit, P_Price, P_PriceS) values (@p0, @p1, @p2, @p3, 150, 20)", p & k, "วัสดุ " & p & k, "ปูน", "ถุง")
            Behind.Scalar("insert into tbl_home_budget (H_ID, HS_P_ID, HS_P_Qty, HS_P_Price) values (@p0, @p1, 10, 150)", "H" & k, p & k)
        Next
        ' The user is inserted only when no account has this classification yet, so calling
        ' MakeHouse in many tests adds the "boss" username once. Its FirstName and LastName joined
        ' with a space give the name later typed into the approver and inspector combos.
        If CInt(Behind.Scalar("select count(*) from tb_User_Account where Classified=@p0", "หัวหน้าควบคุมงาน")) = 0 Then
            Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName, Classified) values (@p0, @p1, @p2, @p3, @p4)", "boss", Behind.ShopID, "หัวหน้า", "ช่าง", "หัวหน้าควบคุมงาน")
        End If
        ' Callers rebuild the ids from k, as "PJ" & k, "H" & k and "A" & k / "B" & k, and never
        ' from a returned row.
        Return k
    End Function

    ''' <summary>Opens the foreman dashboard from the menu, picks the house's project and clicks the house.</summary>
    Private Shared Function OpenHouse(k As String) As frm_Project_Main
        ' The group is expanded before its button is clicked, so the button is shown when
        ' ClickElement reaches it.
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_forman.Expanded = True)
        Ui.ClickElement(main, main.btn_menu_forman)
        Dim dash = Ui.WaitFor(Of frm_Project_Main)()
        ' The order matters here. The search narrows FlowLayoutPanel1 to the project's button, and
        ' the house buttons in FlowLayoutPanel2 are only looked up after the project click. Single
        ' fails the test here if no button, or more than one, carries the id as its Name.
        Ui.Run(Sub()
                   dash.Txt_Search_Project.Text = "โครงการ " & k
                   dash.Btn_Search_Project.PerformClick()
                   dash.FlowLayoutPanel1.Controls.Cast(Of Button)().Single(Function(b) b.Name = "PJ" & k).PerformClick()
                   dash.FlowLayoutPanel2.Controls.Cast(Of Button)().Single(Function(b) b.Name = "H" & k).PerformClick()
               End Sub)
        Return dash
    End Function

    ''' <summary>Opens a screen of the menu's material-requisition group.</summary>
    Private Shared Function OpenRequisitions(Of T As Form)(element As Func(Of Frm_main, Object)) As T
        Dim main = Behind.OpenMain()
        Ui.Run(Sub()
                   main.group_menu_forman.Expanded = True
                   main.btn_open_materail_mr.Expanded = True
               End Sub)
        Ui.ClickElement(main, element(main))
        Return Ui.WaitFor(Of T)()
    End Function

    ''' <summary>Waits until a dialog has closed, so its owner takes clicks again.</summary>
    Private Shared Sub Closed(f As Form)
        ' The loop gives up after 20 seconds without failing. A dialog still open then shows up
        ' later, as a click that does not reach its owner.
        Dim until = DateTime.Now.AddSeconds(20)
        Do While Ui.Run(Function() f.Visible) AndAlso DateTime.Now < until
            Threading.Thread.Sleep(100)
        Loop
    End Sub

    <Fact>
    Public Sub Dashboard_lists_the_projects_houses_and_offers_its_actions()
        Dim k = MakeHouse()
        Dim dash = OpenHouse(k)
        Assert.Equal("PJ" & k, Ui.Run(Function() dash.Lbl_PJ_ID.Text))
        ' All three dashboard buttons are read in one Ui.Run call, so the check sees them in the
        ' state left after the house click.
        Assert.True(Ui.Run(Function() dash.Btn_Open1.Enabled AndAlso dash.Btn_Open3_Edit_Status.Enabled AndAlso dash.btn_Home_inspection.Enabled))
    End Sub

    <Fact>
    Public Sub Requisition_from_the_dashboard_saves_header_and_lines()
        Dim k = MakeHouse()
        Dim dash = OpenHouse(k)
        ' Clicks that open a form or message box are posted, and the next WaitFor or AnswerMessage
        ' handles what appears. Simple property reads and sets go through Ui.Run.
        Ui.Post(Sub() dash.Btn_Open1.PerformClick())
        Dim mr = Ui.WaitFor(Of frm_MR_Create_bill)()
        Ui.Post(Sub() mr.btn_open_ad.PerformClick())
        Dim sel = Ui.WaitFor(Of frm_MR_Select_prd)()
        Ui.Run(Sub()
                   For Each r As DataGridViewRow In sel.DataGridView1.Rows
                       ' The house budget has two lines. Row 0 gets quantity 1.5 and row 1 gets 3
                       ' in column 10, and column 11 is ticked so both rows are taken into the
                       ' requisition.
                       r.Cells(10).Value = If(r.Index = 0, "1.5", "3")
                       r.Cells(11).Value = True
                   Next
               End Sub)
        Ui.Post(Sub() sel.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        ' Waits for the picker to close before the requisition form's own grid is edited.
        Closed(sel)
        ' Half a unit is typed into the second line's quantity, and the cell is left.
        Ui.Run(Sub()
                   mr.DataGridView1.Rows(1).Cells(4).Value = "2.5"
                   ' Setting Value in code does not raise CellEndEdit. Calling the protected
                   ' OnCellEndEdit through reflection runs the form's end-edit handling for column
                   ' 4 of row 1, as leaving the cell would, so the 2.5 replaces the 3 picked
                   ' earlier.
                   GetType(DataGridView).GetMethod("OnCellEndEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(mr.DataGridView1, {New DataGridViewCellEventArgs(4, 1)})
                   mr.combo_approved_by.Text = "หัวหน้า ช่าง"
                   ' The request date is set to tomorrow and an existing user is chosen as
                   ' approver before saving.
                   mr.DateTimePicker2_request_date.Value = Today.AddDays(1)
               End Sub)
        Ui.Post(Sub() mr.btn_Save.PerformClick())
        ' The first answer confirms the save. The next message is the success text, and the bill
        ' then opens in a print preview that must be one page.
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        Dim id = Behind.Scalar("select mr_id from tbl_MR_Header where h_id=@p0", "H" & k)
        ' Worked through: the lines saved are 1.5 for row 0 and 2.5 for row 1, after the 3 was
        ' overwritten. So min and max formatted with '0.00' give "1.50|2.50". A missing end-edit
        ' step would give "1.50|3.00".
        Assert.Equal("1.50|2.50", CStr(Behind.Scalar("select format(min(quantity),'0.00')+'|'+format(max(quantity),'0.00') from tbl_MR_item where mr_id=@p0", id)))
    End Sub

    <Fact>
    Public Sub House_status_is_changed_from_the_dashboard()
        Dim k = MakeHouse()
        Dim dash = OpenHouse(k)
        Ui.Post(Sub() dash.Btn_Open3_Edit_Status.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Home_Edit_Pic)()
        Ui.Run(Sub() f.Txt_H_Status.Text = "สร้างเสร็จ")
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("เปลี่ยนสถานะ สำเร็จ", Ui.AnswerMessage())
        Assert.Equal("สร้างเสร็จ", Behind.Scalar("select H_Status from TB_Home where H_ID=@p0", "H" & k))
    End Sub

    <Fact>
    Public Sub Requisition_lines_are_listed_and_the_MR_prints()
        Dim k = MakeHouse()
        ' SCOPE_IDENTITY returns the new mr_id as a SQL numeric, which arrives as a Decimal, so it
        ' is passed through CInt wherever an integer key is needed.
        Dim id = Behind.Scalar("insert into tbl_MR_Header (mr_number, mr_date, pj_id, h_id, request_by, approved_by, mr_status) values (@p0, @p1, @p2, @p3, 'a', 'b', @p4); select SCOPE_IDENTITY()", "MR" & k, Today, "PJ" & k, "H" & k, "อนุมัติ")
        For Each p In {"A", "B"}
            Behind.Scalar("insert into tbl_MR_item (mr_id, product_id, quantity, unit_price, unit_service_cost) values (@p0, @p1, 2, 150, 20)", CInt(id), p & k)
        Next
        Dim list = OpenRequisitions(Of frm_MR_prd_list)(Function(m) m.btn_mr_detail)
        Dim lines = Ui.Run(Function()
                               list.txt_Search.Text = "MR" & k
                               list.Btn_Search.PerformClick()
                               ' Only rows with a value in column 7 are counted, so the assertion
                               ' counts item lines: two for products A and B.
                               Return list.DataGridView1.Rows.Cast(Of DataGridViewRow)().Count(Function(r) CStr(r.Cells(7).Value) <> "")
                           End Function)
        Assert.Equal(2, lines)
        Ui.Run(Sub()
                   ' The column headed "..." and the first row carrying a Tag are located by
                   ' content, not fixed indexes. OnCellClick is raised through reflection because
                   ' setting CurrentCell would not run the form's CellClick handler, which chooses
                   ' the requisition to print.
                   Dim col = list.DataGridView1.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "...").Index
                   Dim row = list.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Tag IsNot Nothing).Index
                   GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list.DataGridView1, {New DataGridViewCellEventArgs(col, row)})
               End Sub)
        Ui.Post(Sub() list.btn_print.PerformClick())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
    End Sub


    <Fact>
    Public Sub Requisition_is_approved_from_the_MR_list()
        Dim k = MakeHouse()
        ' @p1 fills both mr_date and approved_date. The request date is two days ahead, and
        ' approved_by is the seeded user's full name so the edit form's approver combo can show
        ' it.
        Dim id = Behind.Scalar("insert into tbl_MR_Header (mr_number, mr_date, request_date, approved_date, pj_id, h_id, request_by, approved_by, mr_status) values (@p0, @p1, @p2, @p1, @p3, @p4, 'a', @p5, @p6); select SCOPE_IDENTITY()", "MR" & k, Today, Today.AddDays(2), "PJ" & k, "H" & k, "หัวหน้า ช่าง", "รออนุมัติ")
        For Each p In {"A", "B"}
            Behind.Scalar("insert into tbl_MR_item (mr_id, product_id, quantity, unit_price, unit_service_cost) values (@p0, @p1, 2, 150, 20)", CInt(id), p & k)
        Next
        Dim list = OpenRequisitions(Of frm_MR_bill_list)(Function(m) m.btn_mr_bil)
        Ui.Run(Sub()
                   ' Each requisition row's Tag is a Tuple whose Item1 holds the mr_id as text, so
                   ' the row is matched by id and not by its position in the list.
                   Dim row = list.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Tag IsNot Nothing AndAlso CType(r.Tag, Tuple(Of String, String, String)).Item1 = CStr(CInt(id))).Index
                   GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list.DataGridView1, {New DataGridViewCellEventArgs(0, row)})
               End Sub)
        Ui.Post(Sub() list.Btn_Open_Edit.PerformClick())
        Dim mr = Ui.WaitFor(Of frm_MR_Create_bill)()
        ' Only the status is changed. The save that follows must keep the header and both of its
        ' lines.
        Ui.Run(Sub() mr.combo_Status.Text = "อนุมัติ")
        Ui.Post(Sub() mr.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ไขข้อมูล สำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        Assert.Equal("อนุมัติ", Behind.Scalar("select mr_status from tbl_MR_Header where mr_id=@p0", id))
        ' The count stays at 2, so saving an edited header neither drops nor duplicates its item
        ' rows.
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from tbl_MR_item where mr_id=@p0", id)))
    End Sub

    <Fact>
    Public Sub Requisition_list_shows_the_orders_made_from_its_lines()
        Dim k = MakeHouse()
        ' Requisitions a (lines A, B), b (line A) and c (line B); PO 1 takes both lines of a, PO 2 and PO 3 the line of b, as the PO screen stores them.
        Dim mr As New Dictionary(Of String, Integer)
        For Each r In {"a", "b", "c"}
            mr(r) = CInt(Behind.Scalar("insert into tbl_MR_Header (mr_number, mr_date, request_date, pj_id, h_id, request_by, approved_by, mr_status) values (@p0, @p1, @p1, @p2, @p3, 'a', 'b', @p4); select SCOPE_IDENTITY()", "MR" & k & r, Today, "PJ" & k, "H" & k, "อนุมัติ"))
            For Each p In If(r = "a", {"A", "B"}, If(r = "b", {"A"}, {"B"}))
                Behind.Scalar("insert into tbl_MR_item (mr_id, product_id, quantity, unit_price, unit_service_cost) values (@p0, @p1, 2, 150, 20)", mr(r), p & k)
            Next
        Next
        ' Each tuple is a PO suffix and the requisition it copies from. The lines are copied with
        ' insert…select, which keeps each MR line's material_id on the PO line.
        For Each o In {(1, "a"), (2, "b"), (3, "b")}
            Dim po = Behind.Scalar("insert into tbl_PO_Header (po_number, po_date, pj_id, h_id, po_status) values (@p0, @p1, @p2, @p3, @p4); select SCOPE_IDENTITY()", "PO" & k & "-" & o.Item1, Today, "PJ" & k, "H" & k, "อนุมัติ")
            Behind.Scalar("insert into tbl_PO_item (material_id, po_id, product_id, quantity, unit_price) select material_id, @p0, product_id, quantity, unit_price from tbl_MR_item where mr_id=@p1", CInt(po), mr(o.Item2))
        Next
        Dim list = OpenRequisitions(Of frm_MR_bill_list)(Function(m) m.btn_mr_bil)
        ' Both lambdas find the row again by mr_id on every call, so no row index is kept across
        ' the clicks.
        Dim rowOf = Function(r As String) Ui.Run(Function() list.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(x) x.Tag IsNot Nothing AndAlso CType(x.Tag, Tuple(Of String, String, String)).Item1 = CStr(mr(r))).Index)
        Dim shown = Function(r As String) Ui.Run(Function() CStr(list.DataGridView1.Rows(rowOf(r)).Cells(14).Value))
        Assert.Equal("PO" & k & "-1", shown("a"))
        ' Requisition a has two lines in one PO, and its column 14 names that PO once. Requisition
        ' b's one line is in PO 2 and PO 3, so both appear joined by vbCr. Requisition c has no
        ' PO, so the cell is empty.
        Assert.Equal("PO" & k & "-2" & vbCr & "PO" & k & "-3", shown("b"))
        Assert.Equal("", shown("c"))
        ' ClickCell returns a wait handle, and WaitOne blocks until the click has been handled
        ' before the button is read.
        Ui.ClickCell(list.DataGridView1, 0, rowOf("b")).WaitOne()
        ' The lambda yields "" while the edit button is enabled. For b it must be disabled, with
        ' its text telling that a purchase request already exists.
        Assert.Equal("2. แก้ไขใบเบิกวัสดุ(ออกใบขอซื้อแล้ว)", Ui.Run(Function() If(list.Btn_Open_Edit.Enabled, "", list.Btn_Open_Edit.Text)))
        Ui.ClickCell(list.DataGridView1, 0, rowOf("c")).WaitOne()
        ' A requisition with no order keeps the edit button enabled, and its column-5 text is not
        ' drawn in gray.
        Assert.True(Ui.Run(Function() list.Btn_Open_Edit.Enabled AndAlso Color.Gray <> list.DataGridView1.Rows(rowOf("c")).Cells(5).Style.ForeColor))
        Ui.Run(Sub()
                   ' The menu is closed before its form, so no menu is left showing once the list
                   ' is gone.
                   list.ContextMenuStrip1.Close()
                   list.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Requisition_without_lines_is_listed()
        Dim k = MakeHouse()
        ' A header with no item rows yet: its quantity is NULL in the list's query.
        Dim id = CInt(Behind.Scalar("insert into tbl_MR_Header (mr_number, mr_date, request_date, pj_id, h_id, request_by, approved_by, mr_status) values (@p0, @p1, @p1, @p2, @p3, 'a', 'b', @p4); select SCOPE_IDENTITY()", "MR" & k, Today, "PJ" & k, "H" & k, "รออนุมัติ"))
        Try
            Dim list = OpenRequisitions(Of frm_MR_bill_list)(Function(m) m.btn_mr_bil)
            Dim shown = Ui.Run(Function()
                                   ' Clicking search reloads the list, so it includes the header
                                   ' inserted just before.
                                   list.Btn_Search.PerformClick()
                                   Return CStr(list.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(x) x.Tag IsNot Nothing AndAlso CType(x.Tag, Tuple(Of String, String, String)).Item1 = CStr(id)).Cells(6).Value)
                               End Function)
            ' With no item rows the quantity column would be NULL, and the list shows "0" in
            ' column 6 instead.
            Assert.Equal("0", shown)
            Ui.Run(Sub() list.Close())
        Finally
            ' The lineless header is deleted even when an assertion fails, so later tests that
            ' open the same list do not meet it.
            Behind.Scalar("delete from tbl_MR_Header where mr_id=@p0", id)
        End Try
    End Sub

    <Fact>
    Public Sub House_picture_is_stored_from_the_dashboard()
        Dim k = MakeHouse()
        Dim dash = OpenHouse(k)
        Ui.Post(Sub() dash.Btn_Edit_Pic.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Home_Edit_Pic)()
        Ui.Run(Sub()
                   ' The image is assigned directly, not through the form's file picker, so
                   ' Check_Open_Btn_Pic is called to update the form as after a pick.
                   f.PictureBox1.Image = New Drawing.Bitmap(40, 30)
                   f.Check_Open_Btn_Pic()
               End Sub)
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ไขข้อมูล สำเร็จ", Ui.AnswerMessage())
        Dim pic = CType(Behind.Scalar("select H_Pic from TB_Home where H_ID=@p0", "H" & k), Byte())
        ' A 40-pixel-wide bitmap was set, but the stored picture decodes at width 100, so the test
        ' expects saving to store a resized copy, not the image as set.
        Assert.Equal(100, Drawing.Image.FromStream(New IO.MemoryStream(pic)).Width)
    End Sub

    <Fact>
    Public Sub Inspection_from_the_dashboard_is_saved_with_a_photo_and_printed()
        Dim k = MakeHouse()
        Dim dash = OpenHouse(k)
        Ui.Post(Sub() dash.btn_Home_inspection.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Home_inspection)()
        ' Saving with nothing filled in must first show the form's validation message, before the
        ' fields are set.
        Ui.Post(Sub() f.Btn_Save.PerformClick())
        Assert.Equal("กรุณาระบุจุดที่ตรวจสอบ !", Ui.AnswerMessage())
        Ui.Run(Sub()
                   f.Combo_checklist_name.Text = "ระบบน้ำ"
                   f.Combo_inspector_name.Text = "หัวหน้า ช่าง"
                   f.Combo_checklist_status.Text = "รอแก้ไข"
                   f.txt_owner_name.Text = "เจ้าของ " & k
               End Sub)
        ' The photo goes to the media server under the inspection's number and comes back as a tile (fitted to 600x400).
        Dim pic = IO.Path.Combine(IO.Path.GetTempPath(), "ท่อ" & k & ".png"), id = Ui.Run(Function() f.Txt_inspection_id.Text)
        Using b As New Drawing.Bitmap(40, 30)
            b.Save(pic, Drawing.Imaging.ImageFormat.Png)
        End Using
        Ui.Post(Sub() f.btn_adNew_image.PerformClick())
        Dim ad = Ui.WaitFor(Of frm_Home_inspection_ad_image)()
        Ui.Post(Sub() ad.btn_Selec_Pic.PerformClick())
        ' PickFile answers the file dialog opened by the posted button click.
        Ui.PickFile(pic)
        Ui.Post(Sub() ad.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        ' WaitUntil polls until the first tile exists and has its background image, because the
        ' tile appears only after the photo save.
        Ui.WaitUntil(Function() Ui.Run(Function() f.FlowLayoutPanel1.Controls.Count > 0 AndAlso f.FlowLayoutPanel1.Controls(0).BackgroundImage IsNot Nothing))
        ' Worked through: fitting 40x30 into 600x400 scales by min(600/40, 400/30) = 13.33. That
        ' gives 533x400, so the tile's width is 533.
        Assert.Equal(533, Ui.Run(Function() f.FlowLayoutPanel1.Controls(0).BackgroundImage.Width))
        ' The photo is stored as a .jpg under AppFixture.MediaData, named with the inspection id,
        ' an underscore and the picked file's base name.
        Assert.True(IO.File.Exists(IO.Path.Combine(AppFixture.MediaData, "Images", "Home_inspection_images", id & "_ท่อ" & k & ".jpg")))
        Ui.Post(Sub() f.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        Ui.Run(Sub() f.Close())
        Assert.Equal("รอแก้ไข", Behind.Scalar("select checklist_status from TB_Home_inspection where H_ID=@p0 and owner_name=@p1", "H" & k, "เจ้าของ " & k))
        ' The join only returns a row when the image record carries the same inspection_id as the
        ' saved inspection.
        Assert.Equal(id, Behind.Scalar("select h.inspection_id from TB_Home_inspection h join TB_Home_inspection_images i on i.inspection_id=h.inspection_id where h.H_ID=@p0", "H" & k))
    End Sub

    <Fact>
    Public Sub Inspection_saved_from_the_dashboard_leaves_the_next_number_for_the_next_one()
        Dim k = MakeHouse()
        Dim dash = OpenHouse(k)
        Ui.Post(Sub() dash.btn_Home_inspection.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Home_inspection)()
        Dim id = Ui.Run(Function()
                            f.Combo_checklist_name.Text = "ระบบไฟฟ้า"
                            f.Combo_inspector_name.Text = "หัวหน้า ช่าง"
                            f.Combo_checklist_status.Text = "รอแก้ไข"
                            Return f.Txt_inspection_id.Text
                        End Function)
        Ui.Post(Sub() f.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        ' The preview is closed without checking its page count. This test only checks the
        ' inspection number.
        Ui.ClosePreview()
        ' The form is cleared for the next inspection with a new number, not the one just stored.
        Assert.NotEqual(id, Ui.Run(Function() f.Txt_inspection_id.Text))
        Ui.Run(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub Inspection_is_sent_to_the_inspector_by_LINE()
        Dim k = MakeHouse()
        ' The account has LINE posting switched on ('1') with its own token and user id. FirstName
        ' and LastName joined by a space equal the inspection's inspector_name, which ties the
        ' inspection to this account.
        Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName, Line_Post_ON_OFF, Line_Token, Line_Userid) values (@p0, @p1, @p2, 'ช่าง', '1', @p3, @p4)", "ins" & k, Behind.ShopID, "ตรวจ" & k, "tok" & k, "U" & k & "0123456789abcdef")
        ' line_post starts at 0. The send must set it to 1.
        Behind.Scalar("insert into TB_Home_inspection (inspection_id, H_ID, owner_name, location, inspector_name, inspection_date, appointment_date, checklist_name, checklist_status, line_post) values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, 'ระบบไฟฟ้า', 'รอแก้ไข', 0)", "IS-" & k, "H" & k, "เจ้าของ " & k, "1/2 ถนนสุขุมวิท", "ตรวจ" & k & " ช่าง", Today, Today.AddDays(1))
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_forman.Expanded = True)
        Ui.ClickElement(main, main.btn_home_inspection)
        Dim list = Ui.WaitFor(Of frm_Home_inspection_List)()
        Ui.Post(Sub() list.btn_Line_Post.PerformClick())
        Dim f = Ui.WaitFor(Of frm_inspection_LinePost)()
        Ui.Run(Sub()
                   ' Both dates are today, which takes in the inspection dated today. Column 2
                   ' holds the inspection id, and ticking column 11 marks that row for sending.
                   f.DateTimePicker1.Value = Today
                   f.DateTimePicker2.Value = Today
                   f.Btn_Search.PerformClick()
                   f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(2).Value) = "IS-" & k).Cells(11).Value = True
               End Sub)
        Ui.Post(Sub() f.Btn_Line_Post.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.StartsWith("ส่งข้อความสำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        Assert.Equal(1, CInt(Behind.Scalar("select line_post from TB_Home_inspection where inspection_id=@p0", "IS-" & k)))
        ' AppFixture.LineLog is the file the sent messages are read from. Each message begins with
        ' a "token=… user=…" line holding the account's token and user id, followed by the message
        ' text.
        Dim sent = IO.File.ReadAllText(AppFixture.LineLog)
        Assert.Contains("token=tok" & k & " user=U" & k & "0123456789abcdef" & vbLf & "(มีการนัดหมายสรวจสอบบ้าน)", sent)
        Assert.Contains("ชื่อบ้าน : บ้าน " & k, sent)
        Assert.Contains("เจ้าของบ้าน : เจ้าของ " & k, sent)
    End Sub

    <Fact>
    Public Sub Inspection_from_the_list_picks_its_house_and_is_saved()
        Dim k = MakeHouse()
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_forman.Expanded = True)
        Ui.ClickElement(main, main.btn_home_inspection)
        Dim list = Ui.WaitFor(Of frm_Home_inspection_List)()
        Ui.Post(Sub() list.Btn_Open_ad.PerformClick())
        Dim f = Ui.WaitFor(Of frm_Home_inspection)()
        ' Clicking the editor's first button opens the house picker.
        Ui.Post(Sub() f.txt_HomeName.PerformClick(f.txt_HomeName.Properties.Buttons(0)))
        ' The predicate also accepts a message box, so an error box shown instead of the picker
        ' fails at once at IsType and does not wait for the picker.
        Dim pick = Ui.WaitFor(Function(x) TypeOf x Is frm_Home_Select OrElse x.GetType().Name = "MessageBoxForm", "house picker")
        Assert.IsType(Of frm_Home_Select)(pick)
        ' The house's row carries its budget (2 lines of 10 x 150).
        Dim g = DirectCast(pick, frm_Home_Select).DataGridView1
        ' The array holds the index of the selection column and the index of this house's row, so
        ' the checks and the click below are not tied to fixed positions.
        Dim at = Ui.Run(Function() {g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "เลือกรายการ").Index,
                                    g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(2).Value) = "H" & k).Index})
        ' Two budget lines of 10 x 150 = 1,500 each give 3,000, formatted with a thousands
        ' separator and two decimals.
        Assert.Equal("3,000.00", Ui.Run(Function() CStr(g.Rows(at(1)).Cells(5).Value)))
        Ui.ClickCell(g, at(0), at(1)).WaitOne()
        ' Clicking the selection cell closes the picker. The test waits for it before reading the
        ' house id it set on the inspection form.
        Closed(pick)
        Assert.Equal("H" & k, Ui.Run(Function() f.Lbl_Home_ID.Text))
        Ui.Run(Sub()
                   f.Combo_checklist_name.Text = "ระบบไฟฟ้า"
                   f.Combo_inspector_name.Text = "หัวหน้า ช่าง"
                   f.Combo_checklist_status.Text = "รอแก้ไข"
                   f.txt_owner_name.Text = "เจ้าของ " & k
               End Sub)
        Ui.Post(Sub() f.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        Ui.Run(Sub() f.Close())
        Assert.Equal("ระบบไฟฟ้า", Behind.Scalar("select checklist_name from TB_Home_inspection where H_ID=@p0 and owner_name=@p1", "H" & k, "เจ้าของ " & k))
    End Sub

    ''' <summary>Clicks the row of a DevExpress grid whose cells hold the value, as a mouse click does.</summary>
    Private Shared Sub ClickGridRow(grid As Control, value As String)
        ' The first DataGridView found among the control's descendants is the grid the clicks go
        ' to.
        Dim g = Ui.AllControls(grid).OfType(Of DataGridView)().First()
        ' A row is picked when any of its cells, read as text, equals the value, and the first
        ' such row is used.
        Dim row = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) CStr(c.Value) = value)).Index
        ' OnCellMouseClick is raised through reflection with a left-button click on column 0 of
        ' that row, so the form's CellMouseClick handler runs as for a real click.
        GetType(DataGridView).GetMethod("OnCellMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(g, {New DataGridViewCellMouseEventArgs(0, row, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))})
    End Sub

    <Fact>
    Public Sub Project_phase_is_planned_and_the_Gantt_prints()
        Dim k = MakeHouse()
        ' The project gets a start yesterday, an end in 30 days, a status and a category before
        ' the planning screen is opened.
        Behind.Scalar("update TB_Project set PJ_Date_Start=@p1, PJ_Date_End=@p2, PJ_Status=@p3, PJ_Category='บ้าน' where PJ_ID=@p0", "PJ" & k, Today.AddDays(-1), Today.AddDays(30), "รอดำเนินการ")
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_forman.Expanded = True)
        Ui.ClickElement(main, main.btn_plan_project)
        Dim f = Ui.WaitFor(Of frm_plan_project_gantt_chart)()
        Ui.Run(Sub()
                   f.SearchControl1.Text = "โครงการ " & k
                   ' getdata_GridControl1 is called after the search text is set, so the grid
                   ' reloads with the new project included.
                   f.getdata_GridControl1()
               End Sub)
        Ui.Run(Sub() ClickGridRow(f.GridControl1, "โครงการ " & k))
        Ui.Post(Sub() f.Btn_ad_phase.PerformClick())
        Dim ph = Ui.WaitFor(Of frm_plan_phase_ad)()
        Ui.Run(Sub()
                   ph.Txt_phase_name.Text = "งานฐานราก " & k
                   ph.DateTimePicker1_Start.Value = Today
                   ph.DateTimePicker2_End.Value = Today.AddDays(5)
                   ' Five days matches the span between the two dates set just above.
                   ph.Txt_Amont_Day.Text = "5"
               End Sub)
        Ui.Post(Sub() ph.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลแผนดำเนินการสำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() ph.Close())
        ' The phase form is closed and the test waits for it, so the print click goes to the chart
        ' form.
        Closed(ph)
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from tbl_plan_project_phase where project_id=@p0 and phase_name=@p1", "PJ" & k, "งานฐานราก " & k)))
        Ui.Post(Sub() f.Btn_Print.PerformClick())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
    End Sub

    <Fact>
    Public Sub House_plan_is_deleted_from_the_Gantt_and_the_house_stays()
        Dim k = MakeHouse()
        Behind.Scalar("update TB_Home set H_Date_Start=@p1, H_Date_End=@p2, H_Status_plan=@p3 where H_ID=@p0", "H" & k, Today.AddDays(-1), Today.AddDays(30), "รอดำเนินการ")
        ' The house gets a plan with dates and one task with date_success set to its end date, so
        ' there is a plan for the delete to remove.
        Behind.Scalar("insert into tbl_plan_home_task (home_id, task_name, description, start_date, end_date, date_success) values (@p0, @p1, '', @p2, @p3, @p3)", "H" & k, "เทพื้น " & k, Today, Today.AddDays(3))
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_forman.Expanded = True)
        Ui.ClickElement(main, main.btn_plan_home)
        Dim f = Ui.WaitFor(Of frm_plan_home_gantt_chart)()
        Ui.Run(Sub()
                   f.SearchControl1.Text = "บ้าน " & k
                   f.getdata_GridControl1()
               End Sub)
        Ui.Run(Sub() ClickGridRow(f.GridControl1, "บ้าน " & k))
        Ui.Post(Sub() f.Btn_Delete_home.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("ดำเนินการลบ (บ้าน " & k & ") สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        ' Worked through: "0|1" means the task rows for the house are gone while its TB_Home row
        ' remains.
        Assert.Equal("0|1", CStr(Behind.Scalar("select concat((select count(*) from tbl_plan_home_task where home_id=@p0), '|', (select count(*) from TB_Home where H_ID=@p0))", "H" & k)))
    End Sub

    <Fact>
    Public Sub House_task_is_planned_and_the_Gantt_prints()
        Dim k = MakeHouse()
        Behind.Scalar("update TB_Home set H_Date_Start=@p1, H_Date_End=@p2, H_Status_plan=@p3 where H_ID=@p0", "H" & k, Today.AddDays(-1), Today.AddDays(30), "รอดำเนินการ")
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_forman.Expanded = True)
        Ui.ClickElement(main, main.btn_plan_home)
        Dim f = Ui.WaitFor(Of frm_plan_home_gantt_chart)()
        Ui.Run(Sub()
                   f.SearchControl1.Text = "บ้าน " & k
                   f.getdata_GridControl1()
               End Sub)
        Ui.Run(Sub() ClickGridRow(f.GridControl1, "บ้าน " & k))
        Ui.Post(Sub() f.Btn_ad_task.PerformClick())
        Dim t = Ui.WaitFor(Of frm_plan_task_ad)()
        ' Saving with no task name must first show the form's validation message.
        Ui.Post(Sub() t.Btn_Save.PerformClick())
        Assert.Equal("กรุณาระบุแผนดำเนินการ !", Ui.AnswerMessage())
        Ui.Run(Sub()
                   t.Txt_task_name.Text = "เทพื้น " & k
                   t.DateTimePicker1_Start.Value = Today
                   t.DateTimePicker2_End.Value = Today.AddDays(3)
                   t.Txt_Amont_Day.Text = "3"
               End Sub)
        Ui.Post(Sub() t.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลแผนดำเนินการสำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() t.Close())
        Closed(t)
        ' Exactly one task with this name must exist, so one save stores one row.
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from tbl_plan_home_task where home_id=@p0 and task_name=@p1", "H" & k, "เทพื้น " & k)))
        Ui.Post(Sub() f.Btn_Print.PerformClick())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
    End Sub
End Class
