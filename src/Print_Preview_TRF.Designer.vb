Partial Class Print_Preview_TRF

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_DateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Shop_Name1TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Shop_Name2TextBox = New Telerik.Reporting.TextBox()
        Me.cap_BilS_Prd_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_BilS_SNTextBox = New Telerik.Reporting.TextBox()
        Me.cap_BilS_QtyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_UnitTextBox = New Telerik.Reporting.TextBox()
        Me.cap_BilS_PriceCTextBox = New Telerik.Reporting.TextBox()
        Me.cap_T_BilS_PriceCTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.Shop_Name1DataTextBox = New Telerik.Reporting.TextBox()
        Me.Shop_Name2DataTextBox = New Telerik.Reporting.TextBox()
        Me.BilS_Prd_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.BilS_SNDataTextBox = New Telerik.Reporting.TextBox()
        Me.BilS_QtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_UnitDataTextBox = New Telerik.Reporting.TextBox()
        Me.BilS_PriceCDataTextBox = New Telerik.Reporting.TextBox()
        Me.T_BilS_PriceCDataTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_Price_Unit = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_Price_Unit = New Telerik.Reporting.TextBox()
        Me.Txt_Price_Total = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_Price_Total = New Telerik.Reporting.TextBox()
        Me.Txt_Price_TotalNext = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_Price_TotalNext = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.cap_Bil_IDTextBox, Me.cap_Bil_DateTHTextBox, Me.cap_Shop_Name1TextBox, Me.cap_Shop_Name2TextBox, Me.cap_BilS_Prd_IDTextBox, Me.cap_P_NameTextBox, Me.cap_BilS_SNTextBox, Me.cap_BilS_QtyTextBox, Me.cap_P_UnitTextBox, Me.cap_BilS_PriceCTextBox, Me.cap_T_BilS_PriceCTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Bil_IDDataTextBox, Me.Bil_DateTHDataTextBox, Me.Shop_Name1DataTextBox, Me.Shop_Name2DataTextBox, Me.BilS_Prd_IDDataTextBox, Me.P_NameDataTextBox, Me.BilS_SNDataTextBox, Me.BilS_QtyDataTextBox, Me.P_UnitDataTextBox, Me.BilS_PriceCDataTextBox, Me.T_BilS_PriceCDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Price_Unit, Me.lbl_Txt_Price_Unit, Me.Txt_Price_Total, Me.lbl_Txt_Price_Total, Me.Txt_Price_TotalNext, Me.lbl_Txt_Price_TotalNext})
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
        Me.titleTextBox.Value = "ใบโอนสินค้า"
        '
        'cap_Bil_IDTextBox
        '
        Me.cap_Bil_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Bil_IDTextBox.Name = "cap_Bil_IDTextBox"
        Me.cap_Bil_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_IDTextBox.Style.Font.Bold = True
        Me.cap_Bil_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_IDTextBox.Value = "เลขที่"
        '
        'cap_Bil_DateTHTextBox
        '
        Me.cap_Bil_DateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Bil_DateTHTextBox.Name = "cap_Bil_DateTHTextBox"
        Me.cap_Bil_DateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_DateTHTextBox.Style.Font.Bold = True
        Me.cap_Bil_DateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_DateTHTextBox.Value = "วันที่"
        '
        'cap_Shop_Name1TextBox
        '
        Me.cap_Shop_Name1TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.454R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Shop_Name1TextBox.Name = "cap_Shop_Name1TextBox"
        Me.cap_Shop_Name1TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Shop_Name1TextBox.Style.Font.Bold = True
        Me.cap_Shop_Name1TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Shop_Name1TextBox.Value = "จากสาขา"
        '
        'cap_Shop_Name2TextBox
        '
        Me.cap_Shop_Name2TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.181R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Shop_Name2TextBox.Name = "cap_Shop_Name2TextBox"
        Me.cap_Shop_Name2TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Shop_Name2TextBox.Style.Font.Bold = True
        Me.cap_Shop_Name2TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Shop_Name2TextBox.Value = "ถึงสาขา"
        '
        'cap_BilS_Prd_IDTextBox
        '
        Me.cap_BilS_Prd_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.908R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_BilS_Prd_IDTextBox.Name = "cap_BilS_Prd_IDTextBox"
        Me.cap_BilS_Prd_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_BilS_Prd_IDTextBox.Style.Font.Bold = True
        Me.cap_BilS_Prd_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_BilS_Prd_IDTextBox.Value = "รหัส"
        '
        'cap_P_NameTextBox
        '
        Me.cap_P_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.635R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_NameTextBox.Name = "cap_P_NameTextBox"
        Me.cap_P_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_NameTextBox.Style.Font.Bold = True
        Me.cap_P_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_NameTextBox.Value = "รายการ"
        '
        'cap_BilS_SNTextBox
        '
        Me.cap_BilS_SNTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.362R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_BilS_SNTextBox.Name = "cap_BilS_SNTextBox"
        Me.cap_BilS_SNTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_BilS_SNTextBox.Style.Font.Bold = True
        Me.cap_BilS_SNTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_BilS_SNTextBox.Value = "S/N"
        '
        'cap_BilS_QtyTextBox
        '
        Me.cap_BilS_QtyTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.089R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_BilS_QtyTextBox.Name = "cap_BilS_QtyTextBox"
        Me.cap_BilS_QtyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_BilS_QtyTextBox.Style.Font.Bold = True
        Me.cap_BilS_QtyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_BilS_QtyTextBox.Value = "จำนวน"
        '
        'cap_P_UnitTextBox
        '
        Me.cap_P_UnitTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.816R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_UnitTextBox.Name = "cap_P_UnitTextBox"
        Me.cap_P_UnitTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_UnitTextBox.Style.Font.Bold = True
        Me.cap_P_UnitTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_UnitTextBox.Value = "หน่วย"
        '
        'cap_BilS_PriceCTextBox
        '
        Me.cap_BilS_PriceCTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.543R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_BilS_PriceCTextBox.Name = "cap_BilS_PriceCTextBox"
        Me.cap_BilS_PriceCTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_BilS_PriceCTextBox.Style.Font.Bold = True
        Me.cap_BilS_PriceCTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_BilS_PriceCTextBox.Value = "ราคาทุน"
        '
        'cap_T_BilS_PriceCTextBox
        '
        Me.cap_T_BilS_PriceCTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.27R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_T_BilS_PriceCTextBox.Name = "cap_T_BilS_PriceCTextBox"
        Me.cap_T_BilS_PriceCTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_T_BilS_PriceCTextBox.Style.Font.Bold = True
        Me.cap_T_BilS_PriceCTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_T_BilS_PriceCTextBox.Value = "รวม"
        '
        'Bil_IDDataTextBox
        '
        Me.Bil_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_IDDataTextBox.Name = "Bil_IDDataTextBox"
        Me.Bil_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_IDDataTextBox.Value = "= Fields.Bil_ID"
        '
        'Bil_DateTHDataTextBox
        '
        Me.Bil_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_DateTHDataTextBox.Name = "Bil_DateTHDataTextBox"
        Me.Bil_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_DateTHDataTextBox.Value = "= Fields.Bil_DateTH"
        '
        'Shop_Name1DataTextBox
        '
        Me.Shop_Name1DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.454R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Shop_Name1DataTextBox.Name = "Shop_Name1DataTextBox"
        Me.Shop_Name1DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Shop_Name1DataTextBox.Value = "= Fields.Shop_Name1"
        '
        'Shop_Name2DataTextBox
        '
        Me.Shop_Name2DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.181R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Shop_Name2DataTextBox.Name = "Shop_Name2DataTextBox"
        Me.Shop_Name2DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Shop_Name2DataTextBox.Value = "= Fields.Shop_Name2"
        '
        'BilS_Prd_IDDataTextBox
        '
        Me.BilS_Prd_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.908R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.BilS_Prd_IDDataTextBox.Name = "BilS_Prd_IDDataTextBox"
        Me.BilS_Prd_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.BilS_Prd_IDDataTextBox.Value = "= Fields.BilS_Prd_ID"
        '
        'P_NameDataTextBox
        '
        Me.P_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.635R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_NameDataTextBox.Name = "P_NameDataTextBox"
        Me.P_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_NameDataTextBox.Value = "= Fields.P_Name"
        '
        'BilS_SNDataTextBox
        '
        Me.BilS_SNDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.362R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.BilS_SNDataTextBox.Name = "BilS_SNDataTextBox"
        Me.BilS_SNDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.BilS_SNDataTextBox.Value = "= Fields.BilS_SN"
        '
        'BilS_QtyDataTextBox
        '
        Me.BilS_QtyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.089R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.BilS_QtyDataTextBox.Name = "BilS_QtyDataTextBox"
        Me.BilS_QtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.BilS_QtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.BilS_QtyDataTextBox.Format = "{0:N2}"
        Me.BilS_QtyDataTextBox.Value = "= Fields.BilS_Qty"
        '
        'P_UnitDataTextBox
        '
        Me.P_UnitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.816R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_UnitDataTextBox.Name = "P_UnitDataTextBox"
        Me.P_UnitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_UnitDataTextBox.Value = "= Fields.P_Unit"
        '
        'BilS_PriceCDataTextBox
        '
        Me.BilS_PriceCDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.543R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.BilS_PriceCDataTextBox.Name = "BilS_PriceCDataTextBox"
        Me.BilS_PriceCDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.BilS_PriceCDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.BilS_PriceCDataTextBox.Format = "{0:N2}"
        Me.BilS_PriceCDataTextBox.Value = "= Fields.BilS_PriceC"
        '
        'T_BilS_PriceCDataTextBox
        '
        Me.T_BilS_PriceCDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.27R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.T_BilS_PriceCDataTextBox.Name = "T_BilS_PriceCDataTextBox"
        Me.T_BilS_PriceCDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.727R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.T_BilS_PriceCDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.T_BilS_PriceCDataTextBox.Format = "{0:N2}"
        Me.T_BilS_PriceCDataTextBox.Value = "= Fields.T_BilS_PriceC"
        '
        'Txt_Price_Unit
        '
        Me.Txt_Price_Unit.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Price_Unit.Name = "Txt_Price_Unit"
        Me.Txt_Price_Unit.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Price_Unit.Style.Font.Bold = True
        Me.Txt_Price_Unit.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_Price_Unit
        '
        Me.lbl_Txt_Price_Unit.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_Txt_Price_Unit.Name = "lbl_Txt_Price_Unit"
        Me.lbl_Txt_Price_Unit.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_Price_Unit.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_Price_Unit.Value = "ราคาต่อหน่วย"
        '
        'Txt_Price_Total
        '
        Me.Txt_Price_Total.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Price_Total.Name = "Txt_Price_Total"
        Me.Txt_Price_Total.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Price_Total.Style.Font.Bold = True
        Me.Txt_Price_Total.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_Price_Total
        '
        Me.lbl_Txt_Price_Total.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_Price_Total.Name = "lbl_Txt_Price_Total"
        Me.lbl_Txt_Price_Total.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_Price_Total.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_Price_Total.Value = "รวมเป็นเงิน"
        '
        'Txt_Price_TotalNext
        '
        Me.Txt_Price_TotalNext.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.Txt_Price_TotalNext.Name = "Txt_Price_TotalNext"
        Me.Txt_Price_TotalNext.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Price_TotalNext.Style.Font.Bold = True
        Me.Txt_Price_TotalNext.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_Price_TotalNext
        '
        Me.lbl_Txt_Price_TotalNext.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.lbl_Txt_Price_TotalNext.Name = "lbl_Txt_Price_TotalNext"
        Me.lbl_Txt_Price_TotalNext.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_Price_TotalNext.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_Price_TotalNext.Value = "ยอดสุทธิ"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Print_Preview_TRF
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Print_Preview_TRF"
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
    Friend WithEvents cap_Bil_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_DateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Shop_Name1TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Shop_Name2TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_BilS_Prd_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_BilS_SNTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_BilS_QtyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_UnitTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_BilS_PriceCTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_T_BilS_PriceCTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Shop_Name1DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Shop_Name2DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents BilS_Prd_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents BilS_SNDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents BilS_QtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_UnitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents BilS_PriceCDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents T_BilS_PriceCDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price_Unit As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_Price_Unit As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price_Total As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_Price_Total As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price_TotalNext As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_Price_TotalNext As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
