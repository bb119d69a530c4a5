' Maintains rule entries per job category in TB_Emproyee_Reguration: it adds entries, lists them
' filtered by category and search text, edits, deletes and prints them, and lets rows be reordered
' by dragging. Get_datagridview is the single reload path, called after load, save, edit, delete,
' filter change and search, and it refills rowOrders in step with the grid rows. Drag state is set
' on mouse down, rows move on mouse move, and mouse up writes Row_Order back. Rows_ID and Detail
' are captured when a "..." cell is clicked and are read later by the edit and delete menu items.
' Each write command binds to Cn or Cn2 depending on whether the connection switch setting is
' empty.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls


Public Class frm_Reguration

    Private Sub frm_Reguration_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon

        ' หัวหน้าฝ่าย ขึ้นไปเท่านั้น
        If M_permiss.Division = "กรรมการบริหาร" Or M_permiss.Division = "ผู้ช่วยกรรมการบริหาร" Then
            GroupBox1.Visible = True
        Else
            GroupBox1.Visible = False
        End If

        ' The filter combo must be filled and set to ทั้งหมด before the first load, because
        ' Get_datagridview reads its text to decide whether to add a category condition.
        Reset_combobox_Division()

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Cells(1) gets the running number, Cells(2) the hidden Rows_id, Cells(3) the
            ' read-only Division and Cells(4) the Detail text; Get_datagridview and the drag and
            ' click handlers rely on these positions.
            .Columns(0).Width = 50
            .Columns(2).Visible = False
            .Columns(3).ReadOnly = True
        End With
        Get_datagridview()
    End Sub

    Private Sub frm_Reguration_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Txt_Detail.Text = ""
    End Sub

    Private Sub Txt_Detail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Detail.KeyPress
        ' Enter is swallowed so the box gets no newline, and focus jumps to the save button
        ' instead.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True

            btn_Save.Focus()
        End If
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Combo_Division.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุตำแหน่งงาน !", "แจ้งเตือน")
            Exit Sub
        End If

        If Txt_Detail.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุรายการสัมภาษณ์ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Quotes are doubled so the detail can sit inside the literal. The duplicate check covers
        ' the whole table, not just the chosen category.
        M_cd.Sql = "select count (*) from TB_Emproyee_Reguration where Detail='" & Replace(Txt_Detail.Text, "'", "''") & "'"
        If M_cd.cmd_excuteScalar > 0 Then
            M_cd.msg_confirm("ชื่อรายการนี้มีแล้ว !", "แจ้งเตือน")

            Txt_Detail.Focus()
            Txt_Detail.SelectAll()
            Exit Sub
        End If

        M_cd.connect()
        M_cd.Sql = "insert into TB_Emproyee_Reguration (Division,Detail) values(@Division,@Detail)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("Division", Combo_Division.Text)
        M_cd.cmd.Parameters.AddWithValue("Detail", Txt_Detail.Text)
        ' Zero affected rows counts as failure. On success the grid reloads and the text is
        ' selected again, ready for the next entry to be typed over it.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
        Else
            Get_datagridview()

            Txt_Detail.Focus()
            Txt_Detail.SelectAll()
        End If
    End Sub
    Private Sub Reset_combobox_Division()
        ' Both combos are filled from the same sorted category list; only the filter combo gets
        ' the extra ทั้งหมด entry, added last and selected.
        M_cd.Sql = "SELECT DISTINCT category_name FROM TB_Emproyee_Category ORDER BY category_name ASC"
        Dim dt = M_cd.cmd_excuteTeDataTable()

        With Combo_Division
            .Items.Clear()

        End With

        With Combo_Division_filter
            .Items.Clear()


            For Each row As DataRow In dt.Rows
                Combo_Division.Items.Add(row("category_name").ToString())
                Combo_Division_filter.Items.Add(row("category_name").ToString())
            Next

            .Items.Add("ทั้งหมด")
            .Text = "ทั้งหมด"

        End With

    End Sub

    Private Sub Combo_Division_filter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Division_filter.SelectedIndexChanged
        Call Get_datagridview()
    End Sub
    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        If String.IsNullOrWhiteSpace(SearchControl1.Text) Then
            M_gn.StopTimer(Me.Name)
            Get_datagridview()
            Exit Sub
        End If

        ' Each key press restarts a 2000 ms delay, so the query runs once typing pauses. Empty
        ' text cancels any pending run and reloads the grid at once.
        M_gn.StartDelayedAction(Me.Name, 2000, AddressOf Get_datagridview)
    End Sub

    Private Sub SearchControl1_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonPressed
        SearchControl1.Text = ""

        Get_datagridview()
    End Sub
    Friend Sub Get_datagridview()
        ' The search condition is always present, so the WHERE clause stays valid; empty text
        ' gives LIKE '%%', which matches every non-null Detail. For example, search "abc" with
        ' category "X" yields WHERE Detail LIKE '%abc%' AND Division = 'X'.
        Dim fillerSearch As String = "Detail LIKE '%" & Replace(SearchControl1.Text, "'", "''") & "%'"

        Dim fillerDivi As String = ""


        If Combo_Division_filter.Text <> "ทั้งหมด" Then
            fillerDivi = $"AND Division = '{Replace(Combo_Division_filter.Text, "'", "''")}'"
        End If

        ' Sorting by Division, then Row_Order, keeps each category's entries together in their
        ' stored order.
        M_cd.Sql = $"SELECT * FROM TB_Emproyee_Reguration 
            WHERE {fillerSearch} {fillerDivi} 
            ORDER BY 
            Division,Row_Order ASC"

        Dim dt = M_cd.cmd_excuteTeDataTable()

        With DataGridView1
            .Rows.Clear()
            ' rowOrders is rebuilt so that index i holds the Row_Order of grid row i as loaded.
            ' SaveRowOrderToDatabase depends on that pairing when a search is active.
            rowOrders.Clear()

            For i = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 28

                .Rows(i).Cells(1).Value = i + 1
                .Rows(i).Cells(2).Value = dt.Rows(i)("Rows_id").ToString
                .Rows(i).Cells(3).Value = dt.Rows(i)("Division").ToString
                .Rows(i).Cells(4).Value = dt.Rows(i)("Detail").ToString
                rowOrders.Add(dt.Rows(i)("Row_Order"))
            Next

        End With
    End Sub

    ''' <summary>
    ''' fromIndex is -1 when no press on a cell is pending; MouseUp resets it and isDragging after
    ''' every release.
    ''' </summary>
    Private rowOrders As New List(Of Object)
    Private fromIndex As Integer = -1
    Private isDragging As Boolean = False
    Private mouseDownPoint As Point
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        Dim hit = DataGridView1.HitTest(e.X, e.Y)
        ' Only presses on a cell start a possible drag, so header or empty-area presses leave
        ' fromIndex at -1 and MouseMove ignores them.
        If hit.Type = DataGridViewHitTestType.Cell Then
            fromIndex = hit.RowIndex
            mouseDownPoint = e.Location
            isDragging = False
        End If
    End Sub

    Private Sub DataGridView1_MouseMove(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseMove
        If e.Button = MouseButtons.Left AndAlso fromIndex >= 0 Then
            ' ตรวจสอบความเพี้ยนของเมาส์ ถ้าคลิกเฉยๆ ไม่ Drag
            Dim dx = Math.Abs(e.X - mouseDownPoint.X)
            Dim dy = Math.Abs(e.Y - mouseDownPoint.Y)
            ' The move must exceed 5 pixels on one axis. Pressing at (100,50) and moving to
            ' (104,56) gives dx 4 and dy 6, so dragging starts.
            If dx > 5 OrElse dy > 5 Then isDragging = True

            If isDragging Then
                Dim hit = DataGridView1.HitTest(e.X, e.Y)
                Dim toIndex = hit.RowIndex

                ' The row is moved at once, and fromIndex follows it, so each further move shifts
                ' it one step from its current place rather than from where the drag began.
                If toIndex >= 0 AndAlso toIndex <> fromIndex Then
                    Dim row = DataGridView1.Rows(fromIndex)
                    DataGridView1.Rows.Remove(row)
                    DataGridView1.Rows.Insert(toIndex, row)
                    fromIndex = toIndex ' อัปเดต index ใหม่
                End If
            End If
        End If
    End Sub

    Private Sub DataGridView1_MouseUp(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseUp
        ' A plain click leaves isDragging False, so nothing is written; only a real drag saves the
        ' order.
        If isDragging Then SaveRowOrderToDatabase()

        fromIndex = -1
        isDragging = False
    End Sub

    Private Sub SaveRowOrderToDatabase()
        With DataGridView1

            M_cd.connect()

            ' One UPDATE runs per visible row, so rows hidden by the category filter keep their
            ' stored Row_Order.
            For i = 0 To .Rows.Count - 1
                ' Cells(2) is the hidden id column. Without a search text, Row_Order is rewritten
                ' as 1..n over the rows currently shown; with a search text, the shown rows take
                ' the orders they were loaded with, in the new sequence.
                Dim ID As Integer = Convert.ToInt32(.Rows(i).Cells(2).Value)

                M_cd.Sql = "UPDATE TB_Emproyee_Reguration SET Row_Order = @Order WHERE Rows_id = @ID"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If
                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("@Order", If(String.IsNullOrEmpty(SearchControl1.Text), i + 1, rowOrders(i)))
                M_cd.cmd.Parameters.AddWithValue("@ID", ID)
                M_cd.cmd.ExecuteNonQuery()
            Next

        End With
    End Sub
    Private Rows_ID As String
    Private Detail As String
    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        Try
            With DataGridView1


                ' Only the column headed "..." opens the menu. Rows_ID and Detail are kept for the
                ' edit and delete items, and Detail includes any change typed into the cell before
                ' this click.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then

                    Rows_ID = .Rows(e.RowIndex).Cells(2).Value
                    Detail = Convert.ToString(.Rows(e.RowIndex).Cells(4).Value)

                    Dim p As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(p)
                End If

            End With

        Catch ex As Exception

        End Try
    End Sub


    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Each time the menu opens, delete starts disabled with the restricted label and is
        ' enabled only when chk_65 is granted, so a stale state never carries over.
        Btn_Delete.Text = "2. ลบออก(จำกัดสิทธิ์)"
        Btn_Delete.Enabled = False

        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "2. ลบออก"
        End If

    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        ' The filter text is passed as shown, which may be ทั้งหมด.
        M_bil.Fuc_Print_information("กฎระเบียบของบริษัท", Combo_Division_filter.Text)
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles Btn_edit.Click
        ' The confirmation shows the Detail captured from the clicked row, and that same value is
        ' written. The row is matched by Rows_ID only.
        If M_cd.confirm("คุณต้องการแก้ไขเป็น (" & Detail & ") " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        M_cd.connect()
        M_cd.Sql = "update TB_Emproyee_Reguration set Detail=@Detail where Rows_id = @Rows_id"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@Detail", Detail)
        M_cd.cmd.Parameters.AddWithValue("@Rows_id", Rows_ID)
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_error("ไม่สามารถแก้ไขข้อมูลได้ !", "ผิดพลาด")
        Else
            M_cd.msg_ok("แก้ไข สำเร็จ", "สำเร็จ")
            Call Get_datagridview()
        End If
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        ' Deletion uses the Rows_ID captured from the last "..." click. Zero affected rows shows
        ' an error, and success reloads the grid.
        If M_cd.confirm("คุณต้องการลบรายการรหัส (" & Rows_ID & ") " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        M_cd.connect()
        M_cd.Sql = "delete from TB_Emproyee_Reguration where Rows_id = @Rows_id"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@Rows_id", Rows_ID)
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
        Else
            M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            Call Get_datagridview()
        End If

    End Sub


End Class
