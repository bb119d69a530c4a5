''' <summary>
''' Gates the stock cut behind a credential check: OK counts user rows that match the entered name
''' and password with Chk_5 set to '1'. Only on a match does it ask for two confirmations and then
''' call frm_New_Sale to cut stock, reload product data and preview PrintDocument3. Failures are
''' tallied in lbl_count_wrong. Enter moves focus from the username box to the password box, and
''' from the password box to OK.
''' </summary>
Public Class frm_Confrm_Cutstock_Pass
    Private Sub Btn_Exit_Click(sender As Object, e As EventArgs) Handles Btn_Exit.Click
        Me.Close()
    End Sub
    '_____________________ตัดสต้อก_____________________________________ 
    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        ' Doubling single quotes keeps each value inside its SQL literal.
        M_cn.Sql = "select count (*) from tb_User_Account where username='" & Txt_Username.Text.Replace("'", "''") & "'and password='" & txt_password_confirm.Text.Replace("'", "''") & "' AND Chk_5='1'"
        Dim count_sw As Integer = M_cn.cmd_excuteScalar

        If count_sw <= 0 Then
            Txt_Username.Focus() : Txt_Username.SelectAll()
            M_cn.msg_error(" User...password ไม่ถูกต้อง !", "ผิดพลาด")

            ' The label text must convert to an integer. If it reads "3", this failure makes 4,
            ' which exceeds 3 and closes the form.
            Dim lcount As Integer = lbl_count_wrong.Text
            lcount = lcount + 1
            If lcount > 3 Then
                M_cn.msg_error("คุณ Login ผิดพลาดมากกว่า 3 ครั้ง !", "ผิดพลาด") : Me.Close()
            End If
            lbl_count_wrong.Text = lcount
            Exit Sub
        End If

        ' Clearing the fields here means cancelling either confirmation requires entering the
        ' credentials again.
        Txt_Username.Text = "" : txt_password_confirm.Text = ""
        If M_cn.confirm("  ระบบจะดำเนินการต่อ " & vbCrLf & "  คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

        Dim frm = frm_New_Sale
        If M_cn.confirm("คุณต้องการตัดสต็อก แล้วพิมพ์ใบเบิกสินค้าสินค้า ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        ' Stock is cut before the product data is reloaded, so the preview reflects the cut.
        frm.Cus_Stock_Produck()  'ตัด Stock จากที่สถานี


        frm.Search_Product_Data()

        frm.PrintPreviewDialog1.Document = frm.PrintDocument3
        frm.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(900, 900)
        frm.PrintPreviewDialog1.PrintPreviewControl.Zoom = 1
        frm.PrintPreviewDialog1.ShowDialog()

        Me.Close()
        frm = Nothing

        txt_password_confirm.Focus() : txt_password_confirm.SelectAll()
    End Sub

    Private Sub frm_Confrm_Return_Custock_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        txt_password_confirm.Text = ""
    End Sub

    Private Sub txt_password_confirm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_password_confirm.KeyPress
        If e.KeyChar = Chr(13) Then e.Handled = True : Btn_OK.Focus()
    End Sub

    Private Sub frm_Confrm_Sale_Pass_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Txt_Username.Focus() : Txt_Username.SelectAll()
    End Sub

    Private Sub Txt_Username_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Username.KeyPress
        If e.KeyChar = Chr(13) Then e.Handled = True : txt_password_confirm.Focus() : txt_password_confirm.SelectAll()
    End Sub
End Class
