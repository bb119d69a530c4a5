' Brings a shop database up to the schema version this program expects before anyone logs in.
' EnsureLoginDatabaseSchema confirms that the connected database is the one selected and has the
' core tables. It then takes an exclusive application lock and, inside one transaction, compares
' tb_Setting.DB_Version with the target. When the database is behind, it walks the ordered step
' list: each embedded script is hashed and checked against the TB_AW_Schema_Migration ledger, run
' only when its readiness query says its objects are absent, recorded, and finally DB_Version is
' written before a single commit. LoginSchemaCurrent runs only the version comparison.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.RegularExpressions

Module M_Login_Migrations
''' <summary>
''' Target for databases where WarrantyFeaturesEnabled is True; only the part after the first dot is
''' compared, as a System.Version.
''' </summary>
Friend Const LoginDatabaseVersion As String = "Ralsania.20261112.1"

''' <summary>
''' Pairs an embedded script name with a scalar query that returns 1 when the objects that script
''' creates already exist.
''' </summary>
Private Class MigrationStep
    Friend FileName As String
    Friend ReadySql As String
    Friend Sub New(name As String, condition As String)
        FileName = name
        ' The condition is spliced in as raw SQL; the CASE wrapper turns it into 1 or 0 so callers
        ' can Convert.ToInt32 and compare with 1.
        ReadySql = "SELECT CASE WHEN " & condition & " THEN 1 ELSE 0 END"
    End Sub
End Class

''' <summary>
''' Produces an AND chain, e.g. ("A","B") gives "OBJECT_ID('dbo.A') IS NOT NULL AND
''' OBJECT_ID('dbo.B') IS NOT NULL"; every caller passes at least one name.
''' </summary>
Private Function ObjectsPresent(ParamArray names As String()) As String
    Return String.Join(" AND ", names.Select(Function(name) "OBJECT_ID('dbo." & name & "') IS NOT NULL"))
End Function

''' <summary>
''' A trigger only counts when it exists and is enabled, so a disabled guard makes the step look not
''' ready.
''' </summary>
Private Function GuardsPresent(ParamArray names As String()) As String
    Return String.Join(" AND ", names.Select(Function(name) "EXISTS(SELECT 1 FROM sys.triggers WHERE object_id=OBJECT_ID('dbo." & name & "') AND is_disabled=0)"))
End Function

