Partial Class Report_Print_Preview_Bil

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.Lbl_From_Day = New Telerik.Reporting.TextBox()
        Me.Txt_From_Day = New Telerik.Reporting.TextBox()
        Me.Lbl_To_Day = New Telerik.Reporting.TextBox()
        Me.Txt_To_Day = New Telerik.Reporting.TextBox()
        Me.cap_Bil_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_DateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DL_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_QtyinTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_UnitTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_PriceTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_T_PriceTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.DL_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_QtyinDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_UnitDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_PriceDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_T_PriceDataTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_Price = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_Price = New Telerik.Reporting.TextBox()
        Me.Txt_Price2 = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_Price2 = New Telerik.Reporting.TextBox()
        Me.Txt_Price3 = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_Price3 = New Telerik.Reporting.TextBox()
        Me.Lbl_T1 = New Telerik.Reporting.TextBox()
        Me.lbl_Lbl_T1 = New Telerik.Reporting.TextBox()
        Me.Txt_T1 = New Telerik.Reporting.TextBox()
        Me.Txt_T_Price = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_T_Price = New Telerik.Reporting.TextBox()
        Me.Txt_T_Price2 = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_T_Price2 = New Telerik.Reporting.TextBox()
        Me.Txt_T_Price3 = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_T_Price3 = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.Lbl_From_Day, Me.Txt_From_Day, Me.Lbl_To_Day, Me.Txt_To_Day, Me.cap_Bil_IDTextBox, Me.cap_Bil_DateTHTextBox, Me.cap_DL_NameTextBox, Me.cap_P_IDTextBox, Me.cap_P_NameTextBox, Me.cap_P_QtyinTextBox, Me.cap_P_UnitTextBox, Me.cap_P_PriceTextBox, Me.cap_P_T_PriceTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Bil_IDDataTextBox, Me.Bil_DateTHDataTextBox, Me.DL_NameDataTextBox, Me.P_IDDataTextBox, Me.P_NameDataTextBox, Me.P_QtyinDataTextBox, Me.P_UnitDataTextBox, Me.P_PriceDataTextBox, Me.P_T_PriceDataTextBox})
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
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(5.6R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Price, Me.lbl_Txt_Price, Me.Txt_Price2, Me.lbl_Txt_Price2, Me.Txt_Price3, Me.lbl_Txt_Price3, Me.Lbl_T1, Me.lbl_Lbl_T1, Me.Txt_T1, Me.Txt_T_Price, Me.lbl_Txt_T_Price, Me.Txt_T_Price2, Me.lbl_Txt_T_Price2, Me.Txt_T_Price3, Me.lbl_Txt_T_Price3})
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
        Me.titleTextBox.Value = "ใบรับสินค้า"
        '
        'Lbl_From_Day
        '
        Me.Lbl_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Lbl_From_Day.Name = "Lbl_From_Day"
        Me.Lbl_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Lbl_From_Day.Value = "จากวันที่"
        '
        'Txt_From_Day
        '
        Me.Txt_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Txt_From_Day.Name = "Txt_From_Day"
        Me.Txt_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Lbl_To_Day
        '
        Me.Lbl_To_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Lbl_To_Day.Name = "Lbl_To_Day"
        Me.Lbl_To_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Lbl_To_Day.Value = "ถึงวันที่"
        '
        'Txt_To_Day
        '
        Me.Txt_To_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Txt_To_Day.Name = "Txt_To_Day"
        Me.Txt_To_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_Bil_IDTextBox
        '
        Me.cap_Bil_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Bil_IDTextBox.Name = "cap_Bil_IDTextBox"
        Me.cap_Bil_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_IDTextBox.Style.Font.Bold = True
        Me.cap_Bil_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_IDTextBox.Value = "เลขที่"
        '
        'cap_Bil_DateTHTextBox
        '
        Me.cap_Bil_DateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Bil_DateTHTextBox.Name = "cap_Bil_DateTHTextBox"
        Me.cap_Bil_DateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_DateTHTextBox.Style.Font.Bold = True
        Me.cap_Bil_DateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_DateTHTextBox.Value = "วันที่"
        '
        'cap_DL_NameTextBox
        '
        Me.cap_DL_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.222R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_DL_NameTextBox.Name = "cap_DL_NameTextBox"
        Me.cap_DL_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DL_NameTextBox.Style.Font.Bold = True
        Me.cap_DL_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DL_NameTextBox.Value = "ผู้จำหน่าย"
        '
        'cap_P_IDTextBox
        '
        Me.cap_P_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.333R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_P_IDTextBox.Name = "cap_P_IDTextBox"
        Me.cap_P_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_IDTextBox.Style.Font.Bold = True
        Me.cap_P_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_IDTextBox.Value = "รหัส"
        '
        'cap_P_NameTextBox
        '
        Me.cap_P_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.444R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_P_NameTextBox.Name = "cap_P_NameTextBox"
        Me.cap_P_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_NameTextBox.Style.Font.Bold = True
        Me.cap_P_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_NameTextBox.Value = "รายการ"
        '
        'cap_P_QtyinTextBox
        '
        Me.cap_P_QtyinTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.555R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_P_QtyinTextBox.Name = "cap_P_QtyinTextBox"
        Me.cap_P_QtyinTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_QtyinTextBox.Style.Font.Bold = True
        Me.cap_P_QtyinTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_QtyinTextBox.Value = "จำนวน"
        '
        'cap_P_UnitTextBox
        '
        Me.cap_P_UnitTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.666R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_P_UnitTextBox.Name = "cap_P_UnitTextBox"
        Me.cap_P_UnitTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_UnitTextBox.Style.Font.Bold = True
        Me.cap_P_UnitTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_UnitTextBox.Value = "หน่วย"
        '
        'cap_P_PriceTextBox
        '
        Me.cap_P_PriceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.777R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_P_PriceTextBox.Name = "cap_P_PriceTextBox"
        Me.cap_P_PriceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_PriceTextBox.Style.Font.Bold = True
        Me.cap_P_PriceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_PriceTextBox.Value = "ราคา"
        '
        'cap_P_T_PriceTextBox
        '
        Me.cap_P_T_PriceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.888R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_P_T_PriceTextBox.Name = "cap_P_T_PriceTextBox"
        Me.cap_P_T_PriceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_T_PriceTextBox.Style.Font.Bold = True
        Me.cap_P_T_PriceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_T_PriceTextBox.Value = "รวม"
        '
        'Bil_IDDataTextBox
        '
        Me.Bil_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_IDDataTextBox.Name = "Bil_IDDataTextBox"
        Me.Bil_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_IDDataTextBox.Value = "= Fields.Bil_ID"
        '
        'Bil_DateTHDataTextBox
        '
        Me.Bil_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_DateTHDataTextBox.Name = "Bil_DateTHDataTextBox"
        Me.Bil_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_DateTHDataTextBox.Value = "= Fields.Bil_DateTH"
        '
        'DL_NameDataTextBox
        '
        Me.DL_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.222R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DL_NameDataTextBox.Name = "DL_NameDataTextBox"
        Me.DL_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DL_NameDataTextBox.Value = "= Fields.DL_Name"
        '
        'P_IDDataTextBox
        '
        Me.P_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.333R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_IDDataTextBox.Name = "P_IDDataTextBox"
        Me.P_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_IDDataTextBox.Value = "= Fields.P_ID"
        '
        'P_NameDataTextBox
        '
        Me.P_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.444R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_NameDataTextBox.Name = "P_NameDataTextBox"
        Me.P_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_NameDataTextBox.Value = "= Fields.P_Name"
        '
        'P_QtyinDataTextBox
        '
        Me.P_QtyinDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.555R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_QtyinDataTextBox.Name = "P_QtyinDataTextBox"
        Me.P_QtyinDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_QtyinDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.P_QtyinDataTextBox.Format = "{0:N2}"
        Me.P_QtyinDataTextBox.Value = "= Fields.P_Qtyin"
        '
        'P_UnitDataTextBox
        '
        Me.P_UnitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_UnitDataTextBox.Name = "P_UnitDataTextBox"
        Me.P_UnitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_UnitDataTextBox.Value = "= Fields.P_Unit"
        '
        'P_PriceDataTextBox
        '
        Me.P_PriceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.777R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_PriceDataTextBox.Name = "P_PriceDataTextBox"
        Me.P_PriceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_PriceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.P_PriceDataTextBox.Format = "{0:N2}"
        Me.P_PriceDataTextBox.Value = "= Fields.P_Price"
        '
        'P_T_PriceDataTextBox
        '
        Me.P_T_PriceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.888R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_T_PriceDataTextBox.Name = "P_T_PriceDataTextBox"
        Me.P_T_PriceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_T_PriceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.P_T_PriceDataTextBox.Format = "{0:N2}"
        Me.P_T_PriceDataTextBox.Value = "= Fields.P_T_Price"
        '
        'Txt_Price
        '
        Me.Txt_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Price.Name = "Txt_Price"
        Me.Txt_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Price.Style.Font.Bold = True
        Me.Txt_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_Price
        '
        Me.lbl_Txt_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_Txt_Price.Name = "lbl_Txt_Price"
        Me.lbl_Txt_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_Price.Value = "ราคา"
        '
        'Txt_Price2
        '
        Me.Txt_Price2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Price2.Name = "Txt_Price2"
        Me.Txt_Price2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Price2.Style.Font.Bold = True
        Me.Txt_Price2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_Price2
        '
        Me.lbl_Txt_Price2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_Price2.Name = "lbl_Txt_Price2"
        Me.lbl_Txt_Price2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_Price2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_Price2.Value = "ราคา"
        '
        'Txt_Price3
        '
        Me.Txt_Price3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.Txt_Price3.Name = "Txt_Price3"
        Me.Txt_Price3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Price3.Style.Font.Bold = True
        Me.Txt_Price3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_Price3
        '
        Me.lbl_Txt_Price3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.lbl_Txt_Price3.Name = "lbl_Txt_Price3"
        Me.lbl_Txt_Price3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_Price3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_Price3.Value = "ราคา"
        '
        'Lbl_T1
        '
        Me.Lbl_T1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.Lbl_T1.Name = "Lbl_T1"
        Me.Lbl_T1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Lbl_T1.Style.Font.Bold = True
        Me.Lbl_T1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Lbl_T1
        '
        Me.lbl_Lbl_T1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.lbl_Lbl_T1.Name = "lbl_Lbl_T1"
        Me.lbl_Lbl_T1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Lbl_T1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Lbl_T1.Value = "รวมจำนวน"
        '
        'Txt_T1
        '
        Me.Txt_T1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.Txt_T1.Name = "Txt_T1"
        Me.Txt_T1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_T1.Style.Font.Bold = True
        Me.Txt_T1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'Txt_T_Price
        '
        Me.Txt_T_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(3.5R))
        Me.Txt_T_Price.Name = "Txt_T_Price"
        Me.Txt_T_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_T_Price.Style.Font.Bold = True
        Me.Txt_T_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_T_Price
        '
        Me.lbl_Txt_T_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(3.5R))
        Me.lbl_Txt_T_Price.Name = "lbl_Txt_T_Price"
        Me.lbl_Txt_T_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_T_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_T_Price.Value = "รวมเงิน"
        '
        'Txt_T_Price2
        '
        Me.Txt_T_Price2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.Txt_T_Price2.Name = "Txt_T_Price2"
        Me.Txt_T_Price2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_T_Price2.Style.Font.Bold = True
        Me.Txt_T_Price2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_T_Price2
        '
        Me.lbl_Txt_T_Price2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.lbl_Txt_T_Price2.Name = "lbl_Txt_T_Price2"
        Me.lbl_Txt_T_Price2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_T_Price2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_T_Price2.Value = "รวมเงิน"
        '
        'Txt_T_Price3
        '
        Me.Txt_T_Price3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(4.9R))
        Me.Txt_T_Price3.Name = "Txt_T_Price3"
        Me.Txt_T_Price3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_T_Price3.Style.Font.Bold = True
        Me.Txt_T_Price3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_T_Price3
        '
        Me.lbl_Txt_T_Price3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(4.9R))
        Me.lbl_Txt_T_Price3.Name = "lbl_Txt_T_Price3"
        Me.lbl_Txt_T_Price3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_T_Price3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_T_Price3.Value = "รวมเงิน"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_Print_Preview_Bil
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report_Print_Preview_Bil"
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
    Friend WithEvents Lbl_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents Txt_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_To_Day As Telerik.Reporting.TextBox
    Friend WithEvents Txt_To_Day As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_DateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_DL_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_QtyinTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_UnitTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_PriceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_T_PriceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DL_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_QtyinDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_UnitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_PriceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_T_PriceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_Price As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price2 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_Price2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price3 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_Price3 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_T1 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Lbl_T1 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_T1 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_T_Price As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_T_Price As Telerik.Reporting.TextBox
    Friend WithEvents Txt_T_Price2 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_T_Price2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_T_Price3 As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_T_Price3 As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
