' Creates and edits pipe mold records in tbl_pipe_mold from a single form. On confirm, the
' required fields are checked first. Then FormMode picks the path: AddNew rejects a mold_code that
' already exists, asks for confirmation and runs Insert_into; Edit needs a positive EditID and
' runs Update_Table. Both writes build a parameterized command on Cn or Cn2, chosen by a setting,
' and refresh frmPipeMold's grid when that form is visible. After an insert the form resets for
' the next entry; after an update it closes.
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports System.Net.Http


Public Class frmPipeMold_create_update
    ''' <summary>
    ''' These two constants are the only choices the type combo offers, and the chosen text is
    ''' stored as-is in mold_type.
    ''' </summary>
    Const MoldTypeCut As String = "งานตัด"
    Const MoldTypeRoll As String = "งานรีด"

    ''' <summary>
    ''' Only "AddNew" and "Edit" are acted on in btn_confirm_Click; any other value makes the
    ''' confirm button do nothing.
    ''' </summary>
    Friend FormMode As String = "AddNew"  ' ตัวแปรระบุโหมดฟอร์ม (AddNew/Edit)
    ''' <summary>
    ''' Used only in Edit mode, where any value of zero or less is rejected before the update runs.
    ''' </summary>
    Friend EditID As Integer = 0          ' ตัวแปรเก็บ ID รายการที่จะแก้ไข

    Private Sub frmPipeMold_create_update_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Home_icon
        ' Codes come from PreviewPipeCode, not from typing; the button on txt_code asks for a
        ' fresh preview.
        txt_code.ReadOnly = True    'รันรหัสอัตโนมัติ: อ่านอย่างเดียว
        LoadTypeCombo()
    End Sub

    'ล้างข้อมูลในฟอร์มหลังจากบันทึกสำเร็จ
    Friend Sub Clear_TextBox()
        ' Resets every field to its AddNew defaults: first type selected, toggle on, and a newly
        ' previewed code.
        txt_code.Enabled = True
        txt_code.Text = ""
        LoadTypeCombo()
        txt_name.Text = ""
        txt_size.Text = ""
        txt_remark.Text = ""
        ToggleSwitch1.IsOn = True
        SetToggleStatus(ToggleSwitch1)
        txt_code.Text = PreviewPipeCode("tbl_pipe_mold", "mold_code", "MLD")
    End Sub

    Friend Sub LoadTypeCombo()
        ' The DataSource binding is removed before Items is changed, because WinForms does not
        ' allow editing Items on a bound combo.
        combo_type.DataSource = Nothing
        combo_type.DisplayMember = ""
        combo_type.ValueMember = ""
        combo_type.Items.Clear()
        combo_type.Items.AddRange(New Object() {MoldTypeCut, MoldTypeRoll})
        combo_type.DropDownStyle = ComboBoxStyle.DropDownList
        ' ตั้ง index หรือ text default (ถ้าต้องการ)
        If combo_type.Items.Count > 0 Then
            ' Both constants are always added, so the default selection is MoldTypeCut.
            combo_type.SelectedIndex = 0
        Else
            combo_type.Text = ""
        End If
    End Sub


    Private Sub txt_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_code.ButtonClick
        txt_code.Text = PreviewPipeCode("tbl_pipe_mold", "mold_code", "MLD")
    End Sub

    'อัพเดทสถานะ สถานะให้ Toggle เปลี่ยนระหว่าง เปิด/ปิด
    Private Sub ToggleSwitch1_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitch1.Toggled
        SetToggleStatus(ToggleSwitch1)
    End Sub

    ' ปุ่มบันทึกข้อมูล
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click

        '-- ตรวจสอบข้อมูล Input 
        If Not ValidateInputText(txt_code, "กรุณาระบุรหัส !", False) Then Exit Sub
        ' Checks run in order (code, type, name) and stop at the first failure; size and remark
        ' are optional.
        If Not ValidateInputText(combo_type, "กรุณาระบุประเภท !", False) Then Exit Sub
        If Not ValidateInputText(txt_name, "กรุณาระบุชื่อ !", False) Then Exit Sub

        If FormMode = "AddNew" Then
            ' The count query puts the code inline and doubles single quotes, so a code like A'B
            ' is sent as A''B.
            Sql = "SELECT COUNT(*) FROM tbl_pipe_mold WHERE mold_code='" & Replace(txt_code.Text, "'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("รหัสซ้ำ กรุณรันรหัสใหม่อีกครั้ง !", "แจ้งเตือน")
                Exit Sub
            Else
                'ตรวจสอบผลลัพธ์จาก SQL
                If confirm("คุณต้องการเพิ่มข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                ' Insert only happens when the count is zero and the user answers anything other
                ' than No.
                Insert_into()
            End If
            Exit Sub
        ElseIf FormMode = "Edit" Then
            If EditID <= 0 Then
                msg_confirm("ไม่พบรายการที่ต้องการแก้ไข !", "แจ้งเตือน")
                Exit Sub
            End If

            If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Update_Table()
            Exit Sub

        End If

    End Sub

    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        Try
            connect()
            ' The code is previewed again just before the insert, so the saved mold_code is this
            ' new preview, not the value the duplicate check counted.
            txt_code.Text = PreviewPipeCode("tbl_pipe_mold", "mold_code", "MLD")

            Sql = "
            INSERT INTO tbl_pipe_mold
            (
                mold_code,
                mold_name,
                mold_type,
                mold_size,
                mold_remark,
                is_active
            )
            VALUES
            (
                @mold_code,
                @mold_name,
                @mold_type,
                @mold_size,
                @mold_remark,
                @is_active
            )
        "
            ' An empty connection setting means the command uses Cn; any other value means it uses
            ' Cn2.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@mold_code", txt_code.Text.Trim())
            cmd.Parameters.AddWithValue("@mold_name", txt_name.Text.Trim())
            cmd.Parameters.AddWithValue("@mold_type", combo_type.Text.Trim())
            cmd.Parameters.AddWithValue("@mold_size", txt_size.Text.Trim())
            cmd.Parameters.AddWithValue("@mold_remark", txt_remark.Text.Trim())
            ' The toggle's Boolean state is saved as is_active.
            cmd.Parameters.AddWithValue("@is_active", ToggleSwitch1.IsOn)

            ' When zero rows are affected, a warning is shown and the method exits without
            ' refreshing or clearing, so the user's input stays on the form.
            Dim affectedRows As Integer = cmd.ExecuteNonQuery()
            If affectedRows = 0 Then
                msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

            'โหลดข้อมูลใหม่เข้า DataGridView
            If frmPipeMold.Visible Then
                frmPipeMold.Search_data_To_DataGridView1()
            End If

            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()

        Catch ex As Exception
            msg_error("บันทึกข้อมูลผิดพลาด: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        Try
            connect()
            ' mold_code is left unchanged on edit; updated_at is set from the server clock.
            Sql = "
            UPDATE tbl_pipe_mold SET
                mold_name = @mold_name,
                mold_type = @mold_type,
                mold_size = @mold_size,
                mold_remark = @mold_remark,
                is_active = @is_active,
                updated_at = GETDATE()
            WHERE mold_id = @mold_id
        "

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            ' The WHERE clause uses EditID, so zero affected rows means no row has that id.
            cmd.Parameters.AddWithValue("@mold_id", EditID)
            cmd.Parameters.AddWithValue("@mold_name", txt_name.Text.Trim())
            cmd.Parameters.AddWithValue("@mold_type", combo_type.Text.Trim())
            cmd.Parameters.AddWithValue("@mold_size", txt_size.Text.Trim())
            cmd.Parameters.AddWithValue("@mold_remark", txt_remark.Text.Trim())
            cmd.Parameters.AddWithValue("@is_active", ToggleSwitch1.IsOn)

            Dim affectedRows As Integer = cmd.ExecuteNonQuery()

            If affectedRows = 0 Then
                msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If

            ' โหลดข้อมูลใหม่เข้า DataGridView
            If frmPipeMold.Visible Then
                frmPipeMold.Search_data_To_DataGridView1()
            End If

            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()
            ' Unlike an insert, a successful edit closes the form once the success message has
            ' been dismissed.
            Me.Close()   ' ✅ ปิดฟอร์มหลังจากกดตกลงใน msg_ok()

        Catch ex As Exception
            msg_error("แก้ไขข้อมูลผิดพลาด: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

End Class
