' Maintains a list of default query items, each with a category group and a detail text. Items can
' be added, filtered, renamed, deleted and reordered by dragging grid rows. Get_datagridview
' reloads the grid and, in the same pass, fills rowOrders with each shown row's stored Row_Order
' at the same index. SaveRowOrderToDatabase reads that parallel list when a search is active. The
' "..." column click stores QR_ID and QR_Detail for the context menu handlers. Every direct
' SqlCommand is built on Cn when the connection-switch setting is empty and on Cn2 otherwise.
Imports System.ComponentModel
Public Class frm_em_query_default
    Private Sub frm_query_default_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Column 2 is hidden but holds QR_ID, which the order update and the context menu read
            ' back by index; column 1 holds the running number.
            .Columns(0).Width = 50
            .Columns(1).Width = 50
            .Columns(2).Visible = False
        End With

        ' Categories are loaded before the grid because Get_datagridview reads
        ' Combo_Division_filter.Text to decide whether to filter by group.
        Call Reset_combobox_Division()
        Call Get_datagridview()
    End Sub
    Private Sub frm_Query_ad_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Call Clear_TextBox()

    End Sub
    Private Sub Reset_combobox_Division()

        M_cd.Sql = "SELECT DISTINCT cat.category_name 
           FROM TB_Emproyee AS em
           INNER JOIN TB_Emproyee_Category cat ON em.category_id = cat.category_id 
           ORDER BY cat.category_name ASC"

        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

        Combo_Division.Items.Clear()
        Combo_Division_filter.Items.Clear()
        For Each dr As DataRow In dt.Rows
            Combo_Division.Items.Add(dr("category_name").ToString)
            Combo_Division_filter.Items.Add(dr("category_name").ToString)
        Next
        ' The "all" entry is added only to the filter combo, after the categories;
        ' Get_datagridview treats it as no group filter.
        Combo_Division_filter.Items.Add("ทั้งหมด")
        Combo_Division_filter.Text = "ทั้งหมด"
    End Sub
    Private Sub Txt_QR_Detail_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_QR_Detail.KeyPress
        ' Enter (character 13) is swallowed and moves focus to the Save button instead of reaching
        ' the text box.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            btn_Save.Focus()
        End If
    End Sub
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click
        If Combo_Division.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุหมวดหมู่/ฝ่าย !", "แจ้งเตือน")
            Return
        ElseIf Txt_QR_Detail.Text = "" Then
            M_cd.msg_confirm("กรุณาระบุรายการ !", "แจ้งเตือน")
            Return
        End If

        ' The duplicate check looks at the detail text in every group, so the same text cannot be
        ' saved under two categories; single quotes are doubled for the literal.
        M_cd.Sql = "select count (*) from TB_Emproyee_Query_default where QR_Detail='" & Replace(Txt_QR_Detail.Text, "'", "''") & "'"
        If M_cd.cmd_excuteScalar() > 0 Then
            M_cd.msg_confirm("รายการนี้มีอยู่แล้ว !", "แจ้งเตือน")
            Txt_QR_Detail.Focus()
            Txt_QR_Detail.SelectAll()
            Exit Sub
        End If
        M_cd.connect()
        M_cd.Sql = "insert into TB_Emproyee_Query_default (QR_Group,QR_Detail) values(@QR_Group,@QR_Detail)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@QR_Group", Combo_Division.Text)
        M_cd.cmd.Parameters.AddWithValue("@QR_Detail", Txt_QR_Detail.Text)

        If M_cd.cmd.ExecuteNonQuery = 0 Then
            M_cd.msg_confirm("บันทึกไม่สำเร็จ", "แจ้งเตือน")
        Else
            Call Get_datagridview()
            ' The reload comes first so the new item is in the grid; renumbering then gives it a
            ' Row_Order from its loaded position.
            Call SaveRowOrderToDatabase()
            Call Clear_TextBox()
            Txt_QR_Detail.Focus()
            Txt_QR_Detail.SelectAll()
        End If
    End Sub
    Private Sub Clear_TextBox()

        Txt_QR_Detail.Text = ""

    End Sub
    Private Sub Combo_Division_filter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Division_filter.SelectedIndexChanged
        Call Get_datagridview()

    End Sub
    Private Sub SearchControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyUp
        ' Instead of reloading on every key, the reload is handed to M_gn.StartDelayedAction with
        ' a 1500 ms delay under this key string.
        M_gn.StartDelayedAction("frm_em_query_default_SearchControl1", 1500, Sub() Get_datagridview())
    End Sub

    Private Sub SearchControl1_ButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchControl1.ButtonPressed
        SearchControl1.Text = ""
        Call Get_datagridview()
    End Sub

    Friend Sub Get_datagridview()
        Dim searchValue As String = SearchControl1.Text
        ' The search value is wrapped as "%value%", so typing "ab" matches any detail containing
        ' "ab".
        Dim searchfilter As String = "QR_Detail LIKE @Search"
        Dim filterText As String = ""
        If Combo_Division_filter.Text <> "ทั้งหมด" Then
            filterText = "AND QR_Group = @QR_Group"
        End If
        ' Rows are sorted by group first, so with "all" selected the grid positions run across
        ' groups and renumbering follows that combined order.
        M_cd.Sql = $"SELECT QR_ID,QR_Group,QR_Detail,Row_Order FROM TB_Emproyee_Query_default 
            WHERE {searchfilter} {filterText} 
            ORDER BY QR_Group,Row_Order ASC"
        M_cd.connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
        Else
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
        End If
        M_cd.cmd.Parameters.Clear()
        M_cd.cmd.Parameters.AddWithValue("@Search", "%" & searchValue & "%")
        If filterText <> "" Then
            M_cd.cmd.Parameters.AddWithValue("@QR_Group", Combo_Division_filter.Text)
        End If
        Dim dt As New DataTable
        Using da As New SqlClient.SqlDataAdapter(M_cd.cmd)
            da.Fill(dt)
        End Using
        With DataGridView1
            ' Grid rows and rowOrders are cleared together so index i in one matches index i in
            ' the other until a drag moves grid rows.
            .Rows.Clear()
            rowOrders.Clear()
            For x As Integer = 0 To dt.Rows.Count - 1
                .Rows.Add()
                .Rows(x).Height = 28
                ' The shown number is the 1-based grid position, not the stored Row_Order.
                .Rows(x).Cells(1).Value = x + 1
                .Rows(x).Cells(2).Value = dt.Rows(x)("QR_ID").ToString()
                .Rows(x).Cells(3).Value = dt.Rows(x)("QR_Group").ToString()
                .Rows(x).Cells(4).Value = dt.Rows(x)("QR_Detail").ToString()
                rowOrders.Add(dt.Rows(x)("Row_Order"))

            Next
        End With
    End Sub

    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        Dim hit As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
        ' A drag can only start on a data cell; other hits leave fromIndex at -1, which MouseMove
        ' ignores.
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

            ' Movement of more than 5 pixels on either axis counts as a drag, so a plain click
            ' such as one on the "..." column does not reorder rows.
            If dx > 5 OrElse dy > 5 Then
                isDragging = True
            End If

            If isDragging Then
                Dim hit As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
                Dim toIndex As Integer = hit.RowIndex

                ' The row is moved by removing and reinserting it, and fromIndex follows it.
                ' Dragging row 0 down over rows 1 and 2 moves it to index 1, then to index 2.
                If toIndex >= 0 AndAlso toIndex <> fromIndex Then
                    Dim row As DataGridViewRow = DataGridView1.Rows(fromIndex)
                    DataGridView1.Rows.Remove(row)
                    DataGridView1.Rows.Insert(toIndex, row)
                    fromIndex = toIndex
                End If
            End If
        End If
    End Sub

    Private Sub DataGridView1_MouseUp(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseUp
        ' The order must be saved before reloading, because the reload reads from the database and
        ' would otherwise restore the old order.
        If isDragging Then
            SaveRowOrderToDatabase()
            Call Get_datagridview()
        End If
        ' The drag state is reset on every release, so the next MouseMove does nothing until a new
        ' MouseDown on a cell.
        fromIndex = -1
        isDragging = False
    End Sub

    ''' <summary>
    ''' Holds Row_Order values exactly as read from the DataTable, in load order. Dragging does not
    ''' reorder this list, only the grid rows.
    ''' </summary>
    Private rowOrders As New List(Of Object)
    Private Sub SaveRowOrderToDatabase()
        With DataGridView1
            ' The connection is opened once, and then a new command is built for each row in the
            ' loop.
            M_cd.connect()
            For i As Integer = 0 To .Rows.Count - 1
                ' Row_Order is written as grid position plus one, so only the rows currently shown
                ' are renumbered. With three rows shown they get 1, 2 and 3, whatever values they
                ' had before. With a search text, the shown rows take the orders they were loaded
                ' with, in the new grid order, so rows hidden by the search keep their place.
                Dim qrID As Integer = Convert.ToInt32(.Rows(i).Cells(2).Value) ' cell index 2 เก็บ QR_ID

                M_cd.Sql = "UPDATE TB_Emproyee_Query_default SET Row_Order = @Order WHERE QR_ID = @ID"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
                Else
                    M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
                End If
                M_cd.cmd.Parameters.Clear()
                ' With an empty search, i + 1 is written; otherwise the value loaded at position i
                ' is written.
                M_cd.cmd.Parameters.AddWithValue("@Order", If(String.IsNullOrEmpty(SearchControl1.Text), i + 1, rowOrders(i)))
                M_cd.cmd.Parameters.AddWithValue("@ID", qrID)
                M_cd.cmd.ExecuteNonQuery()
            Next
        End With
    End Sub
    Private fromIndex As Integer = -1
    Private isDragging As Boolean = False
    Private mouseDownPoint As Point
    Private QR_ID As String
    Private QR_Detail As String

    Private Sub DataGridView1_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseClick
        ' Clicks on header cells (index -1) are ignored.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        Try
            With DataGridView1
                ' Only the column headed "..." opens the menu. It first stores the row's id and
                ' detail, which the edit and delete handlers use.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    QR_ID = .Rows(e.RowIndex).Cells(2).Value
                    QR_Detail = .Rows(e.RowIndex).Cells(4).Value

                    Dim loc = New Point(MousePosition.X, MousePosition.Y)
                    ContextMenuStrip1.Show(loc)
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Delete starts disabled and is enabled only when the user has permission chk_65 and no
        ' TB_Emproyee_Query_sub row references this QR_ID.
        Btn_Delete.Enabled = False
        Btn_Delete.Text = "1. ลบออก(จำกัดสิทธิ์)"
        If M_permiss.HasPermission("chk_65") Then
            M_cd.Sql = "select count (*) from TB_Emproyee_Query_sub Where QR_ID='" & Replace(QR_ID, "'", "''") & "'"
            If M_cd.cmd_excuteScalar() > 0 Then
                Btn_Delete.Text = "2. ลบออก(มีการนำไปใช้ในการประเมินแล้ว ไม่สามารถลบได้)"
            Else
                Btn_Delete.Enabled = True
                Btn_Delete.Text = "2. ลบออก"
            End If
        End If
    End Sub

    Private Sub btn_edit_name_Click(sender As Object, e As EventArgs) Handles btn_edit_name.Click
        ' The edit form gets the id and the current text before it opens modally.
        With frm_em_query_default_editName
            .lbl_QR_id.Text = QR_ID
            .txt_Name_Old.Text = QR_Detail
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If M_cd.confirm("คุณต้องการลบข้อมูล (" & QR_Detail & ") 

   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return
        ' The item is deleted by QR_ID, and the follow-up delete in TB_Emproyee_Query_sub runs
        ' only if this removed at least one row.
        M_cd.Sql = "delete from TB_Emproyee_Query_default where QR_ID = '" & Replace(QR_ID, "'", "''") & "'"
        If M_cd.cmd_excuteNonquery() = 0 Then
            M_cd.msg_error("ไม่สามารถลบข้อมูลได้ !", "ผิดพลาด")
        Else
            Try
                ' Sub rows are matched on the detail text, not the id. Any error here is caught
                ' and dropped, so the success message and reload still follow.
                M_cd.Sql = "delete from TB_Emproyee_Query_sub where SF_Detail = '" & Replace(QR_Detail, "'", "''") & "'"
                M_cd.cmd_excuteNonquery()
            Catch ex As Exception

            End Try
            M_cd.msg_ok("ลบข้อมูล สำเร็จ", "สำเร็จ")
            Call Get_datagridview()
        End If
    End Sub
End Class
