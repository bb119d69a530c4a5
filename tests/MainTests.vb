<Collection("App")>
Public Class MainTests
    Public Sub New(app As AppFixture)
        Ui.CloseDialogs()
    End Sub

    <Fact>
    Public Sub Menu_element_opens_its_screen_as_a_tab_of_the_main_window()
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_budget.Expanded = True)
        Ui.ClickElement(main, main.btn_manage_project)
        Dim list = Ui.WaitFor(Of frm_Project_List)()
        Assert.Same(main, Ui.Run(Function() list.MdiParent))
    End Sub

    <Fact>
    Public Sub Raw_material_list_is_exported_to_an_xlsx_with_its_rows()
        Behind.Seed()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        For Each n In {"1", "2"}
            Behind.Scalar("insert into tbl_material_raw (material_code, material_name, material_width_mm, material_weight_kg) values (@p0, @p1, '1220', 10)", "RM" & tag & n, "เหล็กม้วน " & n)
        Next
        Dim f = Ui.Run(Function()
                           Dim x = ElvoVio._0._0.My.MyProject.Forms.frm_material_raw_stock_balance_by_date
                           x.Show()
                           x.Txt_Search.Text = tag
                           x.Btn_Search.PerformClick()
                           Return x
                       End Function)
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "rm" & tag & ".xlsx")
        Ui.Post(Sub() f.btn_Exprot_Excel.PerformClick())
        Ui.WaitFor(Function(x) x.Text = "Save Excel File", "save dialog")
        Ui.Run(Sub()
                   Dim field = Function(n As String) GetType(FileDialog).GetField(n, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f.SaveFileDialog1)
                   DirectCast(field("fileNameComboBox"), ComboBox).Text = file
                   DirectCast(field("openSaveButton"), Button).PerformClick()
               End Sub)
        Assert.StartsWith("ส่งออกไฟล์สำเร็จ", Ui.AnswerMessage())
        Ui.Run(Sub() f.Close())
        Using book As New ClosedXML.Excel.XLWorkbook(file)
            Dim codes = book.Worksheet(1).RowsUsed().Select(Function(r) r.Cell(3).GetString()).ToList()
            Assert.Equal({"RM" & tag & "1", "RM" & tag & "2"}, codes.Where(Function(c) c.Contains(tag)))
        End Using
    End Sub

    <Fact>
    Public Sub Camera_capture_puts_the_picture_on_the_receipt()
        Behind.OpenMain()
        Dim image = IO.Path.Combine(IO.Path.GetTempPath(), "webcam" & Guid.NewGuid().ToString("N") & ".png")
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
        Dim pixel = Ui.Run(Function() DirectCast(f.PictureBox1.Image, Bitmap).GetPixel(250, 250))
        Ui.Run(Sub() f.Close())
        Assert.True(pixel.R > 200 AndAlso pixel.G < 60, pixel.ToString())
    End Sub
End Class
