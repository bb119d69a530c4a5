-- Schema of the program's database: every table and view the program uses and does not create itself.
-- Columns come from the program's queries; a table used by several product lines carries all their columns.
-- Columns the queries only read as derived values (totals, balances) are computed columns: [c] AS (expr).
-- Run once on a new, empty catalog. It inserts only the default KPI target rows (TB_Grand_Default_target).
-- Left out (the program creates them itself): the tbl_pipe_* tables (M_check_pipe_table, M_pipe_global),
-- TB_Print_Check_Waranty, tb_Sale_Installment(_Payment), tb_Sale_Deposit(_item) (M_uptable),
-- and the TB_AW_* / TB_Shop_Cycle* / TB_Shop_Close* / TB_Sale_Cancel_Audit tables and View_AW_Active_Money
-- (M_Login_Migrations and its migration scripts).

CREATE TABLE [dbo].[tb_User_Account] (
    [admin] nvarchar(255) NULL,
    [Chk_1] nvarchar(255) NULL,
    [Chk_10] nvarchar(255) NULL,
    [Chk_11] nvarchar(255) NULL,
    [Chk_12] nvarchar(255) NULL,
    [Chk_13] nvarchar(255) NULL,
    [Chk_14] nvarchar(255) NULL,
    [Chk_15] nvarchar(10) NULL,
    [Chk_16] nvarchar(10) NULL,
    [Chk_17] nvarchar(10) NULL DEFAULT ('0'),
    [Chk_18] nvarchar(10) NULL DEFAULT ('0'),
    [Chk_19] nvarchar(10) NULL DEFAULT ('0'),
    [Chk_2] nvarchar(255) NULL,
    [Chk_20] nvarchar(10) NULL DEFAULT ('0'),
    [Chk_21] nvarchar(10) NULL DEFAULT ('0'),
    [Chk_22] nvarchar(10) NULL DEFAULT ('0'),
    [Chk_3] nvarchar(255) NULL,
    [Chk_4] nvarchar(255) NULL,
    [Chk_5] nvarchar(255) NULL,
    [Chk_6] nvarchar(255) NULL,
    [Chk_7] nvarchar(255) NULL,
    [Chk_8] nvarchar(255) NULL,
    [Chk_9] nvarchar(255) NULL,
    [Classified] nvarchar(255) NULL,
    [Date_Uac] nvarchar(255) NULL,
    [Division] nvarchar(255) NULL DEFAULT (N'-'),
    [EM_ID] nvarchar(255) NULL,
    [FirstName] nvarchar(255) NULL,
    [LastName] nvarchar(255) NULL,
    [Line_Post_ON_OFF] nvarchar(255) NULL,
    [Line_Token] nvarchar(255) NULL,
    [Line_Userid] nvarchar(255) NULL,
    [manage] nvarchar(255) NULL,
    [Password] nvarchar(255) NULL,
    [Remark] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [Status] nvarchar(255) NULL,
    [Supervisor_name] nvarchar(255) NULL,
    [user_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Username] nvarchar(255) NULL,
    [Chk_23] nvarchar(255) NULL,
    [Chk_24] nvarchar(255) NULL,
    [Book_ID] nvarchar(255) NULL,
    [MaxID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Customer] (
    [CS_ad1] nvarchar(255) NULL,
    [CS_ad2] nvarchar(255) NULL,
    [CS_ad3] nvarchar(255) NULL,
    [CS_ad4] nvarchar(255) NULL,
    [CS_ad5] nvarchar(255) NULL,
    [CS_ad6] nvarchar(255) NULL,
    [CS_ad7] nvarchar(255) NULL,
    [CS_BankName] nvarchar(255) NULL,
    [CS_Birth] datetime NULL,
    [CS_Birthday] datetime NULL,
    [CS_Book_Bank] nvarchar(255) NULL,
    [CS_Book_ID] nvarchar(255) NULL,
    [CS_Book_Name] nvarchar(255) NULL,
    [CS_BookName] nvarchar(255) NULL,
    [CS_BookNumber] nvarchar(255) NULL,
    [CS_date_time_ad] datetime NULL DEFAULT (GETDATE()),
    [CS_Email] nvarchar(255) NULL,
    [CS_ID] nvarchar(255) NULL,
    [CS_Issue] datetime NULL,
    [CS_Name] nvarchar(255) NULL,
    [CS_Phone] nvarchar(255) NULL,
    [CS_Pic] varbinary(max) NULL,
    [CS_Post_ID] nvarchar(255) NULL,
    [CS_Search] AS (ISNULL([CS_ID],N'')+N' '+ISNULL([CS_Name],N'')+N' '+ISNULL([CS_Phone],N'')),
    [CS_Smart_ID] nvarchar(255) NULL,
    [CS_Taxid] nvarchar(255) NULL,
    [Cus_Address] nvarchar(255) NULL,
    [Cus_Address2] nvarchar(255) NULL,
    [Cus_BankName] nvarchar(255) NULL,
    [Cus_BookName] nvarchar(255) NULL,
    [Cus_BookNumber] nvarchar(255) NULL,
    [Cus_Date] datetime NULL,
    [Cus_Datetime_at] datetime NULL,
    [Cus_Email] nvarchar(255) NULL,
    [Cus_Facebook] nvarchar(255) NULL,
    [Cus_ID] nvarchar(255) NULL,
    [Cus_Lineid] nvarchar(255) NULL,
    [Cus_Messages] nvarchar(255) NULL,
    [Cus_Mouney] decimal(18,2) NULL,
    [Cus_Name_Last] nvarchar(255) NULL,
    [Cus_Open_Post] nvarchar(255) NULL,
    [Cus_Phone] nvarchar(255) NULL,
    [Cus_Phone2] nvarchar(255) NULL,
    [Cus_pic] varbinary(max) NULL,
    [Cus_Point] decimal(18,2) NULL,
    [Cus_Point_Value] decimal(18,2) NULL,
    [Cus_Print_Post] nvarchar(255) NULL,
    [Cus_Print_TH_EN] nvarchar(255) NULL,
    [Cus_Tax_ID] nvarchar(255) NULL,
    [Cus_Token_ID] nvarchar(255) NULL,
    [Grp_Cus_Name] nvarchar(255) NULL,
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [RowsID] nvarchar(255) NULL,
    [Cus_Credit] nvarchar(255) NULL,
    [Cus_Credit_date] datetime NULL,
    [Userid_Line] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Product] (
    [Prd_Date] datetime NULL,
    [Prd_ID] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Detail] nvarchar(500) NULL,
    [Prd_Qty] decimal(18,2) NULL,
    [Prd_Unit] nvarchar(255) NULL,
    [Prd_Cos] decimal(18,2) NULL,
    [Prd_Sale] decimal(18,2) NULL,
    [Prd_Grp_ID] nvarchar(255) NULL,
    [Prd_Grp_Name] nvarchar(255) NULL,
    [Prd_Srv] nvarchar(255) NULL,
    [Prd_Low] nvarchar(255) NULL,
    [prd_pic] varbinary(max) NULL,
    [Prd_Discount] decimal(18,2) NULL,
    [Prd_Point] decimal(18,2) NULL,
    [Prd_Link] int NULL,
    [Prd_Chk_Stock] bit NULL,
    [Prd_SN] nvarchar(255) NULL,
    [Prd_Open_Price_Sale_IF] bit NULL,
    [Shop_ID] nvarchar(255) NULL,
    [Prd_QtyInbox] decimal(18,2) NULL,
    [Prd_CosAVG] decimal(18,2) NULL,
    [Price_Unit] decimal(18,2) NULL,
    [Line_ID] int NULL,
    [P_Bran] nvarchar(255) NULL,
    [P_Detail] nvarchar(255) NULL,
    [P_GrName] nvarchar(255) NULL,
    [P_ID] nvarchar(255) NULL,
    [P_Name] nvarchar(255) NULL,
    [P_ON_OFF] nvarchar(255) NULL,
    [P_Pic] varbinary(max) NULL,
    [P_Price] decimal(18,2) NULL,
    [P_Price_max] decimal(18,2) NULL,
    [P_PriceC] decimal(18,2) NULL,
    [P_PriceS] decimal(18,2) NULL,
    [P_PriceS2] decimal(18,2) NULL,
    [P_PriceSLow] decimal(18,2) NULL,
    [P_Qty] int NULL,
    [P_Qty_Min] int NULL,
    [P_Type] nvarchar(255) NULL,
    [P_Unit] nvarchar(255) NULL,
    [P_W_Day] decimal(18,2) NULL,
    [Part_ID] nvarchar(255) NULL,
    [Part_NO] nvarchar(255) NULL,
    [Prd_Bran] nvarchar(255) NULL,
    [Prd_Lot] nvarchar(255) NULL,
    [Prd_Type] nvarchar(20) NULL,
    [PrintOEM] nvarchar(255) NULL,
    [Prd_Remark] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Shop] (
    [Shop_Date] datetime NULL,
    [Shop_ID] nvarchar(255) NULL,
    [Shop_Name] nvarchar(255) NULL,
    [Shop_Detail] nvarchar(255) NULL,
    [Shop_Address] nvarchar(255) NULL,
    [Shop_Address2] nvarchar(255) NULL,
    [Shop_Phone] nvarchar(255) NULL,
    [Shop_Email] nvarchar(255) NULL,
    [Shop_Email_Password] nvarchar(255) NULL,
    [Facebook] nvarchar(255) NULL,
    [Pic] varbinary(max) NULL,
    [Zis_Pic_X] decimal(18,2) NULL,
    [Zis_Pic_Y] decimal(18,2) NULL,
    [BookName] nvarchar(255) NULL,
    [BookID] nvarchar(255) NULL,
    [BankName] nvarchar(255) NULL,
    [BK_Name] nvarchar(255) NULL,
    [BK_Number] nvarchar(255) NULL,
    [LineID] nvarchar(255) NULL,
    [Shop_Address2EN] nvarchar(255) NULL,
    [Shop_AddressEN] nvarchar(255) NULL,
    [Shop_com_persen] decimal(18,2) NULL,
    [Shop_Email_Pass] nvarchar(255) NULL,
    [Shop_Level] int NULL,
    [Shop_Line_Post] nvarchar(255) NULL,
    [Shop_NameEN] nvarchar(255) NULL,
    [Shop_persen_profit] float NULL,
    [Shop_Pic] varbinary(max) NULL,
    [Shop_Post_Sale] nvarchar(255) NULL,
    [Shop_target] nvarchar(255) NULL,
    [Shop_Tax_ID] nvarchar(255) NULL,
    [Shop_Taxid] nvarchar(255) NULL,
    [Shop_Token_Line] nvarchar(255) NULL,
    [Shop_Userid_Line] nvarchar(255) NULL,
    [Gmail_Password] nvarchar(255) NULL,
    [Shop_Line_Post1] nvarchar(255) NULL,
    [Shop_Line_Post2] nvarchar(255) NULL,
    [Shop_Line_Post3] nvarchar(255) NULL,
    [Shop_Line_Post4] nvarchar(255) NULL,
    [Shop_Link] nvarchar(255) NULL,
    [Shop_Post_Trf_money] decimal(18,2) NULL,
    [Titel_Bill] nvarchar(255) NULL,
    [Titel_Bill_Dok] nvarchar(255) NULL,
    [Total_Discount] decimal(18,2) NULL,
    [Total_Price] decimal(18,2) NULL,
    [Total_Price_Next] decimal(18,2) NULL,
    [Total_Price_Vat_Next] decimal(18,2) NULL,
    [Total_Vat] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[TB_Project] (
    [PJ_Add] nvarchar(255) NULL,
    [PJ_BookID] nvarchar(255) NULL,
    [PJ_Category] nvarchar(255) NULL,
    [PJ_Date_End] datetime NULL,
    [PJ_Date_Start] datetime NULL,
    [PJ_Date_Success] datetime NULL DEFAULT (GETDATE()),
    [PJ_FM_Add] nvarchar(255) NULL,
    [PJ_FM_Email] nvarchar(255) NULL,
    [PJ_FM_LineID] nvarchar(255) NULL,
    [PJ_FM_Name] nvarchar(255) NULL,
    [PJ_FM_Phone] nvarchar(255) NULL,
    [PJ_FM_PS] nvarchar(255) NULL,
    [PJ_ID] nvarchar(255) NULL,
    [PJ_Limit_image] int NULL DEFAULT (10),
    [PJ_Limit_video] int NULL DEFAULT (10),
    [PJ_Money1] decimal(18,2) NULL DEFAULT (0),
    [PJ_Money2] decimal(18,2) NULL DEFAULT (0),
    [PJ_Name] nvarchar(255) NULL,
    [PJ_Remark] nvarchar(255) NULL,
    [PJ_Status] nvarchar(255) NULL DEFAULT (N'รอดำเนินการ'),
    [PJ_videoMaxziseMB] decimal(18,2) NULL DEFAULT (100),
    [RowsID] int NULL
);
GO

CREATE TABLE [dbo].[tb_Book_Bank] (
    [Date] datetime NULL,
    [FT_Date] datetime NULL,
    [Bills] nvarchar(255) NULL,
    [Book_ID] nvarchar(255) NULL,
    [Book_Name] nvarchar(255) NULL,
    [Book_S] nvarchar(255) NULL,
    [Type] nvarchar(255) NULL,
    [Detail] nvarchar(255) NULL,
    [Qty] decimal(18,2) NULL,
    [M_RCV] decimal(18,2) NULL,
    [M_Pay] decimal(18,2) NULL,
    [T_M_RCV] decimal(18,2) NULL,
    [T_M_Pay] decimal(18,2) NULL,
    [M_Total_Next] decimal(18,2) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [EM_RCV] nvarchar(255) NULL,
    [EM_Pay] nvarchar(255) NULL,
    [Cus_ID] nvarchar(255) NULL,
    [Activate1] bit NULL,
    [Activate2] bit NULL,
    [Activate3] bit NULL,
    [Activate4] bit NULL,
    [Activate5] bit NULL,
    [Activate6] bit NULL,
    [Activate7] bit NULL,
    [Activate8] bit NULL,
    [Activate9] bit NULL,
    [Book_Bank] nvarchar(255) NULL,
    [Book_Bank_Name] nvarchar(255) NULL,
    [Book_Control] nvarchar(255) NULL,
    [Book_Loca] nvarchar(255) NULL,
    [Book_Remark] nvarchar(255) NULL,
    [Book_Status] nvarchar(255) NULL,
    [Book_Type] nvarchar(255) NULL,
    [bookid] AS ([LineID]),
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BK_Name] nvarchar(255) NULL,
    [BK_Number] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Home] (
    [H_ad1] nvarchar(255) NULL,
    [H_ad2] nvarchar(255) NULL,
    [H_ad3] nvarchar(255) NULL,
    [H_ad4] nvarchar(255) NULL,
    [H_ad5] nvarchar(255) NULL,
    [H_ad6] nvarchar(255) NULL,
    [H_ad7] nvarchar(255) NULL,
    [H_Date_End] datetime NULL DEFAULT (GETDATE()),
    [H_Date_Start] datetime NULL DEFAULT (GETDATE()),
    [H_Date_Success] datetime NULL DEFAULT (GETDATE()),
    [H_Detail] nvarchar(255) NULL,
    [H_Foman] nvarchar(255) NULL DEFAULT (N'-'),
    [H_ID] nvarchar(255) NULL,
    [H_Name] nvarchar(255) NULL,
    [H_Pic] varbinary(max) NULL,
    [H_Post_ID] nvarchar(255) NULL,
    [H_Price_Sale] decimal(18,2) NULL,
    [H_Status] nvarchar(255) NULL,
    [H_Status_plan] nvarchar(255) NULL DEFAULT (N'รอดำเนินการ'),
    [PJ_ID] nvarchar(255) NULL,
    [RowsID] int NULL
);
GO

