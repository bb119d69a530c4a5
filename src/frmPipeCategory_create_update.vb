' Lets the user add a pipe category to tbl_pipe_category or edit an existing one. The caller sets
' FormMode and EditID, and btn_confirm_Click validates the fields and routes to Insert_into or
' Update_Table. Both methods call connect(), build a parameterized command on Cn or Cn2 depending
' on a settings value, refresh frmPipeCategory's grid if it is visible, and reset the fields
' through Clear_TextBox. After an insert the form stays open for the next entry, while after an
' update it closes.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls

Public Class frmPipeCategory_create_update

    ''' <summary>
    ''' Compared as the exact strings "AddNew" or "Edit"; any other value makes the confirm button
    ''' do nothing after validation.
    ''' </summary>
    Friend FormMode As String = "AddNew"  ' AddNew / Edit
    Friend EditID As Integer = 0          ' category_id ตอนแก้ไข

    ' ================== FORM LOAD ==================
    Private Sub frmPipeCategory_create_update_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Resources.Home_icon
        ' The code is never typed; it is filled only by PreviewPipeCode, through the edit button
        ' or Clear_TextBox.
        txt_code.ReadOnly = True

    End Sub

    ' ================== CLEAR ==================
    Friend Sub Clear_TextBox()
        ' Returns the form to a blank add state with the toggle on, then fetches a new preview
        ' code.
        txt_code.Enabled = True
        txt_code.Text = ""
        txt_name.Text = ""
        txt_remark.Text = ""
        ToggleSwitch1.IsOn = True
        SetToggleStatus(ToggleSwitch1)

        ' รันเลข preview ใหม่
        txt_code.Text = PreviewPipeCode("tbl_pipe_category", "category_code", "CAT")
    End Sub

    ' ================== Generate รหัส ==================
    Private Sub txt_code_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_code.ButtonClick
        txt_code.Text = PreviewPipeCode("tbl_pipe_category", "category_code", "CAT")
    End Sub

    Private Sub ToggleSwitch1_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitch1.Toggled
        SetToggleStatus(ToggleSwitch1)
    End Sub

    ' ================== UPDATE ข้อมูลหมวดหมู่ ==================
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click

        ' Stops at the first empty required field, so the name is checked only once a code exists.
        If Not ValidateInputText(txt_code, "กรุณาระบุรหัส !", False) Then Exit Sub
        If Not ValidateInputText(txt_name, "กรุณาระบุชื่อ !", False) Then Exit Sub

        If FormMode = "AddNew" Then

            ' เช็ครหัสซ้ำ
            Sql = "SELECT COUNT(*) FROM tbl_pipe_category WHERE category_code='" & txt_code.Text.Replace("'", "''") & "'"
            ' Single quotes in the code are doubled before being placed in the SQL text; any
            ' existing row with that code stops the add.
            If cmd_excuteScalar() > 0 Then
                msg_confirm("รหัสซ้ำ กรุณรันรหัสใหม่อีกครั้ง !", "แจ้งเตือน")
                Exit Sub
            End If

            ' Answering No leaves the form unchanged and saves nothing.
            If confirm("คุณต้องการเพิ่มข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            Insert_into()

        ElseIf FormMode = "Edit" Then

            ' Blocks an edit when no row id was supplied.
            If EditID <= 0 Then
                msg_confirm("ไม่พบรายการที่ต้องการแก้ไข !", "แจ้งเตือน")
                Exit Sub
            End If

            If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            Update_Table()

        End If

    End Sub

    ' ================== INSERT ข้อมูล ==================
    Private Sub Insert_into()

        Cursor.Current = Cursors.WaitCursor

        Try
            connect()
            ' The code is generated again here, so the stored code is this fresh preview, which
            ' the field then shows.
            txt_code.Text = PreviewPipeCode("tbl_pipe_category", "category_code", "CAT")

            Sql = "
            INSERT INTO tbl_pipe_category
            (
                category_code,
                category_name,
                category_remark,
                is_active
            )
            VALUES
            (
                @category_code,
                @category_name,
                @category_remark,
                @is_active
            )
        "

            ' An empty setting selects Cn, otherwise Cn2; Update_Table repeats the same choice.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()

            cmd.Parameters.AddWithValue("@category_code", txt_code.Text.Trim())
            cmd.Parameters.AddWithValue("@category_name", txt_name.Text.Trim())
            cmd.Parameters.AddWithValue("@category_remark", txt_remark.Text.Trim())
            ' The toggle's Boolean state is passed directly as is_active.
            cmd.Parameters.AddWithValue("@is_active", ToggleSwitch1.IsOn)

            ' Zero affected rows counts as failure and skips the grid refresh and the clearing of
            ' the fields.
            If cmd.ExecuteNonQuery() = 0 Then
                msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

            If frmPipeCategory.Visible = True Then
                frmPipeCategory.Search_data_To_DataGridView1()
            End If

            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")

            Clear_TextBox()

        Catch ex As Exception
            ' Any exception, including a connection failure, is shown with its message; Finally
            ' still restores the cursor.
            msg_error("บันทึกข้อมูลผิดพลาด: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ' ================== UPDATE ข้อมูล ==================
    Private Sub Update_Table()

        Cursor.Current = Cursors.WaitCursor

        Try
            connect()

            Sql = "
            UPDATE tbl_pipe_category SET
                category_name = @category_name,
                category_remark = @category_remark,
                is_active = @is_active,
                updated_at = GETDATE()
            WHERE category_id = @category_id
        "

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()

            ' category_code is not part of the update, so an edit changes only the name, remark
            ' and active flag, with updated_at set by the server's GETDATE().
            cmd.Parameters.AddWithValue("@category_id", EditID)
            cmd.Parameters.AddWithValue("@category_name", txt_name.Text.Trim())
            cmd.Parameters.AddWithValue("@category_remark", txt_remark.Text.Trim())
            cmd.Parameters.AddWithValue("@is_active", ToggleSwitch1.IsOn)

            If cmd.ExecuteNonQuery() = 0 Then
                msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

            If frmPipeCategory.Visible = True Then
                frmPipeCategory.Search_data_To_DataGridView1()
            End If

            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")

            Clear_TextBox()
            ' Unlike an insert, a successful edit closes the form after clearing it.
            Me.Close()

        Catch ex As Exception
            msg_error("แก้ไขข้อมูลผิดพลาด: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

End Class
