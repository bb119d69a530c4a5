''' <summary>
''' The quotations of this shop (tb_Quotation), newest first; Search_Data filters them by
''' number or customer. frm_New_Quotation_prd refreshes it after saving, and Btn_New opens it.
''' </summary>
Public Class Frm_Quotation

    ''' <summary>
    ''' Opening the form narrows column 0 and fills the grid right away, so the list appears before
    ''' any search is run.
    ''' </summary>
    Private Sub Frm_Quotation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        DataGridView1.Columns(0).FillWeight = 30
        Search_Data()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    ''' <summary>
    ''' Enter runs the same search as the button, and marking it handled keeps the key out of the
    ''' box.
    ''' </summary>
    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Private Sub Btn_New_Click(sender As Object, e As EventArgs) Handles Btn_New.Click
        frm_New_Quotation_prd.ShowDialog()
    End Sub

    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        Try
            connect()
            ' One @word value is matched against the number, customer ID and customer name, and
            ' the % on both sides makes each test a contains-match.
            Sql = "select * from tb_Quotation where Shop_ID=@Shop_ID AND (Qt_ID like @word or Cus_ID like @word or Cus_Name like @word) Order by Qt_Date DESC, Qt_ID DESC"
            cmd = New SqlClient.SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
            cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("@word", "%" & Txt_Search.Text & "%")
            Dim dt As New DataTable
            dt.Load(cmd.ExecuteReader())
            ' Clearing first stops a repeat search from adding its results below the old ones.
            DataGridView1.Rows.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                With dt.Rows(i)
                    ' Val gives 0 for empty or non-numeric text, so a blank amount shows "0.00"
                    ' instead of throwing.
                    DataGridView1.Rows.Add(i + 1, Format(.Item("Qt_Date"), "dd MMM yyyy"), .Item("Qt_ID").ToString, .Item("Cus_ID").ToString, .Item("Cus_Name").ToString,
                        Val(.Item("Qt_Qty").ToString).ToString("#,##0.00"), Val(.Item("Qt_Total_Sale").ToString).ToString("#,##0.00"),
                        Val(.Item("Qt_Discount").ToString).ToString("#,##0.00"), .Item("Qt_Status").ToString)
                End With
            Next
        Catch ex As Exception
            msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        ' This runs after the Catch too, so the wait cursor is reset after an error.
        Cursor.Current = Cursors.Default
    End Sub
End Class
