' Manages a list of interview items, each a Detail text tied to a job division, with SQL Server as
' the store and a grid as the view. Get_datagridview is the single reload path: the save, edit,
' delete, filter and search handlers all end by calling it. The '...' column captures the clicked
' row's id and text into form fields, and the context-menu edit and delete actions then use them.
' Dragging a row reorders the grid live, and releasing the mouse writes Row_Order back for every
' shown row, using rowOrders filled by the last reload.
Imports System.Data.SqlClient
Imports System.Data.Sql
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports System.Drawing.Drawing2D
Imports DevExpress.ClipboardSource

Public Class frm_job_interview
    ''' <summary>
    ''' Set by the '...' cell click and read by the edit and delete actions, so they act on the last
    ''' row clicked.
    ''' </summary>
    Dim Rows_ID As String
    Dim Detail As String
    ''' <summary>
    ''' Grid row index being dragged; -1 means no drag is pending, and MouseMove ignores the mouse
    ''' until MouseDown sets it.
    ''' </summary>
    Dim fromIndex As Integer = -1
    Dim isDragging As Boolean = False
    Dim mouseDownPoint As Point


    Private Sub frm_job_interview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' GroupBox1 is shown only when the user's Division is one of these two values.
        If M_permiss.Division = "กรรมการบริหาร" Or M_permiss.Division = "ผู้ช่วยกรรมการบริหาร" Then
            GroupBox1.Visible = True
        Else
            GroupBox1.Visible = False
        End If

        ' Must run before the first load, because Get_datagridview reads the filter combo's text,
        ' which is set here.
        Reset_combobox_Division()

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' The columns are configured before loading, and column 2 holds the hidden Rows_id
            ' that later handlers read back.
            .Columns(0).Width = 50
            .Columns(2).Visible = False

            .Columns(3).ReadOnly = True
        End With
        Get_datagridview()
    End Sub

    Private Sub frm_Responsibility_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Txt_Detail.Text = ""
    End Sub

    Private Sub Txt_Detail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Detail.KeyPress
        ' Enter is swallowed and focus moves to the save button, so a second Enter then clicks it.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        'ตรวจสอบชื่อส่วนของ
        If (Combo_Division.Text = "") Then
            M_cd.msg_confirm("กรุณาระบุตำแหน่งงาน !", "แจ้งเตือน")
        Else
            'ตรวจสอบชื่อชื่อรายการสัมภาษณ์
            If (Txt_Detail.Text = "") Then
                M_cd.msg_confirm("กรุณาระบุรายการสัมภาษณ์ !", "แจ้งเตือน")
            Else


                ' The duplicate check ignores Division, so a Detail already saved under any
                ' division blocks the insert. Doubling the quotes keeps text such as O'Neil inside
                ' the SQL literal.
                M_cd.Sql = "select count (*) from TB_Emproyee_interview where Detail='" & Me.Txt_Detail.Text.Replace("'", "''") & "'"
                If M_cd.cmd_excuteScalar() > 0 Then
                    M_cd.msg_confirm("ชื่อรายการนี้มีแล้ว !", "แจ้งเตือน")
                    Txt_Detail.Focus()
                    Txt_Detail.SelectAll()
                Else

                    M_cd.connect()
                    M_cd.Sql = "insert into TB_Emproyee_interview (Division,Detail) values(@Division,@Detail)"
                    ' The settings value picks whether the command runs on Cn or Cn2; the same
                    ' switch repeats before every command below.
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                    Else
                        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                    End If
                    M_cd.cmd.Parameters.Clear()
                    M_cd.cmd.Parameters.AddWithValue("Division", Combo_Division.Text)
                    M_cd.cmd.Parameters.AddWithValue("Detail", Txt_Detail.Text)
                    Dim Result As Integer = M_cd.cmd.ExecuteNonQuery()
                    ' A zero row count leaves the grid unchanged; on success the list reloads and
                    ' the text is selected, ready for the next entry.
                    If Result = 0 Then
                        M_cd.msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
                    Else
                        Get_datagridview()
                        Txt_Detail.Focus()
                        Txt_Detail.SelectAll()
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub Reset_combobox_Division()
        M_cd.Sql = "SELECT DISTINCT category_name FROM TB_Emproyee_Category ORDER BY category_name ASC"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        Combo_Division.Items.Clear()
        Combo_Division_filter.Items.Clear()
        For Each row As DataRow In dt.Rows
            Combo_Division.Items.Add(row("category_name").ToString())

            Combo_Division_filter.Items.Add(row("category_name").ToString())
        Next
        ' The extra entry goes after the real categories; Get_datagridview adds no division
        ' condition when it is selected.
        Combo_Division_filter.Items.Add("ทั้งหมด")
        Combo_Division_filter.Text = "ทั้งหมด"
    End Sub

    Private Sub Combo_Division_filter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Division_filter.SelectedIndexChanged
        Get_datagridview()
    End Sub

    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Clearing the box cancels any pending delayed reload for this form and reloads at once.
        ' Other text restarts the 2000 ms delay, so typing 'abc' quickly causes one reload after
        ' the last key.
        If String.IsNullOrWhiteSpace(SearchControl1.Text) Then
            ' ถ้าช่อง SearchControl1 ว่าง ให้ยกเลิก Timer
            M_gn.StopTimer(Me.Name)
            Get_datagridview()
        Else
            ' ถ้ายังมีข้อความ → ใช้ StartDelayedAction เรียกอัปเดตข้อมูลหลัง 2 วินาที
            M_gn.StartDelayedAction(Me.Name, 2000, Sub()
                                                       Get_datagridview()
                                                   End Sub)
        End If
    End Sub

    Private Sub SearchControl1_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonPressed
        Me.SearchControl1.Text = ""
        Get_datagridview()
    End Sub

    Friend Sub Get_datagridview()
        ' กำหนดเงื่อนไข WHERE สำหรับการค้นหา
        Dim searchCondition As String = "Detail LIKE '%" & SearchControl1.Text.Replace("'", "''") & "%'"

        ' เงื่อนไขสำหรับตำแหน่งงาน
        Dim divisionCondition As String = ""
        If Combo_Division_filter.Text <> "ทั้งหมด" Then
            divisionCondition = "AND Division = '" & Combo_Division_filter.Text.Replace("'", "''") & "'"
        End If


        M_cd.Sql = $"SELECT * FROM TB_Emproyee_interview 
            WHERE {searchCondition} {divisionCondition} 
            ORDER BY 
            Division,Row_Order ASC"

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        With DataGridView1
            .Rows.Clear()
            ' rowOrders is rebuilt in step with the grid, so index i holds the Row_Order that grid
            ' row i was loaded with.
            rowOrders.Clear()
            For i = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 28
                ' Column 1 shows a 1-based running number, not the stored Row_Order.
                .Rows(i).Cells(1).Value = (i + 1)
                .Rows(i).Cells(2).Value = dt.Rows(i)("Rows_id").ToString
                .Rows(i).Cells(3).Value = dt.Rows(i)("Division").ToString
                .Rows(i).Cells(4).Value = dt.Rows(i)("Detail").ToString
                rowOrders.Add(dt.Rows(i)("Row_Order"))
            Next
        End With
    End Sub

    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        Dim hit As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
        ' Only a press on a cell arms a drag; a press on a header or empty space leaves fromIndex
        ' unchanged.
        If hit.Type = DataGridViewHitTestType.Cell Then
            fromIndex = hit.RowIndex
            mouseDownPoint = e.Location
            isDragging = False
        End If
    End Sub

    Private Sub DataGridView1_MouseMove(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseMove
        If e.Button = MouseButtons.Left AndAlso fromIndex >= 0 Then
            Dim dx As Integer = Math.Abs(e.X - mouseDownPoint.X)
            Dim dy As Integer = Math.Abs(e.Y - mouseDownPoint.Y)

            ' ตรวจสอบว่าเป็นการลากจริง (ระยะขยับ > เกณฑ์)
            If dx > 5 OrElse dy > 5 Then
                isDragging = True
            End If

            If isDragging Then
                Dim hit As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
                Dim speed As Integer = hit.RowIndex

                ' The row moves each time the cursor enters a different row. Example: starting on
                ' row 3 and moving up gives 3 to 2, then 2 to 1, with fromIndex following each
                ' step.
                If speed >= 0 AndAlso speed <> fromIndex Then
                    Dim row As DataGridViewRow = DataGridView1.Rows(fromIndex)
                    DataGridView1.Rows.Remove(row)
                    DataGridView1.Rows.Insert(speed, row)
                    fromIndex = speed ' อัปเดต index ใหม่
                End If
            End If
        End If
    End Sub

    Private Sub DataGridView1_MouseUp(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseUp

        ' Order is saved only after a real drag, then the drag state is reset for the next press.
        If isDragging Then
            ' อัปเดตลำดับใหม่ลงฐานข้อมูล
            SaveRowOrderToDatabase()
        End If

        fromIndex = -1
        isDragging = False
    End Sub

    ''' <summary>
    ''' Not reordered when rows are dragged, so its indexes stay tied to the positions at load time.
    ''' </summary>
    Private rowOrders As New List(Of Object)
    ''' <summary>
    ''' Sets Row_Order to 1..n in the grid's current order, covering only the rows shown. Rows
    ''' hidden by the filter keep their values. Example: three visible rows get 1, 2, 3. With a
    ''' search text, the shown rows take the orders they were loaded with, in the new order.
    ''' </summary>
    Private Sub SaveRowOrderToDatabase()
        With DataGridView1
            ' Each loop pass issues its own UPDATE on the same connection, one per grid row, with
            ' no reload afterwards.
            M_cd.connect()

            For i As Integer = 0 To .Rows.Count - 1
                ' Rows_id is read from hidden column 2 and converted, since the grid holds it as
                ' text.
                Dim id As Integer = Convert.ToInt32(.Rows(i).Cells(2).Value) ' id มาจาก column ที่ซ่อน
                M_cd.Sql = "UPDATE TB_Emproyee_interview SET Row_Order = @Order WHERE Rows_id = @ID"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If
                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("@Order", If(String.IsNullOrEmpty(SearchControl1.Text), i + 1, rowOrders(i)))
                M_cd.cmd.Parameters.AddWithValue("@ID", id)
                M_cd.cmd.ExecuteNonQuery()
            Next

        End With
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        Try
            With DataGridView1
                ' Only the column headed '...' opens the menu. Any exception is discarded, so a
                ' click with row index -1 ends silently.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Rows_ID = .Rows(e.RowIndex).Cells(2).Value
                    Detail = Convert.ToString(.Rows(e.RowIndex).Cells(4).Value)

                    ' MousePosition is in screen coordinates, which ContextMenuStrip.Show(Point)
                    ' expects, so the menu opens at the cursor.
                    Dim ctm As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(ctm)
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The disabled state and label are reset on every opening, so a permission change takes
        ' effect the next time the menu opens.
        Btn_Delete.Text = "2. ลบออก(จำกัดสิทธิ์)"
        Btn_Delete.Enabled = False
        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "2. ลบออก"
        End If
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click
        ' Detail is the text of column 4 captured when the '...' cell was clicked, so text typed
        ' into that cell before the click is what this update saves.
        If M_cd.confirm("คุณต้องการแก้ไขเป็น (" & Detail & ") " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        M_cd.connect()
        M_cd.Sql = "update TB_Emproyee_interview set Detail=@Detail where Rows_id = @ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@Detail", Detail)
        M_cd.cmd.Parameters.AddWithValue("@ID", Rows_ID)
        Dim Result As Integer = M_cd.cmd.ExecuteNonQuery()
        If Result = 0 Then
            M_cd.msg_error("ไม่สามารถแก้ไขข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        Else
            M_cd.msg_ok("แก้ไข สำเร็จ", "สำเร็จ")
            Get_datagridview()
        End If
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        ' Deletes by the captured Rows_ID; the confirmation shows the id, not the Detail text.
        If M_cd.confirm("คุณต้องการลบรายการรหัส (" & Rows_ID & ") " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        M_cd.connect()
        M_cd.Sql = "delete from TB_Emproyee_interview where Rows_id = @ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@ID", Rows_ID)
        Dim Result As Integer = M_cd.cmd.ExecuteNonQuery()
        If Result = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        Else
            M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            Get_datagridview()
        End If
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        ' The report gets a fixed title and the current division filter text, which may be the all
        ' entry.
        M_bil.Fuc_Print_information("หัวข้อการสัมภาษณ์", Combo_Division_filter.Text)
    End Sub

End Class
