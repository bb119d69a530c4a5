''' <summary>
''' Works out a product's sale price from its total cost, the sibling of frm_New_Prd_Cal_Cos:
''' typing the sale price shows the profit in baht (GP1) and percent of the sale (GP2); typing a
''' percent in GP2 and Enter gives the sale price. btn_OK puts the price into frm_New_Product.
''' </summary>
Public Class frm_New_Prd_Cal_Sale

    Private Sub frm_New_Prd_Cal_Sale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        txt_Prd_ID.ReadOnly = True
        txt_Prd_Name.ReadOnly = True
        txt_Total_Cos.ReadOnly = True
        txt_Price_GP1.ReadOnly = True
    End Sub

    Private Function Num(s As String) As Double
        Return Val(s.Replace(",", "").Replace("%", ""))
    End Function

    Private Sub txt_Price_Sale_KeyUp(sender As Object, e As KeyEventArgs) Handles txt_Price_Sale.KeyUp
        Dim sale As Double = Num(txt_Price_Sale.Text), cos As Double = Num(txt_Total_Cos.Text)
        txt_Price_GP1.Text = (sale - cos).ToString("#,##0.00")
        txt_Price_GP2.Text = If(sale = 0, 0, (sale - cos) * 100 / sale).ToString("#,##0.00") & " %"
    End Sub

    Private Sub txt_Price_GP2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Price_GP2.KeyPress
        If e.KeyChar <> Chr(13) Then Exit Sub
        e.Handled = True
        Dim gp As Double = Num(txt_Price_GP2.Text), cos As Double = Num(txt_Total_Cos.Text)
        If gp >= 100 Then Exit Sub
        Dim sale As Double = cos * 100 / (100 - gp)
        txt_Price_Sale.Text = sale.ToString("0.00")
        txt_Price_GP1.Text = (sale - cos).ToString("#,##0.00")
        txt_Price_GP2.Text = gp.ToString("#,##0.00") & " %"
    End Sub

    Private Sub btn_OK_Click(sender As Object, e As EventArgs) Handles btn_OK.Click
        If Num(txt_Price_Sale.Text) <= 0 Then
            msg_confirm("กรุณาระบุราคาขาย !", "แจ้งเตือน")
            txt_Price_Sale.Focus()
            Exit Sub
        End If
        frm_New_Product.txt_Price_Sale.Text = Num(txt_Price_Sale.Text).ToString("0.00")
        Me.Close()
    End Sub
End Class
