Partial Class Report6_Money

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Phone = New Telerik.Reporting.TextBox()
        Me.Txt_Title_Bill = New Telerik.Reporting.TextBox()
        Me.Lbl_sevice_Bil = New Telerik.Reporting.TextBox()
        Me.txt_alert_text = New Telerik.Reporting.TextBox()
        Me.cap_Month_Year_ServiceTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Cus_Name_LastTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_PriceTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Persen_PriceTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bath_DayTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Total_PriceTextBox = New Telerik.Reporting.TextBox()
        Me.cap_EM_NameTextBox = New Telerik.Reporting.TextBox()
        Me.Month_Year_ServiceTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Cus_Name_LastDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_PriceDataTextBox = New Telerik.Reporting.TextBox()
        Me.Persen_PriceDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bath_DayDataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_PriceDataTextBox = New Telerik.Reporting.TextBox()
        Me.EM_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_Total_PriceFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_Total_PriceFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3.6R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.Txt_Shop_Name, Me.Txt_Shop_Add, Me.Txt_Shop_Phone, Me.Txt_Title_Bill, Me.Lbl_sevice_Bil, Me.txt_alert_text, Me.cap_Month_Year_ServiceTHTextBox, Me.cap_Bil_IDTextBox, Me.cap_Cus_Name_LastTextBox, Me.cap_Prd_NameTextBox, Me.cap_Prd_PriceTextBox, Me.cap_Persen_PriceTextBox, Me.cap_Bath_DayTextBox, Me.cap_Total_PriceTextBox, Me.cap_EM_NameTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Month_Year_ServiceTHDataTextBox, Me.Bil_IDDataTextBox, Me.Cus_Name_LastDataTextBox, Me.Prd_NameDataTextBox, Me.Prd_PriceDataTextBox, Me.Persen_PriceDataTextBox, Me.Bath_DayDataTextBox, Me.Total_PriceDataTextBox, Me.EM_NameDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_Total_PriceFooterTextBox, Me.lbl_SUM_Total_PriceFooterTextBox})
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
        Me.titleTextBox.Value = "รายงานรับเงินรายเดือน"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_Shop_Phone
        '
        Me.Txt_Shop_Phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Txt_Shop_Phone.Name = "Txt_Shop_Phone"
        Me.Txt_Shop_Phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_Title_Bill
        '
        Me.Txt_Title_Bill.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Txt_Title_Bill.Name = "Txt_Title_Bill"
        Me.Txt_Title_Bill.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Lbl_sevice_Bil
        '
        Me.Lbl_sevice_Bil.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.Lbl_sevice_Bil.Name = "Lbl_sevice_Bil"
        Me.Lbl_sevice_Bil.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_alert_text
        '
        Me.txt_alert_text.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txt_alert_text.Name = "txt_alert_text"
        Me.txt_alert_text.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_Month_Year_ServiceTHTextBox
        '
        Me.cap_Month_Year_ServiceTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Month_Year_ServiceTHTextBox.Name = "cap_Month_Year_ServiceTHTextBox"
        Me.cap_Month_Year_ServiceTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Month_Year_ServiceTHTextBox.Style.Font.Bold = True
        Me.cap_Month_Year_ServiceTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Month_Year_ServiceTHTextBox.Value = "เดือน"
        '
        'cap_Bil_IDTextBox
        '
        Me.cap_Bil_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Bil_IDTextBox.Name = "cap_Bil_IDTextBox"
        Me.cap_Bil_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_IDTextBox.Style.Font.Bold = True
        Me.cap_Bil_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_IDTextBox.Value = "เลขที่"
        '
        'cap_Cus_Name_LastTextBox
        '
        Me.cap_Cus_Name_LastTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Cus_Name_LastTextBox.Name = "cap_Cus_Name_LastTextBox"
        Me.cap_Cus_Name_LastTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Cus_Name_LastTextBox.Style.Font.Bold = True
        Me.cap_Cus_Name_LastTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Cus_Name_LastTextBox.Value = "ลูกค้า"
        '
        'cap_Prd_NameTextBox
        '
        Me.cap_Prd_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.234R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Prd_NameTextBox.Name = "cap_Prd_NameTextBox"
        Me.cap_Prd_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_NameTextBox.Style.Font.Bold = True
        Me.cap_Prd_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_NameTextBox.Value = "ทรัพย์"
        '
        'cap_Prd_PriceTextBox
        '
        Me.cap_Prd_PriceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Prd_PriceTextBox.Name = "cap_Prd_PriceTextBox"
        Me.cap_Prd_PriceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_PriceTextBox.Style.Font.Bold = True
        Me.cap_Prd_PriceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_PriceTextBox.Value = "เงินต้น"
        '
        'cap_Persen_PriceTextBox
        '
        Me.cap_Persen_PriceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.39R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Persen_PriceTextBox.Name = "cap_Persen_PriceTextBox"
        Me.cap_Persen_PriceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Persen_PriceTextBox.Style.Font.Bold = True
        Me.cap_Persen_PriceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Persen_PriceTextBox.Value = "ดอกเบี้ย %"
        '
        'cap_Bath_DayTextBox
        '
        Me.cap_Bath_DayTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.468R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Bath_DayTextBox.Name = "cap_Bath_DayTextBox"
        Me.cap_Bath_DayTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bath_DayTextBox.Style.Font.Bold = True
        Me.cap_Bath_DayTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bath_DayTextBox.Value = "ดอกเบี้ย"
        '
        'cap_Total_PriceTextBox
        '
        Me.cap_Total_PriceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Total_PriceTextBox.Name = "cap_Total_PriceTextBox"
        Me.cap_Total_PriceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Total_PriceTextBox.Style.Font.Bold = True
        Me.cap_Total_PriceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Total_PriceTextBox.Value = "รวม"
        '
        'cap_EM_NameTextBox
        '
        Me.cap_EM_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.624R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_EM_NameTextBox.Name = "cap_EM_NameTextBox"
        Me.cap_EM_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_EM_NameTextBox.Style.Font.Bold = True
        Me.cap_EM_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_EM_NameTextBox.Value = "พนักงาน"
        '
        'Month_Year_ServiceTHDataTextBox
        '
        Me.Month_Year_ServiceTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Month_Year_ServiceTHDataTextBox.Name = "Month_Year_ServiceTHDataTextBox"
        Me.Month_Year_ServiceTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Month_Year_ServiceTHDataTextBox.Value = "= Fields.Month_Year_ServiceTH"
        '
        'Bil_IDDataTextBox
        '
        Me.Bil_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_IDDataTextBox.Name = "Bil_IDDataTextBox"
        Me.Bil_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_IDDataTextBox.Value = "= Fields.Bil_ID"
        '
        'Cus_Name_LastDataTextBox
        '
        Me.Cus_Name_LastDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Cus_Name_LastDataTextBox.Name = "Cus_Name_LastDataTextBox"
        Me.Cus_Name_LastDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Cus_Name_LastDataTextBox.Value = "= Fields.Cus_Name_Last"
        '
        'Prd_NameDataTextBox
        '
        Me.Prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.234R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_NameDataTextBox.Name = "Prd_NameDataTextBox"
        Me.Prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_NameDataTextBox.Value = "= Fields.Prd_Name"
        '
        'Prd_PriceDataTextBox
        '
        Me.Prd_PriceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_PriceDataTextBox.Name = "Prd_PriceDataTextBox"
        Me.Prd_PriceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_PriceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Prd_PriceDataTextBox.Format = "{0:N2}"
        Me.Prd_PriceDataTextBox.Value = "= Fields.Prd_Price"
        '
        'Persen_PriceDataTextBox
        '
        Me.Persen_PriceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Persen_PriceDataTextBox.Name = "Persen_PriceDataTextBox"
        Me.Persen_PriceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Persen_PriceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Persen_PriceDataTextBox.Format = "{0:N2}"
        Me.Persen_PriceDataTextBox.Value = "= Fields.Persen_Price"
        '
        'Bath_DayDataTextBox
        '
        Me.Bath_DayDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.468R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bath_DayDataTextBox.Name = "Bath_DayDataTextBox"
        Me.Bath_DayDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bath_DayDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Bath_DayDataTextBox.Format = "{0:N2}"
        Me.Bath_DayDataTextBox.Value = "= Fields.Bath_Day"
        '
        'Total_PriceDataTextBox
        '
        Me.Total_PriceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_PriceDataTextBox.Name = "Total_PriceDataTextBox"
        Me.Total_PriceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_PriceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_PriceDataTextBox.Format = "{0:N2}"
        Me.Total_PriceDataTextBox.Value = "= Fields.Total_Price"
        '
        'EM_NameDataTextBox
        '
        Me.EM_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.624R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.EM_NameDataTextBox.Name = "EM_NameDataTextBox"
        Me.EM_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.EM_NameDataTextBox.Value = "= Fields.EM_Name"
        '
        'SUM_Total_PriceFooterTextBox
        '
        Me.SUM_Total_PriceFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_Total_PriceFooterTextBox.Name = "SUM_Total_PriceFooterTextBox"
        Me.SUM_Total_PriceFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_Total_PriceFooterTextBox.Style.Font.Bold = True
        Me.SUM_Total_PriceFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_Total_PriceFooterTextBox.Format = "{0:N2}"
        Me.SUM_Total_PriceFooterTextBox.Value = "= Sum(Fields.Total_Price)"
        '
        'lbl_SUM_Total_PriceFooterTextBox
        '
        Me.lbl_SUM_Total_PriceFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_Total_PriceFooterTextBox.Name = "lbl_SUM_Total_PriceFooterTextBox"
        Me.lbl_SUM_Total_PriceFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_Total_PriceFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_Total_PriceFooterTextBox.Value = "รวม"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report6_Money
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report6_Money"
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
    Friend WithEvents Txt_Shop_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Phone As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Title_Bill As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_sevice_Bil As Telerik.Reporting.TextBox
    Friend WithEvents txt_alert_text As Telerik.Reporting.TextBox
    Friend WithEvents cap_Month_Year_ServiceTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Cus_Name_LastTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_PriceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Persen_PriceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bath_DayTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Total_PriceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_EM_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Month_Year_ServiceTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Cus_Name_LastDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_PriceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Persen_PriceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bath_DayDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_PriceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents EM_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_Total_PriceFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_Total_PriceFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