''' <summary>
''' Passes only when every listed table that exists as a user table has an enabled security policy
''' with a predicate targeting that table; tables absent from this database are skipped rather than
''' failing the check.
''' </summary>
Private Function CyclePoliciesReady() As String
    Dim seedTables As String() = {"TB_Bil_RCV", "TB_Bil_Sale", "TB_BilS_in_Out", "TB_Bil_Claim_head", "TB_Bil_Claim_head_sub", "TB_Transfer_Money", "tb_User_Account", "TB_Product_SN", "TB_Stock_Balance_Current", "TB_Product_Shop_PricePolicy", "TB_AW_Web_Document", "TB_AW_Claim_Serial", "TB_AW_Claim_Batch", "TB_AW_Sale_Context", "TB_Bil_Check_Stock", "TB_Bil_Check_Stock_Sub", "TB_Bil_Check_Stock_Sub_Bakup", "TB_Bil_Check_Stock_Sub_SumSet", "TB_Bil_Claim", "TB_Book_Bank", "TB_Bil_Taxinvoice"}
    ' Policy names follow the table name, e.g. TB_Bil_Sale pairs with pol_SC_TB_Bil_Sale.
    Dim required = seedTables.Select(Function(name) "('" & name & "','pol_SC_" & name & "')").ToList()
    ' The two transfer tables use policy names that do not follow the pol_SC_<table> pattern, so
    ' they are added by hand.
    required.Add("('TB_Bil_Tranfer','pol_SC_Transfer')")
    required.Add("('TB_Bil_Tranfer_Sub','pol_SC_Transfer_Line')")
    ' The double NOT EXISTS reads: no required pair whose table exists yet lacks a matching
    ' enabled policy.
    Return "NOT EXISTS(SELECT 1 FROM(VALUES " & String.Join(",", required) & ") required(Table_Name,Policy_Name) " &
        "WHERE OBJECT_ID('dbo.'+required.Table_Name,'U') IS NOT NULL " &
        "AND NOT EXISTS(SELECT 1 FROM sys.security_policies p JOIN sys.security_predicates f ON f.object_id=p.object_id " &
        "WHERE p.name=required.Policy_Name AND p.is_enabled=1 AND f.target_object_id=OBJECT_ID('dbo.'+required.Table_Name,'U')))"
End Function

''' <summary>
''' Requires marker text in two procedure definitions, either the older or the unified replacement
''' index, and the absence of UX_AW_Claim_Replacement.
''' </summary>
Private Function ClaimReplacementHistoryReady() As String
    ' Older accepted form: an enabled unique index named UX_AW_Claim_CustomerReplacement.
    Dim oldUnusedIndexReady As String = "EXISTS(SELECT 1 FROM sys.indexes WHERE object_id=OBJECT_ID('dbo.TB_AW_Claim_Serial') AND name='UX_AW_Claim_CustomerReplacement' AND is_unique=1 AND is_disabled=0)"
    ' Newer accepted form. The filter text is compared after removing spaces, brackets and
    ' parentheses so the server's stored wording still matches, and the index must have exactly
    ' two key columns, New_Serial first and New_Warranty_ID second.
    Dim unifiedIndexReady As String = String.Join(" ", {
        "COL_LENGTH('dbo.TB_AW_Claim_Serial','New_Warranty_ID') IS NOT NULL",
        "AND CHARINDEX(N'AW_UNUSED_REPLACEMENT',OBJECT_DEFINITION(OBJECT_ID('dbo.sp_AW_Claim_Assert_Replacement')))>0",
        "AND OBJECT_ID('dbo.sp_AW_Unused_Action','P') IS NOT NULL AND OBJECT_ID('dbo.sp_AW_Unused_Authorize','P') IS NOT NULL",
        "AND EXISTS(SELECT 1 FROM sys.indexes i WHERE i.object_id=OBJECT_ID('dbo.TB_AW_Claim_Serial') AND i.name='UX_AW_Claim_ReplacementLifecycle' AND i.is_unique=1 AND i.is_disabled=0 AND i.has_filter=1",
        "AND REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(i.filter_definition,N' ',N''),N'[',N''),N']',N''),N'(',N''),N')',N'')=N'New_SerialISNOTNULLANDClaim_Kind=''CUSTOMER'''",
        "AND (SELECT COUNT(*) FROM sys.index_columns k WHERE k.object_id=i.object_id AND k.index_id=i.index_id AND k.key_ordinal>0)=2",
        "AND EXISTS(SELECT 1 FROM sys.index_columns k JOIN sys.columns c ON c.object_id=k.object_id AND c.column_id=k.column_id WHERE k.object_id=i.object_id AND k.index_id=i.index_id AND k.key_ordinal=1 AND c.name='New_Serial')",
        "AND EXISTS(SELECT 1 FROM sys.index_columns k JOIN sys.columns c ON c.object_id=k.object_id AND c.column_id=k.column_id WHERE k.object_id=i.object_id AND k.index_id=i.index_id AND k.key_ordinal=2 AND c.name='New_Warranty_ID'))"})
    ' OBJECT_DEFINITION yields NULL for a missing procedure, CHARINDEX then yields NULL, and the
    ' comparison is not true, so the CASE in ReadySql returns 0.
    Return "CHARINDEX(N'AW_Completed_Branch_Replacement',OBJECT_DEFINITION(OBJECT_ID('dbo.sp_AW_Claim_Assert_Replacement')))>0 " &
        "AND CHARINDEX(N'NOT(Claim_Kind=''BRANCH_STOCK'' AND Status=''FULFILLED'' AND ClosedAt IS NOT NULL AND Reservation_Active=0)',OBJECT_DEFINITION(OBJECT_ID('dbo.sp_AW_Claim_Action')))>0 " &
        "AND (" & oldUnusedIndexReady & " OR (" & unifiedIndexReady & ")) " &
        "AND NOT EXISTS(SELECT 1 FROM sys.indexes WHERE object_id=OBJECT_ID('dbo.TB_AW_Claim_Serial') AND name='UX_AW_Claim_Replacement')"
End Function

