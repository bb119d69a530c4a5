Partial Class Report_Bil_Detail_Day

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.txt_Date1 = New Telerik.Reporting.TextBox()
        Me.txt_Date2 = New Telerik.Reporting.TextBox()
        Me.cap_Date_BilTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_IMEITextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Detail_ListTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Qty_ListTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Price_Sale_NextTextBox = New Telerik.Reporting.TextBox()
        Me.cap_EM_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Status_BilTextBox = New Telerik.Reporting.TextBox()
        Me.Date_BilDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_IMEIDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Detail_ListDataTextBox = New Telerik.Reporting.TextBox()
        Me.Qty_ListDataTextBox = New Telerik.Reporting.TextBox()
        Me.Price_Sale_NextDataTextBox = New Telerik.Reporting.TextBox()
        Me.EM_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Status_BilDataTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Price = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_Total_Price = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Discount = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_Total_Discount = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Price_Net = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_Total_Price_Net = New Telerik.Reporting.TextBox()
        Me.Txt_Total_vat = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_Total_vat = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Price_vat_Net = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_Total_Price_vat_Net = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.TextBox1, Me.TextBox15, Me.txt_Date1, Me.txt_Date2, Me.cap_Date_BilTextBox, Me.cap_Bil_IDTextBox, Me.cap_Prd_IMEITextBox, Me.cap_Prd_NameTextBox, Me.cap_Detail_ListTextBox, Me.cap_Qty_ListTextBox, Me.cap_Price_Sale_NextTextBox, Me.cap_EM_NameTextBox, Me.cap_Status_BilTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Date_BilDataTextBox, Me.Bil_IDDataTextBox, Me.Prd_IMEIDataTextBox, Me.Prd_NameDataTextBox, Me.Detail_ListDataTextBox, Me.Qty_ListDataTextBox, Me.Price_Sale_NextDataTextBox, Me.EM_NameDataTextBox, Me.Status_BilDataTextBox})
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
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(3.5R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Total_Price, Me.lbl_Txt_Total_Price, Me.Txt_Total_Discount, Me.lbl_Txt_Total_Discount, Me.Txt_Total_Price_Net, Me.lbl_Txt_Total_Price_Net, Me.Txt_Total_vat, Me.lbl_Txt_Total_vat, Me.Txt_Total_Price_vat_Net, Me.lbl_Txt_Total_Price_vat_Net})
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
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(25R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "รายงานบิลบริการรายวัน"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_Date1
        '
        Me.txt_Date1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_Date1.Name = "txt_Date1"
        Me.txt_Date1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_Date2
        '
        Me.txt_Date2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_Date2.Name = "txt_Date2"
        Me.txt_Date2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_Date_BilTextBox
        '
        Me.cap_Date_BilTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Date_BilTextBox.Name = "cap_Date_BilTextBox"
        Me.cap_Date_BilTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Date_BilTextBox.Style.Font.Bold = True
        Me.cap_Date_BilTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Date_BilTextBox.Value = "วันที่"
        '
        'cap_Bil_IDTextBox
        '
        Me.cap_Bil_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Bil_IDTextBox.Name = "cap_Bil_IDTextBox"
        Me.cap_Bil_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_IDTextBox.Style.Font.Bold = True
        Me.cap_Bil_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_IDTextBox.Value = "เลขที่"
        '
        'cap_Prd_IMEITextBox
        '
        Me.cap_Prd_IMEITextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Prd_IMEITextBox.Name = "cap_Prd_IMEITextBox"
        Me.cap_Prd_IMEITextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_IMEITextBox.Style.Font.Bold = True
        Me.cap_Prd_IMEITextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_IMEITextBox.Value = "IMEI"
        '
        'cap_Prd_NameTextBox
        '
        Me.cap_Prd_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.234R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Prd_NameTextBox.Name = "cap_Prd_NameTextBox"
        Me.cap_Prd_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_NameTextBox.Style.Font.Bold = True
        Me.cap_Prd_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_NameTextBox.Value = "เครื่อง"
        '
        'cap_Detail_ListTextBox
        '
        Me.cap_Detail_ListTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Detail_ListTextBox.Name = "cap_Detail_ListTextBox"
        Me.cap_Detail_ListTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Detail_ListTextBox.Style.Font.Bold = True
        Me.cap_Detail_ListTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Detail_ListTextBox.Value = "รายการ"
        '
        'cap_Qty_ListTextBox
        '
        Me.cap_Qty_ListTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.39R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Qty_ListTextBox.Name = "cap_Qty_ListTextBox"
        Me.cap_Qty_ListTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Qty_ListTextBox.Style.Font.Bold = True
        Me.cap_Qty_ListTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Qty_ListTextBox.Value = "จำนวน"
        '
        'cap_Price_Sale_NextTextBox
        '
        Me.cap_Price_Sale_NextTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.468R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Price_Sale_NextTextBox.Name = "cap_Price_Sale_NextTextBox"
        Me.cap_Price_Sale_NextTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Price_Sale_NextTextBox.Style.Font.Bold = True
        Me.cap_Price_Sale_NextTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Price_Sale_NextTextBox.Value = "ราคา"
        '
        'cap_EM_NameTextBox
        '
        Me.cap_EM_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_EM_NameTextBox.Name = "cap_EM_NameTextBox"
        Me.cap_EM_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_EM_NameTextBox.Style.Font.Bold = True
        Me.cap_EM_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_EM_NameTextBox.Value = "ช่าง"
        '
        'cap_Status_BilTextBox
        '
        Me.cap_Status_BilTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.624R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Status_BilTextBox.Name = "cap_Status_BilTextBox"
        Me.cap_Status_BilTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Status_BilTextBox.Style.Font.Bold = True
        Me.cap_Status_BilTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Status_BilTextBox.Value = "สถานะ"
        '
        'Date_BilDataTextBox
        '
        Me.Date_BilDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Date_BilDataTextBox.Name = "Date_BilDataTextBox"
        Me.Date_BilDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Date_BilDataTextBox.Value = "= Fields.Date_Bil"
        '
        'Bil_IDDataTextBox
        '
        Me.Bil_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_IDDataTextBox.Name = "Bil_IDDataTextBox"
        Me.Bil_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_IDDataTextBox.Value = "= Fields.Bil_ID"
        '
        'Prd_IMEIDataTextBox
        '
        Me.Prd_IMEIDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_IMEIDataTextBox.Name = "Prd_IMEIDataTextBox"
        Me.Prd_IMEIDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_IMEIDataTextBox.Value = "= Fields.Prd_IMEI"
        '
        'Prd_NameDataTextBox
        '
        Me.Prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.234R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_NameDataTextBox.Name = "Prd_NameDataTextBox"
        Me.Prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_NameDataTextBox.Value = "= Fields.Prd_Name"
        '
        'Detail_ListDataTextBox
        '
        Me.Detail_ListDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Detail_ListDataTextBox.Name = "Detail_ListDataTextBox"
        Me.Detail_ListDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Detail_ListDataTextBox.Value = "= Fields.Detail_List"
        '
        'Qty_ListDataTextBox
        '
        Me.Qty_ListDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Qty_ListDataTextBox.Name = "Qty_ListDataTextBox"
        Me.Qty_ListDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Qty_ListDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Qty_ListDataTextBox.Format = "{0:N2}"
        Me.Qty_ListDataTextBox.Value = "= Fields.Qty_List"
        '
        'Price_Sale_NextDataTextBox
        '
        Me.Price_Sale_NextDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.468R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Price_Sale_NextDataTextBox.Name = "Price_Sale_NextDataTextBox"
        Me.Price_Sale_NextDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Price_Sale_NextDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Price_Sale_NextDataTextBox.Format = "{0:N2}"
        Me.Price_Sale_NextDataTextBox.Value = "= Fields.Price_Sale_Next"
        '
        'EM_NameDataTextBox
        '
        Me.EM_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.EM_NameDataTextBox.Name = "EM_NameDataTextBox"
        Me.EM_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.EM_NameDataTextBox.Value = "= Fields.EM_Name"
        '
        'Status_BilDataTextBox
        '
        Me.Status_BilDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.624R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Status_BilDataTextBox.Name = "Status_BilDataTextBox"
        Me.Status_BilDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Status_BilDataTextBox.Value = "= Fields.Status_Bil"
        '
        'Txt_Total_Price
        '
        Me.Txt_Total_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Total_Price.Style.Font.Bold = True
        Me.Txt_Total_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_Total_Price
        '
        Me.lbl_Txt_Total_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_Txt_Total_Price.Name = "lbl_Txt_Total_Price"
        Me.lbl_Txt_Total_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_Total_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_Total_Price.Value = "รวม"
        '
        'Txt_Total_Discount
        '
        Me.Txt_Total_Discount.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Total_Discount.Name = "Txt_Total_Discount"
        Me.Txt_Total_Discount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Total_Discount.Style.Font.Bold = True
        Me.Txt_Total_Discount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_Total_Discount
        '
        Me.lbl_Txt_Total_Discount.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_Total_Discount.Name = "lbl_Txt_Total_Discount"
        Me.lbl_Txt_Total_Discount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_Total_Discount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_Total_Discount.Value = "ส่วนลด"
        '
        'Txt_Total_Price_Net
        '
        Me.Txt_Total_Price_Net.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.Txt_Total_Price_Net.Name = "Txt_Total_Price_Net"
        Me.Txt_Total_Price_Net.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Total_Price_Net.Style.Font.Bold = True
        Me.Txt_Total_Price_Net.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_Total_Price_Net
        '
        Me.lbl_Txt_Total_Price_Net.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.lbl_Txt_Total_Price_Net.Name = "lbl_Txt_Total_Price_Net"
        Me.lbl_Txt_Total_Price_Net.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_Total_Price_Net.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_Total_Price_Net.Value = "หลังหักส่วนลด"
        '
        'Txt_Total_vat
        '
        Me.Txt_Total_vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.Txt_Total_vat.Name = "Txt_Total_vat"
        Me.Txt_Total_vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Total_vat.Style.Font.Bold = True
        Me.Txt_Total_vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_Total_vat
        '
        Me.lbl_Txt_Total_vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.lbl_Txt_Total_vat.Name = "lbl_Txt_Total_vat"
        Me.lbl_Txt_Total_vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_Total_vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_Total_vat.Value = "ภาษี"
        '
        'Txt_Total_Price_vat_Net
        '
        Me.Txt_Total_Price_vat_Net.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.Txt_Total_Price_vat_Net.Name = "Txt_Total_Price_vat_Net"
        Me.Txt_Total_Price_vat_Net.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Total_Price_vat_Net.Style.Font.Bold = True
        Me.Txt_Total_Price_vat_Net.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_Total_Price_vat_Net
        '
        Me.lbl_Txt_Total_Price_vat_Net.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.lbl_Txt_Total_Price_vat_Net.Name = "lbl_Txt_Total_Price_vat_Net"
        Me.lbl_Txt_Total_Price_vat_Net.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_Total_Price_vat_Net.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_Total_Price_vat_Net.Value = "ยอดสุทธิ"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_Bil_Detail_Day
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report_Bil_Detail_Day"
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
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date2 As Telerik.Reporting.TextBox
    Friend WithEvents cap_Date_BilTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_IMEITextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Detail_ListTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Qty_ListTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Price_Sale_NextTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_EM_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Status_BilTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Date_BilDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_IMEIDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Detail_ListDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Qty_ListDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Price_Sale_NextDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents EM_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Status_BilDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Price As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_Total_Price As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Discount As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_Total_Discount As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Price_Net As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_Total_Price_Net As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_vat As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_Total_vat As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Price_vat_Net As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_Total_Price_vat_Net As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
