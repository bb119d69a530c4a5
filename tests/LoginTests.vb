''' <summary>
''' Exercises the login window of the running program: ShowLogin opens the default frm_Login and
''' waits until its login button is enabled, then each test fills the boxes, posts a click and
''' checks the text of the message box it raises. The constructor closes dialogs left open by an
''' earlier test of the shared App collection.
''' </summary>
<Collection("App")>
Public Class LoginTests
    Public Sub New(app As AppFixture)
        Ui.CloseDialogs()
    End Sub

    Private Function ShowLogin() As frm_Login
        Dim login = Ui.Run(Function()
                               Dim f = ElvoVio._0._0.My.MyProject.Forms.frm_Login
                               f.Show()
                               Return f
                           End Function)
        ' Waits for this very form instance to be visible, not for any frm_Login.
        Ui.WaitFor(Function(f) f Is login AndAlso f.Visible)
        ' frm_Login's Load checks the vendor's server and LocalDB before it enables the login.
        Ui.WaitUntil(Function() Ui.Run(Function() login.Btn_login.Enabled), 30)
        Return login
    End Function

    <Fact>
    Public Sub Login_with_empty_password_shows_the_programs_error()
        Dim login = ShowLogin()
        Ui.Run(Sub()
                   login.Txt_username1.Text = ""
                   login.Txt_password1.Text = ""
               End Sub)
        ' The click is posted rather than run, because it raises a modal message that
        ' AnswerMessage then reads and closes.
        Ui.Post(Sub() login.Btn_login.PerformClick())
        Assert.Equal("กรุณากรอก Password !", Ui.AnswerMessage())
    End Sub

    <Fact>
    Public Sub Login_with_a_wrong_password_is_refused_by_the_user_table()
        ' Frm_main's Load stamps the database version, as on every login after the first.
        Behind.OpenMain()
        Dim login = ShowLogin()
        Ui.Run(Sub()
                   login.Txt_username1.Text = Behind.UserName
                   login.Txt_password1.Text = "wrong"
               End Sub)
        Ui.Post(Sub() login.Btn_login.PerformClick())
        Assert.Equal("Username password ไม่ถูกต้อง !", Ui.AnswerMessage())
    End Sub

    <Fact>
    Public Sub File_upgrade_starts_the_updater_on_yes_only()
        Dim login = ShowLogin()
        ' Baseline of recorded errors, so only errors raised by the updater step below count.
        Dim errors = Ui.Errors.Count
        Ui.Post(Sub() login.Btn_Load_File.PerformClick())
        ' Answering No must leave the login window open.
        Ui.AnswerMessage("No")
        Assert.True(Ui.Run(Function() login.Visible))
        Ui.Post(Sub() login.Btn_Load_File.PerformClick())
        Ui.AnswerMessage("Yes")
        ' Stops waiting as soon as the window hides or a new error is recorded, whichever comes
        ' first.
        Ui.WaitUntil(Function() Not Ui.Run(Function() login.Visible) OrElse Ui.Errors.Count <> errors)
        ' AutoUpdate.exe (the stand-in) beside the program: Process.Start finds it and the window closes.
        Assert.Equal(errors, Ui.Errors.Count)
        Assert.False(Ui.Run(Function() login.Visible))
    End Sub

    <Fact>
    Public Sub Login_of_a_user_whose_shop_is_not_listed_is_not_reported_as_a_success()
        Dim main = Behind.OpenMain()
        ' The tail digits of the tick count give a username and shop id unlikely to exist already.
        Dim tag = DateTime.Now.Ticks.ToString().Substring(8)
        ' The user gets the shop id X plus the tag, which nothing else seeds, so the user is found
        ' but its shop is not.
        Behind.Scalar("insert into tb_User_Account (Username, Password, Shop_ID, FirstName, LastName) values (@p0, '1234', @p1, N'ไม่มี', N'ร้าน')", "u" & tag, "X" & tag)
        Dim login = ShowLogin()
        Ui.Run(Sub()
                   login.Txt_username1.Text = "u" & tag
                   login.Txt_password1.Text = "1234"
               End Sub)
        Ui.Post(Sub() login.Btn_login.PerformClick())
        Dim text = Ui.AnswerMessage()
        ' Sets the main window's shop, user and name labels and its permissions back to Behind's
        ' account after the attempt, and does so before the assertion can fail, so later tests
        ' start from that account.
        Ui.Run(Sub()
                   main.Lbl_ShopID.Text = Behind.ShopID
                   main.Lbl_Username.Text = Behind.UserName
                   main.Lbl_User_Ful_Name.Text = "ผู้ดูแล ระบบ"
                   M_permiss.LoadUserPermissions(Behind.ShopID, Behind.UserName)
               End Sub)
        Assert.StartsWith("เกิดข้อผิดพลาดในการเข้าสู่ระบบ", text)
    End Sub
End Class
