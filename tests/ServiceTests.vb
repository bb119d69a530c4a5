''' <summary>
''' Drives the service screens of the running application end to end through the Ui helpers, and
''' checks the outcome with direct queries through Behind. Each test seeds its own rows keyed by a
''' random six-character suffix, so tests that share the database through the App collection do not
''' pick up each other's rows. SeedHouse supplies a visible project with a sold house and its buyer.
''' RaiseRequest turns that into a saved repair request, and later tests reuse the returned number
''' to reach the list, posting, claim and print screens. Dialogs are answered in the order the code
''' raises them, and the receipt tests switch the paper setting only for the draw, restoring it in
''' Finally blocks.
''' </summary>
<Collection("App")>
Public Class ServiceTests
    Public Sub New(app As AppFixture)
        ' Any dialog left open by an earlier test is closed first, so that WaitFor and
        ' AnswerMessage in this test only meet windows that this test raised.
        Ui.CloseDialogs()
    End Sub

    ''' <summary>
    ''' Opens a screen from the main form's service menu and returns the form of type T that the
    ''' click brings up; the caller picks the button through the selector.
    ''' </summary>
    Private Shared Function Open(Of T As Form)(element As Func(Of Frm_main, Object)) As T
        Dim main = Behind.OpenMain()
        ' The service group is expanded before the click, so that the chosen button inside it can
        ' be reached.
        Ui.Run(Sub() main.group_menu_service.Expanded = True)
        Ui.ClickElement(main, element(main))
        Return Ui.WaitFor(Of T)()
    End Function

    ''' <summary>A project the user may see, a sold house in it and its buyer; returns the id suffix.</summary>
    Private Shared Function SeedHouse() As String
        ' The first six hex characters of a new GUID, for example "3f9a1c", become the suffix for
        ' PJ3f9a1c, H3f9a1c, CS3f9a1c and RE3f9a1c, so repeated runs add new keys instead of
        ' clashing.
        Dim k = Guid.NewGuid().ToString("N").Substring(0, 6)
        Behind.Seed()
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name) values (@p0, @p1)", "PJ" & k, "โครงการ " & k)
        ' Linking the project to the test user is what lets it appear in the user's project
        ' search.
        Behind.Scalar("insert into tb_User_Project (PJ_ID, Username) values (@p0, @p1)", "PJ" & k, Behind.UserName)
        ' The house status is set to the sold status, and the reservation below links the house to
        ' the customer; the request form reads its buyer from these rows, and the first test
        ' checks that buyer as Cus_ID.
        Behind.Scalar("insert into TB_Home (H_ID, PJ_ID, H_Name, H_Status) values (@p0, @p1, @p2, @p3)", "H" & k, "PJ" & k, "บ้าน " & k, "ปิดการขาย")
        Behind.Scalar("insert into TB_Customer (CS_ID, CS_Name, CS_Phone) values (@p0, @p1, @p2)", "CS" & k, "ลูกค้า " & k, "0812345678")
        Behind.Scalar("insert into TB_Reservation (Re_ID, Home_ID, Cus_ID) values (@p0, @p1, @p2)", "RE" & k, "H" & k, "CS" & k)
        Return k
    End Function

    ''' <summary>Raises a repair request from the service dashboard's house tile; returns its number.</summary>
    Private Shared Function RaiseRequest(k As String, ParamArray details() As String) As String
        ' Walks the dashboard: search projects, pick the seeded project's button, then the house's
        ' button. Buttons are found by Name, which holds the record id.
        Dim menu = Open(Of frm_Menu_Service_Claim)(Function(m) m.btn_menu_service)
        Ui.Run(Sub() menu.Btn_Search_Project.PerformClick())
        Ui.Run(Sub() Ui.AllControls(menu.FlowLayoutPanel1).OfType(Of Button)().First(Function(b) b.Name = "PJ" & k).PerformClick())
        Ui.Run(Sub() Ui.AllControls(menu.FlowLayoutPanel2).OfType(Of Button)().First(Function(b) b.Name = "H" & k).PerformClick())
        ' The create click is posted rather than run, because it opens the request form that
        ' WaitFor collects next.
        Ui.Post(Sub() menu.Btn_Create_infrom.PerformClick())
        Dim ad = Ui.WaitFor(Of frm_Bil_infrom_ad)()
        ' The request number is read from the form before saving, so the caller can query the
        ' saved rows by it.
        Dim id = Ui.Run(Function() ad.Txt_Bil_IF_ID.Text)
        For i = 0 To details.Length - 1
            ' Clicking cell (0, 0) adds a line to the grid, so each detail after the first gets a
            ' new row before its text goes into column 3.
            If i > 0 Then Ui.ClickCell(ad.DataGridView1, 0, 0)
            Dim n = i
            Ui.Run(Sub() ad.DataGridView1.Rows(n).Cells(3).Value = details(n))
        Next
        ' This click leaves one more blank line after the details, so the first save must fail
        ' with the empty-line warning.
        Ui.ClickCell(ad.DataGridView1, 0, 0)
        Ui.Post(Sub() ad.btn_Save.PerformClick())
        Assert.Equal("กรุณาระบุรายการแจ้งช่องที่ว่าง !", Ui.AnswerMessage())
        ' Column 1 of the trailing blank row (row index 2 when two details are given) is clicked
        ' before saving again. The first test later counts exactly one detail row per detail
        ' passed, so the blank line does not reach the database.
        Ui.ClickCell(ad.DataGridView1, 1, details.Length)
        Ui.Post(Sub() ad.txt_User_SV.PerformClick(ad.txt_User_SV.Properties.Buttons(0)))
        Dim pick = Ui.WaitFor(Of frm_select_username)()
        ' The user picker is searched for the row whose column 2 holds the test user's name, and
        ' column 4 of that row is clicked to choose it.
        Dim row = Ui.Run(Function() pick.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(2).Value) = Behind.UserName).Index)
        Ui.ClickCell(pick.DataGridView1, 4, row)
        Ui.Post(Sub() ad.btn_Save.PerformClick())
        ' The save asks for confirmation first, then reports success, then opens a print preview
        ' that must hold one page.
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        Return id
    End Function

    <Fact>
    Public Sub Repair_request_is_raised_from_the_house_tile_with_its_lines()
        Dim k = SeedHouse()
        Dim id = RaiseRequest(k, "หลังคารั่ว", "ประตูฝืด")
        ' The saved request must carry the seeded buyer, the chosen service user and one detail
        ' row per line, which is two here.
        Assert.Equal("CS" & k, Behind.Scalar("select Cus_ID from TB_infrom where IF_ID=@p0", id))
        Assert.Equal(Behind.UserName, Behind.Scalar("select User_SV from TB_infrom where IF_ID=@p0", id))
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from TB_infrom_Detail where IF_ID=@p0", id)))
    End Sub
    ''' <summary>Clicks the "..." cell of the list row whose column 4 holds the request number, opening its menu.</summary>
    Private Shared Sub RowMenu(grid As DataGridView, id As String, Optional idCol As Integer = 4)
        ' The "..." column is found by header text rather than by index, and the row by its id
        ' cell, so column order and row order in the list do not matter.
        Dim pos = Ui.Run(Function() New Integer() {
            grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "...").Index,
            grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(idCol).Value) = id).Index})
        Ui.ClickCell(grid, pos(0), pos(1))
    End Sub

    <Fact>
    Public Sub Repair_request_is_edited_sent_to_the_service_team_and_deleted()
        Dim k = SeedHouse()
        Dim id = RaiseRequest(k, "ท่อน้ำซึม")
        ' A second user at the same shop is added with posting switched on, a token and a user id;
        ' the posting step later must address this user once the request is reassigned to them.
        Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName, Line_Post_ON_OFF, Line_Token, Line_Userid) values (@p0, @p1, @p2, 'ซ่อม', '1', @p3, @p4)", "sv" & k, Behind.ShopID, "ช่าง" & k, "tok" & k, "U" & k & "0123456789abcdef")
        Dim list = Open(Of frm_Bil_infrom_Lits)(Function(m) m.btn_bill_inform)
        Ui.Run(Sub() list.Btn_Search.PerformClick())
        RowMenu(list.DataGridView1, id)
        Ui.Post(Sub() list.Btn_Open_Edit.PerformClick())
        Dim ad = Ui.WaitFor(Of frm_Bil_infrom_ad)()
        ' The click adds a second line, so after the edit the request holds the original detail
        ' plus row 1's new text, and the count below is 2.
        Ui.ClickCell(ad.DataGridView1, 0, 0)
        Ui.Run(Sub() ad.DataGridView1.Rows(1).Cells(3).Value = "ก๊อกน้ำหลวม")
        Ui.Post(Sub() ad.txt_User_SV.PerformClick(ad.txt_User_SV.Properties.Buttons(0)))
        Dim pick = Ui.WaitFor(Of frm_select_username)()
        ' The request is reassigned to the new user sv plus the suffix, found by column 2 of the
        ' picker just as in RaiseRequest.
        Ui.ClickCell(pick.DataGridView1, 4, Ui.Run(Function() pick.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(2).Value) = "sv" & k).Index))
        Ui.Post(Sub() ad.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("แก้ไขข้อมูล สำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from TB_infrom_Detail where IF_ID=@p0", id)))

        ' The posting form is opened from the list. Sending with no row ticked must first give a
        ' warning.
        Ui.Post(Sub() list.btn_Line_Post.PerformClick())
        Dim post = Ui.WaitFor(Of frm_Bil_infrom_LinePost)()
        Ui.Post(Sub() post.Btn_Line_Post.PerformClick())
        Assert.Equal("กรุณาเช็คเลือกรายการที่ต้องการส่ง !", Ui.AnswerMessage())
        ' The tick box in column 11 of the row whose column 3 holds the request number selects it
        ' for sending.
        Ui.Run(Sub() post.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(3).Value) = id).Cells(11).Value = True)
        Ui.Post(Sub() post.Btn_Line_Post.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.StartsWith("ส่งข้อความสำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() post.Close())
        ' The text sent is read back from the fixture's log file. It must name the new user's
        ' token and id, followed by the message heading, the project and house line, and the
        ' customer line.
        Dim sent = IO.File.ReadAllText(AppFixture.LineLog)
        Assert.Contains("token=tok" & k & " user=U" & k & "0123456789abcdef" & vbLf & "(แจ้งวันเข้าซ่อม)", sent)
        Assert.Contains("โครงการ : โครงการ " & k & " บ้าน (บ้าน " & k & ")", sent)
        Assert.Contains("ชื่อลูกค้า : ลูกค้า " & k, sent)

        ' The list prints the selected request to a one-page preview before the row menu is opened
        ' again for deletion.
        Ui.Post(Sub() list.Btn_Print.PerformClick())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        RowMenu(list.DataGridView1, id)
        Ui.Post(Sub() list.Btn_Delete.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("ดำเนินการลบ สำเร็จ", Ui.AnswerMessage())
        ' After the confirmed delete, no TB_infrom row with that number remains.
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from TB_infrom where IF_ID=@p0", id)))
    End Sub
    ''' <summary>Adds a material/service to the claim catalogue in frm_Prd_Claim.</summary>
    Private Shared Sub AddClaimItem(prd As frm_Prd_Claim, name As String, qty As String, price As String, priceSV As String)
        Ui.Run(Sub()
                   prd.Combo_Group_Prd.Text = "วัสดุซ่อม"
                   prd.Txt_Prd_name.Text = name : prd.Txt_Qty.Text = qty : prd.Txt_Unit.Text = "ชิ้น"
                   prd.Txt_Prd_Price.Text = price : prd.Txt_Prd_PriceSV.Text = priceSV
                   prd.btn_Save.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub Repair_claim_is_made_from_a_request_with_supplier_and_lines_then_printed_and_deleted()
        Dim k = SeedHouse()
        ' A dealer in the claim creditor group is seeded, because a claim cannot be saved without
        ' a creditor, as the first save below shows.
        Behind.Scalar("insert into TB_Dealer (DL_ID, DL_Name, DL_Group) values (@p0, @p1, @p2)", "DL" & k, "ช่างซ่อม " & k, "เจ้าหนี้งานเคลม")
        Dim id = RaiseRequest(k, "กระเบื้องแตก")
        Dim list = Open(Of frm_Bil_infrom_Lits)(Function(m) m.btn_bill_inform)
        Ui.Run(Sub() list.Btn_Search.PerformClick())
        RowMenu(list.DataGridView1, id)
        Ui.Post(Sub() list.Btn_Create_Bil_Claim.PerformClick())
        Dim cl = Ui.WaitFor(Of frm_Bil_Claim_ad)()
        ' The claim number is read before saving, to find the TB_Claim and TB_Claim_Sub rows
        ' afterwards.
        Dim clId = Ui.Run(Function() cl.Txt_Bil_CL_ID.Text)
        Ui.Post(Sub() cl.btn_Save.PerformClick())
        Assert.Equal("กรุณา ระบุเจ้าหนี้ !", Ui.AnswerMessage())
        Ui.Post(Sub() cl.Txt_DL_ID.PerformClick(cl.Txt_DL_ID.Properties.Buttons(0)))
        Dim dl = Ui.WaitFor(Of frm_Dealer_Select)()
        Ui.Run(Sub()
                   ' The picker is one form kept between uses: its search box still holds an earlier search.
                   dl.txt_Search.Text = "ช่างซ่อม " & k : dl.Search_Data()
                   Dim it = dl.ListView1.Items.Cast(Of ListViewItem)().First(Function(x) x.SubItems(1).Text = "DL" & k)
                   it.Selected = True : it.Focused = True
                   ' OnDoubleClick is protected on Control, so it is called by reflection to raise
                   ' DoubleClick on the list with the dealer's item selected and focused, as a
                   ' real double click would.
                   GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dl.ListView1, {EventArgs.Empty})
               End Sub)
        ' Clicking the first cell of the claim grid opens the item catalogue form.
        Ui.ClickCell(cl.DataGridView1, 0, 0)
        Dim prd = Ui.WaitFor(Of frm_Prd_Claim)()
        AddClaimItem(prd, "กระเบื้อง " & k, "2", "150", "50")
        AddClaimItem(prd, "ค่าช่างปูกระเบื้อง " & k, "1", "0", "300")
        Ui.Run(Sub()
                   ' Only rows whose column 4 name ends with the suffix, the two items just added,
                   ' get their tick in column 12 before they are added to the claim.
                   For Each r In prd.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(x) CStr(x.Cells(4).Value).EndsWith(k))
                       r.Cells(12).Value = True
                   Next
                   prd.Btn_ad_Claim.PerformClick()
               End Sub)
        Ui.Post(Sub() cl.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        Assert.Equal("DL" & k, Behind.Scalar("select DL_ID from TB_Claim where CL_ID=@p0 and IF_ID=@p1", clId, id))
        ' The total is quantity times (price plus service price) over the lines: 2 × (150 + 50) +
        ' 1 × (0 + 300) = 400 + 300 = 700.
        Assert.Equal(700.0, CDbl(Behind.Scalar("select sum(Prd_Qty * (Prd_Price + Prd_PriceSV)) from TB_Claim_Sub where CL_ID=@p0", clId)))

        Dim claims = Open(Of frm_Bil_Claim_List)(Function(m) m.btn_service_claim)
        Ui.Run(Sub() claims.Btn_Search.PerformClick())
        ' Claim rows keep a tuple in Tag whose Item1 is the claim number; rows without a Tag are
        ' skipped when looking for it.
        Dim pos = Ui.Run(Function() New Integer() {
            claims.DataGridView1.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "...").Index,
            claims.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Tag IsNot Nothing AndAlso CType(r.Tag, Tuple(Of String, String)).Item1 = clId).Index})
        Ui.ClickCell(claims.DataGridView1, pos(0), pos(1))
        Ui.Post(Sub() claims.Btn_Print.PerformClick())
        Assert.Equal("Pages: 1", Ui.ClosePreview())
        ' Delete acts on the row chosen above, and afterwards no claim lines remain for that claim
        ' number.
        Ui.Post(Sub() claims.Btn_Delete.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("ดำเนินการลบ สำเร็จ", Ui.AnswerMessage())
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from TB_Claim_Sub where CL_ID=@p0", clId)))
    End Sub

    <Fact>
    Public Sub Claim_list_shows_only_claims_of_the_users_projects_at_the_users_shop()
        Dim k = SeedHouse()
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name) values (@p0, @p1)", "PX" & k, "โครงการอื่น " & k)
        ' Three claims are seeded: A in the user's project at the user's shop, B in project PX
        ' that has no link to the user, and C in the user's project at shop S99. Only A may be
        ' listed.
        Dim claim = "insert into TB_Claim (Shop_ID, CL_ID, CL_Date, PJ_ID, Total_Price, Total_PriceSV) values (@p0, @p1, @p2, @p3, 100, 50)"
        Behind.Scalar(claim, Behind.ShopID, "CLA" & k, Today, "PJ" & k)
        Behind.Scalar(claim, Behind.ShopID, "CLB" & k, Today, "PX" & k)
        Behind.Scalar(claim, "S99", "CLC" & k, Today, "PJ" & k)
        Dim claims = Open(Of frm_Bil_Claim_List)(Function(m) m.btn_service_claim)
        Ui.Run(Sub() claims.Btn_Search.PerformClick())
        Dim ids = Ui.Run(Function() claims.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Tag IsNot Nothing).Select(Function(r) CType(r.Tag, Tuple(Of String, String)).Item1).ToList())
        Assert.Contains("CLA" & k, ids)
        Assert.DoesNotContain("CLB" & k, ids)
        Assert.DoesNotContain("CLC" & k, ids)
    End Sub

    <Fact>
    Public Sub A4_quotation_of_six_lines_prints_its_totals_below_them()
        Dim k = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim main = Behind.OpenMain()
        ' The main form's shop label is set to the test shop before the quotation is drawn.
        Ui.Run(Sub() main.StatusLbl_Shop_ID.Text = Behind.ShopID)
        ' The shop's picture position and tax id are set to fixed values for this drawing.
        Behind.Scalar("update tb_Shop set Zis_Pic_X=90, Zis_Pic_Y=90, Shop_Tax_ID='' where Shop_ID=@p0", Behind.ShopID)
        Behind.Scalar("insert into tb_Customer (Cus_ID, Cus_Name_Last) values (@p0, @p1)", "C" & k, "ลูกค้า " & k)
        Behind.Scalar("insert into tb_Myservice (Bil_ID, Shop_ID, Cus_ID, Date_Bil, EM_Name) values (@p0, @p1, @p2, @p3, @p4)", "Q" & k, Behind.ShopID, "C" & k, Today, Behind.UserName)
        ' The form is taken from the project's default form instance, and its totals and six item
        ' rows of 100.00 each are filled in directly instead of being loaded from the saved bill.
        Dim f = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.Service_Ad_New)
        Ui.Run(Sub()
                   f.txt_Bil_ID.Text = "Q" & k
                   f.Txt_Type_Vat.Text = "NonVat"
                   f.Txt_Total_Price.Text = "600"
                   f.Txt_Discount.Text = "0"
                   f.Txt_Total_Price_Vat_Next.Text = "600"
                   f.ListView1.Items.Clear()
                   For n = 1 To 6
                       f.ListView1.Items.Add(New ListViewItem({CStr(n), "", "P" & n, "ค่าบริการ " & n, "1", "", "100.00", "100.00"}))
                   Next
               End Sub)
        Dim paper = ElvoVio._0._0.My.MySettings.Default.Print_Receipt
        ' The paper setting is switched to A4 only for the drawing; the Finally block puts back
        ' the saved value even if drawing throws, so later tests see the setting as it was.
        ElvoVio._0._0.My.MySettings.Default.Print_Receipt = "กระดาษA4"
        Dim page As Bitmap
        Try
            page = Ui.DrawPage(f.PrintDocument1)
        Finally
            ElvoVio._0._0.My.MySettings.Default.Print_Receipt = paper
        End Try
        ' The totals' rules of the original and of the copy below it (the third and the seventh across the page): the number column under each stays empty.
        Dim rules = Ui.Rules(page, 60, 780)
        For Each totals In {rules(2), rules(6)}
            ' A 30 by 30 area just below each totals rule, at the left of the page, must have no
            ' ink.
            Assert.False(Ui.Inked(page, New Rectangle(60, totals + 1, 30, 30)), "an item row is drawn over the totals at " & totals)
        Next
    End Sub

    <Fact>
    Public Sub A4_service_receipt_is_drawn_for_a_shop_saved_without_a_Shop_Tax_ID()
        Dim k = Guid.NewGuid().ToString("N").Substring(0, 6)
        Behind.OpenMain()
        ' A shop as frm_Shop saves it: its tax number goes to Shop_Taxid, and Shop_Tax_ID stays NULL.
        Behind.Scalar("insert into tb_Shop (Shop_ID, Shop_Name, Shop_Phone, Zis_Pic_X, Zis_Pic_Y, Shop_Taxid) values (@p0, @p1, '021234567', 90, 90, '0105551234567')", "SV" & k, "ร้าน " & k)
        Behind.Scalar("insert into tb_Customer (Cus_ID, Cus_Name_Last) values (@p0, @p1)", "C" & k, "ลูกค้า " & k)
        ' The bill's status is taken from ServiceReceiptPrinter.ReturnedStatus, and @p3 (today)
        ' fills the receipt, bill and warranty end dates.
        Behind.Scalar("insert into tb_Myservice (Bil_ID, Shop_ID, Cus_ID, Date_Bil, Date_Rcv, EM_Name, Status_Waranty, Qty_Waranty, Date_End_Waranty, Type_Vat, Total_Price, Total_Discount, Total_Price_Next, Total_Vat, Total_Price_Vat_Next, Status_Bil) values (@p0, @p1, @p2, @p3, @p3, @p4, 'อยู่ในประกัน', 30, @p3, 'NonVat', 500, 0, 500, 0, 500, @p5)", "SR" & k, "SV" & k, "C" & k, Today, Behind.UserName, ServiceReceiptPrinter.ReturnedStatus)
        Behind.Scalar("insert into tb_Myservice_Sub (Bil_ID, Shop_ID, Prd_ID, Detail_List, Qty_List, Price_Sale, Price_Sale_Next) values (@p0, @p1, 'P1', 'ค่าซ่อม', 1, 500, 500)", "SR" & k, "SV" & k)
        ' The rows ShowPreview loads for the bill, then its page as DrawReceipt draws it.
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static
        ' LoadReceiptTable is private and static, so it is reached by reflection and called with a
        ' query, the bill id and the shop id.
        Dim load = Function(q As String) DirectCast(GetType(ServiceReceiptPrinter).GetMethod("LoadReceiptTable", flags).Invoke(Nothing, {q, "SR" & k, "SV" & k}), DataTable)
        Dim dat = load("SELECT FORMAT(TBM.Date_Rcv, 'dd MMMM yyyy', 'TH') AS Date_Rcv_TH, TBM.*, TBS.*, TBC.* FROM tb_Myservice TBM INNER JOIN tb_Shop TBS ON TBM.Shop_ID = TBS.Shop_ID INNER JOIN tb_Customer TBC ON TBM.Cus_ID = TBC.Cus_ID WHERE TBM.Bil_ID = @Bil_ID AND TBM.Shop_ID = @Shop_ID")
        Dim items = load("SELECT * FROM tb_Myservice_Sub WHERE Bil_ID = @Bil_ID AND Shop_ID = @Shop_ID")
        Dim paper = ElvoVio._0._0.My.MySettings.Default.Print_Receipt
        ElvoVio._0._0.My.MySettings.Default.Print_Receipt = "กระดาษA4"
        Dim page As Bitmap
        Try
            Using doc As New Printing.PrintDocument()
                ' The page handler passes the print event and both loaded tables to the private
                ' DrawReceipt, so the page is drawn without opening a preview.
                AddHandler doc.PrintPage, Sub(s, e) GetType(ServiceReceiptPrinter).GetMethod("DrawReceipt", flags).Invoke(Nothing, {e, dat, items})
                page = Ui.DrawPage(doc)
            End Using
        Finally
            ' Restores the user's paper setting whether or not the drawing succeeded.
            ElvoVio._0._0.My.MySettings.Default.Print_Receipt = paper
        End Try
        ' The copy below the original is drawn too.
        Assert.True(Ui.Inked(page, New Rectangle(60, 600, 700, 300)))
    End Sub
End Class
