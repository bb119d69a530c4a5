' Lists received-goods bill lines in ListView1 for a date range, a shop and a search text, ends
' the list with a totals row, shows serial numbers for a selected line and can export the table to
' Excel. Each query is put in the shared Sql variable just before the cmd_excute helper call that
' runs it, and that call takes no arguments, so the two steps must stay together. Load fills the
' shop list, selects the user's own shop and calls Search_Data. Changing the shop, clicking Search
' or pressing Enter runs Search_Data again. Selecting a row while the serial box is ticked fills
' ListView2, and the context menu sends ListView1 to a workbook.
Imports System.ComponentModel
Imports System.Runtime.InteropServices

Public Class frm_Recive_Detail
    Private Sub frm_Recive_Detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon '-- ไอคอนโปรแกรม
        Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
        ' The combo is filled from tb_Shop before "ทั้งหมด" is added, so the all-shops entry
        ' always comes last in the list.
        cmd_excuteComboBoxAndListBox(Txt_Shop_Name)
        Txt_Shop_Name.Items.Add("ทั้งหมด") '--- เพิ่มทั้งหมด
        Sql = "select * from tb_Shop Where Shop_ID='" & Sql_Text(Frm_main.Lbl_ShopID.Text) & "'" '-- แสดงชื่อร้าน
        Dim dt_shop As DataTable = cmd_excuteTeDataTable()
        ' Rows(0) expects the current Shop_ID to exist in tb_Shop; if no row comes back, this line
        ' throws and the rest of Load does not run.
        Txt_Shop_Name.Text = dt_shop.Rows(0)("shop_Name").ToString
        Search_Data() '--- ค้นหาข้อมูล

        Sql = "select * from tb_User_Account where Username='" & Sql_Text(Frm_main.Lbl_Username.Text) & "'"
        Dim dt99 As DataTable = cmd_excuteTeDataTable()
        ' Only the value "1" in Chk_12 for the logged-in user lets them pick another shop; any
        ' other value locks the combo to the shop set above.
        If dt99.Rows(0)("Chk_12") = "1" Then '-- ให้สิทธิ์เลือกเปลี่ยนชื่อร้าน การบิลสินค้า
            Txt_Shop_Name.Enabled = True
        Else
            Txt_Shop_Name.Enabled = False
        End If
    End Sub
    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        ' SelectedItem is an Object, and Sql_Text turns Nothing into an empty string, so the query
        ' runs even with no selection.
        Sql = "select Shop_ID from tb_Shop where Shop_Name='" & Sql_Text(Txt_Shop_Name.SelectedItem) & "'"
        ' cmd_excuteScalar returns the Shop_ID of the chosen name, and it is shown after the label
        ' prefix. For the "ทั้งหมด" entry no shop matches, so nothing is added after the prefix.
        Lbl_Shop.Text = "ชื่อร้าน/สาขา " & cmd_excuteScalar()
        Search_Data() '--- ค้นหาข้อมูล
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data() '--- ค้นหาข้อมูล
    End Sub
    Private Sub txt_Search_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Search_Data() '--- ค้นหาข้อมูล
        End If
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Search_Data() '--- ค้นหาข้อมูล
        End If
    End Sub
    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal. For example,
    ''' O'Neil becomes O''Neil and Nothing becomes "".
    ''' </summary>
    Private Function Sql_Text(ByVal value As Object) As String '--- ป้องกันเครื่องหมาย ' ในคำสั่ง SQL
        If value Is Nothing Then Return ""
        Return value.ToString.Replace("'", "''")
    End Function
    Friend Sub Search_Data() '--- ค้นหาข้อมูล
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' The literal "ทั้งหมด" is the all-shops entry added in Load. The two queries below are
        ' the same except that the Else branch adds a Shop_Name filter to each condition.
        If Txt_Shop_Name.Text = "ทั้งหมด" Then
            ' Each of the three OR'd conditions repeats the date range and matches the search text
            ' as a substring of the product name, the product ID or the bill ID. Lines grouped on
            ' the same bill, product and price have their BilS_Qty_in values added together.
            ' String.Format gets no arguments here, so it only passes the string through.
            Sql = String.Format("select T4.Shop_Name, T1.Bil_Date, T3.P_Name, T4.Shop_Name, T5.DL_Name , FORMAT(T1.Bil_Date,'dd MMM yyyy','TH')as Bil_DateTH, T3.P_Bran,T3.P_GrName,T3.P_Name,T3.P_Detail,T3.P_Unit, T1.Bil_ID,T5.DL_Name,T2.BilS_Prd_ID, SUM(T2.BilS_Qty_in)as BilS_Qty_in,T2.BilS_PriceC " &
                                "from TB_Bil_RCV T1 " &
                                "inner join TB_BilS_in_Out T2 ON T1.Bil_ID=T2.BilS_ID " &
                                "inner join TB_Product T3 ON T2.BilS_Prd_ID=T3.P_ID " &
                                "inner join tb_Shop T4 ON T1.Bil_Shop_ID=T4.Shop_ID " &
                                "inner join TB_Dealer T5 ON T1.Bil_DL_ID=T5.DL_ID " &
                                "Where T1.Bil_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T3.P_Name Like '%" & Sql_Text(txt_Search.Text) & "%' " &
                                "OR T1.Bil_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T3.P_ID Like '%" & Sql_Text(txt_Search.Text) & "%' " &
                                "OR T1.Bil_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T1.Bil_ID Like '%" & Sql_Text(txt_Search.Text) & "%' " &
                                "GROUP BY T4.Shop_Name, T1.Bil_Date, T3.P_Name,T4.Shop_Name, T5.DL_Name , FORMAT(T1.Bil_Date,'dd MMM yyyy','TH'), T3.P_Bran,T3.P_GrName,T3.P_Name,T3.P_Detail,T3.P_Unit ,T1.Bil_ID,T5.DL_Name,T2.BilS_Prd_ID,T2.BilS_PriceC ORDER BY T4.Shop_Name, T1.Bil_Date, T3.P_Name ASC")
        Else
            Sql = String.Format("select T4.Shop_Name, T1.Bil_Date, T3.P_Name, T4.Shop_Name, T5.DL_Name , FORMAT(T1.Bil_Date,'dd MMM yyyy','TH')as Bil_DateTH, T3.P_Bran,T3.P_GrName,T3.P_Name,T3.P_Detail,T3.P_Unit, T1.Bil_ID,T5.DL_Name,T2.BilS_Prd_ID, SUM(T2.BilS_Qty_in)as BilS_Qty_in,T2.BilS_PriceC " &
                                "from TB_Bil_RCV T1 " &
                                "inner join TB_BilS_in_Out T2 ON T1.Bil_ID=T2.BilS_ID " &
                                "inner join TB_Product T3 ON T2.BilS_Prd_ID=T3.P_ID " &
                                "inner join tb_Shop T4 ON T1.Bil_Shop_ID=T4.Shop_ID " &
                                "inner join TB_Dealer T5 ON T1.Bil_DL_ID=T5.DL_ID " &
                                "Where T1.Bil_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T3.P_Name Like '%" & Sql_Text(txt_Search.Text) & "%' AND T4.Shop_Name='" & Sql_Text(Txt_Shop_Name.Text) & "' " &
                                "OR T1.Bil_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T3.P_ID Like '%" & Sql_Text(txt_Search.Text) & "%' AND T4.Shop_Name='" & Sql_Text(Txt_Shop_Name.Text) & "' " &
                                "OR T1.Bil_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND T1.Bil_ID Like '%" & Sql_Text(txt_Search.Text) & "%' AND T4.Shop_Name='" & Sql_Text(Txt_Shop_Name.Text) & "' " &
                                "GROUP BY T4.Shop_Name, T1.Bil_Date, T3.P_Name,T4.Shop_Name, T5.DL_Name , FORMAT(T1.Bil_Date,'dd MMM yyyy','TH'), T3.P_Bran,T3.P_GrName,T3.P_Name,T3.P_Detail,T3.P_Unit ,T1.Bil_ID,T5.DL_Name,T2.BilS_Prd_ID,T2.BilS_PriceC ORDER BY T4.Shop_Name, T1.Bil_Date, T3.P_Name ASC")
        End If
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        ListView2.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim data As String() = New String(9) {}
            ' Row numbers start at 1 because Count is read before each add. For example, the third
            ' row gets 3.
            data(0) = ListView1.Items.Count + 1
            data(1) = dt.Rows(i)("Bil_DateTH").ToString
            data(2) = dt.Rows(i)("Shop_Name").ToString '-- ชื่อร้าน/สาขา/ตัวแทน
            data(3) = dt.Rows(i)("Bil_ID").ToString
            data(4) = dt.Rows(i)("BilS_Prd_ID").ToString
            data(5) = dt.Rows(i)("P_Name").ToString
            data(6) = CDbl(dt.Rows(i)("BilS_Qty_in")).ToString("#,##0.00") '-- จำนวนนับเข้า
            data(7) = dt.Rows(i)("P_Unit").ToString '-- หน่วยนับ
            data(8) = CDbl(dt.Rows(i)("BilS_PriceC")).ToString("#,##0.00") '-- ต้นทุน/หน่วย
            ' The amount is quantity times unit cost, worked out from the raw column values before
            ' any formatting. For example, 3 × 125.50 gives "376.50".
            data(9) = CDbl(dt.Rows(i)("BilS_Qty_in") * dt.Rows(i)("BilS_PriceC")).ToString("#,##0.00") '-- ยอดเงินต้น/รวมเงินต้น
            Dim lvi99 As New ListViewItem(data)
            ListView1.Items.Add(lvi99)
        Next

        ' Rows are coloured in pairs, so with an odd count the last data row keeps the default
        ' colour. For example, with 5 rows, i takes 0 and 2, which colours rows 0 to 3. The totals
        ' row is added after this loop, so it is never striped.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2 '-- แถวคู่
            For n As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(i).SubItems(n).BackColor = Color.White
            Next
            For n As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(i + 1).SubItems(n).BackColor = Color.LightYellow
            Next
        Next

        ' Both sums are taken before the totals row is added, so the totals are not counted into
        ' themselves.
        Dim sumcol1 As Double = Sum_Column_Currency(ListView1, 6)
        Dim sumcol2 As Double = Sum_Column_Currency(ListView1, 9)
        ' Only the label, quantity and amount cells are set. The other elements stay Nothing, so
        ' the totals row is blank in every other column.
        Dim Data_TD(9) As String
        Data_TD(5) = "ยอดรวม "
        Data_TD(6) = sumcol1.ToString("#,##0.00")
        Data_TD(9) = sumcol2.ToString("#,##0.00")
        Dim lvi0 As New ListViewItem(Data_TD)
        ListView1.Items.Add(lvi0)

        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    Private Sub Check_Serial_Show_CheckedChanged(sender As Object, e As EventArgs) Handles Check_Serial_Show.CheckedChanged
        If Check_Serial_Show.Checked = True Then
            GroupControl2.Visible = True
        Else
            GroupControl2.Visible = False
        End If
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        ' Serial numbers are loaded only while the checkbox is ticked. Ticking it later does not
        ' fill ListView2 until a row is selected again.
        If Check_Serial_Show.Checked = True Then
            Try
                Windows.Forms.Cursor.Current = Cursors.WaitCursor
                If ListView1.SelectedItems.Count > 0 Then
                    ' FocusedItem decides which row is read. Columns 2, 3 and 4 give the shop
                    ' name, bill ID and product ID used as filters.
                    Dim index = ListView1.FocusedItem.Index
                    Dim Shop_Name = ListView1.Items(index).SubItems(2).Text
                    Dim Bil_ID = ListView1.Items(index).SubItems(3).Text
                    Dim Prd_ID = ListView1.Items(index).SubItems(4).Text
                    Dim P_Unit = ListView1.Items(index).SubItems(5).Text

                    ' Only products whose P_Type is the serial-number stock type return rows. Any
                    ' other product, or the totals row with its empty key cells, leaves ListView2
                    ' empty.
                    Sql = "select T1.* , T2.Shop_Name, T3.P_Type from TB_BilS_in_Out T1 " &
                          "inner join tb_Shop T2 ON T1.BilS_Shop_ID=T2.Shop_ID " &
                          "inner join TB_Product T3 ON T1.BilS_Prd_ID=T3.P_ID " &
                          "Where T2.Shop_Name='" & Sql_Text(Shop_Name) & "' AND T1.BilS_ID='" & Sql_Text(Bil_ID) & "' AND T1.BilS_Prd_ID='" & Sql_Text(Prd_ID) & "' AND T3.P_Type='สต็อกซีเรียลนัมเบอร์' ORDER BY T1.BilS_SN ASC"
                    Dim dt As DataTable = cmd_excuteTeDataTable()
                    ' ListView2 is cleared before the row check, so a selection with no serial
                    ' numbers still removes the previous list.
                    ListView2.Items.Clear() '--- เพื่อล้างลิตทุกครั้งก่อน
                    If dt.Rows.Count > 0 Then
                        For i As Integer = 0 To dt.Rows.Count - 1
                            Dim data As String() = New String(3) {}
                            data(0) = ListView2.Items.Count + 1
                            data(1) = dt.Rows(i)("BilS_Prd_ID").ToString
                            data(2) = P_Unit.ToString
                            data(3) = dt.Rows(i)("BilS_SN").ToString
                            Dim lvi99 As New ListViewItem(data)
                            ListView2.Items.Add(lvi99)
                        Next
                        '------------------- Run Backcolor line listview -------------------
                        For i As Integer = 0 To ListView2.Items.Count - 2 Step 2 '-- แถวคู่
                            For n As Integer = 0 To ListView2.Columns.Count - 1 : ListView2.Items(i).SubItems(n).BackColor = Color.White : Next
                            For n As Integer = 0 To ListView2.Columns.Count - 1 : ListView2.Items(i + 1).SubItems(n).BackColor = Color.LightYellow : Next
                        Next
                        '-----------------------------------------------------------------------------
                    End If
                    ' Any exception in this block is caught and ignored, so this cursor reset runs
                    ' only when the block finishes without an error.
                    Windows.Forms.Cursor.Current = Cursors.Default
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Search_Data always adds a totals row, so a count above 1 means at least one data row
        ' exists. Export stays disabled when the search found nothing.
        If ListView1.Items.Count > 1 Then
            Btn_Export_Excel.Enabled = True
        Else
            Btn_Export_Excel.Enabled = False
        End If
    End Sub
    Private Sub Btn_Export_Excel_Click(sender As Object, e As EventArgs) Handles Btn_Export_Excel.Click
        SaveFileDialog1.Title = "Save Excel File"
        ' Export_To_Excel reads the path from SaveFileDialog1.FileName, so it runs only after the
        ' user confirms the dialog.
        SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Export_To_Excel()
        End If
    End Sub
    Private Sub Export_To_Excel()
        Dim xlApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim xlBook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim xlSheet1 As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            SaveFileDialog1.Title = "Save Excel File"
            SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
            ' An empty path ends the export before Excel is started, so no Excel process is
            ' created.
            If SaveFileDialog1.FileName = "" Then
                Exit Sub
            End If
            Windows.Forms.Cursor.Current = Cursors.WaitCursor

            xlApp = New Microsoft.Office.Interop.Excel.Application
            ' The new workbook becomes the active one, and the next two lines write to its active
            ' sheet.
            xlApp.Workbooks.Add()

            xlBook = xlApp.ActiveWorkbook
            xlSheet1 = xlBook.ActiveSheet

            Dim a As Integer = 1
            Dim b As Integer = 1
            For i As Integer = 0 To ListView1.Columns.Count - 1
                ' Row 1 holds the column header texts, and b moves from 1 up to the column count.
                xlSheet1.Cells(1, b) = ListView1.Columns(i).Text.ToString
                b = b + 1
            Next
            ' Data goes from sheet row 2 onward, so list item i lands on row i + 2. The totals row
            ' is exported as the last row. Exactly ten cells are copied per row, to match the
            ' ten-element rows built in Search_Data.
            For i As Integer = 0 To ListView1.Items.Count - 1
                xlSheet1.Cells(i + 2, 1) = ListView1.Items(i).Text.ToString
                xlSheet1.Cells(i + 2, 2) = ListView1.Items(i).SubItems(1).Text
                xlSheet1.Cells(i + 2, 3) = ListView1.Items(i).SubItems(2).Text
                xlSheet1.Cells(i + 2, 4) = ListView1.Items(i).SubItems(3).Text
                xlSheet1.Cells(i + 2, 5) = ListView1.Items(i).SubItems(4).Text
                xlSheet1.Cells(i + 2, 6) = ListView1.Items(i).SubItems(5).Text
                xlSheet1.Cells(i + 2, 7) = ListView1.Items(i).SubItems(6).Text
                xlSheet1.Cells(i + 2, 8) = ListView1.Items(i).SubItems(7).Text
                xlSheet1.Cells(i + 2, 9) = ListView1.Items(i).SubItems(8).Text
                xlSheet1.Cells(i + 2, 10) = ListView1.Items(i).SubItems(9).Text
            Next

            ' SaveAs uses the path chosen in the dialog, so the workbook is saved in that file's
            ' format.
            xlBook.SaveAs(SaveFileDialog1.FileName)
            xlApp.Workbooks.Close()
            xlApp.Quit()

            ' The COM objects are released from the innermost to the outermost (sheet, then
            ' workbook, then application), after Quit has been called.
            releaseObject(xlSheet1)
            releaseObject(xlBook)
            releaseObject(xlApp)

            Windows.Forms.Cursor.Current = Cursors.Default
            msg_ok("ระบบได้ Export to Excel  ส่งออกสำเร็จ " & vbNewLine & "( " & SaveFileDialog1.FileName & " )", "สำเร็จ")
        Catch ex As Exception
            Windows.Forms.Cursor.Current = Cursors.Default
            ' On failure, the objects are handed to Quit_Excel along with releaseObject, so that
            ' cleanup can use the same release routine. Any of the objects may still be Nothing if
            ' the error happened early.
            Quit_Excel(xlApp, xlBook, xlSheet1, AddressOf releaseObject)
            msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub
    Private Sub releaseObject(ByVal obj As Object)
        Try
            Marshal.ReleaseComObject(obj)
            ' obj is passed ByVal, so setting it to Nothing clears only this parameter; the
            ' caller's variable keeps its reference.
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            ' Finally makes the garbage collection run after every release attempt, whether
            ' ReleaseComObject succeeded or threw.
            GC.Collect()
        End Try
    End Sub
End Class
