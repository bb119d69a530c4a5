''' <summary>
''' Builds the data table used to print a claim bill. ReadClaimPrintData loads the header, lines,
''' product names, both shops and a symptom text for the current user, then passes the rows to
''' PrepareClaimPrintData. That function checks for the needed columns and groups rows by shop,
''' claim bill and product in first-seen order. It copies every source row into a clone of the
''' schema, adding a group number, a serial or general-item label and a symptom text that is never
''' blank.
''' </summary>
Module M_Print_Claim
    Friend Function PrepareClaimPrintData(source As DataTable) As DataTable
        If source Is Nothing Then Throw New ArgumentNullException(NameOf(source))

        Dim requiredFields() As String = {
            "Bil_ID", "BilS_Prd_ID", "P_Name", "BilS_SN", "BilS_Qty", "BilS_remark_from"
        }
        For Each fieldName In requiredFields
            If Not source.Columns.Contains(fieldName) Then
                Throw New InvalidOperationException("ข้อมูลพิมพ์ใบเคลมไม่มีฟิลด์ " & fieldName)
            End If
        Next

        Dim printable = source.Clone()
        printable.Columns.Add("Print_Claim_Group", GetType(Integer))
        printable.Columns.Add("Print_Claim_Number", GetType(Integer))
        printable.Columns.Add("Print_Claim_Line", GetType(String))
        printable.Columns.Add("Print_Claim_Symptom", GetType(String))

        ' จัดกลุ่มแถวตามสาขา เลขใบเคลม และรหัสสินค้า ไม่ใช่ตาม key ของหน้าจอ
        Dim sourceRows As New Dictionary(Of String, List(Of DataRow))(StringComparer.Ordinal)
        Dim sourceOrder As New List(Of String)
        For Each row As DataRow In source.Rows
            ' The group key is the XML text of an element that holds the key fields as attributes,
            ' e.g. <claim Bil_ID="C1" BilS_Prd_ID="P7" />. Attribute escaping keeps distinct
            ' values from merging into the same text, and fields missing from the source drop out
            ' of the key. Convert.ToString turns DBNull into "", so null and blank values share a
            ' group.
            Dim itemShape As New Xml.Linq.XElement("claim")
            Dim sourceFields() As String = {"Bil_Shop_ID", "Bil_Shop_ID2", "Bil_ID", "BilS_Prd_ID"}
            For Each fieldName In sourceFields
                If source.Columns.Contains(fieldName) Then
                    itemShape.Add(New Xml.Linq.XAttribute(fieldName, Convert.ToString(row(fieldName))))
                End If
            Next

            Dim rowKey = itemShape.ToString(Xml.Linq.SaveOptions.DisableFormatting)
            If Not sourceRows.ContainsKey(rowKey) Then
                sourceRows.Add(rowKey, New List(Of DataRow))
                ' sourceOrder records first appearance, so groups are numbered in the query's
                ' order rather than in the dictionary's order.
                sourceOrder.Add(rowKey)
            End If
            sourceRows(rowKey).Add(row)
        Next

        Dim number = 0
        For Each key In sourceOrder
            number += 1
            For Each row As DataRow In sourceRows(key)
                printable.ImportRow(row)
                Dim output = printable.Rows(printable.Rows.Count - 1)
                Dim serialNumber = Convert.ToString(row("BilS_SN")).Trim()
                Dim symptom = If(source.Columns.Contains("Claim_Symptom"), Convert.ToString(row("Claim_Symptom")), "")
                ' The symptom falls back to the line remark when Claim_Symptom is absent or blank,
                ' and becomes "-" when both are blank.
                If String.IsNullOrWhiteSpace(symptom) Then symptom = Convert.ToString(row("BilS_remark_from"))
                output("Print_Claim_Group") = number
                output("Print_Claim_Number") = number
                ' A serial of "" or "-" counts as none, the same test the serial guard uses, and
                ' gets the fixed general-item label.
                output("Print_Claim_Line") = If(serialNumber <> "" AndAlso serialNumber <> "-", "Serial: " & serialNumber, "สินค้าทั่วไป")
                output("Print_Claim_Symptom") = If(String.IsNullOrWhiteSpace(symptom), "-", symptom)
            Next
        Next
        Return printable
    End Function

    Friend Function ReadClaimPrintData(bill As String) As DataTable
        If String.IsNullOrWhiteSpace(bill) Then Throw New InvalidOperationException("ระบุเลขใบเคลมก่อนพิมพ์")
        ' Checks whether the serial table exists so the query can join it. Without that table the
        ' symptom comes only from the line remark.
        Dim serialTableExists = Convert.ToInt32(M_Serial_Claim.ClaimQuery(
            "SELECT CASE WHEN OBJECT_ID('dbo.TB_AW_Claim_Serial','U') IS NULL THEN 0 ELSE 1 END").Rows(0)(0)) = 1
        Dim symptomSql = If(serialTableExists, "COALESCE(NULLIF(cs.Symptom,N''),l.BilS_remark_from,N'')",
                            "COALESCE(l.BilS_remark_from,N'')")
        Dim serialJoin = If(serialTableExists, " LEFT JOIN TB_AW_Claim_Serial cs ON cs.Legacy_Line_ID=l.BilS_Record_ID AND cs.Shop_ID=l.BilS_Shop_ID AND cs.Claim_Bill=l.BilS_ID ", "")
        ' Rows come back only when an active account named by the main form's user label belongs
        ' to either shop of the claim or has Chk_12 set to '1'. The s and d aliases in the select
        ' come from the two DocumentShopJoin fragments. The ORDER BY fixes the group order that
        ' PrepareClaimPrintData numbers.
        Dim data = M_Serial_Claim.ClaimQuery(
            "SELECT FORMAT(h.Bil_DateTime,'dd MMMM yyyy','TH') AS Bil_DateTH,h.*,l.*,p.P_Name," & symptomSql & " AS Claim_Symptom,
            s.Shop_Name AS Shop_name1,s.Shop_Address AS Shadd1_1,s.Shop_Address2 AS Shadd1_2,s.Shop_Phone AS Shphone1_1,
            d.Shop_Name AS Shop_name2,d.Shop_Address AS Shadd2_1,d.Shop_Address2 AS Shadd2_2,d.Shop_Phone AS Shphone2_1
            FROM TB_Bil_Claim_head h " & M_Shop_Cycle.DocumentShopJoin("CLAIM_OUT", "h.Bil_Shop_ID", "h.Bil_ID", "s") &
            M_Shop_Cycle.DocumentShopJoin("CLAIM_IN", "h.Bil_Shop_ID2", "h.Bil_ID", "d") & "
            JOIN TB_Bil_Claim_head_sub l ON l.BilS_ID=h.Bil_ID AND l.BilS_Shop_ID=h.Bil_Shop_ID
            JOIN TB_Product p ON p.P_ID=l.BilS_Prd_ID " & serialJoin & " WHERE h.Bil_ID=@bill
            AND EXISTS(SELECT 1 FROM tb_User_Account a WHERE a.Username=@actor AND a.Status=N'ทำงาน'
                AND (a.Shop_ID=h.Bil_Shop_ID OR a.Shop_ID=h.Bil_Shop_ID2 OR a.Chk_12=N'1'))
            ORDER BY l.BilS_Prd_ID,l.BilS_SN,l.BilS_Record_ID", "@bill", bill.Trim(), "@actor", Frm_main.Lbl_Username.Text)
        ' Zero rows means either an unknown bill or no access, and both cases give the same
        ' message.
        If data.Rows.Count = 0 Then Throw New InvalidOperationException("ไม่พบใบเคลม หรือไม่มีสิทธิ์ดูเอกสารนี้")
        Return PrepareClaimPrintData(data)
    End Function
End Module
