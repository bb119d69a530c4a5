''' <summary>
''' The customer-facing display of a sale: frm_Sale shows in Lbl_Old_Recive_Money_Cas the amount
''' already received on a delivery-note bill.
''' </summary>
Public Class Frm_Show_Mornitor
    Private Sub Frm_Show_Mornitor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
End Class
