''' <summary>
''' Brings the shop's SQL Server schema up to what the running program expects by probing for tables
''' and columns and creating, altering or seeding them when they are absent. chk_update_table is the
''' entry point: it ensures tb_Program_Setting has a DB_Version column, runs
''' EnsureSaleDepositTables, and then runs the remaining steps only when the stored DB_Version
''' differs from the text of frm_Login.LBL_V_Date, writing that text back as the last step. The
''' older steps run a SELECT through M_cn and treat an exception as meaning the object is missing,
''' so the real change sits in the Catch branch. The newer helpers put IF NOT EXISTS checks inside
''' the SQL instead. Every step goes through the shared M_cn.Sql and M_cn.cmd fields, so each one
''' overwrites the command text left by the one before it.
''' </summary>
Module M_uptable
    ''' <summary>
    ''' First makes sure tb_Program_Setting carries DB_Version and InvoiceID. It then compares the
    ''' stored DB_Version with the login label text, and only a NULL or a mismatch runs the
    ''' version-gated block. The new text is stored at the end of that block, so a later start with
    ''' the same label text skips the block.
    ''' </summary>
    Friend Sub chk_update_table()
        Try
            ' This is a probe: reading DB_Version is expected to raise an exception when the
            ' column is absent, and the Catch below then adds it. The returned table is not used
            ' for anything else.
            M_cn.Sql = "Select DB_Version from tb_Program_Setting"
            Dim dt As DataTable = M_cn.cmd_excuteTeDataTable
        Catch ex As Exception

            ' Adds both columns in one statement. This branch runs only when the probe above
            ' failed, which the code reads as the columns being absent.
            M_cn.Sql = "ALTER TABLE tb_Program_Setting ADD DB_Version nvarchar(20), InvoiceID nvarchar(10)"
            ' The seeding UPDATE runs only when the ALTER call reports a nonzero result. A zero
            ' result leaves the new columns NULL, and the IsDBNull test further down still treats
            ' NULL as out of date.
            If M_cn.cmd_excuteNonquery = 0 Then
            Else
                ' Seeds every settings row with DB_Version '0000-00-00' and InvoiceID 'IV'. Unless
                ' the login label holds exactly '0000-00-00', the comparison below then differs
                ' and the full migration runs on this first start.
                M_cn.Sql = "UPDATE tb_Program_Setting SET DB_Version='0000-00-00', InvoiceID='IV'"
                If M_cn.cmd_excuteNonquery = 0 Then
                Else

                End If
            End If
        End Try

        ' Re-reads the setting after the possible ALTER so the check sees the freshly added and
        ' seeded column. Only the first row is examined, so the settings table is treated as
        ' holding a single row.
        M_cn.Sql = "select DB_Version from tb_Program_Setting"
        Dim dtt As DataTable = M_cn.cmd_excuteTeDataTable
        ' This call sits before and outside the version test, so the deposit tables are checked
        ' and repaired on every call that reaches this point, whatever version is stored. Its SQL
        ' batch rolls back and rethrows on failure.
        EnsureSaleDepositTables()
        ' Example: a stored '0000-00-00' against a label text of 'X' differs, so the block runs;
        ' once the final update stores 'X', the next start with the same label skips everything
        ' inside. OrElse makes sure the string comparison never receives a DBNull.
        If IsDBNull(dtt.Rows(0).Item("DB_Version")) OrElse dtt.Rows(0).Item("DB_Version") <> frm_Login.LBL_V_Date.Text Then

            Try
                ' TOP(1) keeps the probe small. A missing table raises an exception, and the Catch
                ' then creates and seeds the table.
                M_cn.Sql = "select TOP(1) * from TB_Print_Check_Waranty"
                Dim dt As DataTable = M_cn.cmd_excuteTeDataTable
            Catch ex As Exception
                ' RowsID is an IDENTITY column, so the seed inserts below supply only Chk_Print
                ' and Waranty_Detail.
                M_cn.Sql = "CREATE TABLE [dbo].[TB_Print_Check_Waranty]( [RowsID] [int] IDENTITY(1,1) NOT NULL, [Chk_Print] [nchar](10) NULL, [Waranty_Detail] [nvarchar](250) NULL ) ON [PRIMARY]"
                If M_cn.cmd_excuteNonquery() = 0 Then
                Else
                    ' Five default rows, with Chk_Print '1' to '5' and fixed Thai detail text, are
                    ' inserted only when the CREATE call reported a nonzero result. The results of
                    ' the inserts themselves are not checked.
                    M_cn.Sql = "INSERT INTO [dbo].[TB_Print_Check_Waranty]([Chk_Print],[Waranty_Detail])VALUES('1','เงื่อนไขที่1')"
                    M_cn.cmd_excuteNonquery()

                    M_cn.Sql = "INSERT INTO [dbo].[TB_Print_Check_Waranty]([Chk_Print],[Waranty_Detail])VALUES('2','เงื่อนไขที่2')"
                    M_cn.cmd_excuteNonquery()

                    M_cn.Sql = "INSERT INTO [dbo].[TB_Print_Check_Waranty]([Chk_Print],[Waranty_Detail])VALUES('3','เงื่อนไขที่3')"
                    M_cn.cmd_excuteNonquery()

                    M_cn.Sql = "INSERT INTO [dbo].[TB_Print_Check_Waranty]([Chk_Print],[Waranty_Detail])VALUES('4','เงื่อนไขที่4')"
                    M_cn.cmd_excuteNonquery()

                    M_cn.Sql = "INSERT INTO [dbo].[TB_Print_Check_Waranty]([Chk_Print],[Waranty_Detail])VALUES('5','เงื่อนไขที่5')"
                    M_cn.cmd_excuteNonquery()
                End If
            End Try
            ' Each of these three helpers probes and changes a different table, and none of them
            ' is wrapped in a Try at this point.
            invoice()
            Shop_Pic()
            tb_Product_Prd_Type()

            Try
                ' Renames tb_Sale.DL_invoice to insuran_id. If a later run, where DL_invoice no
                ' longer exists, surfaces that as an exception, the Catch also skips the
                ' constraint batch below.
                M_cn.Sql = "EXEC sp_rename 'tb_Sale.DL_invoice', 'insuran_id', 'COLUMN'"
                If M_cn.cmd_excuteNonquery = 0 Then
                Else
                End If
                ' A single batch adds named DEFAULT constraints to the tb_Sale columns. The last
                ' one targets insuran_id, so it relies on the rename above having run first. Any
                ' error here is absorbed by the empty Catch.
                M_cn.Sql = "ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Date]  DEFAULT (getdate()) FOR [SA_Date] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_FT_Date]  DEFAULT (getdate()) FOR [FT_Date] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_ID]  DEFAULT (N'') FOR [SA_ID] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Cus_ID]  DEFAULT ((0)) FOR [Cus_ID] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Cus_Name]  DEFAULT (N'เงินสด') FOR [Cus_Name] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Qty]  DEFAULT ((0)) FOR [SA_Qty] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Total_Sale]  DEFAULT ((0)) FOR [SA_Total_Sale] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Discount]  DEFAULT ((0)) FOR [SA_Discount] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Total_SaleNex]  DEFAULT ((0)) FOR [SA_Total_SaleNex] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Total_Cos]  DEFAULT ((0)) FOR [SA_Total_Cos] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Status]  DEFAULT (N'NEW') FOR [SA_Status] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Recive_Money]  DEFAULT ((0)) FOR [SA_Recive_Money] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Rv_Credit_Money]  DEFAULT ((0)) FOR [SA_Rv_Credit_Money] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Ton_Money]  DEFAULT ((0)) FOR [SA_Ton_Money] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Vat_Persen]  DEFAULT ((0)) FOR [Vat_Persen] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Cus_Credit]  DEFAULT (N'') FOR [Cus_Credit] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Cus_Tax_ID]  DEFAULT (N'') FOR [Cus_Tax_ID] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_PO_Number]  DEFAULT (N'') FOR [PO_Number] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Delivery_Date]  DEFAULT (N'') FOR [Delivery_Date] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Taxinvoice_Date]  DEFAULT (N'') FOR [Taxinvoice_Date] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Receipet_Date]  DEFAULT (getdate()) FOR [Receipet_Date] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Discou_Bill]  DEFAULT ((0)) FOR [SA_Discou_Bill] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_PO_Date_RV]  DEFAULT (N'') FOR [PO_Date_RV] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_User_Name]  DEFAULT (N'') FOR [User_Name] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_PC_name]  DEFAULT (N'') FOR [PC_name] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Remark]  DEFAULT (N'') FOR [SA_Remark] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Shop_ID]  DEFAULT (N'') FOR [Shop_ID] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_SA_Pay_Date]  DEFAULT (getdate()) FOR [SA_Pay_Date] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Car_Vin]  DEFAULT (N'-') FOR [Car_Vin] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Car_Mile]  DEFAULT ((0)) FOR [Car_Mile] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Car_Date_RV]  DEFAULT (getdate()) FOR [Car_Date_RV] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_User_Tech1]  DEFAULT (N'') FOR [User_Tech1] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_User_Tech2]  DEFAULT (N'') FOR [User_Tech2] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_User_Tech3]  DEFAULT (N'') FOR [User_Tech3] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_Oln_Monney]  DEFAULT ((0)) FOR [Oln_Monney] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF_tb_Sale_DL_ID]  DEFAULT (N'') FOR [DL_ID] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [SaleEx_Vat]  DEFAULT ((0)) FOR [SaleEx_Vat] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [S_Vat]  DEFAULT ((0)) FOR [S_Vat] ALTER TABLE [dbo].[tb_Sale] ADD  CONSTRAINT [DF__tb_Sale__DL_invo__18EBB532]  DEFAULT (N'') FOR [insuran_id]"
                If M_cn.cmd_excuteNonquery = 0 Then
                Else

                End If
            Catch ex As Exception

            End Try

            Try
                ' Chk_17 stands for the whole group: if it is missing, all six columns from Chk_17
                ' to Chk_22 are added together.
                M_cn.Sql = "Select Chk_17 from tb_User_Account"
                Dim dt As DataTable = M_cn.cmd_excuteTeDataTable
            Catch ex As Exception
                M_cn.Sql = "ALTER TABLE tb_User_Account 
                    ADD 
                        Chk_17 nvarchar(10),
                        Chk_18 nvarchar(10),
                        Chk_19 nvarchar(10),
                        Chk_20 nvarchar(10),
                        Chk_21 nvarchar(10),
                        Chk_22 nvarchar(10);
                    "
                If M_cn.cmd_excuteNonquery = 0 Then
                Else
                    ' There is no WHERE clause, so every existing user account gets '1' in all six
                    ' new columns. This runs only when the ALTER call reported a nonzero result.
                    M_cn.Sql = "UPDATE tb_User_Account
                    SET 
                        Chk_17 = '1',
                        Chk_18 = '1',
                        Chk_19 = '1',
                        Chk_20 = '1',
                        Chk_21 = '1',
                        Chk_22 = '1'"
                    If M_cn.cmd_excuteNonquery = 0 Then
                    Else

                    End If
                End If
            End Try
            ' The installment tables are guarded by IF NOT EXISTS in SQL rather than by an
            ' exception probe, so running them again on a later version change does not try to
            ' recreate them.
            EnsureInstallmentTables()
            ' vatTypeTables must run before updateVatTypeDefault, because that UPDATE names
            ' vat_type and would fail on a tb_Sale that does not yet have the column.
            vatTypeTables()
            updateVatTypeDefault()

            Try
                ' Stamping the version is the last step. If anything above stops the method first,
                ' DB_Version keeps its old value and the whole block runs again on the next start.
                M_cn.Sql = "Update tb_Program_Setting Set DB_Version=@DB_Version"
                ' An empty Swicht_ConnectionString_Control setting selects M_cn.Cn, and any other
                ' value selects M_cn.Cn2. The command is built here directly so the label text can
                ' be passed as the @DB_Version parameter.
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn)
                Else
                    M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn2)
                End If
                M_cn.cmd.Parameters.Clear()
                ' The parameter name is given without '@'; SqlClient adds the prefix when it binds
                ' the parameter to @DB_Version.
                M_cn.cmd.Parameters.AddWithValue("DB_Version", frm_Login.LBL_V_Date.Text)
                ' A zero row count, as with an empty settings table, is ignored. An exception is
                ' swallowed by the empty Catch, which leaves DB_Version unchanged.
                If M_cn.cmd.ExecuteNonQuery() = 0 Then

                End If
            Catch ex As Exception
            End Try

        End If


    End Sub
    ''' <summary>
    ''' Creates the tax invoice header table and its sub-table, each only when its own probe fails.
    ''' The two probes are independent, so either table can be created without the other.
    ''' </summary>
    Private Sub invoice()
        Try
            M_cn.Sql = "Select RowsID from TB_Bil_Taxinvoice"
            Dim dt As DataTable = M_cn.cmd_excuteTeDataTable
        Catch ex As Exception
            ' RowsID is a plain int rather than an IDENTITY, so rows receive no automatic number.
            ' DateTimeNow is the only column with a server default, and it is also the only one
            ' declared NOT NULL.
            M_cn.Sql = "CREATE TABLE TB_Bil_Taxinvoice (RowsID int,Bil_Tax_ID nvarchar(50), Bil_Tax_Date Date, Bil_Tax_CusID nvarchar(50), Bil_Tax_Shop_ID nvarchar(50), Bil_Tax_SaleID nvarchar(50), Bil_Tax_Type_Sale nvarchar(50), Bil_Tax_Type_VatName nvarchar(50), Bil_Tax_Remark nvarchar(100), Bil_Tax_Qty float, Bil_Tax_PriceS float, Bil_Tax_Discount float, Bil_Tax_PriceSNext float, Bil_Tax_PriceSExvat float, Bil_Tax_Vat_Persen float, Bil_Tax_Vat float, Bil_Tax_PriceSNext_Vat float, Bil_Tax_Approve nvarchar(50), Bil_Tax_EM_Money nvarchar(50), DateTimeNow datetime NOT NULL DEFAULT getdate(), Bil_Tax_BankName nvarchar(50), Bil_Tax_BankNameSub nvarchar(50), Bil_Tax_NumberCheck nvarchar(50), Bil_Tax_DateCheck Date)"
            If M_cn.cmd_excuteNonquery = 0 Then
            Else
            End If
        End Try

        Try
            M_cn.Sql = "Select BilS_Tax_Shop_ID from TB_Bil_Taxinvoice_Sub"
            Dim dt As DataTable = M_cn.cmd_excuteTeDataTable
        Catch ex As Exception
            ' The sub-table is created without any key, default or foreign key. Every column is
            ' nullable.
            M_cn.Sql = "CREATE TABLE TB_Bil_Taxinvoice_Sub (BilS_Tax_Shop_ID nvarchar(50),BilS_Tax_ID nvarchar(50),BilS_Prd_ID nvarchar(50),BilS_Prd_Name nvarchar(50),BilS_Prd_Unit nvarchar(50),BilS_Qty float,BilS_Price float,BilS_Discount float,BilS_PriceNet float)"
            If M_cn.cmd_excuteNonquery = 0 Then
            Else
            End If
        End Try

    End Sub
    Private Sub Shop_Pic()
        Try
            ' The probe selects the column itself, so a tb_Shop that exists but lacks Shop_Pic
            ' takes the Catch branch.
            M_cn.Sql = "Select Shop_Pic from tb_Shop"
            Dim dt As DataTable = M_cn.cmd_excuteTeDataTable
        Catch ex As Exception
            ' Adds an image column with no default, so existing shop rows read NULL for it. The
            ' result of the ALTER is not checked.
            M_cn.Sql = "ALTER TABLE tb_Shop ADD Shop_Pic image"
            M_cn.cmd_excuteNonquery()
        End Try
    End Sub
    ''' <summary>
    ''' Adds tb_Product.Prd_Type when it is missing, then fills it with one fixed Thai label for
    ''' every existing product so that older rows are not left NULL.
    ''' </summary>
    Private Sub tb_Product_Prd_Type()
        Try
            M_cn.Sql = "Select Prd_Type from tb_Product"
            Dim dt As DataTable = M_cn.cmd_excuteTeDataTable
        Catch ex As Exception
            ' The column is declared nullable, which lets the ALTER succeed on a table that
            ' already holds rows.
            M_cn.Sql = "ALTER TABLE tb_Product ADD Prd_Type nvarchar(20) null"
            If M_cn.cmd_excuteNonquery = 0 Then
            Else
                ' This parameterized update has no WHERE clause. It uses the same Cn or Cn2 choice
                ' as the version stamp in chk_update_table.
                M_cn.Sql = "Update tb_Product Set Prd_Type=@Prd_Type"
                If My.Settings.Swicht_ConnectionString_Control = "" Then
                    M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn)
                Else
                    M_cn.cmd = New SqlClient.SqlCommand(M_cn.Sql, M_cn.Cn2)
                End If
                M_cn.cmd.Parameters.Clear()
                M_cn.cmd.Parameters.AddWithValue("Prd_Type", "ขาย")
                If M_cn.cmd.ExecuteNonQuery() = 0 Then

                End If
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Both statements check sys.tables by name only. An existing table with that name in any
    ''' schema therefore prevents creation, and an existing table is never altered to match the
    ''' columns listed here.
    ''' </summary>
    Public Sub EnsureInstallmentTables()
        ' สร้างตาราง tb_Sale_Installment
        M_cn.Sql = "
IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'tb_Sale_Installment')
BEGIN
    CREATE TABLE [dbo].[tb_Sale_Installment](
        [Install_ID] INT IDENTITY(1,1) NOT NULL,
        [SA_ID] NVARCHAR(50) NOT NULL,
        [Cus_ID] NVARCHAR(50) NOT NULL,
        [SA_Total] DECIMAL(18,2) NOT NULL,
        [Due_Day] INT NOT NULL,
        [First_Pay_Date] DATETIME NULL,
        [Last_Pay_Date] DATETIME NULL,
        [Install_Status] NVARCHAR(20) NULL,
        CONSTRAINT PK_tb_Sale_Installment PRIMARY KEY CLUSTERED (Install_ID)
    );

    ALTER TABLE [dbo].[tb_Sale_Installment]
        ADD DEFAULT ('INSTALLMENT') FOR [Install_Status];
END
"
        ' The DEFAULT on Install_Status is unnamed, so SQL Server gives it a generated constraint
        ' name.
        M_cn.cmd_excuteNonquery()

        ' สร้างตาราง tb_Sale_Installment_Payment
        M_cn.Sql = "
IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'tb_Sale_Installment_Payment')
BEGIN
    CREATE TABLE [dbo].[tb_Sale_Installment_Payment](
        [Pay_ID] INT IDENTITY(1,1) NOT NULL,
        [Install_ID] INT NOT NULL,
        [Pay_Date] DATETIME NOT NULL CONSTRAINT DF_Pay_Date DEFAULT GETDATE(),
        [Pay_Amount] DECIMAL(18,2) NOT NULL,
        [Receipt_No] NVARCHAR(50) NULL,
        [Remark] NVARCHAR(200) NULL,
        [Paid_Total] DECIMAL(18,2) NULL CONSTRAINT DF_Paid_Total DEFAULT 0,
        [Balance_amount] DECIMAL(18,2) NULL CONSTRAINT DF_Balance DEFAULT 0,
        [username] NVARCHAR(50) NULL,
        [updat_last] DATETIME NULL CONSTRAINT DF_Last_Update DEFAULT GETDATE(),
        CONSTRAINT PK_tb_Sale_Installment_Payment PRIMARY KEY CLUSTERED (Pay_ID)
    );
