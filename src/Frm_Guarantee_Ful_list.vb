''' <summary>
''' Lists a shop's sales-guarantee contracts for a date range and drives the forms that add, edit,
''' print, pay and delete them. Search_Data fills ListView1 with contracts joined to their customers
''' and adds a totals row. Clicking a contract makes Search_Data_ListView2 fill ListView2 with that
''' contract's installments. The context menus enable actions from the selected row and the user's
''' permission flag. Every query goes through the shared Sql variable, which must be assigned just
''' before each cmd_excuteTeDataTable or cmd_excuteNonquery call. The GF_ID field holds the contract
''' ID last read from the focused ListView1 row.
''' </summary>
Public Class Frm_Guarantee_Ful_list

    Dim GF_ID As String
    Dim RowsID As Integer = 0

    Private Sub Frm_Guarantee_Ful_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The wait cursor covers the first search; Search_Data puts the default cursor back when
        ' it finishes.
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon
        ' Search_Data reads these two pickers as the Between bounds on GF_Date, so they must be
        ' set before the call below.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)

        Call Search_Data()
    End Sub
    Private Sub Frm_Guarantee_Ful_list_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing hides the installment panel and empties ListView2, because Load does not clear
        ' them and would otherwise show the last contract's installments.
        GroupControl2_Cycle.Visible = False
        ListView2.Items.Clear()
    End Sub
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click

        ' This is the form's default instance, which Get_Dat_Listview also puts into edit mode, so
        ' new-record mode must undo those changes: the ID box is enabled again and the save button
        ' gets its blue caption back.
        With Frm_Guarantee_Ful_Ad
            .Txt_Bil_ID.Enabled = True
            .DateTimePicker1.Value = Today
            .DateTimePicker2.Value = Today


            ' Sql is a shared variable read by cmd_excuteTeDataTable, so it is assigned right
            ' before the call. It fetches the shop's distinct book names whose control type is the
            ' sales-contract book, sorted A to Z.
            Sql = "select Distinct Book_Name from TB_Book_Bank Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Book_Control='สัญญาซื้อขาย' ORDER BY Book_Name ASC"
            Dim DT As DataTable = cmd_excuteTeDataTable()
            ' The first book name alphabetically becomes the default. If the shop has no such
            ' book, the combo keeps whatever text it had before.
            If DT.Rows.Count >= 1 Then
                .Combo_BookNameControl.Text = DT.Rows(0).Item("Book_Name").ToString
            End If
            .genarate_ID_Auto()


            ' Blue "บันทึกข้อมูล" (save) marks new-record mode; Get_Dat_Listview sets red
            ' "แก้ใขข้อมูล" (edit) instead.
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue

            ' ShowDialog blocks until the add form closes, and this list is not searched again
            ' afterwards.
            .ShowDialog()
        End With
    End Sub
    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Call Search_Data()
    End Sub
    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        ' Reset clears the search text and the installment list but leaves the date range as it
        ' is.
        txt_Search.Text = ""
        ListView2.Items.Clear()
        Call Search_Data()
    End Sub
    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Enter runs the search. Setting Handled stops the text box from processing the key any
        ' further.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Call Search_Data()
        End If
    End Sub
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        ' Doubling each single quote keeps the text inside the SQL string literal; for example,
        ' ab'c becomes ab''c.
        Dim Search_Text As String = txt_Search.Text.Replace("'", "''")
        ' AND binds tighter than OR, so each of the three OR branches repeats the shop and date
        ' filter. A contract matches if its ID, product or customer name contains the text. Empty
        ' text gives LIKE '%%', which matches every non-null value. GF_DateTH is the contract date
        ' formatted with the Thai culture.
        Sql = String.Format("select Format(GF_Date,'dd MMM yyyy','TH')as GF_DateTH, * from TB_Guarantee_Ful TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.GF_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TGUR.GF_ID like '%" & Search_Text & "%' OR TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.GF_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TGUR.GF_Product like '%" & Search_Text & "%' OR TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.GF_Date Between '" & GetdateStart(DateTimePicker1.Value) & "' AND '" & GetdateStart(DateTimePicker2.Value) & "' AND TCS.CS_Name like '%" & Search_Text & "%' ORDER BY GF_ID ASC")
        Dim DT As DataTable = cmd_excuteTeDataTable()
        ' The list is emptied before refilling, so a repeated search never doubles the rows.
        ListView1.Items.Clear()
        For i As Integer = 0 To DT.Rows.Count - 1
            ' The indexes 0 to 14 give fifteen columns, in the order of ListView1's columns, which
            ' later code reads by index (2 is the contract ID; 6, 8, 9 and 10 are summed).
            Dim item(14) As String
            ' The row number is a running count from 1, taken before the row is added.
            item(0) = ListView1.Items.Count + 1
            item(1) = DT.Rows(i).Item("GF_DateTH").ToString
            item(2) = DT.Rows(i).Item("GF_ID").ToString

            item(3) = DT.Rows(i).Item("CS_Name").ToString
            ' Seven address parts and the phone number are joined with single spaces, so empty
            ' parts leave runs of spaces.
            item(4) = (DT.Rows(i).Item("CS_ad1").ToString & " " & DT.Rows(i).Item("CS_ad2").ToString & " " & DT.Rows(i).Item("CS_ad3").ToString & " " & DT.Rows(i).Item("CS_ad4").ToString & " " & DT.Rows(i).Item("CS_ad5").ToString & " " & DT.Rows(i).Item("CS_ad6").ToString & " " & DT.Rows(i).Item("CS_ad7").ToString) & " " & DT.Rows(i).Item("CS_Phone").ToString

            item(5) = DT.Rows(i).Item("GF_Product").ToString
            ' The money columns go through CDbl, so they must hold numeric, non-null values.
            ' "#,##0.00" gives two decimals with thousands separators; for example, 12500 becomes
            ' 12,500.00.
            item(6) = CDbl(DT.Rows(i).Item("GF_PriceC")).ToString("#,##0.00")
            item(7) = CDbl(DT.Rows(i).Item("GF_Persen")).ToString("#,##0.00")
            item(8) = CDbl(DT.Rows(i).Item("GF_PriceS")).ToString("#,##0.00")
            item(9) = CDbl(DT.Rows(i).Item("GF_Money_Dow")).ToString("#,##0.00")
            item(10) = CDbl(DT.Rows(i).Item("GF_PriceS_Net")).ToString("#,##0.00")
            item(11) = DT.Rows(i).Item("GF_Type_Cycle").ToString
            ' The cycle count is shown without decimals; for example, 12 becomes 12.
            item(12) = CDbl(DT.Rows(i).Item("GF_Cycle")).ToString("#,##0")
            item(13) = CDbl(DT.Rows(i).Item("GF_Price_Cycle")).ToString("#,##0.00")
            item(14) = DT.Rows(i).Item("UserName").ToString & " " & DT.Rows(i).Item("DateTimeNow").ToString
            Dim lvi As New ListViewItem(item)
            ListView1.Items.Add(lvi)
        Next

        ' Rows are painted in pairs up to Count-2, so i+1 is always a valid row. With 5 rows, i
        ' takes the values 0 and 2 and paints rows 0 to 3, and row 4 keeps the default colour. The
        ' totals row is added later and is not painted.
        For i As Integer = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items.Item(i).BackColor = Color.White
            ListView1.Items.Item(i + 1).BackColor = Color.LightYellow
        Next

        ' สั่งให้คำนาณทันที
        Dim Total_PriceC_Money As Double
        Dim Total_PriceS_Money As Double
        Dim Total_GF_Money_Dow_Money As Double
        Dim Total_PriceS_Net_Money As Double


        ' The sums read the text of ListView1's columns and run before the totals row is added, so
        ' that row is not among the rows read.
        Total_PriceC_Money = Sum_Column_Currency(ListView1, 6)
        Total_PriceS_Money = Sum_Column_Currency(ListView1, 8)
        Total_GF_Money_Dow_Money = Sum_Column_Currency(ListView1, 9)
        Total_PriceS_Net_Money = Sum_Column_Currency(ListView1, 10)

        ' Only the label and the summed columns of the totals row are filled. Its empty column 2
        ' (contract ID) is how Get_Dat_Listview and ContextMenuStrip1_Opening tell it apart from a
        ' contract.
        Dim item2(14) As String
        ' The label "ยอดรวม" (total) goes in the product column. Column 7 (percent) gets no total.
        item2(5) = "ยอดรวม "
        item2(6) = Total_PriceC_Money.ToString("#,##0.00")
        item2(8) = Total_PriceS_Money.ToString("#,##0.00")
        item2(9) = Total_GF_Money_Dow_Money.ToString("#,##0.00")
        item2(10) = Total_PriceS_Net_Money.ToString("#,##0.00")

        Dim lvi2 As New ListViewItem(item2)
        ListView1.Items.Add(lvi2)
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bill.Click
        Call Get_Dat_Listview()
    End Sub
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        Call Get_Dat_Listview()
    End Sub
    Private Sub Get_Dat_Listview()
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            ' The row is taken from FocusedItem, not from SelectedItems. The selection check above
            ' only makes sure that some row is selected.
            Dim selectedIndex As Integer = ListView1.FocusedItem.Index
            Dim Bil_ID As String = ListView1.Items.Item(selectedIndex).SubItems(2).Text
            ' The totals row has an empty ID, so double-clicking it does nothing.
            If Bil_ID = "" Then Exit Sub


            With Frm_Guarantee_Ful_Ad
                ' The inner joins require a matching customer, three employee rows (aliased TEM,
                ' TEM2 and TEM3), a purchase address, a type and a book entry numbered with this
                ' contract ID. Rows(0) below assumes at least one row comes back.
                Sql = "select * , (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3 from TB_Guarantee_Ful TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.GF_SaleID=TEM.EM_ID inner join TB_Emproyee TEM2 ON TGUR.GF_SaleID2=TEM2.EM_ID inner join TB_Emproyee TEM3 ON TGUR.GF_SaleID3=TEM3.EM_ID inner join TB_AddPurchase TAdd ON TGUR.GF_AddID=TAdd.AD_ID inner join TB_Type TY ON TGUR.GF_TypeID=TY.TY_ID inner join TB_Book_Bank_Sub TBS ON TGUR.GF_ID=TBS.Bil_Number Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.GF_ID='" & Bil_ID & "'"
                Dim DT As DataTable = cmd_excuteTeDataTable()

                .Txt_Bil_ID.Text = DT.Rows(0).Item("GF_ID").ToString
                ' The ID box is locked in edit mode, so the contract being edited keeps its key;
                ' Btn_Open_Click unlocks it again.
                .Txt_Bil_ID.Enabled = False
                .Txt_Add_ID.Text = DT.Rows(0).Item("GF_AddID").ToString
                ' The date is read as text and assigned to Value, so it must convert to a Date
                ' under the current culture.
                .DateTimePicker1.Value = DT.Rows(0).Item("GF_Date").ToString
                .DateTimePicker2.Value = DT.Rows(0).Item("GF_Date2").ToString
                .Txt_Cus_ID.Text = DT.Rows(0).Item("GF_CusID").ToString
                .Txt_EM_ID.Text = DT.Rows(0).Item("GF_SaleID").ToString
                .Txt_EM_Name.Text = DT.Rows(0).Item("EM_Name").ToString

                ' ชื่อและไอดีพนักงาน
                .Txt_EM_ID2.Text = DT.Rows(0).Item("EM_ID2").ToString
                .Txt_EM_Name2.Text = DT.Rows(0).Item("EM_Name2").ToString
                .Txt_EM_ID3.Text = DT.Rows(0).Item("EM_ID3").ToString
                .Txt_EM_Name3.Text = DT.Rows(0).Item("EM_Name3").ToString

                .Txt_Type_ID.Text = DT.Rows(0).Item("GF_TypeID").ToString
                .Txt_Type_Name.Text = DT.Rows(0).Item("TY_Name").ToString

                ' The purchase address is built from its seven parts, joined with spaces the same
                ' way as the customer address in the list.
                .Txt_Add_Name.Text = (DT.Rows(0).Item("AD_ad1").ToString & " " & DT.Rows(0).Item("AD_ad2").ToString & " " & DT.Rows(0).Item("AD_ad3").ToString & " " & DT.Rows(0).Item("AD_ad4").ToString & " " & DT.Rows(0).Item("AD_ad5").ToString & " " & DT.Rows(0).Item("AD_ad6").ToString & " " & DT.Rows(0).Item("AD_ad7").ToString)

                .Txt_Cus_Name.Text = (DT.Rows(0).Item("CS_Name").ToString & " " & DT.Rows(0).Item("CS_ad1").ToString & " " & DT.Rows(0).Item("CS_ad2").ToString & " " & DT.Rows(0).Item("CS_ad3").ToString & " " & DT.Rows(0).Item("CS_ad4").ToString & " " & DT.Rows(0).Item("CS_ad5").ToString & " " & DT.Rows(0).Item("CS_ad6").ToString & " " & DT.Rows(0).Item("CS_ad7").ToString)

                .Txt_Product_Name.Text = DT.Rows(0).Item("GF_Product").ToString
                .Txt_Product_Detail.Text = DT.Rows(0).Item("GF_Prd_Detail").ToString

                .Txt_PriceC.Text = CDbl(DT.Rows(0).Item("GF_PriceC")).ToString("#,##0.00")
                ' The percent is shown here with one decimal place, while the list shows it with
                ' two.
                .ComboBox1_Persen.Text = CDbl(DT.Rows(0).Item("GF_Persen")).ToString("#,##0.0")

                .Txt_Money_Dow.Text = CDbl(DT.Rows(0).Item("GF_Money_Dow")).ToString("#,##0.00")

                .ComboBo1_Type_Cycle.Text = DT.Rows(0).Item("GF_Type_Cycle").ToString
                .Combo3_Amout_Day.Text = DT.Rows(0).Item("GF_Amount_Day").ToString

                .ComboBox2_Cycle.Text = CDbl(DT.Rows(0).Item("GF_Cycle")).ToString("#,##0")

                .Combo_Type_Dok.Text = DT.Rows(0).Item("GF_TypeDok").ToString
                .Combo_Dok_Persen.Text = DT.Rows(0).Item("GF_DokPersen").ToString

                .Reset_Datgridview1()

                ' Red "แก้ใขข้อมูล" (edit) marks edit mode, as opposed to the blue save caption of
                ' new-record mode.
                .btn_Save.Text = "แก้ใขข้อมูล"
                .btn_Save.ForeColor = Color.Red

                '------------- สิทธิ์ในการ แก้ใขรายการ ------------
                Sql = "select * from tb_User_Account Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Username='" & Frm_main.Lbl_Username.Text & "'"
                ' The permission row is the current user's account in this shop. Rows(0) assumes
                ' that row exists.
                Dim DT_ As DataTable = cmd_excuteTeDataTable()
                ' Only a Chk_12 value of "1" lets the user save changes. Any other value leaves
                ' the form read-only in effect.
                If DT_.Rows(0).Item("Chk_12") = "1" Then
                    .btn_Save.Enabled = True
                Else
                    .btn_Save.Enabled = False
                End If


                .ShowDialog()
            End With

        Else
            ' The message ("please select an item") is shown when no row is selected.
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If

    End Sub
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        ' With nothing selected, the menu items keep the enabled state they had the last time the
        ' menu opened.
        If ListView1.SelectedItems.Count > 0 Then
            Btn_Open_Bill.Enabled = True
            Btn_Print_Preview.Enabled = True
            Btn_Delete.Enabled = True
            Btn_Reprint.Enabled = True
            Dim selectedIndex As Integer = ListView1.FocusedItem.Index
            ' The focused row's contract ID is stored in the GF_ID field.
            GF_ID = ListView1.Items.Item(selectedIndex).SubItems(2).Text
            ' An empty ID means the totals row is focused, so every contract action is disabled.
            If GF_ID <> "" Then
                '------------- สิทธิ์ในการ แก้ใขรายการ ------------
                Sql = "select * from tb_User_Account Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' And Username='" & Frm_main.Lbl_Username.Text & "'"
                Dim DT As DataTable = cmd_excuteTeDataTable()
                ' Delete follows the same Chk_12 permission that controls saving in the edit form.
                If DT.Rows(0).Item("Chk_12") = "1" Then
                    Btn_Delete.Enabled = True
                Else
                    Btn_Delete.Enabled = False
                End If
            Else
                Btn_Open_Bill.Enabled = False
                Btn_Print_Preview.Enabled = False
                Btn_Delete.Enabled = False
                Btn_Reprint.Enabled = False
            End If
        End If

    End Sub
    Private Sub btn_Print_Guarantee_Ful_Click(sender As Object, e As EventArgs) Handles btn_Print_Guarantee_Ful.Click
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim selectedIndex As Integer = ListView1.FocusedItem.Index
            ' The focused row's ID is passed to M_bil to print the contract. The cursor is not
            ' reset here.
            GF_ID = ListView1.Items.Item(selectedIndex).SubItems(2).Text

            Call M_bil.Guarantee_Ful(GF_ID)

        End If
    End Sub
    Private Sub btn_Print_Delivery_Ful_Click(sender As Object, e As EventArgs) Handles btn_Print_Delivery_Ful.Click
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim selectedIndex As Integer = ListView1.FocusedItem.Index
            GF_ID = ListView1.Items.Item(selectedIndex).SubItems(2).Text

            ' Same as the contract print, but sends the focused ID to M_bil's delivery-document
            ' printout.
            Call M_bil.Guarantee_Delivery_Ful(GF_ID)

        End If
    End Sub
    Private Sub CheckBox1_Frm_Maximized_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1_Frm_Maximized.CheckedChanged
        If CheckBox1_Frm_Maximized.Checked Then
            ' The checkbox only shows or hides the panel; FormClosing hides it again.
            GroupControl2_Cycle.Visible = True
        Else
            GroupControl2_Cycle.Visible = False
        End If
    End Sub
    Private Sub ListView1_MouseClick(sender As Object, e As MouseEventArgs) Handles ListView1.MouseClick
        ' Any click on ListView1, including on the totals row, reloads the installments for the
        ' focused contract.
        Call Search_Data_ListView2()
    End Sub
    Private Sub Combo_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Status.SelectedIndexChanged
        Call Search_Data_ListView2()
    End Sub
    Private Sub Combo_Status_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Combo_Status.KeyPress
        ' Typing is blocked, so the status text can only come from the list. That text is compared
        ' literally in the query.
        e.Handled = True
    End Sub
    Friend Sub Search_Data_ListView2()
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim selectedIndex As Integer = ListView1.FocusedItem.Index
            ' Clicking the totals row sets GF_ID to an empty string. The query then finds no
            ' installments, and ListView2 shows only a totals row of 0.00.
            GF_ID = ListView1.Items.Item(selectedIndex).SubItems(2).Text

            ' "ทั้งหมด" (all) drops the status filter. Any other entry is matched exactly against
            ' GFS_Status.
            If Combo_Status.Text = "ทั้งหมด" Then
                ' The query returns at most 1000 installments, ordered by due date. Installment
                ' rows join to the contract through GFS_ID = GF_ID.
                Sql = String.Format("select TOP(1000) Format(TGUR.GF_Date,'dd MMM yyyy','TH')as GF_DateTH, Format(TGURS.GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH, TGUR.GF_ID,TGUR.GF_Product,TCS.CS_Name,TGURS.GFS_Cycle,TGURS.GFS_CycleDate,TGURS.GFS_PriceS,TGURS.GFS_PriceCycle,TGURS.GFS_PriceS_Net,TGURS.GFS_Status,TGURS.GFS_BilPay_ID from TB_Guarantee_Ful TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Guarantee_Ful_Sub TGURS ON TGUR.GF_ID=TGURS.GFS_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.GF_ID='" & GF_ID & "' ORDER BY TGUR.GF_ID,TGURS.GFS_CycleDate ASC")
            Else
                Sql = String.Format("select TOP(1000) Format(TGUR.GF_Date,'dd MMM yyyy','TH')as GF_DateTH, Format(TGURS.GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH, TGUR.GF_ID,TGUR.GF_Product,TCS.CS_Name,TGURS.GFS_Cycle,TGURS.GFS_CycleDate,TGURS.GFS_PriceS,TGURS.GFS_PriceCycle,TGURS.GFS_PriceS_Net,TGURS.GFS_Status,TGURS.GFS_BilPay_ID from TB_Guarantee_Ful TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Guarantee_Ful_Sub TGURS ON TGUR.GF_ID=TGURS.GFS_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGURS.GFS_Status='" & Combo_Status.Text & "' AND TGUR.GF_ID='" & GF_ID & "' ORDER BY TGUR.GF_ID,TGURS.GFS_CycleDate ASC")
            End If


            Dim DT As DataTable = cmd_excuteTeDataTable()

            ListView2.Items.Clear()
            For i As Integer = 0 To DT.Rows.Count - 1
                ' The indexes 0 to 11 give twelve columns; column 10 (status) and column 11
                ' (payment receipt ID) are read by the menu and pay handlers.
                Dim item(11) As String
                item(0) = ListView2.Items.Count + 1
                item(1) = DT.Rows(i).Item("GF_DateTH").ToString
                item(2) = DT.Rows(i).Item("GF_ID").ToString

                item(3) = DT.Rows(i).Item("GF_Product").ToString
                item(4) = DT.Rows(i).Item("CS_Name").ToString

                item(5) = DT.Rows(i).Item("GFS_Cycle").ToString
                item(6) = DT.Rows(i).Item("GFS_CycleDateTH").ToString
                item(7) = CDbl(DT.Rows(i).Item("GFS_PriceS")).ToString("#,##0.00")
                item(8) = CDbl(DT.Rows(i).Item("GFS_PriceCycle")).ToString("#,##0.00")
                item(9) = CDbl(DT.Rows(i).Item("GFS_PriceS_Net")).ToString("#,##0.00")

                item(10) = DT.Rows(i).Item("GFS_Status").ToString
                item(11) = DT.Rows(i).Item("GFS_BilPay_ID").ToString


                Dim lvi As New ListViewItem(item)
                ListView2.Items.Add(lvi)
            Next

            ' The background is set on every sub-item, not just the item, so the striping stays
            ' visible on rows where UseItemStyleForSubItems is turned off below.
            For i As Integer = 0 To ListView2.Items.Count - 2 Step 2
                For b As Integer = 0 To ListView2.Columns.Count - 1
                    ListView2.Items.Item(i).SubItems.Item(b).BackColor = Color.White
                Next
                For b As Integer = 0 To ListView2.Columns.Count - 1
                    ListView2.Items.Item(i + 1).SubItems.Item(b).BackColor = Color.LightYellow
                Next
            Next

            For i As Integer = 0 To ListView2.Items.Count - 1
                ' Paid rows ("ชำระแล้ว") turn green and debt-acknowledgement rows ("รับสภาพหนี้")
                ' turn red, on the cycle, due-date, installment-amount and status columns.
                If ListView2.Items(i).SubItems.Item(10).Text = "ชำระแล้ว" Then
                    ' Per-sub-item colours only take effect once UseItemStyleForSubItems is False.
                    ListView2.Items.Item(i).UseItemStyleForSubItems = False
                    ListView2.Items.Item(i).SubItems.Item(5).ForeColor = Color.Green
                    ListView2.Items.Item(i).SubItems.Item(6).ForeColor = Color.Green
                    ListView2.Items.Item(i).SubItems.Item(8).ForeColor = Color.Green
                    ListView2.Items.Item(i).SubItems.Item(10).ForeColor = Color.Green
                ElseIf ListView2.Items(i).SubItems.Item(10).Text = "รับสภาพหนี้" Then
                    ListView2.Items.Item(i).UseItemStyleForSubItems = False
                    ListView2.Items.Item(i).SubItems.Item(5).ForeColor = Color.Red
                    ListView2.Items.Item(i).SubItems.Item(6).ForeColor = Color.Red
                    ListView2.Items.Item(i).SubItems.Item(8).ForeColor = Color.Red
                    ListView2.Items.Item(i).SubItems.Item(10).ForeColor = Color.Red
                End If
            Next

            ' สั่งให้คำนาณทันที
            Dim Total_PriceC_Money2 As Double
            ' Only column 8, the per-installment amount, is totalled, over the rows shown under
            ' the current status filter.
            Total_PriceC_Money2 = Sum_Column_Currency(ListView2, 8)

            ' The totals row leaves column 1 empty, and ContextMenuStrip2_Opening uses that to
            ' disable both actions for it.
            Dim item2(11) As String
            item2(7) = "ยอดรวม "
            item2(8) = Total_PriceC_Money2.ToString("#,##0.00")

            Dim lvi2 As New ListViewItem(item2)
            ListView2.Items.Add(lvi2)
        End If
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles Btn_Pay_Cycle.Click
        Cursor.Current = Cursors.WaitCursor
        If ListView2.SelectedItems.Count > 0 Then
            Dim selectedIndex As Integer = ListView2.FocusedItem.Index
            ' Column 2 holds the contract ID and column 11 holds the payment receipt ID for this
            ' installment.
            Dim Bil_ID As String = ListView2.Items.Item(selectedIndex).SubItems(2).Text
            Dim Bil_Pay_ID As String = ListView2.Items.Item(selectedIndex).SubItems(11).Text


            With Frm_Recive_Money
                ' This uses the same joins as the edit query except the book-entry join, so it
                ' needs the same matching rows. Rows(0) below assumes one comes back.
                Sql = "select * , (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3 from TB_Guarantee_Ful TGUR inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.GF_SaleID=TEM.EM_ID inner join TB_Emproyee TEM2 ON TGUR.GF_SaleID2=TEM2.EM_ID inner join TB_Emproyee TEM3 ON TGUR.GF_SaleID3=TEM3.EM_ID inner join TB_AddPurchase TAdd ON TGUR.GF_AddID=TAdd.AD_ID inner join TB_Type TY ON TGUR.GF_TypeID=TY.TY_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.GF_ID='" & Bil_ID & "'"
                Dim DT As DataTable = cmd_excuteTeDataTable()
                ' The contract ID is copied first because the next query reads it back from this
                ' text box.
                .Txt_GF_Ful_ID.Text = DT.Rows(0).Item("GF_ID").ToString
                .DateTimePicker1.Value = Today
                .Txt_Cus_ID.Text = DT.Rows(0).Item("GF_CusID").ToString
                .Txt_EM_ID.Text = DT.Rows(0).Item("GF_SaleID").ToString
                .Txt_EM_Name.Text = DT.Rows(0).Item("EM_Name").ToString
                .Txt_Cus_Name.Text = DT.Rows(0).Item("CS_Name").ToString
                .Txt_Product_Name.Text = DT.Rows(0).Item("GF_Product").ToString

                ' Only outstanding installments ("ค้างชำระ") are loaded into the payment form,
                ' earliest due date first.
                Sql = String.Format("select Format(GFS_CycleDate,'dd MMM yyyy','TH')as GFS_CycleDateTH, * from TB_Guarantee_Ful_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND GFS_Status='ค้างชำระ' AND GFS_ID='" & .Txt_GF_Ful_ID.Text & "' Order By GFS_CycleDate ASC")
                Dim DT_ As DataTable = cmd_excuteTeDataTable()
                .ListView1.Items.Clear()
                For i As Integer = 0 To DT_.Rows.Count - 1
                    Dim item2(6) As String
                    ' The row number there is prefixed with a space.
                    item2(0) = " " & .ListView1.Items.Count + 1
                    item2(1) = DT_.Rows(i).Item("GFS_Cycle").ToString
                    item2(2) = DT_.Rows(i).Item("GFS_CycleDateTH").ToString
                    item2(3) = CDbl(DT_.Rows(i).Item("GFS_PriceS")).ToString("#,##0.00")
                    item2(4) = CDbl(DT_.Rows(i).Item("GFS_PriceCycle")).ToString("#,##0.00")
                    item2(5) = CDbl(DT_.Rows(i).Item("GFS_PriceS_Net")).ToString("#,##0.00")
                    item2(6) = DT_.Rows(i).Item("GFS_Status").ToString

                    Dim lvi As New ListViewItem(item2)
                    .ListView1.Items.Add(lvi)
                Next

                ' The same paired striping as the main list is applied to the payment form's list.
                For i As Integer = 0 To .ListView1.Items.Count - 2 Step 2
                    .ListView1.Items.Item(i).BackColor = Color.White
                    .ListView1.Items.Item(i + 1).BackColor = Color.LightYellow
                Next


                '-----------------------------------------------------------
                .Combo1_EM_Money.Items.Clear()
                Sql = "select (FirstName+' '+LastName)as Firt_Last from tb_User_Account Where Status='ทำงาน' AND Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' ORDER BY Firt_Last ASC"
                Call cmd_excuteComboBoxAndListBox(.Combo1_EM_Money)
                .Combo1_EM_Money.Text = Frm_main.Lbl_User_Ful_Name.Text
                ' The title marks the receipt as an installment payment for a sales contract.
                .Lbl_Title.Text = "ออกใบรับชำระค่างวด-สัญญาซื้อขาย"

                ' "-" means no receipt exists yet, so a new receipt ID is generated in save mode.
                ' Any other value reopens that receipt in edit mode.
                If Bil_Pay_ID = "-" Then
                    .genarate_ID_Auto()

                    .btn_Save.Text = "บันทึกข้อมูล"
                    .btn_Save.ForeColor = Color.Blue
                Else
                    .Txt_Pay_Bil_ID.Text = Bil_Pay_ID

                    .btn_Save.Text = "แก้ใขข้อมูล"
                    .btn_Save.ForeColor = Color.Red
                End If

                .ShowDialog()
            End With
        Else
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If

    End Sub
    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        Call Print_Preview_RECEIPT()
    End Sub
    Private Sub Print_Preview_RECEIPT()
        Cursor.Current = Cursors.WaitCursor
        If ListView2.SelectedItems.Count > 0 Then
            Dim selectedIndex As Integer = ListView2.FocusedItem.Index
            ' Column 11 is the receipt ID. Several installments paid together share one receipt
            ' ID.
            Dim Bil_Pay_ID As String = ListView2.Items.Item(selectedIndex).SubItems(11).Text

            With frm_Repot_Print_Preview
                Cursor.Current = Cursors.WaitCursor
                ' The query gives one row per installment covered by the receipt, joined to the
                ' shop, the contract and the customer, in due-date order.
                Sql = String.Format("select Format(TPY.Pay_Date,'dd MMMM yyyy','TH')as Pay_DateTH, Format(TGURS.GFS_CycleDate ,'dd MMMM yyyy','TH')as GFS_CycleDateTH , * from TB_Bil_Pay TPY inner join tb_Shop TSH ON TPY.Pay_ShopID=TSH.Shop_ID inner join TB_Guarantee_Ful_Sub TGURS ON TPY.Pay_Bil_ID=TGURS.GFS_BilPay_ID inner join TB_Guarantee_Ful TGUR ON TGURS.GFS_ID=TGUR.GF_ID inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID Where TPY.Pay_ShopID='" & Frm_main.Lbl_ShopID.Text & "' AND TPY.Pay_Bil_ID='" & Bil_Pay_ID & "' ORDER BY TGURS.GFS_CycleDate ASC")
                Dim DataRePort As New Telerik.Reporting.SqlDataSource
                ' An empty connection-switch setting selects Cn_Report, and any other value
                ' selects Cn_Report2. The report copies Sql now, before the total queries below
                ' reassign it.
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    DataRePort.ConnectionString = Cn_Report
                    DataRePort.SelectCommand = Sql
                Else
                    DataRePort.ConnectionString = Cn_Report2
                    DataRePort.SelectCommand = Sql
                End If

                ' The same receipt query is also run directly, for the values the report fields
                ' need. Rows(0) below assumes the receipt exists.
                Dim DT As DataTable = cmd_excuteTeDataTable()

                Dim ext = New MoneyExt

                ' A receipt covering several installments always uses the A5 layout. For example,
                ' one receipt paying cycles 3 and 4 returns 2 rows and takes this branch. A
                ' single-installment receipt uses A5 only when the Print_RECEIPT setting is empty.
                If DT.Rows.Count > 1 Then
                    Dim r As New Print_Preview_Gu_RECEIPT_A5
                    'แสดงยอดรวม
                    Sql = String.Format("select SUM(GFS_PriceCycle)as T_GFS_PriceCycle from TB_Guarantee_Ful_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND GFS_Status='ชำระแล้ว' And GFS_BilPay_ID='" & DT.Rows(0).Item("GFS_BilPay_ID").ToString & "'")
                    Dim DT_T_GFS_PriceCycle As DataTable = cmd_excuteTeDataTable()
                    r.T_Thai_Bath.Value = "( " & ext.NumberToThaiWord(CDbl(DT_T_GFS_PriceCycle.Rows(0).Item("T_GFS_PriceCycle").ToString)) & " )"

                    '------------ ค้างชำระ ---------------
                    Sql = String.Format("select isnull(SUM(GFS_PriceCycle),0)as T_GFS_PriceCycle from TB_Guarantee_Ful_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND GFS_Status='ค้างชำระ' And GFS_ID='" & DT.Rows(0).Item("GFS_ID").ToString & "'")
                    Dim DT_T_GFS_PriceCycle2 As DataTable = cmd_excuteTeDataTable()
                    r.Txt_T_GFS_PriceCycle.Value = CDbl(DT_T_GFS_PriceCycle2.Rows(0).Item("T_GFS_PriceCycle")).ToString("#,##0.00")

                    ' The cashier's name is printed only when the Sinager_Name setting is not
                    ' empty.
                    If My.Settings.Sinager_Name <> "" Then
                        r.Txt_EM_Name_Money.Value = DT.Rows(0).Item("UserName").ToString
                    End If

                    ' The report reads its rows from the SqlDataSource built above, then the
                    ' viewer refreshes and opens modally.
                    r.DataSource = DataRePort
                    .ReportViewer_PrintPreview.ReportSource = r
                    .ReportViewer_PrintPreview.RefreshReport()
                    .ShowDialog()
                Else
                    If My.Settings.Print_RECEIPT = "" Then
                        ' This is the single-installment version of the A5 branch above, with the
                        ' same totals and fields.
                        Dim r As New Print_Preview_Gu_RECEIPT_A5
                        'แสดงยอดรวม
                        Sql = String.Format("select SUM(GFS_PriceCycle)as T_GFS_PriceCycle from TB_Guarantee_Ful_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND GFS_Status='ชำระแล้ว' And GFS_BilPay_ID='" & DT.Rows(0).Item("GFS_BilPay_ID").ToString & "'")
                        Dim DT_T_GFS_PriceCycle As DataTable = cmd_excuteTeDataTable()
                        r.T_Thai_Bath.Value = "( " & ext.NumberToThaiWord(CDbl(DT_T_GFS_PriceCycle.Rows(0).Item("T_GFS_PriceCycle").ToString)) & " )"

                        '------------ ค้างชำระ ---------------
                        Sql = String.Format("select isnull(SUM(GFS_PriceCycle),0)as T_GFS_PriceCycle from TB_Guarantee_Ful_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND GFS_Status='ค้างชำระ' And GFS_ID='" & DT.Rows(0).Item("GFS_ID").ToString & "'")
                        Dim DT_T_GFS_PriceCycle2 As DataTable = cmd_excuteTeDataTable()
                        r.Txt_T_GFS_PriceCycle.Value = CDbl(DT_T_GFS_PriceCycle2.Rows(0).Item("T_GFS_PriceCycle")).ToString("#,##0.00")

                        If My.Settings.Sinager_Name <> "" Then
                            r.Txt_EM_Name_Money.Value = DT.Rows(0).Item("UserName").ToString
                        End If

                        r.DataSource = DataRePort
                        .ReportViewer_PrintPreview.ReportSource = r
                        .ReportViewer_PrintPreview.RefreshReport()
                        .ShowDialog()
                    Else
                        ' This template has two copies of the amount-in-words, outstanding-balance
                        ' and cashier fields, and each value is written to both.
                        Dim r As New Print_Preview_RECEIPT
                        ' The amount in words comes from the contract's GF_Price_Cycle, not from
                        ' summing the receipt's installments.
                        Dim Thai_Bath_Text As String = "( " & ext.NumberToThaiWord(CDbl(DT.Rows(0).Item("GF_Price_Cycle").ToString)) & " )"
                        r.T_Thai_Bath.Value = Thai_Bath_Text
                        r.T_Thai_Bath2.Value = Thai_Bath_Text

                        '------------ ค้างชำระ ---------------
                        Sql = String.Format("select isnull(SUM(GFS_PriceCycle),0)as T_GFS_PriceCycle from TB_Guarantee_Ful_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND GFS_Status='ค้างชำระ' And GFS_ID='" & DT.Rows(0).Item("GFS_ID").ToString & "'")
                        Dim DT_T_GFS_PriceCycle2 As DataTable = cmd_excuteTeDataTable()
                        r.Txt_T_GFS_PriceCycle.Value = CDbl(DT_T_GFS_PriceCycle2.Rows(0).Item("T_GFS_PriceCycle")).ToString("#,##0.00")
                        r.Txt_T_GFS_PriceCycle2.Value = CDbl(DT_T_GFS_PriceCycle2.Rows(0).Item("T_GFS_PriceCycle")).ToString("#,##0.00")

                        If My.Settings.Sinager_Name <> "" Then
                            r.Txt_EM_Name_Money.Value = DT.Rows(0).Item("UserName").ToString
                            r.Txt_EM_Name_Money2.Value = DT.Rows(0).Item("UserName").ToString
                        End If

                        r.DataSource = DataRePort
                        .ReportViewer_PrintPreview.ReportSource = r
                        .ReportViewer_PrintPreview.RefreshReport()
                        .ShowDialog()
                    End If
                End If

            End With
        End If
    End Sub
    Private Sub ContextMenuStrip2_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening

        ' With nothing selected, the items keep the state they had the last time this menu opened.
        If ListView2.SelectedItems.Count > 0 Then
            Btn_Pay_Cycle.Enabled = True
            Btn_Print_Preview.Enabled = True

            Dim selectedIndex As Integer = ListView2.FocusedItem.Index
            Dim Status As String = ListView2.Items.Item(selectedIndex).SubItems(10).Text

            ' An empty column 1 marks the totals row, so both actions are disabled for it.
            If ListView2.Items.Item(selectedIndex).SubItems(1).Text <> "" Then
                ' Outstanding rows can only be paid, and paid rows can only have their receipt
                ' previewed. Any other status, such as debt acknowledgement, allows neither.
                If Status = "ค้างชำระ" Then
                    Btn_Pay_Cycle.Enabled = True
                    Btn_Print_Preview.Enabled = False
                ElseIf Status = "ชำระแล้ว" Then
                    Btn_Pay_Cycle.Enabled = False
                    Btn_Print_Preview.Enabled = True
                Else
                    Btn_Pay_Cycle.Enabled = False
                    Btn_Print_Preview.Enabled = False
                End If
            Else
                Btn_Pay_Cycle.Enabled = False
                Btn_Print_Preview.Enabled = False
            End If
        End If
    End Sub
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        ' Deletion cascades: receipts of the installments, the installments, the contract's book
        ' entry, the receipts' book entries, and finally the contract.
        If ListView1.SelectedItems.Count > 0 Then
            Dim selectedIndex As Integer = ListView1.FocusedItem.Index
            Dim Ful_ID As String = (ListView1.Items.Item(selectedIndex).SubItems(2).Text)

            ' Answering No to the confirmation ("delete contract number ... ?") cancels with
            ' nothing changed.
            If confirm("คุณต้องการลบ สัญญาเลขที่ ( " & Ful_ID & " ) ใช่หรือไม่ ?", "ยืนยัน") = vbNo Then Exit Sub
            ' The receipt IDs are read before anything is deleted, because step 2 removes the
            ' installment rows that hold them, and steps 1 and 4 loop over this table.
            Sql = String.Format("Select GFS_ID, GFS_BilPay_ID from TB_Guarantee_Ful_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND GFS_ID='" & Ful_ID & "'")
            Dim DT As DataTable = cmd_excuteTeDataTable()
            For ii As Integer = 0 To DT.Rows.Count - 1
                '---------------------------------------------------------------------------------------------------
                ' 1.ลบบิลที่บิลชำระ
                '---------------------------------------------------------------------------------------------------
                Try
                    ' Each delete sits in its own Try with an empty Catch, so a failure in one
                    ' step is ignored and the later steps still run.
                    Sql = "delete from TB_Bil_Pay Where Pay_ShopID='" & Frm_main.Lbl_ShopID.Text & "' AND Pay_Bil_ID='" & DT.Rows(ii).Item("GFS_BilPay_ID").ToString & "'"
                    Dim NumChk As Integer = cmd_excuteNonquery()
                    If NumChk = 0 Then
                    End If
                Catch ex As Exception

                End Try
            Next


            '---------------------------------------------------------------------------------------------------
            ' 2. ลบบิลชำระสัญญาซื้อขาย
            '---------------------------------------------------------------------------------------------------
            Try
                Sql = "delete from TB_Guarantee_Ful_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND GFS_ID='" & Ful_ID & "'"
                Dim NumChk As Integer = cmd_excuteNonquery()
                If NumChk = 0 Then
                End If
            Catch ex As Exception

            End Try
            '---------------------------------------------------------------------------------------------------
            ' 3. ลบเปิดบิลในทะเบียนเลขที่บิล
            '---------------------------------------------------------------------------------------------------
            Try
                ' The contract's own entry in the bill-number book is matched by Bil_Number equal
                ' to the contract ID.
                Sql = "delete from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Bil_Number='" & Ful_ID & "'"
                Dim NumChk As Integer = cmd_excuteNonquery()
                If NumChk = 0 Then
                End If
            Catch ex As Exception

            End Try
            '---------------------------------------------------------------------------------------------------
            ' 4.ลบเปิดบิลในทะเบียนเลขที่บิล ตัวชำระ
            '---------------------------------------------------------------------------------------------------
            For ii As Integer = 0 To DT.Rows.Count - 1
                Try
                    ' Each receipt's bill-number book entry is matched by the receipt ID saved
                    ' from the installments before they were deleted.
                    Sql = "delete from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Bil_Number='" & DT.Rows(ii).Item("GFS_BilPay_ID").ToString & "'"
                    Dim NumChk2 As Integer = cmd_excuteNonquery()
                    If NumChk2 = 0 Then
                    End If
                Catch ex As Exception

                End Try
            Next
            '---------------------------------------------------------------------------------------------------
            ' 5. ลบบิลสัญญาซื้อขาย
            '---------------------------------------------------------------------------------------------------
            Try
                ' The list is refreshed and success is reported only when the contract row itself
                ' was deleted. If no row was affected, nothing is shown.
                Sql = "delete from TB_Guarantee_Ful Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND GF_ID='" & Ful_ID & "'"
                Dim NumChk As Integer = cmd_excuteNonquery()
                If NumChk = 0 Then
                Else
                    Call Search_Data()

                    msg_ok("ดำเนินการลบข้อมูล สำเร็จ", "สำเร็จ")
                End If
            Catch ex As Exception

            End Try

        End If
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs)
    End Sub
End Class
