Partial Class Report_Print_Preview_Bil_List

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_From_Day = New Telerik.Reporting.TextBox()
        Me.Txt_To_Day = New Telerik.Reporting.TextBox()
        Me.cap_Bil_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_LotidTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_dateEndTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_QtyoutTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_UnitTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_PriceSTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_T_PriceSTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DL_NameTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_LotidDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_dateEndTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_QtyoutDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_UnitDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_PriceSDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_T_PriceSDataTextBox = New Telerik.Reporting.TextBox()
        Me.DL_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_P_T_PriceSFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_P_T_PriceSFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(2.4R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.Txt_From_Day, Me.Txt_To_Day, Me.cap_Bil_dateTHTextBox, Me.cap_Bil_IDTextBox, Me.cap_P_IDTextBox, Me.cap_P_NameTextBox, Me.cap_P_LotidTextBox, Me.cap_P_dateEndTHTextBox, Me.cap_P_QtyoutTextBox, Me.cap_P_UnitTextBox, Me.cap_P_PriceSTextBox, Me.cap_P_T_PriceSTextBox, Me.cap_DL_NameTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Bil_dateTHDataTextBox, Me.Bil_IDDataTextBox, Me.P_IDDataTextBox, Me.P_NameDataTextBox, Me.P_LotidDataTextBox, Me.P_dateEndTHDataTextBox, Me.P_QtyoutDataTextBox, Me.P_UnitDataTextBox, Me.P_PriceSDataTextBox, Me.P_T_PriceSDataTextBox, Me.DL_NameDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_P_T_PriceSFooterTextBox, Me.lbl_SUM_P_T_PriceSFooterTextBox})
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
        Me.titleTextBox.Value = "รายการเบิกสินค้า"
        '
        'Txt_From_Day
        '
        Me.Txt_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Txt_From_Day.Name = "Txt_From_Day"
        Me.Txt_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_To_Day
        '
        Me.Txt_To_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Txt_To_Day.Name = "Txt_To_Day"
        Me.Txt_To_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_Bil_dateTHTextBox
        '
        Me.cap_Bil_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Bil_dateTHTextBox.Name = "cap_Bil_dateTHTextBox"
        Me.cap_Bil_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_dateTHTextBox.Style.Font.Bold = True
        Me.cap_Bil_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_dateTHTextBox.Value = "วันที่"
        '
        'cap_Bil_IDTextBox
        '
        Me.cap_Bil_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Bil_IDTextBox.Name = "cap_Bil_IDTextBox"
        Me.cap_Bil_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_IDTextBox.Style.Font.Bold = True
        Me.cap_Bil_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_IDTextBox.Value = "เลขที่"
        '
        'cap_P_IDTextBox
        '
        Me.cap_P_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.036R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_P_IDTextBox.Name = "cap_P_IDTextBox"
        Me.cap_P_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_IDTextBox.Style.Font.Bold = True
        Me.cap_P_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_IDTextBox.Value = "รหัส"
        '
        'cap_P_NameTextBox
        '
        Me.cap_P_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.554R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_P_NameTextBox.Name = "cap_P_NameTextBox"
        Me.cap_P_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_NameTextBox.Style.Font.Bold = True
        Me.cap_P_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_NameTextBox.Value = "สินค้า"
        '
        'cap_P_LotidTextBox
        '
        Me.cap_P_LotidTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.072R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_P_LotidTextBox.Name = "cap_P_LotidTextBox"
        Me.cap_P_LotidTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_LotidTextBox.Style.Font.Bold = True
        Me.cap_P_LotidTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_LotidTextBox.Value = "Lot"
        '
        'cap_P_dateEndTHTextBox
        '
        Me.cap_P_dateEndTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_P_dateEndTHTextBox.Name = "cap_P_dateEndTHTextBox"
        Me.cap_P_dateEndTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_dateEndTHTextBox.Style.Font.Bold = True
        Me.cap_P_dateEndTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_dateEndTHTextBox.Value = "หมดอายุ"
        '
        'cap_P_QtyoutTextBox
        '
        Me.cap_P_QtyoutTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.108R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_P_QtyoutTextBox.Name = "cap_P_QtyoutTextBox"
        Me.cap_P_QtyoutTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_QtyoutTextBox.Style.Font.Bold = True
        Me.cap_P_QtyoutTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_QtyoutTextBox.Value = "จำนวน"
        '
        'cap_P_UnitTextBox
        '
        Me.cap_P_UnitTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.626R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_P_UnitTextBox.Name = "cap_P_UnitTextBox"
        Me.cap_P_UnitTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_UnitTextBox.Style.Font.Bold = True
        Me.cap_P_UnitTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_UnitTextBox.Value = "หน่วย"
        '
        'cap_P_PriceSTextBox
        '
        Me.cap_P_PriceSTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.144R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_P_PriceSTextBox.Name = "cap_P_PriceSTextBox"
        Me.cap_P_PriceSTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_PriceSTextBox.Style.Font.Bold = True
        Me.cap_P_PriceSTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_PriceSTextBox.Value = "ราคา"
        '
        'cap_P_T_PriceSTextBox
        '
        Me.cap_P_T_PriceSTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.662R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_P_T_PriceSTextBox.Name = "cap_P_T_PriceSTextBox"
        Me.cap_P_T_PriceSTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_T_PriceSTextBox.Style.Font.Bold = True
        Me.cap_P_T_PriceSTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_T_PriceSTextBox.Value = "รวม"
        '
        'cap_DL_NameTextBox
        '
        Me.cap_DL_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.18R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_DL_NameTextBox.Name = "cap_DL_NameTextBox"
        Me.cap_DL_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DL_NameTextBox.Style.Font.Bold = True
        Me.cap_DL_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DL_NameTextBox.Value = "ผู้เบิก"
        '
        'Bil_dateTHDataTextBox
        '
        Me.Bil_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_dateTHDataTextBox.Name = "Bil_dateTHDataTextBox"
        Me.Bil_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_dateTHDataTextBox.Value = "= Fields.Bil_dateTH"
        '
        'Bil_IDDataTextBox
        '
        Me.Bil_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_IDDataTextBox.Name = "Bil_IDDataTextBox"
        Me.Bil_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_IDDataTextBox.Value = "= Fields.Bil_ID"
        '
        'P_IDDataTextBox
        '
        Me.P_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.036R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_IDDataTextBox.Name = "P_IDDataTextBox"
        Me.P_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_IDDataTextBox.Value = "= Fields.P_ID"
        '
        'P_NameDataTextBox
        '
        Me.P_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.554R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_NameDataTextBox.Name = "P_NameDataTextBox"
        Me.P_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_NameDataTextBox.Value = "= Fields.P_Name"
        '
        'P_LotidDataTextBox
        '
        Me.P_LotidDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.072R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_LotidDataTextBox.Name = "P_LotidDataTextBox"
        Me.P_LotidDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_LotidDataTextBox.Value = "= Fields.P_Lotid"
        '
        'P_dateEndTHDataTextBox
        '
        Me.P_dateEndTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_dateEndTHDataTextBox.Name = "P_dateEndTHDataTextBox"
        Me.P_dateEndTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_dateEndTHDataTextBox.Value = "= Fields.P_dateEndTH"
        '
        'P_QtyoutDataTextBox
        '
        Me.P_QtyoutDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.108R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_QtyoutDataTextBox.Name = "P_QtyoutDataTextBox"
        Me.P_QtyoutDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_QtyoutDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.P_QtyoutDataTextBox.Format = "{0:N2}"
        Me.P_QtyoutDataTextBox.Value = "= Fields.P_Qtyout"
        '
        'P_UnitDataTextBox
        '
        Me.P_UnitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.626R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_UnitDataTextBox.Name = "P_UnitDataTextBox"
        Me.P_UnitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_UnitDataTextBox.Value = "= Fields.P_Unit"
        '
        'P_PriceSDataTextBox
        '
        Me.P_PriceSDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.144R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_PriceSDataTextBox.Name = "P_PriceSDataTextBox"
        Me.P_PriceSDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_PriceSDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.P_PriceSDataTextBox.Format = "{0:N2}"
        Me.P_PriceSDataTextBox.Value = "= Fields.P_PriceS"
        '
        'P_T_PriceSDataTextBox
        '
        Me.P_T_PriceSDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.662R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_T_PriceSDataTextBox.Name = "P_T_PriceSDataTextBox"
        Me.P_T_PriceSDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_T_PriceSDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.P_T_PriceSDataTextBox.Format = "{0:N2}"
        Me.P_T_PriceSDataTextBox.Value = "= Fields.P_T_PriceS"
        '
        'DL_NameDataTextBox
        '
        Me.DL_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.18R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DL_NameDataTextBox.Name = "DL_NameDataTextBox"
        Me.DL_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DL_NameDataTextBox.Value = "= Fields.DL_Name"
        '
        'SUM_P_T_PriceSFooterTextBox
        '
        Me.SUM_P_T_PriceSFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_P_T_PriceSFooterTextBox.Name = "SUM_P_T_PriceSFooterTextBox"
        Me.SUM_P_T_PriceSFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_P_T_PriceSFooterTextBox.Style.Font.Bold = True
        Me.SUM_P_T_PriceSFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_P_T_PriceSFooterTextBox.Format = "{0:N2}"
        Me.SUM_P_T_PriceSFooterTextBox.Value = "= Sum(Fields.P_T_PriceS)"
        '
        'lbl_SUM_P_T_PriceSFooterTextBox
        '
        Me.lbl_SUM_P_T_PriceSFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_P_T_PriceSFooterTextBox.Name = "lbl_SUM_P_T_PriceSFooterTextBox"
        Me.lbl_SUM_P_T_PriceSFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_P_T_PriceSFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_P_T_PriceSFooterTextBox.Value = "รวมเงิน"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_Print_Preview_Bil_List
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report_Print_Preview_Bil_List"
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
    Friend WithEvents Txt_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents Txt_To_Day As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_LotidTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_dateEndTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_QtyoutTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_UnitTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_PriceSTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_T_PriceSTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_DL_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_LotidDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_dateEndTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_QtyoutDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_UnitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_PriceSDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_T_PriceSDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DL_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_P_T_PriceSFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_P_T_PriceSFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
