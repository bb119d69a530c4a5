Partial Class ReportPipeInvoice_item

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
        Me.cap_row_noTextBox = New Telerik.Reporting.TextBox()
        Me.cap_iv_date_thTextBox = New Telerik.Reporting.TextBox()
        Me.cap_iv_numberTextBox = New Telerik.Reporting.TextBox()
        Me.cap_customer_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_pipe_codeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_pipe_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_quantityTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_weight_actualTextBox = New Telerik.Reporting.TextBox()
        Me.cap_unit_priceTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_amountTextBox = New Telerik.Reporting.TextBox()
        Me.row_noDataTextBox = New Telerik.Reporting.TextBox()
        Me.iv_date_thDataTextBox = New Telerik.Reporting.TextBox()
        Me.iv_numberDataTextBox = New Telerik.Reporting.TextBox()
        Me.customer_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.pipe_codeDataTextBox = New Telerik.Reporting.TextBox()
        Me.pipe_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.quantityDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_weight_actualDataTextBox = New Telerik.Reporting.TextBox()
        Me.unit_priceDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_amountDataTextBox = New Telerik.Reporting.TextBox()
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
        Me.titleTextBox.Value = "รายการใบแจ้งหนี้ (แยกสินค้า)"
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
        'cap_row_noTextBox
        '
        Me.cap_row_noTextBox.Name = "cap_row_noTextBox"
        Me.cap_row_noTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_row_noTextBox.Style.Font.Bold = True
        Me.cap_row_noTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_row_noTextBox.Value = "ลำดับ"
        '
        'cap_iv_date_thTextBox
        '
        Me.cap_iv_date_thTextBox.Name = "cap_iv_date_thTextBox"
        Me.cap_iv_date_thTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_iv_date_thTextBox.Style.Font.Bold = True
        Me.cap_iv_date_thTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_iv_date_thTextBox.Value = "วันที่"
        '
        'cap_iv_numberTextBox
        '
        Me.cap_iv_numberTextBox.Name = "cap_iv_numberTextBox"
        Me.cap_iv_numberTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_iv_numberTextBox.Style.Font.Bold = True
        Me.cap_iv_numberTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_iv_numberTextBox.Value = "เลขที่"
        '
        'cap_customer_nameTextBox
        '
        Me.cap_customer_nameTextBox.Name = "cap_customer_nameTextBox"
        Me.cap_customer_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_customer_nameTextBox.Style.Font.Bold = True
        Me.cap_customer_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_customer_nameTextBox.Value = "ลูกค้า"
        '
        'cap_pipe_codeTextBox
        '
        Me.cap_pipe_codeTextBox.Name = "cap_pipe_codeTextBox"
        Me.cap_pipe_codeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_pipe_codeTextBox.Style.Font.Bold = True
        Me.cap_pipe_codeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_pipe_codeTextBox.Value = "รหัส"
        '
        'cap_pipe_nameTextBox
        '
        Me.cap_pipe_nameTextBox.Name = "cap_pipe_nameTextBox"
        Me.cap_pipe_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_pipe_nameTextBox.Style.Font.Bold = True
        Me.cap_pipe_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_pipe_nameTextBox.Value = "สินค้า"
        '
        'cap_quantityTextBox
        '
        Me.cap_quantityTextBox.Name = "cap_quantityTextBox"
        Me.cap_quantityTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_quantityTextBox.Style.Font.Bold = True
        Me.cap_quantityTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_quantityTextBox.Value = "จำนวน"
        '
        'cap_total_weight_actualTextBox
        '
        Me.cap_total_weight_actualTextBox.Name = "cap_total_weight_actualTextBox"
        Me.cap_total_weight_actualTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_weight_actualTextBox.Style.Font.Bold = True
        Me.cap_total_weight_actualTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_weight_actualTextBox.Value = "น้ำหนัก"
        '
        'cap_unit_priceTextBox
        '
        Me.cap_unit_priceTextBox.Name = "cap_unit_priceTextBox"
        Me.cap_unit_priceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_unit_priceTextBox.Style.Font.Bold = True
        Me.cap_unit_priceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_unit_priceTextBox.Value = "ราคา"
        '
        'cap_total_amountTextBox
        '
        Me.cap_total_amountTextBox.Name = "cap_total_amountTextBox"
        Me.cap_total_amountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_amountTextBox.Style.Font.Bold = True
        Me.cap_total_amountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_amountTextBox.Value = "จำนวนเงิน"
        '
        'row_noDataTextBox
        '
        Me.row_noDataTextBox.Name = "row_noDataTextBox"
        Me.row_noDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.row_noDataTextBox.Value = "= Fields.row_no"
        '
        'iv_date_thDataTextBox
        '
        Me.iv_date_thDataTextBox.Name = "iv_date_thDataTextBox"
        Me.iv_date_thDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.iv_date_thDataTextBox.Value = "= Fields.iv_date_th"
        '
        'iv_numberDataTextBox
        '
        Me.iv_numberDataTextBox.Name = "iv_numberDataTextBox"
        Me.iv_numberDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.iv_numberDataTextBox.Value = "= Fields.iv_number"
        '
        'customer_nameDataTextBox
        '
        Me.customer_nameDataTextBox.Name = "customer_nameDataTextBox"
        Me.customer_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.customer_nameDataTextBox.Value = "= Fields.customer_name"
        '
        'pipe_codeDataTextBox
        '
        Me.pipe_codeDataTextBox.Name = "pipe_codeDataTextBox"
        Me.pipe_codeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.pipe_codeDataTextBox.Value = "= Fields.pipe_code"
        '
        'pipe_nameDataTextBox
        '
        Me.pipe_nameDataTextBox.Name = "pipe_nameDataTextBox"
        Me.pipe_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.pipe_nameDataTextBox.Value = "= Fields.pipe_name"
        '
        'quantityDataTextBox
        '
        Me.quantityDataTextBox.Name = "quantityDataTextBox"
        Me.quantityDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.quantityDataTextBox.Value = "= Fields.quantity"
        '
        'total_weight_actualDataTextBox
        '
        Me.total_weight_actualDataTextBox.Name = "total_weight_actualDataTextBox"
        Me.total_weight_actualDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_weight_actualDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_weight_actualDataTextBox.Format = "{0:N2}"
        Me.total_weight_actualDataTextBox.Value = "= Fields.total_weight_actual"
        '
        'unit_priceDataTextBox
        '
        Me.unit_priceDataTextBox.Name = "unit_priceDataTextBox"
        Me.unit_priceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.unit_priceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.unit_priceDataTextBox.Format = "{0:N2}"
        Me.unit_priceDataTextBox.Value = "= Fields.unit_price"
        '
        'total_amountDataTextBox
        '
        Me.total_amountDataTextBox.Name = "total_amountDataTextBox"
        Me.total_amountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_amountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_amountDataTextBox.Format = "{0:N2}"
        Me.total_amountDataTextBox.Value = "= Fields.total_amount"
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.77R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.77R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.77R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.77R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.77R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.77R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.77R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.77R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.77R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.77R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.7R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.row_noDataTextBox)
        Me.Table1.Body.SetCellContent(0, 1, Me.iv_date_thDataTextBox)
        Me.Table1.Body.SetCellContent(0, 2, Me.iv_numberDataTextBox)
        Me.Table1.Body.SetCellContent(0, 3, Me.customer_nameDataTextBox)
        Me.Table1.Body.SetCellContent(0, 4, Me.pipe_codeDataTextBox)
        Me.Table1.Body.SetCellContent(0, 5, Me.pipe_nameDataTextBox)
        Me.Table1.Body.SetCellContent(0, 6, Me.quantityDataTextBox)
        Me.Table1.Body.SetCellContent(0, 7, Me.total_weight_actualDataTextBox)
        Me.Table1.Body.SetCellContent(0, 8, Me.unit_priceDataTextBox)
        Me.Table1.Body.SetCellContent(0, 9, Me.total_amountDataTextBox)
        Dim Table1Column1 As New Telerik.Reporting.TableGroup()
        Table1Column1.Name = "row_no"
        Table1Column1.ReportItem = Me.cap_row_noTextBox
        Me.Table1.ColumnGroups.Add(Table1Column1)
        Dim Table1Column2 As New Telerik.Reporting.TableGroup()
        Table1Column2.Name = "iv_date_th"
        Table1Column2.ReportItem = Me.cap_iv_date_thTextBox
        Me.Table1.ColumnGroups.Add(Table1Column2)
        Dim Table1Column3 As New Telerik.Reporting.TableGroup()
        Table1Column3.Name = "iv_number"
        Table1Column3.ReportItem = Me.cap_iv_numberTextBox
        Me.Table1.ColumnGroups.Add(Table1Column3)
        Dim Table1Column4 As New Telerik.Reporting.TableGroup()
        Table1Column4.Name = "customer_name"
        Table1Column4.ReportItem = Me.cap_customer_nameTextBox
        Me.Table1.ColumnGroups.Add(Table1Column4)
        Dim Table1Column5 As New Telerik.Reporting.TableGroup()
        Table1Column5.Name = "pipe_code"
        Table1Column5.ReportItem = Me.cap_pipe_codeTextBox
        Me.Table1.ColumnGroups.Add(Table1Column5)
        Dim Table1Column6 As New Telerik.Reporting.TableGroup()
        Table1Column6.Name = "pipe_name"
        Table1Column6.ReportItem = Me.cap_pipe_nameTextBox
        Me.Table1.ColumnGroups.Add(Table1Column6)
        Dim Table1Column7 As New Telerik.Reporting.TableGroup()
        Table1Column7.Name = "quantity"
        Table1Column7.ReportItem = Me.cap_quantityTextBox
        Me.Table1.ColumnGroups.Add(Table1Column7)
        Dim Table1Column8 As New Telerik.Reporting.TableGroup()
        Table1Column8.Name = "total_weight_actual"
        Table1Column8.ReportItem = Me.cap_total_weight_actualTextBox
        Me.Table1.ColumnGroups.Add(Table1Column8)
        Dim Table1Column9 As New Telerik.Reporting.TableGroup()
        Table1Column9.Name = "unit_price"
        Table1Column9.ReportItem = Me.cap_unit_priceTextBox
        Me.Table1.ColumnGroups.Add(Table1Column9)
        Dim Table1Column10 As New Telerik.Reporting.TableGroup()
        Table1Column10.Name = "total_amount"
        Table1Column10.ReportItem = Me.cap_total_amountTextBox
        Me.Table1.ColumnGroups.Add(Table1Column10)
        Dim Table1Detail As New Telerik.Reporting.TableGroup()
        Table1Detail.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Table1Detail.Name = "detail"
        Me.Table1.RowGroups.Add(Table1Detail)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.row_noDataTextBox, Me.iv_date_thDataTextBox, Me.iv_numberDataTextBox, Me.customer_nameDataTextBox, Me.pipe_codeDataTextBox, Me.pipe_nameDataTextBox, Me.quantityDataTextBox, Me.total_weight_actualDataTextBox, Me.unit_priceDataTextBox, Me.total_amountDataTextBox, Me.cap_row_noTextBox, Me.cap_iv_date_thTextBox, Me.cap_iv_numberTextBox, Me.cap_customer_nameTextBox, Me.cap_pipe_codeTextBox, Me.cap_pipe_nameTextBox, Me.cap_quantityTextBox, Me.cap_total_weight_actualTextBox, Me.cap_unit_priceTextBox, Me.cap_total_amountTextBox})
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
        'ReportPipeInvoice_item
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "ReportPipeInvoice_item"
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
    Friend WithEvents cap_row_noTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_iv_date_thTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_iv_numberTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_customer_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_pipe_codeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_pipe_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_quantityTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_weight_actualTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_unit_priceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_amountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents row_noDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents iv_date_thDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents iv_numberDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents customer_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pipe_codeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pipe_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents quantityDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_weight_actualDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents unit_priceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_amountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
