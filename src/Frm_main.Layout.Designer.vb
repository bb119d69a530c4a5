Partial Class Frm_main
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_main))
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Me.navbarImageCollectionLarge = New DevExpress.Utils.ImageCollection(Me.components)
        Me.navbarImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.appMenu = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.ribbonImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.ribbonImageCollectionLarge = New DevExpress.Utils.ImageCollection(Me.components)
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.ToolStripStatus_Lbl_Shop = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLbl_Shop_ID = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLbl_Shop_Name = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_Username = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_xxx = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_Login_Date = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_Time = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_DatabaseName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatus_Lbl_Process = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage6 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Lbl_ShopID = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Lbl_ShopName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel9 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Lbl_Username = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel11 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Lbl_User_Ful_Name = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel17 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLbl_CN_Path = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel19 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar2 = New System.Windows.Forms.ToolStripProgressBar()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.SkinRibbonGalleryBarItem2 = New DevExpress.XtraBars.SkinRibbonGalleryBarItem()
        Me.AccordionControl1 = New DevExpress.XtraBars.Navigation.AccordionControl()
        Me.group_menu_forman = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_menu_forman = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_open_materail_mr = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_mr_bil = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_mr_detail = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_home_inspection = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_plan_project = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_plan_home = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.group_menu_purchase = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_suppiler = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_open_purorder = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_check_produck_mr = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_compare_price = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_PO_bill_header = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_PO_detail_item = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_check_price_order = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.group_menu_finance = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_book_bank = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement3 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_create_receipt = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_create_receipt_lit = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_instalment_num_Of_pay_lit = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement2 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_AP_invoice_suppiler = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_check_po_bill = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_AP_invoice = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_Payment = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_open_Payment = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_PO_bill_cash = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_PO_bill_credit = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_paid_service = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_service_claim_payment = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_cash_daily = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_cash_budget_daily = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_cash_budget_expense = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_cash_budget_balance = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.group_menu_budget = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_manage_project = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_manage_product = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_manage_home = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_home_budget = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.group_menu_sale = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_Customer_interested = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_customer = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_menu_sale = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_reservation_list = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_purchase_agreement = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_bill_sale = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_cancale_bill = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_kpi_sale = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_imege_project = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.group_menu_service = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_menu_service = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_bill_inform = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_service_claim = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.group_menu_hr = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Btn_imformation = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Btn_EM_data = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Btn_Query_em = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Btn_salary_em = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Btn_contac_list = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Btn_meeting = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_carlandar_horiday = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_approve_horiday = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Btn_salary_detail = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.group_menu_paln = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement30 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement31 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_Traget_main = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.group_menu_loan_contract = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_loan = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_loan_payment = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_loan_contract = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_loan_creditor = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_Loan_type = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement6 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.group_menu_report = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Btn_Home_Profit = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Btn_Project_Profit = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.group_menu_config = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Btn_ConnectDatabase = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Btn_UserLogin = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Btn_OpenShop = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.Btn_ProgramSetting = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.group_menu_help = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_youtube = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_open_help_menu = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btn_register_program = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement10 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement13 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement7 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_job_interview = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_job_inter_ad = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_job_inter_print = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_regulation = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_regu_ad = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_regu_print = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Organization = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_meeting_save = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_update_status = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip4_kpi_sale = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_kpi_sale_open = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_check_count_follo = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_kpi_sale_target = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip5_contac = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_contac_group = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_contac_ad = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_calcu_contac = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_query_default = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_bil_calculat_contac = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip6_Traget = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_target_group = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_Traget_check = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip3_emproyee = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_em_category = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_emproyee_list = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_em_Responsibility = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_Responsibility_list = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_Responsibility_em = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_com = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_compensation_list = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_compensation_em = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip7_Query_em = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_ad_query_default = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_query_bill_em = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip8_salary = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_salary_bil = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_salary_bil_detail = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip9_Interested = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_Interested = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_Interested_Theme = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_interested_transfer = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.navbarImageCollectionLarge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.navbarImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.appMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ribbonImageCollectionLarge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip4_kpi_sale.SuspendLayout()
        Me.ContextMenuStrip5_contac.SuspendLayout()
        Me.ContextMenuStrip6_Traget.SuspendLayout()
        Me.ContextMenuStrip3_emproyee.SuspendLayout()
        Me.ContextMenuStrip7_Query_em.SuspendLayout()
        Me.ContextMenuStrip8_salary.SuspendLayout()
        Me.ContextMenuStrip9_Interested.SuspendLayout()
        Me.SuspendLayout()
        '
        'navbarImageCollectionLarge
        '
        Me.navbarImageCollectionLarge.ImageStream = CType(resources.GetObject("navbarImageCollectionLarge.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.navbarImageCollectionLarge.TransparentColor = System.Drawing.Color.Transparent
        Me.navbarImageCollectionLarge.Images.SetKeyName(0, "Mail_16x16.png")
        Me.navbarImageCollectionLarge.Images.SetKeyName(1, "Organizer_16x16.png")
        '
        'navbarImageCollection
        '
        Me.navbarImageCollection.ImageStream = CType(resources.GetObject("navbarImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.navbarImageCollection.TransparentColor = System.Drawing.Color.Transparent
        Me.navbarImageCollection.Images.SetKeyName(0, "Inbox_16x16.png")
        Me.navbarImageCollection.Images.SetKeyName(1, "Outbox_16x16.png")
        Me.navbarImageCollection.Images.SetKeyName(2, "Drafts_16x16.png")
        Me.navbarImageCollection.Images.SetKeyName(3, "Trash_16x16.png")
        Me.navbarImageCollection.Images.SetKeyName(4, "Calendar_16x16.png")
        Me.navbarImageCollection.Images.SetKeyName(5, "Tasks_16x16.png")
        '
        'appMenu
        '
        Me.appMenu.Name = "appMenu"
        Me.appMenu.ShowRightPane = True
        '
        'ribbonImageCollection
        '
        Me.ribbonImageCollection.ImageStream = CType(resources.GetObject("ribbonImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ribbonImageCollection.Images.SetKeyName(0, "Ribbon_New_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(1, "Ribbon_Open_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(2, "Ribbon_Close_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(3, "Ribbon_Find_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(4, "Ribbon_Save_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(5, "Ribbon_SaveAs_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(6, "Ribbon_Exit_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(7, "Ribbon_Content_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(8, "Ribbon_Info_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(9, "Ribbon_Bold_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(10, "Ribbon_Italic_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(11, "Ribbon_Underline_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(12, "Ribbon_AlignLeft_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(13, "Ribbon_AlignCenter_16x16.png")
        Me.ribbonImageCollection.Images.SetKeyName(14, "Ribbon_AlignRight_16x16.png")
        '
        'ribbonImageCollectionLarge
        '
        Me.ribbonImageCollectionLarge.ImageSize = New System.Drawing.Size(32, 32)
        Me.ribbonImageCollectionLarge.ImageStream = CType(resources.GetObject("ribbonImageCollectionLarge.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ribbonImageCollectionLarge.Images.SetKeyName(0, "Ribbon_New_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(1, "Ribbon_Open_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(2, "Ribbon_Close_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(3, "Ribbon_Find_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(4, "Ribbon_Save_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(5, "Ribbon_SaveAs_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(6, "Ribbon_Exit_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(7, "Ribbon_Content_32x32.png")
        Me.ribbonImageCollectionLarge.Images.SetKeyName(8, "Ribbon_Info_32x32.png")
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.MdiParent = Me
        '
        'ToolStripStatus_Lbl_Shop
        '
        Me.ToolStripStatus_Lbl_Shop.Name = "ToolStripStatus_Lbl_Shop"
        Me.ToolStripStatus_Lbl_Shop.Size = New System.Drawing.Size(86, 20)
        Me.ToolStripStatus_Lbl_Shop.Text = "รหัสหน้าร้าน :"
        '
        'StatusLbl_Shop_ID
        '
        Me.StatusLbl_Shop_ID.ForeColor = System.Drawing.Color.Blue
        Me.StatusLbl_Shop_ID.IsLink = True
        Me.StatusLbl_Shop_ID.Name = "StatusLbl_Shop_ID"
        Me.StatusLbl_Shop_ID.Size = New System.Drawing.Size(41, 20)
        Me.StatusLbl_Shop_ID.Text = "S001"
        '
        'StatusLbl_Shop_Name
        '
        Me.StatusLbl_Shop_Name.ForeColor = System.Drawing.Color.Blue
        Me.StatusLbl_Shop_Name.IsLink = True
        Me.StatusLbl_Shop_Name.Name = "StatusLbl_Shop_Name"
        Me.StatusLbl_Shop_Name.Size = New System.Drawing.Size(48, 20)
        Me.StatusLbl_Shop_Name.Text = "ชื่อร้าน"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(89, 20)
        Me.ToolStripStatusLabel1.Text = "User Name :"
        '
        'StatusLabel_Username
        '
        Me.StatusLabel_Username.ForeColor = System.Drawing.Color.Blue
        Me.StatusLabel_Username.Name = "StatusLabel_Username"
        Me.StatusLabel_Username.Size = New System.Drawing.Size(30, 20)
        Me.StatusLabel_Username.Text = "xxx"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(83, 20)
        Me.ToolStripStatusLabel2.Text = "Full Name :"
        '
        'StatusLabel_xxx
        '
        Me.StatusLabel_xxx.ForeColor = System.Drawing.Color.Blue
        Me.StatusLabel_xxx.Name = "StatusLabel_xxx"
        Me.StatusLabel_xxx.Size = New System.Drawing.Size(46, 20)
        Me.StatusLabel_xxx.Text = "xxx    "
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(53, 20)
        Me.ToolStripStatusLabel3.Text = "Login :"
        '
        'StatusLabel_Login_Date
        '
        Me.StatusLabel_Login_Date.ForeColor = System.Drawing.Color.Blue
        Me.StatusLabel_Login_Date.Name = "StatusLabel_Login_Date"
        Me.StatusLabel_Login_Date.Size = New System.Drawing.Size(30, 20)
        Me.StatusLabel_Login_Date.Text = "xxx"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(53, 20)
        Me.ToolStripStatusLabel4.Text = "Time : "
        '
        'StatusLabel_Time
        '
        Me.StatusLabel_Time.ForeColor = System.Drawing.Color.Blue
        Me.StatusLabel_Time.Name = "StatusLabel_Time"
        Me.StatusLabel_Time.Size = New System.Drawing.Size(30, 20)
        Me.StatusLabel_Time.Text = "xxx"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(137, 20)
        Me.ToolStripStatusLabel5.Text = " เชื่อมต่อกับฐานข้อมูล "
        '
        'StatusLabel_DatabaseName
        '
        Me.StatusLabel_DatabaseName.ForeColor = System.Drawing.Color.Blue
        Me.StatusLabel_DatabaseName.Name = "StatusLabel_DatabaseName"
        Me.StatusLabel_DatabaseName.Size = New System.Drawing.Size(30, 20)
        Me.StatusLabel_DatabaseName.Text = "xxx"
        '
        'ToolStripStatus_Lbl_Process
        '
        Me.ToolStripStatus_Lbl_Process.Name = "ToolStripStatus_Lbl_Process"
        Me.ToolStripStatus_Lbl_Process.Size = New System.Drawing.Size(94, 21)
        Me.ToolStripStatus_Lbl_Process.Text = "   Process=> "
        Me.ToolStripStatus_Lbl_Process.Visible = False
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(233, 20)
        Me.ToolStripProgressBar1.Visible = False
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "  จัดการ โครงการผู้รับเหมา "
        '
        'RibbonPage6
        '
        Me.RibbonPage6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RibbonPage6.Appearance.Options.UseFont = True
        Me.RibbonPage6.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup8})
        Me.RibbonPage6.Name = "RibbonPage6"
        Me.RibbonPage6.Text = "รับเหมา"
        Me.RibbonPage6.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel6, Me.Lbl_ShopID, Me.Lbl_ShopName, Me.ToolStripStatusLabel9, Me.Lbl_Username, Me.ToolStripStatusLabel11, Me.Lbl_User_Ful_Name, Me.ToolStripStatusLabel17, Me.StatusLbl_CN_Path, Me.ToolStripStatusLabel19, Me.ToolStripProgressBar2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 672)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(0, 0, 13, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1239, 22)
        Me.StatusStrip1.TabIndex = 14
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(67, 17)
        Me.ToolStripStatusLabel6.Text = "รหัสหน้าร้าน :"
        '
        'Lbl_ShopID
        '
        Me.Lbl_ShopID.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_ShopID.IsLink = True
        Me.Lbl_ShopID.Name = "Lbl_ShopID"
        Me.Lbl_ShopID.Size = New System.Drawing.Size(25, 17)
        Me.Lbl_ShopID.Text = "S01"
        '
        'Lbl_ShopName
        '
        Me.Lbl_ShopName.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_ShopName.IsLink = True
        Me.Lbl_ShopName.Name = "Lbl_ShopName"
        Me.Lbl_ShopName.Size = New System.Drawing.Size(20, 17)
        Me.Lbl_ShopName.Text = "ชื่อ"
        '
        'ToolStripStatusLabel9
        '
        Me.ToolStripStatusLabel9.Name = "ToolStripStatusLabel9"
        Me.ToolStripStatusLabel9.Size = New System.Drawing.Size(71, 17)
        Me.ToolStripStatusLabel9.Text = "User Name :"
        '
        'Lbl_Username
        '
        Me.Lbl_Username.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_Username.Name = "Lbl_Username"
        Me.Lbl_Username.Size = New System.Drawing.Size(41, 17)
        Me.Lbl_Username.Text = "admin"
        '
        'ToolStripStatusLabel11
        '
        Me.ToolStripStatusLabel11.Name = "ToolStripStatusLabel11"
        Me.ToolStripStatusLabel11.Size = New System.Drawing.Size(67, 17)
        Me.ToolStripStatusLabel11.Text = "Full Name :"
        '
        'Lbl_User_Ful_Name
        '
        Me.Lbl_User_Ful_Name.ForeColor = System.Drawing.Color.Blue
        Me.Lbl_User_Ful_Name.Name = "Lbl_User_Ful_Name"
        Me.Lbl_User_Ful_Name.Size = New System.Drawing.Size(34, 17)
        Me.Lbl_User_Ful_Name.Text = "xxx    "
        '
        'ToolStripStatusLabel17
        '
        Me.ToolStripStatusLabel17.Name = "ToolStripStatusLabel17"
        Me.ToolStripStatusLabel17.Size = New System.Drawing.Size(107, 17)
        Me.ToolStripStatusLabel17.Text = " เชื่อมต่อกับฐานข้อมูล "
        '
        'StatusLbl_CN_Path
        '
        Me.StatusLbl_CN_Path.ForeColor = System.Drawing.Color.Blue
        Me.StatusLbl_CN_Path.Name = "StatusLbl_CN_Path"
        Me.StatusLbl_CN_Path.Size = New System.Drawing.Size(22, 17)
        Me.StatusLbl_CN_Path.Text = "xxx"
        '
        'ToolStripStatusLabel19
        '
        Me.ToolStripStatusLabel19.Name = "ToolStripStatusLabel19"
        Me.ToolStripStatusLabel19.Size = New System.Drawing.Size(75, 17)
        Me.ToolStripStatusLabel19.Text = "   Process=> "
        Me.ToolStripStatusLabel19.Visible = False
        '
        'ToolStripProgressBar2
        '
        Me.ToolStripProgressBar2.Name = "ToolStripProgressBar2"
        Me.ToolStripProgressBar2.Size = New System.Drawing.Size(230, 16)
        Me.ToolStripProgressBar2.Visible = False
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.RibbonControl1.SearchEditItem, Me.SkinRibbonGalleryBarItem2})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.Margin = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.RibbonControl1.MaxItemId = 9
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.QuickToolbarItemLinks.Add(Me.SkinRibbonGalleryBarItem2)
        Me.RibbonControl1.RibbonStyle = CType(8, DevExpress.XtraBars.Ribbon.RibbonControlStyle)
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowDisplayOptionsMenuButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowItemCaptionsInCaptionBar = True
        Me.RibbonControl1.ShowItemCaptionsInPageHeader = True
        Me.RibbonControl1.ShowItemCaptionsInQAT = True
        Me.RibbonControl1.ShowQatLocationSelector = False
        Me.RibbonControl1.ShowToolbarCustomizeItem = False
        Me.RibbonControl1.Size = New System.Drawing.Size(1239, 57)
        Me.RibbonControl1.Toolbar.ShowCustomizeItem = False
        '
        'SkinRibbonGalleryBarItem2
        '
        Me.SkinRibbonGalleryBarItem2.Caption = "Skin Menubar"
        Me.SkinRibbonGalleryBarItem2.Id = 8
        Me.SkinRibbonGalleryBarItem2.Name = "SkinRibbonGalleryBarItem2"
        Me.SkinRibbonGalleryBarItem2.ShowItemShortcut = DevExpress.Utils.DefaultBoolean.[True]
        '
        'AccordionControl1
        '
        Me.AccordionControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AccordionControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.AccordionControl1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.group_menu_forman, Me.group_menu_purchase, Me.group_menu_finance, Me.group_menu_budget, Me.group_menu_sale, Me.group_menu_service, Me.group_menu_hr, Me.group_menu_paln, Me.group_menu_loan_contract, Me.group_menu_report, Me.group_menu_config, Me.group_menu_help})
        Me.AccordionControl1.Location = New System.Drawing.Point(0, 57)
        Me.AccordionControl1.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.AccordionControl1.Name = "AccordionControl1"
        Me.AccordionControl1.ScrollBarMode = CType(0, DevExpress.XtraBars.Navigation.ScrollBarMode)
        Me.AccordionControl1.Size = New System.Drawing.Size(243, 615)
        Me.AccordionControl1.TabIndex = 17
        Me.AccordionControl1.ViewType = DevExpress.XtraBars.Navigation.AccordionControlViewType.HamburgerMenu
        '
        'group_menu_forman
        '
        Me.group_menu_forman.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_forman.Appearance.Hovered.ForeColor = System.Drawing.Color.Blue
        Me.group_menu_forman.Appearance.Hovered.Options.UseFont = True
        Me.group_menu_forman.Appearance.Hovered.Options.UseForeColor = True
        Me.group_menu_forman.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_forman.Appearance.Normal.Options.UseFont = True
        Me.group_menu_forman.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_menu_forman, Me.btn_open_materail_mr, Me.btn_home_inspection, Me.btn_plan_project, Me.btn_plan_home})
        Me.group_menu_forman.HeaderTemplate.AddRange(New DevExpress.XtraBars.Navigation.HeaderElementInfo() {New DevExpress.XtraBars.Navigation.HeaderElementInfo(CType(2, DevExpress.XtraBars.Navigation.HeaderElementType)), New DevExpress.XtraBars.Navigation.HeaderElementInfo(CType(3, DevExpress.XtraBars.Navigation.HeaderElementType)), New DevExpress.XtraBars.Navigation.HeaderElementInfo(CType(1, DevExpress.XtraBars.Navigation.HeaderElementType)), New DevExpress.XtraBars.Navigation.HeaderElementInfo(CType(0, DevExpress.XtraBars.Navigation.HeaderElementType))})
        Me.group_menu_forman.ImageOptions.Image = My.Resources.Resources.bodepartment_32x32
        Me.group_menu_forman.Name = "group_menu_forman"
        Me.group_menu_forman.Text = "1. ฝ่ายโฟร์แมน"
        '
        'btn_menu_forman
        '
        Me.btn_menu_forman.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_menu_forman.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_menu_forman.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_menu_forman.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_menu_forman.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_menu_forman.Appearance.Hovered.Options.UseFont = True
        Me.btn_menu_forman.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_menu_forman.Appearance.Normal.Options.UseFont = True
        Me.btn_menu_forman.ImageOptions.Image = My.Resources.Resources.iconsetboxes5_16x16
        Me.btn_menu_forman.Name = "btn_menu_forman"
        Me.btn_menu_forman.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        ToolTipTitleItem27.Text = "1. สร้างใบเบิกวัสดุ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. งบประมาณหรือต้นทุน" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. เปลี่ยนสถานะบ้าน" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. เปลี่ยนรูปภาพบ้าน"
        SuperToolTip27.Items.Add(ToolTipTitleItem27)
        Me.btn_menu_forman.SuperTip = SuperToolTip27
        Me.btn_menu_forman.Text = "1. เมนูใช้งานหลัก"
        '
        'btn_open_materail_mr
        '
        Me.btn_open_materail_mr.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_open_materail_mr.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_open_materail_mr.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_open_materail_mr.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_open_materail_mr.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_open_materail_mr.Appearance.Hovered.Options.UseFont = True
        Me.btn_open_materail_mr.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_open_materail_mr.Appearance.Normal.Options.UseFont = True
        Me.btn_open_materail_mr.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_mr_bil, Me.btn_mr_detail})
        Me.btn_open_materail_mr.ImageOptions.Image = My.Resources.Resources.Product_Fam20
        Me.btn_open_materail_mr.Name = "btn_open_materail_mr"
        ToolTipTitleItem28.Text = "อนุมัติ - แก้ไขใบเบิก"
        SuperToolTip28.Items.Add(ToolTipTitleItem28)
        Me.btn_open_materail_mr.SuperTip = SuperToolTip28
        Me.btn_open_materail_mr.Text = "2. ใบเบิกเบิกวัสดุ"
        '
        'btn_mr_bil
        '
        Me.btn_mr_bil.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_mr_bil.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_mr_bil.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_mr_bil.Appearance.Hovered.Options.UseFont = True
        Me.btn_mr_bil.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_mr_bil.Name = "btn_mr_bil"
        Me.btn_mr_bil.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_mr_bil.Text = "ใบเบิกวัสดุ"
        '
        'btn_mr_detail
        '
        Me.btn_mr_detail.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_mr_detail.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_mr_detail.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_mr_detail.Appearance.Hovered.Options.UseFont = True
        Me.btn_mr_detail.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_mr_detail.Name = "btn_mr_detail"
        Me.btn_mr_detail.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_mr_detail.Text = "รายระเอียดการเบิก"
        '
        'btn_home_inspection
        '
        Me.btn_home_inspection.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_home_inspection.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_home_inspection.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_home_inspection.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_home_inspection.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_home_inspection.Appearance.Hovered.Options.UseFont = True
        Me.btn_home_inspection.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_home_inspection.Appearance.Normal.Options.UseFont = True
        Me.btn_home_inspection.ImageOptions.Image = My.Resources.Resources.finishmerge_16x16
        Me.btn_home_inspection.Name = "btn_home_inspection"
        Me.btn_home_inspection.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_home_inspection.Text = "3. ตรวจสอบก่อนส่งมอบ"
        '
        'btn_plan_project
        '
        Me.btn_plan_project.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_plan_project.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_plan_project.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_plan_project.Appearance.Hovered.Options.UseFont = True
        Me.btn_plan_project.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_plan_project.Appearance.Normal.Options.UseFont = True
        Me.btn_plan_project.ImageOptions.Image = My.Resources.Resources.loadmap_16x16
        Me.btn_plan_project.Name = "btn_plan_project"
        Me.btn_plan_project.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_plan_project.Text = "4. แผนงานโครงการ"
        '
        'btn_plan_home
        '
        Me.btn_plan_home.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_plan_home.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_plan_home.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_plan_home.Appearance.Hovered.Options.UseFont = True
        Me.btn_plan_home.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_plan_home.Appearance.Normal.Options.UseFont = True
        Me.btn_plan_home.ImageOptions.Image = My.Resources.Resources.home_16x16
        Me.btn_plan_home.Name = "btn_plan_home"
        Me.btn_plan_home.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_plan_home.Text = "5. แผนงานสร้างบ้าน"
        '
        'group_menu_purchase
        '
        Me.group_menu_purchase.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_purchase.Appearance.Hovered.ForeColor = System.Drawing.Color.Blue
        Me.group_menu_purchase.Appearance.Hovered.Options.UseFont = True
        Me.group_menu_purchase.Appearance.Hovered.Options.UseForeColor = True
        Me.group_menu_purchase.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_purchase.Appearance.Normal.Options.UseFont = True
        Me.group_menu_purchase.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_suppiler, Me.btn_open_purorder})
        Me.group_menu_purchase.ImageOptions.Image = My.Resources.Resources.buy_32x32
        Me.group_menu_purchase.Name = "group_menu_purchase"
        Me.group_menu_purchase.Text = "2. ฝ่ายจัดซื้อ"
        '
        'btn_suppiler
        '
        Me.btn_suppiler.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_suppiler.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_suppiler.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_suppiler.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_suppiler.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_suppiler.Appearance.Hovered.Options.UseFont = True
        Me.btn_suppiler.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_suppiler.Appearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.btn_suppiler.Appearance.Normal.Options.UseFont = True
        Me.btn_suppiler.Appearance.Normal.Options.UseForeColor = True
        Me.btn_suppiler.ImageOptions.Image = My.Resources.Resources.groupbyresource_16x16
        Me.btn_suppiler.Name = "btn_suppiler"
        Me.btn_suppiler.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        ToolTipTitleItem4.Text = "ข้อมูลผู้จำหน่ายวัสดุหรือเจ้าหนี้"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        Me.btn_suppiler.SuperTip = SuperToolTip4
        Me.btn_suppiler.Text = "1. ผู้จำหน่าย/เจ้าหนี้"
        '
        'btn_open_purorder
        '
        Me.btn_open_purorder.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_open_purorder.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_open_purorder.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_open_purorder.Appearance.Hovered.Options.UseFont = True
        Me.btn_open_purorder.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_check_produck_mr, Me.btn_compare_price, Me.btn_PO_bill_header, Me.btn_PO_detail_item, Me.btn_check_price_order})
        Me.btn_open_purorder.ImageOptions.Image = My.Resources.Resources.Product_Fam20
        Me.btn_open_purorder.Name = "btn_open_purorder"
        Me.btn_open_purorder.Text = "2. ใบสั่งซื้อ"
        '
        'btn_check_produck_mr
        '
        Me.btn_check_produck_mr.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_check_produck_mr.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_check_produck_mr.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_check_produck_mr.Appearance.Hovered.Options.UseFont = True
        Me.btn_check_produck_mr.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_check_produck_mr.Name = "btn_check_produck_mr"
        Me.btn_check_produck_mr.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_check_produck_mr.Text = "ตรวจสอบการเบิก"
        '
        'btn_compare_price
        '
        Me.btn_compare_price.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_compare_price.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_compare_price.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_compare_price.Appearance.Hovered.Options.UseFont = True
        Me.btn_compare_price.Appearance.Normal.ForeColor = System.Drawing.Color.Blue
        Me.btn_compare_price.Appearance.Normal.Options.UseForeColor = True
        Me.btn_compare_price.ImageOptions.Image = My.Resources.Resources.productcomparisons_16x16
        Me.btn_compare_price.Name = "btn_compare_price"
        Me.btn_compare_price.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_compare_price.Text = "เทียบราคาก่อนซื้อ"
        '
        'btn_PO_bill_header
        '
        Me.btn_PO_bill_header.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_PO_bill_header.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_PO_bill_header.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_PO_bill_header.Appearance.Hovered.Options.UseFont = True
        Me.btn_PO_bill_header.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_PO_bill_header.Name = "btn_PO_bill_header"
        Me.btn_PO_bill_header.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_PO_bill_header.Text = "สร้างใบสั่งซื้อวัสดุ"
        '
        'btn_PO_detail_item
        '
        Me.btn_PO_detail_item.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_PO_detail_item.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_PO_detail_item.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_PO_detail_item.Appearance.Hovered.Options.UseFont = True
        Me.btn_PO_detail_item.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_PO_detail_item.Name = "btn_PO_detail_item"
        Me.btn_PO_detail_item.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_PO_detail_item.Text = "รายละเอียดสั่งซื้อ"
        '
        'btn_check_price_order
        '
        Me.btn_check_price_order.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_check_price_order.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_check_price_order.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_check_price_order.Appearance.Hovered.Options.UseFont = True
        Me.btn_check_price_order.Appearance.Normal.ForeColor = System.Drawing.Color.Blue
        Me.btn_check_price_order.Appearance.Normal.Options.UseForeColor = True
        Me.btn_check_price_order.ImageOptions.Image = My.Resources.Resources.iconsetflags3_16x16
        Me.btn_check_price_order.Name = "btn_check_price_order"
        Me.btn_check_price_order.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_check_price_order.Text = "ตรวจสอบราคาหลังซื้อ"
        '
        'group_menu_finance
        '
        Me.group_menu_finance.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_finance.Appearance.Hovered.ForeColor = System.Drawing.Color.Blue
        Me.group_menu_finance.Appearance.Hovered.Options.UseFont = True
        Me.group_menu_finance.Appearance.Hovered.Options.UseForeColor = True
        Me.group_menu_finance.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_finance.Appearance.Normal.Options.UseFont = True
        Me.group_menu_finance.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_book_bank, Me.AccordionControlElement3, Me.AccordionControlElement2, Me.btn_cash_daily})
        Me.group_menu_finance.ImageOptions.Image = My.Resources.Resources.accounting_32x32
        Me.group_menu_finance.Name = "group_menu_finance"
        Me.group_menu_finance.Text = "3. ฝ่ายการเงิน"
        '
        'btn_book_bank
        '
        Me.btn_book_bank.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_book_bank.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_book_bank.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_book_bank.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_book_bank.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_book_bank.Appearance.Hovered.Options.UseFont = True
        Me.btn_book_bank.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_book_bank.Appearance.Normal.Options.UseFont = True
        Me.btn_book_bank.ImageOptions.Image = My.Resources.Resources.financial_16x16
        Me.btn_book_bank.Name = "btn_book_bank"
        Me.btn_book_bank.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        ToolTipTitleItem5.Text = "สมุดบัญชีที่ใช้ในบริษัท"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        Me.btn_book_bank.SuperTip = SuperToolTip5
        Me.btn_book_bank.Text = "1. สมุดบัญชีธนาคาร"
        '
        'AccordionControlElement3
        '
        Me.AccordionControlElement3.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.AccordionControlElement3.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccordionControlElement3.Appearance.Hovered.Options.UseBackColor = True
        Me.AccordionControlElement3.Appearance.Hovered.Options.UseFont = True
        Me.AccordionControlElement3.Appearance.Normal.ForeColor = System.Drawing.Color.Green
        Me.AccordionControlElement3.Appearance.Normal.Options.UseForeColor = True
        Me.AccordionControlElement3.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_create_receipt})
        Me.AccordionControlElement3.ImageOptions.Image = My.Resources.Resources.accounting_16x16
        Me.AccordionControlElement3.Name = "AccordionControlElement3"
        Me.AccordionControlElement3.Text = "2. บัญชีรายรับ"
        '
        'btn_create_receipt
        '
        Me.btn_create_receipt.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_create_receipt.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_create_receipt.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_create_receipt.Appearance.Hovered.ForeColor = System.Drawing.Color.MediumBlue
        Me.btn_create_receipt.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_create_receipt.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_create_receipt.Appearance.Hovered.Options.UseFont = True
        Me.btn_create_receipt.Appearance.Hovered.Options.UseForeColor = True
        Me.btn_create_receipt.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_create_receipt.Appearance.Normal.ForeColor = System.Drawing.Color.Green
        Me.btn_create_receipt.Appearance.Normal.Options.UseFont = True
        Me.btn_create_receipt.Appearance.Normal.Options.UseForeColor = True
        Me.btn_create_receipt.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_create_receipt_lit, Me.btn_instalment_num_Of_pay_lit})
        Me.btn_create_receipt.ImageOptions.Image = My.Resources.Resources.accounting_16x16
        Me.btn_create_receipt.Name = "btn_create_receipt"
        ToolTipTitleItem17.Text = "ออกใบเสร็จรับเงิน ค่าจอง - ทำสัญญา - ชำระงวด - การขาย"
        SuperToolTip17.Items.Add(ToolTipTitleItem17)
        Me.btn_create_receipt.SuperTip = SuperToolTip17
        Me.btn_create_receipt.Text = "รับชำระงวด-ผ่อนดาวน์"
        '
        'btn_create_receipt_lit
        '
        Me.btn_create_receipt_lit.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_create_receipt_lit.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_create_receipt_lit.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_create_receipt_lit.Appearance.Hovered.Options.UseFont = True
        Me.btn_create_receipt_lit.Appearance.Normal.ForeColor = System.Drawing.Color.Green
        Me.btn_create_receipt_lit.Appearance.Normal.Options.UseForeColor = True
        Me.btn_create_receipt_lit.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_create_receipt_lit.Name = "btn_create_receipt_lit"
        Me.btn_create_receipt_lit.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_create_receipt_lit.Text = "ใบเสร็จรับเงิน"
        '
        'btn_instalment_num_Of_pay_lit
        '
        Me.btn_instalment_num_Of_pay_lit.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_instalment_num_Of_pay_lit.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_instalment_num_Of_pay_lit.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_instalment_num_Of_pay_lit.Appearance.Hovered.Options.UseFont = True
        Me.btn_instalment_num_Of_pay_lit.Appearance.Normal.ForeColor = System.Drawing.Color.Green
        Me.btn_instalment_num_Of_pay_lit.Appearance.Normal.Options.UseForeColor = True
        Me.btn_instalment_num_Of_pay_lit.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_instalment_num_Of_pay_lit.Name = "btn_instalment_num_Of_pay_lit"
        Me.btn_instalment_num_Of_pay_lit.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_instalment_num_Of_pay_lit.Text = "ใบรับชำระงวด"
        '
        'AccordionControlElement2
        '
        Me.AccordionControlElement2.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.AccordionControlElement2.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccordionControlElement2.Appearance.Hovered.Options.UseBackColor = True
        Me.AccordionControlElement2.Appearance.Hovered.Options.UseFont = True
        Me.AccordionControlElement2.Appearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.AccordionControlElement2.Appearance.Normal.Options.UseForeColor = True
        Me.AccordionControlElement2.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_AP_invoice_suppiler, Me.btn_open_Payment, Me.btn_paid_service})
        Me.AccordionControlElement2.ImageOptions.Image = My.Resources.Resources.accounting_16x16
        Me.AccordionControlElement2.Name = "AccordionControlElement2"
        Me.AccordionControlElement2.Text = "3. บัญชีรายจ่าย"
        '
        'btn_AP_invoice_suppiler
        '
        Me.btn_AP_invoice_suppiler.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_AP_invoice_suppiler.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_AP_invoice_suppiler.Appearance.Hovered.ForeColor = System.Drawing.Color.Black
        Me.btn_AP_invoice_suppiler.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_AP_invoice_suppiler.Appearance.Hovered.Options.UseFont = True
        Me.btn_AP_invoice_suppiler.Appearance.Hovered.Options.UseForeColor = True
        Me.btn_AP_invoice_suppiler.Appearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.btn_AP_invoice_suppiler.Appearance.Normal.Options.UseForeColor = True
        Me.btn_AP_invoice_suppiler.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_check_po_bill, Me.btn_AP_invoice, Me.btn_Payment})
        Me.btn_AP_invoice_suppiler.ImageOptions.Image = My.Resources.Resources.Product_Fam20
        Me.btn_AP_invoice_suppiler.Name = "btn_AP_invoice_suppiler"
        ToolTipItem6.Text = "บันทึกใบแจ้งหนี้"
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.btn_AP_invoice_suppiler.SuperTip = SuperToolTip6
        Me.btn_AP_invoice_suppiler.Text = "บัญชีเจ้าหนี้"
        '
        'btn_check_po_bill
        '
        Me.btn_check_po_bill.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_check_po_bill.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_check_po_bill.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_check_po_bill.Appearance.Hovered.Options.UseFont = True
        Me.btn_check_po_bill.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_check_po_bill.Name = "btn_check_po_bill"
        Me.btn_check_po_bill.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_check_po_bill.Text = "ใบสั่งซื้อเครดิต"
        '
        'btn_AP_invoice
        '
        Me.btn_AP_invoice.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_AP_invoice.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_AP_invoice.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_AP_invoice.Appearance.Hovered.Options.UseFont = True
        Me.btn_AP_invoice.Appearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.btn_AP_invoice.Appearance.Normal.Options.UseForeColor = True
        Me.btn_AP_invoice.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_AP_invoice.Name = "btn_AP_invoice"
        Me.btn_AP_invoice.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_AP_invoice.Text = "บันทึกใบแจ้งหนี้"
        '
        'btn_Payment
        '
        Me.btn_Payment.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_Payment.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Payment.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_Payment.Appearance.Hovered.Options.UseFont = True
        Me.btn_Payment.Appearance.Normal.ForeColor = System.Drawing.Color.Green
        Me.btn_Payment.Appearance.Normal.Options.UseForeColor = True
        Me.btn_Payment.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_Payment.Name = "btn_Payment"
        Me.btn_Payment.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_Payment.Text = "สร้างใบชำระหนี้"
        '
        'btn_open_Payment
        '
        Me.btn_open_Payment.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_open_Payment.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_open_Payment.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_open_Payment.Appearance.Hovered.Options.UseFont = True
        Me.btn_open_Payment.Appearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.btn_open_Payment.Appearance.Normal.Options.UseForeColor = True
        Me.btn_open_Payment.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_PO_bill_cash, Me.btn_PO_bill_credit})
        Me.btn_open_Payment.ImageOptions.Image = My.Resources.Resources.Product_Fam20
        Me.btn_open_Payment.Name = "btn_open_Payment"
        Me.btn_open_Payment.Text = "เช็คยอดชำระวัสดุ"
        '
        'btn_PO_bill_cash
        '
        Me.btn_PO_bill_cash.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_PO_bill_cash.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_PO_bill_cash.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_PO_bill_cash.Appearance.Hovered.Options.UseFont = True
        Me.btn_PO_bill_cash.Appearance.Normal.ForeColor = System.Drawing.Color.Green
        Me.btn_PO_bill_cash.Appearance.Normal.Options.UseForeColor = True
        Me.btn_PO_bill_cash.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_PO_bill_cash.Name = "btn_PO_bill_cash"
        Me.btn_PO_bill_cash.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_PO_bill_cash.Text = "ใบสั่งซื้อ-เงินสด"
        '
        'btn_PO_bill_credit
        '
        Me.btn_PO_bill_credit.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_PO_bill_credit.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_PO_bill_credit.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_PO_bill_credit.Appearance.Hovered.Options.UseFont = True
        Me.btn_PO_bill_credit.Appearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.btn_PO_bill_credit.Appearance.Normal.Options.UseForeColor = True
        Me.btn_PO_bill_credit.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_PO_bill_credit.Name = "btn_PO_bill_credit"
        Me.btn_PO_bill_credit.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_PO_bill_credit.Text = "ใบสั่งซื้อ-เครดิต"
        '
        'btn_paid_service
        '
        Me.btn_paid_service.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_paid_service.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_paid_service.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_paid_service.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_paid_service.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_paid_service.Appearance.Hovered.Options.UseFont = True
        Me.btn_paid_service.Appearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.btn_paid_service.Appearance.Normal.Options.UseForeColor = True
        Me.btn_paid_service.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_service_claim_payment})
        Me.btn_paid_service.ImageOptions.Image = My.Resources.Resources.ide_16x16
        Me.btn_paid_service.Name = "btn_paid_service"
        ToolTipTitleItem9.Text = "จ่ายค่าช่างซ่อมแซมบ้าน งานเคลม"
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        Me.btn_paid_service.SuperTip = SuperToolTip9
        Me.btn_paid_service.Text = "จ่าย(งานเซอร์วิส)"
        '
        'btn_service_claim_payment
        '
        Me.btn_service_claim_payment.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_service_claim_payment.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_service_claim_payment.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_service_claim_payment.Appearance.Hovered.Options.UseFont = True
        Me.btn_service_claim_payment.Appearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.btn_service_claim_payment.Appearance.Normal.Options.UseForeColor = True
        Me.btn_service_claim_payment.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_service_claim_payment.Name = "btn_service_claim_payment"
        Me.btn_service_claim_payment.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_service_claim_payment.Text = "ค่าบริการงานเคลม"
        '
        'btn_cash_daily
        '
        Me.btn_cash_daily.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_cash_daily.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cash_daily.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_cash_daily.Appearance.Hovered.Options.UseFont = True
        Me.btn_cash_daily.Appearance.Normal.ForeColor = System.Drawing.Color.Blue
        Me.btn_cash_daily.Appearance.Normal.Options.UseForeColor = True
        Me.btn_cash_daily.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_cash_budget_daily, Me.btn_cash_budget_expense, Me.btn_cash_budget_balance})
        Me.btn_cash_daily.ImageOptions.Image = My.Resources.Resources.accounting_16x16
        Me.btn_cash_daily.Name = "btn_cash_daily"
        Me.btn_cash_daily.Text = "4. บัญชีเงินสด-รายวัน"
        '
        'btn_cash_budget_daily
        '
        Me.btn_cash_budget_daily.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_cash_budget_daily.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cash_budget_daily.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_cash_budget_daily.Appearance.Hovered.Options.UseFont = True
        Me.btn_cash_budget_daily.Appearance.Normal.ForeColor = System.Drawing.Color.Green
        Me.btn_cash_budget_daily.Appearance.Normal.Options.UseForeColor = True
        Me.btn_cash_budget_daily.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_cash_budget_daily.Name = "btn_cash_budget_daily"
        Me.btn_cash_budget_daily.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_cash_budget_daily.Text = "รับงบรายวัน"
        '
        'btn_cash_budget_expense
        '
        Me.btn_cash_budget_expense.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_cash_budget_expense.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cash_budget_expense.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_cash_budget_expense.Appearance.Hovered.Options.UseFont = True
        Me.btn_cash_budget_expense.Appearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.btn_cash_budget_expense.Appearance.Normal.Options.UseForeColor = True
        Me.btn_cash_budget_expense.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_cash_budget_expense.Name = "btn_cash_budget_expense"
        Me.btn_cash_budget_expense.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_cash_budget_expense.Text = "เบิกจ่ายวัสดุเบ็ตเล็ต"
        '
        'btn_cash_budget_balance
        '
        Me.btn_cash_budget_balance.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_cash_budget_balance.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cash_budget_balance.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_cash_budget_balance.Appearance.Hovered.Options.UseFont = True
        Me.btn_cash_budget_balance.Appearance.Normal.ForeColor = System.Drawing.Color.Blue
        Me.btn_cash_budget_balance.Appearance.Normal.Options.UseForeColor = True
        Me.btn_cash_budget_balance.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_cash_budget_balance.Name = "btn_cash_budget_balance"
        Me.btn_cash_budget_balance.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_cash_budget_balance.Text = "บัญชีเงินสดคงเหลือ"
        '
        'group_menu_budget
        '
        Me.group_menu_budget.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_budget.Appearance.Hovered.ForeColor = System.Drawing.Color.Blue
        Me.group_menu_budget.Appearance.Hovered.Options.UseFont = True
        Me.group_menu_budget.Appearance.Hovered.Options.UseForeColor = True
        Me.group_menu_budget.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_budget.Appearance.Normal.Options.UseFont = True
        Me.group_menu_budget.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_manage_project, Me.btn_manage_product, Me.btn_manage_home, Me.btn_home_budget})
        Me.group_menu_budget.ImageOptions.Image = My.Resources.Resources.projectfile_32x32
        Me.group_menu_budget.Name = "group_menu_budget"
        Me.group_menu_budget.Text = "4. งบต้นทุน"
        '
        'btn_manage_project
        '
        Me.btn_manage_project.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_manage_project.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_manage_project.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_manage_project.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_manage_project.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_manage_project.Appearance.Hovered.Options.UseFont = True
        Me.btn_manage_project.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_manage_project.Appearance.Normal.Options.UseFont = True
        Me.btn_manage_project.ImageOptions.Image = My.Resources.Resources.projectfile_16x16
        Me.btn_manage_project.Name = "btn_manage_project"
        Me.btn_manage_project.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        ToolTipTitleItem18.Text = "จัดการข้อมูลโครงการ สร้างโครงการ - แก้ไขข้อมูลในโครงการ"
        SuperToolTip18.Items.Add(ToolTipTitleItem18)
        Me.btn_manage_project.SuperTip = SuperToolTip18
        Me.btn_manage_project.Text = "1. จัดการข้อมูลโครงการ"
        '
        'btn_manage_product
        '
        Me.btn_manage_product.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_manage_product.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_manage_product.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_manage_product.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_manage_product.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_manage_product.Appearance.Hovered.Options.UseFont = True
        Me.btn_manage_product.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_manage_product.Appearance.Normal.Options.UseFont = True
        Me.btn_manage_product.HeaderTemplate.AddRange(New DevExpress.XtraBars.Navigation.HeaderElementInfo() {New DevExpress.XtraBars.Navigation.HeaderElementInfo(CType(2, DevExpress.XtraBars.Navigation.HeaderElementType)), New DevExpress.XtraBars.Navigation.HeaderElementInfo(CType(3, DevExpress.XtraBars.Navigation.HeaderElementType)), New DevExpress.XtraBars.Navigation.HeaderElementInfo(CType(0, DevExpress.XtraBars.Navigation.HeaderElementType), CType(0, DevExpress.XtraBars.Navigation.HeaderElementAlignment)), New DevExpress.XtraBars.Navigation.HeaderElementInfo(CType(1, DevExpress.XtraBars.Navigation.HeaderElementType))})
        Me.btn_manage_product.ImageOptions.Image = My.Resources.Resources.buy_16x16
        Me.btn_manage_product.Name = "btn_manage_product"
        Me.btn_manage_product.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        ToolTipTitleItem8.Text = "รายการวัสดุที่ใช้ในงานก่อสร้าง"
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        Me.btn_manage_product.SuperTip = SuperToolTip8
        Me.btn_manage_product.Text = "2. เพิ่มรายการวัสดุ"
        '
        'btn_manage_home
        '
        Me.btn_manage_home.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_manage_home.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_manage_home.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_manage_home.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_manage_home.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_manage_home.Appearance.Hovered.Options.UseFont = True
        Me.btn_manage_home.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_manage_home.Appearance.Normal.Options.UseFont = True
        Me.btn_manage_home.ImageOptions.Image = My.Resources.Resources.home_16x16
        Me.btn_manage_home.Name = "btn_manage_home"
        Me.btn_manage_home.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        ToolTipTitleItem20.Text = "จัดการข้อมูลจุดก่อสร้าง - แก้ไขข้อมูล - เพิ่มงบประมาณ"
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        Me.btn_manage_home.SuperTip = SuperToolTip20
        Me.btn_manage_home.Text = "3. เพิ่มตัวบ้าน"
        '
        'btn_home_budget
        '
        Me.btn_home_budget.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_home_budget.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_home_budget.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_home_budget.Appearance.Hovered.Options.UseFont = True
        Me.btn_home_budget.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_home_budget.Appearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.btn_home_budget.Appearance.Normal.Options.UseFont = True
        Me.btn_home_budget.Appearance.Normal.Options.UseForeColor = True
        Me.btn_home_budget.ImageOptions.Image = My.Resources.Resources.inserttablerowsbelow_16x16
        Me.btn_home_budget.Name = "btn_home_budget"
        Me.btn_home_budget.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_home_budget.Text = "4. เพิ่มงบประมาณตัวบ้าน"
        '
        'group_menu_sale
        '
        Me.group_menu_sale.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_sale.Appearance.Hovered.ForeColor = System.Drawing.Color.Blue
        Me.group_menu_sale.Appearance.Hovered.Options.UseFont = True
        Me.group_menu_sale.Appearance.Hovered.Options.UseForeColor = True
        Me.group_menu_sale.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_sale.Appearance.Normal.Options.UseFont = True
        Me.group_menu_sale.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_Customer_interested, Me.btn_customer, Me.btn_menu_sale, Me.btn_reservation_list, Me.btn_purchase_agreement, Me.btn_bill_sale, Me.btn_cancale_bill, Me.btn_kpi_sale, Me.btn_imege_project})
        Me.group_menu_sale.ImageOptions.Image = My.Resources.Resources.Sale1_32
        Me.group_menu_sale.Name = "group_menu_sale"
        Me.group_menu_sale.Text = "5. ฝ่ายขาย"
        '
        'btn_Customer_interested
        '
        Me.btn_Customer_interested.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_Customer_interested.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_Customer_interested.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Customer_interested.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_Customer_interested.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_Customer_interested.Appearance.Hovered.Options.UseFont = True
        Me.btn_Customer_interested.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Customer_interested.Appearance.Normal.Options.UseFont = True
        Me.btn_Customer_interested.ImageOptions.Image = My.Resources.Resources.newgroup_16x16
        Me.btn_Customer_interested.Name = "btn_Customer_interested"
        Me.btn_Customer_interested.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        ToolTipTitleItem21.Text = "บันทึกผู้สนใจบ้าน - จ่ายงานแจ้งข้อมูลไปยัง พนง.ขาย"
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        Me.btn_Customer_interested.SuperTip = SuperToolTip21
        Me.btn_Customer_interested.Text = "1. รายชื่อผู้สนใจบ้าน"
        '
        'btn_customer
        '
        Me.btn_customer.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_customer.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_customer.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_customer.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_customer.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_customer.Appearance.Hovered.Options.UseFont = True
        Me.btn_customer.ImageOptions.Image = My.Resources.Resources.customer_16x16
        Me.btn_customer.Name = "btn_customer"
        Me.btn_customer.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_customer.Text = "2. ข้อมูลลูกค้า"
        '
        'btn_menu_sale
        '
        Me.btn_menu_sale.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_menu_sale.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_menu_sale.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_menu_sale.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_menu_sale.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_menu_sale.Appearance.Hovered.Options.UseFont = True
        Me.btn_menu_sale.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_menu_sale.Appearance.Normal.Options.UseFont = True
        Me.btn_menu_sale.ImageOptions.Image = My.Resources.Resources.iconsetboxes5_16x16
        Me.btn_menu_sale.Name = "btn_menu_sale"
        Me.btn_menu_sale.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        ToolTipTitleItem19.Text = "1. การจอง" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. สัญญาซื้อขาย" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. รับชำระประจำงวด" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4. ยกเลิกสัญญา" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5. บันทึกการขายบ้าน"
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        Me.btn_menu_sale.SuperTip = SuperToolTip19
        Me.btn_menu_sale.Text = "3. เมนูการขายบ้าน"
        '
        'btn_reservation_list
        '
        Me.btn_reservation_list.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_reservation_list.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_reservation_list.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_reservation_list.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_reservation_list.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_reservation_list.Appearance.Hovered.Options.UseFont = True
        Me.btn_reservation_list.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_reservation_list.Appearance.Normal.Options.UseFont = True
        Me.btn_reservation_list.ImageOptions.Image = My.Resources.Resources.boresume_16x16
        Me.btn_reservation_list.Name = "btn_reservation_list"
        Me.btn_reservation_list.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        ToolTipTitleItem10.Text = "รายการใบจอง - แก้ไขใบจอง - ลบ/ยกเลิกการจอง"
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        Me.btn_reservation_list.SuperTip = SuperToolTip10
        Me.btn_reservation_list.Text = "4. ใบจองบ้าน"
        '
        'btn_purchase_agreement
        '
        Me.btn_purchase_agreement.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_purchase_agreement.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_purchase_agreement.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_purchase_agreement.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_purchase_agreement.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_purchase_agreement.Appearance.Hovered.Options.UseFont = True
        Me.btn_purchase_agreement.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_purchase_agreement.Appearance.Normal.Options.UseFont = True
        Me.btn_purchase_agreement.ImageOptions.Image = My.Resources.Resources.edit_16x16
        Me.btn_purchase_agreement.Name = "btn_purchase_agreement"
        Me.btn_purchase_agreement.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_purchase_agreement.Text = "5. ใบสัญญาซื้อขาย"
        '
        'btn_bill_sale
        '
        Me.btn_bill_sale.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_bill_sale.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_bill_sale.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_bill_sale.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_bill_sale.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_bill_sale.Appearance.Hovered.Options.UseFont = True
        Me.btn_bill_sale.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_bill_sale.Appearance.Normal.Options.UseFont = True
        Me.btn_bill_sale.ImageOptions.Image = My.Resources.Resources.Sale1_20
        Me.btn_bill_sale.Name = "btn_bill_sale"
        Me.btn_bill_sale.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_bill_sale.Text = "6. ใบปิดการขายบ้าน"
        '
        'btn_cancale_bill
        '
        Me.btn_cancale_bill.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_cancale_bill.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_cancale_bill.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_cancale_bill.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_cancale_bill.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_cancale_bill.Appearance.Hovered.Options.UseFont = True
        Me.btn_cancale_bill.Appearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.btn_cancale_bill.Appearance.Normal.Options.UseForeColor = True
        Me.btn_cancale_bill.ImageOptions.Image = My.Resources.Resources.footer_16x16
        Me.btn_cancale_bill.Name = "btn_cancale_bill"
        Me.btn_cancale_bill.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        ToolTipTitleItem11.Text = "อนุมัติใบยกเลิกสัญญา"
        SuperToolTip11.Items.Add(ToolTipTitleItem11)
        Me.btn_cancale_bill.SuperTip = SuperToolTip11
        Me.btn_cancale_bill.Text = "7. ใบยกเลิกสัญญาซื้อขาย"
        '
        'btn_kpi_sale
        '
        Me.btn_kpi_sale.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_kpi_sale.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_kpi_sale.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_kpi_sale.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_kpi_sale.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_kpi_sale.Appearance.Hovered.Options.UseFont = True
        Me.btn_kpi_sale.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_kpi_sale.Appearance.Normal.Options.UseFont = True
        Me.btn_kpi_sale.ImageOptions.Image = My.Resources.Resources.stackedbar2_16x16
        Me.btn_kpi_sale.Name = "btn_kpi_sale"
        Me.btn_kpi_sale.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_kpi_sale.Text = "8. KPI ฝ่ายขาย"
        '
        'btn_imege_project
        '
        Me.btn_imege_project.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_imege_project.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_imege_project.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_imege_project.Appearance.Hovered.Options.UseFont = True
        Me.btn_imege_project.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_imege_project.Appearance.Normal.Options.UseFont = True
        Me.btn_imege_project.ImageOptions.Image = My.Resources.Resources.importimage_16x161
        Me.btn_imege_project.Name = "btn_imege_project"
        Me.btn_imege_project.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_imege_project.Text = "9. เก็บภาพ/วีดีโอ/ลิงค์"
        Me.btn_imege_project.VisibleInFooter = False
        '
        'group_menu_service
        '
        Me.group_menu_service.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_service.Appearance.Hovered.Options.UseFont = True
        Me.group_menu_service.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_menu_service, Me.btn_bill_inform, Me.btn_service_claim})
        Me.group_menu_service.ImageOptions.Image = My.Resources.Resources.ide_32x32
        Me.group_menu_service.Name = "group_menu_service"
        Me.group_menu_service.Text = "6. ฝ่ายเซอร์วิส"
        '
        'btn_menu_service
        '
        Me.btn_menu_service.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_menu_service.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_menu_service.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_menu_service.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_menu_service.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_menu_service.Appearance.Hovered.Options.UseFont = True
        Me.btn_menu_service.ImageOptions.Image = My.Resources.Resources.iconsetboxes5_16x16
        Me.btn_menu_service.Name = "btn_menu_service"
        Me.btn_menu_service.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_menu_service.Text = "1. ออกใบแจ้งซ่อม"
        '
        'btn_bill_inform
        '
        Me.btn_bill_inform.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_bill_inform.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_bill_inform.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_bill_inform.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_bill_inform.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_bill_inform.Appearance.Hovered.Options.UseFont = True
        Me.btn_bill_inform.ImageOptions.Image = My.Resources.Resources.ide_16x161
        Me.btn_bill_inform.Name = "btn_bill_inform"
        Me.btn_bill_inform.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_bill_inform.Text = "2. ใบแจ้งซ่อม"
        '
        'btn_service_claim
        '
        Me.btn_service_claim.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_service_claim.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_service_claim.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_service_claim.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_service_claim.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_service_claim.Appearance.Hovered.Options.UseFont = True
        Me.btn_service_claim.ImageOptions.Image = My.Resources.Resources.withtextwrapping_topright_16x16
        Me.btn_service_claim.Name = "btn_service_claim"
        Me.btn_service_claim.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_service_claim.Text = "3. ใบเคลมค่าซ่อม"
        '
        'group_menu_hr
        '
        Me.group_menu_hr.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_hr.Appearance.Hovered.Options.UseFont = True
        Me.group_menu_hr.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.Btn_imformation, Me.Btn_EM_data, Me.Btn_Query_em, Me.Btn_salary_em, Me.Btn_contac_list, Me.Btn_meeting, Me.btn_carlandar_horiday, Me.btn_approve_horiday, Me.Btn_salary_detail})
        Me.group_menu_hr.ImageOptions.Image = My.Resources.Resources.boposition2_32x32
        Me.group_menu_hr.Name = "group_menu_hr"
        Me.group_menu_hr.Text = "7. ฝ่ายบุคคล"
        '
        'Btn_imformation
        '
        Me.Btn_imformation.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.Btn_imformation.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.Btn_imformation.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_imformation.Appearance.Hovered.Options.UseBackColor = True
        Me.Btn_imformation.Appearance.Hovered.Options.UseBorderColor = True
        Me.Btn_imformation.Appearance.Hovered.Options.UseFont = True
        Me.Btn_imformation.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_imformation.Appearance.Normal.Options.UseFont = True
        Me.Btn_imformation.ImageOptions.Image = My.Resources.Resources.printdialog_16x16
        Me.Btn_imformation.Name = "Btn_imformation"
        Me.Btn_imformation.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Btn_imformation.Text = "1. ข้อมูลทั่วไป"
        '
        'Btn_EM_data
        '
        Me.Btn_EM_data.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.Btn_EM_data.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.Btn_EM_data.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_EM_data.Appearance.Hovered.Options.UseBackColor = True
        Me.Btn_EM_data.Appearance.Hovered.Options.UseBorderColor = True
        Me.Btn_EM_data.Appearance.Hovered.Options.UseFont = True
        Me.Btn_EM_data.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_EM_data.Appearance.Normal.ForeColor = System.Drawing.Color.Blue
        Me.Btn_EM_data.Appearance.Normal.Options.UseFont = True
        Me.Btn_EM_data.Appearance.Normal.Options.UseForeColor = True
        Me.Btn_EM_data.ImageOptions.Image = My.Resources.Resources.bocustomer_16x16
        Me.Btn_EM_data.Name = "Btn_EM_data"
        Me.Btn_EM_data.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Btn_EM_data.Text = "2. รายชื่อพนักงาน"
        '
        'Btn_Query_em
        '
        Me.Btn_Query_em.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.Btn_Query_em.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.Btn_Query_em.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Query_em.Appearance.Hovered.Options.UseBackColor = True
        Me.Btn_Query_em.Appearance.Hovered.Options.UseBorderColor = True
        Me.Btn_Query_em.Appearance.Hovered.Options.UseFont = True
        Me.Btn_Query_em.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Query_em.Appearance.Normal.Options.UseFont = True
        Me.Btn_Query_em.ImageOptions.Image = My.Resources.Resources.botask_16x16
        Me.Btn_Query_em.Name = "Btn_Query_em"
        Me.Btn_Query_em.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Btn_Query_em.Text = "3. การประเมินพนักงาน"
        '
        'Btn_salary_em
        '
        Me.Btn_salary_em.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.Btn_salary_em.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.Btn_salary_em.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_salary_em.Appearance.Hovered.Options.UseBackColor = True
        Me.Btn_salary_em.Appearance.Hovered.Options.UseBorderColor = True
        Me.Btn_salary_em.Appearance.Hovered.Options.UseFont = True
        Me.Btn_salary_em.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_salary_em.Appearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.Btn_salary_em.Appearance.Normal.Options.UseFont = True
        Me.Btn_salary_em.Appearance.Normal.Options.UseForeColor = True
        Me.Btn_salary_em.ImageOptions.Image = My.Resources.Resources.currency_16x16
        Me.Btn_salary_em.Name = "Btn_salary_em"
        Me.Btn_salary_em.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Btn_salary_em.Text = "4. บัญชีจ่ายเงินเดือน"
        '
        'Btn_contac_list
        '
        Me.Btn_contac_list.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.Btn_contac_list.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.Btn_contac_list.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_contac_list.Appearance.Hovered.ForeColor = System.Drawing.Color.Blue
        Me.Btn_contac_list.Appearance.Hovered.Options.UseBackColor = True
        Me.Btn_contac_list.Appearance.Hovered.Options.UseBorderColor = True
        Me.Btn_contac_list.Appearance.Hovered.Options.UseFont = True
        Me.Btn_contac_list.Appearance.Hovered.Options.UseForeColor = True
        Me.Btn_contac_list.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_contac_list.Appearance.Normal.Options.UseFont = True
        Me.Btn_contac_list.ImageOptions.Image = My.Resources.Resources.editcontact_16x16
        Me.Btn_contac_list.Name = "Btn_contac_list"
        Me.Btn_contac_list.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Btn_contac_list.Text = "5. ข้อมูลการติดต่อ"
        '
        'Btn_meeting
        '
        Me.Btn_meeting.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.Btn_meeting.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.Btn_meeting.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_meeting.Appearance.Hovered.Options.UseBackColor = True
        Me.Btn_meeting.Appearance.Hovered.Options.UseBorderColor = True
        Me.Btn_meeting.Appearance.Hovered.Options.UseFont = True
        Me.Btn_meeting.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_meeting.Appearance.Normal.Options.UseFont = True
        Me.Btn_meeting.ImageOptions.Image = My.Resources.Resources.usergroup_16x16
        Me.Btn_meeting.Name = "Btn_meeting"
        Me.Btn_meeting.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Btn_meeting.Text = "6. บันทึกการประชุม"
        '
        'btn_carlandar_horiday
        '
        Me.btn_carlandar_horiday.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_carlandar_horiday.Appearance.Hovered.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_carlandar_horiday.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_carlandar_horiday.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_carlandar_horiday.Appearance.Hovered.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btn_carlandar_horiday.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_carlandar_horiday.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_carlandar_horiday.Appearance.Hovered.Options.UseFont = True
        Me.btn_carlandar_horiday.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_carlandar_horiday.Appearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.btn_carlandar_horiday.Appearance.Normal.Options.UseFont = True
        Me.btn_carlandar_horiday.Appearance.Normal.Options.UseForeColor = True
        Me.btn_carlandar_horiday.ImageOptions.Image = My.Resources.Resources.switchtimescalesto_16x16
        Me.btn_carlandar_horiday.Name = "btn_carlandar_horiday"
        Me.btn_carlandar_horiday.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_carlandar_horiday.Text = "7. ปฎิทินวันลาหยุด"
        '
        'btn_approve_horiday
        '
        Me.btn_approve_horiday.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_approve_horiday.Appearance.Hovered.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_approve_horiday.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_approve_horiday.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_approve_horiday.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_approve_horiday.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_approve_horiday.Appearance.Hovered.Options.UseFont = True
        Me.btn_approve_horiday.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_approve_horiday.Appearance.Normal.ForeColor = System.Drawing.Color.Blue
        Me.btn_approve_horiday.Appearance.Normal.Options.UseFont = True
        Me.btn_approve_horiday.Appearance.Normal.Options.UseForeColor = True
        Me.btn_approve_horiday.ImageOptions.Image = My.Resources.Resources.checkbox2_16x16
        Me.btn_approve_horiday.Name = "btn_approve_horiday"
        Me.btn_approve_horiday.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_approve_horiday.Text = "8. อนุมัติวันลาหยุด"
        '
        'Btn_salary_detail
        '
        Me.Btn_salary_detail.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.Btn_salary_detail.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.Btn_salary_detail.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_salary_detail.Appearance.Hovered.Options.UseBackColor = True
        Me.Btn_salary_detail.Appearance.Hovered.Options.UseBorderColor = True
        Me.Btn_salary_detail.Appearance.Hovered.Options.UseFont = True
        Me.Btn_salary_detail.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_salary_detail.Appearance.Normal.Options.UseFont = True
        Me.Btn_salary_detail.ImageOptions.Image = My.Resources.Resources.groupbydate_16x16
        Me.Btn_salary_detail.Name = "Btn_salary_detail"
        Me.Btn_salary_detail.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Btn_salary_detail.Text = "xxxx"
        Me.Btn_salary_detail.Visible = False
        '
        'group_menu_paln
        '
        Me.group_menu_paln.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_paln.Appearance.Hovered.Options.UseFont = True
        Me.group_menu_paln.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElement30, Me.AccordionControlElement31, Me.btn_Traget_main})
        Me.group_menu_paln.Expanded = True
        Me.group_menu_paln.ImageOptions.Image = My.Resources.Resources.today_32x32
        Me.group_menu_paln.Name = "group_menu_paln"
        Me.group_menu_paln.Text = "8. แผนงานประจำวัน"
        '
        'AccordionControlElement30
        '
        Me.AccordionControlElement30.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.AccordionControlElement30.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.AccordionControlElement30.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccordionControlElement30.Appearance.Hovered.Options.UseBackColor = True
        Me.AccordionControlElement30.Appearance.Hovered.Options.UseBorderColor = True
        Me.AccordionControlElement30.Appearance.Hovered.Options.UseFont = True
        Me.AccordionControlElement30.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccordionControlElement30.Appearance.Normal.Options.UseFont = True
        Me.AccordionControlElement30.ImageOptions.Image = My.Resources.Resources.groupbynone_16x16
        Me.AccordionControlElement30.Name = "AccordionControlElement30"
        Me.AccordionControlElement30.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElement30.Text = "1. แผนงานประจำวัน"
        '
        'AccordionControlElement31
        '
        Me.AccordionControlElement31.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.AccordionControlElement31.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.AccordionControlElement31.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccordionControlElement31.Appearance.Hovered.Options.UseBackColor = True
        Me.AccordionControlElement31.Appearance.Hovered.Options.UseBorderColor = True
        Me.AccordionControlElement31.Appearance.Hovered.Options.UseFont = True
        Me.AccordionControlElement31.ImageOptions.Image = My.Resources.Resources.horizontalgridlinesmajor_16x16
        Me.AccordionControlElement31.Name = "AccordionControlElement31"
        Me.AccordionControlElement31.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElement31.Text = "2. ติดตามแผนงาน"
        '
        'btn_Traget_main
        '
        Me.btn_Traget_main.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_Traget_main.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_Traget_main.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Traget_main.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_Traget_main.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_Traget_main.Appearance.Hovered.Options.UseFont = True
        Me.btn_Traget_main.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Traget_main.Appearance.Normal.Options.UseFont = True
        Me.btn_Traget_main.ImageOptions.Image = My.Resources.Resources.switchtimescalesto_16x162
        Me.btn_Traget_main.Name = "btn_Traget_main"
        Me.btn_Traget_main.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_Traget_main.Text = "3. แผนงาน OKR KPI"
        '
        'group_menu_loan_contract
        '
        Me.group_menu_loan_contract.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_loan_contract.Appearance.Hovered.Options.UseFont = True
        Me.group_menu_loan_contract.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_loan})
        Me.group_menu_loan_contract.ImageOptions.Image = My.Resources.Resources.richeditbookmark_32x32
        Me.group_menu_loan_contract.Name = "group_menu_loan_contract"
        Me.group_menu_loan_contract.Text = "9. ฝ่ายสินเชื่อ"
        '
        'btn_loan
        '
        Me.btn_loan.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_loan.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.btn_loan.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_loan.Appearance.Hovered.ForeColor = System.Drawing.Color.Blue
        Me.btn_loan.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_loan.Appearance.Hovered.Options.UseBorderColor = True
        Me.btn_loan.Appearance.Hovered.Options.UseFont = True
        Me.btn_loan.Appearance.Hovered.Options.UseForeColor = True
        Me.btn_loan.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_loan.Appearance.Normal.ForeColor = System.Drawing.Color.Blue
        Me.btn_loan.Appearance.Normal.Options.UseFont = True
        Me.btn_loan.Appearance.Normal.Options.UseForeColor = True
        Me.btn_loan.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_loan_payment, Me.btn_loan_contract, Me.btn_loan_creditor, Me.btn_Loan_type, Me.AccordionControlElement6})
        Me.btn_loan.Expanded = True
        Me.btn_loan.ImageOptions.Image = My.Resources.Resources.richeditbookmark_16x16
        Me.btn_loan.Name = "btn_loan"
        Me.btn_loan.Text = "1. การกู้ยืม"
        '
        'btn_loan_payment
        '
        Me.btn_loan_payment.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_loan_payment.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_loan_payment.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_loan_payment.Appearance.Hovered.Options.UseFont = True
        Me.btn_loan_payment.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_loan_payment.Appearance.Normal.ForeColor = System.Drawing.Color.Green
        Me.btn_loan_payment.Appearance.Normal.Options.UseFont = True
        Me.btn_loan_payment.Appearance.Normal.Options.UseForeColor = True
        Me.btn_loan_payment.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_loan_payment.Name = "btn_loan_payment"
        Me.btn_loan_payment.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_loan_payment.Text = "ชำระเงินกู้"
        '
        'btn_loan_contract
        '
        Me.btn_loan_contract.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_loan_contract.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_loan_contract.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_loan_contract.Appearance.Hovered.Options.UseFont = True
        Me.btn_loan_contract.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_loan_contract.Appearance.Normal.ForeColor = System.Drawing.Color.Blue
        Me.btn_loan_contract.Appearance.Normal.Options.UseFont = True
        Me.btn_loan_contract.Appearance.Normal.Options.UseForeColor = True
        Me.btn_loan_contract.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_loan_contract.Name = "btn_loan_contract"
        Me.btn_loan_contract.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_loan_contract.Text = "สัญญากู้ยืม"
        '
        'btn_loan_creditor
        '
        Me.btn_loan_creditor.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_loan_creditor.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_loan_creditor.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_loan_creditor.Appearance.Hovered.Options.UseFont = True
        Me.btn_loan_creditor.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_loan_creditor.Appearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.btn_loan_creditor.Appearance.Normal.Options.UseFont = True
        Me.btn_loan_creditor.Appearance.Normal.Options.UseForeColor = True
        Me.btn_loan_creditor.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_loan_creditor.Name = "btn_loan_creditor"
        Me.btn_loan_creditor.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_loan_creditor.Text = "ข้อมูลเจ้าหนี้"
        '
        'btn_Loan_type
        '
        Me.btn_Loan_type.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_Loan_type.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Loan_type.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_Loan_type.Appearance.Hovered.Options.UseFont = True
        Me.btn_Loan_type.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Loan_type.Appearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.btn_Loan_type.Appearance.Normal.Options.UseFont = True
        Me.btn_Loan_type.Appearance.Normal.Options.UseForeColor = True
        Me.btn_Loan_type.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.btn_Loan_type.Name = "btn_Loan_type"
        Me.btn_Loan_type.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_Loan_type.Text = "ประเภทการกู้"
        '
        'AccordionControlElement6
        '
        Me.AccordionControlElement6.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.AccordionControlElement6.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccordionControlElement6.Appearance.Hovered.Options.UseBackColor = True
        Me.AccordionControlElement6.Appearance.Hovered.Options.UseFont = True
        Me.AccordionControlElement6.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccordionControlElement6.Appearance.Normal.Options.UseFont = True
        Me.AccordionControlElement6.ImageOptions.Image = My.Resources.Resources.forward_16x16
        Me.AccordionControlElement6.Name = "AccordionControlElement6"
        Me.AccordionControlElement6.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElement6.Text = "Element6"
        Me.AccordionControlElement6.Visible = False
        '
        'group_menu_report
        '
        Me.group_menu_report.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_report.Appearance.Hovered.ForeColor = System.Drawing.Color.Blue
        Me.group_menu_report.Appearance.Hovered.Options.UseFont = True
        Me.group_menu_report.Appearance.Hovered.Options.UseForeColor = True
        Me.group_menu_report.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_report.Appearance.Normal.Options.UseFont = True
        Me.group_menu_report.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.Btn_Home_Profit, Me.Btn_Project_Profit})
        Me.group_menu_report.ImageOptions.Image = My.Resources.Resources.pageorientation_32x32
        Me.group_menu_report.Name = "group_menu_report"
        Me.group_menu_report.Text = "10. แสดงรายงาน"
        '
        'Btn_Home_Profit
        '
        Me.Btn_Home_Profit.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.Btn_Home_Profit.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.Btn_Home_Profit.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Home_Profit.Appearance.Hovered.Options.UseBackColor = True
        Me.Btn_Home_Profit.Appearance.Hovered.Options.UseBorderColor = True
        Me.Btn_Home_Profit.Appearance.Hovered.Options.UseFont = True
        Me.Btn_Home_Profit.ImageOptions.Image = My.Resources.Resources.gradientpurpledatabar_16x16
        Me.Btn_Home_Profit.Name = "Btn_Home_Profit"
        Me.Btn_Home_Profit.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Btn_Home_Profit.Text = "1. ผลกำไร-ตัวบ้าน"
        '
        'Btn_Project_Profit
        '
        Me.Btn_Project_Profit.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.Btn_Project_Profit.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.Btn_Project_Profit.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Project_Profit.Appearance.Hovered.Options.UseBackColor = True
        Me.Btn_Project_Profit.Appearance.Hovered.Options.UseBorderColor = True
        Me.Btn_Project_Profit.Appearance.Hovered.Options.UseFont = True
        Me.Btn_Project_Profit.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Project_Profit.Appearance.Normal.Options.UseFont = True
        Me.Btn_Project_Profit.ImageOptions.Image = My.Resources.Resources.gradientlightbluedatabar_16x16
        Me.Btn_Project_Profit.Name = "Btn_Project_Profit"
        Me.Btn_Project_Profit.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Btn_Project_Profit.Text = "2. ผลกำไร-โครงการ"
        '
        'group_menu_config
        '
        Me.group_menu_config.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_config.Appearance.Hovered.ForeColor = System.Drawing.Color.Blue
        Me.group_menu_config.Appearance.Hovered.Options.UseFont = True
        Me.group_menu_config.Appearance.Hovered.Options.UseForeColor = True
        Me.group_menu_config.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_config.Appearance.Normal.Options.UseFont = True
        Me.group_menu_config.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.Btn_ConnectDatabase, Me.Btn_UserLogin, Me.Btn_OpenShop, Me.Btn_ProgramSetting})
        Me.group_menu_config.ImageOptions.Image = CType(resources.GetObject("group_menu_config.ImageOptions.Image"), System.Drawing.Image)
        Me.group_menu_config.Name = "group_menu_config"
        Me.group_menu_config.Text = "11. ตั้งค่าโปรแกรม"
        '
        'Btn_ConnectDatabase
        '
        Me.Btn_ConnectDatabase.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.Btn_ConnectDatabase.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.Btn_ConnectDatabase.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ConnectDatabase.Appearance.Hovered.Options.UseBackColor = True
        Me.Btn_ConnectDatabase.Appearance.Hovered.Options.UseBorderColor = True
        Me.Btn_ConnectDatabase.Appearance.Hovered.Options.UseFont = True
        Me.Btn_ConnectDatabase.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ConnectDatabase.Appearance.Normal.Options.UseFont = True
        Me.Btn_ConnectDatabase.ImageOptions.Image = My.Resources.Resources.editdatasource_16x16
        Me.Btn_ConnectDatabase.Name = "Btn_ConnectDatabase"
        Me.Btn_ConnectDatabase.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Btn_ConnectDatabase.Text = "1. เชื่อมต่อฐานข้อมูล"
        '
        'Btn_UserLogin
        '
        Me.Btn_UserLogin.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.Btn_UserLogin.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.Btn_UserLogin.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_UserLogin.Appearance.Hovered.Options.UseBackColor = True
        Me.Btn_UserLogin.Appearance.Hovered.Options.UseBorderColor = True
        Me.Btn_UserLogin.Appearance.Hovered.Options.UseFont = True
        Me.Btn_UserLogin.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_UserLogin.Appearance.Normal.Options.UseFont = True
        Me.Btn_UserLogin.ImageOptions.Image = My.Resources.Resources.female_16x16
        Me.Btn_UserLogin.Name = "Btn_UserLogin"
        Me.Btn_UserLogin.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Btn_UserLogin.Text = "2. จัดการยูเชอร์ใช้งาน"
        '
        'Btn_OpenShop
        '
        Me.Btn_OpenShop.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.Btn_OpenShop.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.Btn_OpenShop.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_OpenShop.Appearance.Hovered.Options.UseBackColor = True
        Me.Btn_OpenShop.Appearance.Hovered.Options.UseBorderColor = True
        Me.Btn_OpenShop.Appearance.Hovered.Options.UseFont = True
        Me.Btn_OpenShop.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_OpenShop.Appearance.Normal.Options.UseFont = True
        Me.Btn_OpenShop.ImageOptions.Image = My.Resources.Resources.home_16x161
        Me.Btn_OpenShop.Name = "Btn_OpenShop"
        Me.Btn_OpenShop.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Btn_OpenShop.Text = "3. จักการข้อมูลหน้าร้าน"
        '
        'Btn_ProgramSetting
        '
        Me.Btn_ProgramSetting.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.Btn_ProgramSetting.Appearance.Hovered.BorderColor = System.Drawing.Color.White
        Me.Btn_ProgramSetting.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ProgramSetting.Appearance.Hovered.Options.UseBackColor = True
        Me.Btn_ProgramSetting.Appearance.Hovered.Options.UseBorderColor = True
        Me.Btn_ProgramSetting.Appearance.Hovered.Options.UseFont = True
        Me.Btn_ProgramSetting.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ProgramSetting.Appearance.Normal.Options.UseFont = True
        Me.Btn_ProgramSetting.ImageOptions.Image = My.Resources.Resources.technology_16x16
        Me.Btn_ProgramSetting.Name = "Btn_ProgramSetting"
        Me.Btn_ProgramSetting.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.Btn_ProgramSetting.Text = "4. ตั้งค่าโปรแกรม"
        '
        'group_menu_help
        '
        Me.group_menu_help.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_help.Appearance.Hovered.ForeColor = System.Drawing.Color.Blue
        Me.group_menu_help.Appearance.Hovered.Options.UseFont = True
        Me.group_menu_help.Appearance.Hovered.Options.UseForeColor = True
        Me.group_menu_help.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group_menu_help.Appearance.Normal.Options.UseFont = True
        Me.group_menu_help.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btn_youtube, Me.btn_open_help_menu, Me.btn_register_program})
        Me.group_menu_help.ImageOptions.Image = CType(resources.GetObject("group_menu_help.ImageOptions.Image"), System.Drawing.Image)
        Me.group_menu_help.Name = "group_menu_help"
        Me.group_menu_help.Text = "12. การใช้งาน"
        '
        'btn_youtube
        '
        Me.btn_youtube.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_youtube.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_youtube.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_youtube.Appearance.Hovered.Options.UseFont = True
        Me.btn_youtube.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_youtube.Appearance.Normal.Options.UseFont = True
        Me.btn_youtube.ImageOptions.Image = My.Resources.Resources.youtube_16x16
        Me.btn_youtube.Name = "btn_youtube"
        Me.btn_youtube.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_youtube.Text = "1. วีดีโอyoutube"
        '
        'btn_open_help_menu
        '
        Me.btn_open_help_menu.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_open_help_menu.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_open_help_menu.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_open_help_menu.Appearance.Hovered.Options.UseFont = True
        Me.btn_open_help_menu.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_open_help_menu.Appearance.Normal.Options.UseFont = True
        Me.btn_open_help_menu.ImageOptions.Image = My.Resources.Resources.index_16x16
        Me.btn_open_help_menu.Name = "btn_open_help_menu"
        Me.btn_open_help_menu.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_open_help_menu.Text = "2. การใช้งานโปรแกรม"
        '
        'btn_register_program
        '
        Me.btn_register_program.Appearance.Hovered.BackColor = System.Drawing.Color.Orange
        Me.btn_register_program.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_register_program.Appearance.Hovered.Options.UseBackColor = True
        Me.btn_register_program.Appearance.Hovered.Options.UseFont = True
        Me.btn_register_program.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_register_program.Appearance.Normal.Options.UseFont = True
        Me.btn_register_program.Enabled = False
        Me.btn_register_program.ImageOptions.Image = My.Resources.Resources.editrangepermission_16x16
        Me.btn_register_program.Name = "btn_register_program"
        Me.btn_register_program.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btn_register_program.Text = "3. ลงทะเบียนใช้งานโปรแกรม"
        '
        'AccordionControlElement10
        '
        Me.AccordionControlElement10.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccordionControlElement10.Appearance.Hovered.Options.UseFont = True
        Me.AccordionControlElement10.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccordionControlElement10.Appearance.Normal.Options.UseFont = True
        Me.AccordionControlElement10.Name = "AccordionControlElement10"
        Me.AccordionControlElement10.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElement10.Text = "1. อกกใบชำระเงินสด"
        '
        'AccordionControlElement13
        '
        Me.AccordionControlElement13.Appearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccordionControlElement13.Appearance.Hovered.Options.UseFont = True
        Me.AccordionControlElement13.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccordionControlElement13.Appearance.Normal.Options.UseFont = True
        Me.AccordionControlElement13.Name = "AccordionControlElement13"
        Me.AccordionControlElement13.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.AccordionControlElement13.Text = "4. xxx"
        '
        'AccordionControlElement7
        '
        Me.AccordionControlElement7.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElement13})
        Me.AccordionControlElement7.Expanded = True
        Me.AccordionControlElement7.Name = "AccordionControlElement7"
        Me.AccordionControlElement7.Text = "Element7"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Location = New System.Drawing.Point(243, 57)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 615)
        Me.SplitterControl1.TabIndex = 19
        Me.SplitterControl1.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_job_interview, Me.Btn_regulation, Me.Btn_Organization})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(235, 118)
        '
        'Btn_job_interview
        '
        Me.Btn_job_interview.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_job_inter_ad, Me.Btn_job_inter_print})
        Me.Btn_job_interview.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_job_interview.ForeColor = System.Drawing.Color.Blue
        Me.Btn_job_interview.Image = My.Resources.Resources.employees_32x32
        Me.Btn_job_interview.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_job_interview.Name = "Btn_job_interview"
        Me.Btn_job_interview.Size = New System.Drawing.Size(234, 38)
        Me.Btn_job_interview.Text = "1. หัวข้อสัมภาษณ์งาน"
        '
        'Btn_job_inter_ad
        '
        Me.Btn_job_inter_ad.ForeColor = System.Drawing.Color.Blue
        Me.Btn_job_inter_ad.Image = My.Resources.Resources.export_32x32
        Me.Btn_job_inter_ad.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_job_inter_ad.Name = "Btn_job_inter_ad"
        Me.Btn_job_inter_ad.Size = New System.Drawing.Size(192, 38)
        Me.Btn_job_inter_ad.Text = "1.1 บันทึกข้อมูล"
        '
        'Btn_job_inter_print
        '
        Me.Btn_job_inter_print.ForeColor = System.Drawing.Color.Blue
        Me.Btn_job_inter_print.Image = My.Resources.Resources.print_32x32
        Me.Btn_job_inter_print.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_job_inter_print.Name = "Btn_job_inter_print"
        Me.Btn_job_inter_print.Size = New System.Drawing.Size(192, 38)
        Me.Btn_job_inter_print.Text = "1.2 พิมพ์ข้อมูล"
        '
        'Btn_regulation
        '
        Me.Btn_regulation.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_regu_ad, Me.Btn_regu_print})
        Me.Btn_regulation.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_regulation.ForeColor = System.Drawing.Color.Blue
        Me.Btn_regulation.Image = My.Resources.Resources.employees_32x32
        Me.Btn_regulation.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_regulation.Name = "Btn_regulation"
        Me.Btn_regulation.Size = New System.Drawing.Size(234, 38)
        Me.Btn_regulation.Text = "3. กฎระเบียบของบริษัท"
        '
        'Btn_regu_ad
        '
        Me.Btn_regu_ad.ForeColor = System.Drawing.Color.Blue
        Me.Btn_regu_ad.Image = My.Resources.Resources.export_32x32
        Me.Btn_regu_ad.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_regu_ad.Name = "Btn_regu_ad"
        Me.Btn_regu_ad.Size = New System.Drawing.Size(192, 38)
        Me.Btn_regu_ad.Text = "3.1 บันทึกข้อมูล"
        '
        'Btn_regu_print
        '
        Me.Btn_regu_print.ForeColor = System.Drawing.Color.Blue
        Me.Btn_regu_print.Image = My.Resources.Resources.print_32x32
        Me.Btn_regu_print.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_regu_print.Name = "Btn_regu_print"
        Me.Btn_regu_print.Size = New System.Drawing.Size(192, 38)
        Me.Btn_regu_print.Text = "3.2 พิมพ์ข้อมูล"
        '
        'Btn_Organization
        '
        Me.Btn_Organization.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Organization.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Organization.Image = My.Resources.Resources.documentmap_32x32
        Me.Btn_Organization.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Organization.Name = "Btn_Organization"
        Me.Btn_Organization.Size = New System.Drawing.Size(234, 38)
        Me.Btn_Organization.Text = "5. แผนผังองค์กร"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_meeting_save, Me.Btn_update_status})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(213, 80)
        '
        'Btn_meeting_save
        '
        Me.Btn_meeting_save.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_meeting_save.ForeColor = System.Drawing.Color.Blue
        Me.Btn_meeting_save.Image = My.Resources.Resources.usergroup_16x16
        Me.Btn_meeting_save.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_meeting_save.Name = "Btn_meeting_save"
        Me.Btn_meeting_save.Size = New System.Drawing.Size(212, 38)
        Me.Btn_meeting_save.Text = "1. บันทึกการประชุม"
        '
        'Btn_update_status
        '
        Me.Btn_update_status.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_update_status.ForeColor = System.Drawing.Color.Blue
        Me.Btn_update_status.Image = My.Resources.Resources.next_32x32
        Me.Btn_update_status.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_update_status.Name = "Btn_update_status"
        Me.Btn_update_status.Size = New System.Drawing.Size(212, 38)
        Me.Btn_update_status.Text = "2. สถานะการประชุม"
        '
        'ContextMenuStrip4_kpi_sale
        '
        Me.ContextMenuStrip4_kpi_sale.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_kpi_sale_open, Me.btn_check_count_follo, Me.btn_kpi_sale_target})
        Me.ContextMenuStrip4_kpi_sale.Name = "ContextMenuStrip4_kpi_sale"
        Me.ContextMenuStrip4_kpi_sale.Size = New System.Drawing.Size(266, 118)
        '
        'btn_kpi_sale_open
        '
        Me.btn_kpi_sale_open.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_kpi_sale_open.ForeColor = System.Drawing.Color.Blue
        Me.btn_kpi_sale_open.Image = My.Resources.Resources.stackedbar2_32x32
        Me.btn_kpi_sale_open.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_kpi_sale_open.Name = "btn_kpi_sale_open"
        Me.btn_kpi_sale_open.Size = New System.Drawing.Size(265, 38)
        Me.btn_kpi_sale_open.Text = "1. KPI ฝ่ายขาย"
        '
        'btn_check_count_follo
        '
        Me.btn_check_count_follo.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_check_count_follo.ForeColor = System.Drawing.Color.Blue
        Me.btn_check_count_follo.Image = My.Resources.Resources.newgroup_32x32
        Me.btn_check_count_follo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_check_count_follo.Name = "btn_check_count_follo"
        Me.btn_check_count_follo.Size = New System.Drawing.Size(265, 38)
        Me.btn_check_count_follo.Text = "2. ตรวจเช็คการติดตามรายวัน"
        '
        'btn_kpi_sale_target
        '
        Me.btn_kpi_sale_target.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_kpi_sale_target.ForeColor = System.Drawing.Color.Red
        Me.btn_kpi_sale_target.Image = My.Resources.Resources.chartyaxissettings2_32x32
        Me.btn_kpi_sale_target.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_kpi_sale_target.Name = "btn_kpi_sale_target"
        Me.btn_kpi_sale_target.Size = New System.Drawing.Size(265, 38)
        Me.btn_kpi_sale_target.Text = "3. ตั้งค่าเป้าหมาย"
        '
        'ContextMenuStrip5_contac
        '
        Me.ContextMenuStrip5_contac.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_contac_group, Me.btn_contac_ad, Me.btn_calcu_contac})
        Me.ContextMenuStrip5_contac.Name = "ContextMenuStrip4_kpi_sale"
        Me.ContextMenuStrip5_contac.Size = New System.Drawing.Size(220, 118)
        '
        'btn_contac_group
        '
        Me.btn_contac_group.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_contac_group.Image = My.Resources.Resources.projectfile_32x32
        Me.btn_contac_group.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_contac_group.Name = "btn_contac_group"
        Me.btn_contac_group.Size = New System.Drawing.Size(219, 38)
        Me.btn_contac_group.Text = "1. กลุ่มหรือหมวดหมู่"
        '
        'btn_contac_ad
        '
        Me.btn_contac_ad.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_contac_ad.ForeColor = System.Drawing.Color.Blue
        Me.btn_contac_ad.Image = My.Resources.Resources.editcontact_32x32
        Me.btn_contac_ad.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_contac_ad.Name = "btn_contac_ad"
        Me.btn_contac_ad.Size = New System.Drawing.Size(219, 38)
        Me.btn_contac_ad.Text = "2. บันทึกข้อมูลติดต่อ"
        '
        'btn_calcu_contac
        '
        Me.btn_calcu_contac.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_query_default, Me.btn_bil_calculat_contac})
        Me.btn_calcu_contac.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_calcu_contac.ForeColor = System.Drawing.Color.Blue
        Me.btn_calcu_contac.Image = My.Resources.Resources.checkbuttons_32x32
        Me.btn_calcu_contac.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_calcu_contac.Name = "btn_calcu_contac"
        Me.btn_calcu_contac.Size = New System.Drawing.Size(219, 38)
        Me.btn_calcu_contac.Text = "3. ประเมินผู้ติดต่อ"
        '
        'btn_query_default
        '
        Me.btn_query_default.Image = My.Resources.Resources.bofileattachment_32x32
        Me.btn_query_default.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_query_default.Name = "btn_query_default"
        Me.btn_query_default.Size = New System.Drawing.Size(224, 38)
        Me.btn_query_default.Text = "3.1 รายการประเมิน"
        '
        'btn_bil_calculat_contac
        '
        Me.btn_bil_calculat_contac.ForeColor = System.Drawing.Color.Blue
        Me.btn_bil_calculat_contac.Image = My.Resources.Resources.checkbuttons_32x32
        Me.btn_bil_calculat_contac.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_bil_calculat_contac.Name = "btn_bil_calculat_contac"
        Me.btn_bil_calculat_contac.Size = New System.Drawing.Size(224, 38)
        Me.btn_bil_calculat_contac.Text = "3.2 ใบประเมินผู้ติดต่อ"
        '
        'ContextMenuStrip6_Traget
        '
        Me.ContextMenuStrip6_Traget.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_target_group, Me.btn_Traget_check})
        Me.ContextMenuStrip6_Traget.Name = "ContextMenuStrip4_kpi_sale"
        Me.ContextMenuStrip6_Traget.Size = New System.Drawing.Size(266, 80)
        '
        'btn_target_group
        '
        Me.btn_target_group.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_target_group.Image = My.Resources.Resources.next_32x32
        Me.btn_target_group.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_target_group.Name = "btn_target_group"
        Me.btn_target_group.Size = New System.Drawing.Size(265, 38)
        Me.btn_target_group.Text = "1. หมวดแผนงาน"
        '
        'btn_Traget_check
        '
        Me.btn_Traget_check.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Traget_check.ForeColor = System.Drawing.Color.Blue
        Me.btn_Traget_check.Image = My.Resources.Resources.switchtimescalesto_32x321
        Me.btn_Traget_check.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Traget_check.Name = "btn_Traget_check"
        Me.btn_Traget_check.Size = New System.Drawing.Size(265, 38)
        Me.btn_Traget_check.Text = "2. บันทึกและติดตามแผนงาน"
        '
        'ContextMenuStrip3_emproyee
        '
        Me.ContextMenuStrip3_emproyee.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_em_category, Me.btn_emproyee_list, Me.Btn_em_Responsibility, Me.btn_com})
        Me.ContextMenuStrip3_emproyee.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip3_emproyee.Size = New System.Drawing.Size(252, 156)
        '
        'btn_em_category
        '
        Me.btn_em_category.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_em_category.Image = My.Resources.Resources.team_32x32
        Me.btn_em_category.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_em_category.Name = "btn_em_category"
        Me.btn_em_category.Size = New System.Drawing.Size(251, 38)
        Me.btn_em_category.Text = "1. หมวดหมู่/ตำแหน่ง/ฝ่าย"
        '
        'btn_emproyee_list
        '
        Me.btn_emproyee_list.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_emproyee_list.ForeColor = System.Drawing.Color.Blue
        Me.btn_emproyee_list.Image = My.Resources.Resources.bocustomer_32x32
        Me.btn_emproyee_list.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_emproyee_list.Name = "btn_emproyee_list"
        Me.btn_emproyee_list.Size = New System.Drawing.Size(251, 38)
        Me.btn_emproyee_list.Text = "2. รายชื่อพนักงาน"
        '
        'Btn_em_Responsibility
        '
        Me.Btn_em_Responsibility.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_Responsibility_list, Me.btn_Responsibility_em})
        Me.Btn_em_Responsibility.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_em_Responsibility.ForeColor = System.Drawing.Color.Blue
        Me.Btn_em_Responsibility.Image = My.Resources.Resources.employees_32x32
        Me.Btn_em_Responsibility.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_em_Responsibility.Name = "Btn_em_Responsibility"
        Me.Btn_em_Responsibility.Size = New System.Drawing.Size(251, 38)
        Me.Btn_em_Responsibility.Text = "3. หน้าที่ความรับผิดชอบ"
        '
        'btn_Responsibility_list
        '
        Me.btn_Responsibility_list.ForeColor = System.Drawing.Color.Blue
        Me.btn_Responsibility_list.Image = My.Resources.Resources.employees_32x32
        Me.btn_Responsibility_list.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Responsibility_list.Name = "btn_Responsibility_list"
        Me.btn_Responsibility_list.Size = New System.Drawing.Size(247, 38)
        Me.btn_Responsibility_list.Text = "3.1 หัวข้อหน้าที่"
        '
        'btn_Responsibility_em
        '
        Me.btn_Responsibility_em.ForeColor = System.Drawing.Color.Blue
        Me.btn_Responsibility_em.Image = My.Resources.Resources.employees_32x32
        Me.btn_Responsibility_em.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Responsibility_em.Name = "btn_Responsibility_em"
        Me.btn_Responsibility_em.Size = New System.Drawing.Size(247, 38)
        Me.btn_Responsibility_em.Text = "3.2 หน้าที่ความรับผิดชอบ"
        '
        'btn_com
        '
        Me.btn_com.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_compensation_list, Me.btn_compensation_em})
        Me.btn_com.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_com.ForeColor = System.Drawing.Color.Blue
        Me.btn_com.Image = My.Resources.Resources.currency_32x32
        Me.btn_com.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_com.Name = "btn_com"
        Me.btn_com.Size = New System.Drawing.Size(251, 38)
        Me.btn_com.Text = "4. จัดการค่าตอบแทน"
        '
        'btn_compensation_list
        '
        Me.btn_compensation_list.ForeColor = System.Drawing.Color.Blue
        Me.btn_compensation_list.Image = My.Resources.Resources.currency_32x32
        Me.btn_compensation_list.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_compensation_list.Name = "btn_compensation_list"
        Me.btn_compensation_list.Size = New System.Drawing.Size(234, 38)
        Me.btn_compensation_list.Text = "4.1 รายการค่าตอบแทน"
        '
        'btn_compensation_em
        '
        Me.btn_compensation_em.ForeColor = System.Drawing.Color.Blue
        Me.btn_compensation_em.Image = My.Resources.Resources.currency_32x32
        Me.btn_compensation_em.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_compensation_em.Name = "btn_compensation_em"
        Me.btn_compensation_em.Size = New System.Drawing.Size(234, 38)
        Me.btn_compensation_em.Text = "4.2 ค่าตอบแทน พนง."
        '
        'ContextMenuStrip7_Query_em
        '
        Me.ContextMenuStrip7_Query_em.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_ad_query_default, Me.btn_query_bill_em})
        Me.ContextMenuStrip7_Query_em.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip7_Query_em.Size = New System.Drawing.Size(223, 80)
        '
        'btn_ad_query_default
        '
        Me.btn_ad_query_default.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad_query_default.ForeColor = System.Drawing.Color.Blue
        Me.btn_ad_query_default.Image = My.Resources.Resources.bofileattachment_32x32
        Me.btn_ad_query_default.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_ad_query_default.Name = "btn_ad_query_default"
        Me.btn_ad_query_default.Size = New System.Drawing.Size(222, 38)
        Me.btn_ad_query_default.Text = "1. รายการประเมิน"
        '
        'btn_query_bill_em
        '
        Me.btn_query_bill_em.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_query_bill_em.ForeColor = System.Drawing.Color.Blue
        Me.btn_query_bill_em.Image = My.Resources.Resources.checkbuttons_32x32
        Me.btn_query_bill_em.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_query_bill_em.Name = "btn_query_bill_em"
        Me.btn_query_bill_em.Size = New System.Drawing.Size(222, 38)
        Me.btn_query_bill_em.Text = "2. ใบประเมินพนักงาน"
        '
        'ContextMenuStrip8_salary
        '
        Me.ContextMenuStrip8_salary.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_salary_bil, Me.btn_salary_bil_detail})
        Me.ContextMenuStrip8_salary.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip8_salary.Size = New System.Drawing.Size(226, 80)
        '
        'btn_salary_bil
        '
        Me.btn_salary_bil.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_salary_bil.ForeColor = System.Drawing.Color.Blue
        Me.btn_salary_bil.Image = My.Resources.Resources.currency_32x321
        Me.btn_salary_bil.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_salary_bil.Name = "btn_salary_bil"
        Me.btn_salary_bil.Size = New System.Drawing.Size(225, 38)
        Me.btn_salary_bil.Text = "1. ใบสลิปเงินเดือน"
        '
        'btn_salary_bil_detail
        '
        Me.btn_salary_bil_detail.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_salary_bil_detail.ForeColor = System.Drawing.Color.Blue
        Me.btn_salary_bil_detail.Image = My.Resources.Resources.zoom_16x16
        Me.btn_salary_bil_detail.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_salary_bil_detail.Name = "btn_salary_bil_detail"
        Me.btn_salary_bil_detail.Size = New System.Drawing.Size(225, 38)
        Me.btn_salary_bil_detail.Text = "2. รายละเอียดการจ่าย"
        '
        'ContextMenuStrip9_Interested
        '
        Me.ContextMenuStrip9_Interested.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_Interested, Me.btn_Interested_Theme, Me.btn_interested_transfer})
        Me.ContextMenuStrip9_Interested.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip9_Interested.Size = New System.Drawing.Size(217, 118)
        '
        'btn_Interested
        '
        Me.btn_Interested.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Interested.ForeColor = System.Drawing.Color.Blue
        Me.btn_Interested.Image = My.Resources.Resources.newgroup_32x32
        Me.btn_Interested.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Interested.Name = "btn_Interested"
        Me.btn_Interested.Size = New System.Drawing.Size(216, 38)
        Me.btn_Interested.Text = "1. รายชื่อผู้สนใจบ้าน"
        '
        'btn_Interested_Theme
        '
        Me.btn_Interested_Theme.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Interested_Theme.ForeColor = System.Drawing.Color.Blue
        Me.btn_Interested_Theme.Image = My.Resources.Resources.team_32x32
        Me.btn_Interested_Theme.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Interested_Theme.Name = "btn_Interested_Theme"
        Me.btn_Interested_Theme.Size = New System.Drawing.Size(216, 38)
        Me.btn_Interested_Theme.Text = "2. ทีมติดตามผู้สนใจ"
        '
        'btn_interested_transfer
        '
        Me.btn_interested_transfer.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_interested_transfer.ForeColor = System.Drawing.Color.Red
        Me.btn_interested_transfer.Image = My.Resources.Resources.redo_32x32
        Me.btn_interested_transfer.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_interested_transfer.Name = "btn_interested_transfer"
        Me.btn_interested_transfer.Size = New System.Drawing.Size(216, 38)
        Me.btn_interested_transfer.Text = "3. โอนย้ายผู้สนใจ"
        '
        'Frm_main
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1239, 694)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.AccordionControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("Frm_main.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.Name = "Frm_main"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.navbarImageCollectionLarge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.navbarImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.appMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ribbonImageCollectionLarge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip4_kpi_sale.ResumeLayout(False)
        Me.ContextMenuStrip5_contac.ResumeLayout(False)
        Me.ContextMenuStrip6_Traget.ResumeLayout(False)
        Me.ContextMenuStrip3_emproyee.ResumeLayout(False)
        Me.ContextMenuStrip7_Query_em.ResumeLayout(False)
        Me.ContextMenuStrip8_salary.ResumeLayout(False)
        Me.ContextMenuStrip9_Interested.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