''' <summary>
''' Steps run in this order, and later readiness queries use objects that earlier scripts create
''' (TB_AW_Claim_Serial, for example), so reordering can break detection.
''' </summary>
Private Function LoginMigrationSteps(databaseName As String) As MigrationStep()
    Dim steps = {
        New MigrationStep("20260925_install_warranty_system.sql", ObjectsPresent("TB_AW_Product_Policy", "TB_AW_QR_Batch", "TB_AW_Warranty_Item", "TB_AW_Warranty_Log") &
                        " AND COL_LENGTH('dbo.TB_AW_Warranty_Item','Warranty_Days') IS NOT NULL AND COL_LENGTH('dbo.TB_AW_Warranty_Item','ActivatedAt') IS NOT NULL" &
                        " AND COL_LENGTH('dbo.TB_AW_Warranty_Item','ExpiresAt') IS NOT NULL AND EXISTS(SELECT 1 FROM sys.indexes WHERE object_id=OBJECT_ID('dbo.TB_AW_Warranty_Item') AND name='IX_TB_AW_Warranty_Item_Bill')"),
        New MigrationStep("20261014_serial_workflow.sql", ObjectsPresent("TB_AW_Product_Map", "TB_AW_Serial_Batch", "TB_AW_Web_Document", "TB_AW_Web_Document_Line", "TB_AW_Serial_Unit", "TB_AW_Operation_Log", "AW_Product_Number", "AW_Serial_Number") & " AND " & GuardsPresent("tr_AW_Protect_Web_Receipt", "tr_AW_Protect_Web_Ledger")),
        New MigrationStep("20261014_label_runs.sql", ObjectsPresent("TB_AW_Label_Run", "TB_AW_Label_Run_Item", "TB_AW_Label_Run_Step") &
                        " AND COL_LENGTH('dbo.TB_AW_Serial_Batch','Label_Run_Item_ID') IS NOT NULL AND COL_LENGTH('dbo.TB_AW_Serial_Unit','Retired_QR_Warranty_ID') IS NOT NULL"),
        New MigrationStep("20261014_legacy_sale_warranty.sql", ObjectsPresent("TB_AW_Sale_Context", "sp_AW_Confirm_Legacy_Sale", "sp_AW_Assert_Legacy_Sale_Edit") & " AND " & GuardsPresent("tr_AW_Protect_Retail_Serial_Reset", "tr_AW_Protect_Retail_Sale", "tr_AW_Protect_Retail_Ledger")),
        New MigrationStep("20261015_protect_web_serial_identity.sql", GuardsPresent("tr_AW_Protect_Web_Serial_Identity")),
        New MigrationStep("20261015_serial_claim_workflow.sql", ObjectsPresent("TB_AW_Claim_Batch", "TB_AW_Claim_Serial", "TB_AW_Claim_Log", "sp_AW_Claim_Authorize", "sp_AW_Claim_Lock", "sp_AW_Claim_Inspect", "sp_AW_Claim_Assert_Replacement", "sp_AW_Claim_Create", "sp_AW_Claim_Action") & " AND " & GuardsPresent("tr_AW_Claim_Protect_Stock", "tr_AW_Claim_Protect_Line", "tr_AW_Claim_Protect_Header", "tr_AW_Claim_Protect_Ledger")),
        New MigrationStep("20261016_serial_claim_status_labels.sql", "(CHARINDEX(N'รอตรวจเคลม',COALESCE(OBJECT_DEFINITION(OBJECT_ID('dbo.sp_AW_Claim_Create_SC_Core')),OBJECT_DEFINITION(OBJECT_ID('dbo.sp_AW_Claim_Create')),N''))>0) AND NOT EXISTS(SELECT 1 FROM dbo.TB_AW_Claim_Serial c JOIN dbo.TB_Product_SN s ON s.PSN_SN=c.Old_Serial AND s.PSN_P_ID=c.Product_ID WHERE c.Status IN('OPEN','APPROVED','FULFILLED') AND s.PSN_Status IN(N'รับเคลมลูกค้า',N'เปลี่ยนเคลมแล้ว',N'รับเคลมแล้ว'))"),
        New MigrationStep("20261016_serial_claim_replacement_reservations.sql", "COL_LENGTH('dbo.TB_AW_Claim_Serial','Prepared_Serial') IS NOT NULL AND COL_LENGTH('dbo.TB_AW_Claim_Serial','Reservation_Active') IS NOT NULL AND COL_LENGTH('dbo.TB_AW_Claim_Serial','ReservedAt') IS NOT NULL AND EXISTS(SELECT 1 FROM sys.indexes WHERE object_id=OBJECT_ID('dbo.TB_AW_Claim_Serial') AND name='UX_AW_Claim_ReservedSerial') AND CHARINDEX(N'@Claim_ID',OBJECT_DEFINITION(OBJECT_ID('dbo.sp_AW_Claim_Assert_Replacement')))>0 AND CHARINDEX(N'Reservation_Active',COALESCE(OBJECT_DEFINITION(OBJECT_ID('dbo.sp_AW_Claim_Create_SC_Core')),OBJECT_DEFINITION(OBJECT_ID('dbo.sp_AW_Claim_Create')),N''))>0"),
        New MigrationStep("20261016_serial_claim_transfers.sql", ObjectsPresent("TB_AW_Claim_Transfer", "sp_AW_Claim_Action_Core", "sp_AW_Claim_Receive_Transfer") & " AND " & GuardsPresent("tr_AW_Claim_Transfer_Header", "tr_AW_Claim_Transfer_Line", "tr_AW_Claim_Transfer_Ledger")),
        New MigrationStep("20261016_serial_document_locks.sql", ObjectsPresent("fn_AW_IsSerialDocument") & " AND " & GuardsPresent("tr_AW_Lock_Serial_Document_Stock", "tr_AW_Lock_Serial_Receipt", "tr_AW_Lock_Serial_Sale", "tr_AW_Lock_Serial_Transfer", "tr_AW_Lock_Serial_Transfer_Lines", "tr_AW_Lock_Serial_Document_Ledger")),
        New MigrationStep("20261017_shop_cycles.sql", ObjectsPresent("TB_Shop_Cycle", "TB_Shop_Cycle_Link", "sp_SC_Seed_First_Cycles", "sp_SC_Preview_Close") & " AND " & GuardsPresent("tr_SC_New_Shop_Cycle", "tr_SC_Protect_ShopIdentity", "tr_SC_Link_SALE", "tr_SC_Link_RCV", "tr_SC_Link_LEDGER", "tr_SC_Link_SERIAL")),
        New MigrationStep("20261017_shop_closing.sql", ObjectsPresent("TB_Shop_Cycle_Action", "TB_Shop_Cycle_Finance_Review", "TB_Shop_Closed_Customer_Claim", "sp_SC_Close_Action", "sp_SC_Review_Finance", "sp_SC_Finance_Fingerprint", "sp_SC_Authorize_Action", "fn_SC_Internal_Write", "fn_SC_HQ_Customer_Claim", "fn_SC_HQ_Defect_Custody", "sp_AW_Claim_Create_SC_Core") & " AND " & GuardsPresent("tr_SC_Gate_Receipts", "tr_SC_Gate_Sales", "tr_SC_Gate_Transfers", "tr_SC_Gate_Transfer_Lines", "tr_SC_Gate_Ledger", "tr_SC_Gate_Stock", "tr_SC_Gate_Users", "tr_SC_Gate_Claim_Headers", "tr_SC_Gate_Claim_Lines", "tr_SC_Gate_Money")),
        New MigrationStep("20261017_shop_cycle_scope.sql", ObjectsPresent("TB_Shop_Cycle_Ownership", "TB_Shop_Cycle_Release", "TB_Shop_Cycle_Open", "sp_SC_Set_Scope", "sp_SC_Open_Next", "sp_SC_Read_History", "sp_SC_Number_Max", "sp_SC_Counter_Value", "fn_SC_Record_Current", "fn_SC_Row_Access", "fn_SC_Transfer_Access", "fn_SC_Transfer_Line_Access", "fn_SC_Document_Shop") & " AND " & CyclePoliciesReady()),
        New MigrationStep("20261017_shop_close_all.sql", ObjectsPresent("TB_Shop_Close_All_Step", "sp_SC_Close_All_Plan", "sp_SC_Close_All") & " AND COL_LENGTH('dbo.TB_Shop_Close_All_Step','Child_Request') IS NOT NULL"),
        New MigrationStep("20261017_money_workflow.sql", ObjectsPresent("TB_AW_Money_Request", "TB_AW_Money_Audit", "TB_AW_Money_Reference", "sp_AW_Money_Authorize", "sp_AW_Money_Read", "sp_AW_Money_Post", "View_AW_Active_Money", "fn_AW_Money_Access") &
                        " AND COL_LENGTH('dbo.TB_Transfer_Money','AW_RowVersion') IS NOT NULL AND " & GuardsPresent("tr_AW_Money_Write", "tr_AW_Money_Audit_Immutable", "tr_AW_Money_Sale_Lock", "tr_AW_Money_Ledger_Lock", "tr_AW_Money_Bank_Identity")),
        New MigrationStep("20261018_claim_replacement_history.sql", ClaimReplacementHistoryReady()),
        New MigrationStep("20261112_cancel_sale.sql", ObjectsPresent("TB_Sale_Cancel_Audit", "sp_Sale_Cancel") & " AND (OBJECT_ID('dbo.tr_AW_Lock_Serial_Document_Ledger') IS NULL OR CHARINDEX(N'SALE_CANCEL_AUDITED_DELETE',OBJECT_DEFINITION(OBJECT_ID('dbo.tr_AW_Lock_Serial_Document_Ledger')))>0)"),
        New MigrationStep("20261112_phone_no_warranty.sql", "NOT EXISTS(SELECT 1 FROM sys.triggers WHERE is_disabled=0 AND name IN('tr_AW_Protect_Retail_Serial_Reset','tr_AW_Protect_Retail_Sale','tr_AW_Protect_Retail_Ledger','tr_AW_Claim_Protect_Stock','tr_AW_Claim_Protect_Line','tr_AW_Claim_Protect_Header','tr_AW_Claim_Protect_Ledger','tr_AW_Claim_Transfer_Header','tr_AW_Claim_Transfer_Line','tr_AW_Claim_Transfer_Ledger'))")
    }
    ' With warranty features on, every step except phone_no_warranty applies.
    If M_Stock_Read.WarrantyFeaturesEnabled(databaseName) Then
        Return steps.Where(Function(migrationStep) migrationStep.FileName <> "20261112_phone_no_warranty.sql").ToArray()
    End If
    ' With them off, serial_document_locks and cancel_sale are dropped and all other steps,
    ' including phone_no_warranty, are kept.
    Return steps.Where(Function(migrationStep) (migrationStep.FileName <> "20261016_serial_document_locks.sql" AndAlso migrationStep.FileName <> "20261112_cancel_sale.sql") OrElse migrationStep.FileName = "20261112_phone_no_warranty.sql").ToArray()
