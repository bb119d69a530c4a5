''' <summary>
''' Form that lists product-transfer bill lines between a date range, grouped per destination shop,
''' bill, product and price, and can show the serial numbers of a selected line. Load reads the
''' logged-in user's Chk_12 and Chk_15 flags, fills the shop combo box and selects the user's own
''' shop. Search_Data builds the SQL, fills ListView1, stripes it and appends a totals row. The
''' flags decide whether the shop can be changed and whether price columns show. Selecting a row
''' while Check_Serial_Show is checked fills ListView2 with that line's serial numbers.
''' </summary>
Public Class frm_Tranfer_Detail2
    ''' <summary>
    ''' "1" lets the user pick any destination shop; any other value locks the combo box to the
    ''' user's own shop.
    ''' </summary>
    Dim Chk_12 As String
    ''' <summary>
    ''' "1" shows the unit price and line total columns (8 and 9); any other value hides them by
    ''' zero width and fills them with 0.
    ''' </summary>
    Dim Chk_15 As String
    ''' <summary>
    ''' Set before a search started from Activated and cleared at the end of Search_Data, so
    ''' activations that arrive while a search is still running are ignored.
    ''' </summary>
    Dim LoadErrorShown As Boolean = False

    Private Sub frm_Tranfer_Detail2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon

        M_cd.Sql = "select * from tb_User_Account where Username='" & Replace(Frm_main.Lbl_Username.Text, "'", "''") & "'"
        Dim tb As DataTable = M_cd.cmd_excuteTeDataTable
        ' Needs at least one account row for the logged-in username; Rows(0) throws on an empty
        ' table.
        Me.Chk_12 = tb.Rows(0)("Chk_12").ToString
        Me.Chk_15 = tb.Rows(0)("Chk_15").ToString

        If Chk_12 = "1" Then
            Txt_Shop_Name.Enabled = True
        Else
            Txt_Shop_Name.Enabled = False
        End If

        If Chk_15 = "1" Then
            ' A width of 0 in the else branch hides these columns without removing them, so the
            ' sub-item indexes stay fixed.
            ListView1.Columns(8).Width = 100
            ListView1.Columns(9).Width = 120
        Else
            ListView1.Columns(8).Width = 0
            ListView1.Columns(9).Width = 0
        End If

        M_cd.Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Shop_Name)
        ' This extra entry is added after the sorted shop names, so it is always last; Search_Data
        ' drops the shop filter when the box text equals it.
        Txt_Shop_Name.Items.Add("ทั้งหมด")

        ' Preselects the shop whose ID is on the main form, which is the only choice when Chk_12
        ' is not "1".
        M_cd.Sql = "select * from tb_Shop Where Shop_ID='" & Replace(Frm_main.Lbl_ShopID.Text, "'", "''") & "'"
        Dim dt_S As DataTable = M_cd.cmd_excuteTeDataTable
        Txt_Shop_Name.Text = dt_S.Rows(0)("shop_Name").ToString
    End Sub

    Private Sub frm_Tranfer_Detail2_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' If Search_Data throws, the flag stays True and later activations no longer refresh the
        ' list.
        If LoadErrorShown Then Exit Sub
        LoadErrorShown = True
        Search_Data()
    End Sub

    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        M_cd.Sql = "select Shop_ID from tb_Shop where Shop_Name='" & Replace(CStr(Txt_Shop_Name.SelectedItem), "'", "''") & "'"
        ' The label shows the selected shop's ID after the fixed prefix, then the list is
        ' refreshed for that shop.
        Lbl_Shop.Text = "ร้าน(ปลายทาง) " & M_cd.cmd_excuteScalar
        Search_Data()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    Private Sub txt_Search_Bil_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    ''' <summary>
    ''' Both date pickers go through GetdateStart; their results fill {0} and {1} of the BETWEEN
    ''' clause, and the cleaned search text fills every {2}.
    ''' </summary>
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        Dim D1 As String = GetdateStart(DateTimePicker1.Value)
        Dim D2 As String = GetdateStart(DateTimePicker2.Value)
        Dim T_Search = CleanTextinput(Me.txt_Search.Text)
        Dim Shop = CleanTextinput(Txt_Shop_Name.Text)
        Dim Sql As String = "
            SELECT 
                T4.Shop_Name, 
                T1.Bil_Date, 
                FORMAT(T1.Bil_Date,'dd MMM yyyy','TH') AS Bil_DateTH,
                T3.P_Bran, T3.P_GrName, T3.P_Name, T3.P_Detail, T3.P_Unit, 
                T1.Bil_ID, T2.BilS_Prd_ID, 
                SUM(T2.BilS_Qty) AS T_BilS_Qty, 
                T2.BilS_PriceC, 
                T1.Bil_Status
            FROM 
                TB_Bil_Tranfer T1
            INNER JOIN 
                TB_Bil_Tranfer_Sub T2 ON T1.Bil_ID = T2.BilS_ID
            INNER JOIN 
                TB_Product T3 ON T2.BilS_Prd_ID = T3.P_ID
            INNER JOIN 
                tb_Shop T4 ON T1.Bil_Shop_ID2 = T4.Shop_ID
            WHERE 
                T1.Bil_Date BETWEEN '{0}' AND '{1}'"

        Dim Sql2 As String = "
                AND (
                    T3.P_Name LIKE '%{2}%' 
                    OR T3.P_ID LIKE '%{2}%' 
                    OR T1.Bil_ID LIKE '%{2}%'
                )"
        Dim Sql3 As String = ""
        ' Comparing against the appended entry means choosing it lists transfers to every shop.
        If Shop <> "ทั้งหมด" Then
            Sql3 = " AND T4.Shop_Name = '" & Shop & "'"
        End If

        Dim Sql4 As String = "
            GROUP BY 
                T4.Shop_Name, T1.Bil_Date, FORMAT(T1.Bil_Date,'dd MMM yyyy','TH'),
                T3.P_Bran, T3.P_GrName, T3.P_Name, T3.P_Detail, T3.P_Unit,
                T1.Bil_ID, T2.BilS_Prd_ID, T2.BilS_PriceC, T1.Bil_Status
            ORDER BY 
                T4.Shop_Name, T1.Bil_Date, Bil_ID, T3.P_Name ASC"

        ' All four parts are joined before formatting, so the {2} placeholders in Sql2 are
        ' replaced by the search text.
        M_cd.Sql = String.Format(Sql & Sql2 & Sql3 & Sql4, D1, D2, T_Search)

        Dim tb As DataTable = M_cd.cmd_excuteTeDataTable
        ' ListView2 is cleared too, because its serial rows belong to a line that may no longer be
        ' listed.
        ListView1.Items.Clear()
        ListView2.Items.Clear()
        For I As Integer = 0 To tb.Rows.Count - 1
            Dim subItems(10) As String
            ' Gives a 1-based running row number, e.g. "1" for the first row, because the list was
            ' just cleared.
            subItems(0) = ListView1.Items.Count + 1
            subItems(1) = tb.Rows(I)("Bil_DateTH").ToString
            subItems(2) = tb.Rows(I)("Shop_Name").ToString
            subItems(3) = tb.Rows(I)("Bil_ID").ToString
            subItems(4) = tb.Rows(I)("BilS_Prd_ID").ToString
            subItems(5) = tb.Rows(I)("P_Name").ToString
            ' The grouped quantity sum, e.g. 1234 becomes "1,234".
            subItems(6) = CDbl(tb.Rows(I)("T_BilS_Qty")).ToString("#,##0")
            subItems(7) = tb.Rows(I)("P_Unit").ToString

            If Chk_15 = "1" Then
                ListView1.Columns(8).Width = 100
                ListView1.Columns(9).Width = 120
                subItems(8) = CDbl(tb.Rows(I)("BilS_PriceC")).ToString("#,##0.00")
                ' Line total is unit price times summed quantity, e.g. 12.50 × 4 gives "50.00".
                subItems(9) = (CDbl(tb.Rows(I)("BilS_PriceC")) * CDbl(tb.Rows(I)("T_BilS_Qty"))).ToString("#,##0.00")
            Else
                ListView1.Columns(8).Width = 0
                ListView1.Columns(9).Width = 0
                subItems(8) = 0
                subItems(9) = 0
            End If

            subItems(10) = tb.Rows(I)("Bil_Status").ToString
            Dim lvi As New ListViewItem(subItems)
            ListView1.Items.Add(lvi)
            ListView1.Items(I).UseItemStyleForSubItems = False
            If tb.Rows(I)("Bil_Status").ToString = "โอนสินค้า" Then
                ListView1.Items(I).SubItems(10).ForeColor = Color.Red
            Else
                ListView1.Items(I).SubItems(10).ForeColor = Color.Blue
            End If
        Next

        For I As Integer = 0 To ListView1.Items.Count - 2 Step 2
            For II As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(I).SubItems(II).BackColor = Color.White
            Next
            For III As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(I + 1).SubItems(III).BackColor = Color.LightYellow
            Next
        Next


        ' Totals are taken from the displayed text in columns 6 and 9, which holds 0 on every row
        ' when Chk_15 is not "1".
        Dim Sum1 As Double = M_listview.Sum_Column_Currency(Me.ListView1, 6)
        Dim Sum2 As Double = M_listview.Sum_Column_Currency(Me.ListView1, 9)

        ' Only the label, quantity and line-total cells are filled; the other sub-items stay
        ' empty.
        Dim subItems2(10) As String
        subItems2(5) = "ยอดรวม "
        subItems2(6) = Sum1.ToString("#,##0")
        subItems2(9) = Sum2.ToString("#,##0.00")
        Dim lvi2 As New ListViewItem(subItems2)
        ListView1.Items.Add(lvi2)
        For I As Integer = 0 To ListView1.Columns.Count - 1
            lvi2.SubItems(I).BackColor = Color.LightGray
        Next
        LoadErrorShown = False

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Check_Serial_Show_CheckedChanged(sender As Object, e As EventArgs) Handles Check_Serial_Show.CheckedChanged
        If Check_Serial_Show.Checked = True Then
            Me.GroupControl2.Visible = True
        Else
            Me.GroupControl2.Visible = False
        End If
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        ' Serials are looked up only while the serial panel is enabled; otherwise selection
        ' changes do nothing.
        If Check_Serial_Show.Checked = True Then
            Try
                Cursor.Current = Cursors.WaitCursor
                If Me.ListView1.SelectedItems.Count > 0 Then
                    ' Uses the focused item's index to read shop, bill, product ID and name from
                    ' columns 2 to 5. For the totals row these cells are empty, so no rows match
                    ' and ListView2 ends up cleared.
                    Dim TitleNum As Integer = ListView1.FocusedItem.Index
                    Dim Shop_Name_Send As String = ListView1.Items(TitleNum).SubItems(2).Text
                    Dim Bil_ID_Send As String = ListView1.Items(TitleNum).SubItems(3).Text
                    Dim P_ID As String = ListView1.Items(TitleNum).SubItems(4).Text
                    Dim P_Name As String = ListView1.Items(TitleNum).SubItems(5).Text
                    ' Returns serial rows only for products of the serial-stock type, ordered by
                    ' serial number, for the same shop name, bill and product as the clicked line.
                    Dim SqlTelT As String = "select T1.* , T2.Shop_Name, T3.P_Type from TB_BilS_in_Out T1 inner join tb_Shop T2 ON T1.BilS_Shop_ID=T2.Shop_ID inner join TB_Product T3 ON T1.BilS_Prd_ID=T3.P_ID Where T2.Shop_Name='" + Replace(Shop_Name_Send, "'", "''") + "' AND T1.BilS_ID='" & Replace(Bil_ID_Send, "'", "''") & "' AND T1.BilS_Prd_ID='" & Replace(P_ID, "'", "''") & "' AND T3.P_Type='สต็อกซีเรียลนัมเบอร์' ORDER BY T1.BilS_SN ASC"
                    M_cd.Sql = SqlTelT
                    Dim tb As DataTable = M_cd.cmd_excuteTeDataTable
                    ListView2.Items.Clear()
                    If tb.Rows.Count > 0 Then
                        For I As Integer = 0 To tb.Rows.Count - 1
                            Dim subItems(3) As String
                            subItems(0) = ListView2.Items.Count + 1
                            subItems(1) = tb.Rows(I)("BilS_Prd_ID").ToString
                            subItems(2) = P_Name.ToString
                            subItems(3) = tb.Rows(I)("BilS_SN").ToString
                            Dim lvi As New ListViewItem(subItems)
                            ListView2.Items.Add(lvi)
                        Next
                        ' Uses the same pairwise striping as ListView1, leaving a final odd row in
                        ' its default colour.
                        For I As Integer = 0 To ListView2.Items.Count - 2 Step 2
                            For II As Integer = 0 To ListView2.Columns.Count - 1
                                ListView2.Items(I).SubItems(II).BackColor = Color.White
                            Next
                            For III As Integer = 0 To ListView2.Columns.Count - 1
                                ListView2.Items(I + 1).SubItems(III).BackColor = Color.LightYellow
                            Next
                        Next
                    End If

                    Cursor.Current = Cursors.Default
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub


End Class
