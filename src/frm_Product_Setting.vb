''' <summary>
''' Sets the points (Prd_Point) a sale of each product of this shop earns: the last column of the
''' grid is edited and Btn_Save writes every row back to tb_Product.
''' </summary>
Public Class frm_Product_Setting

    Private Sub frm_Product_Setting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        With DataGridView1
            .ReadOnly = False
            For c As Integer = 0 To 3
                .Columns(c).ReadOnly = True
            Next
            .Columns(4).ReadOnly = False
            .Columns(0).FillWeight = 15
            .Columns(2).FillWeight = 150
        End With
        Get_Data()
    End Sub

    Private Sub Get_Data()
        M_cd.connect()
        M_cd.Sql = "select Prd_ID, Prd_Name, Prd_Sale, Prd_Point from tb_Product Where Shop_ID=@Shop_ID ORDER BY Prd_Name ASC"
        ' The connection is Cn when the switch setting is empty, otherwise Cn2; Btn_Save_Click
        ' repeats the same choice.
        M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
        M_cd.cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        Dim dt As New DataTable
        dt.Load(M_cd.cmd.ExecuteReader())
        DataGridView1.Rows.Clear()
        ' Column 0 is the row position plus one, not a stored value. Val turns an empty or
        ' non-numeric price into 0, so it shows as 0.00.
        For i As Integer = 0 To dt.Rows.Count - 1
            DataGridView1.Rows.Add(i + 1, dt.Rows(i)("Prd_ID").ToString, dt.Rows(i)("Prd_Name").ToString,
                                   Val(dt.Rows(i)("Prd_Sale").ToString).ToString("#,##0.00"), Val(dt.Rows(i)("Prd_Point").ToString).ToString("0.00"))
        Next
    End Sub

    Private Sub Btn_Save_Click(sender As Object, e As EventArgs) Handles Btn_Save.Click
        ' Ends any edit still in progress so that the typed value is in the cell before it is
        ' checked and saved.
        DataGridView1.EndEdit()
        ' Every row is checked before the confirmation and before any update, so a single
        ' non-numeric or empty points cell saves nothing.
        For Each row As DataGridViewRow In DataGridView1.Rows
            If Not IsNumeric(row.Cells(4).Value) Then
                M_cd.msg_confirm("กรุณาระบุแต้มเป็นตัวเลข ! (" & row.Cells(2).Value & ")", "แจ้งเตือน")
                Exit Sub
            End If
        Next
        If M_cd.confirm("คุณต้องการบันทึกข้อมูล  ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        M_cd.connect()
        ' Each row is matched by both shop and product ID, so it only changes that product of the
        ' current shop.
        For Each row As DataGridViewRow In DataGridView1.Rows
            M_cd.cmd = New SqlClient.SqlCommand("Update tb_Product Set Prd_Point=@Prd_Point where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID",
                                                If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
            ' The cell text becomes a Decimal here; for example, "2.50" is stored as 2.5.
            M_cd.cmd.Parameters.AddWithValue("@Prd_Point", CDec(row.Cells(4).Value))
            M_cd.cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            M_cd.cmd.Parameters.AddWithValue("@Prd_ID", row.Cells(1).Value.ToString)
            M_cd.cmd.ExecuteNonQuery()
        Next
        M_cd.msg_ok("บันทึกแต้มสินค้าสำเร็จ", "สำเร็จ")
        Me.Close()
    End Sub
End Class
