' Creates a new SQL Server database from the one selected on frm_connect_db and fills it with a
' fixed set of data. The button handler validates the new name, reconnects through frm_connect_db,
' refuses a name already in sys.databases, and asks for confirmation. It then runs three steps in
' order: Create_new_database makes the database with empty copies of the source tables,
' copy_tables_with_check replaces twelve of them with full copies including rows, and
' set_data_default restores column defaults and zeroes product stock. A failing later step stops
' the chain and Drop_new_database removes the partial database. Every statement is passed by
' assigning the shared Sql field just before calling cmd_excuteNonquery or cmd_excuteScalar, so
' each assignment must stay paired with the call that follows it.
Imports System.Text.RegularExpressions

Public Class frm_create_New_db
    ''' <summary>
    ''' Clears the name box on each load, so an earlier entry does not carry over.
    ''' </summary>
    Private Sub frm_create_New_db_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Car1_icon
        txtNewDatabaseName.Text = ""
    End Sub
    Private Sub btn_create_new_database_Click(sender As Object, e As EventArgs) Handles btn_create_new_database.Click
        ' The source database is whatever name is in frm_connect_db's database combo; it is not
        ' validated, so its ] and ' characters are escaped wherever it is embedded in SQL.
        Dim oldDbName As String = frm_connect_db.Combo_Database_Name.Text.Trim()
        Dim newDbName As String = txtNewDatabaseName.Text.Trim()

        ' Checks run in order and the first failure stops. For example, "shop 1" passes the length
        ' check at 6 characters but fails the pattern because of the space, and a 21-character
        ' name fails on length before the pattern is tried. Because the pattern admits only
        ' letters, digits and underscore, the later ] and ' escapes never change the new name.
        If newDbName = "" Then
            msg_error("กรุณาระบุชื่อฐานข้อมูลใหม่", "ผิดพลาด")
            Exit Sub
        ElseIf newDbName.Length > 20 Then
            msg_error("ชื่อฐานข้อมูลต้องไม่เกิน 20 ตัวอักษร", "ผิดพลาด")
            Exit Sub

        ElseIf Not Regex.IsMatch(newDbName, "^[a-zA-Z0-9_]+$") Then
            msg_error("ชื่อฐานข้อมูลต้องเป็นภาษาอังกฤษหรือตัวเลขเท่านั้น (a-z, A-Z, 0-9, _) และห้ามมีเว้นวรรค", "ผิดพลาด")
            Exit Sub
        Else
            With frm_connect_db

                ' connected stays False when neither radio button is checked, which leads to the
                ' connect-first error below.
                Dim connected As Boolean = False
                ' Reconnects with frm_connect_db's current settings: RadioButton1 uses the LocalDB
                ' path, and RadioButton2 uses the server, database and login fields.
                If .RadioButton1.Checked Then
                    connected = .ConnectToLocalDB(.Txt_CNPath.Text)
                ElseIf .RadioButton2.Checked Then
                    connected = .ConnectToSqlServer(.Combo_Server_name.Text, .Combo_Database_Name.Text, .Txt_Username.Text, .Txt_Password.Text)
                End If
                If connected Then
                    ' CheckDatabaseExists returns True when no database has this name, so Not True
                    ' here means the name is already taken.
                    If Not CheckDatabaseExists(newDbName) Then
                        msg_error("ไม่สามารถสร้างฐานข้อมูลได้ เนื่องจากชื่อ '" & newDbName & "' มีอยู่แล้ว", "ผิดพลาด")
                        Exit Sub
                    End If
                Else
                    msg_error("กรุณาระเชื่อมต่อฐานข้อมูลให้ได้ก่อน", "ผิดพลาด")
                    Exit Sub
                End If

            End With
            ' Only an explicit No cancels; any other result from confirm goes on to create the
            ' database.
            If confirm("คุณต้องการสร้างฐานข้อมูลใหม่ชื่อ '" & newDbName & "' ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
                Exit Sub ' ยกเลิกถ้างเลือก ไม่  
            End If

            Cursor.Current = Cursors.WaitCursor

            ' Each step runs only if the previous one returned True. A later failure removes the
            ' already created database from the server.
            If Create_new_database(oldDbName, newDbName) Then
                ' Reached only once the database holds empty copies of the source tables.
                ' copy_tables_with_check returns False only when none of its tables could be
                ' copied.
                If copy_tables_with_check(oldDbName, newDbName) Then
                    ' set_data_default also returns False when it hits an exception, so that path
                    ' drops the database as well.
                    If set_data_default(newDbName) Then
                        msg_ok("ขั้นตอนการดำเนินการ " & vbCrLf & vbCrLf & "1.สร้างฐานข้อมูลแล้ว" & vbNewLine & "2.คัดลักข้อมูล" & vbNewLine & "3.ตั้งค่าเริ่มต้น" & vbNewLine & vbNewLine & "ดำเนินการสำเร็จ", "สำเร็จ")
                        With frm_connect_db
                            ' Refreshes the database list so the new name appears, then resets the
                            ' combo to the name stored in My.Settings.Databass_Cn_Control rather
                            ' than to the new database.
                            .Select_Database_Names(.Combo_Server_name.Text, .Combo_Database_Name)
                            .Combo_Database_Name.Text = My.Settings.Databass_Cn_Control
                        End With
                        Me.Close()
                    Else
                        Drop_new_database(newDbName)
                    End If
                Else
                    Drop_new_database(newDbName)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns True when sys.databases has no row with this name and False when one exists. Single
    ''' quotes are doubled so the name stays inside its string literal, e.g. O'Neil becomes
    ''' 'O''Neil'.
    ''' </summary>
    Public Function CheckDatabaseExists(databaseName As String) As Boolean
        Dim flag As Boolean = True
        Sql = "
            USE master; 
            SELECT count(*) FROM sys.databases 
        WHERE name = '" & Replace(databaseName, "'", "''") & "'"
        If cmd_excuteScalar() > 0 Then
            flag = False
        End If
        Return flag
    End Function
    Private Sub Drop_new_database(newDbName As String)
        ' Switches to master first because SQL Server will not drop the database a connection is
        ' currently using. DB_ID makes the drop a no-op when the database was never created. The
        ' name is escaped twice: quotes are doubled for the N'' literal, and ] is doubled for the
        ' bracketed identifier.
        Sql = $"USE master; IF DB_ID(N'{Replace(newDbName, "'", "''")}') IS NOT NULL DROP DATABASE [{Replace(newDbName, "]", "]]")}];"
        cmd_excuteNonquery()
    End Sub
    Private Function Create_new_database(oldDbName As String, newDbName As String) As Boolean
        ' Doubling ] keeps names valid inside [ ]; for example, a source named a]b becomes [a]]b].
        Dim oldName As String = Replace(oldDbName, "]", "]]")
        Dim newName As String = Replace(newDbName, "]", "]]")
        ' Thai_CI_AS gives the new database a case-insensitive, accent-sensitive default collation
        ' with Thai sorting.
        Sql = $"CREATE DATABASE [{newName}] COLLATE Thai_CI_AS;"
        If cmd_excuteNonquery() = 0 Then
            M_cn.msg_error("สร้างฐานข้อมูลไม่สำเร็จ", "ผิดพลาด")
            Return False
        Else
            Try
                ' Runs from the source database. For each name in its INFORMATION_SCHEMA.TABLES,
                ' it builds and executes a SELECT TOP 0 * INTO, which creates the table in the new
                ' database with the same columns but no rows. With source Main and new name
                ' Shop_B, tb_Car yields SELECT TOP 0 * INTO [Shop_B].dbo.[tb_Car] FROM
                ' [Main].dbo.[tb_Car]. The bracketed names sit inside a T-SQL string, so their
                ' single quotes are doubled too.
                Sql = $"
        USE [{oldName}];

        DECLARE @TableName NVARCHAR(255), @SQL NVARCHAR(MAX);
        DECLARE TableCursor CURSOR FOR
            SELECT TABLE_NAME FROM INFORMATION_SCHEMA.TABLES

        OPEN TableCursor;
        FETCH NEXT FROM TableCursor INTO @TableName;

        WHILE @@FETCH_STATUS = 0
        BEGIN
            SET @SQL = '
                SELECT TOP 0 * INTO [{Replace(newName, "'", "''")}].dbo.' + QUOTENAME(@TableName) + '
                FROM [{Replace(oldName, "'", "''")}].dbo.' + QUOTENAME(@TableName) + ';
            ';
            EXEC (@SQL);
            FETCH NEXT FROM TableCursor INTO @TableName;
        END

        CLOSE TableCursor;
        DEALLOCATE TableCursor;
    "
                ' cmd_excuteNonquery shows any error itself and returns -1; the new database is then
                ' removed and the function returns False.
                If cmd_excuteNonquery() = -1 Then
                    ' The drop is needed here because the caller removes the database only when a
                    ' later step fails, not when this function returns False.
                    Drop_new_database(newDbName)
                    Return False
                End If

            Catch ex As Exception
                ' Covers exceptions thrown out of the call rather than signalled by -1; both paths
                ' drop the database and return False.
                M_cn.msg_error("คัดลอกโครงสร้างตารางไม่สำเร็จ" & ex.Message, "ผิดพลาด")
                Drop_new_database(newDbName)
                Return False
            End Try
        End If
        Return True
    End Function
    Public Function copy_tables_with_check(oldDbName As String, newDbName As String) As Boolean
        ' Only these twelve tables get their rows copied; every other table keeps the empty
        ' structure made by Create_new_database.
        Dim tablesToCopy As String() = {"tb_User_Account", "tb_Shop", "tb_Product", "tb_Gruop_Product", "tb_Customer_Group", "tb_Customer", "tb_Dealer", "tb_Car_Model", "tb_Car_Color", "tb_Car_Bran", "tb_Car", "tb_Program_Setting"}
        Dim copiedTables As New List(Of String)
        Dim oldName As String = Replace(oldDbName, "]", "]]")
        Dim newName As String = Replace(newDbName, "]", "]]")

        ' A failure on one table is reported and the loop moves on, so the outcome can be a
        ' partial copy rather than all-or-nothing.
        For Each tableName In tablesToCopy
            Try
                ' The empty table made by Create_new_database is dropped first, because SELECT
                ' INTO fails when its target already exists.
                Sql = $"
                IF OBJECT_ID('{Replace(newDbName, "'", "''")}.dbo.{tableName}', 'U') IS NOT NULL
                DROP TABLE [{newName}].dbo.[{tableName}];
            "
                cmd_excuteNonquery()

                ' SELECT INTO recreates the table and copies every row, carrying column types but
                ' not defaults, keys or indexes.
                Sql = $"
                SELECT * INTO [{newName}].dbo.[{tableName}]
                FROM [{oldName}].dbo.[{tableName}];
            "

                ' A source table with no rows is still created by SELECT INTO, so the new table
                ' is looked up when no rows were copied.
                Dim copiedRows = cmd_excuteNonquery()
                ' Sql is set before the test because OrElse runs cmd_excuteScalar only when
                ' copiedRows is not positive. For example, tb_Dealer with no rows gives copiedRows
                ' 0, but the lookup returns 1 because the table exists, so it is still listed as
                ' copied.
                Sql = $"SELECT CASE WHEN OBJECT_ID('[{Replace(newName, "'", "''")}].dbo.[{tableName}]', 'U') IS NULL THEN 0 ELSE 1 END"
                If copiedRows > 0 OrElse cmd_excuteScalar() > 0 Then
                    copiedTables.Add(tableName)
                Else
                    M_cn.msg_error("คัดลอกตาราง " & tableName & " ไม่สำเร็จ", "ผิดพลาด")
                End If

            Catch ex As Exception
                M_cn.msg_error("เกิดข้อผิดพลาดขณะคัดลอกตาราง " & tableName & vbCrLf & ex.Message, "ผิดพลาด")
            End Try
        Next

        ' One copied table out of twelve is enough for True, and the message lists exactly the
        ' tables that were copied.
        If copiedTables.Count > 0 Then
            Dim msg As String = "คัดลอกตารางข้อมูลไปที่: " & vbCrLf & String.Join(vbCrLf, copiedTables)
            M_cn.msg_ok(msg, "สำเร็จ")
            Return True
        Else
            M_cn.msg_error("ไม่สามารถคัดลอกตารางใด ๆ ได้เลย", "ผิดพลาด")
            Return False
        End If
    End Function
    ''' <summary>
    ''' SELECT INTO brings no column defaults, so this adds them back on the new database's tables
    ''' and then zeroes product stock. Two batches run in order, and the second runs only after the
    ''' first succeeds.
    ''' </summary>
    Private Function set_data_default(newDbName As String) As Boolean
        Try
            ' ปรับการเลือกฐานข้อมูลให้ตรงเสมอ 
            Sql = $"USE [{Replace(newDbName, "]", "]]")}];
    --ชุดที่1
            ALTER TABLE [dbo].[TB_Bil_Taxinvoice] ADD  DEFAULT (getdate()) FOR [DateTimeNow]
        
        ALTER TABLE [dbo].[tb_Car] ADD  DEFAULT ('เปิดใช้งาน') FOR [Car_Status]
        
        ALTER TABLE [dbo].[tb_Car] ADD  DEFAULT (getdate()) FOR [Car_Date_Status]
        
        ALTER TABLE [dbo].[tb_Car] ADD  DEFAULT ('0') FOR [Car_Price_Status]
        
        ALTER TABLE [dbo].[tb_Car_Bil_Pay] ADD  CONSTRAINT [Money_Chas]  DEFAULT ((0)) FOR [Money_Chas]
        
        ALTER TABLE [dbo].[tb_Car_Bil_Pay] ADD  CONSTRAINT [Money_Oln]  DEFAULT ((0)) FOR [Money_Oln]
        
        ALTER TABLE [dbo].[tb_Car_Bil_Pay] ADD  CONSTRAINT [Money_Check]  DEFAULT ((0)) FOR [Money_Check]
        
        ALTER TABLE [dbo].[tb_Car_Bil_Pay] ADD  DEFAULT ('00:00:00') FOR [BI_Time]
        
        ALTER TABLE [dbo].[tb_Car_Bil_Pay_Detail] ADD  CONSTRAINT [Total_Price]  DEFAULT ((0)) FOR [Total_Price]
        
        ALTER TABLE [dbo].[tb_Car_Bil_Pay_Detail] ADD  CONSTRAINT [TotaL_Discount]  DEFAULT ((0)) FOR [TotaL_Discount]
        
        ALTER TABLE [dbo].[tb_Car_Bil_Pay_Detail] ADD  CONSTRAINT [Total_Price_Next]  DEFAULT ((0)) FOR [Total_Price_Next]
        
        ALTER TABLE [dbo].[tb_Car_Bil_Pay_Detail] ADD  DEFAULT ('-') FOR [DL_invoice]
        
        ALTER TABLE [dbo].[tb_Gruop_Product] ADD  DEFAULT ('เปิดใช้งาน') FOR [Grp_prd_Status]
        
        ALTER TABLE [dbo].[tb_Recive] ADD  CONSTRAINT [TotalCosEx_Vat]  DEFAULT ((0)) FOR [TotalCosEx_Vat]
        
        ALTER TABLE [dbo].[tb_Recive] ADD  CONSTRAINT [Vat]  DEFAULT ((0)) FOR [Vat]
        
        ALTER TABLE [dbo].[tb_Recive_Detail] ADD  CONSTRAINT [DF_tb_Recive_Detail_Prd_Lotid]  DEFAULT ((0)) FOR [Prd_Lotid]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Date]  DEFAULT (getdate()) FOR [SA_Date]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_FT_Date]  DEFAULT (getdate()) FOR [FT_Date]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_ID]  DEFAULT (N'') FOR [SA_ID]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Cus_ID]  DEFAULT ((0)) FOR [Cus_ID]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Cus_Name]  DEFAULT (N'เงินสด') FOR [Cus_Name]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Qty]  DEFAULT ((0)) FOR [SA_Qty]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Total_Sale]  DEFAULT ((0)) FOR [SA_Total_Sale]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Discount]  DEFAULT ((0)) FOR [SA_Discount]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Total_SaleNex]  DEFAULT ((0)) FOR [SA_Total_SaleNex]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Total_Cos]  DEFAULT ((0)) FOR [SA_Total_Cos]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Status]  DEFAULT (N'NEW') FOR [SA_Status]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Recive_Money]  DEFAULT ((0)) FOR [SA_Recive_Money]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Rv_Credit_Money]  DEFAULT ((0)) FOR [SA_Rv_Credit_Money]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Ton_Money]  DEFAULT ((0)) FOR [SA_Ton_Money]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Vat_Persen]  DEFAULT ((0)) FOR [Vat_Persen]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Cus_Credit]  DEFAULT (N'') FOR [Cus_Credit]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Cus_Tax_ID]  DEFAULT (N'') FOR [Cus_Tax_ID]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_PO_Number]  DEFAULT (N'') FOR [PO_Number]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Delivery_Date]  DEFAULT (N'') FOR [Delivery_Date]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Taxinvoice_Date]  DEFAULT (N'') FOR [Taxinvoice_Date]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Receipet_Date]  DEFAULT (getdate()) FOR [Receipet_Date]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Discou_Bill]  DEFAULT ((0)) FOR [SA_Discou_Bill]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_PO_Date_RV]  DEFAULT (N'') FOR [PO_Date_RV]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_User_Name]  DEFAULT (N'') FOR [User_Name]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_PC_name]  DEFAULT (N'') FOR [PC_name]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Remark]  DEFAULT (N'') FOR [SA_Remark]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Shop_ID]  DEFAULT (N'') FOR [Shop_ID]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Pay_Date]  DEFAULT (getdate()) FOR [SA_Pay_Date]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Car_Vin]  DEFAULT (N'-') FOR [Car_Vin]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Car_Mile]  DEFAULT ((0)) FOR [Car_Mile]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Car_Date_RV]  DEFAULT (getdate()) FOR [Car_Date_RV]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_User_Tech1]  DEFAULT (N'') FOR [User_Tech1]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_User_Tech2]  DEFAULT (N'') FOR [User_Tech2]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_User_Tech3]  DEFAULT (N'') FOR [User_Tech3]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Oln_Monney]  DEFAULT ((0)) FOR [Oln_Monney]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_DL_ID]  DEFAULT (N'') FOR [DL_ID]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [SaleEx_Vat]  DEFAULT ((0)) FOR [SaleEx_Vat]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [S_Vat]  DEFAULT ((0)) FOR [S_Vat]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  DEFAULT ('00:00:00') FOR [Time_Car_in]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  DEFAULT ('00:00:00') FOR [Time_Car_Out]
        
        ALTER TABLE [dbo].[tb_Sale] ADD  DEFAULT ('-') FOR [insuran_id]
        
        ALTER TABLE [dbo].[tb_User_Account] ADD  DEFAULT ('0') FOR [Chk_17]
        
        ALTER TABLE [dbo].[tb_User_Account] ADD  DEFAULT ('0') FOR [Chk_18]
        
        ALTER TABLE [dbo].[tb_User_Account] ADD  DEFAULT ('0') FOR [Chk_19]
        
        ALTER TABLE [dbo].[tb_User_Account] ADD  DEFAULT ('0') FOR [Chk_20]
        
        ALTER TABLE [dbo].[tb_User_Account] ADD  DEFAULT ('0') FOR [Chk_21]
        
        ALTER TABLE [dbo].[tb_User_Account] ADD  DEFAULT ('0') FOR [Chk_22]

        ALTER TABLE [dbo].[tb_Sale_Installment] ADD  DEFAULT ('INSTALLMENT') FOR [Install_Status]

        ALTER TABLE [dbo].[tb_Sale_Installment_Payment] ADD  CONSTRAINT [DF_Pay_Date]  DEFAULT (getdate()) FOR [Pay_Date]

        ALTER TABLE [dbo].[tb_Sale_Installment_Payment] ADD  CONSTRAINT [DF_Paid_Total]  DEFAULT ((0)) FOR [Paid_Total]

        ALTER TABLE [dbo].[tb_Sale_Installment_Payment] ADD  CONSTRAINT [DF_Balance]  DEFAULT ((0)) FOR [Balance_amount]

        ALTER TABLE [dbo].[tb_Sale_Installment_Payment] ADD  CONSTRAINT [DF_Last_Update]  DEFAULT (getdate()) FOR [updat_last];
    "

            ' A nonzero result from the defaults batch counts as success, and only then is stock
            ' reset.
            If cmd_excuteNonquery() <> 0 Then
                ' Sets every product's Prd_Qty to 0, so the new database starts with the copied
                ' products but no stock on hand. The batch repeats USE so it does not depend on
                ' which database an earlier statement left selected.
                Sql = $"USE [{Replace(newDbName, "]", "]]")}];
            --ชุดที่2
            UPDATE tb_Product SET Prd_Qty=0;"

                ' A tb_Product with no rows updates nothing, which is not a failure.
                Dim updatedRows = cmd_excuteNonquery()
                ' COUNT runs only when no row was updated. An empty tb_Product gives 0 updated and
                ' COUNT 0, so the result is True; 0 updated with 5 rows present gives False.
                Sql = $"USE [{Replace(newDbName, "]", "]]")}]; SELECT COUNT(*) FROM tb_Product"
                If updatedRows > 0 OrElse cmd_excuteScalar() = 0 Then
                    Return True
                Else
                    M_cn.msg_error("ตั้งค่าจำนวนสต็อกไม่สำเร็จ", "ผิดพลาด")
                    Return False
                End If
            Else
                M_cn.msg_error("ตั้งค่าเริ่มต้นคอลัมน์ไม่สำเร็จ", "ผิดพลาด")
                Return False
            End If

        Catch ex As Exception
            ' This path shows a message and ends without a Return, so the function yields
            ' Boolean's default False and the caller drops the database.
            M_cn.msg_confirm("กระบวนการตั้งค่าเริ่มต้นผิดพลาด !" & ex.Message, "แจ้งเตือน")
        End Try
    End Function

End Class
