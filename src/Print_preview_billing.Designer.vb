Partial Class Print_preview_billing

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_billing_numberTextBox = New Telerik.Reporting.TextBox()
        Me.cap_billing_date_thTextBox = New Telerik.Reporting.TextBox()
        Me.cap_due_date_thTextBox = New Telerik.Reporting.TextBox()
        Me.cap_customer_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_customer_taxidTextBox = New Telerik.Reporting.TextBox()
        Me.cap_billing_statusTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_amountTextBox = New Telerik.Reporting.TextBox()
        Me.billing_numberDataTextBox = New Telerik.Reporting.TextBox()
        Me.billing_date_thDataTextBox = New Telerik.Reporting.TextBox()
        Me.due_date_thDataTextBox = New Telerik.Reporting.TextBox()
        Me.customer_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.customer_taxidDataTextBox = New Telerik.Reporting.TextBox()
        Me.billing_statusDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_amountDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_total_amountFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_total_amountFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.cap_billing_numberTextBox, Me.cap_billing_date_thTextBox, Me.cap_due_date_thTextBox, Me.cap_customer_nameTextBox, Me.cap_customer_taxidTextBox, Me.cap_billing_statusTextBox, Me.cap_total_amountTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.billing_numberDataTextBox, Me.billing_date_thDataTextBox, Me.due_date_thDataTextBox, Me.customer_nameDataTextBox, Me.customer_taxidDataTextBox, Me.billing_statusDataTextBox, Me.total_amountDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_total_amountFooterTextBox, Me.lbl_SUM_total_amountFooterTextBox})
        Me.reportFooter.Name = "reportFooter"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "ใบวางบิล"
        '
        'cap_billing_numberTextBox
        '
        Me.cap_billing_numberTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_billing_numberTextBox.Name = "cap_billing_numberTextBox"
        Me.cap_billing_numberTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_billing_numberTextBox.Style.Font.Bold = True
        Me.cap_billing_numberTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_billing_numberTextBox.Value = "เลขที่"
        '
        'cap_billing_date_thTextBox
        '
        Me.cap_billing_date_thTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_billing_date_thTextBox.Name = "cap_billing_date_thTextBox"
        Me.cap_billing_date_thTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_billing_date_thTextBox.Style.Font.Bold = True
        Me.cap_billing_date_thTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_billing_date_thTextBox.Value = "วันที่"
        '
        'cap_due_date_thTextBox
        '
        Me.cap_due_date_thTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.428R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_due_date_thTextBox.Name = "cap_due_date_thTextBox"
        Me.cap_due_date_thTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_due_date_thTextBox.Style.Font.Bold = True
        Me.cap_due_date_thTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_due_date_thTextBox.Value = "ครบกำหนด"
        '
        'cap_customer_nameTextBox
        '
        Me.cap_customer_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.142R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_customer_nameTextBox.Name = "cap_customer_nameTextBox"
        Me.cap_customer_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_customer_nameTextBox.Style.Font.Bold = True
        Me.cap_customer_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_customer_nameTextBox.Value = "ลูกค้า"
        '
        'cap_customer_taxidTextBox
        '
        Me.cap_customer_taxidTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.856R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_customer_taxidTextBox.Name = "cap_customer_taxidTextBox"
        Me.cap_customer_taxidTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_customer_taxidTextBox.Style.Font.Bold = True
        Me.cap_customer_taxidTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_customer_taxidTextBox.Value = "เลขผู้เสียภาษี"
        '
        'cap_billing_statusTextBox
        '
        Me.cap_billing_statusTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.57R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_billing_statusTextBox.Name = "cap_billing_statusTextBox"
        Me.cap_billing_statusTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_billing_statusTextBox.Style.Font.Bold = True
        Me.cap_billing_statusTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_billing_statusTextBox.Value = "สถานะ"
        '
        'cap_total_amountTextBox
        '
        Me.cap_total_amountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.284R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_total_amountTextBox.Name = "cap_total_amountTextBox"
        Me.cap_total_amountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_amountTextBox.Style.Font.Bold = True
        Me.cap_total_amountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_amountTextBox.Value = "ยอดวางบิล"
        '
        'billing_numberDataTextBox
        '
        Me.billing_numberDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.billing_numberDataTextBox.Name = "billing_numberDataTextBox"
        Me.billing_numberDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.billing_numberDataTextBox.Value = "= Fields.billing_number"
        '
        'billing_date_thDataTextBox
        '
        Me.billing_date_thDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.billing_date_thDataTextBox.Name = "billing_date_thDataTextBox"
        Me.billing_date_thDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.billing_date_thDataTextBox.Value = "= Fields.billing_date_th"
        '
        'due_date_thDataTextBox
        '
        Me.due_date_thDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.428R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.due_date_thDataTextBox.Name = "due_date_thDataTextBox"
        Me.due_date_thDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.due_date_thDataTextBox.Value = "= Fields.due_date_th"
        '
        'customer_nameDataTextBox
        '
        Me.customer_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.142R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.customer_nameDataTextBox.Name = "customer_nameDataTextBox"
        Me.customer_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.customer_nameDataTextBox.Value = "= Fields.customer_name"
        '
        'customer_taxidDataTextBox
        '
        Me.customer_taxidDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.856R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.customer_taxidDataTextBox.Name = "customer_taxidDataTextBox"
        Me.customer_taxidDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.customer_taxidDataTextBox.Value = "= Fields.customer_taxid"
        '
        'billing_statusDataTextBox
        '
        Me.billing_statusDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.57R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.billing_statusDataTextBox.Name = "billing_statusDataTextBox"
        Me.billing_statusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.billing_statusDataTextBox.Value = "= Fields.billing_status"
        '
        'total_amountDataTextBox
        '
        Me.total_amountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.284R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_amountDataTextBox.Name = "total_amountDataTextBox"
        Me.total_amountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_amountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_amountDataTextBox.Format = "{0:N2}"
        Me.total_amountDataTextBox.Value = "= Fields.total_amount"
        '
        'SUM_total_amountFooterTextBox
        '
        Me.SUM_total_amountFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_total_amountFooterTextBox.Name = "SUM_total_amountFooterTextBox"
        Me.SUM_total_amountFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_total_amountFooterTextBox.Style.Font.Bold = True
        Me.SUM_total_amountFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_total_amountFooterTextBox.Format = "{0:N2}"
        Me.SUM_total_amountFooterTextBox.Value = "= Sum(Fields.total_amount)"
        '
        'lbl_SUM_total_amountFooterTextBox
        '
        Me.lbl_SUM_total_amountFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_total_amountFooterTextBox.Name = "lbl_SUM_total_amountFooterTextBox"
        Me.lbl_SUM_total_amountFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_total_amountFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_total_amountFooterTextBox.Value = "รวม"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Print_preview_billing
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Print_preview_billing"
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
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_billing_numberTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_billing_date_thTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_due_date_thTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_customer_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_customer_taxidTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_billing_statusTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_amountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents billing_numberDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents billing_date_thDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents due_date_thDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents customer_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents customer_taxidDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents billing_statusDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_amountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_total_amountFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_total_amountFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
