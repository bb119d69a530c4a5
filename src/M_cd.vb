' Gives the rest of the program one shared route to the database, plus message-box, image and
' keyboard-layout helpers. A caller puts its query text in the module-level Sql, then calls one of
' the cmd_excute* methods. Each of those opens a connection through connect(), runs Sql and sends
' the result to a control, a DataTable, a DataSet or a return value, then closes the connection in
' its Finally block through CloseConnect(). The setting Swicht_ConnectionString_Control chooses
' the connection: when it is empty the LocalDB file connection Cn is used, otherwise the server
' connection Cn2. Because Sql, cmd, DA, DS and DR are shared, one query must finish before the
' next one sets Sql.
Imports System.Data.SqlClient
Imports System.IO

Module M_cd
    ''' <summary>
    ''' The function writes the active layout's 8-character identifier into the string buffer passed
    ''' to it, so the caller must supply a buffer at least that long.
    ''' </summary>
    Friend Declare Ansi Function GetKeyboardLayoutName Lib "user32" Alias "GetKeyboardLayoutNameA" (ByVal pwszKLID As String) As Integer
    ''' <summary>
    ''' Flag for LoadKeyboardLayout that makes the loaded layout the active one.
    ''' </summary>
    Const KLF_ACTIVATE = &H1
    Friend Declare Ansi Function LoadKeyboardLayout Lib "user32" Alias "LoadKeyboardLayoutA" (ByVal pwszKLID As String, ByVal Flags As Integer) As Integer
    ''' <summary>
    ''' Keyboard layout identifiers in the 8-character form that GetKeyboardLayoutName returns, so
    ''' they can be compared directly with its result.
    ''' </summary>
    Friend Const STR_LANG_ENGLISH As String = "00000409"
    Friend Const STR_LANG_THAI As String = "0000041E"
    Public Enum EnumLangue
        LANG_THAI = 30
        LANG_ENGLISH = 9
    End Enum
    ''' <summary>
    ''' Connection that attaches the database file named by the CN_Parth setting to LocalDB; it is
    ''' used when Swicht_ConnectionString_Control is empty.
    ''' </summary>
    Friend Cn As New SqlConnection("Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=" & My.Settings.CN_Parth & ";Integrated Security=True;Connect Timeout=30") 'เลือกตัวนี้ถ้าเก็บ DB ตรงนี้อย่างเดียว
    ''' <summary>
    ''' Server connection built from the server, catalog and login settings; it is used whenever
    ''' Swicht_ConnectionString_Control is not empty.
    ''' </summary>
    Friend Cn2 As New SqlConnection("Data Source=" & My.Settings.ServerName_Cn_Control & ";Initial Catalog=" & My.Settings.Databass_Cn_Control & ";user id=" & My.Settings.UserName_Cn_Control & ";password=" & My.Settings.Password_Cn_Control)
    ''' <summary>
    ''' Shared query objects, replaced on each call by the methods below; DS keeps only the last
    ''' result set that was filled.
    ''' </summary>
    Friend cmd As New SqlCommand
    Friend DA As New SqlDataAdapter
    Friend dt As New DataTable
    Friend DS As New DataSet
    Friend DR As SqlDataReader
    Friend Sql As String = String.Empty
    Friend password_login As String
    ' The same connection under the names the report screens read (Cn_Report/Cn_Report2, and
    ' Cn_R/Cn_R2): the LocalDB string, then the server string.
    Friend Cn_Report As String = Cn.ConnectionString, Cn_Report2 As String = Cn2.ConnectionString
    Friend Cn_R As String = Cn_Report, Cn_R2 As String = Cn_Report2
    ''' <summary>
    ''' Returns True when the chosen connection is already open or opens without error. On failure
    ''' it shows a message and returns False, leaving the connection closed.
    ''' </summary>
    Friend Function connect() As Boolean
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Try
                If Cn.State = ConnectionState.Closed Then
                    Cn.Open()
                End If
                connect = True
            Catch ex As Exception
                MessageBox.Show("การเชื่อมต่อฐานข้อมูลขัดข้อง กรุณาตรวจสอบการเชื่อมต่อ", "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try
        Else
            Try
                If Cn2.State = ConnectionState.Closed Then
                    Cn2.Open()
                End If
                connect = True
            Catch ex As Exception
                MessageBox.Show("การเชื่อมต่อ (Server) ขัดข้อง กรุณาตรวจสอบการเชื่อมต่อ", "ข้อผิดพลาด", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try
        End If

    End Function
    ''' <summary>
    ''' Closes whichever connection the same setting selects, and only if it is open, so calling it
    ''' twice or without a prior connect() does nothing. Errors are ignored.
    ''' </summary>
    Friend Sub CloseConnect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Try
                If Cn.State = ConnectionState.Open Then
                    Cn.Close()
                End If
            Catch ex As Exception

            End Try
        Else
            Try
                If Cn2.State = ConnectionState.Open Then
                    Cn2.Close()
                End If
            Catch ex As Exception

            End Try
        End If

    End Sub

#Region "SQL Statments"
    ''' <summary>
    ''' Returns the number of rows affected, or -1 on any error. ExecuteNonQuery itself also returns
    ''' -1 for statements that are not INSERT, UPDATE or DELETE, so -1 alone does not prove failure.
    ''' </summary>
    Friend Function cmd_excuteNonquery() As Integer ' ใช้สำหรับ update or insert  but ้ return จะเป็น number เท่านั้น เผื่อต้องการเช็คด้วยว่า update หรือ insert สำเร็จไหม
        Try
            If Not connect() Then
                Return -1
            End If

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)

            End If

            Return cmd.ExecuteNonQuery() ' ส่งคำสั่งไปทำงานใน db

        Catch ex As Exception
            ' ถ้าเกิดข้อผิดพลาดในขณะที่ทำคำสั่ง
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -1
        Finally
            ' ทำให้แน่ใจว่า connection ได้รับการปิดเสมอ
            CloseConnect()
        End Try
    End Function
    ''' <summary>
    ''' Has no declared return type, so it returns Object: the first column of the first row,
    ''' Nothing when there are no rows, DBNull for a NULL value, or the Integer -1 after an error.
    ''' </summary>
    Friend Function cmd_excuteScalar()

        Try

            ' The result of connect() is not checked here, so a failed connection surfaces as an
            ' exception from ExecuteScalar, which is caught below.
            connect()
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            Dim value = cmd.ExecuteScalar()

            Return value
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -1
        Finally
            ' ทำให้แน่ใจว่า connection ได้รับการปิดเสมอ
            CloseConnect()
        End Try
    End Function
    ''' <summary>
    ''' Binds the grid to the "table" table of a new DataSet. On error the grid keeps its previous
    ''' DataSource.
    ''' </summary>
    Friend Sub cmd_excuteToDataGridView(your_datagridView As DataGridView)
        Try
            If Not connect() Then
                Exit Sub
            End If

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                DA = New SqlDataAdapter(Sql, Cn)
            Else
                DA = New SqlDataAdapter(Sql, Cn2)
            End If

            DS = New DataSet
            DA.Fill(DS, "table")
            your_datagridView.DataSource = DS.Tables("table")
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' ทำให้แน่ใจว่า connection ได้รับการปิดเสมอ
            CloseConnect()
        End Try
    End Sub

    ''' <summary>
    ''' Returns a DataTable on success, but the Integer -1 on a connection failure or error, so
    ''' callers must check the type before using the result.
    ''' </summary>
    Friend Function cmd_excuteTeDataTable()
        Try
            If Not connect() Then
                Return -1
            End If

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                DA = New SqlDataAdapter(Sql, Cn)
            Else
                DA = New SqlDataAdapter(Sql, Cn2)
            End If

            DS = New DataSet
            DA.Fill(DS, "table")
            Return DS.Tables("table")
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -1
        Finally
            ' ทำให้แน่ใจว่า connection ได้รับการปิดเสมอ
            CloseConnect()
        End Try
    End Function
    ''' <summary>
    ''' Takes its query as a parameter and uses a local adapter and DataSet, so the shared Sql, DA
    ''' and DS are not changed. On error it shows a message and returns Nothing.
    ''' </summary>
    Friend Function QueryAsDataTable(sql As String) As DataTable
        Try
            connect()
            Dim adapter As SqlDataAdapter
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                adapter = New SqlDataAdapter(sql, Cn)
            Else
                adapter = New SqlDataAdapter(sql, Cn2)
            End If

            Dim resultSet As New DataSet()
            adapter.Fill(resultSet, "result")
            Return resultSet.Tables("result")
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            CloseConnect()
            ' ทำให้แน่ใจว่า connection ได้รับการปิดเสมอ
        End Try
    End Function
    ''' <summary>
    ''' The report query on its own connection (M_cdreport's), so the shared Cn, Sql, DA and DS are
    ''' left alone. Errors are thrown to the caller.
    ''' </summary>
    Friend Function executeSql(Sql As String) As DataTable
        Return M_cdreport.executeSql(Sql)
    End Function
    ''' <summary>
    ''' Fills the TextBox's suggestion list with the first column of Sql's rows.
    ''' </summary>
    Friend Sub cmd_excuteTextboxAutocomplete(your_TextBox As TextBox)
        ' Any failure appears here as Nothing, because QueryAsDataTable reports its own errors and
        ' returns no table.
        Dim table As DataTable = QueryAsDataTable(Sql)
        If table Is Nothing Then Exit Sub
        Dim items As New AutoCompleteStringCollection
        For Each row As DataRow In table.Rows
            ' Only column 0 is used, and a NULL cell becomes an empty string through DBNull's
            ' ToString.
            items.Add(row(0).ToString())
        Next
        your_TextBox.AutoCompleteCustomSource = items
        your_TextBox.AutoCompleteSource = AutoCompleteSource.CustomSource
        your_TextBox.AutoCompleteMode = AutoCompleteMode.SuggestAppend
    End Sub
    ''' <summary>
    ''' Behaves exactly like cmd_excuteTeDataTable: it returns DS's "table" table on success, or -1
    ''' on failure.
    ''' </summary>
    Friend Function cmd_excutedatatable()
        Try
            If Not connect() Then
                Return -1
            End If

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                DA = New SqlDataAdapter(Sql, Cn)
            Else
                DA = New SqlDataAdapter(Sql, Cn2)
            End If

            DS = New DataSet
            DA.Fill(DS, "table")
            Return DS.Tables("table")
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -1
        Finally
            ' ทำให้แน่ใจว่า connection ได้รับการปิดเสมอ
            CloseConnect()
        End Try
    End Function
    ''' <summary>
    ''' Returns the whole DataSet, whose one result table is named "table", or -1 on failure.
    ''' </summary>
    Friend Function cmd_excuteToDataSet()
        Try
            If Not connect() Then
                Return -1
            End If

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                DA = New SqlDataAdapter(Sql, Cn)
            Else
                DA = New SqlDataAdapter(Sql, Cn2)
            End If
            DS = New DataSet
            DA.Fill(DS, "table")
            Return DS
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -1
        Finally
            ' ทำให้แน่ใจว่า connection ได้รับการปิดเสมอ
            CloseConnect()
        End Try
    End Function
    ''' <summary>
    ''' The control is typed as Object, so Items is resolved at run time. Any control that exposes
    ''' Items.Clear and Items.Add works, and other objects throw, which is caught below. Raw
    ''' column-0 values are added without conversion.
    ''' </summary>
    Friend Sub cmd_excuteComboBoxAndListBox(your_comboBox_or_ListBox As Object)
        Try

            connect()

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            DR = cmd.ExecuteReader
            ' The list is cleared only once the reader is open, so if the query fails the old
            ' items stay.
            your_comboBox_or_ListBox.Items.Clear()
            While DR.Read
                your_comboBox_or_ListBox.Items.Add(DR(0))
            End While
            DR.Close()
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' ทำให้แน่ใจว่า connection ได้รับการปิดเสมอ
            CloseConnect()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the control the same way, but converts each value to a String. When a list is passed
    ''' in, it is cleared and given the same strings, so the caller keeps a copy of what the control
    ''' shows.
    ''' </summary>
    Friend Sub cmd_excuteComboBoxAndListBox_existingItems(your_comboBox_or_ListBox As Object, Optional ByRef existingItems As List(Of String) = Nothing)
        Try

            connect()

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            DR = cmd.ExecuteReader
            your_comboBox_or_ListBox.Items.Clear()


            If existingItems IsNot Nothing Then
                existingItems.Clear() ' Clear the list before adding new items
            End If

            While DR.Read
                Dim item As String = DR(0).ToString()
                your_comboBox_or_ListBox.Items.Add(item)

                If existingItems IsNot Nothing Then
                    existingItems.Add(item)
                End If
            End While
            DR.Close()
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' ทำให้แน่ใจว่า connection ได้รับการปิดเสมอ
            CloseConnect()
        End Try
    End Sub

    ''' <summary>
    ''' For controls whose item list sits under Properties.Items rather than Items. The rest works
    ''' as in cmd_excuteComboBoxAndListBox.
    ''' </summary>
    Friend Sub cmd_excuteComboBoxAndListBox_Dev(your_comboBox_or_ListBox As Object)
        Try

            connect()

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            DR = cmd.ExecuteReader
            your_comboBox_or_ListBox.Properties.Items.Clear()
            While DR.Read
                your_comboBox_or_ListBox.Properties.Items.Add(DR(0))
            End While
            DR.Close()
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' ทำให้แน่ใจว่า connection ได้รับการปิดเสมอ
            CloseConnect()
        End Try
    End Sub
    Friend Sub cmd_excuteImageToPictureBox(Your_PictureBox As PictureBox)
        Try
            'กรณีเป็น image ใส่ input เป็น PictureBox

            connect()

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            ' Expects Sql to return one binary value. No rows or a NULL value cannot become an
            ' image, so the exception is caught and the picture is left unchanged.
            Dim img() As Byte = CType(cmd.ExecuteScalar, Byte())
            Your_PictureBox.Image = Image.FromStream(New IO.MemoryStream(img))
        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' ทำให้แน่ใจว่า connection ได้รับการปิดเสมอ
            CloseConnect()
        End Try
    End Sub
    ''' <summary>
    ''' Returns Nothing after any error.
    ''' </summary>
    Friend Function cmd_excuteImage() As Image

        Try

            'กรณีเป็น image
            connect()
            ' cmd_excuteScalar opens and closes the connection itself, so the connect() above and
            ' the CloseConnect() below only repeat that work, and the second close does nothing.
            ' If cmd_excuteScalar fails, it returns the Integer -1, which cannot convert to
            ' Byte(). That throws here, so the caller sees two messages and gets Nothing.
            Dim imgBytes() As Byte = CType(cmd_excuteScalar(), Byte())
            Return Image.FromStream(New IO.MemoryStream(imgBytes))

        Catch ex As Exception
            MessageBox.Show("เกิดข้อผิดพลาด: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' ทำให้แน่ใจว่า connection ได้รับการปิดเสมอ
            CloseConnect()
        End Try
    End Function
#End Region

    ''' <summary>
    ''' Returns the picture's image encoded as BMP bytes, ready to be stored as a binary parameter.
    ''' A PictureBox with no Image throws a NullReferenceException, which is not caught here.
    ''' </summary>
    Friend Function convert_PictureBox_toDatabase(your_pictureBox As PictureBox)
        Dim memoryStream As New MemoryStream()
        your_pictureBox.Image.Save(memoryStream, System.Drawing.Imaging.ImageFormat.Bmp)
        Dim pic As Byte() = memoryStream.ToArray()
        Return pic.ToArray
    End Function

#Region "Message"
    Friend Sub msg_error(text As String, Optional title As String = "ผิดพลาด")
        MsgBox(text, MsgBoxStyle.Critical, title)
    End Sub
    Friend Sub msg_ok(text As String, Optional title As String = "สำเร็จ")
        MsgBox(text, MsgBoxStyle.Information, title)
    End Sub
    ''' <summary>
    ''' Despite its name, this only shows a warning with an OK button and returns nothing the caller
    ''' can test.
    ''' </summary>
    Friend Sub msg_confirm(text As String, Optional title As String = "แจ้งเตือน")
        MsgBox(text, MsgBoxStyle.Exclamation, title)
    End Sub
    ''' <summary>
    ''' Returns the MsgBoxResult as Object, so callers compare it with MsgBoxResult.Yes or
    ''' MsgBoxResult.No.
    ''' </summary>
    Friend Function confirm(text As String, Optional title As String = "ยืนยัน")
        Return MsgBox(text, MsgBoxStyle.YesNo + MsgBoxStyle.Question, title)
    End Function
    Friend Function msg_confirm_YesNo(text As String, Optional title As String = "แจ้งเตือน")
        Return MsgBox(text, MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, title)
    End Function
#End Region

    ''' <summary>
    ''' Returns True when the requested layout is already active, or becomes active after loading.
    ''' With On Error Resume Next, any error skips ahead and leaves the result at its default of
    ''' False.
    ''' </summary>
    Friend Function SwitchKeyboardLang(ByVal strLangID As String) As Boolean
        On Error Resume Next
        ' A fresh 8-space buffer is needed before each GetKeyboardLayoutName call so the
        ' identifier can be written into it and then compared as a whole string.
        Dim strRet As String = Space(8)
        GetKeyboardLayoutName(strRet)
        If strRet = strLangID Then
            SwitchKeyboardLang = True
        Else
            strRet = Space(8)
            strRet = LoadKeyboardLayout(strLangID, KLF_ACTIVATE)
            GetKeyboardLayoutName(strRet)
            If strRet = strLangID Then
                SwitchKeyboardLang = True
            End If
        End If
    End Function
    ''' <summary>
    ''' The Boolean result is ignored, so a failed switch leaves the current layout silently in
    ''' place.
    ''' </summary>
    Friend Sub Change_LANG_English()
        If SwitchKeyboardLang(STR_LANG_ENGLISH) Then
        End If
    End Sub
    Friend Sub Change_LANG_Thai()
        If SwitchKeyboardLang(STR_LANG_THAI) Then
        End If
    End Sub

End Module