END
"
        ' Install_ID in the payment table is declared without a foreign key to
        ' tb_Sale_Installment, so the server does not enforce that link.
        M_cn.cmd_excuteNonquery()

    End Sub
    ''' <summary>
    ''' Runs one transactional batch that checks and repairs the deposit header and item tables.
    ''' Tables whose key column lacks IDENTITY are dropped and recreated if empty, missing tables
    ''' are created, and any missing key, default or index is added by name.
    ''' </summary>
    Public Sub EnsureSaleDepositTables()
        ' ----- สร้างตารางมัดจำขาย (Header) และ รายละเอียด (Sub)
        M_cn.Sql = "
SET XACT_ABORT ON;
BEGIN TRY
    BEGIN TRANSACTION;

    -- SELECT INTO ที่ใช้สร้างฐานข้อมูลร้านใหม่จะไม่คัดลอก IDENTITY/Constraint
    -- หากเป็นตารางเปล่า ให้สร้างใหม่ด้วยโครงสร้างที่ถูกต้องโดยอัตโนมัติ
    IF (OBJECT_ID(N'dbo.tb_Sale_Deposit', N'U') IS NOT NULL
        AND COLUMNPROPERTY(OBJECT_ID(N'dbo.tb_Sale_Deposit'), N'Deposit_ID', 'IsIdentity') <> 1)
       OR (OBJECT_ID(N'dbo.tb_Sale_Deposit_item', N'U') IS NOT NULL
        AND COLUMNPROPERTY(OBJECT_ID(N'dbo.tb_Sale_Deposit_item'), N'Deposit_Item_ID', 'IsIdentity') <> 1)
    BEGIN
        IF (OBJECT_ID(N'dbo.tb_Sale_Deposit', N'U') IS NOT NULL AND EXISTS (SELECT 1 FROM dbo.tb_Sale_Deposit))
           OR (OBJECT_ID(N'dbo.tb_Sale_Deposit_item', N'U') IS NOT NULL AND EXISTS (SELECT 1 FROM dbo.tb_Sale_Deposit_item))
            THROW 51000, N'โครงสร้างตารางเงินมัดจำไม่มี IDENTITY และมีข้อมูลอยู่ กรุณาสำรองข้อมูลก่อนปรับโครงสร้าง', 1;

        IF OBJECT_ID(N'dbo.tb_Sale_Deposit_item', N'U') IS NOT NULL DROP TABLE dbo.tb_Sale_Deposit_item;
        IF OBJECT_ID(N'dbo.tb_Sale_Deposit', N'U') IS NOT NULL DROP TABLE dbo.tb_Sale_Deposit;
    END;

    IF OBJECT_ID(N'dbo.tb_Sale_Deposit', N'U') IS NULL
    BEGIN
        CREATE TABLE [dbo].[tb_Sale_Deposit](
            [Deposit_ID] INT IDENTITY(1,1) NOT NULL,
            [SA_ID] NVARCHAR(50) NOT NULL,
            [Deposit_Date] DATETIME NOT NULL CONSTRAINT [DF_tb_Sale_Deposit_Date] DEFAULT (GETDATE()),
            [Deposit_Amount] DECIMAL(18,2) NOT NULL CONSTRAINT [DF_tb_Sale_Deposit_Amount] DEFAULT ((0)),
            [Payment_Method] NVARCHAR(50) NULL,
            [Payment_Ref] NVARCHAR(100) NULL,
            [Deposit_Remark] NVARCHAR(500) NULL,
            [Deposit_Status] NVARCHAR(20) NOT NULL CONSTRAINT [DF_tb_Sale_Deposit_Status] DEFAULT (N'ใช้งาน'),
            [Created_By] NVARCHAR(100) NULL,
            [Created_At] DATETIME NOT NULL CONSTRAINT [DF_tb_Sale_Deposit_CreatedAt] DEFAULT (GETDATE()),
            [Updated_At] DATETIME NULL,
            CONSTRAINT [PK_tb_Sale_Deposit] PRIMARY KEY CLUSTERED ([Deposit_ID] ASC)
        );
    END;

    IF OBJECT_ID(N'dbo.tb_Sale_Deposit_item', N'U') IS NULL
    BEGIN
        CREATE TABLE [dbo].[tb_Sale_Deposit_item](
            [Deposit_Item_ID] INT IDENTITY(1,1) NOT NULL,
            [Deposit_ID] INT NOT NULL,
            [SA_ID] NVARCHAR(50) NOT NULL,
            [Product_ID] NVARCHAR(50) NOT NULL,
            [Product_Name] NVARCHAR(255) NULL,
            [Quantity] DECIMAL(18,2) NOT NULL CONSTRAINT [DF_tb_Sale_Deposit_item_Quantity] DEFAULT ((0)),
            [Unit_Price] DECIMAL(18,2) NOT NULL CONSTRAINT [DF_tb_Sale_Deposit_item_UnitPrice] DEFAULT ((0)),
            [Item_Total] DECIMAL(18,2) NOT NULL CONSTRAINT [DF_tb_Sale_Deposit_item_Total] DEFAULT ((0)),
            [Item_Remark] NVARCHAR(500) NULL,
            [Created_At] DATETIME NOT NULL CONSTRAINT [DF_tb_Sale_Deposit_item_CreatedAt] DEFAULT (GETDATE()),
            CONSTRAINT [PK_tb_Sale_Deposit_item] PRIMARY KEY CLUSTERED ([Deposit_Item_ID] ASC),
            CONSTRAINT [FK_tb_Sale_Deposit_item_Deposit] FOREIGN KEY ([Deposit_ID])
                REFERENCES [dbo].[tb_Sale_Deposit] ([Deposit_ID]) ON DELETE CASCADE
        );
    END;

    IF NOT EXISTS (SELECT 1 FROM sys.key_constraints WHERE parent_object_id=OBJECT_ID(N'dbo.tb_Sale_Deposit') AND type=N'PK')
        ALTER TABLE dbo.tb_Sale_Deposit ADD CONSTRAINT [PK_tb_Sale_Deposit] PRIMARY KEY CLUSTERED ([Deposit_ID]);

    IF NOT EXISTS (SELECT 1 FROM sys.key_constraints WHERE parent_object_id=OBJECT_ID(N'dbo.tb_Sale_Deposit_item') AND type=N'PK')
        ALTER TABLE dbo.tb_Sale_Deposit_item ADD CONSTRAINT [PK_tb_Sale_Deposit_item] PRIMARY KEY CLUSTERED ([Deposit_Item_ID]);

    IF NOT EXISTS (SELECT 1 FROM sys.foreign_keys WHERE parent_object_id=OBJECT_ID(N'dbo.tb_Sale_Deposit_item') AND name=N'FK_tb_Sale_Deposit_item_Deposit')
        ALTER TABLE dbo.tb_Sale_Deposit_item WITH CHECK ADD CONSTRAINT [FK_tb_Sale_Deposit_item_Deposit]
            FOREIGN KEY ([Deposit_ID]) REFERENCES dbo.tb_Sale_Deposit ([Deposit_ID]) ON DELETE CASCADE;

    IF NOT EXISTS (SELECT 1 FROM sys.default_constraints dc INNER JOIN sys.columns c ON c.object_id=dc.parent_object_id AND c.column_id=dc.parent_column_id WHERE dc.parent_object_id=OBJECT_ID(N'dbo.tb_Sale_Deposit') AND c.name=N'Deposit_Date')
        ALTER TABLE dbo.tb_Sale_Deposit ADD CONSTRAINT [DF_tb_Sale_Deposit_Date] DEFAULT (GETDATE()) FOR [Deposit_Date];
    IF NOT EXISTS (SELECT 1 FROM sys.default_constraints dc INNER JOIN sys.columns c ON c.object_id=dc.parent_object_id AND c.column_id=dc.parent_column_id WHERE dc.parent_object_id=OBJECT_ID(N'dbo.tb_Sale_Deposit') AND c.name=N'Deposit_Amount')
        ALTER TABLE dbo.tb_Sale_Deposit ADD CONSTRAINT [DF_tb_Sale_Deposit_Amount] DEFAULT ((0)) FOR [Deposit_Amount];
    IF NOT EXISTS (SELECT 1 FROM sys.default_constraints dc INNER JOIN sys.columns c ON c.object_id=dc.parent_object_id AND c.column_id=dc.parent_column_id WHERE dc.parent_object_id=OBJECT_ID(N'dbo.tb_Sale_Deposit') AND c.name=N'Deposit_Status')
        ALTER TABLE dbo.tb_Sale_Deposit ADD CONSTRAINT [DF_tb_Sale_Deposit_Status] DEFAULT (N'ใช้งาน') FOR [Deposit_Status];
    IF NOT EXISTS (SELECT 1 FROM sys.default_constraints dc INNER JOIN sys.columns c ON c.object_id=dc.parent_object_id AND c.column_id=dc.parent_column_id WHERE dc.parent_object_id=OBJECT_ID(N'dbo.tb_Sale_Deposit') AND c.name=N'Created_At')
        ALTER TABLE dbo.tb_Sale_Deposit ADD CONSTRAINT [DF_tb_Sale_Deposit_CreatedAt] DEFAULT (GETDATE()) FOR [Created_At];
    IF NOT EXISTS (SELECT 1 FROM sys.default_constraints dc INNER JOIN sys.columns c ON c.object_id=dc.parent_object_id AND c.column_id=dc.parent_column_id WHERE dc.parent_object_id=OBJECT_ID(N'dbo.tb_Sale_Deposit_item') AND c.name=N'Quantity')
        ALTER TABLE dbo.tb_Sale_Deposit_item ADD CONSTRAINT [DF_tb_Sale_Deposit_item_Quantity] DEFAULT ((0)) FOR [Quantity];
    IF NOT EXISTS (SELECT 1 FROM sys.default_constraints dc INNER JOIN sys.columns c ON c.object_id=dc.parent_object_id AND c.column_id=dc.parent_column_id WHERE dc.parent_object_id=OBJECT_ID(N'dbo.tb_Sale_Deposit_item') AND c.name=N'Unit_Price')
        ALTER TABLE dbo.tb_Sale_Deposit_item ADD CONSTRAINT [DF_tb_Sale_Deposit_item_UnitPrice] DEFAULT ((0)) FOR [Unit_Price];
    IF NOT EXISTS (SELECT 1 FROM sys.default_constraints dc INNER JOIN sys.columns c ON c.object_id=dc.parent_object_id AND c.column_id=dc.parent_column_id WHERE dc.parent_object_id=OBJECT_ID(N'dbo.tb_Sale_Deposit_item') AND c.name=N'Item_Total')
        ALTER TABLE dbo.tb_Sale_Deposit_item ADD CONSTRAINT [DF_tb_Sale_Deposit_item_Total] DEFAULT ((0)) FOR [Item_Total];
    IF NOT EXISTS (SELECT 1 FROM sys.default_constraints dc INNER JOIN sys.columns c ON c.object_id=dc.parent_object_id AND c.column_id=dc.parent_column_id WHERE dc.parent_object_id=OBJECT_ID(N'dbo.tb_Sale_Deposit_item') AND c.name=N'Created_At')
        ALTER TABLE dbo.tb_Sale_Deposit_item ADD CONSTRAINT [DF_tb_Sale_Deposit_item_CreatedAt] DEFAULT (GETDATE()) FOR [Created_At];

    IF NOT EXISTS (SELECT 1 FROM sys.indexes WHERE object_id=OBJECT_ID(N'dbo.tb_Sale_Deposit') AND name=N'IX_tb_Sale_Deposit_SA_ID_Status')
        CREATE NONCLUSTERED INDEX [IX_tb_Sale_Deposit_SA_ID_Status]
            ON [dbo].[tb_Sale_Deposit] ([SA_ID], [Deposit_Status])
            INCLUDE ([Deposit_Date], [Deposit_Amount]);

    IF NOT EXISTS (SELECT 1 FROM sys.indexes WHERE object_id=OBJECT_ID(N'dbo.tb_Sale_Deposit') AND name=N'IX_tb_Sale_Deposit_Date')
        CREATE NONCLUSTERED INDEX [IX_tb_Sale_Deposit_Date]
            ON [dbo].[tb_Sale_Deposit] ([Deposit_Date]);

    IF NOT EXISTS (SELECT 1 FROM sys.indexes WHERE object_id=OBJECT_ID(N'dbo.tb_Sale_Deposit_item') AND name=N'IX_tb_Sale_Deposit_item_Deposit_ID')
        CREATE NONCLUSTERED INDEX [IX_tb_Sale_Deposit_item_Deposit_ID]
            ON [dbo].[tb_Sale_Deposit_item] ([Deposit_ID]);

    COMMIT TRANSACTION;
END TRY
BEGIN CATCH
    IF @@TRANCOUNT > 0 ROLLBACK TRANSACTION;
    THROW;
END CATCH;"
        ' XACT_ABORT together with the CATCH rollback means an error leaves neither table partly
        ' changed before it is rethrown. The THROW 51000 branch fires when either table lacks
        ' IDENTITY on its key but holds rows. The item table is dropped before the header because
        ' its foreign key references the header. If a key column is missing entirely,
        ' COLUMNPROPERTY returns NULL, the <> 1 test is not true, and that table is kept.
        M_cn.cmd_excuteNonquery()
    End Sub
    ''' <summary>
    ''' Adds tb_Sale.vat_type only when sys.columns shows it is absent. Because the column is NOT
    ''' NULL with a default, SQL Server fills existing rows with 'vat in' as the column is added.
    ''' </summary>
    Public Sub vatTypeTables()
        M_cn.Sql = "
    IF NOT EXISTS (
        SELECT * 
        FROM sys.columns 
        WHERE Name = N'vat_type' 
        AND Object_ID = Object_ID(N'dbo.tb_Sale')
    )
    BEGIN
        ALTER TABLE dbo.tb_Sale
        ADD vat_type NVARCHAR(10) NOT NULL DEFAULT 'vat in';
    END
    "
        ' The check and the ALTER run as one batch, so a repeated call finds the column in place
        ' and changes nothing.
        M_cn.cmd_excuteNonquery()
    End Sub

    ''' <summary>
    ''' Backfills 'vat in' into rows whose vat_type is NULL or empty. On a column just added by
    ''' vatTypeTables this matches no rows, so it only changes data where the column already existed
    ''' with such values.
    ''' </summary>
    Public Sub updateVatTypeDefault()
        M_cn.Sql = "
    UPDATE dbo.tb_Sale
    SET vat_type = 'vat in'
    WHERE vat_type IS NULL 
       OR vat_type = '';
    "
        ' The UPDATE has no guard of its own, so it fails if vat_type does not exist yet. That is
        ' why it runs after vatTypeTables.
        M_cn.cmd_excuteNonquery()
    End Sub


End Module
