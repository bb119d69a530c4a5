''' <summary>
''' Looks up serial-numbered stock. The typed text is searched exactly, falling back to a substring
''' search, and each matching product/serial pair becomes one row in SummaryGrid. Choosing a row
''' re-reads that pair alone and fills the warranty text box, the movement grid and the claim grid.
''' Every read first checks the logged-in account through ReadAccess. The movement and claim reads
''' are limited to the user's shop unless AllShops allows all shops. With warranty features off,
''' warranty controls are hidden and reduced SQL returns the same summary columns as NULLs, while
''' the loading flag stops selection events from starting a nested detail load.
''' </summary>
Public Class frm_Product_Serial_Check
    ''' <summary>
    ''' True while Search_Data or LoadSelectedSerial is running. Clearing rows, adding rows and
    ''' setting CurrentCell all raise SelectionChanged, and this flag makes those events return
    ''' instead of starting a nested detail load on half-built results.
    ''' </summary>
    Dim loading As Boolean
    ''' <summary>
    ''' The fresh summary row re-read for the current grid selection. Nothing means no valid detail
    ''' is shown, and CopySerial and FollowSerial both return early in that state.
    ''' </summary>
    Dim selectedSerial As DataRow
    ''' <summary>
    ''' Rows from the last search. The query returns up to 101 rows so the form can tell when more
    ''' than the 100 shown matched.
    ''' </summary>
    Dim summaries As DataTable
    ''' <summary>
    ''' Bold fonts are built once in the load handler from each control's own font and released in
    ''' ReleaseEmphasisFonts. Every emphasised cell and highlighted line shares them instead of
    ''' creating a font per cell.
    ''' </summary>
    Dim summaryEmphasisFont As Font
    Dim detailEmphasisFont As Font
    Dim warrantyEmphasisFont As Font

    ''' <summary>
    ''' The fonts are created before anything is styled, because EmphasizeCell and
    ''' HighlightWarrantyLine assign them directly and would otherwise assign Nothing.
    ''' </summary>
    Private Sub SerialCheckLoaded(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        summaryEmphasisFont = New Font(SummaryGrid.Font, FontStyle.Bold)
        detailEmphasisFont = New Font(MovementGrid.Font, FontStyle.Bold)
        warrantyEmphasisFont = New Font(TxtWarranty.Font, FontStyle.Bold)
        LblResult.Text = "สแกน Serial แล้วกด Enter · หากระบุบางส่วน ระบบจะแสดงให้เลือกไม่เกิน 100 เลข"
        ' The same WarrantyFeaturesEnabled check is repeated inside every read method, so the
        ' hidden columns and tabs here match the reduced data those methods return.
        If Not M_Stock_Read.WarrantyFeaturesEnabled(Nothing) Then
            WarrantyState.Visible = False
            ExpiryDate.Visible = False
            RemainingDays.Visible = False
            DetailsTabs.TabPages.Remove(WarrantyTab)
            DetailsTabs.TabPages.Remove(ClaimTab)
            BtnFollowSerial.Visible = False
        End If
        ' Puts labels, tab titles and buttons into their empty state so the form opens with no
        ' serial selected and the copy and follow buttons disabled.
        ClearDetails()
        Cursor.Current = Cursors.Default
        txt_Search.Focus()
    End Sub

    ''' <summary>
    ''' Returns the shop and permission columns of the account whose username appears on the main
    ''' form. Zero matches, or more than one (duplicate usernames), throw. Every read method
    ''' therefore stops before touching serial data when the login cannot be resolved to exactly one
    ''' account.
    ''' </summary>
    Private Function ReadAccess() As DataRow
        Dim actor = Frm_main.Lbl_Username.Text.Trim
        ' Only rows whose Status equals the given text count, so a user whose account status has
        ' changed since login is refused here.
        Dim access = M_Serial_Claim.ClaimQuery(
            "SELECT Shop_ID,Chk_12,Chk_15 FROM tb_User_Account WHERE Username=@actor AND Status=N'ทำงาน'", "@actor", actor)
        If access.Rows.Count <> 1 Then Throw New InvalidOperationException("ไม่พบสิทธิ์ผู้ใช้งาน กรุณาเข้าสู่ระบบใหม่")
        Return access.Rows(0)
    End Function

    Private Function AllShops(account As DataRow) As Boolean
        Return Convert.ToString(account("Shop_ID")) = "S01" AndAlso
               (Convert.ToString(account("Chk_12")) = "1" OrElse Convert.ToString(account("Chk_15")) = "1")
    End Function

    ''' <summary>
    ''' Builds one row per matching product/serial pair, with registry, unit, warranty, sale,
    ''' pending-transfer, claim and latest-document columns attached. exactOnly=True matches whole
    ''' serials; False matches any serial that contains the text. The result is not filtered by
    ''' shop, so any user can see the summary of any matching serial.
    ''' </summary>
    Friend Function ReadSerialSummary(search As String, Optional exactOnly As Boolean = True) As DataTable
        ' Called only so that it throws for an unresolved account. The row it returns is not
        ' needed, because this query has no shop filter.
        ReadAccess()
        search = search.Trim
        ' Repeats Search_Data's 1–50 character rule so that other callers, such as
        ' ReadSerialWarranty, are checked as well. The text is trimmed first, so "  ABC  " is
        ' searched as "ABC".
        If search = "" OrElse search.Length > 50 Then Throw New InvalidOperationException("ระบุ Serial 1–50 ตัวอักษร")
        ' The reduced query returns every column the formatting methods read, with warranty and
        ' claim columns as typed NULLs. CurrentStatus, WarrantyText and LocationText therefore
        ' work on either result without checking the mode.
        If Not M_Stock_Read.WarrantyFeaturesEnabled(Nothing) Then Return M_Serial_Claim.ClaimQuery(BuildPhoneSerialSummarySql, "@search", search, "@exact", exactOnly)
        ' candidates joins serials from the registry, the unit table and bill lines, and UNION
        ' removes duplicate pairs. matches drops serials that are blank or just "-" once trimmed,
        ' then keeps the first 101 by serial and product. Product_Count counts product rows for
        ' the ID (0 if unknown). Registry_Count counts registry rows for the pair.
        ' Serial_Product_Count counts how many of the returned matches share the serial. Example:
        ' one serial registered under two products gives 2 on both rows, which CurrentStatus
        ' flags.
        Dim sql = "WITH candidates AS(
            SELECT PSN_P_ID AS Product_ID,PSN_SN AS Serial_No FROM TB_Product_SN
            UNION SELECT Product_ID,Serial_No FROM TB_AW_Serial_Unit
            UNION SELECT BilS_Prd_ID,BilS_SN FROM TB_BilS_in_Out
        ), matches AS(SELECT TOP(101) Product_ID,Serial_No FROM candidates
            WHERE NULLIF(NULLIF(LTRIM(RTRIM(Serial_No)),N''),N'-') IS NOT NULL
              AND ((@exact=1 AND Serial_No=@search) OR (@exact=0 AND CHARINDEX(@search,Serial_No)>0)) ORDER BY Serial_No,Product_ID)
        SELECT m.Product_ID,m.Serial_No,p.Product_Name,p.Product_Count,
            COUNT(*) OVER(PARTITION BY m.Serial_No) AS Serial_Product_Count,
            sn.PSN_Shop_ID,sn.PSN_Status,sn.Registry_Count,shop.Shop_Name,
            u.Status AS Unit_Status,u.ReceivedAt,u.Sale_Shop_ID AS Confirmed_Sale_Shop,u.Sale_Bill_ID AS Confirmed_Sale_Bill,
            w.Warranty_ID,w.Public_Token,w.Warranty_Status,w.ActivatedAt,w.ExpiresAt,w.Warranty_Days,SYSDATETIME() AS Server_Now,
            sale.Bil_ID AS Sale_Bill,sale.Bil_Shop_ID AS Sale_Shop,sale.Bil_Date AS Sale_Date,sale.Shop_Name AS Sale_Shop_Name,sale.Audience,
            pending.Bil_ID AS Transfer_Bill,pending.Bil_Date AS Transfer_Date,pending.Bil_Shop_ID1 AS Transfer_From,
            pending.Bil_Shop_ID2 AS Transfer_To,pending.From_Name,pending.To_Name,pending.Pending_Count,
            claim.Claim_ID,claim.Claim_Bill,claim.Status AS Claim_Status,claim.Old_Serial,claim.New_Serial,claim.Prepared_Serial,
            claim.Shop_ID AS Claim_Shop,claim.Claim_Shop_Name,claim.Sale_Bill_ID AS Claim_Sale_Bill,
            claim.Reservation_Active,claim.Custody_Shop_ID,claim.Custody_Name,claim.CreatedAt AS Claim_Date,
            lastdoc.Document_Date AS Last_Date,lastdoc.Document_Code AS Last_Bill
        FROM matches m
        OUTER APPLY(SELECT MAX(P_Name) AS Product_Name,COUNT(*) AS Product_Count FROM TB_Product WHERE P_ID=m.Product_ID)p
        OUTER APPLY(SELECT TOP(1) PSN_Shop_ID,PSN_Status,COUNT(*) OVER() AS Registry_Count FROM TB_Product_SN
            WHERE PSN_P_ID=m.Product_ID AND PSN_SN=m.Serial_No ORDER BY PSN_Shop_ID,PSN_Status)sn
        OUTER APPLY(SELECT MAX(Shop_Name) AS Shop_Name FROM tb_Shop WHERE Shop_ID=sn.PSN_Shop_ID)shop
        LEFT JOIN TB_AW_Serial_Unit u ON u.Product_ID=m.Product_ID AND u.Serial_No=m.Serial_No
        LEFT JOIN TB_AW_Warranty_Item w ON w.Warranty_ID=u.Warranty_ID AND w.Public_Token=u.Public_Token AND w.Product_ID=m.Product_ID
        OUTER APPLY(SELECT TOP(1) h.Bil_ID,h.Bil_Shop_ID,h.Bil_Date,s.Shop_Name,ctx.Audience
            FROM TB_BilS_in_Out l JOIN TB_Bil_Sale h ON h.Bil_Shop_ID=l.BilS_Shop_ID AND h.Bil_ID=l.BilS_ID
            OUTER APPLY dbo.fn_SC_Document_Shop('SALE',h.Bil_Shop_ID,h.Bil_ID)s
            LEFT JOIN TB_AW_Sale_Context ctx ON ctx.Shop_ID=h.Bil_Shop_ID AND ctx.Bill_ID=h.Bil_ID
            WHERE l.BilS_Prd_ID=m.Product_ID AND l.BilS_SN=m.Serial_No AND l.BilS_Qty_Out>0
            ORDER BY CASE WHEN h.Bil_ID=u.Sale_Bill_ID AND h.Bil_Shop_ID=u.Sale_Shop_ID THEN 0 ELSE 1 END,h.Bil_Date DESC,h.Bil_ID DESC)sale
        OUTER APPLY(SELECT TOP(1) h.Bil_ID,h.Bil_Date,h.Bil_Shop_ID1,h.Bil_Shop_ID2,fs.Shop_Name AS From_Name,ts.Shop_Name AS To_Name,COUNT(*) OVER() AS Pending_Count
            FROM TB_Bil_Tranfer h JOIN TB_Bil_Tranfer_Sub l ON l.BilS_Shop_ID1=h.Bil_Shop_ID1 AND l.BilS_ID=h.Bil_ID
            OUTER APPLY dbo.fn_SC_Document_Shop('TRF_OUT',h.Bil_Shop_ID1,h.Bil_ID)fs
            OUTER APPLY dbo.fn_SC_Document_Shop('TRF_IN',h.Bil_Shop_ID2,h.Bil_ID)ts
            WHERE l.BilS_Prd_ID=m.Product_ID AND l.BilS_SN=m.Serial_No AND h.Bil_Status=N'โอนสินค้า'
            ORDER BY h.Bil_Date DESC,h.Bil_ID DESC)pending
        OUTER APPLY(SELECT TOP(1) c.*,s.Shop_Name AS Custody_Name,cs.Shop_Name AS Claim_Shop_Name FROM TB_AW_Claim_Serial c
            OUTER APPLY(SELECT MAX(Shop_Name) AS Shop_Name FROM tb_Shop WHERE Shop_ID=c.Custody_Shop_ID)s
            OUTER APPLY dbo.fn_SC_Document_Shop('CLAIM_OUT',c.Shop_ID,c.Claim_Bill)cs
            WHERE c.Product_ID=m.Product_ID AND (c.Old_Serial=m.Serial_No OR c.New_Serial=m.Serial_No OR (c.Prepared_Serial=m.Serial_No AND c.Reservation_Active=1))
            ORDER BY c.CreatedAt DESC,c.Claim_ID DESC)claim
        OUTER APPLY(SELECT TOP(1) x.Document_Date,x.Document_Code FROM(
            SELECT CAST(sale.Bil_Date AS DATETIME2) AS Document_Date,sale.Bil_ID AS Document_Code
            UNION ALL SELECT CAST(pending.Bil_Date AS DATETIME2),pending.Bil_ID
            UNION ALL SELECT COALESCE(claim.ClosedAt,claim.ApprovedAt,claim.CreatedAt),claim.Claim_Bill
            UNION ALL SELECT d.PostedAt,d.Document_Code FROM TB_AW_Web_Document d WHERE d.Document_ID=u.Received_Document_ID
            UNION ALL SELECT CAST(CASE WHEN h.Bil_Status=N'รับสินค้า' THEN COALESCE(h.Bil_DateRCV,h.Bil_Date) ELSE h.Bil_Date END AS DATETIME2),h.Bil_ID
                FROM TB_Bil_Tranfer_Sub l JOIN TB_Bil_Tranfer h ON h.Bil_Shop_ID1=l.BilS_Shop_ID1 AND h.Bil_ID=l.BilS_ID
                WHERE l.BilS_Prd_ID=m.Product_ID AND l.BilS_SN=m.Serial_No
            UNION ALL SELECT CAST(h.Bil_Date AS DATETIME2),h.Bil_ID FROM TB_BilS_in_Out l
                JOIN TB_Bil_RCV h ON h.Bil_Shop_ID=l.BilS_Shop_ID AND h.Bil_ID=l.BilS_ID
                WHERE l.BilS_Prd_ID=m.Product_ID AND l.BilS_SN=m.Serial_No AND l.BilS_Qty_in>0
            UNION ALL SELECT CAST(h.Bil_DateTime AS DATETIME2),h.Bil_ID FROM TB_Bil_Claim_head_sub l
                JOIN TB_Bil_Claim_head h ON h.Bil_Shop_ID=l.BilS_Shop_ID AND h.Bil_ID=l.BilS_ID
                WHERE l.BilS_Prd_ID=m.Product_ID AND l.BilS_SN=m.Serial_No
            )x WHERE x.Document_Code IS NOT NULL ORDER BY x.Document_Date DESC,x.Document_Code DESC)lastdoc
        ORDER BY m.Serial_No,m.Product_ID"
        ' Inside the query, the sale apply prefers the bill matching the unit's confirmed sale,
        ' then the newest. pending takes the newest open transfer and counts all open ones. claim
        ' takes the newest claim where the serial is old, new, or an actively reserved prepared
        ' serial. lastdoc takes the newest date across all document sources, skipping sources
        ' without a code. exactOnly is passed as @exact and compared with 1 in SQL.
        Return M_Serial_Claim.ClaimQuery(sql, "@search", search, "@exact", exactOnly)
    End Function

    ''' <summary>
    ''' Returns the document history of one product/serial as rows with the columns Event_Date,
    ''' Event_Name, Bill_ID, From_Shop, To_Shop and Note. LoadSelectedSerial and StyleMovementRow
    ''' read these columns by name, so every branch of both the full and the reduced query must
    ''' produce them.
    ''' </summary>
    Friend Function ReadSerialMovements(product As String, serial As String) As DataTable
        Dim account = ReadAccess()
        ' In reduced mode, the same access row drives both @all and @shop, so the shop filter
        ' behaves the same as in the full query.
        If Not M_Stock_Read.WarrantyFeaturesEnabled(Nothing) Then Return M_Serial_Claim.ClaimQuery(BuildPhoneSerialMovementsSql,
            "@product", product, "@serial", serial, "@all", AllShops(account), "@shop", account("Shop_ID"))
        ' Each UNION ALL branch turns one document type into events. For users without all-shop
        ' rights (@all=0), a branch keeps a document only if @shop is one of its shops. Legacy
        ' claim lines already linked through Legacy_Line_ID are skipped, so a migrated claim is
        ' not listed twice. CROSS APPLY VALUES turns one claim into up to four events and drops
        ' NULL dates. Example: a claim that was created and approved but not handed over gives two
        ' rows. The close event is dated only for REJECTED or CANCELLED. TOP(501) lets the caller
        ' show 500 rows and mark overflow.
        Dim sql = "WITH events AS(
            SELECT DISTINCT CAST(h.Bil_Date AS DATETIME2) AS Event_Date,N'รับเข้า' AS Event_Name,h.Bil_ID AS Bill_ID,
                N'' AS From_Shop,CONCAT(h.Bil_Shop_ID,N' · ',s.Shop_Name) AS To_Shop,CAST(h.Bil_Remark AS NVARCHAR(1000)) AS Note
            FROM TB_BilS_in_Out l JOIN TB_Bil_RCV h ON h.Bil_Shop_ID=l.BilS_Shop_ID AND h.Bil_ID=l.BilS_ID
            OUTER APPLY dbo.fn_SC_Document_Shop('RCV',h.Bil_Shop_ID,h.Bil_ID)s
            WHERE l.BilS_Prd_ID=@product AND l.BilS_SN=@serial AND l.BilS_Qty_in>0 AND (@all=1 OR h.Bil_Shop_ID=@shop)
            UNION ALL
            SELECT DISTINCT CAST(h.Bil_Date AS DATETIME2),N'ส่งโอน',h.Bil_ID,CONCAT(h.Bil_Shop_ID1,N' · ',fs.Shop_Name),CONCAT(h.Bil_Shop_ID2,N' · ',ts.Shop_Name),
                CONCAT(h.Bil_Status,N' · ',h.Bil_Remark)
            FROM TB_Bil_Tranfer_Sub l JOIN TB_Bil_Tranfer h ON h.Bil_Shop_ID1=l.BilS_Shop_ID1 AND h.Bil_ID=l.BilS_ID
            OUTER APPLY dbo.fn_SC_Document_Shop('TRF_OUT',h.Bil_Shop_ID1,h.Bil_ID)fs
            OUTER APPLY dbo.fn_SC_Document_Shop('TRF_IN',h.Bil_Shop_ID2,h.Bil_ID)ts
            WHERE l.BilS_Prd_ID=@product AND l.BilS_SN=@serial AND (@all=1 OR @shop IN(h.Bil_Shop_ID1,h.Bil_Shop_ID2))
            UNION ALL
            SELECT DISTINCT CAST(h.Bil_DateRCV AS DATETIME2),N'รับโอน',h.Bil_ID,CONCAT(h.Bil_Shop_ID1,N' · ',fs.Shop_Name),CONCAT(h.Bil_Shop_ID2,N' · ',ts.Shop_Name),
                CASE WHEN h.Bil_DateRCV IS NULL THEN N'ไม่ระบุวันที่รับโอนในเอกสารเดิม' ELSE N'ปลายทางยืนยันรับแล้ว' END
            FROM TB_Bil_Tranfer_Sub l JOIN TB_Bil_Tranfer h ON h.Bil_Shop_ID1=l.BilS_Shop_ID1 AND h.Bil_ID=l.BilS_ID
            OUTER APPLY dbo.fn_SC_Document_Shop('TRF_OUT',h.Bil_Shop_ID1,h.Bil_ID)fs
            OUTER APPLY dbo.fn_SC_Document_Shop('TRF_IN',h.Bil_Shop_ID2,h.Bil_ID)ts
            WHERE l.BilS_Prd_ID=@product AND l.BilS_SN=@serial AND h.Bil_Status=N'รับสินค้า' AND (@all=1 OR @shop IN(h.Bil_Shop_ID1,h.Bil_Shop_ID2))
            UNION ALL
            SELECT DISTINCT CAST(h.Bil_Date AS DATETIME2),N'ขาย',h.Bil_ID,CONCAT(h.Bil_Shop_ID,N' · ',s.Shop_Name),
                CASE ctx.Audience WHEN 'CONSUMER' THEN N'ผู้บริโภค' WHEN 'RESELLER' THEN N'ร้านค้า / ขายต่อ' ELSE N'ไม่ระบุประเภทขาย' END,CAST(h.Bil_Remark AS NVARCHAR(1000))
            FROM TB_BilS_in_Out l JOIN TB_Bil_Sale h ON h.Bil_Shop_ID=l.BilS_Shop_ID AND h.Bil_ID=l.BilS_ID
            OUTER APPLY dbo.fn_SC_Document_Shop('SALE',h.Bil_Shop_ID,h.Bil_ID)s
            LEFT JOIN TB_AW_Sale_Context ctx ON ctx.Shop_ID=h.Bil_Shop_ID AND ctx.Bill_ID=h.Bil_ID
            WHERE l.BilS_Prd_ID=@product AND l.BilS_SN=@serial AND l.BilS_Qty_Out>0 AND (@all=1 OR h.Bil_Shop_ID=@shop)
            UNION ALL
            SELECT d.PostedAt,N'แปลงรหัสสินค้า',d.Document_Code,d.Old_Product_ID,d.Product_ID,CAST(d.Reason AS NVARCHAR(1000))
            FROM TB_AW_Serial_Unit u JOIN TB_AW_Web_Document d ON d.Document_ID=u.Received_Document_ID
            WHERE u.Product_ID=@product AND u.Serial_No=@serial AND d.Document_Type='CONVERSION' AND d.Status='POSTED' AND (@all=1 OR d.Shop_ID=@shop)
            UNION ALL
            SELECT CAST(h.Bil_DateTime AS DATETIME2),N'เคลม (ระบบเดิม)',h.Bil_ID,CONCAT(h.Bil_Shop_ID,N' · ',fs.Shop_Name),CONCAT(h.Bil_Shop_ID2,N' · ',ts.Shop_Name),
                CONCAT(l.BilS_Status,N' · ',l.BilS_remark_from)
            FROM TB_Bil_Claim_head_sub l JOIN TB_Bil_Claim_head h ON h.Bil_Shop_ID=l.BilS_Shop_ID AND h.Bil_ID=l.BilS_ID
            OUTER APPLY dbo.fn_SC_Document_Shop('CLAIM_OUT',h.Bil_Shop_ID,h.Bil_ID)fs
            OUTER APPLY dbo.fn_SC_Document_Shop('CLAIM_IN',h.Bil_Shop_ID2,h.Bil_ID)ts
            WHERE l.BilS_Prd_ID=@product AND l.BilS_SN=@serial AND (@all=1 OR @shop IN(h.Bil_Shop_ID,h.Bil_Shop_ID2))
                AND NOT EXISTS(SELECT 1 FROM TB_AW_Claim_Serial c WHERE c.Legacy_Line_ID=l.BilS_Record_ID)
            UNION ALL
            SELECT e.Event_Date,e.Event_Name,c.Claim_Bill,CONCAT(c.Shop_ID,N' · ',s.Shop_Name),c.Custody_Shop_ID,CAST(c.Symptom AS NVARCHAR(1000))
            FROM TB_AW_Claim_Serial c OUTER APPLY dbo.fn_SC_Document_Shop('CLAIM_OUT',c.Shop_ID,c.Claim_Bill)s
            CROSS APPLY(VALUES(c.CreatedAt,N'เปิดเคลม'),(c.ApprovedAt,N'อนุมัติเคลม'),(c.HandedOverAt,N'ส่งมอบชิ้นทดแทน'),
                (CASE WHEN c.Status IN('REJECTED','CANCELLED') THEN c.ClosedAt END,CASE WHEN c.Status='REJECTED' THEN N'ไม่อนุมัติ / คืนชิ้นเดิม' ELSE N'ยกเลิกเคลม' END))e(Event_Date,Event_Name)
            WHERE c.Product_ID=@product AND (c.Old_Serial=@serial OR c.New_Serial=@serial OR (c.Prepared_Serial=@serial AND c.Reservation_Active=1))
                AND e.Event_Date IS NOT NULL AND (@all=1 OR @shop IN(c.Shop_ID,c.Custody_Shop_ID))
        ) SELECT TOP(501) * FROM events ORDER BY Event_Date DESC,Bill_ID DESC,Event_Name DESC"
        Return M_Serial_Claim.ClaimQuery(sql, "@product", product, "@serial", serial, "@all", AllShops(account), "@shop", account("Shop_ID"))
    End Function

    ''' <summary>
    ''' Re-runs the exact summary search for the serial and keeps only rows for the given product,
    ''' giving a fresh copy of the selected row. Clone copies only the schema, so ImportRow is what
    ''' moves the matching rows across. Example: a serial under products A and B, asked for A,
    ''' returns one row.
    ''' </summary>
    Friend Function ReadSerialWarranty(product As String, serial As String) As DataTable
        Dim result = ReadSerialSummary(serial, True)
        Dim exact = result.Clone
        For Each row As DataRow In result.Rows
            If Convert.ToString(row("Product_ID")) = product Then exact.ImportRow(row)
        Next
        Return exact
    End Function

    ''' <summary>
    ''' Lists claim history for one product/serial: new-style claims where the serial is the old,
    ''' new or prepared piece, plus legacy claim lines not yet linked to one. Unlike the summary and
    ''' movement queries, a prepared serial matches here even when its reservation is no longer
    ''' active. With warranty features off, an empty table with no columns is returned, and the
    ''' caller's loop adds no rows.
    ''' </summary>
    Friend Function ReadSerialClaims(product As String, serial As String) As DataTable
        Dim account = ReadAccess()
        If Not M_Stock_Read.WarrantyFeaturesEnabled(Nothing) Then Return New DataTable
        ' UNION ALL lines columns up by position, so the legacy branch casts NULLs to the first
        ' branch's types in the same order. It places the line's serial in Old_Serial and uses
        ' BilS_Status as both Status and Status_Text. The text for an APPROVED claim depends on
        ' whether a TB_AW_Claim_Transfer row exists: none gives the "รอส่งมอบ" text, one gives the
        ' "รอรับโอน" text. TOP(501) lets the caller show a "+" marker.
        Dim sql = "WITH history AS(SELECT c.Claim_ID,c.CreatedAt,c.Claim_Bill,c.Shop_ID,c.Custody_Shop_ID,c.Status,c.Old_Serial,c.Prepared_Serial,c.New_Serial,c.Symptom,s.Shop_Name,t.Transfer_Bill,
            CASE c.Claim_Kind WHEN 'CUSTOMER' THEN N'เคลมลูกค้า' ELSE N'เคลมสต็อกสาขา' END AS Kind_Text,
            CASE c.Status WHEN 'OPEN' THEN N'รอตรวจเคลม' WHEN 'APPROVED' THEN CASE WHEN t.Transfer_Bill IS NULL THEN N'รอส่งมอบชิ้นทดแทน' ELSE N'รอรับโอนชิ้นทดแทน' END
                WHEN 'FULFILLED' THEN N'ส่งมอบแล้ว' WHEN 'REJECTED' THEN N'ไม่อนุมัติ / คืนชิ้นเดิม' WHEN 'CANCELLED' THEN N'ยกเลิก / คืนชิ้นเดิม' ELSE c.Status END AS Status_Text
            FROM TB_AW_Claim_Serial c OUTER APPLY dbo.fn_SC_Document_Shop('CLAIM_OUT',c.Shop_ID,c.Claim_Bill)s
            LEFT JOIN TB_AW_Claim_Transfer t ON t.Claim_ID=c.Claim_ID
            WHERE c.Product_ID=@product AND (c.Old_Serial=@serial OR c.New_Serial=@serial OR c.Prepared_Serial=@serial)
              AND (@all=1 OR @shop IN(c.Shop_ID,c.Custody_Shop_ID))
            UNION ALL
            SELECT CAST(NULL AS BIGINT),CAST(h.Bil_DateTime AS DATETIME2),h.Bil_ID,h.Bil_Shop_ID,h.Bil_Shop_ID2,l.BilS_Status,l.BilS_SN,
                CAST(NULL AS NVARCHAR(50)),CAST(NULL AS NVARCHAR(50)),l.BilS_remark_from,s.Shop_Name,CAST(NULL AS NVARCHAR(50)),N'เคลม Serial เดิม',l.BilS_Status
            FROM TB_Bil_Claim_head_sub l JOIN TB_Bil_Claim_head h ON h.Bil_Shop_ID=l.BilS_Shop_ID AND h.Bil_ID=l.BilS_ID
            OUTER APPLY dbo.fn_SC_Document_Shop('CLAIM_OUT',h.Bil_Shop_ID,h.Bil_ID)s
            WHERE l.BilS_Prd_ID=@product AND l.BilS_SN=@serial AND (@all=1 OR @shop IN(h.Bil_Shop_ID,h.Bil_Shop_ID2))
              AND NOT EXISTS(SELECT 1 FROM TB_AW_Claim_Serial c WHERE c.Legacy_Line_ID=l.BilS_Record_ID)
            ) SELECT TOP(501) * FROM history ORDER BY CreatedAt DESC,Claim_Bill DESC,Claim_ID DESC"
        Return M_Serial_Claim.ClaimQuery(sql, "@product", product, "@serial", serial, "@all", AllShops(account), "@shop", account("Shop_ID"))
    End Function

    ''' <summary>
    ''' Summary query used when warranty features are off. Candidates come only from the registry
    ''' and bill lines. Unit, warranty and claim columns are typed NULLs, and Reservation_Active is
    ''' 0, so claim and reservation branches in the formatting methods never match. The sale pick is
    ''' simply the newest sale. lastdoc looks only at sales, transfers and receipts. It is Shared,
    ''' so it needs no form instance.
    ''' </summary>
    Friend Shared Function BuildPhoneSerialSummarySql() As String
        Return "WITH candidates AS(
            SELECT PSN_P_ID AS Product_ID,PSN_SN AS Serial_No FROM dbo.TB_Product_SN
            UNION SELECT BilS_Prd_ID,BilS_SN FROM dbo.TB_BilS_in_Out
        ), matches AS(SELECT TOP(101) Product_ID,Serial_No FROM candidates
            WHERE NULLIF(NULLIF(LTRIM(RTRIM(Serial_No)),N''),N'-') IS NOT NULL
              AND ((@exact=1 AND Serial_No=@search) OR (@exact=0 AND CHARINDEX(@search,Serial_No)>0)) ORDER BY Serial_No,Product_ID)
        SELECT m.Product_ID,m.Serial_No,p.Product_Name,p.Product_Count,
            COUNT(*) OVER(PARTITION BY m.Serial_No) AS Serial_Product_Count,
            sn.PSN_Shop_ID,sn.PSN_Status,sn.Registry_Count,shop.Shop_Name,
            CAST(NULL AS BIGINT) AS Warranty_ID,CAST(NULL AS DATETIME2) AS ActivatedAt,
            CAST(NULL AS DATETIME2) AS ExpiresAt,SYSDATETIME() AS Server_Now,
            CAST(NULL AS NVARCHAR(20)) AS Warranty_Status,CAST(NULL AS NVARCHAR(20)) AS Audience,
            CAST(NULL AS NVARCHAR(20)) AS Unit_Status,CAST(NULL AS DATETIME2) AS ReceivedAt,
            CAST(NULL AS NVARCHAR(50)) AS Confirmed_Sale_Shop,CAST(NULL AS NVARCHAR(50)) AS Confirmed_Sale_Bill,
            CAST(NULL AS NVARCHAR(100)) AS Public_Token,CAST(NULL AS INT) AS Warranty_Days,
            CAST(NULL AS BIGINT) AS Claim_ID,CAST(NULL AS NVARCHAR(50)) AS Claim_Bill,
            CAST(NULL AS NVARCHAR(50)) AS Claim_Shop,CAST(NULL AS NVARCHAR(100)) AS Claim_Shop_Name,
            CAST(NULL AS NVARCHAR(50)) AS Claim_Sale_Bill,CAST(NULL AS DATETIME2) AS Claim_Date,
            sale.Bil_ID AS Sale_Bill,sale.Bil_Shop_ID AS Sale_Shop,sale.Bil_Date AS Sale_Date,sale.Shop_Name AS Sale_Shop_Name,
            pending.Bil_ID AS Transfer_Bill,pending.Bil_Date AS Transfer_Date,pending.Bil_Shop_ID1 AS Transfer_From,
            pending.Bil_Shop_ID2 AS Transfer_To,pending.From_Name,pending.To_Name,pending.Pending_Count,
            CAST(NULL AS NVARCHAR(50)) AS Old_Serial,CAST(NULL AS NVARCHAR(50)) AS New_Serial,
            CAST(NULL AS NVARCHAR(50)) AS Prepared_Serial,CAST(NULL AS NVARCHAR(20)) AS Claim_Status,
            CAST(0 AS BIT) AS Reservation_Active,CAST(NULL AS NVARCHAR(50)) AS Custody_Shop_ID,
            CAST(NULL AS NVARCHAR(100)) AS Custody_Name,
            lastdoc.Document_Date AS Last_Date,lastdoc.Document_Code AS Last_Bill
        FROM matches m
        OUTER APPLY(SELECT MAX(P_Name) AS Product_Name,COUNT(*) AS Product_Count FROM dbo.TB_Product WHERE P_ID=m.Product_ID)p
        OUTER APPLY(SELECT TOP(1) PSN_Shop_ID,PSN_Status,COUNT(*) OVER() AS Registry_Count FROM dbo.TB_Product_SN
            WHERE PSN_P_ID=m.Product_ID AND PSN_SN=m.Serial_No ORDER BY PSN_Shop_ID,PSN_Status)sn
        OUTER APPLY(SELECT MAX(Shop_Name) AS Shop_Name FROM dbo.tb_Shop WHERE Shop_ID=sn.PSN_Shop_ID)shop
        OUTER APPLY(SELECT TOP(1) h.Bil_ID,h.Bil_Shop_ID,h.Bil_Date,s.Shop_Name
            FROM dbo.TB_BilS_in_Out l JOIN dbo.TB_Bil_Sale h ON h.Bil_Shop_ID=l.BilS_Shop_ID AND h.Bil_ID=l.BilS_ID
            OUTER APPLY dbo.fn_SC_Document_Shop('SALE',h.Bil_Shop_ID,h.Bil_ID)s
            WHERE l.BilS_Prd_ID=m.Product_ID AND l.BilS_SN=m.Serial_No AND l.BilS_Qty_Out>0
            ORDER BY h.Bil_Date DESC,h.Bil_ID DESC)sale
        OUTER APPLY(SELECT TOP(1) h.Bil_ID,h.Bil_Date,h.Bil_Shop_ID1,h.Bil_Shop_ID2,fs.Shop_Name AS From_Name,ts.Shop_Name AS To_Name,COUNT(*) OVER() AS Pending_Count
            FROM dbo.TB_Bil_Tranfer_Sub l JOIN dbo.TB_Bil_Tranfer h ON h.Bil_Shop_ID1=l.BilS_Shop_ID1 AND h.Bil_ID=l.BilS_ID
            OUTER APPLY dbo.fn_SC_Document_Shop('TRF_OUT',h.Bil_Shop_ID1,h.Bil_ID)fs
            OUTER APPLY dbo.fn_SC_Document_Shop('TRF_IN',h.Bil_Shop_ID2,h.Bil_ID)ts
            WHERE l.BilS_Prd_ID=m.Product_ID AND l.BilS_SN=m.Serial_No AND h.Bil_Status=N'โอนสินค้า'
            ORDER BY h.Bil_Date DESC,h.Bil_ID DESC)pending
        OUTER APPLY(SELECT TOP(1) x.Document_Date,x.Document_Code FROM(
            SELECT CAST(sale.Bil_Date AS DATETIME2) AS Document_Date,sale.Bil_ID AS Document_Code
            UNION ALL SELECT CAST(CASE WHEN h.Bil_Status=N'รับสินค้า' THEN COALESCE(h.Bil_DateRCV,h.Bil_Date) ELSE h.Bil_Date END AS DATETIME2),h.Bil_ID
                FROM dbo.TB_Bil_Tranfer_Sub l JOIN dbo.TB_Bil_Tranfer h ON h.Bil_Shop_ID1=l.BilS_Shop_ID1 AND h.Bil_ID=l.BilS_ID
                WHERE l.BilS_Prd_ID=m.Product_ID AND l.BilS_SN=m.Serial_No
            UNION ALL SELECT CAST(h.Bil_Date AS DATETIME2),h.Bil_ID FROM dbo.TB_BilS_in_Out l
                JOIN dbo.TB_Bil_RCV h ON h.Bil_Shop_ID=l.BilS_Shop_ID AND h.Bil_ID=l.BilS_ID
                WHERE l.BilS_Prd_ID=m.Product_ID AND l.BilS_SN=m.Serial_No AND l.BilS_Qty_in>0
            )x WHERE x.Document_Code IS NOT NULL ORDER BY x.Document_Date DESC,x.Document_Code DESC)lastdoc
        ORDER BY m.Serial_No,m.Product_ID"
    End Function

    Friend Shared Function BuildPhoneSerialMovementsSql() As String
        Return "WITH events AS(
            SELECT DISTINCT CAST(h.Bil_Date AS DATETIME2) AS Event_Date,N'รับเข้า' AS Event_Name,h.Bil_ID AS Bill_ID,
                N'' AS From_Shop,CONCAT(h.Bil_Shop_ID,N' · ',s.Shop_Name) AS To_Shop,CAST(h.Bil_Remark AS NVARCHAR(1000)) AS Note
            FROM dbo.TB_BilS_in_Out l JOIN dbo.TB_Bil_RCV h ON h.Bil_Shop_ID=l.BilS_Shop_ID AND h.Bil_ID=l.BilS_ID
            OUTER APPLY dbo.fn_SC_Document_Shop('RCV',h.Bil_Shop_ID,h.Bil_ID)s
            WHERE l.BilS_Prd_ID=@product AND l.BilS_SN=@serial AND l.BilS_Qty_in>0 AND (@all=1 OR h.Bil_Shop_ID=@shop)
            UNION ALL
            SELECT DISTINCT CAST(h.Bil_Date AS DATETIME2),N'ส่งโอน',h.Bil_ID,CONCAT(h.Bil_Shop_ID1,N' · ',fs.Shop_Name),CONCAT(h.Bil_Shop_ID2,N' · ',ts.Shop_Name),CONCAT(h.Bil_Status,N' · ',h.Bil_Remark)
            FROM dbo.TB_Bil_Tranfer_Sub l JOIN dbo.TB_Bil_Tranfer h ON h.Bil_Shop_ID1=l.BilS_Shop_ID1 AND h.Bil_ID=l.BilS_ID
            OUTER APPLY dbo.fn_SC_Document_Shop('TRF_OUT',h.Bil_Shop_ID1,h.Bil_ID)fs
            OUTER APPLY dbo.fn_SC_Document_Shop('TRF_IN',h.Bil_Shop_ID2,h.Bil_ID)ts
            WHERE l.BilS_Prd_ID=@product AND l.BilS_SN=@serial AND (@all=1 OR @shop IN(h.Bil_Shop_ID1,h.Bil_Shop_ID2))
            UNION ALL
            SELECT DISTINCT CAST(h.Bil_DateRCV AS DATETIME2),N'รับโอน',h.Bil_ID,CONCAT(h.Bil_Shop_ID1,N' · ',fs.Shop_Name),CONCAT(h.Bil_Shop_ID2,N' · ',ts.Shop_Name),
                CASE WHEN h.Bil_DateRCV IS NULL THEN N'ไม่ระบุวันที่รับโอนในเอกสารเดิม' ELSE N'ปลายทางยืนยันรับแล้ว' END
            FROM dbo.TB_Bil_Tranfer_Sub l JOIN dbo.TB_Bil_Tranfer h ON h.Bil_Shop_ID1=l.BilS_Shop_ID1 AND h.Bil_ID=l.BilS_ID
            OUTER APPLY dbo.fn_SC_Document_Shop('TRF_OUT',h.Bil_Shop_ID1,h.Bil_ID)fs
            OUTER APPLY dbo.fn_SC_Document_Shop('TRF_IN',h.Bil_Shop_ID2,h.Bil_ID)ts
            WHERE l.BilS_Prd_ID=@product AND l.BilS_SN=@serial AND h.Bil_Status=N'รับสินค้า' AND (@all=1 OR @shop IN(h.Bil_Shop_ID1,h.Bil_Shop_ID2))
            UNION ALL
            SELECT DISTINCT CAST(h.Bil_Date AS DATETIME2),N'ขาย',h.Bil_ID,CONCAT(h.Bil_Shop_ID,N' · ',s.Shop_Name),N'',CAST(h.Bil_Remark AS NVARCHAR(1000))
            FROM dbo.TB_BilS_in_Out l JOIN dbo.TB_Bil_Sale h ON h.Bil_Shop_ID=l.BilS_Shop_ID AND h.Bil_ID=l.BilS_ID
            OUTER APPLY dbo.fn_SC_Document_Shop('SALE',h.Bil_Shop_ID,h.Bil_ID)s
            WHERE l.BilS_Prd_ID=@product AND l.BilS_SN=@serial AND l.BilS_Qty_Out>0 AND (@all=1 OR h.Bil_Shop_ID=@shop)
        ) SELECT TOP(501) * FROM events ORDER BY Event_Date DESC,Bill_ID DESC,Event_Name DESC"
    End Function

    ''' <summary>
    ''' Reads a field as text without null checks: a Nothing row and a DBNull value both give "".
    ''' Callers can compare field texts directly, and two missing values compare as equal. A field
    ''' name not in the table still throws from IsNull.
    ''' </summary>
    Private Function TextOf(row As DataRow, field As String) As String
        ' Because empty values compare as equal, a row with both Old_Serial and Serial_No empty
        ' would pass the equality tests in the status methods.
        Return If(row IsNot Nothing AndAlso Not row.IsNull(field), Convert.ToString(row(field)), "")
    End Function

    ''' <summary>
    ''' Returns "-" for Nothing or DBNull. Otherwise the value is converted and written as
    ''' day/month/year, with 24-hour hours and minutes unless includeTime is False. The movement
    ''' grid passes False so only the day shows.
    ''' </summary>
    Private Function DateText(value As Object, Optional includeTime As Boolean = True) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return "-"
        Dim d = Convert.ToDateTime(value)
        Return d.ToString(If(includeTime, "dd/MM/yyyy HH:mm", "dd/MM/yyyy"))
    End Function

    ''' <summary>
    ''' An empty id gives the no-shop text whatever the name. Otherwise the result is the id,
    ''' followed by " · " and the name only when a name exists. Example: ("S01", "") gives "S01".
    ''' </summary>
    Private Function ShopText(id As String, name As String) As String
        Return If(id = "", "ไม่ระบุสาขา", id & If(name = "", "", " · " & name))
    End Function

    ''' <summary>
    ''' Maps a summary row to one warranty label, in this order: feature off, replaced through a
    ''' fulfilled claim, no warranty record, then by Warranty_Status. DaysRemaining, WarrantyPalette
    ''' and StatusPalette compare these exact strings or parts of them, so rewording a label changes
    ''' how days and colours come out.
    ''' </summary>
    Friend Function WarrantyText(row As DataRow) As String
        If Not M_Stock_Read.WarrantyFeaturesEnabled(Nothing) Then Return "ไม่ได้ใช้งานระบบรับประกัน"
        ' Checked before Warranty_ID: when this serial is the old piece of a FULFILLED claim, the
        ' row is reported as replaced even if its warranty record still says ACTIVE.
        If TextOf(row, "Old_Serial") = TextOf(row, "Serial_No") AndAlso TextOf(row, "Claim_Status") = "FULFILLED" Then Return "เปลี่ยนทดแทนแล้ว"
        If row.IsNull("Warranty_ID") Then Return "ไม่มีข้อมูลประกันในระบบ"
        Select Case TextOf(row, "Warranty_Status")
            Case "REPLACED" : Return "เปลี่ยนทดแทนแล้ว"
            Case "REVOKED" : Return "ยกเลิกสิทธิ์ประกัน"
            ' A READY warranty that already has ActivatedAt is contradictory and is flagged for
            ' checking. Otherwise, a registry sale with audience CONSUMER gets the
            ' sold-but-not-started label, and any other case reads as not started.
            Case "READY"
                If Not row.IsNull("ActivatedAt") Then Return "ข้อมูลประกันต้องตรวจสอบ"
                Return If(TextOf(row, "PSN_Status") = "ขาย" AndAlso TextOf(row, "Audience") = "CONSUMER",
                          "ขายแล้ว · รอตรวจเริ่มประกัน", "ยังไม่เริ่มประกัน")
            Case "ACTIVE"
                ' ACTIVE needs both dates. Expiry is compared with Server_Now, taken in the same
                ' query, so the result does not depend on the workstation clock. An expiry equal
                ' to the server time counts as expired.
                If row.IsNull("ActivatedAt") OrElse row.IsNull("ExpiresAt") Then Return "ข้อมูลประกันต้องตรวจสอบ"
                Return If(Convert.ToDateTime(row("ExpiresAt")) > Convert.ToDateTime(row("Server_Now")), "อยู่ในประกัน", "หมดประกันแล้ว")
            Case Else : Return "ข้อมูลประกันต้องตรวจสอบ"
        End Select
    End Function

    ''' <summary>
    ''' Chooses one stock-state label, first match wins: data anomalies, then an open transfer, then
    ''' the claim state of the old piece, then an active reservation, then the registry status.
    ''' Example: a row with Registry_Count 2 and a pending transfer gets the anomaly text, not the
    ''' in-transit text.
    ''' </summary>
    Friend Function CurrentStatus(row As DataRow) As String
        ' A NULL Registry_Count (no registry row) counts as 0. Product_Count 0 (unknown product
        ' ID) or 2 or more, and a serial shared by several products in the same result, are all
        ' flagged too.
        If Convert.ToInt32(If(row.IsNull("Registry_Count"), 0, row("Registry_Count"))) > 1 OrElse Convert.ToInt32(row("Product_Count")) <> 1 OrElse
           Convert.ToInt32(row("Serial_Product_Count")) > 1 Then Return "ข้อมูลต้องตรวจสอบ · ทะเบียนซ้ำ/สินค้าไม่ครบ"
        ' Pending_Count counts every open transfer document for the pair. More than one gives the
        ' duplicate-pending text; exactly one gives the in-transit text.
        If TextOf(row, "Transfer_Bill") <> "" Then Return If(Convert.ToInt32(row("Pending_Count")) > 1, "ข้อมูลต้องตรวจสอบ · ใบโอนค้างซ้ำ", "ระหว่างโอน · รอปลายทางรับ")
        ' Only claims where this serial is the old piece are checked here. REJECTED, CANCELLED and
        ' unknown statuses fall through to the reservation and registry checks below.
        If TextOf(row, "Old_Serial") = TextOf(row, "Serial_No") Then
            Select Case TextOf(row, "Claim_Status")
                Case "OPEN" : Return "รอตรวจเคลม"
                Case "APPROVED" : Return "รอส่งมอบชิ้นทดแทน"
                Case "FULFILLED" : Return "ชิ้นเดิมถูกเปลี่ยนทดแทน"
            End Select
        End If
        ' Reservation_Active arrives as a bit column, and Convert.ToString of a Boolean gives
        ' "True" or "False". The reduced query's CAST(0 AS BIT) therefore never matches.
        If TextOf(row, "Prepared_Serial") = TextOf(row, "Serial_No") AndAlso TextOf(row, "Reservation_Active") = "True" Then Return "กันไว้ทดแทนเคลม"
        Select Case TextOf(row, "PSN_Status")
            Case "รับเข้า" : Return "พร้อมขาย / อยู่ในสต็อก"
            ' A sold registry entry with no sale bill is flagged unless the serial is a claim's
            ' New_Serial. In that case it is labelled as a sold replacement piece, whether or not
            ' a sale bill exists.
            Case "ขาย"
                If TextOf(row, "Sale_Bill") = "" AndAlso TextOf(row, "New_Serial") <> TextOf(row, "Serial_No") Then Return "ข้อมูลต้องตรวจสอบ · ไม่พบใบขาย"
                Return If(TextOf(row, "New_Serial") = TextOf(row, "Serial_No"), "ขายแล้ว · ชิ้นทดแทน", "ขายแล้ว")
            ' Reaching here means no open transfer bill was found, yet the registry still shows a
            ' transfer status, so the registry and the documents disagree.
            Case "โอนสินค้า", "ระหว่างโอน" : Return "ข้อมูลต้องตรวจสอบ · ไม่พบใบโอนค้าง"
            ' With no registry row, the label unit's status decides. PREPARED or PACKED means
            ' labels made but not received, CANCELLED means a cancelled label set, and anything
            ' else is flagged as missing from the registry.
            Case ""
                Select Case TextOf(row, "Unit_Status")
                    Case "PREPARED", "PACKED" : Return "เตรียมป้าย · ยังไม่รับเข้า"
                    Case "CANCELLED" : Return "ยกเลิกชุดป้าย"
                    Case Else : Return "ข้อมูลต้องตรวจสอบ · ไม่พบทะเบียน Serial"
                End Select
            ' Any other registry status is shown as stored.
            Case Else : Return TextOf(row, "PSN_Status")
        End Select
    End Function

    ''' <summary>
    ''' Says where the piece is, in the same order of precedence as CurrentStatus: transfer route,
    ''' then custody shop of a claimed old piece, then the selling shop, then the registry shop.
    ''' </summary>
    Private Function LocationText(row As DataRow) As String
        If TextOf(row, "Transfer_Bill") <> "" Then Return ShopText(TextOf(row, "Transfer_From"), TextOf(row, "From_Name")) & " → " & ShopText(TextOf(row, "Transfer_To"), TextOf(row, "To_Name"))
        ' Only OPEN, APPROVED and FULFILLED claims on the old serial show the custody shop. Other
        ' claim statuses fall through to the stock location.
        If TextOf(row, "Old_Serial") = TextOf(row, "Serial_No") AndAlso {"OPEN", "APPROVED", "FULFILLED"}.Contains(TextOf(row, "Claim_Status")) Then Return "ดูแลชิ้นเคลม: " & ShopText(TextOf(row, "Custody_Shop_ID"), TextOf(row, "Custody_Name"))
        If TextOf(row, "PSN_Status") = "ขาย" Then
            ' A sold serial that is the new piece of a fulfilled claim is described by the claim's
            ' shop rather than a sale bill.
            If TextOf(row, "New_Serial") = TextOf(row, "Serial_No") AndAlso TextOf(row, "Claim_Status") = "FULFILLED" Then Return "ชิ้นทดแทนให้ลูกค้า · เคลมสาขา " & ShopText(TextOf(row, "Claim_Shop"), TextOf(row, "Claim_Shop_Name"))
            ' When no sale bill matched, the unit's confirmed sale shop is used instead.
            ' Sale_Shop_Name is then empty, so ShopText shows that id without a name.
            Return "ขายโดย: " & ShopText(If(TextOf(row, "Sale_Shop") = "", TextOf(row, "Confirmed_Sale_Shop"), TextOf(row, "Sale_Shop")), TextOf(row, "Sale_Shop_Name"))
        End If
        ' An empty registry shop gives the no-stock-shop text instead of ShopText's generic
        ' no-shop text.
        If TextOf(row, "PSN_Shop_ID") = "" Then Return "ยังไม่มีสาขาถือสต็อกที่ตรวจได้"
        Return ShopText(TextOf(row, "PSN_Shop_ID"), TextOf(row, "Shop_Name"))
    End Function

    Private Sub SearchClick(sender As Object, e As EventArgs) Handles Btn_Search.Click
        Search_Data()
    End Sub

    ''' <summary>
    ''' Only Enter searches. SuppressKeyPress stops the key press from also being handled by the
    ''' text box.
    ''' </summary>
    Private Sub SearchEnter(sender As Object, e As KeyEventArgs) Handles txt_Search.KeyDown
        If e.KeyCode <> Keys.Enter Then Return
        e.SuppressKeyPress = True
        Search_Data()
    End Sub

    ''' <summary>
    ''' Validates the text, then runs an exact search. Only when nothing matched exactly and at
    ''' least three characters were typed does it repeat the search as a substring match. Example:
    ''' "AB" with no exact hit shows nothing, while "AB1" retries by substring.
    ''' </summary>
    Friend Sub Search_Data()
        If loading Then Return
        Dim search = txt_Search.Text.Trim
        ' The same 1–50 check as ReadSerialSummary, done here so bad input gets a dialog and focus
        ' back instead of the label error from the catch below.
        If search = "" OrElse search.Length > 50 Then
            MessageBox.Show("กรุณาระบุ Serial 1–50 ตัวอักษร", "ติดตามสินค้า Serial", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txt_Search.Focus()
            Return
        End If
        ' Set before the grid is cleared so the SelectionChanged events raised by Clear, Add and
        ' CurrentCell do nothing. The button is disabled so a click cannot start a second search
        ' meanwhile.
        loading = True
        Btn_Search.Enabled = False
        Cursor.Current = Cursors.WaitCursor
        ClearDetails()
        SummaryGrid.Rows.Clear()
        Try
            summaries = ReadSerialSummary(search, True)
            Dim exact = summaries.Rows.Count > 0
            If Not exact AndAlso search.Length >= 3 Then summaries = ReadSerialSummary(search, False)
            ' Shows at most 100 of the up to 101 rows returned. Each grid row keeps its DataRow in
            ' Tag so LoadSelectedSerial can find the product and serial.
            For Each row As DataRow In summaries.Rows.Cast(Of DataRow).Take(100)
                Dim expiry = If(row.IsNull("ExpiresAt"), "-", Convert.ToDateTime(row("ExpiresAt")).ToString("dd/MM/yyyy"))
                Dim index = SummaryGrid.Rows.Add(TextOf(row, "Serial_No"), TextOf(row, "Product_ID"), TextOf(row, "Product_Name"),
                                                 CurrentStatus(row), LocationText(row), WarrantyText(row), expiry, DaysRemaining(row),
                                                 DateText(row("Last_Date")), TextOf(row, "Last_Bill"))
                SummaryGrid.Rows(index).Tag = row
                StyleSummaryRow(SummaryGrid.Rows(index), row)
            Next
            ' Three outcomes: no rows, more than 100 (the query returned 101), or the count
            ' together with whether it came from the exact or the substring pass.
            LblResult.Text = If(summaries.Rows.Count = 0, "ไม่พบ Serial ที่เข้าถึงได้ กรุณาตรวจเลขหรือระบุอย่างน้อย 3 ตัวเพื่อค้นหาบางส่วน",
                If(summaries.Rows.Count > 100, "พบมากกว่า 100 รายการ แสดง 100 รายการแรก กรุณาระบุ Serial ให้ละเอียดขึ้น",
                "พบ " & summaries.Rows.Count & " รายการ · " & If(exact, "เลขตรงกับที่ค้นหา", "ค้นหาบางส่วน")))
            ' Moving to the first row while loading is still True selects it without a detail
            ' load. The single load happens after Finally.
            If SummaryGrid.Rows.Count > 0 Then SummaryGrid.CurrentCell = SummaryGrid.Rows(0).Cells("SerialNumber")
        Catch ex As Exception
            LblResult.Text = "ค้นหาไม่สำเร็จ: " & ex.Message
        Finally
            loading = False
            Btn_Search.Enabled = True
            Cursor.Current = Cursors.Default
        End Try
        ' Must run after loading is reset in Finally, otherwise LoadSelectedSerial would return at
        ' once.
        If SummaryGrid.Rows.Count > 0 Then LoadSelectedSerial()
    End Sub

    Private Sub SerialSelectionChanged(sender As Object, e As EventArgs) Handles SummaryGrid.SelectionChanged
        ' Ignores the selection changes raised while the grid is being filled or details are
        ' loading.
        If loading Then Return
        LoadSelectedSerial()
    End Sub

    ''' <summary>
    ''' Returns the detail side to its empty state and clears selectedSerial. Called before each
    ''' detail load and after a failed one, so details of the previous serial are not left beside a
    ''' new selection.
    ''' </summary>
    Private Sub ClearDetails()
        selectedSerial = Nothing
        MovementGrid.Rows.Clear()
        ClaimGrid.Rows.Clear()
        TxtWarranty.Clear()
        MovementTab.Text = "การเคลื่อนไหว"
        ClaimTab.Text = "เคลม / ชิ้นทดแทน"
        LblDetailHint.Text = "ประวัติต่างสาขาและรอบร้านเก่าแสดงตามสิทธิ์ผู้ใช้"
        LblSelected.Text = "เลือกรายการ Serial เพื่อดูรายละเอียด"
        LblSelected.ForeColor = Color.FromArgb(25, 77, 150)
        LblSelected.BackColor = Color.FromArgb(233, 242, 255)
        BtnCopySerial.Enabled = False
        BtnFollowSerial.Enabled = False
    End Sub

    ''' <summary>
    ''' Re-reads the selected pair instead of trusting the Tag copy, then fills the warranty text,
    ''' the movement grid and the claim grid in that order. The first failure clears everything and
    ''' shows the error in the hint label.
    ''' </summary>
    Private Sub LoadSelectedSerial()
        ' Also returns while loading, which covers the SelectionChanged events raised by the grid
        ' work inside this method.
        If SummaryGrid.CurrentRow Is Nothing OrElse loading Then Return
        ClearDetails()
        Dim summary = TryCast(SummaryGrid.CurrentRow.Tag, DataRow)
        ' A row without a DataRow Tag is left with the cleared details.
        If summary Is Nothing Then Return
        loading = True
        Cursor.Current = Cursors.WaitCursor
        Try
            Dim product = TextOf(summary, "Product_ID")
            Dim serial = TextOf(summary, "Serial_No")
            ' The fresh exact read must return exactly one row for this product. Zero or several
            ' mean the data changed since the search, and the thrown message reaches the catch
            ' below.
            Dim exact = ReadSerialWarranty(product, serial)
            If exact.Rows.Count <> 1 Then Throw New InvalidOperationException("ข้อมูล Serial เปลี่ยนไป กรุณาค้นหาใหม่")
            selectedSerial = exact.Rows(0)
            LblSelected.Text = serial & " · " & TextOf(selectedSerial, "Product_Name") & " · " & CurrentStatus(selectedSerial)
            BtnCopySerial.Enabled = True
            Dim remaining = DaysRemaining(selectedSerial)
            ' StyleWarrantyDetails finds several of these prefixes by exact text, so renaming a
            ' prefix here removes its highlight. The sale bill falls back to the claim's sale
            ' bill, marked as coming from the claim.
            TxtWarranty.Text = "สถานะ: " & WarrantyText(selectedSerial) & vbCrLf &
                "Serial: " & serial & vbCrLf &
                "สินค้า: " & product & " · " & TextOf(selectedSerial, "Product_Name") & vbCrLf &
                "สาขาที่เกี่ยวข้อง: " & LocationText(selectedSerial) & vbCrLf &
                "ใบขาย: " & If(TextOf(selectedSerial, "Sale_Bill") = "", If(TextOf(selectedSerial, "Claim_Sale_Bill") = "", "-", TextOf(selectedSerial, "Claim_Sale_Bill") & " (อ้างอิงใบเคลม)"), TextOf(selectedSerial, "Sale_Bill")) & " · วันขาย: " & DateText(selectedSerial("Sale_Date")) & vbCrLf &
                "ประเภทขาย: " & If(TextOf(selectedSerial, "Audience") = "CONSUMER", "ผู้บริโภค", If(TextOf(selectedSerial, "Audience") = "RESELLER", "ร้านค้า / ขายต่อ", "ไม่ระบุ")) & vbCrLf &
                "วันเริ่มประกัน: " & DateText(selectedSerial("ActivatedAt")) & vbCrLf &
                "วันสิ้นสุดประกัน: " & DateText(selectedSerial("ExpiresAt")) & " · เหลือประมาณ " & remaining & " วัน" & vbCrLf &
                "สถานะทะเบียนเดิม: " & If(TextOf(selectedSerial, "PSN_Status") = "", "ไม่มีทะเบียน", TextOf(selectedSerial, "PSN_Status")) & vbCrLf &
                "การรับเคลมยังต้องตรวจเงื่อนไขที่หน้าเปิดเคลม ไม่ตัดสินจากวันประกันเพียงอย่างเดียว"
            ' Runs after Text is set because it selects character ranges of the finished text.
            StyleWarrantyDetails(selectedSerial)
            Dim movement = ReadSerialMovements(product, serial)
            ' The queries return up to 501 rows. 500 are shown, and the tab title below adds "+"
            ' when there are more, so 501 rows shows "(500+)".
            For Each row As DataRow In movement.Rows.Cast(Of DataRow).Take(500)
                Dim index = MovementGrid.Rows.Add(DateText(row("Event_Date"), False), row("Event_Name"), row("Bill_ID"),
                                                  row("From_Shop"), row("To_Shop"), row("Note"))
                StyleMovementRow(MovementGrid.Rows(index), row)
            Next
            Dim claims = ReadSerialClaims(product, serial)
            For Each row As DataRow In claims.Rows.Cast(Of DataRow).Take(500)
                Dim index = ClaimGrid.Rows.Add(DateText(row("CreatedAt")), row("Claim_Bill"), row("Kind_Text"), row("Status_Text"),
                                               row("Old_Serial"), row("Prepared_Serial"), row("New_Serial"), row("Symptom"), row("Transfer_Bill"))
                ' Keeps the claim row in Tag so FollowSerial can read its three serial columns.
                ClaimGrid.Rows(index).Tag = row
                StyleClaimRow(ClaimGrid.Rows(index), row)
            Next
            MovementTab.Text = "การเคลื่อนไหว (" & Math.Min(500, movement.Rows.Count) & If(movement.Rows.Count > 500, "+", "") & ")"
            ClaimTab.Text = "เคลม / ชิ้นทดแทน (" & Math.Min(500, claims.Rows.Count) & If(claims.Rows.Count > 500, "+", "") & ")"
            LblDetailHint.Text = "เรียงวันเอกสารล่าสุดก่อน · แสดงสูงสุดแท็บละ 500 รายการ · ประวัติต่างสาขา/รอบเก่าตามสิทธิ์ผู้ใช้"
            ' Follow is enabled only when at least one claim row was added.
            BtnFollowSerial.Enabled = ClaimGrid.Rows.Count > 0
        Catch ex As Exception
            ClearDetails()
            LblDetailHint.Text = "อ่านรายละเอียดไม่สำเร็จ: " & ex.Message
        Finally
            loading = False
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected serial as Unicode text. A clipboard failure, for example when another
    ''' process has it open, is reported in a message box.
    ''' </summary>
    Private Sub CopySerial(sender As Object, e As EventArgs) Handles BtnCopySerial.Click
        If selectedSerial Is Nothing Then Return
        Try
            Clipboard.SetText(TextOf(selectedSerial, "Serial_No"), TextDataFormat.UnicodeText)
        Catch ex As Exception
            MessageBox.Show("คัดลอกไม่สำเร็จ: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Jumps to the other serial of the selected claim: the old serial if it differs from the
    ''' current one, otherwise the new serial, otherwise the prepared one. Example: viewing the old
    ''' piece with New_Serial empty and a prepared serial "X" searches for "X". An empty choice, or
    ''' one equal to the current serial, only shows a message.
    ''' </summary>
    Private Sub FollowSerial(sender As Object, e As EventArgs) Handles BtnFollowSerial.Click
        If ClaimGrid.CurrentRow Is Nothing OrElse selectedSerial Is Nothing Then Return
        Dim row = TryCast(ClaimGrid.CurrentRow.Tag, DataRow)
        If row Is Nothing Then Return
        Dim current = TextOf(selectedSerial, "Serial_No")
        Dim related = If(TextOf(row, "Old_Serial") <> current, TextOf(row, "Old_Serial"),
            If(TextOf(row, "New_Serial") <> "", TextOf(row, "New_Serial"), TextOf(row, "Prepared_Serial")))
        If related = "" OrElse related = current Then
            MessageBox.Show("ใบเคลมนี้ยังไม่มี Serial ทดแทนที่บันทึกไว้")
            Return
        End If
        ' Search_Data reruns the whole search, replacing the summary grid and the current
        ' selection.
        txt_Search.Text = related
        Search_Data()
    End Sub

    ''' <summary>
    ''' Only rows whose warranty text is the in-warranty or expired label get a number. The time to
    ''' expiry from the server clock is rounded up and never below 0. Example: 2.1 days left gives
    ''' "3"; expired 5 days ago gives "0".
    ''' </summary>
    Private Function DaysRemaining(row As DataRow) As String
        If row.IsNull("ExpiresAt") OrElse Not {"อยู่ในประกัน", "หมดประกันแล้ว"}.Contains(WarrantyText(row)) Then Return "-"
        Return Math.Max(0, Math.Ceiling((Convert.ToDateTime(row("ExpiresAt")) - Convert.ToDateTime(row("Server_Now"))).TotalDays)).ToString
    End Function

    ''' <summary>
    ''' Selection colours are set equal to the normal colours so the emphasis stays visible on a
    ''' selected row. The bold font chosen matches the grid that owns the row.
    ''' </summary>
    Private Sub EmphasizeCell(row As DataGridViewRow, column As String, foreground As Color, background As Color, Optional bold As Boolean = True)
        With row.Cells(column).Style
            .ForeColor = foreground : .BackColor = background
            .SelectionForeColor = foreground : .SelectionBackColor = background
            If bold Then .Font = If(row.DataGridView Is SummaryGrid, summaryEmphasisFont, detailEmphasisFont)
        End With
    End Sub

    ''' <summary>
    ''' Starts from grey and overwrites both ByRef colours, and the first substring test that
    ''' matches wins. Order matters: "ขายแล้ว · รอตรวจเริ่มประกัน" contains "รอ" and "ขาย" but
    ''' matches the first, red group. The short "รอ" also matches many waiting labels, which turn
    ''' amber.
    ''' </summary>
    Private Sub StatusPalette(state As String, ByRef foreground As Color, ByRef background As Color)
        foreground = Color.FromArgb(72, 85, 104)
        background = Color.FromArgb(239, 243, 248)
        If state.Contains("ต้องตรวจสอบ") OrElse state.Contains("หมดประกัน") OrElse state.Contains("ไม่อนุมัติ") OrElse state.Contains("รอตรวจเริ่มประกัน") Then
            foreground = Color.Firebrick : background = Color.FromArgb(255, 231, 232)
        ElseIf state.Contains("ระหว่างโอน") OrElse state.Contains("รอ") OrElse state.Contains("กันไว้") OrElse state.Contains("เคลม") Then
            foreground = Color.FromArgb(143, 84, 8) : background = Color.FromArgb(255, 242, 213)
        ElseIf state.Contains("พร้อมขาย") OrElse state = "อยู่ในประกัน" OrElse state.StartsWith("ส่งมอบ") OrElse state = "รับเข้า" OrElse state = "รับโอน" Then
            foreground = Color.FromArgb(22, 104, 65) : background = Color.FromArgb(225, 245, 234)
        ElseIf state.Contains("เปลี่ยนทดแทนแล้ว") OrElse state.Contains("ชิ้นเดิมถูกเปลี่ยน") Then
            foreground = Color.Maroon : background = Color.FromArgb(249, 234, 231)
        ElseIf state.Contains("ขาย") Then
            foreground = Color.FromArgb(30, 78, 140) : background = Color.FromArgb(230, 240, 254)
        End If
    End Sub

    ''' <summary>
    ''' Uses the status palette, then switches in-warranty rows with 30 days or fewer left to the
    ''' amber colours. Example: 12 days left is amber; 31 stays green.
    ''' </summary>
    Private Sub WarrantyPalette(row As DataRow, ByRef foreground As Color, ByRef background As Color)
        StatusPalette(WarrantyText(row), foreground, background)
        Dim days As Integer
        If WarrantyText(row) = "อยู่ในประกัน" AndAlso Integer.TryParse(DaysRemaining(row), days) AndAlso days <= 30 Then
            foreground = Color.FromArgb(143, 84, 8) : background = Color.FromArgb(255, 242, 213)
        End If
    End Sub

    ''' <summary>
    ''' Serial and location cells are always blue. The colour variables are first set from the stock
    ''' status, then overwritten by the warranty palette for the three warranty columns. The
    ''' latest-bill cell is tinted only when a bill exists and is not bold.
    ''' </summary>
    Private Sub StyleSummaryRow(gridRow As DataGridViewRow, row As DataRow)
        Dim foreground As Color, background As Color
        EmphasizeCell(gridRow, "SerialNumber", Color.FromArgb(25, 77, 150), Color.FromArgb(233, 242, 255))
        EmphasizeCell(gridRow, "CurrentLocation", Color.FromArgb(25, 77, 150), Color.FromArgb(233, 242, 255))
        StatusPalette(CurrentStatus(row), foreground, background)
        EmphasizeCell(gridRow, "CurrentState", foreground, background)
        WarrantyPalette(row, foreground, background)
        For Each column In {"WarrantyState", "ExpiryDate", "RemainingDays"}
            EmphasizeCell(gridRow, column, foreground, background)
        Next
        If TextOf(row, "Last_Bill") <> "" Then EmphasizeCell(gridRow, "LatestBill", Color.FromArgb(25, 77, 150), Color.FromArgb(245, 249, 255), False)
    End Sub

    ''' <summary>
    ''' Colours the event cell by its name. Bill and shop cells are tinted only when they have text,
    ''' and only the shop cells are bold.
    ''' </summary>
    Private Sub StyleMovementRow(gridRow As DataGridViewRow, row As DataRow)
        Dim foreground As Color, background As Color
        Dim eventState = TextOf(row, "Event_Name")
        ' The transfer-out note starts with the document's Bil_Status, so a transfer still in its
        ' sending status is relabelled to the in-transit text the palette colours amber.
        If eventState = "ส่งโอน" AndAlso TextOf(row, "Note").StartsWith("โอนสินค้า") Then eventState = "ระหว่างโอน"
        StatusPalette(eventState, foreground, background)
        EmphasizeCell(gridRow, "EventName", foreground, background)
        For Each column In {"EventBill", "EventFrom", "EventTo"}
            If Convert.ToString(gridRow.Cells(column).Value) <> "" Then EmphasizeCell(gridRow, column, Color.FromArgb(25, 77, 150), Color.FromArgb(239, 246, 255), column <> "EventBill")
        Next
    End Sub

    ''' <summary>
    ''' The status cell is coloured by its text, and the old serial is always marked. The prepared
    ''' and new serial cells are marked only when they have text.
    ''' </summary>
    Private Sub StyleClaimRow(gridRow As DataGridViewRow, row As DataRow)
        Dim foreground As Color, background As Color
        StatusPalette(TextOf(row, "Status_Text"), foreground, background)
        EmphasizeCell(gridRow, "ClaimStatus", foreground, background)
        EmphasizeCell(gridRow, "OldSerial", Color.Maroon, Color.FromArgb(251, 238, 232))
        For Each column In {"PreparedSerial", "NewSerial"}
            If Not String.IsNullOrWhiteSpace(Convert.ToString(gridRow.Cells(column).Value)) Then EmphasizeCell(gridRow, column, Color.Blue, Color.FromArgb(232, 242, 255))
        Next
        EmphasizeCell(gridRow, "ClaimBill", Color.FromArgb(25, 77, 150), Color.FromArgb(239, 246, 255), False)
    End Sub

    ''' <summary>
    ''' Resets the whole rich text to the base colour and font, then highlights the value part of
    ''' chosen lines: status and expiry in warranty colours, serial, shop and sale bill in blue.
    ''' LblSelected then takes the stock-status colours.
    ''' </summary>
    Private Sub StyleWarrantyDetails(row As DataRow)
        TxtWarranty.SelectAll()
        TxtWarranty.SelectionColor = Color.FromArgb(60, 74, 94)
        TxtWarranty.SelectionBackColor = Color.White
        TxtWarranty.SelectionFont = TxtWarranty.Font

        Dim foreground As Color, background As Color
        WarrantyPalette(row, foreground, background)
        HighlightWarrantyLine("สถานะ: ", foreground, background)
        HighlightWarrantyLine("วันสิ้นสุดประกัน: ", foreground, background)
        For Each label In {"Serial: ", "สาขาที่เกี่ยวข้อง: ", "ใบขาย: "}
            HighlightWarrantyLine(label, Color.FromArgb(25, 77, 150), Color.FromArgb(233, 242, 255))
        Next

        ' Collapses the last highlight selection and scrolls back to the top.
        TxtWarranty.Select(0, 0)
        TxtWarranty.ScrollToCaret()
        ' The colour variables are reused; the label follows CurrentStatus, not the warranty
        ' state.
        StatusPalette(CurrentStatus(row), foreground, background)
        LblSelected.ForeColor = foreground
        LblSelected.BackColor = background
    End Sub

    ''' <summary>
    ''' Highlights from just after the first occurrence of the prefix up to the next line feed.
    ''' Lines are joined with vbCrLf, so the search is for vbLf, and the last line, which has none,
    ''' runs to TextLength. A missing prefix leaves the text unchanged.
    ''' </summary>
    Private Sub HighlightWarrantyLine(prefix As String, foreground As Color, background As Color)
        Dim start = TxtWarranty.Text.IndexOf(prefix, StringComparison.Ordinal)
        If start < 0 Then Return
        start += prefix.Length
        Dim finish = TxtWarranty.Text.IndexOf(vbLf, start, StringComparison.Ordinal)
        If finish < 0 Then finish = TxtWarranty.TextLength
        TxtWarranty.Select(start, finish - start)
        TxtWarranty.SelectionColor = foreground
        TxtWarranty.SelectionBackColor = background
        TxtWarranty.SelectionFont = warrantyEmphasisFont
    End Sub

    ''' <summary>
    ''' Disposes the three fonts made in the load handler. The Nothing checks cover a form disposed
    ''' before Load ran.
    ''' </summary>
    Private Sub ReleaseEmphasisFonts(sender As Object, e As EventArgs) Handles MyBase.Disposed
        If summaryEmphasisFont IsNot Nothing Then summaryEmphasisFont.Dispose()
        If detailEmphasisFont IsNot Nothing Then detailEmphasisFont.Dispose()
        If warrantyEmphasisFont IsNot Nothing Then warrantyEmphasisFont.Dispose()
    End Sub
End Class
