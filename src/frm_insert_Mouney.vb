' Switches the form between income (รายรับ) and expense (รายจ่าย) entry after checking the current
' user's permission column. Each handler sets the shared Sql before calling cmd_excuteScalar. On
' success it disables its own button, enables the other, relabels, clears inputs and generates a
' new ID.
Imports DevExpress.XtraEditors
Partial Public Class frm_insert_Mouney
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Control การเปลี่ยนสี Groupcontrol event click"
    Private Sub Btn_RCV_M_Click(sender As Object, e As EventArgs) Handles Btn_RCV_M.Click
        ' Quotes are doubled so a username containing ' stays inside the string literal.
        Sql = "select Chk_13 from tb_User_Account where Username='" & Replace(Frm_main.StatusLabel_Username.Text, "'", "''") & "'"
        Dim Chk13 As Double
        Chk13 = CDbl(cmd_excuteScalar())
        ' Only a flag of exactly 1 grants the right; any other value warns and leaves the mode
        ' unchanged.
        If Chk13 = 1 Then
            Btn_RCV_M.Enabled = False
            Btn_Pay_M.Enabled = True
            Lbl_Type.Text = "รายรับ"
            Lbl_Color()
        Else
            msg_confirm("คุณไม่ได้รับสิทธิ์ในการ บันทึกรายรับ !", "แจ้งเตือน")
            Exit Sub
        End If
        Claer_Textbox()
        genarate_Grp_Prd_ID()
    End Sub

    Private Sub Btn_Pay_M_Click(sender As Object, e As EventArgs) Handles Btn_Pay_M.Click
        Sql = "select Chk_14 from tb_User_Account where Username='" & Replace(Frm_main.StatusLabel_Username.Text, "'", "''") & "'"
        Dim Chk14 As Double
        Chk14 = CDbl(cmd_excuteScalar())
        ' Same rule, using Chk_14 for expenses.
        If Chk14 = 1 Then
            Btn_RCV_M.Enabled = True
            Btn_Pay_M.Enabled = False
            Lbl_Type.Text = "รายจ่าย"
            Lbl_Color()
        Else
            msg_confirm("คุณไม่ได้รับสิทธิ์ในการ บันทึกรายจ่าย !", "แจ้งเตือน")
            Exit Sub
        End If
        Claer_Textbox()
        genarate_Grp_Prd_ID()
    End Sub
#End Region


End Class
