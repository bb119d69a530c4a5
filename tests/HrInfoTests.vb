<Collection("App")>
Public Class HrInfoTests
    Public Sub New(app As AppFixture)
    End Sub

    ''' <summary>Clicks a pop-up menu element of the HR group, then the item of its pop-up menu.</summary>
    Private Shared Sub PopupItem(element As Func(Of Frm_main, Object), item As Func(Of Frm_main, ToolStripMenuItem))
        Dim main = Behind.OpenMain()
        Ui.Run(Sub() main.group_menu_hr.Expanded = True)
        Ui.ClickElement(main, element(main))
        Ui.Post(Sub() item(main).PerformClick())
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

    ''' <summary>Records two topics for a new position in an information screen (interview topics or
    ''' company rules), checks the empty-field and duplicate messages, then prints them.</summary>
    Private Shared Sub RecordAndPrint(Of T As Form)(table As String, record As Func(Of Frm_main, ToolStripMenuItem), print As Func(Of Frm_main, ToolStripMenuItem),
                                                    fields As Func(Of T, Control()))
        Behind.Seed()
        Dim cat = "ตำแหน่ง " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Behind.Scalar("insert into TB_Emproyee_Category (category_name) values (@p0)", cat)
        PopupItem(Function(m) m.Btn_imformation, record)
        Dim f = Ui.WaitFor(Of T)()
        Dim c = Ui.Run(Function() fields(f))
        Dim save = DirectCast(c(2), DevExpress.XtraEditors.CheckButton)
        Ui.Run(Sub() c(0).Text = cat)
        Ui.Post(Sub() save.PerformClick())
        Assert.Equal("กรุณาระบุรายการสัมภาษณ์ !", Ui.AnswerMessage())
        For Each d In {cat & " ข้อ 1", cat & " ข้อ 2"}
            Ui.Run(Sub()
                       c(1).Text = d
                       save.PerformClick()
                   End Sub)
        Next
        Ui.Post(Sub() save.PerformClick())
        Assert.Equal("ชื่อรายการนี้มีแล้ว !", Ui.AnswerMessage())
        Assert.Equal(2, CInt(Behind.Scalar("select count(*) from " & table & " where Division=@p0", cat)))
        Ui.Run(Sub() f.Close())

        PopupItem(Function(m) m.Btn_imformation, print)
        Dim p = Ui.WaitFor(Of frm_Print_information)()
        Ui.Run(Sub() p.Combo_Division.Text = cat)
        Ui.Post(Sub() p.Btn_Print.PerformClick())
        Assert.Equal("Pages: 1", ClosePreview())
        Ui.Run(Sub() p.Close())
    End Sub

    <Fact>
    Public Sub Interview_topics_are_recorded_and_printed()
        RecordAndPrint(Of frm_job_interview)("TB_Emproyee_interview", Function(m) m.Btn_job_inter_ad, Function(m) m.Btn_job_inter_print,
                                           Function(f) {f.Combo_Division, f.Txt_Detail, f.btn_Save})
    End Sub

    <Fact>
    Public Sub Company_rules_are_recorded_and_printed()
        RecordAndPrint(Of frm_Reguration)("TB_Emproyee_Reguration", Function(m) m.Btn_regu_ad, Function(m) m.Btn_regu_print,
                                       Function(f) {f.Combo_Division, f.Txt_Detail, f.btn_Save})
    End Sub
    <Fact>
    Public Sub Organisation_chart_takes_a_position_name_and_prints()
        PopupItem(Function(m) m.Btn_imformation, Function(m) m.Btn_Organization)
        Dim chart = Ui.WaitFor(Of frm_Organization)()
        Dim name = "ผู้จัดการ " & Guid.NewGuid().ToString("N").Substring(0, 6)
        Dim slot = Ui.Run(Function() Ui.AllControls(chart).OfType(Of Label)().First(Function(l) l.Name = "Lbl_C3"))
        Ui.Post(Sub() GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(slot, {EventArgs.Empty}))
        Dim dlg = Ui.WaitFor(Of frm_Organiz_Lbl_divisio_name)()
        Ui.Run(Sub() dlg.Txt_Name.Text = name)
        Ui.Post(Sub() dlg.Btn_Save.PerformClick())
        Ui.AnswerMessage("Yes")
        Ui.AnswerMessage()
        Assert.Equal(name, Behind.Scalar("select Lbl_Name from TB_Em_Organiz_Division where Lbl_id=@p0", "C3"))
        Assert.Equal(name, Ui.Run(Function() slot.Text))
        Ui.Post(Sub() chart.Btn_Print.PerformClick())
        Assert.Equal("Pages: 1", ClosePreview())
    End Sub
End Class
