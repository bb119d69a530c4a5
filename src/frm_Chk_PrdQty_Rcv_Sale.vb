''' <summary>
''' Lists this shop's products whose stock (tb_Product.Prd_Qty) differs from what was received
''' (tb_Recive_Detail of RECIVE bills) less what was cut from stock by sales (tb_Sale_Detail
''' lines CUSTOCK). Btn_Update asks frm_Confrim_Updat_Stock for the password; that dialog turns its
''' own Btn_Update off when it is confirmed, and then the listed products get the expected counts.
''' </summary>
Public Class frm_Chk_PrdQty_Rcv_Sale

    ''' <summary>
    ''' Column 0 holds the row number and column 2 the product name, so the name column gets the
    ''' widest share of the grid.
    ''' </summary>
    Private Sub frm_Chk_PrdQty_Rcv_Sale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        DataGridView1.Columns(0).FillWeight = 30
        DataGridView1.Columns(2).FillWeight = 150
        Search_Data()
    End Sub

    Private Function New_Command(query As String) As SqlClient.SqlCommand
        connect()
        Dim c As New SqlClient.SqlCommand(query, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
        ' Every command made here already carries @Shop_ID from the main form's status label, so
        ' callers add only their own parameters.
        c.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
        Return c
    End Function

    Private Sub Btn_Check_Click(sender As Object, e As EventArgs) Handles Btn_Check.Click
        Search_Data()
    End Sub

    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        Dim dt As New DataTable
        ' Each subquery sums one product's lines, and ISNULL turns no matching lines into 0.
        dt.Load(New_Command("select P.Prd_ID, P.Prd_Name, ISNULL(P.Prd_Qty, 0) as Prd_Qty," &
            " ISNULL((select SUM(D.Prd_Qty) from tb_Recive_Detail D inner join tb_Recive R ON D.Rcv_ID=R.Rcv_ID AND D.Shop_ID=R.Shop_ID where D.Shop_ID=P.Shop_ID AND D.Prd_ID=P.Prd_ID AND R.Rcv_Status='RECIVE'), 0) as Rcv_Qty," &
            " ISNULL((select SUM(S.Prd_Qty) from tb_Sale_Detail S where S.Shop_ID=P.Shop_ID AND S.Prd_ID=P.Prd_ID AND S.prd_Status='CUSTOCK'), 0) as Sale_Qty" &
            " from tb_Product P where P.Shop_ID=@Shop_ID AND P.Prd_Chk_Stock=1 Order by P.Prd_Name").ExecuteReader())
        DataGridView1.Rows.Clear()
        For Each r As DataRow In dt.Rows
            ' Example: received 10 and sold 3 gives 7. A stock of 7 is skipped, while a stock of 5
            ' is listed.
            Dim expected As Double = CDbl(r("Rcv_Qty")) - CDbl(r("Sale_Qty"))
            If expected = CDbl(r("Prd_Qty")) Then Continue For
            ' Btn_Update reads the expected count from cell 5 and the ID from cell 1, so the
            ' column order here must match.
            DataGridView1.Rows.Add(DataGridView1.Rows.Count + 1, r("Prd_ID").ToString, r("Prd_Name").ToString, CDbl(r("Rcv_Qty")).ToString("#,##0.00"),
                                   CDbl(r("Sale_Qty")).ToString("#,##0.00"), expected.ToString("#,##0.00"), CDbl(r("Prd_Qty")).ToString("#,##0.00"))
        Next
        Btn_Update.Enabled = DataGridView1.Rows.Count > 0
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Btn_Update_Click(sender As Object, e As EventArgs) Handles Btn_Update.Click
        frm_Confrim_Updat_Stock.Btn_Update.Enabled = True
        frm_Confrim_Updat_Stock.ShowDialog()
        ' The dialog only disables its button on confirmation, so a still-enabled button means
        ' nothing is written.
        If frm_Confrim_Updat_Stock.Btn_Update.Enabled Then Exit Sub
        ' The button is re-enabled so the next check starts unconfirmed.
        frm_Confrim_Updat_Stock.Btn_Update.Enabled = True
        For Each row As DataGridViewRow In DataGridView1.Rows
            Dim command = New_Command("update tb_Product set Prd_Qty=@Prd_Qty where Shop_ID=@Shop_ID AND Prd_ID=@Prd_ID")
            command.Parameters.AddWithValue("@Prd_Qty", CDec(row.Cells(5).Value))
            command.Parameters.AddWithValue("@Prd_ID", row.Cells(1).Value.ToString)
            command.ExecuteNonQuery()
        Next
        ' Reloading drops the corrected products and disables Btn_Update when none remain.
        Search_Data()
    End Sub
End Class
