Partial Class Report_commision_shop

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.txt_formdate = New Telerik.Reporting.TextBox()
        Me.cap_Bil_Shop_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Shop_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_T_QtyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_T_PriceSNextTextBox = New Telerik.Reporting.TextBox()
        Me.cap_ProfitsTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Cash_moneyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Tranfer_moneyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Shop_com_persenTextBox = New Telerik.Reporting.TextBox()
        Me.cap_CommissionTextBox = New Telerik.Reporting.TextBox()
        Me.cap_BankNameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_BookIDTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_Shop_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Shop_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_T_QtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_T_PriceSNextDataTextBox = New Telerik.Reporting.TextBox()
        Me.ProfitsDataTextBox = New Telerik.Reporting.TextBox()
        Me.Cash_moneyDataTextBox = New Telerik.Reporting.TextBox()
        Me.Tranfer_moneyDataTextBox = New Telerik.Reporting.TextBox()
        Me.Shop_com_persenDataTextBox = New Telerik.Reporting.TextBox()
        Me.CommissionDataTextBox = New Telerik.Reporting.TextBox()
        Me.BankNameDataTextBox = New Telerik.Reporting.TextBox()
        Me.BookIDDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_CommissionFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_CommissionFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(2.4R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.txt_formdate, Me.cap_Bil_Shop_IDTextBox, Me.cap_Shop_NameTextBox, Me.cap_Bil_T_QtyTextBox, Me.cap_Bil_T_PriceSNextTextBox, Me.cap_ProfitsTextBox, Me.cap_Cash_moneyTextBox, Me.cap_Tranfer_moneyTextBox, Me.cap_Shop_com_persenTextBox, Me.cap_CommissionTextBox, Me.cap_BankNameTextBox, Me.cap_BookIDTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Bil_Shop_IDDataTextBox, Me.Shop_NameDataTextBox, Me.Bil_T_QtyDataTextBox, Me.Bil_T_PriceSNextDataTextBox, Me.ProfitsDataTextBox, Me.Cash_moneyDataTextBox, Me.Tranfer_moneyDataTextBox, Me.Shop_com_persenDataTextBox, Me.CommissionDataTextBox, Me.BankNameDataTextBox, Me.BookIDDataTextBox})
        Me.detail.Name = "detail"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageInfoTextBox})
        Me.pageFooter.Name = "pageFooter"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_CommissionFooterTextBox, Me.lbl_SUM_CommissionFooterTextBox})
        Me.reportFooter.Name = "reportFooter"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "รายงานค่าคอมมิชชั่นสาขา"
        '
        'txt_formdate
        '
        Me.txt_formdate.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_formdate.Name = "txt_formdate"
        Me.txt_formdate.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_Bil_Shop_IDTextBox
        '
        Me.cap_Bil_Shop_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Bil_Shop_IDTextBox.Name = "cap_Bil_Shop_IDTextBox"
        Me.cap_Bil_Shop_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_Shop_IDTextBox.Style.Font.Bold = True
        Me.cap_Bil_Shop_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_Shop_IDTextBox.Value = "สาขา"
        '
        'cap_Shop_NameTextBox
        '
        Me.cap_Shop_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Shop_NameTextBox.Name = "cap_Shop_NameTextBox"
        Me.cap_Shop_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Shop_NameTextBox.Style.Font.Bold = True
        Me.cap_Shop_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Shop_NameTextBox.Value = "ชื่อสาขา"
        '
        'cap_Bil_T_QtyTextBox
        '
        Me.cap_Bil_T_QtyTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.036R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Bil_T_QtyTextBox.Name = "cap_Bil_T_QtyTextBox"
        Me.cap_Bil_T_QtyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_T_QtyTextBox.Style.Font.Bold = True
        Me.cap_Bil_T_QtyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_T_QtyTextBox.Value = "จำนวน"
        '
        'cap_Bil_T_PriceSNextTextBox
        '
        Me.cap_Bil_T_PriceSNextTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.554R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Bil_T_PriceSNextTextBox.Name = "cap_Bil_T_PriceSNextTextBox"
        Me.cap_Bil_T_PriceSNextTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_T_PriceSNextTextBox.Style.Font.Bold = True
        Me.cap_Bil_T_PriceSNextTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_T_PriceSNextTextBox.Value = "ยอดขาย"
        '
        'cap_ProfitsTextBox
        '
        Me.cap_ProfitsTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.072R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_ProfitsTextBox.Name = "cap_ProfitsTextBox"
        Me.cap_ProfitsTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_ProfitsTextBox.Style.Font.Bold = True
        Me.cap_ProfitsTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_ProfitsTextBox.Value = "กำไร"
        '
        'cap_Cash_moneyTextBox
        '
        Me.cap_Cash_moneyTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Cash_moneyTextBox.Name = "cap_Cash_moneyTextBox"
        Me.cap_Cash_moneyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Cash_moneyTextBox.Style.Font.Bold = True
        Me.cap_Cash_moneyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Cash_moneyTextBox.Value = "เงินสด"
        '
        'cap_Tranfer_moneyTextBox
        '
        Me.cap_Tranfer_moneyTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.108R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Tranfer_moneyTextBox.Name = "cap_Tranfer_moneyTextBox"
        Me.cap_Tranfer_moneyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Tranfer_moneyTextBox.Style.Font.Bold = True
        Me.cap_Tranfer_moneyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Tranfer_moneyTextBox.Value = "โอน"
        '
        'cap_Shop_com_persenTextBox
        '
        Me.cap_Shop_com_persenTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.626R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Shop_com_persenTextBox.Name = "cap_Shop_com_persenTextBox"
        Me.cap_Shop_com_persenTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Shop_com_persenTextBox.Style.Font.Bold = True
        Me.cap_Shop_com_persenTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Shop_com_persenTextBox.Value = "คอม %"
        '
        'cap_CommissionTextBox
        '
        Me.cap_CommissionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.144R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_CommissionTextBox.Name = "cap_CommissionTextBox"
        Me.cap_CommissionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_CommissionTextBox.Style.Font.Bold = True
        Me.cap_CommissionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_CommissionTextBox.Value = "ค่าคอม"
        '
        'cap_BankNameTextBox
        '
        Me.cap_BankNameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.662R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_BankNameTextBox.Name = "cap_BankNameTextBox"
        Me.cap_BankNameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_BankNameTextBox.Style.Font.Bold = True
        Me.cap_BankNameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_BankNameTextBox.Value = "ธนาคาร"
        '
        'cap_BookIDTextBox
        '
        Me.cap_BookIDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.18R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_BookIDTextBox.Name = "cap_BookIDTextBox"
        Me.cap_BookIDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_BookIDTextBox.Style.Font.Bold = True
        Me.cap_BookIDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_BookIDTextBox.Value = "เลขบัญชี"
        '
        'Bil_Shop_IDDataTextBox
        '
        Me.Bil_Shop_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_Shop_IDDataTextBox.Name = "Bil_Shop_IDDataTextBox"
        Me.Bil_Shop_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_Shop_IDDataTextBox.Value = "= Fields.Bil_Shop_ID"
        '
        'Shop_NameDataTextBox
        '
        Me.Shop_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Shop_NameDataTextBox.Name = "Shop_NameDataTextBox"
        Me.Shop_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Shop_NameDataTextBox.Value = "= Fields.Shop_Name"
        '
        'Bil_T_QtyDataTextBox
        '
        Me.Bil_T_QtyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.036R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_T_QtyDataTextBox.Name = "Bil_T_QtyDataTextBox"
        Me.Bil_T_QtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_T_QtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Bil_T_QtyDataTextBox.Format = "{0:N2}"
        Me.Bil_T_QtyDataTextBox.Value = "= Fields.Bil_T_Qty"
        '
        'Bil_T_PriceSNextDataTextBox
        '
        Me.Bil_T_PriceSNextDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.554R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_T_PriceSNextDataTextBox.Name = "Bil_T_PriceSNextDataTextBox"
        Me.Bil_T_PriceSNextDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_T_PriceSNextDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Bil_T_PriceSNextDataTextBox.Format = "{0:N2}"
        Me.Bil_T_PriceSNextDataTextBox.Value = "= Fields.Bil_T_PriceSNext"
        '
        'ProfitsDataTextBox
        '
        Me.ProfitsDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.072R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.ProfitsDataTextBox.Name = "ProfitsDataTextBox"
        Me.ProfitsDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.ProfitsDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.ProfitsDataTextBox.Format = "{0:N2}"
        Me.ProfitsDataTextBox.Value = "= Fields.Profits"
        '
        'Cash_moneyDataTextBox
        '
        Me.Cash_moneyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Cash_moneyDataTextBox.Name = "Cash_moneyDataTextBox"
        Me.Cash_moneyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Cash_moneyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Cash_moneyDataTextBox.Format = "{0:N2}"
        Me.Cash_moneyDataTextBox.Value = "= Fields.Cash_money"
        '
        'Tranfer_moneyDataTextBox
        '
        Me.Tranfer_moneyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.108R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Tranfer_moneyDataTextBox.Name = "Tranfer_moneyDataTextBox"
        Me.Tranfer_moneyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Tranfer_moneyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Tranfer_moneyDataTextBox.Format = "{0:N2}"
        Me.Tranfer_moneyDataTextBox.Value = "= Fields.Tranfer_money"
        '
        'Shop_com_persenDataTextBox
        '
        Me.Shop_com_persenDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.626R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Shop_com_persenDataTextBox.Name = "Shop_com_persenDataTextBox"
        Me.Shop_com_persenDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Shop_com_persenDataTextBox.Value = "= Fields.Shop_com_persen"
        '
        'CommissionDataTextBox
        '
        Me.CommissionDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.144R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.CommissionDataTextBox.Name = "CommissionDataTextBox"
        Me.CommissionDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.CommissionDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.CommissionDataTextBox.Format = "{0:N2}"
        Me.CommissionDataTextBox.Value = "= Fields.Commission"
        '
        'BankNameDataTextBox
        '
        Me.BankNameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.662R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.BankNameDataTextBox.Name = "BankNameDataTextBox"
        Me.BankNameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.BankNameDataTextBox.Value = "= Fields.BankName"
        '
        'BookIDDataTextBox
        '
        Me.BookIDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.18R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.BookIDDataTextBox.Name = "BookIDDataTextBox"
        Me.BookIDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.BookIDDataTextBox.Value = "= Fields.BookID"
        '
        'SUM_CommissionFooterTextBox
        '
        Me.SUM_CommissionFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_CommissionFooterTextBox.Name = "SUM_CommissionFooterTextBox"
        Me.SUM_CommissionFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_CommissionFooterTextBox.Style.Font.Bold = True
        Me.SUM_CommissionFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_CommissionFooterTextBox.Format = "{0:N2}"
        Me.SUM_CommissionFooterTextBox.Value = "= Sum(Fields.Commission)"
        '
        'lbl_SUM_CommissionFooterTextBox
        '
        Me.lbl_SUM_CommissionFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_CommissionFooterTextBox.Name = "lbl_SUM_CommissionFooterTextBox"
        Me.lbl_SUM_CommissionFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_CommissionFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_CommissionFooterTextBox.Value = "รวมค่าคอม"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_commision_shop
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report_commision_shop"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        TextStyle.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase))})
        TextStyle.Style.Font.Name = "Tahoma"
        TextStyle.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        TextStyle.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {TextStyle})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.7R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents txt_formdate As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_Shop_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Shop_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_T_QtyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_T_PriceSNextTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_ProfitsTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Cash_moneyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Tranfer_moneyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Shop_com_persenTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_CommissionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_BankNameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_BookIDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_Shop_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Shop_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_T_QtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_T_PriceSNextDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents ProfitsDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Cash_moneyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Tranfer_moneyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Shop_com_persenDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents CommissionDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents BankNameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents BookIDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_CommissionFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_CommissionFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
