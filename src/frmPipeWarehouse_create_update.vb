' Adds or edits one warehouse row in tbl_pipe_warehouse. The caller sets FormMode and EditID
' before showing the form. The confirm button validates the inputs and then either checks the code
' for duplicates and inserts, or updates the row with id EditID. Both writes build their command
' on the shared M_cd object and pick the connection Cn or Cn2 from a setting. After a successful
' write, the list form's grid is refreshed if that form is open.
Imports System.Data.SqlClient

Public Class frmPipeWarehouse_create_update
    ''' <summary>
    ''' Compared exactly against "AddNew" and "Edit"; any other value makes the confirm button do
    ''' nothing after validation.
    ''' </summary>
    Friend FormMode As String = "AddNew"
    ''' <summary>
    ''' The default of 0 is rejected in Edit mode, so an edit needs a positive id set first.
    ''' </summary>
    Friend EditID As Integer = 0

    Private Sub frmPipeWarehouse_create_update_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The code can't be typed; it only changes through the button handler or Clear_TextBox,
        ' which both fetch a new preview code.
        txt_code.ReadOnly = True
    End Sub


    Friend Sub Clear_TextBox()

        txt_code.Enabled = True
        txt_code.Text = ""
        txt_name.Text = ""
        txt_remark.Text = ""

        ' SetToggleStatus is called by hand because setting IsOn in code is not relied on to
        ' refresh the toggle's display.
        ToggleSwitch1.IsOn = True
        SetToggleStatus(ToggleSwitch1)
        txt_code.Text = PreviewPipeCode("tbl_pipe_warehouse", "warehouse_code", "WH")

    End Sub

    Private Sub txt_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_code.ButtonClick

        txt_code.Text = PreviewPipeCode("tbl_pipe_warehouse", "warehouse_code", "WH")

    End Sub

    Private Sub ToggleSwitch1_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitch1.Toggled

        SetToggleStatus(ToggleSwitch1)

    End Sub

    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click


        ' Validation stops at the first empty required field.
        If ValidateInputText(txt_code, "กรุณาระบุรหัส !", False) = False Then Exit Sub
        If ValidateInputText(txt_name, "กรุณาระบุชื่อ !", False) = False Then Exit Sub


        If FormMode = "AddNew" Then

            ' Doubling single quotes keeps the concatenated literal intact, so O'X is sent as
            ' 'O''X'.
            M_cd.Sql = "SELECT COUNT(*) FROM tbl_pipe_warehouse WHERE warehouse_code='" & txt_code.Text.Replace("'", "''") & "'"

            If (M_cd.cmd_excuteScalar() > 0) Then
                M_cd.msg_confirm("รหัสซ้ำ กรุณรันรหัสใหม่อีกครั้ง !", "แจ้งเตือน")
                Exit Sub
            Else
                ' A No answer leaves the form as it is, with nothing written.
                If M_cd.confirm("คุณต้องการเพิ่มข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                Insert_into()
            End If

        ElseIf FormMode = "Edit" Then

            If EditID <= 0 Then
                M_cd.msg_confirm("ไม่พบรายการที่ต้องการแก้ไข !", "แจ้งเตือน")
                Exit Sub
            End If

            If M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Update_Table()

        End If

    End Sub

    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        Try

            M_cd.connect()

            ' The code is fetched again just before inserting, so the value stored is this newer
            ' preview, not the one checked in btn_confirm_Click. The text box then shows the
            ' stored value.
            txt_code.Text = PreviewPipeCode("tbl_pipe_warehouse", "warehouse_code", "WH")

            M_cd.Sql = "
            INSERT INTO tbl_pipe_warehouse
            (
                warehouse_code,
                warehouse_name,
                warehouse_remark,
                is_active
            )
            VALUES
            (
                @warehouse_code,
                @warehouse_name,
                @warehouse_remark,
                @is_active
            )
        "

            ' An empty setting selects Cn, and anything else selects Cn2. Update_Table uses the
            ' same rule.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If

            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("@warehouse_code", txt_code.Text.Trim)
            M_cd.cmd.Parameters.AddWithValue("@warehouse_name", txt_name.Text.Trim)
            M_cd.cmd.Parameters.AddWithValue("@warehouse_remark", txt_remark.Text.Trim)
            M_cd.cmd.Parameters.AddWithValue("@is_active", ToggleSwitch1.IsOn)

            ' Zero affected rows counts as failure, and the form keeps its contents.
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            Else
                If frmPipeWarehouse.Visible = True Then
                    frmPipeWarehouse.Search_data_To_DataGridView1()
                End If

                M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
                ' The form stays open and gets a new preview code, ready for another entry.
                Clear_TextBox()
                Exit Sub
            End If

        Catch ex As Exception
            M_cd.msg_error("บันทึกข้อมูลผิดพลาด: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        Try
            M_cd.connect()

            ' warehouse_code is never changed on edit. updated_at comes from the server clock.
            M_cd.Sql = "
            UPDATE tbl_pipe_warehouse SET
                warehouse_name = @warehouse_name,
                warehouse_remark = @warehouse_remark,
                is_active = @is_active,
                updated_at = GETDATE()
            WHERE warehouse_id = @warehouse_id
        "

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If

            M_cd.cmd.Parameters.Clear()
            ' If no row has this id, ExecuteNonQuery returns 0 and the failure message is shown.
            M_cd.cmd.Parameters.AddWithValue("@warehouse_id", EditID)
            M_cd.cmd.Parameters.AddWithValue("@warehouse_name", txt_name.Text.Trim)
            M_cd.cmd.Parameters.AddWithValue("@warehouse_remark", txt_remark.Text.Trim)
            M_cd.cmd.Parameters.AddWithValue("@is_active", ToggleSwitch1.IsOn)

            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            Else

                If frmPipeWarehouse.Visible = True Then
                    frmPipeWarehouse.Search_data_To_DataGridView1()
                End If

                M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
                Clear_TextBox()
                ' Unlike an insert, a successful edit closes the form.
                Me.Close()
            End If

        Catch ex As Exception
            ' Connection or SQL errors are caught here and shown with the exception text. The
            ' Finally block still restores the cursor.
            M_cd.msg_error("แก้ไขข้อมูลผิดพลาด: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

End Class
