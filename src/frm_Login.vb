' Runs the startup login screen: on load it applies the skin, checks that SQL LocalDB 2019 is
' installed, computes the days left before registration expiry, and, when online, looks for a
' newer program version. Load work runs with Btn_login disabled and awaits background tasks, so
' the login click cannot start until load finishes. A login click opens the configured connection
' (Cn or Cn2, picked by the same setting in CreateUserAccountCommand), repeats the registration
' and expiry check, checks the credentials with parameterised queries, and then fills and shows
' Frm_main. The menu buttons on Frm_main are enabled from per-user permission keys.
Imports System.Data.SqlClient
Imports System.IO
Imports ElvoVio._0._0.M_gn
Imports ElvoVio._0._0.M_cd
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports DevExpress.LookAndFeel
Imports System.Diagnostics
Imports Microsoft.VisualBasic.Logging
Imports Newtonsoft.Json.Linq


Public Class frm_Login
    ''' <summary>
    ''' Result of the last version-file request. GetLatestVersion sets it on a worker thread, and
    ''' frm_Login_Load reads it only after awaiting that task.
    ''' </summary>
    Private updateAvailability As CyvivelUpdateResult
    ''' <summary>
    ''' Endpoint whose body should be JSON with a string "version" property, which GetLatestVersion
    ''' reads.
    ''' </summary>
    Const CheckUrl As String = "https://vendor.example/File_Update/ControlM_update/version.php"
    ''' <summary>
    ''' Release notes fetched when a newer version is found; they are appended under the update
    ''' prompt in lblVersion.
    ''' </summary>
    Private updatedetail As String = String.Empty
    ''' <summary>
    ''' Set only when the server reply has a non-blank string version. It is shown in the update
    ''' prompt, so a failed check leaves its earlier value.
    ''' </summary>
    Private latest_Version As String

    ''' <summary>
    ''' Reports whether the OS is 64-bit. The Boolean passes through the String s as "True" or
    ''' "False" and is converted back by the If.
    ''' </summary>
    Public Function checkosbit() As Boolean
        Dim s As String
        s = Environment.Is64BitOperatingSystem
        If s Then
            Return True
        Else
            s = False
            Return False
        End If

    End Function
    '#########################################################################
    Private Sub Txt_username_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_password1.KeyPress
        ' Handles Txt_password1: Enter is swallowed so it does not beep, and focus moves to the
        ' login button, so a second Enter clicks it.
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return)) Then
            e.Handled = True
            Btn_login.Focus()
        End If
    End Sub

    Private Sub Txt_password_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_username1.KeyPress
        ' Handles Txt_username1: Enter moves to the password box and selects its text, so retyping
        ' replaces the old password.
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return)) Then
            e.Handled = True
            Txt_password1.Focus()
            Txt_password1.SelectAll()
        End If

    End Sub

    Private Sub txt_security_code_KeyPress(sender As Object, e As KeyPressEventArgs)
        If (e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return)) Then
            e.Handled = True
            Btn_login.Focus()
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' Checked shows the password as typed, and unchecked masks each character with '*'.
        If (CheckBox1.Checked) Then
            Txt_password1.PasswordChar = ""
        Else
            Txt_password1.PasswordChar = "*"
        End If
    End Sub

    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        frm_connect_database.ShowDialog()

    End Sub

    Private Sub Txt_password_GotFocus(sender As Object, e As EventArgs) Handles Txt_username1.GotFocus
        M_cd.Change_LANG_English()
    End Sub

    Private Sub Txt_username_GotFocus(sender As Object, e As EventArgs) Handles Txt_password1.GotFocus
        M_cd.Change_LANG_English()
    End Sub

    Private Sub chk_remember_CheckedChanged(sender As Object, e As EventArgs) Handles chk_remember.CheckedChanged
        ' Checking "remember" selects the username so it can be retyped before it is saved at
        ' login.
        If chk_remember.Checked = True Then
            Txt_username1.Focus()
            Txt_username1.SelectAll()
        End If

    End Sub

    Private Sub LinkLabel1_Register_Click(sender As Object, e As EventArgs) Handles LinkLabel1_Register.Click
        frm_Register.ShowDialog()
    End Sub

    Private Sub Lbl_V_Date_Click(sender As Object, e As EventArgs) Handles LBL_V_Date.Click
        ' Opens the context menu just below the version/date label: x is 0 and y is the label
        ' height.
        ContextMenuStrip1.Show(LBL_V_Date, 0, LBL_V_Date.Height)


    End Sub


    Private Sub Btn_Load_File_Click(sender As Object, e As EventArgs) Handles Btn_Load_File.Click

        M_gn.PlaySoundEffect_Click()
        ' Both the button and a click on lblVersion go through the same confirm-and-launch path.
        Clik_Update()
    End Sub

    Private Sub lblVersion_Click(sender As Object, e As EventArgs) Handles lblVersion.Click
        Clik_Update()
    End Sub


    Private Sub Clik_Update()

        ' Nothing happens unless the user answers Yes, so a No leaves the login form open.
        If M_cd.confirm("File Upgrade..คุณต้องการ ดาว์โหลดไฟล์อัพเดทโปรแกรม ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.Yes Then
            Dim fullPath As String = Application.StartupPath() & "\AutoUpdate.exe"
            ' The updater is expected next to the executable. It is started as a separate process,
            ' and this form then closes.
            Process.Start(fullPath)
            Me.Close()


        End If

    End Sub

    Private Async Sub frm_Login_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Disabled first so a login cannot begin while the awaits below are pending. The Finally
        ' turns it back on.
        Btn_login.Enabled = False
        Try
            Me.Icon = My.Resources.Home_icon
            Group_Show_Date.Visible = False
            SplashScreenManager1.ShowWaitForm()

            Cursor.Current = Cursors.WaitCursor
            '########################################################################################################
            'เริ่มโหลดฟอร์ม ให้ตรวจเช็ค ชื่อบริษัท รูป โลโก้ แยกผู้ใช้โปรแกรม
            '########################################################################################################

            SkinManager.EnableFormSkins()
            BonusSkins.Register()
            ' The setting is written and saved before it is read below, so the skin applied here
            ' is McSkin.
            My.Settings.Menu_Skin = "McSkin"
            My.Settings.Save()
            If My.Settings.Menu_Skin = "" Then
                UserLookAndFeel.Default.SetSkinStyle("McSkin")

            Else
                UserLookAndFeel.Default.SetSkinStyle(My.Settings.Menu_Skin)
            End If

            Txt_username1.Text = My.Settings.Mem_username
            ' A saved username turns "remember" on, so the next successful login keeps saving it.
            If My.Settings.Mem_username = "" Then chk_remember.Checked = False Else chk_remember.Checked = True

            Cursor.Current = Cursors.WaitCursor
            '===================================================================
            ' ตรวจสอบว่าระบบติดตั้งไลฟ์ ดีพี 2019 หรือยัง ก่อนเปิด โหลดฟอรืม
            '===================================================================
            If M_gn.IsSqlLocalDb2019Installed = False Then
                MsgBox("ระบบยังไม่มีการติดตั้ง SQL LocalDB 2019! " & Chr(13) & Chr(10) &
                       "ระบบจะทำการติดตั้ง กรุณาคลิก Next.. จนเสร็จสิ้น", MsgBoxStyle.Information)
                Me.Close()
                Try
                    Process.Start(Application.StartupPath() & "\SqlLocalDB64.MSI")
                Catch ex As Exception
                    MsgBox("การติดตั้งผิดพลาด: SqlLocalDB64.MSI", MsgBoxStyle.Critical)
                End Try
                Exit Sub
            Else
            End If
            ' Runs on a worker thread and is awaited, so it completes before the cached expiry
            ' below is read.
            Await Task.Run(Function() M_gn.de(M_gn.cmb))
            '========================================================================================
            '-----------------------------------------------------------------
            ' ตรวจสอบเซริ์ฟเวอร์ หมดอายุ หรือยัง เวลาออนไลน์
            '-----------------------------------------------------------------
            Dim Check_Date_num As Integer
            Dim regExpiry As DateTime = ElvoVio._0._0.M_gn.CachedRegistrationExpiry()
            ' Whole days from today's start to the expiry day's start. For example, today the 10th
            ' and expiry the 13th give 3, shown in Lbl_Qty_date and later repeated in the login
            ' warning.
            Check_Date_num = DateDiff(DateInterval.Day, M_gn.GetdateStart(M_gn.To_day), M_gn.GetdateStart(regExpiry))
            Lbl_Exit_date.Text = Format(regExpiry, "dd/MM/yyyy")
            Lbl_Qty_date.Text = Check_Date_num

            '-----------------------------------------------------------------------
            If Await Task.Run(Function() M_gn.chke(M_gn.pjname, M_gn.key)) = True Then
                Dim tbl As DataTable
                ' Shop name and logo come from the first tb_Shop row. A missing row, NULL picture
                ' or bad image data is swallowed, and the defaults stay.
                Try
                    M_cd.Sql = "select Shop_Name,Pic from tb_Shop"
                    tbl = M_cd.cmd_excuteTeDataTable
                    Lbl_Model.Text = " " & tbl.Rows(0)("Shop_Name").ToString()
                    Dim bytes() As Byte = CType(tbl.Rows(0)("Pic"), Byte())
                    PictureBox1.Image = Image.FromStream(New IO.MemoryStream(bytes))
                Catch ex As Exception

                End Try

                ' The whole online part (registration data and version check) is skipped when this
                ' reports the base address unavailable.
                If Not CyvivelRegistrationRuntime.IsUnavailable("https://vendor.example") Then
                    Try
                        Dim jsonRegistration As Dictionary(Of String, String) = Await Task.Run(Function() M_gn.getdata(M_gn.cmb, M_gn.pjname))
                        ' A reply with status "false" leaves the Try early, so no update check is
                        ' made.
                        If jsonRegistration IsNot Nothing AndAlso jsonRegistration.ContainsKey("status") AndAlso jsonRegistration("status") = "false" Then
                            Exit Try
                        End If

                        ' A Nothing reply or a missing On_Update key throws here, and the empty
                        ' Catch below ends the online part quietly.
                        If jsonRegistration("On_Update").ToString = "ON" Then
                            Dim lastversion As String = Await Task.Run(Function() GetLatestVersion())
                            ' A failed version request shows its message in a disabled lblVersion,
                            ' so clicking it does not start the updater.
                            If updateAvailability IsNot Nothing AndAlso updateAvailability.State <> CyvivelUpdateState.Ready Then
                                lblVersion.Text = updateAvailability.Message
                                lblVersion.Enabled = False
                                lblVersion.Visible = True
                            End If
                            ' Plain string inequality, not a version ordering, so any difference
                            ' prompts an update. For example, version.txt "1.0.5" against the
                            ' server's "1.0.6" prompts, and a missing version.txt (empty string)
                            ' against any server version also prompts.
                            If (Not String.IsNullOrWhiteSpace(lastversion)) AndAlso GetCurrentVersion() <> lastversion Then
                                ' Release notes are fetched only when a new version is shown. The
                                ' Body is used whatever state this request ends in.
                                Me.updatedetail = Await Task.Run(Function() CyvivelUpdateService.ReadText("https://vendor.example/File_Update/ControlM_update/version_detail.php", "POST_MS=").Body)
                                ' Re-enabled because the block above may have disabled it after an
                                ' earlier failure.
                                lblVersion.Enabled = True
                                lblVersion.Text = "พบโปรแกรมเวอร์ชั่นใหม่ กดที่นี้เพื่ออัพเดทเป็นเวอร์ชั่น ( " & latest_Version & " )" & vbCrLf & updatedetail
                                lblVersion.Visible = True
                            End If
                        End If


                    Catch ex As Exception

                    End Try

                Else
                End If

            Else
                ' Shown only when the registration check fails, exposing the expiry date and
                ' days-left labels.
                Group_Show_Date.Visible = True
            End If

            SplashScreenManager1.CloseWaitForm()
            Cursor.Current = Cursors.WaitCursor
            '########################################################################################################
            Txt_username1.Text = My.Settings.Mem_username
            ' An empty saved name puts the cursor in the username box. Otherwise the name is
            ' already filled, so focus goes to the password.
            If My.Settings.Mem_username = "" Then
                Txt_username1.Focus()
            Else
                chk_remember.Checked = True
                Txt_password1.Focus()

            End If
            ' A second close, wrapped in Try because the wait form was already closed above and
            ' another close may throw.
            Try
                SplashScreenManager1.CloseWaitForm()
            Catch ex As Exception
            End Try
            Cursor.Current = Cursors.Default
        Finally
            ' The form may have been closed during load (the LocalDB path), so controls are
            ' touched only while it still exists.
            If Not Me.IsDisposed Then
                Btn_login.Enabled = True
                Cursor.Current = Cursors.Default
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reads version.txt next to the executable, trimmed. A missing or unreadable file gives an
    ''' empty string, which the load code treats as different from any server version.
    ''' </summary>
    Private Function GetCurrentVersion() As String
        Try
            Dim versionFilePath As String = Path.Combine(Application.StartupPath, "version.txt")

            If File.Exists(versionFilePath) Then
                Return File.ReadAllText(versionFilePath).Trim()
            End If

            Return String.Empty
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function


    ''' <summary>
    ''' Called via Task.Run, so it sets updateAvailability and latest_Version off the UI thread.
    ''' Callers read both only after awaiting. A non-Ready request returns an empty string with the
    ''' request's own result kept.
    ''' </summary>
    Private Function GetLatestVersion() As String

        updateAvailability = CyvivelUpdateService.ReadText(CheckUrl, Nothing)
        If updateAvailability.State <> CyvivelUpdateState.Ready Then
            Return String.Empty
        End If

        Try
            ' For a body like {"version":"2.1.0"} this yields "2.1.0". A number, null or blank
            ' value is replaced by an Unavailable result with a message and returns an empty
            ' string.
            Dim versionToken = JObject.Parse(updateAvailability.Body)("version")
            If versionToken Is Nothing OrElse versionToken.Type <> JTokenType.String OrElse String.IsNullOrWhiteSpace(versionToken.ToString()) Then
                updateAvailability = New CyvivelUpdateResult() With {
                    .State = CyvivelUpdateState.Unavailable,
                    .Message = "ข้อมูลเวอร์ชันอัปเดตไม่ถูกต้อง"
                }
                Return String.Empty
            End If

            latest_Version = versionToken.ToString
            Return latest_Version
        Catch
            updateAvailability = New CyvivelUpdateResult() With {
                .State = CyvivelUpdateState.Unavailable,
                .Message = "ข้อมูลเวอร์ชันอัปเดตไม่ถูกต้อง"
            }
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Builds a command on whichever shared connection the connection-string setting selects,
    ''' matching the one Btn_login_Click opens. Username and password go in as NVarChar parameters,
    ''' not concatenated into the SQL. The caller disposes the command, while the shared connection
    ''' stays with M_cd.
    ''' </summary>
    Private Function CreateUserAccountCommand(sql As String, username As String, password As String) As SqlCommand
        M_cd.connect()
        Dim connection As SqlConnection = If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2)
        Dim command As New SqlCommand(sql, connection)
        command.Parameters.Add("@username", SqlDbType.NVarChar).Value = username
        command.Parameters.Add("@password", SqlDbType.NVarChar).Value = password
        Return command
    End Function

    Private Async Sub Btn_login_Click(sender As Object, e As EventArgs) Handles Btn_login.Click
        ' Lock login button immediately to prevent double-click
        If Not Btn_login.Enabled Then
            Return
        End If
        Btn_login.Enabled = False

        Try
            Cursor.Current = Cursors.WaitCursor
            Try
                Cursor.Current = Cursors.WaitCursor
                ' Opens only the connection the setting selects and only when it is closed. If it
                ' fails, the method reports the error and returns before any input is checked.
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    'ไม่ใช้การ รับค่า ConnectionString อัตโนมัติ
                    If M_cd.Cn.State = ConnectionState.Closed Then
                        M_cd.Cn.Open()
                    End If
                Else
                    'ให้เปิด Cn2 เจาะจงให้โดนเลย 19/07/2024
                    If M_cd.Cn2.State = ConnectionState.Closed Then
                        M_cd.Cn2.Open()
                    End If
                End If

            Catch ex As Exception
                Cursor.Current = Cursors.Default
                M_cd.msg_error("ไม่สามารถเชื่อมต่อข้อมูลได้ กรุณาตรวจสอบที่อยู่ฐานข้อมูล ! =>" & ex.Message, "ผิดพลาด")
                Return
            End Try
            Dim username1 As String = Txt_username1.Text
            Dim password1 As String = Txt_password1.Text
            ' The password is checked before the username, so when both are empty only the
            ' password message appears.
            If Txt_password1.Text = "" Then
                M_cd.msg_error("กรุณากรอก Password !", "ผิดพลาด")
                Txt_password1.Focus()
                Return
            ElseIf Txt_username1.Text = "" Then
                M_cd.msg_error("กรุณากรอก Username !", "ผิดพลาด")
                Txt_username1.Focus()
                Return
            End If
            ' Runs on every login attempt, before the registration check.
            M_chtable3.CHECK_CREATE_Table3()
            Dim isRegistrationValid As Boolean = Await Task.Run(Function()
                                                                    Return M_gn.chke(M_gn.pjname, M_gn.key)
                                                                End Function)

            ' When registration is not valid, days left decide the outcome: 5 or fewer warns,
            ' under 1 or 33 and over sends the user to frm_Register and stops, and 1–32 continues
            ' to login. For example, 3 warns and continues, while -2 warns, then shows the expiry
            ' message and stops.
            If Not isRegistrationValid Then
                Cursor.Current = Cursors.WaitCursor
                M_gn.PlaySoundEffect_Click()
                ' The wait form is shown only when frm_Wait_corser is not already visible, and
                ' each show or close is wrapped so a failure there does not stop login.
                If frm_Wait_corser.Visible = False Then
                    Try
                        SplashScreenManager1.ShowWaitForm()
                    Catch ex As Exception
                    End Try
                End If
                Dim Check_Date_num As Integer

                Dim regExpiry As DateTime = ElvoVio._0._0.M_gn.CachedRegistrationExpiry()
                Check_Date_num = DateDiff(DateInterval.Day, M_gn.GetdateStart(M_gn.To_day), M_gn.GetdateStart(regExpiry))
                If Check_Date_num <= 5 Then
                    Try
                        SplashScreenManager1.CloseWaitForm()
                    Catch ex As Exception
                    End Try
                    ' The message uses Lbl_Qty_date text from load time, not the value just
                    ' computed.
                    M_cd.msg_confirm("วันใช้งานใกล้หมดอายุแล้ว เหลืออีกไม่เกิน " & Lbl_Qty_date.Text & "  วัน", "แจ้งเตือน")
                End If
                If Check_Date_num < 1 Then
                    If frm_Wait_corser.Visible = True Then
                        Try
                            SplashScreenManager1.CloseWaitForm()
                        Catch ex As Exception
                        End Try
                    End If
                    M_cd.msg_confirm("วันใช้งานหมดอายุแล้ว กรุณาติดต่อผู้พัฒนาโปรแกรมเพื่อต่ออายุการใช้งาน ..!", "แจ้งเตือน")
                    ElvoVio._0._0.frm_Register.ShowDialog()
                    ' Leaves the method without logging in. The outer Finally still re-enables the
                    ' button.
                    Exit Sub
                ElseIf Check_Date_num >= 33 Then
                    If frm_Wait_corser.Visible = True Then
                        Try
                            SplashScreenManager1.CloseWaitForm()
                        Catch ex As Exception
                        End Try
                    End If
                    M_cd.msg_confirm("วันใช้งานหมดอายุแล้ว กรุณาติดต่อผู้พัฒนาโปรแกรมเพื่อต่ออายุการใช้งาน ..!", "แจ้งเตือน")
                    ElvoVio._0._0.frm_Register.ShowDialog()
                    Exit Sub
                Else
                End If
            End If


            Try
                Dim accountCount As Integer
                ' The COUNT query decides success. Zero matching rows means a wrong username or
                ' password.
                Using countCommand As SqlCommand = CreateUserAccountCommand("select count (*) from tb_User_Account where username=@username and password=@password", username1, password1)
                    accountCount = Convert.ToInt32(countCommand.ExecuteScalar())
                End Using
                If accountCount = 0 Then
                    M_cd.msg_error("Username password ไม่ถูกต้อง !", "ผิดพลาด")
                    Txt_password1.Text = ""
                    Txt_password1.Focus()
                    Txt_password1.SelectAll()
                    ' The failure count lives in the label text, so it carries across clicks while
                    ' this form exists. When the incremented count passes 3, End terminates the
                    ' whole process before the label is updated.
                    Dim cnum_wrong As Integer = lbl_count_wrong.Text
                    cnum_wrong = cnum_wrong + 1
                    If cnum_wrong > 3 Then
                        M_cd.msg_error("คุณ Login ผิดพลาดมากกว่า 3 ครั้ง โปรแกรมจะปิดอัตโนมัติ", "ผิดพลาด")
                        End
                    End If
                    lbl_count_wrong.Text = cnum_wrong
                    Try
                        SplashScreenManager1.CloseWaitForm()
                    Catch ex As Exception
                    End Try
                    ' Ends this attempt with the password box cleared and focused for another try.
                    Exit Sub
                Else
                End If

                With Frm_main
                    ' Every group is collapsed first, so groups expanded for one login do not
                    ' carry over on Frm_main. Plan is then expanded for everyone, and the division
                    ' adds its own groups.
                    .group_menu_forman.Expanded = False
                    .group_menu_purchase.Expanded = False
                    .group_menu_finance.Expanded = False
                    .group_menu_budget.Expanded = False
                    .group_menu_sale.Expanded = False
                    .group_menu_service.Expanded = False
                    .group_menu_hr.Expanded = False
                    .group_menu_paln.Expanded = False
                    .group_menu_loan_contract.Expanded = False
                    .group_menu_report.Expanded = False
                    .group_menu_config.Expanded = False
                    .group_menu_help.Expanded = False


                    Dim table1 As New DataTable()
                    ' The row is read again with the same parameters. The COUNT above already
                    ' found at least one match, so Rows(0) is expected here.
                    Using accountCommand As SqlCommand = CreateUserAccountCommand("select * from tb_User_Account where username=@username and password=@password", username1, password1)
                        Using adapter As New SqlDataAdapter(accountCommand)
                            adapter.Fill(table1)
                        End Using
                    End Using
                    .Lbl_ShopID.Text = table1.Rows(0)("Shop_ID").ToString()
                    .Lbl_Username.Text = table1.Rows(0)("Username").ToString()
                    .Lbl_User_Ful_Name.Text = table1.Rows(0)("firstname").ToString() & " " & table1.Rows(0)("lastname").ToString()
                    .StatusLabel_Login_Date.Text = Date.Now
                    .group_menu_paln.Expanded = True
                    Dim sdivision As String = table1.Rows(0)("Division").ToString()
                    '-----------------------------------------------------------
                    '###############################################################
                    ' แยกส่วนแผนก
                    '###############################################################

                    If sdivision = "ฝ่ายบัญชี" Then
                        .group_menu_purchase.Expanded = True
                        .group_menu_finance.Expanded = True

                    ElseIf sdivision = "ฝ่ายโฟร์แมน" Then
                        .group_menu_forman.Expanded = True

                    ElseIf sdivision = "ฝ่ายขาย" Then

                        .group_menu_sale.Expanded = True

                    ElseIf sdivision = "หัวหน้าฝ่ายQC" Then
                        .group_menu_service.Expanded = True

                    ElseIf sdivision = "ฝ่ายบุคคล" Then
                        .group_menu_hr.Expanded = True
                    ElseIf sdivision = "กรรมการบริหาร" OrElse sdivision = "ผู้ช่วยกรรมการบริหาร" Then
                        .btn_register_program.Enabled = True
                    Else
                    End If
                    '############################################################
                    ' A user whose shop or permissions could not be loaded ends here, in the Catch below.
                    If Not M_permiss.LoadUserPermissions(table1.Rows(0)("Shop_ID").ToString(), table1.Rows(0)("Username").ToString()) Then Throw New Exception("โหลดสิทธิ์การใช้งานไม่สำเร็จ")

                    ' Each button is enabled from one permission key, and some keys (chk_1, chk_9,
                    ' chk_10, chk_16, chk_22, chk_26, chk_37) control several buttons each.
                    ' Because Enabled is set both ways, a previous user's rights do not carry
                    ' over.
                    .btn_menu_forman.Enabled = M_permiss.HasPermission("chk_1")
                    .btn_open_materail_mr.Enabled = M_permiss.HasPermission("chk_1")
                    .btn_home_inspection.Enabled = M_permiss.HasPermission("chk_2")
                    .btn_suppiler.Enabled = M_permiss.HasPermission("chk_3")
                    .btn_open_purorder.Enabled = M_permiss.HasPermission("chk_4")
                    .btn_paid_service.Enabled = M_permiss.HasPermission("chk_5")
                    .btn_cash_daily.Enabled = M_permiss.HasPermission("chk_6")
                    .btn_manage_product.Enabled = M_permiss.HasPermission("chk_7")
                    .btn_manage_project.Enabled = M_permiss.HasPermission("chk_8")
                    .btn_manage_home.Enabled = M_permiss.HasPermission("chk_9")
                    .btn_home_budget.Enabled = M_permiss.HasPermission("chk_9")
                    .btn_menu_sale.Enabled = M_permiss.HasPermission("chk_10")
                    .btn_Customer_interested.Enabled = M_permiss.HasPermission("chk_10")
                    .btn_customer.Enabled = M_permiss.HasPermission("chk_10")
                    .btn_kpi_sale.Enabled = M_permiss.HasPermission("chk_10")

                    .Btn_Home_Profit.Enabled = M_permiss.HasPermission("chk_11")
                    .Btn_Project_Profit.Enabled = M_permiss.HasPermission("chk_12")
                    .Btn_UserLogin.Enabled = M_permiss.HasPermission("chk_13")
                    .Btn_OpenShop.Enabled = M_permiss.HasPermission("chk_14")
                    .Btn_ProgramSetting.Enabled = M_permiss.HasPermission("chk_15")
                    .btn_create_receipt.Enabled = M_permiss.HasPermission("chk_16")
                    .btn_instalment_num_Of_pay_lit.Enabled = M_permiss.HasPermission("chk_16")
                    .btn_book_bank.Enabled = M_permiss.HasPermission("chk_17")
                    .btn_reservation_list.Enabled = M_permiss.HasPermission("chk_18")
                    .btn_purchase_agreement.Enabled = M_permiss.HasPermission("chk_19")
                    .btn_bill_sale.Enabled = M_permiss.HasPermission("chk_20")
                    .btn_cancale_bill.Enabled = M_permiss.HasPermission("chk_21")
                    .btn_menu_service.Enabled = M_permiss.HasPermission("chk_22")
                    .btn_bill_inform.Enabled = M_permiss.HasPermission("chk_22")
                    .btn_service_claim.Enabled = M_permiss.HasPermission("chk_23")

                    .Btn_contac_list.Enabled = M_permiss.HasPermission("chk_24")
                    .Btn_EM_data.Enabled = M_permiss.HasPermission("chk_26")
                    .Btn_imformation.Enabled = M_permiss.HasPermission("chk_26")
                    .Btn_salary_em.Enabled = M_permiss.HasPermission("chk_27")
                    .Btn_meeting.Enabled = M_permiss.HasPermission("chk_28")
                    .btn_loan.Enabled = M_permiss.HasPermission("chk_35")
                    .btn_imege_project.Enabled = M_permiss.HasPermission("chk_36")
                    .btn_plan_project.Enabled = M_permiss.HasPermission("chk_37")
                    .btn_plan_home.Enabled = M_permiss.HasPermission("chk_37")

                    ' - เพิ่ม Permission Mapping ใหม่ 13/04/2026
                    .btn_AP_invoice_suppiler.Enabled = M_permiss.HasPermission("chk_49")
                    .btn_open_Payment.Enabled = M_permiss.HasPermission("chk_50")
                    .btn_compare_price.Enabled = M_permiss.HasPermission("chk_51")
                    .btn_check_price_order.Enabled = M_permiss.HasPermission("chk_52")

                End With
                'ออน์ไลน์
                '############################################################
                '------------------------------------------------------------
                ' ระบบรีบทราบว่า ใครเข้าใช้งานโปรแกรม อายุเซิฟเวอร์ และเวอร์ชั่น *
                '------------------------------------------------------------
                '############################################################
                CyvivelRegistrationRuntime.QueueLoginAudit("https://vendor.example/reg/lgdate.php", M_gn.cmb, M_gn.pjname, LBL_V_Date.Text)
                ' =============================================

                'จดจำ ชื่อ
                If chk_remember.Checked = True Then
                    My.Settings.Mem_username = Txt_username1.Text
                Else
                    My.Settings.Mem_username = ""
                End If
                My.Settings.Save()

                Try
                    SplashScreenManager1.CloseWaitForm()
                Catch ex As Exception
                End Try
                M_cd.msg_ok("Login สำเร็จ ยินดีต้อนรับ", "สำเร็จ")
                ' The login form is hidden rather than closed. ShowDialog blocks until Frm_main
                ' closes, and then the Finally re-enables this button.
                Me.Hide()
                Frm_main.ShowDialog()
            Catch ex As Exception
                ' Any failure from the account queries, permission loading or Frm_main setup ends
                ' here. The wait form is closed and the message shown, and the user stays on the
                ' login form.
                Try
                    SplashScreenManager1.CloseWaitForm()
                Catch
                End Try
                Cursor.Current = Cursors.Default
                M_cd.msg_error("เกิดข้อผิดพลาดในการเข้าสู่ระบบ ! =>" & ex.Message, "ผิดพลาด")
            End Try
        Finally
            ' The form may have been disposed during a long login (for example after Frm_main
            ' closes), so the button is touched only while it exists.
            If Not Me.IsDisposed Then
                Btn_login.Enabled = True
            End If
        End Try

    End Sub
End Class
