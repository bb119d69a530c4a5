''' <summary>
''' Lists sale bills in a date range as a profit report, one row per bill, showing cost, discounts,
''' net price, profit, profit percentage and cash versus transfer amounts, with a grey totals row at
''' the end. Load reads the current user's Chk_12 and Chk_15 flags, which decide whether the shop
''' combo can be changed and whether the cost column is shown, then fills the combo and selects the
''' user's own shop. Search_Data rebuilds the ListView from one grouped query. It runs on
''' activation, on the search button, on Enter in the search box and on a shop change. Picking a row
''' stores its bill number in Bil_ID, which the A4 and 80mm print paths read, while the Excel export
''' copies whatever the ListView currently shows.
''' </summary>
Public Class frm_Bil_Sale_List_Profits
    ''' <summary>
    ''' Bil_ID holds the bill number of the last row picked by a print button or the context menu,
    ''' and PrintPage queries with it, so a row must be chosen first; Chk_12 and Chk_15 keep the
    ''' user's flags as text and are only ever compared with "1".
    ''' </summary>
    Dim Bil_ID, Chk_12, Chk_15 As String
    ''' <summary>
    ''' Guard for the Activated handler: set just before a search and cleared only at the end of
    ''' Search_Data, so an activation during a search, or after a search that threw before
    ''' finishing, starts no new one.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_Bil_Sale_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon
        'Label menu Start
        Dim userGroup As DataTable
        ' Looks up the logged-in user by the username shown on the main form; reading Rows(0)
        ' requires at least one matching account row.
        M_cd.Sql = "select * from tb_User_Account where Username='" & Quote_Text(Frm_main.Lbl_Username.Text) & "'"
        userGroup = M_cd.cmd_excuteTeDataTable
        Chk_12 = userGroup.Rows(0)("Chk_12").ToString
        Chk_15 = userGroup.Rows(0)("Chk_15").ToString

        ' When Chk_12 is "1" the user may switch to another shop or to all shops; otherwise the
        ' combo stays locked on the user's own shop set below.
        If Chk_12 = "1" Then
            Txt_Shop_Name.Enabled = True
        Else
            Txt_Shop_Name.Enabled = False
        End If
        '----------------------------------------------------------
        M_cd.Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Shop_Name)
        ' The all-shops entry is appended after the sorted names, so it is always last, and
        ' Search_Data recognises it by comparing the combo text with this same literal.
        Txt_Shop_Name.Items.Add("ทั้งหมด")

        ' Selects the user's own shop by the ID on the main form and shows its name; Rows(0)
        ' requires that shop to exist.
        M_cd.Sql = "select * from tb_Shop Where Shop_ID='" & Quote_Text(Frm_main.Lbl_ShopID.Text) & "'"
        Dim dt As DataTable
        dt = M_cd.cmd_excuteTeDataTable
        Txt_Shop_Name.Text = dt.Rows(0)("shop_Name").ToString
    End Sub
    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a single-quoted SQL literal, e.g. O'Neil
    ''' becomes O''Neil; Convert.ToString turns Nothing into an empty string.
    ''' </summary>
    Private Function Quote_Text(value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function
    ''' <summary>
    ''' Activated fires every time the form regains focus, so coming back to it re-runs the search
    ''' with the current filters unless a search is running or the last one failed to finish.
    ''' </summary>
    Private Sub frm_Bil_Sale_List_Profits_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Search_Data()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Enter (character 13) runs the search, and Handled marks the key as consumed so the text
        ' box does not process it.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub
    ''' <summary>
    ''' Replaces the whole list: queries bills in the picker range, adds one row per bill, stripes
    ''' and colours cells, then appends a totals row summed from the rows just added.
    ''' </summary>
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        Dim Search_Text As String = txt_Search.Text.Replace("'", "''")
        Dim Shop_Name_Text As String = Txt_Shop_Name.Text.Replace("'", "''")
        ' The raw combo text equal to the all-shops literal picks the query without a shop filter;
        ' any other text filters on an exact shop name.
        If Txt_Shop_Name.Text = "ทั้งหมด" Then
            M_cd.Sql = "select FORMAT(T1.Bil_Date,'dd MMM yyyy','TH')as Bil_DateTH, T2.BilS_Shop_ID,T4.Shop_Name,T1.Bil_ID,T1.Bil_EM1,T3.DL_Name, SUM(T2.BilS_Qty_Out)as Total_Qty_Out,SUM(BilS_PriceC * BilS_Qty_Out)as BilS_PriceC , T1.Bil_T_PriceS,T1.Bil_Discount_Bil, T1.Bil_Discount, T1.Bil_T_PriceSNext, CAST((T1.Bil_T_PriceSNext)-SUM(BilS_PriceC * BilS_Qty_Out) AS DECIMAL(10,2))as Profits, (CASE WHEN T1.Bil_Pay_Type='เงินสด' THEN T1.Bil_T_PriceSNext_Vat Else 0 END) as Cash_money, (CASE WHEN T1.Bil_Pay_Type='เงินโอน' THEN T1.Bil_T_PriceSNext_Vat Else 0 END) as Tranfer_money from TB_Bil_Sale T1 inner join TB_BilS_in_Out T2 ON T1.Bil_ID=T2.BilS_ID inner join TB_Dealer T3 ON T1.Bil_DL_ID=T3.DL_ID inner join tb_Shop T4 ON T1.Bil_Shop_ID=T4.Shop_ID Where T1.Bil_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T3.DL_Name Like '%" & Search_Text & "%' OR T1.Bil_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T1.Bil_ID Like '%" & Search_Text & "%' GROUP BY T1.Bil_Date,T2.BilS_Shop_ID,T4.Shop_Name,T1.Bil_ID,T1.Bil_EM1,T3.DL_Name, T1.Bil_T_PriceS,T1.Bil_Discount_Bil, T1.Bil_Discount,T1.Bil_T_PriceSNext, (CASE WHEN T1.Bil_Pay_Type='เงินสด' THEN T1.Bil_T_PriceSNext_Vat Else 0 END), (CASE WHEN T1.Bil_Pay_Type='เงินโอน' THEN T1.Bil_T_PriceSNext_Vat Else 0 END) ORDER BY T1.Bil_Date,T4.Shop_Name,T1.Bil_ID ASC"
        Else
            ' Same query with the exact shop name repeated in both OR branches, for the same
            ' precedence reason, so the shop filter holds for name and bill-ID matches alike; the
            ' CASE expressions appear in GROUP BY because they are not aggregated.
            M_cd.Sql = "select FORMAT(T1.Bil_Date,'dd MMM yyyy','TH')as Bil_DateTH, T2.BilS_Shop_ID,T4.Shop_Name,T1.Bil_ID,T1.Bil_EM1,T3.DL_Name, SUM(T2.BilS_Qty_Out)as Total_Qty_Out,SUM(BilS_PriceC * BilS_Qty_Out)as BilS_PriceC , T1.Bil_T_PriceS,T1.Bil_Discount_Bil, T1.Bil_Discount, T1.Bil_T_PriceSNext, CAST((T1.Bil_T_PriceSNext)-SUM(BilS_PriceC * BilS_Qty_Out) AS DECIMAL(10,2))as Profits, (CASE WHEN T1.Bil_Pay_Type='เงินสด' THEN T1.Bil_T_PriceSNext_Vat Else 0 END) as Cash_money, (CASE WHEN T1.Bil_Pay_Type='เงินโอน' THEN T1.Bil_T_PriceSNext_Vat Else 0 END) as Tranfer_money from TB_Bil_Sale T1 inner join TB_BilS_in_Out T2 ON T1.Bil_ID=T2.BilS_ID inner join TB_Dealer T3 ON T1.Bil_DL_ID=T3.DL_ID inner join tb_Shop T4 ON T1.Bil_Shop_ID=T4.Shop_ID Where T1.Bil_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T3.DL_Name Like '%" & Search_Text & "%' AND T4.Shop_Name='" & Shop_Name_Text & "' OR T1.Bil_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND T1.Bil_ID Like '%" & Search_Text & "%' AND T4.Shop_Name='" & Shop_Name_Text & "' GROUP BY T1.Bil_Date,T2.BilS_Shop_ID,T4.Shop_Name,T1.Bil_ID,T1.Bil_EM1,T3.DL_Name, T1.Bil_T_PriceS,T1.Bil_Discount_Bil, T1.Bil_Discount,T1.Bil_T_PriceSNext, (CASE WHEN T1.Bil_Pay_Type='เงินสด' THEN T1.Bil_T_PriceSNext_Vat Else 0 END), (CASE WHEN T1.Bil_Pay_Type='เงินโอน' THEN T1.Bil_T_PriceSNext_Vat Else 0 END) ORDER BY T1.Bil_Date,T4.Shop_Name,T1.Bil_ID ASC"
        End If
        Dim DT1 As DataTable
        DT1 = M_cd.cmd_excuteTeDataTable
        ' Clearing first means each call replaces every row, including the previous totals row.
        ListView1.Items.Clear()
        '-----------List Start------------
        For i = 0 To DT1.Rows.Count - 1
            ' Eighteen slots, indices 0 to 17, match the columns that the colouring, totals,
            ' printing and export code later read back by index.
            Dim lvAli(17) As String
            ' Running number taken from the current item count, so rows are numbered 1, 2, 3 in
            ' query order.
            lvAli(0) = CStr(ListView1.Items.Count + 1)
            lvAli(1) = DT1.Rows(i)("Bil_DateTH").ToString
            lvAli(2) = DT1.Rows(i)("Bil_ID").ToString
            lvAli(3) = DT1.Rows(i)("DL_Name").ToString
            lvAli(4) = CDbl(DT1.Rows(i)("Total_Qty_Out")).ToString("#,##0")
            ' Without Chk_15 the cost column is collapsed to width 0 and filled with "0.00", so
            ' its total is also 0.00; profit and percentage still use the real cost from the
            ' query.
            If Chk_15 = "1" Then
                ListView1.Columns(5).Width = 120
                lvAli(5) = CDbl(DT1.Rows(i)("BilS_PriceC")).ToString("#,##0.00")
            Else
                ListView1.Columns(5).Width = 0
                lvAli(5) = "0.00"
            End If
            lvAli(6) = CDbl(DT1.Rows(i)("Bil_T_PriceS")).ToString("#,##0.00")
            ' Bil_Discount counts as the whole discount and Bil_Discount_Bil as its bill-level
            ' part, so their difference is shown as the line discount; e.g. 150 and 50 show 100 in
            ' column 7.
            Dim Discount_List As Double = CDbl(DT1.Rows(i)("Bil_Discount")) - CDbl(DT1.Rows(i)("Bil_Discount_Bil"))
            lvAli(7) = Discount_List.ToString("#,##0.00")
            lvAli(8) = CDbl(DT1.Rows(i)("Bil_Discount_Bil")).ToString("#,##0.00")
            lvAli(9) = CDbl(DT1.Rows(i)("Bil_Discount")).ToString("#,##0.00")
            lvAli(10) = CDbl(DT1.Rows(i)("Bil_T_PriceSNext")).ToString("#,##0.00")
            lvAli(11) = CDbl(DT1.Rows(i)("Profits")).ToString("#,##0.00")
            ' A profit of zero or less shows 0.00 % without dividing; otherwise the percentage is
            ' profit over cost, e.g. 250 on a cost of 1,000 gives 25.00 %.
            If CDbl(DT1.Rows(i)("Profits")) <= 0 Then
                lvAli(12) = "0.00" & " %"
            Else
                Dim Percent_Profits As Double = (CDbl(DT1.Rows(i)("Profits")) / CDbl(DT1.Rows(i)("BilS_PriceC"))) * 100
                lvAli(12) = Percent_Profits.ToString("#,##0.00") & " %"
            End If
            lvAli(13) = DT1.Rows(i)("BilS_Shop_ID").ToString
            lvAli(14) = DT1.Rows(i)("Shop_Name").ToString
            lvAli(15) = CDbl(DT1.Rows(i)("Cash_money")).ToString("#,##0.00")
            lvAli(16) = CDbl(DT1.Rows(i)("Tranfer_money")).ToString("#,##0.00")
            lvAli(17) = DT1.Rows(i)("Bil_EM1").ToString
            Dim lvItem As New ListViewItem(lvAli) 'ประกาศตัวเเปร lvItem มาเก็บค่าไว้ทีละเเถว
            ListView1.Items.Add(lvItem)
        Next
        '----------------------
        ' LisView Add Color---
        '----------------------
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            For j As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(i).SubItems(j).BackColor = Color.White
            Next
            For j As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(i + 1).SubItems(j).BackColor = Color.LightYellow
            Next
        Next
        ' Check List Price Zero(0) --
        For i As Integer = 0 To ListView1.Items.Count - 1
            ' Must be False, or the per-cell colours below are ignored and the item style applies
            ' to every cell.
            ListView1.Items(i).UseItemStyleForSubItems = False
            ListView1.Items(i).SubItems(10).ForeColor = Color.Blue
            ' CDbl reads back the grouped text written above, such as "1,234.00". Cash or transfer
            ' above zero turns green on grey, a discount above zero turns red, and a profit of
            ' zero or less turns both profit and percentage red.
            If CDbl(ListView1.Items(i).SubItems(15).Text) > 0 Then
                ListView1.Items(i).SubItems(15).ForeColor = Color.Green
                ListView1.Items(i).SubItems(15).BackColor = Color.LightGray
            End If
            If CDbl(ListView1.Items(i).SubItems(16).Text) > 0 Then
                ListView1.Items(i).SubItems(16).ForeColor = Color.Green
                ListView1.Items(i).SubItems(16).BackColor = Color.LightGray
            End If
            If CDbl(ListView1.Items(i).SubItems(7).Text) > 0 Then ListView1.Items(i).SubItems(7).ForeColor = Color.Red
            If CDbl(ListView1.Items(i).SubItems(8).Text) > 0 Then ListView1.Items(i).SubItems(8).ForeColor = Color.Red
            If CDbl(ListView1.Items(i).SubItems(9).Text) > 0 Then ListView1.Items(i).SubItems(9).ForeColor = Color.Red
            If CDbl(ListView1.Items(i).SubItems(11).Text) <= 0 Then
                ListView1.Items(i).SubItems(11).ForeColor = Color.Red
                ListView1.Items(i).SubItems(12).ForeColor = Color.Red
            End If
        Next
        '----------------------------------------------------------------------------------------------------------------------------------------------------------
        ' Calculate Total_Price: Call Function in the Module M_listview, Formula is used with Columns that hold Currency
        '----------------------------------------------------------------------------------------------------------------------------------------------------------
        Dim Sum_Qty As Double = CDbl(M_listview.Sum_Column_Currency(ListView1, 4))
        ' These sums, like the quantity sum above, run before the totals row is added, so that row
        ' never counts itself.
        Dim Sum_PriceC As Double = CDbl(M_listview.Sum_Column_Currency(ListView1, 5))
        Dim Sum_PriceS As Double = CDbl(M_listview.Sum_Column_Currency(ListView1, 6))
        Dim Sum_Discount_Lis As Double = CDbl(M_listview.Sum_Column_Currency(ListView1, 7))
        Dim Sum_Discount_Bil As Double = CDbl(M_listview.Sum_Column_Currency(ListView1, 8))
        Dim Sum_Discount As Double = CDbl(M_listview.Sum_Column_Currency(ListView1, 9))
        Dim Sum_PriceSNext As Double = CDbl(M_listview.Sum_Column_Currency(ListView1, 10))
        Dim Sum_Profits As Double = CDbl(M_listview.Sum_Column_Currency(ListView1, 11))
        Dim Sum_Cash As Double = CDbl(M_listview.Sum_Column_Currency(ListView1, 15))
        Dim Sum_Tranfer As Double = CDbl(M_listview.Sum_Column_Currency(ListView1, 16))
        ' The overall percentage is total profit over total cost, with 0 when cost is 0; e.g. 500
        ' over 2,000 gives 25.00 %. Because the cost column holds 0.00 when Chk_15 is off, those
        ' users see 0.00 % here.
        Dim Sum_Profits_Percent As Double = If(Sum_PriceC = 0, 0, (Sum_Profits / Sum_PriceC) * 100)
        '
        Dim lvTotal As String()
        ' Slots 0 to 2, 13, 14 and 17 stay Nothing and display empty; the empty column 2 is how
        ' ContextMenuStrip1_Opening tells the totals row from a bill row.
        ReDim lvTotal(17)
        lvTotal(3) = "ยอดรวม "
        lvTotal(4) = Sum_Qty.ToString("#,##0")
        If Chk_15 = "1" Then
            ListView1.Columns(5).Width = 120
            lvTotal(5) = Sum_PriceC.ToString("#,##0.00")
        Else
            ListView1.Columns(5).Width = 0
            lvTotal(5) = "0.00"
        End If
        lvTotal(6) = Sum_PriceS.ToString("#,##0.00")
        lvTotal(7) = Sum_Discount_Lis.ToString("#,##0.00")
        lvTotal(8) = Sum_Discount_Bil.ToString("#,##0.00")
        lvTotal(9) = Sum_Discount.ToString("#,##0.00")
        lvTotal(10) = Sum_PriceSNext.ToString("#,##0.00")
        lvTotal(11) = Sum_Profits.ToString("#,##0.00")
        lvTotal(12) = Sum_Profits_Percent.ToString("#,##0.00") & " %"
        lvTotal(15) = Sum_Cash.ToString("#,##0.00")
        lvTotal(16) = Sum_Tranfer.ToString("#,##0.00")
        Dim Total As New ListViewItem(lvTotal)
        ListView1.Items.Add(Total)
        ' With per-cell styling the whole row can be grey while the net price keeps blue and the
        ' cash and transfer sums keep green.
        Total.UseItemStyleForSubItems = False
        Total.SubItems(10).ForeColor = Color.Blue
        Total.SubItems(15).ForeColor = Color.Green
        Total.SubItems(16).ForeColor = Color.Green
        For i As Integer = 0 To ListView1.Columns.Count - 1
            Total.SubItems(i).BackColor = Color.LightGray
        Next
        '-----------List End--------------
        LoadErrorShown = False
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        ' Shows the selected shop's ID in the label, then searches again so the list follows the
        ' new shop.
        M_cd.Sql = "select Shop_ID from tb_Shop where Shop_Name='" & Quote_Text(Txt_Shop_Name.SelectedItem) & "'"
        Lbl_Shop.Text = "ชื่อร้าน/สาขา " & M_cd.cmd_excuteScalar()
        Search_Data()
    End Sub

    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        ' Records the focused row's bill number in Bil_ID, which PrintPage later reads.
        If ListView1.SelectedItems.Count > 0 Then 'เช็คว่ามีรายการที่เลือกสูงกว่า 0 ใหม 
            Dim index As Integer = ListView1.FocusedItem.Index() 'อ้างอิง index ของ Item Focused ใน Listview
            Bil_ID = ListView1.Items(index).SubItems(2).Text
        End If
    End Sub
    Private Sub Btn_Print_A4_Click(sender As Object, e As EventArgs) Handles Btn_Print_A4.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim index As Integer = ListView1.FocusedItem.Index() 'อ้างอิง index ของ Item Focused ใน Listview
            Bil_ID = ListView1.Items(index).SubItems(2).Text
            ' Column 5 holds the cost, or "0.00" when Chk_15 is off; it is parsed and passed back
            ' as plain text, so "1,234.50" reaches Print_Preview_IV_A4 as 1234.5 in the current
            ' culture's number form.
            Dim Sum_totail_Qty As Double = CDbl(ListView1.Items(index).SubItems(5).Text)
            M_bil.Print_Preview_IV_A4(Bil_ID, CStr(Sum_totail_Qty))
        End If
    End Sub

    Private Sub Btn_Print_80mm_Click(sender As Object, e As EventArgs) Handles Btn_Print_80mm.Click
        ' Dialog and document share the settings, and the user's choice is copied back before
        ' Print, which raises PrintPage for the bill in Bil_ID.
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings
        PrintDialog1.AllowSomePages = True
        If PrintDialog1.ShowDialog = DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Export needs any selection, while preview needs a row with a bill number; refreshing
        ' Bil_ID here means opening the menu on a row is enough to target it for printing.
        If (ListView1.SelectedItems.Count > 0) Then 'เช็คว่ามีรายการที่เลือกสูงกว่า 0 ใหม
            Btn_Export_Excel.Enabled = True
            Dim index As Integer = ListView1.FocusedItem.Index() 'อ้างอิง index ของ Item Focused ใน Listview
            If Not ListView1.Items(index).SubItems(2).Text = "" Then
                Bil_ID = ListView1.Items(index).SubItems(2).Text
                Btn_Print_Preview.Enabled = True
            Else
                Btn_Print_Preview.Enabled = False
            End If
        Else
            Btn_Print_Preview.Enabled = False
            Btn_Export_Excel.Enabled = False
        End If
    End Sub
#Region "Print in Printer "
    ''' <summary>
    ''' Draws text in Cordia New at the given point with the given alignment, creating and disposing
    ''' the font and format on each call; with a point, Center centres the text on xPos and Far ends
    ''' it there.
    ''' </summary>
    Public Sub FormatString_total(g As Graphics, printString As String, xPos As Integer, yPos As Integer, align As StringAlignment)
        Dim printFont As New Font("cordia new", 14)
        Dim format As New StringFormat()
        format.Alignment = align
        g.DrawString(printString, printFont, Brushes.Black, xPos, yPos, format)
        format.Dispose()
        printFont.Dispose()
    End Sub
    ''' <summary>
    ''' Same 14-point regular drawing as FormatString_total.
    ''' </summary>
    Public Sub FormatString(g As Graphics, printString As String, xPos As Integer, yPos As Integer, align As StringAlignment)
        Dim printFont As New Font("cordia new", 14)
        Dim format As New StringFormat()
        format.Alignment = align
        g.DrawString(printString, printFont, Brushes.Black, xPos, yPos, format)
        format.Dispose()
        printFont.Dispose()
    End Sub
    ''' <summary>
    ''' Bold 14-point variant, used for the shop name, the receipt title and the net total.
    ''' </summary>
    Public Sub FormatString_14_Bold(g As Graphics, printString As String, xPos As Integer, yPos As Integer, align As StringAlignment)
        Dim printFont As New Font("cordia new", 14, FontStyle.Bold)
        Dim format As New StringFormat()
        format.Alignment = align
        g.DrawString(printString, printFont, Brushes.Black, xPos, yPos, format)
        format.Dispose()
        printFont.Dispose()
    End Sub
    ''' <summary>
    ''' Same 14-point regular drawing, used for most receipt lines.
    ''' </summary>
    Public Sub FormatString_mini_TH(g As Graphics, printString As String, xPos As Integer, yPos As Integer, align As StringAlignment)
        Dim printFont As New Font("cordia new", 14)
        Dim format As New StringFormat()
        format.Alignment = align
        g.DrawString(printString, printFont, Brushes.Black, xPos, yPos, format)
        format.Dispose()
        printFont.Dispose()
    End Sub
    ''' <summary>
    ''' Smaller 12-point variant, used for the RECEIPT line and the customer name.
    ''' </summary>
    Public Sub FormatString_mini_EN(g As Graphics, printString As String, xPos As Integer, yPos As Integer, align As StringAlignment)
        Dim printFont As New Font("cordia new", 12)
        Dim format As New StringFormat()
        format.Alignment = align
        g.DrawString(printString, printFont, Brushes.Black, xPos, yPos, format)
        format.Dispose()
        printFont.Dispose()
    End Sub
    ''' <summary>
    ''' Draws one 80mm receipt for the bill in Bil_ID: shop header, bill details, item lines and
    ''' totals. HasMorePages is never set, so everything goes on a single page however many item
    ''' lines there are.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        'Total===>>>>
        Dim lr(10) As Integer
        ' lr holds the x positions used below; index 0 is unused, lr(1) is the left edge, lr(4)
        ' the centre for headings and lr(8) the right edge for amounts.
        lr(1) = 5
        lr(2) = 20
        lr(3) = 90
        lr(4) = 150
        lr(5) = 205 - 25
        lr(6) = 205
        lr(7) = 250
        lr(8) = 285
        lr(9) = 330
        lr(10) = 370
        Dim printFont14Bold As New Font("cordia new", 14, FontStyle.Bold)
        Dim printFont14 As New Font("Cordia new", 14)
        Dim printFont13 As New Font("Cordia new", 12)
        ' Header lines step down from 10; with a tax ID the customer line lands at 200 and without
        ' one at 182, while the table header below always starts at the fixed 223.
        Dim y As Integer = 10
        Dim DT As DataTable
        ' Reading Rows(0) requires the bill to exist; every header and footer value comes from
        ' this row.
        DT = M_cd.executeSql("Select FORMAT(T1.Bil_Date,'dd MMM yyyy','TH')as Bil_DateTH, T3.Shop_Name,T3.Shop_Address,T3.Shop_Address2,T3.Shop_Phone,T3.Shop_Taxid ,T1.Bil_ID,T2.DL_Name,T2.DL_Phone,T1.Bil_T_Qty,T1.Bil_T_PriceS,T1.Bil_Discount,T1.Bil_T_PriceSNext_Vat, T1.Bil_EM1 from TB_Bil_Sale T1 inner join TB_Dealer T2 ON T1.Bil_DL_ID=T2.DL_ID inner join tb_Shop T3 ON T1.Bil_Shop_ID=T3.Shop_ID where T1.Bil_ID='" & Quote_Text(Bil_ID) & "'")
        FormatString_14_Bold(e.Graphics, (DT.Rows(0)("Shop_Name").ToString & ""), lr(4), y, StringAlignment.Center)
        y = y + 18
        FormatString_mini_TH(e.Graphics, DT.Rows(0)("Shop_Address").ToString & "", lr(4), y, StringAlignment.Center)
        y = y + 18
        FormatString_mini_TH(e.Graphics, DT.Rows(0)("Shop_Address2").ToString & "", lr(4), y, StringAlignment.Center)
        y = y + 18
        FormatString_mini_TH(e.Graphics, "Tel. " & DT.Rows(0)("Shop_Phone").ToString & "", lr(4), y, StringAlignment.Center)
        ' The tax line is drawn only when Shop_Taxid is not empty, which moves the following lines
        ' down by 18.
        If Not DT.Rows(0)("Shop_Taxid").ToString = "" Then
            y = y + 18
            FormatString_mini_TH(e.Graphics, "เลขผู้เสียภาษี " & DT.Rows(0)("Shop_Taxid").ToString & "".ToString, lr(4), y, StringAlignment.Center)
        End If
        y = y + 25
        FormatString_14_Bold(e.Graphics, "ใบเสร็จรับเงิน", lr(4), y, StringAlignment.Center)
        y = y + 13
        FormatString_mini_EN(e.Graphics, "   RECEIPT", lr(4), y, StringAlignment.Center)

        y = y + 20
        FormatString_mini_TH(e.Graphics, "เลขที่ : " & DT.Rows(0)("Bil_ID").ToString & "".ToString, lr(1), y, StringAlignment.Near)
        y = y + 20
        FormatString_mini_TH(e.Graphics, "วันที่ : " & DT.Rows(0)("Bil_DateTH").ToString & "".ToString, lr(1), y, StringAlignment.Near)
        y = y + 20
        FormatString_mini_TH(e.Graphics, "ผู้ทำรายการ : " & DT.Rows(0)("Bil_EM1").ToString & "".ToString, lr(1), y, StringAlignment.Near)
        y = y + 20
        FormatString_mini_EN(e.Graphics, "ชื่อลูกค้า : " & DT.Rows(0)("DL_Name").ToString & "".ToString, lr(1), y, StringAlignment.Near)
        e.Graphics.DrawLine(Pens.Black, lr(1), 223, 285, 223)

        Dim y_half As Integer = 223
        FormatString_mini_TH(e.Graphics, "จ/น", lr(1), y_half, StringAlignment.Near)
        FormatString_mini_TH(e.Graphics, "      รายการ", lr(2), y_half, StringAlignment.Near)
        FormatString_mini_TH(e.Graphics, "รวมราคา", lr(8), y_half, StringAlignment.Far)
        e.Graphics.DrawLine(Pens.Black, lr(1), y_half + 23, 285, y_half + 23)

        ' Item lines step 20 from 228, so the first is at 248; with two items the last sits at 268
        ' and the footer rule at 293.
        y_half = y_half + 5
        Dim DT_List As DataTable
        ' Item lines are fetched separately by bill ID, and each draws quantity, product name and
        ' line price in three columns.
        DT_List = M_cd.executeSql("Select T1.* , T2.P_Name from TB_BilS_in_Out T1 inner join TB_Product T2 ON T1.BilS_Prd_ID=T2.P_ID where T1.BilS_ID='" & Quote_Text(Bil_ID) & "'")
        Dim index As Integer

        For index = 0 To DT_List.Rows.Count - 1
            y_half = y_half + 20
            Dim ARRAYY(8) As String
            ARRAYY(1) = CDbl(DT_List.Rows(index)("BilS_Qty_Out")).ToString("#,##0")
            ARRAYY(2) = DT_List.Rows(index)("P_Name").ToString
            ARRAYY(5) = CDbl(DT_List.Rows(index)("BilS_PriceS")).ToString("#,##0.00")
            FormatString_mini_TH(e.Graphics, ARRAYY(1), lr(1), y_half, StringAlignment.Near)
            FormatString_mini_TH(e.Graphics, ARRAYY(2), lr(2), y_half, StringAlignment.Near)
            FormatString_mini_TH(e.Graphics, ARRAYY(5), lr(8), y_half, StringAlignment.Far)
        Next
        Dim y_FOOT As Integer = y_half + 25 ' จัดตำเเหน่ง Text ส่วนราคารวมตอนท้าย
        e.Graphics.DrawLine(Pens.Black, lr(1), y_FOOT, 285, y_FOOT)
        ' Footer labels are right-aligned at lr(6) and values at lr(8); the totals come from the
        ' bill row rather than from adding up the item lines.
        FormatString_mini_TH(e.Graphics, "รวม", lr(6), y_FOOT, StringAlignment.Far)
        FormatString_mini_TH(e.Graphics, CDbl(DT.Rows(0)("Bil_T_PriceS")).ToString("#,##0.00").ToString & "", lr(8), y_FOOT, StringAlignment.Far)
        y_FOOT = y_FOOT + 20
        FormatString_mini_TH(e.Graphics, "ส่วนลด   ", lr(6), y_FOOT, StringAlignment.Far)
        FormatString_mini_TH(e.Graphics, CDbl(DT.Rows(0)("Bil_Discount")).ToString("#,##0.00").ToString & "", lr(8), y_FOOT, StringAlignment.Far)
        y_FOOT = y_FOOT + 20
        FormatString_mini_TH(e.Graphics, "รวมสุทธิ", lr(6), y_FOOT, StringAlignment.Far)
        FormatString_14_Bold(e.Graphics, CDbl(DT.Rows(0)("Bil_T_PriceSNext_Vat")).ToString("#,##0.00").ToString & "", lr(8), y_FOOT, StringAlignment.Far)
        y_FOOT = y_FOOT + 30
        FormatString_mini_TH(e.Graphics, "*** ขอบคุณที่ใช้บริการ ***", lr(4), y_FOOT, StringAlignment.Center)
        printFont14Bold.Dispose()
        printFont14.Dispose()
        printFont13.Dispose()
    End Sub
