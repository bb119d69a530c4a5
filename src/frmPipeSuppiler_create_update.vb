''' <summary>
''' Creates or edits a single supplier row in tbl_pipe_supplier. Callers set FormMode and EditID,
''' and btn_confirm_Click uses them to pick a branch after field validation. In AddNew mode it
''' rejects a code that already exists, asks for confirmation, then runs Insert_into. In Edit mode
''' it needs a positive EditID, asks for confirmation, then runs Update_Table. Both writes use a
''' parameterized command on Cn or Cn2, chosen by a setting. On success they refresh the visible
''' supplier list and reset the fields, and an edit also closes the form.
''' </summary>
Public Class frmPipeSuppiler_create_update
    ''' <summary>
    ''' btn_confirm_Click compares this value against "AddNew" and "Edit" only; with any other value
    ''' it does nothing after validation.
    ''' </summary>
    Friend FormMode As String = "AddNew"
    ''' <summary>
    ''' Holds the supplier_id that Update_Table targets. It stays 0 until a caller sets it, and the
    ''' Edit branch refuses any value of 0 or less.
    ''' </summary>
    Friend EditID As Integer = 0

    Private Sub frmPipeSuppiler_create_update_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The code cannot be typed, so it only changes through the field's button or
        ' Clear_TextBox.
        txt_code.ReadOnly = True
        XtraTabControl1.SelectedTabPage = XtraTabPage1
    End Sub

    Friend Sub Clear_TextBox()
        ' Runs after every successful insert or update so the form is ready for the next entry,
        ' and ends by filling in a fresh preview code.
        txt_code.Enabled = True
        txt_code.Text = ""

        txt_name.Text = ""
        txt_short_name.Text = ""
        txt_contact.Text = ""
        txt_address.Text = ""
        txt_phone.Text = ""
        txt_email.Text = ""
        txt_lineID.Text = ""
        txt_remark.Text = ""

        ' Assigning the Integer 0 puts the text "0" in these fields, so the credit fields start
        ' out holding numbers instead of being blank.
        txt_credit_day.Text = 0
        txt_credit_limit.Text = 0

        txt_taxID.Text = ""
        txt_branch.Text = ""

        ' New entries default to active. SetToggleStatus is called directly here instead of
        ' relying on the Toggled handler.
        ToggleSwitch1.IsOn = True
        SetToggleStatus(ToggleSwitch1)


        txt_code.Text = PreviewPipeCode("tbl_pipe_supplier", "supplier_code", "SPL")
    End Sub

    Private Sub txt_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_code.ButtonClick
        txt_code.Text = PreviewPipeCode("tbl_pipe_supplier", "supplier_code", "SPL")
    End Sub

    Private Sub ToggleSwitch1_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitch1.Toggled
        SetToggleStatus(ToggleSwitch1)
    End Sub

    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click

        ' The checks run in order: code, name, then both credit numbers. The first one that fails
        ' stops the save.
        If ValidateInputText(txt_code, "กรุณาระบุรหัส !", False) = False Then Return
        If ValidateInputText(txt_name, "กรุณาระบุชื่อ !", False) = False Then Return
        If ValidateInputNumber(txt_credit_day, "กรุณาระบุ วันเครดิต เป็นตัวเลข !", True) = False Then Return
        If ValidateInputNumber(txt_credit_limit, "กรุณาระบุ จำกัดยอดเครดิต เป็นตัวเลข !", True) = False Then Return

        If FormMode = "AddNew" Then

            'validate
            M_cd.Sql = "SELECT COUNT(*) FROM tbl_pipe_supplier WHERE supplier_code='" & txt_code.Text.Replace("'", "''") & "'"
            ' A count above zero means the code already exists. The query above doubles any single
            ' quote, so A'B is searched as A''B.
            If M_cd.cmd_excuteScalar > 0 Then
                M_cd.msg_confirm("รหัสซ้ำ กรุณรันรหัสใหม่อีกครั้ง !", "แจ้งเตือน")
                Exit Sub
            End If
            ' Choosing No here cancels before any database write.
            If M_cd.confirm("คุณต้องการเพิ่มข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return

            'Save
            Insert_into()

        ElseIf FormMode = "Edit" Then

            ' A value of 0 means no row was chosen for editing, so the update is never attempted.
            If EditID <= 0 Then
                M_cd.msg_confirm("ไม่พบรายการที่ต้องการแก้ไข !", "แจ้งเตือน")
                Return
            End If

            If M_cd.confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Return

            Update_Table()

        End If

    End Sub
    ' สำหรับเพิ่มข้อมูลใหม่
    Private Sub Insert_into()
        ' The Finally block restores the cursor on every exit, including Exit Sub and caught
        ' exceptions.
        Cursor.Current = Cursors.WaitCursor
        Try
            M_cd.connect()

            ' กรณี INSERT
            txt_code.Text = PreviewPipeCode("tbl_pipe_supplier", "supplier_code", "SPL")

            ' The code is generated again just before the insert. The value stored is this one,
            ' not the value checked for duplicates in btn_confirm_Click.
            M_cd.Sql = "
            INSERT INTO tbl_pipe_supplier
            (
                supplier_code,
                supplier_name,
                supplier_short_name,
                supplier_contact,
                supplier_address,
                supplier_phone,
                supplier_email,
                supplier_lineid,
                supplier_remark,
                credit_day,
                credit_limit,
                supplier_taxid,
                supplier_branch,
                is_active
            )
            VALUES
            (
                @supplier_code,
                @supplier_name,
                @supplier_short_name,
                @supplier_contact,
                @supplier_address,
                @supplier_phone,
                @supplier_email,
                @supplier_lineid,
                @supplier_remark,
                @credit_day,
                @credit_limit,
                @supplier_taxid,
                @supplier_branch,
                @is_active
            )
        "

            ' เลือกตัวเชื่อมต่อ
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                ' An empty setting selects Cn and any other value selects Cn2. Update_Table uses
                ' the same rule.
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If

            M_cd.cmd.Parameters.Clear()

            ' ใส่ค่าจาก TextBox หรือ Control
            M_cd.cmd.Parameters.AddWithValue("@supplier_code", txt_code.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_name", txt_name.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_short_name", txt_short_name.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_contact", txt_contact.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_address", txt_address.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_phone", txt_phone.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_email", txt_email.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_lineid", txt_lineID.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_remark", txt_remark.Text.Trim())
            ' Both credit values are sent as trimmed strings, so the server must convert them to
            ' the column's type.
            M_cd.cmd.Parameters.AddWithValue("@credit_day", txt_credit_day.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@credit_limit", txt_credit_limit.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_taxid", txt_taxID.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_branch", txt_branch.Text.Trim())
            ' IsOn is a Boolean, so AddWithValue infers a bit parameter.
            M_cd.cmd.Parameters.AddWithValue("@is_active", ToggleSwitch1.IsOn)

            ' If no row was affected, a warning is shown and the method returns without refreshing
            ' or clearing the fields.
            If M_cd.cmd.ExecuteNonQuery() = 0 Then
                M_cd.msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If
            ' After an insert the form stays open and Clear_TextBox prepares the next code, so
            ' several suppliers can be added in a row.
            Refesh_list_data()
            M_cd.msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()

        Catch ex As Exception
            ' Any failure, such as a connection or conversion error, is reported with the
            ' exception text, and the entered values are left in place.
            M_cd.msg_error("บันทึกข้อมูลผิดพลาด: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    'สำหรับอัพเดตข้อมูลตาราง
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        Try
            M_cd.connect()

            ' supplier_code is never changed by an edit. updated_at is stamped by the server with
            ' GETDATE().
            M_cd.Sql = "
            UPDATE tbl_pipe_supplier SET
                supplier_name = @supplier_name,
                supplier_short_name = @supplier_short_name,
                supplier_contact = @supplier_contact,
                supplier_address = @supplier_address,
                supplier_phone = @supplier_phone,
                supplier_email = @supplier_email,
                supplier_lineid = @supplier_lineid,
                supplier_remark = @supplier_remark,
                credit_day = @credit_day,
                credit_limit = @credit_limit,
                supplier_taxid = @supplier_taxid,
                supplier_branch = @supplier_branch,
                is_active = @is_active,
                updated_at = GETDATE()
            WHERE supplier_id = @supplier_id
        "

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn)
            Else
                M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, M_cd.Cn2)
            End If

            M_cd.cmd.Parameters.Clear()

            ' EditID picks the row. If no row has that id, ExecuteNonQuery returns 0 and the
            ' failure message is shown.
            M_cd.cmd.Parameters.AddWithValue("@supplier_id", EditID)
            M_cd.cmd.Parameters.AddWithValue("@supplier_name", txt_name.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_short_name", txt_short_name.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_contact", txt_contact.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_address", txt_address.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_phone", txt_phone.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_email", txt_email.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_lineid", txt_lineID.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_remark", txt_remark.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@credit_day", txt_credit_day.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@credit_limit", txt_credit_limit.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_taxid", txt_taxID.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@supplier_branch", txt_branch.Text.Trim())
            M_cd.cmd.Parameters.AddWithValue("@is_active", ToggleSwitch1.IsOn)

            If M_cd.cmd.ExecuteNonQuery() = 0 Then
                M_cd.msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Exit Sub
            End If
            Refesh_list_data()
            M_cd.msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()
            ' Unlike an insert, a successful edit closes the form after the fields are reset.
            Me.Close()

        Catch ex As Exception
            M_cd.msg_error("แก้ไขข้อมูลผิดพลาด: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub Refesh_list_data()
        ' The grid is reloaded only when the list form is on screen, so a hidden list picks up the
        ' change on its next search.
        If frmPipeSuppiler.Visible = True Then
            frmPipeSuppiler.Search_data_To_DataGridView1()
        End If
    End Sub
End Class
