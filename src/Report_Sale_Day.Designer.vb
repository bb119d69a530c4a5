Partial Class Report_Sale_Day

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.txt_Date1 = New Telerik.Reporting.TextBox()
        Me.txt_Date2 = New Telerik.Reporting.TextBox()
        Me.Txt_Customer = New Telerik.Reporting.TextBox()
        Me.cap_Date_BilTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_S_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Cus_Name_LastTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_IMEITextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_BranTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_TypeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_EM_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_StatusTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_Price_saleTextBox = New Telerik.Reporting.TextBox()
        Me.Date_BilTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_S_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Cus_Name_LastDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_IMEIDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_BranDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_TypeDataTextBox = New Telerik.Reporting.TextBox()
        Me.EM_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_StatusDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_Price_saleDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_Prd_Price_saleFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_Prd_Price_saleFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.txt_Date1, Me.txt_Date2, Me.Txt_Customer, Me.cap_Date_BilTHTextBox, Me.cap_Bil_S_IDTextBox, Me.cap_Cus_Name_LastTextBox, Me.cap_Prd_IMEITextBox, Me.cap_Prd_NameTextBox, Me.cap_Prd_BranTextBox, Me.cap_Prd_TypeTextBox, Me.cap_EM_NameTextBox, Me.cap_Bil_StatusTextBox, Me.cap_Prd_Price_saleTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Date_BilTHDataTextBox, Me.Bil_S_IDDataTextBox, Me.Cus_Name_LastDataTextBox, Me.Prd_IMEIDataTextBox, Me.Prd_NameDataTextBox, Me.Prd_BranDataTextBox, Me.Prd_TypeDataTextBox, Me.EM_NameDataTextBox, Me.Bil_StatusDataTextBox, Me.Prd_Price_saleDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_Prd_Price_saleFooterTextBox, Me.lbl_SUM_Prd_Price_saleFooterTextBox})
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
        Me.titleTextBox.Value = "รายงานขายรายวัน"
        '
        'txt_Date1
        '
        Me.txt_Date1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_Date1.Name = "txt_Date1"
        Me.txt_Date1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_Date2
        '
        Me.txt_Date2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_Date2.Name = "txt_Date2"
        Me.txt_Date2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_Customer
        '
        Me.Txt_Customer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Txt_Customer.Name = "Txt_Customer"
        Me.Txt_Customer.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_Date_BilTHTextBox
        '
        Me.cap_Date_BilTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Date_BilTHTextBox.Name = "cap_Date_BilTHTextBox"
        Me.cap_Date_BilTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Date_BilTHTextBox.Style.Font.Bold = True
        Me.cap_Date_BilTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Date_BilTHTextBox.Value = "วันที่"
        '
        'cap_Bil_S_IDTextBox
        '
        Me.cap_Bil_S_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Bil_S_IDTextBox.Name = "cap_Bil_S_IDTextBox"
        Me.cap_Bil_S_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_S_IDTextBox.Style.Font.Bold = True
        Me.cap_Bil_S_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_S_IDTextBox.Value = "เลขที่"
        '
        'cap_Cus_Name_LastTextBox
        '
        Me.cap_Cus_Name_LastTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Cus_Name_LastTextBox.Name = "cap_Cus_Name_LastTextBox"
        Me.cap_Cus_Name_LastTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Cus_Name_LastTextBox.Style.Font.Bold = True
        Me.cap_Cus_Name_LastTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Cus_Name_LastTextBox.Value = "ลูกค้า"
        '
        'cap_Prd_IMEITextBox
        '
        Me.cap_Prd_IMEITextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Prd_IMEITextBox.Name = "cap_Prd_IMEITextBox"
        Me.cap_Prd_IMEITextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_IMEITextBox.Style.Font.Bold = True
        Me.cap_Prd_IMEITextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_IMEITextBox.Value = "IMEI"
        '
        'cap_Prd_NameTextBox
        '
        Me.cap_Prd_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Prd_NameTextBox.Name = "cap_Prd_NameTextBox"
        Me.cap_Prd_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_NameTextBox.Style.Font.Bold = True
        Me.cap_Prd_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_NameTextBox.Value = "สินค้า"
        '
        'cap_Prd_BranTextBox
        '
        Me.cap_Prd_BranTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Prd_BranTextBox.Name = "cap_Prd_BranTextBox"
        Me.cap_Prd_BranTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_BranTextBox.Style.Font.Bold = True
        Me.cap_Prd_BranTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_BranTextBox.Value = "ยี่ห้อ"
        '
        'cap_Prd_TypeTextBox
        '
        Me.cap_Prd_TypeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Prd_TypeTextBox.Name = "cap_Prd_TypeTextBox"
        Me.cap_Prd_TypeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_TypeTextBox.Style.Font.Bold = True
        Me.cap_Prd_TypeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_TypeTextBox.Value = "ประเภท"
        '
        'cap_EM_NameTextBox
        '
        Me.cap_EM_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_EM_NameTextBox.Name = "cap_EM_NameTextBox"
        Me.cap_EM_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_EM_NameTextBox.Style.Font.Bold = True
        Me.cap_EM_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_EM_NameTextBox.Value = "พนักงาน"
        '
        'cap_Bil_StatusTextBox
        '
        Me.cap_Bil_StatusTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Bil_StatusTextBox.Name = "cap_Bil_StatusTextBox"
        Me.cap_Bil_StatusTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_StatusTextBox.Style.Font.Bold = True
        Me.cap_Bil_StatusTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_StatusTextBox.Value = "สถานะ"
        '
        'cap_Prd_Price_saleTextBox
        '
        Me.cap_Prd_Price_saleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Prd_Price_saleTextBox.Name = "cap_Prd_Price_saleTextBox"
        Me.cap_Prd_Price_saleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_Price_saleTextBox.Style.Font.Bold = True
        Me.cap_Prd_Price_saleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_Price_saleTextBox.Value = "ราคาขาย"
        '
        'Date_BilTHDataTextBox
        '
        Me.Date_BilTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Date_BilTHDataTextBox.Name = "Date_BilTHDataTextBox"
        Me.Date_BilTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Date_BilTHDataTextBox.Value = "= Fields.Date_BilTH"
        '
        'Bil_S_IDDataTextBox
        '
        Me.Bil_S_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_S_IDDataTextBox.Name = "Bil_S_IDDataTextBox"
        Me.Bil_S_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_S_IDDataTextBox.Value = "= Fields.Bil_S_ID"
        '
        'Cus_Name_LastDataTextBox
        '
        Me.Cus_Name_LastDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Cus_Name_LastDataTextBox.Name = "Cus_Name_LastDataTextBox"
        Me.Cus_Name_LastDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Cus_Name_LastDataTextBox.Value = "= Fields.Cus_Name_Last"
        '
        'Prd_IMEIDataTextBox
        '
        Me.Prd_IMEIDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_IMEIDataTextBox.Name = "Prd_IMEIDataTextBox"
        Me.Prd_IMEIDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_IMEIDataTextBox.Value = "= Fields.Prd_IMEI"
        '
        'Prd_NameDataTextBox
        '
        Me.Prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_NameDataTextBox.Name = "Prd_NameDataTextBox"
        Me.Prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_NameDataTextBox.Value = "= Fields.Prd_Name"
        '
        'Prd_BranDataTextBox
        '
        Me.Prd_BranDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_BranDataTextBox.Name = "Prd_BranDataTextBox"
        Me.Prd_BranDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_BranDataTextBox.Value = "= Fields.Prd_Bran"
        '
        'Prd_TypeDataTextBox
        '
        Me.Prd_TypeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_TypeDataTextBox.Name = "Prd_TypeDataTextBox"
        Me.Prd_TypeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_TypeDataTextBox.Value = "= Fields.Prd_Type"
        '
        'EM_NameDataTextBox
        '
        Me.EM_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.EM_NameDataTextBox.Name = "EM_NameDataTextBox"
        Me.EM_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.EM_NameDataTextBox.Value = "= Fields.EM_Name"
        '
        'Bil_StatusDataTextBox
        '
        Me.Bil_StatusDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_StatusDataTextBox.Name = "Bil_StatusDataTextBox"
        Me.Bil_StatusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_StatusDataTextBox.Value = "= Fields.Bil_Status"
        '
        'Prd_Price_saleDataTextBox
        '
        Me.Prd_Price_saleDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_Price_saleDataTextBox.Name = "Prd_Price_saleDataTextBox"
        Me.Prd_Price_saleDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_Price_saleDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Prd_Price_saleDataTextBox.Format = "{0:N2}"
        Me.Prd_Price_saleDataTextBox.Value = "= Fields.Prd_Price_sale"
        '
        'SUM_Prd_Price_saleFooterTextBox
        '
        Me.SUM_Prd_Price_saleFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_Prd_Price_saleFooterTextBox.Name = "SUM_Prd_Price_saleFooterTextBox"
        Me.SUM_Prd_Price_saleFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_Prd_Price_saleFooterTextBox.Style.Font.Bold = True
        Me.SUM_Prd_Price_saleFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_Prd_Price_saleFooterTextBox.Format = "{0:N2}"
        Me.SUM_Prd_Price_saleFooterTextBox.Value = "= Sum(Fields.Prd_Price_sale)"
        '
        'lbl_SUM_Prd_Price_saleFooterTextBox
        '
        Me.lbl_SUM_Prd_Price_saleFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_Prd_Price_saleFooterTextBox.Name = "lbl_SUM_Prd_Price_saleFooterTextBox"
        Me.lbl_SUM_Prd_Price_saleFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_Prd_Price_saleFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_Prd_Price_saleFooterTextBox.Value = "รวม"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_Sale_Day
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report_Sale_Day"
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
    Friend WithEvents txt_Date1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Customer As Telerik.Reporting.TextBox
    Friend WithEvents cap_Date_BilTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_S_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Cus_Name_LastTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_IMEITextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_BranTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_TypeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_EM_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_StatusTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_Price_saleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Date_BilTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_S_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Cus_Name_LastDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_IMEIDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_BranDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_TypeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents EM_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_StatusDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_Price_saleDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_Prd_Price_saleFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_Prd_Price_saleFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
