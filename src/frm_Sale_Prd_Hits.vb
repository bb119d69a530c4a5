' Lists sold product lines for a chosen date range, with per-line amounts, a totals row, Excel
' export and two bill checks against receipt records. Fillter_Date is the only loader: Load, the
' search button, Enter in the search box, a status change and refresh all reach it. It builds one
' of four SQL texts from the shop label on frm_main, the status combo, both date pickers and the
' search box, fills ListView1, stripes it, and ends with Call_Total appending a totals row. Each
' SQL text goes into the sql variable, declared outside this class, right before a parameterless
' cmd_excute helper is called, so each assignment and its call must stay together. The export, the
' receipt check and the delete check all read back every ListView1 row, totals row included.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.LookAndFeel
Public Class frm_Sale_Prd_Hits

    Private Sub frm_Sale_Prd_Hits_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This runs before this handler adds the status items, so the first reload uses the text
        ' Reset_Listview puts in the combo.
        Call Reset_Listview()

        Combox_Status.Items.Clear()
        ' Item texts are compared verbatim with tb_Sale.SA_Status in the filtered queries and with
        ' "NEW" in the delete check, so renaming an item changes what those match.
        Combox_Status.Items.Add("RECEIPET")
        Combox_Status.Items.Add("DELIVERY NOTE")
        Combox_Status.Items.Add("NEW")
        ' The last item is the same literal that Fillter_Date and Reset_Listview test for, and
        ' when it is selected the query has no status condition.
        Combox_Status.Items.Add("ทั้งหมด")
        ' Items.Clear leaves no selection, so moving to index 0 raises SelectedIndexChanged and
        ' the list reloads a second time, now filtered to the first status.
        Combox_Status.SelectedIndex = 0
    End Sub



    Friend Sub Reset_Listview()
        ' With the no-filter status and an empty search, the reload shows every status and every
        ' bill in the picked date range.
        Combox_Status.Text = "ทั้งหมด"
        txt_Search.Text = ""
        Call Fillter_Date()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        ' The wait cursor goes back to default at the end of Call_Total.
        Cursor.Current = Cursors.WaitCursor
        Call Fillter_Date()
    End Sub

    ''' <summary>
    ''' Rebuilds ListView1 from the database. It picks one of four queries, turns each result row
    ''' into 15 display columns with derived amounts, stripes the rows, then appends the totals row
    ''' through Call_Total. On any exception it shows the message and returns before striping and
    ''' totals, leaving whatever rows were added so far.
    ''' </summary>
    Friend Sub Fillter_Date()
        ' The gray hint text counts as no search; otherwise the LIKE filters would look for the
        ' hint itself.
        If txt_Search.Text = "เลขบิล/รหัสบาร์โค้ด/ชื่อสินค้า" Then txt_Search.Text = ""
        Try

            ' The label text "ALL Shop" means no shop condition; any other label text is matched
            ' exactly against tb_Sale.Shop_ID.
            If frm_main.StatusLbl_Shop_ID.Text = "ALL Shop" Then
                If Combox_Status.Text = "ทั้งหมด" Then
                    ' The WHERE clause has three OR branches: bill number, product ID and product
                    ' name. The date range is repeated in every branch because AND binds tighter
                    ' than OR, so each branch must carry all its own conditions. The search text
                    ' sits between % signs, so an empty search matches every row. Grouping by
                    ' every selected column collapses detail lines whose values are all equal into
                    ' one row, and rows come ordered by bill number.
                    sql = String.Format("select tb_Sale.Shop_ID,tb_Sale.SA_Status,tb_Sale.FT_Date,tb_Sale_Detail.SA_ID,tb_Sale_Detail.Prd_ID,tb_Sale_Detail.Prd_Name,tb_Sale_Detail.Prd_Unit,tb_Sale_Detail.Prd_Qty,tb_Sale_Detail.prd_Sale,tb_Sale_Detail.prd_Discount,tb_Product.Prd_QtyInbox,tb_Sale_Detail.Prd_Qty_After from tb_Sale INNER JOIN tb_Sale_Detail ON tb_Sale.SA_ID = tb_Sale_Detail.SA_ID INNER JOIN tb_Product ON tb_Sale_Detail.Prd_ID = tb_Product.Prd_ID where tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale.SA_ID like N'%" & SqlText(txt_Search.Text) & "%' OR tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale_Detail.Prd_ID like N'%" & SqlText(txt_Search.Text) & "%' OR tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale_Detail.Prd_Name like N'%" & SqlText(txt_Search.Text) & "%' Group By tb_Sale.Shop_ID,tb_Sale.SA_Status,tb_Sale.FT_Date,tb_Sale_Detail.SA_ID,tb_Sale_Detail.Prd_ID,tb_Sale_Detail.Prd_Name,tb_Sale_Detail.Prd_Unit,tb_Sale_Detail.Prd_Qty,tb_Sale_Detail.prd_Sale,tb_Sale_Detail.prd_Discount,tb_Product.Prd_QtyInbox,tb_Sale_Detail.Prd_Qty_After ORDER By tb_Sale_Detail.SA_ID ASC ")
                Else
                    ' The same three branches each also require the selected status text, quoted
                    ' through SqlText.
                    sql = String.Format("select tb_Sale.Shop_ID,tb_Sale.SA_Status,tb_Sale.FT_Date,tb_Sale_Detail.SA_ID,tb_Sale_Detail.Prd_ID,tb_Sale_Detail.Prd_Name,tb_Sale_Detail.Prd_Unit,tb_Sale_Detail.Prd_Qty,tb_Sale_Detail.prd_Sale,tb_Sale_Detail.prd_Discount,tb_Product.Prd_QtyInbox,tb_Sale_Detail.Prd_Qty_After from tb_Sale INNER JOIN tb_Sale_Detail ON tb_Sale.SA_ID = tb_Sale_Detail.SA_ID INNER JOIN tb_Product ON tb_Sale_Detail.Prd_ID = tb_Product.Prd_ID where tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale.SA_ID like N'%" & SqlText(txt_Search.Text) & "%' AND tb_Sale.SA_Status='" & SqlText(Combox_Status.Text) & "' OR tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale_Detail.Prd_ID like N'%" & SqlText(txt_Search.Text) & "%' AND tb_Sale.SA_Status='" & SqlText(Combox_Status.Text) & "' OR tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale_Detail.Prd_Name like N'%" & SqlText(txt_Search.Text) & "%' AND tb_Sale.SA_Status='" & SqlText(Combox_Status.Text) & "' Group By tb_Sale.Shop_ID,tb_Sale.SA_Status,tb_Sale.FT_Date,tb_Sale_Detail.SA_ID,tb_Sale_Detail.Prd_ID,tb_Sale_Detail.Prd_Name,tb_Sale_Detail.Prd_Unit,tb_Sale_Detail.Prd_Qty,tb_Sale_Detail.prd_Sale,tb_Sale_Detail.prd_Discount,tb_Product.Prd_QtyInbox,tb_Sale_Detail.Prd_Qty_After ORDER By tb_Sale_Detail.SA_ID ASC ")
                End If
            Else
                If Combox_Status.Text = "ทั้งหมด" Then
                    ' The shop ID is added to every branch for the same precedence reason; both
                    ' date bounds go through GetdateStart.
                    sql = String.Format("select tb_Sale.Shop_ID,tb_Sale.SA_Status,tb_Sale.FT_Date,tb_Sale_Detail.SA_ID,tb_Sale_Detail.Prd_ID,tb_Sale_Detail.Prd_Name,tb_Sale_Detail.Prd_Unit,tb_Sale_Detail.Prd_Qty,tb_Sale_Detail.prd_Sale,tb_Sale_Detail.prd_Discount,tb_Product.Prd_QtyInbox,tb_Sale_Detail.Prd_Qty_After from tb_Sale INNER JOIN tb_Sale_Detail ON tb_Sale.SA_ID = tb_Sale_Detail.SA_ID INNER JOIN tb_Product ON tb_Sale_Detail.Prd_ID = tb_Product.Prd_ID where tb_Sale.Shop_ID='" & SqlText(frm_main.StatusLbl_Shop_ID.Text) & "' AND tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale.SA_ID like N'%" & SqlText(txt_Search.Text) & "%' OR tb_Sale.Shop_ID='" & SqlText(frm_main.StatusLbl_Shop_ID.Text) & "' AND tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale_Detail.Prd_ID like N'%" & SqlText(txt_Search.Text) & "%' OR tb_Sale.Shop_ID='" & SqlText(frm_main.StatusLbl_Shop_ID.Text) & "' AND tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale_Detail.Prd_Name like N'%" & SqlText(txt_Search.Text) & "%' Group By tb_Sale.Shop_ID,tb_Sale.SA_Status,tb_Sale.FT_Date,tb_Sale_Detail.SA_ID,tb_Sale_Detail.Prd_ID,tb_Sale_Detail.Prd_Name,tb_Sale_Detail.Prd_Unit,tb_Sale_Detail.Prd_Qty,tb_Sale_Detail.prd_Sale,tb_Sale_Detail.prd_Discount,tb_Product.Prd_QtyInbox,tb_Sale_Detail.Prd_Qty_After ORDER By tb_Sale_Detail.SA_ID ASC ")
                Else
                    ' Shop, date range, search column and status are repeated in each OR branch,
                    ' so a change to one condition must be made three times here and again in the
                    ' other three variants.
                    sql = String.Format("select tb_Sale.Shop_ID,tb_Sale.SA_Status,tb_Sale.FT_Date,tb_Sale_Detail.SA_ID,tb_Sale_Detail.Prd_ID,tb_Sale_Detail.Prd_Name,tb_Sale_Detail.Prd_Unit,tb_Sale_Detail.Prd_Qty,tb_Sale_Detail.prd_Sale,tb_Sale_Detail.prd_Discount,tb_Product.Prd_QtyInbox,tb_Sale_Detail.Prd_Qty_After from tb_Sale INNER JOIN tb_Sale_Detail ON tb_Sale.SA_ID = tb_Sale_Detail.SA_ID INNER JOIN tb_Product ON tb_Sale_Detail.Prd_ID = tb_Product.Prd_ID where tb_Sale.Shop_ID='" & SqlText(frm_main.StatusLbl_Shop_ID.Text) & "' AND tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale.SA_ID like N'%" & SqlText(txt_Search.Text) & "%' AND tb_Sale.SA_Status='" & SqlText(Combox_Status.Text) & "' OR tb_Sale.Shop_ID='" & SqlText(frm_main.StatusLbl_Shop_ID.Text) & "' AND tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale_Detail.Prd_ID like N'%" & SqlText(txt_Search.Text) & "%' AND tb_Sale.SA_Status='" & SqlText(Combox_Status.Text) & "' OR tb_Sale.Shop_ID='" & SqlText(frm_main.StatusLbl_Shop_ID.Text) & "' AND tb_Sale.FT_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' and tb_Sale_Detail.Prd_Name like N'%" & SqlText(txt_Search.Text) & "%' AND tb_Sale.SA_Status='" & SqlText(Combox_Status.Text) & "' Group By tb_Sale.Shop_ID,tb_Sale.SA_Status,tb_Sale.FT_Date,tb_Sale_Detail.SA_ID,tb_Sale_Detail.Prd_ID,tb_Sale_Detail.Prd_Name,tb_Sale_Detail.Prd_Unit,tb_Sale_Detail.Prd_Qty,tb_Sale_Detail.prd_Sale,tb_Sale_Detail.prd_Discount,tb_Product.Prd_QtyInbox,tb_Sale_Detail.Prd_Qty_After ORDER By tb_Sale_Detail.SA_ID ASC ")
                End If
            End If
            ' Clearing comes after the query, so a failed query leaves the previous rows on
            ' screen.
            Dim dt As DataTable = cmd_excuteTeDataTable()

            ListView1.Items.Clear()
            Dim i As Integer
            For i = 0 To dt.Rows.Count - 1
                ' Fifteen slots, indices 0 to 14, one per column; the Excel export writes the same
                ' 15.
                Dim row As String() = New String(14) {}
                ' Running line number starting at 1, taken from the count of rows already added.
                row(0) = ListView1.Items.Count + 1
                row(1) = Getdate_Normal(dt.Rows(i)("FT_Date"))
                row(2) = dt.Rows(i)("SA_ID")
                row(3) = dt.Rows(i)("Prd_ID")
                row(4) = dt.Rows(i)("Prd_Name")
                row(5) = dt.Rows(i)("Prd_Unit")
                ' Quantity is shown with no decimals and price with two. The amounts below parse
                ' these shown texts back with CDbl, so they use the rounded values; for example, a
                ' quantity of 2.4 shows as 2 and the line total uses 2.
                row(6) = CDbl(dt.Rows(i)("Prd_Qty")).ToString("#,##0")
                row(7) = CDbl(dt.Rows(i)("prd_Sale")).ToString("#,##0.00")
                ' Slot 9 holds the raw percent with a suffix; slot 8 is filled further down.
                row(9) = dt.Rows(i)("prd_Discount") & " %"

                'คำนวณ ราคาก่อนส่วนลด ราคาขาย x จำนวน
                Dim Total_Sale_Price_Befor_Discount As Double
                Dim DiscountPercent, DiscountBath, Total_Sale_Price_After_Discount, TotalSumQty As Double
                DiscountPercent = CDbl(dt.Rows(i)("prd_Discount"))
                ' Example: quantity 3 and price 100.00 give 300.00 here; a 10 percent discount
                ' then gives 30.00 off and 270.00 after discount in slots 10 and 11.
                Total_Sale_Price_Befor_Discount = (CDbl(row(6)) * CDbl(row(7)))
                row(8) = CStr(Total_Sale_Price_Befor_Discount.ToString("#,##0.00"))

                'หา มูลค่าส่วนลด และ ราคารวมหลังส่วนลด
                DiscountBath = (Total_Sale_Price_Befor_Discount * DiscountPercent) / 100
                row(10) = CStr(DiscountBath.ToString("#,##0.00"))
                Total_Sale_Price_After_Discount = Total_Sale_Price_Befor_Discount - DiscountBath
                row(11) = CStr(Total_Sale_Price_After_Discount.ToString("#,##0.00"))

                ' Units per box times the shown quantity gives the stock units in slot 13; with 12
                ' per box and quantity 3 this is 36.00.
                row(12) = CDbl(dt.Rows(i)("Prd_QtyInbox")).ToString("#,##0.00")

                'หาผลรวม สินค้าสโตคตัดขาย
                TotalSumQty = (CDbl(row(6)) * CDbl(row(12)))
                row(13) = CStr(TotalSumQty.ToString("#,##0.00"))

                ' CDbl throws on a database null here and in the conversions above, which sends
                ' control to the Catch with the rows added so far left in place.
                row(14) = CDbl(dt.Rows(i)("Prd_Qty_After")).ToString("#,##0.00")
                Dim ListItems As New ListViewItem(row)
                ListView1.Items.Add(ListItems)
            Next
        Catch ex As Exception
            msg_confirm("การกงข้อมูลผิดพลาด ! " & ex.Message, "แจ้งเตือน")
            Exit Sub
        End Try

        ' Rows are colored in pairs, white then light yellow. The bound stops at Count - 2 so b +
        ' 1 stays in range, which leaves an odd last row in its default color. This runs before
        ' Call_Total, so the totals row is not striped.
        For b As Integer = 0 To (ListView1.Items.Count - 2) Step 2
            ListView1.Items(b).BackColor = Color.White
            ListView1.Items(b + 1).BackColor = Color.LightYellow
        Next

        ' The totals row is appended last because its sums are read from the shown data rows.
        Call Call_Total()
    End Sub

    Private Sub btn_Refrest_Click(sender As Object, e As EventArgs) Handles btn_Refrest.Click
        Call PlaySoundEffect_Click()
        Cursor.Current = Cursors.WaitCursor
        ' Both dates go back to today before the reload; Reset_Listview then clears the search and
        ' sets the no-filter status.
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
        txt_Search.Text = ""
        txt_Search.Focus()
        Call Reset_Listview()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub btn_Exprot_Excel_Click(sender As Object, e As EventArgs) Handles btn_Exprot_Excel.Click
        Call PlaySoundEffect_Click()
        Dim xApp As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim xBook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim xSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            ' Cancel is detected by FileName staying empty, which is why it is cleared before the
            ' dialog opens; the dialog result itself is not read.
            SaveFileDialog1.Title = "Save Excel File"
            SaveFileDialog1.Filter = "Excel files (*.xls)|*.xls|Excel Files (*.xlsx)|*.xlsx"
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.ShowDialog()
            If SaveFileDialog1.FileName = "" Then Exit Sub
            Cursor.Current = Cursors.WaitCursor

            ' Excel runs as a COM server, and each object obtained from it is released below, or
            ' passed to Quit_Excel when anything throws.
            xApp = New Microsoft.Office.Interop.Excel.Application
            xApp.Workbooks.Add()
            xBook = xApp.ActiveWorkbook
            xSheet = xBook.ActiveSheet
            Dim rowInsert As Integer = 1
            Dim x As Integer = 1

            ' Row 1 holds all 15 header texts. Data starts at row 2, and all 15 columns get
            ' values.
            For k As Integer = 0 To ListView1.Columns.Count - 1
                ' Excel cells are 1-based, so x starts at 1 while the ListView column index k
                ' starts at 0.
                xSheet.Cells(1, x) = ListView1.Columns.Item(k).Text.ToString
                x += 1
            Next


            ' Each ListView row i goes to sheet row i + 2, below the header, and the totals row is
            ' exported too. Values are the display texts, including thousands separators and the
            ' percent sign.
            For i As Integer = 0 To ListView1.Items.Count - 1
                xSheet.Cells(i + 2, 1) = ListView1.Items(i).Text.ToString
                xSheet.Cells(i + 2, 2) = ListView1.Items(i).SubItems(1).Text
                xSheet.Cells(i + 2, 3) = ListView1.Items(i).SubItems(2).Text
                xSheet.Cells(i + 2, 4) = ListView1.Items(i).SubItems(3).Text
                xSheet.Cells(i + 2, 5) = ListView1.Items(i).SubItems(4).Text
                xSheet.Cells(i + 2, 6) = ListView1.Items(i).SubItems(5).Text
                xSheet.Cells(i + 2, 7) = ListView1.Items(i).SubItems(6).Text
                xSheet.Cells(i + 2, 8) = ListView1.Items(i).SubItems(7).Text
                xSheet.Cells(i + 2, 9) = ListView1.Items(i).SubItems(8).Text
                xSheet.Cells(i + 2, 10) = ListView1.Items(i).SubItems(9).Text
                xSheet.Cells(i + 2, 11) = ListView1.Items(i).SubItems(10).Text
                xSheet.Cells(i + 2, 12) = ListView1.Items(i).SubItems(11).Text
                xSheet.Cells(i + 2, 13) = ListView1.Items(i).SubItems(12).Text
                xSheet.Cells(i + 2, 14) = ListView1.Items(i).SubItems(13).Text
                xSheet.Cells(i + 2, 15) = ListView1.Items(i).SubItems(14).Text

            Next

            ' The workbook is saved to the chosen path, then closed and Excel quit before the
            ' references are released: sheet first, then book, then application.
            xBook.SaveAs(SaveFileDialog1.FileName)
            xApp.Workbooks.Close()
            xApp.Quit()
            releaseObject(xSheet)
            releaseObject(xBook)
            releaseObject(xApp)
            Cursor.Current = Cursors.Default
            msg_ok("ระบบได้ Export to Excel ส่งออกสำเร็จ", "สำเร็จ")
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' The three references are passed as they stand, so any not yet created are still
            ' Nothing, together with releaseObject as a delegate.
            Quit_Excel(xApp, xBook, xSheet, AddressOf releaseObject)
            msg_confirm("ผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        End Try

    End Sub

    ''' <summary>
    ''' Releases one COM reference, then forces a garbage collection in Finally, so a collection
    ''' runs on every call even when the release throws, for example on Nothing.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Doubles every apostrophe so the value stays inside one single-quoted SQL literal; for
    ''' example, it's becomes it''s. Nothing comes back as Nothing, which VB concatenation treats as
    ''' an empty string.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Sums are read from the shown rows, so this must run after they are filled. Columns 6, 8, 10
    ''' and 11 are summed by Sum_Column_Currency, and each sum goes back into the same column index.
    ''' The variable names do not match: index 8 holds the pre-discount amount, 10 the discount
    ''' value and 11 the amount after discount.
    ''' </summary>
    Friend Sub Call_Total()
        Dim ColumSumTotal As Double = Sum_Column_Currency(ListView1, 6)
        Dim ColumSumDiscountBath As Double = Sum_Column_Currency(ListView1, 8)
        Dim ColumTotalAfterDiscount As Double = Sum_Column_Currency(ListView1, 10)
        Dim ColumTotalQtyAfter As Double = Sum_Column_Currency(ListView1, 11)


        Dim ItemsTotals As ListViewItem
        ' Twenty-six slots, more than the 15 columns; unused slots stay Nothing, and the label
        ' sits under the unit column at index 5.
        Dim Itemstotal(25) As String

        Itemstotal(5) = "ยอดรวม "
        Itemstotal(6) = ColumSumTotal.ToString("#,##0")
        Itemstotal(8) = ColumSumDiscountBath.ToString("#,##0.00")
        Itemstotal(10) = ColumTotalAfterDiscount.ToString("#,##0.00")
        Itemstotal(11) = ColumTotalQtyAfter.ToString("#,##0.00")

        ItemsTotals = New ListViewItem(Itemstotal)
        ListView1.Items.Add(ItemsTotals)
        ' Only subitems within the column count are colored.
        For c3 As Integer = 0 To ListView1.Columns.Count - 1
            ItemsTotals.SubItems(c3).BackColor = Color.LightGray
        Next
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Removes the gray hint when the box gains focus so typing starts in an empty box; any other
    ''' text just turns black.
    ''' </summary>
    Private Sub txt_Search_GotFocus(sender As Object, e As EventArgs) Handles txt_Search.GotFocus
        If txt_Search.Text = "เลขบิล/รหัสบาร์โค้ด/ชื่อสินค้า" Then
            txt_Search.Text = ""
            txt_Search.ForeColor = Color.Black
        Else : txt_Search.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' An empty box gets the hint back in gray; Fillter_Date and the Enter handler both treat that
    ''' exact text as no search.
    ''' </summary>
    Private Sub txt_Search_Leave(sender As Object, e As EventArgs) Handles txt_Search.Leave
        If txt_Search.Text = "" Then
            txt_Search.Text = "เลขบิล/รหัสบาร์โค้ด/ชื่อสินค้า"
            txt_Search.ForeColor = Color.Gray
        Else : txt_Search.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Every status change reloads the list, including the change made in Load when SelectedIndex
    ''' is set.
    ''' </summary>
    Private Sub Combox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combox_Status.SelectedIndexChanged
        Cursor.Current = Cursors.WaitCursor
        Call Fillter_Date()
    End Sub

    ''' <summary>
    ''' Marks each row's bill number cell green when tb_Receipet_Detail has at least one row for the
    ''' shop label and that bill, and pink when it has none. One count query runs per ListView row,
    ''' so a bill with several lines is checked several times, and the totals row is checked with
    ''' its blank bill cell.
    ''' </summary>
    Private Sub ToolStrip_Return_Bill_Click(sender As Object, e As EventArgs) Handles ToolStrip_Return_Bill.Click
        Cursor.Current = Cursors.WaitCursor
        For a1 As Integer = 0 To ListView1.Items.Count - 1
            Dim SA_ID As String = ListView1.Items(a1).SubItems(2).Text

            ' The shop condition uses the label text as is, so with ALL Shop shown it compares
            ' against that literal.
            sql = "select count (*) from tb_Receipet_Detail Where Shop_ID='" & SqlText(frm_main.StatusLbl_Shop_ID.Text) & "' AND SA_ID='" & SqlText(SA_ID) & "'"
            If cmd_excuteScalar() > 0 Then
                ' A subitem's own back color only shows once the item stops applying its style to
                ' all subitems.
                ListView1.Items(a1).UseItemStyleForSubItems = False
                ListView1.Items(a1).SubItems(2).BackColor = Color.LightGreen
            Else
                ListView1.Items(a1).UseItemStyleForSubItems = False
                ListView1.Items(a1).SubItems(2).BackColor = Color.LightPink
            End If
        Next
        msg_ok("ระบบดำเนินการตรวจสอบสำเร็จ", "สำเร็จ")


    End Sub

    ''' <summary>
    ''' This goes ahead only when the combo text is exactly "NEW", one of the items added in Load.
    ''' </summary>
    Private Sub CheckBillIDตรวจสอบหมายเลขบลทยงไมผานกาอกใบเสรจรบเงนแลวลบรายการนนออกทนทToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckBillIDตรวจสอบหมายเลขบลทยงไมผานการออกใบเสรจรบเงนแลวลบรายการนนออกทนทToolStripMenuItem.Click
        If Combox_Status.Text <> "NEW" Then
            msg_error("การตรวจสอบรายการสินค้าที่ยังไม่ผ่านกาอกใบเสร็จรับเงิน แล้วลบ จะกระทำได้เฉพาะ สถานะบิล NEW/เปิดบิลหรือออกใบส่งของ เท่านั้น !", "ผิดพลาด")
            Exit Sub
        Else
            ' Answering No ends without any query or delete.
            If confirm("การตรวจสอบรายการสินค้าที่ยังไม่ผ่านกาอกใบเสร็จรับเงิน อาจพบเจอได้ในบิลขายที่มีการตัดสต็อก หรือได้ทำกาอกใบส่งสินค้า อาจส่งผลกระทบกับ ยอดคงเหลือในระบบ " & vbCrLf & " คุณยืยยันการดำเนินการ ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
            Cursor.Current = Cursors.WaitCursor
            ' The list is not reloaded afterwards, so deleted lines stay visible, marked pink,
            ' until the next search.
            For a2 As Integer = 0 To ListView1.Items.Count - 1
                Dim SA_ID As String = ListView1.Items(a2).SubItems(2).Text
                sql = "select count (*) from tb_Receipet_Detail Where Shop_ID='" & SqlText(frm_main.StatusLbl_Shop_ID.Text) & "' AND SA_ID='" & SqlText(SA_ID) & "'"
                If cmd_excuteScalar() > 0 Then
                    ListView1.Items(a2).UseItemStyleForSubItems = False
                    ListView1.Items(a2).SubItems(2).BackColor = Color.LightGreen
                Else
                    ListView1.Items(a2).UseItemStyleForSubItems = False
                    ListView1.Items(a2).SubItems(2).BackColor = Color.LightPink
                    'ลบข้อมูล
                    sql = "delete from tb_Sale_Detail where Shop_ID='" & SqlText(frm_main.StatusLbl_Shop_ID.Text) & "' AND SA_ID='" & SqlText(SA_ID) & "'"
                    If cmd_excuteNonquery() = 0 Then

                    End If

                End If
            Next
            msg_ok("ระบบดำเนินการสำเร็จ", "สำเร็จ")
        End If

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Runs each time the menu opens, so a change to the user's Chk_5 value takes effect at the
        ' next opening; the value is read for the username shown on frm_main.
        sql = "select Chk_5 from tb_User_Account where Username='" & SqlText(frm_main.StatusLabel_Username.Text) & "'"
        Dim ChkAdmin As Double = cmd_excuteScalar()
        ' Only a value of exactly 1 enables the delete-check item; any other value disables it.
        If ChkAdmin = 1 Then
            CheckBillIDตรวจสอบหมายเลขบลทยงไมผานการออกใบเสรจรบเงนแลวลบรายการนนออกทนทToolStripMenuItem.Enabled = True
        Else
            CheckBillIDตรวจสอบหมายเลขบลทยงไมผานการออกใบเสรจรบเงนแลวลบรายการนนออกทนทToolStripMenuItem.Enabled = False
        End If
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            ' Enter is marked handled so the text box does not process the key further; the search
            ' then runs unless the box still shows the hint.
            e.Handled = True
            If txt_Search.Text <> "เลขบิล/รหัสบาร์โค้ด/ชื่อสินค้า" Then
                Cursor.Current = Cursors.WaitCursor
                Call Fillter_Date()
                Cursor.Current = Cursors.Default
            End If
        End If
    End Sub
End Class
