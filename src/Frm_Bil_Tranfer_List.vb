' Lists stock-transfer bills for a date range, a keyword and one shop or all shops, and launches
' create, edit and print actions for them. Load reads the user's Chk_12 and Chk_15 flags into
' fields. Search_Data and the edit loader use these fields later. Search_Data fills ListView1 with
' one row per bill and a grey total row. The Activated event re-runs Search_Data, so the list
' refreshes when the modal edit form closes. Both buttons fill the shared frm_Bil_Tranfer_Ad
' instance before it is shown. The two shared members build a report and preview it, with their
' own permission and price checks.
Imports System.ComponentModel
Public Class frm_Bil_Tranfer_List
    ''' <summary>
    ''' Flags copied from the logged-in user's tb_User_Account row during Load. Chk_12 = "1" unlocks
    ''' the shop picker and the source shop on new bills. Chk_15 = "1" shows cost prices. Any other
    ''' value hides the price column and zeroes its values.
    ''' </summary>
    Dim Chk_12, Chk_15 As String
    Private Sub frm_Bil_Tranfer_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        Me.Icon = My.Resources.Home_icon
        '--------------------- SHOP-----------------
        Dim dtm As DataTable = ClaimQuery("select * from tb_User_Account where Username=@user", "@user", Frm_main.Lbl_Username.Text)
        Chk_12 = dtm.Rows(0)("Chk_12").ToString
        Chk_15 = dtm.Rows(0)("Chk_15").ToString
        If Chk_12 = "1" Then
            Txt_Shop_Name.Enabled = True
        Else
            Txt_Shop_Name.Enabled = False
        End If
        If Chk_15 = "1" Then
            ' A column width of 0 keeps column 5 in place but makes it invisible, so the sub-item
            ' indexes used later do not shift.
            ListView1.Columns(5).Width = 120
        Else
            ListView1.Columns(5).Width = 0
        End If
        ' Both pickers start at today, so the first search covers only bills dated today.
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
        Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
        ' cmd_excuteComboBoxAndListBox reads the shared Sql variable, so Sql must be assigned just
        ' before each call.
        cmd_excuteComboBoxAndListBox(Txt_Shop_Name)
        ' The "ทั้งหมด" entry is added after the shop names, so it sits last in the list;
        ' Search_Data treats it as "no shop filter".
        Txt_Shop_Name.Items.Add("ทั้งหมด")
        Dim dt As DataTable = ClaimQuery("select * from tb_Shop Where Shop_ID=@shop", "@shop", Frm_main.Lbl_ShopID.Text)
        ' Preselects the user's own shop by name; Search_Data filters on this displayed name, not
        ' on an ID.
        Txt_Shop_Name.Text = dt.Rows(0)("shop_Name").ToString
        '------------------- SHOP END -------------

    End Sub

    ''' <summary>
    ''' Activated fires after Load on first show and again whenever the form regains focus, for
    ''' example when a dialog opened from here closes. The list is therefore re-queried each time.
    ''' </summary>
    Private Sub frm_Bil_Tranfer_List_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Search_Data()
    End Sub
    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click
        Cursor.Current = Cursors.WaitCursor
        ' Sets up the shared edit form for a new bill. The source shop defaults to the user's
        ' shop, and receive-only fields are hidden before ShowDialog.
        With frm_Bil_Tranfer_Ad

            Dim dtshop As DataTable = ClaimQuery("select * from tb_Shop Where Shop_ID=@shop", "@shop", Frm_main.Lbl_ShopID.Text)
            .Txt_Shop_ID1.Text = dtshop.Rows(0)("Shop_ID").ToString
            .Txt_Shop_Name1.Text = dtshop.Rows(0)("shop_Name").ToString
            '----------------------------- EM---------------------------
            .Txt_EM_1.Items.Clear()
            ' The shop ID is inlined, not passed as a parameter, so its single quotes are doubled
            ' to keep it inside the SQL literal. Only employees with Status 'ทำงาน' in that shop
            ' are listed.
            Sql = "select (FirstName+' '+LastName)as Firt_Last from tb_User_Account Where Status='ทำงาน' AND Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' ORDER BY Firt_Last ASC"
            cmd_excuteComboBoxAndListBox(.Txt_EM_1)
            ' Both employee boxes default to the current user's full name.
            .Txt_EM_1.Text = Frm_main.Lbl_User_Ful_Name.Text
            .Txt_EM_2.Items.Clear()
            Sql = "select (FirstName+' '+LastName)as Firt_Last from tb_User_Account Where Status='ทำงาน' AND Shop_ID='" & Frm_main.Lbl_ShopID.Text.Replace("'", "''") & "' ORDER BY Firt_Last ASC"
            cmd_excuteComboBoxAndListBox(.Txt_EM_2)
            .Txt_EM_2.Text = Frm_main.Lbl_User_Ful_Name.Text
            '------------------------- EM---------------------------

            Dim dt4 As DataTable = ClaimQuery("select * from tb_User_Account where Username=@user", "@user", Frm_main.Lbl_Username.Text)
            ' Same Chk_12 rule as the list's shop picker: only flagged users may change the source
            ' shop of a new bill.
            If dt4.Rows(0)("Chk_12") = "1" Then
                .Txt_Shop_ID1.Enabled = True
            Else
                .Txt_Shop_ID1.Enabled = False
            End If
            ' Runs after the shop fields are filled and before the dialog opens, so the generated
            ' ID is ready when the form appears.
            .genarate_ID_Auto()
            .Text = "จัดการบิลโอนสินค้า"
            .Lbl_Title.Text = "จัดการบิลโอนสินค้า"
            .DateTimePicker1.Enabled = True
            .Btn_Ad_Prd.Enabled = True
            .Txt_Bil_ID.Enabled = True
            .Lbl_EM_3.Visible = False
            .Txt_EM_3.Visible = False
            .Lbl_DateRCV.Visible = False
            .DateTimePicker2_RCV.Visible = False
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue
            ' Modal, so this handler returns only after the edit form closes; the Activated
            ' refresh then picks up any new bill.
            .ShowDialog()

        End With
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
    ''' Rebuilds ListView1 from the database, adds alternating row colours, then appends a total
    ''' row. The other handlers call this after any change that could affect the list.
    ''' </summary>
    Friend Sub Search_Data()
        '--------------------------- ListView Bill --------------------------------------
        Cursor.Current = Cursors.WaitCursor
        Dim keyword As String = txt_Search.Text
        Dim dt As DataTable
        ' The two SQL branches differ only in the extra TSH.Shop_Name=@shop test; the selected
        ' column set is the same.
        If Txt_Shop_Name.Text = "ทั้งหมด" Then
            ' The CTE sums line cost per bill and is LEFT JOINed, so bills still appear when they
            ' have no sub lines. Because AND binds tighter than OR, the date range, and the shop
            ' test in the other branch, is repeated in each of the three OR terms. The keyword can
            ' match the bill ID, the source shop name or the destination shop name.
            Sql = "with cte as (select BilS_ID,SUM(BilS_T_PriceC)as BilS_T_PriceC from TB_Bil_Tranfer_Sub Group By BilS_ID)
