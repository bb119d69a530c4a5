' Lists loan instalments for the current shop in a ListView, filtered by cycle-date range, status
' and a free-text match, and lets the user open a new payment bill, edit an existing one or
' preview its receipt. Search_Data rebuilds the list from SQL and appends a totals row; form load,
' reset, Enter in the search box and status changes all lead into it. Double-clicking a row shows
' the context menu, whose Opening handler enables the three actions from the row's status and bill
' ID and, for editing, the user's Chk_12 flag. The open and edit actions both fill the shared
' Frm_Recive_Money_GU instance and show it modally, while printing builds a Telerik report over an
' SqlDataSource. Every query is placed in M_cd.Sql just before the M_cd call that executes or
' binds it.
Imports Telerik.Reporting

Public Class Frm_Recive_Money_GU_List

    ''' <summary>
    ''' Starts the form on the current month and loads the list at once, so the first view already
    ''' holds this month's instalments.
    ''' </summary>
    Private Sub Frm_Recive_Money_GU_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        Me.Icon = My.Resources.Home_icon

        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today) 'first day of month
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today) 'last day of month

        Call Search_Data()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    ''' <summary>
    ''' Restores the load-time defaults plus the all-statuses choice, then searches; if setting the
    ''' status text changes the selected item, SelectedIndexChanged also runs its own search.
    ''' </summary>
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        txt_Search.Text = ""
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today) 'first day of month
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today) 'last day of month
        Combo_Status.Text = "ทั้งหมด"

        Call Search_Data()
    End Sub

    ''' <summary>
    ''' Swallowing every key keeps the combo text to one of its list items, which matters because
    ''' Search_Data compares that text literally with "ทั้งหมด" and otherwise uses it as an exact
    ''' status value.
    ''' </summary>
    Private Sub ComboBox2_Cycle_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Status.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Each status selection refreshes the list immediately, without pressing Search.
    ''' </summary>
    Private Sub Combo_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status.SelectedIndexChanged
        Call Search_Data()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Enter (character 13) runs the search; marking the key handled keeps it from reaching the
        ' text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds ListView1 from the database: one 19-column row per instalment, then row colouring
    ''' and striping, then a final totals row. Declared Friend, so other code in the assembly can
    ''' call it to refresh the list.
    ''' </summary>
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor

        ' "ทั้งหมด" means no status filter; any other text becomes an exact GFS_Status match in
        ' the second query.
        If Combo_Status.Text = "ทั้งหมด" Then

            ' The WHERE clause is three AND groups joined by OR, each repeating the shop and
            ' cycle-date filters and testing one LIKE (loan ID, product, customer name); since AND
            ' binds tighter than OR, a row must pass shop and date in whichever group it matches.
            ' An empty search box gives LIKE '%%', which matches every non-null value. The left
            ' join keeps instalments with no bill yet, leaving Pay_SlipID null and UserName shown
            ' as '-'. Both range bounds pass through M_gn.GetdateStart.
            M_cd.Sql = String.Format("select Format(TGUR.GF_Date,'dd MMM yyyy','TH')as GF_DateTH, Format(TGURS.GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH, TGUR.GF_ID,TGUR.GF_Product,TCS.CS_Name,TGURS.GFS_Cycle,TGURS.GFS_CycleDate,TGURS.GFS_PriceS,TGURS.GFS_PriceCycle,TGURS.GFS_PriceS_Net,TGURS.GFS_Date_Over,TGURS.GFS_Bath_Chage,TGURS.GFS_Bath_Flo1,TGURS.GFS_TPriceCycle,TGURS.GFS_Status,TGURS.GFS_BilPay_ID,TPY.Pay_SlipID,TGURS.GFS_Remark,ISNULL(TPY.UserName, '-')as UserName from TB_Gumoney TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Gumoney_Sub TGURS ON TGUR.GF_ID=TGURS.GFS_ID Left join TB_Bil_Pay TPY ON TGURS.GFS_BilPay_ID=TPY.Pay_Bil_ID Where TGURS.Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND TGURS.GFS_CycleDate Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND TGUR.GF_ID like '%" & txt_Search.Text.Replace("'", "''") & "%' OR TGURS.Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND TGURS.GFS_CycleDate Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND TGUR.GF_Product like '%" & txt_Search.Text.Replace("'", "''") & "%' OR TGURS.Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND TGURS.GFS_CycleDate Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND TCS.CS_Name like '%" & txt_Search.Text.Replace("'", "''") & "%' ORDER BY TGUR.GF_ID,TGURS.GFS_CycleDate ASC")
        Else
            ' Same query with a GFS_Status equality added to each of the three OR groups, so the
            ' status filter holds whichever text column matched.
            M_cd.Sql = String.Format("select Format(TGUR.GF_Date,'dd MMM yyyy','TH')as GF_DateTH, Format(TGURS.GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH, TGUR.GF_ID,TGUR.GF_Product,TCS.CS_Name,TGURS.GFS_Cycle,TGURS.GFS_CycleDate,TGURS.GFS_PriceS,TGURS.GFS_PriceCycle,TGURS.GFS_PriceS_Net,TGURS.GFS_Date_Over,TGURS.GFS_Bath_Chage,TGURS.GFS_Bath_Flo1,TGURS.GFS_TPriceCycle,TGURS.GFS_Status,TGURS.GFS_BilPay_ID,TPY.Pay_SlipID,TGURS.GFS_Remark,ISNULL(TPY.UserName, '-')as UserName from TB_Gumoney TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Gumoney_Sub TGURS ON TGUR.GF_ID=TGURS.GFS_ID Left join TB_Bil_Pay TPY ON TGURS.GFS_BilPay_ID=TPY.Pay_Bil_ID where TGURS.Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND TGURS.GFS_Status='" & SqlText(Combo_Status.Text) & "' AND TGURS.GFS_CycleDate Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND TGUR.GF_ID like '%" & txt_Search.Text.Replace("'", "''") & "%' OR TGURS.Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND TGURS.GFS_Status='" & SqlText(Combo_Status.Text) & "' AND TGURS.GFS_CycleDate Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND TGUR.GF_Product like '%" & txt_Search.Text.Replace("'", "''") & "%' OR TGURS.Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND TGURS.GFS_Status='" & SqlText(Combo_Status.Text) & "' AND TGURS.GFS_CycleDate Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND TCS.CS_Name like '%" & txt_Search.Text.Replace("'", "''") & "%' ORDER BY TGUR.GF_ID,TGURS.GFS_CycleDate ASC")
        End If

        ' Rows come ordered by loan ID and then cycle date, so each loan's instalments sit
        ' together in date order.
        Dim Dt As DataTable = M_cd.cmd_excuteTeDataTable()

        ' Clearing first makes each new item's index equal the DataTable row index i, which the
        ' colouring code inside the loop relies on.
        ListView1.Items.Clear() ' ลบรายการในตาราง ListView 

        Dim Sum_Column_Currency8 As Double
        Dim Sum_Column_Currency9 As Double
        Dim Sum_Column_Currency10 As Double
        Dim Sum_Column_Currency11 As Double

        ' On an empty result the loop body never runs and only the totals row is added.
        For i As Integer = 0 To Dt.Rows.Count - 1
            ' s(18) gives indexes 0 to 18, i.e. 19 cells; other handlers read sub-items back by
            ' these positions (2 loan ID, 14 status, 15 bill ID).
            Dim s(18) As String
            ' Running number starting at 1, taken from the item count before this row is added.
            s(0) = ListView1.Items.Count + 1
            s(1) = Dt.Rows(i)("GF_DateTH").ToString
            s(2) = Dt.Rows(i)("GF_ID").ToString
            s(3) = Dt.Rows(i)("GF_Product").ToString
            s(4) = Dt.Rows(i)("CS_Name").ToString
            s(5) = Dt.Rows(i)("GFS_Cycle").ToString
            s(6) = Dt.Rows(i)("GFS_CycleDateTH").ToString
            ' CDbl needs these money and day columns to hold numbers; a DBNull raises an
            ' InvalidCastException and stops the refresh. Values show with group separators, e.g.
            ' 12345.5 becomes "12,345.50" in an invariant-style culture; the overdue-days column
            ' 10 drops the decimals.
            s(7) = CDbl(Dt.Rows(i)("GFS_PriceS")).ToString("#,##0.00")
            s(8) = CDbl(Dt.Rows(i)("GFS_PriceCycle")).ToString("#,##0.00")
            s(9) = CDbl(Dt.Rows(i)("GFS_PriceS_Net")).ToString("#,##0.00")
            s(10) = CDbl(Dt.Rows(i)("GFS_Date_Over")).ToString("#,##0")
            s(11) = CDbl(Dt.Rows(i)("GFS_Bath_Chage")).ToString("#,##0.00")
            s(12) = CDbl(Dt.Rows(i)("GFS_Bath_Flo1")).ToString("#,##0.00")
            s(13) = CDbl(Dt.Rows(i)("GFS_TPriceCycle")).ToString("#,##0.00")
            s(14) = Dt.Rows(i)("GFS_Status").ToString
            ' DBNull.ToString yields an empty string, so an instalment without a bill or slip
            ' shows blank cells here.
            s(15) = Dt.Rows(i)("GFS_BilPay_ID").ToString
            s(16) = Dt.Rows(i)("Pay_SlipID").ToString
            s(17) = Dt.Rows(i)("GFS_Remark").ToString
            s(18) = Dt.Rows(i)("UserName").ToString
            Dim lvi As New ListViewItem(s)
            ListView1.Items.Add(lvi)

            'สีแถว
            ListView1.Items(i).UseItemStyleForSubItems = False
            ' With UseItemStyleForSubItems turned off just above, each sub-item keeps its own
            ' ForeColor and BackColor; column 8 (GFS_PriceCycle) starts blue, and the status
            ' checks below may recolour the whole row over it.
            ListView1.Items(i).SubItems(8).ForeColor = Color.Blue

            ' Paid rows turn fully green and "รับสภาพหนี้" rows fully red; every other status
            ' keeps black text with blue in column 8.
            If ListView1.Items(i).SubItems(14).Text = "ชำระแล้ว" Then
                For colIndex As Integer = 0 To ListView1.Columns.Count - 1
                    ListView1.Items(i).SubItems(colIndex).ForeColor = Color.Green
                Next
            ElseIf ListView1.Items(i).SubItems(14).Text = "รับสภาพหนี้" Then
                For colIndex As Integer = 0 To ListView1.Columns.Count - 1
                    ListView1.Items(i).SubItems(colIndex).ForeColor = Color.Red
                Next
            End If

        Next

        'สีคนละแถว
        For i = 0 To ListView1.Items.Count - 2 Step 2
            ' Runs before the totals row exists, painting pairs of data rows white and light
            ' yellow. Stopping at Count - 2 keeps i + 1 in range; with an odd count the last data
            ' row keeps its default background. Example: 5 rows give i = 0 and 2, so rows 0 and 2
            ' are white, 1 and 3 yellow, row 4 untouched.
            For p As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(i).SubItems(p).BackColor = Color.White
            Next

            For p As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(i + 1).SubItems(p).BackColor = Color.LightYellow
            Next
        Next

        ' Totals are taken while the list still holds only data rows, so the totals row never
        ' counts itself. The variable suffixes do not match the columns: Sum_Column_Currency10
        ' holds column 11, Sum_Column_Currency11 column 12 and Sum_Column_Currency9 column 13.
        Sum_Column_Currency8 = M_listview.Sum_Column_Currency(ListView1, 8)
        Sum_Column_Currency10 = M_listview.Sum_Column_Currency(ListView1, 11)
        Sum_Column_Currency11 = M_listview.Sum_Column_Currency(ListView1, 12)
        Sum_Column_Currency9 = M_listview.Sum_Column_Currency(ListView1, 13)

        ' Only cells 7, 8, 11, 12 and 13 are filled; the others stay Nothing and show empty. An
        ' empty column 15 is what makes the Opening handler disable every action for this row.
        Dim Sum_Column(18) As String
        Sum_Column(7) = "ยอดรวม "

        Sum_Column(8) = Sum_Column_Currency8.ToString("#,##0.00")

        Sum_Column(11) = Sum_Column_Currency10.ToString("#,##0.00")
        Sum_Column(12) = Sum_Column_Currency11.ToString("#,##0.00")

        Sum_Column(13) = Sum_Column_Currency9.ToString("#,##0.00")

        ' Added after colouring and striping, so this row keeps the ListView's default style.
        Dim lvi_16 As New ListViewItem(Sum_Column)
        ListView1.Items.Add(lvi_16) ' เพิ่มรายการ
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shows the menu and then moves it to the pointer; MousePosition is in screen coordinates, as
    ''' Location expects for a context menu.
    ''' </summary>
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        ContextMenuStrip1.Show()
        ContextMenuStrip1.Location = New Point(MousePosition.X, MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Decides which actions are enabled each time the menu opens, from the focused row's status
    ''' (column 14) and bill ID (column 15). A bill ID of "-" means no bill has been issued yet; an
    ''' empty one, as on the totals row, disables all three.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        If ListView1.SelectedItems.Count > 0 Then
            ' The row acted on is the focused item, while the guard above only checks that
            ' something is selected.
            Dim Position As Integer = ListView1.FocusedItem.Index

            Dim Status = ListView1.Items(Position).SubItems(14).Text
            Dim Pay_Bill_ID = ListView1.Items(Position).SubItems(15).Text

            If Pay_Bill_ID <> "" Then
                ' Unpaid with no bill: only opening a new bill applies, since there is nothing to
                ' edit or reprint.
                If Status = "ค้างชำระ" And Pay_Bill_ID = "-" Then

                    Btn_Open_Bill.Enabled = True 'เปิดบิล
                    Btn_Edit.Enabled = False ' แก้ใข
                    Btn_Print_Preview.Enabled = False 'reprint พิมพ์บิล

                ElseIf Status = "ชำระแล้ว" And Pay_Bill_ID <> "-" Then

                    ' Paid with a bill: reprinting is allowed, and editing depends on the user's
                    ' Chk_12 flag read below.
                    Btn_Open_Bill.Enabled = False 'เปิดบิล

                    Btn_Print_Preview.Enabled = True 'reprint พิมพ์บิล

                    ' Reads the logged-in user's account row for this shop; Rows(0) means the row
                    ' must exist, and Chk_12 equal to "1" enables editing.
                    M_cd.Sql = "select * from tb_User_Account Where Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND Username='" & SqlText(Frm_main.Lbl_Username.Text) & "'"
                    Dim Dtb As DataTable = M_cd.cmd_excuteTeDataTable

                    If Dtb.Rows(0).Item("Chk_12") = "1" Then

                        Btn_Edit.Enabled = True 'แก้ใข

                    Else
                        Btn_Edit.Enabled = False
                    End If

                ElseIf Status = "ปิดงวด" And Pay_Bill_ID <> "-" Or Status = "ค้างชำระ" And Pay_Bill_ID <> "-" Then

                    ' This branch is reached for closed or unpaid instalments that already carry a
                    ' bill ID, because And binds tighter than Or in the condition above. Any other
                    ' status with a bill ID disables every action.
                    Btn_Open_Bill.Enabled = False 'เปิดบิล
                    ' Instalments on a bill that are closed or still unpaid can be neither
                    ' reopened nor reprinted here, but editing still follows the Chk_12 flag.
                    Btn_Print_Preview.Enabled = False 'reprint พิมพ์บิล

                    M_cd.Sql = "select * from tb_User_Account Where Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND Username='" & SqlText(Frm_main.Lbl_Username.Text) & "'"
                    Dim Dtb As DataTable = M_cd.cmd_excuteTeDataTable

                    If Dtb.Rows(0).Item("Chk_12") = "1" Then

                        Btn_Edit.Enabled = True 'แก้ใข

                    Else
                        Btn_Edit.Enabled = False
                    End If

                Else
                    Btn_Open_Bill.Enabled = False 'เปิดบิล
                    Btn_Edit.Enabled = False 'แก้ใข
                    Btn_Print_Preview.Enabled = False 'reprint พิมพ์บิล
                End If
            Else
                Btn_Open_Bill.Enabled = False 'เปิดบิล
                Btn_Edit.Enabled = False 'แก้ใข
                Btn_Print_Preview.Enabled = False 'reprint พิมพ์บิล
            End If
        Else
            Btn_Open_Bill.Enabled = False 'เปิดบิล
            Btn_Edit.Enabled = False 'แก้ใข
            Btn_Print_Preview.Enabled = False 'reprint พิมพ์บิล

        End If
    End Sub

    ''' <summary>
    ''' Prepares the shared Frm_Recive_Money_GU for a new payment on the chosen loan: header from
    ''' the loan record, a grid of all its unpaid instalments, the cashier list, a fresh bill ID and
    ''' the bank-book name, then shows it modally. The row's status is not checked here; the Opening
    ''' handler enables this action only for unpaid rows whose bill ID is "-".
    ''' </summary>
    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bill.Click

        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim Position As Integer = ListView1.FocusedItem.Index

            Dim GF_ID = ListView1.Items(Position).SubItems(2).Text
            Dim Status = ListView1.Items(Position).SubItems(14).Text
            Dim Pay_Bill_ID = ListView1.Items(Position).SubItems(15).Text

            With Frm_Recive_Money_GU
                ' Every join is an inner join, so the loan needs its customer, all three sale
                ' employees and its TB_AddPurchase record for Rows(0) below to exist. Shop and
                ' loan ID go through SqlText, so a quote in them cannot close the literal.
                M_cd.Sql = "select * , (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3 from TB_Gumoney TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.GF_SaleID=TEM.EM_ID inner join TB_Emproyee TEM2 ON TGUR.GF_SaleID2=TEM2.EM_ID inner join TB_Emproyee TEM3 ON TGUR.GF_SaleID3=TEM3.EM_ID inner join TB_AddPurchase TAdd ON TGUR.GF_AddID=TAdd.AD_ID Where TGUR.Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND TGUR.GF_ID='" & SqlText(GF_ID) & "'"
                Dim dt3 As DataTable = M_cd.cmd_excuteTeDataTable

                .Txt_GF_Ful_ID.Text = dt3.Rows(0).Item("GF_ID").ToString
                ' A new bill is dated today, while edit mode loads the stored payment date.
                .DateTimePicker1.Value = Today
                .Txt_Cus_ID.Text = dt3.Rows(0).Item("GF_CusID").ToString
                .Txt_EM_ID.Text = dt3.Rows(0).Item("GF_SaleID").ToString
                .Txt_EM_Name.Text = dt3.Rows(0).Item("EM_Name").ToString
                .Txt_Cus_Name.Text = dt3.Rows(0).Item("CS_Name").ToString
                .Txt_Product_Name.Text = dt3.Rows(0).Item("GF_Product").ToString

                ' Loads every instalment of this loan still marked "ค้างชำระ", oldest cycle first,
                ' not just the clicked row.
                M_cd.Sql = String.Format("select Format(GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH, * from TB_Gumoney_Sub Where Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND GFS_Status='ค้างชำระ' AND GFS_ID='" & SqlText(.Txt_GF_Ful_ID.Text) & "' Order By GFS_CycleDate ASC")
                Dim dt2 As DataTable = M_cd.cmd_excuteTeDataTable
                'แสดงข้อมูลสัญญา
                With .DataGridView1
                    .Rows.Clear()
                    For i = 0 To dt2.Rows.Count - 1
                        ' Each pass adds exactly one row, so grid row i lines up with DataTable
                        ' row i.
                        .Rows.Add(1)
                        .Font = New Font("Tahoma", 11, FontStyle.Regular)
                        .Rows(i).Height = 25
                        ' Column 1 holds a 1-based running number; column 0 is not written here.
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = dt2.Rows(i)("GFS_Cycle").ToString
                        .Rows(i).Cells(3).Value = dt2.Rows(i)("GFS_CycleDateTH").ToString
                        .Rows(i).Cells(4).Value = CDbl(dt2.Rows(i)("GFS_PriceS")).ToString("#,##0.00")
                        .Rows(i).Cells(5).Value = CDbl(dt2.Rows(i)("GFS_PriceCycle")).ToString("#,##0.00")
                        .Rows(i).Cells(6).Value = CDbl(dt2.Rows(i)("GFS_PriceS_Net")).ToString("#,##0.00")
                        .Rows(i).Cells(7).Value = CDbl(dt2.Rows(i)("GFS_Date_Over")).ToString("#,##0")
                        .Rows(i).Cells(8).Value = CDbl(dt2.Rows(i)("GFS_Bath_Chage")).ToString("#,##0.00")
                        .Rows(i).Cells(9).Value = CDbl(dt2.Rows(i)("GFS_Bath_Flo1")).ToString("#,##0.00")
                        .Rows(i).Cells(10).Value = CDbl(dt2.Rows(i)("GFS_Bath_Flo2")).ToString("#,##0.00")
                        .Rows(i).Cells(11).Value = CDbl(dt2.Rows(i)("GFS_TPriceCycle")).ToString("#,##0.00")
                        .Rows(i).Cells(11).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(12).Value = dt2.Rows(i)("GFS_Status").ToString
                        .Rows(i).Cells(13).Value = dt2.Rows(i)("GFS_Remark").ToString

                        'Cell Locaked
                        .Rows(i).Cells(1).ReadOnly = True
                        ' Columns 9 and 10 (GFS_Bath_Flo1, GFS_Bath_Flo2) and 13 (remark) are not
                        ' locked, so they are the grid values the user can change.
                        .Rows(i).Cells(2).ReadOnly = True
                        .Rows(i).Cells(3).ReadOnly = True
                        .Rows(i).Cells(4).ReadOnly = True
                        .Rows(i).Cells(5).ReadOnly = True
                        .Rows(i).Cells(6).ReadOnly = True
                        .Rows(i).Cells(7).ReadOnly = True
                        .Rows(i).Cells(8).ReadOnly = True

                        .Rows(i).Cells(11).ReadOnly = True
                        .Rows(i).Cells(12).ReadOnly = True

                    Next
                End With

                'แสดง ชื่อพนักงาน
                .Combo1_EM_Money.Items.Clear()
                ' Fills the cashier combo with the full names of this shop's users whose status is
                ' "ทำงาน", sorted by name; the items are cleared first so repeated openings do not
                ' duplicate them.
                M_cd.Sql = "select (FirstName+' '+LastName)as Firt_Last from tb_User_Account Where Status='ทำงาน' AND Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' ORDER BY Firt_Last ASC"
                M_cd.cmd_excuteComboBoxAndListBox(.Combo1_EM_Money)
                ' Set after the list is filled, making the current user's full name the default
                ' cashier.
                .Combo1_EM_Money.Text = Frm_main.Lbl_User_Ful_Name.Text

                .Lbl_Title.Text = "ออกใบรับชำระค่างวด-สัญญาเงินกู้"
                ' A new bill ID is generated only in this mode; edit mode shows the stored bill ID
                ' instead.
                .genarate_ID_Auto()

                ' Save-button caption and colour (blue here, red in edit mode) are what
                ' distinguish the two modes on the dialog.
                .btn_Save.Text = "บันทึกข้อมูล"
                .btn_Save.ForeColor = Color.Blue

                ' In this mode the bank-book entry is found with the loan ID as Bil_Number,
                ' whereas edit mode uses the bill ID; Rows(0) requires such an entry to exist.
                M_cd.Sql = "select TB.Book_Name from TB_Book_Bank TB inner join TB_Book_Bank_Sub TBS ON TB.Book_ID=TBS.Book_ID Where TBS.Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND TBS.Bil_Number='" & SqlText(dt3.Rows(0).Item("GF_ID").ToString) & "'"
                Dim dt4 As DataTable = M_cd.cmd_excuteTeDataTable
                .Combo_BookNameControl.Text = dt4.Rows(0).Item("Book_Name").ToString


                .ShowDialog()

            End With
        Else
            M_cd.msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub
    ''' <summary>
    ''' Loads the shared dialog with an existing payment bill: loan header as in open mode, then
    ''' every instalment carrying the selected row's bill ID along with the bill's payment details,
    ''' and the bank-book entry keyed by that bill ID.
    ''' </summary>
    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        Cursor.Current = Cursors.WaitCursor

        If ListView1.SelectedItems.Count > 0 Then
            Dim Position As Integer = ListView1.FocusedItem.Index

            Dim GF_ID = ListView1.Items(Position).SubItems(2).Text
            Dim Status = ListView1.Items(Position).SubItems(14).Text
            Dim Pay_Bill_ID = ListView1.Items(Position).SubItems(15).Text

            With Frm_Recive_Money_GU

                M_cd.Sql = "select * , (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3 from TB_Gumoney TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.GF_SaleID=TEM.EM_ID inner join TB_Emproyee TEM2 ON TGUR.GF_SaleID2=TEM2.EM_ID inner join TB_Emproyee TEM3 ON TGUR.GF_SaleID3=TEM3.EM_ID inner join TB_AddPurchase TAdd ON TGUR.GF_AddID=TAdd.AD_ID Where TGUR.Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND TGUR.GF_ID='" & SqlText(GF_ID) & "'"
                Dim dt3 As DataTable = M_cd.cmd_excuteTeDataTable

                .Txt_GF_Ful_ID.Text = dt3.Rows(0).Item("GF_ID").ToString
                .Txt_Cus_ID.Text = dt3.Rows(0).Item("GF_CusID").ToString
                .Txt_EM_ID.Text = dt3.Rows(0).Item("GF_SaleID").ToString
                .Txt_EM_Name.Text = dt3.Rows(0).Item("EM_Name").ToString
                .Txt_Cus_Name.Text = dt3.Rows(0).Item("CS_Name").ToString
                .Txt_Product_Name.Text = dt3.Rows(0).Item("GF_Product").ToString

                ' Filtering on both loan ID and GFS_BilPay_ID returns all instalments paid on this
                ' one bill, possibly several cycles; the left join adds the bill's Pay_* columns
                ' to each.
                M_cd.Sql = String.Format("select Format(GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH, * from TB_Gumoney_Sub TGURS Left join TB_Bil_Pay TPY ON TGURS.GFS_BilPay_ID=TPY.Pay_Bil_ID Where TGURS.Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND TGURS.GFS_ID='" & SqlText(GF_ID) & "' AND TGURS.GFS_BilPay_ID='" & SqlText(Pay_Bill_ID) & "' Order By TGURS.GFS_CycleDate ASC")
                Dim dt2 As DataTable = M_cd.cmd_excuteTeDataTable

                ' Bill-level fields come from the first instalment row, since every row of dt2
                ' carries the same bill.
                .Txt_Pay_Bil_ID.Text = dt2.Rows(0).Item("GFS_BilPay_ID").ToString
                ' Assigns text to a DateTime property, relying on late-bound conversion of the
                ' stored date's string form back to a date.
                .DateTimePicker1.Value = dt2.Rows(0).Item("Pay_Date").ToString
                .Combo1_EM_Money.Text = dt2.Rows(0).Item("Pay_EM_Money").ToString
                .Txt_Slip_Bilid.Text = dt2.Rows(0).Item("Pay_SlipID").ToString
                'แสดงข้อมูลสัญญา
                With .DataGridView1

                    .Rows.Clear()
                    For i = 0 To dt2.Rows.Count - 1
                        .Rows.Add(1)
                        .Font = New Font("Tahoma", 11, FontStyle.Regular)
                        .Rows(i).Height = 25
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = dt2.Rows(i)("GFS_Cycle").ToString
                        .Rows(i).Cells(3).Value = dt2.Rows(i)("GFS_CycleDateTH").ToString
                        .Rows(i).Cells(4).Value = CDbl(dt2.Rows(i)("GFS_PriceS")).ToString("#,##0.00")
                        .Rows(i).Cells(5).Value = CDbl(dt2.Rows(i)("GFS_PriceCycle")).ToString("#,##0.00")
                        .Rows(i).Cells(6).Value = CDbl(dt2.Rows(i)("GFS_PriceS_Net")).ToString("#,##0.00")
                        .Rows(i).Cells(7).Value = CDbl(dt2.Rows(i)("GFS_Date_Over")).ToString("#,##0")
                        .Rows(i).Cells(8).Value = CDbl(dt2.Rows(i)("GFS_Bath_Chage")).ToString("#,##0.00")
                        .Rows(i).Cells(9).Value = CDbl(dt2.Rows(i)("GFS_Bath_Flo1")).ToString("#,##0.00")
                        .Rows(i).Cells(10).Value = CDbl(dt2.Rows(i)("GFS_Bath_Flo2")).ToString("#,##0.00")
                        .Rows(i).Cells(11).Value = CDbl(dt2.Rows(i)("GFS_TPriceCycle")).ToString("#,##0.00")
                        .Rows(i).Cells(11).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(12).Value = dt2.Rows(i)("GFS_Status").ToString
                        ' Status is shown black in edit mode; open mode leaves its colour as set
                        ' by the grid.
                        .Rows(i).Cells(12).Style.ForeColor = Color.Black
                        .Rows(i).Cells(13).Value = dt2.Rows(i)("GFS_Remark").ToString

                        'Cell Locaked
                        .Rows(i).Cells(1).ReadOnly = True
                        .Rows(i).Cells(2).ReadOnly = True
                        .Rows(i).Cells(3).ReadOnly = True
                        .Rows(i).Cells(4).ReadOnly = True
                        .Rows(i).Cells(5).ReadOnly = True
                        .Rows(i).Cells(6).ReadOnly = True
                        .Rows(i).Cells(7).ReadOnly = True
                        .Rows(i).Cells(8).ReadOnly = True

                        .Rows(i).Cells(11).ReadOnly = True
                        .Rows(i).Cells(12).ReadOnly = True

                    Next
                End With

                'แสดง ชื่อพนักงาน
                .Combo1_EM_Money.Items.Clear()
                M_cd.Sql = "select (FirstName+' '+LastName)as Firt_Last from tb_User_Account Where Status='ทำงาน' AND Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' ORDER BY Firt_Last ASC"
                M_cd.cmd_excuteComboBoxAndListBox(.Combo1_EM_Money)


                .Lbl_Title.Text = "ออกใบรับชำระค่างวด-สัญญาเงินกู้"

                .btn_Save.Text = "แก้ใขข้อมูล"
                .btn_Save.ForeColor = Color.Red

                ' Also fetches Bil_ID, which only this mode puts on the dialog's Lbl_Bil_ID.
                M_cd.Sql = "select TB.Book_Name, TBS.Bil_ID from TB_Book_Bank TB inner join TB_Book_Bank_Sub TBS ON TB.Book_ID=TBS.Book_ID Where TBS.Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND TBS.Bil_Number='" & SqlText(dt2.Rows(0).Item("GFS_BilPay_ID").ToString) & "'"
                Dim dt4 As DataTable = M_cd.cmd_excuteTeDataTable
                .Combo_BookNameControl.Text = dt4.Rows(0).Item("Book_Name").ToString
                .Lbl_Bil_ID.Text = dt4.Rows(0).Item("Bil_ID").ToString


                .ShowDialog()

            End With
        Else
            M_cd.msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click

        Call Print_Preview_RECEIPT()

    End Sub
    ''' <summary>
    ''' Previews the receipt for the focused row's bill using a Telerik report bound to an
    ''' SqlDataSource that runs the same query M_cd executes to inspect the rows. A bill with more
    ''' than one paid instalment always uses the A5 layout; a single-instalment bill uses A5 when
    ''' the Print_RECEIPT setting is empty, otherwise the Print_Preview_Gu_RECEIPT layout with its
    ''' paired fields.
    ''' </summary>
    Private Sub Print_Preview_RECEIPT()

        If ListView1.SelectedItems.Count > 0 Then
            Dim Position As Integer = ListView1.FocusedItem.Index
            Dim Pay_Bill_ID = ListView1.Items(Position).SubItems(15).Text

            With frm_Repot_Print_Preview
                Cursor.Current = Cursors.WaitCursor

                ' Joins the bill to its shop, instalments, loan and customer, keeping only
                ' instalments marked "ชำระแล้ว"; both date columns use Thai culture with full
                ' month names ('dd MMMM yyyy').
                M_cd.Sql = String.Format("select Format(TPY.Pay_Date,'dd MMMM yyyy','TH')as Pay_DateTH, Format(TGURS.GFS_CycleDate ,'dd MMMM yyyy','TH')as GFS_CycleDateTH , * from TB_Bil_Pay TPY inner join tb_Shop TSH ON TPY.Pay_ShopID=TSH.Shop_ID inner join TB_Gumoney_Sub TGURS ON TPY.Pay_Bil_ID=TGURS.GFS_BilPay_ID inner join TB_Gumoney TGUR ON TGURS.GFS_ID=TGUR.GF_ID inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID Where TPY.Pay_ShopID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND TPY.Pay_Bil_ID='" & SqlText(Pay_Bill_ID) & "' And GFS_Status='ชำระแล้ว' ORDER BY TGURS.GFS_CycleDate ASC")
                ' Through the Imports this is Telerik.Reporting's SqlDataSource, which the report
                ' queries on its own when rendered.
                Dim gg As New SqlDataSource

                ' An empty Swicht_ConnectionString_Control setting selects M_cd.Cn_Report,
                ' anything else Cn_Report2; the SQL is the same either way.
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    gg.ConnectionString = M_cd.Cn_Report
                    gg.SelectCommand = M_cd.Sql
                Else
                    gg.ConnectionString = M_cd.Cn_Report2
                    gg.SelectCommand = M_cd.Sql
                End If


                ' Runs the same SQL through M_cd, so the row count and first-row values below
                ' match the data the report will show.
                Dim dt As DataTable = M_cd.cmd_excuteTeDataTable

                Dim clsEN As New M_gn.MoneyExt

                ' More than one row means this bill paid several instalments.
                If dt.Rows.Count > 1 Then

                    Dim rp As New Print_Preview_Gu_RECEIPT_A5

                    ' The amount in words comes from the sum of GFS_TPriceCycle over all paid
                    ' instalments on this bill, passed as text to clsEN.NumberToThaiWord and
                    ' wrapped in parentheses. Example: two instalments of 1,500.00 give 3000 as
                    ' the input.
                    M_cd.Sql = String.Format("select SUM(GFS_TPriceCycle)as T_GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND GFS_Status='ชำระแล้ว' And GFS_BilPay_ID='" & SqlText(dt.Rows(0).Item("GFS_BilPay_ID").ToString) & "'")
                    Dim dt2 As DataTable = M_cd.cmd_excuteTeDataTable()
                    Dim Gf_Thai_Bath = "( " & clsEN.NumberToThaiWord(dt2.Rows(0).Item("T_GFS_PriceCycle").ToString) & " )"
                    rp.T_Thai_Bath.Value = Gf_Thai_Bath

                    ' The balance printed is the sum of GFS_PriceCycle over the loan's instalments
                    ' still "ค้างชำระ"; isnull turns an empty set into 0, so a fully paid loan
                    ' prints "0.00" instead of failing in CDbl.
                    M_cd.Sql = String.Format("select isnull(SUM(GFS_PriceCycle),0)as T_GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND GFS_Status='ค้างชำระ' And GFS_ID='" & SqlText(dt.Rows(0).Item("GFS_ID").ToString) & "'")
                    Dim dt3 As DataTable = M_cd.cmd_excuteTeDataTable()
                    rp.Txt_T_GFS_PriceCycle.Value = CDbl(dt3.Rows(0).Item("T_GFS_PriceCycle")).ToString("#,##0.00")

                    ' The cashier name is printed only when the Sinager_Name setting is non-empty,
                    ' and it is taken from the first row's UserName.
                    If My.Settings.Sinager_Name <> "" Then
                        rp.Txt_EM_Name_Money.Value = dt.Rows(0).Item("UserName").ToString
                    End If

                    ' The report draws its rows from gg, not from dt; dt only feeds the computed
                    ' header fields.
                    rp.DataSource = gg
                    .ReportViewer_PrintPreview.ReportSource = rp
                    .ReportViewer_PrintPreview.RefreshReport()
                    .ShowDialog()
                Else

                    ' With a single instalment the SUM over the bill equals that row's
                    ' GFS_TPriceCycle, so this A5 branch prints the same figures as the
                    ' multi-instalment one.
                    If My.Settings.Print_RECEIPT = "" Then
                        Dim rp As New Print_Preview_Gu_RECEIPT_A5


                        M_cd.Sql = String.Format("select SUM(GFS_TPriceCycle)as T_GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND GFS_Status='ชำระแล้ว' And GFS_BilPay_ID='" & SqlText(dt.Rows(0).Item("GFS_BilPay_ID").ToString) & "'")
                        Dim dt2 As DataTable = M_cd.cmd_excuteTeDataTable()
                        Dim Gf_Thai_Bath = "( " & clsEN.NumberToThaiWord(dt2.Rows(0).Item("T_GFS_PriceCycle").ToString) & " )"
                        rp.T_Thai_Bath.Value = Gf_Thai_Bath


                        M_cd.Sql = String.Format("select isnull(SUM(GFS_PriceCycle),0)as T_GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND GFS_Status='ค้างชำระ' And GFS_ID='" & SqlText(dt.Rows(0).Item("GFS_ID").ToString) & "'")
                        Dim dt3 As DataTable = M_cd.cmd_excuteTeDataTable()
                        rp.Txt_T_GFS_PriceCycle.Value = CDbl(dt3.Rows(0).Item("T_GFS_PriceCycle")).ToString("#,##0.00")

                        If My.Settings.Sinager_Name <> "" Then
                            rp.Txt_EM_Name_Money.Value = dt.Rows(0).Item("UserName").ToString
                        End If

                        rp.DataSource = gg
                        .ReportViewer_PrintPreview.ReportSource = rp
                        .ReportViewer_PrintPreview.RefreshReport()
                        .ShowDialog()
                    Else

                        ' This layout takes the amount straight from the single row instead of
                        ' summing, and writes the amount words, the balance and the cashier name
                        ' into both members of each field pair (T_Thai_Bath and T_Thai_Bath2, and
                        ' so on).
                        Dim rp As New Print_Preview_Gu_RECEIPT()
                        Dim Gf_Thai_Bath = "( " & clsEN.NumberToThaiWord(dt.Rows(0).Item("GFS_TPriceCycle").ToString) & " )"
                        rp.T_Thai_Bath.Value = Gf_Thai_Bath
                        rp.T_Thai_Bath2.Value = Gf_Thai_Bath
                        M_cd.Sql = String.Format("select isnull(SUM(GFS_PriceCycle),0)as T_GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID='" & SqlText(Frm_main.Lbl_ShopID.Text) & "' AND GFS_Status='ค้างชำระ' And GFS_ID='" & SqlText(dt.Rows(0).Item("GFS_ID").ToString) & "'")
                        Dim dt3 As DataTable = M_cd.cmd_excuteTeDataTable()
                        rp.Txt_T_GFS_PriceCycle.Value = CDbl(dt3.Rows(0).Item("T_GFS_PriceCycle")).ToString("#,##0.00")
                        rp.Txt_T_GFS_PriceCycle2.Value = CDbl(dt3.Rows(0).Item("T_GFS_PriceCycle")).ToString("#,##0.00")
                        If My.Settings.Sinager_Name <> "" Then
                            rp.Txt_EM_Name_Money.Value = dt.Rows(0).Item("UserName").ToString
                            rp.Txt_EM_Name_Money2.Value = dt.Rows(0).Item("UserName").ToString
                        End If
                        rp.DataSource = gg
                        .ReportViewer_PrintPreview.ReportSource = rp
                        .ReportViewer_PrintPreview.RefreshReport()
                        .ShowDialog()

                    End If
                End If

            End With
        End If


    End Sub

    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted T-SQL string literal, e.g. it's
    ''' becomes it''s; a Nothing value throws a NullReferenceException.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return value.Replace("'", "''")
    End Function
End Class
