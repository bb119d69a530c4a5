' A dialog that changes a shop's bank book number. The edit button checks both fields and rejects
' a new number that already exists for the shop shown in Frm_main's status label. After a yes/no
' confirmation it updates tb_Shop, then tb_Book_Bank, through the shared Sql variable and cmd_
' helpers. On success it refreshes frm_insert_Mouney and closes the form.
Imports DevExpress.XtraEditors

Public Class frm_Edit_Book_ID
    Private Sub CheckButton1_Click(sender As Object, e As EventArgs) Handles CheckButton1.Click
        Me.Close()
    End Sub

    Private Sub frm_Edit_Book_ID_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' This runs on every close, including after a successful edit, so both fields are empty
        ' whenever the form closes.
        Txt_Book_ID_Old.Text = ""
        Txt_Book_ID_New.Text = ""

    End Sub

    Private Sub btn_Edit_Click(sender As Object, e As EventArgs) Handles btn_Edit.Click
        ' The old number is only checked for being empty here.
        If Txt_Book_ID_Old.Text = "" Then
            msg_error(" หมายเลขสมุดบัญชี เดิมยังไม่มี !", "ผิดพลาด")
            Exit Sub
        End If
        If Txt_Book_ID_New.Text = "" Then
            msg_error("กรุณกรอกข้อมูล  หมายเลขสมุดบัญชีใหม่ !", "ผิดพลาด")
            Txt_Book_ID_New.Focus()
            Exit Sub
        End If
        connect()
        ' Single quotes are doubled so they stay inside the SQL string literals, and the duplicate
        ' check covers only the current shop.
        Sql = "select count (*) from tb_Book_Bank where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND Book_ID='" & Replace(Txt_Book_ID_New.Text, "'", "''") & "'"
        ' A count of 1 or more stops the edit and selects the new text so the user can type over
        ' it.
        If cmd_excuteScalar() > 0 Then
            Txt_Book_ID_New.Focus()
            Txt_Book_ID_New.SelectAll()
            msg_confirm("หมายเลขสมุดบัญชีนี้มีอยู่ในระบบแล้ว คุนไม่สามารใช้หมายเลขนี้ได้ !", "แจ้งเตือน")
            Exit Sub
        End If
        If confirm("คุณต้องการแก้ไข หมายเลขสมุดบัญชี ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        Try
            ' The tb_Shop row is matched on the old number alone. If no row changes, the method
            ' returns before tb_Book_Bank is updated.
            Sql = "Update tb_Shop Set BK_Number='" & Replace(Txt_Book_ID_New.Text, "'", "''") & "' where BK_Number='" & Replace(Txt_Book_ID_Old.Text, "'", "''") & "'"
            Dim rowresult As Integer = cmd_excuteNonquery()
            If rowresult <= 0 Then
                msg_error("แก้ไขข้อมูล tb_Shop ไม่สำเร็จ !", "ผิดพลาด")
                Exit Sub
            End If
        Catch ex As Exception
            msg_error("แก้ไขข้อมูล tb_Shop ไม่สำเร็จ !" & ex.Message, "ผิดพลาด")
            Exit Sub
        End Try

        ' This step has no Try, so a database exception here is not caught in this method.
        Sql = "update tb_Book_Bank set Book_ID='" & Replace(Txt_Book_ID_New.Text, "'", "''") & "' where Shop_ID='" & Replace(Frm_main.StatusLbl_Shop_ID.Text, "'", "''") & "' AND Book_ID='" & Replace(Txt_Book_ID_Old.Text, "'", "''") & "'"
        Dim rowresult1 As Integer = cmd_excuteNonquery()
        If rowresult1 <= 0 Then
            msg_error("แก้ไขข้อมูล ไม่สำเร็จ !", "ผิดพลาด")
            Exit Sub
        Else
            ' The new number is copied into frm_insert_Mouney's book field after its data is
            ' reloaded.
            frm_insert_Mouney.Search_Data()
            frm_insert_Mouney.Txt_Book_ID.Text = Txt_Book_ID_New.Text
            msg_ok("แก้ไขข้อมูล สำเร็จ", "สำเร็จ")
            Me.Close()
        End If

    End Sub

End Class
