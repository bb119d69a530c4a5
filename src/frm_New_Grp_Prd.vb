' Lets the user add a new product group or edit an existing one, using DevExpress text boxes with
' a button that generates a group ID. New IDs are built from the table's highest LineID plus one.
' Save checks for a duplicate ID, then inserts. Edit save first copies the new name onto matching
' products, then updates the group row. Both paths refresh the list on frm_Gruop_Product. The
' shared Sql and cmd fields are overwritten by each step, so each query must finish before the
' next is built.
Imports DevExpress.XtraEditors.Controls

Public Class frm_New_Grp_Prd
    Friend Sub genarate_Grp_Prd_ID()

        'gen GroupID
        Sql = "select max(LineID) from tb_Gruop_Product" : Dim Total_line As Integer

        Try

            ' The next number is max(LineID)+1, padded to at least two digits; PadLeft never
            ' truncates. For example, max 7 in 2024 gives "GRP-2567-08", and max 123 gives
            ' "GRP-2567-124".
            Total_line = CInt(cmd_excuteScalar() + 1)
            txt_Grp_Prd_ID.Text = "GRP-" & CStr(Date.Now.Year + 543) & "-" & Total_line.ToString.PadLeft(2, "0"c)


            Exit Sub


        Catch ex As Exception

            txt_Grp_Prd_ID.Text = "GRP-" & CStr(Date.Now.Year + 543) & "-" & "01"

            Exit Sub

        End Try


    End Sub
    Private Sub btn_Save_Click(sender As Object, e As EventArgs) Handles btn_Save.Click

        ' The checks run in order (empty ID, empty name, duplicate ID), and each one stops at the
        ' first problem and focuses the offending box.
        If txt_Grp_Prd_ID.Text = "" Then

            msg_error("กรุณา ใส่ข้อมูล Group_ID !", "ผิดพลาด")
            txt_Grp_Prd_ID.Focus()
            Exit Sub

        ElseIf txt_Grp_Prd_Name.Text = "" Then

            msg_error("กรุณา ใส่ข้อมูล Group Name !", "ผิดพลาด")
            txt_Grp_Prd_Name.Focus()
            Exit Sub

        Else

            ' เพิ่มอันซ้ำ
            Sql = "select count (*) from tb_Gruop_Product where Grp_prd_ID=N'" & Replace(txt_Grp_Prd_ID.Text, "'", "''") & "'"

            If cmd_excuteScalar() > 0 Then

                msg_error("รหัสกลุ่มสินค้านี้มีอยู่แล้ว คุณไม่สามารถเพิ่ม Group ProductID ซ้ำกันได้ !", "ผิดพลาด")
                txt_Grp_Prd_ID.Select()
                Exit Sub

            End If


            If confirm("คุณต้องการเพิ่มกลุ่มสินค้า Group Product ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            Insert_into_Group_Product()


        End If
    End Sub
    Private Sub Insert_into_Group_Product()

        connect()
        ' There is no column list, so the four parameters must match the table's column order
        ' exactly.
        Sql = "insert into tb_Gruop_Product values(@Grp_prd_Date,@Grp_prd_ID,@Grp_prd_Name,@Grp_prd_Remark)"
        ' An empty setting selects Cn and any other value selects Cn2. The same switch is repeated
        ' before every command in this form.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        ' The date is sent as unpadded day/month/year text, such as "5/3/2024".
        cmd.Parameters.AddWithValue("Grp_prd_Date", Date.Now.Day & "/" & Date.Now.Month & "/" & Date.Now.Year)
        cmd.Parameters.AddWithValue("Grp_prd_ID", txt_Grp_Prd_ID.Text)
        cmd.Parameters.AddWithValue("Grp_prd_Name", txt_Grp_Prd_Name.Text)
        cmd.Parameters.AddWithValue("Grp_prd_Remark", txt_Grp_Prd_Reamark.Text)


        If cmd.ExecuteNonQuery = 0 Then

            msg_error("เพิ่มข้อมูลกลุ่มสินค้า ไม่สำเร็จ !", "ผิดพลาด")

        Else

            'Refresh lisview
            frm_Gruop_Product.Reset_Listview()

            msg_ok("เพิ่มข้อมูลกลุ่มสินค้า สำเร็จ", "สำเร็จ")

            ' Clearing also empties the ID, so a fresh ID is generated straight away for the next
            ' entry.
            Claer_Textbox()

            genarate_Grp_Prd_ID()

            txt_Grp_Prd_Name.Focus()


        End If


    End Sub
    Private Sub Claer_Textbox()

        txt_Grp_Prd_ID.Text = ""
        txt_Grp_Prd_Name.Text = ""
        txt_Grp_Prd_Reamark.Text = ""

    End Sub
    Private Sub txt_Grp_Prd_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Grp_Prd_ID.KeyPress

        ' Enter (character 13) is swallowed and moves focus to the next field, giving
        ' keyboard-only data entry.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            txt_Grp_Prd_Name.Focus()
        End If

    End Sub

    Private Sub txt_Grp_Prd_Name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Grp_Prd_Name.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            txt_Grp_Prd_Reamark.Focus()
        End If
    End Sub

    Private Sub txt_Grp_Prd_ID_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txt_Grp_Prd_ID.ButtonClick
        genarate_Grp_Prd_ID()
    End Sub

    Private Sub btn_Edit_Save_Click(sender As Object, e As EventArgs) Handles btn_Edit_Save.Click

        If txt_Grp_Prd_ID.Text = "" Then

            msg_error("กรุณา ใส่ข้อมูล Group_ID !", "ผิดพลาด")
            txt_Grp_Prd_ID.Focus()
            Exit Sub

        ElseIf txt_Grp_Prd_Name.Text = "" Then

            msg_error("กรุณา ใส่ข้อมูล Group Name !", "ผิดพลาด")
            txt_Grp_Prd_Name.Focus()
            Exit Sub

        Else

            If confirm("คุณต้องการแก้ไขข้อมูลกลุ่มสินค้า Group Product ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            ' Product rows get the new group name before the group row itself is updated. A
            ' failure in the first step shows an error but does not stop the second.
            Update_Group_prd_Name()

            Update_Group_prd()


        End If
    End Sub
    Private Sub Update_Group_prd()

        connect()
        Sql = "Update tb_Gruop_Product Set Grp_prd_Name=@Grp_prd_Name, Grp_Prd_Remark=@Grp_prd_Remark where Grp_prd_ID=@Grp_prd_ID"
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlClient.SqlCommand(Sql, Cn)
        Else
            cmd = New SqlClient.SqlCommand(Sql, Cn2)
        End If

        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("Grp_prd_Name", txt_Grp_Prd_Name.Text)
        cmd.Parameters.AddWithValue("Grp_prd_Remark", txt_Grp_Prd_Reamark.Text)
        cmd.Parameters.AddWithValue("Grp_prd_ID", txt_Grp_Prd_ID.Text)
        If cmd.ExecuteNonQuery = 0 Then

            msg_error("แก้ไขข้อมูลกลุ่มสินค้า ไม่สำเร็จ !", "ผิดพลาด")

        Else

            msg_ok("แก้ไขข้อมูลกลุ่มสินค้า สำเร็จ", "สำเร็จ")

            Claer_Textbox()

            ' The list on frm_Gruop_Product is refreshed after this form closes. Closing also runs
            ' FormClosing, which clears the boxes again.
            Me.Close()
            frm_Gruop_Product.Reset_Listview()


        End If

    End Sub
    Private Sub Update_Group_prd_Name()

        'check product update grp_name
        Sql = "select count (*) from tb_Product where Prd_Grp_ID=N'" & Replace(txt_Grp_Prd_ID.Text, "'", "''") & "'"

        ' Products are updated only when at least one references this group. A zero count skips
        ' the update and shows no message.
        If cmd_excuteScalar() > 0 Then

            Sql = "Update tb_Product Set Prd_Grp_Name=@Prd_Grp_Name where Prd_Grp_ID=@Prd_Grp_ID"
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlClient.SqlCommand(Sql, Cn)
            Else
                cmd = New SqlClient.SqlCommand(Sql, Cn2)
            End If

            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("Prd_Grp_Name", txt_Grp_Prd_Name.Text)
            cmd.Parameters.AddWithValue("Prd_Grp_ID", txt_Grp_Prd_ID.Text)

            If cmd.ExecuteNonQuery = 0 Then

                msg_error("แก้ไขชื่อกลุ่มสินค้าที่ tb_Product ไม่สำเร็จ !", "ผิดพลาด")

            Else


            End If

        Else '=0 ไม่ต้องแก้ไข


        End If

    End Sub

    Private Sub frm_New_Grp_Prd_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Claer_Textbox()
        ' Both save buttons are hidden and the ID box is re-enabled on close, so whoever opens the
        ' form must choose which button to show each time.
        txt_Grp_Prd_ID.Enabled = True
        btn_Save.Visible = False
        btn_Edit_Save.Visible = False
    End Sub

    Private Sub frm_New_Grp_Prd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
