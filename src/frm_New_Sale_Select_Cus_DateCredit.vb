''' <summary>
''' Confirms a credit sale as delivered: frm_New_Sale_Confirm_Dilevery_Adcredit fills the customer,
''' the amount and the credit days; changing the days moves the due date. Btn_Save has
''' frm_New_Sale write the PO number, PO date and due date with the DELIVERY NOTE status.
''' </summary>
Public Class frm_New_Sale_Select_Cus_DateCredit

    Private Sub frm_New_Sale_Select_Cus_DateCredit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub

    Private Sub Txt_Credit_Date_TextChanged(sender As Object, e As EventArgs) Handles Txt_Credit_Date.TextChanged
        If Txt_Credit_Date.Focused AndAlso IsNumeric(Txt_Credit_Date.Text) Then DateTimePicker1.Value = Today.AddDays(CDbl(Txt_Credit_Date.Text))
    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        If confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        frm_New_Sale.Update_tb_Sale_Status_DELIVERY()
        Me.Close()
    End Sub
End Class
