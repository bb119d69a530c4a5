' Edits one raw-material record. The material code is read-only and gets filled with the next
' "MR-" number when its button is pressed. Confirm checks the required fields and the two numeric
' fields. It then inserts or updates, depending on the confirm button's caption. After a
' successful write it refreshes the material list grid if that form is open, then clears the
' inputs. Sql and cmd are shared variables that each step sets again before use.
Imports DevExpress.XtraEditors.Controls
Imports System.Data.SqlClient

Public Class frm_material_raw

    Private Sub frm_material_raw_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Read-only keeps the code from being typed by hand, so it can only come from
        ' genarate_Auto_number or from code that sets the Text.
        Me.Icon = My.Resources.Home_icon
        txt_material_code.ReadOnly = True
    End Sub
    Private Sub txt_material_code_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_material_code.ButtonClick
        genarate_Auto_number()
    End Sub
    ''' <summary>
    ''' Sql is assigned just before each helper call, because cmd_excuteScalar and
    ''' cmd_excuteTeDataTable take no query argument.
    ''' </summary>
    Friend Sub genarate_Auto_number()
        Try
            Sql = "select count(*) from tbl_material_raw"
            Dim objCount As Integer = CInt(cmd_excuteScalar())
            ' The count decides between continuing the existing sequence and starting a new one.
            ' An empty table skips the TOP(1) read, whose Rows(0) would otherwise have no row.
            If objCount > 0 Then
                ' The highest code is taken by text ordering of material_code, not by a numeric
                ' value.
                Sql = "select TOP(1) material_code as Max_ID from tbl_material_raw ORDER BY material_code DESC"
                Dim dt As DataTable = CType(cmd_excuteTeDataTable(), DataTable)
                Dim str_ID As String = dt.Rows(0).Item("Max_ID").ToString
                ' Substring(3) drops the three-character "MR-" prefix. For example, "MR-0041"
                ' gives "0041", which becomes 41, then 42, and is written as "MR-0042". A suffix
                ' that is not numeric throws and is reported by the Catch below.
                Dim get_ID As Integer = CInt(str_ID.Substring(3)) + 1
                txt_material_code.Text = "MR-" & get_ID.ToString("0000")
            Else
                txt_material_code.Text = "MR-0001"
            End If
        Catch ex As Exception
            msg_error("สร้าง Auto number ผิดพลาด! " & ex.Message, "ผิดพลาด")
        End Try
    End Sub
    ''' <summary>
    ''' The checks run in a fixed order, and only the first failing field is reported. Width and
    ''' weight must pass IsNumeric, which lets Insert_into and Update_Table convert weight with CDbl
    ''' safely.
    ''' </summary>
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        If txt_material_code.Text = "" Then
            msg_confirm("กรุณาระบุรหัส !", "แจ้งเตือน")
        ElseIf txt_name.Text = "" Then
            msg_confirm("กรุณาระบุรายชื่อ !", "แจ้งเตือน")
        ElseIf txt_spec_mat.Text = "" Then
            msg_confirm("กรุณาระบุ ชื่อมาตรฐาน !", "แจ้งเตือน")
        ElseIf txt_size.Text = "" Then
            msg_confirm("กรุณาระบุขนาด !", "แจ้งเตือน")
        ElseIf Not IsNumeric(txt_width_mm.Text) Then
            msg_confirm("กรุณาระบุความกว้างให้ถูกต้อง !", "แจ้งเตือน")
        ElseIf Not IsNumeric(txt_weight_kg.Text) Then
            msg_confirm("กรุณาระบุน้ำหนักให้ถูกต้อง !", "แจ้งเตือน")
        ElseIf txt_unit.Text = "" Then
            msg_confirm("กรุณาระบุหน่วยนับ !", "แจ้งเตือน")
        ElseIf txt_mat_source.Text = "" Then
            msg_confirm("กรุณาระบุผู้ผลิต !", "แจ้งเตือน")
        ElseIf txt_mat_supplier.Text = "" Then
            msg_confirm("กรุณาระบุผู้ขาย !", "แจ้งเตือน")
        Else

            ' The caption selects the mode. The first caption leads to Insert_into and the second
            ' to Update_Table. Any other caption does nothing.
            If btn_confirm.Text = "บันทึกข้อมูล" Then
                ' The code is concatenated into the SQL text, so single quotes are doubled to keep
                ' the literal intact.
                Sql = "select count (*) from tbl_material_raw where material_code='" & Replace(txt_material_code.Text, "'", "''") & "'"
                If cmd_excuteScalar() > 0 Then
                    msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่มรหัสซ้ำกันได้ !", "แจ้งเตือน")
                Else
                    ' Answering No leaves the form unchanged and writes nothing.
                    If confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                    Call Insert_into()
                End If
            ElseIf btn_confirm.Text = "แก้ไขข้อมูล" Then
                If confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
                Call Update_Table()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Resets the form for a fresh entry, including the record id that Update_Table uses as its
    ''' key.
    ''' </summary>
    Friend Sub Clear_TextBox()
        lbl_material_id.Text = ""
        txt_material_code.Text = ""
        txt_name.Text = ""
        txt_spec_mat.Text = ""
        txt_size.Text = ""
        ' Width and weight reset to "0.00" rather than blank, so they pass the IsNumeric checks
        ' unless the user edits them.
        txt_width_mm.Text = "0.00"
        txt_weight_kg.Text = "0.00"
        txt_unit.Text = ""
        txt_material_remark.Text = ""
        txt_mat_source.Text = ""
        txt_mat_supplier.Text = ""
    End Sub
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "insert into tbl_material_raw (material_code,material_name,material_spec,material_size,material_width_mm,material_weight_kg,material_unit,material_source,material_supplier,material_remark) values(@material_code,@material_name,@material_spec,@material_size,@material_width_mm,@material_weight_kg,@material_unit,@material_source,@material_supplier,@material_remark)"
        ' An empty Swicht_ConnectionString_Control setting selects Cn; any other value selects
        ' Cn2. Update_Table uses the same rule.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        ' cmd is shared, so its parameters are cleared before new ones are added.
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("material_code", txt_material_code.Text)
        cmd.Parameters.AddWithValue("material_name", txt_name.Text)
        cmd.Parameters.AddWithValue("material_spec", txt_spec_mat.Text)
        cmd.Parameters.AddWithValue("material_size", txt_size.Text)
        ' Width is passed as its raw text, while weight is converted to Double.
        cmd.Parameters.AddWithValue("material_width_mm", txt_width_mm.Text)
        cmd.Parameters.AddWithValue("material_weight_kg", CDbl(txt_weight_kg.Text))
        cmd.Parameters.AddWithValue("material_unit", txt_unit.Text)
        cmd.Parameters.AddWithValue("material_source", txt_mat_source.Text)
        cmd.Parameters.AddWithValue("material_supplier", txt_mat_supplier.Text)
        cmd.Parameters.AddWithValue("material_remark", txt_material_remark.Text)
        Dim rows_affected As Integer
        Try
            rows_affected = cmd.ExecuteNonQuery
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            msg_error("บันทึกข้อมูล ไม่สำเร็จ ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        ' Zero rows affected is reported as a failure without an exception. The inputs are kept so
        ' the user can try again.
        If rows_affected = 0 Then
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            ' The grid is reloaded only while the list form is visible.
            If frm_material_raw_list.Visible = True Then frm_material_raw_list.Get_Data_To_GridView1(False)
            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            Call Clear_TextBox()
        End If
    End Sub
    ''' <summary>
    ''' Writes every field back to the row whose material_id matches lbl_material_id. Unlike an
    ''' insert, a successful update also closes this form.
    ''' </summary>
    Private Sub Update_Table()
        Cursor.Current = Cursors.WaitCursor
        connect()
        Sql = "Update tbl_material_raw set material_code=@material_code,material_name=@material_name,material_spec=@material_spec,material_size=@material_size,material_width_mm=@material_width_mm,material_weight_kg=@material_weight_kg,material_unit=@material_unit,material_source=@material_source,material_supplier=@material_supplier,material_remark=@material_remark Where material_id=@material_id"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        ' The key comes from the label text, which Clear_TextBox empties. If the label is empty or
        ' no row matches, zero rows are affected and the failure branch runs.
        cmd.Parameters.AddWithValue("material_id", lbl_material_id.Text)
        cmd.Parameters.AddWithValue("material_code", txt_material_code.Text)
        cmd.Parameters.AddWithValue("material_name", txt_name.Text)
        cmd.Parameters.AddWithValue("material_spec", txt_spec_mat.Text)
        cmd.Parameters.AddWithValue("material_size", txt_size.Text)
        cmd.Parameters.AddWithValue("material_width_mm", txt_width_mm.Text)
        cmd.Parameters.AddWithValue("material_weight_kg", CDbl(txt_weight_kg.Text))
        cmd.Parameters.AddWithValue("material_unit", txt_unit.Text)
        cmd.Parameters.AddWithValue("material_source", txt_mat_source.Text)
        cmd.Parameters.AddWithValue("material_supplier", txt_mat_supplier.Text)
        cmd.Parameters.AddWithValue("material_remark", txt_material_remark.Text)
        Dim rows_affected As Integer
        Try
            rows_affected = cmd.ExecuteNonQuery
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            msg_error("แก้ไขข้อมูล ไม่สำเร็จ ! " & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        If rows_affected = 0 Then
            msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Exit Sub
        Else
            If frm_material_raw_list.Visible = True Then frm_material_raw_list.Get_Data_To_GridView1(False)
            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Call Clear_TextBox()
            ' The form closes only after the list has been refreshed and the fields have been
            ' cleared.
            Me.Close()
        End If
    End Sub
End Class
