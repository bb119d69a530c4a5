Partial Class Report_salary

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
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.Txt_From_Day = New Telerik.Reporting.TextBox()
        Me.cap_bil_idTextBox = New Telerik.Reporting.TextBox()
        Me.cap_cycle_monthTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_sr_payment_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Em_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_category_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_M_typeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_M_detailTextBox = New Telerik.Reporting.TextBox()
        Me.cap_M_incomeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_M_paidTextBox = New Telerik.Reporting.TextBox()
        Me.cap_M_balanceTextBox = New Telerik.Reporting.TextBox()
        Me.bil_idDataTextBox = New Telerik.Reporting.TextBox()
        Me.cycle_monthTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.sr_payment_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.Em_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.category_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.M_typeDataTextBox = New Telerik.Reporting.TextBox()
        Me.M_detailDataTextBox = New Telerik.Reporting.TextBox()
        Me.M_incomeDataTextBox = New Telerik.Reporting.TextBox()
        Me.M_paidDataTextBox = New Telerik.Reporting.TextBox()
        Me.M_balanceDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_M_incomeFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_M_incomeFooterTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_M_paidFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_M_paidFooterTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_M_balanceFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_M_balanceFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.Txt_From_Day, Me.cap_bil_idTextBox, Me.cap_cycle_monthTHTextBox, Me.cap_sr_payment_dateTHTextBox, Me.cap_Em_NameTextBox, Me.cap_category_nameTextBox, Me.cap_M_typeTextBox, Me.cap_M_detailTextBox, Me.cap_M_incomeTextBox, Me.cap_M_paidTextBox, Me.cap_M_balanceTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.bil_idDataTextBox, Me.cycle_monthTHDataTextBox, Me.sr_payment_dateTHDataTextBox, Me.Em_NameDataTextBox, Me.category_nameDataTextBox, Me.M_typeDataTextBox, Me.M_detailDataTextBox, Me.M_incomeDataTextBox, Me.M_paidDataTextBox, Me.M_balanceDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_M_incomeFooterTextBox, Me.lbl_SUM_M_incomeFooterTextBox, Me.SUM_M_paidFooterTextBox, Me.lbl_SUM_M_paidFooterTextBox, Me.SUM_M_balanceFooterTextBox, Me.lbl_SUM_M_balanceFooterTextBox})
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
        Me.titleTextBox.Value = "รายละเอียดการจ่ายเงินเดือน"
        '
        'txt_shop_name
        '
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_add
        '
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_From_Day
        '
        Me.Txt_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Txt_From_Day.Name = "Txt_From_Day"
        Me.Txt_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_bil_idTextBox
        '
        Me.cap_bil_idTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_bil_idTextBox.Name = "cap_bil_idTextBox"
        Me.cap_bil_idTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_bil_idTextBox.Style.Font.Bold = True
        Me.cap_bil_idTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_bil_idTextBox.Value = "เลขที่"
        '
        'cap_cycle_monthTHTextBox
        '
        Me.cap_cycle_monthTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_cycle_monthTHTextBox.Name = "cap_cycle_monthTHTextBox"
        Me.cap_cycle_monthTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_cycle_monthTHTextBox.Style.Font.Bold = True
        Me.cap_cycle_monthTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_cycle_monthTHTextBox.Value = "รอบ"
        '
        'cap_sr_payment_dateTHTextBox
        '
        Me.cap_sr_payment_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_sr_payment_dateTHTextBox.Name = "cap_sr_payment_dateTHTextBox"
        Me.cap_sr_payment_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_sr_payment_dateTHTextBox.Style.Font.Bold = True
        Me.cap_sr_payment_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_sr_payment_dateTHTextBox.Value = "วันที่จ่าย"
        '
        'cap_Em_NameTextBox
        '
        Me.cap_Em_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Em_NameTextBox.Name = "cap_Em_NameTextBox"
        Me.cap_Em_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Em_NameTextBox.Style.Font.Bold = True
        Me.cap_Em_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Em_NameTextBox.Value = "พนักงาน"
        '
        'cap_category_nameTextBox
        '
        Me.cap_category_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_category_nameTextBox.Name = "cap_category_nameTextBox"
        Me.cap_category_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_category_nameTextBox.Style.Font.Bold = True
        Me.cap_category_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_category_nameTextBox.Value = "แผนก"
        '
        'cap_M_typeTextBox
        '
        Me.cap_M_typeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_M_typeTextBox.Name = "cap_M_typeTextBox"
        Me.cap_M_typeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_M_typeTextBox.Style.Font.Bold = True
        Me.cap_M_typeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_M_typeTextBox.Value = "ประเภท"
        '
        'cap_M_detailTextBox
        '
        Me.cap_M_detailTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_M_detailTextBox.Name = "cap_M_detailTextBox"
        Me.cap_M_detailTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_M_detailTextBox.Style.Font.Bold = True
        Me.cap_M_detailTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_M_detailTextBox.Value = "รายการ"
        '
        'cap_M_incomeTextBox
        '
        Me.cap_M_incomeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_M_incomeTextBox.Name = "cap_M_incomeTextBox"
        Me.cap_M_incomeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_M_incomeTextBox.Style.Font.Bold = True
        Me.cap_M_incomeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_M_incomeTextBox.Value = "รายได้"
        '
        'cap_M_paidTextBox
        '
        Me.cap_M_paidTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_M_paidTextBox.Name = "cap_M_paidTextBox"
        Me.cap_M_paidTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_M_paidTextBox.Style.Font.Bold = True
        Me.cap_M_paidTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_M_paidTextBox.Value = "รายการหัก"
        '
        'cap_M_balanceTextBox
        '
        Me.cap_M_balanceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_M_balanceTextBox.Name = "cap_M_balanceTextBox"
        Me.cap_M_balanceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_M_balanceTextBox.Style.Font.Bold = True
        Me.cap_M_balanceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_M_balanceTextBox.Value = "คงเหลือ"
        '
        'bil_idDataTextBox
        '
        Me.bil_idDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.bil_idDataTextBox.Name = "bil_idDataTextBox"
        Me.bil_idDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.bil_idDataTextBox.Value = "= Fields.bil_id"
        '
        'cycle_monthTHDataTextBox
        '
        Me.cycle_monthTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.cycle_monthTHDataTextBox.Name = "cycle_monthTHDataTextBox"
        Me.cycle_monthTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.cycle_monthTHDataTextBox.Value = "= Fields.cycle_monthTH"
        '
        'sr_payment_dateTHDataTextBox
        '
        Me.sr_payment_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.sr_payment_dateTHDataTextBox.Name = "sr_payment_dateTHDataTextBox"
        Me.sr_payment_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.sr_payment_dateTHDataTextBox.Value = "= Fields.sr_payment_dateTH"
        '
        'Em_NameDataTextBox
        '
        Me.Em_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Em_NameDataTextBox.Name = "Em_NameDataTextBox"
        Me.Em_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Em_NameDataTextBox.Value = "= Fields.Em_Name"
        '
        'category_nameDataTextBox
        '
        Me.category_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.category_nameDataTextBox.Name = "category_nameDataTextBox"
        Me.category_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.category_nameDataTextBox.Value = "= Fields.category_name"
        '
        'M_typeDataTextBox
        '
        Me.M_typeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.M_typeDataTextBox.Name = "M_typeDataTextBox"
        Me.M_typeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.M_typeDataTextBox.Value = "= Fields.M_type"
        '
        'M_detailDataTextBox
        '
        Me.M_detailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.M_detailDataTextBox.Name = "M_detailDataTextBox"
        Me.M_detailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.M_detailDataTextBox.Value = "= Fields.M_detail"
        '
        'M_incomeDataTextBox
        '
        Me.M_incomeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.M_incomeDataTextBox.Name = "M_incomeDataTextBox"
        Me.M_incomeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.M_incomeDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.M_incomeDataTextBox.Format = "{0:N2}"
        Me.M_incomeDataTextBox.Value = "= Fields.M_income"
        '
        'M_paidDataTextBox
        '
        Me.M_paidDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.M_paidDataTextBox.Name = "M_paidDataTextBox"
        Me.M_paidDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.M_paidDataTextBox.Value = "= Fields.M_paid"
        '
        'M_balanceDataTextBox
        '
        Me.M_balanceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.M_balanceDataTextBox.Name = "M_balanceDataTextBox"
        Me.M_balanceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.M_balanceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.M_balanceDataTextBox.Format = "{0:N2}"
        Me.M_balanceDataTextBox.Value = "= Fields.M_balance"
        '
        'SUM_M_incomeFooterTextBox
        '
        Me.SUM_M_incomeFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_M_incomeFooterTextBox.Name = "SUM_M_incomeFooterTextBox"
        Me.SUM_M_incomeFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_M_incomeFooterTextBox.Style.Font.Bold = True
        Me.SUM_M_incomeFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_M_incomeFooterTextBox.Format = "{0:N2}"
        Me.SUM_M_incomeFooterTextBox.Value = "= Sum(Fields.M_income)"
        '
        'lbl_SUM_M_incomeFooterTextBox
        '
        Me.lbl_SUM_M_incomeFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_M_incomeFooterTextBox.Name = "lbl_SUM_M_incomeFooterTextBox"
        Me.lbl_SUM_M_incomeFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_M_incomeFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_M_incomeFooterTextBox.Value = "รวมรายได้"
        '
        'SUM_M_paidFooterTextBox
        '
        Me.SUM_M_paidFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_M_paidFooterTextBox.Name = "SUM_M_paidFooterTextBox"
        Me.SUM_M_paidFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_M_paidFooterTextBox.Style.Font.Bold = True
        Me.SUM_M_paidFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_M_paidFooterTextBox.Format = "{0:N2}"
        Me.SUM_M_paidFooterTextBox.Value = "= Sum(Fields.M_paid)"
        '
        'lbl_SUM_M_paidFooterTextBox
        '
        Me.lbl_SUM_M_paidFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_M_paidFooterTextBox.Name = "lbl_SUM_M_paidFooterTextBox"
        Me.lbl_SUM_M_paidFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_M_paidFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_M_paidFooterTextBox.Value = "รวมรายการหัก"
        '
        'SUM_M_balanceFooterTextBox
        '
        Me.SUM_M_balanceFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.SUM_M_balanceFooterTextBox.Name = "SUM_M_balanceFooterTextBox"
        Me.SUM_M_balanceFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_M_balanceFooterTextBox.Style.Font.Bold = True
        Me.SUM_M_balanceFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_M_balanceFooterTextBox.Format = "{0:N2}"
        Me.SUM_M_balanceFooterTextBox.Value = "= Sum(Fields.M_balance)"
        '
        'lbl_SUM_M_balanceFooterTextBox
        '
        Me.lbl_SUM_M_balanceFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.lbl_SUM_M_balanceFooterTextBox.Name = "lbl_SUM_M_balanceFooterTextBox"
        Me.lbl_SUM_M_balanceFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_M_balanceFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_M_balanceFooterTextBox.Value = "รวมคงเหลือ"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_salary
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report_salary"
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
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents cap_bil_idTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_cycle_monthTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_sr_payment_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Em_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_category_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_M_typeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_M_detailTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_M_incomeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_M_paidTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_M_balanceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents bil_idDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cycle_monthTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sr_payment_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Em_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents category_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents M_typeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents M_detailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents M_incomeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents M_paidDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents M_balanceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_M_incomeFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_M_incomeFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_M_paidFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_M_paidFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_M_balanceFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_M_balanceFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
