''' <summary>
''' Lets the user add a new machine record to tbl_pipe_machine or edit an existing one, with
''' FormMode choosing the path and EditID naming the row in Edit mode. On load and on every reset it
''' fills the type list and, through Clear_TextBox, previews a new machine code. btn_confirm_Click
''' validates the inputs, then hands off to Insert_into or Update_Table. Both of those choose Cn or
''' Cn2 from the connection setting and run a parameterised command. On success they refresh the
''' list on frmPipeMachine if it is showing, and then clear the inputs.
''' </summary>
Public Class frmPipeMachine_create_update
    ''' <summary>
    ''' Only "AddNew" and "Edit" are acted on in btn_confirm_Click; any other value makes confirm do
    ''' nothing after validation.
    ''' </summary>
    Friend FormMode As String = "AddNew"
    ''' <summary>
    ''' machine_id used in the UPDATE WHERE clause; the default 0 is rejected in Edit mode, so
    ''' callers must set it before confirming.
    ''' </summary>
    Friend EditID As Integer = 0
    ' ชื่อประเภทเครื่องจักร
    Private Const MachineTypeCut As String = "งานตัด"
    Private Const MachineTypeRoll As String = "งานรีด"

    Private Sub frmPipeMachine_create_update_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Resources.Home_icon
        ' The code cannot be typed; it only changes through PreviewPipeCode, from the box's button
        ' or from a reset.
        txt_code.ReadOnly = True
        LoadTypeCombo()
    End Sub

    ''' <summary>
    ''' Resets all inputs for a fresh entry, defaulting the record to active and previewing the next
    ''' code; called after each successful save.
    ''' </summary>
    Friend Sub Clear_TextBox()
        txt_code.Enabled = True
        txt_code.Text = ""
        LoadTypeCombo()
        txt_name.Text = ""
        txt_remark.Text = ""
        ToggleSwitch1.IsOn = True
        ' Same call as the Toggled handler, so the toggle's status display matches the IsOn value
        ' just set.
        M_pipe_global.SetToggleStatus(ToggleSwitch1)
        txt_code.Text = M_pipe_global.PreviewPipeCode("tbl_pipe_machine", "machine_code", "MCH")
    End Sub


    'เติมข้อมูลลง ComboBox เมื่อ Load ฟอร์ม
    Friend Sub LoadTypeCombo()

        ' A bound ComboBox's Items cannot be changed while DataSource is set, so the binding is
        ' removed before Items.Clear.
        combo_type.DataSource = Nothing
        combo_type.DisplayMember = ""
        combo_type.ValueMember = ""

        combo_type.Items.Clear()
        combo_type.Items.AddRange(
        {
            MachineTypeCut,
            MachineTypeRoll
        })

        ' DropDownList stops free typing, so machine_type can only be one of the two constants.
        combo_type.DropDownStyle = ComboBoxStyle.DropDownList

        If combo_type.Items.Count > 0 Then
            ' Selects the first entry, MachineTypeCut, by default.
            combo_type.SelectedIndex = 0
        Else
            combo_type.Text = ""
        End If
    End Sub

    Private Sub txt_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_code.ButtonClick
        txt_code.Text = M_pipe_global.PreviewPipeCode("tbl_pipe_machine", "machine_code", "MCH")
    End Sub

    Private Sub ToggleSwitch1_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitch1.Toggled
        M_pipe_global.SetToggleStatus(ToggleSwitch1)
    End Sub

    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click

        ' Checks run in order, and the first one that returns False stops the save.
        If Not M_pipe_global.ValidateInputText(txt_code, "กรุณาระบุรหัส !", False) Then Exit Sub
        If Not M_pipe_global.ValidateInputText(combo_type, "กรุณาระบุประเภท !", False) Then Exit Sub
        If Not M_pipe_global.ValidateInputText(txt_name, "กรุณาระบุชื่อ !", False) Then Exit Sub

        'ถ้า FormMode เป็น AddNew เท่านั้น ที่ต้องเช็ค มิฉะนั้นจะ เข้าไปเช็คด้วยในการแก้ไข
        If FormMode = "AddNew" Then
            ' Single quotes are doubled for the SQL literal, e.g. A'1 becomes 'A''1'; a count
            ' above 0 means the code already exists.
            M_cd.Sql = "SELECT COUNT(*) FROM tbl_pipe_machine WHERE machine_code='" & txt_code.Text.Replace("'", "''") & "'"
            If M_cd.cmd_excuteScalar > 0 Then
                M_cd.msg_confirm("รหัสซ้ำ กรุณรันรหัสใหม่อีกครั้ง !", "แจ้งเตือน")
                Exit Sub
            End If
            If M_cd.confirm("คุณต้องการเพิ่มข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If

            Insert_into()

        ElseIf FormMode = "Edit" Then
            ' Catches an Edit opened without a row id, since EditID defaults to 0.
            If EditID <= 0 Then
                M_cd.msg_confirm("ไม่พบรายการที่ต้องการแก้ไข !", "แจ้งเตือน")
                Exit Sub
            End If

            If M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If

            Update_Table()
        End If

    End Sub
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        Try
            M_cd.connect()
            ' The code is regenerated just before the insert, so the saved machine_code is this
            ' fresh preview rather than the one shown when confirm was clicked.
            txt_code.Text = M_pipe_global.PreviewPipeCode("tbl_pipe_machine", "machine_code", "MCH")

            M_cd.Sql = "
            INSERT INTO tbl_pipe_machine
            (
                machine_code,
                machine_name,
                machine_type,
                machine_remark,
                is_active
            )
            VALUES
            (
                @machine_code,
                @machine_name,
                @machine_type,
                @machine_remark,
                @is_active
            )
        "

            ' An empty setting uses Cn; any other value uses Cn2. Update_Table makes the same
            ' choice.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If

            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("@machine_code", txt_code.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@machine_name", txt_name.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@machine_type", combo_type.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@machine_remark", txt_remark.Text.Trim())
            ' The Boolean IsOn is inferred as a SQL bit parameter.
            M_cd.cmd.Parameters.AddWithValue("@is_active", ToggleSwitch1.IsOn)

            ' A zero row count gets a failure message, while exceptions go to the Catch instead.
            If M_cd.cmd.ExecuteNonQuery() = 0 Then
                M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Else
                ' The list form is refreshed only while it is visible.
                If frmPipeMachine.Visible = True Then
                    frmPipeMachine.Search_data_To_DataGridView1()
                End If
                M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
                Clear_TextBox()

            End If

        Catch ex As Exception
            M_cd.msg_error("บันทึกข้อมูลผิดพลาด: " & ex.Message, "ผิดพลาด")

        Finally
            ' Runs on success and on error, so the wait cursor is always restored.
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        Try
            M_cd.connect()

            ' machine_code is left unchanged on edit, and updated_at takes the server's time.
            M_cd.Sql = "
            UPDATE tbl_pipe_machine SET
                machine_name = @machine_name,
                machine_type = @machine_type,
                machine_remark = @machine_remark,
                is_active = @is_active,
                updated_at = GETDATE()
            WHERE machine_id = @machine_id
        "

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If

            M_cd.cmd.Parameters.Clear()
            M_cd.cmd.Parameters.AddWithValue("@machine_id", EditID)
            M_cd.cmd.Parameters.AddWithValue("@machine_name", txt_name.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@machine_type", combo_type.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@machine_remark", txt_remark.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@is_active", ToggleSwitch1.IsOn)

            If M_cd.cmd.ExecuteNonQuery() = 0 Then
                M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Else
                If frmPipeMachine.Visible = True Then
                    frmPipeMachine.Search_data_To_DataGridView1()
                End If

                M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
                Clear_TextBox()
                ' Unlike an insert, which keeps the form open for the next entry, a successful
                ' edit closes it.
                Me.Close()

            End If

        Catch ex As Exception
            M_cd.msg_error("แก้ไขข้อมูลผิดพลาด: " & ex.Message, "ผิดพลาด")

        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

End Class
