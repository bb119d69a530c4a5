''' <summary>
''' Shows a read-only history of claim bill lines in ListView1, filtered by a date range, a shop, a
''' status and free text. Load reads the user's permission flags and default shop, then clears
''' historyInitializing and runs the first search. Every filter event goes through Search_Data,
''' which fetches rows with ReadClaimHistory and draws them with RenderClaimHistory. Chk_12 is set
''' in Load and decides in ReadClaimHistory whether results are limited to the user's own shop.
''' historySearchFailed stops Activated from re-running a search that just failed.
''' </summary>
Public Class frm_Bil_Claim_detail_head_from
    ''' <summary>
    ''' Both flags are copied as text from the logged-in user's account row; Chk_12 = "1" enables
    ''' the shop picker and removes the own-shop limit in ReadClaimHistory.
    ''' </summary>
    Dim Chk_12, Chk_15 As String
    ''' <summary>
    ''' Stays True while Load fills the controls, so the list fill and the text assignments below
    ''' cannot start queries with half-set filters.
    ''' </summary>
    Dim historyInitializing As Boolean = True
    ''' <summary>
    ''' True after a search has shown its error dialog, so Activated doesn't repeat the same
    ''' failing search when the dialog closes. Cleared by the next successful search.
    ''' </summary>
    Dim historySearchFailed As Boolean = False

    Private Sub frm_Bil_Claim_detail_head_from_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        DateTimePicker1.Value = M_gn.GetFirstDayOfMonth(Today)
        DateTimePicker2.Value = M_gn.GetLastDayOfMonth(Today)

        ' Rows(0) needs an account row for the current username; with no such row, Load throws
        ' before any search runs.
        Dim dt_User As DataTable = M_Serial_Claim.ClaimQuery("select * from tb_User_Account where Username=@username",
            "@username", Frm_main.Lbl_Username.Text)
        Chk_12 = dt_User.Rows(0)("Chk_12").ToString

        Chk_15 = dt_User.Rows(0)("Chk_15").ToString

        If Chk_12 = "1" Then
            ' The integers 1 and 0 convert to True and False for Enabled.
            Txt_Shop_Name.Enabled = 1
        Else
            Txt_Shop_Name.Enabled = 0
        End If

        M_cd.Sql = "select Shop_Name from tb_Shop ORDER BY Shop_Name ASC"
        M_cd.cmd_excuteComboBoxAndListBox(Txt_Shop_Name)
        ' Added after the shop names from the database; ReadClaimHistory turns this entry into an
        ' empty @shop, which means no shop filter.
        Txt_Shop_Name.Items.Add("ทั้งหมด")
        Dim dt_shop As DataTable = M_Serial_Claim.ClaimQuery("select * from tb_Shop Where Shop_ID=@shopId",
            "@shopId", Frm_main.Lbl_ShopID.Text)
        ' Preselects the user's own shop by the ID shown on the main form.
        Txt_Shop_Name.Text = dt_shop.Rows(0)("shop_Name").ToString

        ' This programmatic change does not search, because the status handler only reacts while
        ' the combo box has focus.
        ComboBox_status.Text = "ทั้งหมด"
        ' The flag is cleared only after every filter holds its starting value; the search that
        ' follows is the first real query.
        Me.historyInitializing = False
        Me.Search_Data()

    End Sub
    Private Sub frm_Tranfer_Detail_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated also fires when the error dialog closes, so without this check a failing
        ' search would reopen its dialog repeatedly.
        If Me.historySearchFailed Then
            Return
        End If
        Search_Data()
    End Sub

    Private Sub Txt_Shop_Name_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Txt_Shop_Name.SelectedIndexChanged
        If Me.historyInitializing Then
            Return
        End If

        ' Restores the label text whenever the user picks a shop after Load.
        Lbl_Shop.Text = "ชื่อร้าน/สาขา"
        Search_Data()

    End Sub

    Private Sub Btn_Search_Click(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub
    Private Sub txt_Search_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Search.KeyPress
        If e.KeyChar = ChrW(13) Then
            ' Marking Enter as handled stops the key from reaching the text box, and the search
            ' runs instead.
            e.Handled = True
            Search_Data()
        End If
    End Sub

    Private Sub ComboBox_status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_status.SelectedIndexChanged
        ' Focus means the user changed the value; assignments from code while the control lacks
        ' focus are ignored.
        If ComboBox_status.Focused Then
            Search_Data()
        End If
    End Sub

    Friend Sub Search_Data()
        If Me.historyInitializing Then
            Return
        End If

        Cursor.Current = Cursors.WaitCursor
        Try
            Dim historyData As DataTable = Me.ReadClaimHistory(
                DateTimePicker1.Value,
                DateTimePicker2.Value,
                Txt_Shop_Name.Text,
                ComboBox_status.Text,
                txt_Search.Text)
            Me.RenderClaimHistory(historyData)
            Me.historySearchFailed = False
        Catch ex As Exception
            ' Set before the dialog opens, because closing the dialog reactivates the form.
            Me.historySearchFailed = True
            M_cd.msg_confirm("ค้นหารายการเคลมไม่สำเร็จ: " & ex.Message, "แจ้งเตือน")
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Friend Function ReadClaimHistory(dateFrom As Date, dateTo As Date, shopName As String, status As String, search As String) As DataTable
        ' Only the date parts are compared, so a range of a single day is allowed.
        If dateFrom.Date > dateTo.Date Then
            Throw New InvalidOperationException("วันที่เริ่มต้นต้องไม่เกินวันที่สิ้นสุด")
        End If

        ' OBJECT_ID returns NULL when the serial-claim table does not exist. The check runs on
        ' every search, so the query adapts if the table appears later.
        Dim hasSerialClaim As Boolean = Not M_Serial_Claim.ClaimQuery(
            "SELECT OBJECT_ID('dbo.TB_AW_Claim_Serial','U') AS Ready").Rows(0).IsNull("Ready")
        Dim claimJoin As String
        ' With the table, each legacy line joins its serial-claim row on line, shop and bill. The
        ' approver is the actor of the latest APPROVE log entry, chosen by the highest Log_ID.
        If hasSerialClaim Then
            claimJoin = "LEFT JOIN TB_AW_Claim_Serial cs ON cs.Legacy_Line_ID=l.BilS_Record_ID AND cs.Shop_ID=l.BilS_Shop_ID AND cs.Claim_Bill=l.BilS_ID
                OUTER APPLY (SELECT TOP(1) Actor_ID FROM TB_AW_Claim_Log log WHERE log.Claim_ID=cs.Claim_ID AND log.Event_Type='APPROVE' ORDER BY log.Log_ID DESC) approver"
        Else
            ' Without the table, a single row of typed NULL columns with the same names keeps the
            ' main query valid. The CASE expressions then fall back to the legacy product type and
            ' line status.
            claimJoin = "OUTER APPLY (SELECT CAST(NULL AS VARCHAR(16)) AS Status,CAST(NULL AS VARCHAR(16)) AS Claim_Kind,
                CAST(NULL AS NVARCHAR(50)) AS New_Serial,CAST(NULL AS NVARCHAR(500)) AS Symptom,CAST(NULL AS NVARCHAR(500)) AS Decision_Note,
                CAST(NULL AS DATETIME2) AS ApprovedAt,CAST(NULL AS DATETIME2) AS HandedOverAt,CAST(NULL AS DATETIME2) AS Original_Expiry) cs
                OUTER APPLY (SELECT CAST(NULL AS NVARCHAR(100)) AS Actor_ID) approver"
        End If

        ' An empty scope means all shops. A restricted user whose shop ID is blank gets an error
        ' instead of an unfiltered result.
        Dim userScope As String = If(Chk_12 = "1", "", Frm_main.Lbl_ShopID.Text.Trim)
        If Chk_12 <> "1" AndAlso userScope = "" Then
            Throw New InvalidOperationException("ไม่พบสาขาของผู้ใช้งาน กรุณาเข้าสู่ระบบใหม่")
        End If

        ' The end date is exclusive on the next day: dateTo 31 Jan gives Bil_DateTime < 1 Feb
        ' 00:00, which keeps all of 31 Jan. DisplayStatus is computed inside the CTE, so the
        ' status filter must sit outside it. There, the legacy names ส่งเคลม and รับเคลม also
        ' match serial claims in the OPEN and APPROVED states.
        Dim sql As String = "WITH History AS (
                SELECT h.Bil_DateTime,h.Bil_ID,src.Shop_Name AS Shop_name1,dest.Shop_Name AS Shop_name2,
                    l.BilS_Prd_ID,p.P_Name,l.BilS_SN,l.BilS_Qty,l.BilS_Status,
                    COALESCE(NULLIF(cs.Symptom,N''),l.BilS_remark_from,N'') AS Symptom,
                    COALESCE(NULLIF(cs.Decision_Note,N''),l.BilS_remark_to,N'') AS Decision_Note,
                    cs.Status AS SerialClaimStatus,cs.Claim_Kind,cs.New_Serial,cs.ApprovedAt,cs.HandedOverAt,cs.Original_Expiry,
                    approver.Actor_ID AS ApprovedBy,
                    CASE cs.Claim_Kind WHEN 'CUSTOMER' THEN N'เคลมลูกค้า (Serial)' WHEN 'BRANCH_STOCK' THEN N'เคลมสต็อกสาขา (Serial)'
                        ELSE CASE WHEN p.P_Type=N'สต็อกซีเรียลนัมเบอร์' THEN N'Serial (ข้อมูลเดิม)' ELSE p.P_Type END END AS ClaimKindText,
                    CASE cs.Status WHEN 'OPEN' THEN N'รอตรวจ' WHEN 'APPROVED' THEN N'อนุมัติ / รอชิ้นทดแทน'
                        WHEN 'FULFILLED' THEN N'ส่งมอบแล้ว' WHEN 'REJECTED' THEN N'ไม่อนุมัติ / คืนชิ้นเดิม'
                        WHEN 'CANCELLED' THEN N'ยกเลิก' ELSE l.BilS_Status END AS DisplayStatus
                FROM TB_Bil_Claim_head h
                JOIN TB_Bil_Claim_head_sub l ON l.BilS_ID=h.Bil_ID AND l.BilS_Shop_ID=h.Bil_Shop_ID
                JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID
                JOIN tb_Shop src ON src.Shop_ID=h.Bil_Shop_ID
                JOIN tb_Shop dest ON dest.Shop_ID=h.Bil_Shop_ID2
                " & claimJoin & "
                WHERE h.Bil_DateTime>=@dateFrom AND h.Bil_DateTime<DATEADD(DAY,1,@dateTo)
                    AND (@scope=N'' OR h.Bil_Shop_ID=@scope)
                    AND (@shop=N'' OR src.Shop_Name=@shop)
                    AND (h.Bil_ID LIKE @search OR l.BilS_Prd_ID LIKE @search OR p.P_Name LIKE @search OR l.BilS_SN LIKE @search OR cs.New_Serial LIKE @search)
            ) SELECT * FROM History
              WHERE @status=N'' OR DisplayStatus=@status
                OR (@status=N'ส่งเคลม' AND SerialClaimStatus='OPEN')
                OR (@status=N'รับเคลม' AND SerialClaimStatus='APPROVED')
              ORDER BY Bil_DateTime DESC,Bil_ID,P_Name,BilS_SN"

        ' The search text is trimmed and wrapped in wildcards. An empty box gives '%%', which
        ' matches any non-NULL bill ID, so every row in the other filters is returned.
        Return M_Serial_Claim.ClaimQuery(sql,
            "@dateFrom", dateFrom.Date,
            "@dateTo", dateTo.Date,
            "@scope", userScope,
            "@shop", If(shopName = "ทั้งหมด", "", shopName),
            "@status", If(status = "ทั้งหมด", "", status),
            "@search", "%" & search.Trim & "%")
    End Function

    Private Function HistoryText(row As DataRow, name As String, Optional fallback As String = "-") As String
        ' Convert.ToString turns DBNull into an empty string, so NULL and blank values both return
        ' the fallback.
        Dim value As String = Convert.ToString(row(name)).Trim
        Return If(value = "", fallback, value)
    End Function

    Private Function HistoryDate(row As DataRow, name As String) As String
        ' NULL dates show as "-"; other dates use day/month/year and a 24-hour time.
        Return If(row.IsNull(name), "-", Convert.ToDateTime(row(name)).ToString("dd/MM/yyyy HH:mm"))
    End Function

    Friend Sub RenderClaimHistory(data As DataTable)
        ' The updates are batched, and EndUpdate sits in the Finally block so the list repaints
        ' even if a row fails to render.
        ListView1.BeginUpdate()
        Try
            ListView1.Items.Clear()
            For Each row As DataRow In data.Rows
                ' The array is sized to the column count, and the assignments below reach index
                ' 17, so the list needs at least 18 columns.
                Dim items(ListView1.Columns.Count - 1) As String
                ' The row number is taken before the item is added: the first row gets 1.
                items(0) = CStr(ListView1.Items.Count + 1)
                items(1) = HistoryDate(row, "Bil_DateTime")
                items(2) = HistoryText(row, "Bil_ID")
                items(3) = HistoryText(row, "Shop_name1")
                items(4) = HistoryText(row, "Shop_name2")
                items(5) = HistoryText(row, "BilS_Prd_ID")
                items(6) = HistoryText(row, "P_Name")
                items(7) = HistoryText(row, "BilS_SN")
                ' Quantities such as 1234.5 show as "1,234.5" and 2 shows as "2"; NULL shows as
                ' "0".
                items(8) = If(row.IsNull("BilS_Qty"), "0", Convert.ToDecimal(row("BilS_Qty")).ToString("#,##0.##"))
                items(9) = HistoryText(row, "Symptom", "")
                items(10) = HistoryText(row, "Decision_Note", "")
                items(11) = HistoryText(row, "DisplayStatus")
                items(12) = HistoryText(row, "ClaimKindText")
                ' An approved claim that has no replacement serial yet shows a placeholder text
                ' instead of "-".
                items(13) = HistoryText(row, "New_Serial", If(HistoryText(row, "SerialClaimStatus") = "APPROVED", "รอเลือกชิ้นทดแทน", "-"))
                items(14) = HistoryDate(row, "ApprovedAt")
                items(15) = HistoryDate(row, "HandedOverAt")
                ' For branch-stock claims the expiry cell holds a fixed text instead of a date.
                items(16) = If(HistoryText(row, "Claim_Kind") = "BRANCH_STOCK", "เริ่มเมื่อขายให้ผู้บริโภค", HistoryDate(row, "Original_Expiry"))
                items(17) = HistoryText(row, "ApprovedBy")

                ' Without UseItemStyleForSubItems = False, the sub-item colours set below would be
                ' ignored.
                Dim lvi As ListViewItem = New ListViewItem(items) With {.UseItemStyleForSubItems = False}
                lvi.ToolTipText = "อาการ: " & items(9) & vbCrLf & "ผลพิจารณา/หมายเหตุ: " & items(10)
                ListView1.Items.Add(lvi)
                ' Count is read after the add, so the first row (count 1) is white and the second
                ' is light yellow.
                Dim rowColor As Color = If(ListView1.Items.Count Mod 2 = 1, Color.White, Color.LightYellow)
                For Each subItem As ListViewItem.ListViewSubItem In lvi.SubItems
                    subItem.BackColor = rowColor
                Next

                ' The serial-claim status wins when present; otherwise the legacy line status is
                ' used. "-" matches no case and keeps the row colour.
                Select Case HistoryText(row, "SerialClaimStatus", HistoryText(row, "BilS_Status"))
                    Case "OPEN", "ส่งเคลม"
                        lvi.SubItems(11).BackColor = Color.Moccasin
                        lvi.SubItems(11).ForeColor = Color.DarkRed
                    Case "APPROVED"
                        lvi.SubItems(11).BackColor = Color.LightBlue
                        lvi.SubItems(11).ForeColor = Color.DarkBlue
                    Case "FULFILLED", "รับเคลม"
                        lvi.SubItems(11).BackColor = Color.LightGreen
                        lvi.SubItems(11).ForeColor = Color.DarkGreen
                    Case "REJECTED"
                        lvi.SubItems(11).BackColor = Color.MistyRose
                        lvi.SubItems(11).ForeColor = Color.Maroon
                    Case "CANCELLED"
                        lvi.SubItems(11).BackColor = Color.Gainsboro
                        lvi.SubItems(11).ForeColor = Color.DimGray
                End Select

                ' Only rows with an actual replacement serial get blue text; the placeholder from
                ' above stays black because New_Serial is empty.
                If HistoryText(row, "New_Serial") <> "-" Then
                    lvi.SubItems(13).ForeColor = Color.Blue
                End If
            Next

            ' The footer row is not numbered. Its total treats NULL quantities as 0, the same as
            ' the cells above.
            Dim footerItems(ListView1.Columns.Count - 1) As String
            footerItems(7) = "ยอดรวม"
            footerItems(8) = data.Rows.Cast(Of DataRow).Sum(Function(row) If(row.IsNull("BilS_Qty"), 0D, Convert.ToDecimal(row("BilS_Qty")))).ToString("#,##0.##")
            Dim footer As ListViewItem = New ListViewItem(footerItems)
            ListView1.Items.Add(footer)
            For Each subItem As ListViewItem.ListViewSubItem In footer.SubItems
                subItem.BackColor = Color.LightGray
            Next
        Finally
            ListView1.EndUpdate()
        End Try
    End Sub
End Class
