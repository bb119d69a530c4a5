''' <summary>
''' The goods-received bills of this shop (tb_Recive) between DateTimePicker1 and 2, filtered by
''' bill number or dealer. Btn_Return hands the selected RECIVE bill to frm_Confrim_Retun, which
''' sets it back (RETURN-RECIVE) and refreshes this list with Filter_Date.
''' </summary>
Public Class frm_Recive_Prd

    Private Sub frm_Recive_Prd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        DataGridView1.Columns(0).FillWeight = 30
        ' When both pickers show today, the start moves back to the first day of the month so the
        ' opening list covers the month so far; any other range is left as the user set it.
        If DateTimePicker1.Value.Date = Today AndAlso DateTimePicker2.Value.Date = Today Then DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        Filter_Date()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Filter_Date()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Filter_Date()
        End If
    End Sub

    Friend Sub Filter_Date()
        Cursor.Current = Cursors.WaitCursor
        Try
            connect()
            ' FT_Date < @Date2, with @Date2 set to the day after DateTimePicker2, takes in the
            ' whole last day: a range of the 1st to the 5th returns bills up to 23:59 on the 5th.
            ' An empty Txt_Search becomes "%%", which matches any non-null bill number or dealer
            ' name.
            Sql = "select * from tb_Recive where Shop_ID=@Shop_ID AND FT_Date >= @Date1 AND FT_Date < @Date2 AND (Rcv_ID like @word OR DL_Name like @word) Order by FT_Date DESC, Rcv_ID DESC"
            cmd = New SqlClient.SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
            cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("@Date1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@Date2", DateTimePicker2.Value.Date.AddDays(1))
            cmd.Parameters.AddWithValue("@word", "%" & Txt_Search.Text & "%")
            Dim dt As New DataTable
            dt.Load(cmd.ExecuteReader())
            ' The grid is cleared only after the query has loaded, so on a failed query the
            ' previous rows stay on screen.
            DataGridView1.Rows.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                With dt.Rows(i)
                    ' The first cell is a 1-based running number. Val turns an empty or null
                    ' quantity or cost into 0, shown as 0.00.
                    Dim row As Integer = DataGridView1.Rows.Add(i + 1, Format(.Item("FT_Date"), "dd MMM yyyy"), .Item("Rcv_ID").ToString, .Item("DL_ID").ToString, .Item("DL_Name").ToString,
                        Val(.Item("Rcv_Qty").ToString).ToString("#,##0.00"), Val(.Item("Rcv_Total_Cos").ToString).ToString("#,##0.00"), .Item("Rcv_Status").ToString)
                    ' The row keeps the raw FT_Date, because the date cell holds only formatted
                    ' text, and Btn_Return passes this value to frm_Confrim_Retun.
                    DataGridView1.Rows(row).Tag = .Item("FT_Date")
                End With
            Next
        Catch ex As Exception
            msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This runs after the Catch block as well, so the wait cursor is reset even when loading
        ' fails.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Btn_Return_Click(sender As Object, e As EventArgs) Handles Btn_Return.Click
        If DataGridView1.CurrentRow Is Nothing Then
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
            Exit Sub
        End If
        With DataGridView1.CurrentRow
            ' Cell 7 holds Rcv_Status.
            If .Cells(7).Value.ToString <> "RECIVE" Then
                msg_confirm("คืนสถานะได้เฉพาะบิลที่รับสินค้าแล้ว (RECIVE) !", "แจ้งเตือน")
                Exit Sub
            End If
            frm_Confrim_Retun.txt_Recive_ID.Text = .Cells(2).Value.ToString
            frm_Confrim_Retun.txt_DL_ID.Text = .Cells(3).Value.ToString
            frm_Confrim_Retun.txt_DL_Name.Text = .Cells(4).Value.ToString
            frm_Confrim_Retun.DateTimePicker1.Value = CDate(.Tag)
            frm_Confrim_Retun.Txt_Status.Text = .Cells(7).Value.ToString
        End With
        frm_Confrim_Retun.ShowDialog()
    End Sub
End Class
