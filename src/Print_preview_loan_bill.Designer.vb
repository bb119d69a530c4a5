Partial Class Print_preview_loan_bill

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.txt_shop_name = New Telerik.Reporting.TextBox()
        Me.txt_shop_name_sine = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.cap_contract_noTextBox = New Telerik.Reporting.TextBox()
        Me.cap_contract_dateTextBox = New Telerik.Reporting.TextBox()
        Me.cap_creditor_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_loan_type_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_loan_amountTextBox = New Telerik.Reporting.TextBox()
        Me.cap_interest_rateTextBox = New Telerik.Reporting.TextBox()
        Me.cap_year_countTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Interest_AmountTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_amountTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Monthly_amountTextBox = New Telerik.Reporting.TextBox()
        Me.contract_noDataTextBox = New Telerik.Reporting.TextBox()
        Me.contract_dateDataTextBox = New Telerik.Reporting.TextBox()
        Me.creditor_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.loan_type_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.loan_amountDataTextBox = New Telerik.Reporting.TextBox()
        Me.interest_rateDataTextBox = New Telerik.Reporting.TextBox()
        Me.year_countDataTextBox = New Telerik.Reporting.TextBox()
        Me.Interest_AmountDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_amountDataTextBox = New Telerik.Reporting.TextBox()
        Me.Monthly_amountDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_name_sine, Me.txt_shop_add, Me.cap_contract_noTextBox, Me.cap_contract_dateTextBox, Me.cap_creditor_nameTextBox, Me.cap_loan_type_nameTextBox, Me.cap_loan_amountTextBox, Me.cap_interest_rateTextBox, Me.cap_year_countTextBox, Me.cap_Interest_AmountTextBox, Me.cap_total_amountTextBox, Me.cap_Monthly_amountTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.contract_noDataTextBox, Me.contract_dateDataTextBox, Me.creditor_nameDataTextBox, Me.loan_type_nameDataTextBox, Me.loan_amountDataTextBox, Me.interest_rateDataTextBox, Me.year_countDataTextBox, Me.Interest_AmountDataTextBox, Me.total_amountDataTextBox, Me.Monthly_amountDataTextBox})
        Me.detail.Name = "detail"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageInfoTextBox})
        Me.pageFooter.Name = "pageFooter"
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
        Me.titleTextBox.Value = "สัญญาเงินกู้"
        '
        'txt_shop_name
        '
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_name_sine
        '
        Me.txt_shop_name_sine.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.85R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_name_sine.Name = "txt_shop_name_sine"
        Me.txt_shop_name_sine.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_add
        '
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_contract_noTextBox
        '
        Me.cap_contract_noTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_contract_noTextBox.Name = "cap_contract_noTextBox"
        Me.cap_contract_noTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_contract_noTextBox.Style.Font.Bold = True
        Me.cap_contract_noTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_contract_noTextBox.Value = "เลขที่สัญญา"
        '
        'cap_contract_dateTextBox
        '
        Me.cap_contract_dateTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_contract_dateTextBox.Name = "cap_contract_dateTextBox"
        Me.cap_contract_dateTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_contract_dateTextBox.Style.Font.Bold = True
        Me.cap_contract_dateTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_contract_dateTextBox.Value = "วันที่"
        '
        'cap_creditor_nameTextBox
        '
        Me.cap_creditor_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_creditor_nameTextBox.Name = "cap_creditor_nameTextBox"
        Me.cap_creditor_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_creditor_nameTextBox.Style.Font.Bold = True
        Me.cap_creditor_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_creditor_nameTextBox.Value = "เจ้าหนี้"
        '
        'cap_loan_type_nameTextBox
        '
        Me.cap_loan_type_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.7R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_loan_type_nameTextBox.Name = "cap_loan_type_nameTextBox"
        Me.cap_loan_type_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_loan_type_nameTextBox.Style.Font.Bold = True
        Me.cap_loan_type_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_loan_type_nameTextBox.Value = "ประเภท"
        '
        'cap_loan_amountTextBox
        '
        Me.cap_loan_amountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_loan_amountTextBox.Name = "cap_loan_amountTextBox"
        Me.cap_loan_amountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_loan_amountTextBox.Style.Font.Bold = True
        Me.cap_loan_amountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_loan_amountTextBox.Value = "เงินต้น"
        '
        'cap_interest_rateTextBox
        '
        Me.cap_interest_rateTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_interest_rateTextBox.Name = "cap_interest_rateTextBox"
        Me.cap_interest_rateTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_interest_rateTextBox.Style.Font.Bold = True
        Me.cap_interest_rateTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_interest_rateTextBox.Value = "ดอกเบี้ย %"
        '
        'cap_year_countTextBox
        '
        Me.cap_year_countTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_year_countTextBox.Name = "cap_year_countTextBox"
        Me.cap_year_countTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_year_countTextBox.Style.Font.Bold = True
        Me.cap_year_countTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_year_countTextBox.Value = "ปี"
        '
        'cap_Interest_AmountTextBox
        '
        Me.cap_Interest_AmountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.3R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Interest_AmountTextBox.Name = "cap_Interest_AmountTextBox"
        Me.cap_Interest_AmountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Interest_AmountTextBox.Style.Font.Bold = True
        Me.cap_Interest_AmountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Interest_AmountTextBox.Value = "ดอกเบี้ย"
        '
        'cap_total_amountTextBox
        '
        Me.cap_total_amountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_total_amountTextBox.Name = "cap_total_amountTextBox"
        Me.cap_total_amountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_amountTextBox.Style.Font.Bold = True
        Me.cap_total_amountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_amountTextBox.Value = "รวม"
        '
        'cap_Monthly_amountTextBox
        '
        Me.cap_Monthly_amountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.1R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Monthly_amountTextBox.Name = "cap_Monthly_amountTextBox"
        Me.cap_Monthly_amountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Monthly_amountTextBox.Style.Font.Bold = True
        Me.cap_Monthly_amountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Monthly_amountTextBox.Value = "งวดละ"
        '
        'contract_noDataTextBox
        '
        Me.contract_noDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.contract_noDataTextBox.Name = "contract_noDataTextBox"
        Me.contract_noDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.contract_noDataTextBox.Value = "= Fields.contract_no"
        '
        'contract_dateDataTextBox
        '
        Me.contract_dateDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.contract_dateDataTextBox.Name = "contract_dateDataTextBox"
        Me.contract_dateDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.contract_dateDataTextBox.Value = "= Fields.contract_date"
        '
        'creditor_nameDataTextBox
        '
        Me.creditor_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.creditor_nameDataTextBox.Name = "creditor_nameDataTextBox"
        Me.creditor_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.creditor_nameDataTextBox.Value = "= Fields.creditor_name"
        '
        'loan_type_nameDataTextBox
        '
        Me.loan_type_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.loan_type_nameDataTextBox.Name = "loan_type_nameDataTextBox"
        Me.loan_type_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.loan_type_nameDataTextBox.Value = "= Fields.loan_type_name"
        '
        'loan_amountDataTextBox
        '
        Me.loan_amountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.loan_amountDataTextBox.Name = "loan_amountDataTextBox"
        Me.loan_amountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.loan_amountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.loan_amountDataTextBox.Format = "{0:N2}"
        Me.loan_amountDataTextBox.Value = "= Fields.loan_amount"
        '
        'interest_rateDataTextBox
        '
        Me.interest_rateDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.interest_rateDataTextBox.Name = "interest_rateDataTextBox"
        Me.interest_rateDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.interest_rateDataTextBox.Value = "= Fields.interest_rate"
        '
        'year_countDataTextBox
        '
        Me.year_countDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.year_countDataTextBox.Name = "year_countDataTextBox"
        Me.year_countDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.year_countDataTextBox.Value = "= Fields.year_count"
        '
        'Interest_AmountDataTextBox
        '
        Me.Interest_AmountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Interest_AmountDataTextBox.Name = "Interest_AmountDataTextBox"
        Me.Interest_AmountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Interest_AmountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Interest_AmountDataTextBox.Format = "{0:N2}"
        Me.Interest_AmountDataTextBox.Value = "= Fields.Interest_Amount"
        '
        'total_amountDataTextBox
        '
        Me.total_amountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_amountDataTextBox.Name = "total_amountDataTextBox"
        Me.total_amountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_amountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_amountDataTextBox.Format = "{0:N2}"
        Me.total_amountDataTextBox.Value = "= Fields.total_amount"
        '
        'Monthly_amountDataTextBox
        '
        Me.Monthly_amountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Monthly_amountDataTextBox.Name = "Monthly_amountDataTextBox"
        Me.Monthly_amountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Monthly_amountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Monthly_amountDataTextBox.Format = "{0:N2}"
        Me.Monthly_amountDataTextBox.Value = "= Fields.Monthly_amount"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Print_preview_loan_bill
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Print_preview_loan_bill"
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
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_name_sine As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents cap_contract_noTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_contract_dateTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_creditor_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_loan_type_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_loan_amountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_interest_rateTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_year_countTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Interest_AmountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_amountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Monthly_amountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents contract_noDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents contract_dateDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents creditor_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents loan_type_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents loan_amountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents interest_rateDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents year_countDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Interest_AmountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_amountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Monthly_amountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
