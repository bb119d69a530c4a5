' Keeps a list of compensation items per job division in TB_Emproyee_compensation and lets the
' user add, filter, search, reorder by drag and drop, edit through a second form, and delete them.
' Get_datagridview is the only loader: it fills DataGridView1 and the parallel rowOrders list, and
' each change path calls it again. MouseDown, MouseMove and MouseUp share fromIndex, isDragging
' and mouseDownPoint, and the new order is written to the database only on MouseUp. A click on the
' "..." column stores the row's ID, division and detail in form fields, which the context-menu
' edit and delete handlers then read.
Imports System.Data.SqlClient
Imports System.ComponentModel

Public Class frm_compensation
    ''' <summary>
    ''' Grid row being dragged, or -1 when no press on a cell is active; MouseMove ignores movement
    ''' while it is negative.
    ''' </summary>
    Private fromIndex As Integer = -1
    Private isDragging As Boolean = False
    Private mouseDownPoint As Point
    Dim Compensation_ID As String
    Dim DivisionSelect As String
    Dim Detail As String

    Private Sub frm_compensation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' The add group box is shown only when the user's division matches one of these two values
        ' and is hidden for everyone else.
        If M_permiss.Division = "กรรมการบริหาร" Or M_permiss.Division = "ผู้ช่วยกรรมการบริหาร" Then
            Me.GroupBox1_adnew.Visible = True
        Else
            Me.GroupBox1_adnew.Visible = False
        End If
        ' The filter combo must hold its all-divisions value before the first load, because
        ' Get_datagridview reads its text to build the division condition.
        Reset_combobox_Division()

        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            ' Grid layout: column 1 gets the running number, hidden column 2 holds
            ' Compensation_ID, column 3 holds the division and column 4 holds the detail, and
            ' every handler below reads cells by these indexes.
            .Columns(0).Width = 50
            .Columns(2).Visible = False
            .Columns(3).ReadOnly = True

        End With
        Get_datagridview()
    End Sub

    Private Sub frm_compensation_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Txt_Detail.Text = ""
    End Sub

    Private Sub Txt_Detail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Detail.KeyPress
        ' Enter is swallowed and moves focus to the Save button, so the user confirms the entry
        ' with a second Enter instead of adding a line break.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            btn_Save.Focus()
            Exit Sub
        End If

    End Sub

    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Combo_Division.Text = "" Then
            msg_confirm("กรุณาระบุตำแหน่งงาน !", "แจ้งเตือน")
            Exit Sub
        End If
        If Txt_Detail.Text = "" Then
            msg_confirm("กรุณาระบุรายการสัมภาษณ์ !", "แจ้งเตือน")
            Exit Sub
        End If

        ' The duplicate check matches Detail alone, so the same item name is refused even when it
        ' is entered for a different division.
        Sql = "select count (*) from TB_Emproyee_compensation where Detail='" & Replace(Txt_Detail.Text, "'", "''") & "'"
        Dim num As Integer = cmd_excuteScalar()
        If num > 0 Then
            msg_confirm("ชื่อรายการนี้มีแล้ว !", "แจ้งเตือน")
            Txt_Detail.Focus()
            Txt_Detail.SelectAll()
            Exit Sub
        End If

        connect()

        Sql = "insert into TB_Emproyee_compensation (Division,Detail) values(@Division,@Detail)"
        ' An empty connection-switch setting selects Cn, and any other value selects Cn2;
        ' connect() is called first so the chosen connection is ready.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Division", Combo_Division.Text)
        cmd.Parameters.AddWithValue("Detail", Txt_Detail.Text)

        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        Else
            ' After a successful insert the grid is reloaded and then renumbered, which gives
            ' every shown row, including the new one, a Row_Order that matches its grid position.
            Get_datagridview()
            SaveRowOrderToDatabase()
            Txt_Detail.Focus()
            Txt_Detail.SelectAll()
        End If

    End Sub

    Private Sub Reset_combobox_Division()
        ' Both combos list every category from the category table, and only the filter combo gets
        ' the extra all-divisions entry at the end.
        Sql = "SELECT DISTINCT category_name FROM TB_Emproyee_Category ORDER BY category_name ASC"
        Dim dt As DataTable = cmd_excuteTeDataTable()
        Combo_Division.Items.Clear()
        Combo_Division_filter.Items.Clear()
        For Each row As DataRow In dt.Rows
            Combo_Division.Items.Add(row("category_name").ToString())
            Combo_Division_filter.Items.Add(row("category_name").ToString())
        Next
        ' เพิ่ม "ทั้งหมด" เป็น option เพิ่มเติม
        Combo_Division_filter.Items.Add("ทั้งหมด")
        Combo_Division_filter.Text = "ทั้งหมด"

    End Sub

    Private Sub Combo_Division_filter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Division_filter.SelectedIndexChanged
        Get_datagridview()
    End Sub

    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp

        If String.IsNullOrWhiteSpace(SearchControl1.Text) Then
            ' Blank text cancels a pending search and reloads the grid at once.
            StopTimer(Me.Name)
            Get_datagridview()
        Else
            ' Non-blank text schedules a reload 2000 ms later under this form's name, which is the
            ' same key StopTimer uses for blank text.
            StartDelayedAction(Me.Name, 2000, Sub()
                                                  Get_datagridview()
                                              End Sub)
        End If

    End Sub

    Private Sub SearchControl1_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonPressed
        SearchControl1.Text = ""
        Get_datagridview()
    End Sub

    Friend Sub Get_datagridview()

        'ค้นหาตามรายการ
        Dim byDetail As String = "Detail LIKE '%" & Replace(SearchControl1.Text, "'", "''") & "%'"
        'เลือกตามตำแหน่ง
        Dim byDivision As String = ""
        ' Any filter value other than the all-divisions entry adds a division condition; the
        ' condition starts with AND so it can follow the detail condition.
        If Combo_Division_filter.Text <> "ทั้งหมด" Then
            byDivision = "AND Division = '" & Replace(Combo_Division_filter.Text, "'", "''") & "'"
        End If

        ' The detail condition is always present, so the WHERE clause is never empty; with an
        ' empty search box it becomes LIKE '%%'. Sorting by Division first keeps each division's
        ' rows together, ordered by their stored Row_Order.
        Sql = String.Format("SELECT Compensation_ID,Division,Detail,Row_Order FROM TB_Emproyee_compensation 
            WHERE {0} {1} 
            ORDER BY Division,Row_Order ASC", byDetail, byDivision)

        Dim dt As DataTable = cmd_excuteTeDataTable()
        With DataGridView1
            .Rows.Clear()
            rowOrders.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 28
                ' Column 1 shows the display position starting at 1, not the stored Row_Order,
                ' which goes into rowOrders at the same index.
                .Rows(i).Cells(1).Value = i + 1
                .Rows(i).Cells(2).Value = dt.Rows(i)("Compensation_ID").ToString
                .Rows(i).Cells(3).Value = dt.Rows(i)("Division").ToString
                .Rows(i).Cells(4).Value = dt.Rows(i)("Detail").ToString
                rowOrders.Add(dt.Rows(i)("Row_Order"))
            Next
        End With
    End Sub

    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        Dim hit As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
        If hit.Type = DataGridViewHitTestType.Cell Then
            fromIndex = hit.RowIndex
            mouseDownPoint = e.Location
            isDragging = False
        End If
    End Sub

    Private Sub DataGridView1_MouseMove(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseMove
        If e.Button = MouseButtons.Left AndAlso fromIndex >= 0 Then
            Dim deltaX As Integer = Math.Abs(e.X - mouseDownPoint.X)
            Dim deltaY As Integer = Math.Abs(e.Y - mouseDownPoint.Y)

            ' A movement of more than 5 pixels on either axis turns the press into a drag, so a
            ' plain click never moves a row.
            If deltaX > 5 OrElse deltaY > 5 Then
                isDragging = True
            End If

            If isDragging Then
                Dim hit As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
                Dim toIndex As Integer = hit.RowIndex

                ' The row is moved each time the cursor enters a different row, and fromIndex
                ' follows it, so the next move is measured from the row's new position rather than
                ' from where the drag began.
                If toIndex >= 0 AndAlso toIndex <> fromIndex Then
                    Dim rowToMove As DataGridViewRow = DataGridView1.Rows(fromIndex)
                    DataGridView1.Rows.Remove(rowToMove)
                    DataGridView1.Rows.Insert(toIndex, rowToMove)
                    fromIndex = toIndex ' อัปเดตให้ตรงกับตำแหน่งใหม่
                End If
            End If
        End If
    End Sub

    Private Sub DataGridView1_MouseUp(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseUp
        ' A press that never passed the drag threshold writes nothing; in both cases the drag
        ' state is reset for the next press.
        If isDragging Then
            ' บันทึก Row_Order ลงฐานข้อมูลแค่ตอนปล่อยเมาส์
            SaveRowOrderToDatabase()
        End If

        fromIndex = -1
        isDragging = False
    End Sub

    ''' <summary>
    ''' Row_Order values in the order the rows were loaded, one for each grid row; dragging moves
    ''' grid rows but leaves this list as loaded.
    ''' </summary>
    Private rowOrders As New List(Of Object)
    ''' <summary>
    ''' Writes Row_Order 1..n in grid order. Only rows currently shown are renumbered; rows hidden
    ''' by the filter keep their old value. With a search text, the shown rows take the orders they
    ''' were loaded with, in the new grid order, so rows hidden by the search keep their place.
    ''' </summary>
    Private Sub SaveRowOrderToDatabase()
        With DataGridView1
            connect()
            For i As Integer = 0 To .Rows.Count - 1
                Dim id As Integer = Convert.ToInt32(.Rows(i).Cells(2).Value)

                Sql = "UPDATE TB_Emproyee_compensation SET Row_Order = @Order WHERE Compensation_ID = @ID"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    cmd = New SqlCommand(Sql, Cn)
                Else
                    cmd = New SqlCommand(Sql, Cn2)
                End If

                cmd.Parameters.Clear()
                ' Example with a search active: loaded orders 3, 7, 9 for rows A, B, C, and C is
                ' dragged to the top, so C gets 3, A gets 7 and B gets 9.
                cmd.Parameters.AddWithValue("@Order", If(String.IsNullOrEmpty(SearchControl1.Text), i + 1, rowOrders(i)))
                cmd.Parameters.AddWithValue("@ID", id)
                cmd.ExecuteNonQuery()
            Next
        End With
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        Try
            With DataGridView1
                Dim ColHead As String = .Columns(e.ColumnIndex).HeaderText  'รับค่าหัวคอลัม
                ' Only the "..." column opens the menu. On a header click the row index is -1, the
                ' cell lookup throws, and the empty Catch means nothing opens.
                If ColHead = "..." Then

                    Compensation_ID = .Rows(e.RowIndex).Cells(2).Value
                    DivisionSelect = .Rows(e.RowIndex).Cells(3).Value
                    Detail = .Rows(e.RowIndex).Cells(4).Value

                    Dim pos As New Point(MousePosition.X, MousePosition.Y)
                    ' The selected row's ID, division and detail remain in form fields after the
                    ' menu closes, because the edit and delete handlers read them later.
                    If Not String.IsNullOrEmpty(Compensation_ID) Then
                        ContextMenuStrip1.Show(pos)
                    End If

                End If
            End With
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Both items start disabled with their restricted captions, and each is enabled and given
        ' its plain caption only when the user holds its own permission code.
        btn_edit.Enabled = False
        Btn_Delete.Enabled = False
        btn_edit.Text = "1. แก้ไขข้อมูล(จำกัดสิทธิ์)"
        Btn_Delete.Text = "2. ลบออก(จำกัดกรรมการบริหาร)"

        If M_permiss.HasPermission("chk_64") Then
            btn_edit.Enabled = True
            btn_edit.Text = "1. แก้ไขข้อมูล"
        End If
        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "2. ลบออก"
        End If
    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        Fuc_Print_information("ผลตอบแทนของพนักงาน", Combo_Division_filter.Text)
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click

        With frm_compensation_edit
            .lbl_id.Text = Compensation_ID
            ' The edit form's division list comes from an inner join with TB_Emproyee, so it
            ' offers only categories that have at least one employee, unlike the add combo, which
            ' lists every category.
            Sql = "SELECT Distinct category_name from TB_Emproyee em 
                INNER JOIN TB_Emproyee_Category cat ON em.category_id=cat.category_id 
                Order by cat.category_name ASC"
            cmd_excuteComboBoxAndListBox(.Combo_Division)
            .Combo_Division.Text = DivisionSelect
            .Txt_Detail.Text = Detail
            .ShowDialog()
        End With

    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click

        ' An item that has any row in TB_Emproyee_compensation_record cannot be deleted, and the
        ' check runs before the user is asked to confirm.
        Sql = "select count (*) from TB_Emproyee_compensation_record where Compensation_ID='" & Replace(Compensation_ID, "'", "''") & "'"
        Dim num As Integer = cmd_excuteScalar()
        If num > 0 Then
            msg_confirm("รายการ (" & Detail & ") ถูกนำไปใช้กับ พนง.แล้ว 
ไม่สามารถลบได้ !", "แจ้งเตือน")
            Exit Sub
        End If

        If confirm("คุณต้องการลบรายการ (" & Detail & ") 

   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

        Sql = "delete from TB_Emproyee_compensation where Compensation_ID = '" & Replace(Compensation_ID, "'", "''") & "'"
        ' A delete that affects zero rows shows an error and leaves the grid as it is; the grid is
        ' reloaded only after a successful delete.
        If cmd_excuteNonquery() = 0 Then
            msg_error("ไม่สามารถลบข้อมูล TB_Emproyee_compensation ได้ !", "ผิดพลาด")
            Exit Sub
        End If

        msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
        Get_datagridview()

    End Sub

End Class