SELECT TTF.Bil_Date, FORMAT(TTF.Bil_Date, 'dd MMM yyyy', 'TH') AS Bil_DateTH, TTF.Bil_ID, TTF.Bil_T_Qty, TTF.Bil_Remark,TTF.Bil_Status,
TSH.Shop_Name AS Shop_Name1, TSH.Shop_Phone AS Shop_Phone1, TSH2.Shop_Name AS Shop_Name2, TSH2.Shop_Phone AS Shop_Phone2, TTF.Bil_Shop_ID1, TTF.Bil_Shop_ID2, cte.BilS_T_PriceC FROM dbo.TB_Bil_Tranfer AS TTF 
INNER JOIN dbo.tb_Shop AS TSH ON TTF.Bil_Shop_ID1 = TSH.Shop_ID INNER JOIN dbo.tb_Shop AS TSH2 ON TTF.Bil_Shop_ID2 = TSH2.Shop_ID Left join cte ON TTF.Bil_ID=cte.BilS_ID Where TTF.Bil_Date Between @d1 AND @d2 AND TTF.Bil_ID Like '%'+@kw+'%' OR TTF.Bil_Date Between @d1 AND @d2 AND TSH.Shop_Name Like '%'+@kw+'%' OR TTF.Bil_Date Between @d1 AND @d2 AND TSH2.Shop_Name Like '%'+@kw+'%' ORDER BY TTF.Bil_Date,TTF.Bil_ID,TSH.Shop_Name ASC"
            ' An empty keyword gives LIKE '%%', which matches every bill in the date range.
            dt = ClaimQuery(Sql, "@d1", GetdateStart(DateTimePicker1.Value), "@d2", GetdateStart(DateTimePicker2.Value), "@kw", keyword)
        Else
            Sql = "with cte as (select BilS_ID,SUM(BilS_T_PriceC)as BilS_T_PriceC from TB_Bil_Tranfer_Sub Group By BilS_ID)
