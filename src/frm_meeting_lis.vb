' Lists meetings whose date falls in a chosen range and whose division or topic contains the
' search text in DataGridView1, and shows the follow-up items of a selected meeting in
' DataGridView2, where the user can add, edit, delete and print them. Clicking a row in
' DataGridView1 copies its id, date, division and topic into form fields. Later saves, deletes,
' detail reloads and the single-meeting report all read those fields, so a row must be clicked
' first. Two floating DateTimePickers cover the date cells while editing and write the chosen date
' back to the cell remembered when they opened. Saving details deletes every stored item of the
' meeting and reinserts the grid rows.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing
Imports System.IO

Public Class frm_meeting_lis
    ''' <summary>
    ''' dtp1 is added to DataGridView1's Controls in Load, so its Location is in grid coordinates,
    ''' the same space GetCellDisplayRectangle returns.
    ''' </summary>
    Dim dtp1 As New DateTimePicker()
    Dim dtp2 As New DateTimePicker()
    ''' <summary>
    ''' These hold the cell a picker is editing. They are set in CellClick and read in CloseUp, and
    ''' they keep their value after the picker closes.
    ''' </summary>
    Dim currentCell_1 As DataGridViewCell = Nothing
    Dim currentCell_2 As DataGridViewCell = Nothing
    Dim rect As Rectangle
    ''' <summary>
    ''' These are copied from the clicked DataGridView1 row and shared by insert_update,
    ''' Btn_Delete_Click, Get_Data_To_GridView2 and Print_priview. On a row added by ad_Newrow1,
    ''' cell 2 is never set, so Meet_id becomes Nothing, which VB's = "" test treats as empty.
    ''' </summary>
    Dim Meet_id As String
    Dim Meet_date As String
    Dim Meet_division As String
    Dim Meet_topic As String
    ''' <summary>
    ''' This is the item text of the clicked DataGridView2 row. It is empty for rows made by
    ''' ad_Newrow2, and btn_delete_datagrid2_Click uses that to tell unsaved rows from stored ones.
    ''' </summary>
    Dim Meet_1 As String

    Private Sub frm_meeting_lis_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The range pickers are set before the first load because Get_Data_To_GridView1 at the end
        ' of Load reads them for its query.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect 'เลือกทั้งแถว

            ' Column 1 receives the running row number (i + 1) in every fill routine.
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            ' Column 2 carries Meet_id; it is hidden but still read by CellClick.
            .Columns(2).Visible = False

        End With

        ' เพิ่ม DateTimePicker ที่ DataGridView1
        With DataGridView1
            .Controls.Add(dtp1)
            dtp1.Format = DateTimePickerFormat.Custom
            dtp1.CustomFormat = "dd/MM/yyyy" ' ตั้งรูปแบบวันที่ วัน/เดือน/ปี
            dtp1.Visible = False ' ซ่อนตอนแรก
            ' CloseUp fires once when the drop-down closes, so the cell is written only after the
            ' user finishes choosing, not on every value change.
            AddHandler dtp1.CloseUp, AddressOf dtp1_CloseUp
        End With

        ' เพิ่ม DateTimePicker ที่ DataGridView2
        With DataGridView2
            .Controls.Add(dtp2)
            dtp2.Format = DateTimePickerFormat.Custom
            dtp2.CustomFormat = "dd/MM/yyyy" ' ตั้งรูปแบบวันที่ วัน/เดือน/ปี
            dtp2.Visible = False ' ซ่อนตอนแรก
            AddHandler dtp2.CloseUp, AddressOf dtp2_CloseUp
        End With
        With DataGridView2
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Cell selection lets single cells be edited; wrapping works with the 40-pixel row
            ' height that ad_Newrow2 and the loader set.
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True


            .Columns(0).Width = 50
            .Columns(1).Width = 50
        End With
        ' The first load runs after both grids and pickers are configured, because filling rows
        ' relies on the column widths and row heights set above.
        Get_Data_To_GridView1()


    End Sub

    ''' <summary>
    ''' The picked date is written as dd/MM/yyyy text. insert_update and the detail save later turn
    ''' that text back into a date with CDate.
    ''' </summary>
    Private Sub dtp1_CloseUp(sender As Object, e As EventArgs)
        ' เมื่อเลือกวันที่ใน DateTimePicker 1 เสร็จ
        If currentCell_1 IsNot Nothing Then
            ' ใส่ค่าวันที่ในรูปแบบ dd/MM/yyyy ลงใน DataGridView
            currentCell_1.Value = dtp1.Value.ToString("dd/MM/yyyy")
        End If
        dtp1.Visible = False ' ซ่อน DateTimePicker เมื่อไม่ได้ใช้งาน
    End Sub

    Private Sub dtp2_CloseUp(sender As Object, e As EventArgs)
        ' เมื่อเลือกวันที่ใน DateTimePicker 2 เสร็จ
        If currentCell_2 IsNot Nothing Then
            ' ใส่ค่าวันที่ในรูปแบบ dd/MM/yyyy ลงใน DataGridView
            currentCell_2.Value = dtp2.Value.ToString("dd/MM/yyyy")
        End If
        dtp2.Visible = False ' ซ่อน DateTimePicker เมื่อไม่ได้ใช้งาน
    End Sub

    ''' <summary>
    ''' Clicks are dispatched by the column header text. Header clicks (row -1) and row-header
    ''' clicks (column -1) are ignored.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim nRow As Integer = .Rows.Count ' จำนวนแถวใน datagridview
                ' The four fields are re-read on every click, before the branch. Clicking the save
                ' column after editing other cells therefore validates and saves the current cell
                ' text.
                Meet_id = .Rows(e.RowIndex).Cells(2).Value
                Meet_date = .Rows(e.RowIndex).Cells(3).Value
                Meet_division = .Rows(e.RowIndex).Cells(4).Value
                Meet_topic = .Rows(e.RowIndex).Cells(5).Value


                ' The add column appends a blank row whose id is empty, so saving that row inserts
                ' a new meeting.
                If .Columns(e.ColumnIndex).HeaderText = "เพิ่ม" Then
                    ad_Newrow1()
                ElseIf .Columns(e.ColumnIndex).HeaderText = "วันที่ประชุม" Then


                    ' คำนวณตำแหน่งของ Cell
                    Dim rect As Rectangle = .GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)

                    ' ปรับขนาดและตำแหน่งของ DateTimePicker ให้พอดีกับ Cell
                    dtp1.Size = New Size(rect.Width, rect.Height)
                    ' GetCellDisplayRectangle with cutOverflow True gives the visible part of the
                    ' cell, so the picker covers exactly what the user sees even when the cell is
                    ' partly scrolled out.
                    dtp1.Location = New Point(rect.X, rect.Y)
                    dtp1.Visible = True

                    ' ตั้งค่า currentCell เป็น cell ปัจจุบัน
                    currentCell_1 = .Rows(e.RowIndex).Cells(e.ColumnIndex)

                    ' ถ้าค่าใน cell เป็น DateTime ให้แปลงค่า
                    If currentCell_1.Value IsNot Nothing AndAlso Not IsDBNull(currentCell_1.Value) Then
                        ' Loaded rows hold text such as "05 Mar 24" from Get_Data_To_GridView1,
                        ' which Convert.ToDateTime parses using the current culture.
                        dtp1.Value = Convert.ToDateTime(currentCell_1.Value)
                    Else
                        dtp1.Value = DateTime.Today ' ถ้าค่าเป็นว่างหรือ DBNull ให้ใช้วันที่ปัจจุบัน
                    End If

                ' The save column reloads this meeting's items first, then requires date, division
                ' and topic in that order, stopping at the first empty one. It then either offers
                ' the menu for an existing meeting or inserts a new one.
                ElseIf .Columns(e.ColumnIndex).HeaderText = "บันทึก" Then
                    Get_Data_To_GridView2()
                    If String.IsNullOrEmpty(Meet_date) Then
                        M_cd.msg_confirm("กรุณาระบุวันที่ ! ", "แจ้งเตือน")
                        Exit Sub
                    End If
                    If String.IsNullOrEmpty(Meet_division) Then
                        M_cd.msg_confirm("กรุณาระบุแผนก/ฝ่าย ! ", "แจ้งเตือน")
                        Exit Sub
                    End If
                    If String.IsNullOrEmpty(Meet_topic) Then
                        M_cd.msg_confirm("กรุณาระบุหัวข้อการประชุม ! ", "แจ้งเตือน")
                        Exit Sub
                    End If
                    ' A count above zero means the row's id is already stored. For a new row,
                    ' Meet_id is empty and the count is zero.
                    M_cd.Sql = "select count (*) from TB_Meeting Where Meet_id='" & Meet_id & "'"
                    If M_cd.cmd_excuteScalar() > 0 Then

                        Dim p As System.Drawing.Point
                        p = New System.Drawing.Point(MousePosition.X, MousePosition.Y)
                        ' MousePosition is in screen coordinates, which
                        ' ContextMenuStrip.Show(Point) expects, so the menu opens under the
                        ' pointer. Its items then act on the fields captured above.
                        Me.ContextMenuStrip1.Show(p)
                    Else
                        If M_cd.confirm("คุณต้องการบันทึกหัวข้อการประชุม ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                        insert_update()
                    End If

                Else
                    ' Any other column hides the picker and shows the clicked meeting's items.
                    dtp1.Visible = False ' ซ่อน DateTimePicker 
                    Get_Data_To_GridView2()
                End If
            End With
        End If
    End Sub

    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView2
                Dim nRow As Integer = .Rows.Count ' จำนวนแถวใน datagridview
                ' Meet_1 is captured before the branch, so the delete button always targets the
                ' last clicked item row.
                Meet_1 = .Rows(e.RowIndex).Cells(2).Value
                If .Columns(e.ColumnIndex).HeaderText = "เพิ่ม" Then

                    Dim p As System.Drawing.Point
                    p = New System.Drawing.Point(MousePosition.X, MousePosition.Y)
                    Me.ContextMenuStrip2.Show(p)

                ElseIf .Columns(e.ColumnIndex).HeaderText = "วันที่กำหนดเสร็จ" Then
                    ' คำนวณตำแหน่งของ Cell
                    Dim rect As Rectangle = .GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)

                    ' ปรับขนาดและตำแหน่งของ DateTimePicker ให้พอดีกับ Cell
                    dtp2.Size = New Size(rect.Width, rect.Height)
                    dtp2.Location = New Point(rect.X, rect.Y)
                    dtp2.Visible = True

                    ' ตั้งค่า currentCell เป็น cell ปัจจุบัน
                    currentCell_2 = .Rows(e.RowIndex).Cells(e.ColumnIndex)
                    ' Stored dates arrive as "dd MMM yy" text and picker dates as dd/MM/yyyy. Both
                    ' go through TryParse, and blank or unparseable text falls back to today.
                    Dim cellValue = currentCell_2.Value

                    If cellValue IsNot Nothing AndAlso Not IsDBNull(cellValue) AndAlso Not String.IsNullOrWhiteSpace(cellValue.ToString()) Then
                        Dim dateValue As DateTime
                        If DateTime.TryParse(cellValue.ToString(), dateValue) Then
                            ' หากค่าสามารถแปลงเป็น DateTime ได้
                            dtp2.Value = dateValue
                        Else
                            ' แสดงค่าวันปัจจุบันถ้าค่าก่อนหน้าไม่ใช่ DateTime ที่ถูกต้อง
                            dtp2.Value = DateTime.Today
                        End If
                    Else
                        ' แสดงค่าวันปัจจุบันเมื่อค่าใน cell เป็น Nothing หรือ DBNull หรือไม่ใช่ DateTime
                        dtp2.Value = DateTime.Today
                    End If
                Else
                    ' Clicking any other column hides the picker without writing, so an open
                    ' picker never lingers over the wrong cell.
                    dtp2.Visible = False ' ซ่อน DateTimePicker 

                End If


            End With
        End If
    End Sub

    Private Sub btn_ad_Click(sender As Object, e As EventArgs) Handles btn_ad.Click
        ad_Newrow2()
    End Sub

    Private Sub btn_delete_datagrid2_Click(sender As Object, e As EventArgs) Handles btn_delete_datagrid2.Click
        ' An empty Meet_1 means the row exists only in the grid, so it is removed locally without
        ' touching the database.
        If Meet_1 = "" Then
            With DataGridView2
                Dim nRow As Integer = .Rows.Count ' จำนวนแถวใน datagridview
                ' With one row or none nothing is removed, so the grid keeps at least one entry
                ' row.
                If nRow <= 1 Then
                ElseIf nRow > 1 Then
                    .Rows.RemoveAt(.CurrentRow.Index) ' ลบข้อมูลที่เลือก
                    For i As Integer = 0 To .Rows.Count - 1
                        ' Rows are renumbered after removal. With three rows, removing the second
                        ' leaves numbers 1 and 2.
                        .Rows(i).Cells(1).Value = i + 1 ' อัปเดตลำดับใหม่
                    Next
                End If
            End With
        Else
            If M_cd.confirm("คุณต้องการลบแนวทางแก้ไข (" & Meet_1 & ") " & vbCrLf & vbCrLf & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            ' The stored item is matched by meeting id and exact item text, with quotes doubled.
            ' Every item of that meeting with the same text is deleted.
            M_cd.Sql = "delete from TB_Meeting_sub where Meet_id = '" & Meet_id & "' AND Meet_1 = '" & Replace(Meet_1, "'", "''") & "'"
            Dim result As Integer = M_cd.cmd_excuteNonquery()
            ' When zero rows are affected, the grid is left as it was and an error is shown.
            If result = 0 Then
                M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
                Exit Sub
            Else
                Get_Data_To_GridView2()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The delete item is reset to disabled and relabelled on every opening, then enabled only when
    ''' the "chk_65" permission check passes. This way a previous state never carries over.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Btn_Delete.Enabled = False
        Btn_Delete.Text = "3. ลบรายการประชุม" & "(จำกัดสิทธิ์)"

        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "3. ลบรายการประชุมออก"
        End If
    End Sub
    ''' <summary>
    ''' This prints only the meeting held in Meet_id, through Print_priview.
    ''' </summary>
    Private Sub Btn_Print_salary_Click(sender As Object, e As EventArgs) Handles Btn_Print_salary.Click
        Print_priview()
    End Sub

    ''' <summary>
    ''' The menu opens only for meetings that already exist, so Meet_id is set here and
    ''' insert_update takes its update path.
    ''' </summary>
    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        If M_cd.confirm("คุณต้องการแก้ไขหัวข้อการประชุม ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        insert_update()
    End Sub

    ''' <summary>
    ''' The meeting row is deleted first. Only if that affects a row are its items deleted, with any
    ''' error there ignored. Both grids are then reloaded.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If M_cd.confirm("คุณต้องการลบข้อมูลการประชุม (" & Meet_topic & ") " & vbCrLf & vbCrLf & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        M_cd.Sql = "delete from TB_Meeting where Meet_id = '" & Meet_id & "'"
        Dim result As Integer = M_cd.cmd_excuteNonquery()
        If result = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        Else
            Try
                M_cd.Sql = "delete from TB_Meeting_sub where Meet_id = '" & Meet_id & "'"
                M_cd.cmd_excuteNonquery()
            Catch ex As Exception

            End Try

            ' After the reload, Meet_id still holds the deleted id, so Get_Data_To_GridView2 finds
            ' no items and adds one blank entry row.
            Get_Data_To_GridView1()
            Get_Data_To_GridView2()
            M_cd.msg_ok("ลบข้อมูลการประชุมสำเร็จ", "สำเร็จ")
        End If
    End Sub

    ''' <summary>
    ''' The new row's index equals the old row count. With four rows, it goes to index 4 and is
    ''' numbered 5. The date cell is left empty, so saving it first asks for a date.
    ''' </summary>
    Private Sub ad_Newrow1()
        With DataGridView1
            Dim nRow As Integer = .Rows.Count
            .Rows.Add()
            .Rows(nRow).Height = 28   ' ขนาดความสูงแถว
            .Rows(nRow).Cells(1).Value = nRow + 1

            ' Cell 2, the hidden id cell, is shaded but left without a value. That keeps Meet_id
            ' empty when this row is clicked.
            .Rows(nRow).Cells(2).Style.BackColor = Color.LightGray
            .Rows(nRow).Cells(4).Value = ""
            .Rows(nRow).Cells(5).Value = ""
            .Rows(nRow).Cells(6).Value = ""
        End With
    End Sub

    ''' <summary>
    ''' This appends an unsaved item row. Its empty item text marks it as local for the delete
    ''' button, and its status combo starts at the in-progress choice, one of the two status items.
    ''' </summary>
    Private Sub ad_Newrow2()
        With DataGridView2
            Dim nRow As Integer = .Rows.Count
            .Rows.Add()
            .Rows(nRow).Height = 40   ' ขนาดความสูงแถว
            .Rows(nRow).Cells(1).Value = nRow + 1

            .Rows(nRow).Cells(2).Value = ""
            .Rows(nRow).Cells(3).Value = ""
            .Rows(nRow).Cells(4).Value = ""

            ' สร้าง ComboBoxCell เพื่อเพิ่มรายการใน ComboBox
            Dim cb As New DataGridViewComboBoxCell()
            cb.FlatStyle = FlatStyle.Flat
            cb.Value = "กำลังดำเนินการ"
            cb.Items.Add("กำลังดำเนินการ")
            cb.Items.Add("ดำเนินการสำเร็จ")

            ' ใส่ ComboBoxCell ลงใน DataGridView
            .Item(5, nRow) = cb

        End With
    End Sub

    ''' <summary>
    ''' An empty Meet_id inserts a new meeting; otherwise the row with that id is updated. On
    ''' success the meeting list is reloaded. When zero rows are affected, a warning is shown and
    ''' the list stays as it was.
    ''' </summary>
    Private Sub insert_update()
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        M_cd.connect()
        If Meet_id = "" Then 'บันทึกหัวข้อ
            M_cd.Sql = "insert into TB_Meeting (Meet_date,Meet_division,Meet_topic) values(@Meet_date,@Meet_division,@Meet_topic)"
            ' An empty connection setting selects Cn, anything else Cn2. The same choice is
            ' repeated in the detail save and in both report methods.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            ' Meet_date is cell text, either "dd MMM yy" from a load or dd/MM/yyyy from the
            ' picker. CDate parses it before GetdateStart is applied.
            M_cd.cmd.Parameters.AddWithValue("Meet_date", (M_gn.GetdateStart(CDate(Meet_date))))
            M_cd.cmd.Parameters.AddWithValue("Meet_division", Meet_division)
            M_cd.cmd.Parameters.AddWithValue("Meet_topic", Meet_topic)

            Dim result As Integer = M_cd.cmd.ExecuteNonQuery()
            If result = 0 Then
                M_cd.msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
                Exit Sub
            Else
                Get_Data_To_GridView1()
                M_cd.msg_ok("บันทึกหัวข้อการประชุมสำเร็จ", "สำเร็จ")
            End If
        Else 'อัพเดทหัวข้อ
            M_cd.Sql = "update TB_Meeting set Meet_date=@Meet_date,Meet_division=@Meet_division,Meet_topic=@Meet_topic where Meet_id=@Meet_id"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("Meet_id", Meet_id)
            M_cd.cmd.Parameters.AddWithValue("Meet_date", (M_gn.GetdateStart(CDate(Meet_date))))
            M_cd.cmd.Parameters.AddWithValue("Meet_division", Meet_division)
            M_cd.cmd.Parameters.AddWithValue("Meet_topic", Meet_topic)
            Dim result As Integer = M_cd.cmd.ExecuteNonQuery()
            If result = 0 Then
                M_cd.msg_confirm("อัพเดทไม่สำเร็จ", "แจ้งเตือน")
                Exit Sub
            Else
                Get_Data_To_GridView1()
                M_cd.msg_ok("อัพเดทหัวข้อการประชุมสำเร็จ", "สำเร็จ")
            End If


        End If
    End Sub


    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        ' Chr(13) is Enter; marking it handled keeps the key from being processed further by the
        ' text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Get_Data_To_GridView1()
        End If
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub
    ''' <summary>
    ''' The WHERE clause is two groups joined by OR. Because AND binds tighter, a row matches when
    ''' its date is in range and either its division or its topic contains the search text. Empty
    ''' text gives '%%', which matches any non-null value. Results are sorted by date.
    ''' </summary>
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            With DataGridView1
                M_cd.Sql = ("select * from TB_Meeting " &
                                         "Where Meet_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' " &
                                         "AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND Meet_division Like '%" & Replace(Txt_Search.Text, "'", "''") & "%' " &
                                         "OR Meet_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' " &
                                         "AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND Meet_topic Like '%" & Replace(Txt_Search.Text, "'", "''") & "%' " &
                                         "ORDER BY Meet_date ASC")

                ' The grid is cleared only after the query returns, so a failing query leaves the
                ' old rows in place and shows the error message.
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    ' ลูปรอบบน Sql สูงสุด(hat) ถ้าข้อมุลไม่ถึงจะไม่ลูป
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 28   ' ขนาดความสูงแถว
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = dt.Rows(i)("Meet_id").ToString()
                        ' The date is shown as "dd MMM yy", for example "05 Mar 24". That text is
                        ' what CellClick later copies into Meet_date and CDate re-parses.
                        .Rows(i).Cells(3).Value = Format(dt.Rows(i)("Meet_date"), "dd MMM yy").ToString()
                        .Rows(i).Cells(4).Value = dt.Rows(i)("Meet_division").ToString()
                        .Rows(i).Cells(5).Value = dt.Rows(i)("Meet_topic").ToString()

                    Next
                    ' Printing is enabled only when the range has meetings. With none, a blank row
                    ' is added so a new meeting can be typed in.
                    Btn_Print.Enabled = True
                Else
                    Btn_Print.Enabled = False
                    ad_Newrow1()
                End If
            End With

        Catch ex As Exception
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' The cursor reset sits outside the Try, so it runs after both success and error.
        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Every row must have item text and a due date, checked before any change is made. After
    ''' confirmation, all stored items of the meeting are deleted and each grid row is reinserted.
    ''' </summary>
    Private Sub Btn_Save_meet_detail_Click(sender As Object, e As EventArgs) Handles Btn_Save_meet_detail.Click
        For i = 0 To DataGridView2.Rows.Count - 1 ''ตรวจสอบว่ากรอกข้อมูลครบถ้วน''
            If String.IsNullOrEmpty(DataGridView2.Rows(i).Cells(2).Value) Or String.IsNullOrEmpty(DataGridView2.Rows(i).Cells(3).Value) Then
                M_cd.msg_confirm("กรุณาระบุ แนวทางแก้ไข วันที่กำหนดเสร็จ !", "แจ้งเตือน")
                Exit Sub
            End If
        Next
        If M_cd.confirm("คุณต้องการบันทึกเนื้อหาการประชุม ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        M_cd.Sql = "select count (*) from TB_Meeting_sub Where Meet_id='" & Meet_id & "'"
        ' Existing items are removed first, with delete errors ignored, so the grid becomes the
        ' full new set rather than being merged with stored rows.
        If M_cd.cmd_excuteScalar() > 0 Then ''ตรวจสอบว่าเคยมีรายละเอียดอยู่แล้วหรือยัง ถ้ามีจะลบออกจากนั้นค่อยบันทึกใหม่
            Try
                M_cd.Sql = "delete from TB_Meeting_sub Where Meet_id='" & Meet_id & "'"
                M_cd.cmd_excuteNonquery()
            Catch ex As Exception

            End Try
        End If

        With DataGridView2
            M_cd.connect()
            For i = 0 To .Rows.Count - 1
                ' Because of the check above, every row has item text here, so every row is
                ' inserted.
                If Not String.IsNullOrEmpty(DataGridView2.Rows(i).Cells(2).Value) Then
                    M_cd.Sql = "insert into TB_Meeting_sub (Meet_id,Meet_1,Meet_2,Meet_3,Meet_4) values(@Meet_id,@Meet_1,@Meet_2,@Meet_3,@Meet_4)"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("Meet_id", Meet_id)
                    M_cd.cmd.Parameters.AddWithValue("Meet_1", .Rows(i).Cells(2).Value)
                    ' The due date cell holds "dd MMM yy" or dd/MM/yyyy text, and CDate turns it
                    ' into a date before GetdateStart.
                    M_cd.cmd.Parameters.AddWithValue("Meet_2", (M_gn.GetdateStart(CDate(.Rows(i).Cells(3).Value))))
                    M_cd.cmd.Parameters.AddWithValue("Meet_3", .Rows(i).Cells(4).Value)
                    M_cd.cmd.Parameters.AddWithValue("Meet_4", .Rows(i).Cells(5).Value)

                    Dim result As Integer = M_cd.cmd.ExecuteNonQuery()
                    ' The loop stops at the first insert that affects no rows. Rows inserted
                    ' before it stay, and the old items are already gone.
                    If result = 0 Then
                        M_cd.msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
                        Exit Sub
                    End If
                End If
            Next
        End With

        ' A final count picks the outcome. With stored items, the grid is reloaded and the report
        ' is previewed. With none, which happens only when the grid had no rows, the user is told
        ' the items were cleared.
        M_cd.Sql = "select count (*) from TB_Meeting_sub Where Meet_id='" & Meet_id & "'"
        If M_cd.cmd_excuteScalar() > 0 Then
            Get_Data_To_GridView2()
            M_cd.msg_ok("บันทึกเนื้อหาการประชุมสำเร็จ", "สำเร็จ")
            Print_priview()
        Else
            Get_Data_To_GridView2()
            M_cd.msg_ok("ล้างเนื้อหาการประชุมแล้ว คุณสามารถเพิ่มใหม่ได้", "สำเร็จ")

        End If

    End Sub
    ''' <summary>
    ''' This loads the items of Meet_id with day_count, the number of day boundaries from now to the
    ''' due date Meet_2. The time of day therefore does not matter. A due date of tomorrow gives 1,
    ''' today gives 0, and yesterday gives -1.
    ''' </summary>
    Friend Sub Get_Data_To_GridView2()

        Try
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            With DataGridView2
                ' String.Format has no placeholders here, so the text is used as concatenated.
                M_cd.Sql = String.Format("select *, DATEDIFF(DAY, getdate(), Meet_2) AS day_count " &
                                         "from TB_Meeting_sub Where Meet_id ='" & Meet_id & "'")

                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    ' ลูปรอบบน Sql สูงสุด(hat) ถ้าข้อมุลไม่ถึงจะไม่ลูป
                    For i As Integer = 0 To dt.Rows.Count - 1
                        .Rows.Add()
                        .Rows(i).Height = 40   ' ขนาดความสูงแถว
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = dt.Rows(i)("Meet_1").ToString()
                        .Rows(i).Cells(3).Value = Format(dt.Rows(i)("Meet_2"), "dd MMM yy").ToString()

                        .Rows(i).Cells(4).Value = dt.Rows(i)("Meet_3").ToString()


                        Dim cb As New DataGridViewComboBoxCell()
                        cb.FlatStyle = FlatStyle.Flat

                        ' A finished item colours its status green. An unfinished one with
                        ' day_count below 1, meaning due today or earlier, gets a red date and an
                        ' orange-red status. An item due tomorrow stays uncoloured.
                        If dt.Rows(i)("Meet_4").ToString() = "ดำเนินการสำเร็จ" Then
                            cb.Style.BackColor = Color.LightGreen
                        Else
                            If CDbl(dt.Rows(i)("day_count")) < 1 Then
                                .Rows(i).Cells(3).Style.ForeColor = Color.Red
                                cb.Style.BackColor = Color.OrangeRed
                            End If
                        End If


                        ' Each row gets its own combo cell set to the stored status, with the same
                        ' two choices that ad_Newrow2 offers.
                        cb.Value = dt.Rows(i)("Meet_4").ToString()
                        cb.Items.Add("กำลังดำเนินการ")
                        cb.Items.Add("ดำเนินการสำเร็จ")
                        .Item(5, i) = cb

                    Next

                Else
                    ' With no meeting selected the grid stays empty. A selected meeting without
                    ' items gets one blank row so the first item can be entered.
                    If Meet_id = "" Then
                    Else
                        ad_Newrow2()
                    End If

                End If
            End With

        Catch ex As Exception
            M_cd.msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

#Region "Print"
    ''' <summary>
    ''' The report covers every meeting in the range that matches the same division-or-topic filter
    ''' as the list. The inner join leaves out meetings without items. FORMAT with culture 'TH'
    ''' renders the dates with Thai month names.
    ''' </summary>
    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim rp As frm_Repot_Print_Preview = My.Forms.frm_Repot_Print_Preview
        M_cd.Sql = ("select format(Meet_date,'dd MMMM yyyy','TH') MeetdateTH, format(Meet_2,'dd MMM yyyy','TH') Meet_2_TH,* " &
                                         "from TB_Meeting T1 inner join TB_Meeting_sub T2 ON T1.Meet_id=T2.Meet_id " &
                                         "Where T1.Meet_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' " &
                                         "AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T1.Meet_division Like '%" & Replace(Txt_Search.Text, "'", "''") & "%' " &
                                         "OR T1.Meet_date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' " &
                                         "AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T1.Meet_topic Like '%" & Replace(Txt_Search.Text, "'", "''") & "%' " &
                                         "ORDER BY T1.Meet_date ASC")

        ' The report reads its rows through the SqlDataSource assigned below, using the connection
        ' string that matches the same setting as the grid queries.
        Dim Roport As New Roport_Meeting

        Dim ReportDS As New Telerik.Reporting.SqlDataSource

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            ReportDS.ConnectionString = M_cnreport.Cn_Report
            ReportDS.SelectCommand = M_cd.Sql
        Else
            ReportDS.ConnectionString = M_cnreport.Cn_Report2
            ReportDS.SelectCommand = M_cd.Sql
        End If
        ' The header shows the selected range, for example "01 Mar 24  ถึง  31 Mar 24".
        Roport.Txt_From_Day.Value = Format(DateTimePicker1.Value, "dd MMM yy") & "  ถึง  " & Format(DateTimePicker2.Value, "dd MMM yy")

        ''Shop_Name
        M_cd.Sql = String.Format("select * from tb_Shop")
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        ' The first row of tb_Shop supplies the shop name, address and phone, so that table needs
        ' at least one row.
        Roport.txt_shop_name.Value = dt.Rows(0)("Shop_Name").ToString()
        Roport.txt_shop_add.Value = dt.Rows(0)("Shop_Address").ToString() & " " & dt.Rows(0)("Shop_Address2").ToString() & " " & dt.Rows(0)("Shop_Phone").ToString()
        'Shop_Pic
        Try
            Dim ByteArray() As Byte
            ByteArray = DirectCast(dt.Rows(0)("Pic"), Byte())
            ' The logo bytes are loaded inside a Try whose errors are ignored, so a missing or
            ' unreadable picture still lets the report show without a logo.
            Roport.PictureBox1.Value = Image.FromStream(New MemoryStream(ByteArray))
        Catch ex As Exception

        End Try

        Roport.DataSource = ReportDS
        rp.ReportViewer_PrintPreview.ReportSource = Roport
        rp.ReportViewer_PrintPreview.RefreshReport()
        ' The preview form comes from My.Forms, so the same default instance is reused and shown
        ' modally.
        rp.ShowDialog()
    End Sub
    ''' <summary>
    ''' This matches Btn_Print_Click but limits the query to the single meeting in Meet_id. It is
    ''' used from the context menu and after a detail save.
    ''' </summary>
    Private Sub Print_priview()
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim rp As frm_Repot_Print_Preview = My.Forms.frm_Repot_Print_Preview
        M_cd.Sql = String.Format("select format(Meet_date,'dd MMMM yyyy','TH') MeetdateTH, " &
                                 "format(Meet_2,'dd MMM yyyy','TH') Meet_2_TH,* " &
                                 "from TB_Meeting T1 inner join TB_Meeting_sub T2 ON T1.Meet_id=T2.Meet_id " &
                                 "Where T1.Meet_id ='" & Meet_id & "'")

        Dim Roport As New Roport_Meeting

        Dim ReportDS As New Telerik.Reporting.SqlDataSource

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            ReportDS.ConnectionString = M_cnreport.Cn_Report
            ReportDS.SelectCommand = M_cd.Sql
        Else
            ReportDS.ConnectionString = M_cnreport.Cn_Report2
            ReportDS.SelectCommand = M_cd.Sql
        End If
        ' The range label and text are blanked because this report covers one meeting, not a date
        ' range.
        Roport.Lbl_From_Day.Value = ""
        Roport.Txt_From_Day.Value = ""

        ''Shop_Name
        M_cd.Sql = String.Format("select * from tb_Shop")
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        Roport.txt_shop_name.Value = dt.Rows(0)("Shop_Name").ToString()
        Roport.txt_shop_add.Value = dt.Rows(0)("Shop_Address").ToString() & " " & dt.Rows(0)("Shop_Address2").ToString() & " " & dt.Rows(0)("Shop_Phone").ToString()
        'Shop_Pic
        Try
            Dim ByteArray() As Byte
            ByteArray = DirectCast(dt.Rows(0)("Pic"), Byte())
            Roport.PictureBox1.Value = Image.FromStream(New MemoryStream(ByteArray))
        Catch ex As Exception

        End Try

        Roport.DataSource = ReportDS
        rp.ReportViewer_PrintPreview.ReportSource = Roport
        rp.ReportViewer_PrintPreview.RefreshReport()
        rp.ShowDialog()
    End Sub
#End Region

End Class