End Function

''' <summary>
''' tx may be Nothing for calls made before the transaction opens; the 180-second timeout applies to
''' each statement.
''' </summary>
Private Function RunScalar(db As SqlConnection, tx As SqlTransaction, sqlText As String) As Object
    Using cmd As New SqlCommand(sqlText, db, tx)
        cmd.CommandTimeout = 180
        Return cmd.ExecuteScalar()
    End Using
End Function

''' <summary>
''' Same connection and transaction rules as RunScalar, for batches whose result is not needed.
''' </summary>
Private Sub RunBatch(db As SqlConnection, tx As SqlTransaction, sqlText As String)
    Using cmd As New SqlCommand(sqlText, db, tx)
        cmd.CommandTimeout = 180
        cmd.ExecuteNonQuery()
    End Using
End Sub

''' <summary>
''' Exactly one settings row is required. Inside the migration transaction, UPDLOCK and HOLDLOCK
''' keep that row locked until commit or rollback.
''' </summary>
Private Function ReadVersion(db As SqlConnection, tx As SqlTransaction) As String
    If Convert.ToInt32(RunScalar(db, tx, "SELECT COUNT(*) FROM dbo.tb_Setting WITH(UPDLOCK,HOLDLOCK)")) <> 1 Then
        Throw New InvalidOperationException("tb_Setting ต้องมีข้อมูลตั้งค่า 1 แถว กรุณาตรวจสอบก่อนติดตั้งฐานข้อมูล")
    End If
    ' A NULL DB_Version converts to an empty string, which fails the prefix check, so the steps
    ' run.
    Return Convert.ToString(RunScalar(db, tx, "SELECT DB_Version FROM dbo.tb_Setting"))
End Function

Private Function LoginTargetVersion(databaseName As String) As String
    ' Non-warranty databases use a different prefix, so a stored version written under the other
    ' mode fails the prefix check and the steps are checked again.
    Return If(M_Stock_Read.WarrantyFeaturesEnabled(databaseName), LoginDatabaseVersion, "Phone." & "20261112.1")
End Function

Private Function VersionAtLeastTarget(value As String, databaseName As String) As Boolean
    ' การไม่ผ่าน check นี้จะทำให้ระบบพยายามติดตั้ง Migration เก่าทับฐานที่อัปเดตแล้ว
    Dim target = LoginTargetVersion(databaseName)
    ' The prefix is everything up to and including the first dot. For example,
    ' "Ralsania.20261112.2" parses to 20261112.2, which is at least the target 20261112.1, so it
    ' passes. "Ralsania.20261018.1" does not pass. A value with the other prefix, or one that is
    ' not a two- to four-part number, returns False, so the steps run.
    Dim prefix = target.Substring(0, target.IndexOf("."c) + 1)
    ' The prefix match is ordinal and case-sensitive.
    If value Is Nothing OrElse Not value.StartsWith(prefix, StringComparison.Ordinal) Then Return False
    Dim actual As Version = Nothing
    Dim expected As Version = Nothing
    ' Components compare numerically, so 20261112.10 counts as newer than 20261112.9.
    Return Version.TryParse(value.Substring(prefix.Length), actual) AndAlso
        Version.TryParse(target.Substring(prefix.Length), expected) AndAlso
        actual.CompareTo(expected) >= 0
End Function

''' <summary>
''' A read-only check: it validates the database, then reads the version with no transaction and no
''' lock, and it never installs anything.
''' </summary>
Friend Function LoginSchemaCurrent(connectionText As String) As Boolean
    Using db As New SqlConnection(connectionText)
        db.Open()
        Dim databaseName As String = ReadLoginDatabaseName(db)
        Return VersionAtLeastTarget(ReadVersion(db, Nothing), databaseName)
    End Using
End Function

''' <summary>
''' The actual name comes from the server. A blank name or a system database is rejected. The
''' connection string must name a catalog or an attached file, and a named catalog must equal the
''' actual name, ignoring case. With only an attached file, the actual name is accepted.
''' </summary>
Private Function SelectedLoginDatabaseName(selectedName As String, attachedFile As String, actualName As String) As String
    Dim currentName = actualName
    If String.IsNullOrWhiteSpace(currentName) Then Throw New InvalidOperationException("ไม่พบชื่อฐานข้อมูลที่เชื่อมต่อ")
    If {"master", "model", "msdb", "tempdb"}.Any(Function(name) String.Equals(name, currentName, StringComparison.OrdinalIgnoreCase)) Then Throw New InvalidOperationException("กรุณาเลือกฐานข้อมูลร้านที่หน้าเชื่อมต่อฐานข้อมูล ไม่สามารถติดตั้งในฐานระบบ SQL Server ได้")
    If String.IsNullOrWhiteSpace(selectedName) AndAlso String.IsNullOrWhiteSpace(attachedFile) Then Throw New InvalidOperationException("กรุณาระบุฐานข้อมูลที่หน้าเชื่อมต่อฐานข้อมูลก่อนเข้าสู่ระบบ")
    If Not String.IsNullOrWhiteSpace(selectedName) AndAlso Not String.Equals(selectedName, currentName, StringComparison.OrdinalIgnoreCase) Then Throw New InvalidOperationException("ฐานข้อมูลที่เชื่อมต่อไม่ตรงกับฐานที่เลือก กรุณาตรวจสอบหน้าเชื่อมต่อฐานข้อมูล")
    Return currentName
