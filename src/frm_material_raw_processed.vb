' Keeps processed raw material records in tbl_material_raw_processed, either as new rows or as
' edits to an existing row. The code field cannot be typed into and is filled by its editor
' button, which works out the next "SL-" number from the table. The confirm button checks the
' inputs, and its caption picks the mode: insert after a duplicate check, or update by the id held
' in lbl_processed_id. Each database step assigns the shared Sql and cmd variables just before
' using them. After a successful write, the open list form is refreshed and the inputs are
' cleared.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Public Class frm_material_raw_processed

#Region "  Load From "
    Private Sub frm_material_raw_processed_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon '// set icon form
        ' Users cannot type a code, so it comes only from the editor button's generator or from
        ' whatever code the form already holds.
        Me.txt_processed_code.ReadOnly = True
    End Sub
#End Region

#Region "  Create auto number "
    Private Sub txt_processed_code_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_processed_code.ButtonClick
        genarate_Auto_number()
    End Sub
    ''' <summary>
    ''' Finds the highest processed_code by descending text order, drops its first three characters,
    ''' adds one and pads the result to four digits. For example, "SL-0042" becomes 42, then 43,
    ''' then "SL-0043". The padding keeps text order in line with numeric order. If the suffix is
    ''' not numeric, CInt throws and the error message is shown.
    ''' </summary>
    Friend Sub genarate_Auto_number() ' create auto number product code
        Try
            Sql = "select count(*) from tbl_material_raw_processed"
            Dim i As Integer = CInt(cmd_excuteScalar())
            If i > 0 Then
                Sql = "select TOP(1) processed_code as Max_ID from tbl_material_raw_processed ORDER BY processed_code DESC"
                Dim dt As DataTable = CType(cmd_excuteTeDataTable(), DataTable)
                Dim idno As String = dt.Rows(0)("Max_ID").ToString
                Dim newIDno As Integer = CInt(idno.Substring(3)) + 1
                txt_processed_code.Text = "SL-" & newIDno.ToString("0000")
                Return
            End If

            ' Reached only when the table is empty, so numbering starts at one.
            txt_processed_code.Text = "SL-0001"
        Catch ex As Exception
            msg_error("สร้าง Auto number ผิดพลาด! " & ex.Message, "ผิดพลาด")
        End Try
    End Sub
#End Region

