''' <summary>
''' Collects a pipe customer's details across tabs and writes them to tbl_pipe_customer, either
''' inserting a new row or updating the row whose id is EditID. A caller sets FormMode and EditID
''' before showing the form. btn_confirm_Click validates the inputs, branches on FormMode and hands
''' off to Insert_into or Update_Table. Each of those builds a parameterised command on Cn or Cn2,
''' depending on a settings switch. When a write affects a row, the list on frmPipeCustomer is
''' re-queried if that form is visible, and the inputs are reset with a fresh customer code.
''' </summary>
Public Class frmPipeCustomer_create_update

    ''' <summary>
    ''' Only "AddNew" and "Edit" are acted on in btn_confirm_Click; with any other value, confirm
    ''' does nothing once validation passes.
    ''' </summary>
    Friend FormMode As String = "AddNew"
    ''' <summary>
    ''' Sent as customer_id by Update_Table; in Edit mode a value of 0 or below stops the save with
    ''' a warning before any database work.
    ''' </summary>
    Friend EditID As Integer = 0

    Private Sub frmPipeCustomer_create_update_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.Home_icon
        ' The code box is read-only, so the customer code only arrives through PreviewPipeCode,
        ' via the box's button or Clear_TextBox.
        txt_code.ReadOnly = True
        ' The form opens on the first tab each time it loads.
        XtraTabControl1.SelectedTabPage = XtraTabPage1
    End Sub

    ''' <summary>
    ''' Resets every input to its blank state, sets the credit fields to 0 and the status switch to
    ''' on, then fills in a new preview code; called after each successful insert or update so the
    ''' form is ready for the next new customer.
    ''' </summary>
    Friend Sub Clear_TextBox()

        ' เปิดให้แก้ไขได้ใหม่
        txt_code.Enabled = True

        ' กล่อง
        txt_code.Text = ""      ' รหัส
        txt_name.Text = ""      ' ชื่อ
        txt_short_name.Text = "" ' ชื่อย่อ

        txt_contact.Text = ""   ' ติดต่อ
        txt_address.Text = ""   ' ที่อยู่
        txt_address2.Text = ""   ' ที่อยู่
        txt_phone.Text = ""     ' โทร
        txt_email.Text = ""     ' อีเมล์
        txt_lineID.Text = ""    ' ไลน์ไอดี
        txt_remark.Text = ""    ' หมายเหตุ

        ' แท็บเครดิต
        txt_credit_day.Text = 0   ' วันเครดิต
        ' Assigning the number 0 to Text stores the string "0" in both credit boxes.
        txt_credit_limit.Text = 0   ' จำกัดจำนวนเครดิต

        ' แท็บภาษี
        txt_taxID.Text = ""    ' เลขผู้เสียภาษี
        txt_branch.Text = ""   ' สาขา

        ' สวิทท์เปิด ปิด
        ToggleSwitch1.IsOn = True
        ' The explicit call keeps the status in step even when IsOn was already True and so no
        ' Toggled event follows.
        SetToggleStatus(ToggleSwitch1)

        ' รัน รหัส
        txt_code.Text = PreviewPipeCode("tbl_pipe_customer", "customer_code", "CUS")

    End Sub

    ''' <summary>
    ''' Lets the user ask for a new preview code, for example after the duplicate-code warning in
    ''' btn_confirm_Click.
    ''' </summary>
    Private Sub txt_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_code.ButtonClick
        '  รัน รหัส
        txt_code.Text = PreviewPipeCode("tbl_pipe_customer", "customer_code", "CUS")
    End Sub

    ''' <summary>
    ''' Runs on each user change, so the status shown by SetToggleStatus follows the switch.
    ''' </summary>
    Private Sub ToggleSwitch1_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitch1.Toggled
        ' สวิทท์ เปิด ปิด
        SetToggleStatus(ToggleSwitch1)
    End Sub

    ''' <summary>
    ''' The checks run in order and the first failure exits, so a missing code is reported before a
    ''' missing name; the last argument is True only for the two credit fields.
    ''' </summary>
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        ' ตรวจสอบ รหัส
        If Not ValidateInputText(txt_code, "กรุณาระบุรหัส !", False) Then Exit Sub
        ' ตรวจสอบ ชื่อ
        If Not ValidateInputText(txt_name, "กรุณาระบุชื่อ !", False) Then Exit Sub

        ' ตรวจสอบ วันเครดิต
        If Not ValidateInputNumber(txt_credit_day, "กรุณาระบุ วันเครดิต เป็นตัวเลข !", True) Then Exit Sub

        ' ตรวจสอบ จำกัดยอดเครดิต
        If Not ValidateInputNumber(txt_credit_limit, "กรุณาระบุ จำกัดยอดเครดิต เป็นตัวเลข !", True) Then Exit Sub

        If FormMode = "AddNew" Then

            '  เช็ค รหัสซ้ำไหม
            Sql = "SELECT COUNT(*) FROM tbl_pipe_customer WHERE customer_code='" & Replace(txt_code.Text, "'", "''") & "'"
            ' Apostrophes in the code were doubled in the string above; a count above zero means
            ' the code already exists, and the save stops so the user can run a new code.
            If cmd_excuteScalar() > 0 Then
                msg_confirm("รหัสซ้ำ กรุณรันรหัสใหม่อีกครั้ง !", "แจ้งเตือน")
                Exit Sub
            End If

            '  คอนเฟิม บันทึกข้อมูลไหม
            If confirm("คุณต้องการเพิ่มข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            ' Reached only when the user's answer is anything other than No.
            Call Insert_into()

        ElseIf FormMode = "Edit" Then
            '  เช็ค ไอดี
            If Not EditID > 0 Then
                msg_confirm("ไม่พบรายการที่ต้องการแก้ไข !", "แจ้งเตือน")
                Exit Sub
            End If

            '  คอนเฟิม บันทึกข้อมูลไหม
            If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            ' The update leaves customer_code untouched; only the other fields, is_active and
            ' updated_at change.
            Call Update_Table()

        End If
    End Sub

    Private Sub Insert_into()

        ' The wait cursor is restored in Finally, so it resets after success, a zero row count or
        ' an exception alike.
        Cursor.Current = Cursors.WaitCursor

        Try
            ' After connecting, the code is fetched again, so the insert uses a fresh preview
            ' value, which also replaces what the user saw.
            connect()

            ' รันรหัสลูกค้าใหม่ เพื่อความแน่ใจ
            txt_code.Text = PreviewPipeCode("tbl_pipe_customer", "customer_code", "CUS")

            ' =========================================================
            '  บันทึก ข้อมูลทั่วไป
            ' =========================================================
            Sql = "
            INSERT INTO tbl_pipe_customer
            (
                customer_code,
                customer_name,
                customer_short_name,
                customer_contact,
                customer_address,
                customer_address2,
                customer_phone,
                customer_email,
                customer_lineid,
                customer_remark,
                credit_day,
                credit_limit,
                customer_taxid,
                customer_branch,
                is_active
            )
            VALUES
            (
                @customer_code,
                @customer_name,
                @customer_short_name,
                @customer_contact,
                @customer_address,
                @customer_address2,
                @customer_phone,
                @customer_email,
                @customer_lineid,
                @customer_remark,
                @credit_day,
                @credit_limit,
                @customer_taxid,
                @customer_branch,
                @is_active
            )
        "

            ' check connect ไฟล์เซ็ตติ้ง
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                ' An empty Swicht_ConnectionString_Control setting selects Cn and any other value
                ' selects Cn2; Update_Table applies the same rule.
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            ' The parameter list is emptied before the fifteen values below are added, one per
            ' placeholder in the INSERT.
            cmd.Parameters.Clear()

            ' ข้อมูลทั่วไป
            cmd.Parameters.AddWithValue("@customer_code", txt_code.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_name", txt_name.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_short_name", txt_short_name.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_contact", txt_contact.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_address", txt_address.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_address2", txt_address2.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_phone", txt_phone.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_email", txt_email.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_lineid", txt_lineID.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_remark", txt_remark.Text.Trim())
            ' The credit values go in as trimmed text; AddWithValue types them as strings, leaving
            ' conversion to the database.
            cmd.Parameters.AddWithValue("@credit_day", txt_credit_day.Text.Trim())
            cmd.Parameters.AddWithValue("@credit_limit", txt_credit_limit.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_taxid", txt_taxID.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_branch", txt_branch.Text.Trim())

            ' The boolean IsOn is sent as-is, so an on switch writes true to is_active.
            cmd.Parameters.AddWithValue("@is_active", ToggleSwitch1.IsOn)

            ' A zero row count is reported and the inputs are kept; otherwise the list refreshes,
            ' success is shown and the form resets for another entry while staying open.
            If cmd.ExecuteNonQuery() = 0 Then
                msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            Else

                '  รีเฟรส ค่าใน Parents
                Refesh_list_data()

                msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
                Call Clear_TextBox()
            End If

        Catch ex As Exception

            ' Any exception, including one from connect, is shown with its message and the inputs
            ' are left as they were.
            msg_error("บันทึกข้อมูลผิดพลาด: " & ex.Message, "ผิดพลาด")

        Finally

            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub Update_Table()

        Cursor.Current = Cursors.WaitCursor

        Try
            connect()

            Sql = "
            UPDATE tbl_pipe_customer SET
                customer_name = @customer_name,
                customer_short_name = @customer_short_name,
                customer_contact = @customer_contact,
                customer_address = @customer_address,
                customer_address2 = @customer_address2,
                customer_phone = @customer_phone,
                customer_email = @customer_email,
                customer_lineid = @customer_lineid,
                customer_remark = @customer_remark,
                credit_day = @credit_day,
                credit_limit = @credit_limit,
                customer_taxid = @customer_taxid,
                customer_branch = @customer_branch,
                is_active = @is_active,
                updated_at = GETDATE()
            WHERE customer_id = @customer_id
        "

            ' check connect ไฟล์เซ็ตติ้ง
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()

            ' The id comes from EditID, so an id that no row has makes the update affect zero rows
            ' and the failure message appears.
            cmd.Parameters.AddWithValue("@customer_id", EditID)
            cmd.Parameters.AddWithValue("@customer_name", txt_name.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_short_name", txt_short_name.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_contact", txt_contact.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_address", txt_address.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_address2", txt_address2.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_phone", txt_phone.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_email", txt_email.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_lineid", txt_lineID.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_remark", txt_remark.Text.Trim())
            cmd.Parameters.AddWithValue("@credit_day", txt_credit_day.Text.Trim())
            cmd.Parameters.AddWithValue("@credit_limit", txt_credit_limit.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_taxid", txt_taxID.Text.Trim())
            cmd.Parameters.AddWithValue("@customer_branch", txt_branch.Text.Trim())
            cmd.Parameters.AddWithValue("@is_active", ToggleSwitch1.IsOn)

            ' Unlike Insert_into, success here also closes the form, after Clear_TextBox has
            ' already reset it.
            If cmd.ExecuteNonQuery() = 0 Then
                msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")

            Else

                '  รีเฟรส ค่าใน Parents
                Refesh_list_data()
                msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
                Call Clear_TextBox()
                Me.Close() ' ปิดฟอร์มหลังแก้ไขสำเร็จ
            End If

        Catch ex As Exception
            msg_error("แก้ไขข้อมูลผิดพลาด: " & ex.Message, "ผิดพลาด")

        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ' รีเฟสข้อมูลในตาราง
    Private Sub Refesh_list_data()

        ' The grid is re-queried only while the default instance of frmPipeCustomer is visible; a
        ' hidden or closed list is left alone.
        If frmPipeCustomer.Visible Then
            frmPipeCustomer.Search_data_To_DataGridView1()
        End If
    End Sub

End Class
