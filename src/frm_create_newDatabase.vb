''' <summary>
''' Builds a new SQL Server database from an existing one when the user clicks the create button.
''' The click handler checks the typed name, reconnects using the choices on frm_connect_database,
''' rejects a name already on the server and asks for confirmation. Create_new_database then makes
''' the empty database and copies the source's table structure, insert_data_default adds seed rows,
''' column defaults and a few keys, and copy_tables_with_check copies four tables whole with their
''' rows. Each step runs only if the one before it returned True and reports its own error, so the
''' handler simply stops on False. Every query goes through the shared Sql variable and is run by
''' cmd_excuteScalar or cmd_excuteNonquery, so Sql must be set right before each call.
''' </summary>
Public Class frm_create_newDatabase
    ''' <summary>
    ''' Sets the window icon from the project resources and empties the name box, so the form opens
    ''' with no name typed.
    ''' </summary>
    Private Sub frm_create_newDatabase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Home_icon
        txtNewDatabaseName.Text = ""
    End Sub

    ''' <summary>
    ''' Runs the creation in a fixed order: validate the name, reconnect, check the name is free,
    ''' confirm, create and copy the structure, seed, then copy the four data tables. Each failure
    ''' shows a message and ends the click. Steps already done are not undone, so a partly built
    ''' database can remain on the server.
    ''' </summary>
    Private Sub btn_create_new_database_Click(sender As Object, e As EventArgs) Handles btn_create_new_database.Click
        ' The source database is the one chosen on frm_connect_database, not the current
        ' connection's database.
        Dim databaseName As String = frm_connect_database.Combo_Database_Name.Text.Trim()
        ' Trim makes a name of only spaces count as empty in the check below, and leading or
        ' trailing spaces never reach the SQL.
        Dim newdatabaseName As String = txtNewDatabaseName.Text.Trim()
        ' Checked before any connection is made, so an empty name never reaches the server.
        If newdatabaseName = "" Then
            msg_error("กรุณาระบุชื่อฐานข้อมูลใหม่", "ผิดพลาด")
            Exit Sub
        End If


        ' Reconnects with the settings on frm_connect_database before any query: RadioButton1 uses
        ' the LocalDB path, RadioButton2 the server login. If neither is checked, is_connected
        ' stays False and the click ends.
        Dim tryconnect = frm_connect_database
        Dim is_connected As Boolean = False
        If tryconnect.RadioButton1.Checked Then
            ' Only the Boolean result is used here. The path is taken from the connect form
            ' exactly as typed there.
            is_connected = tryconnect.ConnectToLocalDB(tryconnect.Txt_CNPath.Text)
        ElseIf tryconnect.RadioButton2.Checked Then
            ' The server login also names the database from Combo_Database_Name, the same text
            ' used above as the copy source.
            is_connected = tryconnect.ConnectToSqlServer(tryconnect.Combo_Server_name.Text, tryconnect.Combo_Database_Name.Text, tryconnect.Txt_Username.Text, tryconnect.Txt_Password.Text)
        End If
        If is_connected Then
            ' False here means the name already exists.
            If CheckDatabaseExists(newdatabaseName) = False Then
                msg_error("ไม่สามารถสร้างฐานข้อมูลได้ เนื่องจากชื่อ '" & newdatabaseName & "' มีอยู่แล้ว", "ผิดพลาด")
                Exit Sub
            End If
        Else
            ' Reached when the connection attempt returned False and also when neither radio
            ' button is checked.
            msg_error("กรุณาระเชื่อมต่อฐานข้อมูลให้ได้ก่อน", "ผิดพลาด")
            Exit Sub
        End If
        ' Clearing this local variable does not close or reset frm_connect_database. Its default
        ' instance is used again below to refresh the database list.
        tryconnect = Nothing
        ' Only an explicit No cancels. Any other result from confirm goes on to creation.
        If confirm("คุณต้องการสร้างฐานข้อมูลใหม่ชื่อ '" & newdatabaseName & "' ใช่หรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then
            Exit Sub
        End If
        ' The wait cursor covers the long batches that follow.
        Cursor.Current = Cursors.WaitCursor
        ' The old name comes first because it is the source of the table structure.
        Dim i1 As Boolean = Create_new_database(databaseName, newdatabaseName)
        If i1 Then
            ' Seeding runs only if the database and its tables were created.
            Dim i2 As Boolean = insert_data_default(newdatabaseName)
            If i2 Then
                ' This success message appears before the data tables are copied, so the user sees
                ' it even if copy_tables_with_check later reports failures.
                msg_ok("ดำเนินการสร้างฐานข้อมูลและใส่ค่าพื้นฐานเรียบร้อยแล้ว", "สำเร็จ")
            Else
                ' insert_data_default has already shown its error, so the click ends without
                ' another message. The new database and its empty tables stay on the server.
                Exit Sub
            End If
        Else
            ' Create_new_database has already shown its error. If CREATE DATABASE succeeded but
            ' the structure copy failed, the empty database remains, and a later try with the same
            ' name is refused by CheckDatabaseExists.
            Exit Sub
        End If
        ' Runs only when Create_new_database and insert_data_default both returned True; the
        ' click has already ended otherwise.
        Dim i3 As Boolean = copy_tables_with_check(databaseName, newdatabaseName)
        ' When no table could be copied, the database list is not refreshed and the form stays
        ' open.
        If i3 Then
            ' Refills the database list so the new database shows up. The server name is fixed to
            ' the local SQL Express instance.
            With frm_connect_database
                .Select_Database_Names(".\sqlexpress", .Combo_Database_Name)
            End With
            ' Closing happens only after the list refresh. On any earlier stop, the form stays
            ' open with the typed name still in the box.
            Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' Returns True when no database has this name and False when one does, so callers treat False
    ''' as "name taken".
    ''' </summary>
    Function CheckDatabaseExists(databaseName As String) As Boolean
        ' Starts as True so that a count of 0, meaning the name is free, is returned unchanged.
        Dim result As Boolean = True
        ' Single quotes in the name are doubled so it stays one string literal: a'b becomes
        ' 'a''b'. sys.databases lists every database on the server, so the check is not limited to
        ' the source database.
        Sql = "
            USE master; 
            SELECT count(*) FROM sys.databases 
        WHERE name = '" & Replace(databaseName, "'", "''") & "'"
        ' Compared with 0, so any positive count means the name is taken.
        Dim iCount = cmd_excuteScalar()
        ' Example: a name already on the server gives a count of 1, so result becomes False and
        ' the caller shows the name-taken message.
        If iCount > 0 Then
            result = False
        End If
        Return result
    End Function
    ''' <summary>
    ''' Makes an empty database with Thai_CI_AS collation and then the empty tables. ] in the new
    ''' name is doubled so it stays one bracketed identifier.
    ''' </summary>
    Private Function Create_new_database(ByVal oldDbName As String, ByVal newDbName As String) As Boolean
        'สร้าง DB เปล่า
        Sql = String.Format("CREATE DATABASE [{0}] COLLATE Thai_CI_AS;", Replace(newDbName, "]", "]]"))
        ' Example: the name Shop]2 becomes CREATE DATABASE [Shop]]2], which SQL Server reads as
        ' the single identifier Shop]2. Thai_CI_AS makes text comparisons in the new database
        ' case-insensitive and accent-sensitive.
        Dim rowAffect = cmd_excuteNonquery()
        ' A result of 0 counts as failure and stops here; any other value goes on to copy the
        ' structure.
        If rowAffect = 0 Then
            ' The caller treats False as already reported and ends the click without another
            ' message.
            msg_error("สร้างฐานข้อมูลไม่สำเร็จ", "ผิดพลาด")
            Return False
        End If

        ' สร้าง table เปล่า (ไม่ copy ข้อมูล)
        Try
            ' Runs in the old database so INFORMATION_SCHEMA lists its tables. SELECT TOP 0 ...
            ' INTO copies columns, types and IDENTITY but no defaults, keys or indexes;
            ' insert_data_default adds defaults and keys afterwards. TB_Product is skipped because
            ' copy_tables_with_check copies it with its rows. The two inner names sit inside a
            ' string literal, so their single quotes are doubled as well as their ].
            Sql = String.Format("
        USE [{0}];

        DECLARE @TableName NVARCHAR(255), @SQL NVARCHAR(MAX);
        DECLARE TableCursor CURSOR FOR
            SELECT TABLE_NAME FROM INFORMATION_SCHEMA.TABLES
            WHERE TABLE_TYPE = 'BASE TABLE'
              AND TABLE_NAME NOT IN ('TB_Product');

        OPEN TableCursor;
        FETCH NEXT FROM TableCursor INTO @TableName;

        WHILE @@FETCH_STATUS = 0
        BEGIN
            SET @SQL = '
                SELECT TOP 0 * INTO [{1}].dbo.' + QUOTENAME(@TableName) + '
                FROM [{2}].dbo.' + QUOTENAME(@TableName) + ';
            ';
            EXEC (@SQL);
            FETCH NEXT FROM TableCursor INTO @TableName;
        END

        CLOSE TableCursor;
        DEALLOCATE TableCursor;
    ", Replace(oldDbName, "]", "]]"), Replace(Replace(newDbName, "]", "]]"), "'", "''"), Replace(Replace(oldDbName, "]", "]]"), "'", "''"))
            ' cmd_excuteNonquery shows any error itself and returns -1; the function then returns
            ' False, so seeding does not run.
            If cmd_excuteNonquery() = -1 Then Return False
        Catch ex As Exception
            ' Any exception raised inside the Try ends here. ex.Message is appended straight after
            ' the message text with no separator.
            msg_error("คัดลอกโครงสร้างตารางไม่สำเร็จ" & ex.Message, "ผิดพลาด")
            Return False
        End Try
        ' Example: a source with tables A, B and TB_Product leaves the new database with empty A
        ' and B. TB_Product arrives later, with its rows, from copy_tables_with_check.
        Return True
    End Function
    ''' <summary>
    ''' One batch that needs every table from Create_new_database to exist. Defaults, foreign keys
    ''' and the two primary keys those reference are added here because SELECT INTO did not carry
    ''' them over. Constraint names are unique
    ''' within a database, so running this twice on the same database fails on the first duplicate.
    ''' copy_tables_with_check later drops and recreates tb_User_Permission, tbl_help_menu and
    ''' tbl_program_config, so anything added here to those three tables is replaced. The permission
    ''' loop gives users 1 to 5 the same 49 codes with value 1, which is 5 × 49 = 245 rows.
    ''' </summary>
    Private Function insert_data_default(newDbName As String) As Boolean
        ' The batch inserts its seed rows before it adds the DEFAULT constraints, so columns that
        ' the INSERTs leave out get no default value. Each PRIMARY KEY is added before the FOREIGN
        ' KEY that references it: tbl_loan_type before FK_contract_loan_type, and
        ' tbl_loan_contract before FK_payment_contract. A foreign key needs a key on the
        ' referenced column, so reordering those statements makes the batch fail. Only ] in the
        ' name is doubled because the name appears only inside brackets in USE.
        Sql = String.Format("USE [{0}];
    --ชุดที่1
        INSERT INTO dbo.tb_User_Account 
            (Em_ID, Date_Uac, Username, Password, Shop_ID, FirstName, LastName, Division, Remark, Classified, Supervisor_name, Line_Post_ON_OFF, Line_Token, admin, manage, Line_Userid)
        VALUES 
            (NULL, '2025-07-01', 'admin', '1234', 'S01', 'adminTest', '-', 'กรรมการบริหาร', '-', 'หัวหน้าควบคุมงาน', 'adminTest -', 0, NULL, 'xxxx', 'xxxxxxx', NULL);

       
        --ชุดที่2
        INSERT INTO dbo.tb_Shop 
            (LineID,Shop_Date, Shop_ID, Shop_Name, Shop_Detail, Shop_Address, Shop_Address2, Shop_Phone, Shop_Email, Shop_Email_Password, Facebook, Zis_Pic_X, Zis_Pic_Y, Shop_Taxid, BookName, BookID, BankName)
        VALUES 
            (1,'2025-07-01', 'S01', 'บริษัทxxxxxจำกัด', '', 'xx9xxxx', 'อำเภอxxxx', '095-xxxxxxxx', 'Emailxxxxx', '','', 100, 100, 'xxxxxxxxxxxxx', 'บริษัท xxxx จำกัด', 'xxx-8-xxxxx-x', 'กสิกรxx');

        --ชุดที่3 
        DECLARE @user_id INT = 1;

        WHILE @user_id <= 5
        BEGIN
            INSERT INTO tb_User_Permission_access (user_id, permiss_code, permiss_value)
            VALUES 
                (@user_id, 1, 1), (@user_id, 10, 1), (@user_id, 11, 1), (@user_id, 12, 1), (@user_id, 13, 1),
                (@user_id, 14, 1), (@user_id, 15, 1), (@user_id, 16, 1), (@user_id, 17, 1), (@user_id, 18, 1),
                (@user_id, 19, 1), (@user_id, 2, 1), (@user_id, 20, 1), (@user_id, 21, 1), (@user_id, 22, 1),
                (@user_id, 23, 1), (@user_id, 24, 1), (@user_id, 25, 1), (@user_id, 26, 1), (@user_id, 27, 1),
                (@user_id, 28, 1), (@user_id, 29, 1), (@user_id, 3, 1), (@user_id, 30, 1), (@user_id, 31, 1),
                (@user_id, 32, 1), (@user_id, 33, 1), (@user_id, 34, 1), (@user_id, 35, 1), (@user_id, 36, 1),
                (@user_id, 37, 1), (@user_id, 38, 1), (@user_id, 39, 1), (@user_id, 4, 1), (@user_id, 40, 1),
                (@user_id, 41, 1), (@user_id, 42, 1), (@user_id, 43, 1), (@user_id, 47, 1), (@user_id, 48, 1),
                (@user_id, 49, 1), (@user_id, 5, 1), (@user_id, 50, 1), (@user_id, 51, 1), (@user_id, 52, 1),
                (@user_id, 6, 1), (@user_id, 7, 1), (@user_id, 8, 1), (@user_id, 9, 1);

            SET @user_id += 1;
        END;

        --ชุดที่4
        INSERT INTO dbo.tb_Setting
            (DB_Version, LimitImage_inspection)
        VALUES 
            ('V 2025-07-01', 10);

        --ชุดที่6 
        INSERT INTO dbo.TB_Book_Bank 
            (Book_ID, Book_Name, Book_Bank_Name, Book_Loca, Book_Type, Book_Status, Book_Remark, 
             Activate1, Activate2, Activate3, Activate4, Activate5, Activate6, Activate7, Activate8, Activate9)
        VALUES 
            (N'111-111-11111-11', N'ชื่อสมุดบัญชีที่1', N'ธนาคาร1', N'สาขา1', N'บัญชีรับ-จ่าย', N'เปิดใช้', NULL, 
             1, 1, 1, 1, 1, 1, 1, 1, 0);

        --ชุดที่7
        INSERT INTO dbo.TB_Book_Bank_Permiss 
            (Book_ID, User_Permiss)
        VALUES 
            (N'111-111-11111-11', N'admin')

ALTER TABLE [dbo].[TB_Book_Bank_Transaction] ADD  CONSTRAINT [DF_TB_Book_Bank_Transaction_Trans_Date]  DEFAULT (getdate()) FOR [Trans_Date]

ALTER TABLE [dbo].[TB_Book_Bank_Transaction] ADD  CONSTRAINT [DF_TB_Book_Bank_Transaction_Trans_Type]  DEFAULT (N'การโอน') FOR [Trans_Type]

ALTER TABLE [dbo].[TB_Book_Bank_Transaction] ADD  CONSTRAINT [DF_TB_Book_Bank_Transaction_Memmo]  DEFAULT (N'') FOR [Memmo]

ALTER TABLE [dbo].[TB_Book_Bank_Transaction] ADD  CONSTRAINT [DF_TB_Book_Bank_Transaction_Income]  DEFAULT ((0)) FOR [Income]

ALTER TABLE [dbo].[TB_Book_Bank_Transaction] ADD  CONSTRAINT [DF_TB_Book_Bank_Transaction_Expense]  DEFAULT ((0)) FOR [Expense]

ALTER TABLE [dbo].[TB_Book_Bank_Transaction] ADD  CONSTRAINT [DF_TB_Book_Bank_Transaction_Updated_Date]  DEFAULT (getdate()) FOR [Updated_Date]

ALTER TABLE [dbo].[TB_Cancle_Bil] ADD  CONSTRAINT [DF_TB_Cancle_Bil_CL_Status]  DEFAULT (N'รออนุมัติ') FOR [CL_Status]

ALTER TABLE [dbo].[TB_contac] ADD  CONSTRAINT [DF_TB_contac_ct_date]  DEFAULT (getdate()) FOR [ct_date]

ALTER TABLE [dbo].[TB_contac_bil] ADD  CONSTRAINT [DF_TB_contac_bil_QR_dateTime_ad]  DEFAULT (getdate()) FOR [QR_dateTime_ad]

ALTER TABLE [dbo].[TB_contac_Query_default] ADD  CONSTRAINT [DF_TB_contac_Query_default_QR_Group]  DEFAULT (N'ข้อมูลติดต่อ') FOR [QR_Group]

ALTER TABLE [dbo].[TB_contac_Query_sub] ADD  CONSTRAINT [DF_TB_contac_Query_SF_score1]  DEFAULT ((0)) FOR [SF_score1]

ALTER TABLE [dbo].[TB_contac_Query_sub] ADD  CONSTRAINT [DF_TB_contac_Query_SF_score2]  DEFAULT ((0)) FOR [SF_score2]

ALTER TABLE [dbo].[TB_contac_Query_sub] ADD  CONSTRAINT [DF_TB_contac_Query_SF_score3]  DEFAULT ((0)) FOR [SF_score3]

ALTER TABLE [dbo].[TB_contac_Query_sub] ADD  CONSTRAINT [DF_TB_contac_Query_SF_score4]  DEFAULT ((0)) FOR [SF_score4]

ALTER TABLE [dbo].[TB_contac_Query_sub] ADD  CONSTRAINT [DF_TB_contac_Query_SF_score5]  DEFAULT ((0)) FOR [SF_score5]

ALTER TABLE [dbo].[TB_Customer] ADD  CONSTRAINT [DF_TB_Customer_CS_date_time_ad]  DEFAULT (getdate()) FOR [CS_date_time_ad]

ALTER TABLE [dbo].[TB_Dealer] ADD  CONSTRAINT [DF_TB_Dealer_DL_CreditM]  DEFAULT ((0)) FOR [DL_CreditM]

ALTER TABLE [dbo].[TB_Emproyee] ADD  CONSTRAINT [DF_TB_Emproyee_Em_date_ad]  DEFAULT (getdate()) FOR [Em_date_ad]

ALTER TABLE [dbo].[TB_Emproyee_Category_access] ADD  DEFAULT ((0)) FOR [can_view_all]

ALTER TABLE [dbo].[TB_Emproyee_compensation_record] ADD  DEFAULT (getdate()) FOR [Record_Date]

ALTER TABLE [dbo].[TB_Emproyee_Query_bil] ADD  CONSTRAINT [DF_TB_Emproyee_bil_QR_dateTime_ad]  DEFAULT (getdate()) FOR [QR_dateTime_ad]

ALTER TABLE [dbo].[TB_Emproyee_Query_default] ADD  CONSTRAINT [DF_TB_Emproyee_Query_default_QR_Group]  DEFAULT (N'') FOR [QR_Group]

ALTER TABLE [dbo].[TB_Emproyee_Query_sub] ADD  CONSTRAINT [DF_TB_Emproyee_Query_SF_score1]  DEFAULT ((0)) FOR [SF_score1]

ALTER TABLE [dbo].[TB_Emproyee_Query_sub] ADD  CONSTRAINT [DF_TB_Emproyee_Query_SF_score2]  DEFAULT ((0)) FOR [SF_score2]

ALTER TABLE [dbo].[TB_Emproyee_Query_sub] ADD  CONSTRAINT [DF_TB_Emproyee_Query_SF_score3]  DEFAULT ((0)) FOR [SF_score3]

ALTER TABLE [dbo].[TB_Emproyee_Query_sub] ADD  CONSTRAINT [DF_TB_Emproyee_Query_SF_score4]  DEFAULT ((0)) FOR [SF_score4]

ALTER TABLE [dbo].[TB_Emproyee_Query_sub] ADD  CONSTRAINT [DF_TB_Emproyee_Query_SF_score5]  DEFAULT ((0)) FOR [SF_score5]

ALTER TABLE [dbo].[TB_Emproyee_salary_start] ADD  CONSTRAINT [DF_TB_Emproyee_salary_start_M_income]  DEFAULT ((0)) FOR [M_income]

ALTER TABLE [dbo].[TB_Emproyee_salary_start] ADD  CONSTRAINT [DF_TB_Emproyee_salary_start_M_paid]  DEFAULT ((0)) FOR [M_paid]

ALTER TABLE [dbo].[TB_Emproyee_salary_sub] ADD  CONSTRAINT [DF_TB_Emproyee_salary_sub_M_income]  DEFAULT ((0)) FOR [M_income]

ALTER TABLE [dbo].[TB_Emproyee_salary_sub] ADD  CONSTRAINT [DF_TB_Emproyee_salary_sub_M_paid]  DEFAULT ((0)) FOR [M_paid]

ALTER TABLE [dbo].[TB_Home] ADD  CONSTRAINT [DF_TB_Home_H_Foman]  DEFAULT (N'-') FOR [H_Foman]

ALTER TABLE [dbo].[TB_Home] ADD  CONSTRAINT [DF_TB_Home_H_Date_Start]  DEFAULT (getdate()) FOR [H_Date_Start]

ALTER TABLE [dbo].[TB_Home] ADD  CONSTRAINT [DF_TB_Home_H_Date_End]  DEFAULT (getdate()) FOR [H_Date_End]

ALTER TABLE [dbo].[TB_Home] ADD  CONSTRAINT [DF_TB_Home_H_Date_Success]  DEFAULT (getdate()) FOR [H_Date_Success]

ALTER TABLE [dbo].[TB_Home] ADD  CONSTRAINT [DF_TB_Home_H_Status_plan]  DEFAULT (N'รอดำเนินการ') FOR [H_Status_plan]

ALTER TABLE [dbo].[TB_Home_images] ADD  CONSTRAINT [DF_TB_Home_images_uploaded_at]  DEFAULT (getdate()) FOR [uploaded_at]

ALTER TABLE [dbo].[TB_Home_images_link] ADD  CONSTRAINT [DF_TB_Home_images_link_linkad_date]  DEFAULT (getdate()) FOR [linkad_date]

ALTER TABLE [dbo].[TB_Home_inspection] ADD  CONSTRAINT [DF__TB_Home_i__creat__269B8162]  DEFAULT (getdate()) FOR [created_at]

ALTER TABLE [dbo].[TB_Home_inspection] ADD  CONSTRAINT [DF_TB_Home_inspection_line_post]  DEFAULT ((0)) FOR [line_post]

ALTER TABLE [dbo].[TB_Home_inspection_images] ADD  CONSTRAINT [DF__TB_Home_i__uploa__2977EE0D]  DEFAULT (getdate()) FOR [uploaded_at]

ALTER TABLE [dbo].[TB_Home_Interested] ADD  CONSTRAINT [DF_TB_Home_Interested_IR_PJ_ID]  DEFAULT (N'-') FOR [IR_PJ_ID]

ALTER TABLE [dbo].[TB_Home_Interested] ADD  CONSTRAINT [DF_TB_Home_Interested_IR_H_ID]  DEFAULT (N'-') FOR [IR_H_ID]

ALTER TABLE [dbo].[TB_Home_Interested] ADD  CONSTRAINT [DF_TB_Home_Interested_IR_Name_Lastname]  DEFAULT (N'-') FOR [IR_Name_Lastname]

ALTER TABLE [dbo].[TB_Home_Interested] ADD  CONSTRAINT [DF_TB_Home_Interested_IR_Nic_Name]  DEFAULT (N'-') FOR [IR_Nic_Name]

ALTER TABLE [dbo].[TB_Home_Interested] ADD  CONSTRAINT [DF_TB_Home_Interested_IR_Status]  DEFAULT (N'-') FOR [IR_Status]

ALTER TABLE [dbo].[TB_Home_Interested] ADD  CONSTRAINT [DF_TB_Home_Interested_IR_Remark]  DEFAULT (N'-') FOR [IR_Remark]

ALTER TABLE [dbo].[TB_Home_Interested] ADD  DEFAULT ((0)) FOR [IR_Income]

ALTER TABLE [dbo].[TB_Home_Interested_Detail] ADD  DEFAULT (N'0') FOR [Follo_LinePost]

ALTER TABLE [dbo].[TB_Home_Interested_Detail_Transfer] ADD  DEFAULT (N'0') FOR [Follo_LinePost]

ALTER TABLE [dbo].[tb_Home_Interested_Tracking_Theme] ADD  DEFAULT ((1)) FOR [IsActive]

ALTER TABLE [dbo].[TB_Home_Interested_Tracking_Transfer] ADD  CONSTRAINT [DF__TB_Home_I__Trans__3F322502]  DEFAULT (getdate()) FOR [TransferDate]

ALTER TABLE [dbo].[TB_Home_Interested_User_Theme] ADD  DEFAULT ((0)) FOR [IsTeam]

ALTER TABLE [dbo].[TB_Home_Interested_User_Theme] ADD  DEFAULT ((1)) FOR [IsTeamLeader]

ALTER TABLE [dbo].[TB_Home_videos] ADD  CONSTRAINT [DF_TB_Home_videos_uploaded_at]  DEFAULT (getdate()) FOR [uploaded_at]

ALTER TABLE [dbo].[TB_Project] ADD  CONSTRAINT [DF_TB_Project_PJ_Money1]  DEFAULT ((0)) FOR [PJ_Money1]

ALTER TABLE [dbo].[TB_Project] ADD  CONSTRAINT [DF_TB_Project_PJ_Money2]  DEFAULT ((0)) FOR [PJ_Money2]

ALTER TABLE [dbo].[TB_Project] ADD  DEFAULT ((10)) FOR [PJ_Limit_image]

ALTER TABLE [dbo].[TB_Project] ADD  DEFAULT ((10)) FOR [PJ_Limit_video]

ALTER TABLE [dbo].[TB_Project] ADD  DEFAULT ((100)) FOR [PJ_videoMaxziseMB]

ALTER TABLE [dbo].[TB_Project] ADD  CONSTRAINT [DF_TB_Project_PJ_Status]  DEFAULT (N'รอดำเนินการ') FOR [PJ_Status]

ALTER TABLE [dbo].[TB_Project] ADD  CONSTRAINT [DF_TB_Project_PJ_Date_Success]  DEFAULT (getdate()) FOR [PJ_Date_Success]

ALTER TABLE [dbo].[TB_Purchase_agreement] ADD  DEFAULT (N'เปิดใบสัญญา') FOR [kpi_target_id]

ALTER TABLE [dbo].[TB_Reservation] ADD  CONSTRAINT [DF_TB_Reservation_Re_Price]  DEFAULT ((0)) FOR [Re_Price]

ALTER TABLE [dbo].[TB_Reservation] ADD  DEFAULT (N'เปิดใบจอง') FOR [kpi_target_id]

ALTER TABLE [dbo].[TB_Satisfaction] ADD  CONSTRAINT [DF_TB_Satisfaction_Query_SF_dateTime_ad]  DEFAULT (getdate()) FOR [QR_dateTime_ad]

ALTER TABLE [dbo].[TB_Satisfaction_Query] ADD  CONSTRAINT [DF_TB_Satisfaction_SF_score1]  DEFAULT ((0)) FOR [SF_score1]

ALTER TABLE [dbo].[TB_Satisfaction_Query] ADD  CONSTRAINT [DF_TB_Satisfaction_SF_score2]  DEFAULT ((0)) FOR [SF_score2]

ALTER TABLE [dbo].[TB_Satisfaction_Query] ADD  CONSTRAINT [DF_TB_Satisfaction_SF_score3]  DEFAULT ((0)) FOR [SF_score3]

ALTER TABLE [dbo].[TB_Satisfaction_Query] ADD  CONSTRAINT [DF_TB_Satisfaction_SF_score4]  DEFAULT ((0)) FOR [SF_score4]

ALTER TABLE [dbo].[TB_Satisfaction_Query] ADD  CONSTRAINT [DF_TB_Satisfaction_SF_score5]  DEFAULT ((0)) FOR [SF_score5]

ALTER TABLE [dbo].[TB_Satisfaction_Query_default] ADD  CONSTRAINT [DF_TB_Satisfaction_Query_default_QR_Group]  DEFAULT (N'บริการ') FOR [QR_Group]

ALTER TABLE [dbo].[TB_taget_week] ADD  CONSTRAINT [DF_TB_taget_week_tg_status]  DEFAULT (N'รอดำเนินการ') FOR [tg_status]

ALTER TABLE [dbo].[TB_taget_week_sub] ADD  CONSTRAINT [DF_TB_taget_week_sub_date_start]  DEFAULT (getdate()) FOR [date_start]

ALTER TABLE [dbo].[TB_taget_week_sub] ADD  CONSTRAINT [DF_TB_taget_week_sub_date_end]  DEFAULT (getdate()) FOR [date_end]

ALTER TABLE [dbo].[TB_taget_week_sub] ADD  CONSTRAINT [DF_TB_taget_week_sub_date_success]  DEFAULT (getdate()) FOR [date_success]

ALTER TABLE [dbo].[TB_taget_week_sub] ADD  CONSTRAINT [DF_TB_taget_week_sub_status]  DEFAULT (N'รอดำเนินการ') FOR [status]

ALTER TABLE [dbo].[tb_User_Account] ADD  CONSTRAINT [DF_tb_User_Account_Division]  DEFAULT (N'-') FOR [Division]

ALTER TABLE [dbo].[tb_User_Permission] ADD  CONSTRAINT [DF_tb_User_Permission_permiss_rows]  DEFAULT (N'0') FOR [permiss_rows]

ALTER TABLE [dbo].[tb_User_Permission] ADD  CONSTRAINT [DF_tb_User_Permission_permiss_priority]  DEFAULT (N'0') FOR [permiss_priority]

ALTER TABLE [dbo].[TB_Work_Plan] ADD  CONSTRAINT [DF_TB_Work_Plan_W_success_date]  DEFAULT (getdate()) FOR [W_success_date]

ALTER TABLE [dbo].[tbl_cash_expense_header] ADD  DEFAULT (getdate()) FOR [created_at]

ALTER TABLE [dbo].[tbl_cash_expense_header] ADD  DEFAULT (getdate()) FOR [updated_at]

ALTER TABLE [dbo].[tbl_cash_income_header] ADD  DEFAULT (getdate()) FOR [created_at]

ALTER TABLE [dbo].[tbl_cash_income_header] ADD  DEFAULT (getdate()) FOR [updated_at]

ALTER TABLE [dbo].[tbl_help_menu] ADD  DEFAULT ((1)) FOR [is_active]

ALTER TABLE [dbo].[tbl_help_menu] ADD  DEFAULT ((0)) FOR [sort_order]

ALTER TABLE [dbo].[tbl_help_menu] ADD  DEFAULT (getdate()) FOR [created_at]

ALTER TABLE [dbo].[tbl_help_menu] ADD  DEFAULT (getdate()) FOR [updated_at]

ALTER TABLE [dbo].[tbl_invoice_Header_ap] ADD  DEFAULT ((0)) FOR [amount_due]

ALTER TABLE [dbo].[tbl_invoice_Header_ap] ADD  DEFAULT (getdate()) FOR [created_at]

ALTER TABLE [dbo].[tbl_invoice_Header_ap] ADD  DEFAULT (getdate()) FOR [updated_at]

ALTER TABLE [dbo].[tbl_MR_Header] ADD  DEFAULT ('รออนุมัติ') FOR [mr_status]

ALTER TABLE [dbo].[tbl_MR_Header] ADD  DEFAULT (getdate()) FOR [created_at]

ALTER TABLE [dbo].[tbl_MR_Header] ADD  DEFAULT (getdate()) FOR [updated_at]

ALTER TABLE [dbo].[tbl_payment_header] ADD  DEFAULT (getdate()) FOR [created_at]

ALTER TABLE [dbo].[tbl_payment_header] ADD  DEFAULT (getdate()) FOR [updated_at]

ALTER TABLE [dbo].[tbl_plan_home_task] ADD  CONSTRAINT [DF_tbl_plan_home_task_status]  DEFAULT (N'รอดำเนินการ') FOR [status]

ALTER TABLE [dbo].[tbl_plan_project_phase] ADD  CONSTRAINT [DF_tbl_plan_project_phase_status]  DEFAULT (N'รอดำเนินการ') FOR [status]

ALTER TABLE [dbo].[tbl_PO_Header] ADD  CONSTRAINT [DF__tbl_PO_He__po_st__73A5ED41]  DEFAULT ('Draft') FOR [po_status]

ALTER TABLE [dbo].[tbl_PO_Header] ADD  CONSTRAINT [DF__tbl_PO_He__disco__749A117A]  DEFAULT ('amount') FOR [discount_type]

ALTER TABLE [dbo].[tbl_PO_Header] ADD  CONSTRAINT [DF__tbl_PO_He__disco__758E35B3]  DEFAULT ((0)) FOR [discount_amount]

ALTER TABLE [dbo].[tbl_PO_Header] ADD  CONSTRAINT [DF__tbl_PO_He__vat_p__768259EC]  DEFAULT ((7.00)) FOR [vat_percent]

ALTER TABLE [dbo].[tbl_PO_Header] ADD  CONSTRAINT [DF__tbl_PO_He__po_cr__77767E25]  DEFAULT (getdate()) FOR [po_created_at]

ALTER TABLE [dbo].[tbl_PO_Header] ADD  CONSTRAINT [DF__tbl_PO_He__po_up__786AA25E]  DEFAULT (getdate()) FOR [po_updated_at]

ALTER TABLE [dbo].[tbl_PO_item] ADD  DEFAULT ((0)) FOR [unit_price]

ALTER TABLE [dbo].[tbl_PO_item] ADD  DEFAULT ((0)) FOR [unit_service_cost]

ALTER TABLE [dbo].[tbl_PO_item] ADD  DEFAULT ((0)) FOR [discount_amount]

ALTER TABLE [dbo].[tbl_program_config] ADD  CONSTRAINT [DF__tbl_progr__updat__375BF910]  DEFAULT (getdate()) FOR [updated_at]

ALTER TABLE [dbo].[tbl_receipt] ADD  DEFAULT (getdate()) FOR [DateTimeNow]

ALTER TABLE [dbo].[tbl_loan_contract] ADD  CONSTRAINT [DF__tbl_loan___inter__4A6ECD84]  DEFAULT ((0)) FOR [interest_rate]

ALTER TABLE [dbo].[tbl_loan_contract] ADD  CONSTRAINT [DF__tbl_loan___statu__4B62F1BD]  DEFAULT ('OPEN') FOR [status]

ALTER TABLE [dbo].[tbl_loan_contract] ADD  CONSTRAINT [DF__tbl_loan___creat__4C5715F6]  DEFAULT (getdate()) FOR [created_at]

ALTER TABLE [dbo].[tbl_loan_type] ADD  CONSTRAINT [PK_tbl_loan_type] PRIMARY KEY ([loan_type_id])

ALTER TABLE [dbo].[tbl_loan_contract]  WITH CHECK ADD  CONSTRAINT [FK_contract_loan_type] FOREIGN KEY([loan_type_id])
REFERENCES [dbo].[tbl_loan_type] ([loan_type_id])

ALTER TABLE [dbo].[tbl_loan_contract] CHECK CONSTRAINT [FK_contract_loan_type]

ALTER TABLE [dbo].[tbl_loan_payment] ADD  CONSTRAINT [DF__tbl_loan___creat__4F3382A1]  DEFAULT (getdate()) FOR [created_at]

ALTER TABLE [dbo].[tbl_loan_contract] ADD  CONSTRAINT [PK_tbl_loan_contract] PRIMARY KEY ([contract_id])

ALTER TABLE [dbo].[tbl_loan_payment]  WITH CHECK ADD  CONSTRAINT [FK_payment_contract] FOREIGN KEY([contract_id])
REFERENCES [dbo].[tbl_loan_contract] ([contract_id])

ALTER TABLE [dbo].[tbl_loan_payment] CHECK CONSTRAINT [FK_payment_contract]

ALTER TABLE [dbo].[tbl_loan_creditor] ADD  CONSTRAINT [DF_tbl_loan_creditor_interest_rate]  DEFAULT ((0)) FOR [interest_rate]

ALTER TABLE [dbo].[tbl_loan_creditor] ADD  CONSTRAINT [DF__tbl_loan___is_ac__3EFD1AD8]  DEFAULT ((1)) FOR [is_active]

ALTER TABLE [dbo].[tbl_loan_creditor] ADD  CONSTRAINT [DF__tbl_loan___creat__3FF13F11]  DEFAULT (getdate()) FOR [created_at]

ALTER TABLE [dbo].[tbl_loan_type] ADD  CONSTRAINT [DF__tbl_loan___is_ac__53F837BE]  DEFAULT ((1)) FOR [is_active]

ALTER TABLE [dbo].[tbl_loan_type] ADD  CONSTRAINT [DF__tbl_loan___creat__54EC5BF7]  DEFAULT (getdate()) FOR [created_at]

;", Replace(newDbName, "]", "]]"))
        ' Success is judged only by a positive count from cmd_excuteNonquery.
        Dim n = cmd_excuteNonquery()
        ' The INSERTs write 250 rows in all: 1 account, 1 shop, 5 × 49 permissions, 1 setting, 1
        ' bank book and 1 book permission. The ALTER statements add no rows. Any positive count
        ' from cmd_excuteNonquery is taken as success.
        If n > 0 Then
            Return True
        Else
            ' The new database stays with its empty tables. Because its name now exists, a retry
            ' with that name is refused by CheckDatabaseExists.
            msg_error("ใส่ค่าข้อมูลเริ่มต้นไม่สำเร็จ", "ผิดพลาด")
            Return False
        End If

    End Function
    ''' <summary>
    ''' Copies whole tables with their rows. The three tables other than TB_Product already exist
    ''' empty from Create_new_database, and SELECT INTO fails when the target exists, so each target
    ''' is dropped first. Names come only from this fixed list and go into brackets and the
    ''' OBJECT_ID string without escaping, so any name added must contain no ] or '.
    ''' </summary>
    Function copy_tables_with_check(oldDbName As String, newDbName As String) As Boolean
        ' Only TB_Product is absent from the new database at this point, so the drop step below
        ' finds nothing to drop for it.
        Dim tables As New List(Of String)() From {
                                                        "TB_Product",
                                                        "tb_User_Permission",
                                                        "tbl_help_menu",
                                                        "tbl_program_config"
                                                        }

        ' Collects the names that copied, for the final message and for deciding the return value.
        Dim copiedTables As New List(Of String)()

        ' Each table has its own Try, so an error on one table is reported and the loop moves on
        ' to the next.
        For Each tableName In tables
            Try
                ' ตรวจสอบว่าตารางมีอยู่แล้วใน DB ใหม่หรือไม่
                Sql = String.Format("
                IF OBJECT_ID('[{0}].dbo.[{1}]', 'U') IS NOT NULL
                DROP TABLE [{2}].dbo.[{3}];
            ", Replace(Replace(newDbName, "]", "]]"), "'", "''"), tableName, Replace(newDbName, "]", "]]"), tableName)
                ' The name appears inside a string literal for OBJECT_ID, so ' is doubled there,
                ' while DROP TABLE only needs ] doubled. The result is not checked. A table left
                ' in place makes the SELECT INTO below fail, since SELECT INTO cannot write into
                ' an existing table.
                cmd_excuteNonquery()
                ' สร้าง Command คัดลอกตาราง
                Sql = String.Format("
                SELECT * INTO [{0}].dbo.[{1}]
                FROM [{2}].dbo.[{3}];
            ", Replace(newDbName, "]", "]]"), tableName, Replace(oldDbName, "]", "]]"), tableName)
                ' SELECT INTO creates the target with the source's columns and copies every row.
                ' The count returned is the number of rows copied, so a source with 120 rows gives
                ' 120.
                Dim rowAffect = cmd_excuteNonquery()
                ' A source table with zero rows returns 0 here, so the new table's existence is
                ' checked before counting it as a failure.
                Sql = String.Format("SELECT CASE WHEN OBJECT_ID('[{0}].dbo.[{1}]', 'U') IS NULL THEN 0 ELSE 1 END", Replace(Replace(newDbName, "]", "]]"), "'", "''"), tableName)
                ' OrElse runs the existence query only when rowAffect is 0 or less, and
                ' cmd_excuteScalar uses the Sql set just above. Example: an empty tbl_help_menu
                ' copies 0 rows, the check returns 1, and the table is still counted as copied.
                If rowAffect > 0 OrElse cmd_excuteScalar() > 0 Then
                    copiedTables.Add(tableName)
                Else
                    ' Reached when no rows were reported and the table does not exist in the new
                    ' database.
                    msg_error("คัดลอกตาราง " & tableName & " ไม่สำเร็จ", "ผิดพลาด")
                End If
            Catch ex As Exception
                ' Exceptions are caught per table, so the loop still tries the remaining names.
                msg_error("เกิดข้อผิดพลาดขณะคัดลอกตาราง " & tableName & vbCrLf & ex.Message, "ผิดพลาด")
            End Try
        Next

        ' Returns True when at least one table was copied, even if others failed.
        If copiedTables.Count > 0 Then
            ' Lists the copied tables one per line. Tables that failed have already shown their
            ' own message.
            Dim msg = "คัดลอกตารางสำเร็จ: " & vbCrLf & String.Join(vbCrLf, copiedTables)
            msg_ok(msg, "สำเร็จ")
            ' True leads the caller to refresh the database list and close the form.
            Return True
        Else
            msg_error("ไม่สามารถคัดลอกตารางใด ๆ ได้เลย", "ผิดพลาด")
            ' False keeps the form open. The new database still holds its structure and seed rows.
            Return False

        End If
    End Function

End Class
