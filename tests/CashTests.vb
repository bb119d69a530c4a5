Imports System.Reflection

<Collection("App")>
Public Class CashTests
    Public Sub New(app As AppFixture)
    End Sub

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
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(col, row)})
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
    Public Sub Daily_budget_received_is_saved_with_its_lines_and_previewed()
        Dim bill = OpenCash(Of frm_cash_income_bill)(Function(m) m.btn_cash_budget_daily)
        Ui.Post(Sub() bill.Btn_Open_create.PerformClick())
        Dim f = Ui.WaitFor(Of frm_cash_income_create)()
        Dim number = Ui.Run(Function()
                                f.DataGridView1.Rows(0).Cells(4).Value = "1,500.00"
                                ClickCell(f.DataGridView1, 0, 0)
                                f.DataGridView1.Rows(1).Cells(4).Value = "250.50"
                                f.CalculateTotal()
                                Return f.Txt_bill_Number.Text
                            End Function)
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Assert.Equal("กรุณากรอกรายการ ให้ครบทุกแถว", Ui.AnswerMessage())
        Ui.Run(Sub() f.DataGridView1.Rows(1).Cells(3).Value = "รับเพิ่ม")
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูลสำเร็จ", Ui.AnswerMessage())
        Assert.Equal("Pages: 1", ClosePreview())
        Assert.Equal(1750.5, CDbl(Behind.Scalar("select total_amount from tbl_cash_income_header where income_number=@p0", number)))
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from tbl_cash_income_detail d join tbl_cash_income_header h on h.income_id=d.income_id where income_number=@p0", number)))
    End Sub

    ''' <summary>Clicks the button cell (column captioned caption) of the grid row that shows text.</summary>
    Private Shared Sub ClickRowButton(owner As Form, text As String, caption As String)
        Ui.Run(Sub()
                   Dim g = Ui.AllControls(owner).OfType(Of DataGridView)().First()
                   Dim row = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) Convert.ToString(c.Value) = text))
                   Dim col = g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = caption)
                   ClickCell(g, row.Index, col.Index)
               End Sub)
    End Sub

    Private Shared Sub Search(box As DevExpress.XtraEditors.SearchControl, text As String)
        Ui.Run(Sub()
                   box.Text = text
                   box.PerformClick(Nothing)
               End Sub)
    End Sub

    <Fact>
    Public Sub Petty_cash_expense_for_a_house_and_supplier_is_saved_and_previewed()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim dl = New Random().Next(100000, 999999).ToString()
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name) values (@p0, @p1)", "PJ" & tag, "โครงการ " & tag)
        Behind.Scalar("insert into TB_Home (H_ID, H_Name, H_Detail, PJ_ID) values (@p0, @p1, @p2, @p3)", "H" & tag, "บ้าน " & tag, "2 ชั้น", "PJ" & tag)
        Behind.Scalar("insert into TB_Dealer (DL_ID, DL_Name, DL_Group) values (@p0, @p1, @p2)", dl, "ร้านวัสดุ " & tag, "วัสดุ")
        Dim bk = CInt(Behind.Scalar("insert into tb_Book_Bank (Book_Name, Book_Loca, Book_Status, Activate5) values (@p0, @p1, N'เปิดใช้', 1); select SCOPE_IDENTITY()", "เงินสด", "สาขา" & tag))
        Dim bill = OpenCash(Of frm_cash_expense_bill)(Function(m) m.btn_cash_budget_expense)
        Ui.Post(Sub() bill.Btn_Open_create.PerformClick())
        Dim f = Ui.WaitFor(Of frm_cash_expense_create)()
        Ui.Post(Sub() f.btn_Save.PerformClick())
        Assert.Equal("กรุณา เลือกโครงการและตัวบ้าน !", Ui.AnswerMessage())
        Ui.Post(Sub() f.txt_pj_id.PerformClick(f.txt_pj_id.Properties.Buttons(0)))
        Dim pick = Ui.WaitFor(Of frm_cash_select_project_home)()
        Search(pick.SearchControl1, tag)
        ClickRowButton(pick, "บ้าน " & tag, "เลือก")
        Ui.Post(Sub() f.txt_suplier_id.PerformClick(f.txt_suplier_id.Properties.Buttons(0)))
        Dim sup = Ui.WaitFor(Of frm_cash_select_suplier)()
        Search(sup.SearchControl1, tag)
        ClickRowButton(sup, "ร้านวัสดุ " & tag, "เลือก")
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
        Assert.Equal("Pages: 1", ClosePreview())
        Assert.Equal("2100.00|H" & tag & "|PJ" & tag & "|" & bk, CStr(Behind.Scalar("select format(total_amount,'0.00')+'|'+h_id+'|'+pj_id+'|'+mybook_id from tbl_cash_expense_header where expense_number=@p0", number)))
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from tbl_cash_expense_detail d join tbl_cash_expense_header h on h.expense_id=d.expense_id where expense_number=@p0", number)))
    End Sub
End Class
