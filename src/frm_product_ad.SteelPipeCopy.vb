' Adds and edits rows of tbl_product through a single form whose confirm button caption decides
' between inserting and updating. The product code is filled only by the button on its read-only
' box, which builds the next code from the highest one stored. Confirm checks the fields in order
' and stops at the first empty or non-numeric one. On save, Insert_into or Update_Table run a
' parameterised command, refresh the product list form if it is open, and clear the fields.
Imports System.Data.SqlClient
Public Class frm_product_ad
    Private Sub frm_product_ad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon

        ' Read-only, so a code can only be entered through the button's generated value.
        txt_product_code.ReadOnly = True
    End Sub
    Private Sub txt_product_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_product_code.ButtonClick
        genarate_Auto_number()
    End Sub
    ''' <summary>
    ''' Sets the shared Sql before each helper call, because the helpers take no arguments and run
    ''' whatever Sql holds.
    ''' </summary>
    Friend Sub genarate_Auto_number()
        Try
            ' Counting first means an empty table goes straight to the first code and skips the
            ' max-code query.
            Sql = "select count(*) from tbl_product"
            Dim cnt As Integer = cmd_excuteScalar()
            If cnt > 0 Then
                ' The order is by text, so the top row is the code that sorts last as a string.
                Sql = "select TOP(1) product_code as Max_ID from tbl_product ORDER BY product_code DESC"
                Dim dt_id As DataTable = cmd_excuteTeDataTable()
                Dim value As String = dt_id.Rows(0)("Max_ID").ToString()
                ' Drops the three-character prefix and adds one, for example "PD-0042" gives
                ' "0042", then 42 + 1 = 43, formatted as "PD-0043".
                Dim i As Integer = CInt(value.Substring(3)) + 1
                txt_product_code.Text = "PD-" & i.ToString("0000")
            Else
                txt_product_code.Text = "PD-0001"
            End If

        Catch ex As Exception
            ' A stored code whose tail is not numeric makes CInt throw, and the error ends up
            ' here.
            msg_error("สร้าง Auto number ผิดพลาด! " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' The checks run in order, and each one exits at the first failure, so only one warning shows
    ''' per click.
    ''' </summary>
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click
        If txt_product_code.Text = "" Then
            msg_confirm("กรุณาระบุรหัส !", "แจ้งเตือน")
            Exit Sub
        ElseIf txt_name.Text = "" Then
            msg_confirm("กรุณาระบุรายชื่อ !", "แจ้งเตือน")
            Exit Sub
        ElseIf txt_name.Text = "" Then
            msg_confirm("กรุณาระบุรายชื่อ !", "แจ้งเตือน")
            Exit Sub
        ElseIf Combo_group_name.Text = "" Then
            msg_confirm("กรุณาระบุกลุ่ม/หมวดหมู่ !", "แจ้งเตือน")
            Exit Sub
        ElseIf Not IsNumeric(txt_weight_kg.Text) Then
            msg_confirm("กรุณาระบุน้ำหนักให้ถูกต้อง !", "แจ้งเตือน")
            Exit Sub
        ElseIf txt_grade_pipe.Text = "" Then
            msg_confirm("กรุณาระบุเกรดสินค้า !", "แจ้งเตือน")
            Exit Sub
        ElseIf txt_unit.Text = "" Then
            msg_confirm("กรุณาระบุหน่วยนับ !", "แจ้งเตือน")
            Exit Sub
        ElseIf Combo_location.Text = "" Then
            msg_confirm("กรุณาระบุสถานที่เก็บ !", "แจ้งเตือน")
            Exit Sub
        ElseIf btn_confirm.Text = "บันทึกข้อมูล" Then
            ' Checks for a duplicate code before asking for confirmation.
            Sql = "select count (*) from tbl_product where product_code='" & txt_product_code.Text.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่มรหัสซ้ำกันได้ !", "แจ้งเตือน")
                Exit Sub
            End If

            If confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If

            Insert_into()

        ElseIf btn_confirm.Text = "แก้ไขข้อมูล" Then
            If confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub
            End If
            Update_Table()
        End If

    End Sub

    Friend Sub Clear_TextBox()
        lbl_product_id.Text = ""
        txt_product_code.Text = ""
        txt_name.Text = ""
        Combo_group_name.Text = ""
        txt_size.Text = ""
        ' Resetting the product id label empties the id Update_Table uses to pick its row.
        txt_weight_kg.Text = "0.00"
        txt_grade_pipe.Text = ""
        txt_unit.Text = ""
        Combo_location.Text = ""
        txt_product_remark.Text = ""
    End Sub

    ''' <summary>
    ''' Run only from the confirm handler after validation, the duplicate check and the user's yes.
    ''' </summary>
    Private Sub Insert_into()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        connect()
        Sql = "insert into tbl_product (product_code,product_name,product_group,product_size,product_grade,product_weight_kg,product_unit,product_store,product_remark) values(@product_code,@product_name,@product_group,@product_size,@product_grade,@product_weight_kg,@product_unit,@product_store,@product_remark)"
        ' An empty setting uses the Cn connection, and any other value uses Cn2; Update_Table
        ' makes the same choice.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("product_code", txt_product_code.Text)
        cmd.Parameters.AddWithValue("product_name", txt_name.Text)
        cmd.Parameters.AddWithValue("product_group", Combo_group_name.Text)
        cmd.Parameters.AddWithValue("product_size", txt_size.Text)
        cmd.Parameters.AddWithValue("product_grade", txt_grade_pipe.Text)
        cmd.Parameters.AddWithValue("product_weight_kg", txt_weight_kg.Text)
        cmd.Parameters.AddWithValue("product_unit", txt_unit.Text)
        cmd.Parameters.AddWithValue("product_store", Combo_location.Text)
        cmd.Parameters.AddWithValue("product_remark", txt_product_remark.Text)
        ' Zero affected rows is treated as failure, and the fields are kept so the user can retry.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else

            ' The list is reloaded only while it is shown, so an open grid stays in step with the
            ' new row.
            If frm_product_list.Visible = True Then
                frm_product_list.Get_Data_To_GridView1(False)
            End If

            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()
        End If
    End Sub
    ''' <summary>
    ''' Writes every column to the row whose product_id is in lbl_product_id, so that label must
    ''' already hold the id of the row being edited.
    ''' </summary>
    Private Sub Update_Table()
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        connect()
        Sql = "Update tbl_product set product_code=@product_code,product_name=@product_name,product_group=@product_group,product_size=@product_size,product_grade=@product_grade,product_weight_kg=@product_weight_kg,product_unit=@product_unit,product_store=@product_store,product_remark=@product_remark Where product_id=@product_id"

        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("product_id", lbl_product_id.Text)
        cmd.Parameters.AddWithValue("product_code", txt_product_code.Text)
        cmd.Parameters.AddWithValue("product_name", txt_name.Text)
        cmd.Parameters.AddWithValue("product_group", Combo_group_name.Text)
        cmd.Parameters.AddWithValue("product_size", txt_size.Text)
        cmd.Parameters.AddWithValue("product_grade", txt_grade_pipe.Text)
        cmd.Parameters.AddWithValue("product_weight_kg", txt_weight_kg.Text)
        cmd.Parameters.AddWithValue("product_unit", txt_unit.Text)
        cmd.Parameters.AddWithValue("product_store", Combo_location.Text)
        cmd.Parameters.AddWithValue("product_remark", txt_product_remark.Text)
        ' An id that matches no row affects nothing and shows the failure message.
        If cmd.ExecuteNonQuery = 0 Then
            msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else

            If frm_product_list.Visible = True Then
                frm_product_list.Get_Data_To_GridView1(False)
            End If

            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Clear_TextBox()
            ' Unlike an insert, a successful edit closes the form after clearing it.
            Me.Close()
        End If
    End Sub

End Class
