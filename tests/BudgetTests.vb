' Tests the cost-budget menu of Frm_main end to end. Each test fills the program's own forms,
' clicks their buttons and answers the message boxes they raise, then checks both the message
' texts and the rows left in the catalog through Behind.Scalar. Every test takes a fresh
' six-character tag from a Guid and puts it in the codes and names it makes, so searching for the
' tag picks out its own rows in the one shared catalog. Open, Click and Answer carry a click
' together with its replies; RowOf and GridCell turn shown cell text into row and column indexes;
' SeedHouses and SeedProduct write master rows directly. The withdrawal tests share the default
' frm_Cut_Stock_ad and clear its ListView1 before or after use.
Imports System.Drawing

''' <summary>Cost budget and master data (menu 4. งบต้นทุน): projects, materials, houses, house budgets.</summary>
<Collection("App")>
Public Class BudgetTests
    Private ReadOnly main As Frm_main

    ''' <summary>
    ''' xUnit makes a new instance for every test, so this runs before each one. Ui.CloseDialogs is
    ''' called first. OpenMain seeds the catalog only once and shows Frm_main only while it is
    ''' hidden. The budget menu group is then expanded before any of its buttons is clicked.
    ''' </summary>
    Public Sub New(app As AppFixture)
        Ui.CloseDialogs()
        main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_budget.Expanded = True)
    End Sub

    ''' <summary>
    ''' Passes Frm_main and the menu element to Ui.ClickElement, then returns the form of type T
    ''' that Ui.WaitFor(Of T) yields, for example frm_Project_List after btn_manage_project.
    ''' </summary>
    Private Function Open(Of T As Form)(element As Object) As T
        Ui.ClickElement(main, element)
        Return Ui.WaitFor(Of T)()
    End Function

    ''' <summary>Clicks a button that asks something; answers each message in turn and returns their texts.</summary>
    Private Function Click(button As Object, ParamArray answers() As String) As String()
        ' done is set in Finally, so the wait in Answer ends even when the handler throws. answers
        ' holds one reply for each message box the click is expected to raise, in order, typically
        ' "Yes" to the confirmation and then "OK" to the result. With no answers, the click is
        ' only waited on.
        Dim done As New Threading.ManualResetEvent(False)
        Ui.Post(Sub()
                    Try
                        button.PerformClick()
                    Finally
                        done.Set()
                    End Try
                End Sub)
        Return Answer(done, answers)
    End Function

    ''' <summary>Answers the messages in turn, then waits until the click that raised them has returned.</summary>
    Private Function Answer(click As Threading.WaitHandle, ParamArray answers() As String) As String()
        ' ToArray forces every Ui.AnswerMessage call before WaitOne runs. Select alone is lazy, so
        ' without ToArray the wait would start while the click still sat at its first modal
        ' message, and it would fail after 20 seconds. The returned texts line up with answers. If
        ' the click raises more messages than replies were given, it never returns and the
        ' assertion fails on the timeout.
        Dim texts = answers.Select(Function(a) Ui.AnswerMessage(a)).ToArray()
        Assert.True(click.WaitOne(20000), "the click did not return")
        Return texts
    End Function

    ''' <summary>
    ''' Compares CStr of the cell in column col with value and returns the first matching row's
    ''' index. When no row matches, the failure message lists every value in that column, showing
    ''' what the grid held at that moment.
    ''' </summary>
    Private Function RowOf(grid As DataGridView, col As Integer, value As String) As Integer
        Dim r = Ui.Run(Function() grid.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(x) CStr(x.Cells(col).Value) = value))
        Assert.True(r IsNot Nothing, value & " not among: " & String.Join(", ", Ui.Run(Function() grid.Rows.Cast(Of DataGridViewRow)().Select(Function(x) CStr(x.Cells(col).Value)).ToArray())))
        Return r.Index
    End Function
    ''' <summary>The inner grid of a DevExpress grid, the row whose field shows value, and the column of another field.</summary>
    Private Function GridCell(gc As DevExpress.XtraGrid.GridControl, field As String, value As String, Optional column As String = Nothing) As Tuple(Of DataGridView, Integer, Integer)
        Return Ui.Run(Function()
                          Dim g = Ui.AllControls(gc).OfType(Of DataGridView)().First()
                          Dim colOf = Function(n As String) g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) TypeOf c.Tag Is DevExpress.XtraGrid.Columns.GridColumn AndAlso CType(c.Tag, DevExpress.XtraGrid.Columns.GridColumn).FieldName = n).Index
                          Dim key = colOf(field)
                          Dim row = g.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(key).FormattedValue) = value).Index
                          Return Tuple.Create(g, row, colOf(If(column, field)))
                      End Function)
    End Function

    ''' <summary>
    ''' Sets the text and presses the control's first SearchButton in one step, so the list narrows
    ''' to the tag before GridCell takes the first row matching a name.
    ''' </summary>
    Private Sub Search(box As DevExpress.XtraEditors.SearchControl, text As String)
        Ui.Run(Sub()
                   box.Text = text
                   box.PerformClick(box.Properties.Buttons.OfType(Of DevExpress.XtraEditors.Repository.SearchButton)().First())
               End Sub)
    End Sub

    ''' <summary>A project with two houses, made behind the forms; returns the houses' ids.</summary>
    Private Function SeedHouses(tag As String) As String()
        ' Writes project PJ-tag and houses H-tag-1 and H-tag-2, named บ้าน 1 and บ้าน 2 with the
        ' detail แบบ tag. The budget test later waits for txt_home to read "บ้าน 1 แบบ tag", the
        ' name and detail joined by a space.
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name, PJ_FM_Name, PJ_Money1) values (@p0, @p1, @p2, 0)", "PJ-" & tag, "โครงการ " & tag, "ผู้ดูแล")
        For Each h In {"1", "2"}
            Behind.Scalar("insert into TB_Home (PJ_ID, H_ID, H_Name, H_Detail, H_Price_Sale) values (@p0, @p1, @p2, @p3, 0)", "PJ-" & tag, "H-" & tag & "-" & h, "บ้าน " & h, "แบบ " & tag)
        Next
        Return {"H-" & tag & "-1", "H-" & tag & "-2"}
    End Function

    Private Function SeedProduct(id As String, group As String, price As Decimal, labour As Decimal) As String
        ' @p3 is used twice, so P_Price_max equals P_Price, while labour goes to P_PriceS. The
        ' budget totals count each unit at P_Price + P_PriceS, for example 100 + 10 = 110 for the
        ' first material.
        Behind.Scalar("insert into TB_Product (P_ID, P_Name, P_GrName, P_Unit, P_Price, P_PriceS, P_Price_max, P_ON_OFF) values (@p0, @p1, @p2, N'ชิ้น', @p3, @p4, @p3, N'เปิดใช้งาน')", id, "วัสดุ " & id, group, price, labour)
        Return id
    End Function


    <Fact>
    Public Sub Projects_are_added_edited_and_deleted()
        Dim book = "B" & Guid.NewGuid().ToString("N").Substring(0, 6)
        ' The account is inserted first because the project form lists it in Combo_Book_Name as
        ' Book_Name and Book_Loca joined by a space, for example "บัญชีงบ Babc123 สาขา".
        Behind.Scalar("insert into TB_Book_Bank (Book_ID, Book_Name, Book_Loca) values (@p0, @p1, @p2)", book, "บัญชีงบ " & book, "สาขา")
        Dim list = Open(Of frm_Project_List)(main.btn_manage_project)
        Ui.Post(Sub() list.Btn_Open.PerformClick())
        Dim ad = Ui.WaitFor(Of frm_Project_ad)()
        Dim ids As New List(Of String)
        For Each name In {"โครงการ A " & book, "โครงการ B " & book}
            Ui.Run(Sub()
                       ' A code is generated only while the box is empty, so the loop works
                       ' whether or not the form fills in the next code after a save.
                       If ad.Txt_Project_ID.Text = "" Then ad.genarate_ID_Auto()
                       ad.Txt_Project_Name.Text = name
                       ad.Txt_Project_Address.Text = "ถนนทดสอบ"
                       ad.Txt_Floman_Name.Text = "ผู้ดูแล " & book
                       ad.Txt_Floman_Address.Text = "บ้าน"
                       ad.Txt_Floman_Phone.Text = "0800000000"
                       ad.Txt_Floman_Email.Text = "a@b.c"
                       ad.Txt_Floman_LineID.Text = "line"
                       ad.Combo_Book_Name.Focus()
                       ad.Combo_Book_Name.SelectedItem = "บัญชีงบ " & book & " สาขา"
                       ad.Txt_Project_Money1.Text = "1000000"
                       ad.Txt_Project_Money2.Text = "200000"
                       ad.Combo_category.Text = "บ้านเดี่ยว"
                   End Sub)
            ids.Add(Ui.Run(Function() ad.Txt_Project_ID.Text))
            Assert.Equal({"คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "เพิ่มข้อมูล สำเร็จ"}, Click(ad.btn_Save, "Yes", "OK"))
        Next
        ' A required field left empty is refused with its message.
        Ui.Run(Sub() ad.genarate_ID_Auto())
        ' The name box is not filled on this pass, so with a fresh code the save stops at the
        ' project-name check. Only OK is answered because no confirmation comes first.
        Assert.Equal({"กรุณา ใส่ข้อมูล ชื่อโครงการ !"}, Click(ad.btn_Save, "OK"))
        Ui.CloseDialog(ad)
        ' The two saves must have produced different codes, and counting by PJ_BookID shows that
        ' both projects stored the chosen account's Book_ID.
        Assert.NotEqual(ids(0), ids(1))
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from TB_Project where PJ_BookID=@p0", book)))

        ' Edit the first through the row's "..." menu.
        Ui.ClickCell(list.DataGridView1, 0, RowOf(list.DataGridView1, 2, ids(0)))
        ' Column 0 is the row's "..." cell and column 2 holds the project code. Btn_Edit is
        ' checked as enabled before the click, so a failure points at the selection rather than at
        ' the edit form.
        Ui.Run(Sub() Assert.True(list.Btn_Edit.Enabled))
        Ui.Post(Sub() list.Btn_Edit.PerformClick())
        ad = Ui.WaitFor(Of frm_Project_ad)()
        Ui.Run(Sub() ad.Txt_Project_Name.Text = "โครงการ A2 " & book)
        Assert.Equal({"คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "แก้ไขข้อมูล สำเร็จ"}, Click(ad.btn_Save, "Yes", "OK"))
        Assert.Equal("โครงการ A2 " & book, Behind.Scalar("select PJ_Name from TB_Project where PJ_ID=@p0", ids(0)))

        ' Delete the second.
        Ui.ClickCell(list.DataGridView1, 0, RowOf(list.DataGridView1, 2, ids(1)))
        ' Only the second text, the success message, is checked; the first is the confirmation
        ' answered with Yes.
        Assert.Equal("ลบข้อมูล สำเร็จ", Click(list.Btn_Delete, "Yes", "OK")(1))
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from TB_Project where PJ_ID=@p0", ids(1))))
    End Sub

    <Fact>
    Public Sub Materials_are_added_renamed_by_group_edited_and_deleted()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim list = Open(Of frm_Product_List)(main.btn_manage_product)
        Ui.Post(Sub() list.Btn_Open.PerformClick())
        Dim ad = Ui.WaitFor(Of frm_Product_ad)()
        Dim ids As New List(Of String)
        For Each name In {"ปูน " & tag, "ทราย " & tag}
            Ui.Run(Sub()
                       ad.Txt_Prd_Name.Text = name
                       ad.Txt_Prd_GroupName.Text = "กลุ่ม " & tag
                       ad.Txt_Prd_Unit.Text = "ถุง"
                       ad.Txt_Prd_Bran.Text = "ตรา " & tag
                       ad.Txt_Prd_Price_Cos.Text = "120.50"
                       ad.Txt_Prd_Price_Cos_max.Text = "130"
                       ad.Txt_Prd_Price_Sale.Text = "15"
                   End Sub)
            ' No code is typed: the test reads the code the form already shows and keeps it to
            ' find the row later.
            ids.Add(Ui.Run(Function() ad.Txt_Prd_ID.Text))
            Assert.Equal({"คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "เพิ่มข้อมูล สำเร็จ"}, Click(ad.btn_Save, "Yes", "OK"))
        Next
        ' A code already used is refused.
        Ui.Run(Sub()
                   ad.Txt_Prd_ID.Text = ids(0)
                   ad.Txt_Prd_Name.Text = "ซ้ำ"
                   ad.Txt_Prd_GroupName.Text = "กลุ่ม " & tag
                   ad.Txt_Prd_Unit.Text = "ถุง"
                   ad.Txt_Prd_Bran.Text = "ตรา"
               End Sub)
        ' ids(0) is already stored, so the save is refused at once with a single OK and no
        ' confirmation.
        Assert.Equal({"รหัสซ้ำ คุณไม่สามารถเพิ่ม ID ซ้ำกันได้ !"}, Click(ad.btn_Save, "OK"))
        ' Rename the group of both.
        Ui.Post(Sub() ad.btn_edit_groupName.PerformClick())
        ' The count after the rename expects both materials of กลุ่ม tag to have moved to หมวด
        ' tag.
        Dim rename = Ui.WaitFor(Of frm_Group_ieditName)()
        Ui.Run(Sub()
                   rename.Combo_GroupName_Old.Text = "กลุ่ม " & tag
                   rename.Combo_GroupName_New.Text = "หมวด " & tag
               End Sub)
        Assert.Equal({"คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "แก้ไขชื่อหมวดหมู่สำเร็จ"}, Click(rename.Btn_Save, "Yes", "OK"))
        Ui.CloseDialog(ad)
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from TB_Product where P_GrName=@p0", "หมวด " & tag)))

        ' Edit the first from the list's edit column; its stored minimum stays.
        Behind.Scalar("update TB_Product set P_Qty_Min=5 where P_ID=@p0", ids(0))
        ' The list is reloaded after the direct update, so its rows match the catalog before
        ' column 9, the edit cell, is clicked.
        Ui.Run(Sub() list.Btn_Search.PerformClick())
        Ui.ClickCell(list.DataGridView1, 9, RowOf(list.DataGridView1, 2, ids(0)))
        ad = Ui.WaitFor(Of frm_Product_ad)()
        Assert.Equal("120.50", Ui.Run(Function() ad.Txt_Prd_Price_Cos.Text))
        Ui.Run(Sub() ad.Txt_Prd_Price_Cos.Text = "99")
        Assert.Equal({"คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "แก้ไขข้อมูล สำเร็จ"}, Click(ad.btn_Save, "Yes", "OK"))
        Assert.Equal(99D, CDec(Behind.Scalar("select P_Price from TB_Product where P_ID=@p0", ids(0))))
        Assert.Equal(5, CInt(Behind.Scalar("select P_Qty_Min from TB_Product where P_ID=@p0", ids(0))))
        ' Column 6 of the list shows the new cost as 99.00, so the list was reloaded after the
        ' edit and formats the value with two decimals.
        Assert.Equal("99.00", Ui.Run(Function() CStr(list.DataGridView1.Rows(RowOf(list.DataGridView1, 2, ids(0))).Cells(6).Value)))

        ' Delete the second from the delete column.
        Assert.Equal({"คุณต้องการลบข้อมูล หมายเลข ID   " & ids(1) & " " & vbNewLine & vbNewLine & " ชื่อ   ทราย " & tag & "   ใช่หรือไม่ ?", "ลบข้อมูล สำเร็จ"},
                     Answer(Ui.ClickCell(list.DataGridView1, 10, RowOf(list.DataGridView1, 2, ids(1))), "Yes", "OK"))
        ' The confirmation compared just above spells out the code and the material name with the
        ' form's exact spacing and two line breaks. Ui.ClickCell's result goes straight to Answer,
        ' which waits on it just as it waits on Click's event.
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from TB_Product where P_ID=@p0", ids(1))))
    End Sub

    <Fact>
    Public Sub Houses_are_added_to_a_chosen_project_edited_and_deleted()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' Only the project is made behind the form; the houses are entered through frm_Home_ad
        ' after the project is picked.
        Behind.Scalar("insert into TB_Project (PJ_ID, PJ_Name, PJ_FM_Name, PJ_Money1) values (@p0, @p1, @p2, 0)", "PJ-" & tag, "โครงการ " & tag, "ผู้ดูแล")
        Dim list = Open(Of frm_Home_List)(main.btn_manage_home)
        Ui.Post(Sub() list.Btn_Open_adHome.PerformClick())
        Dim ad = Ui.WaitFor(Of frm_Home_ad)()
        ' Pick the project in frm_Project_Select.
        Ui.Post(Sub() ad.Btn_Search_Project.PerformClick())
        Dim pick = Ui.WaitFor(Of frm_Project_Select)()
        ' Clicks column 6 of frm_Project_Select on the row whose column 1 holds PJ-tag. One Yes is
        ' answered, and the house form must then show the project's name.
        Answer(Ui.ClickCell(pick.DataGridView1, 6, RowOf(pick.DataGridView1, 1, "PJ-" & tag)), "Yes")
        Assert.Equal("โครงการ " & tag, Ui.Run(Function() ad.Txt_Project_Name.Text))
        Dim ids As New List(Of String)
        ' A1 is entered twice, and the third pass hits the rule that one project holds a house
        ' name only once. ids therefore ends with three codes while only two houses are stored.
        For Each name In {"A1", "A2", "A1"}
            Ui.Run(Sub()
                       If ad.Txt_Home_ID.Text = "" Then ad.genarate_ID_Auto()
                       ad.Txt_Home_Name.Text = name
                       ad.Txt_Home_Detail.Text = "แบบ " & tag
                       For Each t In {ad.Txt_Add1, ad.Txt_Add2, ad.Txt_Add3, ad.Txt_Add4, ad.Txt_Add5, ad.Txt_Add6, ad.Txt_Add7}
                           t.Text = "ที่อยู่"
                       Next
                       ad.Txt_Post_ID.Text = "10200"
                       ad.Txt_H_Price_Sale.Text = "2500000"
                       ' Only A2 gets a picture, 40 by 30. Its stored H_Pic, read back through
                       ' ids(1), must be 250 by 250.
                       If name = "A2" Then ad.PictureBox1.Image = New Bitmap(40, 30)
                   End Sub)
            ids.Add(Ui.Run(Function() ad.Txt_Home_ID.Text))
            If ids.Count = 3 Then
                ' The same house name twice in one project is refused.
                Assert.Equal({"ชื่อบ้านซ้ำ คุณไม่สามารถเพิ่ม ชื่อบ้าน ซ้ำกันได้ !"}, Click(ad.btn_Save, "OK"))
            Else
                Assert.Equal({"คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "เพิ่มข้อมูล สำเร็จ"}, Click(ad.btn_Save, "Yes", "OK"))
            End If
        Next
        Ui.CloseDialog(ad)
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from TB_Home where PJ_ID=@p0", "PJ-" & tag)))
        Using img = Image.FromStream(New IO.MemoryStream(CType(Behind.Scalar("select H_Pic from TB_Home where H_ID=@p0", ids(1)), Byte())))
            Assert.Equal(New Size(250, 250), img.Size)
        End Using

        ' Edit the first through the grid's edit button and its menu.
        Search(list.SearchControl1, tag)
        ' The grid is searched for the tag first, so the first row showing A1 can only belong to
        ' this project.
        Dim c = GridCell(list.GridControl1, "H_Name", "A1", "btn_edit")
        Ui.ClickCell(c.Item1, c.Item3, c.Item2)
        Ui.Run(Sub() Assert.True(list.Btn_Edit_home.Enabled))
        Ui.Post(Sub() list.Btn_Edit_home.PerformClick())
        ad = Ui.WaitFor(Of frm_Home_ad)()
        Ui.Run(Sub()
                   ' The stored 2500000 comes back with thousands separators and two decimals.
                   Assert.Equal("2,500,000.00", ad.Txt_H_Price_Sale.Text)
                   ad.Txt_Home_Detail.Text = "แบบใหม่ " & tag
               End Sub)
        Assert.Equal("แก้ไขข้อมูล สำเร็จ", Click(ad.btn_Save, "Yes", "OK")(1))
        Assert.Equal("แบบใหม่ " & tag, Behind.Scalar("select H_Detail from TB_Home where H_ID=@p0", ids(0)))

        ' Delete the second, with its budget.
        Behind.Scalar("insert into tbl_home_budget (H_ID, HS_P_ID, HS_P_Qty) values (@p0, 'P-x', 1)", ids(1))
        ' The budget line just inserted uses P-x, a code that no TB_Product row has. The final
        ' count expects deleting A2 to remove that line as well.
        c = GridCell(list.GridControl1, "H_Name", "A2", "btn_edit")
        Ui.ClickCell(c.Item1, c.Item3, c.Item2)
        Assert.Equal("ลบข้อมูล สำเร็จ", Click(list.Btn_Delete_home, "Yes", "OK")(1))
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from TB_Home where H_ID=@p0", ids(1))))
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from tbl_home_budget where H_ID=@p0", ids(1))))
    End Sub

    <Fact>
    Public Sub A_house_budget_is_built_edited_trimmed_and_copied_from_another_house()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim homes = SeedHouses(tag)
        ' Three materials in one group, with price and labour of 100 and 10, 50 and 5, and 20 and
        ' 0. House 2 gets 4 of the third at 20 each, and that line is copied into house 1 at the
        ' end.
        Dim p1 = SeedProduct("P-" & tag & "-1", "กลุ่ม " & tag, 100, 10)
        Dim p2 = SeedProduct("P-" & tag & "-2", "กลุ่ม " & tag, 50, 5)
        Dim p3 = SeedProduct("P-" & tag & "-3", "กลุ่ม " & tag, 20, 0)
        Behind.Scalar("insert into tbl_home_budget (H_ID, HS_P_ID, HS_P_Qty, HS_P_Price, HS_P_PriceS) values (@p0, @p1, 4, 20, 0)", homes(1), p3)
        Dim budget = Open(Of frm_Home_budget)(main.btn_home_budget)
        Search(budget.SearchControl1, tag)
        Dim c = GridCell(budget.GridControl1, "H_Name", "บ้าน 1")
        Ui.ClickCell(c.Item1, c.Item3, c.Item2)
        ' Waits until the budget form itself shows house 1's name and detail, so the rows below
        ' belong to that house.
        Ui.WaitFor(Function(f) f Is budget AndAlso budget.txt_home.Text = "บ้าน 1 แบบ " & tag)

        ' Add two materials: tick them in frm_Home_cost_select_prd with quantities.
        Ui.ClickCell(budget.DataGridView1, 1, 0)
        Ui.Post(Sub() budget.btn_ad_prdCheck.PerformClick())
        Dim pick = Ui.WaitFor(Of frm_Home_cost_select_prd)()
        Search(pick.SearchControl2, tag)
        ' Column 5 takes the quantity and column 9 the tick. Ticking 3 of the first and 10 of the
        ' second makes the confirmation count ( 2 ) lines.
        For Each p In {Tuple.Create(p1, "3"), Tuple.Create(p2, "10")}
            Dim r = RowOf(pick.DataGridView1, 2, p.Item1)
            Ui.Run(Sub()
                       pick.DataGridView1.Rows(r).Cells(5).Value = p.Item2
                       pick.DataGridView1.Rows(r).Cells(9).Value = True
                   End Sub)
        Next
        Assert.Equal({"คุณต้องการบันทึกรายการ ( 2 ) ใช่หรือไม่ ?", "บันทึกรายการสำเร็จ"}, Click(pick.Btn_Save, "Yes", "OK"))
        ' 3 x (100 + 10) + 10 x (50 + 5) = 880
        Assert.Equal("880.00", Ui.Run(Function() CStr(budget.DataGridView1.Rows(RowOf(budget.DataGridView1, 5, "ยอดรวมสุทธิ")).Cells(8).Value)))

        ' Edit the quantity of the first.
        Ui.ClickCell(budget.DataGridView1, 1, RowOf(budget.DataGridView1, 4, p1))
        ' The line is picked by column 4, the material code, and the quantity form must start from
        ' the stored 3.
        Ui.Post(Sub() budget.Btn_Open_editQty.PerformClick())
        Dim qty = Ui.WaitFor(Of frm_Home_cost_edit_qty)()
        Assert.Equal("3", Ui.Run(Function() qty.txt_old_qty.Text))
        Ui.Run(Sub() qty.txt_new_qty.Text = "5")
        Assert.Equal("แก้ไขจำนวนและราคาสำเร็จ", Click(qty.Btn_Save, "Yes", "OK")(1))
        ' House 1's line for the first material now holds 5, and the copy at the end keeps it.
        Assert.Equal(5, CInt(Behind.Scalar("select HS_P_Qty from tbl_home_budget where H_ID=@p0 and HS_P_ID=@p1", homes(0), p1)))

        ' Delete the second.
        Ui.ClickCell(budget.DataGridView1, 1, RowOf(budget.DataGridView1, 4, p2))
        ' After this delete, house 1 holds only 5 of the first material: 5 x 110 = 550.
        Assert.Equal("ดำเนินการลบ สำเร็จ", Click(budget.Btn_Delete, "Yes", "OK")(1))

        ' Copy the other house's budget into this one.
        Ui.ClickCell(budget.DataGridView1, 1, 0)
        Ui.Post(Sub() budget.btn_ad_prdFormhome.PerformClick())
        Dim from = Ui.WaitFor(Of frm_Home_cost_form_home)()
        Search(from.SearchControl1, tag)
        c = GridCell(from.GridControl1, "H_Name", "บ้าน 2", "SelectButton")
        ' House 2 has only its one line of the third material, hence "1 รายการ". The total that
        ' follows shows this line is added beside house 1's line rather than replacing it.
        Assert.Equal({"คุณต้องการคัดลอกข้อมูลจาก บ้าน 2 ไปยัง บ้าน 1 ใช่หรือไม่ ?", "คัดลอกข้อมูลสำเร็จ 1 รายการ"},
                     Answer(Ui.ClickCell(c.Item1, c.Item3, c.Item2), "Yes", "OK"))
        ' 5 x (100 + 10) + 4 x 20 = 630
        Assert.Equal("630.00", Ui.Run(Function() CStr(budget.DataGridView1.Rows(RowOf(budget.DataGridView1, 5, "ยอดรวมสุทธิ")).Cells(8).Value)))
    End Sub

    <Fact>
    Public Sub New_codes_follow_the_highest_number_not_the_highest_text()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' These are the RowsID and Line_ID values 999999990 and 1000000000. As text, "999999990"
        ' sorts above "1000000000", so only a numeric maximum leads to 1000000001 for all three
        ' codes.
        For Each n In {999999990, 1000000000}
            Behind.Scalar("insert into TB_Project (RowsID, PJ_ID, PJ_Name) values (@p0, @p1, @p2)", n, "PJ-" & tag & n, "นับ " & tag)
            Behind.Scalar("insert into TB_Home (RowsID, PJ_ID, H_ID, H_Name) values (@p0, @p1, @p2, @p3)", n, "PJ-" & tag & n, "H-" & tag & n, "นับ")
            Behind.Scalar("insert into TB_Product (Line_ID, P_ID, P_Name, P_Price, P_PriceS, P_Price_max) values (@p0, @p1, @p2, 0, 0, 0)", n, "P-" & tag & n, "นับ")
        Next
        ' The three add forms' default instances are used without being shown. genarate_ID_Auto
        ' fills each code box, and all three are read back in one call.
        Dim codes = Ui.Run(Function()
                               Dim f = ElvoVio._0._0.My.MyProject.Forms
                               f.frm_Project_ad.genarate_ID_Auto()
                               f.frm_Home_ad.genarate_ID_Auto()
                               f.frm_Product_ad.genarate_ID_Auto()
                               Return {f.frm_Project_ad.Txt_Project_ID.Text, f.frm_Home_ad.Txt_Home_ID.Text, f.frm_Product_ad.Txt_Prd_ID.Text}
                           End Function)
        Assert.EndsWith("-1000000001", codes(0))
        Assert.EndsWith("-1000000001", codes(1))
        ' Project and house codes only have to end in -1000000001, while the material code must be
        ' exactly P followed by the number.
        Assert.Equal("P1000000001", codes(2))
    End Sub

    <Fact>
    Public Sub Records_in_use_are_not_deleted()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim homes = SeedHouses(tag)
        Dim p1 = SeedProduct("P-" & tag & "-1", "กลุ่ม " & tag, 100, 10)
        ' House 1 budgets 6 units of p1 at 100 + 10, and a requisition on the same house takes 2
        ' of them. SCOPE_IDENTITY returns the new header id, converted with CInt for mr_id.
        Behind.Scalar("insert into tbl_home_budget (H_ID, HS_P_ID, HS_P_Qty, HS_P_Price, HS_P_PriceS) values (@p0, @p1, 6, 100, 10)", homes(0), p1)
        Dim mr = Behind.Scalar("insert into tbl_MR_Header (h_id) values (@p0); select SCOPE_IDENTITY()", homes(0))
        Behind.Scalar("insert into tbl_MR_item (mr_id, product_id, quantity, unit_price, unit_service_cost) values (@p0, @p1, 2, 100, 10)", CInt(mr), p1)
        Const inUse = "ข้อมูลนี้ถูกนำเอาไปใช้แล้ว ไม่สามารถดำเนินการได้ !"

        ' A project that has houses.
        Dim projects = Open(Of frm_Project_List)(main.btn_manage_project)
        Ui.Run(Sub()
                   projects.txt_Search.Text = tag
                   projects.Btn_Search.PerformClick()
               End Sub)
        Ui.ClickCell(projects.DataGridView1, 0, RowOf(projects.DataGridView1, 2, "PJ-" & tag))
        ' Deleting a project that still has houses is refused with the single in-use message: one
        ' OK and no confirmation.
        Assert.Equal({inUse}, Click(projects.Btn_Delete, "OK"))

        ' A material on a requisition.
        Dim materials = Open(Of frm_Product_List)(main.btn_manage_product)
        Ui.Run(Sub()
                   materials.txt_Search.Text = tag
                   materials.Btn_Search.PerformClick()
               End Sub)
        ' Column 10, the material's delete cell, gives the same refusal because a requisition line
        ' holds the material.
        Assert.Equal({inUse}, Answer(Ui.ClickCell(materials.DataGridView1, 10, RowOf(materials.DataGridView1, 2, p1)), "OK"))
        ' The lists stay open as tabs: leave them unfiltered for the other tests.
        Ui.Run(Sub()
                   projects.txt_Search.Text = "" : projects.Btn_Search.PerformClick()
                   materials.txt_Search.Text = "" : materials.Btn_Search.PerformClick()
               End Sub)

        ' A budget line already requisitioned; the screen shows what was requisitioned against it.
        Dim budget = Open(Of frm_Home_budget)(main.btn_home_budget)
        Search(budget.SearchControl1, tag)
        Dim c = GridCell(budget.GridControl1, "H_Name", "บ้าน 1")
        ' Selecting the house raises no message, so the click's handle is waited on directly
        ' instead of going through Answer.
        Ui.ClickCell(c.Item1, c.Item3, c.Item2).WaitOne(20000)
        Dim r = RowOf(budget.DataGridView1, 4, p1)
        ' Columns 7 to 10 are compared against 6 and 6 x (100 + 10) = 660.00, then the
        ' requisitioned 2 and 2 x 110 = 220.00.
        Assert.Equal({"6", "660.00", "2", "220.00"}, Ui.Run(Function() {7, 8, 9, 10}.Select(Function(i) CStr(budget.DataGridView1.Rows(r).Cells(i).Value)).ToArray()))
        Ui.ClickCell(budget.DataGridView1, 1, r).WaitOne(20000)
        ' This refusal text differs from the in-use message. The three counts after it show that
        ' none of the three attempts deleted anything.
        Assert.Equal({"รายการนี้มีการเบิกไปใช้งานแล้ว ไม่สามารถลบได้"}, Click(budget.Btn_Delete, "OK"))
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from TB_Project where PJ_ID=@p0", "PJ-" & tag)))
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from TB_Product where P_ID=@p0", p1)))
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from tbl_home_budget where H_ID=@p0", homes(0))))
    End Sub

    <Fact>
    Public Sub Withdrawal_of_a_material_from_a_slot_listed_for_another_adds_its_own_line()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        ' SCOPE_IDENTITY gives the new slot's id. It is used as text for P_Location and in the
        ' list lines.
        Dim lt = CStr(Behind.Scalar("insert into TB_Location_Store (PST1, PST7, PSTLimit) values ('A', @p0, 100); select SCOPE_IDENTITY()", tag))
        For Each p In {"M1-" & tag, "M2-" & tag}
            Behind.Scalar("insert into TB_Product (Line_ID, P_ID, P_Name, P_Unit, P_Price, P_PriceS, P_Price_max) values (0, @p0, @p0, 'ถุง', 0, 0, 0)", p)
            Behind.Scalar("insert into TB_In_Out_Sub (P_ID, P_Location, P_Lotid, P_Qtyin, P_Qtyout, P_Status) values (@p0, @p1, 'L1', 10, 0, 'รับเข้า')", p, lt)
        Next
        Dim cut = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_Cut_Stock_ad)
        ' A line put straight into the withdrawal list. Its subitems are row number, code, name,
        ' slot id, slot name, quantity 3.00, unit, lot, unit price 5.00 and total 15.00; the check
        ' below reads subitems 1 and 5.
        Ui.Run(Sub() cut.ListView1.Items.Add(New ListViewItem({"1", "M1-" & tag, "M1-" & tag, lt, "A-" & tag, "3.00", "ถุง", "L1", "5.00", "15.00"})))
        ' ShowDialog does not return until the dialog closes, so the test does not wait on this
        ' call and takes the dialog from Ui.WaitFor instead.
        Ui.Post(Sub() ElvoVio._0._0.My.MyProject.Forms.frm_Product_Select_ad_Cut.ShowDialog())
        Dim pick = Ui.WaitFor(Of frm_Product_Select_ad_Cut)()
        Ui.Run(Sub()
                   pick.Txt_Prd_ID.Text = "M2-" & tag
                   pick.Txt_Lot_ID.Text = "L1"
                   pick.Txt_P_LT_ID.Text = lt
                   pick.Txt_P_LT_Name.Text = "A-" & tag
                   pick.Txt_Qty.Text = "2"
                   pick.Txt_Price.Text = "5"
               End Sub)
        ' The slot already holds the other material's line: no merge question, a line of its own.
        Click(pick.btn_OK)
        ' Click was given no answers, so any merge question would have stayed open and failed the
        ' 20-second wait. The list must hold the two materials apart, at 3 and at 2.
        Assert.Equal({"M1-" & tag & " 3.00", "M2-" & tag & " 2.00"}, Ui.Run(Function() cut.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text & " " & i.SubItems(5).Text).ToArray()))
        ' The default frm_Cut_Stock_ad is shared with the other withdrawal tests, so its list is
        ' emptied again.
        Ui.Run(Sub() cut.ListView1.Items.Clear())
    End Sub

    <Fact>
    Public Sub Withdrawal_from_a_lot_is_refused_beyond_what_that_lot_holds()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim lt = CStr(Behind.Scalar("insert into TB_Location_Store (PST1, PST7, PSTLimit) values ('A', @p0, 100); select SCOPE_IDENTITY()", tag))
        Dim p = "M-" & tag
        Behind.Scalar("insert into TB_Product (Line_ID, P_ID, P_Name, P_Unit, P_Price, P_PriceS, P_Price_max) values (0, @p0, @p0, 'ถุง', 0, 0, 0)", p)
        Behind.Scalar("insert into TB_In_Out_Sub (P_ID, P_Location, P_Lotid, P_Qtyin, P_Qtyout, P_Status) values (@p0, @p1, 'L1', 10, 0, 'รับเข้า')", p, lt)
        Behind.Scalar("insert into TB_In_Out_Sub (P_ID, P_Location, P_Lotid, P_Qtyin, P_Qtyout, P_Status) values (@p0, @p1, 'L2', 3, 0, 'รับเข้า')", p, lt)
        Dim cut = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_Cut_Stock_ad)
        Ui.Run(Sub() cut.ListView1.Items.Clear())
        Ui.Post(Sub() ElvoVio._0._0.My.MyProject.Forms.frm_Product_Select_ad_Cut.ShowDialog())
        Dim pick = Ui.WaitFor(Of frm_Product_Select_ad_Cut)()
        Ui.Run(Sub()
                   pick.Txt_Prd_ID.Text = p
                   pick.Txt_Lot_ID.Text = "L2"
                   pick.Txt_P_LT_ID.Text = lt
                   pick.Txt_P_LT_Name.Text = "A-" & tag
                   pick.Txt_Qty.Text = "5"
                   pick.Txt_Price.Text = "5"
               End Sub)
        ' The slot holds 13, but lot L2 only 3: taking 5 from L2 is refused and nothing is listed.
        Assert.Equal({"ช่องเก็บมีจำนวนคงเหลือ 3" & vbCrLf & vbCrLf & "คุณไม่สามารถตัดเบิกเกินจำนวนที่มีอยู่ได้ ! "}, Click(pick.btn_OK, "OK"))
        ' Nothing reached the withdrawal list, and the picker, still open after the refusal, is
        ' then closed.
        Assert.Equal(0, Ui.Run(Function() cut.ListView1.Items.Count))
        Ui.CloseDialog(pick)
    End Sub

    <Fact>
    Public Sub Withdrawal_picker_takes_a_material_without_a_sale_price_at_zero()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim lt = CStr(Behind.Scalar("insert into TB_Location_Store (PST1, PST2, PST7, PSTLimit) values ('A', '1', @p0, 100); select SCOPE_IDENTITY()", tag))
        Dim p = "M-" & tag
        ' No sale price (P_PriceS), so the picker's price cell is blank.
        Behind.Scalar("insert into TB_Product (Line_ID, P_ID, P_Name, P_Unit, P_Price, P_Price_max) values (0, @p0, @p0, 'ถุง', 0, 0)", p)
        Behind.Scalar("insert into TB_In_Out_Sub (P_ID, P_Location, P_Lotid, P_Qtyin, P_Qtyout, P_Status) values (@p0, @p1, 'L1', 10, 0, 'รับเข้า')", p, lt)
        Dim cut = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_Cut_Stock_ad)
        Ui.Run(Sub() cut.ListView1.Items.Clear())
        ' The withdrawal form is not shown, so its button is clicked through RaiseClick.
        Ui.Post(Sub() Ui.RaiseClick(cut.Btn_Search_prd))
        Dim pick = Ui.WaitFor(Of frm_Product_Select_Cut)()
        Ui.Run(Sub()
                   pick.txt_Search.Text = p
                   ' The grid is filled directly after the search text is set. Row 0 is the only
                   ' match for this tag's code, and column 0 is its tick box.
                   pick.Get_Data_To_GridView1()
                   pick.DataGridView1.Rows(0).Cells(0).Value = True
               End Sub)
        ' Typing the quantity sets the blank price to 0.00 with a message, and OK lists the line.
        Dim edit As New Threading.ManualResetEvent(False)
        ' Editing the cell raises a message box, so the edit gets its own event set in Finally,
        ' the same pattern Click uses, and Answer replies OK to the price message.
        Ui.Post(Sub()
                    Try
                        Ui.EditCell(pick.DataGridView1, 0, 8, "2")
                    Finally
                        edit.Set()
                    End Try
                End Sub)
        Assert.Equal({"กรุณาใส่ราคาขาย/หน่วย เป็นตัวเลข !"}, Answer(edit, "OK"))
        Click(pick.btn_OK)
        ' Subitems 1, 5, 8 and 9 are the code, the quantity 2.00, the unit price 0.00 and the
        ' total 2 x 0 = 0.00.
        Assert.Equal({p & " 2.00 0.00 0.00"}, Ui.Run(Function() cut.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text & " " & i.SubItems(5).Text & " " & i.SubItems(8).Text & " " & i.SubItems(9).Text).ToArray()))
        Ui.Run(Sub() cut.ListView1.Items.Clear())
    End Sub

    <Fact>
    Public Sub Withdrawal_bill_whose_line_fails_is_neither_kept_nor_printed()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim lt = CStr(Behind.Scalar("insert into TB_Location_Store (PST1, PST7, PSTLimit) values ('A', @p0, 100); select SCOPE_IDENTITY()", tag))
        Dim dl = "DL-" & tag, p1 = "M1-" & tag, p2 = "M2-" & tag
        Behind.Scalar("insert into TB_Dealer (DL_ID, DL_Name) values (@p0, @p0)", dl)
        ' p1 has P_Price 4 and P_PriceS 5. Both lines are priced at 5 in the list: 2 x 5 = 10.00
        ' and 1 x 5 = 5.00.
        Behind.Scalar("insert into TB_Product (Line_ID, P_ID, P_Name, P_Unit, P_Price, P_PriceS, P_Price_max) values (0, @p0, @p0, 'ถุง', 4, 5, 0)", p1)
        ' A material as frm_Prd_Import_Excel saves it, with no P_Price: its line cannot be written.
        Behind.Scalar("insert into TB_Product (Line_ID, P_ID, P_Name, P_Unit, P_PriceS) values (0, @p0, @p0, 'ถุง', 5)", p2)
        Dim cut = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_Cut_Stock_ad)
        ' The bill is filled in the default form without showing it, and the generated bill code
        ' is returned so its rows can be looked up afterwards.
        Dim bil = Ui.Run(Function()
                             cut.ListView1.Items.Clear()
                             cut.genarate_ID_Auto()
                             cut.Txt_DL_ID.Text = dl
                             cut.Txt_DL_Name.Text = dl
                             cut.Txt_EM_Name.Text = "ผู้ดูแล ระบบ"
                             cut.ListView1.Items.Add(New ListViewItem({"1", p1, p1, lt, "A-" & tag, "2.00", "ถุง", "L1", "5.00", "10.00"}))
                             cut.ListView1.Items.Add(New ListViewItem({"2", p2, p2, lt, "A-" & tag, "1.00", "ถุง", "L1", "5.00", "5.00"}))
                             cut.Calcultor_Total()
                             Return cut.Txt_Bil_ID.Text
                         End Function)
        ' The save stops at the failed line: no header or line is kept, nothing printed, the form keeps its lines.
        Assert.StartsWith("การบันทึกข้อมูลผิดพลาด !", Click(cut.Btn_Save_1, "Yes", "OK")(1))
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from TB_Out where Bil_ID=@p0", bil)))
        Assert.Equal(0, CInt(Behind.Scalar("select count(*) from TB_In_Out_Sub where Bil_ID=@p0", bil)))
        Assert.Equal({bil, "2"}, Ui.Run(Function() {cut.Txt_Bil_ID.Text, CStr(cut.ListView1.Items.Count)}))

        ' The same lines saved over a stored bill of 3 of the first material: its line is kept, not replaced by a part.
        For Each p In {p1, p2}
            ' Both materials get 10 in lot L1 at the slot before the save over the stored bill.
            Behind.Scalar("insert into TB_In_Out_Sub (P_ID, P_Location, P_Lotid, P_Qtyin, P_Qtyout, P_Status) values (@p0, @p1, 'L1', 10, 0, 'รับเข้า')", p, lt)
        Next
        Dim stored = "CT-" & tag
        ' The stored bill CT-tag is 3 units for 15. Its one line takes 3 of p1 at a cost of 4 (12)
        ' and a sale price of 5 (15).
        Behind.Scalar("insert into TB_Out (Line_ID, Bil_ID, Bil_date, Bil_DL_ID, Bil_EM_Name, Bil_Qty, Bil_Price, Bil_Status, Shop_ID) values ('0', @p0, @p1, @p2, @p3, 3, 15, @p4, @p5)", stored, Today, dl, "ผู้ดูแล ระบบ", "ส่งออก", Behind.ShopID)
        Behind.Scalar("insert into TB_In_Out_Sub (Line_ID, Bil_ID, P_ID, P_Lotid, P_Location, P_Storage, P_Qtyin, P_Qtyout, P_Price, P_T_Price, P_Status, P_PriceS, P_T_PriceS) values ('0', @p0, @p1, 'L1', @p2, @p3, 0, 3, 4, 12, @p4, 5, 15)", stored, p1, lt, "A-" & tag, "ส่งออก")
        Ui.Run(Sub()
                   cut.Txt_Bil_ID.Text = stored
                   ' The save button's caption is set to the form's edit wording, spelled as the
                   ' form writes it, while Txt_Bil_ID names the stored bill the save should work
                   ' on.
                   cut.btn_Save.Text = "แก้ใขข้อมูล"
               End Sub)
        Dim save As New Threading.ManualResetEvent(False)
        Ui.Post(Sub()
                    Try
                        Ui.RaiseClick(cut.btn_Save)
                    Finally
                        save.Set()
                    End Try
                End Sub)
        Assert.StartsWith("การบันทึกข้อมูลผิดพลาด !", Answer(save, "Yes", "OK")(1))
        ' The stored line's 3 units remain the only ones out on CT-tag, so the failed save left
        ' the bill as it was.
        Assert.Equal(3D, CDec(Behind.Scalar("select sum(P_Qtyout) from TB_In_Out_Sub where Bil_ID=@p0", stored)))
        ' Resets the shared form for the next test.
        Ui.Run(Sub() cut.Clear_Textbox())
    End Sub

    <Fact>
    Public Sub Withdrawal_bill_is_saved_with_a_cash_receipt()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim lt = CStr(Behind.Scalar("insert into TB_Location_Store (PST1, PST7, PSTLimit) values ('A', @p0, 100); select SCOPE_IDENTITY()", tag))
        Dim dl = "DL-" & tag, p = "M-" & tag
        Behind.Scalar("insert into TB_Dealer (DL_ID, DL_Name) values (@p0, @p0)", dl)
        Behind.Scalar("insert into TB_Product (Line_ID, P_ID, P_Name, P_Unit, P_Price, P_PriceS, P_Price_max) values (0, @p0, @p0, 'ถุง', 4, 5, 0)", p)
        Behind.Scalar("insert into TB_In_Out_Sub (P_ID, P_Location, P_Lotid, P_Qtyin, P_Qtyout, P_Status) values (@p0, @p1, 'L1', 10, 0, 'รับเข้า')", p, lt)
        Dim cut = Ui.Run(Function() ElvoVio._0._0.My.MyProject.Forms.frm_Cut_Stock_ad)
        Dim bil = Ui.Run(Function()
                             ' Here the form is shown, unlike in the other withdrawal tests,
                             ' before frm_RCV_Money is opened from Btn_Save_3.
                             cut.Show()
                             cut.ListView1.Items.Clear()
                             cut.genarate_ID_Auto()
                             cut.Txt_DL_ID.Text = dl
                             cut.Txt_DL_Name.Text = dl
                             cut.Txt_EM_Name.Text = "ผู้ดูแล ระบบ"
                             ' One line of 2 at 5 makes a bill of 10.00.
                             cut.ListView1.Items.Add(New ListViewItem({"1", p, p, lt, "A-" & tag, "2.00", "ถุง", "L1", "5.00", "10.00"}))
                             cut.Calcultor_Total()
                             Return cut.Txt_Bil_ID.Text
                         End Function)
        Ui.Post(Sub() cut.Btn_Save_3.PerformClick())
        Dim rcv = Ui.WaitFor(Of frm_RCV_Money)()
        ' 20 in cash against the 10.00 bill gives the 10.00 change checked below.
        Ui.Run(Sub() rcv.Txt_Rcv_Cash.Text = "20")
        Dim done As New Threading.ManualResetEvent(False)
        Ui.Post(Sub()
                    Try
                        rcv.btn_Save.PerformClick()
                    Finally
                        done.Set()
                    End Try
                End Sub)
        ' Only one confirmation is expected before Ui.ClosePreview. After it, the receipt click
        ' must return within 20 seconds.
        Ui.AnswerMessage("Yes")
        Ui.ClosePreview()
        Assert.True(done.WaitOne(20000), "the receipt did not return")
        ' The bill, its line and the receipt are stored, paid in cash by the user with 10.00 change.
        Assert.Equal("ใบเสร็จรับเงิน เงินสด ผู้ดูแล ระบบ 20.00 10.00", String.Join(" ", {"Bil_Status", "Bil_M_Pay", "Bil_EM_Money", "Bil_Rcv_M", "Bil_Thon_M"}.Select(Function(c) String.Format("{0}", Behind.Scalar("select " & c & " from TB_Out where Bil_ID=@p0", bil)))))
        Assert.Equal("ใบเสร็จรับเงิน", CStr(Behind.Scalar("select P_Status from TB_In_Out_Sub where Bil_ID=@p0", bil)))
        ' Exactly one TB_Receipt row is kept for the bill.
        Assert.Equal(1, CInt(Behind.Scalar("select count(*) from TB_Receipt where Bil_ID=@p0", bil)))
        ' Closed because this test showed it.
        Ui.Run(Sub() cut.Close())
    End Sub
End Class
