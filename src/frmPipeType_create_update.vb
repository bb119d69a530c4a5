''' <summary>
''' A form for creating and editing pipe-type records in tbl_pipe_type, with FormMode and EditID
''' telling it which record is in play. On load and after every reset, all inputs are made read-only
''' and the confirm button is disabled, and clicking confirm only shows a notice and returns.
''' Insert_into and Update_Table build a command on the shared M_cd object, pick a connection from a
''' setting, and fill parameters through AddTypeParameters. After a successful write they refresh
''' frmPipeType's grid if that form is visible, then reset the fields.
''' </summary>
Public Class frmPipeType_create_update
    ''' <summary>เก็บ mode ของฟอร์ม (AddNew / Edit)</summary>
    Friend FormMode As String = "AddNew"
    ''' <summary>เก็บ ID ของรายการที่แก้ไข</summary>
    Friend EditID As Integer = 0
    Private Const PipeTypeMaintenanceEnabled As Boolean = False

    Private Sub frmPipeType_create_update_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ApplyTypeMaintenanceLock()
    End Sub

    ''' <summary>
    ''' Locks every input and the toggle, and disables and greys out the confirm button. Both Load
    ''' and Clear_TextBox call it, so the lock comes back after each reset.
    ''' </summary>
    Private Sub ApplyTypeMaintenanceLock()
        Dim allowTypeMaintenance As Boolean = PipeTypeMaintenanceEnabled

        txt_code.ReadOnly = True
        txt_name.ReadOnly = True
        txt_sort_order.ReadOnly = True
        txt_remark.ReadOnly = True
        ToggleSwitch1.Enabled = False
        btn_confirm.Enabled = False
        btn_confirm.Text = "ปิดการแก้ไข"
        btn_confirm.ForeColor = Color.Gray
    End Sub

    ''' <summary>
    ''' Returns the form to new-record state. EditID becomes 0 and sort order becomes "0", so the
    ''' CInt in AddTypeParameters can still parse it. The lock is applied again at the end because
    ''' txt_code is re-enabled at the start.
    ''' </summary>
    Friend Sub Clear_TextBox()
        txt_code.Enabled = True

        EditID = 0
        txt_code.Text = ""
        txt_name.Text = ""
        txt_sort_order.Text = "0"
        txt_remark.Text = ""
        ToggleSwitch1.IsOn = True
        ' Called after IsOn is set so the toggle's status display matches the new value, the same
        ' way the Toggled handler does.
        M_pipe_global.SetToggleStatus(ToggleSwitch1)

        ApplyTypeMaintenanceLock()
    End Sub

    Private Sub ToggleSwitch1_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitch1.Toggled
        M_pipe_global.SetToggleStatus(ToggleSwitch1)
    End Sub

    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        Dim cfm_msg As String
        Dim cfm_title As String
        Dim ch_value As Boolean = True

        ' Shows the notice and returns, so this handler never calls Insert_into or Update_Table.
        M_cd.msg_confirm("ระบบปิดการเพิ่ม/แก้ไขประเภทสินค้าไว้ก่อน เนื่องจากประเภทสินค้าเป็นค่าหลักที่ใช้ควบคุมกระบวนการผลิต", "แจ้งเตือน")
        Return
    End Sub

    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor

        Try
            M_cd.connect()

            ' Overwrites whatever the user typed with the code from PreviewPipeCode for
            ' tbl_pipe_type.type_code, so the @type_code parameter added later carries that
            ' previewed value.
            txt_code.Text = M_pipe_global.PreviewPipeCode("tbl_pipe_type", "type_code", "TYPE")

            M_cd.Sql = "
            INSERT INTO tbl_pipe_type
            (
                type_code,
                type_name,
                type_remark,
                sort_order,
                is_active
            )
            VALUES
            (
                @type_code,
                @type_name,
                @type_remark,
                @sort_order,
                @is_active
            )
        "

            ' An empty setting selects Cn, and any other value selects Cn2. Update_Table makes the
            ' same choice.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If

            AddTypeParameters()

            ' Zero affected rows counts as failure and exits before the grid refresh and the
            ' reset.
            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

            If frmPipeType.Visible Then
                frmPipeType.Search_data_To_DataGridView1()
            End If

            M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            ' After an insert the form stays open and blank for the next entry, while Update_Table
            ' also closes it.
            Clear_TextBox()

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

            M_cd.Sql = "
            UPDATE tbl_pipe_type SET
                type_name = @type_name,
                type_remark = @type_remark,
                sort_order = @sort_order,
                is_active = @is_active,
                updated_at = GETDATE()
            WHERE type_id = @type_id
        "

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If

            ' Parameters are cleared here because AddTypeParameters(False) skips its own Clear,
            ' which keeps @type_id from being wiped.
            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("@type_id", EditID)
            AddTypeParameters(False)

            If M_cd.cmd.ExecuteNonQuery = 0 Then
                M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

            If frmPipeType.Visible Then
                frmPipeType.Search_data_To_DataGridView1()
            End If

            M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()
            Me.Close()

        Catch ex As Exception
            M_cd.msg_error("แก้ไขข้อมูลผิดพลาด: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub AddTypeParameters(Optional includeCode As Boolean = True)
        If includeCode Then
            M_cd.cmd.Parameters.Clear()
        End If

        If includeCode Then
            M_cd.cmd.Parameters.AddWithValue("@type_code", txt_code.Text.Trim())
        End If
        M_cd.cmd.Parameters.AddWithValue("@type_name", txt_name.Text.Trim())
        M_cd.cmd.Parameters.AddWithValue("@type_remark", txt_remark.Text.Trim())
        ' CInt throws on empty or non-numeric text, and the caller's Catch then shows the error
        ' message.
        M_cd.cmd.Parameters.AddWithValue("@sort_order", CInt(txt_sort_order.Text.Trim()))
        M_cd.cmd.Parameters.AddWithValue("@is_active", ToggleSwitch1.IsOn)
    End Sub

End Class