End Function

Private Function ReadLoginDatabaseName(db As SqlConnection) As String
    Dim info As New SqlConnectionStringBuilder(db.ConnectionString)
    ' DB_NAME() reports the database the session really landed in, which can differ from the
    ' connection string's catalog.
    Dim databaseName As String = SelectedLoginDatabaseName(info.InitialCatalog, info.AttachDBFilename, Convert.ToString(RunScalar(db, Nothing, "SELECT DB_NAME()")))
    ' One CASE query returns 1 only when the settings table and the listed core columns all exist.
    Dim supportedSchema As Integer = Convert.ToInt32(RunScalar(db, Nothing, "SELECT CASE WHEN OBJECT_ID('dbo.tb_Setting','U') IS NOT NULL AND COL_LENGTH('dbo.tb_Setting','DB_Version') IS NOT NULL AND COL_LENGTH('dbo.tb_Shop','Shop_ID') IS NOT NULL AND COL_LENGTH('dbo.TB_Product','P_ID') IS NOT NULL AND COL_LENGTH('dbo.TB_Product','P_Type') IS NOT NULL AND COL_LENGTH('dbo.TB_Product_SN','PSN_SN') IS NOT NULL AND COL_LENGTH('dbo.TB_BilS_in_Out','BilS_Shop_ID') IS NOT NULL THEN 1 ELSE 0 END"))
    If supportedSchema <> 1 Then Throw New InvalidOperationException("ฐานข้อมูลที่เลือกไม่มีโครงสร้างหลักของ Ralsania กรุณาตรวจสอบชื่อฐานข้อมูลที่หน้าเชื่อมต่อฐานข้อมูล")
    Return databaseName
