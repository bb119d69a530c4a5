''' <summary>
''' Lists home inspection records in a grid, filtered by an inspection date range, project, house
''' and checklist status, and offers add, edit, delete and print actions on them.
''' Get_Data_To_GridView1 does most of the work: it builds a SQL Server query from the filter
''' controls and fills the grid row by row. For each row it loads a thumbnail of the inspection's
''' latest image from a local drive or a web server, depending on a setting, and it colours the
''' appointment cell by the days remaining. Filter changes, the search button, window activation and
''' a successful delete all call it. Clicking the "..." column stores the row's inspection_id in a
''' field that Edit, Delete and bill printing read afterwards, and queries go through the shared Sql
''' variable, which is assigned just before each cmd_ helper call.
''' </summary>
Public Class frm_Home_inspection_List
    ''' <summary>
    ''' Set only in DataGridView1_CellClick from column 3 of the clicked row; Btn_Edit_Click,
    ''' Btn_Delete_Click and btn_print_bil_Click all act on whichever id was stored last.
    ''' </summary>
    Dim inspection_id As String
    ''' <summary>
    ''' Set before the load error message is shown, so the activation that follows its closing
    ''' does not reload the grid again.
    ''' </summary>
    Dim skip_next_activation As Boolean

    ''' <summary>
    ''' Fills the filters before the first Activated event loads the grid; the date range runs from
    ''' the first day of the month one year back to the last day of the current month, a span of
    ''' about thirteen months.
    ''' </summary>
    Private Sub frm_Home_inspection_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DateTimePicker1.Value = GetFirstDayOfMonth(Today.AddYears(-1)) 'วันที่เริ่มต้นของเดือน
        DateTimePicker2.Value = GetLastDayOfMonth(Today) 'วันที่สิ้นสุดของเดือน

        'GridView
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill 'ตารางขยาย หรือ หดตามขนาดFrom โปรแกรม
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns(0).Width = 40
            .Columns(1).Width = 40
        End With

        '==================================Project_items================================================
        Sql = "select Distinct PJ_Name from TB_Project Order by PJ_Name ASC"
        ' The project list comes from the database, then "ทั้งหมด" (all) is appended and selected,
        ' so the default filter adds no project condition.
        cmd_excuteComboBoxAndListBox(Combo_ProjectName)
        Combo_ProjectName.Items.Add("ทั้งหมด")
        Combo_ProjectName.Text = "ทั้งหมด"

        ' With the project set to all, this leaves the house list holding only the all entry.
        Combo_Home_select()

        '==================================Project_items สถานะตรวจสอบ================================================
        Dim checklist_status As String() = {
            "ผ่านการตรวจสอบ",
            "ไม่ผ่านการตรวจสอบ",
            "รอแก้ไข",
            "ทั้งหมด"
        }
        ' The chosen text goes straight into the WHERE clause, so these entries must match stored
        ' checklist_status values exactly; the last entry means no status filter.
        Combo_checklist_status.Items.Clear()
        For Each items In checklist_status
            Combo_checklist_status.Items.Add(items)
        Next
        Combo_checklist_status.Text = "ทั้งหมด"

    End Sub

    Private Sub Btn_Open_ad_Click(sender As Object, e As EventArgs) Handles Btn_Open_ad.Click
        ' Clear_textbox resets the shared entry form so it opens for a new record rather than
        ' showing one loaded earlier by Btn_Edit_Click.
        Cursor.Current = Cursors.WaitCursor
        With frm_Home_inspection
            .Clear_textbox()
            .ShowDialog()
        End With
    End Sub
    Private Sub Combo_ProjectName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_ProjectName.SelectedIndexChanged
        ' SelectedIndexChanged also fires when code fills or sets the combo; the Focused check
        ' limits reloads to user changes. The house list is rebuilt first so a house from another
        ' project is not left as a filter.
        If Combo_ProjectName.Focused = False Then Exit Sub
        Combo_Home_select()
        Get_Data_To_GridView1()
    End Sub


    Private Sub Combo_HomeName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_HomeName.SelectedIndexChanged
        ' Same Focused guard as the project combo, so the resets done by Combo_Home_select trigger
        ' no query.
        If Combo_HomeName.Focused = False Then Exit Sub
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Rebuilds the house list for the chosen project and always ends with "ทั้งหมด" selected,
    ''' which removes any house filter until the user picks one.
    ''' </summary>
    Private Sub Combo_Home_select()
        'เลือก Combo_Projectกับ
        If Combo_ProjectName.Text = "ทั้งหมด" Then
            '==================================HomeName================================================
            Combo_HomeName.Items.Clear()
            Combo_HomeName.Items.Add("ทั้งหมด")
            Combo_HomeName.Text = "ทั้งหมด"
            Exit Sub
        End If

        '==================================HomeName================================================
        Sql = "select Th.H_Name,Tpj.PJ_Name from TB_Home Th 
                    INNER JOIN TB_Project Tpj ON Th.PJ_ID=Tpj.PJ_ID
                    WHERE Tpj.PJ_Name='" & Combo_ProjectName.Text.Replace("'", "''") & "' ORDER BY Th.H_Name"
        ' Single quotes in the project name are doubled before it is placed inside the SQL
        ' literal.
        cmd_excuteComboBoxAndListBox(Combo_HomeName)
        Combo_HomeName.Items.Add("ทั้งหมด")
        Combo_HomeName.Text = "ทั้งหมด"
    End Sub

    Private Sub Combo_checklist_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_checklist_status.SelectedIndexChanged
        ' Focused guard so only a user's pick reloads the grid.
        If Combo_checklist_status.Focused = False Then Exit Sub
        Get_Data_To_GridView1()
    End Sub
    Private Sub frm_Home_inspection_List_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Setting the flag before loading means an activation raised while the load runs is
        ' ignored; a successful load clears it so the next activation refreshes again, while a
        ' failed load leaves it set and later activations skip until a load succeeds by another
        ' path.
        If skip_next_activation Then Exit Sub
        skip_next_activation = True
        Get_Data_To_GridView1()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' Each filter that is not empty or "ทั้งหมด" yields an "AND ..." fragment, and all four pieces
    ''' fill WHERE {0} {1} {2} {3}; unused filters contribute empty strings, so the date condition
    ''' alone stays valid SQL.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        Try

            Dim date_start As String = "Bil.inspection_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"
            Dim ProjectNameText As String = ""
            If Not String.IsNullOrEmpty(Combo_ProjectName.Text) AndAlso Combo_ProjectName.Text <> "ทั้งหมด" Then
                ProjectNameText = "AND Bil.PJ_Name= '" & Combo_ProjectName.Text.Replace("'", "''") & "'"
            End If

            Dim checklist_statusText As String = ""
            If Not String.IsNullOrEmpty(Combo_checklist_status.Text) AndAlso Combo_checklist_status.Text <> "ทั้งหมด" Then
                checklist_statusText = "AND Bil.checklist_status='" & Combo_checklist_status.Text.Replace("'", "''") & "'"
            End If

            Dim Home_Text As String = ""
            If Not String.IsNullOrEmpty(Combo_HomeName.Text) AndAlso Combo_HomeName.Text <> "ทั้งหมด" Then
                Home_Text = "AND Bil.H_Name='" & Combo_HomeName.Text.Replace("'", "''") & "'"
            End If

            ' Image_Last keeps, per inspection, the image row whose uploaded_at equals that
            ' inspection's maximum, and the LEFT JOIN keeps inspections without images with a null
            ' image_path. If two images share the latest timestamp, both match and the inspection
            ' fills two grid rows. DaysUntilAppointment counts days from the server's current time
            ' to the appointment and is negative once it has passed.
            Sql = String.Format("WITH Image_Last AS (
                SELECT img1.inspection_id, img1.image_path, img1.uploaded_at
                FROM TB_Home_inspection_images img1
                INNER JOIN (
                    SELECT inspection_id, MAX(uploaded_at) AS latest_upload
                    FROM TB_Home_inspection_images
                    GROUP BY inspection_id
                ) img2 
                ON img1.inspection_id = img2.inspection_id AND img1.uploaded_at = img2.latest_upload
            ),
            Bil_inspection AS (
                SELECT Ti.inspection_id, Ti.H_ID, Ti.owner_name, 
                       Ti.location, Ti.inspector_name, Ti.inspection_date, 
                       Ti.appointment_date, Ti.remarks, Ti.checklist_name, 
                       Ti.checklist_description, Ti.checklist_status, Ti.created_at,
                       Th.H_Name, Th.H_Detail, Tpj.PJ_Name,
                       DATEDIFF(DAY, GETDATE(), Ti.appointment_date) AS DaysUntilAppointment
                FROM dbo.TB_Home_inspection Ti 
                INNER JOIN TB_Home Th ON Ti.H_ID = Th.H_ID
                INNER JOIN TB_Project Tpj ON Th.PJ_ID = Tpj.PJ_ID
            )

            SELECT Bil.*, img.image_path
            FROM Bil_inspection Bil 
            LEFT JOIN Image_Last img ON Bil.inspection_id = img.inspection_id
            WHERE {0} {1} {2} {3}", date_start, ProjectNameText, checklist_statusText, Home_Text)

            Dim tb1 As DataTable = cmd_excuteTeDataTable()

            Dim thumbnailWidth As Integer = 180,
                thumbnailHeight As Integer = 100

            With DataGridView1
                ' Old thumbnails are collected before Rows.Clear and disposed after it, so the
                ' grid holds no Image while it is released; each load then creates fresh bitmaps.
                Dim oldImages As New List(Of Image)
                For Each r As DataGridViewRow In .Rows
                    If TypeOf r.Cells(9).Value Is Image Then oldImages.Add(DirectCast(r.Cells(9).Value, Image))
                Next
                .Rows.Clear()
                For Each oldImage As Image In oldImages
                    oldImage.Dispose()
                Next

                For row = 0 To tb1.Rows.Count - 1
                    .Rows.Add()
                    .Rows(row).Height = 28
                    ' Running number starting at 1, independent of inspection_id.
                    .Rows(row).Cells(1).Value = row + 1
                    .Rows(row).Cells(2).Value = FormatDateTH(CDate(tb1.Rows(row)("appointment_date"))).ToString 'แสดงวันที่ไทย
                    .Rows(row).Cells(3).Value = tb1.Rows(row)("inspection_id").ToString
                    .Rows(row).Cells(4).Value = tb1.Rows(row)("PJ_Name").ToString
                    .Rows(row).Cells(5).Value = tb1.Rows(row)("H_Name").ToString & " " & tb1.Rows(row)("H_Detail").ToString
                    .Rows(row).Cells(6).Value = tb1.Rows(row)("owner_name").ToString
                    .Rows(row).Cells(7).Value = tb1.Rows(row)("checklist_name").ToString
                    .Rows(row).Cells(8).Value = tb1.Rows(row)("checklist_description").ToString
                    Try
                        ' Height is set before loading, so rows stay 100 pixels tall even when no
                        ' image is found; any exception other than WebException is swallowed by
                        ' the Catch below, leaving the image cell empty while the rest of the row
                        ' is still filled.
                        .Rows(row).Height = thumbnailHeight
                        Dim imagePath As String = tb1.Rows(row)("image_path").ToString

                        ' An empty setting selects local files: the stored relative path, with
                        ' forward slashes turned into backslashes, is resolved under D:\.
                        ' Otherwise the path is appended to baseUrl.
                        If My.Settings.Swicht_ConnectionString_Control = "" Then 'ใช้ ไฟล์ภายใน
                            ' อ่านภาพจาก Local Path
                            Dim fullPath As String = "D:\" & imagePath.Replace("/", "\")
                            If IO.File.Exists(fullPath) Then
                                Using fs As New IO.FileStream(fullPath, IO.FileMode.Open, IO.FileAccess.Read)
                                    Using original As Image = Image.FromStream(fs)
                                        ' New Bitmap(Image, Size) draws a scaled copy at exactly
                                        ' 180 by 100 regardless of aspect ratio, so the Using
                                        ' blocks can dispose the original and its stream while the
                                        ' copy stays in the cell.
                                        Dim thumb As New Bitmap(original, New Size(thumbnailWidth, thumbnailHeight))
                                        .Rows(row).Cells(9).Value = thumb
                                    End Using
                                End Using
                            Else
                                .Rows(row).Cells(9).Value = Nothing
                            End If

                        Else 'ใช้ ไฟล์ Server
                            ' The tick count makes each URL unique and NoCacheNoStore bypasses
                            ' caching, so an image replaced on the server is fetched fresh on
                            ' every load.
                            Dim updatedTicks As String = Date.Now.Ticks.ToString
                            Dim urlImage As String = baseUrl & tb1.Rows(row)("image_path").ToString & "?" & updatedTicks
                            ' ตรวจสอบว่า URL นี้มีรูปภาพอยู่หรือไม่
                            Dim request As System.Net.HttpWebRequest = System.Net.WebRequest.Create(urlImage)
                            request.Method = "HEAD" ' ใช้วิธี HEAD เพื่อตรวจสอบแค่หัวข้อ (ไม่ดาวน์โหลดข้อมูล)
                            request.CachePolicy = New System.Net.Cache.RequestCachePolicy(Net.Cache.RequestCacheLevel.NoCacheNoStore)

                            Try
                                ' The HEAD request checks existence without a body. HttpWebRequest
                                ' raises WebException for 4xx and 5xx statuses such as 404, so a
                                ' missing file normally lands in the Catch rather than the Else.
                                ' Only a 200 leads to the WebClient download.
                                Using response As System.Net.HttpWebResponse = request.GetResponse()
                                    If response.StatusCode = System.Net.HttpStatusCode.OK Then
                                        ' ถ้ามีรูปภาพให้ดาวน์โหลด
                                        Using wc As New Net.WebClient(), ms As New IO.MemoryStream(wc.DownloadData(urlImage))
                                            Using original As Image = Image.FromStream(ms)
                                                Dim thumb As New Bitmap(original, New Size(thumbnailWidth, thumbnailHeight))
                                                .Rows(row).Cells(9).Value = thumb
                                            End Using
                                        End Using
                                    Else
                                        ' ถ้าไม่มีไฟล์ให้เว้นว่างหรือแสดงภาพเริ่มต้น
                                        .Rows(row).Cells(9).Value = Nothing
                                    End If
                                End Using
                            Catch ex As Net.WebException
                                ' ถ้าเกิดข้อผิดพลาดในการตรวจสอบ ให้เว้นว่าง
                                .Rows(row).Cells(9).Value = Nothing
                            End Try

                        End If

                    Catch ex As Exception
                    End Try
                    .Rows(row).Cells(10).Value = tb1.Rows(row)("inspector_name").ToString
                    .Rows(row).Cells(11).Value = tb1.Rows(row)("remarks").ToString
                    .Rows(row).Cells(12).Value = tb1.Rows(row)("checklist_status").ToString

                    ' Appointment styling applies only to inspections not yet passed; passed rows
                    ' leave column 13 empty.
                    If tb1.Rows(row)("checklist_status").ToString <> "ผ่านการตรวจสอบ" Then
                        If Not IsDBNull(tb1.Rows(row)("DaysUntilAppointment")) Then
                            ' คำนวณจำนวนวัน
                            Dim days As Integer = Convert.ToInt32(tb1.Rows(row)("DaysUntilAppointment"))
                            Dim Cell_Black As New DataGridViewTextBoxCell
                            Cell_Black.Value = tb1.Rows(row)("appointment_date").ToString
                            If days < 0 Then
                                ' วันที่ผ่านไปแล้ว
                                .Rows(row).Cells(13) = Cell_Black : If .Rows(row).Cells.Count > .Rows(row).DataGridView.ColumnCount Then .Rows(row).Cells.RemoveAt(14)
                                .Rows(row).Cells(13).Style.ForeColor = Color.Gray
                            ElseIf days <= 3 Then
                                ' ตัวเลือกที่เหลือไม่เกิน 3 วัน ให้แสดงเป็นลิงค์สีฟ้า
                                Dim linkCell As New DataGridViewLinkCell
                                linkCell.Value = tb1.Rows(row)("appointment_date").ToString
                                linkCell.LinkBehavior = LinkBehavior.NeverUnderline
                                linkCell.LinkColor = Color.Blue
                                linkCell.VisitedLinkColor = Color.Blue
                                .Rows(row).Cells(13) = linkCell : If .Rows(row).Cells.Count > .Rows(row).DataGridView.ColumnCount Then .Rows(row).Cells.RemoveAt(14)
                                .Rows(row).Cells(13).Style.BackColor = Color.LightPink
                            Else
                                ' วันที่ยังเหลือมากกว่า 3 วัน
                                .Rows(row).Cells(13) = Cell_Black : If .Rows(row).Cells.Count > .Rows(row).DataGridView.ColumnCount Then .Rows(row).Cells.RemoveAt(14)
                                .Rows(row).Cells(13).Style.ForeColor = Color.Black
                            End If
                        End If
                        ' Replaces the raw value placed on the new cell with the Thai-formatted
                        ' appointment date.
                        .Rows(row).Cells(13).Value = FormatDateTH(CDate(tb1.Rows(row)("appointment_date"))).ToString 'แสดงวันที่ไทย
                    End If

                Next
            End With
            skip_next_activation = False


        Catch ex As Exception
            skip_next_activation = True
            msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' e.RowIndex is -1 for header clicks; Rows(-1) throws and the empty Catch absorbs it.
    ''' MousePosition is in screen coordinates, so the menus open at the pointer.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            With DataGridView1
                Dim point As Point = New Point(MousePosition.X, MousePosition.Y)

                ' The "..." column is matched by header text, not by index; the id stored here
                ' outlives the menu and is what its commands act on.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    inspection_id = .Rows(e.RowIndex).Cells(3).Value
                    ' In VB, Nothing compares equal to "", so a row with an empty id cell shows no
                    ' menu.
                    If .Rows(e.RowIndex).Cells(3).Value <> "" Then
                        ContextMenuStrip1.Show(point)
                    End If
                End If

                If e.ColumnIndex = 13 AndAlso e.RowIndex >= 0 Then  ' ตรวจสอบ Cell Link เท่านั้น
                    ' ตรวจสอบว่าเซลล์ที่คลิกเป็น DataGridViewLinkCell หรือไม่
                    Dim clickedCell As DataGridViewCell = .Rows(e.RowIndex).Cells(e.ColumnIndex)
                    ' Only cells replaced by a DataGridViewLinkCell in Get_Data_To_GridView1,
                    ' meaning unfinished inspections due within three days, open
                    ' ContextMenuStrip2.
                    If TypeOf clickedCell Is DataGridViewLinkCell Then
                        ContextMenuStrip2.Show(point)
                    End If
                End If

            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btn_Line_Post_Click(sender As Object, e As EventArgs) Handles btn_Line_Post.Click
        ' The report form receives this list's current date range; ShowDialog keeps this handler
        ' waiting until that form closes.
        With frm_inspection_LinePost
            .DateTimePicker1.Value = DateTimePicker1.Value
            .DateTimePicker2.Value = DateTimePicker2.Value
            .ShowDialog()
        End With
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Both items are reset to disabled with the restricted label on every opening and then
        ' re-enabled per permission, so their state reflects the current check rather than an
        ' earlier opening.
        Btn_Edit.Text = "2. แก้ไขใบตรวจ(จำกัดสิทธิ์)" ' chk_64
        Btn_Delete.Text = "3. ลบข้อมูล(จำกัดสิทธิ์)" 'chk_65
        Btn_Edit.Enabled = False
        Btn_Delete.Enabled = False
        If M_permiss.HasPermission("chk_64") Then
            Btn_Edit.Enabled = True
            Btn_Edit.Text = "2. แก้ไขใบตรวจ"
        End If
        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Text = "3. ลบข้อมูล"
            Btn_Delete.Enabled = True
        End If
    End Sub

    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        Cursor.Current = Cursors.WaitCursor
        With frm_Home_inspection
            ' Loads the full record for the stored id; the code reads Rows(0) without checking, so
            ' an empty result throws here.
            Dim u_Name As String = "Ti.inspection_id = '" & Replace(inspection_id, "'", "''") & "'"

            Sql = String.Format("SELECT Ti.inspection_id, Ti.H_ID, Ti.owner_name, 
                Ti.location, Ti.inspector_name, Ti.inspection_date, 
                Ti.appointment_date, Ti.remarks, Ti.checklist_name, 
                Ti.checklist_description, Ti.checklist_status, Ti.created_at,
                Th.H_Name,Th.H_Detail,Tpj.PJ_Name
                FROM dbo.TB_Home_inspection AS Ti 
                INNER JOIN TB_Home Th ON Ti.H_ID=Th.H_ID
                INNER JOIN TB_Project Tpj ON Th.PJ_ID=Tpj.PJ_ID WHERE {0}", u_Name)
            Dim tb1 As DataTable = cmd_excuteTeDataTable()

            .Lbl_Home_ID.Text = tb1.Rows(0)("H_ID").ToString
            .Txt_inspection_id.Text = tb1.Rows(0)("inspection_id").ToString
            .Txt_inspection_id.Enabled = False
            .txt_owner_name.Text = tb1.Rows(0)("owner_name").ToString
            ' Dates pass through ToString and back through CDate, so they are parsed in the
            ' current culture.
            .DateTimePicker1_inspection.Value = CDate(tb1.Rows(0)("inspection_date").ToString)
            .DateTimePicker2_appointment_date.Value = CDate(tb1.Rows(0)("appointment_date").ToString)
            .txt_ProjectName.Text = tb1.Rows(0)("PJ_Name").ToString
            .txt_HomeName.Text = tb1.Rows(0)("H_Name").ToString
            .txt_HomeAdd.Text = tb1.Rows(0)("location").ToString
            .txt_checklist_description.Text = tb1.Rows(0)("checklist_description").ToString
            .txt_remarks.Text = tb1.Rows(0)("remarks").ToString

            '==================================Project_items================================================
            Sql = "SELECT DISTINCT checklist_name FROM TB_Home_inspection ORDER BY checklist_name"
            Dim existingItems As New List(Of String)
            ' The three built-in checklist names below are appended only when existingItems does
            ' not already contain them, so none appears twice.
            cmd_excuteComboBoxAndListBox_existingItems(.Combo_checklist_name, existingItems)

            Dim itemsToAdd As String() = {
            "สีภายนอก",
            "ระบบไฟฟ้า",
            "ระบบน้ำ"
            }
            For Each item As String In itemsToAdd
                If Not existingItems.Contains(item) Then
                    .Combo_checklist_name.Items.Add(item)
                End If
            Next
            .Combo_checklist_name.Text = tb1.Rows(0)("checklist_name").ToString

            '==================================Project_items================================================
            Sql = "SELECT DISTINCT CONCAT_WS(' ', FirstName, LastName) AS FullName FROM tb_User_Account ORDER BY FullName ASC"
            cmd_excuteComboBoxAndListBox(.Combo_inspector_name)
            .Combo_inspector_name.Text = tb1.Rows(0)("inspector_name").ToString

            '==================================Project_items สถานะตรวจสอบ================================================
            Dim checklist_status As String() = {
                "ผ่านการตรวจสอบ",
                "ไม่ผ่านการตรวจสอบ",
                "รอแก้ไข"
            }
            ' The edit form's status list has no all entry, so an edited record can only take one
            ' of the three real statuses.
            .Combo_checklist_status.Items.Clear()
            For Each items In checklist_status
                .Combo_checklist_status.Items.Add(items)
            Next
            .Combo_checklist_status.Text = tb1.Rows(0)("checklist_status").ToString
            .Get_image_Name()

            ' The red label marks the shared entry form as editing an existing record, and
            ' Txt_inspection_id was disabled above so the key cannot be changed.
            .Btn_Save.Text = "แก้ไขข้อมูล"
            .Btn_Save.ForeColor = Color.Red
            .Check_status_visble_apponitment()
            .Get_image_Name()
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If confirm("คุณต้องลบรายการเลขที่ (" & inspection_id & ") ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Dim delete_count As Integer = 0 'ตัวนับในการลบรูป'
        ' Image files are removed first, while their paths can still be read from
        ' TB_Home_inspection_images.
        Sql = String.Format("select inspection_id,image_path from TB_Home_inspection_images WHERE inspection_id='" & Replace(inspection_id, "'", "''") & "'")
        Dim dt As DataTable = cmd_excutedatatable()
        If dt.Rows.Count > 0 Then
            For i = 0 To dt.Rows.Count - 1
                Dim imageUrl As String = dt(i)("image_path").ToString
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    ' ลบภาพใน Local Path
                    If DeleteImageMediaFile_Local(imageUrl, Nothing) = True Then
                        delete_count += 1
                    Else
                        msg_confirm("ไม่สามารถลบรูปภาพได้ !", "แจ้งเตือน")
                    End If
                Else
                    ' ลบภาพใน Server Path เรียก API
                    If DeleteImage_Server(imageUrl) = True Then
                        delete_count += 1
                    Else
                        msg_confirm("ไม่สามารถลบรูปภาพได้ !", "แจ้งเตือน")
                    End If
                End If
            Next

        End If

        ' Row deletion goes ahead when at least one file was removed or the inspection had no
        ' images. For example, three images with one failure give delete_count = 2, so all three
        ' image rows and the inspection are deleted; three failures stop everything after three
        ' messages. Image rows are deleted before the TB_Home_inspection row they refer to.
        If delete_count > 0 OrElse dt.Rows.Count = 0 Then
            Sql = "delete from TB_Home_inspection_images where inspection_id='" & Replace(inspection_id, "'", "''") & "'"
            cmd_excuteNonquery()
            Sql = "delete from TB_Home_inspection where inspection_id='" & Replace(inspection_id, "'", "''") & "'"
            ' Zero affected rows means no inspection matched the id; otherwise the grid reloads
            ' before the success message.
            If cmd_excuteNonquery() = 0 Then
                msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                Exit Sub
            Else
                PlaySoundEffect_Delete()
                Get_Data_To_GridView1()
                msg_ok("ลบข้อมูล (" & inspection_id & ") สำเร็จ", "สำเร็จ")
            End If
        End If

    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        ' Same filters as Get_Data_To_GridView1, but written against the base tables through the
        ' Ti, Tpj and Th aliases, since this query has no Bil CTE.
        Dim date_start As String = "Ti.inspection_date BETWEEN '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "'"
        Dim ProjectNameText As String = ""
        If Not String.IsNullOrEmpty(Combo_ProjectName.Text) AndAlso Combo_ProjectName.Text <> "ทั้งหมด" Then
            ProjectNameText = "AND Tpj.PJ_Name= '" & Combo_ProjectName.Text.Replace("'", "''") & "'"
        End If

        Dim checklist_statusText As String = ""
        If Not String.IsNullOrEmpty(Combo_checklist_status.Text) AndAlso Combo_checklist_status.Text <> "ทั้งหมด" Then
            checklist_statusText = "AND Ti.checklist_status='" & Combo_checklist_status.Text.Replace("'", "''") & "'"
        End If


        Dim H_name As String = ""
        If Not String.IsNullOrEmpty(Combo_HomeName.Text) AndAlso Combo_HomeName.Text <> "ทั้งหมด" Then
            H_name = "AND Th.H_Name='" & Combo_HomeName.Text.Replace("'", "''") & "'"
        End If

        Dim bsSource As Telerik.Reporting.SqlDataSource
        Dim report2 As Report_inspection_List
        Dim strUrlView As String = ""
        ' The prefix that turns a stored relative image path into a full location for the report.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            strUrlView = "D:\"
        Else
            strUrlView = baseUrl & "/"
        End If

        ' image_full_url is built in SQL as prefix + path + "?t=" + the server time in style 121,
        ' and {0} takes the path expression chosen by the same setting. Local paths get
        ' backslashes, and inspections without an image get the bare prefix plus the query string.
        ' Passed inspections get an empty appointment_dateTH.
        Sql = String.Format("WITH Image_Last AS ( 
                SELECT img1.inspection_id, img1.image_path, img1.uploaded_at
                FROM TB_Home_inspection_images img1
                INNER JOIN (
                    SELECT inspection_id, MAX(uploaded_at) AS latest_upload
                    FROM TB_Home_inspection_images
                    GROUP BY inspection_id
                ) img2 
                ON img1.inspection_id = img2.inspection_id AND img1.uploaded_at = img2.latest_upload
            )

            SELECT  
            Ti.inspection_id, Ti.H_ID, Ti.owner_name, 
            Ti.location, Ti.inspector_name, Ti.inspection_date, 
            Ti.appointment_date, Ti.remarks, Ti.checklist_name, 
            Ti.checklist_description, Ti.checklist_status, Ti.created_at,
            '" & strUrlView & "' + 
            {0} + 
            '?t=' + CONVERT(VARCHAR, GETDATE(), 121) AS image_full_url,  
            Th.H_Name, Th.H_Detail, Tpj.PJ_Name,
            FORMAT(Ti.inspection_date, 'dd MMM yy', 'TH') AS inspection_dateTH,
            CASE 
               WHEN Ti.checklist_status = 'ผ่านการตรวจสอบ' THEN '' 
               ELSE FORMAT(Ti.appointment_date, 'dd MMM yy', 'TH') 
            END AS appointment_dateTH
        FROM dbo.TB_Home_inspection AS Ti 
        LEFT JOIN Image_Last img ON Ti.inspection_id = img.inspection_id
        INNER JOIN TB_Home Th ON Ti.H_ID = Th.H_ID
        INNER JOIN TB_Project Tpj ON Th.PJ_ID = Tpj.PJ_ID
        WHERE {1} {2} {3} {4}", If(My.Settings.Swicht_ConnectionString_Control = "", "REPLACE(COALESCE(img.image_path, ''), '/', '\')", "COALESCE(img.image_path, '')"), date_start, ProjectNameText, checklist_statusText, H_name)

        report2 = New Report_inspection_List
        bsSource = New Telerik.Reporting.SqlDataSource

        ' The report reads through its own connection string, picked by the same setting, rather
        ' than through the cmd_ helpers. SelectCommand takes the current text of Sql, so
        ' reassigning Sql for the shop query below leaves it unchanged.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            bsSource.ConnectionString = Cn_Report
            bsSource.SelectCommand = Sql
        Else
            bsSource.ConnectionString = Cn_Report2
            bsSource.SelectCommand = Sql
        End If

        '============ชื่อร้าน================
        Sql = String.Format("select * from tb_Shop")
        ' The report header uses the first tb_Shop row.
        Dim tb5 As DataTable = cmd_excuteTeDataTable()

        report2.txt_shop_name.Value = tb5.Rows(0)("Shop_Name").ToString
        report2.txt_shop_add.Value = tb5.Rows(0)("Shop_Address").ToString & " " & tb5.Rows(0)("Shop_Address2").ToString & " " & tb5.Rows(0)("Shop_Phone").ToString

        '============โลโก้================'
        Dim imgData() As Byte
        ' Any failure reading or decoding the logo, such as a null Pic, is ignored and the report
        ' prints without it. The MemoryStream is left open, which Image.FromStream needs for as
        ' long as the image is used.
        Try
            imgData = tb5.Rows(0)("Pic")
            Dim ms As New System.IO.MemoryStream(imgData)
            Dim img_logo As Image = Image.FromStream(ms)
            report2.PictureBox1.Value = img_logo
        Catch ex As Exception
        End Try

        report2.Txt_From_Day.Value = FormatDateTH(DateTimePicker1.Value) & " ถึง " & FormatDateTH(DateTimePicker2.Value)
        report2.DataSource = bsSource

        With frm_Repot_Print_Preview
            .ReportViewer_PrintPreview.ReportSource = report2
            .ReportViewer_PrintPreview.RefreshReport()
            .ShowDialog()
        End With
    End Sub

    Private Sub btn_print_bil_Click(sender As Object, e As EventArgs) Handles btn_print_bil.Click
        ' An unset id is Nothing, which also equals "" here, so no bill prints until a row has
        ' been picked through the "..." column.
        If inspection_id <> "" Then
            Fuc_Print_inspection(inspection_id)
        End If
    End Sub
End Class
