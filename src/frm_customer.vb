' Customer entry form that adds a new customer or edits an existing one in tbl_customer. A new
' customer code comes from the highest stored code plus one. The confirm button first checks the
' required fields, then picks insert or update by its own caption. Queries pass through the shared
' Sql and cmd variables. Writes go through Cn or Cn2, chosen by a setting, and a visible customer
' list grid is refreshed after each successful write.
Imports System.Data.SqlClient

Public Class frm_customer

    Private Sub frm_customer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The code can't be typed in; it is filled by the button on the code box.
        txt_customer_code.ReadOnly = True

    End Sub

    Private Sub txt_customer_code_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txt_customer_code.ButtonClick
        genarate_Auto_number()
    End Sub
    ''' <summary>
    ''' The helper calls take no query argument, so Sql is set right before each call. An empty
    ''' table gives CT-0001.
    ''' </summary>
    Friend Sub genarate_Auto_number()
        Try
            Sql = "select count(*) from tbl_customer"
            Dim countID As Integer = cmd_excuteScalar()

            If countID > 0 Then
                ' For example, a top code of CT-0042 gives Substring(3) = "0042", which becomes 42
                ' + 1 = 43 and then "CT-0043". The parse assumes a three-character prefix; a
                ' suffix that isn't numeric throws and lands in the Catch below.
                Sql = "select TOP(1) customer_code as Max_ID from tbl_customer ORDER BY customer_code DESC"
                Dim dtTable_MaxID As DataTable = cmd_excuteTeDataTable()
                Dim MaxIDString As String = dtTable_MaxID.Rows(0)("Max_ID").ToString()
                Dim MaxIDInt As Integer = CInt(MaxIDString.Substring(3)) + 1
                txt_customer_code.Text = "CT-" & MaxIDInt.ToString("0000")
            Else
                txt_customer_code.Text = "CT-0001"
            End If

        Catch ex As Exception
            msg_error("สร้าง Auto number ผิดพลาด! " & ex.Message, "ผิดพลาด")
        End Try
    End Sub
    Private Sub btn_confirm_Click(sender As Object, e As EventArgs) Handles btn_confirm.Click

        ' The checks run in order and stop at the first empty field among code, name, address and
        ' phone. Tax id and remark may be left blank.
        If txt_customer_code.Text = "" Then
            msg_confirm("กรุณาระบุรหัส !", "แจ้งเตือน")
        Else
            If txt_name.Text = "" Then
                msg_confirm("กรุณาระบุรายชื่อ !", "แจ้งเตือน")
            Else
                If txt_add.Text = "" Then
                    msg_confirm("กรุณาระบุที่อยู่ !", "แจ้งเตือน")
                Else
                    If txt_phone.Text = "" Then
                        msg_confirm("กรุณาระบุเบอร์โทร !", "แจ้งเตือน")
                    Else
                        ' The button caption decides the mode: the save caption inserts and the
                        ' edit caption updates. Any other caption does nothing.
                        If btn_confirm.Text = "บันทึกข้อมูล" Then
                            ' Only insert mode checks for a duplicate code. Single quotes are
                            ' doubled because this query is built by string concatenation.
                            Sql = "select count (*) from tbl_customer where customer_code='" & Replace(txt_customer_code.Text, "'", "''") & "'"
                            If cmd_excuteScalar() > 0 Then
                                msg_confirm("รหัสซ้ำ คุณไม่สามารถเพิ่มรหัสซ้ำกันได้ !", "แจ้งเตือน")
                            Else
                                ' Answering No is an empty branch, so nothing is written.
                                If confirm("คุณต้องการเพิ่มข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                                Else
                                    Call Insert_into()
                                End If
                            End If

                        ElseIf btn_confirm.Text = "แก้ไขข้อมูล" Then

                            If confirm("คุณต้องการแก้ไขข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                            Else
                                Call Update_Table()
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Friend Sub Clear_TextBox()
        txt_customer_code.Text = ""
        txt_name.Text = ""
        txt_add.Text = ""
        txt_phone.Text = ""
        txt_taxid.Text = ""
        txt_remark.Text = ""

    End Sub
    Private Sub Insert_into()
        Cursor.Current = Cursors.WaitCursor
        Call connect()
        'server value insert
        Sql = "insert into tbl_customer (customer_code,customer_name,customer_add,customer_phone,customer_taxid,customer_remark) values(@customer_code,@customer_name,@customer_add,@customer_phone,@customer_taxid,@customer_remark)"
        ' An empty connection setting uses Cn; any other value uses Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("customer_code", txt_customer_code.Text)
        cmd.Parameters.AddWithValue("customer_name", txt_name.Text)
        cmd.Parameters.AddWithValue("customer_add", txt_add.Text)
        cmd.Parameters.AddWithValue("customer_phone", txt_phone.Text)
        cmd.Parameters.AddWithValue("customer_taxid", txt_taxid.Text)
        cmd.Parameters.AddWithValue("customer_remark", txt_remark.Text)
        Try
        ' Zero affected rows is reported as a failure without an exception. On success the form is
        ' cleared and stays open for the next entry.
        If cmd.ExecuteNonQuery() = 0 Then
            msg_confirm("บันทึกข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            If frm_customer_list.Visible = True Then
                frm_customer_list.Get_Data_To_GridView1()
            End If
            msg_ok("บันทึกข้อมูล สำเร็จ", "สำเร็จ")
            Call Clear_TextBox()
        End If
        Catch ex As Exception
            msg_error("บันทึกข้อมูล ไม่สำเร็จ ! " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    Private Sub Update_Table()

        Cursor.Current = Cursors.WaitCursor
        Call connect()
        'server value update
        Sql = "Update tbl_customer set customer_code=@customer_code,customer_name=@customer_name,customer_add=@customer_add,customer_phone=@customer_phone,customer_taxid=@customer_taxid,customer_remark=@customer_remark Where customer_id=@customer_id"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("customer_id", lbl_customer_id.Text)
        cmd.Parameters.AddWithValue("customer_code", txt_customer_code.Text)
        cmd.Parameters.AddWithValue("customer_name", txt_name.Text)
        cmd.Parameters.AddWithValue("customer_add", txt_add.Text)
        cmd.Parameters.AddWithValue("customer_phone", txt_phone.Text)
        cmd.Parameters.AddWithValue("customer_taxid", txt_taxid.Text)
        cmd.Parameters.AddWithValue("customer_remark", txt_remark.Text)

        Try
        If cmd.ExecuteNonQuery() = 0 Then
            msg_confirm("แก้ไขข้อมูล ไม่สำเร็จ !", "แจ้งเตือน")
        Else
            If frm_customer_list.Visible = True Then
                frm_customer_list.Get_Data_To_GridView1()
            End If
            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Call Clear_TextBox()
            ' Unlike insert, a successful update closes the form after clearing it.
            Me.Close()
        End If
        Catch ex As Exception
            msg_error("แก้ไขข้อมูล ไม่สำเร็จ ! " & ex.Message, "ผิดพลาด")
        End Try
    End Sub
End Class
