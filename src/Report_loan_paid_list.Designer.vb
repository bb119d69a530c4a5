Partial Class Report_loan_paid_list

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
        Me.cap_payment_noTextBox = New Telerik.Reporting.TextBox()
        Me.cap_payment_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_contract_noTextBox = New Telerik.Reporting.TextBox()
        Me.cap_contract_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_creditor_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_loan_type_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_payment_methodTextBox = New Telerik.Reporting.TextBox()
        Me.cap_remarkTextBox = New Telerik.Reporting.TextBox()
        Me.cap_payment_amountTextBox = New Telerik.Reporting.TextBox()
        Me.payment_noDataTextBox = New Telerik.Reporting.TextBox()
        Me.payment_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.contract_noDataTextBox = New Telerik.Reporting.TextBox()
        Me.contract_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.creditor_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.loan_type_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.payment_methodDataTextBox = New Telerik.Reporting.TextBox()
        Me.remarkDataTextBox = New Telerik.Reporting.TextBox()
        Me.payment_amountDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_payment_amountFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_payment_amountFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.cap_payment_noTextBox, Me.cap_payment_dateTHTextBox, Me.cap_contract_noTextBox, Me.cap_contract_dateTHTextBox, Me.cap_creditor_nameTextBox, Me.cap_loan_type_nameTextBox, Me.cap_payment_methodTextBox, Me.cap_remarkTextBox, Me.cap_payment_amountTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.payment_noDataTextBox, Me.payment_dateTHDataTextBox, Me.contract_noDataTextBox, Me.contract_dateTHDataTextBox, Me.creditor_nameDataTextBox, Me.loan_type_nameDataTextBox, Me.payment_methodDataTextBox, Me.remarkDataTextBox, Me.payment_amountDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_payment_amountFooterTextBox, Me.lbl_SUM_payment_amountFooterTextBox})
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
        Me.titleTextBox.Value = "รายการชำระเงินกู้"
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
        'cap_payment_noTextBox
        '
        Me.cap_payment_noTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_payment_noTextBox.Name = "cap_payment_noTextBox"
        Me.cap_payment_noTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_payment_noTextBox.Style.Font.Bold = True
        Me.cap_payment_noTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_payment_noTextBox.Value = "เลขที่"
        '
        'cap_payment_dateTHTextBox
        '
        Me.cap_payment_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_payment_dateTHTextBox.Name = "cap_payment_dateTHTextBox"
        Me.cap_payment_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_payment_dateTHTextBox.Style.Font.Bold = True
        Me.cap_payment_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_payment_dateTHTextBox.Value = "วันที่ชำระ"
        '
        'cap_contract_noTextBox
        '
        Me.cap_contract_noTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_contract_noTextBox.Name = "cap_contract_noTextBox"
        Me.cap_contract_noTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_contract_noTextBox.Style.Font.Bold = True
        Me.cap_contract_noTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_contract_noTextBox.Value = "เลขที่สัญญา"
        '
        'cap_contract_dateTHTextBox
        '
        Me.cap_contract_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.234R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_contract_dateTHTextBox.Name = "cap_contract_dateTHTextBox"
        Me.cap_contract_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_contract_dateTHTextBox.Style.Font.Bold = True
        Me.cap_contract_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_contract_dateTHTextBox.Value = "วันที่สัญญา"
        '
        'cap_creditor_nameTextBox
        '
        Me.cap_creditor_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_creditor_nameTextBox.Name = "cap_creditor_nameTextBox"
        Me.cap_creditor_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_creditor_nameTextBox.Style.Font.Bold = True
        Me.cap_creditor_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_creditor_nameTextBox.Value = "เจ้าหนี้"
        '
        'cap_loan_type_nameTextBox
        '
        Me.cap_loan_type_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.39R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_loan_type_nameTextBox.Name = "cap_loan_type_nameTextBox"
        Me.cap_loan_type_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_loan_type_nameTextBox.Style.Font.Bold = True
        Me.cap_loan_type_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_loan_type_nameTextBox.Value = "ประเภท"
        '
        'cap_payment_methodTextBox
        '
        Me.cap_payment_methodTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.468R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_payment_methodTextBox.Name = "cap_payment_methodTextBox"
        Me.cap_payment_methodTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_payment_methodTextBox.Style.Font.Bold = True
        Me.cap_payment_methodTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_payment_methodTextBox.Value = "ชำระโดย"
        '
        'cap_remarkTextBox
        '
        Me.cap_remarkTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_remarkTextBox.Name = "cap_remarkTextBox"
        Me.cap_remarkTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_remarkTextBox.Style.Font.Bold = True
        Me.cap_remarkTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_remarkTextBox.Value = "หมายเหตุ"
        '
        'cap_payment_amountTextBox
        '
        Me.cap_payment_amountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.624R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_payment_amountTextBox.Name = "cap_payment_amountTextBox"
        Me.cap_payment_amountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_payment_amountTextBox.Style.Font.Bold = True
        Me.cap_payment_amountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_payment_amountTextBox.Value = "ยอดชำระ"
        '
        'payment_noDataTextBox
        '
        Me.payment_noDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.payment_noDataTextBox.Name = "payment_noDataTextBox"
        Me.payment_noDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.payment_noDataTextBox.Value = "= Fields.payment_no"
        '
        'payment_dateTHDataTextBox
        '
        Me.payment_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.payment_dateTHDataTextBox.Name = "payment_dateTHDataTextBox"
        Me.payment_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.payment_dateTHDataTextBox.Value = "= Fields.payment_dateTH"
        '
        'contract_noDataTextBox
        '
        Me.contract_noDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.contract_noDataTextBox.Name = "contract_noDataTextBox"
        Me.contract_noDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.contract_noDataTextBox.Value = "= Fields.contract_no"
        '
        'contract_dateTHDataTextBox
        '
        Me.contract_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.234R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.contract_dateTHDataTextBox.Name = "contract_dateTHDataTextBox"
        Me.contract_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.contract_dateTHDataTextBox.Value = "= Fields.contract_dateTH"
        '
        'creditor_nameDataTextBox
        '
        Me.creditor_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.creditor_nameDataTextBox.Name = "creditor_nameDataTextBox"
        Me.creditor_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.creditor_nameDataTextBox.Value = "= Fields.creditor_name"
        '
        'loan_type_nameDataTextBox
        '
        Me.loan_type_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.loan_type_nameDataTextBox.Name = "loan_type_nameDataTextBox"
        Me.loan_type_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.loan_type_nameDataTextBox.Value = "= Fields.loan_type_name"
        '
        'payment_methodDataTextBox
        '
        Me.payment_methodDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.468R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.payment_methodDataTextBox.Name = "payment_methodDataTextBox"
        Me.payment_methodDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.payment_methodDataTextBox.Value = "= Fields.payment_method"
        '
        'remarkDataTextBox
        '
        Me.remarkDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.remarkDataTextBox.Name = "remarkDataTextBox"
        Me.remarkDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.remarkDataTextBox.Value = "= Fields.remark"
        '
        'payment_amountDataTextBox
        '
        Me.payment_amountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.624R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.payment_amountDataTextBox.Name = "payment_amountDataTextBox"
        Me.payment_amountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.payment_amountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.payment_amountDataTextBox.Format = "{0:N2}"
        Me.payment_amountDataTextBox.Value = "= Fields.payment_amount"
        '
        'SUM_payment_amountFooterTextBox
        '
        Me.SUM_payment_amountFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_payment_amountFooterTextBox.Name = "SUM_payment_amountFooterTextBox"
        Me.SUM_payment_amountFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_payment_amountFooterTextBox.Style.Font.Bold = True
        Me.SUM_payment_amountFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_payment_amountFooterTextBox.Format = "{0:N2}"
        Me.SUM_payment_amountFooterTextBox.Value = "= Sum(Fields.payment_amount)"
        '
        'lbl_SUM_payment_amountFooterTextBox
        '
        Me.lbl_SUM_payment_amountFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_payment_amountFooterTextBox.Name = "lbl_SUM_payment_amountFooterTextBox"
        Me.lbl_SUM_payment_amountFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_payment_amountFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_payment_amountFooterTextBox.Value = "รวมยอดชำระ"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_loan_paid_list
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report_loan_paid_list"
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
    Friend WithEvents cap_payment_noTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_payment_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_contract_noTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_contract_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_creditor_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_loan_type_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_payment_methodTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_remarkTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_payment_amountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents payment_noDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents payment_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents contract_noDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents contract_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents creditor_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents loan_type_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents payment_methodDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents remarkDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents payment_amountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_payment_amountFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_payment_amountFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