CREATE TABLE [dbo].[TB_Dealer] (
    [DL_Date] datetime NULL,
    [DL_ID] nvarchar(255) NULL,
    [DL_Name] nvarchar(255) NULL,
    [DL_Address] nvarchar(255) NULL,
    [DL_Address2] nvarchar(255) NULL,
    [DL_Phone] nvarchar(255) NULL,
    [DL_Email] nvarchar(255) NULL,
    [DL_Tax_ID] nvarchar(255) NULL,
    [DL_Vat] nvarchar(50) NULL,
    [DL_ad1] nvarchar(255) NULL,
    [DL_ad2] nvarchar(255) NULL,
    [DL_ad3] nvarchar(255) NULL,
    [DL_ad4] nvarchar(255) NULL,
    [DL_ad5] nvarchar(255) NULL,
    [DL_ad6] nvarchar(255) NULL,
    [DL_ad7] nvarchar(255) NULL,
    [DL_BankName] nvarchar(255) NULL,
    [DL_BookName] nvarchar(255) NULL,
    [DL_BookNumber] nvarchar(255) NULL,
    [DL_Credit] nvarchar(255) NULL,
    [DL_CreditM] decimal(18,2) NULL DEFAULT (0),
    [DL_Group] nvarchar(255) NULL,
    [DL_Pic] varbinary(max) NULL,
    [DL_Post_ID] nvarchar(255) NULL,
    [DL_Smart_ID] nvarchar(255) NULL,
    [DL_Taxid] nvarchar(255) NULL,
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[tb_Sale] (
    [SA_Date] datetime NULL DEFAULT (GETDATE()),
    [FT_Date] datetime NULL DEFAULT (GETDATE()),
    [SA_ID] nvarchar(255) NULL DEFAULT (N''),
    [Cus_ID] nvarchar(50) NULL DEFAULT (0),
    [Cus_Name] nvarchar(255) NULL DEFAULT (N'เงินสด'),
    [SA_Qty] decimal(18,2) NULL DEFAULT (0),
    [SA_Total_Sale] decimal(18,2) NULL DEFAULT (0),
    [SA_Discount] decimal(18,2) NULL DEFAULT (0),
    [SA_Total_SaleNex] decimal(18,2) NULL DEFAULT (0),
    [SA_Total_Cos] decimal(18,2) NULL DEFAULT (0),
    [SA_Status] nvarchar(255) NULL DEFAULT (N'NEW'),
    [SA_Recive_Money] decimal(18,2) NULL DEFAULT (0),
    [SA_Rv_Credit_Money] decimal(18,2) NULL DEFAULT (0),
    [SA_Ton_Money] decimal(18,2) NULL DEFAULT (0),
    [Vat_Persen] decimal(18,2) NULL DEFAULT (0),
    [Cus_Credit] nvarchar(255) NULL DEFAULT (N''),
    [Cus_Tax_ID] nvarchar(255) NULL DEFAULT (N''),
    [PO_Number] nvarchar(255) NULL DEFAULT (N''),
    [Delivery_Date] nvarchar(255) NULL DEFAULT (N''),
    [Taxinvoice_Date] nvarchar(255) NULL DEFAULT (N''),
    [Receipet_Date] datetime NULL DEFAULT (GETDATE()),
    [SA_Discou_Bill] decimal(18,2) NULL DEFAULT (0),
    [PO_Date_RV] nvarchar(255) NULL DEFAULT (N''),
    [User_Name] nvarchar(255) NULL DEFAULT (N''),
    [PC_name] nvarchar(255) NULL DEFAULT (N''),
    [SA_Remark] nvarchar(255) NULL DEFAULT (N''),
    [Shop_ID] nvarchar(255) NULL DEFAULT (N''),
    [SA_Pay_Date] datetime NULL DEFAULT (GETDATE()),
    [E_Point] decimal(18,2) NULL,
    [U_Point] decimal(18,2) NULL,
    [Time_Date] datetime NULL,
    [S_Ex_vat] decimal(18,2) NULL,
    [S_Vat] decimal(18,2) NULL DEFAULT (0),
    [persen_profit] float NULL,
    [Bil_DateTime_at] datetime NULL,
    [Bil_R_ID] nvarchar(255) NULL,
    [Bil_S_ID] nvarchar(255) NULL,
    [Bil_S_ID2] nvarchar(255) NULL,
    [Bil_Sale_Profit] AS (ISNULL([Prd_Price_sale],0)-ISNULL([Prd_Price_cost],0)),
    [Bil_Status] nvarchar(255) NULL,
    [Car_Date_RV] datetime NULL DEFAULT (GETDATE()),
    [Car_Mile] decimal(18,2) NULL DEFAULT (0),
    [Car_Vin] nvarchar(255) NULL DEFAULT (N'-'),
    [Date_Bil] datetime NULL,
    [DL_ID] nvarchar(255) NULL DEFAULT (N''),
    [EM_Name] nvarchar(255) NULL,
    [EM_Name2] nvarchar(255) NULL,
    [insuran_id] nvarchar(255) NULL DEFAULT (N''),
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Oln_Monney] decimal(18,2) NULL DEFAULT (0),
    [Prd_Bran] nvarchar(255) NULL,
    [Prd_ID] nvarchar(255) NULL,
    [Prd_image] varbinary(max) NULL,
    [Prd_IMEI] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Price_cost] decimal(18,2) NULL,
    [Prd_Price_sale] decimal(18,2) NULL,
    [Prd_Remark] nvarchar(255) NULL,
    [Prd_Stock] nvarchar(255) NULL,
    [Prd_Type] nvarchar(255) NULL,
    [Prd_Wieth] nvarchar(255) NULL,
    [SaleEx_Vat] decimal(18,2) NULL DEFAULT (0),
    [Time_Car_in] nvarchar(20) NULL DEFAULT ('00:00:00'),
    [Time_Car_Out] nvarchar(20) NULL DEFAULT ('00:00:00'),
    [User_Tech1] nvarchar(255) NULL DEFAULT (N''),
    [User_Tech2] nvarchar(255) NULL DEFAULT (N''),
    [User_Tech3] nvarchar(255) NULL DEFAULT (N''),
    [vat_type] nvarchar(10) NULL DEFAULT ('vat in')
);
GO

