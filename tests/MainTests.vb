''' <summary>
''' Drives screens reached from the main window: menu navigation into an MDI tab, Excel export
''' through the save dialog, camera capture onto a receipt, saving a typed weight, receipt bill
''' numbering, stock history by date, a processed-material list and the tooltip helper. Each test
''' seeds its own rows through Behind.Scalar under a GUID-based tag and opens the form on the UI
''' thread with Ui.Run. Clicks that raise modal messages are posted and answered with
''' Ui.AnswerMessage, and the test then checks the grid, file or database.
''' </summary>
<Collection("App")>
Public Class MainTests
    Public Sub New(app As AppFixture)
        Ui.CloseDialogs()
    End Sub

    <Fact>
    Public Sub Menu_element_opens_its_screen_as_a_tab_of_the_main_window()
        Dim main = Behind.OpenMain()
        ' The menu group is expanded first so the element inside it can be clicked.
        Ui.Run(Sub() main.group_menu_budget.Expanded = True)
        Ui.ClickElement(main, main.btn_manage_project)
        Dim list = Ui.WaitFor(Of frm_Project_List)()
        ' The list must open as a child of this main window, not as a separate window.
        Assert.Same(main, Ui.Run(Function() list.MdiParent))
    End Sub

    <Fact>
    Public Sub Raw_material_list_is_exported_to_an_xlsx_with_its_rows()
        Behind.Seed()
        ' Eight hex characters of a new GUID mark this test's rows, and both the search and the
        ' final filter use them.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        For Each n In {"1", "2"}
            Behind.Scalar("insert into tbl_material_raw (material_code, material_name, material_width_mm, material_weight_kg) values (@p0, @p1, '1220', 10)", "RM" & tag & n, "เหล็กม้วน " & n)
        Next
        Dim f = Ui.Run(Function()
                           Dim x = ElvoVio._0._0.My.MyProject.Forms.frm_material_raw_stock_balance_by_date
                           x.Show()
                           ' Searching by the tag narrows the grid, and so the export, to the two
                           ' rows seeded above.
                           x.Txt_Search.Text = tag
                           x.Btn_Search.PerformClick()
                           Return x
                       End Function)
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "rm" & tag & ".xlsx")
        Ui.Post(Sub() f.btn_Exprot_Excel.PerformClick())
        ' Waits for the save dialog by its title before reaching into it.
        Ui.WaitFor(Function(x) x.Text = "Save Excel File", "save dialog")
        Ui.Run(Sub()
                   ' Reads a non-public instance field of FileDialog by name from the form's
                   ' SaveFileDialog1. The path goes into the file name box and the save button is
                   ' pressed, as a user would.
                   Dim field = Function(n As String) GetType(FileDialog).GetField(n, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f.SaveFileDialog1)
                   DirectCast(field("fileNameComboBox"), ComboBox).Text = file
                   DirectCast(field("openSaveButton"), Button).PerformClick()
               End Sub)
        Assert.StartsWith("ส่งออกไฟล์สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        Using book As New ClosedXML.Excel.XLWorkbook(file)
            ' Takes the third column of every used row, headers included, and the filter below
            ' keeps only the codes carrying the tag, in file order.
            Dim codes = book.Worksheet(1).RowsUsed().Select(Function(r) r.Cell(3).GetString()).ToList()
            Assert.Equal({"RM" & tag & "1", "RM" & tag & "2"}, codes.Where(Function(c) c.Contains(tag)))
        End Using
    End Sub

    <Fact>
    Public Sub Camera_capture_puts_the_picture_on_the_receipt()
        Behind.OpenMain()
        Dim image = IO.Path.Combine(IO.Path.GetTempPath(), "webcam" & Guid.NewGuid().ToString("N") & ".png")
        ' A plain red 64 by 48 picture is saved as PNG, and its path is placed in WEBCAM_IMAGE
        ' before the capture form opens.
        Using b As New Bitmap(64, 48)
            Graphics.FromImage(b).Clear(Color.Red)
            b.Save(image, Imaging.ImageFormat.Png)
        End Using
        Environment.SetEnvironmentVariable("WEBCAM_IMAGE", image)
        Dim f = Ui.Run(Function()
                           Dim x = ElvoVio._0._0.My.MyProject.Forms.Frm_Receive_New
                           x.Show()
                           x.Btn_Open_CamCapture.PerformClick()
                           Return x
                       End Function)
        Dim cam = Ui.WaitFor(Of CamCapture)()
        Ui.Run(Sub()
                   cam.Button_Connect.PerformClick()
                   cam.Btn_Shuter_Pic.PerformClick()
                   cam.Btn_OK_Pic.PerformClick()
               End Sub)
        ' Pixel 250,250 of the receipt picture is sampled, and red is expected there, tested
        ' loosely as R above 200 and G below 60.
        Dim pixel = Ui.Run(Function() DirectCast(f.PictureBox1.Image, Bitmap).GetPixel(250, 250))
        Ui.Run(Sub() f.Close())
        Assert.True(pixel.R > 200 AndAlso pixel.G < 60, pixel.ToString())
    End Sub

    <Fact>
    Public Sub Raw_material_weight_typed_with_a_thousands_separator_is_saved()
        Behind.OpenMain()
        Dim code = "RW" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim list = Ui.Run(Function()
                              Dim x = ElvoVio._0._0.My.MyProject.Forms.frm_material_raw_list
                              x.Show()
                              Return x
                          End Function)
        Ui.Post(Sub() list.Btn_Open_New.PerformClick())
        Dim f = Ui.WaitFor(Of frm_material_raw)()
        Ui.Run(Sub()
                   f.txt_material_code.Text = code
                   f.txt_name.Text = "เหล็กม้วน"
                   f.txt_spec_mat.Text = "SPHC"
                   f.txt_size.Text = "2.0"
                   f.txt_width_mm.Text = "1220"
                   ' The weight is typed with a thousands separator, and the final query expects
                   ' 1500.
                   f.txt_weight_kg.Text = "1,500"
                   f.txt_unit.Text = "ม้วน"
                   f.txt_mat_source.Text = "ผู้ผลิต"
                   f.txt_mat_supplier.Text = "ผู้ขาย"
               End Sub)
        Ui.Post(Sub() f.btn_confirm.PerformClick())
        ' Yes answers the save confirmation, and the next message is the success text.
        Ui.AnswerMessage("Yes")
        Assert.Equal("บันทึกข้อมูล สำเร็จ", Ui.AnswerMessage())
        Ui.CloseDialog(f)
        Ui.Run(Sub() list.Close())
        Assert.Equal(1500D, CDec(Behind.Scalar("select material_weight_kg from tbl_material_raw where material_code=@p0", code)))
    End Sub

    <Fact>
    Public Sub Receipt_bill_number_follows_a_bill_saved_this_month_with_an_earlier_date()
        Behind.OpenMain()
        ' A settings row must exist for bill numbers to be built, so one with the MO and MR
        ' prefixes is added only when the table is empty.
        If CInt(Behind.Scalar("select count(*) from tbl_setting")) = 0 Then Behind.Scalar("insert into tbl_setting (material_order_bill_number, material_receiv_bill_number) values ('MO', 'MR')")
        Behind.Scalar("update tbl_setting set material_receiv_bill_number = 'MR' where material_receiv_bill_number is null") ' as frm_Programsetting saves it
        ' The prefix is the receipt prefix, the server's yyMM for today and a dash, e.g. prefix MR
        ' and month code yyMM give MRyyMM-.
        Dim prefix = CStr(Behind.Scalar("select material_receiv_bill_number from tbl_setting")) & CStr(Behind.Scalar("select format(Getdate(),'yyMM','EN')")) & "-"
        ' This is the last day of the previous month: the day before the 1st of this month.
        Dim lastMonth = New Date(Today.Year, Today.Month, 1).AddDays(-1)
        ' Bill 001 of this month's sequence, dated last month. The next number is expected to be
        ' 002, taken from this bill even though its date lies in the previous month.
        Behind.Scalar("insert into tbl_material_received (bill_number, bill_date, delivery_number, Invoice_number) values (@p0, @p1, 'D1', 'I1')", prefix & "001", lastMonth)
        Dim f = Ui.Run(Function()
                           Dim x = ElvoVio._0._0.My.MyProject.Forms.frm_material_received
                           x.Show()
                           ' Pressing the first editor button of the bill number box fills in the
                           ' next number.
                           x.txt_bill_number.PerformClick(x.txt_bill_number.Properties.Buttons(0))
                           Return x
                       End Function)
        Dim number = Ui.Run(Function() f.txt_bill_number.Text)
        Ui.Run(Sub() f.Close())
        ' The seeded bill is removed before the assertion, so it is gone even when the number is
        ' wrong.
        Behind.Scalar("delete from tbl_material_received where bill_number=@p0", prefix & "001")
        Assert.Equal(prefix & "002", number)
    End Sub

    <Fact>
    Public Sub Raw_stock_history_ends_with_the_chosen_end_date()
        Dim main = Behind.OpenMain()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        ' SCOPE_IDENTITY returns the new material's id in the same batch, and that id is used as
        ' material_id below.
        Dim id = CStr(Behind.Scalar("insert into tbl_material_raw (material_code, material_name, material_spec, material_size, material_width_mm, material_weight_kg) values (@p0, @p0, 'SPHC', '2.0', '1220', 1000); select SCOPE_IDENTITY()", "RS" & tag))
        ' A receipt of 1000 dated yesterday. The order taking out 300, below, is dated today,
        ' outside the chosen range.
        Behind.Scalar("insert into tbl_material_stock (bill_date, bill_receiv_order_number, material_id, coil_number, location, quantity_in, quantity_coil_in) values (@p0, @p1, @p2, @p3, 'Warehouse1', 1000, 1)", Today.AddDays(-1), "R" & tag, id, "C" & tag)
        Behind.Scalar("insert into tbl_material_stock (bill_date, status, bill_receiv_order_number, material_id, coil_number, location, quantity_out, quantity_coil_out) values (@p0, 'order', @p1, @p2, @p3, 'Warehouse1', 300, 1)", Today, "O" & tag, id, "C" & tag)
        Dim f = Ui.Run(Function()
                           Dim x = ElvoVio._0._0.My.MyProject.Forms.frm_material_raw_stock_balance
                           x.MdiParent = main
                           x.Show()
                           ' The range runs from seven days ago to yesterday, so the receipt falls
                           ' inside and the order does not.
                           x.DateTimePicker1.Value = Today.AddDays(-7)
                           x.DateTimePicker2.Value = Today.AddDays(-1)
                           x.Txt_Search.Text = "RS" & tag
                           x.Btn_Search.PerformClick()
                           Return x
                       End Function)
        ' Clicking column 3 of the first row loads its history into DataGridView2, and WaitOne
        ' waits on the handle that ClickCell returns.
        Ui.ClickCell(f.DataGridView1, 3, 0).WaitOne()
        ' Column 4 of the history grid holds the bill numbers, and only the receipt's R number is
        ' expected.
        Dim bills = Ui.Run(Function() f.DataGridView2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(4).Value)).ToList())
        Ui.Run(Sub() f.Close())
        Assert.Equal({"R" & tag}, bills)
    End Sub

    <Fact>
    Public Sub Processed_material_list_shows_a_fractional_thickness()
        Dim main = Behind.OpenMain()
        Dim code = "PT" & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' Thickness is stored as the text 1.2, and column 9 of the list must show exactly 1.2.
        Behind.Scalar("insert into tbl_material_raw_processed (processed_code, processed_name, processed_spec, processed_size, processed_width_mm, processed_thickness_mm, processed_weight_kg, processed_unit, processed_store) values (@p0, @p0, 'SPHC', '1x2', '100', '1.2', 10, 'แถบ', 'Slit')", code)
        Dim f = Ui.Run(Function()
                           Dim x = ElvoVio._0._0.My.MyProject.Forms.frm_material_raw_processed_list
                           x.MdiParent = main
                           x.Show()
                           x.Txt_Search.Text = code
                           x.Btn_Search.PerformClick()
                           Return x
                       End Function)
        Dim thickness = Ui.Run(Function() f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Convert.ToString(r.Cells(9).Value)).ToList())
        Ui.Run(Sub() f.Close())
        Assert.Equal({"1.2"}, thickness)
    End Sub

    <Fact>
    Public Sub Tooltip_is_shown_on_the_form_of_the_control_that_asks_for_it()
        Dim parents = Ui.Run(Function()
                                 ' Two bare forms with one text box each, and the tip helper is
                                 ' initialized on the first form only.
                                 Dim first As New Form(), second As New Form(), box1 As New TextBox(), box2 As New TextBox()
                                 first.Controls.Add(box1)
                                 second.Controls.Add(box2)
                                 first.Show()
                                 second.Show()
                                 M_Tooltip.InitializeTooltip(first)
                                 M_Tooltip.ShowTooltip(box2, "ช่องที่สอง")
                                 ' A visible Panel on the second form shows that the tip went to
                                 ' the form of box2.
                                 Dim onSecond = second.Controls.OfType(Of Panel)().Any(Function(p) p.Visible)
                                 ' Closing the form that holds the tip disposes it with the form.
                                 second.Close()
                                 M_Tooltip.ShowTooltip(box1, "ช่องแรก")
                                 ' After the second form is gone, the tip for box1 must appear on
                                 ' the first form.
                                 Dim onFirst = first.Controls.OfType(Of Panel)().Any(Function(p) p.Visible)
                                 first.Close()
                                 Return {onSecond, onFirst}
                             End Function)
        Assert.Equal({True, True}, parents)
    End Sub
End Class