#End Region
#Region "Export to Excel"
    ''' <summary>
    ''' Export runs only when the dialog returns OK, and Export_To_Excel reads the chosen path from
    ''' SaveFileDialog1.FileName.
    ''' </summary>
    Private Sub Btn_Export_Excel_Click(sender As Object, e As EventArgs) Handles Btn_Export_Excel.Click
        SaveFileDialog1.Title = "Save Excel File"
        SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Call Export_To_Excel()
        End If
    End Sub
    ''' <summary>
    ''' Builds a new workbook, writes the column headers on row 1 and every ListView item from row
    ''' 2, totals row included, then saves to the chosen path and releases the sheet, the workbook
    ''' and the application in that order.
    ''' </summary>
    Private Sub Export_To_Excel()
        Dim xlsapp As Microsoft.Office.Interop.Excel.Application = Nothing
        Dim xlsbooksource As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim xlssheetsource As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            SaveFileDialog1.Title = "Save Excel File"
            SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx|Excel Files (*.xls)|*.xls"
            ' An empty FileName leaves before Excel is started.
            If SaveFileDialog1.FileName = "" Then
                Exit Sub
            Else
                Cursor.Current = Cursors.WaitCursor
                'Declare Cursors Waiting
                xlsapp = New Microsoft.Office.Interop.Excel.Application
                xlsapp.Workbooks.Add()
                xlsbooksource = xlsapp.ActiveWorkbook
                xlssheetsource = CType(xlsbooksource.ActiveSheet(), Microsoft.Office.Interop.Excel.Worksheet)

                Dim Nrow As Integer = 1 ' declare variable row  = 1
                Dim Ncol As Integer = 1 'declare variable column 1
                'Export Colum head 
                For I = 0 To ListView1.Columns.Count - 1
                    ' Header text goes to row 1, one column per ListView column, in display order.
                    xlssheetsource.Cells(1, Ncol) = ListView1.Columns(I).Text.ToString
                    Ncol += 1
                Next
                Dim Row As Integer
                'Export Colum body 
                For Row = 0 To ListView1.Items.Count - 1
                    ' An error inside a row skips that row's remaining cells and moves on to the
                    ' next row.
                    Try
                        xlssheetsource.Cells(Row + 2, 1) = ListView1.Items(Row).Text.ToString
                        xlssheetsource.Cells(Row + 2, 2) = ListView1.Items(Row).SubItems(1).Text
                        xlssheetsource.Cells(Row + 2, 3) = ListView1.Items(Row).SubItems(2).Text
                        xlssheetsource.Cells(Row + 2, 4) = ListView1.Items(Row).SubItems(3).Text
                        xlssheetsource.Cells(Row + 2, 5) = ListView1.Items(Row).SubItems(4).Text
                        xlssheetsource.Cells(Row + 2, 6) = ListView1.Items(Row).SubItems(5).Text
                        xlssheetsource.Cells(Row + 2, 7) = ListView1.Items(Row).SubItems(6).Text
                        xlssheetsource.Cells(Row + 2, 8) = ListView1.Items(Row).SubItems(7).Text
                        xlssheetsource.Cells(Row + 2, 9) = ListView1.Items(Row).SubItems(8).Text
                        xlssheetsource.Cells(Row + 2, 10) = ListView1.Items(Row).SubItems(9).Text
                        xlssheetsource.Cells(Row + 2, 11) = ListView1.Items(Row).SubItems(10).Text
                        xlssheetsource.Cells(Row + 2, 12) = ListView1.Items(Row).SubItems(11).Text
                        xlssheetsource.Cells(Row + 2, 13) = ListView1.Items(Row).SubItems(12).Text
                        xlssheetsource.Cells(Row + 2, 14) = ListView1.Items(Row).SubItems(13).Text
                        xlssheetsource.Cells(Row + 2, 15) = ListView1.Items(Row).SubItems(14).Text
                        xlssheetsource.Cells(Row + 2, 16) = ListView1.Items(Row).SubItems(15).Text
                        xlssheetsource.Cells(Row + 2, 17) = ListView1.Items(Row).SubItems(16).Text
                        xlssheetsource.Cells(Row + 2, 18) = ListView1.Items(Row).SubItems(17).Text
                    Catch ex As Exception
                    End Try
                Next
                xlsbooksource.SaveAs(SaveFileDialog1.FileName)
                xlsapp.Workbooks.Close()
                xlsapp.Quit()
                ' Release memory
                releaseObject(xlssheetsource)
                releaseObject(xlsbooksource)
                releaseObject(xlsapp)
                Cursor.Current = Cursors.Default
                M_cd.msg_ok("ระบบได้ Export to Excel  ส่งออกสำเร็จ " & vbCrLf & "( " & SaveFileDialog1.FileName & " )", "สำเร็จ")
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' Quit_Excel receives whichever objects were created, any of which may still be
            ' Nothing, together with releaseObject to free them.
            Quit_Excel(xlsapp, xlsbooksource, xlssheetsource, AddressOf releaseObject)
            M_cd.msg_confirm("ผิดพลาด " & ex.Message.ToString, "แจ้งเตือน")
        End Try
    End Sub
    ''' <summary>
    ''' Releases the COM reference, and Finally forces a garbage collection whether or not the
    ''' release threw, so each call runs a full collection.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub
#End Region
End Class
