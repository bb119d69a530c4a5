''' <summary>
''' The tax invoices that frm_invoice_ad saves (TB_Bil_Taxinvoice) for this shop, between the two
''' dates and matching the search text by invoice number or customer code. frm_invoice_ad
''' refreshes it with Search_Data after each save.
''' </summary>
Public Class frm_invoice_Bil_List

    ''' <summary>
    ''' The date range starts from the dates that the two helpers give for today, and the list is
    ''' filled once when the form opens.
    ''' </summary>
    Private Sub frm_invoice_Bil_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
        ' FillWeight is relative to the other columns, which default to 100. Under fill sizing,
        ' the running-number column gets about a third of the width of each of the others.
        DataGridView1.Columns(0).FillWeight = 30
        Search_Data()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    Private Sub Txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        Try
            connect()
            ' The end date is moved to the next midnight and compared with <, so the whole last
            ' day is included. An end of 31 Jan gives < 1 Feb 00:00. @word is used for both
            ' columns. An empty search becomes '%%', which matches every non-null value. A % or _
            ' that the user types still acts as a wildcard.
            Sql = "select * from TB_Bil_Taxinvoice where Bil_Tax_Shop_ID=@Shop_ID AND Bil_Tax_Date >= @Date1 AND Bil_Tax_Date < @Date2" &
                " AND (Bil_Tax_ID like @word OR Bil_Tax_CusID like @word) Order by Bil_Tax_Date DESC, Bil_Tax_ID DESC"
            ' Cn is used when the switch setting is empty, and Cn2 in every other case.
            cmd = New SqlClient.SqlCommand(Sql, If(My.Settings.Swicht_ConnectionString_Control = "", Cn, Cn2))
            cmd.Parameters.AddWithValue("@Shop_ID", Frm_main.StatusLbl_Shop_ID.Text)
            cmd.Parameters.AddWithValue("@Date1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@Date2", DateTimePicker2.Value.Date.AddDays(1))
            cmd.Parameters.AddWithValue("@word", "%" & Txt_Search.Text & "%")
            Dim dt As New DataTable
            dt.Load(cmd.ExecuteReader())
            DataGridView1.Rows.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                With dt.Rows(i)
                    ' Val turns empty or non-numeric text into 0, so a null amount shows as 0.00.
                    ' The first cell numbers the rows 1, 2, 3 in result order.
                    DataGridView1.Rows.Add(i + 1, Format(.Item("Bil_Tax_Date"), "dd MMM yyyy"), .Item("Bil_Tax_ID").ToString, .Item("Bil_Tax_CusID").ToString,
                        Val(.Item("Bil_Tax_Qty").ToString).ToString("#,##0.00"), Val(.Item("Bil_Tax_PriceSNext").ToString).ToString("#,##0.00"),
                        Val(.Item("Bil_Tax_Vat").ToString).ToString("#,##0.00"), Val(.Item("Bil_Tax_PriceSNext_Vat").ToString).ToString("#,##0.00"), .Item("Bil_Tax_Remark").ToString)
                End With
            Next
        Catch ex As Exception
            ' An error shows the message, and the grid keeps whatever rows were already added.
            msg_confirm("เรียกข้อมูลผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
        Cursor.Current = Cursors.Default
    End Sub
End Class