End Function

' แทนค่า guard ด้วย DB ปัจจุบันก่อนรัน เพื่อกัน SQL ของฐานอื่นรันทับฐานนี้
Private Function LoginMigrationTargetSql(sqlText As String, databaseName As String) As String
    ' Only this exact text, with the same spacing, is replaced. Single quotes in the name are
    ' doubled so it stays a valid N'' literal, and scripts without the text pass through
    ' unchanged.
    Return sqlText.Replace("DB_NAME() <> N'DBSMP_Ralsania'", "DB_NAME() <> N'" & databaseName.Replace("'", "''") & "'")
End Function

Private Function EmbeddedSql(name As String) As String
    ' The resource name is the fixed namespace prefix plus the step's file name; a file that is
    ' not embedded gives Nothing and stops the install.
    Using stream = Assembly.GetExecutingAssembly().GetManifestResourceStream("Ralsania.Migrations." & name)
        If stream Is Nothing Then Throw New InvalidOperationException("ไม่พบ SQL ที่ฝังในโปรแกรม: " & name)
        ' A byte-order mark overrides the UTF-8 default; the text decoded here is what gets
        ' hashed.
        Using reader As New StreamReader(stream, Encoding.UTF8, True)
            Return reader.ReadToEnd()
        End Using
    End Using
End Function

