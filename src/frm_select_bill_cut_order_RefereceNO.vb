''' <summary>
''' Picks the cut order (tbl_order_processing, made in frm_order_ad) that a production bill of
''' frm_product_processing refers to: "เลือก" or a double click sends its order_number back.
''' </summary>
Public Class frm_select_bill_cut_order_RefereceNO
    ''' <summary>
    ''' True only while the Activated handler is reloading the grid, and reset to False as soon as
    ''' that reload returns.
    ''' </summary>
    Private activating As Boolean = False

    ''' <summary>
    ''' Load runs before the first Activated event, so the month range set here is what the first
    ''' automatic reload queries.
    ''' </summary>
    Private Sub frm_select_bill_cut_order_RefereceNO_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        ' The pickers default to the current month, for example the 1st to the last day of that
        ' month.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today())
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today())
        With DataGridView1
            .Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Tahoma", 10, FontStyle.Regular)
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            ' Columns 0 and 4 get fixed widths, and Fill mode shares the remaining width among the
            ' other columns.
            .Columns(0).Width = 40
            .Columns(4).Width = 60
        End With
    End Sub

    ''' <summary>
    ''' The grid is requeried each time the form is activated, not only at Load, so returning to the
    ''' form shows current orders.
    ''' </summary>
    Private Sub frm_select_bill_cut_order_RefereceNO_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Closing a message box shown during this reload re-activates the form; that activation
        ' does not reload again.
        If activating Then Exit Sub
        activating = True
        Get_Data_To_GridView1()
        activating = False
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Get_Data_To_GridView1()
    End Sub

    Friend Sub Get_Data_To_GridView1()
        Cursor.Current = Cursors.WaitCursor
        Try
            M_cd.connect()
            M_cd.Sql = "SELECT op.order_date, op.order_number, c.customer_name FROM tbl_order_processing op LEFT JOIN tbl_customer c ON op.customer_id = c.customer_id WHERE op.order_date BETWEEN @date1 AND @date2 ORDER BY op.order_date DESC, op.order_number DESC"
            ' An empty connection-switch setting selects Cn, and any other value selects Cn2.
            M_cd.cmd = New SqlClient.SqlCommand(M_cd.Sql, If(My.Settings.Swicht_ConnectionString_Control = "", M_cd.Cn, M_cd.Cn2))
            M_cd.cmd.Parameters.AddWithValue("@date1", DateTimePicker1.Value.Date)
            ' The end bound is the last second of the chosen day: if DateTimePicker2 is the 31st,
            ' @date2 is the 31st at 23:59:59, so BETWEEN still includes orders timed later that
            ' day.
            M_cd.cmd.Parameters.AddWithValue("@date2", DateTimePicker2.Value.Date.AddDays(1).AddSeconds(-1))
            Dim dt As New DataTable
            dt.Load(M_cd.cmd.ExecuteReader())
            With DataGridView1
                ' The grid is cleared first so that grid row i matches DataTable row i.
                .Rows.Clear()
                For i As Integer = 0 To dt.Rows.Count - 1
                    .Rows.Add()
                    .Rows(i).Height = 28
                    .Rows(i).Cells(0).Value = i + 1
                    .Rows(i).Cells(1).Value = Format(dt.Rows(i)("order_date"), "dd MMM yy")
                    .Rows(i).Cells(2).Value = dt.Rows(i)("order_number").ToString
                    .Rows(i).Cells(3).Value = dt.Rows(i)("customer_name").ToString
                    ' Only the order number cell is coloured, because that is the value sent back
                    ' on selection.
                    .Rows(i).Cells(2).Style.ForeColor = Color.Blue
                Next
            End With
        Catch ex As Exception
            M_cd.msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Clicks on the row header give ColumnIndex -1, which is checked before indexing Columns.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso DataGridView1.Columns(e.ColumnIndex).HeaderText = "เลือก" Then
            Order_Select(e.RowIndex)
        End If
    End Sub

    Private Sub DataGridView1_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDoubleClick
        ' A double click on any cell selects, whatever its column; header double clicks give
        ' RowIndex -1 and are ignored.
        If e.RowIndex >= 0 Then Order_Select(e.RowIndex)
    End Sub

    Private Sub Order_Select(row As Integer)
        Dim order_number As String = DataGridView1.Rows(row).Cells(2).Value.ToString
        ' A row with an empty order number sends nothing and leaves the form open.
        If order_number = "" Then Exit Sub
        frm_product_processing.txt_RefereceNO_order_number.Text = order_number
        Me.Close()
    End Sub
End Class
