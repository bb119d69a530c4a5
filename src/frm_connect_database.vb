' Lets the user pick how the program reaches its data: either by attaching a LocalDB .mdf file, or
' by signing in to a SQL Server with a server, database, user name and password. On load, the form
' refills its fields from My.Settings and lists the databases on the saved server. The test button
' checks the inputs and calls ConnectToLocalDB or ConnectToSqlServer. Each of these opens a
' connection and, only if it opens, saves its values and a mode flag that the next Load reads. On
' failure the exception text travels back through arert_error. Creating a new database needs a
' database name and a password prompt.
Imports System.Data.SqlClient

Public Class frm_connect_database
    Private con As SqlConnection
    Private cmd As SqlCommand
    Private dread As SqlDataReader
    Private arert_error As String

    ''' <summary>
    ''' Order matters here: the server list is built before the saved server name overwrites the
    ''' combo text, and the credentials are loaded before Select_Database_Names, because that method
    ''' reads the user name and password text boxes.
    ''' </summary>
    Private Sub frm_ConnecDataBass_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        Txt_CNPath.Text = My.Settings.CN_Parth

        Call Load_SQL_ServerNames(Combo_Server_name)
        Combo_Server_name.Text = My.Settings.ServerName_Cn_Control

        Txt_Username.Text = My.Settings.UserName_Cn_Control
        Txt_Password.Text = My.Settings.Password_Cn_Control
        Call Select_Database_Names(Combo_Server_name.Text, Combo_Database_Name)
        Combo_Database_Name.Text = My.Settings.Databass_Cn_Control

        ' An empty flag means LocalDB mode, which is what ConnectToLocalDB writes. Any other
        ' value, such as "Server" from ConnectToSqlServer, selects the server page.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            RadioButton1.Checked = True
            RadioButton2.Checked = False
            NavigationFrame1.SelectedPage = NavigationPage1
        Else
            RadioButton1.Checked = False
            RadioButton2.Checked = True
            NavigationFrame1.SelectedPage = NavigationPage2
        End If
    End Sub
    ''' <summary>
    ''' Uses the given server but the user name and password from the text boxes, and connects to
    ''' master. The filter database_id &gt; 4 leaves out the four built-in system databases.
    ''' </summary>
    Friend Sub Select_Database_Names(serverName As String, combo As ComboBox)
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim username As String = Txt_Username.Text
            Dim password As String = Txt_Password.Text
            Dim connectionString As String =
                $"Data Source={serverName};Initial Catalog=master;User ID={username};Password={password};"

            Using conn As New SqlConnection(connectionString)
                conn.Open()
                Dim cmd As New SqlCommand("SELECT name FROM sys.databases WHERE database_id > 4", conn)
                Dim reader As SqlDataReader = cmd.ExecuteReader()
                ' The list is cleared only after Open succeeds, so a failed connection leaves the
                ' previous items in place.
                combo.Items.Clear()

                While reader.Read()
                    combo.Items.Add(reader("name").ToString())
                End While
            End Using
        Catch ex As Exception
            ' The error is shown rather than rethrown, so Load goes on to fill the remaining
            ' fields.
            Call msg_error("เชื่อมต่อฐานข้อมูลไม่สำเร็จ: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub
    ''' <summary>
    ''' Offers a single entry built from the machine name, for example "PC01" gives
    ''' "PC01\SQLEXPRESS". Load then replaces the selected text with the saved server name.
    ''' </summary>
    Friend Sub Load_SQL_ServerNames(combo As ComboBox)
        Try
            Cursor.Current = Cursors.WaitCursor

            ' เคลียร์ค่าเก่า
            combo.Items.Clear()

            ' 1) ใส่เซิร์ฟเวอร์ประจำเครื่อง
            Dim localInstance As String = Environment.MachineName & "\SQLEXPRESS"
            combo.Items.Add(localInstance)

            ' 2) เลือกอันแรก (ถ้ามี)
            If combo.Items.Count > 0 Then
                combo.SelectedIndex = 0
            End If
        Catch ex As Exception

        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' This one handler also covers choosing RadioButton2, because that unchecks RadioButton1 and
    ''' raises this event.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged

        If RadioButton1.Checked = True Then
            NavigationFrame1.SelectedPage = NavigationPage1
        Else
            NavigationFrame1.SelectedPage = NavigationPage2
        End If
    End Sub

    Private Sub Btn_CNPath_Click(sender As Object, e As EventArgs) Handles Btn_CNPath.Click
        ' The dialog lists only .mdf files.
        Dim Opf_file As New OpenFileDialog With {.Filter = "Text Files|*.mdf"}
        If Opf_file.ShowDialog = Windows.Forms.DialogResult.OK Then
            Txt_CNPath.Text = Opf_file.FileName
        End If
    End Sub

    Private Sub Btn_ResetCNPath_Click(sender As Object, e As EventArgs) Handles Btn_ResetCNPath.Click
        Txt_CNPath.Text = "C:\Cyvivel_ControlM\db_costcontrolM.mdf"
    End Sub

    ''' <summary>
    ''' Values are trimmed first, so whitespace-only input counts as empty. The connect functions
    ''' have already saved the settings on success. Then this form closes, followed by the login and
    ''' main forms if they are visible, so the new settings take effect on restart.
    ''' </summary>
    Private Sub Btn_Connect_Test_Click_1(sender As Object, e As EventArgs) Handles Btn_Connect_Test.Click
        PlaySoundEffect_Click()
        Dim mdfPathAdd As String = Txt_CNPath.Text.Trim()
        Dim servername As String = Combo_Server_name.Text.Trim()
        Dim databasename As String = Combo_Database_Name.Text.Trim()
        Dim username As String = Txt_Username.Text.Trim()
        Dim password As String = Txt_Password.Text.Trim()

        If RadioButton1.Checked = True Then

            If mdfPathAdd = "" Then
                Call msg_confirm("กรุณาเลือกตำแหน่งไฟล์ฐานข้อมูล !", "แจ้งเตือน")
                Return
            Else
                If ConnectToLocalDB(mdfPathAdd) Then
                    Call msg_ok("เชื่อมต่อข้อมูล LocalDBpath สำเร็จแล้ว" & vbCrLf & vbCrLf & "ระบบได้บันทึกข้อมูลการเชื่อมต่อเรียบร้อย กรุณาปิด-เปิด โปรแกรมใหม่อีกครั้ง", "สำเร็จ")
                    Me.Close()
                    If frm_Login.Visible = True Then frm_Login.Close()
                    If Frm_main.Visible = True Then Frm_main.Close()
                Else
                    Call msg_error("เชื่อมต่อ LocalDB ไม่สำเร็จ: " & arert_error, "ผิดพลาด")
                End If
            End If

        ElseIf RadioButton2.Checked = True Then

            ' All four fields are required; an empty password is rejected too.
            If servername = "" OrElse databasename = "" OrElse username = "" OrElse password = "" Then
                Call msg_confirm("กรุณาระบุค่าการเชื่อมต่อให้ครบถ้วน", "แจ้งเตือน")
                Return
            End If

            If ConnectToSqlServer(servername, databasename, username, password) = True Then
                Call msg_ok("เชื่อมต่อข้อมูล สำเร็จแล้ว" & vbCrLf & vbCrLf & "ระบบได้บันทึกข้อมูลการเชื่อมต่อเรียบร้อย กรุณาปิด-เปิด โปรแกรมใหม่อีกครั้ง", "สำเร็จ")
                Me.Close()
                If frm_Login.Visible = True Then frm_Login.Close()
                If Frm_main.Visible = True Then Frm_main.Close()
            Else
                ' arert_error holds the message from the catch block of the connect function that
                ' just failed.
                Call msg_error("เชื่อมต่อ ไม่สำเร็จ " & arert_error, "ผิดพลาด")
            End If
        End If

    End Sub
    ''' <summary>
    ''' Uses the LocalDB instance with Windows authentication to attach the file. Success only
    ''' proves the connection opened, and the connection is disposed at End Using. Settings change
    ''' only after Open succeeds, so a failure keeps the previous values.
    ''' </summary>
    Public Function ConnectToLocalDB(mdfPath As String) As Boolean
        Dim connString As String =
        $"Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename={mdfPath};Integrated Security=True;Connect Timeout=30"

        Using conn As New SqlConnection(connString)
            Try
                Cursor.Current = Cursors.WaitCursor
                conn.Open()
                Cursor.Current = Cursors.Default

                My.Settings.CN_Parth = mdfPath
                ' An empty flag marks LocalDB mode for the next Load.
                My.Settings.Swicht_ConnectionString_Control = ""
                My.Settings.Save()

                Return True
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                arert_error = ex.Message
                Return False
            End Try
        End Using
    End Function
    ''' <summary>
    ''' Uses SQL Server authentication. On success it saves all four values and sets the mode flag
    ''' to "Server"; on failure My.Settings is left unchanged.
    ''' </summary>
    Public Function ConnectToSqlServer(servername As String, databasename As String, username As String, password As String) As Boolean
        Dim connString As String =
        $"Data Source={servername};Initial Catalog={databasename};User ID={username};Password={password}"

        Using conn As New SqlConnection(connString)
            Try
                Cursor.Current = Cursors.WaitCursor
                conn.Open()
                Cursor.Current = Cursors.Default

                My.Settings.ServerName_Cn_Control = servername
                My.Settings.Databass_Cn_Control = databasename
                My.Settings.UserName_Cn_Control = username
                My.Settings.Password_Cn_Control = password
                My.Settings.Swicht_ConnectionString_Control = "Server"
                My.Settings.Save()

                Return True
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                arert_error = ex.Message
                Return False
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Requires a database name in the combo before new-database creation is allowed.
    ''' </summary>
    Private Function ValidateForm() As Boolean
        If String.IsNullOrEmpty(Combo_Database_Name.Text) Then
            Call msg_confirm("กรุณาเชื่อมต่อฐานข้อมูลเดิมก่อน !", "แจ้งเตือน")
            Return False
        End If
        Return True
    End Function

    Private Sub btn_create_new_database_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_create_new_database.Click
        ' An empty result from the prompt is treated as a cancel. A wrong entry shows a warning,
        ' and only a match opens the creation form as a modal dialog.
        If Not ValidateForm() Then Return

        Dim correctPassword As String = "jo1234"

        ' เรียกใช้ฟังก์ชันถาม Password
        Dim userInput As String = PromptPassword("ยืนยันรหัสผ่าน")

        ' ตรวจสอบค่าที่ผู้ใช้กรอก
        If String.IsNullOrEmpty(userInput) Then
            MessageBox.Show("ยกเลิกการดำเนินการ")
        ElseIf userInput <> correctPassword Then
            Call msg_confirm("รหัสผ่านไม่ถูกต้อง", "แจ้งเตือน")
        Else
            frm_create_newDatabase.ShowDialog()
        End If

    End Sub

End Class
