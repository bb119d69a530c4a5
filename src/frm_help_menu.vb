' Shows records from tbl_help_menu in an editable grid, filtered by a search box and a category
' drop-down, and lets the user add, edit, delete and reorder rows and open a row's video link.
' Get_Data_To_GridView1 builds a WHERE clause, passes it through GetSqlQuery and refills the grid,
' and each successful write calls it again so the grid matches the table. A cell click stores the
' row's menu_id, which the context menus then read: an empty id puts the add item into save mode
' for a new blank row, and the link menu looks up the full link by that id. The three mouse
' handlers share fromIndex, isDragging and mouseDownPoint to drag rows, and a finished drag
' rewrites sort_order for every grid row.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Text

Public Class frm_help_menu
    ''' <summary>
    ''' Index of the grid row being dragged; -1 means no press on a cell is in progress, and
    ''' MouseMove does nothing in that state.
    ''' </summary>
    Private fromIndex As Integer = -1
    ''' <summary>
    ''' Becomes true only after the pointer moves more than 5 pixels from the press point, so a
    ''' plain click never triggers a reorder save.
    ''' </summary>
    Private isDragging As Boolean = False
    Private mouseDownPoint As Point
    Private isInserting As Boolean = False
    ''' <summary>
    ''' Set on each cell click from hidden column 0; a blank row added for insertion has no value
    ''' there, and the context menu treats that as the insert case.
    ''' </summary>
    Dim menu_id As String
    Dim link_name As String
    Private Sub frm_help_menu_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '-------------DropDown---------------'
        M_cd.Sql = "select Distinct TOP(100) menu_category from tbl_help_menu Order by menu_category ASC"
        ' Fills the combo with up to 100 distinct categories in ascending order; the catch-all
        ' item is appended afterwards, so it sits last, and choosing it removes the category
        ' filter in Get_Data_To_GridView1.
        M_cd.cmd_excuteComboBoxAndListBox(Combo_category_menu)
        Combo_category_menu.Items.Add("ทั้งหมด")
        ' This programmatic selection does not trigger a reload, because the change handler
        ' ignores changes while the combo has no focus; the explicit call at the end of this
        ' method does the first fill.
        Combo_category_menu.Text = "ทั้งหมด"
        '----------------------------------------------'
        With DataGridView1
            .Font = New Drawing.Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Drawing.Font("Tahoma", 10)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True

            'Set Hide Column'
            .Columns(0).Visible = False
            .Columns(1).Visible = False
            .Columns(11).Visible = False
            If M_permiss.HasPermission("chk_44") = True Then
                .Columns(1).Visible = True
                .Columns(11).Visible = True
            End If
        End With

        Call Get_Data_To_GridView1()
    End Sub
    Private Sub Combo_category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_category_menu.SelectedIndexChanged
        ' Only a change the user makes through the focused control reloads the grid; programmatic
        ' changes such as the one in Load are skipped.
        If Combo_category_menu.Focused = False Then Exit Sub

        Call Get_Data_To_GridView1()
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Marks Enter as handled so the text box does not process the key any further.
            e.Handled = True
            Call Get_Data_To_GridView1()
        End If
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Get_Data_To_GridView1()
    End Sub

    ''' <summary>
    ''' condition is inserted into the WHERE clause as raw SQL text, so callers double any single
    ''' quotes in values they embed, as both callers do. youtube_short keeps the first 20 characters
    ''' of the link for the narrow column, and results are grouped by category and then ordered by
    ''' sort_order.
    ''' </summary>
    Private Function GetSqlQuery(condition As String) As String
        Dim sql = $"
         SELECT 
	        menu_id,
	        menu_category, 
	        menu_code,
	        menu_title, 
	        document_format, 
	        step_description, 
	        condition_description, 
	        help_note, 
	        -- คอลัมน์ลิงก์จริง
	        youtube_link,
	        --คอลัมน์ใหม่: ชื่อลิงก์อย่างย่อ (20 ตัวอักษร)
	        LEFT(youtube_link, 20) AS youtube_short,
	        sort_order, 
	        created_at, 
	        FORMAT(updated_at,'dd MMM yy :H:mm','TH') AS updated_atTH
        FROM tbl_help_menu
        WHERE {condition}
        ORDER BY menu_category,sort_order;
        "

        Return sql
    End Function
    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        ' The search text goes through CleanTextinput and then has each single quote doubled so it
        ' stays inside the LIKE literal; an empty search gives '%%', which matches any non-null
        ' value in those three columns.
        Dim t_search = Replace(M_gn.CleanTextinput(txt_Search.Text), "'", "''")
        Dim c_condition = $" 
            (menu_title LIKE '%{t_search}%' OR 
            document_format LIKE '%{t_search}%' OR 
            step_description LIKE '%{t_search}%')"
        ' The category filter is added with AND only when a real category is chosen; the catch-all
        ' item leaves just the text search.
        If Combo_category_menu.Text <> "ทั้งหมด" Then
            c_condition += $" AND menu_category = '{Combo_category_menu.Text.Replace("'", "''")}'"
        End If

        M_cd.Sql = GetSqlQuery(c_condition)
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable
        ' Clearing first removes every grid row, including a blank insert row that was never
        ' saved.
        DataGridView1.Rows.Clear()

        If dt.Rows.Count > 0 Then
            For r As Integer = 0 To dt.Rows.Count - 1
                With DataGridView1
                    .Rows.Add()
                    ' Column 2 gets a running number r + 1, not the stored sort_order, so after a
                    ' search or category filter it counts only the rows shown.
                    .Rows(r).Height = 100

                    .Rows(r).Cells(0).Value = dt.Rows(r)("menu_id").ToString
                    .Rows(r).Cells(2).Value = r + 1
                    .Rows(r).Cells(3).Value = dt.Rows(r)("menu_category").ToString
                    .Rows(r).Cells(4).Value = dt.Rows(r)("menu_code").ToString
                    .Rows(r).Cells(5).Value = dt.Rows(r)("menu_title").ToString
                    .Rows(r).Cells(6).Value = dt.Rows(r)("document_format").ToString
                    .Rows(r).Cells(7).Value = dt.Rows(r)("step_description").ToString
                    .Rows(r).Cells(8).Value = dt.Rows(r)("condition_description").ToString
                    .Rows(r).Cells(9).Value = dt.Rows(r)("help_note").ToString
                    .Rows(r).Cells(10).Value = dt.Rows(r)("youtube_short").ToString
                    ' Column 11 shows the full link broken into 30-character lines so it wraps
                    ' inside the tall row.
                    .Rows(r).Cells(11).Value = WrapTextEvery(dt.Rows(r)("youtube_link").ToString, 30)
                    .Rows(r).Cells(12).Value = dt.Rows(r)("updated_atTH").ToString
                End With
            Next
        End If
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Cuts text into pieces of chunkSize characters, one per line; for a 65-character link and a
    ''' size of 30 the loop starts at 0, 30 and 60 and gives lines of 30, 30 and 5 characters, and
    ''' TrimEnd drops the newline after the last one. Null or empty text returns an empty string.
    ''' </summary>
    Private Function WrapTextEvery(text As String, chunkSize As Integer) As String
        If String.IsNullOrEmpty(text) Then Return ""
        Dim sb As New StringBuilder()
        For i As Integer = 0 To text.Length - 1 Step chunkSize
            sb.AppendLine(text.Substring(i, Math.Min(chunkSize, text.Length - i)))
        Next
        Return sb.ToString().TrimEnd()
    End Function
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown ' เมธอดลาก Rows GridView
        ' A press outside a cell leaves fromIndex at the -1 set by the last MouseUp, so no drag
        ' can start from a header or empty area.
        Dim hit As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
        If hit.Type = DataGridViewHitTestType.Cell Then
            fromIndex = hit.RowIndex
            mouseDownPoint = e.Location
            isDragging = False
        End If
    End Sub
    Private Sub DataGridView1_MouseMove(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseMove 'เมธอดลาก Rows GridView
        If e.Button <> MouseButtons.Left OrElse fromIndex < 0 Then Exit Sub
        Dim dx = Math.Abs(e.X - mouseDownPoint.X)
        Dim dy = Math.Abs(e.Y - mouseDownPoint.Y)
        If dx > 5 OrElse dy > 5 Then isDragging = True

        If isDragging Then
            Dim hitPos = DataGridView1.HitTest(e.X, e.Y)
            Dim toIndex = hitPos.RowIndex
            ' Each time the pointer crosses onto another row, the dragged row is removed and
            ' reinserted there and fromIndex follows it, so the row moves step by step under the
            ' pointer; positions outside any row give -1 and are ignored.
            If toIndex >= 0 AndAlso toIndex <> fromIndex Then
                Dim dragRow = DataGridView1.Rows(fromIndex)
                DataGridView1.Rows.Remove(dragRow)
                DataGridView1.Rows.Insert(toIndex, dragRow)
                fromIndex = toIndex
            End If
        End If
    End Sub
    Private Sub DataGridView1_MouseUp(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseUp 'เมธอดลาก Rows GridView
        ' The order is saved only after a real drag, and the drag state is reset on every release
        ' so the next press starts fresh.
        If isDragging Then SaveRowOrderToDatabase()
        fromIndex = -1
        isDragging = False
    End Sub
    ''' <summary>
    ''' Writes sort_order 1, 2, 3 and so on in the grid's current top-to-bottom order, one UPDATE
    ''' per row keyed by the id in column 0. Only the rows shown are updated, so in a filtered grid
    ''' just those rows are renumbered from 1.
    ''' </summary>
    Private Sub SaveRowOrderToDatabase()
        With DataGridView1
            M_cd.connect() ' อย่าสะสมการเรียกซ้ำถ้าคุณมีการ Manage Connection อื่น
            For i As Integer = 0 To .Rows.Count - 1
                Dim id As Integer = Convert.ToInt32(.Rows(i).Cells(0).Value) ' สมมติ column 0 คือ ID
                M_cd.Sql = "UPDATE tbl_help_menu SET sort_order = @Order WHERE menu_id = @ID"
                ' An empty connection setting selects Cn and any other value selects Cn2; the
                ' insert and update handlers make the same choice.
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If
                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("@Order", i + 1)
                M_cd.cmd.Parameters.AddWithValue("@ID", id)
                M_cd.cmd.ExecuteNonQuery()
            Next
        End With

    End Sub
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
        With DataGridView1
            menu_id = ""
            link_name = ""

            ' A blank insert row has nothing in column 0, so menu_id ends up empty and the add
            ' item later switches to save mode.
            menu_id = .Rows(e.RowIndex).Cells(0).Value
            Dim screenPoint As New Point(MousePosition.X, MousePosition.Y)
            If .Columns(e.ColumnIndex).HeaderText = "..." Then
                ContextMenuStrip1.Show(screenPoint)
            ElseIf .Columns(e.ColumnIndex).HeaderText = "ลิงก์วิดีโอแนะนำ" Then
                ' Column 10 holds only the 20-character short link; it decides whether the link
                ' menu appears, and the full link is fetched again by menu_id when the menu item
                ' is used.
                link_name = .Rows(e.RowIndex).Cells(10).Value
                If String.IsNullOrEmpty(link_name) Then
                Else
                    ContextMenuStrip2.Show(screenPoint)
                End If
            End If
        End With
    End Sub
    Private Sub btn_Open_link_Click(sender As Object, e As EventArgs) Handles btn_Open_link.Click
        Dim w_condition As String
        ' Re-reads the row from the table by menu_id instead of using the grid, because the
        ' visible link is truncated and the hidden one contains line breaks.
        w_condition = $"menu_id = '{Replace(menu_id, "'", "''")}'"
        M_cd.Sql = GetSqlQuery(w_condition)
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

        ' The row may have been deleted since the grid was loaded, so an empty result shows an error.
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            M_cd.msg_error("ไม่พบข้อมูลรายการนี้ !", "ผิดพลาด")
            Exit Sub
        End If
        Dim linkText As String = dt.Rows(0)("youtube_link").ToString.Trim()
        Dim linkUri As Uri = Nothing
        ' Only an absolute http or https address is passed to the shell; anything else, including
        ' an empty link, shows an error instead.
        If Not Uri.TryCreate(linkText, UriKind.Absolute, linkUri) OrElse
            (linkUri.Scheme <> Uri.UriSchemeHttp AndAlso linkUri.Scheme <> Uri.UriSchemeHttps) Then
            M_cd.msg_error("ลิงก์ไม่ถูกต้อง !", "ผิดพลาด")
            Exit Sub
        End If

        ' UseShellExecute lets the operating system open the address with its default handler,
        ' normally the browser.
        Process.Start(New ProcessStartInfo With {
    .FileName = linkUri.AbsoluteUri,
    .UseShellExecute = True
})
    End Sub
    ''' <summary>
    ''' Texts and enabled states are reset on every opening because one menu serves both new and
    ''' existing rows: with no menu_id the first item saves the blank row, otherwise it adds a new
    ''' blank row and edit and delete become available.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        btn_ad.Text = "1. + เพิ่มแถว"
        btn_edit.Text = "2. แก้ไขข้อมูลบันทัดนี้"
        Btn_Delete.Text = "3. ลบข้อมูลบันทัดนี้"

        btn_edit.Enabled = False
        Btn_Delete.Enabled = False

        If String.IsNullOrEmpty(menu_id) Then
            btn_ad.Text = "1. บันทึกรายการนี้"
        Else
            btn_edit.Enabled = True
            Btn_Delete.Enabled = True
        End If
    End Sub
    Private Sub btn_ad_Click(sender As Object, e As EventArgs) Handles btn_ad.Click
        isInserting = True
        With DataGridView1
            ' The mode is picked by the item text set in ContextMenuStrip1_Opening, so that text
            ' and this comparison must stay identical.
            If btn_ad.Text = "1. บันทึกรายการนี้" Then
                If M_cd.confirm("ต้องการบันทึกรายการนี้ ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

                M_cd.connect()
                M_cd.Sql = "insert into tbl_help_menu (
                    menu_category,
                    menu_code,
                    menu_title,
                    document_format,
                    step_description,
                    condition_description,
                    help_note,
                    youtube_link
                ) values(
                    @menu_category,
                    @menu_code,
                    @menu_title,
                    @document_format,
                    @step_description,
                    @condition_description,
                    @help_note,
                    @youtube_link
                )"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If
                M_cd.cmd.Parameters.Clear()

                ' Values come from the current row, which is the blank row the user has been
                ' editing; empty cells are sent as empty strings, not as NULL.
                Dim newRows = DataGridView1.CurrentRow

                M_cd.cmd.Parameters.AddWithValue("menu_category", If(newRows.Cells(3).Value IsNot Nothing, newRows.Cells(3).Value.ToString, ""))
                M_cd.cmd.Parameters.AddWithValue("menu_code", If(newRows.Cells(4).Value IsNot Nothing, newRows.Cells(4).Value.ToString, ""))
                M_cd.cmd.Parameters.AddWithValue("menu_title", If(newRows.Cells(5).Value IsNot Nothing, newRows.Cells(5).Value.ToString, ""))
                M_cd.cmd.Parameters.AddWithValue("document_format", If(newRows.Cells(6).Value IsNot Nothing, newRows.Cells(6).Value.ToString, ""))
                M_cd.cmd.Parameters.AddWithValue("step_description", If(newRows.Cells(7).Value IsNot Nothing, newRows.Cells(7).Value.ToString, ""))
                M_cd.cmd.Parameters.AddWithValue("condition_description", If(newRows.Cells(8).Value IsNot Nothing, newRows.Cells(8).Value.ToString, ""))
                M_cd.cmd.Parameters.AddWithValue("help_note", If(newRows.Cells(9).Value IsNot Nothing, newRows.Cells(9).Value.ToString, ""))
                M_cd.cmd.Parameters.AddWithValue("youtube_link", If(newRows.Cells(11).Value IsNot Nothing, newRows.Cells(11).Value.ToString, ""))

                If M_cd.cmd.ExecuteNonQuery = 0 Then
                    M_cd.msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
                    Exit Sub
                Else
                    ' Reloading replaces the blank row with the stored record, which now carries
                    ' its menu_id in column 0.
                    Call Get_Data_To_GridView1()
                    M_cd.msg_ok("บันทึกข้อมูลสำเร็จ", "สำเร็จ")
                End If
            Else
                ' Adds a blank row and starts editing its category cell; the row exists only in
                ' the grid until the save item is used on it.
                Dim newRows = .Rows.Add()
                .Rows(newRows).Height = 50

                .CurrentCell = DataGridView1.Rows(newRows).Cells(3)
                .BeginEdit(True)
            End If
        End With
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        With DataGridView1
            If M_cd.confirm("ต้องการอัพเดตรายการนี้ ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            M_cd.connect()
            M_cd.Sql = "UPDATE tbl_help_menu SET
                menu_category = @menu_category,
                menu_code = @menu_code,
                menu_title = @menu_title,
                document_format = @document_format,
                step_description = @step_description,
                condition_description = @condition_description,
                help_note = @help_note,
                youtube_link = @youtube_link,
                updated_at = GETDATE()
            WHERE menu_id = @menu_id"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()

            Dim newRows = DataGridView1.CurrentRow
            M_cd.cmd.Parameters.AddWithValue("menu_category", If(newRows.Cells(3).Value IsNot Nothing, newRows.Cells(3).Value.ToString, ""))
            M_cd.cmd.Parameters.AddWithValue("menu_code", If(newRows.Cells(4).Value IsNot Nothing, newRows.Cells(4).Value.ToString, ""))
            M_cd.cmd.Parameters.AddWithValue("menu_title", If(newRows.Cells(5).Value IsNot Nothing, newRows.Cells(5).Value.ToString, ""))
            M_cd.cmd.Parameters.AddWithValue("document_format", If(newRows.Cells(6).Value IsNot Nothing, newRows.Cells(6).Value.ToString, ""))
            M_cd.cmd.Parameters.AddWithValue("step_description", If(newRows.Cells(7).Value IsNot Nothing, newRows.Cells(7).Value.ToString, ""))
            M_cd.cmd.Parameters.AddWithValue("condition_description", If(newRows.Cells(8).Value IsNot Nothing, newRows.Cells(8).Value.ToString, ""))
            M_cd.cmd.Parameters.AddWithValue("help_note", If(newRows.Cells(9).Value IsNot Nothing, newRows.Cells(9).Value.ToString, ""))
            ' The link is read from column 11, whose text contains the line breaks added by
            ' WrapTextEvery, so CRLF pairs are removed before saving; updated_at is set on the
            ' server by GETDATE.
            M_cd.cmd.Parameters.AddWithValue("youtube_link", If(newRows.Cells(11).Value IsNot Nothing, newRows.Cells(11).Value.ToString.Replace(vbCrLf, ""), ""))
            M_cd.cmd.Parameters.AddWithValue("menu_id", newRows.Cells(0).Value)

            ' Zero affected rows means no record had this menu_id, and the grid is not reloaded in
            ' that case.
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
            Else
                Call Get_Data_To_GridView1()
                M_cd.msg_ok("อัพเดตข้อมูลสำเร็จ", "สำเร็จ")
            End If
        End With
    End Sub
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If M_cd.confirm("ต้องการลบรายการนี้ ใช่หรือไม่ !", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        Dim row As DataGridViewRow = DataGridView1.CurrentRow
        Dim rows_id As String = row.Cells(0).Value
        ' The id goes into a quoted literal with single quotes doubled; a result of zero means
        ' nothing was deleted and the grid is left as it is.
        M_cd.Sql = "delete from tbl_help_menu where menu_id = '" & Replace(rows_id, "'", "''") & "'"

        If M_cd.cmd_excuteNonquery = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูล tbl_help_menu ได้ !", "ผิดพลาด")
        Else
            M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            Call Get_Data_To_GridView1()
        End If
    End Sub
End Class
