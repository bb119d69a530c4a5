''' <summary>
''' One goods-received bill with its dealer and lines, filled by frm_Confrim_Retun after it has
''' set the bill to RETURN-RECIVE. Btn_ReturnRecive then takes the bill's quantities back out of
''' stock when Chk_Qty is ticked (the reverse of frm_New_Recive_Prd's stock update). Costs and
''' sale prices are not stored per bill before a receipt, so Chk_Cos and Chk_Sale change nothing.
''' </summary>
Public Class frm_Recive_Prd_Detail

    Private Sub frm_Recive_Prd_Detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
    End Sub

    Private Sub frm_Recive_Prd_Detail_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        For Each c As Control In {Btn_ReturnRecive, Chk_Qty, Chk_Cos, Chk_Sale}
            c.Visible = False
        Next
    End Sub

    Friend Sub Color_Listview1()
        For i As Integer = 0 To ListView1.Items.Count - 1
            ListView1.Items(i).BackColor = If(i Mod 2 = 0, Color.White, Color.LightYellow)
        Next
    End Sub

    Private Sub Btn_ReturnRecive_Click(sender As Object, e As EventArgs) Handles Btn_ReturnRecive.Click
        If Not Chk_Qty.Checked Then
            msg_confirm("กรุณาเลือกรายการที่ต้องการคืน !", "แจ้งเตือน")
            Exit Sub
        End If
        If confirm("ระบบจะนำจำนวนสินค้าของบิล " & txt_Recive_ID.Text & " ออกจากสต๊อก" & vbCrLf & "คุณต้องการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        connect()
        For Each item As ListViewItem In ListView1.Items
            cmd = New SqlClient.SqlCommand("update tb_product set Prd_Qty-=@Prd_Qty where Shop_ID=@Shop_ID AND prd_id=@Prd_ID", If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
            cmd.Parameters.AddWithValue("@Prd_Qty", CDec(item.SubItems(4).Text))
            cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("@Prd_ID", item.SubItems(1).Text)
            cmd.ExecuteNonQuery()
        Next
        msg_ok("คืนจำนวนสินค้าออกจากสต๊อกสำเร็จ", "สำเร็จ")
        Me.Close()
    End Sub
End Class
