Partial Class Print_Preview_MR_bill

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.txt_shop_name = New Telerik.Reporting.TextBox()
        Me.txt_shop_detail = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.txt_shop_add2 = New Telerik.Reporting.TextBox()
        Me.txt_shop_phone_email = New Telerik.Reporting.TextBox()
        Me.txt_shop_taxid = New Telerik.Reporting.TextBox()
        Me.cap_mr_numberTextBox = New Telerik.Reporting.TextBox()
        Me.cap_mr_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_PJ_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_H_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_quantityTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_UnitTextBox = New Telerik.Reporting.TextBox()
        Me.cap_unit_priceTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_priceTextBox = New Telerik.Reporting.TextBox()
        Me.Panel_price_header = New Telerik.Reporting.Panel()
        Me.mr_numberDataTextBox = New Telerik.Reporting.TextBox()
        Me.mr_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.PJ_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.H_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.quantityDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_UnitDataTextBox = New Telerik.Reporting.TextBox()
        Me.unit_priceDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_priceDataTextBox = New Telerik.Reporting.TextBox()
        Me.Panel_price = New Telerik.Reporting.Panel()
        Me.SUM_total_priceFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_total_priceFooterTextBox = New Telerik.Reporting.TextBox()
        Me.Panel_price_total = New Telerik.Reporting.Panel()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3.6R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_detail, Me.txt_shop_add, Me.txt_shop_add2, Me.txt_shop_phone_email, Me.txt_shop_taxid, Me.cap_mr_numberTextBox, Me.cap_mr_dateTHTextBox, Me.cap_PJ_NameTextBox, Me.cap_H_NameTextBox, Me.cap_P_NameTextBox, Me.cap_quantityTextBox, Me.cap_P_UnitTextBox, Me.Panel_price_header})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.mr_numberDataTextBox, Me.mr_dateTHDataTextBox, Me.PJ_NameDataTextBox, Me.H_NameDataTextBox, Me.P_NameDataTextBox, Me.quantityDataTextBox, Me.P_UnitDataTextBox, Me.Panel_price})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel_price_total})
        Me.reportFooter.Name = "reportFooter"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.3R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "ใบขอเบิกวัสดุ (MR)"
        '
        'txt_shop_name
        '
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_detail
        '
        Me.txt_shop_detail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.85R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_detail.Name = "txt_shop_detail"
        Me.txt_shop_detail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_add
        '
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_add2
        '
        Me.txt_shop_add2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.85R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_shop_add2.Name = "txt_shop_add2"
        Me.txt_shop_add2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_phone_email
        '
        Me.txt_shop_phone_email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txt_shop_phone_email.Name = "txt_shop_phone_email"
        Me.txt_shop_phone_email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_taxid
        '
        Me.txt_shop_taxid.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.85R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txt_shop_taxid.Name = "txt_shop_taxid"
        Me.txt_shop_taxid.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_mr_numberTextBox
        '
        Me.cap_mr_numberTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_mr_numberTextBox.Name = "cap_mr_numberTextBox"
        Me.cap_mr_numberTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_mr_numberTextBox.Style.Font.Bold = True
        Me.cap_mr_numberTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_mr_numberTextBox.Value = "เลขที่ MR"
        '
        'cap_mr_dateTHTextBox
        '
        Me.cap_mr_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_mr_dateTHTextBox.Name = "cap_mr_dateTHTextBox"
        Me.cap_mr_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_mr_dateTHTextBox.Style.Font.Bold = True
        Me.cap_mr_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_mr_dateTHTextBox.Value = "วันที่"
        '
        'cap_PJ_NameTextBox
        '
        Me.cap_PJ_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.222R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_PJ_NameTextBox.Name = "cap_PJ_NameTextBox"
        Me.cap_PJ_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_PJ_NameTextBox.Style.Font.Bold = True
        Me.cap_PJ_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_PJ_NameTextBox.Value = "โครงการ"
        '
        'cap_H_NameTextBox
        '
        Me.cap_H_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.333R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_H_NameTextBox.Name = "cap_H_NameTextBox"
        Me.cap_H_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_H_NameTextBox.Style.Font.Bold = True
        Me.cap_H_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_H_NameTextBox.Value = "บ้าน"
        '
        'cap_P_NameTextBox
        '
        Me.cap_P_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.444R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_P_NameTextBox.Name = "cap_P_NameTextBox"
        Me.cap_P_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_NameTextBox.Style.Font.Bold = True
        Me.cap_P_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_NameTextBox.Value = "รายการ"
        '
        'cap_quantityTextBox
        '
        Me.cap_quantityTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.555R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_quantityTextBox.Name = "cap_quantityTextBox"
        Me.cap_quantityTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_quantityTextBox.Style.Font.Bold = True
        Me.cap_quantityTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_quantityTextBox.Value = "จำนวน"
        '
        'cap_P_UnitTextBox
        '
        Me.cap_P_UnitTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.666R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_P_UnitTextBox.Name = "cap_P_UnitTextBox"
        Me.cap_P_UnitTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_UnitTextBox.Style.Font.Bold = True
        Me.cap_P_UnitTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_UnitTextBox.Value = "หน่วย"
        '
        'cap_unit_priceTextBox
        '
        Me.cap_unit_priceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.cap_unit_priceTextBox.Name = "cap_unit_priceTextBox"
        Me.cap_unit_priceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_unit_priceTextBox.Style.Font.Bold = True
        Me.cap_unit_priceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_unit_priceTextBox.Value = "ราคา/หน่วย"
        '
        'cap_total_priceTextBox
        '
        Me.cap_total_priceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.cap_total_priceTextBox.Name = "cap_total_priceTextBox"
        Me.cap_total_priceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_priceTextBox.Style.Font.Bold = True
        Me.cap_total_priceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_priceTextBox.Value = "จำนวนเงิน"
        '
        'Panel_price_header
        '
        Me.Panel_price_header.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.cap_unit_priceTextBox, Me.cap_total_priceTextBox})
        Me.Panel_price_header.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.777R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.Panel_price_header.Name = "Panel_price_header"
        Me.Panel_price_header.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.223R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        '
        'mr_numberDataTextBox
        '
        Me.mr_numberDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.mr_numberDataTextBox.Name = "mr_numberDataTextBox"
        Me.mr_numberDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.mr_numberDataTextBox.Value = "= Fields.mr_number"
        '
        'mr_dateTHDataTextBox
        '
        Me.mr_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.mr_dateTHDataTextBox.Name = "mr_dateTHDataTextBox"
        Me.mr_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.mr_dateTHDataTextBox.Value = "= Fields.mr_dateTH"
        '
        'PJ_NameDataTextBox
        '
        Me.PJ_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.222R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PJ_NameDataTextBox.Name = "PJ_NameDataTextBox"
        Me.PJ_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.PJ_NameDataTextBox.Value = "= Fields.PJ_Name"
        '
        'H_NameDataTextBox
        '
        Me.H_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.333R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.H_NameDataTextBox.Name = "H_NameDataTextBox"
        Me.H_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.H_NameDataTextBox.Value = "= Fields.H_Name"
        '
        'P_NameDataTextBox
        '
        Me.P_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.444R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_NameDataTextBox.Name = "P_NameDataTextBox"
        Me.P_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_NameDataTextBox.Value = "= Fields.P_Name"
        '
        'quantityDataTextBox
        '
        Me.quantityDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.555R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.quantityDataTextBox.Name = "quantityDataTextBox"
        Me.quantityDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.quantityDataTextBox.Value = "= Fields.quantity"
        '
        'P_UnitDataTextBox
        '
        Me.P_UnitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_UnitDataTextBox.Name = "P_UnitDataTextBox"
        Me.P_UnitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_UnitDataTextBox.Value = "= Fields.P_Unit"
        '
        'unit_priceDataTextBox
        '
        Me.unit_priceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.unit_priceDataTextBox.Name = "unit_priceDataTextBox"
        Me.unit_priceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.unit_priceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.unit_priceDataTextBox.Format = "{0:N2}"
        Me.unit_priceDataTextBox.Value = "= Fields.unit_price"
        '
        'total_priceDataTextBox
        '
        Me.total_priceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_priceDataTextBox.Name = "total_priceDataTextBox"
        Me.total_priceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_priceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_priceDataTextBox.Format = "{0:N2}"
        Me.total_priceDataTextBox.Value = "= Fields.total_price"
        '
        'Panel_price
        '
        Me.Panel_price.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.unit_priceDataTextBox, Me.total_priceDataTextBox})
        Me.Panel_price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.777R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel_price.Name = "Panel_price"
        Me.Panel_price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.223R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        '
        'SUM_total_priceFooterTextBox
        '
        Me.SUM_total_priceFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_total_priceFooterTextBox.Name = "SUM_total_priceFooterTextBox"
        Me.SUM_total_priceFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_total_priceFooterTextBox.Style.Font.Bold = True
        Me.SUM_total_priceFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_total_priceFooterTextBox.Format = "{0:N2}"
        Me.SUM_total_priceFooterTextBox.Value = "= Sum(Fields.total_price)"
        '
        'lbl_SUM_total_priceFooterTextBox
        '
        Me.lbl_SUM_total_priceFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_total_priceFooterTextBox.Name = "lbl_SUM_total_priceFooterTextBox"
        Me.lbl_SUM_total_priceFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_total_priceFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_total_priceFooterTextBox.Value = "รวมเป็นเงิน"
        '
        'Panel_price_total
        '
        Me.Panel_price_total.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_total_priceFooterTextBox, Me.lbl_SUM_total_priceFooterTextBox})
        Me.Panel_price_total.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel_price_total.Name = "Panel_price_total"
        Me.Panel_price_total.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Print_Preview_MR_bill
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Print_Preview_MR_bill"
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
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_detail As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add2 As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_phone_email As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_taxid As Telerik.Reporting.TextBox
    Friend WithEvents cap_mr_numberTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_mr_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_PJ_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_H_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_quantityTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_UnitTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_unit_priceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_priceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Panel_price_header As Telerik.Reporting.Panel
    Friend WithEvents mr_numberDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents mr_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents PJ_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents H_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents quantityDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_UnitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents unit_priceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_priceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Panel_price As Telerik.Reporting.Panel
    Friend WithEvents SUM_total_priceFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_total_priceFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Panel_price_total As Telerik.Reporting.Panel
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
