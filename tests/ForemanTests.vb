Imports ElvoVio._0._0

<Collection("App")>
Public Class ForemanTests
    Public Sub New(app As AppFixture)
    End Sub

    ''' <summary>A project the admin may see, one house under it with a budget of two materials.</summary>
    Private Shared Function MakeHouse(Optional status As String = "ก่อสร้าง") As String
        Dim k = Guid.NewGuid().ToString("N").Substring(0, 6)
        Behind.Seed()
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name) values (@p0, @p1)", "PJ" & k, "โครงการ " & k)
        Behind.Scalar("insert into tb_User_Project (PJ_ID, Username) values (@p0, @p1)", "PJ" & k, Behind.UserName)
        Behind.Scalar("insert into TB_Home (H_ID, H_Name, PJ_ID, H_Status) values (@p0, @p1, @p2, @p3)", "H" & k, "บ้าน " & k, "PJ" & k, status)
        For Each p In {"A", "B"}
            Behind.Scalar("insert into TB_Product (P_ID, P_Name, P_GrName, P_Unit, P_Price, P_PriceS) values (@p0, @p1, @p2, @p3, 150, 20)", p & k, "วัสดุ " & p & k, "ปูน", "ถุง")
            Behind.Scalar("insert into tbl_home_budget (H_ID, HS_P_ID, HS_P_Qty, HS_P_Price) values (@p0, @p1, 10, 150)", "H" & k, p & k)
        Next
        If CInt(Behind.Scalar("select count(*) from tb_User_Account where Classified=@p0", "หัวหน้าควบคุมงาน")) = 0 Then
            Behind.Scalar("insert into tb_User_Account (Username, Shop_ID, FirstName, LastName, Classified) values (@p0, @p1, @p2, @p3, @p4)", "boss", Behind.ShopID, "หัวหน้า", "ช่าง", "หัวหน้าควบคุมงาน")
        End If
        Return k
    End Function

    ''' <summary>Opens the foreman dashboard from the menu, picks the house's project and clicks the house.</summary>
    Private Shared Function OpenHouse(k As String) As frm_Project_Main
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_forman.Expanded = True)
        Ui.ClickElement(main, main.btn_menu_forman)
        Dim dash = Ui.WaitFor(Of frm_Project_Main)()
        Ui.Run(Sub()
                   dash.Txt_Search_Project.Text = "โครงการ " & k
                   dash.Btn_Search_Project.PerformClick()
                   dash.FlowLayoutPanel1.Controls.Cast(Of Button)().Single(Function(b) b.Name = "PJ" & k).PerformClick()
                   dash.FlowLayoutPanel2.Controls.Cast(Of Button)().Single(Function(b) b.Name = "H" & k).PerformClick()
               End Sub)
        Return dash
    End Function

    ''' <summary>Waits until a dialog has closed, so its owner takes clicks again.</summary>
    Private Shared Sub Closed(f As Form)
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
        Assert.True(Ui.Run(Function() dash.Btn_Open1.Enabled AndAlso dash.Btn_Open3_Edit_Status.Enabled AndAlso dash.btn_Home_inspection.Enabled))
    End Sub

    <Fact>
    Public Sub Requisition_from_the_dashboard_saves_header_and_lines()
        Dim k = MakeHouse()
        Dim dash = OpenHouse(k)
        Ui.Post(Sub() dash.Btn_Open1.PerformClick())
        Dim mr = Ui.WaitFor(Of frm_MR_Create_bill)()
        Ui.Post(Sub() mr.btn_open_ad.PerformClick())
        Dim sel = Ui.WaitFor(Of frm_MR_Select_prd)()
        Ui.Run(Sub()
                   For Each r As DataGridViewRow In sel.DataGridView1.Rows
                       r.Cells(10).Value = "3"
                       r.Cells(11).Value = True
                   Next
               End Sub)
        Ui.Post(Sub() sel.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Closed(sel)
        Ui.Run(Sub()
                   mr.combo_approved_by.Text = "หัวหน้า ช่าง"
                   mr.DateTimePicker2_request_date.Value = Today.AddDays(1)
               End Sub)
        Ui.Post(Sub() mr.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", ClosePreview())
        Dim id = Behind.Scalar("select mr_id from tbl_MR_Header where h_id=@p0", "H" & k)
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from tbl_MR_item where mr_id=@p0 and quantity=3", id)))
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

    ''' <summary>Waits for the print preview, returns its page line ("Pages: n" or the error) and closes it.</summary>
    Private Shared Function ClosePreview() As String
        Dim p = Ui.WaitFor(Of frm_Repot_Print_Preview)()
        Return Ui.Run(Function()
                          Dim info = Ui.AllControls(p).OfType(Of ToolStrip)().SelectMany(Function(b) b.Items.Cast(Of ToolStripItem)()).First(Function(i) i.Name = "PageInfo").Text
                          p.Close()
                          Return info
                      End Function)
    End Function
End Class
