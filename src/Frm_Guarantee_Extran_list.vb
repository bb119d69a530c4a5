' Lists, opens for editing, reprints and deletes rows of TB_Guarantee_EX for the shop ID shown on
' Frm_main, each joined to its customer in TB_Customer. Each query is written into the shared sql
' string and then run by cmd_excuteTeDataTable, cmd_excuteScalar or cmd_excuteNonquery, so every
' string must be assigned just before its own call. Search_Data fills ListView1 with up to 100
' records plus one totals row, and the edit, reprint, delete and context-menu code all take the
' record ID from column 2 of the focused row. Editing loads the record into the
' Frm_Guarantee_Extran_Ad dialog and first unlinks its TB_Guarantee_Ful_Sub rows. Reprinting fills
' a Telerik report, and deleting removes child rows before the header row.
Imports System.ComponentModel

Imports System.Data.SqlClient
Imports Telerik.Reporting
Imports DevExpress.XtraEditors
Public Class Frm_Guarantee_Extran_list

    ''' <summary>
    ''' Opening the form sets the filter to the whole current month (first to last day from M_gn)
    ''' and runs the first search, so the list is never empty only for lack of a search.
    ''' </summary>
    Private Sub Frm_Guarantee_Extran_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon

        ' The same two assignments are repeated in Btn_Reset_Click, so changing the default range
        ' means changing both places.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)
        '--------- Search
        Search_Data()
    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        ' Uses the default form instance; genarate_ID_Auto is called before ShowDialog so the
        ' dialog opens with a fresh ID, and the blue save caption marks new-record mode
        ' (Get_Dat_Listview sets it red for edit mode).
        With Frm_Guarantee_Extran_Ad
            .genarate_ID_Auto()
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            .ShowDialog()
        End With
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        ' Reset restores the current-month range, clears the text filter and searches again,
        ' leaving the form as it was after Load.
        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)
        txt_Search.Text = ""
        Search_Data()
    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Chr(13) is the Enter key; setting Handled stops the key from reaching the text box, so
        ' Enter only triggers the search.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    ''' <summary>
    ''' Friend so other forms in the project can refresh this list; inside this file it runs after
    ''' load, search, reset, Enter and a successful delete.
    ''' </summary>
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        '----------------------------------------------
        Sql = String.Format("select TOP(100) Format(EX_Date,'dd MMM yyyy','TH')as EX_DateTH, * from TB_Guarantee_EX TGUR inner join TB_Customer TCS ON TGUR.EX_CusID=TCS.CS_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.EX_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND TGUR.EX_ID like '%" & txt_Search.Text.Replace("'", "''") & "%' OR TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.EX_Date Between '" & M_gn.GetdateStart(DateTimePicker1.Value) & "' AND '" & M_gn.GetdateStart(DateTimePicker2.Value) & "' AND TCS.CS_Name like '%" & txt_Search.Text.Replace("'", "''") & "%' ORDER BY EX_ID ASC")
        ' The query just assigned to Sql matches rows of this shop in the date range whose EX_ID
        ' or customer name contains the search text; AND binds tighter than OR, so it reads as
        ' (shop AND dates AND ID) OR (shop AND dates AND name). TOP(100) with ORDER BY EX_ID keeps
        ' the 100 lowest IDs. Single quotes in the search text are doubled so a name like O'Neil
        ' still parses.
        Dim dt As DataTable = cmd_excuteTeDataTable()

        ' The list is rebuilt from scratch each time, so numbering and stripes start fresh.
        ListView1.Items.Clear()
        For i = 0 To dt.Rows.Count - 1

            Dim row(11) As String
            ' Running number from the item count before the add, giving 1, 2, 3 in display order.
            row(0) = ListView1.Items.Count + 1

            row(1) = dt.Rows.Item(i)("EX_DateTH").ToString
            row(2) = dt.Rows.Item(i)("EX_ID").ToString
            row(3) = dt.Rows.Item(i)("CS_Name").ToString
            ' Address parts and phone are joined with single spaces, so empty parts leave runs of
            ' spaces rather than being skipped.
            row(4) = dt.Rows.Item(i)("CS_ad1").ToString & " " & dt.Rows.Item(i)("CS_ad2").ToString & " " & dt.Rows.Item(i)("CS_ad3").ToString & " " & dt.Rows.Item(i)("CS_ad4").ToString & " " & dt.Rows.Item(i)("CS_ad5").ToString & " " & dt.Rows.Item(i)("CS_ad6").ToString & " " & dt.Rows.Item(i)("CS_ad7").ToString & " " & dt.Rows.Item(i)("CS_Phone").ToString
            ' CDbl fails on a DBNull money column, so these columns must hold numbers; formatting
            ' gives two decimals and thousands separators, e.g. 12500 shows as 12,500.00.
            row(5) = CDbl(dt.Rows.Item(i)("EX_PriceS")).ToString("#,##0.00")
            row(6) = CDbl(dt.Rows.Item(i)("EX_ChageM")).ToString("#,##0.00")
            row(7) = CDbl(dt.Rows.Item(i)("EX_PriceS_Net")).ToString("#,##0.00")
            row(8) = dt.Rows.Item(i)("EX_Type_Cycle").ToString
            row(9) = CDbl(dt.Rows.Item(i)("EX_Cycle")).ToString("#,##0.00")
            row(10) = CDbl(dt.Rows.Item(i)("EX_Price_Cycle")).ToString("#,##0.00")
            row(11) = dt.Rows.Item(i)("UserName").ToString & " " & dt.Rows.Item(i)("DateTimeNow").ToString

            Dim lvi As New ListViewItem(row)
            ListView1.Items.Add(lvi)

        Next

        ' Colours rows in pairs, stopping at Count - 2 so i + 1 stays in range; with 5 rows i
        ' takes 0 and 2, colouring rows 0 to 3 and leaving row 4 uncoloured.
        For i = 0 To ListView1.Items.Count - 2 Step 2
            ListView1.Items(i).BackColor = Color.White
            ListView1.Items(i + 1).BackColor = Color.LightYellow
        Next

        '----------- รวมยอด ที่แสดงในหน้าจอ
        Dim T_Price As Double = M_listview.Sum_Column_Currency(ListView1, 5)
        Dim T_ChageM As Double = M_listview.Sum_Column_Currency(ListView1, 6)
        Dim T_NetPrice As Double = M_listview.Sum_Column_Currency(ListView1, 7)

        ' Only columns 4 to 7 are filled, so the totals row has no ID in column 2, which is what
        ' makes ContextMenuStrip1_Opening disable the row actions for it.
        Dim row2(11) As String
        row2(4) = "ยอดรวม "
        row2(5) = T_Price.ToString("#,##0.00")
        row2(6) = T_ChageM.ToString("#,##0.00")
        row2(7) = T_NetPrice.ToString("#,##0.00")

        Dim lvi2 As New ListViewItem(row2)
        ListView1.Items.Add(lvi2)

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Return_Edit.Click
        ' The edit path runs only when the confirmation does not return No; Get_Dat_Listview
        ' changes the database before the dialog appears, so this prompt is the last point to back
        ' out.
        Dim confirm_Transaction As Object = M_cd.confirm(" การ Return บิล เนื่องจากข้อมูลมีการเชื่อมโยงกับ สัญญาซื้อขาย " & vbCrLf & vbCrLf & " ( กรุณากดปุ่มแก้ใขข้อมูล เพื่อให้จบกระบวนการ ! )" & vbCrLf & vbCrLf & " คุณต้องการดำเนินการต่อ  ใช่หรือไม่ ?", "ยืนยัน")
        If confirm_Transaction = MsgBoxResult.No Then
            Exit Sub
        End If
        '-----------------------------------------------------
        Get_Dat_Listview()
    End Sub

    ''' <summary>
    ''' Fills Frm_Guarantee_Extran_Ad from the focused record, lists its linked sale agreements,
    ''' unlinks them in TB_Guarantee_Ful_Sub and then shows the dialog in edit mode.
    ''' </summary>
    Private Sub Get_Dat_Listview()
        Cursor.Current = Cursors.WaitCursor

        If ListView1.SelectedItems.Count > 0 Then
            Dim selected_pos As Integer
            ' Selection count is checked but the focused item supplies the index; the two normally
            ' match when one row is clicked.
            selected_pos = ListView1.FocusedItem.Index
            '-------------------------------------------
            Dim EX_ID As String
            EX_ID = ListView1.Items(selected_pos).SubItems(2).Text
            '-------------------------------------------
            With Frm_Guarantee_Extran_Ad
                '----------------------------------------------
                sql = "select * , (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3 from TB_Guarantee_EX TGUR inner join TB_Customer TCS ON TGUR.EX_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.EX_SaleID=TEM.EM_ID inner join TB_Emproyee TEM2 ON TGUR.EX_SaleID2=TEM2.EM_ID inner join TB_Emproyee TEM3 ON TGUR.EX_SaleID3=TEM3.EM_ID inner join TB_AddPurchase TAdd ON TGUR.EX_AddID=TAdd.AD_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.EX_ID='" & EX_ID & "'"

                ' The query assigned just above joins the record to its customer, the three
                ' employees (TEM, TEM2, TEM3) and the TB_AddPurchase row; inner joins mean a
                ' missing employee or address row returns no data, and Rows(0) then throws.
                Dim dt As DataTable = cmd_excuteTeDataTable()
                .Txt_Bil_EX_ID.Text = dt.Rows(0).Item("EX_ID").ToString
                .Txt_Add_ID.Text = dt.Rows(0).Item("EX_AddID").ToString
                .DateTimePicker1.Value = dt.Rows(0).Item("EX_Date").ToString
                .Txt_Cus_ID.Text = dt.Rows(0).Item("EX_CusID").ToString
                .Txt_EM_ID.Text = dt.Rows(0).Item("EX_SaleID").ToString
                .Txt_EM_Name.Text = dt.Rows(0).Item("EM_Name").ToString
                .Txt_EM_ID2.Text = dt.Rows(0).Item("EM_ID2").ToString
                .Txt_EM_Name2.Text = dt.Rows(0).Item("EM_Name2").ToString
                .Txt_EM_ID3.Text = dt.Rows(0).Item("EM_ID3").ToString
                .Txt_EM_Name3.Text = dt.Rows(0).Item("EM_Name3").ToString
                ' Address and customer text are space-joined, as in Search_Data.
                .Txt_Add_Name.Text = dt.Rows(0).Item("AD_ad1").ToString & " " & dt.Rows(0).Item("AD_ad2").ToString & " " & dt.Rows(0).Item("AD_ad3").ToString & " " & dt.Rows(0).Item("AD_ad4").ToString & " " & dt.Rows(0).Item("AD_ad5").ToString & " " & dt.Rows(0).Item("AD_ad6").ToString & " " & dt.Rows(0).Item("AD_ad7").ToString
                .Txt_Cus_Name.Text = dt.Rows(0).Item("CS_Name").ToString & " " & dt.Rows(0).Item("CS_ad1").ToString & " " & dt.Rows(0).Item("CS_ad2").ToString & " " & dt.Rows(0).Item("CS_ad3").ToString & " " & dt.Rows(0).Item("CS_ad4").ToString & " " & dt.Rows(0).Item("CS_ad5").ToString & " " & dt.Rows(0).Item("CS_ad6").ToString & " " & dt.Rows(0).Item("CS_ad7").ToString

                .Txt_ChageM.Text = dt.Rows(0).Item("EX_ChageM").ToString
                .Txt_PriceS_Net.Text = dt.Rows(0).Item("EX_PriceS_Net").ToString
                .ComboBo1_Type_Cycle.Text = dt.Rows(0).Item("EX_Type_Cycle").ToString
                .Combo3_Amout_Day.Text = dt.Rows(0).Item("EX_Amount_Day").ToString
                .ComboBo2_Cycle.Text = CDbl(dt.Rows(0).Item("EX_Cycle")).ToString("#,##0")

                '------------ Reset for listview1
                .Reset_Listviw1()
                '-----------------------------------------------
                '------------- รายการบิลขาย เพื่อลงใน Listview 2
                Cursor.Current = Cursors.WaitCursor
                ' Picks sale agreements whose sub rows carry this EX_ID and the linked status,
                ' grouped so each agreement and price-per-cycle pair gives one row with the count
                ' and sum of its cycle prices.
                Sql = String.Format("Select Format(TGUR.GF_Date,'dd MMM yyyy','TH')as GF_DateTH,TGUR.GF_ID, TCS.CS_Name, TGUR.GF_Product,TGUR.GF_PriceS, COUNT(TGURS.GFS_Status)as COUNT_Status, TGURS.GFS_PriceCycle , SUM(TGURS.GFS_PriceCycle)as Total_PriceCycle, TGURS.GFS_Status, TGURS.EX_ID from TB_Guarantee_Ful TGUR inner join TB_Guarantee_Ful_Sub TGURS ON TGUR.GF_ID=TGURS.GFS_ID inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID Where TGURS.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGURS.EX_ID='" & EX_ID & "' AND TGURS.GFS_Status='" & "รับสภาพหนี้" & "' GROUP BY Format(TGUR.GF_Date,'dd MMM yyyy','TH'),TGUR.GF_ID, TCS.CS_Name, TGUR.GF_Product,TGUR.GF_PriceS, TGURS.GFS_Status,TGURS.EX_ID, TGURS.GFS_PriceCycle")
                ' Runs the grouped query; each result row becomes one line in the dialog's
                ' ListView2.
                Dim dt_Guar_Ful As DataTable = cmd_excuteTeDataTable()
                '-------------------------------------------------------
                .ListView2.Items.Clear()
                For i = 0 To dt_Guar_Ful.Rows.Count - 1

                    Dim row(4) As String
                    row(0) = .ListView2.Items.Count + 1
                    row(1) = dt_Guar_Ful.Rows.Item(i)("GF_ID").ToString
                    row(2) = dt_Guar_Ful.Rows.Item(i)("GF_Product").ToString
                    ' Column 3 is the agreement price and column 4 the summed cycle price; column
                    ' 1 holds GF_ID, which the update loop below reads back.
                    row(3) = CDbl(dt_Guar_Ful.Rows.Item(i)("GF_PriceS")).ToString("#,##0.00")
                    row(4) = CDbl(dt_Guar_Ful.Rows.Item(i)("Total_PriceCycle")).ToString("#,##0.00")

                    Dim lvi As New ListViewItem(row)
                    .ListView2.Items.Add(lvi)

                Next

                ' Same pairwise striping as in Search_Data.
                For i = 0 To .ListView2.Items.Count - 2 Step 2
                    .ListView2.Items(i).BackColor = Color.White
                    .ListView2.Items(i + 1).BackColor = Color.LightYellow
                Next

                '----------------------------------------------------
                sql = String.Format("Select (EX_PriceS_Net-EX_ChageM)as Lbl_T_Price_Cycle, * from TB_Guarantee_EX Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EX_ID='" & EX_ID & "'")
                ' The computed column is net price minus charge, e.g. net 10,000 and charge 500
                ' give 9,500.00 in Txt_T_Price_Cycle.
                Dim dt_Gua_ExTran As DataTable = cmd_excuteTeDataTable()
                .ComboBo2_Cycle.Text = CDbl(dt_Gua_ExTran.Rows(0).Item("EX_Cycle")).ToString("#,##0")
                .Txt_T_Price_Cycle.Text = CDbl(dt_Gua_ExTran.Rows(0).Item("Lbl_T_Price_Cycle")).ToString("#,##0.00")
                .Txt_ChageM.Text = CDbl(dt_Gua_ExTran.Rows(0).Item("EX_ChageM")).ToString("#,##0.00")
                .Txt_Price_Cycle.Text = CDbl(dt_Gua_ExTran.Rows(0).Item("EX_Price_Cycle")).ToString("#,##0.00")

                '-------------- Cal Totoal Price in ListView1
                '-------------------------------------------------------
                Dim T_Frmoard_Price As Double = M_listview.Sum_Column_Currency(.ListView1, 4) '_____ ยอดรวม ราคาก่อน VAT (ทั้งลิส.)
                .Txt_T_Price_Cycle_Net.Text = T_Frmoard_Price.ToString("#,##0.00")

                '================================================================================================
                '========== Update Extran Status in TB_Guarantee_Ful_Sub
                connect()
                ' One parameterised update per ListView2 row switches its sub rows from the linked
                ' status to the other status and sets EX_ID to "-", so the agreements are no
                ' longer tied to this record when the dialog opens.
                For i = 0 To .ListView2.Items.Count - 1
                    sql = "Update TB_Guarantee_Ful_Sub SET GFS_Status=@GFS_Status, EX_ID=@EX_ID Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND GFS_ID='" & .ListView2.Items(i).SubItems(1).Text & "' AND GFS_Status='" & "รับสภาพหนี้" & "'"

                    ' An empty setting selects connection cn, any other value selects cn2; the
                    ' same switch picks the report connection in Btn_RePrint_Click.
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlCommand(sql, cn)
                    Else
                        cmd = New SqlCommand(sql, cn2)
                    End If
                    ' Parameters are cleared because cmd may still hold parameters from an earlier
                    ' use.
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("GFS_Status", "ค้างชำระ")
                    cmd.Parameters.AddWithValue("EX_ID", "-")
                    Dim effected As Integer = cmd.ExecuteNonQuery()
                    ' Zero affected rows stops the method: rows already updated in earlier passes
                    ' stay changed and the dialog is not shown.
                    If effected = 0 Then
                        msg_error("Update Status TB_Guarantee_Ful_Sub ไม่สำเร็จ !", "ผิดพลาด")
                        Exit Sub
                    End If
                Next
                '=========================== Enabled Control  ============================= 
                .btn_Save.Text = "แก้ใขข้อมูล"
                .btn_Save.ForeColor = Color.Red
                '--------------------------------------
                sql = "select * from tb_User_Account where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Username='" & Frm_main.Lbl_Username.Text & "'"
                ' The current user's account row must exist, since Rows(0) is read without a
                ' check; only Chk_12 equal to "1" leaves the save button enabled.
                Dim dt2 As DataTable = cmd_excuteTeDataTable()
                If dt2.Rows(0).Item("Chk_12") = "1" Then
                    .btn_Save.Enabled = True
                Else
                    .btn_Save.Enabled = False
                End If
                '-------------------------
                .ShowDialog()
            End With
        Else
            ' Reached when nothing is selected; no query runs and the dialog is not opened.
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' Builds a Print_Preview_Guarantee_EX report for the focused record and shows it in
    ''' frm_Repot_Print_Preview; with no selection nothing happens.
    ''' </summary>
    Private Sub Btn_RePrint_Click(sender As Object, e As EventArgs) Handles Btn_RePrint.Click
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            Dim selected_pos As Integer
            selected_pos = ListView1.FocusedItem.Index
            '-------------------------------------------
            Dim EX_ID As String
            EX_ID = ListView1.Items(selected_pos).SubItems(2).Text
            '-------------------------------------------
            With frm_Repot_Print_Preview
                Dim Report_EX As New Print_Preview_Guarantee_EX
                With Report_EX
                    ' Same header joins as the edit path, plus a long Thai-format date; a missing
                    ' joined row leaves the table empty and Rows(0) throws.
                    sql = String.Format("select * , Format(EX_Date,'dd MMMM yyyy','TH')as EX_DateTH, (TEM2.EM_ID)as EM_ID2 , (TEM2.EM_Name)as EM_Name2, (TEM3.EM_Name)as EM_Name3 from TB_Guarantee_EX TGUR inner join TB_Customer TCS ON TGUR.EX_CusID=TCS.CS_ID inner join TB_Emproyee TEM ON TGUR.EX_SaleID=TEM.EM_ID inner join TB_Emproyee TEM2 ON TGUR.EX_SaleID2=TEM2.EM_ID inner join TB_Emproyee TEM3 ON TGUR.EX_SaleID3=TEM3.EM_ID inner join TB_AddPurchase TAdd ON TGUR.EX_AddID=TAdd.AD_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.EX_ID='" & EX_ID & "'")
                    Dim dt_header As DataTable = cmd_excuteTeDataTable()
                    .T1_ID.Value = " " & dt_header.Rows(0).Item("EX_ID").ToString
                    ' Address parts are joined with fixed Thai labels between them, so empty parts
                    ' still print their labels.
                    .T2_Add.Value = " " & dt_header.Rows(0).Item("AD_ad1").ToString & " หมู่ที่ " & dt_header.Rows(0).Item("AD_ad2").ToString & " ซอย " & dt_header.Rows(0).Item("AD_ad3").ToString & " ถนน " & dt_header.Rows(0).Item("AD_ad4").ToString & " ตำบล " & dt_header.Rows(0).Item("AD_ad5").ToString & " อำเภอ " & dt_header.Rows(0).Item("AD_ad6").ToString & " จังหวัด " & dt_header.Rows(0).Item("AD_ad7").ToString & " " & dt_header.Rows(0).Item("AD_Post_ID").ToString
                    .T3_Date.Value = " " & dt_header.Rows(0).Item("EX_DateTH").ToString
                    .Txt_EM_Name.Value = " " & dt_header.Rows(0).Item("EM_Name").ToString
                    .T2.Value = " อยู่บ้านเลขที่ " & dt_header.Rows(0).Item("EM_ad1").ToString & " หมู่ที่ " & dt_header.Rows(0).Item("EM_ad2").ToString & " ซอย " & dt_header.Rows(0).Item("EM_ad3").ToString & " ถนน " & dt_header.Rows(0).Item("EM_ad4").ToString & " ตำบล " & dt_header.Rows(0).Item("EM_ad5").ToString & " อำเภอ " & dt_header.Rows(0).Item("EM_ad6").ToString & " จังหวัด " & dt_header.Rows(0).Item("EM_ad7").ToString & " รหัสไปรษณีย์ " & dt_header.Rows(0).Item("EM_Post_ID").ToString
                    .Txt_Cus_Name.Value = " " & dt_header.Rows(0).Item("CS_Name").ToString
                    .Txt_Cus_Add.Value = "  อยู่บ้านเลขที่ " & dt_header.Rows(0).Item("CS_ad1").ToString & " หมู่ที่ " & dt_header.Rows(0).Item("CS_ad2").ToString & " ซอย " & dt_header.Rows(0).Item("CS_ad3").ToString & " ถนน " & dt_header.Rows(0).Item("CS_ad4").ToString & " ตำบล " & dt_header.Rows(0).Item("CS_ad5").ToString & " อำเภอ " & dt_header.Rows(0).Item("CS_ad6").ToString & " จังหวัด " & dt_header.Rows(0).Item("CS_ad7").ToString & " รหัสไปรษณีย์ " & dt_header.Rows(0).Item("CS_Post_ID").ToString

                    '------------------- Sale agreements linked to this debt acknowledgement
                    sql = String.Format("Select Format(TGUR.GF_Date,'dd MMMM yyyy','TH')as GF_DateTH, TGUR.GF_ID, TCS.CS_Name, TGUR.GF_Product, COUNT(TGURS.GFS_Status)as COUNT_Status, TGURS.GFS_PriceCycle , SUM(TGURS.GFS_PriceCycle)as Total_PriceCycle, TGURS.EX_ID from TB_Guarantee_Ful TGUR inner join TB_Guarantee_Ful_Sub TGURS ON TGUR.GF_ID=TGURS.GFS_ID inner join TB_Customer TCS ON TGUR.GF_CusID=TCS.CS_ID Where TGURS.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGURS.EX_ID='" & dt_header.Rows(0).Item("EX_ID").ToString & "' AND TGURS.GFS_Status='" & "รับสภาพหนี้" & "' GROUP BY Format(TGUR.GF_Date,'dd MMMM yyyy','TH'),TGUR.GF_ID, TCS.CS_Name, TGUR.GF_Product,TGURS.EX_ID, TGURS.GFS_PriceCycle")
                    ' Lists the linked sale agreements under the record's EX_ID and the linked
                    ' status; if the edit path has already unlinked them, this returns no rows.
                    Dim dt_Guar_ful2 As DataTable = cmd_excuteTeDataTable()
                    '-----------------------
                    Dim GET_GF_ID As String = ""
                    Dim GET_DateTH As String = ""
                    For i = 0 To dt_Guar_ful2.Rows.Count - 1
                        ' IDs are appended with two leading spaces and dates with three, so rows
                        ' GF1 and GF2 give "  GF1  GF2"; with no rows both stay empty and the text
                        ' below prints no numbers.
                        GET_GF_ID = GET_GF_ID & "  " & dt_Guar_ful2.Rows.Item(i)("GF_ID").ToString
                        GET_DateTH = GET_DateTH & "   " & dt_Guar_ful2.Rows.Item(i)("GF_DateTH").ToString
                    Next
                    '----------------------------------------------------------------------
                    .T4.Value = "          " & "ซึ่งต่อไปในสัญญานี้เรียกวา ลูกหนี้ อีกฝ่ายหนึ่ง ทั้งสองฝ่ายได้ตกลงยินยอมทำหนังสือรับสภาพความรับผิดตามหนังสือสัญญาซื้อขาย " & " เลขที่ " & GET_GF_ID & "  ดังต่อไปนี้  คือ "

                    '------------------------------------------------------
                    sql = String.Format("Select * from TB_Guarantee_EX Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EX_ID='" & EX_ID & "'")
                    ' Re-reads the record row for the price fields used in the clauses below.
                    Dim dt_PriceS As DataTable = cmd_excuteTeDataTable()

                    '---------------------------------------------------------
                    Dim PriceToMoney As New M_gn.MoneyExt
                    ' Words come from the dt_header values, while the figures printed beside them
                    ' come from dt_PriceS; both read the same TB_Guarantee_EX row.
                    Dim AmountPrice_MoneyThai As String = " ( " & PriceToMoney.NumberToThaiWord(dt_header.Rows(0).Item("EX_PriceS").ToString) & " )" 'แปลเงิน เป็นตัวหนังสือ
                    Dim AmountPrice_MoneyThai_Net As String = " ( " & PriceToMoney.NumberToThaiWord(dt_header.Rows(0).Item("EX_PriceS_Net").ToString) & " )" 'แปลเงิน เป็นตัวหนังสือ
                    Dim AmountPrice_MoneyThai_ChaegMoney As String = " ( " & PriceToMoney.NumberToThaiWord(dt_header.Rows(0).Item("EX_ChageM").ToString) & " )" 'แปลเงิน เป็นตัวหนังสือ

                    ' Clause text combines the agreement IDs and dates, creditor employee and
                    ' customer names, and the original price as figures and words.
                    .T5.Value = "          " & "ข้อ 1. ลูกหนี้และเจ้าหนี้ได้ พร้อมกันสอบทานหนี้ตามสัญญา ซื้อขาย ระหว่างลูกหนี้กับเจ้าหนี้ ตามหลักฐานแห่งหนี้ สัญญาซื้อขาย ที่ " & GET_GF_ID & "  ลงวันที่ " & GET_DateTH & "  ระหว่าง  " & dt_header.Rows(0).Item("EM_Name").ToString & " เจ้าหนี้  กับ " & dt_header.Rows(0).Item("CS_Name").ToString & " ลูกหนี้ แล้ว ปรากฏว่าหนี้เงินเชื่อ เดิมเป็นเงิน " & CDbl(dt_PriceS.Rows(0).Item("EX_PriceS")).ToString("#,##0.00") & AmountPrice_MoneyThai
                    ' Uses net price and charge, each as a formatted figure followed by its words.
                    .T6.Value = "          " & "บัดนี้ ทั้งสองฝ่ายรับรองว่า หนี้ตามสัญญาซื้อขาย และหลักฐานแห่งหนี้เดิมนั้นคงค้างชำระอยู่เป็นเงิน " & CDbl(dt_PriceS.Rows(0).Item("EX_PriceS_Net")).ToString("#,##0.00") & AmountPrice_MoneyThai_Net & "  และยังมีค่าปรับอันเนื่องมาจากการผิดสัญญาคงค้างชำระอยู่เป็นเงิน  " & CDbl(dt_PriceS.Rows(0).Item("EX_ChageM")).ToString("#,##0.00") & AmountPrice_MoneyThai_ChaegMoney & "   เป็นการถูกต้องแล้ว"

                    '------------------ Select Cycle Date
                    sql = String.Format("Select TOP(1) Format(EXS_CycleDate,'dd MMMM yyyy','TH')as Max_CycleDateTH from TB_Guarantee_EX_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EXS_ID='" & EX_ID & "' ORDER BY EXS_CycleDate DESC")
                    ' TOP(1) with descending order returns the latest cycle date, printed as the
                    ' final payment date; with no schedule rows Rows(0) throws.
                    Dim dt_cycleDateMax As DataTable = cmd_excuteTeDataTable()
                    .T7.Value = "          " & "ข้อ 2. ลูกหนี้ยินยอมและรับรองที่ชำระหนี้สินค้าเงินเชื่อทั้งต้นเงินหรือค่าปรับที่ค้างชำระอยู่ตามข้อ 1. ให้แก่เจ้าหนี้ให้เป็นการเสร็จสิ้นไปภายในวันที่ " & dt_cycleDateMax.Rows(0).Item("Max_CycleDateTH").ToString & " ตามตารางการผ่อนชำระหนี้และรายละเอียดแนบท้าย"
                    .T8.Value = "          " & "ข้อ 3. ลูกหนี้ยินยอมและรับรองที่จะจัดหาหลักประกันอันพอเพียงแก่หนี้จำนวนนี้ให้แก่เจ้าหนี้ ตามที่เจ้าหนี้ต้องการ แต่อย่างช้าไม่เกิน 90 วัน นับแต่วันที่ทำสัญญานี้   ทั้งสองฝ่ายจึงลงลายมือชื่อไว้เป็นหลักฐานต่อหน้าพยาน "

                    '-------------------- Sign
                    .T19.Value = " ( " & dt_header.Rows(0).Item("CS_Name").ToString & " )"
                    ' Signature block for customer and the three employees; T29 to T32 repeat it
                    ' for the attached schedule page.
                    .T19_Phone.Value = "  " & dt_header.Rows(0).Item("CS_Phone").ToString & " "
                    .T20.Value = " ( " & dt_header.Rows(0).Item("EM_Name").ToString & " )"
                    .T21.Value = " ( " & dt_header.Rows(0).Item("EM_Name2").ToString & " )"
                    .T22.Value = " ( " & dt_header.Rows(0).Item("EM_Name3").ToString & " )"
                    '----------------------------------------------------------------------------------------------------

                    .T23.Value = "เอกสารแนบท้ายหนังสือรับสภาพความรับผิดตามสัญญาเงินกู้เลขที่  " & dt_header.Rows(0).Item("EX_ID").ToString
                    ' Caption lines for the attached schedule, which shows customer, agreement
                    ' numbers and the outstanding net amount.
                    .T24.Value = "ตารางการผ่อนชำระหนี้"
                    .T25.Value = "ของ  " & dt_header.Rows(0).Item("CS_Name").ToString & "  ตามสัญญาซื้อขายเลขที่ " & GET_GF_ID & ""
                    .T26.Value = "ยอดคงค้าง  " & CDbl(dt_PriceS.Rows(0).Item("EX_PriceS_Net")).ToString("#,##0.00")
                    .T27.Value = "          " & "ในกรณีที่ลูกหนี้ผิดนัด ไม่ชำระค่าสินค้าคงเหลือให้แก่เจ้าหนี้ภายในกำหนดตามตาราง  ในงวดใดงวดหนึ่งลูกหนี้ยินยอมให้เจ้าหนี้คิดค่าปรับ ในเวลาที่ผิดนัดนั้นในอัตราร้อยละ 1.5 ต่องวด ของราคาสินค้าคงเหลือนับแต่วันที่ผิดนัดจนกว่าจะชำระเงินในงวดนั้นเสร็จสิ้น  หากผิดนัดภายในระยะเวลา  3 งวดติดต่อกัน  ผู้ขายสามารถริบหรือยึดสินค้าตามสัญญาซื้อขายเลขที่  " & GET_GF_ID & "  จากลูกหนี้ได้ทันที  และลูกหนี้ยินยอมให้ริบหรือยึดสินค้าอื่นที่ลูกหนี้มีกรรมสิทธ์ มาทดแทนราคาสินค้าตามสัญญาจนครบถ้วน"

                    '-------------------- Sign
                    .T29.Value = " ( " & dt_header.Rows(0).Item("CS_Name").ToString & " )"
                    ' Second signature block mirrors T19 to T22.
                    .T29_Phone.Value = "  " & dt_header.Rows(0).Item("CS_Phone").ToString & " "
                    .T30.Value = " ( " & dt_header.Rows(0).Item("EM_Name").ToString & " )"
                    .T31.Value = " ( " & dt_header.Rows(0).Item("EM_Name2").ToString & " )"
                    .T32.Value = " ( " & dt_header.Rows(0).Item("EM_Name3").ToString & " )"
                    '----------------------------------------------------------------------------------------------------
                    sql = String.Format("select * , Format(TGURS.EXS_CycleDate,'dd MMM yyyy','TH')as EXS_CycleDateTH from TB_Guarantee_EX TGUR inner join TB_Guarantee_EX_Sub TGURS ON TGUR.EX_ID=TGURS.EXS_ID Where TGUR.Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND TGUR.EX_ID='" & EX_ID & "' ORDER BY TGURS.EXS_CycleDate ASC")

                    ' The detail band reads the schedule rows in ascending cycle-date order from
                    ' the query just assigned; the report runs that query itself through Cn_Report
                    ' or Cn_Report2, not through cmd_excuteTeDataTable.
                    Dim S As New SqlDataSource
                    '--------------------------------------
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        S.ConnectionString = Cn_Report
                        S.SelectCommand = sql
                    Else
                        S.ConnectionString = Cn_Report2
                        S.SelectCommand = sql
                    End If
                    .DataSource = S
                End With
                '-------------
                .ReportViewer_PrintPreview.ReportSource = Report_EX
                .ReportViewer_PrintPreview.RefreshReport()
                .ShowDialog()
            End With
            '-------------------------------------------------------
        End If
    End Sub

    ''' <summary>
    ''' Sets the three menu actions on every opening: all off with no selection or on the totals
    ''' row, which has an empty ID.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        If ListView1.SelectedItems.Count > 0 Then
            Btn_Return_Edit.Enabled = True
            Btn_RePrint.Enabled = True
            Btn_Delete.Enabled = True
            '-------------------------------------------
            Dim selected_pos As Integer
            selected_pos = ListView1.FocusedItem.Index
            '-------------------------------------------
            Dim EX_ID As String
            EX_ID = ListView1.Items(selected_pos).SubItems(2).Text
            '-------------------------------------------
            If EX_ID = "" Then
                Btn_Return_Edit.Enabled = False
                Btn_RePrint.Enabled = False
                Btn_Delete.Enabled = False
            Else
                '------ Check permission to open bill edit
                '---------- ตรวจสอบ บิลที่จะ Return กลับ
                sql = "select * from tb_User_Account where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Username='" & Frm_main.Lbl_Username.Text & "'"
                ' Only users whose Chk_12 is "1" may edit or delete; others keep reprint only.
                Dim dt2 As DataTable = cmd_excuteTeDataTable()
                If dt2.Rows(0).Item("Chk_12") = "1" Then
                    '--------------------- Check Valid for Update Open Bill
                    sql = "select count (*) from TB_Guarantee_Ful_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EX_ID='" & EX_ID & "'"
                    ' Counts sub rows still carrying this EX_ID; editing is offered only when at
                    ' least one exists, e.g. a count of 0 disables Btn_Return_Edit while delete
                    ' stays enabled.
                    Dim chk_count_id As Object = cmd_excuteScalar()
                    If chk_count_id > 0 Then
                        Btn_Return_Edit.Enabled = True
                    Else
                        Btn_Return_Edit.Enabled = False
                    End If
                    Btn_Delete.Enabled = True
                Else
                    Btn_Return_Edit.Enabled = False
                    Btn_Delete.Enabled = False
                End If
            End If
        Else
            Btn_Return_Edit.Enabled = False
            Btn_RePrint.Enabled = False
            Btn_Delete.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Deletes the focused record and its dependent rows after confirmation, then unlinks its
    ''' sale-agreement sub rows.
    ''' </summary>
    Private Sub Btn_Delete_Click(sender As Object, e As EventArgs) Handles Btn_Delete.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim selected_pos As Integer
            selected_pos = ListView1.FocusedItem.Index
            '-------------------------------------------
            Dim EX_ID As String
            EX_ID = ListView1.Items(selected_pos).SubItems(2).Text
            '----------------------------------------------
            Dim confirm_del As Object = M_cd.confirm("คุณต้องการลบ สัญญาเลขที่ ( " & EX_ID & " ) ใช่หรือไม่ ?", "ยืนยัน")
            If confirm_del = MsgBoxResult.No Then
                Exit Sub
            End If
            '----------------------------------------------
            sql = String.Format("Select EXS_ID, EXS_BilPay_ID from TB_Guarantee_EX_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EXS_ID='" & EX_ID & "'")
            ' Reads the record's schedule rows to learn each payment bill ID before those rows are
            ' removed.
            Dim dt_ID As DataTable = cmd_excuteTeDataTable()
            '-----------
            For i = 0 To dt_ID.Rows.Count - 1

                '------------- Delete Bill Pay
                Try
                    ' Payment and bank rows are deleted per bill ID, each in its own Try with an
                    ' empty Catch, so a failure is ignored and the loop moves on.
                    sql = "delete from TB_Bil_Pay Where Pay_ShopID='" & Frm_main.Lbl_ShopID.Text & "' AND Pay_Bil_ID='" & dt_ID.Rows(i)("EXS_BilPay_ID").ToString & "'"
                    cmd_excuteNonquery()
                Catch ex As Exception
                End Try

                '------------- Delete Book Bank Sub
                Try
                    sql = "delete from TB_Book_Bank_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND Bil_Number='" & dt_ID.Rows(i)("EXS_BilPay_ID").ToString & "'"
                    cmd_excuteNonquery()
                Catch ex As Exception
                End Try

            Next
            '---------------------------------------------------------------------
            '------------- Delete Bill Sub
            Try
                ' Schedule rows go before the header row, and errors here are also swallowed.
                sql = "delete from TB_Guarantee_EX_Sub Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EXS_ID='" & EX_ID & "'"
                cmd_excuteNonquery()
            Catch ex As Exception
            End Try
            '------------- Delete Bill
            Try
                sql = "delete from TB_Guarantee_EX Where Shop_ID='" & Frm_main.Lbl_ShopID.Text & "' AND EX_ID='" & EX_ID & "'"
                ' Only a header delete that removes at least one row leads to unlinking,
                ' refreshing the list and the success message; zero rows or an exception end
                ' silently.
                Dim res As Integer = cmd_excuteNonquery()
                If res > 0 Then
                    '------------- Reset linked sale agreement sub rows
                    connect()
                    ' Parameterised update moves every sub row still linked to this EX_ID back to
                    ' the other status with EX_ID "-", the same reset the edit path performs per
                    ' agreement.
                    sql = "Update TB_Guarantee_Ful_Sub SET GFS_Status='ค้างชำระ', EX_ID='-' Where Shop_ID=@Shop_ID AND EX_ID=@EX_ID AND GFS_Status='รับสภาพหนี้'"
                    If My.Settings.Swicht_ConnectionString_Control = "" Then
                        cmd = New SqlCommand(sql, cn)
                    Else
                        cmd = New SqlCommand(sql, cn2)
                    End If
                    cmd.Parameters.AddWithValue("Shop_ID", Frm_main.Lbl_ShopID.Text)
                    cmd.Parameters.AddWithValue("EX_ID", EX_ID)
                    cmd.ExecuteNonQuery()
                    ' List is refreshed before the success message so the deleted record is
                    ' already gone when it appears.
                    Search_Data()
                    msg_ok("ดำเนินการลบข้อมูล สำเร็จ", "สำเร็จ")
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub
End Class
