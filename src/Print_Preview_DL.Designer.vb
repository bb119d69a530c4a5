Partial Class Print_Preview_DL

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DL_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DL_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DL_GroupTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DL_PhoneTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DL_BankNameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DL_BookNumberTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DL_CreditTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DL_CreditMTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_outstandingTextBox = New Telerik.Reporting.TextBox()
        Me.cap_credit_balanceTextBox = New Telerik.Reporting.TextBox()
        Me.DL_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.DL_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.DL_GroupDataTextBox = New Telerik.Reporting.TextBox()
        Me.DL_PhoneDataTextBox = New Telerik.Reporting.TextBox()
        Me.DL_BankNameDataTextBox = New Telerik.Reporting.TextBox()
        Me.DL_BookNumberDataTextBox = New Telerik.Reporting.TextBox()
        Me.DL_CreditDataTextBox = New Telerik.Reporting.TextBox()
        Me.DL_CreditMDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_outstandingDataTextBox = New Telerik.Reporting.TextBox()
        Me.credit_balanceDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_total_outstandingFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_total_outstandingFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.cap_DL_IDTextBox, Me.cap_DL_NameTextBox, Me.cap_DL_GroupTextBox, Me.cap_DL_PhoneTextBox, Me.cap_DL_BankNameTextBox, Me.cap_DL_BookNumberTextBox, Me.cap_DL_CreditTextBox, Me.cap_DL_CreditMTextBox, Me.cap_total_outstandingTextBox, Me.cap_credit_balanceTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.DL_IDDataTextBox, Me.DL_NameDataTextBox, Me.DL_GroupDataTextBox, Me.DL_PhoneDataTextBox, Me.DL_BankNameDataTextBox, Me.DL_BookNumberDataTextBox, Me.DL_CreditDataTextBox, Me.DL_CreditMDataTextBox, Me.total_outstandingDataTextBox, Me.credit_balanceDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_total_outstandingFooterTextBox, Me.lbl_SUM_total_outstandingFooterTextBox})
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
        Me.titleTextBox.Value = "รายชื่อเจ้าหนี้"
        '
        'cap_DL_IDTextBox
        '
        Me.cap_DL_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_DL_IDTextBox.Name = "cap_DL_IDTextBox"
        Me.cap_DL_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DL_IDTextBox.Style.Font.Bold = True
        Me.cap_DL_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DL_IDTextBox.Value = "รหัส"
        '
        'cap_DL_NameTextBox
        '
        Me.cap_DL_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_DL_NameTextBox.Name = "cap_DL_NameTextBox"
        Me.cap_DL_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DL_NameTextBox.Style.Font.Bold = True
        Me.cap_DL_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DL_NameTextBox.Value = "ชื่อเจ้าหนี้"
        '
        'cap_DL_GroupTextBox
        '
        Me.cap_DL_GroupTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_DL_GroupTextBox.Name = "cap_DL_GroupTextBox"
        Me.cap_DL_GroupTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DL_GroupTextBox.Style.Font.Bold = True
        Me.cap_DL_GroupTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DL_GroupTextBox.Value = "กลุ่ม"
        '
        'cap_DL_PhoneTextBox
        '
        Me.cap_DL_PhoneTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_DL_PhoneTextBox.Name = "cap_DL_PhoneTextBox"
        Me.cap_DL_PhoneTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DL_PhoneTextBox.Style.Font.Bold = True
        Me.cap_DL_PhoneTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DL_PhoneTextBox.Value = "โทร"
        '
        'cap_DL_BankNameTextBox
        '
        Me.cap_DL_BankNameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_DL_BankNameTextBox.Name = "cap_DL_BankNameTextBox"
        Me.cap_DL_BankNameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DL_BankNameTextBox.Style.Font.Bold = True
        Me.cap_DL_BankNameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DL_BankNameTextBox.Value = "ธนาคาร"
        '
        'cap_DL_BookNumberTextBox
        '
        Me.cap_DL_BookNumberTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_DL_BookNumberTextBox.Name = "cap_DL_BookNumberTextBox"
        Me.cap_DL_BookNumberTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DL_BookNumberTextBox.Style.Font.Bold = True
        Me.cap_DL_BookNumberTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DL_BookNumberTextBox.Value = "เลขบัญชี"
        '
        'cap_DL_CreditTextBox
        '
        Me.cap_DL_CreditTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_DL_CreditTextBox.Name = "cap_DL_CreditTextBox"
        Me.cap_DL_CreditTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DL_CreditTextBox.Style.Font.Bold = True
        Me.cap_DL_CreditTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DL_CreditTextBox.Value = "เครดิต (วัน)"
        '
        'cap_DL_CreditMTextBox
        '
        Me.cap_DL_CreditMTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_DL_CreditMTextBox.Name = "cap_DL_CreditMTextBox"
        Me.cap_DL_CreditMTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DL_CreditMTextBox.Style.Font.Bold = True
        Me.cap_DL_CreditMTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DL_CreditMTextBox.Value = "วงเงินเครดิต"
        '
        'cap_total_outstandingTextBox
        '
        Me.cap_total_outstandingTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_total_outstandingTextBox.Name = "cap_total_outstandingTextBox"
        Me.cap_total_outstandingTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_outstandingTextBox.Style.Font.Bold = True
        Me.cap_total_outstandingTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_outstandingTextBox.Value = "ยอดค้างชำระ"
        '
        'cap_credit_balanceTextBox
        '
        Me.cap_credit_balanceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_credit_balanceTextBox.Name = "cap_credit_balanceTextBox"
        Me.cap_credit_balanceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_credit_balanceTextBox.Style.Font.Bold = True
        Me.cap_credit_balanceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_credit_balanceTextBox.Value = "วงเงินคงเหลือ"
        '
        'DL_IDDataTextBox
        '
        Me.DL_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DL_IDDataTextBox.Name = "DL_IDDataTextBox"
        Me.DL_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DL_IDDataTextBox.Value = "= Fields.DL_ID"
        '
        'DL_NameDataTextBox
        '
        Me.DL_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DL_NameDataTextBox.Name = "DL_NameDataTextBox"
        Me.DL_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DL_NameDataTextBox.Value = "= Fields.DL_Name"
        '
        'DL_GroupDataTextBox
        '
        Me.DL_GroupDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DL_GroupDataTextBox.Name = "DL_GroupDataTextBox"
        Me.DL_GroupDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DL_GroupDataTextBox.Value = "= Fields.DL_Group"
        '
        'DL_PhoneDataTextBox
        '
        Me.DL_PhoneDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DL_PhoneDataTextBox.Name = "DL_PhoneDataTextBox"
        Me.DL_PhoneDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DL_PhoneDataTextBox.Value = "= Fields.DL_Phone"
        '
        'DL_BankNameDataTextBox
        '
        Me.DL_BankNameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DL_BankNameDataTextBox.Name = "DL_BankNameDataTextBox"
        Me.DL_BankNameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DL_BankNameDataTextBox.Value = "= Fields.DL_BankName"
        '
        'DL_BookNumberDataTextBox
        '
        Me.DL_BookNumberDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DL_BookNumberDataTextBox.Name = "DL_BookNumberDataTextBox"
        Me.DL_BookNumberDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DL_BookNumberDataTextBox.Value = "= Fields.DL_BookNumber"
        '
        'DL_CreditDataTextBox
        '
        Me.DL_CreditDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DL_CreditDataTextBox.Name = "DL_CreditDataTextBox"
        Me.DL_CreditDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DL_CreditDataTextBox.Value = "= Fields.DL_Credit"
        '
        'DL_CreditMDataTextBox
        '
        Me.DL_CreditMDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DL_CreditMDataTextBox.Name = "DL_CreditMDataTextBox"
        Me.DL_CreditMDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DL_CreditMDataTextBox.Value = "= Fields.DL_CreditM"
        '
        'total_outstandingDataTextBox
        '
        Me.total_outstandingDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_outstandingDataTextBox.Name = "total_outstandingDataTextBox"
        Me.total_outstandingDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_outstandingDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_outstandingDataTextBox.Format = "{0:N2}"
        Me.total_outstandingDataTextBox.Value = "= Fields.total_outstanding"
        '
        'credit_balanceDataTextBox
        '
        Me.credit_balanceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.credit_balanceDataTextBox.Name = "credit_balanceDataTextBox"
        Me.credit_balanceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.credit_balanceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.credit_balanceDataTextBox.Format = "{0:N2}"
        Me.credit_balanceDataTextBox.Value = "= Fields.credit_balance"
        '
        'SUM_total_outstandingFooterTextBox
        '
        Me.SUM_total_outstandingFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_total_outstandingFooterTextBox.Name = "SUM_total_outstandingFooterTextBox"
        Me.SUM_total_outstandingFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_total_outstandingFooterTextBox.Style.Font.Bold = True
        Me.SUM_total_outstandingFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_total_outstandingFooterTextBox.Format = "{0:N2}"
        Me.SUM_total_outstandingFooterTextBox.Value = "= Sum(Fields.total_outstanding)"
        '
        'lbl_SUM_total_outstandingFooterTextBox
        '
        Me.lbl_SUM_total_outstandingFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_total_outstandingFooterTextBox.Name = "lbl_SUM_total_outstandingFooterTextBox"
        Me.lbl_SUM_total_outstandingFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_total_outstandingFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_total_outstandingFooterTextBox.Value = "รวมยอดค้างชำระ"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Print_Preview_DL
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Print_Preview_DL"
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
    Friend WithEvents cap_DL_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_DL_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_DL_GroupTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_DL_PhoneTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_DL_BankNameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_DL_BookNumberTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_DL_CreditTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_DL_CreditMTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_outstandingTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_credit_balanceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DL_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DL_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DL_GroupDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DL_PhoneDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DL_BankNameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DL_BookNumberDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DL_CreditDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DL_CreditMDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_outstandingDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents credit_balanceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_total_outstandingFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_total_outstandingFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
