' Lets the user pick one of their projects and then browse, add, edit and delete three kinds of
' project media: image tiles, web links in a grid, and video tiles with thumbnails. Project_Name
' fills a panel with one button per project, and clicking one stores the project id and caption in
' form fields and reloads all three views through Get_image_Name, Getdatato_DataGridView and
' Get_videos_Name. Clicking a tile or grid row stores that item's id in another field, which the
' context-menu handlers then read to open the shared editor forms or delete the item. Every query
' is placed in the shared Sql variable before a helper runs it, and an empty
' My.Settings.Swicht_ConnectionString_Control selects local-disk file access instead of server
' URLs built on baseUrl.
Imports System.IO
Imports System.Net

Public Class frm_image_project
    ''' <summary>
    ''' Pj_ID and Pj_Name hold the project chosen in Get_Btn_Project. Every load, add and edit path
    ''' below reads them, and the three media loaders refuse to run while Pj_ID is empty.
    ''' </summary>
    Dim Pj_ID As String
    Dim Pj_Name As String
    ''' <summary>
    ''' Set by Get_Btn_Home when an image tile is clicked, and read later by the edit and delete
    ''' image menu handlers.
    ''' </summary>
    Dim image_id As String
    Dim image_name As String

    ''' <summary>
    ''' Filled from the clicked grid row in DataGridView1_CellClick. link_name is the value the
    ''' open-link handler validates and launches, and link_detail and link_name are also passed to
    ''' the send form.
    ''' </summary>
    Dim link_id As String
    Dim link_name As String
    Dim link_detail As String
    ''' <summary>
    ''' Set by Get_Btn_video when a video tile is clicked, and read by the edit and delete video
    ''' handlers.
    ''' </summary>
    Dim video_id As String
    Dim video_name As String

    ''' <summary>
    ''' baseUrl is set before any tile loader can build server URLs. The size spinners are assigned
    ''' while they are unfocused, so their ValueChanged handlers neither save settings nor resize
    ''' tiles during load.
    ''' </summary>
    Private Sub frm_image_project_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Lbl_ProjectName.Text = ""
        ' baseUrl is the prefix joined to image_path and video_path whenever server mode is
        ' active.
        baseUrl = get_baseUrl()
        '1. Image ข้อมูล
        Getdata_combo_category_image()
        '2. link ข้อมูล
        Getdatato_combo_category_link()
        '3. Video ข้อมูล
        Getdata_combo_category_video()

        'รูป
        NumericUpDown_image_Width.Value = My.Settings.ImageHome_Width
        NumericUpDown_image_Height.Value = My.Settings.ImageHome_Height
        'วีดีโอ
        NumericUpDown_video_Width.Value = My.Settings.videoHome_Width
        NumericUpDown_video_Height.Value = My.Settings.videoHome_Height

        ' The project buttons are built at load so a project can be chosen before any media is
        ' shown.
        Project_Name()
        ' Grid columns come from the designer. Column 1 is hidden because it carries link_id,
        ' column 2 holds the running number, and columns 3 to 5 hold category, detail and name as
        ' written by Getdatato_DataGridView.
        With DataGridView1
            .Font = New System.Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Width = 50
            .Columns(1).Visible = False
            .Columns(2).Width = 50
            .Columns(3).Width = 150
        End With
    End Sub

    ''' <summary>
    ''' Fills the combo with the distinct categories, then appends the catch-all entry and selects
    ''' it. Get_image_Name treats that entry, or empty text, as no category filter, so the first
    ''' load shows every category.
    ''' </summary>
    Friend Sub Getdata_combo_category_image()
        Sql = "SELECT Distinct category_image from TB_Home_images Order by category_image ASC"
        cmd_excuteComboBoxAndListBox(Combo_Category_image)
        Combo_Category_image.Items.Add("ทั้งหมด")
        Combo_Category_image.Text = "ทั้งหมด"
    End Sub
    Private Sub Txt_Search_Project_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search_Project.KeyPress
        ' Enter (character 13) runs the search. Handled = True stops the key from being processed
        ' further by the text box.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            e.Handled = True
            Project_Name()
        End If
    End Sub
    Private Sub Btn_Search_Project_Click(sender As Object, e As EventArgs) Handles Btn_Search_Project.Click
        Project_Name()
    End Sub
    ''' <summary>
    ''' Each project button takes its width from PanelControl1.Width minus 5 when it is created, so
    ''' the list is rebuilt on resize to make the buttons follow the new width.
    ''' </summary>
    Private Sub GroupControl1_SizeChanged(sender As Object, e As EventArgs) Handles GroupControl1.SizeChanged
        Project_Name()
    End Sub
    ''' <summary>
    ''' Clears the panel and rebuilds it from the query GetProjectSummarySQL builds for the
    ''' logged-in user and the search text. Each button's Name is the PJ_ID and its caption is
    ''' numbered from 1, e.g. the third row becomes "3. " plus PJ_Name. Get_Btn_Project later reads
    ''' both values back from the clicked button.
    ''' </summary>
    Private Sub Project_Name()
        Cursor.Current = Cursors.WaitCursor 'เปลี่ยนเมาส์

        FlowLayoutPanel1.Controls.Clear()

        Sql = GetProjectSummarySQL(Login_username, Txt_Search_Project.Text)
        Dim dt As DataTable = cmd_excutedatatable()
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim rowPJ_ID As String = dt.Rows(i)("PJ_ID").ToString()
            Dim rowPJ_Name As String = dt.Rows(i)("PJ_Name").ToString()

            Dim btn As New Button
            btn.Name = rowPJ_ID
            btn.Text = $"{i + 1}. {rowPJ_Name}"
            btn.Height = 40
            btn.Width = PanelControl1.Width - 5
            btn.Font = New Font("LilyUPC", 20, FontStyle.Bold)
            btn.ForeColor = Color.Blue
            btn.TextAlign = ContentAlignment.MiddleLeft
            btn.Cursor = Cursors.Hand
            btn.Margin = New Padding(2)
            Dim flatBtn = btn
            ' All project buttons share Get_Btn_Project, which tells them apart only by the
            ' sender.
            AddHandler flatBtn.Click, AddressOf Get_Btn_Project
            FlowLayoutPanel1.Controls.Add(flatBtn)
        Next

        Cursor.Current = Cursors.Default 'คืนเมาส์
    End Sub
    ''' <summary>
    ''' Reads Name and Text from the sender through late binding. Pj_Name therefore keeps the number
    ''' prefix, e.g. "3. …", and that string goes to the three labels and later to the editor
    ''' titles. The three media views are then reloaded in order for the new project.
    ''' </summary>
    Private Sub Get_Btn_Project(sender As Object, e As EventArgs)
        Cursor.Current = Cursors.WaitCursor 'เปลี่ยนเมาส์
        Pj_ID = ""
        Pj_Name = ""
        Pj_ID = sender.NAME
        Pj_Name = sender.TEXT
        Lbl_ProjectName.Text = sender.TEXT
        Lbl_ProjectNameLink.Text = sender.TEXT
        Lbl_ProjectNameVdo.Text = sender.TEXT

        '1. Image ข้อมูล
        Get_image_Name()
        '2. link ข้อมูล
        Getdatato_DataGridView()
        '3. Video ข้อมูล
        Get_videos_Name()

    End Sub

    Private Sub NumericUpDown_image_Width_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_image_Width.ValueChanged
        ' The Focused check lets only a user's edit save the setting and resize tiles. Assignments
        ' made in code, as in Load, pass through without side effects.
        If NumericUpDown_image_Width.Focused Then
            My.Settings.ImageHome_Width = NumericUpDown_image_Width.Value
            My.Settings.Save()
            UpdateImageSize()
        End If
    End Sub
    Private Sub NumericUpDown_image_Height_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_image_Height.ValueChanged
        If NumericUpDown_image_Height.Focused Then
            My.Settings.ImageHome_Height = NumericUpDown_image_Height.Value
            My.Settings.Save()
            UpdateImageSize()
        End If
    End Sub
    ''' <summary>
    ''' Resizes the existing tiles in place instead of reloading them from the database or files.
    ''' For Each … As Button casts every child, which works because only Buttons are added to
    ''' FlowLayoutPanel2 in this form. SuspendLayout and ResumeLayout make the flow panel reflow
    ''' once after all tiles change, not once per tile. The Decimal spinner values are converted to
    ''' Integer on assignment.
    ''' </summary>
    Public Sub UpdateImageSize()
        Dim imgWidth As Integer = NumericUpDown_image_Width.Value
        Dim imgHeight As Integer = NumericUpDown_image_Height.Value

        FlowLayoutPanel2.SuspendLayout() ' หยุดการวาด
        For Each ctrl As Button In FlowLayoutPanel2.Controls
            ctrl.Width = imgWidth
            ctrl.Height = imgHeight
        Next
        FlowLayoutPanel2.ResumeLayout() ' เริ่มวาดใหม่

    End Sub
    Private Sub Combo_Category_image_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Category_image.SelectedIndexChanged
        ' Only a category the user picks reloads the tiles. Filling or setting the combo from code
        ' does not trigger a query.
        If Combo_Category_image.Focused Then
            Get_image_Name()
        End If
    End Sub
    ''' <summary>
    ''' Loads the image tiles for the chosen project, optionally filtered by category. An empty
    ''' result yields one add-placeholder button. Otherwise each row becomes a flat button whose
    ''' background is the picture and whose caption is drawn by CustomPaint. Pictures come from the
    ''' local drive or from baseUrl, depending on the connection setting.
    ''' </summary>
    Friend Sub Get_image_Name()
        Cursor.Current = Cursors.WaitCursor ' เปลี่ยนเมาส์

        ' Without a chosen project there is nothing to filter on, so the user is warned and
        ' nothing is cleared or loaded.
        If String.IsNullOrEmpty(Pj_ID) Then
            msg_confirm("กรุณาเลือกชื่อโครงการ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Single quotes are doubled so the id stays inside its SQL string literal. The category
        ' filter and the other id filters in this form follow the same pattern.
        Dim pj_WHERE As String = "pj_id= '" & Replace(Pj_ID, "'", "''") & "'"
        Dim WHERE_teg As String = ""
        ' With the catch-all entry or empty text selected, WHERE_teg stays empty and all
        ' categories of the project are returned.
        If Not String.IsNullOrEmpty(Combo_Category_image.Text) AndAlso Not Combo_Category_image.Text = "ทั้งหมด" Then
            WHERE_teg = "AND category_image= '" & Combo_Category_image.Text.Replace("'", "''") & "'"
        End If

        Sql = $"SELECT category_image, pj_id, image_id, image_name, image_path 
            FROM TB_Home_images 
            WHERE {pj_WHERE} {WHERE_teg} ORDER BY category_image, image_name"
        Dim dt As DataTable = cmd_excutedatatable()

        ' The panel is cleared before it is rebuilt, so repeated loads replace the tiles instead
        ' of appending to them.
        Clear_Panel(FlowLayoutPanel2)

        Dim Width As Integer = CInt(NumericUpDown_image_Width.Value)
        Dim Height As Integer = CInt(NumericUpDown_image_Height.Value)

        ' An empty result produces one placeholder named "0" with a visible caption. Its click
        ' goes to OpenAdnew_image rather than Get_Btn_Home, and the early exit skips the font and
        ' tile setup.
        If dt.Rows.Count = 0 Then
            Dim btn As New Button With {
                .Name = "0",
                .Text = "+ เพิ่มรูปภาพ",
                .Height = Height,
                .Width = Width,
                .Font = New Font("LilyUPC", 18, FontStyle.Bold),
                .ForeColor = Color.Blue,
                .TextAlign = ContentAlignment.MiddleCenter,
                .Cursor = Cursors.Hand,
                .BackgroundImageLayout = ImageLayout.Stretch}
            FlowLayoutPanel2.Controls.Add(btn)
            AddHandler btn.Click, AddressOf OpenAdnew_image

            Exit Sub
        End If

        ' Caption size follows the tile width. A width below 300 gets 16, otherwise 18, e.g. width
        ' 250 gives 16 and width 300 gives 18. A single Font object is shared by all tiles in one
        ' load.
        Dim formSizeControl As Integer
        If NumericUpDown_image_Width.Value < 300 Then
            formSizeControl = 16
        Else
            formSizeControl = 18
        End If

        Dim customFont As New Font("LilyUPC", formSizeControl, FontStyle.Bold)
        For i As Integer = 0 To dt.Rows.Count - 1
            ' Tiles are created with empty Text so the button draws no caption of its own. The
            ' caption lives in Tag and is drawn by CustomPaint.
            Dim btn As New Button With {
               .Name = dt(i)("image_id").ToString(),
               .Text = "",
               .Height = Height,
               .Width = Width,
               .Font = customFont,
               .ForeColor = Color.White,
               .Cursor = Cursors.Hand,
               .BackgroundImageLayout = ImageLayout.Stretch,
               .FlatStyle = FlatStyle.Flat
            }
            Dim flatBtn = btn
            ' The caption is numbered from 1 in query order, e.g. the second row becomes "2. "
            ' plus image_name.
            flatBtn.Tag = CStr(i + 1) & ". " & dt(i)("image_name").ToString()
            ' Removing before adding leaves exactly one CustomPaint subscription on the button.
            RemoveHandler flatBtn.Paint, AddressOf CustomPaint
            AddHandler flatBtn.Paint, AddressOf CustomPaint

            Try
                Dim imageFileName As String = dt.Rows(i)("image_path").ToString()
                ' An empty setting means local mode. The stored relative path has its forward
                ' slashes turned into backslashes and sits under the drive root, e.g. "a/b.jpg"
                ' becomes "D:\a\b.jpg". A missing file leaves the tile without a background, but
                ' the tile is still added.
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    Dim imagePath As String = "D:\" & imageFileName.Replace("/", "\")
                    If File.Exists(imagePath) Then
                        ' An Image created from a stream needs that stream open for its lifetime.
                        ' Copying it into a new Bitmap detaches the picture, so the Using blocks
                        ' can close the file.
                        Using stream As New FileStream(imagePath, FileMode.Open, FileAccess.Read)
                            Using img As Image = Image.FromStream(stream)
                                flatBtn.BackgroundImage = New Bitmap(img)
                            End Using
                        End Using
                    End If
                Else
                    ' The URL is built by plain concatenation, so baseUrl or the stored path has
                    ' to carry the separating slash.
                    Dim imageUrl As String = baseUrl & dt.Rows(i)("image_path").ToString()
                    Dim request As HttpWebRequest = CType(WebRequest.Create(imageUrl), HttpWebRequest)
                    ' A HEAD request checks the resource before the full bytes are downloaded.
                    ' HttpWebRequest throws a WebException for error statuses, which lands in the
                    ' Catch below.
                    request.Method = "HEAD"

                    Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                    If response.StatusCode = HttpStatusCode.OK Then
                        Using ms As New MemoryStream(New WebClient().DownloadData(imageUrl))
                            Dim img As Image = Image.FromStream(ms)
                            flatBtn.BackgroundImage = img
                        End Using
                    End If
                    End Using
                End If

            Catch ex As Exception
                ' A failure on one tile shows a message with the exception text, but the loop
                ' continues. The tile is still added after the Try, just without a picture.
                msg_confirm("โหลดรูปภาพผิดพลาด ! " & ex.Message, "แจ้งเตือน")
            End Try

            FlowLayoutPanel2.Controls.Add(flatBtn)
            ' Tile clicks select the image for the context menu, and the mouse handlers draw the
            ' hover border.
            AddHandler flatBtn.Click, AddressOf Get_Btn_Home
            AddHandler flatBtn.MouseEnter, AddressOf Button_MouseEnter
            AddHandler flatBtn.MouseLeave, AddressOf Button_MouseLeave
        Next
    End Sub

    ''' <summary>
    ''' Runs on the button's Paint event, so it draws over the button's own rendering. The Tag text
    ''' is centred horizontally and placed 5 pixels above the bottom edge. Four blue copies offset
    ''' by one pixel form an outline, and the white copy goes on top. Example: a 200×150 button with
    ''' text measuring 120×20 gives x = 40 and y = 125, with outline copies at (39,125), (41,125),
    ''' (40,124) and (40,126). Placeholder buttons never subscribe, so Tag is always set here.
    ''' </summary>
    Public Sub CustomPaint(sender As Object, e As PaintEventArgs)
        Dim flatBtnImage As Button = CType(sender, Button)
        Dim g As Graphics = e.Graphics
        Dim paintText As String = flatBtnImage.Tag.ToString() ' ใช้ Tag แทน Text
        Dim paintFont As Font = flatBtnImage.Font
        Dim brush As New SolidBrush(flatBtnImage.ForeColor)
        Dim borderBrush As New SolidBrush(Color.Blue)

        ' ตำแหน่งของตัวอักษร
        Dim textWidth As SizeF = g.MeasureString(paintText, paintFont)
        Dim x As Single = (flatBtnImage.Width - textWidth.Width) / 2
        Dim y As Single = flatBtnImage.Height - textWidth.Height - 5

        g.DrawString(paintText, paintFont, borderBrush, x - 1, y)
        g.DrawString(paintText, paintFont, borderBrush, x + 1, y)
        g.DrawString(paintText, paintFont, borderBrush, x, y - 1)
        g.DrawString(paintText, paintFont, borderBrush, x, y + 1)
        ' ตัวอักษรสีขาว
        g.DrawString(paintText, paintFont, brush, x, y)
        ' Both brushes are created on every paint, so they are disposed on every paint as well.
        brush.Dispose()
        borderBrush.Dispose()

    End Sub

    ''' <summary>
    ''' Hover widens the flat border to 2 in blue, and MouseLeave restores 1 in DodgerBlue. These
    ''' handlers are attached only to flat media tiles, not to the placeholders.
    ''' </summary>
    Private Sub Button_MouseEnter(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        btn.FlatAppearance.BorderSize = 2
        btn.FlatAppearance.BorderColor = Color.Blue
    End Sub

    Private Sub Button_MouseLeave(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        btn.FlatAppearance.BorderSize = 1
        btn.FlatAppearance.BorderColor = Color.DodgerBlue
    End Sub

    ''' <summary>
    ''' Opens the form's shared instance in add mode. Clear_textbox resets it before the modal show.
    ''' The sender and e arguments are unused, so the menu button passes Nothing.
    ''' </summary>
    Private Sub OpenAdnew_image(sender As Object, e As EventArgs)
        With frm_image_project_ad
            .Lbl_Title.Text = Pj_Name
            .Lbl_PJ_ID.Text = Pj_ID
            .Clear_textbox()
            .ShowDialog()
        End With
    End Sub
    Private Sub btn_adNew_image_Click(sender As Object, e As EventArgs) Handles btn_adNew_image.Click
        OpenAdnew_image(Nothing, New EventArgs())
    End Sub

    ''' <summary>
    ''' The tile's Name is its image_id. The menu is shown first and then moved to the cursor
    ''' position.
    ''' </summary>
    Private Sub Get_Btn_Home(sender As Object, e As EventArgs)
        image_id = ""
        image_name = ""
        image_id = sender.NAME
        image_name = sender.TEXT

        ContextMenuStrip1.Show()
        ContextMenuStrip1.Location = New Point(Control.MousePosition.X, Control.MousePosition.Y)
    End Sub
    ''' <summary>
    ''' Every opening starts from the restricted, disabled state and then enables items by
    ''' permission: chk_64 for edit and chk_65 for delete. The reset matters because the same menu
    ''' items keep their state between openings.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_edit_image.Text = "2. แก้ไขรูปภาพ(จำกัดสิทธิ์)"
        Btn_delete_image.Text = "3. ลบรูปภาพ(จำกัดสิทธิ์)"
        Btn_edit_image.Enabled = False
        Btn_delete_image.Enabled = False


        If M_permiss.HasPermission("chk_64") Then
            Btn_edit_image.Enabled = True
            Btn_edit_image.Text = "2. แก้ไขรูปภาพ"
        End If

        If M_permiss.HasPermission("chk_65") Then
            Btn_delete_image.Text = "3. ลบรูปภาพ"
            Btn_delete_image.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Renaming an image category is gated by the same permission as editing an image.
    ''' </summary>
    Private Sub ContextMenuStrip2_Opening(sender As Object, e As ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        btn_edit_category_image.Text = "เปลี่ยนชื่อหมวดหมู่รูปภาพ(จำกัดสิทธิ์)"
        btn_edit_category_image.Enabled = False

        If M_permiss.HasPermission("chk_64") Then
            btn_edit_category_image.Enabled = True
            btn_edit_category_image.Text = "เปลี่ยนชื่อหมวดหมู่รูปภาพ"
        End If
    End Sub

    ''' <summary>
    ''' Reuses the add form in edit mode. The image row is read by image_id, and Rows(0) assumes
    ''' that row exists. The result is held in imgNewDB before Sql is reused for the category list,
    ''' which is filled before the combo text is set so the stored category can be shown. In local
    ''' mode only the slashes of the path are converted, while in server mode the path is passed
    ''' unchanged.
    ''' </summary>
    Private Sub Btn_edit_image_Click(sender As Object, e As EventArgs) Handles Btn_edit_image.Click
        'ส่วน Edit รูป
        With frm_image_project_ad
            .Lbl_Title.Text = Pj_Name
            .Lbl_PJ_ID.Text = Pj_ID
            Dim WHERE_image As String = "image_id= '" & Replace(image_id, "'", "''") & "'"
            Sql = $"SELECT category_image, pj_id, image_id, image_name, image_path FROM TB_Home_images WHERE {WHERE_image}"
            Dim imgNewDB As DataTable = cmd_excuteTeDataTable()
            Sql = "SELECT Distinct category_image from TB_Home_images Order by category_image ASC"
            cmd_excuteComboBoxAndListBox(.Combo_Category_image)
            .Combo_Category_image.Text = imgNewDB.Rows(0)("category_image").ToString
            .Lbl_image_id.Text = imgNewDB.Rows(0)("image_id").ToString
            .txt_imageName.Text = imgNewDB.Rows(0)("image_name").ToString
            Dim imagePath As String = imgNewDB.Rows(0)("image_path").ToString
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                imagePath = imagePath.Replace("/", "\")
                DownloadImage_LocalToPictureBox(imagePath, .PictureBox1)
            Else
                Dim imagePath2 As String = imagePath
                DownloadImage_Server(imagePath2, .PictureBox1)
            End If

            .Check_Open_Btn_Pic()
            .Btn_Save.Text = "แก้ไขข้อมูล"
            .Btn_Save.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Reads the name and path from the database, asks for confirmation, and deletes the stored
    ''' file first, locally or on the server. The database row goes only after the file deletion
    ''' reports success, so on failure the row and the tile remain.
    ''' </summary>
    Private Sub Btn_delete_image_Click(sender As Object, e As EventArgs) Handles Btn_delete_image.Click

        If String.IsNullOrEmpty(image_id) Then
            msg_confirm("ไม่พบ image_id ที่ต้องการแก้ไข !", "แจ้งเตือน")
            Exit Sub
        End If

        Dim WHERE_image As String = "image_id= '" & Replace(image_id, "'", "''") & "'"
        Sql = $"SELECT category_image, pj_id, image_id, image_name, image_path FROM TB_Home_images WHERE {WHERE_image}"
        Dim img_profile As DataTable = cmd_excuteTeDataTable()
        Dim delImage_name As String = img_profile.Rows(0)("image_name").ToString
        Dim ImagePathStr As String = img_profile.Rows(0)("image_path").ToString

        If confirm("คุณต้องการลบรูปภาพ (" & delImage_name & ") ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor 'เปลี่ยนเมาส์

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            If DeleteImageMediaFile_Local(ImagePathStr, Nothing) = True Then
                Delete_image_path()
            Else
                MessageBox.Show("ลบรูปภาพไม่สำเร็จ กรุณาตรวจ", "ข้อผิดพลาด",
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Else
            'และลบใน server
            If DeleteImage_Server(ImagePathStr) = True Then
                Delete_image_path()
            Else
                MessageBox.Show("ลบรูปภาพไม่สำเร็จ กรุณาตรวจสอบเซิร์ฟเวอร์", "ข้อผิดพลาด",
            MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

    End Sub

    Private Sub Delete_image_path()
        ' Counting first means a row that is already gone ends the method silently. A successful
        ' delete reloads the tiles, while zero affected rows shows a warning.
        Sql = "select count (*) from TB_Home_images where image_id = '" & Replace(image_id, "'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            Sql = "delete from TB_Home_images where image_id = '" & Replace(image_id, "'", "''") & "'"
            Dim intResults As Integer = cmd_excuteNonquery()
            If intResults = 0 Then
                msg_confirm("ไม่สามารถลบ image path ได้ !", "แจ้งเตือน")
            Else
                msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
                Get_image_Name()
            End If
        End If
    End Sub

    Private Sub Btn_menu_edit_img_Click(sender As Object, e As EventArgs) Handles Btn_menu_edit_img.Click
        ' The category-rename menu opens at the current mouse position.
        Dim contextMenuPosition As New Point(Control.MousePosition.X, Control.MousePosition.Y)
        ContextMenuStrip2.Show(contextMenuPosition)
    End Sub
    ''' <summary>
    ''' The same category editor serves images, links and videos. Each caller sets a different title
    ''' before showing it modally.
    ''' </summary>
    Private Sub btn_edit_category_image_Click(sender As Object, e As EventArgs) Handles btn_edit_category_image.Click
        ''Edit หมวดหมู่ !
        With frm_image_edit_category
            .Lbl_Title.Text = "แก้ไขชื่อหมวดหมู่รูปภาพ"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern as the image combo: distinct link categories plus the selected catch-all entry.
    ''' </summary>
    Friend Sub Getdatato_combo_category_link()
        Sql = "SELECT Distinct link_category from TB_Home_images_link Order by link_category ASC"
        cmd_excuteComboBoxAndListBox(Combo_Category_Link)
        Combo_Category_Link.Items.Add("ทั้งหมด")
        Combo_Category_Link.Text = "ทั้งหมด"
    End Sub

    Private Sub Combo_Category_Link_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Category_Link.SelectedIndexChanged
        ' Only a user's choice reloads the grid, not code that fills or sets the combo.
        If Combo_Category_Link.Focused Then
            Getdatato_DataGridView()
        End If
    End Sub
    Private Sub Txt_Search_link_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search_link.KeyPress
        ' Enter runs the link search, and Handled stops the text box from processing the key
        ' further.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            e.Handled = True
            Getdatato_DataGridView()
        End If
    End Sub
    Private Sub btn_search_link_Click(sender As Object, e As EventArgs) Handles btn_search_link.Click
        Getdatato_DataGridView()
    End Sub
    ''' <summary>
    ''' Rebuilds the link grid for the chosen project. Rows are filtered by link_detail containing
    ''' the search text and optionally by category. Grid rows are added one per result, so grid
    ''' index i matches result row i, and column 2 shows i + 1.
    ''' </summary>
    Friend Sub Getdatato_DataGridView()
        If String.IsNullOrEmpty(Pj_ID) Then
            msg_confirm("กรุณาเลือกชื่อโครงการ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The search text goes through M_gn.CleanTextinput instead of quote doubling before it is
        ' placed inside the LIKE pattern.
        Dim pj_WHERE As String = "pj_id= '" & Replace(Pj_ID, "'", "''") & "' AND link_detail Like '%" & M_gn.CleanTextinput(Txt_Search_link.Text) & "%'"
        Dim WHERE_teg As String = ""
        If Not String.IsNullOrEmpty(Combo_Category_Link.Text) AndAlso Not Combo_Category_Link.Text = "ทั้งหมด" Then
            WHERE_teg = "AND link_category= '" & Combo_Category_Link.Text.Replace("'", "''") & "'"
        End If

        Sql = $"SELECT link_id,link_category,link_detail,link_name,linkad_date 
            FROM TB_Home_images_link 
            WHERE {pj_WHERE} {WHERE_teg} ORDER BY link_category, link_detail"
        Dim users_dt As DataTable = cmd_excuteTeDataTable()
        With DataGridView1
            ' Clearing first means each search replaces the previous rows.
            .Rows.Clear()

            If users_dt.Rows.Count > 0 Then
                For i = 0 To users_dt.Rows.Count - 1
                    .Rows.Add()

                    .Rows(i).Height = 28
                    'กำหนดค่าคอลัมน์
                    .Rows(i).Cells(1).Value = users_dt.Rows(i)("link_id").ToString
                    .Rows(i).Cells(2).Value = i + 1
                    'กำหนดค่าคอลัมน์
                    .Rows(i).Cells(3).Value = users_dt.Rows(i)("link_category").ToString
                    .Rows(i).Cells(4).Value = users_dt.Rows(i)("link_detail").ToString
                    .Rows(i).Cells(5).Value = users_dt.Rows(i)("link_name").ToString

                Next
            Else
                ' An empty result still shows a single numbered row with no link_id. Clicking it
                ' stores Nothing in link_id, and menu 3 then disables edit and delete.
                Dim i As Integer = .Rows.Count
                .Rows.Add()
                .Rows(i).Height = 28
                .Rows(i).Cells(2).Value = i + 1

            End If

        End With
    End Sub

    ''' <summary>
    ''' Header clicks (RowIndex -1) and row-header clicks (ColumnIndex -1) are ignored. Any cell
    ''' click stores the row's id, detail and name. The header text then picks the menu: "..." opens
    ''' the edit/delete menu, and the link column opens menu 4 with the open and send items. Other
    ''' columns only update the fields.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim cRowindex As Integer = e.RowIndex
                link_id = .Rows(cRowindex).Cells(1).Value
                link_detail = .Rows(cRowindex).Cells(4).Value
                link_name = .Rows(cRowindex).Cells(5).Value

                Dim ColumnHead_Str As String = .Columns(e.ColumnIndex).HeaderText
                Dim LastRowCount As Integer = .Rows.Count

                Dim contextMenuPosition As New Point(Control.MousePosition.X, Control.MousePosition.Y)

                If ColumnHead_Str = "..." Then
                    ContextMenuStrip3.Show(contextMenuPosition)
                ElseIf ColumnHead_Str = "ลิงค์ใช้งาน" Then
                    ContextMenuStrip4.Show(contextMenuPosition)
                End If

            End With
        End If
    End Sub

    ''' <summary>
    ''' Works like the image menu, with one addition: both items are disabled whenever link_id is
    ''' empty. In VB, Nothing = "" is True, so the placeholder row's Nothing also disables them.
    ''' </summary>
    Private Sub ContextMenuStrip3_Opening(sender As Object, e As ComponentModel.CancelEventArgs) Handles ContextMenuStrip3.Opening
        btn_edit_link.Text = "2. แก้ไขลิงค์(จำกัดสิทธิ์)"
        btn_delete_link.Text = "3. ลบลิงค์ออก(จำกัดสิทธิ์)"
        btn_edit_link.Enabled = False
        btn_delete_link.Enabled = False

        If M_permiss.HasPermission("chk_64") Then
            btn_edit_link.Enabled = True
            btn_edit_link.Text = "2. แก้ไขลิงค์"
        End If

        If M_permiss.HasPermission("chk_65") Then
            btn_delete_link.Text = "3. ลบลิงค์ออก"
            btn_delete_link.Enabled = True
        End If

        If link_id = "" Then
            btn_edit_link.Enabled = False
            btn_delete_link.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Renaming a link category needs the edit permission.
    ''' </summary>
    Private Sub ContextMenuStrip5_Opening(sender As Object, e As ComponentModel.CancelEventArgs) Handles ContextMenuStrip5.Opening
        btn_edit_category_link.Text = "เปลี่ยนชื่อหมวดหมู่ลิงค์(จำกัดสิทธิ์)"
        btn_edit_category_link.Enabled = False

        If M_permiss.HasPermission("chk_64") Then
            btn_edit_category_link.Enabled = True
            btn_edit_category_link.Text = "เปลี่ยนชื่อหมวดหมู่ลิงค์"
        End If
    End Sub

    ''' <summary>
    ''' Opens the link form in add mode for the current project, modally, after clearing its inputs.
    ''' </summary>
    Private Sub btn_ad_link_Click(sender As Object, e As EventArgs) Handles btn_ad_link.Click
        'ส่วน Add New links
        With frm_image_link_ad
            .Lbl_Title.Text = Pj_Name
            .Lbl_PJ_ID.Text = Pj_ID
            .Clear_textbox()
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Mirrors the image edit path. The row is read by link_id (Rows(0) assumes it exists), the
    ''' category list is refilled before its text is set, and the save caption and colour are
    ''' switched before the modal show.
    ''' </summary>
    Private Sub btn_edit_link_Click(sender As Object, e As EventArgs) Handles btn_edit_link.Click
        'ส่วน Edit links
        With frm_image_link_ad
            .Lbl_Title.Text = Pj_Name
            .Lbl_PJ_ID.Text = Pj_ID
            Dim WHERE_image As String = "link_id= '" & Replace(link_id, "'", "''") & "'"
            Sql = $"SELECT link_id, pj_id, link_category,link_detail,link_name FROM TB_Home_images_link WHERE {WHERE_image}"
            Dim imgNewDB As DataTable = cmd_excuteTeDataTable()
            Sql = "SELECT Distinct link_category from TB_Home_images_link Order by link_category ASC"
            cmd_excuteComboBoxAndListBox(.Combo_Category_Link)
            .Combo_Category_Link.Text = imgNewDB.Rows(0)("link_category").ToString
            .Lbl_link_id.Text = imgNewDB.Rows(0)("link_id").ToString
            .txt_linkDetail.Text = imgNewDB.Rows(0)("link_detail").ToString
            .txt_linkName.Text = imgNewDB.Rows(0)("link_name").ToString
            .Btn_Save.Text = "แก้ไขข้อมูล"
            .Btn_Save.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Asks for confirmation and then removes only the database row, since links have no stored
    ''' file. The grid is reloaded only when a row was actually deleted.
    ''' </summary>
    Private Sub btn_delete_link_Click(sender As Object, e As EventArgs) Handles btn_delete_link.Click

        If confirm("คุณต้องการลบข้อมูล (" & link_name & ") ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        'Delete 
        Sql = "delete from TB_Home_images_link where link_id='" & Replace(link_id, "'", "''") & "'"
        If cmd_excuteNonquery() > 0 Then
            msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
            Getdatato_DataGridView()
        Else
            msg_confirm("ลบข้อมูล TB_Home_images_link ไม่สำเร็จ", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' Only values accepted by TryGetWebUri are launched. UseShellExecute hands the absolute URI to
    ''' the shell, which opens it with the registered handler.
    ''' </summary>
    Private Sub btn_Open_link_Click(sender As Object, e As EventArgs) Handles btn_Open_link.Click
        Dim webUri As Uri = Nothing
        If Not TryGetWebUri(link_name, webUri) Then
            msg_confirm("ลิงค์ไม่ถูกต้อง ต้องขึ้นต้นด้วย http:// หรือ https:// !", "แจ้งเตือน")
            Exit Sub
        End If
        Process.Start(New ProcessStartInfo() With {
            .FileName = webUri.AbsoluteUri,
            .UseShellExecute = True
        })
    End Sub

    Private Shared Function TryGetWebUri(link As String, ByRef webUri As Uri) As Boolean
        webUri = Nothing
        If String.IsNullOrWhiteSpace(link) Then Return False
        Dim text As String = link.Trim()
        Dim candidate As Uri = Nothing
        If Not Uri.TryCreate(text, UriKind.Absolute, candidate) Then
            If Not Uri.TryCreate("http://" & text, UriKind.Absolute, candidate) Then Return False
        End If
        If candidate.Scheme <> Uri.UriSchemeHttp AndAlso candidate.Scheme <> Uri.UriSchemeHttps Then Return False
        webUri = candidate
        Return True
    End Function
    ''' <summary>
    ''' Passes the selected link's detail and name to the send form and loads its grid before the
    ''' modal show.
    ''' </summary>
    Private Sub btn_sen_to_EM_Click(sender As Object, e As EventArgs) Handles btn_sen_to_EM.Click
        With frm_image_link_post_toEM
            .txt_linkDetail.Text = link_detail
            .txt_linkName.Text = link_name
            .Getdatato_DataGridView()
            .ShowDialog()
        End With
    End Sub
    Private Sub Btn_menu_edit_link_Click(sender As Object, e As EventArgs) Handles Btn_menu_edit_link.Click
        Dim contextMenuPosition As New Point(Control.MousePosition.X, Control.MousePosition.Y)
        ' The link category menu opens at the cursor.
        ContextMenuStrip5.Show(contextMenuPosition)

    End Sub
    Private Sub btn_edit_category_link_Click(sender As Object, e As EventArgs) Handles btn_edit_category_link.Click
        ''Edit หมวดหมู่ !
        With frm_image_edit_category
            .Lbl_Title.Text = "แก้ไขชื่อหมวดหมู่ลิงค์"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Distinct video categories plus the selected catch-all entry, as for images and links.
    ''' </summary>
    Friend Sub Getdata_combo_category_video()
        Sql = "SELECT Distinct category_video from TB_Home_videos Order by category_video ASC"
        cmd_excuteComboBoxAndListBox(Combo_Category_video)
        Combo_Category_video.Items.Add("ทั้งหมด")
        Combo_Category_video.Text = "ทั้งหมด"
    End Sub
    Private Sub NumericUpDown_video_Width_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_video_Width.ValueChanged
        ' The same Focused guard as the image spinners: only user edits save the setting and
        ' resize the video tiles.
        If NumericUpDown_video_Width.Focused Then
            My.Settings.videoHome_Width = NumericUpDown_video_Width.Value
            My.Settings.Save()
            UpdatevideoSize()
        End If
    End Sub
    Private Sub NumericUpDown_video_Height_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_video_Height.ValueChanged
        If NumericUpDown_video_Height.Focused Then
            My.Settings.videoHome_Height = NumericUpDown_video_Height.Value
            My.Settings.Save()
            UpdatevideoSize()
        End If
    End Sub
    ''' <summary>
    ''' Same in-place resize as UpdateImageSize, applied to FlowLayoutPanel3, whose children are all
    ''' Buttons added by Get_videos_Name.
    ''' </summary>
    Public Sub UpdatevideoSize()
        Dim vdoWidth As Integer = NumericUpDown_video_Width.Value
        Dim vdoHeight As Integer = NumericUpDown_video_Height.Value

        FlowLayoutPanel3.SuspendLayout() ' หยุดการวาด
        For Each ctrl As Button In FlowLayoutPanel3.Controls
            ctrl.Width = vdoWidth
            ctrl.Height = vdoHeight
        Next
        FlowLayoutPanel3.ResumeLayout() ' เริ่มวาดใหม่

    End Sub
    Private Sub Combo_Category_video_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Category_video.SelectedIndexChanged
        ' Only a user's category choice reloads the video tiles.
        If Combo_Category_video.Focused Then
            Get_videos_Name()
        End If
    End Sub
    ''' <summary>
    ''' Builds the video tiles the same way Get_image_Name builds images, with three differences.
    ''' The placeholder opens OpenAdnew_video. Each tile starts from the NoimageAvailable resource
    ''' as its thumbnail. Server failures are swallowed, so the tile keeps that default without a
    ''' message.
    ''' </summary>
    Friend Sub Get_videos_Name()
        Cursor.Current = Cursors.WaitCursor ' เปลี่ยนเมาส์

        If String.IsNullOrEmpty(Pj_ID) Then
            msg_confirm("กรุณาเลือกชื่อโครงการ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Quotes are doubled in the id and category values, as in the other loaders.
        Dim pj_WHERE As String = "pj_id = '" & Replace(Pj_ID, "'", "''") & "'"
        Dim WHERE_teg As String = ""
        If Not String.IsNullOrEmpty(Combo_Category_video.Text) AndAlso Not Combo_Category_video.Text = "ทั้งหมด" Then
            WHERE_teg = "AND category_video = '" & Combo_Category_video.Text.Replace("'", "''") & "'"
        End If

        Sql = $"SELECT category_video, pj_id, video_id, video_name, video_path 
            FROM TB_Home_videos
            WHERE {pj_WHERE} {WHERE_teg} ORDER BY category_video, video_name"
        Dim dt As DataTable = cmd_excutedatatable()

        Clear_Panel(FlowLayoutPanel3)

        Dim Width As Integer = CInt(NumericUpDown_video_Width.Value)
        Dim Height As Integer = CInt(NumericUpDown_video_Height.Value)

        If dt.Rows.Count = 0 Then
            Dim btn As New Button With {
                .Name = "0",
                .Text = "+ เพิ่มคลิปวิดีโอ",
                .Height = Height,
                .Width = Width,
                .Font = New Font("LilyUPC", 18, FontStyle.Bold),
                .ForeColor = Color.BlueViolet,
                .TextAlign = ContentAlignment.MiddleCenter,
                .Cursor = Cursors.Hand,
                .BackgroundImageLayout = ImageLayout.Stretch}
            FlowLayoutPanel3.Controls.Add(btn)
            AddHandler btn.Click, AddressOf OpenAdnew_video

            Exit Sub

        Else

            Dim formSizeControl As Integer
            ' Font size rule: a width below 300 gives 16, otherwise 18.
            If NumericUpDown_video_Width.Value < 300 Then
                formSizeControl = 16
            Else
                formSizeControl = 18
            End If

            Dim customFont As New Font("LilyUPC", formSizeControl, FontStyle.Bold)
            For i As Integer = 0 To dt.Rows.Count - 1
                Dim btn As New Button With {
                   .Name = dt(i)("video_id").ToString(),
                   .Text = "",
                   .Height = Height,
                   .Width = Width,
                   .Font = customFont,
                   .ForeColor = Color.White,
                   .Cursor = Cursors.Hand,
                   .BackgroundImageLayout = ImageLayout.Stretch,
                   .FlatStyle = FlatStyle.Flat
                }
                Dim flatBtn = btn
                ' The caption is numbered from 1 and drawn by CustomPaint, because the tile's Text
                ' is empty.
                flatBtn.Tag = CStr(i + 1) & ". " & dt(i)("video_name").ToString() ' เก็บข้อความใน Tag
                RemoveHandler flatBtn.Paint, AddressOf CustomPaint
                AddHandler flatBtn.Paint, AddressOf CustomPaint

                Try
                    ' The default thumbnail stays on the tile when the local file is missing or
                    ' the server fetch fails.
                    Dim thumbnailImage As Image = My.Resources.NoimageAvailable
                    Dim videoFileName As String = dt(i)("video_path").ToString()
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        ' In local mode the file at video_path itself is read as an image, with
                        ' slashes converted under the drive root as for images. An exception here
                        ' reaches the outer Catch and its message.
                        Dim imagePath As String = "D:\" & videoFileName.Replace("/", "\")
                        If File.Exists(imagePath) Then
                            Using stream As New FileStream(imagePath, FileMode.Open, FileAccess.Read)
                                Using img As Image = Image.FromStream(stream)
                                    thumbnailImage = New Bitmap(img)
                                End Using
                                flatBtn.BackgroundImage = thumbnailImage
                            End Using
                        End If
                    Else
                        ' This inner Try has an empty Catch, so any server error leaves
                        ' thumbnailImage at its default and the loop continues silently.
                        Try
                            Dim imageUrl As String = baseUrl & dt.Rows(i)("video_path").ToString()

                            Dim request As HttpWebRequest = CType(WebRequest.Create(imageUrl), HttpWebRequest)
                            request.Method = "HEAD"

                            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                                If response.StatusCode = HttpStatusCode.OK Then
                                    Using ms As New MemoryStream(New WebClient().DownloadData(imageUrl))
                                        thumbnailImage = Image.FromStream(ms)
                                    End Using
                                End If
                            End Using
                        Catch ex As Exception

                        End Try
                    End If
                    ' Assigned after both branches, so the default thumbnail is applied whenever
                    ' no picture was loaded.
                    flatBtn.BackgroundImage = thumbnailImage
                    flatBtn.BackgroundImageLayout = ImageLayout.Stretch
                Catch ex As Exception
                    msg_confirm("โหลดภาพหน้าปกวิดีโอผิดพลาด! " & ex.Message, "แจ้งเตือน")
                End Try

                FlowLayoutPanel3.Controls.Add(flatBtn)
                AddHandler flatBtn.Click, AddressOf Get_Btn_video
                AddHandler flatBtn.MouseEnter, AddressOf Button_MouseEnter
                AddHandler flatBtn.MouseLeave, AddressOf Button_MouseLeave
            Next
        End If
    End Sub
    ''' <summary>
    ''' The video form is shown modelessly with Show, so this form stays usable while it is open.
    ''' Because the instance is reused, the player is stopped, the form is brought to the front and
    ''' the inputs are cleared each time. The category list is refreshed and the first navigation
    ''' page selected before showing.
    ''' </summary>
    Private Sub OpenAdnew_video(sender As Object, e As EventArgs)
        Cursor.Current = Cursors.WaitCursor ' เปลี่ยนเมาส์

        With frm_video_project_ad
            Sql = "SELECT Distinct category_video from TB_Home_videos Order by category_video ASC"
            cmd_excuteComboBoxAndListBox(.Combo_Category_video)
            .NavigationFrame1.SelectedPage = .NavigationPage1
            .Lbl_Title.Text = Pj_Name
            .Lbl_PJ_ID.Text = Pj_ID

            'จุดสำคัญเพื่อ Clear วิดีโอก่อนปิด ทุกครั้ง
            .MediaPlayerStop()
            .BringToFront()
            .Clear_textbox()
            .Show()
        End With
    End Sub

    Private Sub btn_adNew_video_Click(sender As Object, e As EventArgs) Handles btn_adNew_video.Click
        OpenAdnew_video(Nothing, New EventArgs())
    End Sub
    ''' <summary>
    ''' Permission gating for the video tile menu: chk_64 enables changing the clip, chk_65 enables
    ''' deleting it.
    ''' </summary>
    Private Sub ContextMenuStrip6_Opening(sender As Object, e As ComponentModel.CancelEventArgs) Handles ContextMenuStrip6.Opening
        btn_edit_video.Text = "2. เปลี่ยนคลิปวีดีโอ(จำกัดสิทธิ์)"
        btn_delete_video.Text = "3. ลบคลิปวีดีโอ(จำกัดสิทธิ์)"
        btn_edit_video.Enabled = False
        btn_delete_video.Enabled = False

        If M_permiss.HasPermission("chk_64") Then
            btn_edit_video.Enabled = True
            btn_edit_video.Text = "2. เปลี่ยนคลิปวีดีโอ"
        End If

        If M_permiss.HasPermission("chk_65") Then
            btn_delete_video.Text = "3. ลบคลิปวีดีโอ"
            btn_delete_video.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Renaming a video category needs the edit permission.
    ''' </summary>
    Private Sub ContextMenuStrip7_Opening(sender As Object, e As ComponentModel.CancelEventArgs) Handles ContextMenuStrip7.Opening
        btn_edit_category_video.Text = "เปลี่ยนชื่อหมวดหมู่วีดีโอ(จำกัดสิทธิ์)"
        btn_edit_category_video.Enabled = False

        If M_permiss.HasPermission("chk_64") Then
            btn_edit_category_video.Enabled = True
            btn_edit_category_video.Text = "เปลี่ยนชื่อหมวดหมู่วีดีโอ"
        End If
    End Sub
    Private Sub Btn_menu_edit_video_Click(sender As Object, e As EventArgs) Handles Btn_menu_edit_video.Click
        Dim contextMenuPosition As New Point(Control.MousePosition.X, Control.MousePosition.Y)
        ContextMenuStrip7.Show(contextMenuPosition)
    End Sub

    Private Sub btn_edit_category_video_Click(sender As Object, e As EventArgs) Handles btn_edit_category_video.Click
        ''Edit หมวดหมู่ !
        With frm_image_edit_category
            .Lbl_Title.Text = "แก้ไขชื่อหมวดหมู่วีดีโอ"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' The tile's Name is its video_id. The menu is shown and then moved to the cursor.
    ''' </summary>
    Private Sub Get_Btn_video(sender As Object, e As EventArgs)
        video_id = ""
        video_name = ""
        video_id = sender.NAME
        video_name = sender.TEXT

        ContextMenuStrip6.Show()
        ContextMenuStrip6.Location = New Point(Control.MousePosition.X, Control.MousePosition.Y)
    End Sub
    ''' <summary>
    ''' Loads the video row joined to its project (Rows(0) assumes it exists) and fills the shared
    ''' video form in edit mode. The form is shown only when the download helper returns True;
    ''' otherwise an error box appears. Any exception is reported, and Finally restores the cursor
    ''' on every path.
    ''' </summary>
    Private Sub btn_edit_video_Click(sender As Object, e As EventArgs) Handles btn_edit_video.Click
        Cursor.Current = Cursors.WaitCursor

        With frm_video_project_ad

            Sql = $"SELECT video_id,PJ_Name,category_video,  video_name, video_path 
            FROM TB_Home_videos Vdo INNER JOIN TB_Project PJ ON Vdo.pj_id=PJ.PJ_ID WHERE video_id='" & Replace(video_id, "'", "''") & "'"
            Dim dtvideos As DataTable = cmd_excutedatatable()

            Sql = "SELECT Distinct category_video from TB_Home_videos Order by category_video ASC"
            cmd_excuteComboBoxAndListBox(.Combo_Category_video)
            .Combo_Category_video.Text = dtvideos(0)("category_video").ToString()
            .Lbl_video_id.Text = dtvideos(0)("video_id").ToString()
            .txt_videoName.Text = dtvideos(0)("video_name").ToString()
            .NavigationFrame1.SelectedPage = .NavigationPage1
            .Lbl_Title.Text = Pj_Name
            .Lbl_PJ_ID.Text = Pj_ID
            'จุดสำคัญเพื่อ Clear วิดีโอก่อนปิด ทุกครั้ง
            .MediaPlayerStop()
            .BringToFront()

            '1.Button เปิด
            .Check_Open_Btn_Video()

            .Btn_Save.Text = "แก้ไขข้อมูล"
            .Btn_Save.ForeColor = Color.Red
            Try
                Dim stereaming As String = dtvideos(0)("video_path").ToString()
                If My.Settings.Swicht_ConnectionString_Control = "" Then

                    ' Unlike the image path, the stored path is passed unchanged in both modes.
                    ' The same path also feeds the picture box once the video has loaded.
                    Dim isDownloadSuccess As Boolean = DownloadVideo_Local(stereaming, .AxWindowsMediaPlayer1)
                    If isDownloadSuccess Then
                        DownloadImage_LocalToPictureBox(stereaming, .PictureBox1)

                        .Show()
                    Else
                        MessageBox.Show("ดาวน์โหลดวิดีโอล้มเหลว!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                Else
                    'ดาวน์โหลดวิดีโอ server
                    Dim isDownloadSuccess As Boolean = DownloadVideo_Server(stereaming, .AxWindowsMediaPlayer1)
                    If isDownloadSuccess Then
                        DownloadImage_Server(stereaming, .PictureBox1)

                        .Show()
                    Else
                        ' แสดงข้อความเตือน
                        MessageBox.Show("ดาวน์โหลดวิดีโอล้มเหลว!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            Catch ex As Exception
                ' แสดงข้อความผิดพลาด
                MessageBox.Show("เกิดข้อผิดพลาดขณะดาวน์โหลด: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                Cursor.Current = Cursors.Default
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Reads the video row before asking, so the confirmation shows the stored name. The local
    ''' video_name shadows the field of the same name, which stays unchanged. Both modes delete the
    ''' stored file first, and the server branch uses DeleteImage_Server. The database row is
    ''' removed, and the tiles reloaded, only after the file deletion succeeds.
    ''' </summary>
    Private Sub btn_delete_video_Click(sender As Object, e As EventArgs) Handles btn_delete_video.Click

        Sql = $"SELECT video_id,PJ_Name,category_video,  video_name, video_path 
            FROM TB_Home_videos Vdo INNER JOIN TB_Project PJ ON Vdo.pj_id=PJ.PJ_ID WHERE video_id='" & Replace(video_id, "'", "''") & "'"
        Dim dtvideos As DataTable = cmd_excutedatatable()
        Dim delvideo_id As String = dtvideos(0)("video_id").ToString()
        Dim video_name As String = dtvideos(0)("video_name").ToString()
        Dim videoPath As String = dtvideos(0)("video_path").ToString()

        'Delete
        If confirm("คุณต้องการลบข้อมูล (" & video_name & ") ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        If My.Settings.Swicht_ConnectionString_Control = "" Then

            If DeleteImageMediaFile_Local(videoPath, Nothing) = True Then
                'ลบใน sql
                Sql = "delete from TB_Home_videos where video_id='" & Replace(delvideo_id, "'", "''") & "'"
                If cmd_excuteNonquery() > 0 Then
                    msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
                    Get_videos_Name()
                Else
                    msg_confirm("ลบข้อมูล TB_Home_videos path ไม่สำเร็จ", "แจ้งเตือน")
                End If
            Else
                msg_confirm("ลบข้อมูลรูปภาพ/วีดีโอไม่สำเร็จ กรุณาตรวจสอบข้อมูล", "แจ้งเตือน")
            End If
        Else
            'และลบใน server
            If DeleteImage_Server(videoPath) = True Then
                'ลบใน sql
                Sql = "delete from TB_Home_videos where video_id='" & Replace(delvideo_id, "'", "''") & "'"
                If cmd_excuteNonquery() > 0 Then
                    msg_ok("ลบข้อมูลสำเร็จ", "สำเร็จ")
                    Get_videos_Name()
                Else
                    msg_confirm("ลบข้อมูล TB_Home_videos path ไม่สำเร็จ", "แจ้งเตือน")
                End If
            Else
                msg_confirm("ลบข้อมูลรูปภาพ/วีดีโอไม่สำเร็จ กรุณาตรวจสอบข้อมูล", "แจ้งเตือน")
            End If
        End If
    End Sub

End Class