' ตรวจและติดตั้ง Migration ที่จำเป็นจนจบก่อนเข้าสู่ระบบ
Friend Function EnsureLoginDatabaseSchema(connectionText As String) As Integer
    ' With pooling off, the session options and session context set below end when this connection
    ' closes instead of travelling with a pooled connection.
    Dim csb As New SqlConnectionStringBuilder(connectionText) With {.Pooling = False, .ApplicationName = "Ralsania Login Schema"}
    Using db As New SqlConnection(csb.ConnectionString)
        db.Open()
        Dim databaseName As String = ReadLoginDatabaseName(db)
        ' Runs before BeginTransaction and lasts for the session. XACT_ABORT makes a runtime error
        ' roll back the whole transaction, and lock waits give up after 15 seconds.
        RunBatch(db, Nothing, "SET XACT_ABORT ON;SET LOCK_TIMEOUT 15000;EXEC sys.sp_set_session_context @key=N'SC_History',@value=1;")
        Using tx = db.BeginTransaction()
            ' currentFile and sqlStep exist only to say, in the Catch message, where the failure
            ' happened.
            Dim currentFile = "ตรวจเวอร์ชันฐานข้อมูล"
            Dim sqlStep = 0
            Try
                ' The lock belongs to the transaction, so commit or rollback releases it. A second
                ' login waits up to 60 seconds, and a negative result (timeout or deadlock) raises
                ' error 51009.
                RunBatch(db, tx, "DECLARE @result INT;EXEC @result=sys.sp_getapplock @Resource=N'Ralsania.Login.Schema',@LockMode='Exclusive',@LockOwner='Transaction',@LockTimeout=60000;" &
                               "IF @result<0 THROW 51009,N'มีเครื่องอื่นกำลังติดตั้งฐานข้อมูล กรุณาลองเข้าสู่ระบบใหม่',1;")
                ' The version is read after the lock is held, so a login that waited behind a
                ' finished install sees the new version and returns 0.
                If VersionAtLeastTarget(ReadVersion(db, tx), databaseName) Then
                    tx.Commit()
                    Return 0
                End If

                ' The ledger table is created inside the transaction, so a failed install rolls
                ' its creation back too.
                RunBatch(db, tx, "IF OBJECT_ID('dbo.TB_AW_Schema_Migration','U') IS NULL CREATE TABLE dbo.TB_AW_Schema_Migration(" &
                               "Migration_ID NVARCHAR(100) NOT NULL PRIMARY KEY,Script_SHA256 CHAR(64) NOT NULL,Install_Mode VARCHAR(12) NOT NULL," &
                               "InstalledAt DATETIME2(0) NOT NULL DEFAULT SYSDATETIME(),DB_Version NVARCHAR(50) NOT NULL);")
                Dim executedFiles = 0
                ' Either shop-cycle procedure marks a database that already has later objects;
                ' this flag restricts which missing steps may be executed below.
                Dim legacySchemaDetected = Convert.ToInt32(RunScalar(db, tx, "SELECT CASE WHEN OBJECT_ID('dbo.sp_SC_Close_Action','P') IS NOT NULL OR OBJECT_ID('dbo.sp_SC_Set_Scope','P') IS NOT NULL THEN 1 ELSE 0 END")) = 1
                If Not legacySchemaDetected Then
                    currentFile = "เตรียมโครงสร้างโปรแกรมเดิม"
                    ' Called only when neither procedure exists, before any step runs.
                    EnsureLegacyLoginTables(db, tx)
                End If
                For Each step_ As MigrationStep In LoginMigrationSteps(databaseName)
                    ' sqlStep restarts for each file, so the error message gives the batch number
                    ' within that file.
                    currentFile = step_.FileName : sqlStep = 0
                    Dim sqlText = EmbeddedSql(currentFile)
                    Dim sqlHash As String
                    Dim recordedHash As String
                    Dim detected As Boolean
                    Using sha = SHA256.Create()
                        ' Lower-case hex of SHA-256 over the decoded text, 64 characters to fit
                        ' CHAR(64). It is taken before the database-name substitution, so the hash
                        ' is the same for every database.
                        sqlHash = BitConverter.ToString(sha.ComputeHash(Encoding.UTF8.GetBytes(sqlText))) _
                            .Replace("-", "").ToLowerInvariant()
                    End Using
                    Using cmd As New SqlCommand("SELECT Script_SHA256 FROM dbo.TB_AW_Schema_Migration WHERE Migration_ID=@id", db, tx)
                        cmd.Parameters.Add("@id", SqlDbType.NVarChar, 100).Value = currentFile
                        ' No ledger row gives Nothing, and Convert.ToString turns it into an empty
                        ' string, which means never recorded.
                        recordedHash = Convert.ToString(cmd.ExecuteScalar())
                    End Using
                    ' A recorded script whose embedded text has since changed stops the install
                    ' instead of being trusted.
                    If recordedHash <> "" AndAlso recordedHash <> sqlHash Then Throw New InvalidOperationException("ไฟล์ SQL ต่างจากฉบับที่ติดตั้งแล้ว ให้ใช้ Migration รหัสใหม่แทนการแก้ไฟล์เดิม")
                    detected = Convert.ToInt32(RunScalar(db, tx, step_.ReadySql)) = 1
                    ' A recorded step whose objects are now missing is never re-run automatically.
                    If recordedHash <> "" AndAlso Not detected Then Throw New InvalidOperationException("โครงสร้างที่เคยติดตั้งไม่ครบ กรุณาตรวจซ่อมฐานข้อมูลก่อนเข้าสู่ระบบ")
                    ' The script runs only when its objects are absent. When they are present but
                    ' unrecorded, it is recorded below as DETECTED without running.
                    If Not detected Then
                        ' Steps allowed to execute on a database where legacySchemaDetected is
                        ' True.
                        Dim shopCycleFile = currentFile = "20261017_shop_closing.sql" OrElse
                                        currentFile = "20261017_shop_cycle_scope.sql" OrElse
                                        currentFile = "20261017_shop_close_all.sql" OrElse
                                        currentFile = "20261017_money_workflow.sql" OrElse
                                        currentFile = "20261018_claim_replacement_history.sql"
                        ' True for the first warranty install and cancel_sale, and for every step
                        ' when warranty features are off.
                        Dim aw26Installed = currentFile = "20260925_install_warranty_system.sql" OrElse
                                        currentFile = "20261112_cancel_sale.sql" OrElse
                                        Not M_Stock_Read.WarrantyFeaturesEnabled(databaseName)
                        ' For example, a database with sp_SC_Set_Scope but a missing
                        ' serial_workflow step throws here instead of running that older script.
                        If legacySchemaDetected AndAlso Not shopCycleFile AndAlso Not aw26Installed Then Throw New InvalidOperationException("พบระบบรอบร้านรุ่นใหม่กว่า แต่โครงสร้างเดิมไม่ครบ จึงไม่รัน SQL เก่าทับ กรุณาตรวจซ่อมฐานข้อมูล")
                        ' sp_SC_Set_Scope comes from a later step, so finding it while
                        ' shop_closing is missing means a partial install.
                        If currentFile = "20261017_shop_closing.sql" AndAlso Convert.ToInt32(RunScalar(db, tx, "SELECT CASE WHEN OBJECT_ID('dbo.sp_SC_Set_Scope','P') IS NULL THEN 0 ELSE 1 END")) = 1 Then Throw New InvalidOperationException("พบระบบเปิดรอบใหม่แล้ว แต่ชุดปิดร้านไม่ครบ กรุณาตรวจซ่อมก่อน")
                        ' Same test for the scope step itself: the procedure exists but the
                        ' readiness check failed, so the policies are incomplete.
                        If currentFile = "20261017_shop_cycle_scope.sql" AndAlso Convert.ToInt32(RunScalar(db, tx, "SELECT CASE WHEN OBJECT_ID('dbo.sp_SC_Set_Scope','P') IS NULL THEN 0 ELSE 1 END")) = 1 Then Throw New InvalidOperationException("ตัวกรองรอบร้านที่เคยติดตั้งไม่ครบ กรุณาตรวจซ่อมก่อน ไม่รัน SQL ทับอัตโนมัติ")
                        ' The claim batch table already existing while this step is not ready
                        ' means the claim workflow was partly installed.
                        If currentFile = "20261015_serial_claim_workflow.sql" AndAlso Convert.ToInt32(RunScalar(db, tx, "SELECT CASE WHEN OBJECT_ID('dbo.TB_AW_Claim_Batch','U') IS NULL THEN 0 ELSE 1 END")) = 1 Then Throw New InvalidOperationException("พบระบบเคลมเดิมติดตั้งไม่ครบ กรุณาตรวจซ่อมแทนการรัน workflow เก่าทับ")
                        ' sp_AW_Claim_Action_Core comes from the later transfers step, so the
                        ' status step must not run beneath it.
                        If currentFile = "20261016_serial_claim_status_labels.sql" AndAlso Convert.ToInt32(RunScalar(db, tx, "SELECT CASE WHEN OBJECT_ID('dbo.sp_AW_Claim_Action_Core','P') IS NULL THEN 0 ELSE 1 END")) = 1 Then Throw New InvalidOperationException("ระบบเคลมมีรุ่นใหม่กว่าแต่สถานะเดิมยังไม่ครบ กรุณาอัปเกรดสถานะด้วยเครื่องมือติดตั้งก่อน")
                        sqlText = LoginMigrationTargetSql(sqlText, databaseName)
                        ' GO is a client-side separator, not T-SQL, so the text is split on lines
                        ' holding only GO (any case, optional trailing -- comment); "a\r\nGO\r\nb"
                        ' gives two batches. A line like "GO 2" is not a separator.
                        Dim parts = Regex.Split(sqlText, "^[ \t]*GO[ \t]*(?:--[^\r\n]*)?\r?$", RegexOptions.IgnoreCase Or RegexOptions.Multiline)
                        For Each part In parts
                            ' Blank pieces, such as the text after a final GO, are skipped and not
                            ' counted.
                            If String.IsNullOrWhiteSpace(part) Then Continue For
                            sqlStep += 1
                            RunBatch(db, tx, part)
                        Next
                        ' @@TRANCOUNT must still be 1, which catches a script that committed,
                        ' rolled back or left an extra transaction open. The readiness query must
                        ' now return 1.
                        If Convert.ToInt32(RunScalar(db, tx, "SELECT @@TRANCOUNT")) <> 1 OrElse Convert.ToInt32(RunScalar(db, tx, step_.ReadySql)) <> 1 Then Throw New InvalidOperationException("ตรวจสอบหลังติดตั้งไม่ผ่าน")
                        executedFiles += 1
                    End If
                    ' Only the first sighting is recorded; existing rows with a matching hash are
                    ' left as they are.
                    If recordedHash = "" Then
                        Using cmd As New SqlCommand("INSERT dbo.TB_AW_Schema_Migration(Migration_ID,Script_SHA256,Install_Mode,DB_Version) VALUES(@id,@hash,@mode,@version)", db, tx)
                            cmd.Parameters.Add("@id", SqlDbType.NVarChar, 100).Value = currentFile
                            cmd.Parameters.Add("@hash", SqlDbType.Char, 64).Value = sqlHash
                            cmd.Parameters.Add("@mode", SqlDbType.VarChar, 12).Value = If(detected, "DETECTED", "EXECUTED")
                            ' The ledger stores the target version in force when the step was
                            ' recorded.
                            cmd.Parameters.Add("@version", SqlDbType.NVarChar, 50).Value = LoginTargetVersion(databaseName)
                            cmd.ExecuteNonQuery()
                        End Using
                    End If
                Next
                ' @@ROWCOUNT must be 1, matching the one-row rule in ReadVersion.
                Using cmd As New SqlCommand("UPDATE dbo.tb_Setting SET DB_Version=@version;SELECT @@ROWCOUNT", db, tx)
                    cmd.Parameters.Add("@version", SqlDbType.NVarChar, 50).Value = LoginTargetVersion(databaseName)
                    If Convert.ToInt32(cmd.ExecuteScalar()) <> 1 Then Throw New InvalidOperationException("บันทึก DB_Version ไม่สำเร็จ")
                End Using
                ' Returns how many scripts actually ran, so 0 also means every missing step was
                ' detected rather than executed.
                tx.Commit() : Return executedFiles
            Catch ex As Exception
                ' Rollback can itself throw when XACT_ABORT has already ended the transaction or
                ' the connection has dropped; that error is ignored so the original one is
                ' reported.
                Try : tx.Rollback() : Catch : End Try
                ' Before the first step, currentFile still holds the version-check label, so early
                ' failures name that phase.
                Dim message = currentFile & " · ฐาน " & databaseName
                If sqlStep > 0 Then message &= " · ชุดคำสั่ง " & sqlStep.ToString()
                Dim sqlError = TryCast(ex, SqlException)
                ' LineNumber is counted within the failing batch, not within the whole file.
                If sqlError IsNot Nothing Then message &= " · SQL " & sqlError.Number.ToString() & " บรรทัด " & sqlError.LineNumber.ToString()
                ' The original exception is kept as InnerException.
                Throw New InvalidOperationException("ติดตั้งฐานข้อมูลไม่สำเร็จ (" & message & "): " & ex.Message, ex)
            End Try
        End Using
    End Using
End Function
End Module