SELECT TTF.Bil_Date, FORMAT(TTF.Bil_Date, 'dd MMM yyyy', 'TH') AS Bil_DateTH, TTF.Bil_ID, TTF.Bil_T_Qty, TTF.Bil_Remark,TTF.Bil_Status,
TSH.Shop_Name AS Shop_Name1, TSH.Shop_Phone AS Shop_Phone1, TSH2.Shop_Name AS Shop_Name2, TSH2.Shop_Phone AS Shop_Phone2, TTF.Bil_Shop_ID1, TTF.Bil_Shop_ID2, cte.BilS_T_PriceC FROM dbo.TB_Bil_Tranfer AS TTF 
INNER JOIN dbo.tb_Shop AS TSH ON TTF.Bil_Shop_ID1 = TSH.Shop_ID INNER JOIN dbo.tb_Shop AS TSH2 ON TTF.Bil_Shop_ID2 = TSH2.Shop_ID Left join cte ON TTF.Bil_ID=cte.BilS_ID Where TSH.Shop_Name=@shop AND TTF.Bil_Date Between @d1 AND @d2 AND TTF.Bil_ID Like '%'+@kw+'%' OR TSH.Shop_Name=@shop AND TTF.Bil_Date Between @d1 AND @d2 AND TSH.Shop_Name Like '%'+@kw+'%' OR TSH.Shop_Name=@shop AND TTF.Bil_Date Between @d1 AND @d2 AND TSH2.Shop_Name Like '%'+@kw+'%' ORDER BY TTF.Bil_Date,TTF.Bil_ID,TSH.Shop_Name ASC"
            dt = ClaimQuery(Sql, "@shop", Txt_Shop_Name.Text, "@d1", GetdateStart(DateTimePicker1.Value), "@d2", GetdateStart(DateTimePicker2.Value), "@kw", keyword)
        End If
        ListView1.Items.Clear()
        For i As Integer = 0 To dt.Rows.Count - 1
            ' Nine cells, matching columns 0–8; cell 8 (status) is read back by the context menu.
            Dim str(9) As String
            ' Running number taken before the item is added, so rows are numbered from 1.
            str(0) = ListView1.Items.Count + 1
            str(1) = dt.Rows(i)("Bil_DateTH").ToString
            str(2) = dt.Rows(i)("Bil_ID").ToString
            str(3) = dt.Rows(i)("Shop_Name1").ToString & "  โทร " & dt.Rows(i)("Shop_Phone1").ToString
            str(4) = CDbl(dt.Rows(i)("Bil_T_Qty")).ToString("#,##0")
            If Chk_15 = "1" Then
                ListView1.Columns(5).Width = 120
                ' With Chk_15 off, each row holds "0.00", so the price total computed below is
                ' also 0.
                str(5) = CDbl(dt.Rows(i)("BilS_T_PriceC")).ToString("#,##0.00")
            Else
                ListView1.Columns(5).Width = 0
                str(5) = "0.00"
            End If
            str(6) = dt.Rows(i)("Shop_Name2").ToString & "  โทร " & dt.Rows(i)("Shop_Phone2").ToString
            str(7) = dt.Rows(i)("Bil_Remark").ToString
            str(8) = dt.Rows(i)("Bil_Status").ToString
            Dim lsg As New ListViewItem(str)
            ListView1.Items.Add(lsg)
            ' Index i matches the item just added because the list was cleared first. Turning off
            ' item style lets each sub-item keep its own fore colour.
            ListView1.Items(i).UseItemStyleForSubItems = False
            ' Quantity, price and status show red for bills still in "โอนสินค้า" status and blue
            ' for all other statuses.
            If dt.Rows(i)("Bil_Status").ToString = "โอนสินค้า" Then
                ListView1.Items(i).SubItems(4).ForeColor = Color.Red
                ListView1.Items(i).SubItems(5).ForeColor = Color.Red
                ListView1.Items(i).SubItems(8).ForeColor = Color.Red
            Else
                ListView1.Items(i).SubItems(4).ForeColor = Color.Blue
                ListView1.Items(i).SubItems(5).ForeColor = Color.Blue
                ListView1.Items(i).SubItems(8).ForeColor = Color.Blue
            End If
        Next

        ' Colours rows in pairs, white then light yellow. Stepping to Count-2 means an odd last
        ' row is skipped. For example, with 5 rows c takes 0 and 2, colouring rows 0–3, and row 4
        ' keeps its default colour.
        For c As Integer = 0 To ListView1.Items.Count - 2 Step 2
            For d As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(c).SubItems(d).BackColor = Color.White
            Next
            For d As Integer = 0 To ListView1.Columns.Count - 1
                ListView1.Items(c + 1).SubItems(d).BackColor = Color.LightYellow
            Next
        Next
        ' Sums are taken before the total row is added, so the total does not count itself.
        Dim SumQTY_P As Double = Sum_Column_Currency(ListView1, 4)
        Dim SumC_P As Double = Sum_Column_Currency(ListView1, 5)
        Dim strS0(8) As String

        ' The total row leaves cell 2 (bill ID) empty; the context menu relies on that to disable
        ' both actions for this row.
        strS0(3) = "ยอดรวม "
        strS0(4) = CDbl(SumQTY_P).ToString("#,##0")
        strS0(5) = CDbl(SumC_P).ToString("#,##0.00")
        Dim newItems0 As New ListViewItem(strS0)
        ListView1.Items.Add(newItems0)
        For d As Integer = 0 To ListView1.Columns.Count - 1
            newItems0.SubItems(d).BackColor = Color.LightGray
        Next
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Loads a selected bill into the shared edit form in edit mode. A received bill that
    ''' IsSerialDocument rejects is refused first.
    ''' </summary>
    Private Sub Btn_Open_Bill_Click(sender As Object, e As EventArgs) Handles Btn_Open_Bill.Click
        Cursor.Current = Cursors.WaitCursor

        If ListView1.SelectedItems.Count > 0 Then
            Dim i As Integer = ListView1.FocusedItem.Index
            Dim New_ID As String = ListView1.Items(i).SubItems(2).Text

            Dim dt As DataTable = ClaimQuery("SELECT Bil_Status FROM TB_Bil_Tranfer Where Bil_ID=@bill", "@bill", New_ID)
            ' The serial check applies only to bills already in "รับสินค้า" status. When it fails,
            ' the list is refreshed before the warning is shown, so the user sees the current
            ' status.
            If dt.Rows(0)("Bil_Status").ToString = "รับสินค้า" Then
                ' The source shop ID is read from the bill itself, not from the list row, because
                ' the list shows only shop names.
                Dim sourceShopId As String = Convert.ToString(ClaimQuery("SELECT Bil_Shop_ID1 FROM TB_Bil_Tranfer WHERE Bil_ID=@bill", "@bill", New_ID).Rows(0)(0))
                If Not IsSerialDocument("TRF", sourceShopId, New_ID, Nothing, Nothing) Then
                    Me.Search_Data()
                    msg_confirm("บิลรับสินค้า (" & New_ID & " ) ได้ดำเนินการรับเข้าแล้วก่อนหน้านี้", "แจ้งเตือน")
                    Exit Sub
                End If
            End If

            ' The prompt warns that serial bills are view-only; choosing No stops the handler
            ' before the edit form is touched.
            If confirm("เปิดดู / แก้ไขใบโอน ( " & New_ID & " ) ใช่หรือไม่ ? บิล Serial เปิดดูได้อย่างเดียว", "ยืนยัน") = MsgBoxResult.No Then Exit Sub

            With frm_Bil_Tranfer_Ad


                Sql = "SELECT TTF.Bil_Date,TTF.Bil_DateRCV, TTF.Bil_ID, TTF.Bil_T_Qty, TTF.Bil_Remark,TTF.Bil_EM1,TTF.Bil_EM2, TSH.Shop_Name AS Shop_Name1, TSH2.Shop_Name AS Shop_Name2, TTF.Bil_Shop_ID1, TTF.Bil_Shop_ID2 FROM dbo.TB_Bil_Tranfer AS TTF INNER JOIN dbo.tb_Shop AS TSH ON TTF.Bil_Shop_ID1 = TSH.Shop_ID INNER JOIN dbo.tb_Shop AS TSH2 ON TTF.Bil_Shop_ID2 = TSH2.Shop_ID Where TTF.Bil_ID=@bill"
                Dim dtBT As DataTable = ClaimQuery(Sql, "@bill", New_ID)
                .Txt_Shop_ID1.Text = dtBT.Rows(0)("Bil_Shop_ID1").ToString
                .Txt_Shop_Name1.Text = dtBT.Rows(0)("Shop_Name1").ToString
                .Txt_Shop_ID2.Text = dtBT.Rows(0)("Bil_Shop_ID2").ToString
                .Txt_Shop_Name2.Text = dtBT.Rows(0)("Shop_Name2").ToString
                .DateTimePicker1.Value = CDate(dtBT.Rows(0)("Bil_Date").ToString)
                .DateTimePicker2_RCV.Value = CDate(dtBT.Rows(0)("Bil_DateRCV").ToString)
                .Txt_Bil_ID.Text = dtBT.Rows(0)("Bil_ID").ToString
                .Txt_EM_1.Text = dtBT.Rows(0)("Bil_EM1").ToString
                .Txt_EM_2.Text = dtBT.Rows(0)("Bil_EM2").ToString
                .Txt_Remark.Text = dtBT.Rows(0)("Bil_Remark").ToString
                '---------------View Sub sum_------------
                Sql = "SELECT TTFS.BilS_ID,TTFS.BilS_Prd_ID,TPrd.P_Name,TPrd.P_Unit,SUM(TTFS.BilS_Qty)as BilS_Qty,TTFS.BilS_PriceC  FROM TB_Bil_Tranfer_Sub TTFS inner join TB_Product TPrd ON TTFS.BilS_Prd_ID=TPrd.P_ID Where TTFS.BilS_ID=@bill GROUP BY TTFS.BilS_ID,TTFS.BilS_Prd_ID,TPrd.P_Name,TPrd.P_Unit,TTFS.BilS_PriceC "
                Dim dtBTS As DataTable = ClaimQuery(Sql, "@bill", New_ID)
                .ListView1.Items.Clear()
                For i1 As Integer = 0 To dtBTS.Rows.Count - 1
                    Dim str(6) As String
                    str(0) = .ListView1.Items.Count + 1
                    str(1) = dtBTS.Rows(i1)("BilS_Prd_ID").ToString
                    str(2) = dtBTS.Rows(i1)("P_Name").ToString
                    str(3) = CDbl(dtBTS.Rows(i1)("BilS_Qty")).ToString("#,##0.00")
                    str(4) = dtBTS.Rows(i1)("P_Unit").ToString
                    If Chk_15 = "1" Then
                        str(5) = CDbl(dtBTS.Rows(i1)("BilS_PriceC")).ToString("#,##0.00")
                        ' The line total is the cost times the grouped quantity, so 150.00 × 3
                        ' gives "450.00". Without Chk_15, both cells are 0.
                        str(6) = (CDbl(dtBTS.Rows(i1)("BilS_PriceC")) * CDbl(dtBTS.Rows(i1)("BilS_Qty"))).ToString("#,##0.00")
                    Else
                        str(5) = 0
                        str(6) = 0
                    End If
                    Dim lsg As New ListViewItem(str)
                    .ListView1.Items.Add(lsg)
                Next
                '---------------View Sub Sn-------------
                Sql = "SELECT TTFS.BilS_ID,TTFS.BilS_Prd_ID,TPrd.P_Name,TPrd.P_PriceS,TPrd.P_Type,TTFS.BilS_SN,TTFS.BilS_PriceC FROM TB_Bil_Tranfer_Sub TTFS inner join TB_Product TPrd ON TTFS.BilS_Prd_ID=TPrd.P_ID Where TTFS.BilS_ID=@bill AND TPrd.P_Type='สต็อกซีเรียลนัมเบอร์' ORDER BY TTFS.BilS_SN ASC"
                Dim dtBTS_SN As DataTable = ClaimQuery(Sql, "@bill", New_ID)
                .ListView2.Items.Clear()
                For i3 As Integer = 0 To dtBTS_SN.Rows.Count - 1
                    Dim str(4) As String
                    str(0) = .ListView2.Items.Count + 1
                    str(1) = dtBTS_SN.Rows(i3)("BilS_Prd_ID").ToString
                    str(2) = dtBTS_SN.Rows(i3)("P_Name").ToString
                    str(3) = dtBTS_SN.Rows(i3)("BilS_SN").ToString
                    str(4) = dtBTS_SN.Rows(i3)("BilS_PriceC").ToString

                    Dim lsg As New ListViewItem(str)
                    .ListView2.Items.Add(lsg)
                Next
                ' Called only after both ListViews are filled.
                .Calcultor_Total()
                .Text = "จัดการบิลโอนสินค้า"
                .Lbl_Title.Text = "จัดการบิลโอนสินค้า"
                .DateTimePicker1.Enabled = True
                .Lbl_DateRCV.Visible = False
                .DateTimePicker2_RCV.Visible = False
                .Txt_Bil_ID.Enabled = False
                .Lbl_EM_3.Visible = False
                .Txt_EM_3.Visible = False
                ' Both shop IDs are locked in edit mode; the source shop ID is also passed on in
                ' the next call.
                .Txt_Shop_ID1.Enabled = False
                .Txt_Shop_ID2.Enabled = False
                .btn_Save.Text = "แก้ไขข้อมูล"
                .btn_Save.ForeColor = Color.Red
                ShowGuardedSerialDocument(frm_Bil_Tranfer_Ad, "TRF", .Txt_Shop_ID1.Text.Trim, New_ID)
            End With
        Else
            msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If
    End Sub

    ''' <summary>
    ''' Sets the enabled state and caption of the edit and print items for the focused row each time
    ''' the menu opens.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        If ListView1.SelectedItems.Count > 0 Then
            Dim i As Integer = ListView1.FocusedItem.Index
            Dim bill As String = Me.ListView1.Items(i).SubItems(2).Text.Trim()
            ' When ConfigureSerialDocumentMenu returns True, it has already set both items, so the
            ' status rules below are skipped. The blank check keeps the total row away from that
            ' call.
            If bill <> "" AndAlso ConfigureSerialDocumentMenu("TRF", bill, Me.Btn_Open_Bill, Me.Btn_Ptrin_Preview) Then
                Exit Sub
            End If

            If ListView1.Items(i).SubItems(2).Text <> "" Then
                Dim Bi_Status As String = ListView1.Items(i).SubItems(8).Text

                Btn_Ptrin_Preview.Enabled = True

                ' Once the destination shop has received the goods, editing is blocked regardless
                ' of permissions.
                If Bi_Status = "รับสินค้า" Then
                    Btn_Open_Bill.Enabled = False
                    Btn_Open_Bill.Text = "1. Return แก้ไขเอกสาร(ปลายทางรับสินค้าแล้ว)"
                Else
                    Try
                        ' If the claim check throws, the menu is cancelled and editing stays
                        ' disabled rather than falling through to the permission check.
                        If IsClaimTransferBill(ListView1.Items(i).SubItems(2).Text) Then
                            Btn_Open_Bill.Enabled = False
                            Btn_Open_Bill.Text = "1. ใบโอนทดแทนเคลม (ล็อกการแก้ไข)"
                            Exit Sub
                        End If
                    Catch ex As Exception
                        Btn_Open_Bill.Enabled = False
                        e.Cancel = True
                        Exit Sub
                    End Try

                    '------------------------ Chk ----------------------------
                    Dim dt As DataTable = ClaimQuery("select * from tb_User_Account where Username=@user", "@user", Frm_main.Lbl_Username.Text)
                    ' For bills that are neither received nor claim bills, editing depends only on
                    ' the user's Chk_11 flag.
                    If dt.Rows(0)("Chk_11") = "1" Then
                        Btn_Open_Bill.Enabled = True
                        Btn_Open_Bill.Text = "1. Return แก้ไขเอกสาร"
                    Else
                        Btn_Open_Bill.Enabled = False
                        Btn_Open_Bill.Text = "1. Return แก้ไขเอกสาร(ไม่มีสิทธิ์)"
                    End If

                End If
            Else
                ' Reached for the total row, whose bill cell is empty.
                Btn_Open_Bill.Enabled = False
                Btn_Ptrin_Preview.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Shows the selected shop's ID in the label and re-runs the search. "ทั้งหมด" has no tb_Shop
    ''' row, so the label shows an empty ID for it.
    ''' </summary>
    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        ' ชื่อร้าน/สาขา
        Dim dtShopId As DataTable = ClaimQuery("select Shop_ID from tb_Shop where Shop_Name=@shop", "@shop", Convert.ToString(Txt_Shop_Name.SelectedItem))
        Lbl_Shop.Text = "ชื่อร้าน/สาขา " & If(dtShopId.Rows.Count > 0, Convert.ToString(dtShopId.Rows(0)(0)), "")
        Search_Data()
    End Sub

    Private Sub Btn_Ptrin_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Ptrin_Preview.Click
        ' Needs exactly one selected row; the total row passes this test but is stopped by the
        ' blank bill check.
        If ListView1.SelectedItems.Count <> 1 Then Exit Sub
        Dim bill As String = ListView1.SelectedItems(0).SubItems(2).Text.Trim()
        If bill = "" Then Exit Sub

        Try
            ' Any exception from building or showing the report appears here as a message with its
            ' text.
            PrintTransferPreview(bill, Me, False)
        Catch ex As Exception
            M_cd.msg_confirm("เปิดใบโอนไม่สำเร็จ: " & ex.Message, "แจ้งเตือน")
        End Try

    End Sub

    ''' <summary>
    ''' Builds the transfer report for one bill and throws InvalidOperationException with a user
    ''' message for a blank bill, a missing or duplicated bill, or no access. It reads the user's
    ''' Chk_15 from the database rather than from the instance field, so it can run without this
    ''' form. The caller owns the returned report and must dispose it.
    ''' </summary>
    Friend Shared Function BuildTransferReport(ByVal bill As String, Optional ByVal receipt As Boolean = False) As Print_Preview_TRF
        If String.IsNullOrWhiteSpace(bill) Then Throw New InvalidOperationException("กรุณาระบุเลขใบโอน")

        Dim actor As String = Frm_main.Lbl_Username.Text
        Dim head As DataTable = ClaimQuery("SELECT Bil_Shop_ID1,Bil_Shop_ID2 FROM TB_Bil_Tranfer WHERE Bil_ID=@bill", "@bill", bill.Trim())
        ' Requiring exactly one header row rejects both an unknown bill ID and an ID shared by
        ' several bills.
        If head.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบใบโอน หรือเลขใบโอนซ้ำ กรุณาตรวจสอบ")
        Dim sourceShopId As String = Convert.ToString(head.Rows(0)("Bil_Shop_ID1"))
        ' Access needs an account with Status 'ทำงาน' whose Shop_ID is the source or destination
        ' shop, or whose Chk_12 is '1'. Any row count other than one is refused.
        Dim priceVisibility As DataTable = ClaimQuery("SELECT Chk_15 FROM tb_User_Account WHERE Username=@actor AND Status=N'ทำงาน' AND (Shop_ID=@source OR Shop_ID=@dest OR Chk_12=N'1')", "@actor", actor, "@source", sourceShopId, "@dest", head.Rows(0)("Bil_Shop_ID2"))
        If priceVisibility.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่มีสิทธิ์เปิดใบโอนของสาขานี้")
        ' Sub lines are joined on both bill ID and source shop, so lines stored under the same ID
        ' for another shop are excluded. The EXISTS repeats the access rule inside the query. Rows
        ' are ordered by product, cost and serial.
        Dim dtbill01 As DataTable = ClaimQuery("SELECT TTFS.BilS_Prd_ID, TTFS.BilS_SN, TTFS.BilS_Qty,TTFS.BilS_PriceC, (TTFS.BilS_PriceC * TTFS.BilS_Qty)as T_BilS_PriceC,TPrd.P_Name , SUBSTRING(TPrd.P_Name, 1, 40) AS P_Name_Substring, TPrd.P_Unit, TTF.Bil_Date, FORMAT(TTF.Bil_Date, 'dd MMM yyyy', 'TH') AS Bil_DateTH, FORMAT(TTF.Bil_DateRCV, 'dd MMM yyyy', 'TH') AS Bil_DateRCVTH, TTF.Bil_ID,TTF.Bil_EM1,TTF.Bil_EM2,TTF.Bil_EM3, TTF.Bil_T_Qty, TTF.Bil_Remark,TTF.Bil_Status, TSH.Shop_ID as Shop_ID1, TSH.Shop_Name AS Shop_Name1, TSH.Shop_Address as Shop_Address1_1, TSH.Shop_Address2 as Shop_Address2_1, TSH.Shop_Phone as Shop_Phone1, TSH2.Shop_ID as Shop_ID2, TSH2.Shop_Name AS Shop_Name2, TSH2.Shop_Address as Shop_Address1_2, TSH2.Shop_Address2 as Shop_Address2_2, TSH2.Shop_Phone as Shop_Phone2, TTF.Bil_Shop_ID1, TTF.Bil_Shop_ID2 FROM dbo.TB_Bil_Tranfer AS TTF " _
        & M_Shop_Cycle.DocumentShopJoin("TRF_OUT", "TTF.Bil_Shop_ID1", "TTF.Bil_ID", "TSH") & M_Shop_Cycle.DocumentShopJoin("TRF_IN", "TTF.Bil_Shop_ID2", "TTF.Bil_ID", "TSH2") & " inner join TB_Bil_Tranfer_Sub TTFS ON TTF.Bil_ID=TTFS.BilS_ID AND TTF.Bil_Shop_ID1=TTFS.BilS_Shop_ID1 inner join TB_Product TPrd ON TTFS.BilS_Prd_ID=TPrd.P_ID WHERE TTF.Bil_ID=@bill AND TTF.Bil_Shop_ID1=@shop AND EXISTS(SELECT 1 FROM tb_User_Account a WHERE a.Username=@actor AND a.Status=N'ทำงาน' AND (a.Shop_ID=TTF.Bil_Shop_ID1 OR a.Shop_ID=TTF.Bil_Shop_ID2 OR a.Chk_12=N'1')) ORDER BY TTFS.BilS_Prd_ID,TTFS.BilS_PriceC,TTFS.BilS_SN", "@bill", bill.Trim(), "@shop", sourceShopId, "@actor", actor)
        If dtbill01.Rows.Count = 0 Then Throw New InvalidOperationException("ไม่พบรายละเอียดสินค้าในใบโอน หรือไม่มีสิทธิ์เปิดเอกสาร")
        ' PrepareSerialPrintData receives the quantity, unit-cost and line-total column names. The
        ' loop below writes Print_Line_Total, so the returned table is expected to contain that
        ' column.
        dtbill01 = M_Print_Serial.PrepareSerialPrintData(dtbill01, "BilS_Qty", "BilS_PriceC", "T_BilS_PriceC")

        Dim showPrice As Boolean = Convert.ToString(priceVisibility.Rows(0)("Chk_15")) = "1"
        If Not showPrice Then
            ' Prices are zeroed in the data rows as well as in the report's price fields, so no
            ' cost value reaches the report without Chk_15.
            For Each row As DataRow In dtbill01.Rows()
                row("BilS_PriceC") = 0
                row("T_BilS_PriceC") = 0
                row("Print_Line_Total") = 0
            Next
        End If

        Dim Rpt As New Print_Preview_TRF
        Rpt.titleTextBox.Value = If(receipt, "ใบรับโอนสินค้า", "ใบโอนสินค้า")
        ' In a single-line If, all three colon-separated assignments belong to the condition.
        If Not showPrice Then Rpt.Txt_Price_Unit.Value = "0.00" : Rpt.Txt_Price_Total.Value = "0.00" : Rpt.Txt_Price_TotalNext.Value = "0.00"
        Rpt.DataSource = dtbill01
        Return Rpt
    End Function

    ''' <summary>
    ''' Shows the report in a modal preview. It is shared, so other forms can call it with their own
    ''' owner window. Exceptions from BuildTransferReport are not caught here; they reach the
    ''' caller, and the Finally still resets the cursor.
    ''' </summary>
    Friend Shared Sub PrintTransferPreview(ByVal bill As String, Optional ByVal owner As System.Windows.Forms.IWin32Window = Nothing, Optional ByVal receipt As Boolean = False)
        Cursor.Current = Cursors.WaitCursor

        Try
            ' Both Using blocks dispose the report and the viewer form after the dialog closes.
            Using Rpt As Print_Preview_TRF = BuildTransferReport(bill, receipt)
                Using ndm As New frm_Repot_Print_Preview
                    ndm.ReportViewer_PrintPreview.ReportSource = New Telerik.Reporting.InstanceReportSource With {.ReportDocument = Rpt}
                    ndm.ReportViewer_PrintPreview.RefreshReport()

                    ' The wait cursor is cleared before the modal dialog opens, because ShowDialog
                    ' does not return until the preview closes.
                    Cursor.Current = Cursors.Default
                    If owner Is Nothing Then
                        ndm.ShowDialog()
                    Else
                        ndm.ShowDialog(owner)
                    End If
                End Using
            End Using

        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
End Class
