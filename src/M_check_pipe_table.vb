' Brings a SQL Server database up to the schema that the pipe-factory screens use and fills it
' with starter rows, in one run started from chk_pipe_table. Each table is first created holding
' only an identity key. Every other column is then added one at a time, and only when
' INFORMATION_SCHEMA shows it missing, so the same run works on a new database and on one already
' partly upgraded. Each seeder runs after the columns it writes to. Most seeders insert only into
' an empty table or for a missing key, while help and permission rows are rewritten on every run.
Imports System.Data.SqlClient
Imports System.IO
Imports Telerik.Reporting.Processing

''' <summary>
''' Every member except chk_pipe_table is Private, so the whole table, column, index and seeding
''' sequence can only be driven through that one entry point, and in the order it fixes.
''' </summary>
Module M_check_pipe_table

    ''' <summary>
    ''' Holds the names of tables that CreateNew_Table actually created during the current run.
    ''' chk_pipe_table clears it at the start and reads it at the end to build the summary, so it
    ''' only carries meaning between those two points. An existing table is never added, because
    ''' CreateNew_Table returns before the Add when the table is already there.
    ''' </summary>
    Private CreatedTables As New List(Of String)

    ' =========================================================
    ' Main Update Script (รันครั้งเดียว)
    ' =========================================================
    Friend Sub chk_pipe_table()
        ' The wait cursor covers the whole upgrade, and the Finally block restores it even when a
        ' step throws. GrantPipeFactoryPermissionsToAllUsers sets the wait cursor again partway
        ' through without resetting it, and relies on this Finally to put the normal cursor back.
        Cursor.Current = Cursors.WaitCursor
        Try
            ' Cleared first so that the summary counts only tables created by this run. A second
            ' run against an up-to-date database creates nothing, leaves the list empty, and so
            ' shows no message at all.
            CreatedTables.Clear()
            EnsurePipeFactoryGeneralSettingColumns()
            ' Table creation has to come before PipeFactory_Phase1_Columns. CreateColumn refuses
            ' to alter a table that does not exist and shows an error instead, so reversing these
            ' two calls would make every column add fail on a new database.
            CreatePipeFactory_Phase1_Tables()
            PipeFactory_Phase1_Columns()
            ' The phase 2 tables follow the same create-then-columns order. Phase 2 columns run
            ' after all of phase 1, and they end with the print-layout seeding, which needs its
            ' own columns in place.
            CreatePipeFactory_Phase2_SalesTables()
            PipeFactory_Phase2_SalesColumns()
            ' Permissions are seeded last. SeedAccountPermissions quietly does nothing when the
            ' account permission tables are absent, and nothing in this module creates
            ' tbl_account, tbl_account_permiss or tbl_account_permiss_access, so those tables must
            ' already exist for any permission to be written.
            SeedAccountPermissions()
            If CreatedTables.Count > 0 Then
                ' Built only when at least one table was created. Example: if only tbl_pipe_help
                ' and tbl_pipe_sale_header were missing, the text shows the count (2), then a
                ' blank line, then the two names on separate lines, in the order they were
                ' created.
                Dim msg As String = "อัพเกรด-สร้างตารางสำเร็จ จำนวน (" & CreatedTables.Count.ToString & ") ตาราง" & vbCrLf & vbCrLf &
                                    String.Join(vbCrLf, CreatedTables)
                msg_ok(msg, "สำเร็จ")
            End If
        Catch ex As Exception
            ' Reached only by exceptions that escape the per-step handlers. The table, column,
            ' index and seeding helpers below catch and report their own failures, so a failing
            ' step normally shows its own message and the run continues with the next step instead
            ' of stopping here.
            MessageBox.Show("Database update failed: " & ex.Message)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Prepares a value for use inside a single-quoted SQL literal by doubling each apostrophe, so
    ''' O'Brien becomes O''Brien. It adds neither the surrounding quotes nor the N prefix; callers
    ''' write N'...' around the result themselves.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        ' Nothing becomes an empty string, so callers can concatenate the result without checking
        ' for null first. The literal then holds an empty string, not SQL NULL.
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Seeds the permission catalogue, and grants new pipe-factory codes, only when both permission
    ''' tables exist. On a database without the account module it returns without any message. A
    ''' single Try covers both seeders, so an exception on one row skips every row after it and is
    ''' reported once.
    ''' </summary>
    Private Sub SeedAccountPermissions()
        Try
            If Not TableExists("tbl_account_permiss") Then Exit Sub
            If Not TableExists("tbl_account_permiss_access") Then Exit Sub

            ' Legacy codes are seeded before pipe-factory codes. The legacy set is never granted
            ' to users here; only the pipe-factory set feeds the grant step.
            SeedLegacyPermissions()
            SeedPipeFactoryPermissions()
        Catch ex As Exception
            msg_error("Seed สิทธิ์การใช้งานผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    Private Sub SeedLegacyPermissions()
        ' Codes 1 to 34 for the older menus. Each tuple holds the permission code, the category,
        ' the display name, the value stored in permiss_detail, the ordering text stored in
        ' permiss_rows (restarting at 001 in each category), and a 0 or 1 stored in
        ' permiss_priority. Both the ordering text and the flag are kept as text.
        Dim perms As New List(Of Tuple(Of Integer, String, String, String, String, String)) From {
            Tuple.Create(1, "ข้อมูลหลัก", "ผู้จำหน่าย", "Btn_supplier", "001", "0"),
            Tuple.Create(2, "วัตถุดิบ", "ชื่อวัตถุดิบ", "btn_material_raw", "001", "0"),
            Tuple.Create(3, "วัตถุดิบ", "รับเข้าวัตถุดิบ", "btn_material_received", "002", "0"),
            Tuple.Create(4, "วัตถุดิบ", "สต็อกวัตถุดิบ", "btn_material_stock", "003", "0"),
            Tuple.Create(5, "แปรรูป/ผลิต", "ชื่อเหล็ก Slit", "btn_material_processed_list", "001", "0"),
            Tuple.Create(6, "แปรรูป/ผลิต", "ตัดแบ่งเหล็ก", "btn_material_order", "002", "0"),
            Tuple.Create(7, "แปรรูป/ผลิต", "รายละเอียดเหล็ก", "btn_order_detail", "003", "0"),
            Tuple.Create(8, "แปรรูป/ผลิต", "สต็อกเหล็ก", "btn_material_processed_stock", "004", "0"),
            Tuple.Create(9, "สินค้า", "ชื่อสินค้า", "btn_product_create", "001", "0"),
            Tuple.Create(10, "สินค้า", "แปรรูปสินค้า", "btn_product_convert", "002", "0"),
            Tuple.Create(11, "สินค้า", "รายละเอียดสินค้า", "btn_product_detail", "003", "0"),
            Tuple.Create(12, "สินค้า", "สต็อกสินค้า", "btn_product_stock", "004", "0"),
            Tuple.Create(13, "ขาย/ส่งสินค้า", "ชื่อลูกค้า", "btn_customer", "001", "0"),
            Tuple.Create(14, "ขาย/ส่งสินค้า", "เปิดใบส่งสินค้า", "btn_product_deliver", "002", "0"),
            Tuple.Create(15, "ขาย/ส่งสินค้า", "รายละเอียดส่งสินค้า", "btn_delivery_detail", "003", "0"),
            Tuple.Create(16, "ตั้งค่าระบบ", "จัดการยูเซอร์", "btn_UserLogin", "001", "1"),
            Tuple.Create(17, "ตั้งค่าระบบ", "ข้อมูลหน้าร้าน", "btn_OpenShop", "002", "1"),
            Tuple.Create(18, "ตั้งค่าระบบ", "ตั้งค่าโปรแกรม", "btn_ProgramSetting", "003", "1"),
            Tuple.Create(19, "ตั้งค่าระบบ", "ลบข้อมูล", "delete_action", "004", "1"),
            Tuple.Create(20, "จัดซื้อ", "จัดการฝ่าย/แผนก", "btn_division_list", "001", "0"),
            Tuple.Create(21, "จัดซื้อ", "หมวดหมู่และรายการจ่าย", "btn_menu_categories", "002", "0"),
            Tuple.Create(22, "จัดซื้อ", "ใบขอซื้อ", "btn_group_PR_list", "003", "0"),
            Tuple.Create(23, "จัดซื้อ", "อนุมัติใบขอซื้อ", "approve_pr", "004", "1"),
            Tuple.Create(24, "จัดซื้อ", "ใบสั่งซื้อ", "btn_group_PO_list", "005", "0"),
            Tuple.Create(25, "จัดซื้อ", "อนุมัติใบสั่งซื้อ", "approve_po", "006", "1"),
            Tuple.Create(26, "จัดซื้อ", "รับเข้าสินค้า", "btn_group_GRN_list", "007", "0"),
            Tuple.Create(27, "จัดซื้อ", "อนุมัติรับเข้าสินค้า", "approve_grn", "008", "1"),
            Tuple.Create(28, "บัญชี/การเงิน", "บันทึกใบแจ้งหนี้", "btn_group_AP_invoice_suppiler", "001", "0"),
            Tuple.Create(29, "บัญชี/การเงิน", "อนุมัติใบแจ้งหนี้", "approve_ap_invoice", "002", "1"),
            Tuple.Create(30, "บัญชี/การเงิน", "ใบชำระเครดิต", "btn_menu_Payment_credit", "003", "0"),
            Tuple.Create(31, "บัญชี/การเงิน", "อนุมัติใบชำระเครดิต", "approve_payment_credit", "004", "1"),
            Tuple.Create(32, "บัญชี/การเงิน", "ใบชำระเงินสด", "btn_menu_Payment_cash", "005", "0"),
            Tuple.Create(33, "บัญชี/การเงิน", "อนุมัติใบชำระเงินสด", "approve_payment_cash", "006", "1"),
            Tuple.Create(34, "รายงาน/พิมพ์เอกสาร", "พิมพ์เอกสาร", "print_document", "001", "0")
        }

        ' The Boolean from SeedPermissionByCode is ignored here. These codes are inserted when
        ' missing and have their text refreshed when present, but no user is granted them by this
        ' module.
        For Each perm In perms
            SeedPermissionByCode(perm.Item1, perm.Item2, perm.Item3, perm.Item4, perm.Item5, perm.Item6)
        Next
    End Sub

    Private Sub SeedPipeFactoryPermissions()
        ' Pipe-factory codes 101 to 139. Codes 114 and 115 do not appear in the list and are
        ' neither inserted nor updated. Editing a tuple's text changes the stored row on the next
        ' run, because existing codes are overwritten.
        Dim perms As New List(Of Tuple(Of Integer, String, String, String, String, String)) From {
            Tuple.Create(101, "PipeFactory - ตั้งค่าหลัก", "ประเภทสินค้า", "btn_pipe_type", "001", "1"),
            Tuple.Create(102, "PipeFactory - ตั้งค่าหลัก", "เครื่องจักร", "btn_pipe_machine", "002", "0"),
            Tuple.Create(103, "PipeFactory - ตั้งค่าหลัก", "แม่พิมพ์/เครื่องมือ", "btn_product_routing", "003", "0"),
            Tuple.Create(104, "PipeFactory - ตั้งค่าหลัก", "คลังสินค้า", "btn_pipe_warehouse", "004", "0"),
            Tuple.Create(105, "PipeFactory - ตั้งค่าหลัก", "สถานที่เก็บ", "btn_pipe_location", "005", "0"),
            Tuple.Create(106, "PipeFactory - ตั้งค่าหลัก", "หมวดหมู่สินค้า", "btn_pipe_category", "006", "0"),
            Tuple.Create(107, "PipeFactory - ตั้งค่าหลัก", "สินค้า/ท่อ", "btn_pipe_product", "007", "0"),
            Tuple.Create(108, "PipeFactory - ตั้งค่าหลัก", "ผู้จำหน่าย", "btn_pipe_suppiler", "008", "0"),
            Tuple.Create(109, "PipeFactory - ตั้งค่าหลัก", "ลูกค้า", "btn_pipe_customer", "009", "0"),
            Tuple.Create(110, "PipeFactory - รับเข้า", "บิลรับเข้าสินค้า", "btn_pipe_receive", "001", "0"),
            Tuple.Create(111, "PipeFactory - รับเข้า", "รายละเอียดรับเข้า", "btn_pipe_receive_item", "002", "0"),
            Tuple.Create(112, "PipeFactory - ออเดอร์/ผลิต", "บิลรับออเดอร์", "btn_customer_order_bil", "001", "0"),
            Tuple.Create(113, "PipeFactory - ออเดอร์/ผลิต", "รายละเอียดออเดอร์", "btn_customer_order_item", "002", "0"),
            Tuple.Create(116, "PipeFactory - กระบวนการผลิต", "ใบตัดท่อ", "btn_process_cut_bil", "001", "0"),
            Tuple.Create(117, "PipeFactory - กระบวนการผลิต", "รายละเอียดใบตัดท่อ", "btn_process_cut_item", "002", "0"),
            Tuple.Create(118, "PipeFactory - กระบวนการผลิต", "ใบรีดลดขนาด", "btn_process_roll", "003", "0"),
            Tuple.Create(119, "PipeFactory - กระบวนการผลิต", "รายละเอียดใบรีดลดขนาด", "btn_process_roll_item", "004", "0"),
            Tuple.Create(120, "PipeFactory - สต็อก/รายงาน", "สต็อกคงเหลือ", "btn_pipe_stock_balance", "001", "0"),
            Tuple.Create(121, "PipeFactory - สต็อก/รายงาน", "สต็อกเคลื่อนไหว", "btn_pipe_stock_movement", "002", "0"),
            Tuple.Create(122, "PipeFactory - สิทธิ์การทำงาน", "แก้ไขข้อมูล", "pipe_factory_edit", "001", "1"),
            Tuple.Create(123, "PipeFactory - สิทธิ์การทำงาน", "ลบข้อมูล", "pipe_factory_delete", "002", "1"),
            Tuple.Create(124, "PipeFactory - สต็อก/รายงาน", "ปรับจำนวนสต็อก", "btn_adjust", "003", "1"),
            Tuple.Create(125, "PipeFactory - สต็อก/รายงาน", "ใบปรับจำนวน", "btn_adjust_list", "004", "1"),
            Tuple.Create(126, "PipeFactory - สต็อก/รายงาน", "รายละเอียดปรับจำนวน", "btn_adjust_item", "005", "1"),
            Tuple.Create(127, "PipeFactory - ขาย Phase2", "ใบขายสินค้า / ใบเบิกสินค้า (IS)", "btn_pipe_sale", "001", "0"),
            Tuple.Create(128, "PipeFactory - ขาย Phase2", "รายละเอียดใบขายสินค้า (IS)", "btn_pipe_sale_item", "002", "0"),
            Tuple.Create(129, "PipeFactory - ขาย Phase2", "Delivery / Invoice / Tax Invoice (IV)", "btn_pipe_iv", "003", "0"),
            Tuple.Create(130, "PipeFactory - ขาย Phase2", "รายละเอียด IV", "btn_pipe_iv_item", "004", "0"),
            Tuple.Create(131, "PipeFactory - ขาย Phase2", "ใบวางบิล (BN)", "btn_pipe_billing", "005", "0"),
            Tuple.Create(132, "PipeFactory - ขาย Phase2", "รายละเอียดใบวางบิล", "btn_pipe_billing_item", "006", "0"),
            Tuple.Create(133, "PipeFactory - ขาย Phase2", "ใบเสร็จรับเงิน (RC)", "btn_pipe_receipt", "007", "0"),
            Tuple.Create(134, "PipeFactory - ขาย Phase2", "รายละเอียดใบเสร็จรับเงิน", "btn_pipe_receipt_item", "008", "0"),
            Tuple.Create(135, "PipeFactory - ขาย Phase2", "ยืนยัน IV", "pipe_phase2_post_iv", "009", "1"),
            Tuple.Create(136, "PipeFactory - ขาย Phase2", "ยกเลิก IV", "pipe_phase2_cancel_iv", "010", "1"),
            Tuple.Create(137, "PipeFactory - ขาย Phase2", "ยืนยันรับเงิน", "pipe_phase2_post_receipt", "011", "1"),
            Tuple.Create(138, "PipeFactory - ขาย Phase2", "ยกเลิกเอกสารขาย Phase2", "pipe_phase2_cancel_document", "012", "1"),
            Tuple.Create(139, "PipeFactory - รายงาน", "รายงาน PipeFactory", "btn_report", "001", "0")
        }

        ' Collects only codes whose row was inserted on this run, which SeedPermissionByCode
        ' signals by returning True.
        Dim newPermissionCodes As New List(Of Integer)
        For Each p In perms
            If SeedPermissionByCode(p.Item1, p.Item2, p.Item3, p.Item4, p.Item5, p.Item6) Then
                newPermissionCodes.Add(p.Item1)
            End If
        Next

        ' Called even when the list is empty; the callee returns early in that case. Codes that
        ' already existed are never granted again, whatever their access rows hold now.
        GrantPipeFactoryPermissionsToAllUsers(newPermissionCodes)
    End Sub

    ''' <summary>
    ''' Upserts one permission row keyed by permiss_code, and returns True only when it inserted.
    ''' Example: on a first run code 127 is missing, so it is inserted and True comes back; on a
    ''' second run COUNT gives 1, the text columns are overwritten from the arguments, and False
    ''' comes back, so 127 is not granted a second time.
    ''' </summary>
    Private Function SeedPermissionByCode(ByVal permissCode As Integer, ByVal permissCategory As String, ByVal permissName As String, ByVal permissDetail As String, ByVal permissRows As String, ByVal permissPriority As String) As Boolean
        ' permissCode is an Integer, so concatenating it puts a plain number into the WHERE clause
        ' without quotes.
        Sql = "SELECT COUNT(*) FROM tbl_account_permiss WHERE permiss_code = " & permissCode
        Dim count As Integer = CInt(cmd_excuteScalar())
        ' The lookup uses COUNT(*), so the update path runs whenever at least one row carries the
        ' code, and it then updates every such row.
        If count > 0 Then
            ' The update path builds its statement by concatenation, with SqlText escaping. All
            ' five columns are written as N'...' literals, including permiss_rows values such as
            ' 001 and the 0 or 1 priority, so the leading zeros are kept as given.
            Sql = "
                UPDATE tbl_account_permiss
                SET permiss_catgory = N'" & SqlText(permissCategory) & "',
                    permiss_name = N'" & SqlText(permissName) & "',
                    permiss_detail = N'" & SqlText(permissDetail) & "',
                    permiss_rows = N'" & SqlText(permissRows) & "',
                    permiss_priority = N'" & SqlText(permissPriority) & "'
                WHERE permiss_code = " & permissCode
            cmd_excuteNonquery()
            ' False tells SeedPipeFactoryPermissions that the code already existed, which keeps
            ' that code out of the grant list.
            Return False
        End If

        ' As at every direct SqlCommand in this module, connect() is called just before the
        ' command is built on Cn or Cn2.
        connect()
        ' IDENTITY_INSERT is switched on around the insert so that the fixed permiss_code from the
        ' tuple goes into the table's identity column instead of a generated number. It is
        ' switched off again in the same batch; SQL Server allows it on for only one table per
        ' session at a time.
        Sql = "
            SET IDENTITY_INSERT dbo.tbl_account_permiss ON;
            INSERT INTO dbo.tbl_account_permiss
            (
                permiss_code,
                permiss_catgory,
                permiss_name,
                permiss_detail,
                permiss_rows,
                permiss_priority
            )
            VALUES
            (
                @permiss_code,
                @permiss_catgory,
                @permiss_name,
                @permiss_detail,
                @permiss_rows,
                @permiss_priority
            );
            SET IDENTITY_INSERT dbo.tbl_account_permiss OFF;
        "
        ' The connection follows My.Settings.Swicht_ConnectionString_Control: an empty value uses
        ' Cn, anything else uses Cn2. Every direct command in this module repeats the same choice,
        ' and they must stay in step.
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        ' The insert path passes its values as parameters, so SqlText is not applied to them,
        ' unlike on the update path above.
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@permiss_code", permissCode)
        cmd.Parameters.AddWithValue("@permiss_catgory", permissCategory)
        cmd.Parameters.AddWithValue("@permiss_name", permissName)
        cmd.Parameters.AddWithValue("@permiss_detail", permissDetail)
        cmd.Parameters.AddWithValue("@permiss_rows", permissRows)
        cmd.Parameters.AddWithValue("@permiss_priority", permissPriority)
        ' Any SQL error here propagates to SeedAccountPermissions, which reports it and skips the
        ' remaining rows.
        cmd.ExecuteNonQuery()
        ' True means a new row was inserted, and it makes SeedPipeFactoryPermissions add the code
        ' to the list granted to all accounts.
        Return True
    End Function

    ''' <summary>
    ''' Gives every account in tbl_account a permiss_value of 1 for each listed code, skipping user
    ''' and code pairs that already have an access row, so repeating a call with the same codes
    ''' inserts nothing. Example: codes 127 and 128 with three accounts and no existing access rows
    ''' produce six rows.
    ''' </summary>
    Private Sub GrantPipeFactoryPermissionsToAllUsers(ByVal newPermissionCodes As List(Of Integer))
        ' The cursor set here stays in place after return; the Finally in chk_pipe_table resets
        ' it.
        Cursor.Current = Cursors.WaitCursor
        ' Without the accounts table there is nobody to grant to, so the new permission codes stay
        ' in the catalogue with no access rows.
        If Not TableExists("tbl_account") Then Exit Sub
        ' The empty check also keeps the IN list below from being empty. SQL Server rejects IN ()
        ' as a syntax error.
        If newPermissionCodes Is Nothing OrElse newPermissionCodes.Count = 0 Then Exit Sub

        ' The codes are integers, so joining them gives a bare list such as 127,128,129 that can
        ' go straight into IN without quotes.
        Dim newCodes As String = String.Join(",", newPermissionCodes)

        ' CROSS JOIN pairs each account with each permission row whose code is in the list. NOT
        ' EXISTS removes the pairs already present in tbl_account_permiss_access, so an account's
        ' existing setting for a code is left untouched rather than duplicated or overwritten.
        Sql = "
            INSERT INTO tbl_account_permiss_access
            (
                user_id,
                permiss_code,
                permiss_value
            )
            SELECT
                us.user_id,
                ps.permiss_code,
                1
            FROM tbl_account us
            CROSS JOIN tbl_account_permiss ps
            WHERE ps.permiss_code IN (" & newCodes & ")
            AND NOT EXISTS
            (
                SELECT 1
                FROM tbl_account_permiss_access ac
                WHERE ac.user_id = us.user_id
                AND ac.permiss_code = ps.permiss_code
            )
        "
        cmd_excuteNonquery()
    End Sub

    ''' <summary>
    ''' Checks for a table by name alone in INFORMATION_SCHEMA.TABLES. That view also lists views,
    ''' and it covers every schema of the current database, so a view or another schema's table with
    ''' the same name counts as existing.
    ''' </summary>
    Private Function TableExists(ByVal tableName As String) As Boolean
        ' COUNT(*) always returns exactly one row, even when nothing matches, so Rows(0)(0) below
        ' is always present.
        Sql = "
            SELECT COUNT(*) 
            FROM INFORMATION_SCHEMA.TABLES 
            WHERE TABLE_NAME = '" & SqlText(tableName) & "'
        "
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ' Any count above zero reads as present, so the same name in two schemas still gives True.
        Return CInt(dt.Rows(0)(0)) > 0
    End Function

    ''' <summary>
    ''' Runs createSql only when tableName is absent, and returns True only when the statement ran
    ''' and reported success. An existing table gives a silent False, which lets the phase table
    ''' lists run again on every upgrade. Only tableName is checked, so createSql must create
    ''' exactly that name, or the check and the statement drift apart.
    ''' </summary>
    Private Function CreateNew_Table(ByVal tableName As String, ByVal createSql As String) As Boolean
        Try
            ' This early return skips both the CREATE and the CreatedTables entry, so the closing
            ' summary lists only tables that are new in this run.
            If TableExists(tableName) Then Return False

            Sql = createSql
            ' A result of 0 from cmd_excuteNonquery is treated as failure. A message is shown and
            ' the name is not recorded as created.
            If cmd_excuteNonquery() = 0 Then
                msg_error("สร้างตาราง " & tableName & " ไม่สำเร็จ", "ผิดพลาด")
                Return False
            End If

            ' Recorded only after the create succeeded; chk_pipe_table reads this list to decide
            ' whether to show the summary.
            CreatedTables.Add(tableName)
            Return True

        Catch ex As Exception
            ' Errors are reported per table and then swallowed, so the caller moves on to the next
            ' CREATE. A table that failed here will make its later column adds report that the
            ' table is missing.
            msg_error("สร้างตาราง " & tableName & " ผิดพลาด : " & ex.Message, "ผิดพลาด")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Uses the same single-row COUNT pattern as TableExists, but against
    ''' INFORMATION_SCHEMA.COLUMNS, matching the table and column names in any schema.
    ''' </summary>
    Private Function ColumnExists(ByVal tableName As String, ByVal columnName As String) As Boolean
        Sql = "
            SELECT COUNT(*)
            FROM INFORMATION_SCHEMA.COLUMNS
            WHERE TABLE_NAME = '" & SqlText(tableName) & "'
            AND COLUMN_NAME = '" & SqlText(columnName) & "'
        "
        Dim dt As DataTable = cmd_excuteTeDataTable()
        ' True when at least one matching column exists; CreateColumn, DropColumnIfExists and the
        ' seeders all decide on this.
        Return CInt(dt.Rows(0)(0)) > 0
    End Function

    ''' <summary>
    ''' Adds one column when its table exists and the column does not. columnDefinition is appended
    ''' raw after the name, so is_active with BIT NOT NULL DEFAULT(1) becomes ALTER TABLE t ADD
    ''' is_active BIT NOT NULL DEFAULT(1). SQL Server fills existing rows with such a default, but
    ''' it accepts a NOT NULL column with no default only while the table has no rows.
    ''' </summary>
    Private Sub CreateColumn(ByVal tableName As String,
                            ByVal columnName As String,
                            ByVal columnDefinition As String,
                            Optional ByVal defaultUpdateValue As String = Nothing)
        Try

            ' A missing table is reported as an error, unlike the silent return for an existing
            ' column, because it means the create list and the column list are out of step.
            If Not TableExists(tableName) Then
                msg_error("ไม่พบตาราง " & tableName & " กรุณาสร้างตารางก่อนเพิ่ม Column", "ผิดพลาด")
                Exit Sub
            End If

            ' An existing column is left exactly as it is, even if its definition here has since
            ' changed. Widening a type or changing a default needs its own ALTER; editing the list
            ' has no effect on a database that already has the column.
            If ColumnExists(tableName, columnName) Then
                Exit Sub
            End If

            ' Table and column names go in unquoted, so they must be plain identifiers with no
            ' spaces or reserved words.
            Sql = "ALTER TABLE " & tableName & " ADD " & columnName & " " & columnDefinition
            If cmd_excuteNonquery() = 0 Then
                msg_error("เพิ่ม Column " & tableName & "." & columnName & " ไม่สำเร็จ", "ผิดพลาด")
                Exit Sub
            End If

            ' Optional backfill for rows that are still NULL. defaultUpdateValue is placed as raw
            ' SQL, so a text value must carry its own quotes, such as N'RAW', and a number is
            ' passed as 0. It runs only after the column was added in this same call, never for a
            ' column that already existed.
            If defaultUpdateValue IsNot Nothing Then
                ' Restricting the update to rows that are IS NULL leaves any value already present
                ' unchanged.
                Sql = "UPDATE " & tableName & " SET " & columnName & " = " & defaultUpdateValue & " WHERE " & columnName & " IS NULL"
                cmd_excuteNonquery()
            End If

        Catch ex As Exception
            msg_error("เพิ่ม Column " & tableName & "." & columnName & " ผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Applies CreateColumn to each tuple in list order, with no backfill value. A failure on one
    ''' column is reported and the loop goes on to the next, so a list can end up partly applied,
    ''' and a later run fills in what is missing.
    ''' </summary>
    Private Sub CreateNew_Columns(ByVal tableName As String, ByVal columns As List(Of (columnName As String, columnDefinition As String)))
        For Each c In columns
            CreateColumn(tableName, c.columnName, c.columnDefinition, Nothing)
        Next
    End Sub

    ''' <summary>
    ''' Looks the index name up in sys.indexes across every table in the database, so a same-named
    ''' index on any other table also counts as existing, and creation is then skipped.
    ''' </summary>
    Private Function IndexExists(ByVal indexName As String) As Boolean
        Sql = "
            SELECT COUNT(*)
            FROM sys.indexes
            WHERE name = N'" & SqlText(indexName) & "'
        "
        Dim dt As DataTable = cmd_excuteTeDataTable()
        Return CInt(dt.Rows(0)(0)) > 0
    End Function

    ''' <summary>
    ''' Creates a filtered unique index only after the table, column and index-name checks all pass.
    ''' The IS NOT NULL filter lets any number of rows leave the column empty, while non-NULL values
    ''' must all differ. SQL Server refuses to create the index if duplicate non-NULL values already
    ''' exist; that error is shown and the run goes on.
    ''' </summary>
    Private Sub CreateUniqueIndexIfMissing(ByVal tableName As String, ByVal indexName As String, ByVal columnName As String)
        Try
            If Not TableExists(tableName) Then Exit Sub
            If Not ColumnExists(tableName, columnName) Then Exit Sub
            If IndexExists(indexName) Then Exit Sub

            ' The index lists a single column, so uniqueness is enforced per table on that column
            ' alone.
            Sql = "
                CREATE UNIQUE INDEX " & indexName & "
                ON " & tableName & "(" & columnName & ")
                WHERE " & columnName & " IS NOT NULL
            "
            cmd_excuteNonquery()
        Catch ex As Exception
            msg_error("สร้าง Unique Index " & indexName & " ผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Drops a column only when both the table and the column exist, so once the column is gone,
    ''' later runs do nothing. SQL Server refuses the drop while a default constraint, an index or
    ''' another object depends on the column; that error is reported and the run continues.
    ''' </summary>
    Private Sub DropColumnIfExists(ByVal tableName As String, ByVal columnName As String)
        Try
            If Not TableExists(tableName) Then Exit Sub
            If Not ColumnExists(tableName, columnName) Then Exit Sub

            ' The drop discards the column's data. Nothing here copies the values elsewhere first.
            Sql = "ALTER TABLE " & tableName & " DROP COLUMN " & columnName
            cmd_excuteNonquery()
        Catch ex As Exception
            msg_error("ลบ Column เก่าที่ไม่ได้ใช้แล้ว " & tableName & "." & columnName & " ผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Removes production_order_* link columns from the production header, input and output tables.
    ''' The column lists in PipeFactory_Phase1_Columns do not define them, and those tables carry
    ''' source_document_id and, for the item tables, source_item_id instead.
    ''' </summary>
    Private Sub DropPipeProductionLegacySourceColumns()
        DropColumnIfExists("tbl_pipe_production_header", "production_order_id")
        DropColumnIfExists("tbl_pipe_production_header", "production_order_ref")
        DropColumnIfExists("tbl_pipe_production_input", "production_order_id")
        DropColumnIfExists("tbl_pipe_production_input", "production_order_item_id")
        DropColumnIfExists("tbl_pipe_production_output", "production_order_id")
        DropColumnIfExists("tbl_pipe_production_output", "production_order_item_id")
    End Sub

    Private Sub CreatePipeFactory_Phase1_Tables()
        ' Each table is created holding only its INT IDENTITY primary key. All other columns come
        ' from PipeFactory_Phase1_Columns, so each column is defined in one place whether the
        ' table is new or already existed. No foreign keys are declared, so the order of these
        ' creates carries no dependency.
        CreateNew_Table("tbl_pipe_machine",
            "CREATE TABLE tbl_pipe_machine (machine_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_mold",
            "CREATE TABLE tbl_pipe_mold (mold_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_product_routing",
            "CREATE TABLE tbl_pipe_product_routing (routing_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_product_transform",
            "CREATE TABLE tbl_pipe_product_transform (transform_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_product_roll_spec_template",
            "CREATE TABLE tbl_pipe_product_roll_spec_template (template_spec_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_product_roll_step_template",
            "CREATE TABLE tbl_pipe_product_roll_step_template (template_step_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_warehouse",
            "CREATE TABLE tbl_pipe_warehouse (warehouse_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_location",
            "CREATE TABLE tbl_pipe_location (location_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_category",
            "CREATE TABLE tbl_pipe_category (category_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_type",
            "CREATE TABLE tbl_pipe_type (type_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_product",
            "CREATE TABLE tbl_pipe_product (pipe_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_product_image",
            "CREATE TABLE tbl_pipe_product_image (image_id  INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_supplier",
            "CREATE TABLE tbl_pipe_supplier (supplier_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_customer",
            "CREATE TABLE tbl_pipe_customer (customer_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_receive_header",
            "CREATE TABLE tbl_pipe_receive_header (receive_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_receive_item",
            "CREATE TABLE tbl_pipe_receive_item (receive_item_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_stock_balance",
            "CREATE TABLE tbl_pipe_stock_balance (stock_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_stock_movement",
            "CREATE TABLE tbl_pipe_stock_movement (move_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_stock_adjust_header",
            "CREATE TABLE tbl_pipe_stock_adjust_header (adjust_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_stock_adjust_item",
            "CREATE TABLE tbl_pipe_stock_adjust_item (adjust_item_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_customer_order_header",
            "CREATE TABLE tbl_pipe_customer_order_header (customer_order_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_customer_order_item",
            "CREATE TABLE tbl_pipe_customer_order_item (customer_order_item_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_production_header",
            "CREATE TABLE tbl_pipe_production_header (production_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_production_input",
            "CREATE TABLE tbl_pipe_production_input (input_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_production_output",
            "CREATE TABLE tbl_pipe_production_output (output_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_production_roll_spec",
            "CREATE TABLE tbl_pipe_production_roll_spec (spec_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_production_roll_step",
            "CREATE TABLE tbl_pipe_production_roll_step (step_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_help",
            "CREATE TABLE tbl_pipe_help (help_id INT IDENTITY(1,1) PRIMARY KEY)"
        )
    End Sub

    ''' <summary>
    ''' Adds the phase 1 columns table by table, and calls each seeder right after the columns it
    ''' writes to. Types, warehouse, location, category, machine and mold rows therefore exist
    ''' before SeedPipeProduct looks up their IDs. Moving a seeder above its table's column list
    ''' makes its ColumnExists guard return early, and that seed is skipped for the run.
    ''' </summary>
    Private Sub PipeFactory_Phase1_Columns()

        CreateNew_Columns("tbl_pipe_machine",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("machine_code", "NVARCHAR(50) NULL"),           ' รหัสเครื่องจักร
                ("machine_name", "NVARCHAR(200) NULL"),          ' ชื่อเครื่องจักร
                ("machine_type", "NVARCHAR(50) NULL"),           ' ประเภทเครื่องจักร
                ("machine_remark", "NVARCHAR(300) NULL"),        ' หมายเหตุ
                ("is_active", "BIT NOT NULL DEFAULT(1)"),        ' สถานะใช้งาน
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        CreateNew_Columns("tbl_pipe_mold",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("mold_code", "NVARCHAR(50) NULL"),              ' รหัสแม่พิมพ์/เครื่องมือ
                ("mold_name", "NVARCHAR(200) NULL"),             ' ชื่อแม่พิมพ์/เครื่องมือ
                ("mold_type", "NVARCHAR(50) NULL"),              ' ประเภท เช่น ตัด/รีด
                ("mold_size", "NVARCHAR(100) NULL"),             ' ขนาด/สเปก
                ("mold_remark", "NVARCHAR(300) NULL"),           ' หมายเหตุ
                ("is_active", "BIT NOT NULL DEFAULT(1)"),        ' สถานะใช้งาน
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        CreateNew_Columns("tbl_pipe_product_routing",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("pipe_id", "INT NULL"), ' รหัสสินค้า
                ("process_type", "NVARCHAR(50) NULL"),
                ("process_type_id", "INT NULL"),            ' รหัสประเภทกระบวนการ
                ("process_type_code", "NVARCHAR(50) NULL"), ' รหัสกระบวนการ เช่น CUT / ROLL
                ("machine_id", "INT NULL"),                 ' รหัสเครื่องจักร
                ("mold_id", "INT NULL"),                    ' รหัสแม่พิมพ์/เครื่องมือ
                ("step_no", "INT NULL"),                    ' ลำดับขั้นตอน สำหรับกระบวนการที่ต้องทำหลายรอบ
                ("routing_remark", "NVARCHAR(300) NULL"),   ' หมายเหตุ
                ("is_active", "BIT NOT NULL DEFAULT(1)"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        ' input_qty_ratio and output_qty_ratio default to 1 and are NOT NULL, so existing and new
        ' rows start with a 1 to 1 ratio until someone changes them.
        CreateNew_Columns("tbl_pipe_product_transform",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("process_group_code", "NVARCHAR(20) NULL"),
                ("process_group_name", "NVARCHAR(100) NULL"),
                ("input_pipe_id", "INT NULL"),
                ("output_pipe_id", "INT NULL"),
                ("routing_id", "INT NULL"),
                ("machine_id", "INT NULL"),              ' อ้างอิงจาก tbl_pipe_machine  เป็นการเก็บค่าติดไว้ เพื่อนำไปใส่ใน ใบตัดไม้อัตโนมัติในกรณีที่เราตั้งไว้ เครื่องจักรหลัก
                ("mold_id", "INT NULL"),                 ' อ้างอิงจาก tbl_pipe_mold  เป็นการเก็บค่าติดไว้ เพื่อนำไปใส่ใน ใบตัดไม้อัตโนมัติ ในกรณีที่เราตั้งไว้ แม่พิมพ์หลัก
                ("input_qty_ratio", "DECIMAL(18,2) NOT NULL DEFAULT(1)"),
                ("output_qty_ratio", "DECIMAL(18,2) NOT NULL DEFAULT(1)"),
                ("is_active", "BIT NOT NULL DEFAULT(1)"),
                ("transform_name", "NVARCHAR(200) NULL"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        CreateNew_Columns("tbl_pipe_product_roll_spec_template",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("pipe_id", "INT NULL"),
                ("row_no", "INT NULL"),
                ("spec_detail", "NVARCHAR(500) NULL"),
                ("is_active", "BIT NOT NULL DEFAULT(1)"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        CreateNew_Columns("tbl_pipe_product_roll_step_template",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("pipe_id", "INT NULL"),
                ("row_no", "INT NULL"),
                ("step_detail", "NVARCHAR(500) NULL"),
                ("is_active", "BIT NOT NULL DEFAULT(1)"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        CreateNew_Columns("tbl_pipe_warehouse",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("warehouse_code", "NVARCHAR(50) NULL"),        ' รหัสคลัง
                ("warehouse_name", "NVARCHAR(200) NULL"),       ' ชื่อคลัง
                ("warehouse_remark", "NVARCHAR(300) NULL"),     ' หมายเหตุ
                ("is_active", "BIT NOT NULL DEFAULT(1)"),       ' สถานะใช้งาน
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        CreateNew_Columns("tbl_pipe_location",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("warehouse_id", "INT NULL"),                  ' อ้างอิง tbl_pipe_warehouse.warehouse_id
                ("location_code", "NVARCHAR(50) NULL"),        ' รหัสที่เก็บสินค้า
                ("location_name", "NVARCHAR(200) NULL"),       ' ชื่อที่เก็บสินค้า
                ("location_remark", "NVARCHAR(300) NULL"),     ' หมายเหตุ
                ("is_active", "BIT NOT NULL DEFAULT(1)"),      ' สถานะใช้งาน
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        CreateNew_Columns("tbl_pipe_category",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("category_code", "NVARCHAR(50) NULL"),        ' รหัสหมวดสินค้า
                ("category_name", "NVARCHAR(200) NULL"),       ' ชื่อหมวดสินค้า
                ("category_remark", "NVARCHAR(300) NULL"),     ' หมายเหตุ
                ("is_active", "BIT NOT NULL DEFAULT(1)"),      ' สถานะใช้งาน
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),  ' วันที่สร้าง
                ("updated_at", "DATETIME NULL")               ' วันที่แก้ไขล่าสุด
            })

        CreateNew_Columns("tbl_pipe_type",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("type_code", "NVARCHAR(50) NULL"),           ' รหัสประเภท
                ("type_short_name", "NVARCHAR(50) NULL"),     ' ชื่อย่อสำหรับโชว์บนรายการ เช่น ท่อวัตถุดิบ / ท่อที่ตัด / ท่อที่ลดขนาด
                ("type_name", "NVARCHAR(200) NULL"),          ' ชื่อประเภท
                ("type_remark", "NVARCHAR(300) NULL"),        ' หมายเหตุ
                ("sort_order", "INT NULL DEFAULT(0)"),        ' ลำดับการแสดงผล
                ("is_active", "BIT NOT NULL DEFAULT(1)"),     ' สถานะใช้งาน
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),  ' วันที่สร้าง
                ("updated_at", "DATETIME NULL")               ' วันที่แก้ไขล่าสุด
            })
        ' Seeds the types right after the type columns, because SeedPipeTypeRow checks type_code
        ' and may update type_short_name.
        SeedPipeType()
        ' Runs after the machine, mold, warehouse, location and category column lists above, since
        ' each of those seeders checks its own code column before inserting.
        SeedPipeMasterData()

        CreateNew_Columns("tbl_pipe_product",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("type_id", "INT NULL"),                       ' ประเภท
                ("category_id", "INT NULL"),                  ' หมวดสินค้า
                ("location_id", "INT NULL"),                  ' ที่เก็บ
                ("pipe_code", "NVARCHAR(50) NULL"),           ' รหัส
                ("pipe_name", "NVARCHAR(200) NULL"),          ' ชื่อ
                ("pipe_size", "NVARCHAR(100) NULL"),          ' ขนาด
                ("pipe_grade", "NVARCHAR(100) NULL"),         ' เกรด
                ("pipe_thickness", "DECIMAL(18,2) NULL"),     ' หนา
                ("pipe_length", "DECIMAL(18,2) NULL"),        ' ยาว
                ("pipe_weight_std_kg", "DECIMAL(18,2) NULL"), ' น้ำหนัก (มาตรฐาน)
                ("pipe_weight_actual_kg", "DECIMAL(18,2) NULL"), ' น้ำหนัก (ชั่งจริง)
                ("pipe_tolerance", "NVARCHAR(50) NULL"),       ' ค่าอนุโลม
                ("pipe_unit", "NVARCHAR(50) NULL"),           ' หน่วย
                ("pipe_remark", "NVARCHAR(300) NULL"),        ' หมายเหตุ
                ("pipe_joints", "DECIMAL(18,2) NULL"),        ' ปลอย เช่น 500 หรือ 201 , 203
                ("pipe_broken", "DECIMAL(18,2) NULL"),        ' แตก เช่น 500 หรือ 201 , 203
                ("pipe_defective", "DECIMAL(18,2) NULL"),     ' ตำหนิ ประกอบเส้น เช่น 500 หรือ 201 , 203
                ("price_cos", "DECIMAL(18,2) NULL"),          ' ราคาต้นทุน
                ("price_sale", "DECIMAL(18,2) NULL"),         ' ราคาขาย
                ("is_active", "BIT NOT NULL DEFAULT(1)"),     ' สถานะใช้งาน
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })
        ' pipe_id and image_path are NOT NULL with no default, so SQL Server accepts these adds
        ' only while tbl_pipe_product_image is still empty.
        CreateNew_Columns("tbl_pipe_product_image",
            New List(Of (columnName As String, columnDefinition As String)) From {
                  ("pipe_id", "INT NOT NULL"),
                  ("image_file_name", "NVARCHAR(255) NULL"),
                  ("image_path", "NVARCHAR(500) NOT NULL"),
                  ("image_remark", "NVARCHAR(255) NULL"),
                  ("is_main", "BIT NOT NULL DEFAULT(0)"),
                  ("is_active", "BIT NOT NULL DEFAULT(1)"),
                  ("created_at", "DATETIME NOT NULL DEFAULT(GETDATE())"),
                  ("updated_at", "DATETIME NULL")
            })
        ' Runs after both the product columns and SeedPipeMasterData, because it needs a category
        ' and a location with IDs above zero and uses the lowest machine and mold for routing.
        SeedPipeProduct()
        ' supplier_name is NOT NULL with no default, so it is added only while the table has no
        ' rows; the seed row below supplies a name.
        CreateNew_Columns("tbl_pipe_supplier",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("supplier_code", "NVARCHAR(50) NULL"),
                ("supplier_name", "NVARCHAR(255) NOT NULL"),
                ("supplier_short_name", "NVARCHAR(100) NULL"),
                ("supplier_contact", "NVARCHAR(200) NULL"),
                ("supplier_taxid", "NVARCHAR(30) NULL"),
                ("supplier_branch", "NVARCHAR(100) NULL"),
                ("supplier_address", "NVARCHAR(500) NULL"),
                ("supplier_phone", "NVARCHAR(100) NULL"),
                ("supplier_email", "NVARCHAR(200) NULL"),
                ("supplier_lineid", "NVARCHAR(100) NULL"),
                ("credit_day", "INT NULL DEFAULT(0)"),
                ("credit_limit", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("supplier_remark", "NVARCHAR(500) NULL"),
                ("is_active", "BIT NOT NULL DEFAULT(1)"),
                ("created_at", "DATETIME NOT NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })
        ' Placed after the supplier columns so the guard on supplier_code passes and the insert
        ' finds every column it names.
        SeedPipeSupplier()

        CreateNew_Columns("tbl_pipe_receive_header",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("receive_number", "NVARCHAR(50) NULL"),
                ("receive_date", "DATE NULL"),
                ("receive_type", "NVARCHAR(50) NULL"),
                ("supplier_id", "INT NULL"),
                ("supplier_invoice_no", "NVARCHAR(100) NULL"),              ' รหัสใบแจ้งหนี้ จากผู้จำหน่าย
                ("supplier_invoice_date", "DATE NULL"),                     '   วันที่ใบแจ้งหนี้ จากผู้จำหน่าย
                ("supplier_tax_invoice_no", "NVARCHAR(100) NULL"),          '   รหัสใบกำกับภาษี จากผู้จำหน่าย
                ("supplier_tax_invoice_date", "DATE NULL"),                 '   วันที่ใบกำกับภาษี จากผู้จำหน่าย
                ("payment_type", "NVARCHAR(50) NULL"),                      ' เงินสด / เครดิต
                ("credit_days", "INT NOT NULL DEFAULT(0)"),
                ("due_date", "DATE NULL"),                                  ' รอบชำระ
                ("payment_status", "NVARCHAR(50) NULL"),                    ' สถานะการชำระ ---------------------- ยังไม่ชำระ / ชำระบางส่วน / ชำระแล้ว / ไม่เกี่ยวข้อง สำหรับเงินสด
                ("reference_no", "NVARCHAR(100) NULL"),
                ("receive_remark", "NVARCHAR(500) NULL"),
                ("total_cost_before_discount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("discount_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("amount_after_discount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("vat_type", "BIT NOT NULL DEFAULT(0)"),
                ("vat_percent", "DECIMAL(18,2) NOT NULL DEFAULT(7)"),
                ("vat_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("net_total", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("receive_status", "NVARCHAR(50) NULL"),
                ("created_by", "NVARCHAR(50) NULL"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })
        CreateNew_Columns("tbl_pipe_receive_item",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("receive_id", "INT NULL"),
                ("pipe_id", "INT NULL"),
                ("warehouse_id", "INT NULL"),
                ("location_id", "INT NULL"),
                ("quantity", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("weight_std_kg", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("weight_actual_kg", "DECIMAL(18,2) NULL DEFAULT(0)"),
             ("pipe_joints", "DECIMAL(18,2) NULL"),        ' ปลอย เช่น 500 หรือ 201 , 203
                ("pipe_broken", "DECIMAL(18,2) NULL"),        ' แตก เช่น 500 หรือ 201 , 203
                ("pipe_defective", "DECIMAL(18,2) NULL"),     ' ตำหนิ ประกอบเส้น เช่น 500 หรือ 201 , 203
                ("unit_cost", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("total_cost", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("item_remark", "NVARCHAR(300) NULL")
            })

        ' customer_name is NOT NULL with no default, under the same empty-table condition as
        ' supplier_name.
        CreateNew_Columns("tbl_pipe_customer",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("customer_code", "NVARCHAR(50) NULL"),              ' รหัสลูกค้า
                ("customer_name", "NVARCHAR(255) NOT NULL"),         ' ชื่อลูกค้า
                ("customer_short_name", "NVARCHAR(100) NULL"),       ' ชื่อสั้น
                ("customer_contact", "NVARCHAR(200) NULL"),          ' พนักงานติดต่อ
                ("customer_taxid", "NVARCHAR(30) NULL"),             ' เลขผู้เสียภาษี
                ("customer_branch", "NVARCHAR(100) NULL"),           ' สาขา
                ("customer_address", "NVARCHAR(500) NULL"),          ' ที่อยู๋ ส่งของ
                ("customer_address2", "NVARCHAR(500) NULL"),          ' ที่อยู๋ใบเสร็จ
                ("customer_phone", "NVARCHAR(100) NULL"),            ' เบอร์โทร
                ("customer_email", "NVARCHAR(200) NULL"),            ' อีเมล์
                ("customer_lineid", "NVARCHAR(100) NULL"),           ' ID ไลน์
                ("credit_day", "INT NULL DEFAULT(0)"),               ' วันเครดิต
                ("credit_limit", "DECIMAL(18,2) NULL DEFAULT(0)"),   ' วงเงินเครดิต
                ("customer_remark", "NVARCHAR(500) NULL"),           ' หมายเหตุ
                ("is_active", "BIT NOT NULL DEFAULT(1)"),            ' สถานะ
                ("created_at", "DATETIME NOT NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })
        ' Follows the customer columns for the same reason as the supplier seed.
        SeedPipeCustomer()

        CreateNew_Columns("tbl_pipe_customer_order_header",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("customer_order_number", "NVARCHAR(50) NULL"),
                ("customer_order_date", "DATE NULL"),
                ("customer_id", "INT NULL"),
                ("customer_reference_no", "NVARCHAR(100) NULL"),
                ("production_process", "NVARCHAR(100) NULL"),
                ("required_date", "DATE NULL"),
                ("customer_order_contact", "NVARCHAR(50) NULL"),
                ("customer_order_phone", "NVARCHAR(50) NULL"),
                ("delivery_address", "NVARCHAR(500) NULL"),
                ("payment_type", "NVARCHAR(50) NULL"),
                ("payment_status", "NVARCHAR(50) NULL"),
                ("credit_days", "INT NOT NULL DEFAULT(0)"),
                ("due_date", "DATE NULL"),
                ("order_status", "NVARCHAR(50) NULL"),
                ("total_before_discount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("discount_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("amount_after_discount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("vat_type", "BIT NOT NULL DEFAULT(0)"),
                ("vat_percent", "DECIMAL(18,2) NOT NULL DEFAULT(7)"),
                ("vat_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("net_total", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("order_remark", "NVARCHAR(500) NULL"),
                ("created_by", "NVARCHAR(100) NULL"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })
        CreateNew_Columns("tbl_pipe_customer_order_item",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("customer_order_id", "INT NULL"),
                ("pipe_id", "INT NULL"),
                ("warehouse_id", "INT NULL"),
                ("location_id", "INT NULL"),
                ("quantity_ordered", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("weight_std_kg", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("weight_actual_kg", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("unit_price", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("discount_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("total_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("production_required", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("item_status", "NVARCHAR(50) NULL"),
                ("item_remark", "NVARCHAR(300) NULL")
            })
        CreateNew_Columns("tbl_pipe_production_header",
           New List(Of (columnName As String, columnDefinition As String)) From {
                    ("production_number", "NVARCHAR(50) NULL"),            ' เลขที่ใบกระบวนการ
                    ("production_date", "DATE NULL"),                      ' วันที่ใบกระบวนการ
                    ("process_type", "NVARCHAR(20) NULL"),
                    ("source_document_id", "INT NULL"),
                    ("source_ref", "NVARCHAR(500) NULL"),
                    ("order_source", "NVARCHAR(50) NULL"),
                    ("customer_order_id", "INT NULL"),
                    ("customer_order_number", "NVARCHAR(500) NULL"),
                    ("stock_customer_id", "INT NULL"),
                    ("stock_customer_name", "NVARCHAR(250) NULL"),
                    ("required_date", "DATE NULL"),
                    ("machine_id", "INT NULL"),
                    ("mold_id", "INT NULL"),
                    ("operator_name", "NVARCHAR(200) NULL"),
                    ("production_status", "NVARCHAR(30) NULL"),
                    ("start_time", "DATETIME NULL"),
                    ("end_time", "DATETIME NULL"),
                    ("production_remark", "NVARCHAR(500) NULL"),           ' หมายเหตุ
                    ("created_by", "NVARCHAR(100) NULL"),                  ' ผู้บันทึก
                    ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                    ("updated_at", "DATETIME NULL")
                })

        CreateNew_Columns("tbl_pipe_production_input",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("production_id", "INT NULL"),            ' อ้างอิง tbl_pipe_production_header.production_id
                ("source_document_id", "INT NULL"),      'รายการต้นทาง ใบงานกระบวนการ
                ("source_item_id", "INT NULL"),       ' รายการต้นทาง
                ("pipe_id", "INT NULL"),                     ' รหัสวัตถุดิบ ตอนตัดท่อ จากนำเลือกได้ท่อลดขนาดเลยในการจับคู่อาจจะเป็น ท่อ RAW ก็ได้
                ("warehouse_id", "INT NULL"),
                ("location_id", "INT NULL"),
                ("pipe_stage", "NVARCHAR(30) NULL"),        '  ประเภท Stage ท่อ (RAW / CUT / ROLL)
                ("quantity", "DECIMAL(18,2) NULL DEFAULT(0)"),      ' จำนวน
                ("weight_std_kg", "DECIMAL(18,2) NULL DEFAULT(0)"), ' น้ำหนักมาตรฐาน
                ("weight_actual_kg", "DECIMAL(18,2) NULL DEFAULT(0)"), ' น้ำหนักจริง
                ("unit_cost", "DECIMAL(18,4) NULL DEFAULT(0)"),     ' ต้นทุนต่อหน่วย
                ("total_cost", "DECIMAL(18,2) NULL DEFAULT(0)"),    ' รวมต้นทุน
                ("input_remark", "NVARCHAR(300) NULL")                 ' หมายเหตุ
            })

        CreateNew_Columns("tbl_pipe_production_output",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("production_id", "INT NULL"),  ' อ้างอิง tbl_pipe_production_header.production_id
                ("source_input_id", "INT NULL"),    ' อ้างอิง ถึง tbl_pipe_production_input.input_id
                ("source_document_id", "INT NULL"),      'รายการต้นทาง ใบงานเอาไปใช้ ใบ
                ("source_item_id", "INT NULL"),       ' รายการต้นทาง
                ("pipe_id", "INT NULL"),              ' รหัสสินค้าผลลัพธ์
                ("warehouse_id", "INT NULL"),
                ("location_id", "INT NULL"),
                ("pipe_stage", "NVARCHAR(30) NULL"),        '  ประเภท Stage ท่อ (RAW / CUT / ROLL)
                ("output_type", "NVARCHAR(30) NULL"),       ' GOOD / BROKEN
                ("quantity", "DECIMAL(18,2) NULL DEFAULT(0)"),      ' จำนวน
                ("weight_std_kg", "DECIMAL(18,2) NULL DEFAULT(0)"), ' น้ำหนักมาตรฐาน
                ("weight_actual_kg", "DECIMAL(18,2) NULL DEFAULT(0)"), ' น้ำหนักจริง
                ("pipe_joints", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("pipe_broken", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("pipe_defective", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("unit_cost", "DECIMAL(18,4) NULL DEFAULT(0)"),     ' ต้นทุนต่อหน่วย
                ("total_cost", "DECIMAL(18,2) NULL DEFAULT(0)"),    ' รวมต้นทุน
                ("output_remark", "NVARCHAR(300) NULL")                 ' หมายเหตุ
            })
        CreateNew_Columns("tbl_pipe_production_roll_spec",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("production_id", "INT NULL"),
                ("row_no", "INT NULL"),
                ("spec_detail", "NVARCHAR(500) NULL"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })
        CreateNew_Columns("tbl_pipe_production_roll_step",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("production_id", "INT NULL"),
                ("row_no", "INT NULL"),
                ("step_detail", "NVARCHAR(500) NULL"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })
        CreateNew_Columns("tbl_pipe_stock_balance",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("pipe_id", "INT NULL"),
                ("warehouse_id", "INT NULL"),
                ("location_id", "INT NULL"),
                ("pipe_stage", "NVARCHAR(50) NULL"),
                ("quantity_balance", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("weight_balance_std", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("weight_balance_actual", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("updated_at", "DATETIME NULL DEFAULT(GETDATE())")
            })
        CreateNew_Columns("tbl_pipe_stock_movement",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("move_date", "DATETIME NULL DEFAULT(GETDATE())"),
                ("doc_type", "NVARCHAR(50) NULL"),
                ("doc_number", "NVARCHAR(50) NULL"),
                ("pipe_id", "INT NULL"),
                ("warehouse_id", "INT NULL"),
                ("location_id", "INT NULL"),
                ("pipe_stage", "NVARCHAR(50) NULL"),
                ("move_type", "NVARCHAR(20) NULL"),
                ("quantity_in", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("quantity_out", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("weight_in_std", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("weight_in_actual", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("weight_out_std", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("weight_out_actual", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("weight_balance_std_after", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("weight_balance_actual_after", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("reference_id", "INT NULL"),
                ("reference_item_id", "INT NULL"),
                ("balance_after", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("remark", "NVARCHAR(300) NULL"),
                ("created_by", "NVARCHAR(100) NULL"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())")
            })
        CreateNew_Columns("tbl_pipe_stock_adjust_header",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("adjust_number", "NVARCHAR(50) NULL"),
                ("adjust_date", "DATE NULL"),
                ("adjust_type", "NVARCHAR(50) NULL"),           ' ADD / DEDUCT / EXACT
                ("adjust_reason", "NVARCHAR(100) NULL"),
                ("reference_no", "NVARCHAR(100) NULL"),
                ("adjust_status", "NVARCHAR(50) NULL"),         ' DRAFT / POSTED / CANCELLED
                ("adjust_remark", "NVARCHAR(500) NULL"),
                ("created_by", "NVARCHAR(100) NULL"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })
        CreateNew_Columns("tbl_pipe_stock_adjust_item",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("adjust_id", "INT NULL"),
                ("pipe_id", "INT NULL"),
                ("warehouse_id", "INT NULL"),
                ("location_id", "INT NULL"),
                ("pipe_stage", "NVARCHAR(50) NULL"),
                ("quantity_before", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("quantity_adjust", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("quantity_after", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("weight_std_before", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("weight_std_adjust", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("weight_std_after", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("weight_actual_before", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("weight_actual_adjust", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("weight_actual_after", "DECIMAL(18,2) NULL DEFAULT(0)"),
                ("item_remark", "NVARCHAR(300) NULL")
            })

        CreateNew_Columns("tbl_pipe_help",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("help_code", "NVARCHAR(50) NULL"),
                ("help_category", "NVARCHAR(100) NULL"),
                ("help_title", "NVARCHAR(250) NULL"),
                ("help_content", "NVARCHAR(MAX) NULL"),
                ("help_sort", "INT NULL DEFAULT(0)"),
                ("is_active", "BIT NULL DEFAULT(1)"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })
        ' The drops run after the production column lists so the tables exist when they are
        ' checked. On a database built by this module the legacy columns were never created, so
        ' each drop finds nothing and returns quietly.
        DropPipeProductionLegacySourceColumns()
        ' Help content comes last in phase 1 because it writes to the tbl_pipe_help columns added
        ' just above.
        SeedHelpContent()
    End Sub

    Private Sub CreatePipeFactory_Phase2_SalesTables()
        ' The phase 2 sales, quotation, IV, billing, receipt, number-control and print-layout
        ' tables follow the same pattern as phase 1: an identity key only, with columns added in
        ' PipeFactory_Phase2_SalesColumns.
        CreateNew_Table("tbl_pipe_sale_header",
            "CREATE TABLE tbl_pipe_sale_header (sale_id INT IDENTITY(1,1) PRIMARY KEY)"
        )
        CreateNew_Table("tbl_pipe_quotation_header",
        "CREATE TABLE tbl_pipe_quotation_header (quotation_id INT IDENTITY(1,1) PRIMARY KEY)"
    )

        CreateNew_Table("tbl_pipe_quotation_item",
            "CREATE TABLE tbl_pipe_quotation_item (quotation_item_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_sale_item",
            "CREATE TABLE tbl_pipe_sale_item (sale_item_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_iv_header",
            "CREATE TABLE tbl_pipe_iv_header (iv_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_iv_item",
            "CREATE TABLE tbl_pipe_iv_item (iv_item_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_iv_number_control",
            "CREATE TABLE tbl_pipe_iv_number_control (control_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_billing_number_control",
            "CREATE TABLE tbl_pipe_billing_number_control (control_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_receipt_number_control",
            "CREATE TABLE tbl_pipe_receipt_number_control (control_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_billing_header",
            "CREATE TABLE tbl_pipe_billing_header (billing_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_billing_item",
            "CREATE TABLE tbl_pipe_billing_item (billing_item_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_receipt_header",
            "CREATE TABLE tbl_pipe_receipt_header (receipt_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_receipt_item",
            "CREATE TABLE tbl_pipe_receipt_item (receipt_item_id INT IDENTITY(1,1) PRIMARY KEY)"
        )

        CreateNew_Table("tbl_pipe_print_layout",
            "CREATE TABLE tbl_pipe_print_layout (layout_id INT IDENTITY(1,1) PRIMARY KEY)"
        )
    End Sub

    Private Sub PipeFactory_Phase2_SalesColumns()
        ' The column lists come first and the unique indexes after them.
        ' CreateUniqueIndexIfMissing skips silently when its column is absent, so an index placed
        ' before its column would just not be created on that run.
        CreateNew_Columns("tbl_pipe_quotation_header",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("quotation_number", "NVARCHAR(50) NULL"),
                ("quotation_date", "DATE NULL"),
                ("customer_id", "INT NULL"),
                ("customer_order_id", "INT NULL"),
                ("customer_order_number", "NVARCHAR(50) NULL"),
                ("customer_reference_no", "NVARCHAR(100) NULL"),
                ("payment_type", "NVARCHAR(30) NULL"),
                ("payment_status", "NVARCHAR(50) NULL"),
                ("credit_days", "INT NOT NULL DEFAULT(0)"),
                ("due_date", "DATE NULL"),
                ("delivery_address", "NVARCHAR(500) NULL"),
                ("delivery_date", "DATE NULL"),
                ("quotation_status", "NVARCHAR(30) NULL"), ' DRAFT / ORDERED / SALED / CANCELLED
                ("total_before_discount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("discount_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("amount_after_discount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("vat_type", "BIT NOT NULL DEFAULT(0)"),
                ("vat_percent", "DECIMAL(18,2) NOT NULL DEFAULT(7)"),
                ("vat_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("net_total", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("quotation_remark", "NVARCHAR(500) NULL"),
                ("created_by", "NVARCHAR(100) NULL"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        CreateNew_Columns("tbl_pipe_quotation_item",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("quotation_id", "INT NULL"),
                ("pipe_id", "INT NULL"),
                ("item_pipe_grade", "NVARCHAR(100) NULL"),
                ("item_product_name", "NVARCHAR(300) NULL"),
                ("warehouse_id", "INT NULL"),
                ("location_id", "INT NULL"),
                ("quantity", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("weight_actual_kg", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("unit_price", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("discount_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("total_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("item_status", "NVARCHAR(30) NULL"), ' DRAFT / ORDERED / SALED / CANCELLED
                ("item_remark", "NVARCHAR(300) NULL")
            })

        CreateNew_Columns("tbl_pipe_sale_header",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("sale_number", "NVARCHAR(50) NULL"),
                ("sale_date", "DATE NULL"),
                ("customer_id", "INT NULL"),
                ("quotation_id", "INT NULL"),
                ("quotation_number", "NVARCHAR(250) NULL"),
                ("customer_order_id", "INT NULL"),
                ("customer_order_number", "NVARCHAR(50) NULL"),
                ("customer_reference_no", "NVARCHAR(100) NULL"),
                ("payment_type", "NVARCHAR(30) NULL"),
                ("payment_status", "NVARCHAR(50) NULL"),
                ("credit_days", "INT NOT NULL DEFAULT(0)"),
                ("due_date", "DATE NULL"),
                ("delivery_address", "NVARCHAR(500) NULL"),
                ("delivery_date", "DATE NULL"),
                ("sale_status", "NVARCHAR(30) NULL"), ' DRAFT / DELIVER / EDITERTAX / NOTDELIVER / CANCELLED
                ("total_before_discount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("discount_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("amount_after_discount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("vat_type", "BIT NOT NULL DEFAULT(0)"),
                ("vat_percent", "DECIMAL(18,2) NOT NULL DEFAULT(7)"),
                ("vat_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("net_total", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("sale_remark", "NVARCHAR(500) NULL"),
                ("created_by", "NVARCHAR(100) NULL"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        CreateNew_Columns("tbl_pipe_sale_item",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("sale_id", "INT NULL"),
                ("quotation_item_id", "INT NULL"),
                ("customer_order_item_id", "INT NULL"),
                ("pipe_id", "INT NULL"),
                ("item_pipe_grade", "NVARCHAR(100) NULL"),
                ("item_product_name", "NVARCHAR(300) NULL"),
                ("warehouse_id", "INT NULL"),
                ("location_id", "INT NULL"),
                ("quantity", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("weight_std_kg", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("weight_actual_kg", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("unit_price", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("discount_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("total_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("item_status", "NVARCHAR(30) NULL"), ' WAIT / DELIVER / EDITERTAX / NOTDELIVER / CANCELLED
                ("item_remark", "NVARCHAR(300) NULL")
            })
        CreateNew_Columns("tbl_pipe_iv_header",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("iv_number", "NVARCHAR(50) NULL"),
                ("iv_date", "DATE NULL"),
                ("sale_id", "INT NULL"),
                ("sale_number", "NVARCHAR(250) NULL"),
                ("customer_id", "INT NULL"),
                ("customer_reference_no", "NVARCHAR(100) NULL"),
                ("delivery_address", "NVARCHAR(500) NULL"),
                ("payment_type", "NVARCHAR(30) NULL"),
                ("payment_status", "NVARCHAR(50) NULL"),
                ("credit_days", "INT NOT NULL DEFAULT(0)"),
                ("due_date", "DATE NULL"),
                ("iv_status", "NVARCHAR(30) NULL"), ' POST / CANCELLED
                ("total_before_discount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("discount_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("amount_after_discount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("vat_type", "BIT NOT NULL DEFAULT(0)"),
                ("vat_percent", "DECIMAL(18,2) NOT NULL DEFAULT(7)"),
                ("vat_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("net_total", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("iv_remark", "NVARCHAR(500) NULL"),
                ("created_by", "NVARCHAR(100) NULL"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        CreateNew_Columns("tbl_pipe_iv_item",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("iv_id", "INT NULL"),
                ("sale_id", "INT NULL"),
                ("sale_item_id", "INT NULL"),
                ("pipe_id", "INT NULL"),
                ("item_pipe_grade", "NVARCHAR(100) NULL"),
                ("item_product_name", "NVARCHAR(300) NULL"),
                ("warehouse_id", "INT NULL"),
                ("location_id", "INT NULL"),
                ("quantity", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("weight_std_kg", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("weight_actual_kg", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("unit_price", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("discount_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("total_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("item_remark", "NVARCHAR(300) NULL")
            })

        ' period_code is NOT NULL with an empty-string default, and the unique index added later
        ' filters on IS NOT NULL, so it covers every row. Each row therefore needs a distinct
        ' period_code, at most one row can keep the empty default, and NVARCHAR(4) limits a period
        ' to four characters. The billing and receipt control tables below share this layout and
        ' rule.
        CreateNew_Columns("tbl_pipe_iv_number_control",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("period_code", "NVARCHAR(4) NOT NULL DEFAULT(N'')"),
                ("legacy_last_number", "INT NOT NULL DEFAULT(0)"),
                ("high_water_number", "INT NOT NULL DEFAULT(0)"),
                ("digit_count", "INT NOT NULL DEFAULT(4)"),
                ("updated_by", "NVARCHAR(100) NULL"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        CreateNew_Columns("tbl_pipe_billing_number_control",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("period_code", "NVARCHAR(4) NOT NULL DEFAULT(N'')"),
                ("legacy_last_number", "INT NOT NULL DEFAULT(0)"),
                ("high_water_number", "INT NOT NULL DEFAULT(0)"),
                ("digit_count", "INT NOT NULL DEFAULT(4)"),
                ("updated_by", "NVARCHAR(100) NULL"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        CreateNew_Columns("tbl_pipe_receipt_number_control",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("period_code", "NVARCHAR(4) NOT NULL DEFAULT(N'')"),
                ("legacy_last_number", "INT NOT NULL DEFAULT(0)"),
                ("high_water_number", "INT NOT NULL DEFAULT(0)"),
                ("digit_count", "INT NOT NULL DEFAULT(4)"),
                ("updated_by", "NVARCHAR(100) NULL"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        CreateNew_Columns("tbl_pipe_billing_header",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("billing_number", "NVARCHAR(50) NULL"),
                ("billing_date", "DATE NULL"),
                ("customer_id", "INT NULL"),
                ("due_date", "DATE NULL"),
                ("billing_status", "NVARCHAR(30) NULL"),
                ("total_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("billing_remark", "NVARCHAR(500) NULL"),
                ("created_by", "NVARCHAR(100) NULL"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        CreateNew_Columns("tbl_pipe_billing_item",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("billing_id", "INT NULL"),
                ("iv_id", "INT NULL"),
                ("iv_number", "NVARCHAR(50) NULL"),
                ("iv_date", "DATE NULL"),
                ("iv_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("item_remark", "NVARCHAR(300) NULL")
            })

        CreateNew_Columns("tbl_pipe_receipt_header",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("receipt_number", "NVARCHAR(50) NULL"),
                ("receipt_date", "DATE NULL"),
                ("customer_id", "INT NULL"),
                ("billing_id", "INT NULL"),
                ("billing_number", "NVARCHAR(50) NULL"),
                ("payment_method", "NVARCHAR(50) NULL"),
                ("payment_date", "DATE NULL"),
                ("payment_reference", "NVARCHAR(100) NULL"),
                ("received_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("receipt_status", "NVARCHAR(30) NULL"),
                ("receipt_remark", "NVARCHAR(500) NULL"),
                ("created_by", "NVARCHAR(100) NULL"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        CreateNew_Columns("tbl_pipe_receipt_item",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("receipt_id", "INT NULL"),
                ("iv_id", "INT NULL"),
                ("iv_number", "NVARCHAR(50) NULL"),
                ("billing_id", "INT NULL"),
                ("iv_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("paid_amount", "DECIMAL(18,2) NOT NULL DEFAULT(0)"),
                ("item_remark", "NVARCHAR(300) NULL")
            })

        ' report_name and item_name together identify a layout row; SeedPipePrintLayoutRow tests
        ' exactly that pair before inserting. Measurements are DECIMAL(18,2), so the seeded values
        ' keep two decimals.
        CreateNew_Columns("tbl_pipe_print_layout",
            New List(Of (columnName As String, columnDefinition As String)) From {
                ("report_name", "NVARCHAR(100) NOT NULL DEFAULT(N'')"),
                ("item_name", "NVARCHAR(100) NOT NULL DEFAULT(N'')"),
                ("sort_order", "INT NOT NULL DEFAULT(0)"),
                ("location_x_mm", "DECIMAL(18,2) NULL"),
                ("location_y_mm", "DECIMAL(18,2) NULL"),
                ("width_mm", "DECIMAL(18,2) NULL"),
                ("height_mm", "DECIMAL(18,2) NULL"),
                ("page_header_height_mm", "DECIMAL(18,2) NULL"),
                ("report_header_height_mm", "DECIMAL(18,2) NULL"),
                ("font_size", "DECIMAL(18,2) NULL"),
                ("is_active", "BIT NOT NULL DEFAULT(1)"),
                ("layout_description", "NVARCHAR(500) NULL"),
                ("remark", "NVARCHAR(300) NULL"),
                ("created_at", "DATETIME NULL DEFAULT(GETDATE())"),
                ("updated_at", "DATETIME NULL")
            })

        ' Document numbers may be NULL on any number of rows because of the filter, but once set
        ' they must be unique within their own table. Saving a repeated number then fails at the
        ' database.
        CreateUniqueIndexIfMissing("tbl_pipe_quotation_header", "UX_tbl_pipe_quotation_header_quotation_number", "quotation_number")
        CreateUniqueIndexIfMissing("tbl_pipe_sale_header", "UX_tbl_pipe_sale_header_sale_number", "sale_number")
        CreateUniqueIndexIfMissing("tbl_pipe_iv_header", "UX_tbl_pipe_iv_header_iv_number", "iv_number")
        CreateUniqueIndexIfMissing("tbl_pipe_iv_number_control", "UX_tbl_pipe_iv_number_control_period", "period_code")
        CreateUniqueIndexIfMissing("tbl_pipe_billing_number_control", "UX_tbl_pipe_billing_number_control_period", "period_code")
        CreateUniqueIndexIfMissing("tbl_pipe_receipt_number_control", "UX_tbl_pipe_receipt_number_control_period", "period_code")
        CreateUniqueIndexIfMissing("tbl_pipe_billing_header", "UX_tbl_pipe_billing_header_billing_number", "billing_number")
        CreateUniqueIndexIfMissing("tbl_pipe_receipt_header", "UX_tbl_pipe_receipt_header_receipt_number", "receipt_number")
        ' Layout rows are seeded only after tbl_pipe_print_layout has all its columns, which the
        ' guard on layout_description checks.
        SeedPipePrintLayout()
    End Sub

    ''' <summary>
    ''' Inserts default positions for the Print_preview_Invoice and Print_preview_Receipet reports,
    ''' one row per report and item pair. Pairs that already exist are left alone. A single Try
    ''' covers every row, so an exception stops the remaining rows and is reported once.
    ''' </summary>
    Private Sub SeedPipePrintLayout()
        Try
            If Not TableExists("tbl_pipe_print_layout") Then Exit Sub
            If Not ColumnExists("tbl_pipe_print_layout", "layout_description") Then Exit Sub

            ' After sortOrder the arguments are x, y, width, height, page header height, report
            ' header height, font size and description, and empty strings become NULL. Here 45
            ' goes into page_header_height_mm and every other measurement is NULL.
            SeedPipePrintLayoutRow("Print_preview_Invoice", "pageHeaderSection1", 1, "", "", "", "", "45", "", "", "ความสูงพื้นที่หัวกระดาษ")
            ' ReportHeaderSection1 uses the same page-header slot, so its 35 is stored in
            ' page_header_height_mm, not report_header_height_mm.
            SeedPipePrintLayoutRow("Print_preview_Invoice", "ReportHeaderSection1", 2, "", "", "", "", "35", "", "", "เลื่อนข้อมูลหัวบิลจากหัวกระดาษ")
            ' The detail row is the only invoice row that fills the report_header_height_mm slot,
            ' with 45.
            SeedPipePrintLayoutRow("Print_preview_Invoice", "detail", 3, "", "", "", "", "", "45", "", "ความสูงพื้นที่หัวบิลก่อนตาราง")
            ' The footer's 45 sits in the height slot, so it is stored as height_mm.
            SeedPipePrintLayoutRow("Print_preview_Invoice", "pageFooterSection1", 4, "", "", "", "45", "", "", "", "พื้นที่ยอดรวมท้ายกระดาษ")
            ' Field rows carry x, y, width and height in millimetres. Example: the customer name
            ' sits at x 7.81, y 6.97, is 92 wide and 5 high. The font-size slot is empty in every
            ' row, so font_size is always seeded as NULL.
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_customer_name", 5, "7.81", "6.97", "92", "5", "", "", "", "ชื่อลูกค้า")
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_customer_address", 6, "7.81", "12.97", "92", "5", "", "", "", "ที่อยู่ลูกค้า")
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_customer_address2", 7, "7.81", "15.97", "92", "5", "", "", "", "ที่อยู่ลูกค้าบรรทัด 2")
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_customer_taxid", 8, "7.8", "18.97", "92", "5", "", "", "", "เลขประจำตัวผู้เสียภาษี")
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_iv_number", 9, "155", "0", "40.15", "6", "", "", "", "เลขที่ใบแจ้งหนี้")
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_iv_date", 10, "155", "11.01", "40.15", "6", "", "", "", "วันที่เอกสาร")
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_payment_type", 11, "155", "17.01", "40.15", "6", "", "", "", "ประเภทชำระเงิน")
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_customer_reference_no", 12, "155", "26", "40.15", "6", "", "", "", "เลขอ้างอิงลูกค้า")
            ' Table-cell items have no x or y, only width and a shared height of 7.58, so
            ' location_x_mm and location_y_mm stay NULL for them.
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_pipe_code", 13, "", "", "20.37", "7.58", "", "", "", "รหัสสินค้าในตาราง")
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_pipe_name", 14, "", "", "80.43", "7.58", "", "", "", "ชื่อสินค้าในตาราง")
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_quantity", 15, "", "", "24.34", "7.58", "", "", "", "จำนวนสินค้าในตาราง")
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_weight_actual_kg", 16, "", "", "25.56", "7.58", "", "", "", "น้ำหนักจริงในตาราง")
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_unit_price", 17, "", "", "24.5", "7.58", "", "", "", "ราคาต่อหน่วยในตาราง")
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_total_amount", 18, "", "", "24.5", "7.58", "", "", "", "ยอดเงินในตาราง")
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_total_price", 19, "164.55", "4", "35.15", "6", "", "", "", "ยอดก่อนภาษี")
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_vat_amount", 20, "164.55", "10", "35.15", "6", "", "", "", "ยอดภาษี")
            SeedPipePrintLayoutRow("Print_preview_Invoice", "txt_grand_total", 21, "164.55", "16", "35.15", "6", "", "", "", "ยอดสุทธิ")

            ' The receipt rows use the report name spelled Print_preview_Receipet. report_name is
            ' matched as exact text, so any lookup has to use the same spelling.
            SeedPipePrintLayoutRow("Print_preview_Receipet", "pageHeaderSection1", 1, "", "", "", "", "45", "", "", "ความสูงพื้นที่หัวกระดาษ")
            SeedPipePrintLayoutRow("Print_preview_Receipet", "ReportHeaderSection1", 2, "", "", "", "", "5", "", "", "เลื่อนข้อมูลหัวบิลจากหัวกระดาษ")
            SeedPipePrintLayoutRow("Print_preview_Receipet", "detail", 3, "", "", "", "", "", "30", "", "ความสูงพื้นที่หัวบิลก่อนตาราง")
            SeedPipePrintLayoutRow("Print_preview_Receipet", "pageFooterSection1", 4, "", "", "", "31", "", "", "", "พื้นที่ยอดรวมท้ายกระดาษ")
            SeedPipePrintLayoutRow("Print_preview_Receipet", "txt_customer_name", 5, "10", "1", "100", "5", "", "", "", "ชื่อลูกค้า")
            SeedPipePrintLayoutRow("Print_preview_Receipet", "txt_customer_address", 6, "10", "7", "100", "5", "", "", "", "ที่อยู่ลูกค้า")
            SeedPipePrintLayoutRow("Print_preview_Receipet", "txt_customer_address2", 7, "10", "10", "100", "5", "", "", "", "ที่อยู่ลูกค้าบรรทัด 2")
            SeedPipePrintLayoutRow("Print_preview_Receipet", "txt_customer_taxid", 8, "10", "13", "100", "5", "", "", "", "เลขประจำตัวผู้เสียภาษี")
            SeedPipePrintLayoutRow("Print_preview_Receipet", "txt_receipt_number", 9, "144.52", "0", "40.15", "6", "", "", "", "เลขที่ใบเสร็จ")
            SeedPipePrintLayoutRow("Print_preview_Receipet", "txt_receipt_date", 10, "144.52", "6.47", "40.15", "6", "", "", "", "วันที่ใบเสร็จ")
            SeedPipePrintLayoutRow("Print_preview_Receipet", "txt_payment_method", 11, "144.52", "13.47", "40.15", "6", "", "", "", "วิธีรับชำระ")
            SeedPipePrintLayoutRow("Print_preview_Receipet", "txt_iv_number", 12, "", "", "61.54", "9", "", "", "", "เลขที่ใบแจ้งหนี้ในตาราง")
            SeedPipePrintLayoutRow("Print_preview_Receipet", "txt_iv_date", 13, "", "", "45.18", "9", "", "", "", "วันที่ใบแจ้งหนี้ในตาราง")
            SeedPipePrintLayoutRow("Print_preview_Receipet", "txt_total_amount", 14, "", "", "45.47", "9", "", "", "", "ยอดเงินในตาราง")
            ' The grand total and its text form share y 10 but differ in x (144.52 and 10) and
            ' width (45.47 and 130.01), which places them side by side.
            SeedPipePrintLayoutRow("Print_preview_Receipet", "txt_grand_total_amount", 15, "144.52", "10", "45.47", "6", "", "", "", "ยอดรับชำระรวม")
            SeedPipePrintLayoutRow("Print_preview_Receipet", "txt_grand_total_text_thai", 16, "10", "10", "130.01", "6", "", "", "", "ยอดเงินตัวอักษร")
        Catch ex As Exception
            msg_error("Seed ตั้งค่าตำแหน่งพิมพ์ผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one layout row unless the report_name and item_name pair already exists. An existing
    ''' row is never updated, so positions changed later in the database survive reruns, and
    ''' changing a number here affects only databases that lack that row. is_active is set to 1 and
    ''' remark to an empty string.
    ''' </summary>
    Private Sub SeedPipePrintLayoutRow(ByVal reportName As String,
                                       ByVal itemName As String,
                                       ByVal sortOrder As Integer,
                                       ByVal locationX As String,
                                       ByVal locationY As String,
                                       ByVal widthMm As String,
                                       ByVal heightMm As String,
                                       ByVal pageHeaderHeight As String,
                                       ByVal reportHeaderHeight As String,
                                       ByVal fontSize As String,
                                       ByVal layoutDescription As String)
        ' The IF NOT EXISTS check and the INSERT travel in one batch. Measurement values go
        ' through SqlNullableNumber and are placed without quotes, so they must already be numeric
        ' text.
        Sql = "
            IF NOT EXISTS (
                SELECT 1
                FROM tbl_pipe_print_layout
                WHERE report_name = N'" & SqlText(reportName) & "'
                  AND item_name = N'" & SqlText(itemName) & "'
            )
            BEGIN
                INSERT INTO tbl_pipe_print_layout
                (
                    report_name,
                    item_name,
                    sort_order,
                    location_x_mm,
                    location_y_mm,
                    width_mm,
                    height_mm,
                    page_header_height_mm,
                    report_header_height_mm,
                    font_size,
                    is_active,
                    layout_description,
                    remark,
                    created_at
                )
                VALUES
                (
                    N'" & SqlText(reportName) & "',
                    N'" & SqlText(itemName) & "',
                    " & sortOrder.ToString() & ",
                    " & SqlNullableNumber(locationX) & ",
                    " & SqlNullableNumber(locationY) & ",
                    " & SqlNullableNumber(widthMm) & ",
                    " & SqlNullableNumber(heightMm) & ",
                    " & SqlNullableNumber(pageHeaderHeight) & ",
                    " & SqlNullableNumber(reportHeaderHeight) & ",
                    " & SqlNullableNumber(fontSize) & ",
                    1,
                    N'" & SqlText(layoutDescription) & "',
                    N'',
                    GETDATE()
                )
            END
        "
        ' A failure here propagates to SeedPipePrintLayout, which reports it and skips the rows
        ' after it.
        cmd_excuteNonquery()
    End Sub

    ''' <summary>
    ''' Turns a measurement string into a SQL numeric literal. Blank or whitespace gives NULL, and
    ''' commas become dots, so 7,81 turns into 7.81. The result is not quoted, and any other text
    ''' passes through unchanged.
    ''' </summary>
    Private Function SqlNullableNumber(ByVal value As String) As String
        If String.IsNullOrWhiteSpace(value) Then Return "NULL"
        Return value.Replace(",", ".")
    End Function

    ''' <summary>
    ''' Seeds four product types by code. Existing codes are only given a short name when theirs is
    ''' empty. ROLL gets the short name RM rather than its own code, and FIN passes False for
    ''' isActive, so it is created inactive.
    ''' </summary>
    Private Sub SeedPipeType()
        SeedPipeTypeRow("RAW", "RAW", "ท่อวัตถุดิบ", "ท่อเหล็กที่ยังไม่ผ่านการตัดแบ่ง", 1)
        SeedPipeTypeRow("CUT", "CUT", "ท่อที่ตัด", "ท่อที่ผ่านกระบวนการตัดแบ่งแล้ว", 2)
        SeedPipeTypeRow("ROLL", "RM", "ท่อที่ลดขนาด", "ท่อที่ผ่านกระบวนการรีดลดขนาดแล้ว", 3)
        SeedPipeTypeRow("FIN", "FIN", "ท่อพร้อมขาย", "สินค้าพร้อมขายหรือพร้อมส่งมอบ", 4, False)

    End Sub

    ''' <summary>
    ''' The warehouse must come before the location, because the location row needs a warehouse ID.
    ''' Category, machine and mold do not depend on each other.
    ''' </summary>
    Private Sub SeedPipeMasterData()
        SeedPipeWarehouse()
        SeedPipeLocation()
        SeedPipeCategory()
        SeedPipeMachine()
        SeedPipeMold()
    End Sub

    ''' <summary>
    ''' Seeds WH-01 only when tbl_pipe_warehouse is completely empty. Once any warehouse exists
    ''' nothing is added, even if no row carries the code WH-01.
    ''' </summary>
    Private Sub SeedPipeWarehouse()
        Try
            If Not TableExists("tbl_pipe_warehouse") Then Exit Sub
            If Not ColumnExists("tbl_pipe_warehouse", "warehouse_code") Then Exit Sub

            ' Counts every row, active or not, so an inactive warehouse also blocks the seed.
            Sql = "SELECT COUNT(*) FROM tbl_pipe_warehouse"
            If CInt(cmd_excuteScalar()) > 0 Then Exit Sub

            Sql = "
                INSERT INTO tbl_pipe_warehouse
                (
                    warehouse_code,
                    warehouse_name,
                    warehouse_remark,
                    is_active
                )
                VALUES
                (
                    N'WH-01',
                    N'คลังหลัก',
                    N'คลังมาตรฐานสำหรับเริ่มต้นระบบ ใช้เป็นพื้นที่รับเข้า จัดเก็บ และเบิกสินค้าในกรณีที่ยังไม่ได้แยกคลังย่อยตามหน้างานจริง',
                    1
                )
            "
            cmd_excuteNonquery()
        Catch ex As Exception
            msg_error("Seed คลังสินค้าเริ่มต้นผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same empty-table rule. The single LOC-A row is tied to the warehouse returned by
    ''' GetDefaultPipeWarehouseID.
    ''' </summary>
    Private Sub SeedPipeLocation()
        Try
            If Not TableExists("tbl_pipe_location") Then Exit Sub
            If Not ColumnExists("tbl_pipe_location", "location_code") Then Exit Sub

            Sql = "SELECT COUNT(*) FROM tbl_pipe_location"
            If CInt(cmd_excuteScalar()) > 0 Then Exit Sub

            Dim warehouseID As Integer = GetDefaultPipeWarehouseID()
            ' With no warehouse at all, the location is skipped without a message, which in turn
            ' makes SeedPipeProduct skip every product.
            If warehouseID <= 0 Then Exit Sub

            Sql = "
                INSERT INTO tbl_pipe_location
                (
                    warehouse_id,
                    location_code,
                    location_name,
                    location_remark,
                    is_active
                )
                VALUES
                (
                    " & warehouseID & ",
                    N'LOC-A',
                    N'โซนA',
                    N'ตำแหน่งจัดเก็บเริ่มต้นภายในคลังหลัก เหมาะสำหรับใช้รับเข้าสินค้าในช่วงเริ่มระบบก่อนแยกตำแหน่งจัดเก็บตามพื้นที่จริง',
                    1
                )
            "
            cmd_excuteNonquery()
        Catch ex As Exception
            msg_error("Seed สถานที่เก็บเริ่มต้นผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Prefers the lowest-ID row coded WH-01, then the lowest-ID warehouse of any code, and
    ''' otherwise returns 0. Example: with warehouses 3 (WH-02) and 5 (WH-01) it returns 5; with
    ''' only 3 present it returns 3.
    ''' </summary>
    Private Function GetDefaultPipeWarehouseID() As Integer
        If Not TableExists("tbl_pipe_warehouse") Then Return 0

        Sql = "SELECT TOP (1) warehouse_id FROM tbl_pipe_warehouse WHERE warehouse_code = N'WH-01' ORDER BY warehouse_id"
        Dim value As Object = cmd_excuteScalar()
        ' A missing row gives Nothing and a NULL gives DBNull, and both fall through to the next
        ' query instead of reaching CInt.
        If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso IsNumeric(value.ToString) Then Return CInt(value)

        Sql = "SELECT TOP (1) warehouse_id FROM tbl_pipe_warehouse ORDER BY warehouse_id"
        value = cmd_excuteScalar()
        If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso IsNumeric(value.ToString) Then Return CInt(value)

        Return 0
    End Function

    ''' <summary>
    ''' Seeds CAT-01 only into an empty category table. SeedPipeProduct later takes the lowest
    ''' category_id, which on a fresh database is this row.
    ''' </summary>
    Private Sub SeedPipeCategory()
        Try
            If Not TableExists("tbl_pipe_category") Then Exit Sub
            If Not ColumnExists("tbl_pipe_category", "category_code") Then Exit Sub

            Sql = "SELECT COUNT(*) FROM tbl_pipe_category"
            If CInt(cmd_excuteScalar()) > 0 Then Exit Sub

            Sql = "
                INSERT INTO tbl_pipe_category
                (
                    category_code,
                    category_name,
                    category_remark,
                    is_active
                )
                VALUES
                (
                    N'CAT-01',
                    N'ท่อเหล็ก',
                    N'หมวดหมู่เริ่มต้นสำหรับสินค้าในกลุ่มท่อเหล็ก ใช้เป็นค่าพื้นฐานในการสร้างรายการสินค้าใหม่ก่อนแยกหมวดย่อยตามมาตรฐานโรงงาน',
                    1
                )
            "
            cmd_excuteNonquery()
        Catch ex As Exception
            msg_error("Seed หมวดหมู่สินค้าเริ่มต้นผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Inserts two machines in one multi-row INSERT, and only when the table is empty. MCH-01 is
    ''' written first, so it gets the lower identity and is what GetDefaultPipeMachineID returns.
    ''' </summary>
    Private Sub SeedPipeMachine()
        Try
            If Not TableExists("tbl_pipe_machine") Then Exit Sub
            If Not ColumnExists("tbl_pipe_machine", "machine_code") Then Exit Sub

            Sql = "SELECT COUNT(*) FROM tbl_pipe_machine"
            If CInt(cmd_excuteScalar()) > 0 Then Exit Sub

            Sql = "
                INSERT INTO tbl_pipe_machine
                (
                    machine_code,
                    machine_name,
                    machine_type,
                    machine_remark,
                    is_active
                )
                VALUES
                (
                    N'MCH-01',
                    N'เครื่องตัด',
                    N'งานตัด',
                    N'เครื่องจักรเริ่มต้นสำหรับงานตัดท่อ ใช้เป็นข้อมูลตั้งต้นของ routing สินค้ากลุ่มตัด และสามารถแก้ไขหรือเพิ่มเครื่องจริงภายหลังได้ตามหน้างาน',
                    1
                ),
                (
                    N'MCH-02',
                    N'เครื่องรีด',
                    N'งานรีด',
                    N'เครื่องจักรเริ่มต้นสำหรับงานรีดลดขนาดท่อ ใช้เป็นข้อมูลตั้งต้นของ routing สินค้ากลุ่มรีด และสามารถแก้ไขหรือเพิ่มเครื่องจริงภายหลังได้ตามหน้างาน',
                    1
                )
            "
            cmd_excuteNonquery()
        Catch ex As Exception
            msg_error("Seed เครื่องจักรเริ่มต้นผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Seeds two molds in one statement, under the same empty-table rule. MLD-01 gets the lower ID
    ''' and becomes the default mold for seeded routings.
    ''' </summary>
    Private Sub SeedPipeMold()
        Try
            If Not TableExists("tbl_pipe_mold") Then Exit Sub
            If Not ColumnExists("tbl_pipe_mold", "mold_code") Then Exit Sub

            Sql = "SELECT COUNT(*) FROM tbl_pipe_mold"
            If CInt(cmd_excuteScalar()) > 0 Then Exit Sub

            Sql = "
                INSERT INTO tbl_pipe_mold
                (
                    mold_code,
                    mold_name,
                    mold_type,
                    mold_size,
                    mold_remark,
                    is_active
                )
                VALUES
                (
                    N'MLD-01',
                    N'พิมพ์ตัด',
                    N'งานตัด',
                    N'มาตรฐาน',
                    N'แม่พิมพ์หรือเครื่องมือเริ่มต้นสำหรับงานตัดท่อ ใช้เป็นข้อมูลตั้งต้นของ routing และสามารถปรับเป็นขนาดหรือเครื่องมือจริงได้ภายหลัง',
                    1
                ),
                (
                    N'MLD-02',
                    N'พิมพ์รีด',
                    N'งานรีด',
                    N'มาตรฐาน',
                    N'แม่พิมพ์หรือเครื่องมือเริ่มต้นสำหรับงานรีดลดขนาดท่อ ใช้เป็นข้อมูลตั้งต้นของ routing และสามารถปรับเป็นขนาดหรือเครื่องมือจริงได้ภายหลัง',
                    1
                )
            "
            cmd_excuteNonquery()
        Catch ex As Exception
            msg_error("Seed แม่พิมพ์เริ่มต้นผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Seeds three sample products into an empty product table, one each of the RAW, CUT and ROLL
    ''' types, then adds routing rows for the cut and roll items. A partial earlier seed that left
    ''' any product row blocks the whole method, including the routings.
    ''' </summary>
    Private Sub SeedPipeProduct()
        Try
            If Not TableExists("tbl_pipe_product") Then Exit Sub
            If Not ColumnExists("tbl_pipe_product", "pipe_code") Then Exit Sub

            Sql = "SELECT COUNT(*) FROM tbl_pipe_product"
            If CInt(cmd_excuteScalar()) > 0 Then Exit Sub

            ' Each default ID is the lowest in its table. On a fresh database these are CAT-01,
            ' LOC-A, MCH-01 and MLD-01 from the master seeding.
            Dim categoryID As Integer = GetDefaultPipeCategoryID()
            Dim locationID As Integer = GetDefaultPipeLocationID()
            Dim machineID As Integer = GetDefaultPipeMachineID()
            Dim moldID As Integer = GetDefaultPipeMoldID()

            ' Without a category or a location nothing is inserted. Machine and mold only control
            ' the routing step further down.
            If categoryID <= 0 OrElse locationID <= 0 Then Exit Sub

            ' A type ID of 0, meaning the code is missing, makes SeedPipeProductRow skip that
            ' product and return 0, and that 0 then skips its routing too.
            Dim rawTypeID As Integer = GetPipeTypeIDByCode("RAW")
            Dim cutTypeID As Integer = GetPipeTypeIDByCode("CUT")
            Dim rollTypeID As Integer = GetPipeTypeIDByCode("ROLL")

            ' After name, size and grade come thickness 2, length 6000, standard weight 18 kg, the
            ' unit, the remark, joints, broken and defective all 0, cost 450 and sale price 520.
            ' The tolerance takes the default (+/-)0.5.
            Dim rawID As Integer = SeedPipeProductRow(
                rawTypeID, categoryID, locationID,
                "PIPE-0001", "ท่อวัตถุดิบ 2นิ้วx6ม.", "2นิ้วx6ม.", "SS400",
                2, 6000, 18, "เส้น",
                "ท่อวัตถุดิบมาตรฐานสำหรับเริ่มต้นระบบ ใช้เป็นตัวอย่างสินค้าต้นทางก่อนผ่านกระบวนการตัดหรือรีดลดขนาด",
                0, 0, 0, 450, 520)

            Dim cutID As Integer = SeedPipeProductRow(
                cutTypeID, categoryID, locationID,
                "PIPE-0002", "ท่อตัด 2นิ้วx3ม.", "2นิ้วx3ม.", "SS400",
                2, 3000, 9, "เส้น",
                "ท่อที่ผ่านกระบวนการตัดแบ่งแล้ว ใช้เป็นตัวอย่างรายการปลายทางจากงานตัดท่อ",
                0, 0, 0, 230, 280)

            Dim rollID As Integer = SeedPipeProductRow(
                rollTypeID, categoryID, locationID,
                "PIPE-0003", "ท่อรีด 1.5นิ้วx6ม.", "1.5นิ้วx6ม.", "SS400",
                1.8D, 6000, 14, "เส้น",
                "ท่อที่ผ่านกระบวนการรีดลดขนาดแล้ว ใช้เป็นตัวอย่างรายการหลังแปรรูปจากท่อขนาดใหญ่ไปเป็นขนาดเล็กลง",
                0, 0, 0, 420, 500)

            ' Both routings receive the same machine and mold IDs, the lowest in their tables,
            ' with step_no 1.
            If machineID > 0 AndAlso moldID > 0 Then

                ' A cutID of 0 from a failed or skipped insert makes SeedPipeProductRouting return
                ' at its first guard.
                SeedPipeProductRouting(cutID, cutTypeID, "CUT", "ท่อที่ตัด", machineID, moldID, 1, "routing เริ่มต้นสำหรับสินค้าประเภทท่อที่ตัด")
                SeedPipeProductRouting(rollID, rollTypeID, "ROLL", "ท่อที่ลดขนาด", machineID, moldID, 1, "routing เริ่มต้นสำหรับสินค้าประเภทท่อที่ลดขนาด")
            End If

        Catch ex As Exception
            msg_error("Seed สินค้าเริ่มต้นผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one product through parameters and returns its new ID, or 0 when typeID is not
    ''' positive or no ID comes back. The returned ID is what links the seeded routing rows to the
    ''' product.
    ''' </summary>
    Private Function SeedPipeProductRow(ByVal typeID As Integer,
                                        ByVal categoryID As Integer,
                                        ByVal locationID As Integer,
                                        ByVal pipeCode As String,
                                        ByVal pipeName As String,
                                        ByVal pipeSize As String,
                                        ByVal pipeGrade As String,
                                        ByVal pipeThickness As Decimal,
                                        ByVal pipeLength As Decimal,
                                        ByVal pipeWeightStdKg As Decimal,
                                        ByVal pipeUnit As String,
                                        ByVal pipeRemark As String,
                                        ByVal pipeJoints As Decimal,
                                        ByVal pipeBroken As Decimal,
                                        ByVal pipeDefective As Decimal,
                                        ByVal priceCost As Decimal,
                                        ByVal priceSale As Decimal,
                                        Optional ByVal pipeTolerance As String = "(+/-)0.5") As Integer
        ' Returning 0 before any SQL runs means a missing type never produces a product with an
        ' invalid type_id.
        If typeID <= 0 Then Return 0

        connect()
        ' SCOPE_IDENTITY in the same batch returns the identity created by this INSERT, unaffected
        ' by inserts made by triggers or by other sessions. CAST makes it an INT.
        Sql = "
            INSERT INTO tbl_pipe_product
            (
                type_id,
                category_id,
                location_id,
                pipe_code,
                pipe_name,
                pipe_size,
                pipe_grade,
                pipe_thickness,
                pipe_length,
                pipe_weight_std_kg,
                pipe_weight_actual_kg,
                pipe_tolerance,
                pipe_unit,
                pipe_remark,
                pipe_joints,
                pipe_broken,
                pipe_defective,
                price_cos,
                price_sale,
                is_active
            )
            VALUES
            (
                @type_id,
                @category_id,
                @location_id,
                @pipe_code,
                @pipe_name,
                @pipe_size,
                @pipe_grade,
                @pipe_thickness,
                @pipe_length,
                @pipe_weight_std_kg,
                @pipe_weight_actual_kg,
                @pipe_tolerance,
                @pipe_unit,
                @pipe_remark,
                @pipe_joints,
                @pipe_broken,
                @pipe_defective,
                @price_cos,
                @price_sale,
                1
            );
            SELECT CAST(SCOPE_IDENTITY() AS INT);
        "
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@type_id", typeID)
        cmd.Parameters.AddWithValue("@category_id", categoryID)
        cmd.Parameters.AddWithValue("@location_id", locationID)
        cmd.Parameters.AddWithValue("@pipe_code", pipeCode)
        cmd.Parameters.AddWithValue("@pipe_name", pipeName)
        cmd.Parameters.AddWithValue("@pipe_size", pipeSize)
        cmd.Parameters.AddWithValue("@pipe_grade", pipeGrade)
        cmd.Parameters.AddWithValue("@pipe_thickness", pipeThickness)
        cmd.Parameters.AddWithValue("@pipe_length", pipeLength)
        cmd.Parameters.AddWithValue("@pipe_weight_std_kg", pipeWeightStdKg)
        ' The actual weight is seeded with the same value as the standard weight, so both start
        ' equal, for example 18 and 18 for PIPE-0001.
        cmd.Parameters.AddWithValue("@pipe_weight_actual_kg", pipeWeightStdKg)
        cmd.Parameters.AddWithValue("@pipe_tolerance", pipeTolerance)
        cmd.Parameters.AddWithValue("@pipe_unit", pipeUnit)
        cmd.Parameters.AddWithValue("@pipe_remark", pipeRemark)
        cmd.Parameters.AddWithValue("@pipe_joints", pipeJoints)
        cmd.Parameters.AddWithValue("@pipe_broken", pipeBroken)
        cmd.Parameters.AddWithValue("@pipe_defective", pipeDefective)
        cmd.Parameters.AddWithValue("@price_cos", priceCost)
        cmd.Parameters.AddWithValue("@price_sale", priceSale)
        ' ExecuteScalar reads the first column of the first row of the first result set. That set
        ' comes from the trailing SELECT after the INSERT, because a plain INSERT returns no rows.
        Dim value As Object = cmd.ExecuteScalar()
        If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso IsNumeric(value.ToString) Then
            Return CInt(value)
        End If
        ' A 0 here also makes the caller skip any routing for this product.
        Return 0
    End Function

    ''' <summary>
    ''' Inserts one routing row with its values concatenated into the SQL; the text values are
    ''' escaped by doubling apostrophes. process_type receives the type name, and process_type_code
    ''' receives the type code.
    ''' </summary>
    Private Sub SeedPipeProductRouting(ByVal pipeID As Integer,
                                       ByVal typeID As Integer,
                                       ByVal typeCode As String,
                                       ByVal typeName As String,
                                       ByVal machineID As Integer,
                                       ByVal moldID As Integer,
                                       ByVal stepNo As Integer,
                                       ByVal routingRemark As String)
        ' Any ID that is zero or negative skips the insert. This is how a failed product insert or
        ' a missing machine or mold quietly suppresses the routing.
        If pipeID <= 0 OrElse typeID <= 0 OrElse machineID <= 0 OrElse moldID <= 0 Then Exit Sub
        If Not TableExists("tbl_pipe_product_routing") Then Exit Sub
        If Not ColumnExists("tbl_pipe_product_routing", "pipe_id") Then Exit Sub

        Sql = "
            INSERT INTO tbl_pipe_product_routing
            (
                pipe_id,
                process_type,
                process_type_id,
                process_type_code,
                machine_id,
                mold_id,
                step_no,
                routing_remark,
                is_active
            )
            VALUES
            (
                " & pipeID & ",
                N'" & typeName.Replace("'", "''") & "',
                " & typeID & ",
                N'" & typeCode.Replace("'", "''") & "',
                " & machineID & ",
                " & moldID & ",
                " & stepNo & ",
                N'" & routingRemark.Replace("'", "''") & "',
                1
            )
        "
        cmd_excuteNonquery()
    End Sub

    ''' <summary>
    ''' Returns the lowest type_id for the given code, or 0 when the table, the column or the code
    ''' is missing.
    ''' </summary>
    Private Function GetPipeTypeIDByCode(ByVal typeCode As String) As Integer
        If Not TableExists("tbl_pipe_type") Then Return 0
        If Not ColumnExists("tbl_pipe_type", "type_code") Then Return 0

        Sql = "SELECT TOP (1) type_id FROM tbl_pipe_type WHERE type_code = N'" & typeCode.Replace("'", "''") & "' ORDER BY type_id"
        Return ConvertScalarToInteger(cmd_excuteScalar())
    End Function

    ''' <summary>
    ''' Returns the lowest category_id, or 0 when the table is missing or empty, since an empty
    ''' result arrives as Nothing.
    ''' </summary>
    Private Function GetDefaultPipeCategoryID() As Integer
        If Not TableExists("tbl_pipe_category") Then Return 0

        Sql = "SELECT TOP (1) category_id FROM tbl_pipe_category ORDER BY category_id"
        Return ConvertScalarToInteger(cmd_excuteScalar())
    End Function

    Private Function GetDefaultPipeLocationID() As Integer
        If Not TableExists("tbl_pipe_location") Then Return 0

        Sql = "SELECT TOP (1) location_id FROM tbl_pipe_location ORDER BY location_id"
        Return ConvertScalarToInteger(cmd_excuteScalar())
    End Function

    Private Function GetDefaultPipeMachineID() As Integer
        If Not TableExists("tbl_pipe_machine") Then Return 0

        Sql = "SELECT TOP (1) machine_id FROM tbl_pipe_machine ORDER BY machine_id"
        Return ConvertScalarToInteger(cmd_excuteScalar())
    End Function

    Private Function GetDefaultPipeMoldID() As Integer
        If Not TableExists("tbl_pipe_mold") Then Return 0

        Sql = "SELECT TOP (1) mold_id FROM tbl_pipe_mold ORDER BY mold_id"
        Return ConvertScalarToInteger(cmd_excuteScalar())
    End Function

    ''' <summary>
    ''' Maps a scalar result to an Integer. Nothing (no row), DBNull and non-numeric text all give
    ''' 0, so callers can treat any value of 0 or below as not found.
    ''' </summary>
    Private Function ConvertScalarToInteger(ByVal value As Object) As Integer
        If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso IsNumeric(value.ToString) Then
            Return CInt(value)
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Seeds one internal supplier, SPL-01, only when tbl_pipe_supplier is empty. Tax ID, phone,
    ''' email and line ID are stored as empty strings rather than NULL, and credit day and credit
    ''' limit as 0.
    ''' </summary>
    Private Sub SeedPipeSupplier()
        Try
            If Not TableExists("tbl_pipe_supplier") Then Exit Sub
            If Not ColumnExists("tbl_pipe_supplier", "supplier_code") Then Exit Sub

            Sql = "SELECT COUNT(*) FROM tbl_pipe_supplier"
            If CInt(cmd_excuteScalar()) > 0 Then Exit Sub

            Sql = "
                INSERT INTO tbl_pipe_supplier
                (
                    supplier_code,
                    supplier_name,
                    supplier_short_name,
                    supplier_contact,
                    supplier_taxid,
                    supplier_branch,
                    supplier_address,
                    supplier_phone,
                    supplier_email,
                    supplier_lineid,
                    credit_day,
                    credit_limit,
                    supplier_remark,
                    is_active
                )
                VALUES
                (
                    N'SPL-01',
                    N'ภายในโรงงาน',
                    N'โรงงาน',
                    N'ฝ่ายผลิต',
                    N'',
                    N'สำนักงานใหญ่',
                    N'ใช้เป็นผู้เกี่ยวข้องภายในโรงงานสำหรับบิลรับเข้าที่ไม่ได้เกิดจากการซื้อสินค้า เช่น รับจากการผลิต รับยอดยกมา รับคืน หรือรับโอนระหว่างคลัง',
                    N'',
                    N'',
                    N'',
                    0,
                    0,
                    N'ข้อมูลเริ่มต้นสำหรับเลือกในใบรับเข้าสินค้า เมื่อรายการรับเข้าไม่ได้มาจากร้านค้าภายนอก แต่ต้องการบันทึกผู้เกี่ยวข้องเพื่อให้หัวบิลครบถ้วนและตรวจสอบย้อนหลังได้',
                    1
                )
            "
            cmd_excuteNonquery()
        Catch ex As Exception
            msg_error("Seed ผู้จำหน่ายเริ่มต้นผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Seeds one general customer, CUS-01, under the same empty-table rule and with the same
    ''' empty-string and zero defaults. customer_address2 is not written, so it stays NULL.
    ''' </summary>
    Private Sub SeedPipeCustomer()
        Try
            If Not TableExists("tbl_pipe_customer") Then Exit Sub
            If Not ColumnExists("tbl_pipe_customer", "customer_code") Then Exit Sub

            Sql = "SELECT COUNT(*) FROM tbl_pipe_customer"
            If CInt(cmd_excuteScalar()) > 0 Then Exit Sub

            Sql = "
                INSERT INTO tbl_pipe_customer
                (
                    customer_code,
                    customer_name,
                    customer_short_name,
                    customer_contact,
                    customer_taxid,
                    customer_branch,
                    customer_address,
                    customer_phone,
                    customer_email,
                    customer_lineid,
                    credit_day,
                    credit_limit,
                    customer_remark,
                    is_active
                )
                VALUES
                (
                    N'CUS-01',
                    N'ลูกค้าทั่วไป',
                    N'ทั่วไป',
                    N'ฝ่ายจัดซื้อ',
                    N'',
                    N'สำนักงานใหญ่',
                    N'ข้อมูลลูกค้าเริ่มต้นสำหรับใช้ทดสอบหรือเริ่มงานขายในระบบ ก่อนเพิ่มรายชื่อลูกค้าจริงตามเอกสารของกิจการ',
                    N'',
                    N'',
                    N'',
                    0,
                    0,
                    N'ข้อมูลเริ่มต้นสำหรับลูกค้าทั่วไป สามารถแก้ไขหรือเพิ่มลูกค้าจริงภายหลังได้ตามกระบวนการขายและงานผลิต',
                    1
                )
            "
            cmd_excuteNonquery()
        Catch ex As Exception
            msg_error("Seed ลูกค้าเริ่มต้นผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a type when its code is absent. When the code is present, the only change is to fill
    ''' type_short_name if it is NULL or empty; name, remark, sort order and active flag keep
    ''' whatever the database holds. Example: an existing ROLL with an empty short name gets RM,
    ''' while a ROLL whose short name is already set keeps it.
    ''' </summary>
    Private Sub SeedPipeTypeRow(ByVal typeCode As String, ByVal typeShortName As String, ByVal typeName As String, ByVal typeRemark As String, ByVal sortOrder As Integer, Optional ByVal isActive As Boolean = True)
        Try
            If Not TableExists("tbl_pipe_type") Then Exit Sub
            If Not ColumnExists("tbl_pipe_type", "type_code") Then Exit Sub

            Sql = "SELECT COUNT(*) FROM tbl_pipe_type WHERE type_code = '" & typeCode.Replace("'", "''") & "'"
            If cmd_excuteScalar() > 0 Then
                If ColumnExists("tbl_pipe_type", "type_short_name") Then
                    ' ISNULL treats NULL and an empty string alike, so either one gets filled, and
                    ' a short name already set is never overwritten.
                    Sql = "
                        UPDATE tbl_pipe_type
                        SET type_short_name = N'" & typeShortName.Replace("'", "''") & "'
                        WHERE type_code = N'" & typeCode.Replace("'", "''") & "'
                          AND ISNULL(type_short_name, N'') = N''
                    "
                    cmd_excuteNonquery()
                End If
                ' The method returns here whether or not the update ran, so an existing code never
                ' reaches the insert.
                Exit Sub
            End If

            connect()
            Sql = "
                INSERT INTO tbl_pipe_type
                (
                    type_code,
                    type_short_name,
                    type_name,
                    type_remark,
                    sort_order,
                    is_active
                )
                VALUES
                (
                    @type_code,
                    @type_short_name,
                    @type_name,
                    @type_remark,
                    @sort_order,
                    @is_active
                )
            "
            If My.Settings.Swicht_ConnectionString_Control = "" Then
                cmd = New SqlCommand(Sql, Cn)
            Else
                cmd = New SqlCommand(Sql, Cn2)
            End If
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@type_code", typeCode)
            cmd.Parameters.AddWithValue("@type_short_name", typeShortName)
            cmd.Parameters.AddWithValue("@type_name", typeName)
            cmd.Parameters.AddWithValue("@type_remark", typeRemark)
            cmd.Parameters.AddWithValue("@sort_order", sortOrder)
            ' The Boolean becomes 1 or 0 for the BIT column. Only FIN passes False.
            cmd.Parameters.AddWithValue("@is_active", If(isActive, 1, 0))
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            msg_error("Seed ประเภทสินค้า " & typeCode & " ผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Upserts the help topics by help_code. Sort values run 0 to 8 for the phase 1 forms and 20 to
    ''' 25 for the phase 2 sales topics. The multi-line content strings are stored exactly as
    ''' written, line breaks included.
    ''' </summary>
    Private Sub SeedHelpContent()
        Try
            If Not TableExists("tbl_pipe_help") Then Exit Sub
            If Not ColumnExists("tbl_pipe_help", "help_code") Then Exit Sub

            SeedHelpRow("PIPE_HELP_VIDEO_PHASE1", "เมนูวิดีโอการใช้งาน", "วิดีโอการใช้งาน PipeFactory Phase 1", "คำแนะนำ
1. ใช้หัวข้อนี้สำหรับเปิดวิดีโอสาธิตการใช้งานระบบ PipeFactory Phase 1
2. ผู้ใช้ควรดูวิดีโอร่วมกับหัวข้อคู่มือรายฟอร์ม เพื่อเข้าใจขั้นตอนการทำงานทั้งระบบ
3. หากมีวิดีโอ Phase 2 หรือวิดีโอเพิ่มเติม สามารถเพิ่มเป็นหัวข้อใหม่ภายหลังได้

ลิงก์วิดีโอ
https://video.example/pipefactory-phase1

เงื่อนไข
1. วิดีโอนี้เป็นเนื้อหาสำหรับ Phase 1 เท่านั้น
2. รายละเอียดบางหน้าจออาจมีการปรับเพิ่มในอนาคต ให้ยึดคู่มือในระบบร่วมกับวิดีโอ
3. หากเปิดลิงก์ไม่ได้ ให้คัดลอก URL ไปเปิดใน Browser", 0)
            SeedHelpRow("PIPE_HELP_OVERVIEW", "รายชื่อฟอร์มใช้งาน", "ภาพรวมการใช้งาน PipeFactory", "คำแนะนำ
1. ระบบ Phase นี้ใช้ดูแลสินค้า รับออเดอร์ ตัดท่อ รีดลดขนาด และตรวจสอบสต็อก
2. งานขายจริง ใบส่งของ และการตัดขายสินค้า จะเป็นงานใน Phase ถัดไป
3. กระบวนการผลิตหลักตอนนี้เริ่มจากใบออเดอร์ลูกค้า หรือผลิตเข้าเก็บสต็อก แล้วไปที่ใบตัด/ใบรีดโดยตรง

เงื่อนไข
1. สถานะเอกสารที่เสร็จแล้วจะกระทบสต็อกทันที
2. ถ้าออเดอร์ลูกค้ามีสินค้าหลายกระบวนการ ให้แยกไปทำใบตัดหรือใบรีดตามงานจริง
3. สินค้าทุกประเภทสามารถขายได้ ประเภทสินค้าใช้บอกสถานะ/ขั้นตอนของสินค้า ไม่ใช่ตัวกำหนดว่าสินค้าขายได้หรือไม่ได้", 1)
            SeedHelpRow("PIPE_FORM_PRODUCT", "รายชื่อฟอร์มใช้งาน", "1. การสร้างรายการสินค้า", "คำแนะนำ
1. สร้างรหัสสินค้าให้แยกตามขนาด ความยาว น้ำหนัก และประเภทสินค้าให้ชัดเจน
2. ประเภทสินค้าใช้บอกสถานะของสินค้า เช่น ท่อวัตถุดิบ ท่อที่ตัด หรือท่อที่ลดขนาด
3. กรอกน้ำหนักมาตรฐาน น้ำหนักจริง หน่วยนับ และค่า Tolerance ให้ครบ เพราะถูกนำไปใช้ในเอกสารผลิตและรายงาน
4. ถ้าสินค้าเป็นงานตัดหรืองานรีด ควรตั้ง Routing เครื่องจักร/แม่พิมพ์ให้ครบ เพื่อให้ระบบช่วยเติมค่าในเอกสารได้

เงื่อนไข
1. ถ้าสินค้าถูกใช้ในเอกสาร สต็อก หรือสูตรจับคู่แล้ว ระบบจะล็อกการเปลี่ยนประเภทสินค้า
2. ถ้าต้องการเปลี่ยนขั้นตอนของสินค้าที่เคยใช้งานแล้ว ให้สร้างรหัสสินค้าใหม่แทน
3. ไม่ควรลบสินค้าที่เคยถูกใช้งานจริง ให้ปิดสถานะการใช้งานแทน", 2)
            SeedHelpRow("PIPE_FORM_TRANSFORM", "รายชื่อฟอร์มใช้งาน", "2. การจับคู่สินค้าต้นทาง-ปลายทาง", "คำแนะนำ
1. ใช้ตั้งสูตรว่าเมื่อนำสินค้าต้นทางเข้า งานตัด หรือ งานรีดลดขนาด แล้วจะได้สินค้าปลายทางอะไร
2. งานตัดสามารถกำหนด 1 ต้นทาง ไปหลายปลายทางได้ เพื่อรองรับการตัดท่อหนึ่งเส้นออกเป็นหลายขนาด
3. งานรีดลดขนาดยังจำกัด 1 ต้นทาง ต่อ 1 ปลายทาง เพื่อให้ใบรีดและเอกสารหน้างานอ่านง่าย
4. จำนวนต้นทางและจำนวนปลายทางเป็นอัตราส่วน เช่น ต้นทาง 1 ได้ปลายทาง 10
5. เลือกกลุ่มกระบวนการให้ตรงกับงานที่จะใช้จริง เพราะระบบใช้กลุ่มนี้ช่วยเติมรายการในใบตัด/ใบรีด

เงื่อนไข
1. ระบบเปิดให้จับคู่ข้ามประเภทสินค้าได้ตามงานจริง แต่ผู้ใช้ต้องตรวจสอบความถูกต้องของกระบวนการเอง
2. ระบบป้องกันสูตรวนกลับ เช่น A ไป B แล้ว B กลับมา A
3. ถ้าสินค้าถูกใช้ในสูตรแล้ว หน้าข้อมูลสินค้าจะล็อกการเปลี่ยนประเภท
4. ถ้าต้องการยกเลิกสูตร ให้ลบรายการปลายทางออกแล้วกดบันทึก", 3)
            SeedHelpRow("PIPE_FORM_RECEIVE", "รายชื่อฟอร์มใช้งาน", "3. การรับเข้าสินค้า", "คำแนะนำ
1. ใช้บันทึกสินค้าที่เข้าคลัง เช่น ซื้อเข้า รับจากการผลิต รับยอดยกมา รับคืน หรือรับโอน
2. เลือกประเภทการรับเข้าและประเภทการชำระเงินให้ตรงกับบริบทงาน
3. ตรวจสอบผู้จำหน่าย/ผู้เกี่ยวข้อง วันที่ เอกสารอ้างอิง สถานที่เก็บ จำนวน และน้ำหนักจริงก่อนบันทึก

เงื่อนไข
1. ถ้าเลือกสถานะ รับเข้าแล้ว ระบบจะเพิ่มสต็อกทันที
2. จำนวนและน้ำหนักจริงต้องมากกว่า 0
3. รายการในตารางต้องมีสินค้า สถานที่เก็บ และจำนวนครบถ้วน", 4)
            SeedHelpRow("PIPE_FORM_CUSTOMER_ORDER", "รายชื่อฟอร์มใช้งาน", "4. การเปิดบิลรับออเดอร์จากลูกค้า", "คำแนะนำ
1. ใช้บันทึกความต้องการของลูกค้า ก่อนนำรายการไปทำใบตัดหรือใบรีด
2. เลือกกระบวนการผลิตที่คาดว่าจะใช้ เช่น งานตัด หรือ งานรีดลดขนาด เพื่อช่วยเตือนผู้ใช้ตอนนำไปผลิต
3. ระบบจะแสดงจำนวนที่ลูกค้าสั่ง และจำนวนที่ต้องผลิตเพิ่ม เพื่อให้ตัดสินใจจากสต็อกคงเหลือได้ง่ายขึ้น
4. ถ้าสินค้ามีสต็อกพอ ระบบจะแจ้งเตือนให้ผู้ใช้พิจารณาว่าจำเป็นต้องผลิตเพิ่มหรือไม่

เงื่อนไข
1. ถ้ารายการสินค้าไม่ตรงกับกระบวนการที่เลือก ระบบจะแสดงสีแดงเพื่อเตือน
2. ถ้าปิดการอนุญาตข้ามกระบวนการไว้ ระบบจะไม่ให้บันทึกรายการที่ผิดกระบวนการ
3. หลังใบตัด/ใบรีดบันทึกเสร็จ ระบบจะปรับสถานะรายการในออเดอร์ และคำนวณสถานะหัวบิลจากรายการที่ยังรอผลิต", 5)
            SeedHelpRow("PIPE_FORM_CUT", "รายชื่อฟอร์มใช้งาน", "5. กระบวนการตัดท่อ", "คำแนะนำ
1. ใช้บันทึกงานตัดท่อ โดยมีสินค้าต้นทางและสินค้าปลายทางในเอกสารเดียวกัน
2. เลือกแหล่งที่มาของงานเป็น ออเดอร์ลูกค้า หรือ ผลิตเข้าเก็บสต็อก
3. ถ้าเลือกสินค้าที่มีสูตรจับคู่ ระบบจะช่วยเติมคู่ต้นทาง/ปลายทางให้อัตโนมัติ
4. เลือกเวลาเริ่มและเวลาสิ้นสุด เพื่อใช้ประกอบเอกสารและรายงาน

เงื่อนไข
1. ห้ามเลือก รหัสสินค้า ซ้ำกันระหว่างตารางต้นทางและปลายทาง
2. จำนวนที่ได้จะหักจำนวนท่อตำหนิออกจากผลผลิตดี
3. ถ้าสถานะเป็น ตัดเสร็จ ระบบจะตัดสต็อกต้นทางและเพิ่มสต็อกปลายทางทันที
4. ถ้ามาจากออเดอร์ลูกค้า ระบบจะอัปเดตสถานะรายการออเดอร์ตามรายการที่ผลิตเสร็จ", 6)
            SeedHelpRow("PIPE_FORM_ROLL", "รายชื่อฟอร์มใช้งาน", "6. กระบวนการรีดลดขนาดท่อ", "คำแนะนำ
1. ใช้บันทึกงานรีดหรือลดขนาดท่อ โดยกำหนดต้นทาง ปลายทาง สเปก และขั้นตอนการรีด
2. งานรีดกำหนดให้ 1 ใบ ต่อ 1 รายการต้นทาง และ 1 รายการปลายทาง เพื่อให้ใบพิมพ์และหน้างานอ่านง่าย
3. เมื่อเลือกสินค้าปลายทาง ระบบจะแสดงรูปภาพสินค้า และโหลด Template spec/step ของสินค้านั้นถ้ามี
4. ผู้ใช้สามารถอัปเดต Template spec/step จากข้อมูลล่าสุดในใบรีดได้

เงื่อนไข
1. ตารางต้นทางและปลายทางต้องมีรายการอย่างละ 1 แถวเท่านั้น
2. ถ้าลบสินค้าปลายทาง ระบบจะล้าง spec และ step ของใบรีดออกด้วย
3. ถ้าสถานะเป็น รีดเสร็จ ระบบจะตัดสต็อกต้นทางและเพิ่มสต็อกปลายทางทันที
4. ถ้าออเดอร์ลูกค้ามีหลายรายการงานรีด ให้สร้างใบรีดแยกทีละรายการ", 7)
            SeedHelpRow("PIPE_FORM_STOCK", "รายชื่อฟอร์มใช้งาน", "** การตรวจสอบสต็อก **", "คำแนะนำ
1. ใช้ตรวจสอบสต็อกคงเหลือและประวัติการเคลื่อนไหวของสินค้า
2. หน้าสต็อกคงเหลือดูได้ทั้งแบบแยกตามคลัง/ที่เก็บ และแบบรวมตามสินค้า
3. ใช้ปุ่มขยายคอลัมน์เมื่อต้องการดูน้ำหนักมาตรฐานและน้ำหนักจริง
4. รายงาน Stock Movement ควรเลือกสินค้าก่อน เพื่อให้ยอดเข้า ออก และคงเหลืออ่านได้ถูกต้อง

เงื่อนไข
1. สต็อกคงเหลือมาจาก tbl_pipe_stock_balance เพื่อให้เรียกดูได้เร็ว
2. ประวัติการเคลื่อนไหวมาจาก tbl_pipe_stock_movement และใช้ตรวจสอบย้อนหลัง
3. ถ้าตั้งค่าไม่อนุญาตให้สต็อกติดลบ ระบบจะไม่ให้บันทึกเอกสารที่ทำให้ยอดคงเหลือติดลบ", 8)
            ' Phase 2 topics share the category shown here, and their sort numbers start at 20,
            ' which keeps them after every phase 1 entry when listed by help_sort.
            SeedHelpRow("PIPE_PHASE2_OVERVIEW", "ขาย Phase2", "ภาพรวมระบบขาย Phase2", "คำแนะนำ
1. ระบบขาย Phase2 ใช้ต่อจากงานออเดอร์ ผลิต และสต็อกที่พร้อมขายแล้ว
2. เส้นทางเอกสารหลักคือ ใบขาย/เบิกสินค้า (IS) > ใบส่งสินค้า/ใบแจ้งหนี้/ใบกำกับภาษี (IV) > ใบวางบิล (BN) > ใบเสร็จรับเงิน (RC)
3. ใบขายใช้เลือกสินค้าที่จะส่งหรือเบิกออก และเป็นเอกสารที่มีผลกับการตัดสต็อก
4. ใบวางบิลใช้รวบรวม IV ทั้งเครดิตและเงินสด กรณีลูกค้าต้องใช้เอกสารไปเบิกจ่ายก่อนชำระ
5. ใบเสร็จรับเงินใช้ยืนยันการรับเงิน และทำให้สถานะใบแจ้งหนี้/ใบวางบิลชัดเจนว่าชำระแล้ว

เงื่อนไข
1. เอกสารต้องเดินตามลำดับที่ระบบกำหนด เพื่อให้สต็อก ยอดขาย และสถานะลูกหนี้ถูกต้อง
2. เอกสารที่ถูกนำไปใช้ในขั้นตอนถัดไปแล้ว จะถูกป้องกันการแก้ไขย้อนหลัง
3. ถ้าต้องแก้ไขจริง ให้ยกเลิกเอกสารปลายทางก่อน แล้วค่อยย้อนกลับมาแก้ไขเอกสารต้นทาง
4. ไม่ควรเปลี่ยนสถานะเอกสารด้วยตนเองเพื่อข้ามขั้นตอน เพราะจะทำให้ค้นหาเอกสารและสถานะค้างผิดพลาด", 20)
            SeedHelpRow("PIPE_PHASE2_SALE", "ขาย Phase2", "1. ใบขายสินค้า / ใบเบิกสินค้า (IS)", "คำแนะนำ
1. ใช้สร้างรายการขายหรือเบิกสินค้าจากสต็อก โดยเลือกสินค้าโดยตรงหรือดึงจากออเดอร์ลูกค้า
2. ถ้าดึงจากออเดอร์ลูกค้า ระบบจะช่วยป้องกันไม่ให้เลือกข้ามลูกค้าในใบเดียวกัน
3. ใบขาย 1 ใบสามารถมีหลายรายการได้ แต่ควรเป็นลูกค้าคนเดียวกันเพื่อให้ออกเอกสารถัดไปได้ถูกต้อง
4. ถ้าติ๊กสร้างใบแจ้งหนี้หลังบันทึก ระบบจะเปิดหน้า IV ให้ทำงานต่อทันที

เงื่อนไข
1. จำนวนขายต้องไม่เกินจำนวนที่ยังสามารถออก IV ได้จากใบขาย/ออเดอร์นั้น
2. รายการที่ออก IV ครบแล้วจะถูกแสดงเป็นสีเทาและไม่ควรเลือกซ้ำ
3. ItemStatus ของรายการขายให้ระบบควบคุมตามสถานะหัวบิล ไม่ควรให้ผู้ใช้แก้เอง
4. ถ้าใบขายถูกนำไปออก IV แล้ว ระบบจะป้องกันการแก้ไขใบขาย ยกเว้น IV ปลายทางถูกยกเลิกแล้ว", 21)
            SeedHelpRow("PIPE_PHASE2_INVOICE", "ขาย Phase2", "2. ใบส่งสินค้า / ใบแจ้งหนี้ / ใบกำกับภาษี (IV)", "คำแนะนำ
1. ใช้ออกเอกสารส่งสินค้า แจ้งหนี้ และใบกำกับภาษีจากรายการใบขาย
2. 1 ใบ IV สามารถรวมรายการจากหลายใบขายได้ ถ้าเป็นลูกค้าคนเดียวกัน
3. ระบบดึงจำนวน ราคา ส่วนลด และยอดเงินจากใบขาย เพื่อป้องกันยอดไม่ตรงกัน
4. เมื่อยืนยัน IV ระบบจะอัปเดตสถานะรายการขาย โดยไม่ตัดสต็อกซ้ำ

เงื่อนไข
1. ไม่ควรแก้จำนวน ราคา หรือส่วนลดใน IV โดยตรง เพราะต้องอ้างอิงยอดจากใบขาย
2. ห้ามเลือกสินค้าใบขายรายการเดิมซ้ำใน IV เดียวกัน
3. ถ้า IV ถูกนำไปวางบิลหรือออกใบเสร็จแล้ว ระบบจะป้องกันการแก้ไข IV
4. ถ้าต้องการแก้ IV ให้ยกเลิกใบวางบิลหรือใบเสร็จที่เกี่ยวข้องก่อน", 22)
            SeedHelpRow("PIPE_PHASE2_BILLING", "ขาย Phase2", "3. ใบวางบิล (BN)", "คำแนะนำ
1. ใช้รวบรวมใบแจ้งหนี้ของลูกค้าเครดิตเพื่อไปวางบิล
2. สามารถเลือก IV หลายใบในใบวางบิลเดียวกันได้ ถ้าเป็นลูกค้าคนเดียวกัน
3. เหมาะกับลูกค้าที่ต้องการรวมยอดก่อนชำระเงิน

เงื่อนไข
1. ระบบป้องกันไม่ให้เลือก IV ที่เป็นเงินสดไปวางบิล
2. IV ที่ถูกยกเลิกหรือรับชำระแล้ว ไม่ควรนำไปวางบิลซ้ำ
3. ถ้าใบวางบิลถูกนำไปออกใบเสร็จแล้ว ระบบจะป้องกันการแก้ไขใบวางบิล
4. ถ้าต้องการแก้ใบวางบิล ให้ยกเลิกใบเสร็จที่เกี่ยวข้องก่อน", 23)
            SeedHelpRow("PIPE_PHASE2_RECEIPT", "ขาย Phase2", "4. ใบเสร็จรับเงิน (RC)", "คำแนะนำ
1. ใช้ยืนยันการรับชำระเงินจากลูกค้า
2. สามารถออกใบเสร็จจากใบวางบิล หรือจาก IV โดยตรงได้ในกรณีลูกค้าไม่ต้องการใบวางบิล
3. เมื่อบันทึกรับเงินแล้ว ระบบจะปรับสถานะ IV เป็นรับชำระแล้ว และทำให้รายการค้างชำระอ่านง่ายขึ้น

เงื่อนไข
1. ห้ามเลือก IV ที่รับชำระแล้วไปออกใบเสร็จซ้ำ
2. ห้ามเลือกเอกสารที่ถูกยกเลิกไปออกใบเสร็จ
3. ถ้าต้องการแก้ไขเอกสารต้นทาง ต้องยกเลิกใบเสร็จก่อนเสมอ
4. ใบเสร็จคือขั้นตอนปลายทางสุดท้ายของระบบขาย Phase2", 24)
            SeedHelpRow("PIPE_PHASE2_EDIT_PROTECTION", "ขาย Phase2", "5. กฎป้องกันการแก้ไขเอกสาร", "คำแนะนำ
1. ระบบออกแบบให้ป้องกันงานตีกลับจากการแก้เอกสารย้อนหลัง
2. ถ้าเอกสารถูกนำไปใช้ต่อแล้ว ปุ่มแก้ไขหรือปุ่มบันทึกจะถูกจำกัดตามสถานะปลายทาง
3. ข้อความแจ้งเตือนจะบอกว่าเอกสารติดขั้นตอนไหน และควรย้อนกลับไปยกเลิกเอกสารใดก่อน

สิ่งที่ทำได้
1. แก้เอกสารที่ยังไม่ถูกนำไปใช้ในขั้นตอนถัดไป
2. ยกเลิกเอกสารปลายทางก่อน แล้วค่อยกลับมาแก้เอกสารต้นทาง
3. ตรวจสอบคอลัมน์อ้างอิงเอกสารถัดไป เพื่อดูว่าเอกสารนี้ถูกนำไปทำอะไรแล้ว

สิ่งที่ห้าม
1. ห้ามแก้ใบขายที่ถูกนำไปออก IV แล้ว
2. ห้ามแก้ IV ที่ถูกนำไปวางบิลหรือรับชำระแล้ว
3. ห้ามแก้ใบวางบิลที่ถูกนำไปออกใบเสร็จแล้ว
4. ห้ามเลือกเอกสารที่ยกเลิกหรือปิดงานแล้วไปใช้ซ้ำในขั้นตอนถัดไป", 25)
        Catch ex As Exception
            msg_error("Seed คู่มือการใช้งานผิดพลาด: " & ex.Message, "ผิดพลาด")
        End Try
    End Sub

    ''' <summary>
    ''' Upserts one help topic keyed by help_code. An existing row has its category, title, content
    ''' and sort overwritten, is set active again, and gets updated_at set to now. Edits made in the
    ''' database to a seeded code are therefore replaced on every run. A new code goes through the
    ''' parameterised insert.
    ''' </summary>
    Private Sub SeedHelpRow(ByVal helpCode As String, ByVal helpCategory As String, ByVal helpTitle As String, ByVal helpContent As String, ByVal helpSort As Integer)
        Sql = "SELECT COUNT(*) FROM tbl_pipe_help WHERE help_code = N'" & SqlText(helpCode) & "'"
        ' The update path uses concatenated N'...' literals escaped by SqlText, so apostrophes in
        ' the content are doubled before they are sent.
        If CInt(cmd_excuteScalar()) > 0 Then
            Sql = "
                UPDATE tbl_pipe_help
                SET help_category = N'" & SqlText(helpCategory) & "',
                    help_title = N'" & SqlText(helpTitle) & "',
                    help_content = N'" & SqlText(helpContent) & "',
                    help_sort = " & helpSort & ",
                    is_active = 1,
                    updated_at = GETDATE()
                WHERE help_code = N'" & SqlText(helpCode) & "'
            "
            cmd_excuteNonquery()
            ' Leaving here keeps an existing code from reaching the insert and creating a second
            ' row with the same help_code.
            Exit Sub
        End If

        ' The insert path passes the long content as a parameter, so it needs no escaping;
        ' created_at is set by GETDATE() on the server.
        connect()
        Sql = "
            INSERT INTO tbl_pipe_help
            (
                help_code,
                help_category,
                help_title,
                help_content,
                help_sort,
                is_active,
                created_at
            )
            VALUES
            (
                @help_code,
                @help_category,
                @help_title,
                @help_content,
                @help_sort,
                1,
                GETDATE()
            )
        "
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
        Else
            cmd = New SqlCommand(Sql, Cn2)
        End If
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@help_code", helpCode)
        cmd.Parameters.AddWithValue("@help_category", helpCategory)
        cmd.Parameters.AddWithValue("@help_title", helpTitle)
        cmd.Parameters.AddWithValue("@help_content", helpContent)
        cmd.Parameters.AddWithValue("@help_sort", helpSort)
        cmd.ExecuteNonQuery()
    End Sub

End Module
