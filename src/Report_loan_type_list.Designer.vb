Partial Class Report_loan_type_list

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
        Me.cap_loan_type_codeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_loan_type_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_descriptionTextBox = New Telerik.Reporting.TextBox()
        Me.cap_loan_amountTextBox = New Telerik.Reporting.TextBox()
        Me.cap_interest_amountTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_amountTextBox = New Telerik.Reporting.TextBox()
        Me.cap_payment_amountTextBox = New Telerik.Reporting.TextBox()
        Me.cap_balanceTextBox = New Telerik.Reporting.TextBox()
        Me.loan_type_codeDataTextBox = New Telerik.Reporting.TextBox()
        Me.loan_type_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.descriptionDataTextBox = New Telerik.Reporting.TextBox()
        Me.loan_amountDataTextBox = New Telerik.Reporting.TextBox()
        Me.interest_amountDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_amountDataTextBox = New Telerik.Reporting.TextBox()
        Me.payment_amountDataTextBox = New Telerik.Reporting.TextBox()
        Me.balanceDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_balanceFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_balanceFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.cap_loan_type_codeTextBox, Me.cap_loan_type_nameTextBox, Me.cap_descriptionTextBox, Me.cap_loan_amountTextBox, Me.cap_interest_amountTextBox, Me.cap_total_amountTextBox, Me.cap_payment_amountTextBox, Me.cap_balanceTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.loan_type_codeDataTextBox, Me.loan_type_nameDataTextBox, Me.descriptionDataTextBox, Me.loan_amountDataTextBox, Me.interest_amountDataTextBox, Me.total_amountDataTextBox, Me.payment_amountDataTextBox, Me.balanceDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_balanceFooterTextBox, Me.lbl_SUM_balanceFooterTextBox})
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
        Me.titleTextBox.Value = "ประเภทเงินกู้"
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
        'cap_loan_type_codeTextBox
        '
        Me.cap_loan_type_codeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_loan_type_codeTextBox.Name = "cap_loan_type_codeTextBox"
        Me.cap_loan_type_codeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_loan_type_codeTextBox.Style.Font.Bold = True
        Me.cap_loan_type_codeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_loan_type_codeTextBox.Value = "รหัส"
        '
        'cap_loan_type_nameTextBox
        '
        Me.cap_loan_type_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_loan_type_nameTextBox.Name = "cap_loan_type_nameTextBox"
        Me.cap_loan_type_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_loan_type_nameTextBox.Style.Font.Bold = True
        Me.cap_loan_type_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_loan_type_nameTextBox.Value = "ประเภท"
        '
        'cap_descriptionTextBox
        '
        Me.cap_descriptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.924R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_descriptionTextBox.Name = "cap_descriptionTextBox"
        Me.cap_descriptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_descriptionTextBox.Style.Font.Bold = True
        Me.cap_descriptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_descriptionTextBox.Value = "รายละเอียด"
        '
        'cap_loan_amountTextBox
        '
        Me.cap_loan_amountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.386R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_loan_amountTextBox.Name = "cap_loan_amountTextBox"
        Me.cap_loan_amountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_loan_amountTextBox.Style.Font.Bold = True
        Me.cap_loan_amountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_loan_amountTextBox.Value = "เงินต้น"
        '
        'cap_interest_amountTextBox
        '
        Me.cap_interest_amountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.848R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_interest_amountTextBox.Name = "cap_interest_amountTextBox"
        Me.cap_interest_amountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_interest_amountTextBox.Style.Font.Bold = True
        Me.cap_interest_amountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_interest_amountTextBox.Value = "ดอกเบี้ย"
        '
        'cap_total_amountTextBox
        '
        Me.cap_total_amountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.31R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_total_amountTextBox.Name = "cap_total_amountTextBox"
        Me.cap_total_amountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_amountTextBox.Style.Font.Bold = True
        Me.cap_total_amountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_amountTextBox.Value = "รวม"
        '
        'cap_payment_amountTextBox
        '
        Me.cap_payment_amountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.772R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_payment_amountTextBox.Name = "cap_payment_amountTextBox"
        Me.cap_payment_amountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_payment_amountTextBox.Style.Font.Bold = True
        Me.cap_payment_amountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_payment_amountTextBox.Value = "ชำระแล้ว"
        '
        'cap_balanceTextBox
        '
        Me.cap_balanceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.234R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_balanceTextBox.Name = "cap_balanceTextBox"
        Me.cap_balanceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_balanceTextBox.Style.Font.Bold = True
        Me.cap_balanceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_balanceTextBox.Value = "คงเหลือ"
        '
        'loan_type_codeDataTextBox
        '
        Me.loan_type_codeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.loan_type_codeDataTextBox.Name = "loan_type_codeDataTextBox"
        Me.loan_type_codeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.loan_type_codeDataTextBox.Value = "= Fields.loan_type_code"
        '
        'loan_type_nameDataTextBox
        '
        Me.loan_type_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.loan_type_nameDataTextBox.Name = "loan_type_nameDataTextBox"
        Me.loan_type_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.loan_type_nameDataTextBox.Value = "= Fields.loan_type_name"
        '
        'descriptionDataTextBox
        '
        Me.descriptionDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.924R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.descriptionDataTextBox.Name = "descriptionDataTextBox"
        Me.descriptionDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.descriptionDataTextBox.Value = "= Fields.description"
        '
        'loan_amountDataTextBox
        '
        Me.loan_amountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.386R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.loan_amountDataTextBox.Name = "loan_amountDataTextBox"
        Me.loan_amountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.loan_amountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.loan_amountDataTextBox.Format = "{0:N2}"
        Me.loan_amountDataTextBox.Value = "= Fields.loan_amount"
        '
        'interest_amountDataTextBox
        '
        Me.interest_amountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.848R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.interest_amountDataTextBox.Name = "interest_amountDataTextBox"
        Me.interest_amountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.interest_amountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.interest_amountDataTextBox.Format = "{0:N2}"
        Me.interest_amountDataTextBox.Value = "= Fields.interest_amount"
        '
        'total_amountDataTextBox
        '
        Me.total_amountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.31R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_amountDataTextBox.Name = "total_amountDataTextBox"
        Me.total_amountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_amountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_amountDataTextBox.Format = "{0:N2}"
        Me.total_amountDataTextBox.Value = "= Fields.total_amount"
        '
        'payment_amountDataTextBox
        '
        Me.payment_amountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.772R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.payment_amountDataTextBox.Name = "payment_amountDataTextBox"
        Me.payment_amountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.payment_amountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.payment_amountDataTextBox.Format = "{0:N2}"
        Me.payment_amountDataTextBox.Value = "= Fields.payment_amount"
        '
        'balanceDataTextBox
        '
        Me.balanceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.234R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.balanceDataTextBox.Name = "balanceDataTextBox"
        Me.balanceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.balanceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.balanceDataTextBox.Format = "{0:N2}"
        Me.balanceDataTextBox.Value = "= Fields.balance"
        '
        'SUM_balanceFooterTextBox
        '
        Me.SUM_balanceFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_balanceFooterTextBox.Name = "SUM_balanceFooterTextBox"
        Me.SUM_balanceFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_balanceFooterTextBox.Style.Font.Bold = True
        Me.SUM_balanceFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_balanceFooterTextBox.Format = "{0:N2}"
        Me.SUM_balanceFooterTextBox.Value = "= Sum(Fields.balance)"
        '
        'lbl_SUM_balanceFooterTextBox
        '
        Me.lbl_SUM_balanceFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_balanceFooterTextBox.Name = "lbl_SUM_balanceFooterTextBox"
        Me.lbl_SUM_balanceFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_balanceFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_balanceFooterTextBox.Value = "รวมคงเหลือ"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_loan_type_list
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report_loan_type_list"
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
    Friend WithEvents cap_loan_type_codeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_loan_type_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_descriptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_loan_amountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_interest_amountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_amountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_payment_amountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_balanceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents loan_type_codeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents loan_type_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents descriptionDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents loan_amountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents interest_amountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_amountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents payment_amountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents balanceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_balanceFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_balanceFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