CREATE TABLE [dbo].[tb_Book_ACC] (
    [Approve] nvarchar(255) NULL,
    [Bill_NO] nvarchar(50) NULL,
    [Bill_Status] nvarchar(255) NULL,
    [Book_Acc] nvarchar(255) NULL,
    [Book_Number] nvarchar(255) NULL,
    [Chk_Vat_N] nvarchar(10) NULL,
    [Cus_id] nvarchar(255) NULL,
    [Date] datetime NULL,
    [Date_MOln] datetime NULL,
    [Detail] nvarchar(255) NULL,
    [EM_Pay] nvarchar(255) NULL,
    [EM_RCV] nvarchar(255) NULL,
    [FT_Date] datetime NULL,
    [Group_Detail] nvarchar(255) NULL,
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [M_BankName] nvarchar(255) NULL,
    [M_BookName] nvarchar(255) NULL,
    [M_BookNumber] nvarchar(255) NULL,
    [Money_Pay] decimal(18,2) NULL,
    [Money_RCV] decimal(18,2) NULL,
    [Money_Total_Next] AS (ISNULL([Qty],0)*ISNULL([Money_RCV],0)-ISNULL([Qty],0)*ISNULL([Money_Pay],0)),
    [Number] nvarchar(255) NULL,
    [Number_Print] nvarchar(255) NULL,
    [Pay_BY] nvarchar(255) NULL,
    [Price_Vat] decimal(18,2) NULL,
    [Price_Vat_N] decimal(18,2) NULL,
    [Qty] decimal(18,2) NULL,
    [Remark] nvarchar(255) NULL,
    [Remark_Bil] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [Total_Money_Pay] AS (ISNULL([Qty],0)*ISNULL([Money_Pay],0)),
    [Total_Money_RCV] AS (ISNULL([Qty],0)*ISNULL([Money_RCV],0)),
    [Type_M] nvarchar(255) NULL,
    [Type_Vat] nvarchar(50) NULL,
    [Unit] nvarchar(255) NULL,
    [Username] nvarchar(255) NULL,
    [Vat_N_Persen] decimal(18,2) NULL,
    [Vat_Persen] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[tb_Jumnum_Sub] (
    [Alert_Day] nvarchar(255) NULL,
    [Bath_Day] float NULL,
    [Bil_ID] nvarchar(255) NULL,
    [Date_END] date NULL,
    [Date_Service] date NULL,
    [Date_Start] date NULL,
    [DateTime_at] datetime NULL,
    [Dok_Bath] decimal(18,2) NULL,
    [EM_Money] nvarchar(255) NULL,
    [Level_ID] nvarchar(255) NULL,
    [Orther_bath] decimal(18,2) NULL,
    [Orther_detail] nvarchar(255) NULL,
    [Over_Day] float NULL,
    [Over_day_Bath] decimal(18,2) NULL,
    [Persen_Price] float NULL,
    [Prd_Price] float NULL,
    [Prd_Price_Next] float NULL,
    [Qty_Day] nvarchar(255) NULL,
    [Qty_Gmail_Post] int NULL,
    [Qty_Line_Post] float NULL,
    [Qty_sms_post] decimal(18,2) NULL,
    [Remark] nvarchar(255) NULL,
    [Remark_pay] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [Status] nvarchar(255) NULL,
    [Total_Price] float NULL
);
GO

CREATE TABLE [dbo].[TB_Emproyee] (
    [category_id] int NULL,
    [Em_1] bit NULL,
    [Em_11] nvarchar(255) NULL,
    [Em_12] datetime NULL,
    [Em_2] bit NULL,
    [Em_3] bit NULL,
    [Em_4] bit NULL,
    [Em_5] nvarchar(255) NULL,
    [Em_6] nvarchar(255) NULL,
    [Em_7] nvarchar(255) NULL,
    [Em_8] nvarchar(255) NULL,
    [Em_9] datetime NULL,
    [Em_ad1] nvarchar(255) NULL,
    [Em_ad2] nvarchar(255) NULL,
    [Em_ad3] nvarchar(255) NULL,
    [Em_ad4] nvarchar(255) NULL,
    [Em_ad5] nvarchar(255) NULL,
    [Em_ad6] nvarchar(255) NULL,
    [Em_ad7] nvarchar(255) NULL,
    [Em_BankName] nvarchar(255) NULL,
    [Em_Birth] datetime NULL,
    [EM_Birthday] datetime NULL,
    [Em_BookName] nvarchar(255) NULL,
    [Em_BookNumber] nvarchar(255) NULL,
    [Em_date_ad] datetime NULL DEFAULT (GETDATE()),
    [Em_Email] nvarchar(255) NULL,
    [EM_ID] nvarchar(255) NULL,
    [Em_Issue] datetime NULL,
    [EM_Name] nvarchar(255) NULL,
    [Em_Organiz] nvarchar(255) NULL,
    [Em_Phone] nvarchar(255) NULL,
    [EM_Pic] varbinary(max) NULL,
    [EM_Post_ID] nvarchar(255) NULL,
    [Em_Remark] nvarchar(255) NULL,
    [EM_Smart_ID] nvarchar(255) NULL,
    [Em_status] nvarchar(255) NULL,
    [RowsID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_receipt] (
    [Bil_Book_ID] nvarchar(255) NULL,
    [Bil_Tax_Approve] nvarchar(255) NULL,
    [Bil_Tax_BankName] nvarchar(255) NULL,
    [Bil_Tax_BankNameSub] nvarchar(255) NULL,
    [Bil_Tax_CusID] nvarchar(255) NULL,
    [Bil_Tax_Date] datetime NULL,
    [Bil_Tax_DateCheck] datetime NULL,
    [Bil_Tax_Discount] decimal(18,2) NULL,
    [Bil_Tax_EM_Money] nvarchar(255) NULL,
    [Bil_Tax_ID] nvarchar(255) NULL,
    [Bil_Tax_NumberCheck] nvarchar(255) NULL,
    [Bil_Tax_PriceS] decimal(18,2) NULL,
    [Bil_Tax_PriceSExvat] decimal(18,2) NULL,
    [Bil_Tax_PriceSNext] decimal(18,2) NULL,
    [Bil_Tax_PriceSNext_Vat] decimal(18,2) NULL,
    [Bil_Tax_Qty] decimal(18,2) NULL,
    [Bil_Tax_Remark] nvarchar(255) NULL,
    [Bil_Tax_SaleID] nvarchar(255) NULL,
    [Bil_Tax_Shop_ID] nvarchar(255) NULL,
    [Bil_Tax_Type_Sale] nvarchar(255) NULL,
    [Bil_Tax_Type_VatName] nvarchar(255) NULL,
    [Bil_Tax_Vat] decimal(18,2) NULL,
    [Bil_Tax_Vat_Persen] decimal(18,2) NULL,
    [DateTimeNow] datetime NULL DEFAULT (GETDATE()),
    [RowsID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Jumnum] (
    [Bil_DateTime_at] datetime NULL,
    [Bil_ID] nvarchar(255) NULL,
    [Bil_ID2] nvarchar(255) NULL,
    [Bil_ID3] nvarchar(255) NULL,
    [Bil_Status] nvarchar(255) NULL,
    [Bil_type_Dok] nvarchar(255) NULL,
    [Bil_type_pay] nvarchar(255) NULL,
    [Bil_type_pay_bath] nvarchar(255) NULL,
    [Cancel_By] nvarchar(255) NULL,
    [Cancel_Date] datetime NULL,
    [Cus_ID] nvarchar(255) NULL,
    [Date_Bil] datetime NULL,
    [EM_Name] nvarchar(255) NULL,
    [EM_Name2] nvarchar(255) NULL,
    [Prd_Bran] nvarchar(255) NULL,
    [Prd_ID] nvarchar(255) NULL,
    [Prd_image] varbinary(max) NULL,
    [Prd_IMEI] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Remark] nvarchar(255) NULL,
    [Prd_Stock] nvarchar(255) NULL,
    [Prd_Type] nvarchar(255) NULL,
    [Prd_Wieth] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_BilS_in_Out] (
    [BilS_Dis_Bath] nvarchar(255) NULL,
    [BilS_Dis_Per] nvarchar(255) NULL,
    [BilS_ID] nvarchar(255) NULL,
    [BilS_Prd_ID] nvarchar(255) NULL,
    [BilS_PriceC] decimal(18,2) NULL,
    [BilS_PriceS] decimal(18,2) NULL,
    [BilS_PriceS_Unit] decimal(18,2) NULL,
    [Bils_Qty_Balacn] decimal(18,2) NULL,
    [BilS_Qty_in] decimal(18,2) NULL,
    [BilS_Qty_Out] decimal(18,2) NULL,
    [BilS_Shop_ID] nvarchar(255) NULL,
    [BilS_SN] nvarchar(255) NULL,
    [BilS_Total_Cost] decimal(18,2) NULL,
    [BilS_Total_Sale] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[TB_Purchase_agreement] (
    [Cus_ID] nvarchar(255) NULL,
    [Home_Detail] nvarchar(255) NULL,
    [Home_ID] nvarchar(255) NULL,
    [Home_Loca_size] nvarchar(255) NULL,
    [Home_Location] nvarchar(255) NULL,
    [Home_name] nvarchar(255) NULL,
    [Home_Qty] decimal(18,2) NULL,
    [kpi_target_id] nvarchar(255) NULL DEFAULT (N'เปิดใบสัญญา'),
    [PJ_Name] nvarchar(255) NULL,
    [Pu_date] datetime NULL,
    [Pu_Department_Date] datetime NULL,
    [Pu_Department_Lands] nvarchar(255) NULL,
    [Pu_H_Deposit] decimal(18,2) NULL,
    [Pu_H_Price] decimal(18,2) NULL,
    [Pu_H_Remaining_balance] decimal(18,2) NULL,
    [Pu_ID] nvarchar(255) NULL,
    [Pu_ID2] nvarchar(255) NULL,
    [Pu_instalment_Price] decimal(18,2) NULL,
    [Pu_Num_of_payment] decimal(18,2) NULL,
    [Pu_Pay_Damager] decimal(18,2) NULL,
    [Pu_Pay_Service] nvarchar(255) NULL,
    [Pu_Remark] nvarchar(255) NULL,
    [Pu_Within_date] datetime NULL,
    [Re_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Book_Bank_Sub] (
    [Balanc] decimal(18,2) NULL,
    [Bil_Detail] nvarchar(255) NULL,
    [Bil_ID] nvarchar(255) NULL,
    [Bil_Number] nvarchar(255) NULL,
    [Book_ID] nvarchar(255) NULL,
    [Cus_ID] nvarchar(255) NULL,
    [Date1] datetime NULL,
    [PAY] decimal(18,2) NULL,
    [RCV] decimal(18,2) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [Type1] nvarchar(255) NULL,
    [RowsID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_In_Out_Sub] (
    [Bil_ID] nvarchar(255) NULL,
    [Line_ID] nvarchar(50) NULL,
    [P_dateEnd] datetime NULL,
    [P_ID] nvarchar(255) NULL,
    [P_Location] nvarchar(255) NULL,
    [P_Lotdate] datetime NULL,
    [P_Lotid] nvarchar(255) NULL,
    [P_Price] decimal(18,2) NULL,
    [P_PriceS] decimal(18,2) NULL,
    [P_Qtyin] decimal(18,2) NULL,
    [P_Qtyout] decimal(18,2) NULL,
    [P_Status] nvarchar(255) NULL,
    [P_Storage] nvarchar(255) NULL,
    [P_T_Price] decimal(18,2) NULL,
    [P_T_PriceS] decimal(18,2) NULL,
    [RowsID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_Emproyee_Category] (
    [category_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [category_name] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Location_Store] (
    [P_LT_ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PrdN] nvarchar(255) NULL,
    [PST1] nvarchar(255) NULL,
    [PST2] nvarchar(255) NULL,
    [PST3] nvarchar(255) NULL,
    [PST4] nvarchar(255) NULL,
    [PST5] nvarchar(255) NULL,
    [PST6] nvarchar(255) NULL,
    [PST7] nvarchar(255) NULL,
    [PSTLimit] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[TB_Home_Interested] (
    [IR_Age] nvarchar(255) NULL,
    [IR_Contact] nvarchar(255) NULL,
    [IR_Date] datetime NULL,
    [IR_GroupName] nvarchar(255) NULL,
    [IR_H_ID] nvarchar(255) NULL DEFAULT (N'-'),
    [IR_Home_Type] nvarchar(255) NULL,
    [IR_Income] decimal(18,2) NULL DEFAULT (0),
    [IR_Name_Lastname] nvarchar(255) NULL DEFAULT (N'-'),
    [IR_Nic_Name] nvarchar(255) NULL DEFAULT (N'-'),
    [IR_Occupation] nvarchar(255) NULL,
    [IR_Owner] nvarchar(255) NULL,
    [IR_PJ_ID] nvarchar(255) NULL DEFAULT (N'-'),
    [IR_Remark] nvarchar(255) NULL DEFAULT (N'-'),
    [IR_Status] nvarchar(255) NULL DEFAULT (N'-'),
    [IR_user_id] nvarchar(255) NULL,
    [IR_Username] nvarchar(255) NULL,
    [Rows_ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ThemeID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_PO_Header] (
    [approved_by] nvarchar(255) NULL,
    [approved_date] datetime NULL,
    [delivery_date] datetime NULL,
    [discount_amount] decimal(18,2) NULL DEFAULT (0),
    [discount_type] nvarchar(255) NULL DEFAULT ('amount'),
    [h_id] nvarchar(255) NULL,
    [mybook_id] nvarchar(255) NULL,
    [pj_id] nvarchar(255) NULL,
    [po_created_at] datetime NULL DEFAULT (GETDATE()),
    [po_date] datetime NULL,
    [po_division_id] nvarchar(255) NULL,
    [po_emName] nvarchar(255) NULL,
    [po_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [po_number] nvarchar(255) NULL,
    [po_remark] nvarchar(255) NULL,
    [po_status] nvarchar(255) NULL DEFAULT ('Draft'),
    [po_supplier_id] nvarchar(255) NULL,
    [po_updated_at] datetime NULL DEFAULT (GETDATE()),
    [quotaion_number] nvarchar(255) NULL,
    [ref_mr_id] nvarchar(255) NULL,
    [ref_pr_id] nvarchar(255) NULL,
    [total_amount] decimal(18,2) NULL,
    [type_payment] nvarchar(255) NULL,
    [vat_amount] decimal(18,2) NULL,
    [vat_percent] decimal(18,2) NULL DEFAULT (7.00),
    [vat_type] bit NULL
);
GO

CREATE TABLE [dbo].[TB_Gumoney_Sub] (
    [GFS_Bath_Chage] decimal(18,2) NULL,
    [GFS_Bath_Flo1] decimal(18,2) NULL,
    [GFS_Bath_Flo2] decimal(18,2) NULL,
    [GFS_BilPay_ID] nvarchar(255) NULL,
    [GFS_CutTon] decimal(18,2) NULL,
    [GFS_Cycle] decimal(18,2) NULL,
    [GFS_CycleDate] datetime NULL,
    [GFS_Date_Over] decimal(18,2) NULL,
    [GFS_Dok] decimal(18,2) NULL,
    [GFS_DokPersen] decimal(18,2) NULL,
    [GFS_ID] nvarchar(255) NULL,
    [GFS_PriceCycle] decimal(18,2) NULL,
    [GFS_PriceS] decimal(18,2) NULL,
    [GFS_PriceS_Net] decimal(18,2) NULL,
    [GFS_Remark] nvarchar(255) NULL,
    [GFS_Status] nvarchar(255) NULL,
    [GFS_TPriceCycle] decimal(18,2) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Work_Vacation] (
    [V_detail] nvarchar(255) NULL,
    [V_em_name] nvarchar(255) NULL,
    [V_Remark] nvarchar(255) NULL,
    [V_Status] nvarchar(255) NULL,
    [V_supervisor_name] nvarchar(255) NULL,
    [V_Type] nvarchar(255) NULL,
    [V_Vacation_date] datetime NULL,
    [V_Vacation_date_end] datetime NULL,
    [Rows_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[tbl_material_stock_processed] (
    [bill_number] nvarchar(255) NULL,
    [coil_number] nvarchar(255) NULL,
    [material_id] nvarchar(255) NULL,
    [processed_date] datetime NULL,
    [processed_id] int NULL,
    [processed_location] nvarchar(255) NULL,
    [processed_remark] nvarchar(255) NULL,
    [processed_tap_qty] decimal(18,2) NULL,
    [processed_tap_qty_balance] AS (ISNULL([processed_tap_qty],0)-ISNULL([processed_tap_qty_out],0)),
    [processed_tap_qty_out] decimal(18,2) NULL,
    [processed_weight_unit] decimal(18,2) NULL,
    [quantity_balance] AS (ISNULL([quantity_in],0)-ISNULL([quantity_out],0)),
    [quantity_in] decimal(18,2) NULL,
    [quantity_out] decimal(18,2) NULL,
    [status] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Guarantee_Ful] (
    [GF_AddID] nvarchar(255) NULL,
    [GF_Amount_Day] decimal(18,2) NULL,
    [GF_CusID] nvarchar(255) NULL,
    [GF_Cycle] float NULL,
    [GF_Date] datetime NULL,
    [GF_Date2] datetime NULL,
    [GF_DokPersen] decimal(18,2) NULL,
    [GF_ID] nvarchar(255) NULL,
    [GF_Money_Dow] float NULL,
    [GF_Persen] float NULL,
    [GF_Prd_Detail] nvarchar(255) NULL,
    [GF_Price_Cycle] float NULL,
    [GF_PriceC] float NULL,
    [GF_PriceS] float NULL,
    [GF_PriceS_Net] float NULL,
    [GF_Product] nvarchar(255) NULL,
    [GF_SaleID] nvarchar(255) NULL,
    [GF_SaleID2] nvarchar(255) NULL,
    [GF_SaleID3] nvarchar(255) NULL,
    [GF_Type_Cycle] nvarchar(255) NULL,
    [GF_TypeDok] nvarchar(255) NULL,
    [GF_TypeID] nvarchar(255) NULL,
    [RowsID] int NULL,
    [Shop_ID] nvarchar(255) NULL,
    [UserName] nvarchar(255) NULL,
    [DateTimeNow] datetime NULL
);
GO

CREATE TABLE [dbo].[TB_Guarantee_Ful_Sub] (
    [EX_ID] nvarchar(255) NULL,
    [GFS_BilPay_ID] nvarchar(255) NULL,
    [GFS_CutTon] decimal(18,2) NULL,
    [GFS_Cycle] nvarchar(255) NULL,
    [GFS_CycleDate] datetime NULL,
    [GFS_Dok] decimal(18,2) NULL,
    [GFS_DokPersen] decimal(18,2) NULL,
    [GFS_ID] nvarchar(255) NULL,
    [GFS_PriceCycle] decimal(18,2) NULL,
    [GFS_PriceS] decimal(18,2) NULL,
    [GFS_PriceS_Net] decimal(18,2) NULL,
    [GFS_SMS_post] nvarchar(255) NULL,
    [GFS_Status] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Reservation] (
    [Cus_ID] nvarchar(255) NULL,
    [Home_Detail] nvarchar(255) NULL,
    [Home_ID] nvarchar(255) NULL,
    [Home_Location] nvarchar(255) NULL,
    [Home_name] nvarchar(255) NULL,
    [kpi_target_id] nvarchar(255) NULL DEFAULT (N'เปิดใบจอง'),
    [PJ_Name] nvarchar(255) NULL,
    [Re_date] datetime NULL,
    [Re_Day1] decimal(18,2) NULL,
    [Re_Day2] decimal(18,2) NULL,
    [Re_ID] nvarchar(255) NULL,
    [Re_ID2] nvarchar(255) NULL,
    [Re_Price] decimal(18,2) NULL DEFAULT (0),
    [Re_Remark] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [User_EM] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_User_Project] (
    [PJ_ID] nvarchar(255) NULL,
    [Username] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_product] (
    [product_code] nvarchar(255) NULL,
    [product_grade] nvarchar(255) NULL,
    [product_group] nvarchar(255) NULL,
    [product_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [product_name] nvarchar(255) NULL,
    [product_remark] nvarchar(255) NULL,
    [product_size] nvarchar(255) NULL,
    [product_store] nvarchar(255) NULL,
    [product_unit] nvarchar(255) NULL,
    [product_weight_kg] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[tb_Car] (
    [Car_Date] datetime NULL,
    [Car_Vin] nvarchar(255) NULL,
    [Car_EngNo] nvarchar(255) NULL,
    [Car_RegNo] nvarchar(255) NULL,
    [Car_Bran] nvarchar(255) NULL,
    [Car_Model] nvarchar(255) NULL,
    [Car_Color] nvarchar(255) NULL,
    [Car_Year] nvarchar(255) NULL,
    [Cus_ID] nvarchar(255) NULL,
    [Cus_Name] nvarchar(255) NULL,
    [Car_Remark] nvarchar(255) NULL,
    [Persen_Sen] decimal(18,2) NULL,
    [Persen_Recive] decimal(18,2) NULL,
    [Weight] decimal(18,2) NULL,
    [TWeight] decimal(18,2) NULL,
    [Car_Type] nvarchar(255) NULL,
    [Date_Car] datetime NULL,
    [Car_Status] nvarchar(255) NULL DEFAULT ('เปิดใช้งาน'),
    [Car_Date_Status] datetime NULL DEFAULT (GETDATE()),
    [Car_Price_Status] nvarchar(255) NULL DEFAULT ('0')
);
GO

CREATE TABLE [dbo].[tb_Myservice] (
    [Bil_ID] nvarchar(255) NULL,
    [Bil_Remark] nvarchar(255) NULL,
    [Cus_ID] nvarchar(255) NULL,
    [Date_Bil] datetime NULL,
    [Date_End_Waranty] datetime NULL,
    [Date_Rcv] datetime NULL,
    [EM_Name] nvarchar(255) NULL,
    [Gmail_Count_Post] decimal(18,2) NULL,
    [Prd_Bran] nvarchar(255) NULL,
    [Prd_Color] nvarchar(255) NULL,
    [Prd_ID] nvarchar(255) NULL,
    [Prd_image] varbinary(max) NULL,
    [Prd_IMEI] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Remark] nvarchar(255) NULL,
    [Prd_Stock] nvarchar(255) NULL,
    [Prd_Type] nvarchar(255) NULL,
    [Qty_Waranty] decimal(18,2) NULL,
    [Reaction] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [Status_Bil] nvarchar(255) NULL,
    [Status_Waranty] nvarchar(255) NULL,
    [Total_Cost] decimal(18,2) NULL,
    [Total_Discount] decimal(18,2) NULL,
    [Total_Price] decimal(18,2) NULL,
    [Total_Price_Next] decimal(18,2) NULL,
    [Total_Price_Vat_Next] decimal(18,2) NULL,
    [Total_Vat] decimal(18,2) NULL,
    [Type_Vat] nvarchar(255) NULL,
    [Unlong_Phone] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_material_stock] (
    [bill_date] datetime NULL,
    [bill_receiv_order_number] nvarchar(255) NULL,
    [coil_number] nvarchar(255) NULL,
    [location] nvarchar(255) NULL,
    [material_id] nvarchar(255) NULL,
    [quantity_balance] AS (ISNULL([quantity_in],0)-ISNULL([quantity_out],0)),
    [quantity_coil_in] int NULL,
    [quantity_coil_out] int NULL,
    [quantity_in] decimal(18,2) NULL,
    [quantity_out] decimal(18,2) NULL,
    [status] nvarchar(255) NULL,
    [quantity_balance_coil] AS (ISNULL([quantity_coil_in],0)-ISNULL([quantity_coil_out],0))
);
GO

CREATE TABLE [dbo].[TB_Out] (
    [Bil_date] datetime NULL,
    [Bil_Datetime_at] datetime NULL,
    [Bil_DL_ID] nvarchar(255) NULL,
    [Bil_EM_Delivery] nvarchar(255) NULL,
    [Bil_EM_Delivery_Phone] nvarchar(255) NULL,
    [Bil_EM_Money] nvarchar(255) NULL,
    [Bil_EM_Name] nvarchar(255) NULL,
    [Bil_ID] nvarchar(255) NULL,
    [Bil_M_Pay] nvarchar(255) NULL,
    [Bil_Price] decimal(18,2) NULL,
    [Bil_Qty] decimal(18,2) NULL,
    [Bil_Rcv_M] decimal(18,2) NULL,
    [Bil_Remark] nvarchar(255) NULL,
    [Bil_Slip_Nub] nvarchar(255) NULL,
    [Bil_Status] nvarchar(255) NULL,
    [Bil_Thon_M] decimal(18,2) NULL,
    [Line_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Bil_Tranfer] (
    [Bil_Date] date NULL,
    [Bil_DateRCV] datetime NULL,
    [Bil_DateTime] date NULL,
    [Bil_EM1] nvarchar(255) NULL,
    [Bil_EM2] nvarchar(255) NULL,
    [Bil_EM3] nvarchar(255) NULL,
    [Bil_ID] nvarchar(255) NULL,
    [Bil_Remark] nvarchar(255) NULL,
    [Bil_Shop_ID1] nvarchar(255) NULL,
    [Bil_Shop_ID2] nvarchar(255) NULL,
    [Bil_Status] nvarchar(255) NULL,
    [Bil_T_PriceC] decimal(18,2) NULL,
    [Bil_T_Qty] float NULL,
    [RowsID] int NULL
);
GO

CREATE TABLE [dbo].[TB_Gumoney] (
    [GF_AddID] nvarchar(255) NULL,
    [GF_Amount_Day] decimal(18,2) NULL,
    [GF_Bath_Day] int NULL,
    [GF_Channel] nvarchar(255) NULL,
    [GF_CusID] nvarchar(255) NULL,
    [GF_Cycle] decimal(18,2) NULL,
    [GF_Date] datetime NULL,
    [GF_Date2] datetime NULL,
    [GF_DokPersen] decimal(18,2) NULL,
    [GF_ID] nvarchar(255) NULL,
    [GF_Prd_Detail] nvarchar(255) NULL,
    [GF_Price_Cycle] decimal(18,2) NULL,
    [GF_PriceS_Net] decimal(18,2) NULL,
    [GF_Product] nvarchar(255) NULL,
    [GF_SaleID] nvarchar(255) NULL,
    [GF_SaleID2] nvarchar(255) NULL,
    [GF_SaleID3] nvarchar(255) NULL,
    [GF_SlipID] nvarchar(255) NULL,
    [GF_Type_Cycle] nvarchar(255) NULL,
    [GF_Type_Pay] nvarchar(255) NULL,
    [GF_TypeDok] nvarchar(255) NULL,
    [RowsID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [UserName] nvarchar(255) NULL,
    [DateTimeNow] datetime NULL
);
GO

CREATE TABLE [dbo].[TB_Home_Interested_Detail] (
    [Follo_Appointment] nvarchar(255) NULL,
    [Follo_Appointment_date] datetime NULL,
    [Follo_Date] datetime NULL,
    [Follo_Detail] nvarchar(255) NULL,
    [Follo_LinePost] nvarchar(255) NULL DEFAULT (N'0'),
    [follo_Status] nvarchar(255) NULL,
    [Follo_Summary] nvarchar(255) NULL,
    [Follo_Type] nvarchar(255) NULL,
    [IR_ID] nvarchar(255) NULL,
    [RowsID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_Bil_Pay] (
    [DateTimeNow] datetime NULL,
    [Pay_Bil_ID] nvarchar(255) NULL,
    [Pay_Date] datetime NULL,
    [Pay_EM_Money] nvarchar(255) NULL,
    [Pay_ShopID] nvarchar(255) NULL,
    [Pay_SlipID] nvarchar(255) NULL,
    [RowsID] nvarchar(255) NULL,
    [UserName] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Home_Sale] (
    [S_Bil_ID] nvarchar(255) NULL,
    [S_Cus_ID] nvarchar(255) NULL,
    [S_Date] datetime NULL,
    [S_H_ID] nvarchar(255) NULL,
    [S_PJ_ID] nvarchar(255) NULL,
    [S_Price_Sale] decimal(18,2) NULL,
    [S_Pu_ID] nvarchar(255) NULL,
    [S_Remark] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Setting] (
    [DB_Version] nvarchar(255) NULL,
    [imgto_servername] nvarchar(50) NULL,
    [InvoiceID] nvarchar(255) NULL,
    [LimitImage_inspection] int NULL,
    [Pring_Bil_Remark] bit NULL,
    [Print_IV_ShopID] nvarchar(255) NULL,
    [Notification_bil_sale] nvarchar(255) NULL,
    [remark_bil_sale] nvarchar(255) NULL,
    [Bil_CutStoct] nvarchar(255) NULL,
    [Bil_Recive] nvarchar(255) NULL,
    [Cus_Print_TH_EN] nvarchar(255) NULL,
    [IV_ID] nvarchar(255) NULL,
    [Lot_Type] nvarchar(255) NULL,
    [Prd_Amount_Day] decimal(18,2) NULL,
    [RE_ID] nvarchar(255) NULL,
    [Bil1] nvarchar(255) NULL,
    [Bil2] nvarchar(255) NULL,
    [Bil3] nvarchar(255) NULL,
    [Bil4] nvarchar(255) NULL,
    [Bil5] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_PO_item] (
    [discount_amount] decimal(18,2) NULL DEFAULT (0),
    [item_id] int NULL,
    [material_id] nvarchar(255) NULL,
    [po_id] int NULL,
    [po_item_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [product_id] nvarchar(255) NULL,
    [quantity] decimal(18,2) NULL,
    [unit_price] decimal(18,2) NULL DEFAULT (0),
    [unit_service_cost] decimal(18,2) NULL DEFAULT (0)
);
GO

CREATE TABLE [dbo].[tbl_product_stock] (
    [bill_number] nvarchar(255) NULL,
    [coil_number] nvarchar(255) NULL,
    [product_date] datetime NULL,
    [product_id] nvarchar(255) NULL,
    [product_location] nvarchar(255) NULL,
    [product_remark] nvarchar(255) NULL,
    [product_weight_unit] decimal(18,2) NULL,
    [product_weight_unit_out] decimal(18,2) NULL,
    [quantity_in] decimal(18,2) NULL,
    [quantity_out] decimal(18,2) NULL,
    [status] nvarchar(255) NULL,
    [quantity_balance] AS (ISNULL([quantity_in],0)-ISNULL([quantity_out],0)),
    [weight_balance] AS (ISNULL([product_weight_unit],0)-ISNULL([product_weight_unit_out],0))
);
GO

CREATE TABLE [dbo].[tbl_supplier] (
    [supplier_add] nvarchar(255) NULL,
    [supplier_bank_name] nvarchar(255) NULL,
    [supplier_book_name] nvarchar(255) NULL,
    [supplier_book_number] nvarchar(255) NULL,
    [supplier_code] nvarchar(255) NULL,
    [supplier_credit_day] int NULL,
    [supplier_date] datetime NULL,
    [supplier_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [supplier_name] nvarchar(255) NULL,
    [supplier_phone] nvarchar(255) NULL,
    [supplier_remark] nvarchar(255) NULL,
    [supplier_taxid] nvarchar(255) NULL,
    [supplier_type] nvarchar(255) NULL,
    [withholding_percent] int NULL
);
GO

CREATE TABLE [dbo].[Tb_Program_Setting] (
    [BL] nvarchar(255) NULL,
    [DB_Version] nvarchar(20) NULL,
    [InvoiceID] nvarchar(10) NULL,
    [IV] nvarchar(255) NULL,
    [Non_T] bit NULL,
    [OD] nvarchar(255) NULL,
    [Print_Receipt_Warranty] bit NULL,
    [RV] nvarchar(255) NULL,
    [Token] nvarchar(200) NULL,
    [Userid_Line] nvarchar(100) NULL,
    [Vat_Ount] nvarchar(255) NULL,
    [Vat_Per] decimal(18,2) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [Cus_ID] nvarchar(255) NULL,
    [Cus_Name] nvarchar(255) NULL,
    [FT_Date] datetime NULL,
    [SA_Discou_Bill] decimal(18,2) NULL,
    [SA_Discount] decimal(18,2) NULL,
    [SA_ID] nvarchar(255) NULL,
    [SA_Qty] decimal(18,2) NULL,
    [SA_Status] nvarchar(255) NULL,
    [SA_Total_Sale] decimal(18,2) NULL,
    [SA_Total_SaleNex] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[tb_Receive] (
    [Bil_DateTime_at] datetime NULL,
    [Bil_J_ID] nvarchar(255) NULL,
    [Bil_R_ID] nvarchar(255) NULL,
    [Bil_R_ID2] nvarchar(255) NULL,
    [Bil_Status] nvarchar(255) NULL,
    [Cus_ID] nvarchar(255) NULL,
    [Date_Bil] datetime NULL,
    [EM_Name] nvarchar(255) NULL,
    [EM_Name2] nvarchar(255) NULL,
    [Prd_Bran] nvarchar(255) NULL,
    [Prd_ID] nvarchar(255) NULL,
    [Prd_image] varbinary(max) NULL,
    [Prd_IMEI] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Price_rcv] decimal(18,2) NULL,
    [Prd_Price_sale] decimal(18,2) NULL,
    [Prd_Remark] nvarchar(255) NULL,
    [Prd_Stock] nvarchar(255) NULL,
    [Prd_Type] nvarchar(255) NULL,
    [Prd_Wieth] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_division] (
    [description] nvarchar(255) NULL,
    [division_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [division_name] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_material_raw] (
    [material_code] nvarchar(255) NULL,
    [material_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [material_name] nvarchar(255) NULL,
    [material_remark] nvarchar(255) NULL,
    [material_size] nvarchar(255) NULL,
    [material_source] nvarchar(255) NULL,
    [material_spec] nvarchar(255) NULL,
    [material_supplier] nvarchar(255) NULL,
    [material_unit] nvarchar(255) NULL,
    [material_weight_kg] decimal(18,2) NULL,
    [material_width_mm] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_material_raw_processed] (
    [processed_code] nvarchar(255) NULL,
    [processed_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [processed_name] nvarchar(255) NULL,
    [processed_remark] nvarchar(255) NULL,
    [processed_size] nvarchar(255) NULL,
    [processed_spec] nvarchar(255) NULL,
    [processed_store] nvarchar(255) NULL,
    [processed_thickness_mm] nvarchar(255) NULL,
    [processed_unit] nvarchar(255) NULL,
    [processed_weight_kg] decimal(18,2) NULL,
    [processed_width_mm] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_loan_contract] (
    [book_id] nvarchar(255) NULL,
    [contract_date] datetime NULL,
    [contract_date_end] datetime NULL,
    [contract_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [contract_no] nvarchar(255) NULL,
    [created_at] datetime NULL DEFAULT (GETDATE()),
    [creditor_id] int NULL,
    [Interest_Amount] decimal(18,2) NULL,
    [interest_rate] decimal(18,2) NULL DEFAULT (0),
    [Interest_type] nvarchar(255) NULL,
    [loan_amount] decimal(18,2) NULL,
    [loan_collateral] nvarchar(255) NULL,
    [loan_mode] nvarchar(255) NULL,
    [loan_type_id] int NULL,
    [Monthly_amount] decimal(18,2) NULL,
    [referen_no] nvarchar(255) NULL,
    [remark] nvarchar(255) NULL,
    [status] nvarchar(255) NULL DEFAULT ('OPEN'),
    [total_amount] decimal(18,2) NULL,
    [year_count] int NULL
);
GO

CREATE TABLE [dbo].[TB_Claim] (
    [CL_Date] datetime NULL,
    [CL_ID] nvarchar(255) NULL,
    [CL_Remark] nvarchar(255) NULL,
    [Claim_Expenses] decimal(18,2) NULL,
    [Cus_ID] nvarchar(255) NULL,
    [DL_ID] nvarchar(255) NULL,
    [Home_ID] nvarchar(255) NULL,
    [IF_ID] nvarchar(255) NULL,
    [PJ_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [Total_Price] decimal(18,2) NULL,
    [Total_PriceSV] decimal(18,2) NULL,
    [Total_PriceNet] AS (ISNULL([Total_Price],0)+ISNULL([Total_PriceSV],0)),
    [User_EM] nvarchar(255) NULL,
    [User_SV] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Product_SN] (
    [PSN_P_ID] nvarchar(255) NULL,
    [PSN_Shop_ID] nvarchar(255) NULL,
    [PSN_SN] nvarchar(255) NULL,
    [PSN_Status] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Work_Plan] (
    [W_Closing_date] datetime NULL,
    [W_date] datetime NULL,
    [W_detail] nvarchar(255) NULL,
    [W_em_name] nvarchar(255) NULL,
    [W_Perform_date] datetime NULL,
    [W_Status] nvarchar(255) NULL,
    [W_success_date] datetime NULL DEFAULT (GETDATE()),
    [W_supervisor_name] nvarchar(255) NULL,
    [Rows_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[tbl_invoice_Header_ap] (
    [amount_due] decimal(18,2) NULL DEFAULT (0),
    [created_at] datetime NULL DEFAULT (GETDATE()),
    [created_by] nvarchar(255) NULL,
    [discount_amount] decimal(18,2) NULL,
    [due_date] datetime NULL,
    [h_id] nvarchar(255) NULL,
    [invoice_date] datetime NULL,
    [invoice_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [invoice_no] nvarchar(255) NULL,
    [invoice_number] nvarchar(255) NULL,
    [pj_id] nvarchar(255) NULL,
    [po_id] int NULL,
    [remark] nvarchar(255) NULL,
    [supplier_id] nvarchar(255) NULL,
    [total_amount] decimal(18,2) NULL,
    [updated_at] datetime NULL DEFAULT (GETDATE()),
    [vat_amount] decimal(18,2) NULL,
    [vat_percent] decimal(18,2) NULL,
    [vat_type] bit NULL
);
GO

CREATE TABLE [dbo].[tbl_shop] (
    [Shop_ID] nvarchar(255) NULL,
    [Pic] varbinary(max) NULL,
    [Shop_Address] nvarchar(255) NULL,
    [Shop_Address2] nvarchar(255) NULL,
    [Shop_Detail] nvarchar(255) NULL,
    [Shop_Email] nvarchar(255) NULL,
    [Shop_Name] nvarchar(255) NULL,
    [Shop_Phone] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_AddPurchase] (
    [AD_ad1] nvarchar(255) NULL,
    [AD_ad2] nvarchar(255) NULL,
    [AD_ad3] nvarchar(255) NULL,
    [AD_ad4] nvarchar(255) NULL,
    [AD_ad5] nvarchar(255) NULL,
    [AD_ad6] nvarchar(255) NULL,
    [AD_ad7] nvarchar(255) NULL,
    [AD_ID] nvarchar(255) NULL,
    [AD_Post_ID] nvarchar(255) NULL,
    [RowsID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Bil_Claim_head_sub] (
    [BilS_ID] nvarchar(255) NULL,
    [BilS_Prd_ID] nvarchar(255) NULL,
    [BilS_Qty] decimal(18,2) NULL,
    [BilS_Record_ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BilS_remark_from] nvarchar(255) NULL,
    [BilS_remark_to] nvarchar(255) NULL,
    [BilS_Shop_ID] nvarchar(255) NULL,
    [BilS_SN] nvarchar(255) NULL,
    [BilS_Status] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Bil_Tranfer_Sub] (
    [BilS_ID] nvarchar(255) NULL,
    [BilS_Prd_ID] nvarchar(255) NULL,
    [BilS_PriceC] decimal(18,2) NULL,
    [BilS_Qty] decimal(18,2) NULL,
    [BilS_Shop_ID1] nvarchar(255) NULL,
    [BilS_SN] nvarchar(255) NULL,
    [BilS_T_PriceC] AS ([BilS_PriceC]*[BilS_Qty])
);
GO

CREATE TABLE [dbo].[tb_Sale_Detail] (
    [FT_Date] datetime NULL,
    [PK_ID] nvarchar(255) NULL,
    [Prd_Cos] decimal(18,2) NULL,
    [prd_Discount] decimal(18,2) NULL,
    [Prd_ID] nvarchar(255) NULL,
    [Prd_Lotid] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Point] decimal(18,2) NULL,
    [Prd_Qty] decimal(18,2) NULL,
    [Prd_Qty_After] decimal(18,2) NULL,
    [Prd_Sale] decimal(18,2) NULL,
    [Prd_Unit] nvarchar(255) NULL,
    [SA_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [Total_Prd_Cos] decimal(18,2) NULL,
    [Total_prd_Discount] decimal(18,2) NULL,
    [Total_Prd_Point] decimal(18,2) NULL,
    [Total_Prd_SaleNex] decimal(18,2) NULL,
    [prd_Status] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Guarantee_EX] (
    [EX_AddID] nvarchar(255) NULL,
    [EX_Amount_Day] decimal(18,2) NULL,
    [EX_ChageM] decimal(18,2) NULL,
    [EX_CusID] nvarchar(255) NULL,
    [EX_Cycle] decimal(18,2) NULL,
    [EX_Date] datetime NULL,
    [EX_ID] nvarchar(255) NULL,
    [EX_Price_Cycle] decimal(18,2) NULL,
    [EX_PriceS] decimal(18,2) NULL,
    [EX_PriceS_Net] decimal(18,2) NULL,
    [EX_SaleID] nvarchar(255) NULL,
    [EX_SaleID2] nvarchar(255) NULL,
    [EX_SaleID3] nvarchar(255) NULL,
    [EX_Type_Cycle] nvarchar(255) NULL,
    [RowsID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [UserName] nvarchar(255) NULL,
    [DateTimeNow] datetime NULL
);
GO

CREATE TABLE [dbo].[tbl_loan_payment] (
    [book_id] nvarchar(255) NULL,
    [contract_id] int NULL,
    [created_at] datetime NULL DEFAULT (GETDATE()),
    [payment_amount] decimal(18,2) NULL,
    [payment_date] datetime NULL,
    [payment_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [payment_method] nvarchar(255) NULL,
    [payment_no] nvarchar(255) NULL,
    [remark] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Bil_Sale] (
    [Bil_Date] datetime NULL,
    [Bil_DateTime] datetime NULL,
    [Bil_Discount] float NULL,
    [Bil_Discount_Bil] decimal(18,2) NULL,
    [Bil_DL_ID] nvarchar(255) NULL,
    [Bil_EM1] nvarchar(255) NULL,
    [Bil_EM2] nvarchar(255) NULL,
    [Bil_ID] nvarchar(255) NULL,
    [Bil_Pay_Type] nvarchar(255) NULL,
    [Bil_Remark] nvarchar(255) NULL,
    [Bil_Shop_ID] nvarchar(255) NULL,
    [Bil_Status] nvarchar(255) NULL,
    [Bil_T_PriceS] float NULL,
    [Bil_T_PriceSExvat] float NULL,
    [Bil_T_PriceSNext] float NULL,
    [Bil_T_PriceSNext_Vat] float NULL,
    [Bil_T_Qty] float NULL,
    [Bil_Vat] float NULL,
    [Bil_Vat_Type] nvarchar(255) NULL,
    [RowsID] int NULL
);
GO

CREATE TABLE [dbo].[tb_Lot_Recive_Sale] (
    [Bill_ID] nvarchar(255) NULL,
    [FT_Date] datetime NULL,
    [Lot_id] nvarchar(255) NULL,
    [Lot_Prd_id] nvarchar(255) NULL,
    [Lot_RCV_QTY] decimal(18,2) NULL,
    [Lot_Sale_QTY] decimal(18,2) NULL,
    [Lot_Status] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[Tb_Permission_Book] (
    [Book_name] nvarchar(255) NULL,
    [Book_Number] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [Username] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_loan_creditor] (
    [address] nvarchar(255) NULL,
    [created_at] datetime NULL DEFAULT (GETDATE()),
    [creditor_code] nvarchar(255) NULL,
    [creditor_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [creditor_name] nvarchar(255) NULL,
    [interest_rate] decimal(18,2) NULL DEFAULT (0),
    [is_active] bit NULL DEFAULT (1),
    [phone] nvarchar(255) NULL,
    [remark] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Meeting_sub] (
    [Meet_1] nvarchar(255) NULL,
    [Meet_2] datetime NULL,
    [Meet_3] nvarchar(255) NULL,
    [Meet_4] nvarchar(255) NULL,
    [Meet_id] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Purchase_numofpay] (
    [Num_date_Pay] datetime NULL,
    [Num_instalment_Price] decimal(18,2) NULL,
    [Num_of_Pay] nvarchar(255) NULL,
    [Pu_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_account] (
    [Date_Uac] datetime NULL,
    [username] nvarchar(255) NULL,
    [password] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [FirstName] nvarchar(255) NULL,
    [LastName] nvarchar(255) NULL,
    [Status] nvarchar(255) NULL,
    [remark] nvarchar(255) NULL,
    [user_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_Bil_RCV] (
    [Bil_Date] datetime NULL,
    [Bil_DateTime] datetime NULL,
    [Bil_Discount] float NULL,
    [Bil_DL_ID] nvarchar(255) NULL,
    [Bil_EM1] nvarchar(255) NULL,
    [Bil_EM2] nvarchar(255) NULL,
    [Bil_ID] nvarchar(255) NULL,
    [Bil_Remark] nvarchar(255) NULL,
    [Bil_Shop_ID] nvarchar(255) NULL,
    [Bil_Status] nvarchar(255) NULL,
    [Bil_T_PriceC] float NULL,
    [Bil_T_PriceCExvat] float NULL,
    [Bil_T_PriceCNext] float NULL,
    [Bil_T_PriceCNext_Vat] float NULL,
    [Bil_T_Qty] float NULL,
    [Bil_Vat] float NULL,
    [Bil_Vat_Type] nvarchar(255) NULL,
    [RowsID] int NULL
);
GO

CREATE TABLE [dbo].[TB_In] (
    [Bil_date] datetime NULL,
    [Bil_DL_ID] nvarchar(255) NULL,
    [Bil_EM_Name] nvarchar(255) NULL,
    [Bil_ID] nvarchar(255) NULL,
    [Bil_NumRef] nvarchar(255) NULL,
    [Bil_Price] decimal(18,2) NULL,
    [Bil_Qty] decimal(18,2) NULL,
    [Bil_Remark] nvarchar(255) NULL,
    [Bil_Status] nvarchar(255) NULL,
    [Line_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Type] (
    [RowsID] nvarchar(255) NULL,
    [TY_ID] nvarchar(255) NULL,
    [TY_Name] nvarchar(255) NULL,
    [TY_Remark] nvarchar(255) NULL,
    [TY_Title] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_expense_category_item] (
    [category_id] int NULL,
    [description] nvarchar(255) NULL,
    [item_code] nvarchar(255) NULL,
    [item_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [item_name] nvarchar(255) NULL,
    [item_unit] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Gruop_Product] (
    [Grp_prd_Date] datetime NULL,
    [Grp_prd_ID] nvarchar(255) NULL,
    [Grp_prd_Name] nvarchar(255) NULL,
    [Grp_prd_Remark] nvarchar(255) NULL,
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Grp_prd_Status] nvarchar(255) NULL DEFAULT (N'เปิดใช้งาน')
);
GO

CREATE TABLE [dbo].[TB_Guarantee_EX_Sub] (
    [EXS_BilPay_ID] nvarchar(255) NULL,
    [EXS_Cycle] decimal(18,2) NULL,
    [EXS_CycleDate] datetime NULL,
    [EXS_ID] nvarchar(255) NULL,
    [EXS_PriceCycle] decimal(18,2) NULL,
    [EXS_PriceS] decimal(18,2) NULL,
    [EXS_PriceS_Net] decimal(18,2) NULL,
    [EXS_Status] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_home_budget] (
    [H_ID] nvarchar(255) NULL,
    [HS_P_ID] nvarchar(255) NULL,
    [HS_P_Price] decimal(18,2) NULL,
    [HS_P_PriceS] decimal(18,2) NULL,
    [HS_P_Qty] int NULL,
    [HS_P_T_Price] AS (ISNULL([HS_P_Qty],0)*(ISNULL([HS_P_Price],0)+ISNULL([HS_P_PriceS],0)))
);
GO

CREATE TABLE [dbo].[tbl_payment_header] (
    [bank_name] nvarchar(255) NULL,
    [book_name] nvarchar(255) NULL,
    [book_number] nvarchar(255) NULL,
    [created_at] datetime NULL DEFAULT (GETDATE()),
    [created_by] nvarchar(255) NULL,
    [mybook_id] nvarchar(255) NULL,
    [payment_date] datetime NULL,
    [payment_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [payment_method] nvarchar(255) NULL,
    [payment_number] nvarchar(255) NULL,
    [payment_ref] nvarchar(255) NULL,
    [payment_status] nvarchar(255) NULL,
    [remark] nvarchar(255) NULL,
    [supplier_id] nvarchar(255) NULL,
    [total_amount] decimal(18,2) NULL,
    [updated_at] datetime NULL DEFAULT (GETDATE())
);
GO

CREATE TABLE [dbo].[tbl_product_order] (
    [bill_date] datetime NULL,
    [bill_location_befor] nvarchar(255) NULL,
    [bill_number] nvarchar(255) NULL,
    [bill_order_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [bill_refereceNo] nvarchar(255) NULL,
    [bill_refereceNo_order] nvarchar(255) NULL,
    [bill_remark] nvarchar(255) NULL,
    [bill_user] nvarchar(255) NULL,
    [bill_weight_befor] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[tb_Car_Model] (
    [Car_Bran] nvarchar(255) NULL,
    [Car_Model] nvarchar(255) NULL,
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_Emproyee_salary_sub] (
    [bil_id] nvarchar(255) NULL,
    [Em_id] nvarchar(255) NULL,
    [M_balance] AS (ISNULL([M_income],0)-ISNULL([M_paid],0)),
    [M_detail] nvarchar(255) NULL,
    [M_income] decimal(18,2) NULL DEFAULT (0),
    [M_paid] decimal(18,2) NULL DEFAULT (0),
    [M_type] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Home_inspection_images] (
    [image_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [image_path] nvarchar(255) NULL,
    [inspection_id] nvarchar(255) NULL,
    [uploaded_at] datetime NULL DEFAULT (GETDATE())
);
GO

CREATE TABLE [dbo].[tbl_loan_type] (
    [created_at] datetime NULL DEFAULT (GETDATE()),
    [description] nvarchar(255) NULL,
    [is_active] bit NULL DEFAULT (1),
    [loan_type_code] nvarchar(255) NULL,
    [loan_type_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [loan_type_name] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Car_Bran] (
    [Car_Bran] nvarchar(255) NULL,
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_Meeting] (
    [Meet_date] datetime NULL,
    [Meet_division] nvarchar(255) NULL,
    [Meet_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Meet_topic] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_taget_permiss] (
    [Group_name] nvarchar(255) NULL,
    [User_Permiss] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_payment_item] (
    [amount_after_discount] decimal(18,2) NULL,
    [amount_due] decimal(18,2) NULL,
    [h_id] nvarchar(255) NULL,
    [invoice_id] int NULL,
    [paid_amount] decimal(18,2) NULL,
    [payment_id] int NULL,
    [pj_id] nvarchar(255) NULL,
    [remark] nvarchar(255) NULL,
    [total_after_withholding] decimal(18,2) NULL,
    [total_vat_amount] decimal(18,2) NULL,
    [vat_amount] decimal(18,2) NULL,
    [vat_percent] decimal(18,2) NULL,
    [withholding_amount] decimal(18,2) NULL,
    [withholding_percen] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_contac] (
    [ct_add] nvarchar(255) NULL,
    [ct_conect] nvarchar(255) NULL,
    [ct_date] datetime NULL DEFAULT (GETDATE()),
    [ct_detail] nvarchar(255) NULL,
    [ct_group] nvarchar(255) NULL,
    [ct_name] nvarchar(255) NULL,
    [Rowsid] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_Emproyee_salary_bil] (
    [bil_id] nvarchar(255) NULL,
    [Book_ID] nvarchar(255) NULL,
    [Em_id] nvarchar(255) NULL,
    [sr_date] datetime NULL,
    [sr_dateF_cycle] datetime NULL,
    [sr_dateT_cycle] datetime NULL,
    [sr_payment_date] datetime NULL,
    [sr_remark] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_infrom] (
    [Cus_ID] nvarchar(255) NULL,
    [Home_ID] nvarchar(255) NULL,
    [IF_Date] datetime NULL,
    [IF_ID] nvarchar(255) NULL,
    [IF_Remark] nvarchar(255) NULL,
    [Line_post] nvarchar(255) NULL,
    [PJ_ID] nvarchar(255) NULL,
    [Repair_Date] datetime NULL,
    [Shop_ID] nvarchar(255) NULL,
    [User_EM] nvarchar(255) NULL,
    [User_SV] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_taget_week] (
    [Group_name] nvarchar(255) NULL,
    [tg_date_End] datetime NULL,
    [tg_date_start] datetime NULL,
    [tg_date_Success] datetime NULL,
    [tg_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [tg_name] nvarchar(255) NULL,
    [tg_status] nvarchar(255) NULL DEFAULT (N'รอดำเนินการ'),
    [W_em_name] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_expense_category] (
    [category_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [category_name] nvarchar(255) NULL,
    [description] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Home_images] (
    [category_image] nvarchar(255) NULL,
    [image_name] nvarchar(255) NULL,
    [image_path] nvarchar(255) NULL,
    [pj_id] nvarchar(255) NULL,
    [uploaded_at] datetime NULL DEFAULT (GETDATE()),
    [image_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_Home_inspection] (
    [appointment_date] datetime NULL,
    [checklist_description] nvarchar(255) NULL,
    [checklist_name] nvarchar(255) NULL,
    [checklist_status] nvarchar(255) NULL,
    [created_at] datetime NULL DEFAULT (GETDATE()),
    [H_ID] nvarchar(255) NULL,
    [inspection_date] datetime NULL,
    [inspection_id] nvarchar(255) NULL,
    [inspector_name] nvarchar(255) NULL,
    [line_post] decimal(18,2) NULL DEFAULT (0),
    [location] nvarchar(255) NULL,
    [owner_name] nvarchar(255) NULL,
    [remarks] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_infrom_detail] (
    [IF_Detail] nvarchar(255) NULL,
    [IF_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Jumnum_Prd_List] (
    [Code_ID] nvarchar(255) NULL,
    [Prd_Bran] nvarchar(255) NULL,
    [Prd_Group] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Type] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Package] (
    [PK_Date] datetime NULL,
    [PK_ID] nvarchar(255) NULL,
    [PK_Name] nvarchar(255) NULL,
    [PK_Remark] nvarchar(255) NULL,
    [PK_Total_Sale] decimal(18,2) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [PK_Discount] decimal(18,2) NULL,
    [PK_Qty] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[tb_Recive] (
    [Rcv_Date] datetime NULL,
    [FT_Date] datetime NULL,
    [Rcv_ID] nvarchar(255) NULL,
    [DL_ID] nvarchar(255) NULL,
    [DL_Name] nvarchar(255) NULL,
    [Rcv_Qty] decimal(18,2) NULL,
    [Rcv_Total_Cos] decimal(18,2) NULL,
    [Rcv_Status] nvarchar(255) NULL,
    [Rcv_OrderID] nvarchar(255) NULL,
    [Rcv_DL_inv_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [Discount] decimal(18,2) NULL,
    [Ex_Vat] decimal(18,2) NULL,
    [C_Vat] decimal(18,2) NULL,
    [RCV_Remark] nvarchar(255) NULL,
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Vat] decimal(18,2) NULL,
    [TotalCosEx_Vat] decimal(18,2) NULL DEFAULT (0)
);
GO

CREATE TABLE [dbo].[tbl_order_processing] (
    [customer_id] int NULL,
    [order_date] datetime NULL,
    [order_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [order_machine] nvarchar(255) NULL,
    [order_number] nvarchar(255) NULL,
    [order_remark] nvarchar(255) NULL,
    [order_user] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_PR_Header] (
    [approved_by] nvarchar(255) NULL,
    [approved_date] datetime NULL,
    [pr_created_at] datetime NULL,
    [pr_date] datetime NULL,
    [pr_division_id] nvarchar(255) NULL,
    [pr_emName] nvarchar(255) NULL,
    [pr_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [pr_number] nvarchar(255) NULL,
    [pr_remark] nvarchar(255) NULL,
    [pr_status] nvarchar(255) NULL,
    [pr_supplier_id] nvarchar(255) NULL,
    [pr_updated_at] datetime NULL,
    [required_date] datetime NULL
);
GO

CREATE TABLE [dbo].[tb_Car_Color] (
    [Car_Bran] nvarchar(255) NULL,
    [Car_Color] nvarchar(255) NULL,
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_Guarantee] (
    [Gur_AddID] nvarchar(255) NULL,
    [Gur_CusID] nvarchar(255) NULL,
    [Gur_Date] datetime NULL,
    [Gur_Full_ID] nvarchar(255) NULL,
    [Gur_GF_CusName] nvarchar(255) NULL,
    [Gur_GF_PrdName] nvarchar(255) NULL,
    [Gur_ID] nvarchar(255) NULL,
    [Gur_Money] decimal(18,2) NULL,
    [Gur_ProductGeev] nvarchar(255) NULL,
    [Gur_SaleID] nvarchar(255) NULL,
    [Gur_SaleID2] nvarchar(255) NULL,
    [RowsID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [UserName] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Make_an_appointment] (
    [SA_ID] nvarchar(255) NULL,
    [Car_Vin] nvarchar(255) NULL,
    [EN_Date] datetime NULL,
    [FT_Date] datetime NULL,
    [Detail] nvarchar(255) NULL,
    [Remark] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[tbl_product_delivery] (
    [bill_date] datetime NULL,
    [bill_delivery_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [bill_number] nvarchar(255) NULL,
    [bill_refereceNo] nvarchar(255) NULL,
    [bill_remark] nvarchar(255) NULL,
    [bill_user] nvarchar(255) NULL,
    [customer_id] int NULL
);
GO

CREATE TABLE [dbo].[TB_contac_group_user] (
    [ct_group] nvarchar(255) NULL,
    [ct_username] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Emproyee_Query_sub] (
    [QR_bill] nvarchar(255) NULL,
    [QR_em_id] nvarchar(255) NULL,
    [QR_ID] nvarchar(255) NULL,
    [SF_score1] decimal(18,2) NULL DEFAULT (0),
    [SF_score2] decimal(18,2) NULL DEFAULT (0),
    [SF_score3] decimal(18,2) NULL DEFAULT (0),
    [SF_score4] decimal(18,2) NULL DEFAULT (0),
    [SF_score5] decimal(18,2) NULL DEFAULT (0),
    [SF_Total_score] AS (ISNULL([SF_score1],0)+ISNULL([SF_score2],0)+ISNULL([SF_score3],0)+ISNULL([SF_score4],0)+ISNULL([SF_score5],0)),
    [SF_Detail] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Home_Interested_Tracking_Theme] (
    [IsActive] bit NULL DEFAULT (1),
    [ThemeID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ThemeName] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_material_received] (
    [bill_date] datetime NULL,
    [bill_number] nvarchar(255) NULL,
    [bill_receiv_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [bill_remark] nvarchar(255) NULL,
    [bill_user] nvarchar(255) NULL,
    [delivery_number] nvarchar(255) NULL,
    [Invoice_number] nvarchar(255) NULL,
    [supplier_id] int NULL
);
GO

CREATE TABLE [dbo].[tbl_receipt_detail] (
    [BilS_Discount] decimal(18,2) NULL,
    [BilS_Prd_ID] nvarchar(255) NULL,
    [BilS_Prd_Name] nvarchar(255) NULL,
    [BilS_Prd_Unit] nvarchar(255) NULL,
    [BilS_Price] decimal(18,2) NULL,
    [BilS_Qty] decimal(18,2) NULL,
    [BilS_Tax_ID] nvarchar(255) NULL,
    [BilS_Tax_Shop_ID] nvarchar(255) NULL,
    [BilS_PriceNet] AS (ISNULL([BilS_Qty],0)*ISNULL([BilS_Price],0)-ISNULL([BilS_Discount],0))
);
GO

CREATE TABLE [dbo].[TB_Bil_Claim_head] (
    [Bil_DateTime] datetime NULL,
    [Bil_EM1] nvarchar(255) NULL,
    [Bil_ID] nvarchar(255) NULL,
    [Bil_Remark] nvarchar(255) NULL,
    [Bil_Shop_ID] nvarchar(255) NULL,
    [Bil_Shop_ID2] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Claim_Sub] (
    [CL_ID] nvarchar(255) NULL,
    [Prd_Group] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Price] decimal(18,2) NULL,
    [Prd_PriceSV] decimal(18,2) NULL,
    [Prd_Qty] decimal(18,2) NULL,
    [Prd_Total_price] AS (ISNULL([Prd_Qty],0)*ISNULL([Prd_Price],0)),
    [Prd_Total_priceNext] AS (ISNULL([Prd_Qty],0)*(ISNULL([Prd_Price],0)+ISNULL([Prd_PriceSV],0))),
    [Prd_Total_priceSV] AS (ISNULL([Prd_Qty],0)*ISNULL([Prd_PriceSV],0)),
    [Prd_Unit] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_contac_Query_sub] (
    [ct_id] nvarchar(255) NULL,
    [QR_ID] nvarchar(255) NULL,
    [SF_Detail] nvarchar(255) NULL,
    [SF_Group] nvarchar(255) NULL,
    [SF_score1] decimal(18,2) NULL DEFAULT (0),
    [SF_score2] decimal(18,2) NULL DEFAULT (0),
    [SF_score3] decimal(18,2) NULL DEFAULT (0),
    [SF_score4] decimal(18,2) NULL DEFAULT (0),
    [SF_score5] decimal(18,2) NULL DEFAULT (0),
    [SF_Total_score] AS (ISNULL([SF_score1],0)+ISNULL([SF_score2],0)+ISNULL([SF_score3],0)+ISNULL([SF_score4],0)+ISNULL([SF_score5],0))
);
GO

CREATE TABLE [dbo].[TB_Print_Bil_Remark] (
    [Detail_Print] nvarchar(255) NULL,
    [Type_Bil] nvarchar(255) NULL,
    [Cus_Name_Last] nvarchar(255) NULL,
    [Remark_Bil] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Print_Bil_RemarkEN] (
    [Detail_Print] nvarchar(255) NULL,
    [Type_Bil] nvarchar(255) NULL,
    [Date_MOlnEN] datetime NULL,
    [Shop_Address2EN] nvarchar(255) NULL,
    [Shop_AddressEN] nvarchar(255) NULL,
    [Shop_NameEN] nvarchar(255) NULL,
    [Shop_Phone] nvarchar(255) NULL,
    [Shop_Tax_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Recive_Detail] (
    [FT_Date] datetime NULL,
    [Prd_AVG_Cos] decimal(18,2) NULL,
    [Prd_Cos] decimal(18,2) NULL,
    [Prd_ID] nvarchar(255) NULL,
    [Prd_Lotid] decimal(18,2) NULL DEFAULT (0),
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Qty] decimal(18,2) NULL,
    [Prd_Qty_After] decimal(18,2) NULL,
    [Prd_Sale] decimal(18,2) NULL,
    [Prd_Unit] nvarchar(255) NULL,
    [Rcv_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [Total_Prd_Cos] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[tb_Reduction] (
    [Bil_ID] nvarchar(255) NULL,
    [Bil_ID_Re] nvarchar(255) NULL,
    [Re_Balanch] decimal(18,2) NULL,
    [Re_Date] datetime NULL,
    [Re_Datetime] datetime NULL,
    [Re_EM_Name] nvarchar(255) NULL,
    [Re_Level_id] nvarchar(255) NULL,
    [Re_Price_after] decimal(18,2) NULL,
    [Re_Price_after_ad] decimal(18,2) NULL,
    [Re_Price_befor] decimal(18,2) NULL,
    [Re_Remark] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Satisfaction] (
    [CL_ID] nvarchar(255) NULL,
    [QR_Date] datetime NULL,
    [QR_dateTime_ad] datetime NULL DEFAULT (GETDATE()),
    [QR_ID] nvarchar(255) NULL,
    [QR_Remark] nvarchar(255) NULL,
    [QR_User] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_cash_expense_header] (
    [created_at] datetime NULL DEFAULT (GETDATE()),
    [created_by] nvarchar(255) NULL,
    [expense_date] datetime NULL,
    [expense_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [expense_number] nvarchar(255) NULL,
    [h_id] nvarchar(255) NULL,
    [mybook_id] nvarchar(255) NULL,
    [pj_id] nvarchar(255) NULL,
    [ref_number] nvarchar(255) NULL,
    [remark] nvarchar(255) NULL,
    [supplier_id] nvarchar(255) NULL,
    [total_amount] decimal(18,2) NULL,
    [updated_at] datetime NULL DEFAULT (GETDATE())
);
GO

CREATE TABLE [dbo].[tbl_material_order] (
    [bill_date] datetime NULL,
    [bill_location_befor] nvarchar(255) NULL,
    [bill_number] nvarchar(255) NULL,
    [bill_order_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [bill_remark] nvarchar(255) NULL,
    [bill_user] nvarchar(255) NULL,
    [bill_weight_befor] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[tbl_MR_Header] (
    [approved_by] nvarchar(255) NULL,
    [approved_date] datetime NULL,
    [created_at] datetime NULL DEFAULT (GETDATE()),
    [h_id] nvarchar(255) NULL,
    [mr_date] datetime NULL,
    [mr_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [mr_number] nvarchar(255) NULL,
    [mr_remark] nvarchar(255) NULL,
    [mr_status] nvarchar(255) NULL DEFAULT ('รออนุมัติ'),
    [pj_id] nvarchar(255) NULL,
    [request_by] nvarchar(255) NULL,
    [request_date] datetime NULL,
    [sum_qty_reques] decimal(18,2) NULL,
    [updated_at] datetime NULL DEFAULT (GETDATE())
);
GO

CREATE TABLE [dbo].[tbl_setting] (
    [DB_Version] nvarchar(255) NULL,
    [default_vat_percent] float NULL,
    [default_vat_type_include] bit NULL,
    [material_order_bill_number] nvarchar(255) NULL,
    [material_receiv_bill_number] nvarchar(255) NULL,
    [pipe_allow_negative_stock] bit NULL,
    [pipe_allow_process_mismatch] bit NULL,
    [product_delivery_bill_number] nvarchar(255) NULL,
    [product_order_bill_number] nvarchar(255) NULL,
    [customer_order_bill_number] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Cancle_Bil] (
    [CL_date] datetime NULL,
    [CL_Detail] nvarchar(255) NULL,
    [CL_ID] nvarchar(255) NULL,
    [CL_Price] decimal(18,2) NULL,
    [CL_Remark] nvarchar(255) NULL,
    [CL_Status] nvarchar(255) NULL DEFAULT (N'รออนุมัติ'),
    [Cus_ID] nvarchar(255) NULL,
    [H_ID] nvarchar(255) NULL,
    [Re_ID] nvarchar(255) NULL,
    [RowsID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_contac_bil] (
    [ct_id] nvarchar(255) NULL,
    [QR_date] datetime NULL,
    [QR_dateTime_ad] datetime NULL DEFAULT (GETDATE()),
    [QR_ID] nvarchar(255) NULL,
    [QR_Remark] nvarchar(255) NULL,
    [QR_User] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Customer_Group] (
    [Grp_Cus_Name] nvarchar(255) NULL,
    [Grp_Cus_Persen] decimal(18,2) NULL,
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_Home_images_link] (
    [link_category] nvarchar(255) NULL,
    [link_detail] nvarchar(255) NULL,
    [link_name] nvarchar(255) NULL,
    [linkad_date] datetime NULL DEFAULT (GETDATE()),
    [pj_id] nvarchar(255) NULL,
    [link_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_Home_videos] (
    [category_video] nvarchar(255) NULL,
    [pj_id] nvarchar(255) NULL,
    [uploaded_at] datetime NULL DEFAULT (GETDATE()),
    [video_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [video_name] nvarchar(255) NULL,
    [video_path] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Receipt] (
    [Bil_ID] nvarchar(255) NULL,
    [Re_date] datetime NULL,
    [Re_id] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_invoice_item_ap] (
    [discount_amount] decimal(18,2) NULL,
    [division_id] int NULL,
    [grn_id] int NULL,
    [invoice_id] int NULL,
    [invoice_item_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [item_id] int NULL,
    [po_item_id] int NULL,
    [product_id] nvarchar(255) NULL,
    [quantity] decimal(18,2) NULL,
    [remark] nvarchar(255) NULL,
    [unit_discount] decimal(18,2) NULL,
    [unit_price] decimal(18,2) NULL,
    [unit_service_cost] decimal(18,2) NULL,
    [total_price_grand] AS (ISNULL([quantity],0)*ISNULL([unit_price],0)+ISNULL([quantity],0)*ISNULL([unit_service_cost],0)-ISNULL([discount_amount],0))
);
GO

CREATE TABLE [dbo].[TB_Emproyee_pic] (
    [Em_ID] nvarchar(255) NULL,
    [Em_Pic] varbinary(max) NULL,
    [sr_remark] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Emproyee_Query_default] (
    [QR_Detail] nvarchar(255) NULL,
    [QR_Group] nvarchar(255) NULL DEFAULT (N''),
    [QR_ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Row_Order] int NULL
);
GO

CREATE TABLE [dbo].[TB_Emproyee_Responsi] (
    [Detail] nvarchar(255) NULL,
    [Division] nvarchar(255) NULL,
    [Row_Order] int NULL,
    [Rows_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[tb_Myservice_Prd_List] (
    [Prd_Bran] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Type] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Product_Serieal] (
    [Prd_ID] nvarchar(255) NULL,
    [prd_Name] nvarchar(255) NULL,
    [Prd_SN] nvarchar(255) NULL,
    [Prd_SN_Status] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_target_Group] (
    [Group_name] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_customer] (
    [customer_add] nvarchar(255) NULL,
    [customer_code] nvarchar(255) NULL,
    [customer_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [customer_name] nvarchar(255) NULL,
    [customer_phone] nvarchar(255) NULL,
    [customer_remark] nvarchar(255) NULL,
    [customer_taxid] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_MR_item] (
    [material_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [mr_id] int NULL,
    [product_id] nvarchar(255) NULL,
    [quantity] decimal(18,2) NULL,
    [unit_price] decimal(18,2) NULL,
    [unit_service_cost] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[tbl_plan_home_task] (
    [date_success] datetime NULL,
    [description] nvarchar(255) NULL,
    [end_date] datetime NULL,
    [home_id] nvarchar(255) NULL,
    [start_date] datetime NULL,
    [status] nvarchar(255) NULL DEFAULT (N'รอดำเนินการ'),
    [task_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [task_name] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_plan_project_phase] (
    [date_success] datetime NULL,
    [description] nvarchar(255) NULL,
    [end_date] datetime NULL,
    [phase_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [phase_name] nvarchar(255) NULL,
    [project_id] nvarchar(255) NULL,
    [start_date] datetime NULL,
    [status] nvarchar(255) NULL DEFAULT (N'รอดำเนินการ')
);
GO

CREATE TABLE [dbo].[TB_Book_Bank_Transaction] (
    [Expense] decimal(18,2) NULL DEFAULT (0),
    [Income] decimal(18,2) NULL DEFAULT (0),
    [Memmo] nvarchar(255) NULL DEFAULT (N''),
    [Trans_book_id] nvarchar(255) NULL,
    [Trans_Date] datetime NULL DEFAULT (GETDATE()),
    [Trans_Type] nvarchar(255) NULL DEFAULT (N'การโอน'),
    [TransID] nvarchar(255) NULL,
    [Updated_Date] datetime NULL DEFAULT (GETDATE())
);
GO

CREATE TABLE [dbo].[TB_Emproyee_Category_access] (
    [can_view_all] bit NULL DEFAULT (0),
    [category_id] int NULL,
    [user_id] int NULL
);
GO

CREATE TABLE [dbo].[TB_Emproyee_compensation] (
    [Compensation_ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Detail] nvarchar(255) NULL,
    [Division] nvarchar(255) NULL,
    [Row_Order] int NULL
);
GO

CREATE TABLE [dbo].[TB_Emproyee_compensation_record] (
    [Amount] decimal(18,2) NULL,
    [Compensation_ID] nvarchar(255) NULL,
    [Em_ID] nvarchar(255) NULL,
    [Record_Date] datetime NULL DEFAULT (GETDATE()),
    [RecordID] nvarchar(255) NULL,
    [Remark] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Emproyee_Query_bil] (
    [QR_bill] nvarchar(255) NULL,
    [QR_date] datetime NULL,
    [QR_dateTime_ad] datetime NULL DEFAULT (GETDATE()),
    [QR_em_id] nvarchar(255) NULL,
    [QR_Remark] nvarchar(255) NULL,
    [user_id] int NULL,
    [userid_recorde] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Emproyee_Responsi_s] (
    [em_id] nvarchar(255) NULL,
    [Responsi_id] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Grand_Default_target] (
    [target_detail] nvarchar(255) NULL,
    [target_id] nvarchar(255) NULL,
    [target_value] decimal(18,2) NULL
);
GO
-- The target rows the code names: the kpi_target_id defaults of TB_Reservation and TB_Purchase_agreement, and the daily follow-up target.
-- Each starts at 1 (not 0: the dashboard's totals divide by the sum of the targets; not NULL: the target screen saves the value it shows as a number).
INSERT INTO [dbo].[TB_Grand_Default_target] (target_id, target_detail, target_value) VALUES (N'เปิดใบจอง', N'เปิดใบจอง', 1), (N'เปิดใบสัญญา', N'เปิดใบสัญญา', 1), (N'ติดตามผู้สนใจ', N'ติดตามผู้สนใจ', 1);
GO


CREATE TABLE [dbo].[TB_Home_Interested_User_Theme] (
    [IsTeam] bit NULL DEFAULT (0),
    [IsTeamLeader] bit NULL DEFAULT (1),
    [ThemeID] nvarchar(255) NULL,
    [user_id] int NULL
);
GO

CREATE TABLE [dbo].[Tb_Pic_Book] (
    [Book_Name] nvarchar(255) NULL,
    [Book_Number] nvarchar(255) NULL,
    [Pic_Book] varbinary(max) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Quotation] (
    [Qt_Date] datetime NULL,
    [Qt_ID] nvarchar(255) NULL,
    [Cus_ID] nvarchar(255) NULL,
    [Cus_Name] nvarchar(255) NULL,
    [Qt_Qty] decimal(18,2) NULL,
    [Qt_Total_Sale] decimal(18,2) NULL,
    [Qt_Discount] decimal(18,2) NULL,
    [Qt_Status] nvarchar(255) NULL,
    [Cus_Credit] bit NULL,
    [Qt_Detail] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[tb_Recive_Prd_SN] (
    [Prd_ID] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_SN] nvarchar(255) NULL,
    [Rcv_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_order_processing_prd] (
    [order_id] int NULL,
    [order_prd_qty] decimal(18,2) NULL,
    [order_prd_remark] nvarchar(255) NULL,
    [product_id] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_order_processing_slit] (
    [order_coil_number] nvarchar(255) NULL,
    [order_id] int NULL,
    [order_location] nvarchar(255) NULL,
    [order_material_id] nvarchar(255) NULL,
    [order_processed_id] nvarchar(255) NULL,
    [order_quantity_tab] decimal(18,2) NULL,
    [order_total_weight] AS (ISNULL([order_quantity_tab],0)*ISNULL([order_weight_tab],0)),
    [order_weight_tab] decimal(18,2) NULL,
    [product_id] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Book_Bank_Permiss] (
    [Book_ID] nvarchar(255) NULL,
    [User_Permiss] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Gruoup_Type] (
    [GroupPic] varbinary(max) NULL,
    [GroupType] nvarchar(255) NULL,
    [Rows_ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[tb_Jumnum_Price] (
    [Bath_Day] decimal(18,2) NULL,
    [Code_ID] nvarchar(255) NULL,
    [Name] nvarchar(255) NULL,
    [Persen_Price] decimal(18,2) NULL,
    [Qty_Day] decimal(18,2) NULL,
    [Type_Dok] nvarchar(255) NULL,
    [Type_pay] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Product_Link] (
    [prd_Amount_link] decimal(18,2) NULL,
    [prd_ID] nvarchar(255) NULL,
    [prd_ID_link] nvarchar(255) NULL,
    [prd_Name_link] nvarchar(255) NULL,
    [prd_Status_Link] nvarchar(255) NULL,
    [prd_Unit_link] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Satisfaction_Query] (
    [QR_ID] nvarchar(255) NULL,
    [SF_Detail] nvarchar(255) NULL,
    [SF_Group] nvarchar(255) NULL,
    [SF_score1] decimal(18,2) NULL DEFAULT (0),
    [SF_score2] decimal(18,2) NULL DEFAULT (0),
    [SF_score3] decimal(18,2) NULL DEFAULT (0),
    [SF_score4] decimal(18,2) NULL DEFAULT (0),
    [SF_score5] decimal(18,2) NULL DEFAULT (0),
    [SF_Total_score] AS (ISNULL([SF_score1],0)+ISNULL([SF_score2],0)+ISNULL([SF_score3],0)+ISNULL([SF_score4],0)+ISNULL([SF_score5],0))
);
GO

CREATE TABLE [dbo].[TB_Type_Sub] (
    [TY_ID] nvarchar(255) NULL,
    [TYS_Detail] nvarchar(255) NULL,
    [TYS_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_GRN_Header] (
    [created_by] nvarchar(255) NULL,
    [delivery_no] nvarchar(255) NULL,
    [division_id] int NULL,
    [grn_date] datetime NULL,
    [grn_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [grn_number] nvarchar(255) NULL,
    [grn_remark] nvarchar(255) NULL,
    [po_id] int NULL,
    [received_by] nvarchar(255) NULL,
    [updated_at] datetime NULL
);
GO

CREATE TABLE [dbo].[tbl_PR_item] (
    [category_id] int NULL,
    [item_id] int NULL,
    [pr_id] int NULL,
    [product_id] nvarchar(255) NULL,
    [quantity] decimal(18,2) NULL,
    [remark] nvarchar(255) NULL,
    [unit_price] decimal(18,2) NULL,
    [unit_service_cost] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[TB_Emproyee_salary_start] (
    [Em_id] nvarchar(255) NULL,
    [M_detail] nvarchar(255) NULL,
    [M_income] decimal(18,2) NULL DEFAULT (0),
    [M_paid] decimal(18,2) NULL DEFAULT (0),
    [M_type] nvarchar(255) NULL,
    [Rows_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_invoice] (
    [Bil_ID] nvarchar(255) NULL,
    [IV_date] datetime NULL,
    [iv_id] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Make_Detail_Call] (
    [SA_ID] nvarchar(255) NULL,
    [Call_Date] datetime NULL,
    [Detail] nvarchar(255) NULL,
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Myservice_Sub] (
    [Bil_ID] nvarchar(255) NULL,
    [Type_List] nvarchar(255) NULL,
    [Prd_ID] nvarchar(255) NULL,
    [Detail_List] nvarchar(255) NULL,
    [Qty_List] decimal(18,2) NULL,
    [Price_Cost] decimal(18,2) NULL,
    [Price_Cost_Next] decimal(18,2) NULL,
    [Price_Sale] decimal(18,2) NULL,
    [Price_Sale_Next] decimal(18,2) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Quotation_Detail] (
    [FT_Date] datetime NULL,
    [PK_ID] nvarchar(255) NULL,
    [Prd_Discount] decimal(18,2) NULL,
    [Prd_ID] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Point] decimal(18,2) NULL,
    [Prd_Qty] decimal(18,2) NULL,
    [Prd_Qty_After] decimal(18,2) NULL,
    [Prd_Sale] decimal(18,2) NULL,
    [Prd_Unit] nvarchar(255) NULL,
    [Qt_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Sale_Detail_PK] (
    [PK_id] nvarchar(255) NULL,
    [PK_name] nvarchar(255) NULL,
    [SA_ID] nvarchar(255) NULL,
    [PK_Discount] decimal(18,2) NULL,
    [PK_Prdqty] decimal(18,2) NULL,
    [PK_Price] decimal(18,2) NULL,
    [PK_Price_Next] decimal(18,2) NULL,
    [PK_Qty] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[TB_Throw_away] (
    [Throw_date] datetime NULL,
    [Throw_id] nvarchar(255) NULL,
    [Throw_remark] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Unit] (
    [Unit] nvarchar(255) NULL,
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[tb_User_Permission] (
    [permiss_catgory] nvarchar(255) NULL,
    [permiss_code] nvarchar(255) NULL,
    [permiss_detail] nvarchar(255) NULL,
    [permiss_name] nvarchar(255) NULL,
    [permiss_priority] nvarchar(255) NULL DEFAULT (N'0'),
    [permiss_rows] nvarchar(255) NULL DEFAULT (N'0')
);
GO

CREATE TABLE [dbo].[tb_User_Permission_access] (
    [permiss_code] nvarchar(255) NULL,
    [permiss_value] int NULL,
    [user_id] int NULL
);
GO

CREATE TABLE [dbo].[tbl_account_permiss_access] (
    [permiss_code] nvarchar(255) NULL,
    [permiss_value] int NULL,
    [user_id] int NULL
);
GO

CREATE TABLE [dbo].[TB_contac_group] (
    [ct_group] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Emproyee_interview] (
    [Detail] nvarchar(255) NULL,
    [Division] nvarchar(255) NULL,
    [Row_Order] int NULL,
    [Rows_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_Home_Interested_target] (
    [target_detail] nvarchar(255) NULL,
    [target_id] nvarchar(255) NULL,
    [target_on_off] nvarchar(255) NULL,
    [target_value] decimal(18,2) NULL,
    [DATE] datetime NULL,
    [MAX] nvarchar(255) NULL,
    [sp_executesql] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Package_Detail] (
    [prd_Discount] decimal(18,2) NULL,
    [prd_ID] nvarchar(255) NULL,
    [Prd_Point] decimal(18,2) NULL,
    [Prd_Sale] decimal(18,2) NULL,
    [PK_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [prd_name] nvarchar(255) NULL,
    [prd_Qty] decimal(18,2) NULL,
    [prd_unit] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_taget_week_sub] (
    [date_end] datetime NULL DEFAULT (GETDATE()),
    [date_start] datetime NULL DEFAULT (GETDATE()),
    [date_success] datetime NULL DEFAULT (GETDATE()),
    [detail] nvarchar(255) NULL,
    [status] nvarchar(255) NULL DEFAULT (N'รอดำเนินการ'),
    [tg_id] int NULL,
    [Rowsid] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[tbl_cash_Header] (
    [cash_date] datetime NULL,
    [cash_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [cash_number] nvarchar(255) NULL,
    [created_at] datetime NULL,
    [created_by] nvarchar(255) NULL,
    [discount_amount] decimal(18,2) NULL,
    [division_id] int NULL,
    [remark] nvarchar(255) NULL,
    [supplier_id] int NULL,
    [total_after_withholding] decimal(18,2) NULL,
    [total_amount] decimal(18,2) NULL,
    [updated_at] datetime NULL,
    [vat_amount] decimal(18,2) NULL,
    [vat_percent] decimal(18,2) NULL,
    [vat_type] bit NULL,
    [withholding_amount] decimal(18,2) NULL,
    [withholding_percen] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[tbl_material_received_pic] (
    [bill_number] nvarchar(255) NULL,
    [picture] varbinary(max) NULL,
    [picture_name] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_program_config] (
    [config_category] nvarchar(255) NULL,
    [config_description] nvarchar(255) NULL,
    [config_key] nvarchar(255) NULL,
    [config_value] nvarchar(255) NULL,
    [updated_at] datetime NULL DEFAULT (GETDATE()),
    [updated_by] nvarchar(255) NULL,
    [config_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[tb_BilLing] (
    [Bil_Cus_ID] nvarchar(255) NULL,
    [Bil_FT_Date] datetime NULL,
    [Bil_ID] nvarchar(255) NULL,
    [Bil_Status] nvarchar(255) NULL,
    [Bil_Total_Monney] decimal(18,2) NULL,
    [Bil_Pay_Date] datetime NULL,
    [Bil_Remark] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Bil_Taxinvoice] (
    [RowsID] int NULL,
    [Bil_Tax_ID] nvarchar(50) NULL,
    [Bil_Tax_Date] date NULL,
    [Bil_Tax_CusID] nvarchar(50) NULL,
    [Bil_Tax_Shop_ID] nvarchar(50) NULL,
    [Bil_Tax_SaleID] nvarchar(50) NULL,
    [Bil_Tax_Type_Sale] nvarchar(50) NULL,
    [Bil_Tax_Type_VatName] nvarchar(50) NULL,
    [Bil_Tax_Remark] nvarchar(100) NULL,
    [Bil_Tax_Qty] float NULL,
    [Bil_Tax_PriceS] float NULL,
    [Bil_Tax_Discount] float NULL,
    [Bil_Tax_PriceSNext] float NULL,
    [Bil_Tax_PriceSExvat] float NULL,
    [Bil_Tax_Vat_Persen] float NULL,
    [Bil_Tax_Vat] float NULL,
    [Bil_Tax_PriceSNext_Vat] float NULL,
    [Bil_Tax_Approve] nvarchar(50) NULL,
    [Bil_Tax_EM_Money] nvarchar(50) NULL,
    [DateTimeNow] datetime NOT NULL DEFAULT (getdate()),
    [Bil_Tax_BankName] nvarchar(50) NULL,
    [Bil_Tax_BankNameSub] nvarchar(50) NULL,
    [Bil_Tax_NumberCheck] nvarchar(50) NULL,
    [Bil_Tax_DateCheck] date NULL
);
GO

CREATE TABLE [dbo].[TB_Bil_Taxinvoice_Sub] (
    [BilS_Tax_Shop_ID] nvarchar(50) NULL,
    [BilS_Tax_ID] nvarchar(50) NULL,
    [BilS_Prd_ID] nvarchar(50) NULL,
    [BilS_Prd_Name] nvarchar(50) NULL,
    [BilS_Prd_Unit] nvarchar(50) NULL,
    [BilS_Qty] float NULL,
    [BilS_Price] float NULL,
    [BilS_Discount] float NULL,
    [BilS_PriceNet] float NULL
);
GO

CREATE TABLE [dbo].[TB_Claim_Prd] (
    [Prd_Group] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Price] decimal(18,2) NULL,
    [Prd_PriceSV] decimal(18,2) NULL,
    [Prd_Qty] decimal(18,2) NULL,
    [Prd_Unit] nvarchar(255) NULL,
    [RowsID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Prd_Total_price] AS (ISNULL([Prd_Qty],0)*ISNULL([Prd_Price],0)),
    [Prd_Total_priceNext] AS (ISNULL([Prd_Qty],0)*(ISNULL([Prd_Price],0)+ISNULL([Prd_PriceSV],0))),
    [Prd_Total_priceSV] AS (ISNULL([Prd_Qty],0)*ISNULL([Prd_PriceSV],0))
);
GO

CREATE TABLE [dbo].[TB_Emproyee_Reguration] (
    [Detail] nvarchar(255) NULL,
    [Division] nvarchar(255) NULL,
    [Row_Order] int NULL,
    [Rows_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[tb_Holiday] (
    [FT_Date] datetime NULL,
    [Color] nvarchar(255) NULL,
    [Day_Detail] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Product_Shop_PricePolicy] (
    [Allow_PriceS] bit NULL,
    [Allow_PriceS2] bit NULL,
    [CreatedAt] nvarchar(255) NULL,
    [P_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [UpdatedAt] datetime NULL
);
GO

CREATE TABLE [dbo].[tb_Register] (
    [ComputerName] nvarchar(255) NULL,
    [Cpu_Mb] nvarchar(255) NULL,
    [Project_Name] nvarchar(255) NULL,
    [date_end] datetime NULL
);
GO

CREATE TABLE [dbo].[tb_sms] (
    [balanch] decimal(18,2) NULL,
    [cp_price] decimal(18,2) NULL,
    [cpu_mb] nvarchar(255) NULL,
    [cr_in] decimal(18,2) NULL,
    [cr_out] decimal(18,2) NULL,
    [date_time] datetime NULL,
    [phone] nvarchar(255) NULL,
    [pj_name] nvarchar(255) NULL,
    [status] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_account_permiss] (
    [permiss_catgory] nvarchar(255) NULL,
    [permiss_code] nvarchar(255) NULL,
    [permiss_detail] nvarchar(255) NULL,
    [permiss_name] nvarchar(255) NULL,
    [permiss_priority] int NULL,
    [permiss_rows] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_bill_running] (
    [doc_type] nvarchar(255) NULL,
    [last_number] nvarchar(255) NULL,
    [pre_fix] nvarchar(255) NULL,
    [table_name] nvarchar(255) NULL,
    [year_month] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_cash_income_header] (
    [created_at] datetime NULL DEFAULT (GETDATE()),
    [created_by] nvarchar(255) NULL,
    [income_date] datetime NULL,
    [income_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [income_number] nvarchar(255) NULL,
    [remark] nvarchar(255) NULL,
    [total_amount] decimal(18,2) NULL,
    [updated_at] datetime NULL DEFAULT (GETDATE())
);
GO

CREATE TABLE [dbo].[tbl_cash_item] (
    [cash_id] int NULL,
    [category_id] int NULL,
    [item_id] int NULL,
    [quantity] decimal(18,2) NULL,
    [remark] nvarchar(255) NULL,
    [unit_discount] decimal(18,2) NULL,
    [unit_price] decimal(18,2) NULL,
    [cash_item_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[tbl_GRN_Item] (
    [discount_amount] decimal(18,2) NULL,
    [grn_id] int NULL,
    [item_code] nvarchar(255) NULL,
    [item_id] int NULL,
    [qty_ordered] decimal(18,2) NULL,
    [qty_received] decimal(18,2) NULL,
    [unit_price] decimal(18,2) NULL,
    [unit_service_cost] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[tbl_help_menu] (
    [condition_description] nvarchar(255) NULL,
    [created_at] datetime NULL DEFAULT (GETDATE()),
    [document_format] nvarchar(255) NULL,
    [help_note] nvarchar(255) NULL,
    [is_active] bit NULL DEFAULT (1),
    [menu_category] nvarchar(255) NULL,
    [menu_code] nvarchar(255) NULL,
    [menu_title] nvarchar(255) NULL,
    [sort_order] int NULL DEFAULT (0),
    [step_description] nvarchar(255) NULL,
    [updated_at] datetime NULL DEFAULT (GETDATE()),
    [youtube_link] nvarchar(255) NULL,
    [menu_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_contac_Query_default] (
    [QR_Detail] nvarchar(255) NULL,
    [QR_Group] nvarchar(255) NULL DEFAULT (N'ข้อมูลติดต่อ'),
    [RowsID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[tb_Delivery_Note] (
    [SA_Date] datetime NULL,
    [FT_Date] datetime NULL,
    [SA_ID] nvarchar(255) NULL,
    [Cus_ID] nvarchar(255) NULL,
    [Cus_Name] nvarchar(255) NULL,
    [SA_Qty] decimal(18,2) NULL,
    [SA_Total_Sale] decimal(18,2) NULL,
    [SA_Discount] decimal(18,2) NULL,
    [SA_Total_SaleNex] decimal(18,2) NULL,
    [SA_Total_Cos] decimal(18,2) NULL,
    [SA_Status] nvarchar(255) NULL,
    [Cus_Credit] nvarchar(255) NULL,
    [Cus_Tax_ID] nvarchar(255) NULL,
    [SA_Discou_Bill] decimal(18,2) NULL,
    [SA_Recive_Money] decimal(18,2) NULL,
    [SA_Rv_Credit_Money] decimal(18,2) NULL,
    [SA_Ton_Money] decimal(18,2) NULL,
    [Vat_Persen] decimal(18,2) NULL,
    [SA_Remark] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Home_Interested_dataDefault] (
    [group_name] nvarchar(255) NULL,
    [name_select] nvarchar(255) NULL,
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_Home_Interested_Tracking_Transfer] (
    [FromThemeID] nvarchar(255) NULL,
    [FromUser] nvarchar(255) NULL,
    [InterestedID] nvarchar(255) NULL,
    [LogID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Note] nvarchar(255) NULL,
    [ToThemeID] nvarchar(255) NULL,
    [ToUser] nvarchar(255) NULL,
    [TransferDate] datetime NULL DEFAULT (GETDATE()),
    [TransferStatus] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Quotation_Prd_SN] (
    [Prd_ID] nvarchar(255) NULL,
    [prd_Name] nvarchar(255) NULL,
    [Prd_SN] nvarchar(255) NULL,
    [QT_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Token_Line] (
    [Alert_sen] bit NULL,
    [Book_Number] nvarchar(255) NULL,
    [Groupid_Line] nvarchar(255) NULL,
    [ON_OFF] nvarchar(255) NULL,
    [Token_Line] nvarchar(255) NULL,
    [Userid_Line] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_cash_expense_detail] (
    [description] nvarchar(255) NULL,
    [expense_id] int NULL,
    [quantity] decimal(18,2) NULL,
    [unit] nvarchar(255) NULL,
    [unit_price] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[tbl_cash_income_detail] (
    [amount] decimal(18,2) NULL,
    [description] nvarchar(255) NULL,
    [income_id] int NULL
);
GO

CREATE TABLE [dbo].[TB_Home_Interested_Detail_Transfer] (
    [Follo_Appointment] nvarchar(255) NULL,
    [Follo_Appointment_date] datetime NULL,
    [Follo_Date] datetime NULL,
    [Follo_Detail] nvarchar(255) NULL,
    [Follo_LinePost] nvarchar(255) NULL DEFAULT (N'0'),
    [Follo_Status] nvarchar(255) NULL,
    [Follo_Type] nvarchar(255) NULL,
    [IR_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Price_Cos] (
    [prd_ID] nvarchar(255) NULL,
    [Price_Cos_1] decimal(18,2) NULL,
    [Price_Cos_2] decimal(18,2) NULL,
    [Price_Cos_3] decimal(18,2) NULL,
    [Price_Cos_4] decimal(18,2) NULL,
    [Price_Cos_5] decimal(18,2) NULL,
    [Price_Cos_6] decimal(18,2) NULL,
    [Price_Cos_Total] decimal(18,2) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Reservation_Extra_Free] (
    [Extra_Free] nvarchar(255) NULL,
    [Extra_Price] decimal(18,2) NULL,
    [Re_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Satisfaction_Query_default] (
    [QR_Detail] nvarchar(255) NULL,
    [QR_Group] nvarchar(255) NULL DEFAULT (N'บริการ'),
    [RowsID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_Transfer_Money] (
    [Trf_Date] datetime NULL,
    [Trf_Date_Sale] datetime NULL,
    [Trf_Numberid_at] datetime NULL,
    [Trf_Shop_ID] nvarchar(255) NULL,
    [Trf_Status] nvarchar(255) NULL,
    [Trf_Rowsid] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_Bil_Check_Stock] (
    [Bil_Date] datetime NULL,
    [Bil_DateTime] datetime NULL,
    [Bil_EM1] nvarchar(255) NULL,
    [Bil_EM2] nvarchar(255) NULL,
    [Bil_ID] nvarchar(255) NULL,
    [Bil_Remark] nvarchar(255) NULL,
    [Bil_Shop_ID] nvarchar(255) NULL,
    [Bil_Status] nvarchar(255) NULL,
    [Bil_T_Qty] decimal(18,2) NULL,
    [RowsID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Emproyee_G1] (
    [Em_1] nvarchar(255) NULL,
    [Em_2] nvarchar(255) NULL,
    [Em_3] nvarchar(255) NULL,
    [Em_4] nvarchar(255) NULL,
    [Em_5] nvarchar(255) NULL,
    [Em_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Emproyee_G2] (
    [Em_1] nvarchar(255) NULL,
    [Em_2] nvarchar(255) NULL,
    [Em_3] nvarchar(255) NULL,
    [Em_4] nvarchar(255) NULL,
    [Em_5] nvarchar(255) NULL,
    [Em_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Emproyee_G3] (
    [Em_1] nvarchar(255) NULL,
    [Em_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Quotation_Prd_Serieal] (
    [FT_Date] datetime NULL,
    [Prd_ID] nvarchar(255) NULL,
    [prd_Name] nvarchar(255) NULL,
    [Prd_SN] nvarchar(255) NULL,
    [QT_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Re_Extra_Free] (
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Price] decimal(18,2) NULL,
    [RowsID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_Stock_Balance_Current] (
    [P_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [T_Qty_Balacn] decimal(18,2) NULL,
    [T_Qty_in] decimal(18,2) NULL,
    [T_Qty_Out] decimal(18,2) NULL,
    [UpdatedAt] datetime NULL
);
GO

CREATE TABLE [dbo].[TB_Bil_Check_Stock_Sub_Bakup] (
    [BilS_ID] nvarchar(255) NULL,
    [BilS_Prd_ID] nvarchar(255) NULL,
    [BilS_Qty_Check] decimal(18,2) NULL,
    [BilS_Qty_Old] decimal(18,2) NULL,
    [BilS_Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_BilLing_Detail] (
    [Bil_ID] nvarchar(255) NULL,
    [SA_ID] nvarchar(255) NULL,
    [PO_Number] nvarchar(255) NULL,
    [PO_Date] datetime NULL,
    [Bil_Detail] nvarchar(255) NULL,
    [Bil_Monney] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[TB_Em_Organiz_Division] (
    [Lbl_id] nvarchar(255) NULL,
    [Lbl_Name] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Gumoney_IF] (
    [GU_Amont_Day] int NULL,
    [GU_Bath_Day] int NULL,
    [GU_Cycle] nvarchar(255) NULL,
    [GU_Dok_Persen] decimal(18,2) NULL,
    [GU_PriceS_Net] decimal(18,2) NULL,
    [GU_Type_Cycle] nvarchar(255) NULL,
    [GU_Type_Dok] nvarchar(255) NULL,
    [GU_Type_Pay] nvarchar(255) NULL,
    [RowsID] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[tb_Receipet_Detail] (
    [SA_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Sale_Prd_serieal] (
    [Prd_ID] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_SN] nvarchar(255) NULL,
    [SA_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_SaleReceiptWarrantyTerm] (
    [Term_ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [ConditionText] nvarchar(1000) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [SortOrder] int NULL
);
GO

CREATE TABLE [dbo].[TB_Bil_Check_Stock_Sub] (
    [BilS_ID] nvarchar(255) NULL,
    [BilS_Prd_ID] nvarchar(255) NULL,
    [BilS_Qty] decimal(18,2) NULL,
    [BilS_Shop_ID] nvarchar(255) NULL,
    [BilS_SN] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Bil_Check_Stock_Sub_SumSet] (
    [BilS_ID] nvarchar(255) NULL,
    [BilS_Prd_ID] nvarchar(255) NULL,
    [BilS_Shop_ID] nvarchar(255) NULL,
    [BilS_SN] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Credit_Card_Name] (
    [Card_Name] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Order] (
    [Order_Status] nvarchar(255) NULL,
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Order_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [Order_Date] datetime NULL,
    [FT_Date] datetime NULL,
    [DL_ID] nvarchar(255) NULL,
    [DL_Name] nvarchar(255) NULL,
    [Order_Qty] decimal(18,2) NULL,
    [Order_Total_Cos] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[tb_Quotation_Detail_PK] (
    [Qt_ID] nvarchar(255) NULL,
    [PK_id] nvarchar(255) NULL,
    [PK_name] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Sale_Prd_SN] (
    [Prd_ID] nvarchar(255) NULL,
    [Prd_SN] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_sms_cupong] (
    [cp_credit] nvarchar(255) NULL,
    [cp_price] decimal(18,2) NULL,
    [rows_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO

CREATE TABLE [dbo].[TB_taget_chat_msg] (
    [is_read] bit NULL,
    [message_datetime] datetime NULL DEFAULT (GETDATE()),
    [message_id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [message_text] nvarchar(255) NULL,
    [tg_id] int NULL,
    [user_receiver] nvarchar(255) NULL,
    [user_sender] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tbl_plan_home] (
    [home_id] nvarchar(255) NULL,
    [home_name] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Book_Bank_Pic] (
    [Bills] nvarchar(255) NULL,
    [NamePic] nvarchar(255) NULL,
    [Pic] varbinary(max) NULL
);
GO

CREATE TABLE [dbo].[tb_Car_Bil_Pay] (
    [BI_Time] nvarchar(20) NULL DEFAULT ('00:00:00'),
    [Money_Chas] decimal(18,2) NULL DEFAULT (0),
    [Money_Check] decimal(18,2) NULL DEFAULT (0),
    [Money_Oln] decimal(18,2) NULL DEFAULT (0)
);
GO

CREATE TABLE [dbo].[tb_Car_Bil_Pay_Detail] (
    [DL_invoice] nvarchar(255) NULL DEFAULT ('-'),
    [TotaL_Discount] decimal(18,2) NULL DEFAULT (0),
    [Total_Price] decimal(18,2) NULL DEFAULT (0),
    [Total_Price_Next] decimal(18,2) NULL DEFAULT (0)
);
GO

CREATE TABLE [dbo].[tb_Car_Fuel] (
    [Car_Vin] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Car_Insurance] (
    [Car_Vin] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Car_InsuranceP] (
    [Car_Vin] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Car_Is_Clame] (
    [Car_Vin] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Car_LinceneNO] (
    [Car_Vin] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Car_Record_insurance] (
    [Car_Vin] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Delivery_Note_Detail] (
    [FT_Date] datetime NULL,
    [Prd_ID] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [SA_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[Tb_Pic] (
    [NamePic] nvarchar(255) NULL,
    [pic] varbinary(max) NULL
);
GO

CREATE TABLE [dbo].[tb_Price_Sale] (
    [prd_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [LineID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Price_Sale] decimal(18,2) NULL,
    [Price_Sale_Detail] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Price_Sale_IF] (
    [Prd_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL,
    [Detail] nvarchar(255) NULL,
    [prd_Name] nvarchar(255) NULL,
    [prd_Unit] nvarchar(255) NULL,
    [Price_sale_IF] decimal(18,2) NULL,
    [Qty_Max] decimal(18,2) NULL,
    [Qty_Min] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[tb_Product_AD] (
    [Prd_ID] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Cos] decimal(18,2) NULL,
    [Prd_Sale] decimal(18,2) NULL,
    [Prd_Unit] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Purchase_Extra_Free] (
    [Pu_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Recive_Prd_Serieal] (
    [FT_Date] datetime NULL,
    [Prd_ID] nvarchar(255) NULL,
    [prd_Name] nvarchar(255) NULL,
    [Prd_SN] nvarchar(255) NULL,
    [Rcv_ID] nvarchar(255) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[TB_Recycle] (
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Sale_Prd_Good] (
    [Prd_Cos] decimal(18,2) NULL,
    [Prd_ID] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Qty] decimal(18,2) NULL,
    [Prd_Sale] decimal(18,2) NULL,
    [Prd_Unit] nvarchar(255) NULL,
    [Total_Prd_Cos] decimal(18,2) NULL,
    [Total_prd_Discount] decimal(18,2) NULL,
    [Total_Prd_SaleNex] decimal(18,2) NULL
);
GO

CREATE TABLE [dbo].[tb_Version] (
    [Reduction_Type] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_BillofLanding_Detail] (
    [Prd_ID] nvarchar(255) NULL,
    [SA_ID] nvarchar(255) NULL,
    [FT_Date] datetime NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Unit] nvarchar(255) NULL,
    [Prd_Qty] decimal(18,2) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

CREATE TABLE [dbo].[tb_Order_Detail] (
    [Prd_ID] nvarchar(255) NULL,
    [FT_Date] datetime NULL,
    [Order_ID] nvarchar(255) NULL,
    [Prd_Name] nvarchar(255) NULL,
    [Prd_Unit] nvarchar(255) NULL,
    [Prd_Qty] decimal(18,2) NULL,
    [Prd_Cos] decimal(18,2) NULL,
    [Prd_Sale] decimal(18,2) NULL,
    [Total_Prd_Cos] decimal(18,2) NULL,
    [Shop_ID] nvarchar(255) NULL
);
GO

-- Views. Their definitions are not in the program; each is written from the columns its callers read.
-- TBLS = TB_Location_Store, TBIO = TB_In_Out_Sub (P_Location holds the slot P_LT_ID), TBP = TB_Product.
CREATE VIEW [dbo].[View1_TBLS_TBIO_TBP] AS
SELECT TBIO.RowsID, TBIO.Bil_ID, TBIO.P_ID, TBIO.P_Lotid, TBIO.P_Lotdate, TBIO.P_dateEnd, TBIO.P_Status,
    TBIO.P_Qtyin, TBIO.P_Qtyout, ISNULL(TBIO.P_Qtyin, 0) - ISNULL(TBIO.P_Qtyout, 0) AS QtyBalanch,
    TBLS.P_LT_ID, TBLS.PST1, TBLS.PST2, TBLS.PST3, TBLS.PST4, TBLS.PST5, TBLS.PST6, TBLS.PST7, TBLS.PSTLimit, TBLS.PrdN
FROM TB_In_Out_Sub TBIO
INNER JOIN TB_Location_Store TBLS ON TBIO.P_Location = TBLS.P_LT_ID
INNER JOIN TB_Product TBP ON TBIO.P_ID = TBP.P_ID;
GO
CREATE VIEW [dbo].[View1_TBLS_TBIO_TBP_Group] AS
SELECT TBIO.P_ID, TBIO.P_Lotid, TBLS.P_LT_ID, TBLS.PST1, TBLS.PST2, TBLS.PST3, TBLS.PST4, TBLS.PST5, TBLS.PST6, TBLS.PST7,
    TBLS.PSTLimit, TBLS.PrdN,
    SUM(ISNULL(TBIO.P_Qtyin, 0)) AS P_Qtyin, SUM(ISNULL(TBIO.P_Qtyout, 0)) AS P_Qtyout,
    SUM(ISNULL(TBIO.P_Qtyin, 0) - ISNULL(TBIO.P_Qtyout, 0)) AS QtyBalanch
FROM TB_In_Out_Sub TBIO
INNER JOIN TB_Location_Store TBLS ON TBIO.P_Location = TBLS.P_LT_ID
INNER JOIN TB_Product TBP ON TBIO.P_ID = TBP.P_ID
GROUP BY TBIO.P_ID, TBIO.P_Lotid, TBLS.P_LT_ID, TBLS.PST1, TBLS.PST2, TBLS.PST3, TBLS.PST4, TBLS.PST5, TBLS.PST6, TBLS.PST7,
    TBLS.PSTLimit, TBLS.PrdN;
GO
CREATE VIEW [dbo].[View1_TBLS_TBIO_TBP_in_Store] AS
SELECT TBIO.P_ID, TBIO.P_Lotid, TBLS.P_LT_ID, SUM(ISNULL(TBIO.P_Qtyin, 0) - ISNULL(TBIO.P_Qtyout, 0)) AS QtyBalanch
FROM TB_In_Out_Sub TBIO
INNER JOIN TB_Location_Store TBLS ON TBIO.P_Location = TBLS.P_LT_ID
GROUP BY TBIO.P_ID, TBIO.P_Lotid, TBLS.P_LT_ID;
GO
CREATE VIEW [dbo].[View1_TBLS_TBIO_TBP_in_Store_Scan] AS
SELECT TBIO.P_ID, TBLS.P_LT_ID, SUM(ISNULL(TBIO.P_Qtyin, 0) - ISNULL(TBIO.P_Qtyout, 0)) AS QtyBalanch
FROM TB_In_Out_Sub TBIO
INNER JOIN TB_Location_Store TBLS ON TBIO.P_Location = TBLS.P_LT_ID
GROUP BY TBIO.P_ID, TBLS.P_LT_ID;
GO
CREATE VIEW [dbo].[View_Prd_Qty_Balance] AS
SELECT TBIO.P_ID, SUM(ISNULL(TBIO.P_Qtyin, 0) - ISNULL(TBIO.P_Qtyout, 0)) AS Qty_Balance
FROM TB_In_Out_Sub TBIO
GROUP BY TBIO.P_ID;
GO
-- Cost against sale of the goods that left stock (TB_Out lines in TB_In_Out_Sub).
CREATE VIEW [dbo].[View_1_Cos_Sale_Blach] AS
SELECT TBO.Bil_ID, TBO.Bil_date, TBD.DL_Name, TBIO.P_ID, TBP.P_Name, TBP.P_GrName, TBP.P_Unit,
    TBIO.P_Qtyout, TBIO.P_T_Price, TBIO.P_T_PriceS, ISNULL(TBIO.P_T_PriceS, 0) - ISNULL(TBIO.P_T_Price, 0) AS Price_Balanc
FROM TB_In_Out_Sub TBIO
INNER JOIN TB_Out TBO ON TBIO.Bil_ID = TBO.Bil_ID
INNER JOIN TB_Product TBP ON TBIO.P_ID = TBP.P_ID
LEFT JOIN TB_Dealer TBD ON TBO.Bil_DL_ID = TBD.DL_ID;
GO
CREATE VIEW [dbo].[View_Tb_BookAcc_Tb_Permission_Book] AS
SELECT BA.LineID, BA.FT_Date, BA.Book_Acc, BA.Book_Number, BA.Group_Detail, BA.Type_M, BA.Shop_ID, TS.Shop_Name,
    PB.Username, PB.Book_name, BA.Total_Money_RCV, BA.Total_Money_Pay, BA.Money_Total_Next
FROM tb_Book_ACC BA
INNER JOIN Tb_Permission_Book PB ON BA.Book_Number = PB.Book_Number
INNER JOIN tb_Shop TS ON BA.Shop_ID = TS.Shop_ID;
GO
CREATE VIEW [dbo].[View_Book_Permiss] AS
SELECT DISTINCT PB.Book_name AS Book_Name, PB.Book_Number, PB.Shop_ID
FROM Tb_Permission_Book PB;
GO
CREATE VIEW [dbo].[View_Shop_Select] AS
SELECT DISTINCT PB.Username, TS.Shop_ID, TS.Shop_Name
FROM Tb_Permission_Book PB
INNER JOIN tb_Shop TS ON PB.Shop_ID = TS.Shop_ID;
GO
-- Stock of each product per shop from the stock documents.
CREATE VIEW [dbo].[View_Stock_Prd] AS
SELECT SIO.BilS_Prd_ID, SIO.BilS_Shop_ID AS Shop_ID, TS.Shop_Name,
    SUM(ISNULL(SIO.BilS_Qty_in, 0) - ISNULL(SIO.BilS_Qty_Out, 0)) AS T_Qty_Balacn
FROM TB_BilS_in_Out SIO
INNER JOIN tb_Shop TS ON SIO.BilS_Shop_ID = TS.Shop_ID
GROUP BY SIO.BilS_Prd_ID, SIO.BilS_Shop_ID, TS.Shop_Name;
GO
CREATE VIEW [dbo].[View_Stock_Prd_SN] AS
SELECT SN.PSN_P_ID AS P_ID, SN.PSN_SN, SN.PSN_Status, SN.PSN_Shop_ID AS Shop_ID
FROM TB_Product_SN SN;
GO
-- Quantities requested for each house (material requests).
CREATE VIEW [dbo].[View_Sum_Qty_TB_Bil_RequestSub] AS
SELECT MR.h_id AS BilS_H_ID, MRI.product_id AS BilS_Prd_ID, SUM(ISNULL(MRI.quantity, 0)) AS BilS_P_Qty
FROM tbl_MR_Header MR
INNER JOIN tbl_MR_item MRI ON MR.mr_id = MRI.mr_id
GROUP BY MR.h_id, MRI.product_id;
GO