#Region " page function "
    ''' <summary>
    ''' Checks run in order, and only the first failing field is reported. Width, thickness and
    ''' weight must pass IsNumeric, while the other fields must simply not be empty. After
    ''' validation, any caption other than the two handled ones does nothing.
    ''' </summary>
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click

        If txt_processed_code.Text = "" Then
            msg_confirm("กรุณาระบุรหัส !", "แจ้งเตือน")
        ElseIf txt_name.Text = "" Then
            msg_confirm("กรุณาระบุรายชื่อ !", "แจ้งเตือน")
        ElseIf txt_spec_mat.Text = "" Then
            msg_confirm("กรุณาระบุ ชื่อมาตรฐาน !", "แจ้งเตือน")
        ElseIf txt_size.Text = "" Then
            msg_confirm("กรุณาระบุขนาด !", "แจ้งเตือน")
        ElseIf Not IsNumeric(txt_width_mm.Text) Then
            msg_confirm("กรุณาระบุความกว้างให้ถูกต้อง !", "แจ้งเตือน")
        ElseIf Not IsNumeric(txt_thick_mm.Text) Then
            msg_confirm("กรุณาระบุความหนาให้ถูกต้อง !", "แจ้งเตือน")
        ElseIf Not IsNumeric(txt_weight_kg.Text) Then
            msg_confirm("กรุณาระบุน้ำหนักให้ถูกต้อง !", "แจ้งเตือน")
        ElseIf txt_unit.Text = "" Then
            msg_confirm("กรุณาระบุหน่วยนับ !", "แจ้งเตือน")
        ElseIf Combo_location.Text = "" Then
            msg_confirm("กรุณาระบุสถานที่เก็บ !", "แจ้งเตือน")
        Else
            If btn_confirm.Text = "บันทึกข้อมูล" Then

                ' Each key is a column name joined straight into the SQL text, while its value
                ' goes in as a parameter. Code, name and spec are checked one at a time, and the
                ' first match stops the save.
                Dim clike As New Dictionary(Of String, String)
                clike.Add("processed_code", txt_processed_code.Text)
                clike.Add("processed_name", txt_name.Text)
                clike.Add("processed_spec", txt_spec_mat.Text)

                For Each dr As KeyValuePair(Of String, String) In clike
                    Sql = "SELECT COUNT(*) FROM tbl_material_raw_processed WHERE " & dr.Key & " = @value"
                    connect()
                    ' An empty setting means Cn is used, and any other value means Cn2. Insert and
                    ' update make the same choice.
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlCommand(Sql, Cn)
                    Else
                        cmd = New SqlCommand(Sql, Cn2)
                    End If
                    cmd.Parameters.AddWithValue("@value", dr.Value)
                    Dim i As Integer = CInt(cmd.ExecuteScalar())
                    If i > 0 Then
                        ' The message uses the column name without its prefix, so "processed_spec"
                        ' is reported as "SPEC".
                        msg_confirm(dr.Key.Replace("processed_", "").ToUpper & " ซ้ำ ข้อมูลนี้มีอยู่แล้ว คุณไม่ควรเพิ่มค่าซ้ำกันได้!", "แจ้งเตือน")
                        Return
                    End If
                Next
                ' The user is asked to confirm only after all three duplicate checks have passed.
                If confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return
                Insert_into()

            ElseIf btn_confirm.Text = "แก้ไขข้อมูล" Then
                If confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Return
                Update_Table()
            End If
        End If

    End Sub

    ''' <summary>
    ''' The numeric fields go back to "0.00" so they still pass the IsNumeric checks. Clearing
    ''' lbl_processed_id also removes the key that Update_Table relies on.
    ''' </summary>
    Friend Sub Clear_TextBox()
        lbl_processed_id.Text = ""
        txt_processed_code.Text = ""
        txt_name.Text = ""
        txt_spec_mat.Text = ""
        txt_size.Text = ""
        txt_width_mm.Text = "0.00"
        txt_weight_kg.Text = "0.00"
        txt_thick_mm.Text = "0.00"
        txt_unit.Text = ""
        Combo_location.Text = ""
        txt_processed_remark.Text = ""
    End Sub

    Private Sub Insert_into()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        connect()

        Sql = "insert into tbl_material_raw_processed (processed_code,processed_name,processed_spec,processed_size,processed_width_mm,processed_thickness_mm,processed_weight_kg,processed_unit,processed_store,processed_remark) values(@processed_code,@processed_name,@processed_spec,@processed_size,@processed_width_mm,@processed_thickness_mm,@processed_weight_kg,@processed_unit,@processed_store,@processed_remark)"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("processed_code", txt_processed_code.Text)
        cmd.Parameters.AddWithValue("processed_name", txt_name.Text)
        cmd.Parameters.AddWithValue("processed_spec", txt_spec_mat.Text)
        cmd.Parameters.AddWithValue("processed_size", txt_size.Text)
        cmd.Parameters.AddWithValue("processed_width_mm", txt_width_mm.Text)
        cmd.Parameters.AddWithValue("processed_thickness_mm", txt_thick_mm.Text)
        ' Only the weight is converted to Decimal here, while width and thickness are passed as
        ' text for the server to convert.
        cmd.Parameters.AddWithValue("processed_weight_kg", CDec(txt_weight_kg.Text))
        cmd.Parameters.AddWithValue("processed_unit", txt_unit.Text)
        cmd.Parameters.AddWithValue("processed_store", Combo_location.Text)
        cmd.Parameters.AddWithValue("processed_remark", txt_processed_remark.Text)

        ' If no row was inserted, the method returns early and keeps the entered values so the
        ' user can try again.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Return
        End If
        ' The grid on the list form is reloaded only when that form is visible.
        If frm_material_raw_processed_list.Visible Then
            frm_material_raw_processed_list.Get_Data_To_GridView1(False)
        End If
        msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
        ' Clearing the fields instead of closing the form lets the user enter the next record
        ' straight away.
        Clear_TextBox()
    End Sub

    Private Sub Update_Table()
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        connect()

        ' The row to change is found by the processed_id shown in the label. This path runs no
        ' duplicate check, so code, name and spec can be changed to any value.
        Sql = "Update tbl_material_raw_processed set processed_code=@processed_code,processed_name=@processed_name,processed_spec=@processed_spec,processed_size=@processed_size,processed_width_mm=@processed_width_mm,processed_thickness_mm=@processed_thickness_mm,processed_weight_kg=@processed_weight_kg,processed_unit=@processed_unit,processed_store=@processed_store,processed_remark=@processed_remark Where processed_id=@processed_id"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        ' The id is passed as label text, so the label must already hold the id of the row being
        ' edited.
        cmd.Parameters.AddWithValue("processed_id", lbl_processed_id.Text)
        cmd.Parameters.AddWithValue("processed_code", txt_processed_code.Text)
        cmd.Parameters.AddWithValue("processed_name", txt_name.Text)
        cmd.Parameters.AddWithValue("processed_spec", txt_spec_mat.Text)
        cmd.Parameters.AddWithValue("processed_size", txt_size.Text)
        cmd.Parameters.AddWithValue("processed_width_mm", txt_width_mm.Text)
        cmd.Parameters.AddWithValue("processed_thickness_mm", txt_thick_mm.Text)
        cmd.Parameters.AddWithValue("processed_weight_kg", CDec(txt_weight_kg.Text))
        cmd.Parameters.AddWithValue("processed_unit", txt_unit.Text)
        cmd.Parameters.AddWithValue("processed_store", Combo_location.Text)
        cmd.Parameters.AddWithValue("processed_remark", txt_processed_remark.Text)

        ' If zero rows were affected, for example because the id matched no row, the method
        ' returns and the form stays open.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
            Return
        End If
        If frm_material_raw_processed_list.Visible Then
            frm_material_raw_processed_list.Get_Data_To_GridView1(False)
        End If
        msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
        Clear_TextBox()
        ' Unlike an insert, an edit ends the form's job, so the form closes after the fields are
        ' cleared.
        Me.Close()
    End Sub

#End Region

End Class
