Partial Class Print_Preview_payment_bill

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
        Me.txt_shop_detail = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.txt_shop_add2 = New Telerik.Reporting.TextBox()
        Me.txt_shop_phone_email = New Telerik.Reporting.TextBox()
        Me.txt_shop_taxid = New Telerik.Reporting.TextBox()
        Me.cap_payment_numberTextBox = New Telerik.Reporting.TextBox()
        Me.cap_payment_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DL_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_invoice_numberTextBox = New Telerik.Reporting.TextBox()
        Me.cap_invoice_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_due_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_payment_methodTextBox = New Telerik.Reporting.TextBox()
        Me.cap_paid_amountTextBox = New Telerik.Reporting.TextBox()
        Me.payment_numberDataTextBox = New Telerik.Reporting.TextBox()
        Me.payment_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.DL_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.invoice_numberDataTextBox = New Telerik.Reporting.TextBox()
        Me.invoice_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.due_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.payment_methodDataTextBox = New Telerik.Reporting.TextBox()
        Me.paid_amountDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_paid_amountFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_paid_amountFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3.6R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_detail, Me.txt_shop_add, Me.txt_shop_add2, Me.txt_shop_phone_email, Me.txt_shop_taxid, Me.cap_payment_numberTextBox, Me.cap_payment_dateTHTextBox, Me.cap_DL_NameTextBox, Me.cap_invoice_numberTextBox, Me.cap_invoice_dateTHTextBox, Me.cap_due_dateTHTextBox, Me.cap_payment_methodTextBox, Me.cap_paid_amountTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.payment_numberDataTextBox, Me.payment_dateTHDataTextBox, Me.DL_NameDataTextBox, Me.invoice_numberDataTextBox, Me.invoice_dateTHDataTextBox, Me.due_dateTHDataTextBox, Me.payment_methodDataTextBox, Me.paid_amountDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_paid_amountFooterTextBox, Me.lbl_SUM_paid_amountFooterTextBox})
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
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.3R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "ใบสำคัญจ่าย"
        '
        'txt_shop_name
        '
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_detail
        '
        Me.txt_shop_detail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.85R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_detail.Name = "txt_shop_detail"
        Me.txt_shop_detail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_add
        '
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_add2
        '
        Me.txt_shop_add2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.85R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_shop_add2.Name = "txt_shop_add2"
        Me.txt_shop_add2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_phone_email
        '
        Me.txt_shop_phone_email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txt_shop_phone_email.Name = "txt_shop_phone_email"
        Me.txt_shop_phone_email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_taxid
        '
        Me.txt_shop_taxid.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.85R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txt_shop_taxid.Name = "txt_shop_taxid"
        Me.txt_shop_taxid.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_payment_numberTextBox
        '
        Me.cap_payment_numberTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_payment_numberTextBox.Name = "cap_payment_numberTextBox"
        Me.cap_payment_numberTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_payment_numberTextBox.Style.Font.Bold = True
        Me.cap_payment_numberTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_payment_numberTextBox.Value = "เลขที่"
        '
        'cap_payment_dateTHTextBox
        '
        Me.cap_payment_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_payment_dateTHTextBox.Name = "cap_payment_dateTHTextBox"
        Me.cap_payment_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_payment_dateTHTextBox.Style.Font.Bold = True
        Me.cap_payment_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_payment_dateTHTextBox.Value = "วันที่"
        '
        'cap_DL_NameTextBox
        '
        Me.cap_DL_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_DL_NameTextBox.Name = "cap_DL_NameTextBox"
        Me.cap_DL_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DL_NameTextBox.Style.Font.Bold = True
        Me.cap_DL_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DL_NameTextBox.Value = "เจ้าหนี้"
        '
        'cap_invoice_numberTextBox
        '
        Me.cap_invoice_numberTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.125R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_invoice_numberTextBox.Name = "cap_invoice_numberTextBox"
        Me.cap_invoice_numberTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_invoice_numberTextBox.Style.Font.Bold = True
        Me.cap_invoice_numberTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_invoice_numberTextBox.Value = "ใบแจ้งหนี้"
        '
        'cap_invoice_dateTHTextBox
        '
        Me.cap_invoice_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_invoice_dateTHTextBox.Name = "cap_invoice_dateTHTextBox"
        Me.cap_invoice_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_invoice_dateTHTextBox.Style.Font.Bold = True
        Me.cap_invoice_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_invoice_dateTHTextBox.Value = "วันที่ใบแจ้งหนี้"
        '
        'cap_due_dateTHTextBox
        '
        Me.cap_due_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.875R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_due_dateTHTextBox.Name = "cap_due_dateTHTextBox"
        Me.cap_due_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_due_dateTHTextBox.Style.Font.Bold = True
        Me.cap_due_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_due_dateTHTextBox.Value = "ครบกำหนด"
        '
        'cap_payment_methodTextBox
        '
        Me.cap_payment_methodTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_payment_methodTextBox.Name = "cap_payment_methodTextBox"
        Me.cap_payment_methodTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_payment_methodTextBox.Style.Font.Bold = True
        Me.cap_payment_methodTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_payment_methodTextBox.Value = "ชำระโดย"
        '
        'cap_paid_amountTextBox
        '
        Me.cap_paid_amountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.625R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_paid_amountTextBox.Name = "cap_paid_amountTextBox"
        Me.cap_paid_amountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_paid_amountTextBox.Style.Font.Bold = True
        Me.cap_paid_amountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_paid_amountTextBox.Value = "ยอดชำระ"
        '
        'payment_numberDataTextBox
        '
        Me.payment_numberDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.payment_numberDataTextBox.Name = "payment_numberDataTextBox"
        Me.payment_numberDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.payment_numberDataTextBox.Value = "= Fields.payment_number"
        '
        'payment_dateTHDataTextBox
        '
        Me.payment_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.payment_dateTHDataTextBox.Name = "payment_dateTHDataTextBox"
        Me.payment_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.payment_dateTHDataTextBox.Value = "= Fields.payment_dateTH"
        '
        'DL_NameDataTextBox
        '
        Me.DL_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DL_NameDataTextBox.Name = "DL_NameDataTextBox"
        Me.DL_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DL_NameDataTextBox.Value = "= Fields.DL_Name"
        '
        'invoice_numberDataTextBox
        '
        Me.invoice_numberDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.125R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.invoice_numberDataTextBox.Name = "invoice_numberDataTextBox"
        Me.invoice_numberDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.invoice_numberDataTextBox.Value = "= Fields.invoice_number"
        '
        'invoice_dateTHDataTextBox
        '
        Me.invoice_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.invoice_dateTHDataTextBox.Name = "invoice_dateTHDataTextBox"
        Me.invoice_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.invoice_dateTHDataTextBox.Value = "= Fields.invoice_dateTH"
        '
        'due_dateTHDataTextBox
        '
        Me.due_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.due_dateTHDataTextBox.Name = "due_dateTHDataTextBox"
        Me.due_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.due_dateTHDataTextBox.Value = "= Fields.due_dateTH"
        '
        'payment_methodDataTextBox
        '
        Me.payment_methodDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.payment_methodDataTextBox.Name = "payment_methodDataTextBox"
        Me.payment_methodDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.payment_methodDataTextBox.Value = "= Fields.payment_method"
        '
        'paid_amountDataTextBox
        '
        Me.paid_amountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.625R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.paid_amountDataTextBox.Name = "paid_amountDataTextBox"
        Me.paid_amountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.paid_amountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.paid_amountDataTextBox.Format = "{0:N2}"
        Me.paid_amountDataTextBox.Value = "= Fields.paid_amount"
        '
        'SUM_paid_amountFooterTextBox
        '
        Me.SUM_paid_amountFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_paid_amountFooterTextBox.Name = "SUM_paid_amountFooterTextBox"
        Me.SUM_paid_amountFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_paid_amountFooterTextBox.Style.Font.Bold = True
        Me.SUM_paid_amountFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_paid_amountFooterTextBox.Format = "{0:N2}"
        Me.SUM_paid_amountFooterTextBox.Value = "= Sum(Fields.paid_amount)"
        '
        'lbl_SUM_paid_amountFooterTextBox
        '
        Me.lbl_SUM_paid_amountFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_paid_amountFooterTextBox.Name = "lbl_SUM_paid_amountFooterTextBox"
        Me.lbl_SUM_paid_amountFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_paid_amountFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_paid_amountFooterTextBox.Value = "รวมชำระ"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Print_Preview_payment_bill
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Print_Preview_payment_bill"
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
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_detail As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add2 As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_phone_email As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_taxid As Telerik.Reporting.TextBox
    Friend WithEvents cap_payment_numberTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_payment_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_DL_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_invoice_numberTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_invoice_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_due_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_payment_methodTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_paid_amountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents payment_numberDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents payment_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DL_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents invoice_numberDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents invoice_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents due_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents payment_methodDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents paid_amountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_paid_amountFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_paid_amountFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
