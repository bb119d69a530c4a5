Partial Class Print_Preview_Bil_invoice

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_DateCheckTH = New Telerik.Reporting.TextBox()
        Me.cap_Bil_Tax_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_DateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_CS_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_BilS_Prd_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_BilS_QtyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_BilS_Prd_UnitTextBox = New Telerik.Reporting.TextBox()
        Me.cap_BilS_PriceTextBox = New Telerik.Reporting.TextBox()
        Me.cap_BilS_DiscountTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_Tax_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.CS_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.BilS_Prd_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.BilS_QtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.BilS_Prd_UnitDataTextBox = New Telerik.Reporting.TextBox()
        Me.BilS_PriceDataTextBox = New Telerik.Reporting.TextBox()
        Me.BilS_DiscountDataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_Price_NextFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_Total_Price_NextFooterTextBox = New Telerik.Reporting.TextBox()
        Me.Total_VatFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_Total_VatFooterTextBox = New Telerik.Reporting.TextBox()
        Me.Total_Price_Vat_NextFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_Total_Price_Vat_NextFooterTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_Money_TH = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(2.4R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.Txt_DateCheckTH, Me.cap_Bil_Tax_IDTextBox, Me.cap_Bil_DateTHTextBox, Me.cap_CS_NameTextBox, Me.cap_BilS_Prd_NameTextBox, Me.cap_BilS_QtyTextBox, Me.cap_BilS_Prd_UnitTextBox, Me.cap_BilS_PriceTextBox, Me.cap_BilS_DiscountTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Bil_Tax_IDDataTextBox, Me.Bil_DateTHDataTextBox, Me.CS_NameDataTextBox, Me.BilS_Prd_NameDataTextBox, Me.BilS_QtyDataTextBox, Me.BilS_Prd_UnitDataTextBox, Me.BilS_PriceDataTextBox, Me.BilS_DiscountDataTextBox})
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
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(2.8R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Total_Price_NextFooterTextBox, Me.lbl_Total_Price_NextFooterTextBox, Me.Total_VatFooterTextBox, Me.lbl_Total_VatFooterTextBox, Me.Total_Price_Vat_NextFooterTextBox, Me.lbl_Total_Price_Vat_NextFooterTextBox, Me.Txt_Money_TH})
        Me.reportFooter.Name = "reportFooter"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "ใบแจ้งหนี้"
        '
        'Txt_DateCheckTH
        '
        Me.Txt_DateCheckTH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Txt_DateCheckTH.Name = "Txt_DateCheckTH"
        Me.Txt_DateCheckTH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_Bil_Tax_IDTextBox
        '
        Me.cap_Bil_Tax_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Bil_Tax_IDTextBox.Name = "cap_Bil_Tax_IDTextBox"
        Me.cap_Bil_Tax_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_Tax_IDTextBox.Style.Font.Bold = True
        Me.cap_Bil_Tax_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_Tax_IDTextBox.Value = "เลขที่"
        '
        'cap_Bil_DateTHTextBox
        '
        Me.cap_Bil_DateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Bil_DateTHTextBox.Name = "cap_Bil_DateTHTextBox"
        Me.cap_Bil_DateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_DateTHTextBox.Style.Font.Bold = True
        Me.cap_Bil_DateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_DateTHTextBox.Value = "วันที่"
        '
        'cap_CS_NameTextBox
        '
        Me.cap_CS_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_CS_NameTextBox.Name = "cap_CS_NameTextBox"
        Me.cap_CS_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_CS_NameTextBox.Style.Font.Bold = True
        Me.cap_CS_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_CS_NameTextBox.Value = "ลูกค้า"
        '
        'cap_BilS_Prd_NameTextBox
        '
        Me.cap_BilS_Prd_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.125R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_BilS_Prd_NameTextBox.Name = "cap_BilS_Prd_NameTextBox"
        Me.cap_BilS_Prd_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_BilS_Prd_NameTextBox.Style.Font.Bold = True
        Me.cap_BilS_Prd_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_BilS_Prd_NameTextBox.Value = "รายการ"
        '
        'cap_BilS_QtyTextBox
        '
        Me.cap_BilS_QtyTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_BilS_QtyTextBox.Name = "cap_BilS_QtyTextBox"
        Me.cap_BilS_QtyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_BilS_QtyTextBox.Style.Font.Bold = True
        Me.cap_BilS_QtyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_BilS_QtyTextBox.Value = "จำนวน"
        '
        'cap_BilS_Prd_UnitTextBox
        '
        Me.cap_BilS_Prd_UnitTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.875R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_BilS_Prd_UnitTextBox.Name = "cap_BilS_Prd_UnitTextBox"
        Me.cap_BilS_Prd_UnitTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_BilS_Prd_UnitTextBox.Style.Font.Bold = True
        Me.cap_BilS_Prd_UnitTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_BilS_Prd_UnitTextBox.Value = "หน่วย"
        '
        'cap_BilS_PriceTextBox
        '
        Me.cap_BilS_PriceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_BilS_PriceTextBox.Name = "cap_BilS_PriceTextBox"
        Me.cap_BilS_PriceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_BilS_PriceTextBox.Style.Font.Bold = True
        Me.cap_BilS_PriceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_BilS_PriceTextBox.Value = "ราคา"
        '
        'cap_BilS_DiscountTextBox
        '
        Me.cap_BilS_DiscountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.625R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_BilS_DiscountTextBox.Name = "cap_BilS_DiscountTextBox"
        Me.cap_BilS_DiscountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_BilS_DiscountTextBox.Style.Font.Bold = True
        Me.cap_BilS_DiscountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_BilS_DiscountTextBox.Value = "ส่วนลด"
        '
        'Bil_Tax_IDDataTextBox
        '
        Me.Bil_Tax_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_Tax_IDDataTextBox.Name = "Bil_Tax_IDDataTextBox"
        Me.Bil_Tax_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_Tax_IDDataTextBox.Value = "= Fields.Bil_Tax_ID"
        '
        'Bil_DateTHDataTextBox
        '
        Me.Bil_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_DateTHDataTextBox.Name = "Bil_DateTHDataTextBox"
        Me.Bil_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_DateTHDataTextBox.Value = "= Fields.Bil_DateTH"
        '
        'CS_NameDataTextBox
        '
        Me.CS_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.CS_NameDataTextBox.Name = "CS_NameDataTextBox"
        Me.CS_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.CS_NameDataTextBox.Value = "= Fields.Cus_Name_Last"
        '
        'BilS_Prd_NameDataTextBox
        '
        Me.BilS_Prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.125R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.BilS_Prd_NameDataTextBox.Name = "BilS_Prd_NameDataTextBox"
        Me.BilS_Prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.BilS_Prd_NameDataTextBox.Value = "= Fields.BilS_Prd_Name"
        '
        'BilS_QtyDataTextBox
        '
        Me.BilS_QtyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.BilS_QtyDataTextBox.Name = "BilS_QtyDataTextBox"
        Me.BilS_QtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.BilS_QtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.BilS_QtyDataTextBox.Format = "{0:N2}"
        Me.BilS_QtyDataTextBox.Value = "= Fields.BilS_Qty"
        '
        'BilS_Prd_UnitDataTextBox
        '
        Me.BilS_Prd_UnitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.BilS_Prd_UnitDataTextBox.Name = "BilS_Prd_UnitDataTextBox"
        Me.BilS_Prd_UnitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.BilS_Prd_UnitDataTextBox.Value = "= Fields.BilS_Prd_Unit"
        '
        'BilS_PriceDataTextBox
        '
        Me.BilS_PriceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.BilS_PriceDataTextBox.Name = "BilS_PriceDataTextBox"
        Me.BilS_PriceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.BilS_PriceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.BilS_PriceDataTextBox.Format = "{0:N2}"
        Me.BilS_PriceDataTextBox.Value = "= Fields.BilS_Price"
        '
        'BilS_DiscountDataTextBox
        '
        Me.BilS_DiscountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.625R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.BilS_DiscountDataTextBox.Name = "BilS_DiscountDataTextBox"
        Me.BilS_DiscountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.BilS_DiscountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.BilS_DiscountDataTextBox.Format = "{0:N2}"
        Me.BilS_DiscountDataTextBox.Value = "= Fields.BilS_Discount"
        '
        'Total_Price_NextFooterTextBox
        '
        Me.Total_Price_NextFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_Price_NextFooterTextBox.Name = "Total_Price_NextFooterTextBox"
        Me.Total_Price_NextFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_Price_NextFooterTextBox.Style.Font.Bold = True
        Me.Total_Price_NextFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_Price_NextFooterTextBox.Format = "{0:N2}"
        Me.Total_Price_NextFooterTextBox.Value = "= Fields.Bil_Tax_PriceSNext"
        '
        'lbl_Total_Price_NextFooterTextBox
        '
        Me.lbl_Total_Price_NextFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_Total_Price_NextFooterTextBox.Name = "lbl_Total_Price_NextFooterTextBox"
        Me.lbl_Total_Price_NextFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Total_Price_NextFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Total_Price_NextFooterTextBox.Value = "รวมเป็นเงิน"
        '
        'Total_VatFooterTextBox
        '
        Me.Total_VatFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_VatFooterTextBox.Name = "Total_VatFooterTextBox"
        Me.Total_VatFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_VatFooterTextBox.Style.Font.Bold = True
        Me.Total_VatFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_VatFooterTextBox.Format = "{0:N2}"
        Me.Total_VatFooterTextBox.Value = "= Fields.Bil_Tax_Vat"
        '
        'lbl_Total_VatFooterTextBox
        '
        Me.lbl_Total_VatFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Total_VatFooterTextBox.Name = "lbl_Total_VatFooterTextBox"
        Me.lbl_Total_VatFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Total_VatFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Total_VatFooterTextBox.Value = "ภาษีมูลค่าเพิ่ม"
        '
        'Total_Price_Vat_NextFooterTextBox
        '
        Me.Total_Price_Vat_NextFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.Total_Price_Vat_NextFooterTextBox.Name = "Total_Price_Vat_NextFooterTextBox"
        Me.Total_Price_Vat_NextFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_Price_Vat_NextFooterTextBox.Style.Font.Bold = True
        Me.Total_Price_Vat_NextFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_Price_Vat_NextFooterTextBox.Format = "{0:N2}"
        Me.Total_Price_Vat_NextFooterTextBox.Value = "= Fields.Bil_Tax_PriceSNext_Vat"
        '
        'lbl_Total_Price_Vat_NextFooterTextBox
        '
        Me.lbl_Total_Price_Vat_NextFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.lbl_Total_Price_Vat_NextFooterTextBox.Name = "lbl_Total_Price_Vat_NextFooterTextBox"
        Me.lbl_Total_Price_Vat_NextFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Total_Price_Vat_NextFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Total_Price_Vat_NextFooterTextBox.Value = "ยอดสุทธิ"
        '
        'Txt_Money_TH
        '
        Me.Txt_Money_TH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.Txt_Money_TH.Name = "Txt_Money_TH"
        Me.Txt_Money_TH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Money_TH.Style.Font.Bold = True
        Me.Txt_Money_TH.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Print_Preview_Bil_invoice
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Print_Preview_Bil_invoice"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        TextStyle.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase))})
        TextStyle.Style.Font.Name = "Tahoma"
        TextStyle.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        TextStyle.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {TextStyle})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Txt_DateCheckTH As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_Tax_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_DateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_CS_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_BilS_Prd_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_BilS_QtyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_BilS_Prd_UnitTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_BilS_PriceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_BilS_DiscountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_Tax_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents CS_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents BilS_Prd_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents BilS_QtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents BilS_Prd_UnitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents BilS_PriceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents BilS_DiscountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_Price_NextFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Total_Price_NextFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_VatFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Total_VatFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_Price_Vat_NextFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Total_Price_Vat_NextFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Money_TH As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
