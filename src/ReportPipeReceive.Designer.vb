Partial Class ReportPipeReceive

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
        Me.cap_receive_date_thTextBox = New Telerik.Reporting.TextBox()
        Me.cap_receive_numberTextBox = New Telerik.Reporting.TextBox()
        Me.cap_receive_typeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_supplier_invoice_noTextBox = New Telerik.Reporting.TextBox()
        Me.cap_payment_typeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_qtyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_weight_actualTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_costTextBox = New Telerik.Reporting.TextBox()
        Me.cap_discount_amountTextBox = New Telerik.Reporting.TextBox()
        Me.cap_vat_amountTextBox = New Telerik.Reporting.TextBox()
        Me.cap_net_totalTextBox = New Telerik.Reporting.TextBox()
        Me.cap_receive_statusTextBox = New Telerik.Reporting.TextBox()
        Me.receive_date_thDataTextBox = New Telerik.Reporting.TextBox()
        Me.receive_numberDataTextBox = New Telerik.Reporting.TextBox()
        Me.receive_typeDataTextBox = New Telerik.Reporting.TextBox()
        Me.supplier_invoice_noDataTextBox = New Telerik.Reporting.TextBox()
        Me.payment_typeDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_qtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_weight_actualDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_costDataTextBox = New Telerik.Reporting.TextBox()
        Me.discount_amountDataTextBox = New Telerik.Reporting.TextBox()
        Me.vat_amountDataTextBox = New Telerik.Reporting.TextBox()
        Me.net_totalDataTextBox = New Telerik.Reporting.TextBox()
        Me.receive_statusDataTextBox = New Telerik.Reporting.TextBox()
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
        Me.titleTextBox.Value = "รายการรับท่อ"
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
        'cap_receive_date_thTextBox
        '
        Me.cap_receive_date_thTextBox.Name = "cap_receive_date_thTextBox"
        Me.cap_receive_date_thTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_receive_date_thTextBox.Style.Font.Bold = True
        Me.cap_receive_date_thTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_receive_date_thTextBox.Value = "วันที่"
        '
        'cap_receive_numberTextBox
        '
        Me.cap_receive_numberTextBox.Name = "cap_receive_numberTextBox"
        Me.cap_receive_numberTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_receive_numberTextBox.Style.Font.Bold = True
        Me.cap_receive_numberTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_receive_numberTextBox.Value = "เลขที่"
        '
        'cap_receive_typeTextBox
        '
        Me.cap_receive_typeTextBox.Name = "cap_receive_typeTextBox"
        Me.cap_receive_typeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_receive_typeTextBox.Style.Font.Bold = True
        Me.cap_receive_typeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_receive_typeTextBox.Value = "ประเภท"
        '
        'cap_supplier_invoice_noTextBox
        '
        Me.cap_supplier_invoice_noTextBox.Name = "cap_supplier_invoice_noTextBox"
        Me.cap_supplier_invoice_noTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_supplier_invoice_noTextBox.Style.Font.Bold = True
        Me.cap_supplier_invoice_noTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_supplier_invoice_noTextBox.Value = "ใบกำกับ"
        '
        'cap_payment_typeTextBox
        '
        Me.cap_payment_typeTextBox.Name = "cap_payment_typeTextBox"
        Me.cap_payment_typeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_payment_typeTextBox.Style.Font.Bold = True
        Me.cap_payment_typeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_payment_typeTextBox.Value = "ชำระ"
        '
        'cap_total_qtyTextBox
        '
        Me.cap_total_qtyTextBox.Name = "cap_total_qtyTextBox"
        Me.cap_total_qtyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_qtyTextBox.Style.Font.Bold = True
        Me.cap_total_qtyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_qtyTextBox.Value = "จำนวน"
        '
        'cap_total_weight_actualTextBox
        '
        Me.cap_total_weight_actualTextBox.Name = "cap_total_weight_actualTextBox"
        Me.cap_total_weight_actualTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_weight_actualTextBox.Style.Font.Bold = True
        Me.cap_total_weight_actualTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_weight_actualTextBox.Value = "น้ำหนัก"
        '
        'cap_total_costTextBox
        '
        Me.cap_total_costTextBox.Name = "cap_total_costTextBox"
        Me.cap_total_costTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_costTextBox.Style.Font.Bold = True
        Me.cap_total_costTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_costTextBox.Value = "ทุน"
        '
        'cap_discount_amountTextBox
        '
        Me.cap_discount_amountTextBox.Name = "cap_discount_amountTextBox"
        Me.cap_discount_amountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_discount_amountTextBox.Style.Font.Bold = True
        Me.cap_discount_amountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_discount_amountTextBox.Value = "ส่วนลด"
        '
        'cap_vat_amountTextBox
        '
        Me.cap_vat_amountTextBox.Name = "cap_vat_amountTextBox"
        Me.cap_vat_amountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_vat_amountTextBox.Style.Font.Bold = True
        Me.cap_vat_amountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_vat_amountTextBox.Value = "ภาษี"
        '
        'cap_net_totalTextBox
        '
        Me.cap_net_totalTextBox.Name = "cap_net_totalTextBox"
        Me.cap_net_totalTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_net_totalTextBox.Style.Font.Bold = True
        Me.cap_net_totalTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_net_totalTextBox.Value = "สุทธิ"
        '
        'cap_receive_statusTextBox
        '
        Me.cap_receive_statusTextBox.Name = "cap_receive_statusTextBox"
        Me.cap_receive_statusTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_receive_statusTextBox.Style.Font.Bold = True
        Me.cap_receive_statusTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_receive_statusTextBox.Value = "สถานะ"
        '
        'receive_date_thDataTextBox
        '
        Me.receive_date_thDataTextBox.Name = "receive_date_thDataTextBox"
        Me.receive_date_thDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.receive_date_thDataTextBox.Value = "= Fields.receive_date_th"
        '
        'receive_numberDataTextBox
        '
        Me.receive_numberDataTextBox.Name = "receive_numberDataTextBox"
        Me.receive_numberDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.receive_numberDataTextBox.Value = "= Fields.receive_number"
        '
        'receive_typeDataTextBox
        '
        Me.receive_typeDataTextBox.Name = "receive_typeDataTextBox"
        Me.receive_typeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.receive_typeDataTextBox.Value = "= Fields.receive_type"
        '
        'supplier_invoice_noDataTextBox
        '
        Me.supplier_invoice_noDataTextBox.Name = "supplier_invoice_noDataTextBox"
        Me.supplier_invoice_noDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.supplier_invoice_noDataTextBox.Value = "= Fields.supplier_invoice_no"
        '
        'payment_typeDataTextBox
        '
        Me.payment_typeDataTextBox.Name = "payment_typeDataTextBox"
        Me.payment_typeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.payment_typeDataTextBox.Value = "= Fields.payment_type"
        '
        'total_qtyDataTextBox
        '
        Me.total_qtyDataTextBox.Name = "total_qtyDataTextBox"
        Me.total_qtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_qtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_qtyDataTextBox.Format = "{0:N2}"
        Me.total_qtyDataTextBox.Value = "= Fields.total_qty"
        '
        'total_weight_actualDataTextBox
        '
        Me.total_weight_actualDataTextBox.Name = "total_weight_actualDataTextBox"
        Me.total_weight_actualDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_weight_actualDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_weight_actualDataTextBox.Format = "{0:N2}"
        Me.total_weight_actualDataTextBox.Value = "= Fields.total_weight_actual"
        '
        'total_costDataTextBox
        '
        Me.total_costDataTextBox.Name = "total_costDataTextBox"
        Me.total_costDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_costDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_costDataTextBox.Format = "{0:N2}"
        Me.total_costDataTextBox.Value = "= Fields.total_cost"
        '
        'discount_amountDataTextBox
        '
        Me.discount_amountDataTextBox.Name = "discount_amountDataTextBox"
        Me.discount_amountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.discount_amountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.discount_amountDataTextBox.Format = "{0:N2}"
        Me.discount_amountDataTextBox.Value = "= Fields.discount_amount"
        '
        'vat_amountDataTextBox
        '
        Me.vat_amountDataTextBox.Name = "vat_amountDataTextBox"
        Me.vat_amountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.vat_amountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.vat_amountDataTextBox.Format = "{0:N2}"
        Me.vat_amountDataTextBox.Value = "= Fields.vat_amount"
        '
        'net_totalDataTextBox
        '
        Me.net_totalDataTextBox.Name = "net_totalDataTextBox"
        Me.net_totalDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.net_totalDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.net_totalDataTextBox.Format = "{0:N2}"
        Me.net_totalDataTextBox.Value = "= Fields.net_total"
        '
        'receive_statusDataTextBox
        '
        Me.receive_statusDataTextBox.Name = "receive_statusDataTextBox"
        Me.receive_statusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.308R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.receive_statusDataTextBox.Value = "= Fields.receive_status"
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.308R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.308R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.308R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.308R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.308R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.308R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.308R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.308R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.308R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.308R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.308R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.308R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.7R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.receive_date_thDataTextBox)
        Me.Table1.Body.SetCellContent(0, 1, Me.receive_numberDataTextBox)
        Me.Table1.Body.SetCellContent(0, 2, Me.receive_typeDataTextBox)
        Me.Table1.Body.SetCellContent(0, 3, Me.supplier_invoice_noDataTextBox)
        Me.Table1.Body.SetCellContent(0, 4, Me.payment_typeDataTextBox)
        Me.Table1.Body.SetCellContent(0, 5, Me.total_qtyDataTextBox)
        Me.Table1.Body.SetCellContent(0, 6, Me.total_weight_actualDataTextBox)
        Me.Table1.Body.SetCellContent(0, 7, Me.total_costDataTextBox)
        Me.Table1.Body.SetCellContent(0, 8, Me.discount_amountDataTextBox)
        Me.Table1.Body.SetCellContent(0, 9, Me.vat_amountDataTextBox)
        Me.Table1.Body.SetCellContent(0, 10, Me.net_totalDataTextBox)
        Me.Table1.Body.SetCellContent(0, 11, Me.receive_statusDataTextBox)
        Dim Table1Column1 As New Telerik.Reporting.TableGroup()
        Table1Column1.Name = "receive_date_th"
        Table1Column1.ReportItem = Me.cap_receive_date_thTextBox
        Me.Table1.ColumnGroups.Add(Table1Column1)
        Dim Table1Column2 As New Telerik.Reporting.TableGroup()
        Table1Column2.Name = "receive_number"
        Table1Column2.ReportItem = Me.cap_receive_numberTextBox
        Me.Table1.ColumnGroups.Add(Table1Column2)
        Dim Table1Column3 As New Telerik.Reporting.TableGroup()
        Table1Column3.Name = "receive_type"
        Table1Column3.ReportItem = Me.cap_receive_typeTextBox
        Me.Table1.ColumnGroups.Add(Table1Column3)
        Dim Table1Column4 As New Telerik.Reporting.TableGroup()
        Table1Column4.Name = "supplier_invoice_no"
        Table1Column4.ReportItem = Me.cap_supplier_invoice_noTextBox
        Me.Table1.ColumnGroups.Add(Table1Column4)
        Dim Table1Column5 As New Telerik.Reporting.TableGroup()
        Table1Column5.Name = "payment_type"
        Table1Column5.ReportItem = Me.cap_payment_typeTextBox
        Me.Table1.ColumnGroups.Add(Table1Column5)
        Dim Table1Column6 As New Telerik.Reporting.TableGroup()
        Table1Column6.Name = "total_qty"
        Table1Column6.ReportItem = Me.cap_total_qtyTextBox
        Me.Table1.ColumnGroups.Add(Table1Column6)
        Dim Table1Column7 As New Telerik.Reporting.TableGroup()
        Table1Column7.Name = "total_weight_actual"
        Table1Column7.ReportItem = Me.cap_total_weight_actualTextBox
        Me.Table1.ColumnGroups.Add(Table1Column7)
        Dim Table1Column8 As New Telerik.Reporting.TableGroup()
        Table1Column8.Name = "total_cost"
        Table1Column8.ReportItem = Me.cap_total_costTextBox
        Me.Table1.ColumnGroups.Add(Table1Column8)
        Dim Table1Column9 As New Telerik.Reporting.TableGroup()
        Table1Column9.Name = "discount_amount"
        Table1Column9.ReportItem = Me.cap_discount_amountTextBox
        Me.Table1.ColumnGroups.Add(Table1Column9)
        Dim Table1Column10 As New Telerik.Reporting.TableGroup()
        Table1Column10.Name = "vat_amount"
        Table1Column10.ReportItem = Me.cap_vat_amountTextBox
        Me.Table1.ColumnGroups.Add(Table1Column10)
        Dim Table1Column11 As New Telerik.Reporting.TableGroup()
        Table1Column11.Name = "net_total"
        Table1Column11.ReportItem = Me.cap_net_totalTextBox
        Me.Table1.ColumnGroups.Add(Table1Column11)
        Dim Table1Column12 As New Telerik.Reporting.TableGroup()
        Table1Column12.Name = "receive_status"
        Table1Column12.ReportItem = Me.cap_receive_statusTextBox
        Me.Table1.ColumnGroups.Add(Table1Column12)
        Dim Table1Detail As New Telerik.Reporting.TableGroup()
        Table1Detail.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Table1Detail.Name = "detail"
        Me.Table1.RowGroups.Add(Table1Detail)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.receive_date_thDataTextBox, Me.receive_numberDataTextBox, Me.receive_typeDataTextBox, Me.supplier_invoice_noDataTextBox, Me.payment_typeDataTextBox, Me.total_qtyDataTextBox, Me.total_weight_actualDataTextBox, Me.total_costDataTextBox, Me.discount_amountDataTextBox, Me.vat_amountDataTextBox, Me.net_totalDataTextBox, Me.receive_statusDataTextBox, Me.cap_receive_date_thTextBox, Me.cap_receive_numberTextBox, Me.cap_receive_typeTextBox, Me.cap_supplier_invoice_noTextBox, Me.cap_payment_typeTextBox, Me.cap_total_qtyTextBox, Me.cap_total_weight_actualTextBox, Me.cap_total_costTextBox, Me.cap_discount_amountTextBox, Me.cap_vat_amountTextBox, Me.cap_net_totalTextBox, Me.cap_receive_statusTextBox})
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
        'ReportPipeReceive
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "ReportPipeReceive"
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
    Friend WithEvents cap_receive_date_thTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_receive_numberTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_receive_typeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_supplier_invoice_noTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_payment_typeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_qtyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_weight_actualTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_costTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_discount_amountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_vat_amountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_net_totalTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_receive_statusTextBox As Telerik.Reporting.TextBox
    Friend WithEvents receive_date_thDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents receive_numberDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents receive_typeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents supplier_invoice_noDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents payment_typeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_qtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_weight_actualDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_costDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents discount_amountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents vat_amountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents net_totalDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents receive_statusDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
