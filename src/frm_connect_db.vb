' A settings form that lets the user choose between attaching a LocalDB .mdf file and logging in
' to a SQL Server instance, then tests that choice and saves it. On load it fills the controls
' from My.Settings, fills the server and database combos, and opens the page that matches the
' saved mode. The test button checks the inputs and calls ConnectToLocalDB or ConnectToSqlServer.
' Each of these writes the settings only after a connection opens, and otherwise stores the error
' text in arert_error. A separate create-database panel is shown only to accounts whose Chk_18
' flag is 1, and its button asks for the account password again.
Imports System.Data.SqlClient

Public Class frm_connect_db
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim dread As SqlDataReader
    ''' <summary>
    ''' Holds the message from the last failed connection attempt, which the test click handler adds
    ''' to its error dialog.
    ''' </summary>
    Dim arert_error As String
    Private Sub frm_connect_db_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Car1_icon
        Txt_CNPath.Text = My.Settings.CN_Parth

        Combo_Server_name.Text = My.Settings.ServerName_Cn_Control
        Combo_Database_Name.Text = My.Settings.Databass_Cn_Control
        Txt_Username.Text = My.Settings.UserName_Cn_Control
        Txt_Password.Text = My.Settings.Password_Cn_Control

        ' The server combo must be filled first, because Select_Database_Names reads
        ' Combo_Server_name.Text and the username and password text boxes that were just restored
        ' from settings.
        Load_SQL_ServerNames(Combo_Server_name)
        Select_Database_Names(Combo_Server_name.Text, Combo_Database_Name)

        ' An empty mode string means LocalDB, as written by ConnectToLocalDB, and any other value
        ' opens the server page; ConnectToSqlServer writes "Server".
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            RadioButton1.Checked = True
            RadioButton2.Checked = False
            Me.NavigationFrame1.SelectedPage = Me.NavigationPage1
        Else
            RadioButton1.Checked = False
            RadioButton2.Checked = True
            Me.NavigationFrame1.SelectedPage = Me.NavigationPage2
        End If

        ' The panel starts hidden and is considered only while Frm_main is visible, because the
        ' query uses the username shown on its status label.
        Me.Panel_createNew_db.Visible = False
        If Frm_main.Visible = True Then
            M_cn.Sql = "SELECT Chk_18 FROM tb_User_Account WHERE Username='" & Replace(Frm_main.StatusLabel_Username.Text, "'", "''") & "'"
            Dim getchk As Double = M_cn.cmd_excuteScalar
            ' Chk_18 is read as a Double, and only the value 1 makes the create-database panel
            ' visible.
            If getchk = 1 Then
                Me.Panel_createNew_db.Visible = True
            End If
        End If

    End Sub
    Friend Sub Select_Database_Names(serverName As String, combo As System.Windows.Forms.ComboBox)
        Try
            Cursor.Current = Cursors.WaitCursor

            ' ใส่ค่าการเชื่อมต่อให้ถูกต้อง
            Dim username As String = Txt_Username.Text
            Dim password As String = Txt_Password.Text
            ' Connects to master using the SQL login from the text boxes, since the database list
            ' comes from sys.databases and not from a chosen catalog.
            Dim connectionString As String = $"Data Source={serverName};Initial Catalog=master;User ID={username};Password={password};"

            Using connection As New SqlConnection(connectionString)
                connection.Open()

                ' ใช้ SQL Command เพื่อดึงรายชื่อฐานข้อมูลบน SQL Server
                Dim command As New SqlCommand("SELECT name FROM sys.databases WHERE database_id > 4", connection) ' database_id > 4 เพื่อกรองฐานข้อมูลระบบออก

                Dim reader As SqlDataReader = command.ExecuteReader()

                ' The list is cleared only after the query has run, so if opening the connection
                ' fails the combo keeps its earlier items.
                combo.Items.Clear()

                While reader.Read()
                    combo.Items.Add(reader("name").ToString())
                End While
            End Using
        Catch ex As Exception
        Finally
            ' Runs on every path, so the wait cursor is never left on after an error.
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    Friend Sub Load_SQL_ServerNames(combo As System.Windows.Forms.ComboBox)
        Try
            Cursor.Current = Cursors.WaitCursor
            combo.Items.Clear()
            ' Offers the local SQLEXPRESS instance built from the machine name, for example
            ' "PC01\SQLEXPRESS" on a machine named PC01, together with the saved server name.
            combo.Items.Add(Environment.MachineName & "\SQLEXPRESS")
            combo.Items.Add(My.Settings.ServerName_Cn_Control)
            combo.Text = My.Settings.ServerName_Cn_Control

        Catch ex As Exception
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' Only RadioButton1 raises this handler; the two buttons toggle together, so unchecking it
        ' selects the server page.
        If RadioButton1.Checked Then
            Me.NavigationFrame1.SelectedPage = Me.NavigationPage1
        Else
            Me.NavigationFrame1.SelectedPage = Me.NavigationPage2
        End If
    End Sub

    Private Sub Btn_CNPath_Click(sender As Object, e As EventArgs) Handles Btn_CNPath.Click
        Dim openFile As New OpenFileDialog()
        ' The dialog lists only .mdf files.
        openFile.Filter = "Text Files|*.mdf"
        If openFile.ShowDialog() = DialogResult.OK Then
            Txt_CNPath.Text = openFile.FileName
        End If
    End Sub

    Private Sub Btn_ResetCNPath_Click(sender As Object, e As EventArgs) Handles Btn_ResetCNPath.Click
        ' Changes only the text box; the settings are not updated until a test connection
        ' succeeds.
        Txt_CNPath.Text = "C:\CyvivelCarservice\Database_Car.mdf"
    End Sub


    Private Sub Btn_Connect_Test_Click_1(sender As Object, e As EventArgs) Handles Btn_Connect_Test.Click
        M_gn.PlaySoundEffect_Click()
        ' All inputs are trimmed, so the trimmed password is both the one tested and the one
        ' saved.
        Dim mdfPath As String = Txt_CNPath.Text.Trim()
        Dim serverName As String = Combo_Server_name.Text.Trim()
        Dim databaseName As String = Combo_Database_Name.Text.Trim()
        Dim username As String = Txt_Username.Text.Trim()
        Dim password As String = Txt_Password.Text.Trim()

        If RadioButton1.Checked = True Then
            If mdfPath = "" Then
                M_cn.msg_confirm("กรุณาเลือกตำแหน่งไฟล์ฐานข้อมูล !", "แจ้งเตือน")
                Exit Sub
            Else
                ' When this returns True the settings have already been saved, so the form and any
                ' open login or main form are closed.
                If ConnectToLocalDB(mdfPath) Then
                    M_cn.msg_ok("เชื่อมต่อข้อมูล LocalDBpath สำเร็จแล้ว" & vbCrLf & vbCrLf & "ระบบได้บันทึกข้อมูลการเชื่อมต่อเรียบร้อย กรุณาปิด-เปิด โปรแกรมใหม่อีกครั้ง", "สำเร็จ")
                    Me.Close()
                    If frm_Login.Visible = True Then frm_Login.Close()
                    If Frm_main.Visible = True Then Frm_main.Close()
                Else
                    M_cn.msg_error("เชื่อมต่อ LocalDB ไม่สำเร็จ: " & Me.arert_error, "ผิดพลาด")
                End If
            End If
        ElseIf RadioButton2.Checked Then
            ' Server, database and username are all required, and an empty password is rejected
            ' separately with the same message.
            If serverName = "" OrElse databaseName = "" OrElse username = "" Then
                M_cn.msg_confirm("กรุณาระบุค่าการเชื่อมต่อให้ครบถ้วน", "แจ้งเตือน")
                Exit Sub
            End If
            If password = "" Then
                M_cn.msg_confirm("กรุณาระบุค่าการเชื่อมต่อให้ครบถ้วน", "แจ้งเตือน")
                Exit Sub
            End If
            If ConnectToSqlServer(serverName, databaseName, username, password) Then
                M_cn.msg_ok("เชื่อมต่อข้อมูล สำเร็จแล้ว" & vbCrLf & vbCrLf & "ระบบได้บันทึกข้อมูลการเชื่อมต่อเรียบร้อย กรุณาปิด-เปิด โปรแกรมใหม่อีกครั้ง", "สำเร็จ")
                Me.Close()
                If frm_Login.Visible = True Then frm_Login.Close()
                If Frm_main.Visible = True Then Frm_main.Close()
            Else
                M_cn.msg_error("เชื่อมต่อ ไม่สำเร็จ " & Me.arert_error, "ผิดพลาด")
            End If
        End If
    End Sub
    Public Function ConnectToLocalDB(mdfPath As String) As Boolean
        ' Attaches the chosen file to the default LocalDB instance with Windows authentication and
        ' a 30-second connect timeout.
        Dim connectionString = "Data Source=(LocalDB)\MSSQLLocalDB" & ";AttachDbFilename=" & mdfPath & ";Integrated Security=True;Connect Timeout=30"

        ' The connection is opened only as a test and is disposed by Using, and settings are
        ' written only after Open succeeds, so a failed attempt keeps the earlier saved values.
        Using con As New SqlConnection(connectionString)
            Try
                Cursor.Current = Cursors.WaitCursor
                con.Open()
                Cursor.Current = Cursors.Default
                My.Settings.CN_Parth = mdfPath
                ' A blank mode value makes the next load select the LocalDB page.
                My.Settings.Swicht_ConnectionString_Control = ""
                My.Settings.Save()
                Return True
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                Me.arert_error = ex.Message
                Return False
            End Try
        End Using
    End Function
    Public Function ConnectToSqlServer(servername As String, databasename As String, username As String, password As String) As Boolean
        ' No timeout is given, so the SqlClient default connect timeout applies.
        Dim connectionString As String = "Data Source=" & servername & ";Initial Catalog=" & databasename & ";User ID=" & username & ";Password=" & password

        Using con As New SqlConnection(connectionString)
            Try
                Cursor.Current = Cursors.WaitCursor
                con.Open()
                Cursor.Current = Cursors.Default
                My.Settings.ServerName_Cn_Control = servername
                My.Settings.Databass_Cn_Control = databasename
                My.Settings.UserName_Cn_Control = username
                My.Settings.Password_Cn_Control = password
                ' "Server" marks server mode, and the load handler treats any non-empty value that
                ' way.
                My.Settings.Swicht_ConnectionString_Control = "Server"
                My.Settings.Save()
                Return True
            Catch ex As Exception
                Cursor.Current = Cursors.Default
                Me.arert_error = ex.Message
                Return False
            End Try
        End Using
    End Function

    Private Function ValidateForm() As Boolean
        ' A non-empty database name is taken as a sign that an existing database is already set
        ' before a new one is created.
        If String.IsNullOrEmpty(Combo_Database_Name.Text) Then
            M_cn.msg_confirm("กรุณาเชื่อมต่อฐานข้อมูลเดิมก่อน !", "แจ้งเตือน")
            Return False
        End If
        Return True
    End Function

    Private Sub btn_create_new_database_Click(sender As Object, e As EventArgs) Handles btn_create_new_database.Click
        If Not ValidateForm() Then Exit Sub
        ' Reads the stored password of the user shown on the main form, to compare with the one
        ' the user types.
        M_cn.Sql = "SELECT Password FROM tb_User_Account WHERE Username='" & Replace(Frm_main.StatusLabel_Username.Text, "'", "''") & "'"
        Dim Max_order As String = M_cn.cmd_excuteScalar
        Dim dataGetPassword As String = Max_order
        Dim Fillpass As String = Nothing
        Fillpass = M_gn.PromptPassword("ยืนยันรหัสผ่านของคุณ")

        ' Nothing or an empty string from the prompt counts as a cancel.
        If String.IsNullOrEmpty(Fillpass) Then
            MessageBox.Show("ยกเลิกการดำเนินการ")
            Exit Sub
        End If
        ' A plain string comparison, so the typed text must match the stored value exactly,
        ' including case.
        If Fillpass <> dataGetPassword Then
            M_cn.msg_confirm("รหัสผ่านไม่ถูกต้อง", "แจ้งเตือน")
            Exit Sub

        End If
        ' Opened modally, and only after the password matches.
        frm_create_New_db.ShowDialog()
    End Sub
End Class
