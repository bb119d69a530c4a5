' Keeps the list of target group names in TB_target_Group. Loading the form fills the grid with
' every name and a running number. Clicking a row remembers its name for the context-menu delete
' and edit actions. The save button inserts a new name and links it to the signed-in user in
' TB_taget_permiss. Every query first assigns the shared Sql text and then builds a command from
' it, so Sql must be set before Create_Command or the inline SqlCommand constructors run.
Imports System.Data.SqlClient
Public Class frm_target_Group
    ''' <summary>
    ''' Holds the name from the most recently clicked row. Delete and edit both act on it, and it is
    ''' Nothing until a row has been clicked.
    ''' </summary>
    Dim Group_name As String
    Private Sub frm_target_Group_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill 'กำหนดขนาดตามตารางอัตโนมัต'
            .SelectionMode = DataGridViewSelectionMode.CellSelect ' เลือกทั้งเซลย์'
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True 'ให้ข้อความขึ้นบรรทัดใหม่อัตโนมัติ'
            .Columns(0).Width = 50   'ความกว้างคอลัมน์แรก'
            .Columns(1).Width = 50   'ความกว้างคอลัมน์ที่ 2'
        End With
        ' The entry box is cleared on each load so earlier text does not carry over.
        txt_group_ad.Text = ""
        Get_Data_To_GridView1()
    End Sub
    Friend Sub Get_Data_To_GridView1()
        Try
            Cursor.Current = Cursors.WaitCursor
            With DataGridView1
                ' Sorting ascending makes the running numbers in column 1 follow alphabetical
                ' order.
                Sql = String.Format(" SELECT Group_name FROM TB_target_Group ORDER BY Group_name ASC")
                Dim dt As DataTable = cmd_excuteTeDataTable()
                ' This method also runs after save and delete, so the grid is emptied first;
                ' without this, every refresh would append duplicate rows.
                .Rows.Clear()
                If dt.Rows.Count > 0 Then
                    For i As Integer = 0 To dt.Rows.Count - 1
                        ' The grid was just cleared, so each appended row lands at index i, which
                        ' Rows(i) relies on. For example, the third result (i = 2) gets 3 in
                        ' column 1 and its name in column 2.
                        .Rows.Add()
                        .Rows(i).Height = 28
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = dt.Rows(i).Item("Group_name").ToString
                    Next i
                End If
            End With
        Catch ex As Exception
            msg_confirm("รีเซ็ตรายการผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This line sits outside the Try block, so the cursor is restored after an error as well.
        Cursor.Current = Cursors.Default
    End Sub
    Private Function Create_Command(Group_name_Value As String) As SqlCommand
        connect()
        Dim command As SqlCommand
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            command = New SqlCommand(Sql, Cn)
        Else
            command = New SqlCommand(Sql, Cn2)
        End If
        command.Parameters.AddWithValue("@Group_name", If(Group_name_Value, ""))
        Return command
    End Function
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks give RowIndex -1 and row-header clicks give ColumnIndex -1, so both are
        ' skipped to avoid an out-of-range row lookup.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            With DataGridView1
                Dim row As Integer = .Rows.Count
                ' The name is read from whichever cell in the row is clicked, so it is already set
                ' when the menu opens.
                Group_name = .Rows(e.RowIndex).Cells(2).Value
                ' Only the column headed "..." opens the menu, and it appears at the mouse
                ' position.
                If .Columns(e.ColumnIndex).HeaderText = "..." Then
                    Dim pos As New System.Drawing.Point(Control.MousePosition.X, Control.MousePosition.Y)
                    ContextMenuStrip1.Show(pos)
                End If
            End With
        End If
    End Sub
    Private Sub Btn_Save_ad_Click(sender As Object, e As EventArgs) Handles Btn_Save_ad.Click
        ' Names shorter than four characters are rejected: "ABC" stops here with a warning, while
        ' "ABCD" passes.
        If txt_group_ad.Text.Length < 4 Then
            msg_confirm("กรุณาระบุชื่อกลู่มหรือหมวดหมู่ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' The entered value is used for the duplicate check and both inserts, so they all
        ' compare the same text.
        Dim Group_name_Ad As String = txt_group_ad.Text
        Sql = "select count (*) from TB_target_Group where Group_name = @Group_name"
        Dim count = Create_Command(Group_name_Ad).ExecuteScalar()
        ' A name that already exists only produces a warning, and nothing is inserted.
        If count > 0 Then
            msg_confirm("ชื่อกลู่มหรือหมวดหมู่นี้มีอยู่แล้ว !", "แจ้งเตือน")
        Else
            Dim Cf As Object = confirm("คุณต้องการเพิ่มข้อมูล ใช่หรือไม่ ?", "ยืนยัน")
            If Cf = MsgBoxResult.No Then
                Exit Sub
            End If
            connect()
            Sql = "insert into TB_target_Group (Group_name) values(@Group_name)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Group_name", Group_name_Ad)
            Dim re As Integer = cmd.ExecuteNonQuery
            If re = 0 Then
                msg_confirm("บันทึก TB_target_Group ไม่สำเร็จ", "แจ้งเตือน")
                Exit Sub
            End If

            ' Any existing link between this group and the user named in Frm_main.Lbl_Username is
            ' deleted first, so after the insert below exactly one such row remains.
            Sql = "select count (*) from TB_taget_permiss where Group_name = @Group_name AND User_Permiss = @User_Permiss"
            Dim check_cmd As SqlCommand = Create_Command(Group_name_Ad)
            check_cmd.Parameters.AddWithValue("@User_Permiss", Frm_main.Lbl_Username.Text)
            If check_cmd.ExecuteScalar() > 0 Then
                Sql = "delete from TB_taget_permiss where Group_name = @Group_name AND User_Permiss = @User_Permiss"
                Dim delete_cmd As SqlCommand = Create_Command(Group_name_Ad)
                delete_cmd.Parameters.AddWithValue("@User_Permiss", Frm_main.Lbl_Username.Text)
                delete_cmd.ExecuteNonQuery()
            End If

            connect()
            Sql = "insert into TB_taget_permiss (Group_name,User_Permiss) values(@Group_name,@User_Permiss)"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Group_name", Group_name_Ad)
            cmd.Parameters.AddWithValue("User_Permiss", Frm_main.Lbl_Username.Text)
            ' If this insert affects no rows, the group row inserted above stays in place, because
            ' nothing here undoes it.
            Dim result As Integer = cmd.ExecuteNonQuery
            If result = 0 Then
                msg_confirm("บันทึก TB_taget_permiss ไม่สำเร็จ", "แจ้งเตือน")
                Exit Sub
            End If
            ' The box is cleared and the grid reloaded only after both inserts have succeeded.
            txt_group_ad.Text = ""
            Get_Data_To_GridView1()
            msg_ok("บันทึกสำเร็จ", "สำเร็จ")
        End If
    End Sub
    Private Sub btn_delete_Click(sender As Object, e As EventArgs) Handles btn_delete.Click
        ' Group_name comes from the last CellClick. If no row was clicked, Create_Command binds it
        ' as an empty string.
        Dim Cf As Object = confirm("ลบรายการ ( " & Group_name & " ) หากมีการนำชื่อหมวดหมู่นี้ไปใช้งานระบบจะลบข้อมูลนั้นออกด้วย" & vbCrLf & vbCrLf & "คุนต้องการลบ ใช่หรือไม่ ?", "ยืนยัน")
        If Cf = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Rows that depend on the group are removed before the group itself. The count only
        ' decides whether each delete runs.
        Sql = "select count (*) from TB_taget_permiss where Group_name = @Group_name"
        Dim C1 = Create_Command(Group_name).ExecuteScalar()
        If C1 > 0 Then
            Sql = "DELETE FROM TB_taget_permiss where Group_name = @Group_name"
            Create_Command(Group_name).ExecuteNonQuery()
        End If
        Sql = "select count (*) from TB_taget_week where Group_name = @Group_name"
        Dim C2 = Create_Command(Group_name).ExecuteScalar()
        If C2 > 0 Then
            Sql = "DELETE FROM TB_taget_week where Group_name = @Group_name"
            Create_Command(Group_name).ExecuteNonQuery()
        End If
        ' r is the number of group rows deleted. Zero means the name was not found, and in that
        ' case the grid is not refreshed.
        Sql = "DELETE FROM TB_target_Group where Group_name = @Group_name"
        Dim r As Integer = Create_Command(Group_name).ExecuteNonQuery()
        If r > 0 Then
            Get_Data_To_GridView1()
            msg_ok("ลบรายการสำเร็จ", "สำเร็จ")
        Else
            msg_confirm("ไม่สามารถลบรายการ (" & Group_name & ") ได้ !", "แจ้งเตือน")
        End If
    End Sub
    Private Sub btn_Edit_Click(sender As Object, e As EventArgs) Handles btn_Edit.Click
        ' The clicked name is passed as the old value to the edit form, which is shown modally.
        ' Get_Data_To_GridView1 is declared Friend, so other classes can call it to refresh this
        ' grid.
        With frm_target_group_Edit
            .txt_group_Old.Text = Group_name
            .txt_group_New.Text = ""
            .ShowDialog()
        End With
    End Sub
End Class
