Partial Class Report10_Summary_day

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
        Me.txt_Date1 = New Telerik.Reporting.TextBox()
        Me.txt_Date2 = New Telerik.Reporting.TextBox()
        Me.cap_Date_ServiceTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_PrincipalSummaryTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DefaultSummaryTextBox = New Telerik.Reporting.TextBox()
        Me.cap_AdvanceInterestSummaryTextBox = New Telerik.Reporting.TextBox()
        Me.cap_InterestSummaryTextBox = New Telerik.Reporting.TextBox()
        Me.cap_OverduefinesSummaryTextBox = New Telerik.Reporting.TextBox()
        Me.cap_OtherExpensesSummaryTextBox = New Telerik.Reporting.TextBox()
        Me.cap_RedemptionSummaryTextBox = New Telerik.Reporting.TextBox()
        Me.cap_TotalReceiptsSummaryTextBox = New Telerik.Reporting.TextBox()
        Me.Date_ServiceTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.PrincipalSummaryDataTextBox = New Telerik.Reporting.TextBox()
        Me.DefaultSummaryDataTextBox = New Telerik.Reporting.TextBox()
        Me.AdvanceInterestSummaryDataTextBox = New Telerik.Reporting.TextBox()
        Me.InterestSummaryDataTextBox = New Telerik.Reporting.TextBox()
        Me.OverduefinesSummaryDataTextBox = New Telerik.Reporting.TextBox()
        Me.OtherExpensesSummaryDataTextBox = New Telerik.Reporting.TextBox()
        Me.RedemptionSummaryDataTextBox = New Telerik.Reporting.TextBox()
        Me.TotalReceiptsSummaryDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_TotalReceiptsSummaryFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_TotalReceiptsSummaryFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3.6R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.Txt_Shop_Name, Me.Txt_Shop_Add, Me.Txt_Shop_Phone, Me.txt_Date1, Me.txt_Date2, Me.cap_Date_ServiceTHTextBox, Me.cap_PrincipalSummaryTextBox, Me.cap_DefaultSummaryTextBox, Me.cap_AdvanceInterestSummaryTextBox, Me.cap_InterestSummaryTextBox, Me.cap_OverduefinesSummaryTextBox, Me.cap_OtherExpensesSummaryTextBox, Me.cap_RedemptionSummaryTextBox, Me.cap_TotalReceiptsSummaryTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Date_ServiceTHDataTextBox, Me.PrincipalSummaryDataTextBox, Me.DefaultSummaryDataTextBox, Me.AdvanceInterestSummaryDataTextBox, Me.InterestSummaryDataTextBox, Me.OverduefinesSummaryDataTextBox, Me.OtherExpensesSummaryDataTextBox, Me.RedemptionSummaryDataTextBox, Me.TotalReceiptsSummaryDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_TotalReceiptsSummaryFooterTextBox, Me.lbl_SUM_TotalReceiptsSummaryFooterTextBox})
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
        Me.titleTextBox.Value = "สรุปรายรับรายวัน"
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
        'txt_Date1
        '
        Me.txt_Date1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_Date1.Name = "txt_Date1"
        Me.txt_Date1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_Date2
        '
        Me.txt_Date2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txt_Date2.Name = "txt_Date2"
        Me.txt_Date2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_Date_ServiceTHTextBox
        '
        Me.cap_Date_ServiceTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Date_ServiceTHTextBox.Name = "cap_Date_ServiceTHTextBox"
        Me.cap_Date_ServiceTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Date_ServiceTHTextBox.Style.Font.Bold = True
        Me.cap_Date_ServiceTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Date_ServiceTHTextBox.Value = "วันที่"
        '
        'cap_PrincipalSummaryTextBox
        '
        Me.cap_PrincipalSummaryTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_PrincipalSummaryTextBox.Name = "cap_PrincipalSummaryTextBox"
        Me.cap_PrincipalSummaryTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_PrincipalSummaryTextBox.Style.Font.Bold = True
        Me.cap_PrincipalSummaryTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_PrincipalSummaryTextBox.Value = "เงินต้น"
        '
        'cap_DefaultSummaryTextBox
        '
        Me.cap_DefaultSummaryTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_DefaultSummaryTextBox.Name = "cap_DefaultSummaryTextBox"
        Me.cap_DefaultSummaryTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DefaultSummaryTextBox.Style.Font.Bold = True
        Me.cap_DefaultSummaryTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DefaultSummaryTextBox.Value = "ค่าปรับ"
        '
        'cap_AdvanceInterestSummaryTextBox
        '
        Me.cap_AdvanceInterestSummaryTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.234R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_AdvanceInterestSummaryTextBox.Name = "cap_AdvanceInterestSummaryTextBox"
        Me.cap_AdvanceInterestSummaryTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_AdvanceInterestSummaryTextBox.Style.Font.Bold = True
        Me.cap_AdvanceInterestSummaryTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_AdvanceInterestSummaryTextBox.Value = "ดอกเบี้ยล่วงหน้า"
        '
        'cap_InterestSummaryTextBox
        '
        Me.cap_InterestSummaryTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_InterestSummaryTextBox.Name = "cap_InterestSummaryTextBox"
        Me.cap_InterestSummaryTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_InterestSummaryTextBox.Style.Font.Bold = True
        Me.cap_InterestSummaryTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_InterestSummaryTextBox.Value = "ดอกเบี้ย"
        '
        'cap_OverduefinesSummaryTextBox
        '
        Me.cap_OverduefinesSummaryTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.39R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_OverduefinesSummaryTextBox.Name = "cap_OverduefinesSummaryTextBox"
        Me.cap_OverduefinesSummaryTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_OverduefinesSummaryTextBox.Style.Font.Bold = True
        Me.cap_OverduefinesSummaryTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_OverduefinesSummaryTextBox.Value = "ค่าปรับเกินกำหนด"
        '
        'cap_OtherExpensesSummaryTextBox
        '
        Me.cap_OtherExpensesSummaryTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.468R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_OtherExpensesSummaryTextBox.Name = "cap_OtherExpensesSummaryTextBox"
        Me.cap_OtherExpensesSummaryTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_OtherExpensesSummaryTextBox.Style.Font.Bold = True
        Me.cap_OtherExpensesSummaryTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_OtherExpensesSummaryTextBox.Value = "อื่นๆ"
        '
        'cap_RedemptionSummaryTextBox
        '
        Me.cap_RedemptionSummaryTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_RedemptionSummaryTextBox.Name = "cap_RedemptionSummaryTextBox"
        Me.cap_RedemptionSummaryTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_RedemptionSummaryTextBox.Style.Font.Bold = True
        Me.cap_RedemptionSummaryTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_RedemptionSummaryTextBox.Value = "ไถ่ถอน"
        '
        'cap_TotalReceiptsSummaryTextBox
        '
        Me.cap_TotalReceiptsSummaryTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.624R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_TotalReceiptsSummaryTextBox.Name = "cap_TotalReceiptsSummaryTextBox"
        Me.cap_TotalReceiptsSummaryTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_TotalReceiptsSummaryTextBox.Style.Font.Bold = True
        Me.cap_TotalReceiptsSummaryTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_TotalReceiptsSummaryTextBox.Value = "รวมรับ"
        '
        'Date_ServiceTHDataTextBox
        '
        Me.Date_ServiceTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Date_ServiceTHDataTextBox.Name = "Date_ServiceTHDataTextBox"
        Me.Date_ServiceTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Date_ServiceTHDataTextBox.Value = "= Fields.Date_ServiceTH"
        '
        'PrincipalSummaryDataTextBox
        '
        Me.PrincipalSummaryDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PrincipalSummaryDataTextBox.Name = "PrincipalSummaryDataTextBox"
        Me.PrincipalSummaryDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.PrincipalSummaryDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.PrincipalSummaryDataTextBox.Format = "{0:N2}"
        Me.PrincipalSummaryDataTextBox.Value = "= Fields.PrincipalSummary"
        '
        'DefaultSummaryDataTextBox
        '
        Me.DefaultSummaryDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DefaultSummaryDataTextBox.Name = "DefaultSummaryDataTextBox"
        Me.DefaultSummaryDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DefaultSummaryDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.DefaultSummaryDataTextBox.Format = "{0:N2}"
        Me.DefaultSummaryDataTextBox.Value = "= Fields.DefaultSummary"
        '
        'AdvanceInterestSummaryDataTextBox
        '
        Me.AdvanceInterestSummaryDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.234R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.AdvanceInterestSummaryDataTextBox.Name = "AdvanceInterestSummaryDataTextBox"
        Me.AdvanceInterestSummaryDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.AdvanceInterestSummaryDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.AdvanceInterestSummaryDataTextBox.Format = "{0:N2}"
        Me.AdvanceInterestSummaryDataTextBox.Value = "= Fields.AdvanceInterestSummary"
        '
        'InterestSummaryDataTextBox
        '
        Me.InterestSummaryDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.InterestSummaryDataTextBox.Name = "InterestSummaryDataTextBox"
        Me.InterestSummaryDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.InterestSummaryDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.InterestSummaryDataTextBox.Format = "{0:N2}"
        Me.InterestSummaryDataTextBox.Value = "= Fields.InterestSummary"
        '
        'OverduefinesSummaryDataTextBox
        '
        Me.OverduefinesSummaryDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.OverduefinesSummaryDataTextBox.Name = "OverduefinesSummaryDataTextBox"
        Me.OverduefinesSummaryDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.OverduefinesSummaryDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.OverduefinesSummaryDataTextBox.Format = "{0:N2}"
        Me.OverduefinesSummaryDataTextBox.Value = "= Fields.OverduefinesSummary"
        '
        'OtherExpensesSummaryDataTextBox
        '
        Me.OtherExpensesSummaryDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.468R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.OtherExpensesSummaryDataTextBox.Name = "OtherExpensesSummaryDataTextBox"
        Me.OtherExpensesSummaryDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.OtherExpensesSummaryDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.OtherExpensesSummaryDataTextBox.Format = "{0:N2}"
        Me.OtherExpensesSummaryDataTextBox.Value = "= Fields.OtherExpensesSummary"
        '
        'RedemptionSummaryDataTextBox
        '
        Me.RedemptionSummaryDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.RedemptionSummaryDataTextBox.Name = "RedemptionSummaryDataTextBox"
        Me.RedemptionSummaryDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.RedemptionSummaryDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.RedemptionSummaryDataTextBox.Format = "{0:N2}"
        Me.RedemptionSummaryDataTextBox.Value = "= Fields.RedemptionSummary"
        '
        'TotalReceiptsSummaryDataTextBox
        '
        Me.TotalReceiptsSummaryDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.624R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TotalReceiptsSummaryDataTextBox.Name = "TotalReceiptsSummaryDataTextBox"
        Me.TotalReceiptsSummaryDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TotalReceiptsSummaryDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TotalReceiptsSummaryDataTextBox.Format = "{0:N2}"
        Me.TotalReceiptsSummaryDataTextBox.Value = "= Fields.TotalReceiptsSummary"
        '
        'SUM_TotalReceiptsSummaryFooterTextBox
        '
        Me.SUM_TotalReceiptsSummaryFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_TotalReceiptsSummaryFooterTextBox.Name = "SUM_TotalReceiptsSummaryFooterTextBox"
        Me.SUM_TotalReceiptsSummaryFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_TotalReceiptsSummaryFooterTextBox.Style.Font.Bold = True
        Me.SUM_TotalReceiptsSummaryFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_TotalReceiptsSummaryFooterTextBox.Format = "{0:N2}"
        Me.SUM_TotalReceiptsSummaryFooterTextBox.Value = "= Sum(Fields.TotalReceiptsSummary)"
        '
        'lbl_SUM_TotalReceiptsSummaryFooterTextBox
        '
        Me.lbl_SUM_TotalReceiptsSummaryFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_TotalReceiptsSummaryFooterTextBox.Name = "lbl_SUM_TotalReceiptsSummaryFooterTextBox"
        Me.lbl_SUM_TotalReceiptsSummaryFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_TotalReceiptsSummaryFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_TotalReceiptsSummaryFooterTextBox.Value = "รวมทั้งหมด"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report10_Summary_day
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report10_Summary_day"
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
    Friend WithEvents txt_Date1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date2 As Telerik.Reporting.TextBox
    Friend WithEvents cap_Date_ServiceTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_PrincipalSummaryTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_DefaultSummaryTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_AdvanceInterestSummaryTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_InterestSummaryTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_OverduefinesSummaryTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_OtherExpensesSummaryTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_RedemptionSummaryTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_TotalReceiptsSummaryTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Date_ServiceTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents PrincipalSummaryDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DefaultSummaryDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents AdvanceInterestSummaryDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents InterestSummaryDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents OverduefinesSummaryDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents OtherExpensesSummaryDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents RedemptionSummaryDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TotalReceiptsSummaryDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_TotalReceiptsSummaryFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_TotalReceiptsSummaryFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
