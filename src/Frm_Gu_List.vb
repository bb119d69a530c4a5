' Lists the current shop's loan contracts for a date range and drives the related dialogs: editing
' a contract, taking installment payments, printing the contract and receipts, and deleting a
' contract with its dependent rows. Search_Data fills ListView1 with one row per contract and ends
' with a totals row. Column 2 of that list holds the contract ID, which every later action reads
' from the focused row, and some of them keep it in the GF_ID field. With CheckBox1 ticked,
' Search_Data_ListView2 shows the installments of the focused contract in ListView2, and the
' payment and receipt actions read from there. Every query is assigned to the shared Sql variable
' immediately before the cmd_excute* call that uses it, so each assignment must stay paired with
' its call.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms

Public Class Frm_Gu_List
    ''' <summary>
    ''' Contract ID from column 2 of the focused ListView1 row. It is set by the context menu, by
    ''' reprint and by the installment search. Btn_Delete_Click declares a local of the same name,
    ''' so deleting leaves this field unchanged.
    ''' </summary>
    Private GF_ID As String
    ''' <summary>
    ''' Both pickers are set before Search_Data runs because its query reads them, so the first list
    ''' covers the month that contains Today.
    ''' </summary>
    Private Sub Frm_Gu_List_Load_1(sender As Object, e As EventArgs) Handles Me.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        Search_Data()

    End Sub
    ''' <summary>
    ''' Prepares the shared Frm_Gu_Ad instance for a new contract: the ID box is editable, both
    ''' dates are today, an ID is generated, and the save button gets the blue "new" caption.
    ''' ShowDialog is modal and ListView1 is not reloaded afterwards, so the list shows a new
    ''' contract only after the next search.
    ''' </summary>
    Private Sub Btn_Open_Click_1(sender As Object, e As EventArgs) Handles Btn_Open.Click
        With Frm_Gu_Ad
            .Txt_Bil_ID.Enabled = True
            .DateTimePicker1.Value = Today
            .DateTimePicker2.Value = Today
            ' DISTINCT with ORDER BY ASC makes row 0 the alphabetically first loan-contract book
            ' of this shop. When the shop has no such book, the combo text is left as it was.
            Sql = "select Distinct Book_Name from TB_Book_Bank Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND Book_Control='สัญญาเงินกู้' ORDER BY Book_Name ASC"
            Dim dt1 As DataTable = cmd_excuteTeDataTable()
            If dt1.Rows.Count >= 1 Then
                .Combo_BookNameControl.Text = dt1.Rows(0)("Book_Name").ToString
            End If
            .genarate_ID_Auto()
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub txt_Search_KeyPress_1(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Chr(13) is Enter. Setting Handled stops the key from reaching the text box, so the
        ' search runs without the character being processed.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub
    Private Sub Btn_Search_Click_1(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub
    ''' <summary>
    ''' Only the search text is cleared, so the new search covers every contract in the date range
    ''' still shown in the pickers. ListView2 is emptied because its installments belonged to a
    ''' contract that may no longer be listed.
    ''' </summary>
    Private Sub Btn_Reset_Click_1(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        txt_Search.Text = ""
        ListView2.Items.Clear()
        Search_Data()
    End Sub
    ''' <summary>
    ''' Rebuilds ListView1 from scratch. It runs one query for the contracts, then three queries for
    ''' each contract: the unpaid sum, the paid sums, and a count of unpaid installments that sets
    ''' the row colour. It then bands the rows and appends a totals row. It is Friend, so code
    ''' outside this form can refresh the list after saving.
    ''' </summary>
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor

        ' SQL binds AND tighter than OR, so each of the three OR branches repeats the shop and
        ' date filters. The search text is matched with LIKE '%text%' against the contract ID, the
        ' product or the customer name. An empty search text matches every contract in range.
        ' Quotes are doubled so the text stays a literal.
        Sql = String.Format("select Format(GF_Date,'dd MMM yyyy','TH')as GF_DateTH, * from TB_Gumoney TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND TGUR.GF_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TGUR.GF_ID like '%" & txt_Search.Text.Replace("'", "''") & "%' OR TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND TGUR.GF_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TGUR.GF_Product like '%" & txt_Search.Text.Replace("'", "''") & "%' OR TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND TGUR.GF_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TCS.CS_Name like '%" & txt_Search.Text.Replace("'", "''") & "%' ORDER BY GF_ID ASC")
        Dim dt As DataTable = cmd_excuteTeDataTable()

        ' The old totals row is cleared as well. Items therefore starts empty, and the index n
        ' inside the loop is also the index of the item just added.
        ListView1.Items.Clear()
        For n As Integer = 0 To dt.Rows.Count - 1
            ' Dim arr(19) creates 20 elements, indices 0 to 19. Index 19 is never filled and stays
            ' Nothing.
            Dim arr(19) As String
            ' The running number is Count + 1 taken before the add, so it equals n + 1.
            arr(0) = ListView1.Items.Count + 1
            arr(1) = dt.Rows(n)("GF_DateTH").ToString
            arr(2) = dt.Rows(n)("GF_ID").ToString
            arr(3) = dt.Rows(n)("CS_Name").ToString
            ' Seven address parts and the phone number are joined with single spaces. Empty parts
            ' leave repeated spaces.
            arr(4) = dt.Rows(n)("CS_ad1").ToString + " " + dt.Rows(n)("CS_ad2").ToString + " " + dt.Rows(n)("CS_ad3").ToString + " " + dt.Rows(n)("CS_ad4").ToString + " " + dt.Rows(n)("CS_ad5").ToString + " " + dt.Rows(n)("CS_ad6").ToString + " " + dt.Rows(n)("CS_ad7").ToString + " " + dt.Rows(n)("CS_Phone").ToString
            arr(5) = dt.Rows(n)("GF_Product").ToString
            ' CDbl throws on DBNull, so GF_PriceS_Net, GF_Cycle and GF_Price_Cycle must be
            ' non-null for every listed contract.
            arr(6) = CDbl(dt.Rows(n)("GF_PriceS_Net")).ToString("#,##0.00")
            arr(7) = dt.Rows(n)("GF_Type_Cycle").ToString
            arr(8) = CDbl(dt.Rows(n)("GF_Cycle")).ToString("#,##0")
            arr(9) = CDbl(dt.Rows(n)("GF_Price_Cycle")).ToString("#,##0.00")

            ' Column 10 holds the remaining debt: the sum of GFS_PriceCycle over installments with
            ' status 'ค้างชำระ'. GROUP BY returns one row when such installments exist and no row
            ' otherwise, and no row is shown as "0.00".
            Sql = "select Shop_ID,GFS_ID,GFS_Status, SUM(GFS_PriceCycle)as GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GFS_Status='ค้างชำระ' AND GFS_ID='" & dt.Rows(n)("GF_ID").ToString.Replace("'", "''") & "' Group by Shop_ID,GFS_ID,GFS_Status"
            Dim dt2 As DataTable = cmd_excuteTeDataTable()
            If dt2.Rows.Count >= 1 Then
                arr(10) = CDbl(dt2.Rows(0)("GFS_PriceCycle")).ToString("#,##0.00")
            Else
                arr(10) = "0.00"
            End If

            ' Columns 11 to 14 hold the sums over installments with status 'ชำระแล้ว'. A contract
            ' with nothing paid returns no row and gets "0.00" in all four columns.
            Sql = "select Shop_ID,GFS_ID,GFS_Status, SUM(GFS_Dok)as GFS_Dok, SUM(GFS_Bath_Chage)as GFS_Bath_Chage, SUM(GFS_Bath_Flo1)as GFS_Bath_Flo1, SUM(GFS_TPriceCycle)as GFS_TPriceCycle from TB_Gumoney_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GFS_Status='ชำระแล้ว' AND GFS_ID='" & dt.Rows(n)("GF_ID").ToString.Replace("'", "''") & "' Group by Shop_ID,GFS_ID,GFS_Status"
            Dim dt3 As DataTable = cmd_excuteTeDataTable()
            If dt3.Rows.Count >= 1 Then
                arr(11) = CDbl(dt3.Rows(0)("GFS_Dok")).ToString("#,##0.00")
                arr(12) = CDbl(dt3.Rows(0)("GFS_Bath_Chage")).ToString("#,##0.00")
                arr(13) = CDbl(dt3.Rows(0)("GFS_Bath_Flo1")).ToString("#,##0.00")
                arr(14) = CDbl(dt3.Rows(0)("GFS_TPriceCycle")).ToString("#,##0.00")
            Else
                arr(11) = "0.00"
                arr(12) = "0.00"
                arr(13) = "0.00"
                arr(14) = "0.00"
            End If
            ' Columns 15 to 18 hold the customer's book details joined by two spaces, the slip ID,
            ' the channel, and the user with the DateTimeNow value.
            arr(15) = dt.Rows(n)("CS_Book_ID").ToString + "  " + dt.Rows(n)("CS_Book_Name").ToString + "  " + dt.Rows(n)("CS_Book_Bank").ToString
            arr(16) = dt.Rows(n)("GF_SlipID").ToString
            arr(17) = dt.Rows(n)("GF_Channel").ToString
            arr(18) = dt.Rows(n)("UserName").ToString + " " + dt.Rows(n)("DateTimeNow").ToString

            Dim lvi As New ListViewItem(arr)
            ListView1.Items.Add(lvi)

            ' This must be False for the per-cell ForeColor and BackColor set below to appear.
            ' Otherwise the item's own style paints every cell.
            ListView1.Items(n).UseItemStyleForSubItems = False

            ' This is the third query for each contract. With any unpaid installment, the amount
            ' in column 6 is blue and the debt in column 10 is red. With none, every cell is
            ' green.
            Sql = "select Count (GFS_Status) from TB_Gumoney_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GFS_Status='ค้างชำระ' AND GFS_ID='" & dt.Rows(n)("GF_ID").ToString.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                ListView1.Items(n).SubItems(6).ForeColor = Color.Blue
                ListView1.Items(n).SubItems(10).ForeColor = Color.Red
            Else
                ' The row was built with 20 subitems, so ListView1 may have at most 20 columns
                ' here. More columns would make SubItems(j) go out of range.
                For j As Integer = 0 To ListView1.Columns.Count - 1
                    ListView1.Items(n).SubItems(j).ForeColor = Color.Green
                Next
            End If

        Next

        ' Stepping by 2 up to Count - 2 colours rows in pairs. For example, with 5 contracts n is
        ' 0 and 2, so rows 0 to 3 are banded and row 4 keeps the default colours. The totals row
        ' is added later, so it is never banded.
        For n As Integer = 0 To ListView1.Items.Count - 2 Step 2
            For s As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(n).SubItems(s).BackColor = Color.White
            Next
            For s As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(n + 1).SubItems(s).BackColor = Color.LightYellow
            Next
        Next

        ' ผลรวมของ Column ในListview ช่อง 6 เป็นจำนวนเงิน
        Dim SumCol6 As Double = Sum_Column_Currency(ListView1, 6)
        ' The sums are read from the formatted cell text and taken before the totals row is
        ' appended, so no total counts itself.
        Dim SumCol10 As Double = Sum_Column_Currency(ListView1, 10)
        Dim SumCol11 As Double = Sum_Column_Currency(ListView1, 11)
        Dim SumCol12 As Double = Sum_Column_Currency(ListView1, 12)
        Dim SumCol13 As Double = Sum_Column_Currency(ListView1, 13)
        Dim SumCol14 As Double = Sum_Column_Currency(ListView1, 14)

        '--------ผลรวมของจำนวนเงินเปิดบิล และ รวมหนี้คงเหลือ
        'Create the actual sum subtotal row  
        Dim arrs(14) As String
        ' The array has 15 elements, indices 0 to 14. Only the label in column 5 and the sums in
        ' columns 6 and 10 to 14 are set, and the other cells stay blank. Its column 2 is empty,
        ' so the context menu and the actions that read the contract ID find no contract on this
        ' row.
        arrs(5) = "ยอดรวม "
        arrs(6) = SumCol6.ToString("#,##0.00")
        arrs(10) = SumCol10.ToString("#,##0.00")
        arrs(11) = SumCol11.ToString("#,##0.00")
        arrs(12) = SumCol12.ToString("#,##0.00")
        arrs(13) = SumCol13.ToString("#,##0.00")
        arrs(14) = SumCol14.ToString("#,##0.00")
        Dim lvis As New ListViewItem(arrs)
        ListView1.Items.Add(lvis)
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' The button and a double-click both go through Get_Dat_Listview, so both open the same edit
    ''' dialog.
    ''' </summary>
    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bill.Click
        Get_Dat_Listview()

    End Sub
    Private Sub ListView1_DoubleClick_1(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Get_Dat_Listview()
    End Sub
    ''' <summary>
    ''' Loads the focused contract into Frm_Gu_Ad in edit mode. The row comes from FocusedItem, not
    ''' from SelectedItems. Any failure inside the Try, including a missing row, is shown with the
    ''' exception text and the dialog is not opened.
    ''' </summary>
    Private Sub Get_Dat_Listview()
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim Select_Row As Integer = ListView1.FocusedItem.Index
            Dim Invoice_ID As String = ListView1.Items(Select_Row).SubItems(2).Text
            With Frm_Gu_Ad
                Try
                    ' Every join is INNER, so a contract without a matching customer, any of its
                    ' three employees, its purchase address or a TB_Book_Bank_Sub row returns no
                    ' row. Rows(0) then throws into the Catch. Choosing the totals row ends the
                    ' same way, because its ID is empty. The TEM2 and TEM3 columns get aliases
                    ' because SELECT * returns duplicate names from the repeated employee table.
                    Sql = "select * , (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3 from TB_Gumoney TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.GF_SaleID=TEM.EM_ID inner join TB_Emproyee TEM2 ON TGUR.GF_SaleID2=TEM2.EM_ID inner join TB_Emproyee TEM3 ON TGUR.GF_SaleID3=TEM3.EM_ID inner join TB_AddPurchase TAdd ON TGUR.GF_AddID=TAdd.AD_ID inner join TB_Book_Bank_Sub TBS ON TGUR.GF_ID=TBS.Bil_Number Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND TGUR.GF_ID='" & Invoice_ID.Replace("'", "''") & "'"
                    Dim dt As DataTable = cmd_excuteTeDataTable()
                    .Txt_Bil_ID.Text = dt.Rows(0)("GF_ID").ToString
                    ' The ID is locked in edit mode because it is the key that the other tables
                    ' use to find this contract.
                    .Txt_Bil_ID.Enabled = False
                    .Txt_Add_ID.Text = dt.Rows(0)("GF_AddID").ToString
                    ' A string is assigned to a Date property, so VB converts it with the current
                    ' culture. The same culture must parse what ToString produced.
                    .DateTimePicker1.Value = dt.Rows(0)("GF_Date").ToString
                    .DateTimePicker2.Value = dt.Rows(0)("GF_Date2").ToString
                    .Txt_Cus_ID.Text = dt.Rows(0)("GF_CusID").ToString
                    .Txt_EM_ID.Text = dt.Rows(0)("GF_SaleID").ToString
                    .Txt_EM_Name.Text = dt.Rows(0)("EM_Name").ToString
                    .Txt_EM_ID2.Text = dt.Rows(0)("EM_ID2").ToString
                    .Txt_EM_Name2.Text = dt.Rows(0)("EM_Name2").ToString
                    .Txt_EM_ID3.Text = dt.Rows(0)("EM_ID3").ToString
                    .Txt_EM_Name3.Text = dt.Rows(0)("EM_Name3").ToString

                    .Txt_Add_Name.Text = dt.Rows(0)("AD_ad1").ToString + " " + dt.Rows(0)("AD_ad2").ToString + " " + dt.Rows(0)("AD_ad3").ToString + " " + dt.Rows(0)("AD_ad4").ToString + " " + dt.Rows(0)("AD_ad5").ToString + " " + dt.Rows(0)("AD_ad6").ToString + " " + dt.Rows(0)("AD_ad7").ToString
                    .Txt_Cus_Name.Text = dt.Rows(0)("CS_Name").ToString + " " + dt.Rows(0)("CS_ad1").ToString + " " + dt.Rows(0)("CS_ad2").ToString + " " + dt.Rows(0)("CS_ad3").ToString + " " + dt.Rows(0)("CS_ad4").ToString + " " + dt.Rows(0)("CS_ad5").ToString + " " + dt.Rows(0)("CS_ad6").ToString + " " + dt.Rows(0)("CS_ad7").ToString
                    .Txt_Product_Name.Text = dt.Rows(0)("GF_Product").ToString
                    .Txt_Product_Detail.Text = dt.Rows(0)("GF_Prd_Detail").ToString
                    .Txt_PriceS_Net.Text = CDbl(dt.Rows(0)("GF_PriceS_Net")).ToString("#,##0.00")

                    .Combo_Type_Pay.Text = dt.Rows(0)("GF_Type_Pay").ToString
                    .Txt_Bath_Day.Text = dt.Rows(0)("GF_Bath_Day").ToString

                    .ComboBo1_Type_Cycle.Text = dt.Rows(0)("GF_Type_Cycle").ToString
                    .Combo3_Amout_Day.Text = dt.Rows(0)("GF_Amount_Day").ToString
                    ' The cycle count is shown as a whole number with thousands separators, the
                    ' same way column 8 of ListView1 shows it.
                    .ComboBox2_Cycle.Text = CDbl(dt.Rows(0)("GF_Cycle")).ToString("#,##0")
                    .Combo_Channel.Text = dt.Rows(0)("GF_Channel").ToString
                    .Txt_Slip_Bilid.Text = dt.Rows(0)("GF_SlipID").ToString
                    .Combo_Type_Dok.Text = dt.Rows(0)("GF_TypeDok").ToString
                    .Combo_Dok_Persen.Text = dt.Rows(0)("GF_DokPersen").ToString
                    .Reset_Datgridview1()
                    ' The red caption distinguishes edit mode from the blue "new" caption used by
                    ' Btn_Open_Click_1.
                    .btn_Save.Text = "แก้ใขข้อมูล"
                    .btn_Save.ForeColor = Color.Red

                    ' Saving is allowed only when the current user's account has Chk_12 equal to
                    ' "1". A missing account row makes Rows(0) throw into the Catch, and the
                    ' dialog is not shown.
                    Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
                    Dim dt_2 As DataTable = cmd_excuteTeDataTable()
                    If dt_2.Rows(0)("Chk_12") = "1" Then
                        .btn_Save.Enabled = True
                    Else
                        .btn_Save.Enabled = False
                    End If

                    ' Book_ID comes from the joined TB_Book_Bank_Sub row and is resolved to the
                    ' name shown in the book combo.
                    Sql = "select Book_Name from TB_Book_Bank Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND Book_ID='" & dt.Rows(0)("Book_ID").ToString.Replace("'", "''") & "'"
                    Dim dt_1 As DataTable = cmd_excuteTeDataTable()
                    .Combo_BookNameControl.Text = dt_1.Rows(0)("Book_Name").ToString

                    .ShowDialog()
                Catch ex As Exception
                    msg_confirm("ข้อมูลบางส่วนบกพร่อง ! " + ex.Message, "แจ้งเตือน")
                End Try
            End With
        Else
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub
    ''' <summary>
    ''' Enables the menu items for the focused contract. The totals row has an empty ID, so it
    ''' disables all three. With no selection nothing is changed, and the items keep their last
    ''' state. Delete is first enabled and then set again by the Chk_12 permission, so the
    ''' permission decides.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        If ListView1.SelectedItems.Count > 0 Then
            Dim Select_Row As Integer = ListView1.FocusedItem.Index
            GF_ID = ListView1.Items(Select_Row).SubItems(2).Text
            If GF_ID <> "" Then
                Btn_Open_Bill.Enabled = True
                Btn_Reprint.Enabled = True
                Btn_Delete.Enabled = True

                Sql = "select * from tb_User_Account where Username='" & Frm_main.Lbl_Username.Text.Replace("'", "''") & "'"
                Dim dt_2 As DataTable = cmd_excuteTeDataTable()
                If dt_2.Rows(0)("Chk_12") = "1" Then
                    Btn_Delete.Enabled = True
                Else
                    Btn_Delete.Enabled = False
                End If
            Else
                Btn_Open_Bill.Enabled = False
                Btn_Reprint.Enabled = False
                Btn_Delete.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds the Print_Preview_Gu_M report for the focused contract. Header fields are set one by
    ''' one from a single query, and the report's detail rows come from its own SqlDataSource.
    ''' </summary>
    Private Sub Btn_Reprint_Click(sender As Object, e As EventArgs) Handles Btn_Reprint.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim Select_Row As Integer = ListView1.FocusedItem.Index
            GF_ID = ListView1.Items(Select_Row).SubItems(2).Text

            With frm_Repot_Print_Preview
                Cursor.Current = Cursors.WaitCursor
                Dim item0 As New Print_Preview_Gu_M

                ' DATEDIFF(YEAR, ...) counts calendar-year boundaries, not whole years. For
                ' example, a birthday on 31 Dec 2000 gives 1 on 1 Jan 2001. The ages in CS_Ege and
                ' EM_Ege are computed this way.
                Sql = String.Format("select * , Format(GF_Date,'dd MMMM yyyy','TH')as GF_DateTH, DATEDIFF(YEAR, TEM.EM_Birthday , GETDATE()) AS EM_Ege, DATEDIFF(YEAR, TCS.CS_Birthday , GETDATE()) AS CS_Ege, (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3 from TB_Gumoney TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.GF_SaleID=TEM.EM_ID inner join TB_Emproyee TEM2 ON TGUR.GF_SaleID2=TEM2.EM_ID inner join TB_Emproyee TEM3 ON TGUR.GF_SaleID3=TEM3.EM_ID inner join TB_AddPurchase TAdd ON TGUR.GF_AddID=TAdd.AD_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND TGUR.GF_ID='" & GF_ID.Replace("'", "''") & "'")
                Dim dt As DataTable = cmd_excuteTeDataTable()
                item0.T1_ID.Value = " " & dt.Rows(0)("GF_ID").ToString
                ' The address parts get Thai labels between them, and the postcode comes last.
                item0.T2_Add.Value = " " & dt.Rows(0)("AD_ad1").ToString & " หมู่ที่ " & dt.Rows(0)("AD_ad2").ToString & " ซอย " & dt.Rows(0)("AD_ad3").ToString & " ถนน " & dt.Rows(0)("AD_ad4").ToString & " ตำบล " & dt.Rows(0)("AD_ad5").ToString & " อำเภอ " & dt.Rows(0)("AD_ad6").ToString & " จังหวัด " & dt.Rows(0)("AD_ad7").ToString & " " & dt.Rows(0)("AD_Post_ID").ToString
                item0.T3_Date.Value = " " & dt.Rows(0)("GF_DateTH").ToString
                item0.T4.Value = " " & dt.Rows(0)("CS_Name").ToString
                item0.T5.Value = " " & dt.Rows(0)("CS_Ege").ToString
                item0.T6.Value = " " & dt.Rows(0)("CS_ad1").ToString
                item0.T7.Value = " " & dt.Rows(0)("CS_ad2").ToString
                item0.T8.Value = " " & dt.Rows(0)("CS_ad3").ToString
                item0.T9.Value = " " & dt.Rows(0)("CS_ad4").ToString
                item0.T10.Value = " " & dt.Rows(0)("CS_ad5").ToString
                item0.T11.Value = " " & dt.Rows(0)("CS_ad6").ToString
                item0.T12.Value = " " & dt.Rows(0)("CS_ad7").ToString
                item0.T13.Value = " " & dt.Rows(0)("EM_Name").ToString
                item0.T14.Value = " " & dt.Rows(0)("EM_Ege").ToString
                item0.T15.Value = " " & dt.Rows(0)("EM_ad1").ToString
                item0.T16.Value = " " & dt.Rows(0)("EM_ad2").ToString
                item0.T17.Value = " " & dt.Rows(0)("EM_ad3").ToString
                item0.T18.Value = " " & dt.Rows(0)("EM_ad4").ToString
                item0.T19.Value = " " & dt.Rows(0)("EM_ad5").ToString
                item0.T20.Value = " " & dt.Rows(0)("EM_ad6").ToString
                item0.T21.Value = " " & dt.Rows(0)("EM_ad7").ToString
                item0.T22.Value = " " & CDbl(dt.Rows(0)("GF_PriceS_Net")).ToString("#,##0.00")
                Dim obj As New MoneyExt
                ' NumberToThaiWord turns the net amount's text into words, which the report prints
                ' in brackets under the figure.
                Dim BahtTx As String = "( " + obj.NumberToThaiWord(dt.Rows(0)("GF_PriceS_Net").ToString) + " )"
                item0.T23.Value = " " & BahtTx
                item0.T24.Value = " " & dt.Rows(0)("GF_DokPersen").ToString

                ' Installments are read newest first. Row 0 supplies the latest cycle date for
                ' T25, and row 1, the second newest, supplies the cycle amount for T26 and T27. A
                ' contract with fewer than two installments makes Rows(1) throw.
                Sql = String.Format("select Format(GFS_CycleDate,'dd MMMM yyyy','TH')as GFS_CycleDateTH, GFS_PriceCycle From TB_Gumoney_Sub Where GFS_ID='" & GF_ID.Replace("'", "''") & "' Order By GFS_CycleDate DESC ")
                Dim dt_sum As DataTable = cmd_excuteTeDataTable()
                item0.T25.Value = " " & dt_sum.Rows(0)("GFS_CycleDateTH").ToString
                item0.T26.Value = " " & CDbl(dt_sum.Rows(1)("GFS_PriceCycle")).ToString("#,##0.00")
                Dim obj_sum As New MoneyExt
                Dim BahtTx_sum As String = "( " + obj.NumberToThaiWord(dt_sum.Rows(1)("GFS_PriceCycle").ToString) + " )"
                item0.T27.Value = " " & BahtTx_sum

                item0.T28.Value = " ( " & dt.Rows(0)("GF_Product").ToString & " )"
                item0.T29.Value = "  " & dt.Rows(0)("GF_Prd_Detail").ToString & " "
                item0.T30.Value = " ( " & dt.Rows(0)("CS_Name").ToString & " )"
                item0.T30_2.Value = " " & dt.Rows(0)("CS_Phone").ToString
                item0.T31.Value = " " & dt.Rows(0)("EM_Name").ToString
                item0.T32.Value = " ( " & dt.Rows(0)("EM_Name2").ToString & " )"
                item0.T33.Value = " ( " & dt.Rows(0)("EM_Name3").ToString & " )"
                item0.T34.Value = "อ้างอิงสัญญาเลขที่  " & dt.Rows(0)("GF_ID").ToString

                ' This query is not run here. It becomes the report's SelectCommand and returns
                ' one row per installment, oldest first.
                Sql = String.Format("select * , Format(TGURS.GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH from TB_Gumoney TGUR inner join TB_Gumoney_Sub TGURS ON TGUR.GF_ID=TGURS.GFS_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND TGUR.GF_ID='" & GF_ID.Replace("'", "''") & "' ORDER BY TGURS.GFS_CycleDate ASC")

                Dim dbSourceA5 As New SqlDataSource()
                ' An empty Swicht_ConnectionString_Control setting selects Cn_Report, and any
                ' other value selects Cn_Report2. Both branches set the same SelectCommand.
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    dbSourceA5.ConnectionString = Cn_Report
                    dbSourceA5.SelectCommand = Sql
                Else
                    dbSourceA5.ConnectionString = Cn_Report2
                    dbSourceA5.SelectCommand = Sql
                End If
                ' The data source is attached before the viewer gets the report, and RefreshReport
                ' runs before the modal preview opens.
                item0.DataSource = dbSourceA5
                .ReportViewer_PrintPreview.ReportSource = item0
                .ReportViewer_PrintPreview.RefreshReport()
                .ShowDialog()
            End With
        End If
    End Sub

    ''' <summary>
    ''' The installment panel follows the checkbox. While it is unticked, clicks and status changes
    ''' leave ListView2 alone.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            GroupControl2_Cycle.Visible = True
        Else
            GroupControl2_Cycle.Visible = False
        End If
    End Sub
    Private Sub ListView1_Click(sender As Object, e As EventArgs) Handles ListView1.Click
        If CheckBox1.Checked Then
            Search_Data_ListView2()
        End If
    End Sub
    Private Sub Combo_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status.SelectedIndexChanged
        If CheckBox1.Checked Then
            Search_Data_ListView2()
        End If
    End Sub
    ''' <summary>
    ''' Typed keys are swallowed, so the status text changes only by picking an item, and the
    ''' exact-match status filter sees only listed values.
    ''' </summary>
    Private Sub Combo_Status_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Status.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Rebuilds ListView2 with the installments of the focused ListView1 contract. It is also
    ''' Friend, so it can be called from outside the form. With no selection the list keeps its old
    ''' content.
    ''' </summary>
    Friend Sub Search_Data_ListView2()
        Cursor.Current = Cursors.WaitCursor

        If ListView1.SelectedItems.Count > 0 Then
            Dim Select_Row As Integer = ListView1.FocusedItem.Index
            GF_ID = ListView1.Items(Select_Row).SubItems(2).Text

            ' The 'ทั้งหมด' item means no status filter. Any other item filters on an exact
            ' GFS_Status match. Both queries return at most 1000 rows, ordered by cycle date,
            ' because only one contract ID is selected.
            If Combo_Status.Text = "ทั้งหมด" Then
                Sql = String.Format("select TOP(1000) Format(TGUR.GF_Date,'dd MMM yyyy','TH')as GF_DateTH, Format(TGURS.GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH, TGUR.GF_ID,TGUR.GF_Product,TCS.CS_Name,TGURS.GFS_Cycle,TGURS.GFS_CycleDate,TGURS.GFS_PriceS,TGURS.GFS_PriceCycle,TGURS.GFS_PriceS_Net,TGURS.GFS_Status,TGURS.GFS_BilPay_ID from TB_Gumoney TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Gumoney_Sub TGURS ON TGUR.GF_ID=TGURS.GFS_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND TGUR.GF_ID='" & GF_ID.Replace("'", "''") & "' ORDER BY TGUR.GF_ID,TGURS.GFS_CycleDate ASC")

            Else
                Sql = String.Format("select TOP(1000) Format(TGUR.GF_Date,'dd MMM yyyy','TH')as GF_DateTH, Format(TGURS.GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH, TGUR.GF_ID,TGUR.GF_Product,TCS.CS_Name,TGURS.GFS_Cycle,TGURS.GFS_CycleDate,TGURS.GFS_PriceS,TGURS.GFS_PriceCycle,TGURS.GFS_PriceS_Net,TGURS.GFS_Status,TGURS.GFS_BilPay_ID from TB_Gumoney TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Gumoney_Sub TGURS ON TGUR.GF_ID=TGURS.GFS_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND TGURS.GFS_Status='" & Combo_Status.Text.Replace("'", "''") & "' AND TGUR.GF_ID='" & GF_ID.Replace("'", "''") & "' ORDER BY TGUR.GF_ID,TGURS.GFS_CycleDate ASC")

            End If

            Dim dt As DataTable = cmd_excuteTeDataTable()

            ListView2.Items.Clear()
            For n As Integer = 0 To dt.Rows.Count - 1
                ' 12 elements, indices 0 to 11, and each one is filled.
                Dim arr(11) As String
                ' As in Search_Data, the running number equals n + 1 because the list was cleared
                ' first.
                arr(0) = ListView2.Items.Count + 1
                arr(1) = dt.Rows(n)("GF_DateTH").ToString
                arr(2) = dt.Rows(n)("GF_ID").ToString
                arr(3) = dt.Rows(n)("GF_Product").ToString
                arr(4) = dt.Rows(n)("CS_Name").ToString
                arr(5) = dt.Rows(n)("GFS_Cycle").ToString
                arr(6) = dt.Rows(n)("GFS_CycleDateTH").ToString
                arr(7) = CDbl(dt.Rows(n)("GFS_PriceS")).ToString("#,##0.00")
                arr(8) = CDbl(dt.Rows(n)("GFS_PriceCycle")).ToString("#,##0.00")
                arr(9) = CDbl(dt.Rows(n)("GFS_PriceS_Net")).ToString("#,##0.00")
                arr(10) = dt.Rows(n)("GFS_Status").ToString
                arr(11) = dt.Rows(n)("GFS_BilPay_ID").ToString
                Dim lvi As New ListViewItem(arr)
                ListView2.Items.Add(lvi)
            Next

            ' The same pairwise banding as in Search_Data. With an odd row count the last row
            ' keeps the default colours.
            For n As Integer = 0 To ListView2.Items.Count - 2 Step 2
                For s As Integer = 0 To ListView2.Columns.Count - 1
                    ListView2.Items(n).SubItems(s).BackColor = Color.White
                Next
                For s As Integer = 0 To ListView2.Columns.Count - 1
                    ListView2.Items(n + 1).SubItems(s).BackColor = Color.LightYellow
                Next
            Next
            'เปลี่ยนสีเลขที่บิลชำระ และเลขที่บิลชำระเป็นชำระแล้ว
            For n As Integer = 0 To ListView2.Items.Count - 1
                ' The status is read back from column 10. 'ชำระแล้ว' turns the cycle, date, cycle
                ' amount and status cells green, and 'รับสภาพหนี้' turns them red. Any other
                ' status keeps the default colours, and UseItemStyleForSubItems is switched off
                ' only for these two.
                If ListView2.Items(n).SubItems(10).Text = "ชำระแล้ว" Then
                    ListView2.Items(n).UseItemStyleForSubItems = False
                    ListView2.Items(n).SubItems(5).ForeColor = Color.Green
                    ListView2.Items(n).SubItems(6).ForeColor = Color.Green
                    ListView2.Items(n).SubItems(8).ForeColor = Color.Green
                    ListView2.Items(n).SubItems(10).ForeColor = Color.Green
                ElseIf ListView2.Items(n).SubItems(10).Text = "รับสภาพหนี้" Then
                    ListView2.Items(n).UseItemStyleForSubItems = False
                    ListView2.Items(n).SubItems(5).ForeColor = Color.Red
                    ListView2.Items(n).SubItems(6).ForeColor = Color.Red
                    ListView2.Items(n).SubItems(8).ForeColor = Color.Red
                    ListView2.Items(n).SubItems(10).ForeColor = Color.Red
                End If
            Next

            ' ผลรวมของ Column ในListview ช่อง 8 เป็นจำนวนเงิน
            Dim SumCol8 As Double = Sum_Column_Currency(ListView2, 8)
            '--------ผลรวมของจำนวนเงินเปิดบิล และ รวมหนี้คงเหลือ
            'Create the actual sum subtotal row  
            Dim arrs2(14) As String
            ' The totals row puts its label in column 7 and the sum of column 8 in column 8. The
            ' sum was taken before this row was added. Its empty column 11 makes ContextMenuStrip2
            ' disable both actions for it.
            arrs2(7) = "ยอดรวม "
            arrs2(8) = SumCol8.ToString("#,##0.00")

            Dim lvis As New ListViewItem(arrs2)
            ListView2.Items.Add(lvis)
        End If
        ' The cursor is reset outside the If, so it is restored even when nothing is selected.
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Opens Frm_Recive_Money_GU to record a payment for the contract of the focused installment.
    ''' The grid lists every unpaid installment of that contract, not just the selected one. The pay
    ''' bill ID in column 11 chooses between a new bill and editing an existing one.
    ''' </summary>
    Private Sub Btn_Pay_Cycle_Click(sender As Object, e As EventArgs) Handles Btn_Pay_Cycle.Click
        Cursor.Current = Cursors.WaitCursor
        If ListView2.SelectedItems.Count > 0 Then
            Dim Select_Row As Integer = ListView2.FocusedItem.Index
            Dim Invoice_ID As String = ListView2.Items(Select_Row).SubItems(2).Text
            Dim Bil_ID As String = ListView2.Items(Select_Row).SubItems(11).Text
            With Frm_Recive_Money_GU
                ' This is the same joined header query as in Get_Dat_Listview, without the book
                ' join. Here there is no Try, so a contract without every joined row makes Rows(0)
                ' throw.
                Sql = "select * , (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3 from TB_Gumoney TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.GF_SaleID=TEM.EM_ID inner join TB_Emproyee TEM2 ON TGUR.GF_SaleID2=TEM2.EM_ID inner join TB_Emproyee TEM3 ON TGUR.GF_SaleID3=TEM3.EM_ID inner join TB_AddPurchase TAdd ON TGUR.GF_AddID=TAdd.AD_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND TGUR.GF_ID='" & Invoice_ID.Replace("'", "''") & "'"
                Dim dt As DataTable = cmd_excuteTeDataTable()
                .Txt_GF_Ful_ID.Text = dt.Rows(0)("GF_ID").ToString
                .DateTimePicker1.Value = Today
                .Txt_Cus_ID.Text = dt.Rows(0)("GF_CusID").ToString
                .Txt_EM_ID.Text = dt.Rows(0)("GF_SaleID").ToString
                .Txt_EM_Name.Text = dt.Rows(0)("EM_Name").ToString
                .Txt_Cus_Name.Text = dt.Rows(0)("CS_Name").ToString
                .Txt_Product_Name.Text = dt.Rows(0)("GF_Product").ToString
                ' Only installments with status 'ค้างชำระ' are loaded, oldest cycle first. The
                ' grid row index i therefore matches the DataTable row.
                Sql = String.Format("select Format(GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH, * from TB_Gumoney_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GFS_Status='ค้างชำระ' AND GFS_ID='" & .Txt_GF_Ful_ID.Text.Replace("'", "''") & "' Order By GFS_CycleDate ASC")
                Dim dt_sub As DataTable = cmd_excuteTeDataTable()
                '--เคลียGirdviewเดิมออก
                With .DataGridView1
                    ' The grid is cleared first, so each opening shows only this contract's unpaid
                    ' installments.
                    .Rows.Clear()
                    For i As Integer = 0 To dt_sub.Rows.Count - 1
                        .Rows.Add(1)
                        .Font = New Font("Tahoma", 11, FontStyle.Regular)
                        .Rows(i).Height = 25
                        ' Cell 0 is made editable explicitly. Cells 9, 10 and 13 are not in the
                        ' read-only list below, so they also stay editable. All the other filled
                        ' cells are locked.
                        .Rows(i).Cells(0).ReadOnly = False
                        .Rows(i).Cells(1).Value = i + 1
                        .Rows(i).Cells(2).Value = dt_sub.Rows(i)("GFS_Cycle").ToString
                        .Rows(i).Cells(3).Value = dt_sub.Rows(i)("GFS_CycleDateTH").ToString
                        .Rows(i).Cells(4).Value = CDbl(dt_sub.Rows(i)("GFS_PriceS")).ToString("#,##0.00")
                        .Rows(i).Cells(5).Value = CDbl(dt_sub.Rows(i)("GFS_PriceCycle")).ToString("#,##0.00")
                        .Rows(i).Cells(6).Value = CDbl(dt_sub.Rows(i)("GFS_PriceS_Net")).ToString("#,##0.00")
                        ' GFS_Date_Over is shown without decimals. Like the other CDbl columns, it
                        ' must not be null.
                        .Rows(i).Cells(7).Value = CDbl(dt_sub.Rows(i)("GFS_Date_Over")).ToString("#,##0")
                        .Rows(i).Cells(8).Value = CDbl(dt_sub.Rows(i)("GFS_Bath_Chage")).ToString("#,##0.00")
                        .Rows(i).Cells(9).Value = CDbl(dt_sub.Rows(i)("GFS_Bath_Flo1")).ToString("#,##0.00")
                        .Rows(i).Cells(10).Value = CDbl(dt_sub.Rows(i)("GFS_Bath_Flo2")).ToString("#,##0.00")
                        .Rows(i).Cells(11).Value = CDbl(dt_sub.Rows(i)("GFS_TPriceCycle")).ToString("#,##0.00")
                        .Rows(i).Cells(11).Style.ForeColor = Color.Blue
                        .Rows(i).Cells(12).Value = dt_sub.Rows(i)("GFS_Status").ToString
                        .Rows(i).Cells(13).Value = dt_sub.Rows(i)("GFS_Remark").ToString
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

                .Combo1_EM_Money.Items.Clear()
                ' The combo is filled with the full names of this shop's user accounts whose
                ' Status is 'ทำงาน', sorted by name. The current user's full name is then the
                ' default.
                Sql = "select (FirstName+' '+LastName)as Firt_Last from tb_User_Account Where Status='ทำงาน' AND Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' ORDER BY Firt_Last ASC"
                cmd_excuteComboBoxAndListBox(.Combo1_EM_Money)
                .Combo1_EM_Money.Text = Frm_main.Lbl_User_Ful_Name.Text

                .Lbl_Title.Text = "ออกใบรับชำระค่างวด-สัญญาเงินกู้"
                ' "-" in the pay bill column marks an installment that has no bill yet, so a new
                ' ID is generated and the save caption is the blue "new" one. Any other value is
                ' loaded as the bill to edit, with the red caption.
                If Bil_ID = "-" Then
                    .genarate_ID_Auto()
                    .btn_Save.Text = "บันทึกข้อมูล"
                    .btn_Save.ForeColor = Color.Blue
                Else
                    .Txt_Pay_Bil_ID.Text = Bil_ID
                    .btn_Save.Text = "แก้ใขข้อมูล"
                    .btn_Save.ForeColor = Color.Red
                End If


                ' ----------ค้นหาธนาคาร
                Sql = "select TB.Book_Name from TB_Book_Bank TB inner join TB_Book_Bank_Sub TBS ON TB.Book_ID=TBS.Book_ID Where TBS.Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND TBS.Bil_Number='" & dt.Rows(0)("GF_ID").ToString.Replace("'", "''") & "'"
                Dim dt_1 As DataTable = cmd_excuteTeDataTable()
                .Combo_BookNameControl.Text = dt_1.Rows(0)("Book_Name").ToString
                .ShowDialog()
            End With
        Else
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub
    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        Print_Preview_RECEIPT()
    End Sub
    ''' <summary>
    ''' Previews the receipt for the pay bill in column 11 of the focused installment. The layout
    ''' depends on how many installments that bill covers and on the Print_RECEIPT setting.
    ''' </summary>
    Private Sub Print_Preview_RECEIPT()
        Cursor.Current = Cursors.WaitCursor
        If ListView2.SelectedItems.Count > 0 Then

            Dim Select_Row As Integer = ListView2.FocusedItem.Index
            Dim Bil_ID As String = ListView2.Items(Select_Row).SubItems(11).Text

            With frm_Repot_Print_Preview
                Cursor.Current = Cursors.WaitCursor
                ' Returns one row for each installment with status 'ชำระแล้ว' that was paid by
                ' this bill, joined to the bill, the shop, the contract and the customer, oldest
                ' cycle first.
                Sql = String.Format("select Format(TPY.Pay_Date,'dd MMMM yyyy','TH')as Pay_DateTH, Format(TGURS.GFS_CycleDate ,'dd MMMM yyyy','TH')as GFS_CycleDateTH , * from TB_Bil_Pay TPY inner join tb_Shop TSH ON TPY.Pay_ShopID=TSH.Shop_ID inner join TB_Gumoney_Sub TGURS ON TPY.Pay_Bil_ID=TGURS.GFS_BilPay_ID inner join TB_Gumoney TGUR ON TGURS.GFS_ID=TGUR.GF_ID inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID Where TPY.Pay_ShopID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND TPY.Pay_Bil_ID='" & Bil_ID.Replace("'", "''") & "' And GFS_Status='ชำระแล้ว' ORDER BY TGURS.GFS_CycleDate ASC")
                Dim dbSourceA5 As New SqlDataSource()
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    dbSourceA5.ConnectionString = Cn_Report
                    dbSourceA5.SelectCommand = Sql
                Else
                    dbSourceA5.ConnectionString = Cn_Report2
                    dbSourceA5.SelectCommand = Sql
                End If

                ' The same Sql text is also run here to count the rows. SelectCommand already
                ' holds its own copy, so the later reassignments of Sql do not change what the
                ' report loads.
                Dim dt As DataTable = cmd_excuteTeDataTable()
                Dim obj As New MoneyExt
                ' For example, a bill covering 3 installments returns 3 rows and always uses the
                ' A5 layout. A single-row bill uses A5 only when the Print_RECEIPT setting is
                ' empty.
                If dt.Rows.Count > 1 Then
                    '--จ่ายทุกงวดรวมมีมากกว่า1
                    Dim item0 As New Print_Preview_Gu_RECEIPT_A5
                    ' The amount in words is the sum of GFS_TPriceCycle over every installment
                    ' paid by this bill. An empty dt makes Rows(0) throw before this point is
                    ' reached.
                    Sql = String.Format("select SUM(GFS_TPriceCycle)as T_GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GFS_Status='ชำระแล้ว' And GFS_BilPay_ID='" & dt.Rows(0)("GFS_BilPay_ID").ToString.Replace("'", "''") & "'")
                    Dim dt_T_Thai_Bath As DataTable = cmd_excuteTeDataTable()
                    Dim BahtTx As String = "( " + obj.NumberToThaiWord(dt_T_Thai_Bath.Rows(0)("T_GFS_PriceCycle").ToString) + " )"
                    item0.T_Thai_Bath.Value = BahtTx
                    ' ISNULL(..., 0) turns "no unpaid installments left" into 0 instead of NULL,
                    ' so CDbl gets a number for the remaining debt.
                    Sql = String.Format("select isnull(SUM(GFS_PriceCycle),0)as T_GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GFS_Status='ค้างชำระ' And GFS_ID='" & dt.Rows(0)("GFS_ID").ToString.Replace("'", "''") & "'")
                    Dim dt_GFS_PriceCycle As DataTable = cmd_excuteTeDataTable()
                    item0.Txt_T_GFS_PriceCycle.Value = CDbl(dt_GFS_PriceCycle.Rows(0)("T_GFS_PriceCycle")).ToString("#,##0.00")

                    ' The cashier name goes onto the receipt only when the Sinager_Name setting is
                    ' non-empty.
                    If My.Settings.Sinager_Name <> "" Then
                        item0.Txt_EM_Name_Money.Value = dt.Rows(0)("UserName").ToString
                    End If

                    item0.DataSource = dbSourceA5
                    .ReportViewer_PrintPreview.ReportSource = item0
                    .ReportViewer_PrintPreview.RefreshReport()
                    .ShowDialog()
                Else
                    If My.Settings.Print_RECEIPT = "" Then
                        Dim item0 As New Print_Preview_Gu_RECEIPT_A5
                        Sql = String.Format("select SUM(GFS_TPriceCycle)as T_GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GFS_Status='ชำระแล้ว' And GFS_BilPay_ID='" & dt.Rows(0)("GFS_BilPay_ID").ToString.Replace("'", "''") & "'")
                        Dim dt_T_Thai_Bath As DataTable = cmd_excuteTeDataTable()
                        Dim BahtTx As String = "( " + obj.NumberToThaiWord(dt_T_Thai_Bath.Rows(0)("T_GFS_PriceCycle").ToString) + " )"
                        item0.T_Thai_Bath.Value = BahtTx
                        Sql = String.Format("select isnull(SUM(GFS_PriceCycle),0)as T_GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GFS_Status='ค้างชำระ' And GFS_ID='" & dt.Rows(0)("GFS_ID").ToString.Replace("'", "''") & "'")
                        Dim dt_GFS_PriceCycle As DataTable = cmd_excuteTeDataTable()
                        item0.Txt_T_GFS_PriceCycle.Value = CDbl(dt_GFS_PriceCycle.Rows(0)("T_GFS_PriceCycle")).ToString("#,##0.00")

                        If My.Settings.Sinager_Name <> "" Then
                            item0.Txt_EM_Name_Money.Value = dt.Rows(0)("UserName").ToString
                        End If

                        item0.DataSource = dbSourceA5
                        .ReportViewer_PrintPreview.ReportSource = item0
                        .ReportViewer_PrintPreview.RefreshReport()
                        .ShowDialog()
                    Else
                        '--------ใบเสร็จปกติ
                        Dim item0 As New Print_Preview_Gu_RECEIPT()

                        ' With exactly one installment on the bill, its own GFS_TPriceCycle equals
                        ' the bill total, so no SUM query is needed.
                        Dim BahtTx As String = "( " + obj.NumberToThaiWord(dt.Rows(0)("GFS_TPriceCycle").ToString) + " )"
                        item0.T_Thai_Bath.Value = BahtTx
                        ' This layout repeats the amount in words, the remaining debt and the
                        ' cashier in "2" fields, so each pair must be set together.
                        item0.T_Thai_Bath2.Value = BahtTx

                        Sql = String.Format("select isnull(SUM(GFS_PriceCycle),0)as T_GFS_PriceCycle from TB_Gumoney_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GFS_Status='ค้างชำระ' And GFS_ID='" & dt.Rows(0)("GFS_ID").ToString.Replace("'", "''") & "'")
                        Dim dt_GFS_PriceCycle As DataTable = cmd_excuteTeDataTable()
                        item0.Txt_T_GFS_PriceCycle.Value = CDbl(dt_GFS_PriceCycle.Rows(0)("T_GFS_PriceCycle")).ToString("#,##0.00")
                        item0.Txt_T_GFS_PriceCycle2.Value = CDbl(dt_GFS_PriceCycle.Rows(0)("T_GFS_PriceCycle")).ToString("#,##0.00")

                        If My.Settings.Sinager_Name <> "" Then
                            item0.Txt_EM_Name_Money.Value = dt.Rows(0)("UserName").ToString
                            item0.Txt_EM_Name_Money2.Value = dt.Rows(0)("UserName").ToString
                        End If

                        item0.DataSource = dbSourceA5
                        .ReportViewer_PrintPreview.ReportSource = item0
                        .ReportViewer_PrintPreview.RefreshReport()
                        .ShowDialog()
                    End If
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Enables the installment actions. Status 'ค้างชำระ' with pay bill "-" allows payment only.
    ''' 'ชำระแล้ว' with a bill allows the receipt only. 'ปิดงวด' or 'ค้างชำระ' with a bill disables
    ''' both. An empty bill ID, such as on the totals row, or no selection disables both. Other
    ''' combinations, for example 'รับสภาพหนี้', leave the items as they were.
    ''' </summary>
    Private Sub ContextMenuStrip2_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip2.Opening
        If ListView2.SelectedItems.Count > 0 Then
            Dim Select_Row As Integer = ListView2.FocusedItem.Index
            Dim Status As String = ListView2.Items(Select_Row).SubItems(10).Text
            Dim Bil_ID As String = ListView2.Items(Select_Row).SubItems(11).Text

            If Bil_ID <> "" Then
                If Status = "ค้างชำระ" And Bil_ID = "-" Then
                    Btn_Pay_Cycle.Enabled = True
                    Btn_Print_Preview.Enabled = False

                ElseIf Status = "ชำระแล้ว" And Bil_ID <> "-" Then
                    Btn_Pay_Cycle.Enabled = False
                    Btn_Print_Preview.Enabled = True

                ElseIf Status = "ปิดงวด" And Bil_ID <> "-" Or Status = "ค้างชำระ" And Bil_ID <> "-" Then
                    Btn_Pay_Cycle.Enabled = False
                    Btn_Print_Preview.Enabled = False
                End If
            Else
                Btn_Pay_Cycle.Enabled = False
                Btn_Print_Preview.Enabled = False
            End If
        Else
            Btn_Pay_Cycle.Enabled = False
            Btn_Print_Preview.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Deletion order matters. Installment rows are read first because the pay bill IDs only live
    ''' on them. Then come the pay bills, the installments, the bank-book rows for the contract and
    ''' for each pay bill. The contract header goes last. Each step swallows its own errors, so
    ''' a failure does not stop the later steps. Only a successful header delete refreshes the list
    ''' and reports success.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        ' Acts on the focused ListView1 row. The totals row gives an empty ID, which only matches
        ' rows whose key is empty.
        If ListView1.SelectedItems.Count > 0 Then
            Dim Select_Row As Integer = ListView1.FocusedItem.Index
            Dim GF_ID As String = ListView1.Items(Select_Row).SubItems(2).Text

            ' Only a No answer stops here. Every other result of confirm goes on to delete.
            If confirm("คุณต้องการลบ สัญญาเลขที่ ( " & GF_ID & " ) ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then
                Exit Sub
            End If

            Sql = String.Format("Select GFS_ID, GFS_BilPay_ID from TB_Gumoney_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GFS_ID='" & GF_ID.Replace("'", "''") & "'")
            Dim dt As DataTable = cmd_excuteTeDataTable()
            '----ลบข้อมูล
            For n As Integer = 0 To dt.Rows.Count - 1
                Try
                    ' Several installments paid by one bill share its ID, so after the first
                    ' delete the repeats affect zero rows.
                    Sql = "delete from TB_Bil_Pay Where Pay_ShopID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND Pay_Bil_ID='" & dt.Rows(n)("GFS_BilPay_ID").ToString.Replace("'", "''") & "'"

                    If cmd_excuteNonquery() = 0 Then

                    End If
                Catch ex As Exception
                End Try
            Next

            Try
                Sql = "delete from TB_Gumoney_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GFS_ID='" & GF_ID.Replace("'", "''") & "'"

                If cmd_excuteNonquery() = 0 Then

                End If
            Catch ex As Exception
            End Try

            '-----------------------TB_Book_Bank_Sub
            Try
                ' Book rows are keyed by the contract ID in Bil_Number, the same key that
                ' Get_Dat_Listview joins on.
                Sql = "delete from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND Bil_Number='" & GF_ID.Replace("'", "''") & "'"

                If cmd_excuteNonquery() = 0 Then

                End If
            Catch ex As Exception
            End Try

            ' Every installment's pay bill ID is used here. With no installment rows, nothing is
            ' deleted and the header delete follows.
            For n As Integer = 0 To dt.Rows.Count - 1
                Try
                    Sql = "delete from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND Bil_Number='" & dt.Rows(n)("GFS_BilPay_ID").ToString.Replace("'", "''") & "'"

                    If cmd_excuteNonquery() = 0 Then

                    End If
                Catch ex As Exception
                End Try
            Next
            '-------------------------TB_Gumoney

            Try
                Sql = "delete from TB_Gumoney Where Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' AND GF_ID='" & GF_ID.Replace("'", "''") & "'"
                ' When no header row is deleted, the list is not refreshed and no message appears,
                ' although the earlier steps may already have removed rows. ListView2 is never
                ' cleared here, so it can still show the deleted contract's installments.
                If cmd_excuteNonquery() = 0 Then

                Else
                    Search_Data()
                    msg_ok("ดำเนินการลบข้อมูล สำเร็จ", "สำเร็จ")
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub

End Class
