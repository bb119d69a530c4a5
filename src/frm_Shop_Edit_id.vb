' A form that renames a shop's ID. It checks that the new ID is filled in and unused, and asks the
' user to confirm. It then moves every row under the old ID in tb_User_Account, TB_In and TB_Out
' before renaming the tb_Shop row itself. Each query is placed in the shared Sql variable just
' before the matching cmd_ helper is called. After success it either refreshes the main form or
' closes the program.
Imports ElvoVio._0._0.Frm_main
Imports DevExpress.XtraEditors

Public Class frm_Shop_Edit_id
    Private Sub frm_Shop_Edit_id_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
    Private Sub Btn_Chang_Click(sender As Object, e As EventArgs) Handles Btn_Chang.Click
        If txt_ID_New.Text = "" Then
            txt_ID_New.Focus()
            msg_confirm("กรุณาตั้งชื่อหมายเลขใหม่ !", "แจ้งเตือน")
            Exit Sub
        End If
        ' Single quotes are doubled, so O'Ne becomes O''Ne inside the literal. A count above zero
        ' means the new ID is already taken.
        Sql = "select count (*) from tb_Shop where Shop_ID='" & Replace(txt_ID_New.Text, "'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            msg_confirm("หมายเลข ไม่ควรไปช้ำกันกัน หมายเลขนี้มีอยู่แล้ว !", "แจ้งเตือน")
            txt_ID_New.Focus()
            txt_ID_New.SelectAll()
            Exit Sub
        End If
        If confirm("คุณต้องการ เปลี่ยนแปลงหมายเลข จาก " & txt_ID_OLD.Text & " เป็นหมายเลข " & txt_ID_New.Text & "   ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        connect()

        'update tb_User_Account
        Try
            ' Linked tables are renamed first and tb_Shop last. A result of -1 stops the rename
            ' here.
            Sql = "Update tb_User_Account Set Shop_ID='" & Replace(txt_ID_New.Text, "'", "''") & "' where Shop_ID='" & Replace(txt_ID_OLD.Text, "'", "''") & "'"
            If cmd_excuteNonquery() = -1 Then
                msg_error("แก้ไขข้อมูล tb_User_Account ไม่สำเร็จ !", "ผิดพลาด")
                Exit Sub
            End If
        Catch ex As Exception
            msg_error("แก้ไขข้อมูล tb_User_Account ไม่สำเร็จ !" & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        'update TB_In
        Try
            ' Errors from the TB_In and TB_Out updates are reported and stop the rename before
            ' tb_Shop.
            Sql = "Update TB_In Set Shop_ID='" & Replace(txt_ID_New.Text, "'", "''") & "' where Shop_ID='" & Replace(txt_ID_OLD.Text, "'", "''") & "'"
            If cmd_excuteNonquery() = -1 Then
                Exit Sub
            End If
        Catch ex As Exception
            msg_error("แก้ไขข้อมูล TB_In ไม่สำเร็จ !" & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try
        'update TB_Out
        Try
            Sql = "Update TB_Out Set Shop_ID='" & Replace(txt_ID_New.Text, "'", "''") & "' where Shop_ID='" & Replace(txt_ID_OLD.Text, "'", "''") & "'"
            If cmd_excuteNonquery() = -1 Then
                Exit Sub
            End If
        Catch ex As Exception
            msg_error("แก้ไขข้อมูล TB_Out ไม่สำเร็จ !" & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try

        'update tb_Shop
        Sql = "Update tb_Shop Set  Shop_ID='" & Replace(txt_ID_New.Text, "'", "''") & "' where Shop_ID='" & Replace(txt_ID_OLD.Text, "'", "''") & "'"
        ' This update's result is not checked. Instead the count below must find the new ID, and
        ' zero means the shop row was not renamed.
        cmd_excuteNonquery()
        Sql = "select count (*) from tb_Shop where Shop_ID='" & Replace(txt_ID_New.Text, "'", "''") & "'"
        If cmd_excuteScalar() = 0 Then
            msg_error("แก้ไขข้อมูล tb_Shop ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        End If
        ' The new ID is written back into frm_Shop's ID box so that form shows the renamed shop.
        frm_Shop.txt_Shop_ID.Text = txt_ID_New.Text
        msg_ok("เปลี่ยนแปลงหมายเลขสำเร็จ  กรุณาปิดโปรแกรมแล้ว Login เข้าโปรแกรมใหม่อีกครั้ง !", "สำเร็จ")
        ' Answering No keeps the program running and updates only the main form. Yes closes this
        ' form and the login form.
        Dim Q As DialogResult = CInt(confirm("คุณต้องการออกจากโปรแกรม หรือไม่ ?", "ยืนยันการออกจากโปรแกรม"))

        If Q = DialogResult.No Then
            ' This must run before Me.Close, because FormClosing clears txt_ID_New, which
            ' Reset_Data_Main reads.
            Reset_Data_Main()
            Me.Close()
        Else
            Cursor.Current = Cursors.WaitCursor
            Try
                ' Playback errors are swallowed, so a missing sound file cannot stop the program
                ' from closing.
                My.Computer.Audio.Play("C:\Windows\Media\Windows Shutdown.wav", AudioPlayMode.WaitToComplete)
            Catch ex As Exception

            End Try
            Me.Close()
            frm_Login.Close()
        End If
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub frm_Shop_Edit_id_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing the boxes means the next opening of this form starts blank.
        txt_ID_OLD.Text = ""
        Txt_Name.Text = ""
        txt_ID_New.Text = ""
    End Sub
    Private Sub Reset_Data_Main()
        Cursor.Current = Cursors.WaitCursor


        Try
            Dim Shop_id = txt_ID_New.Text
            With Frm_main
                Sql = "select * from tb_Shop where Shop_ID='" & Replace(Shop_id, "'", "''") & "'"
                ' If no row matches, Rows(0) throws, and the empty Catch leaves the status label
                ' unchanged.
                Dim dt As DataTable = cmd_excuteTeDataTable()
                .StatusLbl_Shop_ID.Text = dt.Rows(0)("Shop_ID").ToString
            End With

        Catch ex As Exception

        End Try
    End Sub
End Class
