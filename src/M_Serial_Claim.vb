' Serial-number claim helpers that decide whether a product, claim bill or transfer bill belongs
' to the serial-claim flow, so that older bill screens can refuse to edit it. They also open the
' serial-claim forms. Every query opens its own connection from ClaimConnectionText and calls
' ApplyShopCycleScope before any SQL runs. The Assert routines throw InvalidOperationException, so
' callers stop their edit by letting the exception propagate.
Imports System.Data.SqlClient
Module M_Serial_Claim
    Friend Function ClaimConnectionText() As String
        ' An empty switch setting falls back to Cn's connection string; any other value builds the
        ' string from the separate control-server settings.
        If My.Settings.Swicht_ConnectionString_Control = "" Then Return Cn.ConnectionString
        Dim csb As New SqlConnectionStringBuilder With {.DataSource = My.Settings.ServerName_Cn_Control, .InitialCatalog = My.Settings.Databass_Cn_Control, .UserID = My.Settings.UserName_Cn_Control, .Password = My.Settings.Password_Cn_Control}
        Return csb.ConnectionString
    End Function

    Friend Function ClaimQuery(ByVal text As String, ByVal ParamArray args() As Object) As DataTable
        Using db As New SqlConnection(ClaimConnectionText)
            db.Open()
            ' The scope is applied on this fresh connection before the query, so the query runs
            ' under that scope.
            ApplyShopCycleScope(db, ResolveCycleActor(db), True)
            Using cmd As New SqlCommand(text, db)
                cmd.CommandTimeout = 120
                ' args holds alternating name/value pairs; ("@id", "P1") binds @id to "P1". An odd
                ' count makes args(i + 1) run past the end.
                For i = 0 To args.Length - 1 Step 2
                    Dim value = args(i + 1)
                    If value Is Nothing Then value = DBNull.Value
                    ' Byte arrays are bound as fixed Binary(8); every other value lets
                    ' AddWithValue infer its type.
                    If TypeOf value Is Byte() Then cmd.Parameters.Add(CStr(args(i)), SqlDbType.Binary, 8).Value = value Else cmd.Parameters.AddWithValue(CStr(args(i)), value)
                Next
                Using da As New SqlDataAdapter(cmd)
                    Dim dt As New DataTable : da.Fill(dt) : Return dt
                End Using
            End Using
        End Using
    End Function

    Friend Function IsSerialClaimProduct(ByVal product As String, ByVal serial As String) As Boolean
        If product.Trim = "" Then Return False
        ' Any real serial, meaning not blank and not "-", counts as serial without a database
        ' lookup; only a blank or "-" serial falls through to the product-type check.
        If serial.Trim <> "" AndAlso serial.Trim <> "-" Then Return True
        Return ClaimQuery("SELECT P_ID FROM TB_Product WHERE P_ID=@id AND P_Type=N'สต็อกซีเรียลนัมเบอร์'", "@id", product).Rows.Count > 0
    End Function

    Friend Function IsSerialClaimBill(ByVal shop As String, ByVal bill As String) As Boolean
        Using db As New SqlConnection(ClaimConnectionText)
            db.Open() : ApplyShopCycleScope(db, ResolveCycleActor(db), True)
            Return ReadSerialClaimBill(db, Nothing, shop, bill)
        End Using
    End Function

    Private Function ReadSerialClaimBill(ByVal db As SqlConnection, ByVal trans As SqlTransaction, ByVal shop As String, ByVal bill As String) As Boolean
        If String.IsNullOrWhiteSpace(shop) OrElse String.IsNullOrWhiteSpace(bill) Then Throw New InvalidOperationException("กรุณาระบุสาขาและเลขใบเคลมให้ถูกต้อง")
        Dim hasBatch, hasSerial As Boolean
        ' This checks whether the optional claim tables exist, so the condition below never
        ' references a missing table.
        Using versionCmd As New SqlCommand("SELECT CASE WHEN OBJECT_ID('dbo.TB_AW_Claim_Batch','U') IS NULL THEN 0 ELSE 1 END,CASE WHEN OBJECT_ID('dbo.TB_AW_Claim_Serial','U') IS NULL THEN 0 ELSE 1 END", db, trans)
            Using rd As SqlDataReader = versionCmd.ExecuteReader()
                rd.Read() : hasBatch = rd.GetInt32(0) = 1 : hasSerial = rd.GetInt32(1) = 1
            End Using
        End Using
        ' Lock hints are used only inside a caller's transaction, where UPDLOCK,HOLDLOCK keep the
        ' checked rows and ranges locked until that transaction ends.
        Dim lockHint As String = If(trans Is Nothing, "", " WITH(UPDLOCK,HOLDLOCK)")
        ' A line is serial if its product has the serial stock type, or its trimmed BilS_SN is
        ' neither empty nor "-". For example, SN "-" on a non-serial product gives false unless
        ' the batch or serial tables hold the bill.
        Dim condition As String = "EXISTS(SELECT 1 FROM dbo.TB_Bil_Claim_head_sub l" & lockHint & " LEFT JOIN dbo.TB_Product p ON p.P_ID=l.BilS_Prd_ID
            WHERE l.BilS_Shop_ID=@shop AND l.BilS_ID=@bill AND (p.P_Type=N'สต็อกซีเรียลนัมเบอร์'
                OR NULLIF(NULLIF(LTRIM(RTRIM(l.BilS_SN)),N''),N'-') IS NOT NULL))"
        If hasBatch Then condition &= " OR EXISTS(SELECT 1 FROM dbo.TB_AW_Claim_Batch" & lockHint & " WHERE Shop_ID=@shop AND Claim_Bill=@bill)"
        If hasSerial Then condition &= " OR EXISTS(SELECT 1 FROM dbo.TB_AW_Claim_Serial" & lockHint & " WHERE Shop_ID=@shop AND Claim_Bill=@bill)"
        Using cmd As New SqlCommand("SELECT CAST(CASE WHEN " & condition & " THEN 1 ELSE 0 END AS BIT)", db, trans)
            cmd.Parameters.AddWithValue("@shop", shop.Trim()) : cmd.Parameters.AddWithValue("@bill", bill.Trim()) : Return Convert.ToBoolean(cmd.ExecuteScalar())
        End Using
    End Function

    Friend Sub AssertLegacyClaimEditable(ByVal shop As String, ByVal bill As String, Optional ByVal db As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing)
        ' When a connection is passed, the check reuses it and its transaction, so it sees that
        ' transaction's uncommitted rows and takes its locks.
        Dim blocked As Boolean = If(db Is Nothing, IsSerialClaimBill(shop, bill), ReadSerialClaimBill(db, trans, shop, bill))
        If blocked Then Throw New InvalidOperationException("บิลเคลม Serial ถูกล็อก ไม่สามารถแก้ไขหรือยกเลิกผ่านหน้าบิลทั่วไปได้ กรุณาจัดการที่หน้ารายการเคลม Serial เพื่อให้ระบบดูแลชิ้นทดแทน สต็อก และประกันครบถ้วน")
    End Sub

    Friend Function IsClaimTransferBill(ByVal bill As String) As Boolean
        If String.IsNullOrWhiteSpace(bill) Then Return False
        ' A missing transfer table counts as zero rows, so the result is False rather than an
        ' error.
        Return Convert.ToInt32(ClaimQuery("IF OBJECT_ID('dbo.TB_AW_Claim_Transfer','U') IS NULL SELECT 0 AS Qty ELSE SELECT COUNT(*) AS Qty FROM TB_AW_Claim_Transfer WHERE Transfer_Bill=@bill", "@bill", bill).Rows(0)("Qty")) > 0
    End Function
    Friend Sub AssertClaimTransferEditable(ByVal bill As String)
        If IsClaimTransferBill(bill) Then Throw New InvalidOperationException("ใบโอนชิ้นทดแทนผูกกับใบเคลม ไม่สามารถแก้ไขหรือกลับสถานะผ่านเมนูเดิมได้ ให้สาขายืนยันรับสินค้าตามใบโอน")
    End Sub

    Friend Sub OpenSerialClaim(ByVal owner As Form, ByVal manage As Boolean)
        ' The create path discards the new bill number that OpenCreateSerialClaim returns.
        If Not manage Then OpenCreateSerialClaim(owner) : Return
        Using frm As New frm_Serial_Claim_list() : frm.ShowDialog(owner) : End Using
    End Sub

    Friend Function OpenCreateSerialClaim(ByVal owner As Form) As String
        Using frm As New frm_Create_Serial_Claim()
            If frm.ShowDialog(owner) = DialogResult.OK Then Return frm.CreatedClaimBill
        End Using
        ' An empty string means the dialog was closed without OK.
        Return ""
    End Function
End Module
