Partial Class Print_preview_Cut

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_production_numberTextBox = New Telerik.Reporting.TextBox()
        Me.cap_production_date_thTextBox = New Telerik.Reporting.TextBox()
        Me.cap_machine_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_operator_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_customer_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_production_statusTextBox = New Telerik.Reporting.TextBox()
        Me.production_numberDataTextBox = New Telerik.Reporting.TextBox()
        Me.production_date_thDataTextBox = New Telerik.Reporting.TextBox()
        Me.machine_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.operator_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.customer_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.production_statusDataTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Table_input_row_noTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Table_input_input_pipe_codeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Table_input_input_pipe_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Table_input_input_pipe_sizeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Table_input_input_qtyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Table_input_input_weight_actualTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Table_input_input_location_nameTextBox = New Telerik.Reporting.TextBox()
        Me.Table_input_row_noTextBox = New Telerik.Reporting.TextBox()
        Me.Table_input_input_pipe_codeTextBox = New Telerik.Reporting.TextBox()
        Me.Table_input_input_pipe_nameTextBox = New Telerik.Reporting.TextBox()
        Me.Table_input_input_pipe_sizeTextBox = New Telerik.Reporting.TextBox()
        Me.Table_input_input_qtyTextBox = New Telerik.Reporting.TextBox()
        Me.Table_input_input_weight_actualTextBox = New Telerik.Reporting.TextBox()
        Me.Table_input_input_location_nameTextBox = New Telerik.Reporting.TextBox()
        Me.Table_input = New Telerik.Reporting.Table()
        Me.cap_Table_output_pipe_codeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Table_output_pipe_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Table_output_pipe_sizeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Table_output_output_typeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Table_output_quantityTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Table_output_output_remarkTextBox = New Telerik.Reporting.TextBox()
        Me.Table_output_pipe_codeTextBox = New Telerik.Reporting.TextBox()
        Me.Table_output_pipe_nameTextBox = New Telerik.Reporting.TextBox()
        Me.Table_output_pipe_sizeTextBox = New Telerik.Reporting.TextBox()
        Me.Table_output_output_typeTextBox = New Telerik.Reporting.TextBox()
        Me.Table_output_quantityTextBox = New Telerik.Reporting.TextBox()
        Me.Table_output_output_remarkTextBox = New Telerik.Reporting.TextBox()
        Me.Table_output = New Telerik.Reporting.Table()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.cap_production_numberTextBox, Me.cap_production_date_thTextBox, Me.cap_machine_nameTextBox, Me.cap_operator_nameTextBox, Me.cap_customer_nameTextBox, Me.cap_production_statusTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(4.1R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.production_numberDataTextBox, Me.production_date_thDataTextBox, Me.machine_nameDataTextBox, Me.operator_nameDataTextBox, Me.customer_nameDataTextBox, Me.production_statusDataTextBox, Me.Table_input, Me.Table_output})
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
        Me.titleTextBox.Value = "ใบสั่งตัด"
        '
        'cap_production_numberTextBox
        '
        Me.cap_production_numberTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_production_numberTextBox.Name = "cap_production_numberTextBox"
        Me.cap_production_numberTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_production_numberTextBox.Style.Font.Bold = True
        Me.cap_production_numberTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_production_numberTextBox.Value = "เลขที่"
        '
        'cap_production_date_thTextBox
        '
        Me.cap_production_date_thTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_production_date_thTextBox.Name = "cap_production_date_thTextBox"
        Me.cap_production_date_thTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_production_date_thTextBox.Style.Font.Bold = True
        Me.cap_production_date_thTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_production_date_thTextBox.Value = "วันที่"
        '
        'cap_machine_nameTextBox
        '
        Me.cap_machine_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.334R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_machine_nameTextBox.Name = "cap_machine_nameTextBox"
        Me.cap_machine_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_machine_nameTextBox.Style.Font.Bold = True
        Me.cap_machine_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_machine_nameTextBox.Value = "เครื่อง"
        '
        'cap_operator_nameTextBox
        '
        Me.cap_operator_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.501R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_operator_nameTextBox.Name = "cap_operator_nameTextBox"
        Me.cap_operator_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_operator_nameTextBox.Style.Font.Bold = True
        Me.cap_operator_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_operator_nameTextBox.Value = "ผู้ควบคุม"
        '
        'cap_customer_nameTextBox
        '
        Me.cap_customer_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.668R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_customer_nameTextBox.Name = "cap_customer_nameTextBox"
        Me.cap_customer_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_customer_nameTextBox.Style.Font.Bold = True
        Me.cap_customer_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_customer_nameTextBox.Value = "ลูกค้า"
        '
        'cap_production_statusTextBox
        '
        Me.cap_production_statusTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.835R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_production_statusTextBox.Name = "cap_production_statusTextBox"
        Me.cap_production_statusTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_production_statusTextBox.Style.Font.Bold = True
        Me.cap_production_statusTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_production_statusTextBox.Value = "สถานะ"
        '
        'production_numberDataTextBox
        '
        Me.production_numberDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.production_numberDataTextBox.Name = "production_numberDataTextBox"
        Me.production_numberDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.production_numberDataTextBox.Value = "= Fields.production_number"
        '
        'production_date_thDataTextBox
        '
        Me.production_date_thDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.production_date_thDataTextBox.Name = "production_date_thDataTextBox"
        Me.production_date_thDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.production_date_thDataTextBox.Value = "= Fields.production_date_th"
        '
        'machine_nameDataTextBox
        '
        Me.machine_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.334R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.machine_nameDataTextBox.Name = "machine_nameDataTextBox"
        Me.machine_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.machine_nameDataTextBox.Value = "= Fields.machine_name"
        '
        'operator_nameDataTextBox
        '
        Me.operator_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.501R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.operator_nameDataTextBox.Name = "operator_nameDataTextBox"
        Me.operator_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.operator_nameDataTextBox.Value = "= Fields.operator_name"
        '
        'customer_nameDataTextBox
        '
        Me.customer_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.668R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.customer_nameDataTextBox.Name = "customer_nameDataTextBox"
        Me.customer_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.customer_nameDataTextBox.Value = "= Fields.customer_name"
        '
        'production_statusDataTextBox
        '
        Me.production_statusDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.835R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.production_statusDataTextBox.Name = "production_statusDataTextBox"
        Me.production_statusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.production_statusDataTextBox.Value = "= Fields.production_status"
        '
        'cap_Table_input_row_noTextBox
        '
        Me.cap_Table_input_row_noTextBox.Name = "cap_Table_input_row_noTextBox"
        Me.cap_Table_input_row_noTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Table_input_row_noTextBox.Style.Font.Bold = True
        Me.cap_Table_input_row_noTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Table_input_row_noTextBox.Value = "ลำดับ"
        '
        'cap_Table_input_input_pipe_codeTextBox
        '
        Me.cap_Table_input_input_pipe_codeTextBox.Name = "cap_Table_input_input_pipe_codeTextBox"
        Me.cap_Table_input_input_pipe_codeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Table_input_input_pipe_codeTextBox.Style.Font.Bold = True
        Me.cap_Table_input_input_pipe_codeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Table_input_input_pipe_codeTextBox.Value = "รหัส"
        '
        'cap_Table_input_input_pipe_nameTextBox
        '
        Me.cap_Table_input_input_pipe_nameTextBox.Name = "cap_Table_input_input_pipe_nameTextBox"
        Me.cap_Table_input_input_pipe_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Table_input_input_pipe_nameTextBox.Style.Font.Bold = True
        Me.cap_Table_input_input_pipe_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Table_input_input_pipe_nameTextBox.Value = "สินค้าที่ใช้"
        '
        'cap_Table_input_input_pipe_sizeTextBox
        '
        Me.cap_Table_input_input_pipe_sizeTextBox.Name = "cap_Table_input_input_pipe_sizeTextBox"
        Me.cap_Table_input_input_pipe_sizeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Table_input_input_pipe_sizeTextBox.Style.Font.Bold = True
        Me.cap_Table_input_input_pipe_sizeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Table_input_input_pipe_sizeTextBox.Value = "ขนาด"
        '
        'cap_Table_input_input_qtyTextBox
        '
        Me.cap_Table_input_input_qtyTextBox.Name = "cap_Table_input_input_qtyTextBox"
        Me.cap_Table_input_input_qtyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Table_input_input_qtyTextBox.Style.Font.Bold = True
        Me.cap_Table_input_input_qtyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Table_input_input_qtyTextBox.Value = "จำนวน"
        '
        'cap_Table_input_input_weight_actualTextBox
        '
        Me.cap_Table_input_input_weight_actualTextBox.Name = "cap_Table_input_input_weight_actualTextBox"
        Me.cap_Table_input_input_weight_actualTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Table_input_input_weight_actualTextBox.Style.Font.Bold = True
        Me.cap_Table_input_input_weight_actualTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Table_input_input_weight_actualTextBox.Value = "น้ำหนัก"
        '
        'cap_Table_input_input_location_nameTextBox
        '
        Me.cap_Table_input_input_location_nameTextBox.Name = "cap_Table_input_input_location_nameTextBox"
        Me.cap_Table_input_input_location_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Table_input_input_location_nameTextBox.Style.Font.Bold = True
        Me.cap_Table_input_input_location_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Table_input_input_location_nameTextBox.Value = "ที่เก็บ"
        '
        'Table_input_row_noTextBox
        '
        Me.Table_input_row_noTextBox.Name = "Table_input_row_noTextBox"
        Me.Table_input_row_noTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Table_input_row_noTextBox.Value = "= Fields.row_no"
        '
        'Table_input_input_pipe_codeTextBox
        '
        Me.Table_input_input_pipe_codeTextBox.Name = "Table_input_input_pipe_codeTextBox"
        Me.Table_input_input_pipe_codeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Table_input_input_pipe_codeTextBox.Value = "= Fields.input_pipe_code"
        '
        'Table_input_input_pipe_nameTextBox
        '
        Me.Table_input_input_pipe_nameTextBox.Name = "Table_input_input_pipe_nameTextBox"
        Me.Table_input_input_pipe_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Table_input_input_pipe_nameTextBox.Value = "= Fields.input_pipe_name"
        '
        'Table_input_input_pipe_sizeTextBox
        '
        Me.Table_input_input_pipe_sizeTextBox.Name = "Table_input_input_pipe_sizeTextBox"
        Me.Table_input_input_pipe_sizeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Table_input_input_pipe_sizeTextBox.Value = "= Fields.input_pipe_size"
        '
        'Table_input_input_qtyTextBox
        '
        Me.Table_input_input_qtyTextBox.Name = "Table_input_input_qtyTextBox"
        Me.Table_input_input_qtyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Table_input_input_qtyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Table_input_input_qtyTextBox.Format = "{0:N2}"
        Me.Table_input_input_qtyTextBox.Value = "= Fields.input_qty"
        '
        'Table_input_input_weight_actualTextBox
        '
        Me.Table_input_input_weight_actualTextBox.Name = "Table_input_input_weight_actualTextBox"
        Me.Table_input_input_weight_actualTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Table_input_input_weight_actualTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Table_input_input_weight_actualTextBox.Format = "{0:N2}"
        Me.Table_input_input_weight_actualTextBox.Value = "= Fields.input_weight_actual"
        '
        'Table_input_input_location_nameTextBox
        '
        Me.Table_input_input_location_nameTextBox.Name = "Table_input_input_location_nameTextBox"
        Me.Table_input_input_location_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Table_input_input_location_nameTextBox.Value = "= Fields.input_location_name"
        '
        'Table_input
        '
        Me.Table_input.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.714R)))
        Me.Table_input.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.714R)))
        Me.Table_input.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.714R)))
        Me.Table_input.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.714R)))
        Me.Table_input.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.714R)))
        Me.Table_input.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.714R)))
        Me.Table_input.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.714R)))
        Me.Table_input.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.7R)))
        Me.Table_input.Body.SetCellContent(0, 0, Me.Table_input_row_noTextBox)
        Me.Table_input.Body.SetCellContent(0, 1, Me.Table_input_input_pipe_codeTextBox)
        Me.Table_input.Body.SetCellContent(0, 2, Me.Table_input_input_pipe_nameTextBox)
        Me.Table_input.Body.SetCellContent(0, 3, Me.Table_input_input_pipe_sizeTextBox)
        Me.Table_input.Body.SetCellContent(0, 4, Me.Table_input_input_qtyTextBox)
        Me.Table_input.Body.SetCellContent(0, 5, Me.Table_input_input_weight_actualTextBox)
        Me.Table_input.Body.SetCellContent(0, 6, Me.Table_input_input_location_nameTextBox)
        Dim Table_inputColumn1 As New Telerik.Reporting.TableGroup()
        Table_inputColumn1.Name = "row_no"
        Table_inputColumn1.ReportItem = Me.cap_Table_input_row_noTextBox
        Me.Table_input.ColumnGroups.Add(Table_inputColumn1)
        Dim Table_inputColumn2 As New Telerik.Reporting.TableGroup()
        Table_inputColumn2.Name = "input_pipe_code"
        Table_inputColumn2.ReportItem = Me.cap_Table_input_input_pipe_codeTextBox
        Me.Table_input.ColumnGroups.Add(Table_inputColumn2)
        Dim Table_inputColumn3 As New Telerik.Reporting.TableGroup()
        Table_inputColumn3.Name = "input_pipe_name"
        Table_inputColumn3.ReportItem = Me.cap_Table_input_input_pipe_nameTextBox
        Me.Table_input.ColumnGroups.Add(Table_inputColumn3)
        Dim Table_inputColumn4 As New Telerik.Reporting.TableGroup()
        Table_inputColumn4.Name = "input_pipe_size"
        Table_inputColumn4.ReportItem = Me.cap_Table_input_input_pipe_sizeTextBox
        Me.Table_input.ColumnGroups.Add(Table_inputColumn4)
        Dim Table_inputColumn5 As New Telerik.Reporting.TableGroup()
        Table_inputColumn5.Name = "input_qty"
        Table_inputColumn5.ReportItem = Me.cap_Table_input_input_qtyTextBox
        Me.Table_input.ColumnGroups.Add(Table_inputColumn5)
        Dim Table_inputColumn6 As New Telerik.Reporting.TableGroup()
        Table_inputColumn6.Name = "input_weight_actual"
        Table_inputColumn6.ReportItem = Me.cap_Table_input_input_weight_actualTextBox
        Me.Table_input.ColumnGroups.Add(Table_inputColumn6)
        Dim Table_inputColumn7 As New Telerik.Reporting.TableGroup()
        Table_inputColumn7.Name = "input_location_name"
        Table_inputColumn7.ReportItem = Me.cap_Table_input_input_location_nameTextBox
        Me.Table_input.ColumnGroups.Add(Table_inputColumn7)
        Dim Table_inputDetail As New Telerik.Reporting.TableGroup()
        Table_inputDetail.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Table_inputDetail.Name = "detail"
        Me.Table_input.RowGroups.Add(Table_inputDetail)
        Me.Table_input.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table_input_row_noTextBox, Me.Table_input_input_pipe_codeTextBox, Me.Table_input_input_pipe_nameTextBox, Me.Table_input_input_pipe_sizeTextBox, Me.Table_input_input_qtyTextBox, Me.Table_input_input_weight_actualTextBox, Me.Table_input_input_location_nameTextBox, Me.cap_Table_input_row_noTextBox, Me.cap_Table_input_input_pipe_codeTextBox, Me.cap_Table_input_input_pipe_nameTextBox, Me.cap_Table_input_input_pipe_sizeTextBox, Me.cap_Table_input_input_qtyTextBox, Me.cap_Table_input_input_weight_actualTextBox, Me.cap_Table_input_input_location_nameTextBox})
        Me.Table_input.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Table_input.Name = "Table_input"
        Me.Table_input.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        '
        'cap_Table_output_pipe_codeTextBox
        '
        Me.cap_Table_output_pipe_codeTextBox.Name = "cap_Table_output_pipe_codeTextBox"
        Me.cap_Table_output_pipe_codeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Table_output_pipe_codeTextBox.Style.Font.Bold = True
        Me.cap_Table_output_pipe_codeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Table_output_pipe_codeTextBox.Value = "รหัส"
        '
        'cap_Table_output_pipe_nameTextBox
        '
        Me.cap_Table_output_pipe_nameTextBox.Name = "cap_Table_output_pipe_nameTextBox"
        Me.cap_Table_output_pipe_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Table_output_pipe_nameTextBox.Style.Font.Bold = True
        Me.cap_Table_output_pipe_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Table_output_pipe_nameTextBox.Value = "สินค้าที่ได้"
        '
        'cap_Table_output_pipe_sizeTextBox
        '
        Me.cap_Table_output_pipe_sizeTextBox.Name = "cap_Table_output_pipe_sizeTextBox"
        Me.cap_Table_output_pipe_sizeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Table_output_pipe_sizeTextBox.Style.Font.Bold = True
        Me.cap_Table_output_pipe_sizeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Table_output_pipe_sizeTextBox.Value = "ขนาด"
        '
        'cap_Table_output_output_typeTextBox
        '
        Me.cap_Table_output_output_typeTextBox.Name = "cap_Table_output_output_typeTextBox"
        Me.cap_Table_output_output_typeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Table_output_output_typeTextBox.Style.Font.Bold = True
        Me.cap_Table_output_output_typeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Table_output_output_typeTextBox.Value = "ประเภท"
        '
        'cap_Table_output_quantityTextBox
        '
        Me.cap_Table_output_quantityTextBox.Name = "cap_Table_output_quantityTextBox"
        Me.cap_Table_output_quantityTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Table_output_quantityTextBox.Style.Font.Bold = True
        Me.cap_Table_output_quantityTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Table_output_quantityTextBox.Value = "จำนวน"
        '
        'cap_Table_output_output_remarkTextBox
        '
        Me.cap_Table_output_output_remarkTextBox.Name = "cap_Table_output_output_remarkTextBox"
        Me.cap_Table_output_output_remarkTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Table_output_output_remarkTextBox.Style.Font.Bold = True
        Me.cap_Table_output_output_remarkTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Table_output_output_remarkTextBox.Value = "หมายเหตุ"
        '
        'Table_output_pipe_codeTextBox
        '
        Me.Table_output_pipe_codeTextBox.Name = "Table_output_pipe_codeTextBox"
        Me.Table_output_pipe_codeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Table_output_pipe_codeTextBox.Value = "= Fields.pipe_code"
        '
        'Table_output_pipe_nameTextBox
        '
        Me.Table_output_pipe_nameTextBox.Name = "Table_output_pipe_nameTextBox"
        Me.Table_output_pipe_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Table_output_pipe_nameTextBox.Value = "= Fields.pipe_name"
        '
        'Table_output_pipe_sizeTextBox
        '
        Me.Table_output_pipe_sizeTextBox.Name = "Table_output_pipe_sizeTextBox"
        Me.Table_output_pipe_sizeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Table_output_pipe_sizeTextBox.Value = "= Fields.pipe_size"
        '
        'Table_output_output_typeTextBox
        '
        Me.Table_output_output_typeTextBox.Name = "Table_output_output_typeTextBox"
        Me.Table_output_output_typeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Table_output_output_typeTextBox.Value = "= Fields.output_type"
        '
        'Table_output_quantityTextBox
        '
        Me.Table_output_quantityTextBox.Name = "Table_output_quantityTextBox"
        Me.Table_output_quantityTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Table_output_quantityTextBox.Value = "= Fields.quantity"
        '
        'Table_output_output_remarkTextBox
        '
        Me.Table_output_output_remarkTextBox.Name = "Table_output_output_remarkTextBox"
        Me.Table_output_output_remarkTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Table_output_output_remarkTextBox.Value = "= Fields.output_remark"
        '
        'Table_output
        '
        Me.Table_output.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.167R)))
        Me.Table_output.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.167R)))
        Me.Table_output.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.167R)))
        Me.Table_output.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.167R)))
        Me.Table_output.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.167R)))
        Me.Table_output.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.167R)))
        Me.Table_output.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.7R)))
        Me.Table_output.Body.SetCellContent(0, 0, Me.Table_output_pipe_codeTextBox)
        Me.Table_output.Body.SetCellContent(0, 1, Me.Table_output_pipe_nameTextBox)
        Me.Table_output.Body.SetCellContent(0, 2, Me.Table_output_pipe_sizeTextBox)
        Me.Table_output.Body.SetCellContent(0, 3, Me.Table_output_output_typeTextBox)
        Me.Table_output.Body.SetCellContent(0, 4, Me.Table_output_quantityTextBox)
        Me.Table_output.Body.SetCellContent(0, 5, Me.Table_output_output_remarkTextBox)
        Dim Table_outputColumn1 As New Telerik.Reporting.TableGroup()
        Table_outputColumn1.Name = "pipe_code"
        Table_outputColumn1.ReportItem = Me.cap_Table_output_pipe_codeTextBox
        Me.Table_output.ColumnGroups.Add(Table_outputColumn1)
        Dim Table_outputColumn2 As New Telerik.Reporting.TableGroup()
        Table_outputColumn2.Name = "pipe_name"
        Table_outputColumn2.ReportItem = Me.cap_Table_output_pipe_nameTextBox
        Me.Table_output.ColumnGroups.Add(Table_outputColumn2)
        Dim Table_outputColumn3 As New Telerik.Reporting.TableGroup()
        Table_outputColumn3.Name = "pipe_size"
        Table_outputColumn3.ReportItem = Me.cap_Table_output_pipe_sizeTextBox
        Me.Table_output.ColumnGroups.Add(Table_outputColumn3)
        Dim Table_outputColumn4 As New Telerik.Reporting.TableGroup()
        Table_outputColumn4.Name = "output_type"
        Table_outputColumn4.ReportItem = Me.cap_Table_output_output_typeTextBox
        Me.Table_output.ColumnGroups.Add(Table_outputColumn4)
        Dim Table_outputColumn5 As New Telerik.Reporting.TableGroup()
        Table_outputColumn5.Name = "quantity"
        Table_outputColumn5.ReportItem = Me.cap_Table_output_quantityTextBox
        Me.Table_output.ColumnGroups.Add(Table_outputColumn5)
        Dim Table_outputColumn6 As New Telerik.Reporting.TableGroup()
        Table_outputColumn6.Name = "output_remark"
        Table_outputColumn6.ReportItem = Me.cap_Table_output_output_remarkTextBox
        Me.Table_output.ColumnGroups.Add(Table_outputColumn6)
        Dim Table_outputDetail As New Telerik.Reporting.TableGroup()
        Table_outputDetail.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Table_outputDetail.Name = "detail"
        Me.Table_output.RowGroups.Add(Table_outputDetail)
        Me.Table_output.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table_output_pipe_codeTextBox, Me.Table_output_pipe_nameTextBox, Me.Table_output_pipe_sizeTextBox, Me.Table_output_output_typeTextBox, Me.Table_output_quantityTextBox, Me.Table_output_output_remarkTextBox, Me.cap_Table_output_pipe_codeTextBox, Me.cap_Table_output_pipe_nameTextBox, Me.cap_Table_output_pipe_sizeTextBox, Me.cap_Table_output_output_typeTextBox, Me.cap_Table_output_quantityTextBox, Me.cap_Table_output_output_remarkTextBox})
        Me.Table_output.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.6R))
        Me.Table_output.Name = "Table_output"
        Me.Table_output.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Print_preview_Cut
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Print_preview_Cut"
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
    Friend WithEvents cap_production_numberTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_production_date_thTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_machine_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_operator_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_customer_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_production_statusTextBox As Telerik.Reporting.TextBox
    Friend WithEvents production_numberDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents production_date_thDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents machine_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents operator_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents customer_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents production_statusDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Table_input_row_noTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Table_input_input_pipe_codeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Table_input_input_pipe_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Table_input_input_pipe_sizeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Table_input_input_qtyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Table_input_input_weight_actualTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Table_input_input_location_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table_input_row_noTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table_input_input_pipe_codeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table_input_input_pipe_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table_input_input_pipe_sizeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table_input_input_qtyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table_input_input_weight_actualTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table_input_input_location_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table_input As Telerik.Reporting.Table
    Friend WithEvents cap_Table_output_pipe_codeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Table_output_pipe_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Table_output_pipe_sizeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Table_output_output_typeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Table_output_quantityTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Table_output_output_remarkTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table_output_pipe_codeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table_output_pipe_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table_output_pipe_sizeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table_output_output_typeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table_output_quantityTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table_output_output_remarkTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table_output As Telerik.Reporting.Table
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
