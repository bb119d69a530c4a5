' Adds or edits a pipe location row in tbl_pipe_location from a dialog form. The confirm button
' checks the warehouse, code and name fields and WarehouseID, then branches on FormMode. AddNew
' checks the code for a duplicate, asks for confirmation and inserts; Edit needs a positive
' EditID, asks and updates that row. Both paths share the module-level Sql and cmd variables, pick
' connection Cn or Cn2 from a setting, refresh the list form when it is visible, and reset the
' fields through Clear_TextBox. FormMode, EditID and WarehouseID are Friend fields that must be
' set before confirm is pressed.
Imports System.Data.SqlClient

Public Class frmPipelocation_create_update

    ''' <summary>
    ''' Only "AddNew" and "Edit" are acted on in btn_confirm_Click; any other value makes confirm do
    ''' nothing once the field checks pass.
    ''' </summary>
    Friend FormMode As String = "AddNew"
    Friend EditID As Integer = 0
    ''' <summary>
    ''' Nothing in this form assigns it; while it stays 0 confirm stops with a warning, and its
    ''' value is what goes into warehouse_id on both insert and update.
    ''' </summary>
    Friend WarehouseID As Integer = 0 '✅ เพิ่มตัวแปรเก็บ warehouse_id

    Private Sub frmPipelocation_create_update_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' Both code boxes are read-only, so their text comes only from the button handlers: the
        ' warehouse search dialog and the code preview.
        txt_code_wh.ReadOnly = True
        txt_code.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Resets the form for the next entry: re-enables the code box, empties every field, turns the
    ''' status switch on and fills the code with a fresh "LCT" preview based on
    ''' tbl_pipe_location.location_code.
    ''' </summary>
    Friend Sub Clear_TextBox()
        txt_code.Enabled = True
        txt_code_wh.Text = ""
        txt_name_wh.Text = ""
        txt_code.Text = ""
        txt_name.Text = ""
        txt_remark.Text = ""
        ToggleSwitch1.IsOn = True
        SetToggleStatus(ToggleSwitch1)
        txt_code.Text = M_pipe_global.PreviewPipeCode("tbl_pipe_location", "location_code", "LCT")
    End Sub

    Private Sub txt_code_wh_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_code_wh.ButtonClick
        frmWarehouse_search_select.ShowDialog()
    End Sub

    Private Sub txt_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_code.ButtonClick
        txt_code.Text = M_pipe_global.PreviewPipeCode("tbl_pipe_location", "location_code", "LCT")
    End Sub

    Private Sub ToggleSwitch1_Toggled(sender As Object, e As EventArgs) Handles ToggleSwitch1.Toggled
        M_pipe_global.SetToggleStatus(ToggleSwitch1)
    End Sub

    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        If Not ValidateInputText(txt_code_wh, "กรุณาเลือกชื่อโกดังสินค้า !", False) Then Return
        If Not ValidateInputText(txt_code, "กรุณาระบุรหัส !", False) Then Return
        If Not ValidateInputText(txt_name, "กรุณาระบุชื่อ !", False) Then Return

        '✅ ตรวจสอบ WarehouseID
        If WarehouseID <= 0 Then
            msg_confirm("ไม่พบ ID โกดังสินค้า !", "แจ้งเตือน")
            Return
        End If

        If FormMode = "AddNew" Then
            '-- Check Duplicate By Code --
            Sql = "SELECT COUNT(*) FROM tbl_pipe_location WHERE location_code='" & txt_code.Text.Replace("'", "''") & "'"
            ' Runs the Sql just built; a count above 0 means a row already holds this code, so the
            ' add is abandoned before any confirmation.
            If cmd_excuteScalar() > 0 Then
                msg_confirm("รหัสซ้ำ กรุณรันรหัสใหม่อีกครั้ง !", "แจ้งเตือน")
                Exit Sub
            End If

            If confirm("คุณต้องการเพิ่มข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            Insert_into()

        ElseIf FormMode = "Edit" Then
            If EditID <= 0 Then
                msg_confirm("ไม่พบรายการที่ต้องการแก้ไข !", "แจ้งเตือน")
                Exit Sub
            End If

            '-- ยืนยันการแก้ไข --
            If confirm("คุณต้องการแก้ไขข้อมูล ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            Update_Table()
        End If
    End Sub

    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        Try
            connect()
            '-- อัพเดทรหัส --
            txt_code.Text = M_pipe_global.PreviewPipeCode("tbl_pipe_location", "location_code", "LCT")

            Sql = "
            INSERT INTO tbl_pipe_location
            (
                warehouse_id,
                location_code,
                location_name,
                location_remark,
                is_active
            )
            VALUES
            (
                @warehouse_id,
                @location_code,
                @location_name,
                @location_remark,
                @is_active
            )
        "

            ' An empty Swicht_ConnectionString_Control setting selects Cn and any other value
            ' selects Cn2; Update_Table uses the same rule.
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@warehouse_id", WarehouseID)   '✅ ใช้ warehouse_id
            cmd.Parameters.AddWithValue("@location_code", txt_code.Text.Trim)
            cmd.Parameters.AddWithValue("@location_name", txt_name.Text.Trim)
            cmd.Parameters.AddWithValue("@location_remark", txt_remark.Text.Trim)
            cmd.Parameters.AddWithValue("@is_active", ToggleSwitch1.IsOn)

            Dim rowAffected As Integer = cmd.ExecuteNonQuery()
            ' Zero rows means nothing was stored; returning here skips the list refresh and
            ' Clear_TextBox, so the user's input stays on screen.
            If rowAffected = 0 Then
                msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Return
            End If

            ' The list form is reloaded only while it is visible, so a hidden list is not queried.
            If frmPipelocation.Visible = True Then
                frmPipelocation.Search_data_To_DataGridView1()
            End If

            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            ' The form stays open after an insert, cleared and showing a new code preview, ready
            ' for another location.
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
            ' location_code is not in the SET list, so an edit never changes a location's code,
            ' and updated_at is stamped by the server with GETDATE().
            Sql = "
            UPDATE tbl_pipe_location SET
                warehouse_id = @warehouse_id,
                location_name = @location_name,
                location_remark = @location_remark,
                is_active = @is_active,
                updated_at = GETDATE()
            WHERE location_id = @location_id
        "

            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@location_id", EditID)
            cmd.Parameters.AddWithValue("@warehouse_id", WarehouseID)
            cmd.Parameters.AddWithValue("@location_name", txt_name.Text.Trim)
            cmd.Parameters.AddWithValue("@location_remark", txt_remark.Text.Trim)
            cmd.Parameters.AddWithValue("@is_active", ToggleSwitch1.IsOn)

            Dim rowAffected As Integer = cmd.ExecuteNonQuery()
            If rowAffected = 0 Then
                msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
                Return
            End If

            If frmPipelocation.Visible = True Then
                frmPipelocation.Search_data_To_DataGridView1()
            End If

            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()
            ' Unlike Insert_into, a successful edit closes the form after clearing it.
            Me.Close()

        Catch ex As Exception
            msg_error("แก้ไขข้อมูลผิดพลาด: " & ex.Message, "ผิดพลาด")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

End Class
