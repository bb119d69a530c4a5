Partial Class Print_Preview_Claim

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_CL_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_CL_DateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_CS_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_PJ_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_H_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DL_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_QtyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_UnitTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_Total_priceNextTextBox = New Telerik.Reporting.TextBox()
        Me.CL_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.CL_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.CS_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.PJ_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.H_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.DL_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_QtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_UnitDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_Total_priceNextDataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_PriceFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_Total_PriceFooterTextBox = New Telerik.Reporting.TextBox()
        Me.Total_PriceSVFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_Total_PriceSVFooterTextBox = New Telerik.Reporting.TextBox()
        Me.Claim_ExpensesFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_Claim_ExpensesFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.cap_CL_IDTextBox, Me.cap_CL_DateTHTextBox, Me.cap_CS_NameTextBox, Me.cap_PJ_NameTextBox, Me.cap_H_NameTextBox, Me.cap_DL_NameTextBox, Me.cap_Prd_NameTextBox, Me.cap_Prd_QtyTextBox, Me.cap_Prd_UnitTextBox, Me.cap_Prd_Total_priceNextTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.CL_IDDataTextBox, Me.CL_DateTHDataTextBox, Me.CS_NameDataTextBox, Me.PJ_NameDataTextBox, Me.H_NameDataTextBox, Me.DL_NameDataTextBox, Me.Prd_NameDataTextBox, Me.Prd_QtyDataTextBox, Me.Prd_UnitDataTextBox, Me.Prd_Total_priceNextDataTextBox})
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
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(2.1R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Total_PriceFooterTextBox, Me.lbl_Total_PriceFooterTextBox, Me.Total_PriceSVFooterTextBox, Me.lbl_Total_PriceSVFooterTextBox, Me.Claim_ExpensesFooterTextBox, Me.lbl_Claim_ExpensesFooterTextBox})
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
        Me.titleTextBox.Value = "ใบรับเคลมค่าซ่อมบ้าน"
        '
        'cap_CL_IDTextBox
        '
        Me.cap_CL_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_CL_IDTextBox.Name = "cap_CL_IDTextBox"
        Me.cap_CL_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_CL_IDTextBox.Style.Font.Bold = True
        Me.cap_CL_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_CL_IDTextBox.Value = "เลขที่"
        '
        'cap_CL_DateTHTextBox
        '
        Me.cap_CL_DateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_CL_DateTHTextBox.Name = "cap_CL_DateTHTextBox"
        Me.cap_CL_DateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_CL_DateTHTextBox.Style.Font.Bold = True
        Me.cap_CL_DateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_CL_DateTHTextBox.Value = "วันที่"
        '
        'cap_CS_NameTextBox
        '
        Me.cap_CS_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_CS_NameTextBox.Name = "cap_CS_NameTextBox"
        Me.cap_CS_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_CS_NameTextBox.Style.Font.Bold = True
        Me.cap_CS_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_CS_NameTextBox.Value = "ลูกค้า"
        '
        'cap_PJ_NameTextBox
        '
        Me.cap_PJ_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.7R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_PJ_NameTextBox.Name = "cap_PJ_NameTextBox"
        Me.cap_PJ_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_PJ_NameTextBox.Style.Font.Bold = True
        Me.cap_PJ_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_PJ_NameTextBox.Value = "โครงการ"
        '
        'cap_H_NameTextBox
        '
        Me.cap_H_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_H_NameTextBox.Name = "cap_H_NameTextBox"
        Me.cap_H_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_H_NameTextBox.Style.Font.Bold = True
        Me.cap_H_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_H_NameTextBox.Value = "บ้าน"
        '
        'cap_DL_NameTextBox
        '
        Me.cap_DL_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_DL_NameTextBox.Name = "cap_DL_NameTextBox"
        Me.cap_DL_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DL_NameTextBox.Style.Font.Bold = True
        Me.cap_DL_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DL_NameTextBox.Value = "ผู้รับเหมา"
        '
        'cap_Prd_NameTextBox
        '
        Me.cap_Prd_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Prd_NameTextBox.Name = "cap_Prd_NameTextBox"
        Me.cap_Prd_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_NameTextBox.Style.Font.Bold = True
        Me.cap_Prd_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_NameTextBox.Value = "รายการ"
        '
        'cap_Prd_QtyTextBox
        '
        Me.cap_Prd_QtyTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.3R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Prd_QtyTextBox.Name = "cap_Prd_QtyTextBox"
        Me.cap_Prd_QtyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_QtyTextBox.Style.Font.Bold = True
        Me.cap_Prd_QtyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_QtyTextBox.Value = "จำนวน"
        '
        'cap_Prd_UnitTextBox
        '
        Me.cap_Prd_UnitTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Prd_UnitTextBox.Name = "cap_Prd_UnitTextBox"
        Me.cap_Prd_UnitTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_UnitTextBox.Style.Font.Bold = True
        Me.cap_Prd_UnitTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_UnitTextBox.Value = "หน่วย"
        '
        'cap_Prd_Total_priceNextTextBox
        '
        Me.cap_Prd_Total_priceNextTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.1R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Prd_Total_priceNextTextBox.Name = "cap_Prd_Total_priceNextTextBox"
        Me.cap_Prd_Total_priceNextTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_Total_priceNextTextBox.Style.Font.Bold = True
        Me.cap_Prd_Total_priceNextTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_Total_priceNextTextBox.Value = "จำนวนเงิน"
        '
        'CL_IDDataTextBox
        '
        Me.CL_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.CL_IDDataTextBox.Name = "CL_IDDataTextBox"
        Me.CL_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.CL_IDDataTextBox.Value = "= Fields.CL_ID"
        '
        'CL_DateTHDataTextBox
        '
        Me.CL_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.CL_DateTHDataTextBox.Name = "CL_DateTHDataTextBox"
        Me.CL_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.CL_DateTHDataTextBox.Value = "= Fields.CL_DateTH"
        '
        'CS_NameDataTextBox
        '
        Me.CS_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.CS_NameDataTextBox.Name = "CS_NameDataTextBox"
        Me.CS_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.CS_NameDataTextBox.Value = "= Fields.CS_Name"
        '
        'PJ_NameDataTextBox
        '
        Me.PJ_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PJ_NameDataTextBox.Name = "PJ_NameDataTextBox"
        Me.PJ_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.PJ_NameDataTextBox.Value = "= Fields.PJ_Name"
        '
        'H_NameDataTextBox
        '
        Me.H_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.H_NameDataTextBox.Name = "H_NameDataTextBox"
        Me.H_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.H_NameDataTextBox.Value = "= Fields.H_Name"
        '
        'DL_NameDataTextBox
        '
        Me.DL_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DL_NameDataTextBox.Name = "DL_NameDataTextBox"
        Me.DL_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DL_NameDataTextBox.Value = "= Fields.DL_Name"
        '
        'Prd_NameDataTextBox
        '
        Me.Prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_NameDataTextBox.Name = "Prd_NameDataTextBox"
        Me.Prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_NameDataTextBox.Value = "= Fields.Prd_Name"
        '
        'Prd_QtyDataTextBox
        '
        Me.Prd_QtyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_QtyDataTextBox.Name = "Prd_QtyDataTextBox"
        Me.Prd_QtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_QtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Prd_QtyDataTextBox.Format = "{0:N2}"
        Me.Prd_QtyDataTextBox.Value = "= Fields.Prd_Qty"
        '
        'Prd_UnitDataTextBox
        '
        Me.Prd_UnitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_UnitDataTextBox.Name = "Prd_UnitDataTextBox"
        Me.Prd_UnitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_UnitDataTextBox.Value = "= Fields.Prd_Unit"
        '
        'Prd_Total_priceNextDataTextBox
        '
        Me.Prd_Total_priceNextDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_Total_priceNextDataTextBox.Name = "Prd_Total_priceNextDataTextBox"
        Me.Prd_Total_priceNextDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_Total_priceNextDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Prd_Total_priceNextDataTextBox.Format = "{0:N2}"
        Me.Prd_Total_priceNextDataTextBox.Value = "= Fields.Prd_Total_priceNext"
        '
        'Total_PriceFooterTextBox
        '
        Me.Total_PriceFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_PriceFooterTextBox.Name = "Total_PriceFooterTextBox"
        Me.Total_PriceFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_PriceFooterTextBox.Style.Font.Bold = True
        Me.Total_PriceFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_PriceFooterTextBox.Format = "{0:N2}"
        Me.Total_PriceFooterTextBox.Value = "= Fields.Total_Price"
        '
        'lbl_Total_PriceFooterTextBox
        '
        Me.lbl_Total_PriceFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_Total_PriceFooterTextBox.Name = "lbl_Total_PriceFooterTextBox"
        Me.lbl_Total_PriceFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Total_PriceFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Total_PriceFooterTextBox.Value = "ค่าซ่อม"
        '
        'Total_PriceSVFooterTextBox
        '
        Me.Total_PriceSVFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_PriceSVFooterTextBox.Name = "Total_PriceSVFooterTextBox"
        Me.Total_PriceSVFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_PriceSVFooterTextBox.Style.Font.Bold = True
        Me.Total_PriceSVFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_PriceSVFooterTextBox.Format = "{0:N2}"
        Me.Total_PriceSVFooterTextBox.Value = "= Fields.Total_PriceSV"
        '
        'lbl_Total_PriceSVFooterTextBox
        '
        Me.lbl_Total_PriceSVFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Total_PriceSVFooterTextBox.Name = "lbl_Total_PriceSVFooterTextBox"
        Me.lbl_Total_PriceSVFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Total_PriceSVFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Total_PriceSVFooterTextBox.Value = "ค่าบริการ"
        '
        'Claim_ExpensesFooterTextBox
        '
        Me.Claim_ExpensesFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.Claim_ExpensesFooterTextBox.Name = "Claim_ExpensesFooterTextBox"
        Me.Claim_ExpensesFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Claim_ExpensesFooterTextBox.Style.Font.Bold = True
        Me.Claim_ExpensesFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Claim_ExpensesFooterTextBox.Format = "{0:N2}"
        Me.Claim_ExpensesFooterTextBox.Value = "= Fields.Claim_Expenses"
        '
        'lbl_Claim_ExpensesFooterTextBox
        '
        Me.lbl_Claim_ExpensesFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.lbl_Claim_ExpensesFooterTextBox.Name = "lbl_Claim_ExpensesFooterTextBox"
        Me.lbl_Claim_ExpensesFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Claim_ExpensesFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Claim_ExpensesFooterTextBox.Value = "ค่าใช้จ่ายเคลม"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Print_Preview_Claim
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Print_Preview_Claim"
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
    Friend WithEvents cap_CL_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_CL_DateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_CS_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_PJ_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_H_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_DL_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_QtyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_UnitTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_Total_priceNextTextBox As Telerik.Reporting.TextBox
    Friend WithEvents CL_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents CL_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents CS_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents PJ_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents H_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DL_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_QtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_UnitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_Total_priceNextDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_PriceFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Total_PriceFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_PriceSVFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Total_PriceSVFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Claim_ExpensesFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Claim_ExpensesFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
