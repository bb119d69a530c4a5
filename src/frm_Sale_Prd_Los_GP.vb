''' <summary>
''' Shows a per-line sales report of receipted bills for a date range, with cost, sale, discount,
''' net and gross profit for each product line, and can export it to an Excel file. Load reads the
''' signed-in user's CHK_15 flag, which decides whether the cost columns 7 and 9 are visible and
''' exported, then runs Fillter_Date. Fillter_Date rebuilds ListView1 from a joined sale and
''' sale-detail query, then Color_Listview1 stripes the rows and Call_Total appends a gray totals
''' row built from the filled columns. The search box shows gray placeholder text, which
''' Fillter_Date clears before it builds the query.
''' </summary>
Public Class frm_Sale_Prd_Los_GP
    ''' <summary>
    ''' Holds the CHK_15 value read at load; "1" shows the cost columns and any other value starts
    ''' them at width 0.
    ''' </summary>
    Dim Chk_15 As String
    Private Sub frm_Sale_Prd_Los_GP_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The username's single quotes are doubled by Sql_Text before it is placed in the quoted
        ' literal.
        Sql = "select CHK_15 from tb_User_Account where Username='" & Sql_Text(Frm_main.StatusLabel_Username.Text) & "'"
        ' Runs the statement just placed in Sql; DT.Rows(0) below throws if the username has no
        ' row.
        Dim DT As DataTable = cmd_excuteTeDataTable()
        Chk_15 = DT.Rows(0)("CHK_15").ToString
        If Chk_15 = "1" Then
            ListView1.Columns(7).Width = 100
            ListView1.Columns(9).Width = 100
        Else
            ListView1.Columns(7).Width = 0
            ListView1.Columns(9).Width = 0
        End If

        Fillter_Date()
    End Sub
    Private Sub ListView1_ColumnWidthChanging(ByVal sender As Object, ByVal e As ColumnWidthChangingEventArgs) Handles ListView1.ColumnWidthChanging
        ' Only "0" locks the cost columns by cancelling every resize at width 0; a value that is
        ' neither "0" nor "1" starts them hidden but lets them be dragged open.
        If Chk_15 = "0" Then
            Dim lists = {7, 9}
            If lists.Contains(e.ColumnIndex) Then
                e.NewWidth = 0
                e.Cancel = True
            End If
        End If
    End Sub

    Private Function Sql_Text(ByVal value As String) As String
        ' Doubles each single quote so the value stays inside its quoted SQL literal, e.g. ab'c
        ' becomes ab''c.
        Return Replace(value, "'", "''")
    End Function

    Friend Sub Color_Listview1()
        ' Colors two rows per pass, white then light yellow, so with an odd item count the last
        ' row keeps its default color.
        For i = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next i
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Cursor.Current = Cursors.WaitCursor
        Fillter_Date()
    End Sub

    Private Sub Fillter_Date()

        ' Clearing the placeholder makes each LIKE pattern '%%', which matches every line in the
        ' range.
        If Me.txt_Search.Text = "เลขบิล/รหัสบาร์โค้ด/ชื่อสินค้า" Then Me.txt_Search.Text = ""

        ' "ALL Shop" leaves out the shop condition; any other label text is used as the Shop_ID.
        If Frm_main.StatusLbl_Shop_ID.Text = "ALL Shop" Then
            ' AND binds tighter than OR, so each of the three OR branches repeats the date range
            ' and the RECEIPET status; a line matches when the search text appears in the bill ID,
            ' product ID or product name.
            Sql = String.Format("select * from tb_Sale INNER JOIN tb_Sale_Detail ON tb_Sale.SA_ID = tb_Sale_Detail.SA_ID " &
                            "where tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale.SA_ID like N'%" & Sql_Text(txt_Search.Text) & "%' AND tb_Sale.SA_Status='RECEIPET' OR " &
                            "tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale_Detail.Prd_ID like N'%" & Sql_Text(txt_Search.Text) & "%' AND tb_Sale.SA_Status='RECEIPET' OR " &
                            "tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale_Detail.Prd_Name like N'%" & Sql_Text(txt_Search.Text) & "%' AND tb_Sale.SA_Status='RECEIPET' ORDER By tb_Sale.SA_ID ASC ")
        Else
            ' Same three branches as above, each also restricted to the selected shop.
            Sql = String.Format("select * from tb_Sale INNER JOIN tb_Sale_Detail ON tb_Sale.SA_ID = tb_Sale_Detail.SA_ID " &
                            "where tb_Sale.Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale.SA_ID like N'%" & Sql_Text(txt_Search.Text) & "%' AND tb_Sale.SA_Status='RECEIPET' OR " &
                            "tb_Sale.Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale_Detail.Prd_ID like N'%" & Sql_Text(txt_Search.Text) & "%' AND tb_Sale.SA_Status='RECEIPET' OR " &
                            "tb_Sale.Shop_ID='" & Sql_Text(Frm_main.StatusLbl_Shop_ID.Text) & "' AND tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale_Detail.Prd_Name like N'%" & Sql_Text(txt_Search.Text) & "%' AND tb_Sale.SA_Status='RECEIPET' ORDER By tb_Sale.SA_ID ASC ")
        End If

        Dim DT As DataTable = cmd_excuteTeDataTable()
        ' Cleared before the loop, so the running number in column 0 starts at 1.
        Me.ListView1.Items.Clear()

        For i As Integer = 0 To DT.Rows.Count - 1

            Dim ListItem(15) As String

            ListItem(0) = ListView1.Items.Count + 1
            ListItem(1) = Getdate_Normal(DT.Rows(i)("FT_Date"))
            ListItem(2) = DT.Rows(i)("SA_ID")
            ListItem(3) = DT.Rows(i)("Prd_ID")
            ListItem(4) = DT.Rows(i)("Prd_Name")
            ListItem(5) = DT.Rows(i)("Prd_Unit")
            ' Quantity is shown rounded to a whole number, and the products below parse these
            ' shown strings back, so 2.6 displays as 3 and is multiplied as 3; unit cost and price
            ' are likewise used at two decimals.
            ListItem(6) = CDbl(DT.Rows(i)("Prd_Qty")).ToString("#,##0")
            ListItem(7) = CDbl(DT.Rows(i)("Prd_Cos")).ToString("#,##0.00")
            ListItem(8) = CDbl(DT.Rows(i)("prd_Sale")).ToString("#,##0.00")

            ' Worked example: quantity 2, unit cost 50.00, unit price 80.00 and discount 10 give
            ' cost 100.00, sale 160.00, discount 16.00, net 144.00, profit 44.00 and 44.00 %.
            Dim _cost As Double = (CDbl(ListItem(6)) * CDbl(ListItem(7)))
            ListItem(9) = _cost.ToString("#,##0.00")
            Dim _Sale As Double = (CDbl(ListItem(6)) * CDbl(ListItem(8)))
            ListItem(10) = _Sale.ToString("#,##0.00")

            Dim _disc As Double = CDbl(DT.Rows(i)("prd_Discount"))
            ' The stored discount value is shown unformatted with a percent sign and is treated as
            ' a percentage of the line sale.
            ListItem(11) = DT.Rows(i)("prd_Discount") & " %"
            Dim _Discount As Double = (_Sale * _disc) / 100
            ListItem(12) = _Discount.ToString("#,##0.00")
            Dim _Discount_Baht As Double = _Sale - _Discount
            ListItem(13) = _Discount_Baht.ToString("#,##0.00")

            ' Profit is the net amount after discount minus total cost, so a negative value is a
            ' loss.
            Dim _Los_GP As Double = _Discount_Baht - _cost
            ListItem(14) = _Los_GP.ToString("#,##0.00")

            ' The percentage is taken against cost, not against the sale amount.
            Dim _Los_GP_Precent As Double = (_Los_GP / _cost) * 100
            ListItem(15) = _Los_GP_Precent.ToString("#,##0.00") & " %"

            Dim lvi As ListViewItem = New ListViewItem(ListItem)
            ListView1.Items.Add(lvi)
        Next

        ' Call_Total must come after the rows are added, because it reads their columns and
        ' appends its row last, outside the striping.
        Color_Listview1()
        Call_Total()
    End Sub
    Private Sub btn_Refrest_Click(sender As Object, e As EventArgs) Handles btn_Refrest.Click
        PlaySoundEffect_Click()
        Cursor.Current = Cursors.WaitCursor
        ' Resets both date bounds to today and clears the filter before reloading.
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
        Me.txt_Search.Text = ""
        txt_Search.Focus()
        Fillter_Date()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub btn_Exprot_Excel_Click(sender As Object, e As EventArgs) Handles btn_Exprot_Excel.Click
        PlaySoundEffect_Click()
        Dim oXL As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim oWB As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            With SaveFileDialog1
                .Title = "Save Excel File"
                .Filter = "Excel files (*.xls)|*.xls|Excel Files (*.xlsx)|*.xlsx"
                ' Cleared first so a cancelled dialog leaves FileName empty and the check below
                ' returns before Excel is started.
                .FileName = ""
                .ShowDialog()
            End With
            If SaveFileDialog1.FileName = "" Then
                Return
            End If
            Cursor.Current = Cursors.WaitCursor

            ' Starts a new Excel instance with one workbook, and its active sheet receives the
            ' data.
            oXL = New Microsoft.Office.Interop.Excel.Application
            oXL.Workbooks.Add()
            oWB = oXL.ActiveWorkbook
            oSheet = oWB.ActiveSheet

            Dim ColIndex As Integer : ColIndex = 1
            Dim RowIndex As Integer : RowIndex = 1

            ' Every column is written, but 7 and 9 (the costs) stay empty when CHK_15 is not "1".
            ' The totals row is written as the last data row.
            For i As Integer = 0 To ListView1.Columns.Count - 1
                ' Row 1 takes the ListView column headers, including the cost headers.
                oSheet.Cells(1, ColIndex) = ListView1.Columns(i).Text.ToString
                ColIndex = ColIndex + 1
            Next

            For i As Integer = 0 To ListView1.Items.Count - 1
                ' Data starts at row 2; ListView column k goes to Excel column k+1.
                oSheet.Cells(i + 2, 1) = ListView1.Items(i).Text.ToString
                oSheet.Cells(i + 2, 2) = ListView1.Items(i).SubItems(1).Text
                oSheet.Cells(i + 2, 3) = ListView1.Items(i).SubItems(2).Text
                oSheet.Cells(i + 2, 4) = ListView1.Items(i).SubItems(3).Text
                oSheet.Cells(i + 2, 5) = ListView1.Items(i).SubItems(4).Text
                oSheet.Cells(i + 2, 6) = ListView1.Items(i).SubItems(5).Text
                oSheet.Cells(i + 2, 7) = ListView1.Items(i).SubItems(6).Text
                oSheet.Cells(i + 2, 8) = If(Chk_15 = "1", ListView1.Items(i).SubItems(7).Text, "")
                oSheet.Cells(i + 2, 9) = ListView1.Items(i).SubItems(8).Text
                oSheet.Cells(i + 2, 10) = If(Chk_15 = "1", ListView1.Items(i).SubItems(9).Text, "")
                oSheet.Cells(i + 2, 11) = ListView1.Items(i).SubItems(10).Text
                oSheet.Cells(i + 2, 12) = ListView1.Items(i).SubItems(11).Text
                oSheet.Cells(i + 2, 13) = ListView1.Items(i).SubItems(12).Text
                oSheet.Cells(i + 2, 14) = ListView1.Items(i).SubItems(13).Text
                oSheet.Cells(i + 2, 15) = ListView1.Items(i).SubItems(14).Text
                oSheet.Cells(i + 2, 16) = ListView1.Items(i).SubItems(15).Text
            Next

            oWB.SaveAs(SaveFileDialog1.FileName)
            oXL.Workbooks.Close()
            oXL.Quit()
            ' The COM references are released sheet first, then workbook, then application, after
            ' Excel has quit.
            releaseObject(oSheet)
            releaseObject(oWB)
            releaseObject(oXL)
            Cursor.Current = Cursors.Default
            msg_ok("ระบบได้ Export to Excel ส่งออกสำเร็จ", "สำเร็จ")
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' Any of the three objects may still be Nothing here, depending on where the failure
            ' happened; Quit_Excel receives them with the release routine.
            Quit_Excel(oXL, oWB, oSheet, AddressOf releaseObject)
            msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub releaseObject(ByVal obj As Object)
        ' A failing ReleaseComObject is swallowed, and GC.Collect in Finally runs in both cases.
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    Friend Sub Call_Total()

        Dim Pro_Count As Double
        ' Totals come from Sum_Column_Currency over columns 6, 9, 10, 12, 13 and 14, read before
        ' the totals row itself is added.
        Pro_Count = Sum_Column_Currency(Me.ListView1, 6)

        Dim _cost As Double
        _cost = Sum_Column_Currency(Me.ListView1, 9)

        Dim _Sale As Double
        _Sale = Sum_Column_Currency(Me.ListView1, 10)

        Dim _Discount As Double
        _Discount = Sum_Column_Currency(Me.ListView1, 12)

        Dim _Discount_Baht As Double
        _Discount_Baht = Sum_Column_Currency(Me.ListView1, 13)

        Dim _Los_GP As Double
        _Los_GP = Sum_Column_Currency(Me.ListView1, 14)

        Dim _Los_GP_Precent As Double
        ' The total percent is taken from the summed profit and cost, not averaged from the row
        ' percents. A zero cost total (no rows) gives 0.00 % instead of NaN.
        _Los_GP_Precent = If(_cost = 0, 0, (_Los_GP / _cost) * 100)

        Dim ListItem(15) As String
        ' Only the label and summed columns are filled; unit cost, unit price and discount percent
        ' are left empty because per-unit values are not totalled.
        ListItem(5) = "ยอดรวม "
        ListItem(6) = Pro_Count.ToString("#,##0")
        ListItem(9) = _cost.ToString("#,##0.00")
        ListItem(10) = _Sale.ToString("#,##0.00")
        ListItem(12) = _Discount.ToString("#,##0.00")
        ListItem(13) = _Discount_Baht.ToString("#,##0.00")
        ListItem(14) = _Los_GP.ToString("#,##0.00")
        ListItem(15) = _Los_GP_Precent.ToString("#,##0.00") & " %"
        Dim lvi As ListViewItem = New ListViewItem(ListItem)
        Me.ListView1.Items.Add(lvi)
        ' Grays every cell of the totals row so it stands apart from the striped data rows.
        For i As Integer = 0 To ListView1.Columns.Count - 1
            lvi.SubItems(i).BackColor = Color.LightGray
        Next

        ' Restores the cursor that Btn_Search_Click sets to waiting before it searches.
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub Chk_Filter_date_CheckedChanged(sender As Object, e As EventArgs)
        Fillter_Date()
    End Sub

    Private Sub txt_Search_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            ' With the placeholder still shown, Enter is consumed and no search runs.
            If Me.txt_Search.Text = "เลขบิล/รหัสบาร์โค้ด/ชื่อสินค้า" Then
            Else
                Cursor.Current = Cursors.WaitCursor
                Fillter_Date()
                Cursor.Current = Cursors.Default
            End If
        End If
    End Sub

    Private Sub txt_Search_GotFocus(sender As Object, e As EventArgs) Handles txt_Search.GotFocus
        ' Focus removes the placeholder so the user types into an empty box, and real text is
        ' always shown in black.
        If Me.txt_Search.Text = "เลขบิล/รหัสบาร์โค้ด/ชื่อสินค้า" Then
            Me.txt_Search.Text = "" : Me.txt_Search.ForeColor = Color.Black
        Else
            Me.txt_Search.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txt_Search_Leave(sender As Object, e As EventArgs) Handles txt_Search.Leave
        ' An empty box on leave gets the gray placeholder back; Fillter_Date and the Enter handler
        ' both recognise this exact text.
        If Me.txt_Search.Text = "" Then
            Me.txt_Search.Text = "เลขบิล/รหัสบาร์โค้ด/ชื่อสินค้า" : Me.txt_Search.ForeColor = Color.Gray
        Else
            Me.txt_Search.ForeColor = Color.Black
        End If
    End Sub
End Class
