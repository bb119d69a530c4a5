''' <summary>
''' Shows a report of stock transfer bills for a date range, with one row per bill, product and unit
''' cost and the quantities summed, optionally limited to one source shop, and can show the serial
''' numbers of a selected row. On load, the logged-in user's account row sets two permissions:
''' whether another shop may be picked, and whether cost columns are shown. The second is kept in
''' Chk_15 and reread by Search_Data for every row. Search_Data rebuilds the SQL from the date
''' pickers, the search box and the shop combo, refills ListView1 and appends a gray total row. It
''' runs on activation, on a shop change, from the search button and on Enter. While the serial box
''' is ticked, selecting a row queries that row's shop, bill and product to fill ListView2.
''' </summary>
Public Class frm_Tranfer_Detail
    Private Chk_12 As String
    Private Chk_15 As String
    ''' <summary>
    ''' Set just before an activation-triggered search and cleared at the end of Search_Data, so an
    ''' Activated event raised while a search is still running is ignored, but each later activation
    ''' searches again.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False
    Private Sub frm_Tranfer_Detail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Icon = My.Resources.Home_icon

        M_cd.Sql = "select * from tb_User_Account where Username='" + Frm_main.Lbl_Username.Text.Replace("'", "''") + "'"
        Dim Dt_UserAccount As DataTable = M_cd.cmd_excuteTeDataTable
        ' Rows(0) requires the logged-in username to exist in tb_User_Account; the flags compare
        ' as the text "1".
        Chk_12 = Dt_UserAccount.Rows(0)("Chk_12").ToString
        Chk_15 = Dt_UserAccount.Rows(0)("Chk_15").ToString

        If Chk_12 = "1" Then
            ' Without this permission the combo stays locked on the user's own shop, set at the
            ' end of Load.
            Txt_Shop_Name.Enabled = True
        Else
            Txt_Shop_Name.Enabled = False
        End If
        If Chk_15 = "1" Then
            ' A width of 0 hides the cost and total-cost columns rather than removing them, so the
            ' sub-item indexes used by Search_Data stay the same.
            ListView1.Columns(8).Width = 100 'ต้นทุน
            ListView1.Columns(9).Width = 120 'รวมต้นทุน
        Else
            ListView1.Columns(8).Width = 0
            ListView1.Columns(9).Width = 0
        End If
        'ชื่อร้าน
        M_cd.Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Shop_Name)
        ' Added after the shop names, so it is the last entry; Search_Data treats this text as "no
        ' shop filter".
        Txt_Shop_Name.Items.Add("ทั้งหมด")

        'ของ User ที่ Login
        M_cd.Sql = "select * from tb_Shop Where Shop_ID='" + Frm_main.Lbl_ShopID.Text.Replace("'", "''") + "'"
        Dim Dt_Shopname As DataTable = M_cd.cmd_excuteTeDataTable
        'End Shop ID
        Txt_Shop_Name.Text = Dt_Shopname.Rows(0)("shop_Name").ToString
    End Sub

    Private Sub frm_Tranfer_Detail_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Search_Data()
    End Sub

    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        M_cd.Sql = "select Shop_ID from tb_Shop where Shop_Name='" & Replace(CStr(Txt_Shop_Name.SelectedItem), "'", "''") & "'"
        Lbl_Shop.Text = "ชื่อร้าน(ต้นทาง) " & M_cd.cmd_excuteScalar

        Search_Data()
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub
    Private Sub txt_Search_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor

        ' Date *******************************************************************
        Dim DateStart As String = M_gn.GetdateStart(DateTimePicker1.Value)
        Dim DateEnd As String = M_gn.GetdateStart(DateTimePicker2.Value)
        Dim Txt_Search_Master = M_gn.CleanTextinput(txt_Search.Text)

        ' Each OR branch repeats the date range and matches the search text against the product
        ' name, product ID or bill ID. An empty search text gives '%%', which matches every bill
        ' in the range.
        Dim whereCondition As String = $"
    (
        (T1.Bil_Date Between '{DateStart}' AND '{DateEnd}' AND T3.P_Name Like '%{Txt_Search_Master}%')
        OR (T1.Bil_Date Between '{DateStart}' AND '{DateEnd}' AND T3.P_ID Like '%{Txt_Search_Master}%')
        OR (T1.Bil_Date Between '{DateStart}' AND '{DateEnd}' AND T1.Bil_ID Like '%{Txt_Search_Master}%')
    )"


        '  End date**************************************************************
        Dim sql As String = "
    SELECT 
        T4.Shop_Name, 
        T1.Bil_Date, 
        T3.P_Name, 
        FORMAT(T1.Bil_Date,'dd MMM yyyy','TH') AS Bil_DateTH, 
        T3.P_Bran,
        T3.P_GrName,
        T3.P_Detail,
        T3.P_Unit,
        T1.Bil_ID,
        T2.BilS_Prd_ID,
        SUM(T2.BilS_Qty) AS T_BilS_Qty,
        T2.BilS_PriceC,
        T1.Bil_Status
    FROM TB_Bil_Tranfer T1
    INNER JOIN TB_Bil_Tranfer_Sub T2 ON T1.Bil_ID = T2.BilS_ID
    INNER JOIN TB_Product T3 ON T2.BilS_Prd_ID = T3.P_ID
    INNER JOIN tb_Shop T4 ON T1.Bil_Shop_ID1 = T4.Shop_ID
    WHERE {0}
    GROUP BY 
        T4.Shop_Name, 
        T1.Bil_Date, 
        T3.P_Name, 
        FORMAT(T1.Bil_Date,'dd MMM yyyy','TH'), 
        T3.P_Bran,
        T3.P_GrName,
        T3.P_Detail,
        T3.P_Unit,
        T1.Bil_ID,
        T2.BilS_Prd_ID,
        T2.BilS_PriceC,
        T1.Bil_Status
    ORDER BY 
        T4.Shop_Name, 
        T1.Bil_Date, 
        Bil_ID, 
        T3.P_Name ASC"

        ' Replace swaps every closing parenthesis, so each of the three branches and the outer
        ' group get the shop test. For shop A, a branch ends "...Like '%x%' AND T4.Shop_Name =
        ' 'A')".
        If Txt_Shop_Name.Text = "ทั้งหมด" Then
            M_cd.Sql = String.Format(sql, whereCondition)
        Else
            Dim whereShop As String = whereCondition.Replace(")", " AND T4.Shop_Name = '" & Txt_Shop_Name.Text.Replace("'", "''") & "')")
            M_cd.Sql = String.Format(sql, whereShop)
        End If


        Dim Dt As DataTable
        Dt = M_cd.cmd_excuteTeDataTable()
        ListView1.Items.Clear()
        ListView2.Items.Clear()
        For i As Integer = 0 To Dt.Rows.Count - 1
            ' Eleven cells, indexes 0 to 10. Index 0 is a 1-based running number taken from the
            ' count of rows already added.
            Dim itm(10) As String
            itm(0) = ListView1.Items.Count + 1
            itm(1) = Dt.Rows(i).Item("Bil_DateTH").ToString
            itm(2) = Dt.Rows(i).Item("Shop_Name").ToString
            itm(3) = Dt.Rows(i).Item("Bil_ID").ToString
            itm(4) = Dt.Rows(i).Item("BilS_Prd_ID").ToString
            itm(5) = Dt.Rows(i).Item("P_Name").ToString
            ' Sub-lines of the same product on one bill are merged whatever their quantity.
            ' For example, 2 and 3 become one row of 5.
            itm(6) = CDbl(Dt.Rows(i).Item("T_BilS_Qty")).ToString("#,##0")
            itm(7) = Dt.Rows(i).Item("P_Unit").ToString
            'ต้นทุน
            If Chk_15 = "1" Then
                ListView1.Columns(8).Width = 100 'ต้นทุน
                ListView1.Columns(9).Width = 120 'รวมต้นทุน
                ' BilS_PriceC is in the GROUP BY, so the same product on one bill at two different
                ' costs stays as two rows.
                itm(8) = CDbl(Dt.Rows(i).Item("BilS_PriceC")).ToString("#,##0.00")
                ' Line cost is unit cost times the summed quantity, e.g. 12.50 × 4 gives "50.00".
                itm(9) = (CDbl(Dt.Rows(i).Item("BilS_PriceC")) * CDbl(Dt.Rows(i).Item("T_BilS_Qty"))).ToString("#,##0.00")
            Else
                ListView1.Columns(8).Width = 0
                ListView1.Columns(9).Width = 0
                itm(8) = 0
                itm(9) = 0
            End If
            itm(10) = Dt.Rows(i).Item("Bil_Status").ToString
            Dim lvtt As New ListViewItem(itm)
            ListView1.Items.Add(lvtt)
            ' Turned off so that the per-sub-item ForeColor here and the BackColor set below are
            ' actually drawn.
            ListView1.Items(i).UseItemStyleForSubItems = False
            If Dt.Rows(i).Item("Bil_Status").ToString = "โอนสินค้า" Then
                ListView1.Items(i).SubItems(10).ForeColor = Color.Red
            Else
                ListView1.Items(i).SubItems(10).ForeColor = Color.Blue
            End If
        Next
        ' Colors rows in pairs, white then light yellow. With an odd row count, the last data row
        ' keeps its default color. The total row is added afterwards and is not part of this loop.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            For j As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(i).SubItems(j).BackColor = Color.White
            Next
            For j = 0 To ListView1.Columns.Count - 1
                ListView1.Items(i + 1).SubItems(j).BackColor = Color.LightYellow
            Next
        Next

        ' Taken before the total row is added, so the totals cover data rows only. When costs are
        ' hidden, column 9 holds zeros and its total is 0.
        Dim Num_Sum6 As Double = M_listview.Sum_Column_Currency(ListView1, 6)
        Dim Num_Sum9 As Double = M_listview.Sum_Column_Currency(ListView1, 9)
        Dim itmsum(10) As String
        ' The other cells stay unset, so only the label and the two totals show on the gray row.
        itmsum(5) = "ยอดรวม "
        itmsum(6) = Num_Sum6.ToString("#,##0")
        itmsum(9) = Num_Sum9.ToString("#,##0.00")
        Dim lvttsum As New ListViewItem(itmsum)
        ListView1.Items.Add(lvttsum)

        For j As Integer = 0 To ListView1.Columns.Count - 1
            lvttsum.SubItems(j).BackColor = Color.LightGray
        Next
        ' Cleared here so the next activation of the form runs a fresh search.
        LoadErrorShown = False
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Check_Serial_Show_CheckedChanged(sender As Object, e As EventArgs) Handles Check_Serial_Show.CheckedChanged
        If Check_Serial_Show.Checked = True Then
            ' GroupControl2 holds the serial list. While it is hidden, ListView1's selection
            ' handler skips its query.
            GroupControl2.Visible = True
        Else
            GroupControl2.Visible = False
        End If
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        If Check_Serial_Show.Checked = True Then
            Try
                Cursor.Current = Cursors.WaitCursor
                If ListView1.SelectedItems.Count > 0 Then
                    Dim Selected_Item As Integer
                    ' The row index comes from the focused item, which normally matches the
                    ' selected row in a single-select list.
                    Selected_Item = ListView1.FocusedItem.Index
                    Dim Txt_ShopName As String
                    Dim Tranfer_Id As String
                    Dim P_ID As String
                    Dim P_Name As String
                    ' Reads the shop, bill ID, product ID and name from cells 2 to 5, as filled by
                    ' Search_Data.
                    Txt_ShopName = ListView1.Items(Selected_Item).SubItems(2).Text
                    Tranfer_Id = ListView1.Items(Selected_Item).SubItems(3).Text
                    P_ID = ListView1.Items(Selected_Item).SubItems(4).Text
                    P_Name = ListView1.Items(Selected_Item).SubItems(5).Text


                    ' The fixed P_Type value limits results to products stocked by serial number.
                    ' Other product types return no rows, and the list stays empty.
                    M_cd.Sql = "select T1.* , T2.Shop_Name, T3.P_Type from TB_Bil_Tranfer_Sub T1 inner join tb_Shop T2 ON T1.BilS_Shop_ID1=T2.Shop_ID inner join TB_Product T3 ON T1.BilS_Prd_ID=T3.P_ID Where T2.Shop_Name='" + Txt_ShopName.Replace("'", "''") + "' AND T1.BilS_ID='" + Tranfer_Id.Replace("'", "''") + "' AND T1.BilS_Prd_ID='" + P_ID.Replace("'", "''") + "' AND T3.P_Type='สต็อกซีเรียลนัมเบอร์' ORDER BY T1.BilS_SN ASC"
                    Dim Dt_Show_SerialNumber As DataTable = M_cd.cmd_excuteTeDataTable
                    ListView2.Items.Clear()
                    If Dt_Show_SerialNumber.Rows.Count > 0 Then
                        For i As Integer = 0 To Dt_Show_SerialNumber.Rows.Count - 1
                            Dim itm(3) As String
                            itm(0) = ListView2.Items.Count + 1
                            itm(1) = Dt_Show_SerialNumber.Rows(i).Item("BilS_Prd_ID").ToString 'รหัส/บาร์โค้ด
                            itm(2) = P_Name.ToString 'ชื่อสินค้า
                            itm(3) = Dt_Show_SerialNumber.Rows(i).Item("BilS_SN").ToString 'Serial Number
                            Dim lvt As New ListViewItem(itm)
                            ListView2.Items.Add(lvt)
                        Next
                        ' Uses the same white and light yellow pairing as ListView1. An odd last
                        ' row keeps its default color.
                        For i As Integer = 0 To ListView2.Items.Count - 2 Step 2
                            For j As Integer = 0 To ListView2.Columns.Count - 1
                                ListView2.Items(i).SubItems(j).BackColor = Color.White
                            Next
                            For j = 0 To ListView2.Columns.Count - 1
                                ListView2.Items(i + 1).SubItems(j).BackColor = Color.LightYellow
                            Next
                        Next
                    End If
                    Cursor.Current = Cursors.Default
                End If
            Catch ex As Exception
                ' On any error, the partial serial list is cleared and the cursor is restored
                ' before the message is shown.
                ListView2.Items.Clear()
                Cursor.Current = Cursors.Default
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

End Class
