Partial Class ReportPipeRoll_item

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
        Me.cap_production_date_thTextBox = New Telerik.Reporting.TextBox()
        Me.cap_production_numberTextBox = New Telerik.Reporting.TextBox()
        Me.cap_input_pipe_codeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_input_pipe_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_input_qtyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_output_pipe_codeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_output_pipe_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_output_qtyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_good_qtyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_broken_qtyTextBox = New Telerik.Reporting.TextBox()
        Me.production_date_thDataTextBox = New Telerik.Reporting.TextBox()
        Me.production_numberDataTextBox = New Telerik.Reporting.TextBox()
        Me.input_pipe_codeDataTextBox = New Telerik.Reporting.TextBox()
        Me.input_pipe_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.input_qtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.output_pipe_codeDataTextBox = New Telerik.Reporting.TextBox()
        Me.output_pipe_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.output_qtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.good_qtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.broken_qtyDataTextBox = New Telerik.Reporting.TextBox()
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
        Me.titleTextBox.Value = "รายการรีดท่อ (แยกสินค้า)"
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
        'cap_production_date_thTextBox
        '
        Me.cap_production_date_thTextBox.Name = "cap_production_date_thTextBox"
        Me.cap_production_date_thTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_production_date_thTextBox.Style.Font.Bold = True
        Me.cap_production_date_thTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_production_date_thTextBox.Value = "วันที่"
        '
        'cap_production_numberTextBox
        '
        Me.cap_production_numberTextBox.Name = "cap_production_numberTextBox"
        Me.cap_production_numberTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_production_numberTextBox.Style.Font.Bold = True
        Me.cap_production_numberTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_production_numberTextBox.Value = "เลขที่"
        '
        'cap_input_pipe_codeTextBox
        '
        Me.cap_input_pipe_codeTextBox.Name = "cap_input_pipe_codeTextBox"
        Me.cap_input_pipe_codeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_input_pipe_codeTextBox.Style.Font.Bold = True
        Me.cap_input_pipe_codeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_input_pipe_codeTextBox.Value = "รหัสที่ใช้"
        '
        'cap_input_pipe_nameTextBox
        '
        Me.cap_input_pipe_nameTextBox.Name = "cap_input_pipe_nameTextBox"
        Me.cap_input_pipe_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_input_pipe_nameTextBox.Style.Font.Bold = True
        Me.cap_input_pipe_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_input_pipe_nameTextBox.Value = "สินค้าที่ใช้"
        '
        'cap_input_qtyTextBox
        '
        Me.cap_input_qtyTextBox.Name = "cap_input_qtyTextBox"
        Me.cap_input_qtyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_input_qtyTextBox.Style.Font.Bold = True
        Me.cap_input_qtyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_input_qtyTextBox.Value = "จำนวนใช้"
        '
        'cap_output_pipe_codeTextBox
        '
        Me.cap_output_pipe_codeTextBox.Name = "cap_output_pipe_codeTextBox"
        Me.cap_output_pipe_codeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_output_pipe_codeTextBox.Style.Font.Bold = True
        Me.cap_output_pipe_codeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_output_pipe_codeTextBox.Value = "รหัสที่ได้"
        '
        'cap_output_pipe_nameTextBox
        '
        Me.cap_output_pipe_nameTextBox.Name = "cap_output_pipe_nameTextBox"
        Me.cap_output_pipe_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_output_pipe_nameTextBox.Style.Font.Bold = True
        Me.cap_output_pipe_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_output_pipe_nameTextBox.Value = "สินค้าที่ได้"
        '
        'cap_output_qtyTextBox
        '
        Me.cap_output_qtyTextBox.Name = "cap_output_qtyTextBox"
        Me.cap_output_qtyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_output_qtyTextBox.Style.Font.Bold = True
        Me.cap_output_qtyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_output_qtyTextBox.Value = "จำนวนได้"
        '
        'cap_good_qtyTextBox
        '
        Me.cap_good_qtyTextBox.Name = "cap_good_qtyTextBox"
        Me.cap_good_qtyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_good_qtyTextBox.Style.Font.Bold = True
        Me.cap_good_qtyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_good_qtyTextBox.Value = "ได้ดี"
        '
        'cap_broken_qtyTextBox
        '
        Me.cap_broken_qtyTextBox.Name = "cap_broken_qtyTextBox"
        Me.cap_broken_qtyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_broken_qtyTextBox.Style.Font.Bold = True
        Me.cap_broken_qtyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_broken_qtyTextBox.Value = "เสีย"
        '
        'production_date_thDataTextBox
        '
        Me.production_date_thDataTextBox.Name = "production_date_thDataTextBox"
        Me.production_date_thDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.production_date_thDataTextBox.Value = "= Fields.production_date_th"
        '
        'production_numberDataTextBox
        '
        Me.production_numberDataTextBox.Name = "production_numberDataTextBox"
        Me.production_numberDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.production_numberDataTextBox.Value = "= Fields.production_number"
        '
        'input_pipe_codeDataTextBox
        '
        Me.input_pipe_codeDataTextBox.Name = "input_pipe_codeDataTextBox"
        Me.input_pipe_codeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.input_pipe_codeDataTextBox.Value = "= Fields.input_pipe_code"
        '
        'input_pipe_nameDataTextBox
        '
        Me.input_pipe_nameDataTextBox.Name = "input_pipe_nameDataTextBox"
        Me.input_pipe_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.input_pipe_nameDataTextBox.Value = "= Fields.input_pipe_name"
        '
        'input_qtyDataTextBox
        '
        Me.input_qtyDataTextBox.Name = "input_qtyDataTextBox"
        Me.input_qtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.input_qtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.input_qtyDataTextBox.Format = "{0:N2}"
        Me.input_qtyDataTextBox.Value = "= Fields.input_qty"
        '
        'output_pipe_codeDataTextBox
        '
        Me.output_pipe_codeDataTextBox.Name = "output_pipe_codeDataTextBox"
        Me.output_pipe_codeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.output_pipe_codeDataTextBox.Value = "= Fields.output_pipe_code"
        '
        'output_pipe_nameDataTextBox
        '
        Me.output_pipe_nameDataTextBox.Name = "output_pipe_nameDataTextBox"
        Me.output_pipe_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.output_pipe_nameDataTextBox.Value = "= Fields.output_pipe_name"
        '
        'output_qtyDataTextBox
        '
        Me.output_qtyDataTextBox.Name = "output_qtyDataTextBox"
        Me.output_qtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.output_qtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.output_qtyDataTextBox.Format = "{0:N2}"
        Me.output_qtyDataTextBox.Value = "= Fields.output_qty"
        '
        'good_qtyDataTextBox
        '
        Me.good_qtyDataTextBox.Name = "good_qtyDataTextBox"
        Me.good_qtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.good_qtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.good_qtyDataTextBox.Format = "{0:N2}"
        Me.good_qtyDataTextBox.Value = "= Fields.good_qty"
        '
        'broken_qtyDataTextBox
        '
        Me.broken_qtyDataTextBox.Name = "broken_qtyDataTextBox"
        Me.broken_qtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.broken_qtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.broken_qtyDataTextBox.Format = "{0:N2}"
        Me.broken_qtyDataTextBox.Value = "= Fields.broken_qty"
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
        Me.Table1.Body.SetCellContent(0, 0, Me.production_date_thDataTextBox)
        Me.Table1.Body.SetCellContent(0, 1, Me.production_numberDataTextBox)
        Me.Table1.Body.SetCellContent(0, 2, Me.input_pipe_codeDataTextBox)
        Me.Table1.Body.SetCellContent(0, 3, Me.input_pipe_nameDataTextBox)
        Me.Table1.Body.SetCellContent(0, 4, Me.input_qtyDataTextBox)
        Me.Table1.Body.SetCellContent(0, 5, Me.output_pipe_codeDataTextBox)
        Me.Table1.Body.SetCellContent(0, 6, Me.output_pipe_nameDataTextBox)
        Me.Table1.Body.SetCellContent(0, 7, Me.output_qtyDataTextBox)
        Me.Table1.Body.SetCellContent(0, 8, Me.good_qtyDataTextBox)
        Me.Table1.Body.SetCellContent(0, 9, Me.broken_qtyDataTextBox)
        Dim Table1Column1 As New Telerik.Reporting.TableGroup()
        Table1Column1.Name = "production_date_th"
        Table1Column1.ReportItem = Me.cap_production_date_thTextBox
        Me.Table1.ColumnGroups.Add(Table1Column1)
        Dim Table1Column2 As New Telerik.Reporting.TableGroup()
        Table1Column2.Name = "production_number"
        Table1Column2.ReportItem = Me.cap_production_numberTextBox
        Me.Table1.ColumnGroups.Add(Table1Column2)
        Dim Table1Column3 As New Telerik.Reporting.TableGroup()
        Table1Column3.Name = "input_pipe_code"
        Table1Column3.ReportItem = Me.cap_input_pipe_codeTextBox
        Me.Table1.ColumnGroups.Add(Table1Column3)
        Dim Table1Column4 As New Telerik.Reporting.TableGroup()
        Table1Column4.Name = "input_pipe_name"
        Table1Column4.ReportItem = Me.cap_input_pipe_nameTextBox
        Me.Table1.ColumnGroups.Add(Table1Column4)
        Dim Table1Column5 As New Telerik.Reporting.TableGroup()
        Table1Column5.Name = "input_qty"
        Table1Column5.ReportItem = Me.cap_input_qtyTextBox
        Me.Table1.ColumnGroups.Add(Table1Column5)
        Dim Table1Column6 As New Telerik.Reporting.TableGroup()
        Table1Column6.Name = "output_pipe_code"
        Table1Column6.ReportItem = Me.cap_output_pipe_codeTextBox
        Me.Table1.ColumnGroups.Add(Table1Column6)
        Dim Table1Column7 As New Telerik.Reporting.TableGroup()
        Table1Column7.Name = "output_pipe_name"
        Table1Column7.ReportItem = Me.cap_output_pipe_nameTextBox
        Me.Table1.ColumnGroups.Add(Table1Column7)
        Dim Table1Column8 As New Telerik.Reporting.TableGroup()
        Table1Column8.Name = "output_qty"
        Table1Column8.ReportItem = Me.cap_output_qtyTextBox
        Me.Table1.ColumnGroups.Add(Table1Column8)
        Dim Table1Column9 As New Telerik.Reporting.TableGroup()
        Table1Column9.Name = "good_qty"
        Table1Column9.ReportItem = Me.cap_good_qtyTextBox
        Me.Table1.ColumnGroups.Add(Table1Column9)
        Dim Table1Column10 As New Telerik.Reporting.TableGroup()
        Table1Column10.Name = "broken_qty"
        Table1Column10.ReportItem = Me.cap_broken_qtyTextBox
        Me.Table1.ColumnGroups.Add(Table1Column10)
        Dim Table1Detail As New Telerik.Reporting.TableGroup()
        Table1Detail.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Table1Detail.Name = "detail"
        Me.Table1.RowGroups.Add(Table1Detail)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.production_date_thDataTextBox, Me.production_numberDataTextBox, Me.input_pipe_codeDataTextBox, Me.input_pipe_nameDataTextBox, Me.input_qtyDataTextBox, Me.output_pipe_codeDataTextBox, Me.output_pipe_nameDataTextBox, Me.output_qtyDataTextBox, Me.good_qtyDataTextBox, Me.broken_qtyDataTextBox, Me.cap_production_date_thTextBox, Me.cap_production_numberTextBox, Me.cap_input_pipe_codeTextBox, Me.cap_input_pipe_nameTextBox, Me.cap_input_qtyTextBox, Me.cap_output_pipe_codeTextBox, Me.cap_output_pipe_nameTextBox, Me.cap_output_qtyTextBox, Me.cap_good_qtyTextBox, Me.cap_broken_qtyTextBox})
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
        'ReportPipeRoll_item
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "ReportPipeRoll_item"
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
    Friend WithEvents cap_production_date_thTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_production_numberTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_input_pipe_codeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_input_pipe_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_input_qtyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_output_pipe_codeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_output_pipe_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_output_qtyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_good_qtyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_broken_qtyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents production_date_thDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents production_numberDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents input_pipe_codeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents input_pipe_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents input_qtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents output_pipe_codeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents output_pipe_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents output_qtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents good_qtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents broken_qtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
