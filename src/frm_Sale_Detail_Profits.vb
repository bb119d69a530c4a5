' Shows a per-line sales profit report for a date range, optionally limited to one shop, in a
' ListView, and can export that list to an Excel workbook. On load the form reads the signed-in
' user's Chk_12 and Chk_15 values, which decide whether the shop list can be changed and whether
' cost columns are shown, then fills the shop list and selects the user's own shop. Search_Data is
' the one path that builds the query from the search box, shop list and two date pickers, fills
' one list row per sale line, stripes the rows and appends a totals row. Activation, a shop
' change, the search button and Enter all call it, and the Excel export reads back whatever the
' list currently holds.
Imports System.ComponentModel


Public Class frm_Sale_Detail_Profits

    ''' <summary>
    ''' Chk_12 and Chk_15 hold the user's account values as text; only the exact value "1" counts as
    ''' on in the checks below.
    ''' </summary>
    Private Chk_12 As String
    Private Chk_15 As String
    ''' <summary>
    ''' Guards the Activated handler: it is set before Search_Data runs and cleared at its end, so
    ''' each activation searches once, an activation that arrives during a search is skipped, and a
    ''' search that throws leaves it set so later activations no longer search.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    Private Sub frm_Sale_Detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cursor.Current = Cursors.WaitCursor

        Me.Icon = My.Resources.Home_icon
        ' Reads the account row for the name shown on the main form; Rows(0) requires at least one
        ' matching row, and an empty result throws here.
        M_cd.Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        Chk_12 = dt.Rows(0)("Chk_12").ToString
        Chk_15 = dt.Rows(0)("Chk_15").ToString
        ' When Chk_12 is "1" the shop list is enabled; otherwise it stays fixed on the user's own
        ' shop selected at the end of this method.
        If Chk_12 = "1" Then
            Txt_Shop_Name.Enabled = True
        Else
            Txt_Shop_Name.Enabled = False
        End If
        M_cd.Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Shop_Name)
        ' The extra item is added after the loaded names, so it is last in the list; Search_Data
        ' compares the list text with this same string to drop the shop condition.
        Txt_Shop_Name.Items.Add("ทั้งหมด")
        ' Selects the shop whose ID the main form shows; Rows(0) requires that shop to exist.
        M_cd.Sql = "select * from tb_Shop Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "'"
        Dim dt_Shop As DataTable = M_cd.cmd_excuteTeDataTable()
        Txt_Shop_Name.Text = dt_Shop.Rows(0)("shop_Name").ToString()
    End Sub

    Private Sub frm_Sale_Detail_Profits_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Search_Data()
    End Sub
    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        ' Looks up the ID for the chosen name to show in the label, then reruns the search for the
        ' new shop.
        M_cd.Sql = "select Shop_ID from tb_Shop where Shop_Name='" & Replace(CStr(Txt_Shop_Name.SelectedItem), "'", "''") & "'"
        Lbl_Shop.Text = "ชื่อร้าน/สาขา " & M_cd.cmd_excuteScalar()
        Search_Data()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub
    Private Sub txt_Search_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Enter runs a search, and marking the key handled stops the text box from processing it
        ' further.
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub
    'ค้นหาข้อมูล
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        ' Single quotes are doubled so text containing an apostrophe stays inside the quoted SQL
        ' literals.
        Dim Search_Text As String = txt_Search.Text.Replace("'", "''")
        Dim Shop_Name As String = Txt_Shop_Name.Text.Replace("'", "''")
        ' With the all-shops item chosen the query has no shop condition; otherwise each branch
        ' also requires the exact shop name.
        If Txt_Shop_Name.Text = "ทั้งหมด" Then
            ' Each OR branch repeats the full date range, so a line matches when its bill date is
            ' in range and the search text occurs in the product name, the product ID or the bill
            ' ID. Profits is the line sale total minus the line cost total, e.g. sale price 120,
            ' cost 100, quantity 3 gives 360 - 300 = 60.00.
            M_cd.Sql = String.Format("select FORMAT(T1.Bil_Date,'dd MMM yyyy','TH')as Bil_DateTH,T1.Bil_ID,T1.Bil_EM1, T2.BilS_Shop_ID,T4.Shop_Name,T2.BilS_ID," &
                                     " T5.DL_Name, T2.BilS_Prd_ID,T3.P_Name, T2.BilS_Qty_Out,T3.P_Unit,BilS_PriceC, (BilS_PriceC * BilS_Qty_Out)as Total_PriceC,BilS_PriceS_Unit,BilS_Dis_Per,BilS_Dis_Bath , BilS_PriceS, (BilS_PriceS * BilS_Qty_Out)as Total_PriceS ," &
                                     " CAST((BilS_PriceS * BilS_Qty_Out)-(BilS_PriceC * BilS_Qty_Out) AS DECIMAL(10,2))as Profits" &
                                     " from TB_Bil_Sale T1 inner join TB_BilS_in_Out T2 ON T1.Bil_ID=T2.BilS_ID inner join TB_Product T3 ON T2.BilS_Prd_ID=T3.P_ID inner join tb_Shop T4 ON T1.Bil_Shop_ID=T4.Shop_ID inner join TB_Dealer T5 ON T1.Bil_DL_ID=T5.DL_ID" &
                                     " Where T1.Bil_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T3.P_Name Like '%" & Search_Text & "%' OR" &
                                     " T1.Bil_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T3.P_ID Like '%" & Search_Text & "%' OR" &
                                     " T1.Bil_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T1.Bil_ID Like '%" & Search_Text & "%'" &
                                     " ORDER BY T1.Bil_Date,T2.BilS_ID,T3.P_Name ASC")
        Else
            M_cd.Sql = String.Format("select FORMAT(T1.Bil_Date,'dd MMM yyyy','TH')as Bil_DateTH,T1.Bil_ID,T1.Bil_EM1, T2.BilS_Shop_ID,T4.Shop_Name,T2.BilS_ID," &
                                     " T5.DL_Name, T2.BilS_Prd_ID,T3.P_Name, T2.BilS_Qty_Out,T3.P_Unit,BilS_PriceC, (BilS_PriceC * BilS_Qty_Out)as Total_PriceC,BilS_PriceS_Unit,BilS_Dis_Per,BilS_Dis_Bath , BilS_PriceS, (BilS_PriceS * BilS_Qty_Out)as Total_PriceS ," &
                                     " CAST((BilS_PriceS * BilS_Qty_Out)-(BilS_PriceC * BilS_Qty_Out) AS DECIMAL(10,2))as Profits " &
                                     " from TB_Bil_Sale T1 inner join TB_BilS_in_Out T2 ON T1.Bil_ID=T2.BilS_ID inner join TB_Product T3 ON T2.BilS_Prd_ID=T3.P_ID inner join tb_Shop T4 ON T1.Bil_Shop_ID=T4.Shop_ID inner join TB_Dealer T5 ON T1.Bil_DL_ID=T5.DL_ID" &
                                     " Where T1.Bil_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T3.P_Name Like '%" & Search_Text & "%' AND T4.Shop_Name='" & Shop_Name & "' OR" &
                                     " T1.Bil_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T3.P_ID Like '%" & Search_Text & "%' AND T4.Shop_Name='" & Shop_Name & "' OR" &
                                     " T1.Bil_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T1.Bil_ID Like '%" & Search_Text & "%' AND T4.Shop_Name='" & Shop_Name & "'" &
                                     " ORDER BY T1.Bil_Date,T2.BilS_ID,T3.P_Name ASC")
        End If


        Dim dt As DataTable = M_cd.cmd_excuteTeDataTable()
        ' The list is rebuilt from empty, so item index i always matches data row i inside the
        ' loop below.
        ListView1.Items.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1

            ' Twenty cells, matching the export's columns 0 to 19; cell 0 is a running row number
            ' starting at 1.
            Dim arr(19) As String
            arr(0) = (ListView1.Items.Count + 1)
            arr(1) = dt.Rows(i)("Bil_DateTH").ToString
            arr(2) = dt.Rows(i)("BilS_Shop_ID").ToString & " " & dt.Rows(i)("Shop_Name").ToString
            arr(3) = dt.Rows(i)("Bil_ID").ToString
            arr(4) = dt.Rows(i)("BilS_Prd_ID").ToString
            arr(5) = dt.Rows(i)("P_Name").ToString
            arr(6) = CDbl(dt.Rows(i)("BilS_Qty_Out")).ToString("#,##0")
            arr(7) = dt.Rows(i)("P_Unit").ToString


            ' Unless Chk_15 is "1", the cost columns are hidden by zero width and hold 0.00
            ' placeholders, so the cost does not appear in the list or in the export.
            If Chk_15 = "1" Then
                ListView1.Columns(8).Width = 120
                ListView1.Columns(9).Width = 120
                arr(8) = CDbl(dt.Rows(i)("BilS_PriceC")).ToString("#,##0.00")
                arr(9) = CDbl(dt.Rows(i)("Total_PriceC")).ToString("#,##0.00")
            Else
                ListView1.Columns(8).Width = 0
                ListView1.Columns(9).Width = 0
                arr(8) = "0.00"
                arr(9) = "0.00"
            End If

            ' Cells 11, 14 and 16 multiply a per-unit value by the quantity, e.g. unit price 50
            ' with quantity 4 shows 200.00; cell 12 shows the percentage discount and cell 13 the
            ' BilS_Dis_Bath value as stored.
            arr(10) = CDbl(dt.Rows(i)("BilS_PriceS_Unit")).ToString("#,##0.00")
            arr(11) = CDbl(dt.Rows(i)("BilS_PriceS_Unit") * dt.Rows(i)("BilS_Qty_Out")).ToString("#,##0.00")
            arr(12) = CDbl(dt.Rows(i)("BilS_Dis_Per")).ToString("#,##0.00") & " %"
            arr(13) = CDbl(dt.Rows(i)("BilS_Dis_Bath")).ToString("#,##0.00")
            arr(14) = CDbl(dt.Rows(i)("BilS_Dis_Bath") * dt.Rows(i)("BilS_Qty_Out")).ToString("#,##0.00")
            arr(15) = CDbl(dt.Rows(i)("BilS_PriceS")).ToString("#,##0.00")
            arr(16) = CDbl(dt.Rows(i)("BilS_PriceS") * dt.Rows(i)("BilS_Qty_Out")).ToString("#,##0.00")
            arr(17) = CDbl(dt.Rows(i)("Profits")).ToString("#,##0.00")
            ' Margin on cost: Profits divided by Total_PriceC times 100, so the 60 profit on a 300
            ' cost above gives 20.00 %.
            Dim Sum_PriceC As Double = CDbl(dt.Rows(i)("Profits")) / CDbl(dt.Rows(i)("Total_PriceC")) * 100
            arr(18) = Sum_PriceC.ToString("#,##0.00") & " %"
            arr(19) = dt.Rows(i)("Bil_EM1").ToString


            Dim itm2 = New ListViewItem(arr)
            ListView1.Items.Add(itm2)
            ' Turning off item styling lets the per-cell colours set below take effect instead of
            ' the row's style.
            ListView1.Items(i).UseItemStyleForSubItems = False

            ' Discount cells turn red when a percentage discount is present; profit and margin
            ' cells turn red for zero or negative profit.
            If CDbl(dt.Rows(i)("BilS_Dis_Per")) > 0 Then
                ListView1.Items(i).SubItems(12).ForeColor = Color.Red
                ListView1.Items(i).SubItems(13).ForeColor = Color.Red
                ListView1.Items(i).SubItems(14).ForeColor = Color.Red
            End If

            If CDbl(dt.Rows(i)("Profits")) <= 0 Then
                ListView1.Items(i).SubItems(17).ForeColor = Color.Red
                ListView1.Items(i).SubItems(18).ForeColor = Color.Red
            End If
        Next
        ' Rows are striped in pairs, white then light yellow, before the totals row exists; with
        ' an odd count, e.g. 5 rows, i takes 0 and 2, so the last row keeps its default
        ' background.
        For i = 0 To ListView1.Items.Count - 2 Step 2
            For j = 0 To ListView1.Columns.Count - 1
                ListView1.Items(i).SubItems(j).BackColor = Color.White
            Next
            For j As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(i + 1).SubItems(j).BackColor = Color.LightYellow
            Next
        Next

        ' Totals are read from the list cells, except the cost total, which is read from dt
        ' because column 9 holds only the 0.00 placeholders when Chk_15 is not "1".
        Dim Sum_Qty As Double = M_listview.Sum_Column_Currency(ListView1, 6)
        Dim Sum_total_PriceC As Double = 0
        For Each dr As DataRow In dt.Rows
            Sum_total_PriceC += CDbl(dr("Total_PriceC"))
        Next
        Dim Sum_PriceS_unit As Double = M_listview.Sum_Column_Currency(ListView1, 11)
        Dim Sum_BilS_Dis_Bath As Double = M_listview.Sum_Column_Currency(ListView1, 14)
        Dim Sum_total_PriceS As Double = M_listview.Sum_Column_Currency(ListView1, 16)
        Dim SumProfits As Double = M_listview.Sum_Column_Currency(ListView1, 17)
        ' The overall margin is total profit over total cost, and is 0 instead of a division when
        ' the cost total is zero, e.g. when no rows matched.
        Dim Sum_percen As Double = If(Sum_total_PriceC = 0, 0, SumProfits / Sum_total_PriceC * 100)

        ' Totals row: only the label and summed cells are filled, and the other cells are left
        ' unset.
        Dim arrBilPayment(19) As String
        arrBilPayment(5) = "ยอดรวม "
        arrBilPayment(6) = Sum_Qty.ToString("#,##0")

        ' Column 9's width is set again here because with zero rows the loop above never sets it.
        If Chk_15 = "1" Then
            ListView1.Columns(9).Width = 120
            arrBilPayment(9) = Sum_total_PriceC.ToString("#,##0.00")
        Else
            ListView1.Columns(9).Width = 0
            arrBilPayment(9) = "0.00"
        End If

        arrBilPayment(11) = Sum_PriceS_unit.ToString("#,##0.00")
        arrBilPayment(14) = Sum_BilS_Dis_Bath.ToString("#,##0.00")
        arrBilPayment(16) = Sum_total_PriceS.ToString("#,##0.00")
        arrBilPayment(17) = SumProfits.ToString("#,##0.00")
        arrBilPayment(18) = Sum_percen.ToString("#,##0.00") & " %"
        Dim LvItem As New ListViewItem(arrBilPayment)
        ListView1.Items.Add(LvItem)
        For j = 0 To ListView1.Columns.Count - 1
            LvItem.SubItems(j).BackColor = Color.LightGray
        Next
        LoadErrorShown = False
        Cursor.Current = Cursors.Default
    End Sub

    '*************************Export_to_excel****************************
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' A search always leaves the totals row in the list, so more than one item means at least
        ' one sale line is there to export.
        If ListView1.Items.Count > 1 Then
            Btn_Export_Excel.Enabled = True
        Else
            Btn_Export_Excel.Enabled = False
        End If
    End Sub

    Private Sub Btn_Export_Excel_Click(sender As Object, e As EventArgs) Handles Btn_Export_Excel.Click
        SaveFileDialog1.Title = "Save Excel File"
        SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            Export_To_Excel()
        End If
    End Sub
    Private Sub Export_To_Excel()
        Dim oExcel As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim oBook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            SaveFileDialog1.Title = "Save Excel File"
            SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
            ' An empty file name stops the export before Excel is started.
            If SaveFileDialog1.FileName = "" Then
                Return
            End If
            Cursor.Current = Cursors.WaitCursor

            ' Starts an Excel instance and writes into the active sheet of a new workbook; row 1
            ' holds the column headers and list item r goes to sheet row r + 2, since Excel cells
            ' count from 1.
            oExcel = New Microsoft.Office.Interop.Excel.Application
            oExcel.Workbooks.Add()
            oBook = oExcel.ActiveWorkbook
            oSheet = oBook.ActiveSheet()

            Dim row As Integer = 1
            Dim col As Integer = 1

            For c = 0 To ListView1.Columns.Count - 1

                oSheet.Cells(1, col) = ListView1.Columns(c).Text.ToString()
                col = col + 1
            Next
            For r = 0 To ListView1.Items.Count - 1
                ' All 20 columns (0 to 19) are written. A row that throws is left
                ' partly filled, and the loop goes on. The totals row is exported as the last row.
                Try
                    oSheet.Cells(r + 2, 1) = ListView1.Items(r).Text.ToString()
                    oSheet.Cells(r + 2, 2) = ListView1.Items(r).SubItems(1).Text
                    oSheet.Cells(r + 2, 3) = ListView1.Items(r).SubItems(2).Text
                    oSheet.Cells(r + 2, 4) = ListView1.Items(r).SubItems(3).Text
                    oSheet.Cells(r + 2, 5) = ListView1.Items(r).SubItems(4).Text
                    oSheet.Cells(r + 2, 6) = ListView1.Items(r).SubItems(5).Text
                    oSheet.Cells(r + 2, 7) = ListView1.Items(r).SubItems(6).Text
                    oSheet.Cells(r + 2, 8) = ListView1.Items(r).SubItems(7).Text
                    oSheet.Cells(r + 2, 9) = ListView1.Items(r).SubItems(8).Text
                    oSheet.Cells(r + 2, 10) = ListView1.Items(r).SubItems(9).Text
                    oSheet.Cells(r + 2, 11) = ListView1.Items(r).SubItems(10).Text
                    oSheet.Cells(r + 2, 12) = ListView1.Items(r).SubItems(11).Text
                    oSheet.Cells(r + 2, 13) = ListView1.Items(r).SubItems(12).Text
                    oSheet.Cells(r + 2, 14) = ListView1.Items(r).SubItems(13).Text
                    oSheet.Cells(r + 2, 15) = ListView1.Items(r).SubItems(14).Text
                    oSheet.Cells(r + 2, 16) = ListView1.Items(r).SubItems(15).Text
                    oSheet.Cells(r + 2, 17) = ListView1.Items(r).SubItems(16).Text
                    oSheet.Cells(r + 2, 18) = ListView1.Items(r).SubItems(17).Text
                    oSheet.Cells(r + 2, 19) = ListView1.Items(r).SubItems(18).Text
                    oSheet.Cells(r + 2, 20) = ListView1.Items(r).SubItems(19).Text
                Catch ex As Exception
                End Try
            Next
            ' After saving, the workbooks are closed, Excel is quit and each COM reference is
            ' released from sheet up to application.
            oBook.SaveAs(SaveFileDialog1.FileName)
            oExcel.Workbooks.Close()
            oExcel.Quit()
            releaseObject(oSheet)
            releaseObject(oBook)
            releaseObject(oExcel)
            Cursor.Current = Cursors.Default

            M_cd.msg_ok("ระบบได้ Export to Excel " & " ส่งออกสำเร็จ " & vbCrLf & "( " & SaveFileDialog1.FileName & " )", "สำเร็จ")
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' On failure, Quit_Excel receives whatever objects were created so far, some possibly
            ' still Nothing, along with releaseObject to release them.
            Quit_Excel(oExcel, oBook, oSheet, AddressOf releaseObject)
            M_cd.msg_confirm("ผิดพลาด " & ex.Message, "แจ้งเตือน")
        End Try

    End Sub
    Private Sub releaseObject(ByVal obj As Object)
        Try
            ' Decrements the runtime wrapper's reference count on the COM object so the Excel
            ' process can exit; any exception from the release is swallowed.
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            ' A garbage collection runs after every release, so three times per successful export.
            GC.Collect()
        End Try
    End Sub
End Class
