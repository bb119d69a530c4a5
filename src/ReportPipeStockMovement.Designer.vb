Partial Class ReportPipeStockMovement

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.txt_filter_detail = New Telerik.Reporting.TextBox()
        Me.txt_between = New Telerik.Reporting.TextBox()
        Me.cap_row_noTextBox = New Telerik.Reporting.TextBox()
        Me.cap_move_date_thTextBox = New Telerik.Reporting.TextBox()
        Me.cap_doc_numberTextBox = New Telerik.Reporting.TextBox()
        Me.cap_movement_descriptionTextBox = New Telerik.Reporting.TextBox()
        Me.cap_quantity_inTextBox = New Telerik.Reporting.TextBox()
        Me.cap_quantity_outTextBox = New Telerik.Reporting.TextBox()
        Me.cap_balance_afterTextBox = New Telerik.Reporting.TextBox()
        Me.cap_remarkTextBox = New Telerik.Reporting.TextBox()
        Me.row_noDataTextBox = New Telerik.Reporting.TextBox()
        Me.move_date_thDataTextBox = New Telerik.Reporting.TextBox()
        Me.doc_numberDataTextBox = New Telerik.Reporting.TextBox()
        Me.movement_descriptionDataTextBox = New Telerik.Reporting.TextBox()
        Me.quantity_inDataTextBox = New Telerik.Reporting.TextBox()
        Me.quantity_outDataTextBox = New Telerik.Reporting.TextBox()
        Me.balance_afterDataTextBox = New Telerik.Reporting.TextBox()
        Me.remarkDataTextBox = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(2.2R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_filter_detail, Me.txt_between})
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
        Me.titleTextBox.Value = "ความเคลื่อนไหวสินค้า"
        '
        'txt_filter_detail
        '
        Me.txt_filter_detail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_filter_detail.Name = "txt_filter_detail"
        Me.txt_filter_detail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_between
        '
        Me.txt_between.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_between.Name = "txt_between"
        Me.txt_between.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_row_noTextBox
        '
        Me.cap_row_noTextBox.Name = "cap_row_noTextBox"
        Me.cap_row_noTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_row_noTextBox.Style.Font.Bold = True
        Me.cap_row_noTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_row_noTextBox.Value = "ลำดับ"
        '
        'cap_move_date_thTextBox
        '
        Me.cap_move_date_thTextBox.Name = "cap_move_date_thTextBox"
        Me.cap_move_date_thTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_move_date_thTextBox.Style.Font.Bold = True
        Me.cap_move_date_thTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_move_date_thTextBox.Value = "วันที่"
        '
        'cap_doc_numberTextBox
        '
        Me.cap_doc_numberTextBox.Name = "cap_doc_numberTextBox"
        Me.cap_doc_numberTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_doc_numberTextBox.Style.Font.Bold = True
        Me.cap_doc_numberTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_doc_numberTextBox.Value = "เอกสาร"
        '
        'cap_movement_descriptionTextBox
        '
        Me.cap_movement_descriptionTextBox.Name = "cap_movement_descriptionTextBox"
        Me.cap_movement_descriptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_movement_descriptionTextBox.Style.Font.Bold = True
        Me.cap_movement_descriptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_movement_descriptionTextBox.Value = "รายการ"
        '
        'cap_quantity_inTextBox
        '
        Me.cap_quantity_inTextBox.Name = "cap_quantity_inTextBox"
        Me.cap_quantity_inTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_quantity_inTextBox.Style.Font.Bold = True
        Me.cap_quantity_inTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_quantity_inTextBox.Value = "รับ"
        '
        'cap_quantity_outTextBox
        '
        Me.cap_quantity_outTextBox.Name = "cap_quantity_outTextBox"
        Me.cap_quantity_outTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_quantity_outTextBox.Style.Font.Bold = True
        Me.cap_quantity_outTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_quantity_outTextBox.Value = "จ่าย"
        '
        'cap_balance_afterTextBox
        '
        Me.cap_balance_afterTextBox.Name = "cap_balance_afterTextBox"
        Me.cap_balance_afterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_balance_afterTextBox.Style.Font.Bold = True
        Me.cap_balance_afterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_balance_afterTextBox.Value = "คงเหลือ"
        '
        'cap_remarkTextBox
        '
        Me.cap_remarkTextBox.Name = "cap_remarkTextBox"
        Me.cap_remarkTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_remarkTextBox.Style.Font.Bold = True
        Me.cap_remarkTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_remarkTextBox.Value = "หมายเหตุ"
        '
        'row_noDataTextBox
        '
        Me.row_noDataTextBox.Name = "row_noDataTextBox"
        Me.row_noDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.row_noDataTextBox.Value = "= Fields.row_no"
        '
        'move_date_thDataTextBox
        '
        Me.move_date_thDataTextBox.Name = "move_date_thDataTextBox"
        Me.move_date_thDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.move_date_thDataTextBox.Value = "= Fields.move_date_th"
        '
        'doc_numberDataTextBox
        '
        Me.doc_numberDataTextBox.Name = "doc_numberDataTextBox"
        Me.doc_numberDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.doc_numberDataTextBox.Value = "= Fields.doc_number"
        '
        'movement_descriptionDataTextBox
        '
        Me.movement_descriptionDataTextBox.Name = "movement_descriptionDataTextBox"
        Me.movement_descriptionDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.movement_descriptionDataTextBox.Value = "= Fields.movement_description"
        '
        'quantity_inDataTextBox
        '
        Me.quantity_inDataTextBox.Name = "quantity_inDataTextBox"
        Me.quantity_inDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.quantity_inDataTextBox.Value = "= Fields.quantity_in"
        '
        'quantity_outDataTextBox
        '
        Me.quantity_outDataTextBox.Name = "quantity_outDataTextBox"
        Me.quantity_outDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.quantity_outDataTextBox.Value = "= Fields.quantity_out"
        '
        'balance_afterDataTextBox
        '
        Me.balance_afterDataTextBox.Name = "balance_afterDataTextBox"
        Me.balance_afterDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.balance_afterDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.balance_afterDataTextBox.Format = "{0:N2}"
        Me.balance_afterDataTextBox.Value = "= Fields.balance_after"
        '
        'remarkDataTextBox
        '
        Me.remarkDataTextBox.Name = "remarkDataTextBox"
        Me.remarkDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.remarkDataTextBox.Value = "= Fields.remark"
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.462R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.462R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.462R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.462R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.462R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.462R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.462R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.462R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.7R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.row_noDataTextBox)
        Me.Table1.Body.SetCellContent(0, 1, Me.move_date_thDataTextBox)
        Me.Table1.Body.SetCellContent(0, 2, Me.doc_numberDataTextBox)
        Me.Table1.Body.SetCellContent(0, 3, Me.movement_descriptionDataTextBox)
        Me.Table1.Body.SetCellContent(0, 4, Me.quantity_inDataTextBox)
        Me.Table1.Body.SetCellContent(0, 5, Me.quantity_outDataTextBox)
        Me.Table1.Body.SetCellContent(0, 6, Me.balance_afterDataTextBox)
        Me.Table1.Body.SetCellContent(0, 7, Me.remarkDataTextBox)
        Dim Table1Column1 As New Telerik.Reporting.TableGroup()
        Table1Column1.Name = "row_no"
        Table1Column1.ReportItem = Me.cap_row_noTextBox
        Me.Table1.ColumnGroups.Add(Table1Column1)
        Dim Table1Column2 As New Telerik.Reporting.TableGroup()
        Table1Column2.Name = "move_date_th"
        Table1Column2.ReportItem = Me.cap_move_date_thTextBox
        Me.Table1.ColumnGroups.Add(Table1Column2)
        Dim Table1Column3 As New Telerik.Reporting.TableGroup()
        Table1Column3.Name = "doc_number"
        Table1Column3.ReportItem = Me.cap_doc_numberTextBox
        Me.Table1.ColumnGroups.Add(Table1Column3)
        Dim Table1Column4 As New Telerik.Reporting.TableGroup()
        Table1Column4.Name = "movement_description"
        Table1Column4.ReportItem = Me.cap_movement_descriptionTextBox
        Me.Table1.ColumnGroups.Add(Table1Column4)
        Dim Table1Column5 As New Telerik.Reporting.TableGroup()
        Table1Column5.Name = "quantity_in"
        Table1Column5.ReportItem = Me.cap_quantity_inTextBox
        Me.Table1.ColumnGroups.Add(Table1Column5)
        Dim Table1Column6 As New Telerik.Reporting.TableGroup()
        Table1Column6.Name = "quantity_out"
        Table1Column6.ReportItem = Me.cap_quantity_outTextBox
        Me.Table1.ColumnGroups.Add(Table1Column6)
        Dim Table1Column7 As New Telerik.Reporting.TableGroup()
        Table1Column7.Name = "balance_after"
        Table1Column7.ReportItem = Me.cap_balance_afterTextBox
        Me.Table1.ColumnGroups.Add(Table1Column7)
        Dim Table1Column8 As New Telerik.Reporting.TableGroup()
        Table1Column8.Name = "remark"
        Table1Column8.ReportItem = Me.cap_remarkTextBox
        Me.Table1.ColumnGroups.Add(Table1Column8)
        Dim Table1Detail As New Telerik.Reporting.TableGroup()
        Table1Detail.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Table1Detail.Name = "detail"
        Me.Table1.RowGroups.Add(Table1Detail)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.row_noDataTextBox, Me.move_date_thDataTextBox, Me.doc_numberDataTextBox, Me.movement_descriptionDataTextBox, Me.quantity_inDataTextBox, Me.quantity_outDataTextBox, Me.balance_afterDataTextBox, Me.remarkDataTextBox, Me.cap_row_noTextBox, Me.cap_move_date_thTextBox, Me.cap_doc_numberTextBox, Me.cap_movement_descriptionTextBox, Me.cap_quantity_inTextBox, Me.cap_quantity_outTextBox, Me.cap_balance_afterTextBox, Me.cap_remarkTextBox})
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
        'ReportPipeStockMovement
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "ReportPipeStockMovement"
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
    Friend WithEvents txt_filter_detail As Telerik.Reporting.TextBox
    Friend WithEvents txt_between As Telerik.Reporting.TextBox
    Friend WithEvents cap_row_noTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_move_date_thTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_doc_numberTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_movement_descriptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_quantity_inTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_quantity_outTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_balance_afterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_remarkTextBox As Telerik.Reporting.TextBox
    Friend WithEvents row_noDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents move_date_thDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents doc_numberDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents movement_descriptionDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents quantity_inDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents quantity_outDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents balance_afterDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents remarkDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
