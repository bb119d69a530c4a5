''' <summary>
''' The program's price details, filled by frm_Register from the vendor's site: Txt_Detail holds
''' the description and ListView1 one row per item (ลำดับ, รายละเอียด, หมายเหตุ).
''' </summary>
Public Class frm_Register_detail
    Private Sub frm_Register_detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub
End Class
