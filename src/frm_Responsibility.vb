' Maintains the responsibility items in TB_Emproyee_Responsi and shows them in DataGridView1,
' where each item belongs to a Division and can be added, edited, deleted, printed or reordered.
' Every query picks its connection the same way: M_cd.Cn when
' My.Settings.Swicht_ConnectionString_Control is empty, otherwise M_cd.Cn2. Get_datagridview fills
' the grid, and the filter combo, the search box and each successful change call it. The hidden
' grid column 2 holds each row's Rows_id. SaveRowOrderToDatabase reads those ids back after a drag
' or an insert to rewrite Row_Order. The fields Rows_ID and Detail carry the row picked through
' the "..." column to the edit and delete handlers behind ContextMenuStrip1.
Imports System.ComponentModel

Public Class frm_Responsibility
    ''' <summary>
    ''' Grid index of the row being dragged. A value of -1 means no press on a cell is active, and
    ''' MouseMove checks for that before doing anything.
    ''' </summary>
    Dim fromIndex As Integer = -1
    ''' <summary>
    ''' Set once the pointer moves more than 5 pixels from mouseDownPoint. Only then does MouseUp
    ''' write the order.
    ''' </summary>
    Dim isDragging As Boolean = False
    Dim mouseDownPoint As Point
    ''' <summary>
    ''' Rows_ID and Detail hold the row last picked through the "..." column and are read by
    ''' btn_edit_Click and Btn_Delete_Click. They stay Nothing until a pick is made.
    ''' </summary>
    Dim Rows_ID As String
    Dim Detail As String
    Private Sub frm_Responsibility_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' GroupBox1 is shown only when the user's Division equals one of these two values.
        If M_permiss.Division = "กรรมการบริหาร" Or M_permiss.Division = "ผู้ช่วยกรรมการบริหาร" Then
            GroupBox1.Visible = True
        Else
            GroupBox1.Visible = False
        End If
        ' The combos are filled before the grid is styled. The filter combo is left on the ทั้งหมด
        ' entry, so the first load below lists every division.
        Call Reset_combobox_Division()
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Column roles used throughout: 1 holds a display number, 2 the hidden Rows_id, 3 the
            ' Division (read-only) and 4 the Detail text.
            .Columns(0).Width = 50
            .Columns(2).Visible = False
            .Columns(3).ReadOnly = True
        End With
        Call Get_datagridview()
    End Sub

    Private Sub frm_Responsibility_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Txt_Detail.Text = ""
    End Sub

    Private Sub Txt_Detail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Detail.KeyPress
        ' Enter (character 13) is marked handled so the text box never receives it. Focus then
        ' moves to btn_Save without clicking it.
        If e.KeyChar = Chr(13) Then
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

        M_cd.connect()
        ' The duplicate check matches Detail across the whole table, not only the chosen division,
        ' so the same text cannot be saved under two positions.
        M_cd.Sql = "select count (*) from TB_Emproyee_Responsi where Detail=@Detail"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("Detail", Txt_Detail.Text)
        If M_cd.cmd.ExecuteScalar > 0 Then
            M_cd.msg_confirm("ชื่อรายการนี้มีแล้ว !", "แจ้งเตือน")
            Txt_Detail.Focus()
            Txt_Detail.SelectAll()
            Exit Sub
        End If
        M_cd.connect()

        ' Row_Order is not set here. The new row gets a number only from a later
        ' SaveRowOrderToDatabase pass whose filter includes this row's division.
        M_cd.Sql = "insert into TB_Emproyee_Responsi (Division,Detail) values(@Division,@Detail)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If

        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("Division", Combo_Division.Text)
        M_cd.cmd.Parameters.AddWithValue("Detail", Txt_Detail.Text)
        Dim i As Integer = M_cd.cmd.ExecuteNonQuery
        ' When zero rows are affected, the method stops here without reloading the grid.
        If i = 0 Then
            M_cd.msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
            Exit Sub
        End If

        Call Get_datagridview()
        ' The grid is reloaded first so the new row is in it. The save then renumbers the rows of
        ' the filtered position, following the grid's order.
        Call SaveRowOrderToDatabase()
        Txt_Detail.Focus()
        Txt_Detail.SelectAll()
    End Sub

    Private Sub Reset_combobox_Division()

        ' Only categories linked to at least one employee appear, each once and sorted. The entry
        ' combo and the filter combo both get the same list.
        M_cd.Sql = "SELECT DISTINCT cat.category_name 
           FROM TB_Emproyee AS em
           INNER JOIN TB_Emproyee_Category cat ON em.category_id = cat.category_id 
           ORDER BY cat.category_name ASC"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        Combo_Division.Items.Clear()
        Combo_Division_filter.Items.Clear()
        For Each dr As DataRow In dt.Rows
            Combo_Division.Items.Add(dr("category_name").ToString)
            Combo_Division_filter.Items.Add(dr("category_name").ToString)
        Next
        ' ทั้งหมด is added after the sorted names and selected. Get_datagridview and
        ' SaveRowOrderToDatabase compare the filter text to this same literal to drop the Division
        ' condition.
        Combo_Division_filter.Items.Add("ทั้งหมด")
        Combo_Division_filter.Text = "ทั้งหมด"
    End Sub

    Private Sub Combo_Division_filter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Division_filter.SelectedIndexChanged
        Call Get_datagridview()
    End Sub

    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Each key release passes the grid reload to M_gn.StartDelayedAction with this form's key
        ' and 1500, instead of calling Get_datagridview directly.
        M_gn.StartDelayedAction("frm_responsibillity_SearchControl1", 1500,
                            Sub()
                                Get_datagridview()
                            End Sub)

    End Sub

    Private Sub SearchControl1_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonPressed
        ' The search text is cleared before the reload, so the reload runs with no search text.
        SearchControl1.Text = ""
        Call Get_datagridview()
    End Sub
    Friend Sub Get_datagridview()
        ' The search condition is always present. The cleaned text is wrapped in % on both sides,
        ' so any Detail containing it matches.
        Dim search As String = "Detail LIKE @Search"
        Dim filter As String = ""
        ' The Division condition is added only for a specific division. The @Division parameter
        ' below is added under the same test, so the query text and the parameters stay in step.
        If Combo_Division_filter.Text <> "ทั้งหมด" Then
            filter = "AND Division = @Division"
        End If
        ' Rows are sorted by Division and then Row_Order, the same order SaveRowOrderToDatabase
        ' reads and rewrites.
        M_cd.Sql = String.Format("SELECT Rows_id,Division,Detail FROM TB_Emproyee_Responsi 
            WHERE {0} {1} 
            ORDER BY Division,Row_Order ASC", search, filter)

        M_cd.connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@Search", "%" & M_gn.CleanTextinput(SearchControl1.Text) & "%")
        If filter <> "" Then
            M_cd.cmd.Parameters.AddWithValue("@Division", Combo_Division_filter.Text)
        End If
        Dim dt As New DataTable
        Using da As New SqlClient.SqlDataAdapter(M_cd.cmd)
            da.Fill(dt)
        End Using
        With DataGridView1
            ' The grid is rebuilt from scratch. Column 1 gets the position in this result (1, 2,
            ' 3…), not the stored Row_Order, so numbering restarts with each filter or search.
            .Rows.Clear()

            For i As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(i).Height = 28 '<<----ปรับขนาดความสูงของ Rows
                .Rows(i).Cells(1).Value = i + 1
                .Rows(i).Cells(2).Value = dt.Rows(i)("Rows_id").ToString
                .Rows(i).Cells(3).Value = dt.Rows(i)("Division").ToString
                .Rows(i).Cells(4).Value = dt.Rows(i)("Detail").ToString
            Next
        End With
    End Sub

    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown


        Dim hitTest = DataGridView1.HitTest(e.X, e.Y)
        ' Only a press on a cell arms a drag. A press elsewhere leaves fromIndex at the -1 that
        ' MouseUp set.
        If hitTest.Type = DataGridViewHitTestType.Cell Then
            fromIndex = hitTest.RowIndex
            mouseDownPoint = e.Location
            isDragging = False
        End If

    End Sub

    Private Sub DataGridView1_MouseMove(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseMove


        If e.Button = MouseButtons.Left AndAlso fromIndex >= 0 Then

            ' ตรวจสอบว่าเมาส์เคลื่อนไหวเกินระยะขั้นต่ำ (ป้องกันการลากปกติ)
            Dim dx As Integer = Math.Abs(e.X - mouseDownPoint.X)
            Dim dy As Integer = Math.Abs(e.Y - mouseDownPoint.Y)
            ' The threshold is 5 pixels on either axis. For example, a move of 3 right and 4 down
            ' stays a click, while 6 right starts a drag. Once set, isDragging stays true until
            ' MouseUp.
            If dx > 5 OrElse dy > 5 Then
                isDragging = True
            End If

            If isDragging Then


                Dim hitTest = DataGridView1.HitTest(e.X, e.Y)

                Dim toIndex As Integer = hitTest.RowIndex
                ' RowIndex is -1 when the pointer is off the rows, so moving there changes
                ' nothing.
                If toIndex >= 0 AndAlso toIndex <> fromIndex Then

                    ' สลับแถว
                    Dim rowToMove As DataGridViewRow = DataGridView1.Rows(fromIndex)
                    ' Removing and then inserting at toIndex puts the row exactly at the hovered
                    ' index in both directions. For example, for a,b,c,d,e moving c from 2 to 3,
                    ' removal gives a,b,d,e and inserting at 3 gives a,b,d,c,e.
                    DataGridView1.Rows.Remove(rowToMove)
                    DataGridView1.Rows.Insert(toIndex, rowToMove)

                    ' fromIndex follows the row, so the next move in the same drag starts from the
                    ' row's new place.
                    fromIndex = toIndex

                End If
            End If
        End If
    End Sub

    Private Sub DataGridView1_MouseUp(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseUp
        If isDragging Then

            ' Only a real drag writes the order to the database. A plain click leaves Row_Order
            ' unchanged.
            Call SaveRowOrderToDatabase()
        End If
        fromIndex = -1
        isDragging = False
    End Sub
    Private Sub SaveRowOrderToDatabase()
        ' All rows of the filtered position are renumbered 1 to N. Rows in the grid fill, in
        ' on-screen order, the places they held; rows hidden by the search keep their place.
        ' Rows hidden by the position filter keep the Row_Order they already had.
        With DataGridView1
            M_cd.connect()
            Dim filter As String = ""
            If Combo_Division_filter.Text <> "ทั้งหมด" Then
                filter = "WHERE Division = @Division"
            End If
            ' Unlike the grid query, this one ignores the search text. It returns every row of the
            ' filtered division or divisions, shown or hidden, in stored order.
            M_cd.Sql = "SELECT Rows_id FROM TB_Emproyee_Responsi " & filter & " ORDER BY Division,Row_Order ASC"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If
            M_cd.cmd.Parameters.Clear()
            If filter <> "" Then
                M_cd.cmd.Parameters.AddWithValue("@Division", Combo_Division_filter.Text)
            End If
            Dim dt As New DataTable
            Using da As New SqlClient.SqlDataAdapter(M_cd.cmd)
                da.Fill(dt)
            End Using
            Dim gridIds As New List(Of Integer)
            For r As Integer = 0 To .Rows.Count - 1
                gridIds.Add(Convert.ToInt32(.Rows(r).Cells(2).Value))
            Next
            Dim orderedIds As New List(Of Integer)
            Dim k As Integer = 0
            For Each dr As DataRow In dt.Rows
                Dim id As Integer = Convert.ToInt32(dr("Rows_id"))
                ' Stored places held by shown rows are refilled in grid order. Example: stored
                ' 10,11,12,13 with only 11 and 13 shown and dragged to 13,11 gives 10,13,12,11.
                ' The k check keeps gridIds(k) in range.
                If gridIds.Contains(id) AndAlso k < gridIds.Count Then
                    id = gridIds(k)
                    k += 1
                End If
                orderedIds.Add(id)
            Next
            ' Row_Order is written as 1 to N in list order, with one UPDATE per row. Under ทั้งหมд
            ' the numbering runs across all divisions, and reads sort by Division first. So a row
            ' dropped among another division's rows still lists under its own division after a
            ' reload.
            For i As Integer = 0 To orderedIds.Count - 1
                ' This Integer hides the form's String field Rows_ID inside the loop only.
                Dim Rows_ID As Integer = orderedIds(i)

                M_cd.Sql = "UPDATE TB_Emproyee_Responsi SET Row_Order = @Order WHERE Rows_id = @ID"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                Else

                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If

                M_cd.cmd.Parameters.Clear()
                M_cd.cmd.Parameters.AddWithValue("@Order", i + 1)
                M_cd.cmd.Parameters.AddWithValue("@ID", Rows_ID)
                M_cd.cmd.ExecuteNonQuery()
            Next

        End With
    End Sub

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        Try
            With DataGridView1
                ' Only clicks in the column headed "..." open the menu. A header click gives index
                ' -1, the lookup throws, and the empty Catch drops the error.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then       ' ถ้าคลิกในคอลั่มน์เลือก

                    ' Rows_ID takes the hidden id cell converted to String. Detail takes the
                    ' Detail cell as it reads at this click.
                    Rows_ID = .Rows(e.RowIndex).Cells(2).Value
                    Detail = Convert.ToString(.Rows(e.RowIndex).Cells(4).Value)

                    ' MousePosition is in screen coordinates, which is what Show(Point) expects,
                    ' so the menu opens at the cursor.
                    Dim p As New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(p)

                End If
            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Delete starts disabled with the restricted label. It is enabled, with the plain label,
        ' only when HasPermission returns true for chk_65, and this check runs on every opening.
        Btn_Delete.Text = "2. ลบออก(จำกัดสิทธิ์)"
        Btn_Delete.Enabled = False
        If M_permiss.HasPermission("chk_65") Then
            Btn_Delete.Enabled = True
            Btn_Delete.Text = "2. ลบออก"
        End If

    End Sub

    Private Sub Btn_Print_Click(sender As Object, e As EventArgs) Handles Btn_Print.Click
        ' The printout uses the current filter text, which may be ทั้งหมด.
        M_bil.Fuc_Print_information("ความรับผิดชอบต่อหน้าที่", Combo_Division_filter.Text)
    End Sub

    Private Sub btn_edit_Click(sender As Object, e As EventArgs) Handles btn_edit.Click


        ' The update writes the Detail captured at the "..." click for the Rows_ID picked at that
        ' same click.
        If M_cd.confirm("คุณต้องการแก้ไขเป็น (" & Detail & ") " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

        M_cd.connect()
        M_cd.Sql = "update TB_Emproyee_Responsi set Detail=@Detail where Rows_id = @Rows_id"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@Detail", Detail)
        M_cd.cmd.Parameters.AddWithValue("@Rows_id", Rows_ID)
        ' When zero rows are affected, an error is shown and the grid is not reloaded.
        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_error("ไม่สามารถแก้ไขข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        End If

        M_cd.msg_ok("แก้ไข สำเร็จ", "สำเร็จ")

        Call Get_datagridview()
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If M_cd.confirm("คุณต้องการลบรายการรหัส (" & Rows_ID & ") " & vbNewLine & vbNewLine & "   ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub

        ' The main row is deleted first. Only if at least one row went does the code move on to
        ' rows in TB_Emproyee_Responsi_s with the same Responsi_id.
        M_cd.Sql = "delete from TB_Emproyee_Responsi where Rows_id = '" & Rows_ID & "'"
        If M_cd.cmd_excuteNonquery = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
            Exit Sub
        End If

        ' A failure deleting those linked rows is dropped by the empty Catch, so the success
        ' message still appears.
        Try
            M_cd.Sql = "delete from TB_Emproyee_Responsi_s where Responsi_id = '" & Rows_ID & "'"
            M_cd.cmd_excuteNonquery()
        Catch ex As Exception

        End Try

        M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")

        ' Deleting leaves a gap in Row_Order. Sorting still works, and the next save renumbers the
        ' rows.
        Call Get_datagridview()
    End Sub

End Class
