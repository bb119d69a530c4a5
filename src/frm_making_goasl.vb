' Keeps a list of meetings and the numbered content rows of each meeting, and prints them as
' reports. When the form loads, the date range is set to the current month and DataGridView1 is
' filled with the matching meetings. Clicking a meeting row stores its id, date, division and
' topic in form fields, and those fields drive the later insert, update, delete, content save and
' print steps. Content rows in DataGridView2 are saved by deleting every row stored for that
' meeting and then inserting the grid rows again. Queries go through the shared Sql variable and
' the cmd_* helpers, and the connection is chosen from a setting.
Imports System.Data.SqlClient
Imports System.IO
Public Class frm_making_goasl
    ''' <summary>
    ''' One DateTimePicker shared by all rows of DataGridView1. It is moved over whichever date cell
    ''' was clicked, and it writes its value back into that cell.
    ''' </summary>
    Dim dtp As New DateTimePicker
    ''' <summary>
    ''' Sets up fonts and column layout for both grids and attaches the picker before the first
    ''' load, because the load and the click handlers rely on these column indexes.
    ''' </summary>
    Private Sub frm_making_goasl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DateTimePicker1.Value = GetFirstDayOfMonth(Today) ' เลือกเดือนปัจจุบัน
        DateTimePicker2.Value = GetLastDayOfMonth(Today) ' เลือกเดือนปัจจุบัน
        'DataGridView1
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            ' Column 2 holds Meet_id, which stays hidden; every handler reads the meeting id from
            ' this cell.
            .Columns(2).Visible = False
        End With
        '--------------------------------------------------
        With DataGridView1
            ' The picker is added as a child control of the grid, so the Location taken from
            ' GetCellDisplayRectangle is in the grid's own coordinates.
            .Controls.Add(dtp)
            dtp.Format = DateTimePickerFormat.Custom
            dtp.Visible = False
            AddHandler dtp.TextChanged, AddressOf dtp_TextChange
        End With
        'DataGridView2
        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Width = 50
            .Columns(1).Width = 50
        End With
        ' Loads the meetings for the current month, with an empty search text.
        Get_Data_To_GridView1()
    End Sub
   
    'เซ็นต์ dtp1 เพื่อใส่ค่าใน gridview 
    Private Sub dtp_TextChange(sender As Object, e As EventArgs)
        ' Converts the picker text back to a Date and writes it to the current cell as text in "dd
        ' MMM yy" form. That string is later parsed again with CDate in insert_update.
        Dim strtxt As Date = dtp.Text.ToString
        DataGridView1.CurrentCell.Value = Format(strtxt, "dd MMM yy").ToString

    End Sub
    Dim rect As System.Drawing.Rectangle
    ''' <summary>
    ''' These hold the values of the last clicked meeting row and are shared by the save, edit,
    ''' delete, content and print handlers. A blank row added by ad_Newrow1 has no id, so Meet_id is
    ''' Nothing for it.
    ''' </summary>
    Dim Meet_id, Meet_date, Meet_division, Meet_topic As String
    'dgv layout
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub 'Header
        If e.ColumnIndex < 0 Then Exit Sub 'Header
        With DataGridView1
            Dim dgrview As Integer = .Rows.Count
            ' The row values are read before any branch, so a click on any cell of a row makes
            ' that row the current meeting.
            Meet_id = .Rows(e.RowIndex).Cells(2).Value
            Meet_date = .Rows(e.RowIndex).Cells(3).Value
            Meet_division = .Rows(e.RowIndex).Cells(4).Value
            Meet_topic = .Rows(e.RowIndex).Cells(5).Value

            If .Columns(e.ColumnIndex).HeaderText = "เพิ่ม" Then ' เพิ่มข้อมูล
                ad_Newrow1()

            ElseIf .Columns(e.ColumnIndex).HeaderText = "วันที่ประชุม" Then ' เลือกวันที่
                ' Places the shared picker exactly over the clicked date cell so that it looks
                ' like an in-cell editor.
                rect = .GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)
                dtp.Size = New Size(rect.Width, rect.Height)
                dtp.Location = New Point(rect.X, rect.Y)
                dtp.Visible = True
            ElseIf .Columns(e.ColumnIndex).HeaderText = "บันทึก" Then
                ' The content grid is reloaded even when the checks below stop the save.
                Get_Data_To_GridView2()
                ' A row from ad_Newrow1 never has its date cell set, so it stops here until a date
                ' is chosen.
                If String.IsNullOrEmpty(Meet_date) Then
                    msg_confirm("กรุณาระบุวันที่ ! ", "แจ้งเตือน")
                    Exit Sub
                ElseIf String.IsNullOrEmpty(Meet_division) Then
                    msg_confirm("กรุณาระบุแผนก/ฝ่าย ! ", "แจ้งเตือน")
                    Exit Sub
                ElseIf String.IsNullOrEmpty(Meet_topic) Then
                    msg_confirm("กรุณาระบุหัวข้อการประชุม ! ", "แจ้งเตือน")
                    Exit Sub
                End If
                ' If the id already exists, a context menu opens at the mouse for edit, delete or
                ' print. A new row with id Nothing matches no row, so the count is 0 and it goes
                ' to insert.
                Sql = "select count (*) from TB_Meeting Where Meet_id='" & Meet_id & "'"
                If cmd_excuteScalar() > 0 Then
                    Dim menuposition As New Point(MousePosition.X, MousePosition.Y) 'สร้างจุดตำแหน่งเมาส์
                    ContextMenuStrip1.Show(menuposition)
                Else
                    If confirm("คุณต้องการบันทึกหัวข้อการประชุม ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                    insert_update()
                End If
            Else
                ' Any other column hides the picker and shows the content of the clicked meeting.
                dtp.Visible = False
                Get_Data_To_GridView2() 'ดึงข้อมูลเนื้อหา
            End If
        End With
    End Sub
    'แสดงเมนู RightClick หัวข้อประชุม
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The delete item starts disabled with a restricted label, and it is enabled only when the
        ' user holds the "chk_65" permission. This check runs on every opening.
        Btn_Delete.Text = "3. ลบรายการประชุมออก(จำกัดสิทธิ์)"
        Btn_Delete.Enabled = False
        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "3. ลบรายการประชุมออก"
        End If
    End Sub

    Private Sub Btn_Print_salary_Click(sender As Object, e As EventArgs) Handles Btn_Print_salary.Click
        ' Prints the currently selected meeting through Print_priview.
        Print_priview()
    End Sub

    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        ' Meet_id is set for an existing row, so insert_update takes its update branch here.
        If confirm("คุณต้องการแก้ไขหัวข้อการประชุม ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        insert_update()
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If confirm("คุณต้องการลบข้อมูลการประชุม (" & Meet_topic & ") " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        ' The header row is deleted first. If no row was affected, the content rows are left
        ' untouched.
        Sql = "delete from TB_Meeting where Meet_id = '" & Meet_id & "'"
        If cmd_excuteNonquery() = 0 Then
            msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
        Else
            ' Errors from deleting content rows are ignored, so the header stays deleted even if
            ' this step fails.
            Try
                Sql = "delete from TB_Meeting_sub where Meet_id = '" & Meet_id & "'"
                cmd_excuteNonquery()
            Catch ex As Exception
            End Try
            ' Meet_id still holds the deleted id, so the content grid reloads empty and gets one
            ' blank row.
            Get_Data_To_GridView1()
            Get_Data_To_GridView2()
            msg_ok("ลบข้อมูลการประชุมสำเร็จ", "สำเร็จ")
        End If
    End Sub

    'dgv layout
    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        If e.RowIndex < 0 Then Exit Sub 'Header
        If e.ColumnIndex < 0 Then Exit Sub 'Header
        With Me.DataGridView2
            Dim dgrview As Integer = .Rows.Count
            ' Only the add column does anything in the content grid. Other cells are edited
            ' directly.
            If .Columns(e.ColumnIndex).HeaderText = "เพิ่ม" Then ' เพิ่มข้อมูล
                ad_Newrow2()
            End If
        End With
    End Sub

    Private Sub ad_Newrow1()
        With DataGridView1
            ' The row count before Add is the index of the new row, so a grid with 3 rows gets a
            ' new row at index 3 that shows number 4.
            Dim dgrview As Integer = .Rows.Count
            .Rows.Add()
            .Rows(dgrview).Height = 28

            '---------กำหนดค่า---------

            .Rows(dgrview).Cells(1).Value = dgrview + 1
            .Rows(dgrview).Cells(2).Style.BackColor = Color.LightGray
            .Rows(dgrview).Cells(4).Value = ""
            .Rows(dgrview).Cells(5).Value = ""
            .Rows(dgrview).Cells(6).Value = ""
        End With
    End Sub

    Private Sub ad_Newrow2()
        With DataGridView2
            ' Same indexing as ad_Newrow1. The text cells start as "" so that the save loop reads
            ' a string instead of Nothing.
            Dim dgrview As Integer = .Rows.Count
            .Rows.Add()
            .Rows(dgrview).Height = 50

            '---------กำหนดค่า---------

            .Rows(dgrview).Cells(1).Value = dgrview + 1
            .Rows(dgrview).Cells(2).Value = ""
            .Rows(dgrview).Cells(3).Value = ""
            .Rows(dgrview).Cells(4).Value = ""
            .Rows(dgrview).Cells(5).Value = ""
        End With
    End Sub

    Private Sub insert_update()
        Cursor.Current = Cursors.WaitCursor
        connect()
        ' VB treats Nothing as equal to "", so a blank row with no id takes the insert branch.
        If Meet_id = "" Then    'ใหม่ insert
            Sql = "insert into TB_Meeting (Meet_date,Meet_division,Meet_topic) values(@Meet_date,@Meet_division,@Meet_topic)"
            ' An empty setting selects Cn, and any other value selects Cn2. The same rule is
            ' repeated for every command and report in this form.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            ' The date cell holds "dd MMM yy" text, which CDate parses back to a Date before
            ' GetdateStart is applied.
            cmd.Parameters.AddWithValue("Meet_date", GetdateStart(CDate(Meet_date)))
            cmd.Parameters.AddWithValue("Meet_division", Meet_division)
            cmd.Parameters.AddWithValue("Meet_topic", Meet_topic)

            If cmd.ExecuteNonQuery = 0 Then
                msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
            Else
                ' Reloading puts the new id into hidden column 2. Meet_id itself stays empty until
                ' the row is clicked again.
                Get_Data_To_GridView1()
                msg_ok("บันทึกหัวข้อการประชุมสำเร็จ", "สำเร็จ")
            End If
        Else    'เก่า update
            Sql = "update TB_Meeting set Meet_date=@Meet_date,Meet_division=@Meet_division,Meet_topic=@Meet_topic where Meet_id=@Meet_id"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Meet_id", Meet_id)
            cmd.Parameters.AddWithValue("Meet_date", GetdateStart(CDate(Meet_date)))
            cmd.Parameters.AddWithValue("Meet_division", Meet_division)
            cmd.Parameters.AddWithValue("Meet_topic", Meet_topic)

            If cmd.ExecuteNonQuery = 0 Then
                msg_confirm("อัพเดทไม่สำเร็จ", "แจ้งเตือน")
            Else
                Get_Data_To_GridView1()
                msg_ok("อัพเดทหัวข้อการประชุมสำเร็จ", "สำเร็จ")
            End If
        End If
    End Sub
    '---------------------------------------

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Enter starts the search, and marking the key handled keeps Chr(13) out of the text box.
        If (e.KeyChar = Chr(13)) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With Me.DataGridView1
                ' The WHERE clause reads as date range AND (division matches OR topic matches),
                ' written as two ORed date-range blocks. Single quotes are doubled, and an empty
                ' search gives '%%', which matches any non-null value.
                Sql = ($"select * from TB_Meeting Where Meet_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Meet_division Like '%" & Txt_Search.Text.Replace("'", "''") & "%' OR Meet_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND Meet_topic Like '%" & Txt_Search.Text.Replace("'", "''") & "%' ORDER BY Meet_date ASC")
                Dim DataTable As DataTable = cmd_excuteTeDataTable()
                ' The grid is rebuilt from scratch, so any unsaved new rows are lost on every
                ' reload.
                .Rows.Clear()
                If DataTable.Rows.Count > 0 Then
                    For i As Integer = 0 To DataTable.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = DataTable.Rows(i)("Meet_id").ToString
                        .Rows(i).Cells(3).Value = Format(DataTable.Rows(i)("Meet_date"), "dd MMM yy").ToString
                        .Rows(i).Cells(4).Value = DataTable.Rows(i)("Meet_division").ToString
                        .Rows(i).Cells(5).Value = DataTable.Rows(i)("Meet_topic").ToString
                    Next
                    ' Printing is enabled only when the range returned meetings. Otherwise a blank
                    ' row is offered for entry.
                    Btn_Print.Enabled = True
                Else
                    Btn_Print.Enabled = False
                    ad_Newrow1()

                End If
            End With
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This runs after the Try as well, so the cursor is reset even when loading failed.
        Cursor.Current = Cursors.Default
    End Sub
    '-------------------------------------------------------------------ส่วนของเนื้อหา
    Private Sub Btn_Save_meet_detail_Click(sender As Object, e As EventArgs) Handles Btn_Save_meet_detail.Click
        ' Content can only be saved after a meeting row has been clicked.
        If String.IsNullOrEmpty(Meet_id) Then
            msg_confirm("กรุณาเลือกหัวข้อการประชุม ! ", "แจ้งเตือน")
            Exit Sub
        End If
        If confirm("คุณต้องการบันทึกเนื้อหาการประชุม ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        ' Existing content is deleted and then rebuilt from the grid, so the grid becomes the full
        ' content of the meeting. Delete errors are ignored.
        Sql = "select count (*) from TB_Meeting_sub Where Meet_id='" & Meet_id & "'"
        If cmd_excuteScalar() > 0 Then
            Try
                Sql = "delete from TB_Meeting_sub Where Meet_id='" & Meet_id & "'"
                cmd_excuteNonquery()
            Catch ex As Exception

            End Try
        End If
        With Me.DataGridView2
            connect()
            For i As Integer = 0 To .Rows.Count - 1
                ' Rows whose column 4 is empty are skipped even if other cells hold text. For
                ' example, 3 rows with row 2 empty in that column store 2 rows.
                If Not String.IsNullOrEmpty(.Rows(i).Cells(4).Value) Then
                    Sql = "insert into TB_Meeting_sub (Meet_id,Meet_1,Meet_2,Meet_3,Meet_4) values(@Meet_id,@Meet_1,@Meet_2,@Meet_3,@Meet_4)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlCommand(Sql, Cn)
                    Else
                        cmd = New SqlCommand(Sql, Cn2)
                    End If
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("Meet_id", Meet_id)
                    cmd.Parameters.AddWithValue("Meet_1", .Rows(i).Cells(2).Value)
                    cmd.Parameters.AddWithValue("Meet_2", .Rows(i).Cells(3).Value)
                    cmd.Parameters.AddWithValue("Meet_3", .Rows(i).Cells(4).Value)
                    cmd.Parameters.AddWithValue("Meet_4", .Rows(i).Cells(5).Value)
                    ' The first failed insert stops the loop, and the rows inserted before it stay
                    ' stored.
                    If cmd.ExecuteNonQuery = 0 Then
                        msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
                        Exit Sub
                    End If
                End If
            Next
        End With
        ' Counting again decides the outcome: stored rows are shown and printed at once, and zero
        ' rows means the content was cleared.
        Sql = "select count (*) from TB_Meeting_sub Where Meet_id='" & Meet_id & "'"
        If cmd_excuteScalar() > 0 Then
            Get_Data_To_GridView2()
            msg_ok("บันทึกเนื้อหาการประชุมสำเร็จ", "สำเร็จ")
            Print_priview() ' พิมพ์ทันที
        Else
            Get_Data_To_GridView2()
            msg_ok("ล้างเนื้อหาการประชุมแล้ว คุณสามารถเพิ่มใหม่ได้", "สำเร็จ")
        End If
    End Sub

    Friend Sub Get_Data_To_GridView2()
        Try
            Cursor.Current = Cursors.WaitCursor
            With Me.DataGridView2
                ' Meet_1 to Meet_4 map to grid columns 2 to 5. If nothing is stored, one blank row
                ' is shown for entry.
                Sql = String.Format($"select * from TB_Meeting_sub Where Meet_id ='" & Meet_id & "'")
                Dim DataTable As DataTable = cmd_excuteTeDataTable()
                .Rows.Clear()
                If DataTable.Rows.Count > 0 Then
                    For i As Integer = 0 To DataTable.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 50
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = DataTable.Rows(i)("Meet_1").ToString
                        .Rows(i).Cells(3).Value = DataTable.Rows(i)("Meet_2").ToString
                        .Rows(i).Cells(4).Value = DataTable.Rows(i)("Meet_3").ToString
                        .Rows(i).Cells(5).Value = DataTable.Rows(i)("Meet_4").ToString
                    Next
                Else
                    ad_Newrow2()
                End If
            End With
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    '-------------------------------หน้ารีพอต
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Cursor.Current = Cursors.WaitCursor
        Dim frm As frm_Repot_Print_Preview = My.Forms.frm_Repot_Print_Preview
        ' Uses the same filter as Get_Data_To_GridView1, joined with the content rows, and adds
        ' MeetdateTH, the date formatted in Thai as "dd MMMM yyyy".
        Sql = ($"select format(Meet_date,'dd MMMM yyyy','TH') MeetdateTH,* from TB_Meeting T1 inner join TB_Meeting_sub T2 ON T1.Meet_id=T2.Meet_id Where T1.Meet_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T1.Meet_division Like '%" & Txt_Search.Text.Replace("'", "''") & "%' OR T1.Meet_date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T1.Meet_topic Like '%" & Txt_Search.Text.Replace("'", "''") & "%' ORDER BY T1.Meet_date ASC")

        'Declare Report and DataSource objects
        Dim R As New Roport_Meeting
        ' The report runs this SelectCommand on its own connection string when it renders,
        ' separate from Cn and Cn2.
        Dim ds As New Telerik.Reporting.SqlDataSource
        'Assign ConnectionString and SelectCommand

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            ds.ConnectionString = Cn_Report
            ds.SelectCommand = Sql
        Else
            ds.ConnectionString = Cn_Report2
            ds.SelectCommand = Sql
        End If

        '----------------
        R.Txt_From_Day.Value = Format(DateTimePicker1.Value, "dd MMM yy") & "  ถึง  " & Format(DateTimePicker2.Value, "dd MMM yy")
        ' SelectCommand already holds its own copy of the query string, so reusing Sql for the
        ' shop lookup does not change the report query.
        Sql = String.Format("select * from tb_Shop")
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ' Header details come from the first tb_Shop row, so that table needs at least one row.
        R.txt_shop_name.Value = dt.Rows(0)("Shop_Name").ToString
        R.txt_shop_add.Value = dt.Rows(0)("Shop_Address").ToString & " " & dt.Rows(0)("Shop_Address2").ToString & " " & dt.Rows(0)("Shop_Phone").ToString
        ' If the Pic bytes are missing or not a readable image, the error is ignored and the
        ' report prints without the picture.
        Try
            Dim bytes As Byte() = dt.Rows(0)("Pic")
            Dim ms As New MemoryStream(bytes)
            R.PictureBox1.Value = Image.FromStream(ms)
        Catch ex As Exception

        End Try

        'Assign reports datasource
        R.DataSource = ds
        'Assign report source

        frm.ReportViewer_PrintPreview.ReportSource = R
        ' ShowDialog keeps the preview modal until it is closed.
        frm.ReportViewer_PrintPreview.RefreshReport()
        frm.ShowDialog()
    End Sub

    Private Sub Print_priview()
        Cursor.Current = Cursors.WaitCursor
        Dim frm As frm_Repot_Print_Preview = My.Forms.frm_Repot_Print_Preview
        ' Limits the report to the selected meeting, while the header below still shows the picker
        ' date range.
        Sql = String.Format($"select format(Meet_date,'dd MMMM yyyy','TH') MeetdateTH,* from TB_Meeting T1 inner join TB_Meeting_sub T2 ON T1.Meet_id=T2.Meet_id Where T1.Meet_id ='" & Meet_id & "'")

        'Declare Report and DataSource objects
        Dim R As New Roport_Meeting
        Dim ds As New Telerik.Reporting.SqlDataSource
        'Assign ConnectionString and SelectCommand

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            ds.ConnectionString = Cn_Report
            ds.SelectCommand = Sql
        Else
            ds.ConnectionString = Cn_Report2
            ds.SelectCommand = Sql
        End If

        '----------------
        R.Txt_From_Day.Value = Format(DateTimePicker1.Value, "dd MMM yy") & "  ถึง  " & Format(DateTimePicker2.Value, "dd MMM yy")
        ' The report query was already given to ds, so Sql can be reused here.
        Sql = String.Format("select * from tb_Shop")
        Dim dt As DataTable = cmd_excuteTeDataTable()
        R.txt_shop_name.Value = dt.Rows(0)("Shop_Name").ToString
        R.txt_shop_add.Value = dt.Rows(0)("Shop_Address").ToString & " " & dt.Rows(0)("Shop_Address2").ToString & " " & dt.Rows(0)("Shop_Phone").ToString
        Try
            Dim bytes As Byte() = dt.Rows(0)("Pic")
            Dim ms As New MemoryStream(bytes)
            R.PictureBox1.Value = Image.FromStream(ms)
        Catch ex As Exception

        End Try

        'Assign reports datasource
        R.DataSource = ds
        'Assign report source

        frm.ReportViewer_PrintPreview.ReportSource = R
        frm.ReportViewer_PrintPreview.RefreshReport()
        ' Called from the print menu item and right after a content save that stored at least one
        ' row.
        frm.ShowDialog()
    End Sub
End Class
