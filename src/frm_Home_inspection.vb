' Lets a user fill in one house inspection record, attach photos to it and save it to
' TB_Home_inspection, with the photos kept in TB_Home_inspection_images under the same
' inspection_id. Clear_textbox resets the form, generates the next id with Gen_inspection_id,
' rebuilds the photo thumbnails through Get_image_Name and refills the combo boxes. Btn_Save_Click
' then validates and either inserts or updates, depending on the save button's caption. Image work
' uses a local D: drive path or a base URL, and writes use Cn or Cn2, depending on whether
' My.Settings.Swicht_ConnectionString_Control is empty. A thumbnail click stores image_id for the
' edit and delete menu handlers, and FormClosing offers to discard photos whose inspection header
' was never saved.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net

Public Class frm_Home_inspection

    ''' <summary>
    ''' นี่คือข้อความสรุปของคลาส frm_Home_inspection ที่ใช้สำหรับตรวจสอบบ้านก่อนการส่งมอบ
    ''' </summary>
    Dim folderOut As String = "Images"
    Dim folderIn As String = "Home_inspection_images"
    ''' <summary>
    ''' Sets the size boxes from the saved settings before any thumbnails exist, then applies that
    ''' size to whatever buttons the panel already holds.
    ''' </summary>
    Private Sub frm_Home_inspection_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' These assignments happen without focus, so the ValueChanged handlers below skip
        ' re-saving the settings during load.
        NumericUpDown_image_Width.Value = My.Settings.imgInspection_Width
        NumericUpDown_image_Height.Value = My.Settings.imgInspection_Height
        UpdateImageSize()
    End Sub

    ''' <summary>
    ''' Fills the three combo boxes used for a new record; Clear_textbox calls it last, after the id
    ''' and thumbnails are set.
    ''' </summary>
    Friend Sub Combo_getdata_adNew()
        ' ดึงรายการที่มีอยู่จากฐานข้อมูล
        Sql = "SELECT DISTINCT checklist_name FROM TB_Home_inspection ORDER BY checklist_name"
        Dim existingItems As New List(Of String)
        ' Sql is a shared variable assigned just before each helper call that takes no query text
        ' of its own.
        cmd_excuteComboBoxAndListBox_existingItems(Combo_checklist_name, existingItems)

        ' เพิ่มรายการจาก List ที่ระบุไว้หากไม่ซ้ำกัน
        Dim staticItems() As String = {"สีภายนอก", "ระบบไฟฟ้า", "ระบบน้ำ"}
        ' A fixed checklist name is added only when it is not already in existingItems, so a name
        ' stored in the table does not appear twice.
        For Each item As String In staticItems
            If Not existingItems.Contains(item) Then
                Combo_checklist_name.Items.Add(item)
            End If
        Next
        Sql = "SELECT DISTINCT CONCAT_WS(' ', FirstName, LastName) AS FullName FROM tb_User_Account ORDER BY FullName ASC"
        cmd_excuteComboBoxAndListBox(Combo_inspector_name)
        ' Defaults the inspector to the logged-in user's full name, whether or not that name came
        ' back from tb_User_Account.
        Combo_inspector_name.Text = Login_Fullname

        ' ระบุตัวเลือกใน ComboBox1 และเพิ่มรายการลงใน ComboBox
        Dim staticItem() As String = {"ผ่านการตรวจสอบ", "ไม่ผ่านการตรวจสอบ", "รอแก้ไข"}
        ' Clearing first keeps repeated calls from Clear_textbox from stacking duplicate status
        ' entries.
        Combo_checklist_status.Items.Clear() ' ล้างค่าเดิมก่อน
        For Each item As String In staticItem
            Combo_checklist_status.Items.Add(item)
        Next

    End Sub
    ''' <summary>
    ''' Runs only the prompt when photos exist for the current id but no TB_Home_inspection row
    ''' does; in every other case the form closes without questions.
    ''' </summary>
    Private Sub frm_Home_inspection_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ''check ก่อนลบไฟล์รูป หากยังไม่ได้คีย์บิลตรวจสอบ
        Sql = "SELECT COUNT(*) FROM TB_Home_inspection_images WHERE inspection_id='" & Txt_inspection_id.Text.Replace("'", "''") & "'"
        ''ถ้าเจอเสรีจ
        If cmd_excuteScalar() > 0 Then
            Sql = "SELECT COUNT(*) FROM TB_Home_inspection WHERE inspection_id='" & Txt_inspection_id.Text.Replace("'", "''") & "'"
            If cmd_excuteScalar() = 0 Then
                Dim msgboxresult As DialogResult = MessageBox.Show("คุณได้มีการบันทึกรูปภาพไว้แล้ว แต่ยังไม่ได้บันทึกเลขที่บิลเอกสารการตรวจ !" & vbNewLine & vbNewLine & "กด Yes เพื่อยกเลิกการบันทึกบิลเอกสารนี้ " & vbNewLine & "กด No เพื่อดำเนินการต่อ ", "แจ้งเตือน", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                ' Yes discards the orphan photos and their rows; No sets e.Cancel so the user
                ' stays on the form and can still save the header.
                If msgboxresult = DialogResult.Yes Then
                    Dim check_numberDelect As Integer = 0
                    Sql = $"select inspection_id,image_path from TB_Home_inspection_images WHERE inspection_id='" & Txt_inspection_id.Text.Replace("'", "''") & "'"
                    Dim DB_details As DataTable = cmd_excutedatatable()
                    If DB_details.Rows.Count > 0 Then
                        For i As Integer = 0 To DB_details.Rows.Count - 1
                            Dim imagePath As String = DB_details(i)("image_path").ToString()

                            ' An empty connection setting means local mode, where files are
                            ' removed from disk; otherwise they are removed through the server
                            ' helper.
                            If My.Settings.Swicht_ConnectionString_Control = "" Then
                                ' ลบภาพจากไดเรกทอรี่
                                If DeleteImageMediaFile_Local(imagePath, Nothing) Then
                                    check_numberDelect += 1
                                Else
                                    msg_confirm("ไม่สามารถลบรูปภาพได้ !", "แจ้งเตือน")
                                End If
                            Else
                                If DeleteImage_Server(imagePath) Then
                                    check_numberDelect = check_numberDelect + 1
                                Else
                                    msg_confirm("ไม่สามารถลบรูปภาพได้ !", "แจ้งเตือน")
                                End If
                            End If
                        Next
                    End If
                    ' The image rows are deleted in one statement only when at least one file was
                    ' removed; if every file removal failed, the rows stay and the close goes
                    ' ahead.
                    If check_numberDelect > 0 Then
                        Sql = "delete from TB_Home_inspection_images where inspection_id='" & Txt_inspection_id.Text.Replace("'", "''") & "'"
                        If cmd_excuteNonquery() = 0 Then
                            msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                            ' Exit Sub here does not set e.Cancel, so the form still closes after
                            ' the error message.
                            Exit Sub
                        Else
                            Me.Close()
                        End If
                    End If
                Else
                    e.Cancel = True ' Prevent form from closing
                    Exit Sub
                End If
            Else

            End If
        Else

        End If

    End Sub
    ''' <summary>
    ''' Returns the form to new-record mode: the save caption reverts to the insert text, which
    ''' Btn_Save_Click reads to choose insert over update.
    ''' </summary>
    Friend Sub Clear_textbox()
        Txt_inspection_id.Text = ""
        Combo_checklist_name.Text = ""
        DateTimePicker1_inspection.Value = Today
        DateTimePicker2_appointment_date.Value = Today
        txt_ProjectName.Text = ""
        txt_HomeName.Text = ""
        txt_HomeAdd.Text = ""
        txt_owner_name.Text = ""
        Combo_checklist_status.Text = ""
        txt_checklist_description.Text = ""
        txt_remarks.Text = ""
        Clear_Panel(FlowLayoutPanel1)
        Btn_Save.Text = "บันทึกข้อมูล"
        Btn_Save.ForeColor = Color.Blue
        Txt_inspection_id.Enabled = True
        ' The id must be generated before Get_image_Name, which shows a warning and returns early
        ' when the id box is empty.
        Gen_inspection_id()
        ' With the status cleared, the appointment date becomes visible again, because only the
        ' exact pass status hides it.
        Check_status_visble_apponitment()
        Get_image_Name()
        Combo_getdata_adNew()

    End Sub

    ''' <summary>
    ''' Focused is true only when the user changes the box, so only user edits are written to the
    ''' settings and applied to the thumbnails.
    ''' </summary>
    Private Sub NumericUpDown_image_Width_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_image_Width.ValueChanged
        If NumericUpDown_image_Width.Focused Then
            My.Settings.imgInspection_Width = Convert.ToInt32(NumericUpDown_image_Width.Value)
            My.Settings.Save()
            UpdateImageSize()
        End If

    End Sub

    Private Sub NumericUpDown_image_Height_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_image_Height.ValueChanged
        If NumericUpDown_image_Height.Focused Then
            My.Settings.imgInspection_Height = Convert.ToInt32(NumericUpDown_image_Height.Value)
            My.Settings.Save()
            UpdateImageSize()
        End If

    End Sub

    ''' <summary>
    ''' Resizes the existing thumbnail buttons in place instead of reloading images, e.g. changing
    ''' the width to 150 makes every button 150 pixels wide at once.
    ''' </summary>
    Public Sub UpdateImageSize()
        Dim wid As Integer = Convert.ToInt32(NumericUpDown_image_Width.Value)
        Dim hei As Integer = Convert.ToInt32(NumericUpDown_image_Height.Value)
        ' ลด flicker โดยการเรียก SuspendLayout และ ResumeLayout
        FlowLayoutPanel1.SuspendLayout()
        ' วนผ่านทุก Button ที่ถูกเพิ่มเข้าไปใน FlowLayoutPanel1
        For Each btn As Button In FlowLayoutPanel1.Controls
            btn.Width = wid ' ปรับความกว้างใหม่
            btn.Height = hei ' ปรับความสูงใหม่
        Next
        FlowLayoutPanel1.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Rebuilds the photo panel for the current inspection_id, ordered by upload time: one button
    ''' per stored image, or a single add-photo button when there are none.
    ''' </summary>
    Friend Sub Get_image_Name()
        Cursor.Current = Cursors.WaitCursor
        If String.IsNullOrEmpty(Txt_inspection_id.Text) Then
            msg_confirm("ยังไม่พบเลขที่บิล !", "แจ้งเตือน")
            Exit Sub
        End If
        Dim where_image As String = "inspection_id = '" & Txt_inspection_id.Text.Replace("'", "''") & "'"
        ' ค้นหาใน SQL 
        Sql = $"select image_id,inspection_id, image_path from TB_Home_inspection_images WHERE {where_image} ORDER BY uploaded_at"
        Dim ImageDataTable As DataTable = cmd_excutedatatable()
        ' baseUrl is refreshed on every rebuild because server mode prefixes each image_path with
        ' it.
        baseUrl = get_baseUrl()

        ' ล้าง FlowLayoutPanel ก่อนเพิ่ม Button ใหม่
        Clear_Panel(FlowLayoutPanel1)

        ' ดึงขนาดที่ตั้งไว้จาก NumericUpDown
        Dim desiredWidth As Integer = Convert.ToInt32(NumericUpDown_image_Width.Value)
        Dim desiredHeight As Integer = Convert.ToInt32(NumericUpDown_image_Height.Value)
        ' With no images, the only button is the add button, named "0" and wired to
        ' OpenAdnew_image; once images exist, new ones are added through btn_adNew_image instead.
        If ImageDataTable.Rows.Count = 0 Then

            Dim btn_adNew As New Button With {
                   .Name = "0",
                   .Text = "+ เพิ่มรูปภาพ",
                 .Height = desiredHeight,
                              .Width = desiredWidth,
                              .Font = New Drawing.Font("LilyUPC", 18, FontStyle.Bold),
                              .ForeColor = Color.Blue,
                              .TextAlign = ContentAlignment.MiddleCenter,
                              .Cursor = Cursors.Hand,
                              .BackgroundImageLayout = ImageLayout.Stretch
                          }
            FlowLayoutPanel1.Controls.Add(btn_adNew)
            AddHandler btn_adNew.Click, AddressOf OpenAdnew_image
        Else
            Dim btnFont As Font = New Drawing.Font("LilyUPC", 16, FontStyle.Bold)
            ' Each button's Name holds the image_id from the row, which Get_Btn_image later reads
            ' back as the key for edit and delete.
            For i As Integer = 0 To ImageDataTable.Rows.Count - 1
                ' สร้าง Button ใหม่
                Dim btn As New Button() With {
                .Name = ImageDataTable(i)("image_id").ToString(),
                  .Text = "",
                   .Height = desiredHeight,
                              .Width = desiredWidth,
                            .Font = btnFont,
                            .ForeColor = Color.White,
                            .Cursor = Cursors.Hand,
                            .BackgroundImageLayout = ImageLayout.Stretch,
                            .FlatStyle = FlatStyle.Flat
                          }

                ' A failed load only shows a message, and the button is still added below without
                ' a background image, so one bad file does not stop the rest.
                Try
                    Dim imagePath As String = ImageDataTable.Rows(i)("image_path").ToString()
                    ' เช็คว่ารันที่ Local หรือ Server
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        ' โหลดภาพจากไดเรกทอรี่
                        Dim fullPath As String = "D:\" & imagePath.Replace("/", "\")
                        If File.Exists(fullPath) Then
                            ' The stream is read into a new Bitmap so the image no longer depends
                            ' on the file stream, which is closed at the end of the Using block.
                            Using fs As New FileStream(fullPath, FileMode.Open, FileAccess.Read)
                                Using imageFromFile As Image = Image.FromStream(fs)
                                    btn.BackgroundImage = New Bitmap(imageFromFile) ' ตั้งค่า Property PictureBoxภาพใน Button
                                End Using
                            End Using
                        End If
                    Else
                        ' โหลดภาพจากเซิร์ฟเวอร์
                        Dim imageUrl As String = baseUrl & ImageDataTable.Rows(i)("image_path").ToString()
                        ' ตรวจสอบความถูกต้องของ URL
                        Dim request As HttpWebRequest = WebRequest.Create(imageUrl)
                        ' A HEAD request checks that the file exists before the full download; a
                        ' status such as 404 makes GetResponse throw a WebException, which lands
                        ' in the Catch below.
                        request.Method = "HEAD" ' ใช้เพื่อตรวจสอบว่าไฟล์มีอยู่หรือไม่
                        Using response As HttpWebResponse = request.GetResponse()
                            If response.StatusCode = HttpStatusCode.OK Then
                                Using ms As New MemoryStream(New System.Net.WebClient().DownloadData(imageUrl))
                                    Using imageFromFile As Image = Image.FromStream(ms)
                                        btn.BackgroundImage = New Bitmap(imageFromFile) ' ตั้งค่ารูปภาพ
                                    End Using
                                End Using
                            End If
                            response.Close()
                        End Using
                    End If
                Catch ex As Exception
                    msg_confirm("โหลดรูปภาพผิดพลาด ! " & ex.Message, "แจ้งเตือน")
                End Try

                ' เพิ่ม Button ลงใน FlowLayoutPanel
                FlowLayoutPanel1.Controls.Add(btn)
                AddHandler btn.Click, AddressOf Get_Btn_image
                ' เพิ่ม event สำหรับเอฟเฟกต์เมื่อเมาส์ชี้
                AddHandler btn.MouseEnter, AddressOf Button_MouseEnter
                AddHandler btn.MouseLeave, AddressOf Button_MouseLeave
            Next
        End If

    End Sub

    ''' <summary>
    ''' The hover handlers only change the border, which shows because the image buttons use
    ''' FlatStyle.Flat.
    ''' </summary>
    Private Sub Button_MouseEnter(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        btn.FlatAppearance.BorderSize = 2 ' ปรับขนาดขอบให้ใหญ่ขึ้น
        btn.FlatAppearance.BorderColor = Color.Blue
    End Sub
    Private Sub Button_MouseLeave(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        btn.FlatAppearance.BorderSize = 1 ' ปรับขนาดกลับเป็นปกติ
        btn.FlatAppearance.BorderColor = Color.DodgerBlue
    End Sub

    ''' <summary>
    ''' Runs only when the header fields pass ValidateLoanInput; it resets the add-image form and
    ''' passes it the home id and the current inspection_id before showing it modally.
    ''' </summary>
    Private Sub OpenAdnew_image(sender As Object, e As EventArgs)
        If ValidateLoanInput() Then
            With frm_Home_inspection_ad_image
                .Clear_textbox()
                .Lb_HD_ID.Text = Lbl_Home_ID.Text
                .Lbl_inspection_id.Text = Txt_inspection_id.Text
                .ShowDialog()
            End With
        End If

    End Sub
    Private Sub btn_adNew_image_Click(sender As Object, e As EventArgs) Handles btn_adNew_image.Click
        If ValidateLoanInput() Then
            OpenAdnew_image(Nothing, New EventArgs())
        End If

    End Sub
    ''' <summary>
    ''' These fields carry the selected thumbnail from Get_Btn_image to the edit and delete menu
    ''' handlers, which do not receive the button themselves.
    ''' </summary>
    Dim image_id As String = ""
    Dim image_name As String = ""
    ''' <summary>
    ''' The image buttons are created with empty Text, so image_name always ends up empty; image_id
    ''' gets the row key stored in the button's Name.
    ''' </summary>
    Private Sub Get_Btn_image(sender As Object, e As EventArgs)
        image_id = ""
        image_name = ""
        image_id = sender.NAME
        image_name = sender.TEXT
        ContextMenuStrip1.Show()
        ' The menu is shown first and then moved to the current mouse position, so it appears
        ' where the thumbnail was clicked.
        ContextMenuStrip1.Location = New Point(MousePosition.X, MousePosition.Y)
    End Sub
    ' Event handler เมื่อ ContextMenuStrip แสดงขึ้น
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Both items are reset to disabled with the restricted captions each time the menu opens,
        ' so permissions are rechecked on every open, not carried over from an earlier one.
        Btn_edit_image.Text = "2. แก้ไขรูปภาพ(จำกัดสิทธิ์)"
        Btn_delete_image.Text = "3. ลบรูปภาพ(จำกัดสิทธิ์)"
        Btn_edit_image.Enabled = False
        Btn_delete_image.Enabled = False
        If HasPermission("chk_64") Then 'แก้ไขใบโฮมฯ
            Btn_edit_image.Enabled = True
            Btn_edit_image.Text = "2. แก้ไขรูปภาพ"
        End If
        If HasPermission("chk_65") Then ' ลบใบโฮมฯ
            Btn_delete_image.Text = "3. ลบรูปภาพ"
            Btn_delete_image.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Loads the image selected by the last thumbnail click into the add-image form's PictureBox
    ''' and switches that form to edit mode with a red caption before showing it modally.
    ''' </summary>
    Private Sub Btn_edit_image_Click(sender As Object, e As EventArgs) Handles Btn_edit_image.Click
        With frm_Home_inspection_ad_image
            .Lb_HD_ID.Text = Lbl_Home_ID.Text
            .Lbl_inspection_id.Text = Txt_inspection_id.Text
            .Lbl_image_id.Text = image_id
            Dim where As String = "image_id= '" & image_id.Replace("'", "''") & "'"
            Sql = $"SELECT image_id,inspection_id,image_path from TB_Home_inspection_images WHERE {where}"

            Dim Image_datatable As DataTable = cmd_excuteTeDataTable()
            ' Rows(0) expects a row for image_id, which holds as long as the selected thumbnail
            ' still exists in the table.
            Dim FileName As String = Image_datatable.Rows(0)("image_path").ToString
            ' เช็คว่ารันที่ Local หรือ Server
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                ' Local mode only switches slashes here and leaves the drive prefix to the
                ' download helper, while server mode passes the stored path unchanged.
                FileName = FileName.Replace("/", "\")
                DownloadImage_LocalToPictureBox(FileName, .PictureBox1)
            Else
                Dim imageUrlPic As String = FileName
                DownloadImage_Server(imageUrlPic, .PictureBox1)
            End If
            .Check_Open_Btn_Pic()
            .Btn_Save.Text = "แก้ไขรูปภาพ"
            .Btn_Save.ForeColor = Color.Red
            .ShowDialog()
        End With
    End Sub
    ''' <summary>
    ''' Blocks all typing in the id and home-name editors, so their values come only from their
    ''' buttons: Gen_inspection_id and the frm_Home_Select dialog.
    ''' </summary>
    Private Sub Txt_inspection_id_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_inspection_id.KeyPress, txt_HomeName.KeyPress
        ' ยกเลิกการพิมพ์โดยการตั้งค่า Handled เป็น True
        e.Handled = True
    End Sub
    Private Sub txt_HomeName_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_HomeName.ButtonClick
        With frm_Home_Select
            .Text = "เลือกชื่อบ้านเพื่อสร้างใบตรวจสอบบ้าน"
            .ShowDialog()
        End With

    End Sub
    Private Sub Txt_inspection_id_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles Txt_inspection_id.ButtonClick
        Gen_inspection_id()
    End Sub

    ''' <summary>
    ''' Builds the id as IS-yyMM-nnnn. For example, if the highest id this month is "IS-2411-0007",
    ''' splitting on "-" gives three parts, 7 + 1 = 8, and the result is "IS-2411-0008". An
    ''' unparsable last id falls back to 1.
    ''' </summary>
    Friend Sub Gen_inspection_id()
        ' The prefix here comes from the server's Thai-culture FORMAT, and the empty-month
        ' branch formats with the Thai culture too, so both give the same yyMM.
        Sql = "SELECT TOP 1 inspection_id, FORMAT(GETDATE(),'yyMM','TH') AS YearMonth " &
                    "FROM TB_Home_inspection " &
                    "WHERE inspection_id LIKE 'IS-' + FORMAT(GETDATE(),'yyMM','TH') + '-%' " &
                    "ORDER BY inspection_id DESC"
        ' ORDER BY inspection_id DESC is a string sort, so the four-digit zero padding from D4 is
        ' what keeps the highest number first.
        Dim dt As DataTable = cmd_excuteTeDataTable()

        Dim yearMonth As String
        If dt.Rows.Count > 0 Then
            ' ดึง YearMonth จากผลลัพธ์
            yearMonth = dt.Rows(0)("YearMonth").ToString()

            ' คำนวณเลขที่ตรวจสอบถัดไป
            Dim nextId As Integer = 1
            ' The row count was already checked by the outer If, so only the DBNull test matters
            ' here.
            If dt.Rows.Count > 0 AndAlso Not IsDBNull(dt.Rows(0)("inspection_id")) Then
                Dim lastId As String = dt.Rows(0)("inspection_id").ToString()
                Dim idParts As String() = lastId.Split("-"c) ' แบ่งรหัส เช่น "IS-2411-XXXX"
                If idParts.Length = 3 AndAlso IsNumeric(idParts(2)) Then
                    nextId = CInt(idParts(2)) + 1
                End If
            End If

            ' สร้างเลขที่ตรวจสอบสำหรับงวดใหม่
            Txt_inspection_id.Text = "IS-" & yearMonth & "-" & nextId.ToString("D4")
        Else
            ' ถ้าไม่มีใบตรวจสอบในงวดปัจจุบัน
            yearMonth = DateTime.Now.ToString("yyMM", New Globalization.CultureInfo("th-TH"))
            Txt_inspection_id.Text = "IS-" & yearMonth & "-0001" ' ใบแรกของงวด
        End If

    End Sub


    ''' <summary>
    ''' Checks the required header fields in order and stops at the first empty one, focusing it and
    ''' returning False; owner name, address and remarks are not required.
    ''' </summary>
    Public Function ValidateLoanInput() As Boolean

        If Txt_inspection_id.Text = "" Then
            msg_confirm("ไม่พบเลขที่ตรวจสอบ !", "แจ้งเตือน")
            Txt_inspection_id.Focus()
            Return False
        End If
        If Combo_checklist_name.Text = "" Then
            msg_confirm("กรุณาระบุจุดที่ตรวจสอบ !", "แจ้งเตือน")
            Combo_checklist_name.Focus()
            Return False
        End If
        If Combo_inspector_name.Text = "" Then
            msg_confirm("กรุณาระบุผู้ตรวจสอบ !", "แจ้งเตือน")
            Combo_inspector_name.Focus()
            Return False
        End If
        If txt_HomeName.Text = "" Then
            msg_confirm("ไม่พบชื่อบ้านที่จะทำการตรวจสอบ !", "แจ้งเตือน")
            txt_HomeName.Focus()
            Return False
        End If
        If Combo_checklist_status.Text = "" Then
            msg_confirm("กรุณาเลือกสถานะการตรวจสอบ !", "แจ้งเตือน")
            Combo_checklist_status.Focus()
            Return False
        End If


        ' If all validations pass
        Return True
    End Function
    ''' <summary>
    ''' The save caption picks the mode: the insert caption set by Clear_textbox inserts, and any
    ''' other caption updates the row with the current inspection_id.
    ''' </summary>
    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If ValidateLoanInput() Then
            If Btn_Save.Text = "บันทึกข้อมูล" Then
                If confirm("คุณต้องการบันทึกข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                Else
                    insert_data()
                End If
            Else
                If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                    Exit Sub
                Else
                    update_data()
                End If

            End If
        End If
    End Sub

    Private Sub Combo_checklist_status_SelectedValueChanged(sender As Object, e As EventArgs) Handles Combo_checklist_status.SelectedValueChanged
        Check_status_visble_apponitment()
    End Sub
    ''' <summary>
    ''' The appointment date is hidden only for the exact pass status; empty or any other status
    ''' shows it. insert_data and update_data still save its value either way.
    ''' </summary>
    Friend Sub Check_status_visble_apponitment()
        If Combo_checklist_status.Text = "ผ่านการตรวจสอบ" Then
            Lbl_appointment_date.Visible = False
            DateTimePicker2_appointment_date.Visible = False
        Else
            Lbl_appointment_date.Visible = True
            DateTimePicker2_appointment_date.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Inserts a new header row for the current id. On success it refreshes the list form if open,
    ''' prints the record, and calls Clear_textbox, which moves the form on to a fresh id.
    ''' </summary>
    Private Sub insert_data()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "insert into TB_Home_inspection (
            inspection_id,
            H_ID,
            owner_name,
            location,
            inspector_name,
            inspection_date,
            appointment_date,
            remarks,
            checklist_name,
            checklist_description,
            checklist_status
        ) 
        values(
            @inspection_id,
            @H_ID,
            @owner_name,
            @location,
            @inspector_name,
            @inspection_date,
            @appointment_date,
            @remarks,
            @checklist_name,
            @checklist_description,
            @checklist_status

        )"
        ' Same rule as the image code: an empty connection setting uses Cn, anything else uses
        ' Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@inspection_id", Txt_inspection_id.Text)
        cmd.Parameters.AddWithValue("@H_ID", Lbl_Home_ID.Text)
        cmd.Parameters.AddWithValue("@owner_name", txt_owner_name.Text)
        cmd.Parameters.AddWithValue("@location", txt_HomeAdd.Text)
        cmd.Parameters.AddWithValue("@inspector_name", Combo_inspector_name.Text)
        ' Both dates go through GetdateStart before saving, and update_data does the same, so
        ' inserts and updates store dates alike.
        cmd.Parameters.AddWithValue("@inspection_date", GetdateStart(DateTimePicker1_inspection.Value))
        cmd.Parameters.AddWithValue("@appointment_date", GetdateStart(DateTimePicker2_appointment_date.Value))
        cmd.Parameters.AddWithValue("@remarks", txt_remarks.Text)
        cmd.Parameters.AddWithValue("@checklist_name", Combo_checklist_name.Text)
        cmd.Parameters.AddWithValue("@checklist_description", txt_checklist_description.Text)
        cmd.Parameters.AddWithValue("@checklist_status", Combo_checklist_status.Text)
        If cmd.ExecuteNonQuery() > 0 Then
            If frm_Home_inspection_List.Visible = True Then
                frm_Home_inspection_List.Get_Data_To_GridView1()
            End If
            msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
            Fuc_Print_inspection(Txt_inspection_id.Text)
            Clear_textbox()
        Else
            msg_confirm("บันทัก TB_Home_inspection ไม่สำเร็จ", "แจ้งเตือน")
        End If

    End Sub

    ''' <summary>
    ''' Updates every header column for the current id. On success it refreshes, prints, resets the
    ''' form and closes it; zero affected rows, for example when no row has that id, only shows a
    ''' warning.
    ''' </summary>
    Private Sub update_data()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "UPDATE TB_Home_inspection SET 
        H_ID = @H_ID,
        owner_name = @owner_name,
        location = @location,
        inspector_name = @inspector_name,
        inspection_date = @inspection_date,
        appointment_date = @appointment_date,
        remarks = @remarks,
        checklist_name = @checklist_name,
        checklist_description = @checklist_description,
        checklist_status = @checklist_status
    WHERE inspection_id = @inspection_id"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@inspection_id", Txt_inspection_id.Text)
        cmd.Parameters.AddWithValue("@H_ID", Lbl_Home_ID.Text)
        cmd.Parameters.AddWithValue("@owner_name", txt_owner_name.Text)
        cmd.Parameters.AddWithValue("@location", txt_HomeAdd.Text)
        cmd.Parameters.AddWithValue("@inspector_name", Combo_inspector_name.Text)
        cmd.Parameters.AddWithValue("@inspection_date", GetdateStart(DateTimePicker1_inspection.Value))
        cmd.Parameters.AddWithValue("@appointment_date", GetdateStart(DateTimePicker2_appointment_date.Value))
        cmd.Parameters.AddWithValue("@remarks", txt_remarks.Text)
        cmd.Parameters.AddWithValue("@checklist_name", Combo_checklist_name.Text)
        cmd.Parameters.AddWithValue("@checklist_description", txt_checklist_description.Text)
        cmd.Parameters.AddWithValue("@checklist_status", Combo_checklist_status.Text)

        If cmd.ExecuteNonQuery() > 0 Then
            If frm_Home_inspection_List.Visible = True Then
                frm_Home_inspection_List.Get_Data_To_GridView1()
            End If
            msg_ok("แก้ไขข้อมูลสำเร็จ", "สำเร็จ")
            Fuc_Print_inspection(Txt_inspection_id.Text)
            ' Clear_textbox runs before Close, so FormClosing checks the newly generated id, not
            ' the one just saved.
            Clear_textbox()
            Me.Close()
        Else
            msg_confirm("แก้ไข TB_Home_inspection ไม่สำเร็จ", "แจ้งเตือน")
        End If

    End Sub

    ''' <summary>
    ''' Deletes the selected image: the file goes first, and the table row is deleted only if the
    ''' file removal succeeded, so a failed file delete leaves both in place.
    ''' </summary>
    Private Sub Btn_delete_image_Click(sender As Object, e As EventArgs) Handles Btn_delete_image.Click
        If confirm("คุณต้องลบรูปภาพนี้ออก ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        Dim check_numberDelete As Integer = 0
        Sql = $"select inspection_id,image_path from TB_Home_inspection_images WHERE image_id='" & image_id.Replace("'", "''") & "'"
        Dim DB_details As DataTable = cmd_excutedatatable()
        ' If no row matches image_id, nothing is deleted and no message is shown.
        If DB_details.Rows.Count > 0 Then
            Dim imagePath As String = DB_details(0)("image_path").ToString()

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                ' ลบภาพจากไดเรกทอรี่
                If DeleteImageMediaFile_Local(imagePath, Nothing) Then
                    check_numberDelete += 1
                Else
                    msg_confirm("ไม่สามารถลบรูปภาพได้ !", "แจ้งเตือน")
                End If
            Else
                If DeleteImage_Server(imagePath) Then
                    check_numberDelete += 1
                Else
                    msg_confirm("ไม่สามารถลบรูปภาพได้ !", "แจ้งเตือน")
                End If
            End If
        End If
        If check_numberDelete > 0 Then
            Sql = "delete from TB_Home_inspection_images where image_id='" & image_id.Replace("'", "''") & "'"
            If cmd_excuteNonquery() = 0 Then
                msg_error("ไม่สามารถลบ Path ได้ !", "ผิดพลาด")
                Exit Sub
            Else
                PlaySoundEffect_Delete()
                ' Rebuilding the panel drops the deleted thumbnail and brings back the add button
                ' when it was the last image.
                Get_image_Name()
            End If
        End If

    End Sub
End Class
