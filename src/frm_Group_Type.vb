' Keeps a table of named groups, each with an optional picture, in SQL Server, and lets the user
' search, add, rename, delete and export the picture. On load it reads two permission flags for
' the logged-in user: one decides whether the grid gets a delete button column, the other whether
' edits are allowed. Clicking a grid row loads it into the editor and sets the save button to its
' edit caption. Btn_Save_Click branches on that caption, and Clear_Textbox sets it back. Renaming
' a group also rewrites the old name in tb_Book_ACC, using the name remembered when the row was
' clicked.
Imports System.Data.SqlClient
Imports System.IO
Public Class frm_Group_Type

    ''' <summary>
    ''' Delete permission flag from the user's account row; when it equals "1", Search_Data adds the
    ''' delete button column.
    ''' </summary>
    Dim Chk_10 As String
    ''' <summary>
    ''' Edit permission flag; Btn_Save_Click refuses edits only when it equals "0", so any other
    ''' value permits them.
    ''' </summary>
    Dim Chk_11 As String
    Private Sub frm_Group_Type_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Takes the first account row matching the username shown on the main form, so the flags
        ' must be read before Search_Data builds the grid.
        M_cd.Sql = "select * from tb_User_Account where Username=@Username"
        Dim cmdUser As SqlCommand = Create_Command(M_cd.Sql)
        cmdUser.Parameters.AddWithValue("@Username", Frm_main.Lbl_Username.Text)
        Dim dt As DataTable = Fill_Table(cmdUser)
        Chk_10 = dt.Rows(0).Item("Chk_10").ToString
        Chk_11 = dt.Rows(0).Item("Chk_11").ToString

        Search_Data()
        Check_Open_Btn_Pic()

    End Sub

    Private Sub Btn_AdNew_Click(sender As Object, e As EventArgs) Handles Btn_AdNew.Click

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

            Try

                ' If the file cannot be read, it is reported and the previous picture stays as it was.
                Using img As Image = Image.FromFile(OpenFileDialog1.FileName)
                    ' Copying into a new Bitmap lets the Using block dispose the loaded image, so
                    ' the chosen file is not left held open by the PictureBox.
                    PictureBox1.Image = New Bitmap(img)
                End Using

            Catch ex As Exception
                M_cd.msg_error(ex.Message, "ผิดพลาด")

            End Try

            Check_Open_Btn_Pic()

        End If

    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click

        ' Clears only the picture on screen; the stored picture changes only when the record is
        ' saved, and Update_Data then writes Null.
        PictureBox1.Image = Nothing
        Check_Open_Btn_Pic()

    End Sub
    ''' <summary>
    ''' Adding is always enabled, while delete and export need a picture, because export calls
    ''' Image.Save on it.
    ''' </summary>
    Friend Sub Check_Open_Btn_Pic()

        If PictureBox1.Image Is Nothing Then

            Btn_AdNew.Enabled = True
            Btn_Delete.Enabled = False
            Btn_SenOunt.Enabled = False

        Else

            Btn_AdNew.Enabled = True
            Btn_Delete.Enabled = True
            Btn_SenOunt.Enabled = True

        End If

    End Sub

    Private Sub Btn_SenOunt_Click(sender As Object, e As EventArgs) Handles Btn_SenOunt.Click

        ' Whatever extension is typed, the picture is written as JPEG data.
        SaveFileDialog1.Filter = "Image File (*.jpg, *.jpeg, *.JPG, *.JPEG)|*.jpg;*.jpeg;*.JPG;*.JPEG"

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then

            PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            M_cd.msg_ok("OK", "สำเร็จ")

        End If

    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        Clear_Textbox()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Search_Data runs on both KeyPress and KeyUp, so a typed character usually triggers two
        ' queries.
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Search_Data()
    End Sub

    Private Sub Txt_Search_KeyUp(sender As Object, e As KeyEventArgs) Handles Txt_Search.KeyUp
        Search_Data()
    End Sub
    ''' <summary>
    ''' Fills the grid with rows matching the search text; every error is swallowed, leaving the
    ''' grid as it was.
    ''' </summary>
    Friend Sub Search_Data()
        Try
            M_cd.Sql = String.Format("select * from tb_Gruoup_Type Where GroupType Like @Search Order By GroupType ASC")
            Dim cmdSearch As SqlCommand = Create_Command(M_cd.Sql)
            ' The text is wrapped in % so it matches anywhere in the name, and an empty box lists
            ' every group.
            cmdSearch.Parameters.AddWithValue("@Search", "%" & Txt_Search.Text & "%")
            Dim dt As DataTable = Fill_Table(cmdSearch)
            With DataGridView1
                ' Setting ColumnCount back to 4 removes any fifth column, so the delete button
                ' column added below does not pile up across repeated searches.
                .ColumnCount = 4
                .Font = New Font("Tahoma", 11, FontStyle.Regular)
                .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                .AllowUserToResizeColumns = True
                .AllowUserToResizeRows = False
                .AllowUserToAddRows = False

                ' The button column is identified later only by this header text, which
                ' DataGridView1_CellClick compares to decide on deletion.
                If Chk_11 = "1" Then

                    Dim BTcol As New DataGridViewButtonColumn
                    BTcol.HeaderText = "ลบรายการ"
                    BTcol.Text = "ลบออก"
                    BTcol.UseColumnTextForButtonValue = True
                    BTcol.FlatStyle = FlatStyle.Flat
                    BTcol.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    BTcol.DefaultCellStyle.ForeColor = Color.Red
                    .Columns.Add(BTcol)
                    BTcol.Width = 80

                End If
                ' Column layout: 0 holds the running number, 1 a 60×40 thumbnail, 2 the group
                ' name, and 3 the hidden Rows_ID used as the key.
                .Columns(2).ReadOnly = False 'เปิดการไข
                .Columns(3).Visible = False
                .Rows.Clear()

                Dim i As Integer = 0

                For z = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 40
                    .Rows(i).Cells(0).Value = i + 1

                    Try
                        ' A missing or Null GroupPic fails the Byte() cast, so the Catch shows the
                        ' no-picture icon instead.
                        Dim img As Byte() = DirectCast(dt.Rows(z).Item("GroupPic"), Byte())
                        Dim pic As Image = M_upload_image_videos.ResizeImage(Image.FromStream(New MemoryStream(img)), 60, 40)
                        .Rows(i).Cells(1).Value = pic
                    Catch ex As Exception
                        Dim pic As Image = My.Resources.icon_nopicture
                        Dim img As Image = M_upload_image_videos.ResizeImage(pic, 60, 40)
                        .Rows(i).Cells(1).Value = img
                    End Try

                    .Rows(i).Cells(2).Value = dt.Rows(z).Item("GroupType").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(z).Item("Rows_ID").ToString

                    i += 1
                Next

            End With

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A click on the header row gives RowIndex -1; indexing then throws and the outer Catch ends
    ''' the handler silently.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            Lbl_RowsID.Text = DataGridView1.Rows(e.RowIndex).Cells(3).Value
            Txt_Group_Type.Text = DataGridView1.Rows(e.RowIndex).Cells(2).Value
            ' Remembers the name as it was before editing so Update_Data can find and rename it in
            ' tb_Book_ACC.
            GroupDetail_Old = DataGridView1.Rows(e.RowIndex).Cells(2).Value
            PictureBox1.Image = Nothing

            Try

                ' Reloads the full-size picture from the database rather than the 60×40 grid
                ' thumbnail; if none is stored, the picture stays empty.
                M_cd.Sql = "select * from tb_Gruoup_Type where Rows_ID=@Rows_ID"
                Dim cmdPic As SqlCommand = Create_Command(M_cd.Sql)
                cmdPic.Parameters.AddWithValue("@Rows_ID", Lbl_RowsID.Text)
                Dim dt As DataTable = Fill_Table(cmdPic)
                Dim Pics As Byte() = DirectCast(dt.Rows(0).Item("GroupPic"), Byte())
                PictureBox1.Image = Image.FromStream(New MemoryStream(Pics))

            Catch ex As Exception

            End Try

            ' Puts the form into edit mode even when the click was on the delete button, until
            ' Clear_Textbox resets it.
            Btn_Save.Text = "แก้ใขข้อมูล"
            Btn_Save.ForeColor = Color.Red
            If DataGridView1.Columns(e.ColumnIndex).HeaderText = "ลบรายการ" Then

                If M_cd.confirm("คุณต้องการ ลบรายการ ( " & DataGridView1.Rows(e.RowIndex).Cells(2).Value & " )  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

                M_cd.Sql = "delete from tb_Gruoup_Type where Rows_ID=@Rows_ID"
                Dim cmdDelete As SqlCommand = Create_Command(M_cd.Sql)
                cmdDelete.Parameters.AddWithValue("@Rows_ID", Lbl_RowsID.Text)

                ' Zero affected rows means the record was already gone, and the grid is not
                ' refreshed in that case.
                If cmdDelete.ExecuteNonQuery() = 0 Then
                    M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                    Exit Sub
                End If

                Search_Data()
                M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
                Clear_Textbox()

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click

        If Txt_Group_Type.Text = "" Then
            Txt_Group_Type.Focus()
            M_cd.msg_confirm("กรุณาระบุชื่อกลุ่มหรือประเภท !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The button caption is the form's only mode state: the save caption comes from
        ' Clear_Textbox and the edit caption from the row click.
        If Btn_Save.Text = "บันทึกข้อมูล" Then

            ' Exact name match; with the picture optional, duplicate names are the only rejection
            ' besides an empty box.
            M_cd.Sql = "select count (*) from tb_Gruoup_Type where GroupType=@GroupType"
            Dim cmdCount As SqlCommand = Create_Command(M_cd.Sql)
            cmdCount.Parameters.AddWithValue("@GroupType", Txt_Group_Type.Text)

            ' A rename is checked the same way below, against the other rows.
            If cmdCount.ExecuteScalar() > 0 Then
                M_cd.msg_confirm("ข้อมูลนี้มีอยู่แล้ว ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
            Else
                If M_cd.confirm("คุณต้องการ บันทึกข้อมูล ( " & Txt_Group_Type.Text & " )  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                Call insert_Data()
            End If

        ElseIf Btn_Save.Text = "แก้ใขข้อมูล" Then

            If Chk_10 = "0" Then
                M_cd.msg_confirm("คุณไม่ได้รับสิทธิ์ในการแก้ใขข้อมูล !", "แจ้งเตือน")
                Exit Sub
            Else
                ' Excludes the record's own row, so saving with an unchanged name or only a new
                ' picture passes.
                M_cd.Sql = "select count (*) from tb_Gruoup_Type where GroupType=@GroupType and Rows_ID<>@Rows_ID"
                Dim cmdCount As SqlCommand = Create_Command(M_cd.Sql)
                cmdCount.Parameters.AddWithValue("@GroupType", Txt_Group_Type.Text)
                cmdCount.Parameters.AddWithValue("@Rows_ID", Lbl_RowsID.Text)
                If cmdCount.ExecuteScalar() > 0 Then
                    M_cd.msg_confirm("ข้อมูลนี้มีอยู่แล้ว ไม่สามารถดำเนินการได้ !", "แจ้งเตือน")
                    Exit Sub
                End If
                If M_cd.confirm("คุณต้องการ แก้ไขข้อมูลใหม่ ( " & Txt_Group_Type.Text & " )  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                Call Update_Data()
            End If

        End If

    End Sub
    Private Sub insert_Data()
        M_cd.connect()

        If PictureBox1.Image Is Nothing Then

            M_cd.Sql = "insert into tb_Gruoup_Type (GroupType) Values (@GroupType)"

        Else

            M_cd.Sql = "insert into tb_Gruoup_Type (GroupType,GroupPic) Values (@GroupType,@GroupPic)"

        End If

        ' Builds the command directly, duplicating Create_Command's choice between Cn and Cn2 on
        ' the setting.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If

        With M_cd.cmd
            .Parameters.Clear()
            .Parameters.AddWithValue("GroupType", Txt_Group_Type.Text)

            If PictureBox1.Image IsNot Nothing Then
                Cursor.Current = Cursors.WaitCursor
                Dim img As Image = PictureBox1.Image
                Dim bmp As New Bitmap(img)
                ' Width and height come from the combo texts by implicit conversion, so a
                ' non-numeric entry throws here.
                Dim px As Integer = Combo_pic_X.Text
                Dim py As Integer = Combo_pic_Y.Text
                Dim jpeg As String = ComboBox3.SelectedItem
                Dim w As Integer = Val(CType(px, Integer))
                Dim h As Integer = Val(CType(py, Integer))
                ' The picture is stretched to exactly w×h with no aspect ratio kept; for example,
                ' an 800×600 image with 100 and 100 chosen becomes a 100×100 bitmap.
                Dim thumb As Bitmap = New Bitmap(w, h)
                Dim g As Graphics = Graphics.FromImage(thumb)
                g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                g.DrawImage(bmp, New Rectangle(0, 0, w, h), New Rectangle(0, 0, bmp.Width, bmp.Height), GraphicsUnit.Pixel)
                Dim s As New MemoryStream
                ' The resized bitmap is stored as BMP bytes; the grid and the row click decode it
                ' with Image.FromStream.
                thumb.Save(s, System.Drawing.Imaging.ImageFormat.Bmp)
                Dim data As Byte() = s.ToArray
                .Parameters.AddWithValue("GroupPic", data)
            End If

            If .ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("บันทึกข้อมูลไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

        End With

        ' Refreshes the grid before Clear_Textbox returns the form to save mode.
        Call Search_Data()
        Txt_Group_Type.Clear()
        Txt_Group_Type.Focus()

        M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
        Call Clear_Textbox()

    End Sub

    Private Sub Clear_Textbox()
        Txt_Group_Type.Text = ""
        Btn_Save.Text = "บันทึกข้อมูล"
        Btn_Save.ForeColor = Color.Blue
        PictureBox1.Image = Nothing
    End Sub

    ''' <summary>
    ''' Calls M_cd.connect first, then binds to Cn when the connection setting is empty and to Cn2
    ''' otherwise.
    ''' </summary>
    Private Function Create_Command(sql As String) As SqlCommand
        M_cd.connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Return New SqlCommand(sql, M_cd.Cn)
        Else
            Return New SqlCommand(sql, M_cd.Cn2)
        End If
    End Function

    Private Function Fill_Table(command As SqlCommand) As DataTable
        Dim dt As New DataTable
        ' The adapter opens and closes the connection itself if it is not already open.
        Using da As New SqlDataAdapter(command)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Group name captured by the last row click; only Update_Data reads it.
    ''' </summary>
    Dim GroupDetail_Old As String

    Private Sub Update_Data()
        M_cd.connect()

        If PictureBox1.Image Is Nothing Then

            ' With no picture on screen the stored picture is cleared, so deleting the picture and
            ' saving removes it from the record.
            M_cd.Sql = "Update tb_Gruoup_Type Set GroupType=@GroupType,GroupPic=Null Where Rows_ID=@Rows_ID"

        Else

            M_cd.Sql = "Update tb_Gruoup_Type Set GroupType=@GroupType,GroupPic=@GroupPic Where Rows_ID=@Rows_ID"

        End If

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If

        With M_cd.cmd
            .Parameters.Clear()
            .Parameters.AddWithValue("Rows_ID", Lbl_RowsID.Text)
            .Parameters.AddWithValue("GroupType", Txt_Group_Type.Text)

            If PictureBox1.Image IsNot Nothing Then
                Cursor.Current = Cursors.WaitCursor
                Dim img As Image = PictureBox1.Image
                Dim bmp As New Bitmap(img)
                Dim px As Integer = Combo_pic_X.Text
                Dim py As Integer = Combo_pic_Y.Text
                Dim jpeg As String = ComboBox3.SelectedItem
                Dim w As Integer = Val(CType(px, Integer))
                Dim h As Integer = Val(CType(py, Integer))
                Dim thumb As Bitmap = New Bitmap(w, h)
                Dim g As Graphics = Graphics.FromImage(thumb)
                g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                g.DrawImage(bmp, New Rectangle(0, 0, w, h), New Rectangle(0, 0, bmp.Width, bmp.Height), GraphicsUnit.Pixel)
                Dim s As New MemoryStream
                thumb.Save(s, System.Drawing.Imaging.ImageFormat.Bmp)
                Dim data As Byte() = s.ToArray
                .Parameters.AddWithValue("GroupPic", data)
            End If

            ' Zero rows means no record has the Rows_ID from the last row click, and the rename
            ' cascade below is skipped.
            If .ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("Update ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

        End With

        Try

            M_cd.connect()
            ' Moves book records from the old group name to the new one. Because the match is by
            ' name, this runs only after the group row itself has been updated.
            M_cd.Sql = "Update tb_Book_ACC Set Group_Detail=@Group_Detail Where Group_Detail=@Group_Detail_Old"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If

            With M_cd.cmd
                .Parameters.Clear()
                .Parameters.AddWithValue("Group_Detail", Txt_Group_Type.Text)
                .Parameters.AddWithValue("Group_Detail_Old", GroupDetail_Old)

                ' Zero rows is accepted here, since a group may have no books, and errors are
                ' swallowed so the group rename stands anyway.
                If .ExecuteNonQuery = 0 Then

                End If

            End With
        Catch ex As Exception

        End Try

        Call Search_Data()
        M_cd.msg_ok("แก้ใขข้อมูลสำเร็จ", "สำเร็จ")
        Call Clear_Textbox()

    End Sub

End Class
