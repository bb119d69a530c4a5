Partial Class ReportPipeReceipet_list

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.txt_shop_name = New Telerik.Reporting.TextBox()
        Me.txt_shop_detail = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.txt_shop_add2 = New Telerik.Reporting.TextBox()
        Me.txt_shop_phone_email = New Telerik.Reporting.TextBox()
        Me.txt_filter_detail = New Telerik.Reporting.TextBox()
        Me.cap_receipt_date_thTextBox = New Telerik.Reporting.TextBox()
        Me.cap_receipt_numberTextBox = New Telerik.Reporting.TextBox()
        Me.cap_billing_numberTextBox = New Telerik.Reporting.TextBox()
        Me.cap_customer_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_payment_methodTextBox = New Telerik.Reporting.TextBox()
        Me.cap_payment_date_thTextBox = New Telerik.Reporting.TextBox()
        Me.cap_received_amountTextBox = New Telerik.Reporting.TextBox()
        Me.cap_receipt_statusTextBox = New Telerik.Reporting.TextBox()
        Me.cap_receipt_remarkTextBox = New Telerik.Reporting.TextBox()
        Me.receipt_date_thDataTextBox = New Telerik.Reporting.TextBox()
        Me.receipt_numberDataTextBox = New Telerik.Reporting.TextBox()
        Me.billing_numberDataTextBox = New Telerik.Reporting.TextBox()
        Me.customer_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.payment_methodDataTextBox = New Telerik.Reporting.TextBox()
        Me.payment_date_thDataTextBox = New Telerik.Reporting.TextBox()
        Me.received_amountDataTextBox = New Telerik.Reporting.TextBox()
        Me.receipt_statusDataTextBox = New Telerik.Reporting.TextBox()
        Me.receipt_remarkDataTextBox = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(2.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_detail, Me.txt_shop_add, Me.txt_shop_add2, Me.txt_shop_phone_email, Me.txt_filter_detail})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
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
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(25R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "รายการใบเสร็จรับเงิน"
        '
        'txt_shop_name
        '
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_detail
        '
        Me.txt_shop_detail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_detail.Name = "txt_shop_detail"
        Me.txt_shop_detail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_add
        '
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_add2
        '
        Me.txt_shop_add2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_shop_add2.Name = "txt_shop_add2"
        Me.txt_shop_add2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_phone_email
        '
        Me.txt_shop_phone_email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txt_shop_phone_email.Name = "txt_shop_phone_email"
        Me.txt_shop_phone_email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_filter_detail
        '
        Me.txt_filter_detail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txt_filter_detail.Name = "txt_filter_detail"
        Me.txt_filter_detail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_receipt_date_thTextBox
        '
        Me.cap_receipt_date_thTextBox.Name = "cap_receipt_date_thTextBox"
        Me.cap_receipt_date_thTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_receipt_date_thTextBox.Style.Font.Bold = True
        Me.cap_receipt_date_thTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_receipt_date_thTextBox.Value = "วันที่"
        '
        'cap_receipt_numberTextBox
        '
        Me.cap_receipt_numberTextBox.Name = "cap_receipt_numberTextBox"
        Me.cap_receipt_numberTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_receipt_numberTextBox.Style.Font.Bold = True
        Me.cap_receipt_numberTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_receipt_numberTextBox.Value = "เลขที่"
        '
        'cap_billing_numberTextBox
        '
        Me.cap_billing_numberTextBox.Name = "cap_billing_numberTextBox"
        Me.cap_billing_numberTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_billing_numberTextBox.Style.Font.Bold = True
        Me.cap_billing_numberTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_billing_numberTextBox.Value = "ใบวางบิล"
        '
        'cap_customer_nameTextBox
        '
        Me.cap_customer_nameTextBox.Name = "cap_customer_nameTextBox"
        Me.cap_customer_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_customer_nameTextBox.Style.Font.Bold = True
        Me.cap_customer_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_customer_nameTextBox.Value = "ลูกค้า"
        '
        'cap_payment_methodTextBox
        '
        Me.cap_payment_methodTextBox.Name = "cap_payment_methodTextBox"
        Me.cap_payment_methodTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_payment_methodTextBox.Style.Font.Bold = True
        Me.cap_payment_methodTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_payment_methodTextBox.Value = "ชำระโดย"
        '
        'cap_payment_date_thTextBox
        '
        Me.cap_payment_date_thTextBox.Name = "cap_payment_date_thTextBox"
        Me.cap_payment_date_thTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_payment_date_thTextBox.Style.Font.Bold = True
        Me.cap_payment_date_thTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_payment_date_thTextBox.Value = "วันที่ชำระ"
        '
        'cap_received_amountTextBox
        '
        Me.cap_received_amountTextBox.Name = "cap_received_amountTextBox"
        Me.cap_received_amountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_received_amountTextBox.Style.Font.Bold = True
        Me.cap_received_amountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_received_amountTextBox.Value = "ยอดรับ"
        '
        'cap_receipt_statusTextBox
        '
        Me.cap_receipt_statusTextBox.Name = "cap_receipt_statusTextBox"
        Me.cap_receipt_statusTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_receipt_statusTextBox.Style.Font.Bold = True
        Me.cap_receipt_statusTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_receipt_statusTextBox.Value = "สถานะ"
        '
        'cap_receipt_remarkTextBox
        '
        Me.cap_receipt_remarkTextBox.Name = "cap_receipt_remarkTextBox"
        Me.cap_receipt_remarkTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_receipt_remarkTextBox.Style.Font.Bold = True
        Me.cap_receipt_remarkTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_receipt_remarkTextBox.Value = "หมายเหตุ"
        '
        'receipt_date_thDataTextBox
        '
        Me.receipt_date_thDataTextBox.Name = "receipt_date_thDataTextBox"
        Me.receipt_date_thDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.receipt_date_thDataTextBox.Value = "= Fields.receipt_date_th"
        '
        'receipt_numberDataTextBox
        '
        Me.receipt_numberDataTextBox.Name = "receipt_numberDataTextBox"
        Me.receipt_numberDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.receipt_numberDataTextBox.Value = "= Fields.receipt_number"
        '
        'billing_numberDataTextBox
        '
        Me.billing_numberDataTextBox.Name = "billing_numberDataTextBox"
        Me.billing_numberDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.billing_numberDataTextBox.Value = "= Fields.billing_number"
        '
        'customer_nameDataTextBox
        '
        Me.customer_nameDataTextBox.Name = "customer_nameDataTextBox"
        Me.customer_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.customer_nameDataTextBox.Value = "= Fields.customer_name"
        '
        'payment_methodDataTextBox
        '
        Me.payment_methodDataTextBox.Name = "payment_methodDataTextBox"
        Me.payment_methodDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.payment_methodDataTextBox.Value = "= Fields.payment_method"
        '
        'payment_date_thDataTextBox
        '
        Me.payment_date_thDataTextBox.Name = "payment_date_thDataTextBox"
        Me.payment_date_thDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.payment_date_thDataTextBox.Value = "= Fields.payment_date_th"
        '
        'received_amountDataTextBox
        '
        Me.received_amountDataTextBox.Name = "received_amountDataTextBox"
        Me.received_amountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.received_amountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.received_amountDataTextBox.Format = "{0:N2}"
        Me.received_amountDataTextBox.Value = "= Fields.received_amount"
        '
        'receipt_statusDataTextBox
        '
        Me.receipt_statusDataTextBox.Name = "receipt_statusDataTextBox"
        Me.receipt_statusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.receipt_statusDataTextBox.Value = "= Fields.receipt_status"
        '
        'receipt_remarkDataTextBox
        '
        Me.receipt_remarkDataTextBox.Name = "receipt_remarkDataTextBox"
        Me.receipt_remarkDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.receipt_remarkDataTextBox.Value = "= Fields.receipt_remark"
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.078R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.078R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.078R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.078R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.078R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.078R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.078R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.078R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.078R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.7R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.receipt_date_thDataTextBox)
        Me.Table1.Body.SetCellContent(0, 1, Me.receipt_numberDataTextBox)
        Me.Table1.Body.SetCellContent(0, 2, Me.billing_numberDataTextBox)
        Me.Table1.Body.SetCellContent(0, 3, Me.customer_nameDataTextBox)
        Me.Table1.Body.SetCellContent(0, 4, Me.payment_methodDataTextBox)
        Me.Table1.Body.SetCellContent(0, 5, Me.payment_date_thDataTextBox)
        Me.Table1.Body.SetCellContent(0, 6, Me.received_amountDataTextBox)
        Me.Table1.Body.SetCellContent(0, 7, Me.receipt_statusDataTextBox)
        Me.Table1.Body.SetCellContent(0, 8, Me.receipt_remarkDataTextBox)
        Dim Table1Column1 As New Telerik.Reporting.TableGroup()
        Table1Column1.Name = "receipt_date_th"
        Table1Column1.ReportItem = Me.cap_receipt_date_thTextBox
        Me.Table1.ColumnGroups.Add(Table1Column1)
        Dim Table1Column2 As New Telerik.Reporting.TableGroup()
        Table1Column2.Name = "receipt_number"
        Table1Column2.ReportItem = Me.cap_receipt_numberTextBox
        Me.Table1.ColumnGroups.Add(Table1Column2)
        Dim Table1Column3 As New Telerik.Reporting.TableGroup()
        Table1Column3.Name = "billing_number"
        Table1Column3.ReportItem = Me.cap_billing_numberTextBox
        Me.Table1.ColumnGroups.Add(Table1Column3)
        Dim Table1Column4 As New Telerik.Reporting.TableGroup()
        Table1Column4.Name = "customer_name"
        Table1Column4.ReportItem = Me.cap_customer_nameTextBox
        Me.Table1.ColumnGroups.Add(Table1Column4)
        Dim Table1Column5 As New Telerik.Reporting.TableGroup()
        Table1Column5.Name = "payment_method"
        Table1Column5.ReportItem = Me.cap_payment_methodTextBox
        Me.Table1.ColumnGroups.Add(Table1Column5)
        Dim Table1Column6 As New Telerik.Reporting.TableGroup()
        Table1Column6.Name = "payment_date_th"
        Table1Column6.ReportItem = Me.cap_payment_date_thTextBox
        Me.Table1.ColumnGroups.Add(Table1Column6)
        Dim Table1Column7 As New Telerik.Reporting.TableGroup()
        Table1Column7.Name = "received_amount"
        Table1Column7.ReportItem = Me.cap_received_amountTextBox
        Me.Table1.ColumnGroups.Add(Table1Column7)
        Dim Table1Column8 As New Telerik.Reporting.TableGroup()
        Table1Column8.Name = "receipt_status"
        Table1Column8.ReportItem = Me.cap_receipt_statusTextBox
        Me.Table1.ColumnGroups.Add(Table1Column8)
        Dim Table1Column9 As New Telerik.Reporting.TableGroup()
        Table1Column9.Name = "receipt_remark"
        Table1Column9.ReportItem = Me.cap_receipt_remarkTextBox
        Me.Table1.ColumnGroups.Add(Table1Column9)
        Dim Table1Detail As New Telerik.Reporting.TableGroup()
        Table1Detail.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Table1Detail.Name = "detail"
        Me.Table1.RowGroups.Add(Table1Detail)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.receipt_date_thDataTextBox, Me.receipt_numberDataTextBox, Me.billing_numberDataTextBox, Me.customer_nameDataTextBox, Me.payment_methodDataTextBox, Me.payment_date_thDataTextBox, Me.received_amountDataTextBox, Me.receipt_statusDataTextBox, Me.receipt_remarkDataTextBox, Me.cap_receipt_date_thTextBox, Me.cap_receipt_numberTextBox, Me.cap_billing_numberTextBox, Me.cap_customer_nameTextBox, Me.cap_payment_methodTextBox, Me.cap_payment_date_thTextBox, Me.cap_received_amountTextBox, Me.cap_receipt_statusTextBox, Me.cap_receipt_remarkTextBox})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'ReportPipeReceipet_list
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "ReportPipeReceipet_list"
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
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_detail As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add2 As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_phone_email As Telerik.Reporting.TextBox
    Friend WithEvents txt_filter_detail As Telerik.Reporting.TextBox
    Friend WithEvents cap_receipt_date_thTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_receipt_numberTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_billing_numberTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_customer_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_payment_methodTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_payment_date_thTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_received_amountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_receipt_statusTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_receipt_remarkTextBox As Telerik.Reporting.TextBox
    Friend WithEvents receipt_date_thDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents receipt_numberDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents billing_numberDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents customer_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents payment_methodDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents payment_date_thDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents received_amountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents receipt_statusDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents receipt_remarkDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
