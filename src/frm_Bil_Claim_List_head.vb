' Lists claim bills for a date range and shop, and shows each bill's line quantities split into
' pending and closed totals, with edit, print and cancel actions on a context menu. Load sets the
' month range and reads the user's Chk_11, Chk_12 and Chk_22 flags; these later gate shop
' selection, editing and cancelling. Search_Data is the refresh path: ReadClaimBillSummary builds
' the rows in SQL, and RenderClaimBillSummary fills ListView1 and stores each bill's DataRow in
' the item's Tag. The actions read that Tag through CaptureSelectedBill, which sets the shared
' Bil_ID and selectedClaimShop fields used by later queries. Cancelling deletes a bill's lines and
' appends a remark to its header inside one transaction.
Option Explicit On

Imports System.ComponentModel
Imports System.Data.SqlClient
Partial Public Class frm_Bil_Claim_List_head
    ''' <summary>
    ''' Set together with selectedClaimShop by CaptureSelectedBill and cleared by
    ''' ConfigureClaimActions. Most bill queries in this form filter on both values; print preview
    ''' passes only this one.
    ''' </summary>
    Dim Bil_ID As String
    ''' <summary>
    ''' These flags are read as strings from the user's account row on Load, and only the exact
    ''' value "1" grants a right. Chk_11 gates editing, Chk_12 unlocks the shop pickers and the
    ''' all-shops scope, and Chk_22 gates cancelling.
    ''' </summary>
    Dim Chk_11 As String
    Dim Chk_12 As String
    Dim Chk_22 As String
    Dim selectedClaimShop As String
    ''' <summary>
    ''' A one-shot flag. Search_Data sets it when a search fails, and the Activated handler clears
    ''' it.
    ''' </summary>
    Dim skipNextActivatedSearch As Boolean

    Private Sub frm_Bil_Claim_List_head_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        ' The range defaults to the month containing today. ReadClaimBillSummary makes the end
        ' date inclusive by comparing against the day after it.
        DateTimePicker1.Value = GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = GetLastDayOfMonth(Today)


        'ComboBox----------------------------------------------------------------------
        Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
        ' The combo is filled from the Sql text assigned just above. The all-shops entry is then
        ' appended after the sorted shop names.
        Call cmd_excuteComboBoxAndListBox(Txt_Shop_Name)
        ' ReadClaimBillSummary maps this entry to an empty @shop, which removes the shop-name
        ' filter.
        Txt_Shop_Name.Items.Add("ทั้งหมด")

        Dim dt_shop As DataTable = ClaimQuery("select * from tb_Shop Where Shop_ID=@shop", "@shop", Frm_main.Lbl_ShopID.Text)
        ' Rows(0) requires the logged-in shop ID to exist in tb_Shop; an empty result throws here.
        Txt_Shop_Name.Text = dt_shop.Rows(0)("shop_Name").ToString

        Dim dt_chk As DataTable = ClaimQuery("select * from tb_User_Account where Username=@user", "@user", Frm_main.Lbl_Username.Text)
        Chk_11 = dt_chk.Rows(0)("Chk_11").ToString
        Chk_12 = dt_chk.Rows(0)("Chk_12").ToString
        Chk_22 = dt_chk.Rows(0)("Chk_22").ToString

        ' Users without Chk_12 are held to their own shop here. ReadClaimBillSummary also enforces
        ' this in SQL through @scope.
        If Chk_12 = "1" Then
            Txt_Shop_Name.Enabled = True
        Else
            Txt_Shop_Name.Enabled = False
        End If

    End Sub
    'Refresh Search---------------------------------------------------------
    Private Sub frm_Tranfer_Detail_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The list reloads when the form is activated, so changes made in dialogs opened
        ' from here show when they close. Closing a search warning does not search again.
        If skipNextActivatedSearch Then
            ' Resetting here means only one activation is skipped; later activations search again.
            skipNextActivatedSearch = False
            Exit Sub
        End If
        ' Activated also fires when the form is first shown, so the first list after Load is
        ' produced here.
        Search_Data()
    End Sub

    Private Sub Btn_Open_Click(sender As Object, e As EventArgs) Handles Btn_Open.Click

        ' MousePosition is in screen coordinates, which ContextMenuStrip.Show(Point) expects, so
        ' the menu opens at the cursor.
        Dim loc As Point = New Point(MousePosition.X, MousePosition.Y)
        Me.ContextMenuStrip2.Show(loc)

    End Sub

    Private Sub btn_claim_normaly_Click(sender As Object, e As EventArgs) Handles btn_claim_normaly.Click
        Cursor.Current = Cursors.WaitCursor

        ' Uses the default instance of the edit form, so its controls keep state between openings.
        ' Clear_datagriview below resets the grid for a new bill.
        With frm_Bil_Claim_ad_head

            Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
            Call cmd_excuteComboBoxAndListBox(.Txt_Shop_Name)
            ' The destination list holds only shops whose Shop_Detail contains the head-office
            ' text.
            Sql = "select Shop_Name from tb_Shop Where Shop_Detail Like '%สำนักงานใหญ่%' ORDER BY Shop_Name ASC"
            Call cmd_excuteComboBoxAndListBox(.Txt_Shop_Name2)

            'เรียกดูข้อมูล สาขา-----------------------------------------------------------
            Dim dt_shop As DataTable = ClaimQuery("select * from tb_Shop Where Shop_ID=@shop", "@shop", Frm_main.Lbl_ShopID.Text)
            .Txt_Shop_Name.Text = dt_shop.Rows(0)("shop_Name").ToString

            Sql = "select * from tb_Shop Where Shop_Detail Like '%สำนักงานใหญ่%'"
            Dim dt_shop2 As DataTable = cmd_excuteTeDataTable()
            ' Takes the first head-office shop as the default destination; if no shop matches,
            ' Rows(0) throws.
            .Txt_Shop_Name2.Text = dt_shop2.Rows(0)("shop_Name").ToString

            ' Applies the same Chk_12 rule as this form's shop picker, here to both shops, the
            ' date and the employee.
            If Chk_12 = "1" Then
                .Txt_Shop_Name.Enabled = True
                .Txt_Shop_Name2.Enabled = True
                .DateTimePicker1.Enabled = True
                .Txt_EM_1.Enabled = True

            Else
                .Txt_Shop_Name.Enabled = False
                .Txt_Shop_Name2.Enabled = False
                .DateTimePicker1.Enabled = False
                .Txt_EM_1.Enabled = False
            End If

            .Txt_EM_1.Items.Clear()

            ' Lists only employees of the user's shop whose status is the working value, each as
            ' "first last".
            For Each em As DataRow In ClaimQuery("select (FirstName+' '+LastName)as Firt_Last from tb_User_Account Where Status='ทำงาน' AND Shop_ID=@shop ORDER BY Firt_Last ASC", "@shop", Frm_main.Lbl_ShopID.Text).Rows
                .Txt_EM_1.Items.Add(em("Firt_Last").ToString)
            Next
            .Txt_EM_1.Text = Frm_main.Lbl_User_Ful_Name.Text

            .DateTimePicker1.Value = Today

            ' A new bill ID is generated before the dialog opens, so the user sees it while
            ' entering lines.
            .genarate_ID_Auto()

            ' A blue Save caption marks insert mode; Getdata_toform sets a different caption in
            ' red for edit mode.
            .btn_Save.Text = "บันทึกข้อมูล"
            .btn_Save.ForeColor = Color.Blue

            .Clear_datagriview()
            ' ShowDialog blocks until the dialog closes. The return reactivates this form, and its
            ' Activated handler refreshes the list.
            .ShowDialog()

        End With

    End Sub

    Private Sub btn_claim_serial_Click(sender As Object, e As EventArgs) Handles btn_claim_serial.Click
        OpenCreateSerialClaim(Me)
    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()

    End Sub

    Private Sub txt_Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_Search.KeyPress
        ' Enter (character 13) runs the search; Handled stops the key from being processed further
        ' by the text box.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Private Sub Btn_Reset_Click(sender As Object, e As EventArgs) Handles Btn_Reset.Click
        ' With empty text the search pattern becomes "%%", which matches every Bil_ID.
        txt_Search.Text = ""
        Search_Data()

    End Sub

    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        ' If(SelectedItem, "") covers the no-selection case. The all-shops entry finds no Shop_ID,
        ' so the label shows only its prefix.
        Dim dt_shopID As DataTable = ClaimQuery("select Shop_ID from tb_Shop where Shop_Name=@name", "@name", If(Txt_Shop_Name.SelectedItem, ""))
        Lbl_Shop.Text = "ชื่อร้าน/สาขา " & If(dt_shopID.Rows.Count > 0, dt_shopID.Rows(0)("Shop_ID").ToString, "")
        ' The search runs on every selection change, including changes made in code when Text is
        ' set.
        Call Search_Data()
    End Sub

    ''' <summary>
    ''' Exceptions from either step are shown rather than rethrown, for example a reversed date
    ''' range, a missing user shop or a SQL error. The wait cursor is always restored.
    ''' </summary>
    Friend Sub Search_Data()
        Cursor.Current = Cursors.WaitCursor
        Try
            RenderClaimBillSummary(ReadClaimBillSummary(DateTimePicker1.Value, DateTimePicker2.Value, Txt_Shop_Name.Text, txt_Search.Text))
        Catch ex As Exception
            ' Closing the message box reactivates the form. Without this flag, Activated would
            ' search again and could show the same error repeatedly.
            skipNextActivatedSearch = True
            msg_confirm("เรียกรายการข้อมูลผิดพลาด ! " & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Returns one row per claim header in range, with summary columns for its lines. A header with
    ''' no lines gets zero counts and ClaimType "-" through the ISNULL defaults.
    ''' </summary>
    Friend Function ReadClaimBillSummary(dateFrom As Date, dateTo As Date, shopName As String, search As String) As DataTable
        ' Rejects a reversed range before any query runs; Search_Data shows the message.
        If dateFrom.Date > dateTo.Date Then Throw New InvalidOperationException("วันที่เริ่มต้นต้องไม่เกินวันที่สิ้นสุด")
        ' OBJECT_ID returns NULL when the serial table is absent. In that case the OUTER APPLY
        ' supplies one row with NULL Status and Claim_Kind, so the query keeps the same columns.
        ' Lines are then classified only by product type and serial text.
        Dim serialJoin = If(ClaimQuery("SELECT OBJECT_ID('dbo.TB_AW_Claim_Serial','U') AS Ready").Rows(0).IsNull("Ready"), "OUTER APPLY (SELECT CAST(NULL AS VARCHAR(16)) AS Status,CAST(NULL AS VARCHAR(16)) AS Claim_Kind) cs", "LEFT JOIN TB_AW_Claim_Serial cs ON cs.Legacy_Line_ID=l.BilS_Record_ID AND cs.Shop_ID=l.BilS_Shop_ID AND cs.Claim_Bill=l.BilS_ID")
        ' An empty scope means all shops and is allowed only for Chk_12 users; everyone else is
        ' limited to their logged-in shop ID.
        Dim scope = If(Chk_12 = "1", "", Frm_main.Lbl_ShopID.Text.Trim)
        ' Without this guard, a non-privileged user with a blank shop ID would get an empty scope
        ' and see every shop.
        If Chk_12 <> "1" AndAlso scope = "" Then Throw New InvalidOperationException("ไม่พบสาขาผู้ใช้งาน กรุณาเข้าสู่ระบบใหม่")
        ' A line is serial if it has a serial record, a serial-stock product type, or a trimmed
        ' BilS_SN that is neither empty nor "-". For a serial record, the FULFILLED, REJECTED and
        ' CANCELLED statuses close the line. Otherwise serial lines close on three line statuses
        ' and plain lines on four. Example: lines of qty 2 (pending) and 3 (closed) give LineCount
        ' 2, TotalQty 5, PendingLines 1, PendingQty 2, ClosedQty 3. Mixed IsSerial values give the
        ' mixed type.
        Dim query = "WITH Lines AS (
            SELECT l.BilS_Shop_ID,l.BilS_ID,ISNULL(l.BilS_Qty,0) AS Qty,
                CASE WHEN cs.Status IS NOT NULL OR p.P_Type=N'สต็อกซีเรียลนัมเบอร์' OR NULLIF(NULLIF(LTRIM(RTRIM(l.BilS_SN)),N''),N'-') IS NOT NULL THEN 1 ELSE 0 END AS IsSerial,
                CASE WHEN cs.Status IS NOT NULL THEN CASE WHEN cs.Status IN('FULFILLED','REJECTED','CANCELLED') THEN 0 ELSE 1 END
                    WHEN p.P_Type=N'สต็อกซีเรียลนัมเบอร์' OR NULLIF(NULLIF(LTRIM(RTRIM(l.BilS_SN)),N''),N'-') IS NOT NULL
                        THEN CASE WHEN l.BilS_Status IN(N'เปลี่ยนแล้ว',N'ไม่รับเคลม',N'ยกเลิก') THEN 0 ELSE 1 END
                    ELSE CASE WHEN l.BilS_Status IN(N'รับเคลม',N'เปลี่ยนแล้ว',N'ไม่รับเคลม',N'ยกเลิก') THEN 0 ELSE 1 END END AS IsPending,
                cs.Claim_Kind
            FROM TB_Bil_Claim_head_sub l LEFT JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID " & serialJoin & "
        ), Summary AS (
            SELECT BilS_Shop_ID,BilS_ID,COUNT(*) AS LineCount,SUM(Qty) AS TotalQty,
                SUM(IsPending) AS PendingLines,SUM(CASE WHEN IsPending=1 THEN Qty ELSE 0 END) AS PendingQty,
                SUM(CASE WHEN IsPending=0 THEN Qty ELSE 0 END) AS ClosedQty,
                CASE WHEN MIN(IsSerial)<>MAX(IsSerial) THEN N'ทั่วไป / Serial'
                    WHEN MAX(IsSerial)=0 THEN N'สินค้าทั่วไป'
                    WHEN MIN(Claim_Kind)=MAX(Claim_Kind) AND COUNT(Claim_Kind)=COUNT(*) THEN
                        CASE MAX(Claim_Kind) WHEN 'CUSTOMER' THEN N'Serial · ลูกค้า' WHEN 'BRANCH_STOCK' THEN N'Serial · สต็อกสาขา' ELSE N'Serial' END
                    ELSE N'Serial' END AS ClaimType
            FROM Lines GROUP BY BilS_Shop_ID,BilS_ID
        ) SELECT h.*,src.Shop_Name AS Shop_name1,dest.Shop_Name AS Shop_name2,
            ISNULL(s.LineCount,0) AS LineCount,ISNULL(s.TotalQty,0) AS BilS_Qty,ISNULL(s.PendingLines,0) AS Status_claim,
            ISNULL(s.PendingQty,0) AS PendingQty,ISNULL(s.ClosedQty,0) AS ClosedQty,ISNULL(s.ClaimType,N'-') AS ClaimType
        FROM TB_Bil_Claim_head h JOIN tb_Shop src ON src.Shop_ID=h.Bil_Shop_ID JOIN tb_Shop dest ON dest.Shop_ID=h.Bil_Shop_ID2
        LEFT JOIN Summary s ON s.BilS_ID=h.Bil_ID AND s.BilS_Shop_ID=h.Bil_Shop_ID
        WHERE h.Bil_DateTime>=@from AND h.Bil_DateTime<DATEADD(DAY,1,@to)
            AND (@scope=N'' OR h.Bil_Shop_ID=@scope) AND (@shop=N'' OR src.Shop_Name=@shop) AND h.Bil_ID LIKE @search
        ORDER BY h.Bil_ID DESC"
        ' The end test is Bil_DateTime < DATEADD(DAY,1,@to). With dateTo on the 31st, a bill at
        ' 18:30 on the 31st is included, but one at 00:00 on the 1st is not. The search text is
        ' trimmed and wrapped in %, so "12" matches any Bil_ID containing 12.
        Return ClaimQuery(query, "@from", dateFrom.Date, "@to", dateTo.Date, "@scope", scope, "@shop", If(shopName = "ทั้งหมด", "", shopName), "@search", "%" & search.Trim & "%")
    End Function

    ''' <summary>
    ''' Rebuilds the list from the table and appends a totals row. The totals row has no Tag, so
    ''' SelectedBillRow never treats it as a bill.
    ''' </summary>
    Friend Sub RenderClaimBillSummary(dat As DataTable)
        ListView1.BeginUpdate()
        Try
            ListView1.Items.Clear()
            Dim totalQty As Decimal = 0, pendingQty As Decimal = 0, closedQty As Decimal = 0
            For Each row As DataRow In dat.Rows
                ' The summary columns come through ISNULL in the query, so these conversions do
                ' not meet DBNull for them.
                Dim qty = Convert.ToDecimal(row("BilS_Qty")), pending = Convert.ToDecimal(row("PendingQty")), closed = Convert.ToDecimal(row("ClosedQty"))
                Dim hasLine = Convert.ToInt32(row("LineCount")) > 0, claiming = Convert.ToInt32(row("Status_claim")) > 0
                ' The array is sized to the column count. The indexes used below, up to 11, need
                ' at least 12 columns.
                Dim values(ListView1.Columns.Count - 1) As String
                ' The running number is taken from the items already added, so the first bill
                ' shows 1.
                values(0) = (ListView1.Items.Count + 1).ToString
                values(1) = Convert.ToDateTime(row("Bil_DateTime")).ToString("dd MMM yy")
                values(2) = Convert.ToString(row("Bil_ID"))
                values(3) = Convert.ToString(row("Shop_name1"))
                values(4) = Convert.ToString(row("Shop_name2"))
                values(5) = qty.ToString("#,##0.##")
                values(6) = Convert.ToString(row("Bil_EM1"))
                values(7) = Convert.ToString(row("Bil_Remark"))
                values(8) = Convert.ToString(row("ClaimType"))
                values(9) = pending.ToString("#,##0.##")
                values(10) = closed.ToString("#,##0.##")
                ' There are three states: no lines, at least one pending line, or every line
                ' closed.
                values(11) = If(Not hasLine, "ไม่มีรายการ", If(claiming, "อยู่ระหว่างเคลม", "ปิดรายการครบ"))
                ' UseItemStyleForSubItems must be False for the per-cell colours below to show.
                ' The Tag carries the DataRow that the actions read.
                Dim item As New ListViewItem(values) With {.UseItemStyleForSubItems = False, .Tag = row}
                With item
                    .ToolTipText = "ค้าง " & values(9) & " / ปิดรายการ " & values(10) & " · ปิดรายการรวมการส่งมอบ การปฏิเสธ และการยกเลิก" & vbCrLf & values(7)
                End With
                ListView1.Items.Add(item)
                For Each value As ListViewItem.ListViewSubItem In item.SubItems
                    ' After Add, Count is this row's 1-based position, so odd rows are white and
                    ' even rows light yellow.
                    value.BackColor = If(ListView1.Items.Count Mod 2 = 1, Color.White, Color.LightYellow)
                Next
                ' The quantity, pending and status cells are recoloured by state, overriding the
                ' stripe set just before.
                For Each col In {5, 9, 11}
                    item.SubItems(col).BackColor = If(Not hasLine, Color.Gainsboro, If(claiming, Color.MistyRose, Color.LightGreen))
                    item.SubItems(col).ForeColor = If(Not hasLine, Color.DimGray, If(claiming, Color.DarkRed, Color.DarkGreen))
                Next
                ' The totals accumulate across bills; for example, bills of qty 5 and 3 give a
                ' total of 8.
                totalQty += qty : pendingQty += pending : closedQty += closed
            Next
            ' Only the label and the three quantity cells are filled; the other entries stay
            ' Nothing and display blank.
            Dim total(ListView1.Columns.Count - 1) As String
            total(4) = "ยอดรวม" : total(5) = totalQty.ToString("#,##0.##") : total(9) = pendingQty.ToString("#,##0.##") : total(10) = closedQty.ToString("#,##0.##")
            Dim it As New ListViewItem(total) With {.UseItemStyleForSubItems = False}
            ListView1.Items.Add(it)
            For Each value As ListViewItem.ListViewSubItem In it.SubItems
                value.BackColor = Color.LightGray
            Next
        Finally
            ' EndUpdate runs in Finally, so the list does not stay frozen if a conversion above
            ' throws.
            ListView1.EndUpdate()
        End Try
    End Sub

    Private Function SelectedBillRow() As DataRow
        ' Returns Nothing for no selection, a multiple selection, or the totals row, whose Tag is
        ' not a DataRow.
        Return If(ListView1.SelectedItems.Count = 1, TryCast(ListView1.SelectedItems(0).Tag, DataRow), Nothing)
    End Function

    Private Sub CaptureSelectedBill()
        Dim row = SelectedBillRow()
        If row Is Nothing Then Throw New InvalidOperationException("กรุณาเลือกรายการใบเคลม ไม่ใช่แถวยอดรวม")
        Bil_ID = Convert.ToString(row("Bil_ID"))
        selectedClaimShop = Convert.ToString(row("Bil_Shop_ID"))
        ' Rechecks the database at action time. A count of 0 (the header is gone) or more than 1
        ' (a duplicate ID for the shop) stops the action before anything uses the fields.
        If Convert.ToInt32(ClaimQuery("SELECT COUNT(*) AS Qty FROM TB_Bil_Claim_head WHERE Bil_ID=@bill AND Bil_Shop_ID=@shop", "@bill", Bil_ID, "@shop", selectedClaimShop).Rows(0)("Qty")) <> 1 Then
            Throw New InvalidOperationException("ไม่พบใบเคลมหรือเลขบิลซ้ำ กรุณาโหลดรายการใหม่")
        End If
    End Sub

    Private Function HasClaimStockMovement() As Boolean
        ' Any in/out row for the bill counts as received at the destination, and this locks both
        ' edit and cancel.
        Return Convert.ToInt32(ClaimQuery("SELECT COUNT(*) AS Qty FROM TB_BilS_in_Out WHERE BilS_ID=@bill AND BilS_Shop_ID=@shop", "@bill", Bil_ID, "@shop", selectedClaimShop).Rows(0)("Qty")) > 0
    End Function

    Friend Sub ConfigureClaimActions()
        ' Everything is reset and disabled first, so captions and states from a previous selection
        ' never carry over.
        Bil_ID = "" : selectedClaimShop = ""
        Btn_Open_Edit.Enabled = False : btn_cancle_claime.Enabled = False : Btn_Print_Preview.Enabled = False
        Btn_Open_Edit.Text = "1. Edit แก้ไขเอกสาร" : btn_cancle_claime.Text = "3. ยกเลิกใบเคลม"
        Btn_Open_Edit.ToolTipText = "" : btn_cancle_claime.ToolTipText = ""
        ' With no usable selection, the menu opens with all actions disabled and no error.
        If SelectedBillRow() Is Nothing Then Exit Sub
        ' This can throw for a stale or duplicated bill; the Opening handler catches the exception
        ' and cancels the menu.
        CaptureSelectedBill()
        ' Print preview is enabled as soon as a bill is captured, whatever lock applies below.
        Btn_Print_Preview.Enabled = True
        ' The checks run in order: serial lock, then stock movement, then permission. Each lock
        ' exits with edit and cancel still disabled.
        If IsSerialClaimBill(selectedClaimShop, Bil_ID) Then
            Btn_Open_Edit.Text = "1. แก้ไขเอกสาร (บิล Serial ถูกล็อก)"
            btn_cancle_claime.Text = "3. ยกเลิกแบบเดิม (บิล Serial ถูกล็อก)"
            Btn_Open_Edit.ToolTipText = "บิล Serial จัดการผ่านหน้ารายการเคลม Serial เท่านั้น"
            btn_cancle_claime.ToolTipText = "ยกเลิกคำขอผ่านหน้าจัดการ Serial เพื่อปลดชิ้นทดแทนและคืนสถานะให้ครบ"
            Exit Sub
        End If
        If HasClaimStockMovement() Then
            Btn_Open_Edit.Text = "1. แก้ไขเอกสาร (ปลายทางรับสินค้าแล้ว)"
            btn_cancle_claime.Text = "3. ยกเลิกใบเคลม (ปลายทางรับสินค้าแล้ว)"
            Exit Sub
        End If
        ' Permissions matter only after both locks have passed.
        Btn_Open_Edit.Enabled = Chk_11 = "1" : btn_cancle_claime.Enabled = Chk_22 = "1"
        If Not Btn_Open_Edit.Enabled Then Btn_Open_Edit.Text = "1. แก้ไขเอกสาร (ไม่มีสิทธิ์)"
        If Not btn_cancle_claime.Enabled Then btn_cancle_claime.Text = "3. ยกเลิกใบเคลม (ไม่มีสิทธิ์)"
    End Sub

    Friend Sub AssertSelectedBillCanEdit()
        ' The same checks run again at click time, because the data may have changed since the
        ' menu opened. Here AssertLegacyClaimEditable gets no connection or transaction, unlike in
        ' the cancel transaction.
        CaptureSelectedBill()
        AssertLegacyClaimEditable(selectedClaimShop, Bil_ID, Nothing, Nothing)
        If Chk_11 <> "1" Then Throw New InvalidOperationException("คุณไม่มีสิทธิ์แก้ไขใบเคลม")
        If HasClaimStockMovement() Then Throw New InvalidOperationException("ปลายทางรับเคลมแล้ว ไม่สามารถแก้ไขใบเคลมนี้ได้")
    End Sub

    Friend Sub AssertSelectedBillCanCancel()
        CaptureSelectedBill()
        AssertLegacyClaimEditable(selectedClaimShop, Bil_ID, Nothing, Nothing)
        If Chk_22 <> "1" Then Throw New InvalidOperationException("คุณไม่มีสิทธิ์ยกเลิกใบเคลม")
        If HasClaimStockMovement() Then Throw New InvalidOperationException("ปลายทางรับเคลมแล้ว ไม่สามารถยกเลิกใบเคลมนี้ได้")
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Try
            ConfigureClaimActions()
        Catch ex As Exception
            ' Cancel = True keeps the menu from opening after a failed check.
            Btn_Open_Edit.Enabled = False : btn_cancle_claime.Enabled = False : e.Cancel = True
            msg_confirm("ตรวจสิทธิ์ใบเคลมไม่สำเร็จ: " & ex.Message, "แจ้งเตือน")
        End Try
    End Sub

    Private Sub Btn_Open_Edit_Click(sender As Object, e As EventArgs) Handles Btn_Open_Edit.Click
        Getdata_toform()
    End Sub

    Private Sub Btn_Print_Preview_Click(sender As Object, e As EventArgs) Handles Btn_Print_Preview.Click
        ' Uses the Bil_ID captured when the menu opened.
        Fuc_Print_Preview_Claim_head(Bil_ID)
    End Sub
    Private Sub Getdata_toform()
        Try
            ' Any failed check shows its message and stops before the dialog is prepared.
            AssertSelectedBillCanEdit()
        Catch ex As Exception
            msg_confirm(ex.Message, "แจ้งเตือน") : Exit Sub
        End Try
        Cursor.Current = Cursors.WaitCursor
        If ListView1.SelectedItems.Count > 0 Then
            With frm_Bil_Claim_ad_head

                Dim dt As DataTable = ClaimQuery("SELECT TCH.*, TH.Shop_Name AS Shop_name1, TH2.Shop_Name AS Shop_name2
                    FROM TB_Bil_Claim_head TCH
                    INNER JOIN tb_Shop TH ON TCH.Bil_Shop_ID = TH.Shop_ID
                    INNER JOIN tb_Shop TH2 ON TCH.Bil_Shop_ID2 = TH2.Shop_ID Where TCH.Bil_ID=@bill AND TCH.Bil_Shop_ID=@shop", "@bill", Bil_ID, "@shop", selectedClaimShop)
                If dt.Rows.Count > 0 Then
                    .Txt_Bil_ID.Text = Bil_ID

                    Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
                    Call cmd_excuteComboBoxAndListBox(.Txt_Shop_Name)
                    .Txt_Shop_Name.Text = dt.Rows(0)("Shop_name1").ToString
                    ' In edit mode, source and destination are locked whatever Chk_12 is.
                    .Txt_Shop_Name.Enabled = False
                    Sql = "select Shop_Name from tb_Shop Where Shop_Detail Like '%สำนักงานใหญ่%' ORDER BY Shop_Name ASC"
                    Call cmd_excuteComboBoxAndListBox(.Txt_Shop_Name2)
                    .Txt_Shop_Name2.Text = dt.Rows(0)("Shop_name2").ToString
                    .Txt_Shop_Name2.Enabled = False

                    If Chk_12 = "1" Then
                        .DateTimePicker1.Enabled = True
                        .Txt_EM_1.Enabled = True
                    Else
                        .DateTimePicker1.Enabled = False
                        .Txt_EM_1.Enabled = False
                    End If
                    .DateTimePicker1.Value = CDate(dt.Rows(0)("Bil_DateTime").ToString)
                    .Txt_EM_1.Text = dt.Rows(0)("Bil_EM1").ToString
                    .Txt_Remark.Text = dt.Rows(0)("Bil_Remark").ToString

                    With .DataGridView1

                        '-----------------------------------Datagridview-------------------------------
                        Dim dt_DataGriveiw As DataTable = ClaimQuery("SELECT BilS_ID,BilS_Prd_ID,P_Name,BilS_SN,BilS_Qty,BilS_remark_from 
                                FROM TB_Bil_Claim_head_sub TCHS
                                LEFT JOIN TB_Product TP ON TCHS.BilS_Prd_ID=TP.P_ID 
                                Where TCHS.BilS_ID=@bill AND TCHS.BilS_Shop_ID=@shop", "@bill", Bil_ID, "@shop", selectedClaimShop)

                        ' The grid is cleared first, so row index i matches the row just added;
                        ' cells 1 to 6 are filled and cell 0 is left as is.
                        .Rows.Clear()
                        If dt_DataGriveiw.Rows.Count > 0 Then
                            For i = 0 To dt_DataGriveiw.Rows.Count - 1
                                .Rows.Add()
                                .Rows(i).Height = 28
                                .Rows(i).Cells(1).Value = i + 1
                                .Rows(i).Cells(2).Value = dt_DataGriveiw.Rows(i)("BilS_Prd_ID").ToString
                                .Rows(i).Cells(3).Value = dt_DataGriveiw.Rows(i)("P_Name").ToString
                                .Rows(i).Cells(4).Value = dt_DataGriveiw.Rows(i)("BilS_SN").ToString
                                ' Quantities show with no decimals; for example, 1234 becomes
                                ' "1,234".
                                .Rows(i).Cells(5).Value = CDbl(dt_DataGriveiw.Rows(i)("BilS_Qty")).ToString("#,##0")
                                .Rows(i).Cells(6).Value = dt_DataGriveiw.Rows(i)("BilS_remark_from").ToString

                            Next
                        Else
                            frm_Bil_Claim_ad_head.Clear_datagriview()

                        End If
                    End With

                End If

                'รวมจำนวนสินค้า------------------------------------------
                .Sum_total_DataGridView()

                ' A red caption marks edit mode, against the blue insert caption.
                .btn_Save.Text = "แก้ไขข้อมูล"
                .btn_Save.ForeColor = Color.Red

                .Txt_Bil_ID.Enabled = False

                ' Modal; when it closes, Activated on this form refreshes the list.
                .ShowDialog()
            End With
        Else
            Call msg_confirm("กรุณาเลือกรายการ !", "แจ้งเตือน")
        End If

    End Sub

    Private Sub btn_cancle_claime_Click(sender As Object, e As EventArgs) Handles btn_cancle_claime.Click
        Try
            ' These checks run outside the transaction to fail early; the key ones are repeated
            ' inside it.
            AssertSelectedBillCanCancel()
        Catch ex As Exception
            msg_confirm(ex.Message, "แจ้งเตือน") : Exit Sub
        End Try
        If Chk_22 <> "1" Then
            Call msg_confirm("คุณไม่มีสิทธิ์ยกเลิกใบเคลม !", "แจ้งเตือน")
            Exit Sub
        End If

        If String.IsNullOrWhiteSpace(Bil_ID) Then
            Call msg_confirm("กรุณาเลือกรายการใบเคลม !", "แจ้งเตือน")
            Exit Sub
        End If

        ' Answering No exits with nothing changed. Only the lines are deleted; the header is kept.
        If confirm("คุณต้องการยกเลิกใบเคลม " & Bil_ID & " ใช่หรือไม่ ?" & vbCrLf & vbCrLf & "ระบบจะลบเฉพาะรายการสินค้า แต่ยังเก็บหัวบิลไว้", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If

        If Not connect() Then Exit Sub

        Dim claimConn As SqlConnection
        ' All commands must use the connection that owns the transaction; the setting chooses
        ' between Cn and Cn2.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            claimConn = Cn
        Else
            claimConn = Cn2
        End If

        ' Every command below passes this transaction, so a throw at any step rolls back both the
        ' deletion and the remark.
        Dim claimTransaction As SqlTransaction = claimConn.BeginTransaction()
        Dim deletedLineCount As Integer = 0

        Try
            ' The lock procedure runs only if it exists ('P' limits OBJECT_ID to procedures). It
            ' runs first, so the rechecks below follow it in the same transaction.
            Using lockCmd As New SqlCommand("IF OBJECT_ID('dbo.sp_AW_Claim_Lock','P') IS NOT NULL EXEC dbo.sp_AW_Claim_Lock;", claimConn, claimTransaction)
                lockCmd.ExecuteNonQuery()
            End Using
            ' Repeats the editability check on the transaction's connection, so it sees the same
            ' state the writes will change.
            AssertLegacyClaimEditable(selectedClaimShop, Bil_ID, claimConn, claimTransaction)

            'เช็คว่ามีการอนเสื่อหรือยัง ---------------------------------------------------
            Using chk_In_Out_cmd As New SqlCommand("SELECT COUNT(BilS_ID) FROM TB_BilS_in_Out WHERE BilS_ID=@BilS_ID AND BilS_Shop_ID=@Shop", claimConn, claimTransaction)

                chk_In_Out_cmd.Parameters.AddWithValue("@Shop", selectedClaimShop)
                chk_In_Out_cmd.Parameters.AddWithValue("@BilS_ID", Bil_ID)

                ' Movement recorded since the menu check is caught here and rolls the cancel back.
                If CInt(chk_In_Out_cmd.ExecuteScalar()) > 0 Then
                    Throw New Exception("ปลายทางรับเคลมแล้ว ไม่สามารถยกเลิกใบเคลมนี้ได้")
                End If
            End Using


            Using check_cmd As New SqlCommand("SELECT COUNT(BilS_ID) FROM TB_Bil_Claim_head_sub WHERE BilS_ID=@BilS_ID AND BilS_Shop_ID=@Shop", claimConn, claimTransaction)
                check_cmd.Parameters.AddWithValue("@Shop", selectedClaimShop)
                check_cmd.Parameters.AddWithValue("@BilS_ID", Bil_ID)
                Dim chkCount As Integer = CInt(check_cmd.ExecuteScalar())

                ' Zero lines means the bill was already cancelled or is empty; stopping here also
                ' keeps a second cancel from adding another remark.
                If chkCount = 0 Then
                    Throw New Exception("ไม่พบรายการสินค้าในใบเคลมนี้ หรือใบเคลมนี้ถูกยกเลิกรายการไปแล้ว")
                End If
            End Using

            'ลบเฉพาะรายการสินค้าออกจากใบเคลม
            Using del_cmd As New SqlCommand("DELETE TB_Bil_Claim_head_sub WHERE BilS_ID=@BilS_ID AND BilS_Shop_ID=@Shop", claimConn, claimTransaction)
                del_cmd.Parameters.AddWithValue("@Shop", selectedClaimShop)
                del_cmd.Parameters.AddWithValue("@BilS_ID", Bil_ID)
                ' ExecuteNonQuery returns the number of rows deleted, which the success message
                ' reports.
                deletedLineCount = del_cmd.ExecuteNonQuery()

                If deletedLineCount = 0 Then
                    Throw New Exception("ไม่สามารถลบรายการสินค้าในใบเคลมนี้ได้")
                End If
            End Using

            ' เพิ่มหมายเหตุในหัวบิลว่า ถูกยกเลิกการใบเคลม
            Using update_head As New SqlCommand("UPDATE TB_Bil_Claim_head SET Bil_Remark=CASE WHEN ISNULL(Bil_Remark,'')='' THEN @CancelRemark ELSE Bil_Remark + ' | ' + @CancelRemark END WHERE Bil_ID=@Bil_ID AND Bil_Shop_ID=@Shop", claimConn, claimTransaction)
                ' A NULL or empty remark is replaced by the cancel note; otherwise the note is
                ' appended after " | ".
                update_head.Parameters.AddWithValue("@Shop", selectedClaimShop)
                update_head.Parameters.AddWithValue("@CancelRemark", "ยกเลิกใบเคลม - ลบเฉพาะรายการสินค้า (" & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & ")")
                update_head.Parameters.AddWithValue("@Bil_ID", Bil_ID)

                ' Zero rows updated means the header is missing; throwing rolls the line deletion
                ' back too.
                If update_head.ExecuteNonQuery() = 0 Then
                    Throw New Exception("ไม่สามารถอัปเดตหมายเหตุหัวบิลได้")
                End If
            End Using

            claimTransaction.Commit()

        Catch ex As Exception
            Try
                ' Rollback has its own Try, so a failure there cannot hide the original error
                ' message.
                claimTransaction.Rollback()
            Catch

            End Try

            msg_confirm("ยกเลิกใบเคลมไม่สำเร็จ ! " & ex.Message, "แจ้งเตือน")
            ' Exit Sub inside Catch still runs Finally, so the connection is closed on failure
            ' too.
            Exit Sub
        Finally
            CloseConnect()
        End Try

        ' The refresh runs only after a commit, once the transaction's connection has been closed.
        Search_Data()

        ' Reports the kept header ID and the number of deleted lines from deletedLineCount.
        msg_ok("ยกเลิกใบเคลมสำเร็จ" & vbCrLf & vbCrLf &
               "หัวบิลยังถูกเก็บไว้: " & Bil_ID & vbCrLf &
               "ลบรายการสินค้า: " & deletedLineCount & " รายการ",
               "สำเร็จ")
    End Sub


End Class
