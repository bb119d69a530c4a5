''' <summary>
''' The end-of-bill discount of frm_New_Sale: a discount in baht and/or a percent of the bill
''' total (Lbl_Persen_to_Bath shows what that percent comes to). Btn_OK hands both to the sale's
''' SetManualBillDiscount and recalculates the bill.
''' </summary>
Public Class frm_New_Sale_Discount

    Private Sub frm_New_Sale_Discount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub

    Private Sub Txt_Discount_TextChanged(sender As Object, e As EventArgs) Handles Txt_Discount_persen.TextChanged
        Dim total As Double = Val(frm_New_Sale.Txt_Total_Price.Text.Replace(",", ""))
        Lbl_Persen_to_Bath.Text = (total * Val(Txt_Discount_persen.Text) / 100).ToString("#,##0.00")
    End Sub

    Private Sub Btn_OK_Click(sender As Object, e As EventArgs) Handles Btn_OK.Click
        If Not IsNumeric(Txt_Discount_Baht.Text) OrElse Not IsNumeric(Txt_Discount_persen.Text) Then
            msg_confirm("กรุณาระบุส่วนลดเป็นตัวเลข !", "แจ้งเตือน")
            Exit Sub
        End If
        With frm_New_Sale
            .SetManualBillDiscount(CDbl(Txt_Discount_Baht.Text), CDbl(Txt_Discount_persen.Text))
            .Call_Total()
        End With
        Me.Close()
    End Sub
End Class
