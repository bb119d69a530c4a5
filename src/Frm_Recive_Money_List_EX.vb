' Lists the instalment cycles of guarantee contracts for the current shop and lets the user open,
' edit or print the payment receipt for a selected cycle. Search_Data builds a query from the date
' pickers, the status combo and the search box, then fills ListView1 with one row per cycle and
' adds a colour-coded total row at the end. When the context menu opens, the focused row's status
' (column 10) and bill number (column 11) decide which actions are enabled. The three actions then
' fill and show another form modally: Frm_Recive_Money_EX for opening or editing a bill, and
' frm_Repot_Print_Preview for the receipt. Each query is written to the shared Sql variable just
' before calling cmd_excuteTeDataTable or cmd_excuteComboBoxAndListBox, and neither call is given
' a query argument.
Imports System.ComponentModel
Imports ElvoVio._0._0.M_gn
Imports ElvoVio._0._0.M_cd
Imports ElvoVio._0._0.M_listview
Imports DevExpress.XtraEditors

Public Class Frm_Recive_Money_List_EX
    ''' <summary>
    ''' The date pickers are set to the first and last day of the current month before the first
    ''' search, because Search_Data reads its date range from them.
    ''' </summary>
    Private Sub Frm_Recive_Money_List_EX_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon 'Icon

        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        Call Search_Data()
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_Data()
    End Sub
    ''' <summary>
    ''' Puts all three filters back to their defaults: empty text, the current month and the
    ''' "ทั้งหมด" status. It then runs the search again so the list matches the restored filters.
    ''' </summary>
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        txt_Search.Text = ""
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)
        Combo_Status.Text = "ทั้งหมด"
        Call Search_Data()
    End Sub
    ''' <summary>
    ''' Every key press is swallowed, so the status box can't take typed text. Combo_Status.Text can
    ''' then only hold a value picked from its list, which Search_Data compares with "ทั้งหมด" or
    ''' puts into the status filter.
    ''' </summary>
    Private Sub ComboBox2_Cycle_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Status.KeyPress
        e.Handled = True
    End Sub
    Private Sub Combo_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status.SelectedIndexChanged
        Call Search_Data()
    End Sub
    ''' <summary>
    ''' Enter starts a search. Setting Handled stops the Return character from reaching the text
    ''' box.
    ''' </summary>
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = CChar(ChrW(Keys.Return)) Then
            e.Handled = True
            Call Search_Data()
        End If
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal, e.g. O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Function Sql_Text(ByVal Value As String) As String
        Return Value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Rebuilds ListView1 from scratch. It queries up to 1000 cycle rows, adds them as numbered
    ''' rows, applies alternating backgrounds and status colours, then appends one total row. It is
    ''' Friend, so other forms in the project can call it to refresh this list.
    ''' </summary>
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor

        ' "ทั้งหมด" means no status filter, so the first query leaves out any EXS_Status
        ' condition.
        If Combo_Status.Text = "ทั้งหมด" Then
            ' AND binds tighter than OR, so the WHERE reads as (shop AND date AND EX_ID like) OR
            ' (shop AND date AND CS_Name like). The shop and date conditions are repeated in both
            ' halves so neither match escapes them. An empty search box gives like '%%', which
            ' matches every non-null value.
            Sql = String.Format("select TOP(1000) Format(TGUR.EX_Date,'dd MMM yyyy','TH')as EX_DateTH, Format(TGURS.EXS_CycleDate,'dd MMM yyyy','TH')as EXS_CycleDateTH, TGUR.EX_ID,TCS.CS_Name,TGURS.EXS_Cycle,TGURS.EXS_CycleDate,TGURS.EXS_PriceS,TGURS.EXS_PriceCycle,TGURS.EXS_PriceS_Net,TGURS.EXS_Status,TGURS.EXS_BilPay_ID,ISNULL(TPY.UserName, '-')as UserName from TB_Guarantee_EX TGUR inner join TB_Customer TCS ON TGUR.EX_CusID=TCS.CS_ID inner join TB_Guarantee_EX_Sub TGURS ON TGUR.EX_ID=TGURS.EXS_ID Left join TB_Bil_Pay TPY ON TGURS.EXS_BilPay_ID=TPY.Pay_Bil_ID Where TGURS.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGURS.EXS_CycleDate Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TGUR.EX_ID like '%" & Sql_Text(txt_Search.Text) & "%' OR TGURS.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGURS.EXS_CycleDate Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TCS.CS_Name like '%" & Sql_Text(txt_Search.Text) & "%' ORDER BY TGUR.EX_ID,TGURS.EXS_CycleDate ASC")
        Else
            ' Same query with an EXS_Status condition added to both OR halves. The status filter
            ' therefore holds whether the text matched the contract ID or the customer name.
            Sql = String.Format("select TOP(1000) Format(TGUR.EX_Date,'dd MMM yyyy','TH')as EX_DateTH, Format(TGURS.EXS_CycleDate,'dd MMM yyyy','TH')as EXS_CycleDateTH, TGUR.EX_ID,TCS.CS_Name,TGURS.EXS_Cycle,TGURS.EXS_CycleDate,TGURS.EXS_PriceS,TGURS.EXS_PriceCycle,TGURS.EXS_PriceS_Net,TGURS.EXS_Status,TGURS.EXS_BilPay_ID,ISNULL(TPY.UserName, '-')as UserName from TB_Guarantee_EX TGUR inner join TB_Customer TCS ON TGUR.EX_CusID=TCS.CS_ID inner join TB_Guarantee_EX_Sub TGURS ON TGUR.EX_ID=TGURS.EXS_ID Left join TB_Bil_Pay TPY ON TGURS.EXS_BilPay_ID=TPY.Pay_Bil_ID where TGURS.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGURS.EXS_Status='" & Sql_Text(Combo_Status.Text) & "' AND TGURS.EXS_CycleDate Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TGUR.EX_ID like '%" & Sql_Text(txt_Search.Text) & "%' OR TGURS.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGURS.EXS_Status='" & Sql_Text(Combo_Status.Text) & "' AND TGURS.EXS_CycleDate Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TCS.CS_Name like '%" & Sql_Text(txt_Search.Text) & "%' ORDER BY TGUR.EX_ID,TGURS.EXS_CycleDate ASC")
        End If
        Dim Dt_G As DataTable = cmd_excuteTeDataTable()
        ' Clearing also removes the total row appended by the previous search.
        ListView1.Items.Clear()

        For i As Integer = 0 To Dt_G.Rows.Count - 1
            ' Thirteen slots give every data row 13 subitems. The opening check on the context
            ' menu relies on that count. Slot 3 is never filled, so column 3 stays blank.
            Dim lv1(12) As String
            ' The running number comes from the current item count, so the first row gets 1, the
            ' second 2, and so on.
            lv1(0) = CType(ListView1.Items.Count + 1, String)
            lv1(1) = Dt_G.Rows(i).Item("EX_DateTH").ToString
            lv1(2) = Dt_G.Rows(i).Item("EX_ID").ToString
            lv1(4) = Dt_G.Rows(i).Item("CS_Name").ToString
            lv1(5) = Dt_G.Rows(i).Item("EXS_Cycle").ToString
            lv1(6) = Dt_G.Rows(i).Item("EXS_CycleDateTH").ToString
            ' Money columns are shown with thousands separators and two decimals, e.g. 12500
            ' becomes 12,500.00.
            lv1(7) = CType(Dt_G.Rows(i).Item("EXS_PriceS"), Double).ToString("#,##0.00")
            lv1(8) = CType(Dt_G.Rows(i).Item("EXS_PriceCycle"), Double).ToString("#,##0.00")
            lv1(9) = CType(Dt_G.Rows(i).Item("EXS_PriceS_Net"), Double).ToString("#,##0.00")
            lv1(10) = Dt_G.Rows(i).Item("EXS_Status").ToString
            lv1(11) = Dt_G.Rows(i).Item("EXS_BilPay_ID").ToString
            lv1(12) = Dt_G.Rows(i).Item("UserName").ToString

            Dim Rs1 As New ListViewItem(lv1)
            ListView1.Items.Add(Rs1)
        Next

        'สีสลับกันในแต่ละแถว
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            For a As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(i).SubItems(a).BackColor = Color.White
            Next
            For b As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(i + 1).SubItems(b).BackColor = Color.LightYellow
            Next
        Next

        'สถาณะ
        For X As Integer = 0 To ListView1.Items.Count - 1
            ' Column 10 holds EXS_Status. Rows with "ชำระแล้ว" get green text in the cycle, cycle
            ' date, per-cycle price and status columns, and rows with "รับสภาพหนี้" get red text
            ' in the same columns.
            If ListView1.Items(X).SubItems(10).Text = "ชำระแล้ว" Then
                ' Per-subitem colours only show when UseItemStyleForSubItems is False, so it is
                ' switched off before the ForeColor settings.
                ListView1.Items(X).UseItemStyleForSubItems = False
                ListView1.Items(X).SubItems(5).ForeColor = Color.Green
                ListView1.Items(X).SubItems(6).ForeColor = Color.Green
                ListView1.Items(X).SubItems(8).ForeColor = Color.Green
                ListView1.Items(X).SubItems(10).ForeColor = Color.Green
            ElseIf ListView1.Items(X).SubItems(10).Text = "รับสภาพหนี้" Then
                ListView1.Items(X).UseItemStyleForSubItems = False
                ListView1.Items(X).SubItems(5).ForeColor = Color.Red
                ListView1.Items(X).SubItems(6).ForeColor = Color.Red
                ListView1.Items(X).SubItems(8).ForeColor = Color.Red
                ListView1.Items(X).SubItems(10).ForeColor = Color.Red
            End If
        Next

        'สรุปราคารวม
        Dim G8 As Double = CType(Sum_Column_Currency(ListView1, 8), Double)
        ' The total row has only 10 subitems: the label in slot 7 and the sum in slot 8. Because
        ' it has fewer than 12, ContextMenuStrip1_Opening treats it as not actionable.
        Dim lvs10(9) As String
        lvs10(7) = "ยอดรวม "
        lvs10(8) = G8.ToString("#,##0.00")
        Dim Rss10 As New ListViewItem(lvs10)
        ListView1.Items.Add(Rss10)

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' A double-click pops up the row's action menu. The menu is moved to the mouse position after
    ''' Show, so it ends up under the cursor.
    ''' </summary>
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Me.ContextMenuStrip1.Show()
        Me.ContextMenuStrip1.Location = New Point(MousePosition.X, MousePosition.Y)
    End Sub

    ''' <summary>
    ''' Enables the three menu actions from the focused row's status (G, column 10) and bill number
    ''' (A, column 11). "ค้างชำระ" with bill "-" allows only opening a bill. "ชำระแล้ว" with a bill
    ''' allows printing, plus editing if permitted. "ค้างชำระ" with a bill allows only editing, if
    ''' permitted. Every other combination disables all three.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' SubItems.Count > 11 keeps out the 10-subitem total row, so selecting it disables all
        ' actions.
        If ListView1.SelectedItems.Count > 0 AndAlso ListView1.FocusedItem.SubItems.Count > 11 Then
            Dim i As Integer = ListView1.FocusedItem.Index
            Dim G As String = ListView1.Items(i).SubItems(10).Text
            Dim A As String = ListView1.Items(i).SubItems(11).Text

            If G = "ค้างชำระ" And A = "-" Then
                Btn_Open_Bill.Enabled = True
                Btn_Edit.Enabled = False
                Btn_Print_Preview.Enabled = False
            ElseIf G = "ชำระแล้ว" And A <> "-" Then
                Btn_Open_Bill.Enabled = False
                Btn_Print_Preview.Enabled = True
                Sql = "select * from tb_User_Account where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Username='" & Frm_main.Lbl_Username.Text & "'"
                Dim Dt_1 As DataTable = cmd_excuteTeDataTable()

                ' Editing depends on the Chk_12 column of the logged-in user's account row for
                ' this shop being "1". The check runs each time the menu opens.
                If Dt_1.Rows(0).Item("Chk_12") = "1" Then
                    Btn_Edit.Enabled = True
                Else
                    Btn_Edit.Enabled = False
                End If
            ElseIf G = "ค้างชำระ" And A <> "-" Then
                Btn_Open_Bill.Enabled = False
                Btn_Print_Preview.Enabled = False
                Sql = "select * from tb_User_Account Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Username='" & Frm_main.Lbl_Username.Text & "'"
                Dim Dt_1 As DataTable = cmd_excuteTeDataTable()

                If Dt_1.Rows(0).Item("Chk_12") = "1" Then
                    Btn_Edit.Enabled = True
                Else
                    Btn_Edit.Enabled = False
                End If
            Else
                Btn_Open_Bill.Enabled = False
                Btn_Edit.Enabled = False
                Btn_Print_Preview.Enabled = False
            End If
        Else
            Btn_Open_Bill.Enabled = False
            Btn_Edit.Enabled = False
            Btn_Print_Preview.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fills the default instance of Frm_Recive_Money_EX with the selected contract's header, its
    ''' outstanding cycles and the collector list, then shows it modally. A row whose bill number is
    ''' "-" gets a new bill ID. Otherwise the form is given the existing bill number and switched to
    ''' edit captions.
    ''' </summary>
    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bill.Click
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim i As Integer = ListView1.FocusedItem.Index
            ' Column 2 holds EX_ID and column 11 holds EXS_BilPay_ID, as placed by Search_Data.
            Dim EX_ID As String = ListView1.Items(i).SubItems(2).Text
            Dim Pay_Bil_ID As String = ListView1.Items(i).SubItems(11).Text

            With Frm_Recive_Money_EX
                ' Every join here is an inner join, including three employee joins and the
                ' purchase join. A contract missing any of those related rows returns no rows.
                Sql = "select * , (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3 from TB_Guarantee_EX TGUR inner join TB_Customer TCS ON TGUR.EX_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.EX_SaleID=TEM.EM_ID inner join TB_Emproyee TEM2 ON TGUR.EX_SaleID2=TEM2.EM_ID inner join TB_Emproyee TEM3 ON TGUR.EX_SaleID3=TEM3.EM_ID inner join TB_AddPurchase TAdd ON TGUR.EX_AddID=TAdd.AD_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.EX_ID='" & Sql_Text(EX_ID) & "'"
                Dim Dt_G As DataTable = cmd_excuteTeDataTable()
                .Txt_EX_ID.Text = Dt_G.Rows(0).Item("EX_ID").ToString
                ' A new receipt is dated today. Btn_Edit_Click instead loads the stored Pay_Date.
                .DateTimePicker1.Value = Today
                .Txt_Cus_ID.Text = Dt_G.Rows(0).Item("EX_CusID").ToString
                .Txt_EM_ID.Text = Dt_G.Rows(0).Item("EX_SaleID").ToString
                .Txt_EM_Name.Text = Dt_G.Rows(0).Item("EM_Name").ToString
                .Txt_Cus_Name.Text = Dt_G.Rows(0).Item("CS_Name").ToString

                ' Only cycles still "ค้างชำระ" are loaded, ordered by cycle date, so the receipt
                ' form lists only what can still be paid.
                Sql = String.Format("select Format(EXS_CycleDate,'dd MMM yyyy','TH')as EXS_CycleDateTH, * from TB_Guarantee_EX_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EXS_Status='ค้างชำระ' AND EXS_ID='" & Sql_Text(EX_ID) & "' Order By EXS_CycleDate ASC")
                Dim Dt_2 As DataTable = cmd_excuteTeDataTable()
                .ListView1.Items.Clear()
                For i2 As Integer = 0 To Dt_2.Rows.Count - 1
                    Dim lv1(6) As String
                    lv1(0) = " " & CType(.ListView1.Items.Count + 1, String)
                    lv1(1) = Dt_2.Rows(i2).Item("EXS_Cycle").ToString
                    lv1(2) = Dt_2.Rows(i2).Item("EXS_CycleDateTH").ToString
                    lv1(3) = CType(Dt_2.Rows(i2).Item("EXS_PriceS"), Double).ToString("#,##0.00")
                    lv1(4) = CType(Dt_2.Rows(i2).Item("EXS_PriceCycle"), Double).ToString("#,##0.00")
                    lv1(5) = CType(Dt_2.Rows(i2).Item("EXS_PriceS_Net"), Double).ToString("#,##0.00")
                    lv1(6) = Dt_2.Rows(i2).Item("EXS_Status").ToString

                    Dim Rs1 As New ListViewItem(lv1)
                    .ListView1.Items.Add(Rs1)
                Next

                ' Alternates whole-item backgrounds in the receipt form's list, pairing rows the
                ' same way as in Search_Data, so an odd last row keeps its default colour.
                For i3 As Integer = 0 To .ListView1.Items.Count - 2 Step 2
                    .ListView1.Items(i3).BackColor = Color.White
                    .ListView1.Items(i3 + 1).BackColor = Color.LightYellow
                Next

                'โหลดพนักงานเก็บเงินลง Combo1_EM_Money
                .Combo1_EM_Money.Items.Clear()
                ' Collectors are the working accounts of this shop, shown as first plus last name
                ' and sorted by that name.
                Sql = "select (FirstName+' '+LastName)as Firt_Last from tb_User_Account Where Status='ทำงาน' AND Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' ORDER BY Firt_Last ASC"  'เฉพาะสาขาตัวเอง เรียงจากA-Z
                cmd_excuteComboBoxAndListBox(.Combo1_EM_Money)
                ' The collector defaults to the logged-in user's full name after the list is
                ' loaded.
                .Combo1_EM_Money.Text = Frm_main.Lbl_User_Ful_Name.Text

                .Lbl_Title.Text = "ออกใบรับชำระค่างวด-หนังสือรับสภาพหนี้"

                ' "-" in the bill column means no bill has been issued for this cycle yet.
                If Pay_Bil_ID = "-" Then
                    .genarate_ID_Auto()
                    .btn_Save.Text = "บันทึกข้อมูล"
                    .btn_Save.ForeColor = Color.Blue
                Else
                    .Txt_Pay_Bil_ID.Text = Pay_Bil_ID
                    .btn_Save.Text = "แก้ใขข้อมูล"
                    .btn_Save.ForeColor = Color.Red
                End If
                ' ShowDialog blocks until the receipt form closes, so nothing after it in this
                ' handler runs while that form is open.
                .ShowDialog()
            End With
        Else
            Call msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' Loads an existing bill into Frm_Recive_Money_EX for editing. It restores the bill's date,
    ''' collector, its cycles and the bank book it was recorded under, and the form always opens
    ''' with edit captions.
    ''' </summary>
    Private Sub Btn_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Edit.Click
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim i As Integer = ListView1.FocusedItem.Index
            Dim EX_ID As String = ListView1.Items(i).SubItems(2).Text
            Dim Pay_Bil_ID As String = ListView1.Items(i).SubItems(11).Text

            With Frm_Recive_Money_EX
                Sql = "select * , (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3 from TB_Guarantee_EX TGUR inner join TB_Customer TCS ON TGUR.EX_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.EX_SaleID=TEM.EM_ID inner join TB_Emproyee TEM2 ON TGUR.EX_SaleID2=TEM2.EM_ID inner join TB_Emproyee TEM3 ON TGUR.EX_SaleID3=TEM3.EM_ID inner join TB_AddPurchase TAdd ON TGUR.EX_AddID=TAdd.AD_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.EX_ID='" & Sql_Text(EX_ID) & "'"
                Dim Dt_G As DataTable = cmd_excuteTeDataTable()
                .Txt_EX_ID.Text = Dt_G.Rows(0).Item("EX_ID").ToString
                .Txt_Cus_ID.Text = Dt_G.Rows(0).Item("EX_CusID").ToString
                .Txt_EM_ID.Text = Dt_G.Rows(0).Item("EX_SaleID").ToString
                .Txt_EM_Name.Text = Dt_G.Rows(0).Item("EM_Name").ToString
                .Txt_Cus_Name.Text = Dt_G.Rows(0).Item("CS_Name").ToString

                ' Selects only the cycles tied to this bill, whatever their status. The left join
                ' to TB_Bil_Pay supplies Pay_Date and Pay_EM_Money.
                Sql = String.Format("select Format(EXS_CycleDate,'dd MMM yyyy','TH')as EXS_CycleDateTH, * from TB_Guarantee_EX_Sub TGURS Left join TB_Bil_Pay TPY ON TGURS.EXS_BilPay_ID=TPY.Pay_Bil_ID Where TGURS.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGURS.EXS_ID='" & Sql_Text(EX_ID) & "' AND TGURS.EXS_BilPay_ID='" & Sql_Text(Pay_Bil_ID) & "' Order By TGURS.EXS_CycleDate ASC")
                Dim Dt_2 As DataTable = cmd_excuteTeDataTable()
                ' All rows share the same bill, so the bill number, date and collector are read
                ' from the first row.
                .Txt_Pay_Bil_ID.Text = Dt_2.Rows(0).Item("EXS_BilPay_ID").ToString
                ' Pay_Date is turned into text and back into a Date, so the conversion depends on
                ' the current culture's date format.
                .DateTimePicker1.Value = CType(Dt_2.Rows(0).Item("Pay_Date").ToString, Date)
                .Combo1_EM_Money.Text = Dt_2.Rows(0).Item("Pay_EM_Money").ToString

                .ListView1.Items.Clear()
                For i2 As Integer = 0 To Dt_2.Rows.Count - 1
                    Dim lv1(6) As String
                    lv1(0) = " " & CType(.ListView1.Items.Count + 1, String)
                    lv1(1) = Dt_2.Rows(i2).Item("EXS_Cycle").ToString
                    lv1(2) = Dt_2.Rows(i2).Item("EXS_CycleDateTH").ToString
                    lv1(3) = CType(Dt_2.Rows(i2).Item("EXS_PriceS"), Double).ToString("#,##0.00")
                    lv1(4) = CType(Dt_2.Rows(i2).Item("EXS_PriceCycle"), Double).ToString("#,##0.00")
                    lv1(5) = CType(Dt_2.Rows(i2).Item("EXS_PriceS_Net"), Double).ToString("#,##0.00")
                    lv1(6) = Dt_2.Rows(i2).Item("EXS_Status").ToString

                    Dim Rs1 As New ListViewItem(lv1)
                    .ListView1.Items.Add(Rs1)
                Next

                'สีสลับกันในแต่ละแถว
                For i3 As Integer = 0 To .ListView1.Items.Count - 2 Step 2
                    .ListView1.Items(i3).SubItems(0).BackColor = Color.White
                    .ListView1.Items(i3).SubItems(1).BackColor = Color.White
                    .ListView1.Items(i3).SubItems(2).BackColor = Color.White
                    .ListView1.Items(i3).SubItems(3).BackColor = Color.White
                    .ListView1.Items(i3).SubItems(4).BackColor = Color.White
                    .ListView1.Items(i3).SubItems(5).BackColor = Color.White
                    .ListView1.Items(i3).SubItems(6).BackColor = Color.White
                    .ListView1.Items(i3 + 1).SubItems(0).BackColor = Color.LightYellow
                    .ListView1.Items(i3 + 1).SubItems(1).BackColor = Color.LightYellow
                    .ListView1.Items(i3 + 1).SubItems(2).BackColor = Color.LightYellow
                    .ListView1.Items(i3 + 1).SubItems(3).BackColor = Color.LightYellow
                    .ListView1.Items(i3 + 1).SubItems(4).BackColor = Color.LightYellow
                    .ListView1.Items(i3 + 1).SubItems(5).BackColor = Color.LightYellow
                    .ListView1.Items(i3 + 1).SubItems(6).BackColor = Color.LightYellow
                Next

                'สถาณะ
                For X As Integer = 0 To .ListView1.Items.Count - 1
                    If .ListView1.Items(X).SubItems(6).Text = "ชำระแล้ว" Then
                        .ListView1.Items(X).UseItemStyleForSubItems = False
                        .ListView1.Items(X).SubItems(1).ForeColor = Color.Green
                        .ListView1.Items(X).SubItems(2).ForeColor = Color.Green
                        .ListView1.Items(X).SubItems(4).ForeColor = Color.Green
                        .ListView1.Items(X).SubItems(6).ForeColor = Color.Green
                    End If
                Next

                'โหลดพนักงานเก็บเงินลง Combo1_EM_Money
                .Combo1_EM_Money.Items.Clear()
                Sql = "select (FirstName+' '+LastName)as Firt_Last from tb_User_Account Where Status='ทำงาน' AND Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' ORDER BY Firt_Last ASC"  'เฉพาะสาขาตัวเอง เรียงจากA-Z
                cmd_excuteComboBoxAndListBox(.Combo1_EM_Money)

                .Lbl_Title.Text = "ออกใบรับชำระค่างวด-หนังสือรับสภาพหนี้"
                ' Edit always opens with the edit caption and red text, since the bill already
                ' exists.
                .btn_Save.Text = "แก้ใขข้อมูล"
                .btn_Save.ForeColor = Color.Red

                ' The bank book is found by matching Bil_Number to this bill's number. Its name
                ' and Bil_ID are copied into the form.
                Sql = "select TB.Book_Name, TBS.Bil_ID from TB_Book_Bank TB inner join TB_Book_Bank_Sub TBS ON TB.Book_ID=TBS.Book_ID Where TBS.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TBS.Bil_Number='" & Sql_Text(Dt_2.Rows(0).Item("EXS_BilPay_ID").ToString) & "'" 'ธนาคาร
                Dim Dt_Book_Bank As DataTable = cmd_excuteTeDataTable()
                .Combo_BookNameControl.Text = Dt_Book_Bank.Rows(0).Item("Book_Name").ToString 'ธนาคาร / เงินสด
                .Lbl_Bil_ID.Text = Dt_Book_Bank.Rows(0).Item("Bil_ID").ToString

                .ShowDialog()
            End With
        Else
            Call msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        Call Print_Preview_RECEIPT()
    End Sub
    ''' <summary>
    ''' Builds a Telerik receipt for the selected row's bill. It picks the multi-cycle A5 layout,
    ''' the same A5 layout for a single cycle when Print_RECEIPT is empty, or the two-copy
    ''' Print_Preview_RECEIPT layout otherwise. It then shows it modally in frm_Repot_Print_Preview.
    ''' </summary>
    Private Sub Print_Preview_RECEIPT()
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim i As Integer = ListView1.FocusedItem.Index
            Dim Pay_Bil_ID As String = ListView1.Items(i).SubItems(11).Text

            With frm_Repot_Print_Preview
                Cursor.Current = Cursors.WaitCursor

                ' Joins bill, shop, cycles, contract and customer for this bill. It exposes
                ' contract and cycle columns under GF_ and GFS_ aliases next to all columns from
                ' *, with dates formatted in the Thai culture.
                Sql = String.Format("select (TGUR.EX_ID)AS GF_ID, Format(TPY.Pay_Date,'dd MMMM yyyy','TH')as Pay_DateTH, (TGURS.EXS_Cycle)as GFS_Cycle, Format(TGURS.EXS_CycleDate ,'dd MMMM yyyy','TH')as GFS_CycleDateTH, (TGURS.EXS_PriceS)as GFS_PriceS, (TGURS.EXS_PriceCycle)as GFS_PriceCycle , (TGURS.EXS_PriceS_Net)as GFS_PriceS_Net , * from TB_Bil_Pay TPY inner join tb_Shop TSH ON TPY.Pay_ShopID=TSH.Shop_ID inner join TB_Guarantee_EX_Sub TGURS ON TPY.Pay_Bil_ID=TGURS.EXS_BilPay_ID inner join TB_Guarantee_EX TGUR ON TGURS.EXS_ID=TGUR.EX_ID inner join TB_Customer TCS ON TGUR.EX_CusID=TCS.CS_ID Where TPY.Pay_ShopID='" & Frm_main.Lbl_ShopID.Text & "' AND TPY.Pay_Bil_ID='" & Sql_Text(Pay_Bil_ID) & "' ORDER BY TGURS.EXS_CycleDate ASC")
                Dim sqlF As New Telerik.Reporting.SqlDataSource
                ' An empty Swicht_ConnectionString_Control setting selects Cn_Report, and any
                ' other value selects Cn_Report2. The report runs the query against that
                ' connection.
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    sqlF.ConnectionString = Cn_Report
                    ' SelectCommand receives the current text of Sql, so the later reassignments
                    ' of Sql for the sum queries don't change what the report runs.
                    sqlF.SelectCommand = Sql
                Else
                    sqlF.ConnectionString = Cn_Report2
                    sqlF.SelectCommand = Sql
                End If

                ' The same query is also run here so its row count can choose the layout and its
                ' first row can supply IDs and the collector name.
                Dim Dt As DataTable = cmd_excuteTeDataTable()

                Dim baht As New MoneyExt

                'ถ้าชำระมากกว่า 1 งวด
                If Dt.Rows.Count > 1 Then
                    Dim rpt As New Print_Preview_Gu_RECEIPT_A5

                    ' Sums EXS_PriceCycle over the paid cycles of this bill and turns the sum into
                    ' Thai words in brackets. For two paid cycles of 1,500.00 the words describe
                    ' 3,000.
                    Sql = String.Format("select SUM(EXS_PriceCycle)as T_EXS_PriceCycle from TB_Guarantee_EX_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EXS_Status='ชำระแล้ว' And EXS_BilPay_ID='" & Sql_Text(Dt.Rows(0).Item("EXS_BilPay_ID").ToString) & "'") 'ยอดเงิน คืนละ X งวด ตัวเงิน
                    Dim Dt_EXS As DataTable = cmd_excuteTeDataTable()
                    Dim T_price_Thai As String = "( " & baht.NumberToThaiWord(CDbl(Dt_EXS.Rows(0).Item("T_EXS_PriceCycle").ToString)) & " )"
                    rpt.T_Thai_Bath.Value = T_price_Thai

                    ' Outstanding balance of the whole contract. isnull turns a missing sum into
                    ' 0, so a fully paid contract prints 0.00.
                    Sql = String.Format("select isnull(SUM(EXS_PriceCycle),0)as T_EXS_PriceCycle from TB_Guarantee_EX_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EXS_Status='ค้างชำระ' And EXS_ID='" & Sql_Text(Dt.Rows(0).Item("EX_ID").ToString) & "'") 'ยอดเงิน 
                    Dim Dt_EXS2 As DataTable = cmd_excuteTeDataTable()
                    rpt.Txt_T_GFS_PriceCycle.Value = CDbl(Dt_EXS2.Rows(0).Item("T_EXS_PriceCycle")).ToString("#,##0.00")

                    ' The collector name is printed only when the Sinager_Name setting is
                    ' non-empty.
                    If My.Settings.Sinager_Name <> "" Then
                        rpt.Txt_EM_Name_Money.Value = Dt.Rows(0).Item("UserName").ToString
                    End If

                    ' The data source is set last, then the viewer is refreshed and shown modally.
                    rpt.DataSource = sqlF
                    .ReportViewer_PrintPreview.ReportSource = rpt
                    .ReportViewer_PrintPreview.RefreshReport()
                    .ShowDialog()
                Else
                    ' A single-cycle bill uses the A5 layout when Print_RECEIPT is empty, filled
                    ' exactly as in the multi-cycle branch.
                    If My.Settings.Print_RECEIPT = "" Then
                        Dim rpt As New Print_Preview_Gu_RECEIPT_A5

                        Sql = String.Format("select SUM(EXS_PriceCycle)as T_EXS_PriceCycle from TB_Guarantee_EX_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EXS_Status='ชำระแล้ว' And EXS_BilPay_ID='" & Sql_Text(Dt.Rows(0).Item("EXS_BilPay_ID").ToString) & "'") 'ยอดเงิน คืนละ X งวด ตัวเงิน
                        Dim Dt_EXS As DataTable = cmd_excuteTeDataTable()
                        Dim T_price_Thai As String = "( " & baht.NumberToThaiWord(CDbl(Dt_EXS.Rows(0).Item("T_EXS_PriceCycle").ToString)) & " )"
                        rpt.T_Thai_Bath.Value = T_price_Thai

                        Sql = String.Format("select isnull(SUM(EXS_PriceCycle),0)as T_EXS_PriceCycle from TB_Guarantee_EX_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EXS_Status='ค้างชำระ' And EXS_ID='" & Sql_Text(Dt.Rows(0).Item("EX_ID").ToString) & "'") 'ยอดเงิน 
                        Dim Dt_EXS2 As DataTable = cmd_excuteTeDataTable()
                        rpt.Txt_T_GFS_PriceCycle.Value = CDbl(Dt_EXS2.Rows(0).Item("T_EXS_PriceCycle")).ToString("#,##0.00")

                        If My.Settings.Sinager_Name <> "" Then
                            rpt.Txt_EM_Name_Money.Value = Dt.Rows(0).Item("UserName").ToString
                        End If

                        rpt.DataSource = sqlF
                        .ReportViewer_PrintPreview.ReportSource = rpt
                        .ReportViewer_PrintPreview.RefreshReport()
                        .ShowDialog()
                    Else
                        ' Two-copy layout: every amount and name is written into both the first
                        ' field and its "2" counterpart. The amount in words comes straight from
                        ' the single row's EXS_PriceCycle rather than from a sum query.
                        Dim rpt As New Print_Preview_RECEIPT

                        'ยอดเงิน
                        Dim T_price_Thai As String = "( " & baht.NumberToThaiWord(CDbl(Dt.Rows(0).Item("EXS_PriceCycle").ToString)) & " )"
                        rpt.T_Thai_Bath.Value = T_price_Thai
                        rpt.T_Thai_Bath2.Value = T_price_Thai

                        Sql = String.Format("select isnull(SUM(EXS_PriceCycle),0)as T_EXS_PriceCycle from TB_Guarantee_EX_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EXS_Status='ค้างชำระ' And EXS_ID='" & Sql_Text(Dt.Rows(0).Item("EX_ID").ToString) & "'") 'ยอดเงิน 
                        Dim Dt_EXS2 As DataTable = cmd_excuteTeDataTable()
                        rpt.Txt_T_GFS_PriceCycle.Value = CDbl(Dt_EXS2.Rows(0).Item("T_EXS_PriceCycle")).ToString("#,##0.00")
                        rpt.Txt_T_GFS_PriceCycle2.Value = CDbl(Dt_EXS2.Rows(0).Item("T_EXS_PriceCycle")).ToString("#,##0.00")

                        If My.Settings.Sinager_Name <> "" Then
                            rpt.Txt_EM_Name_Money.Value = Dt.Rows(0).Item("UserName").ToString
                            rpt.Txt_EM_Name_Money2.Value = Dt.Rows(0).Item("UserName").ToString
                        End If

                        rpt.DataSource = sqlF
                        .ReportViewer_PrintPreview.ReportSource = rpt
                        .ReportViewer_PrintPreview.RefreshReport()
                        .ShowDialog()
                    End If
                End If
            End With
        End If
    End Sub


End Class
