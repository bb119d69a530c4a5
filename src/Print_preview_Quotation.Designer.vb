Partial Class Print_preview_Quotation

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_row_noTextBox = New Telerik.Reporting.TextBox()
        Me.cap_pipe_codeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_item_product_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_pipe_sizeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_quantityTextBox = New Telerik.Reporting.TextBox()
        Me.cap_pipe_unitTextBox = New Telerik.Reporting.TextBox()
        Me.cap_unit_priceTextBox = New Telerik.Reporting.TextBox()
        Me.cap_item_discount_amountTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_amountTextBox = New Telerik.Reporting.TextBox()
        Me.row_noDataTextBox = New Telerik.Reporting.TextBox()
        Me.pipe_codeDataTextBox = New Telerik.Reporting.TextBox()
        Me.item_product_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.pipe_sizeDataTextBox = New Telerik.Reporting.TextBox()
        Me.quantityDataTextBox = New Telerik.Reporting.TextBox()
        Me.pipe_unitDataTextBox = New Telerik.Reporting.TextBox()
        Me.unit_priceDataTextBox = New Telerik.Reporting.TextBox()
        Me.item_discount_amountDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_amountDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_total_amountFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_total_amountFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.cap_row_noTextBox, Me.cap_pipe_codeTextBox, Me.cap_item_product_nameTextBox, Me.cap_pipe_sizeTextBox, Me.cap_quantityTextBox, Me.cap_pipe_unitTextBox, Me.cap_unit_priceTextBox, Me.cap_item_discount_amountTextBox, Me.cap_total_amountTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.row_noDataTextBox, Me.pipe_codeDataTextBox, Me.item_product_nameDataTextBox, Me.pipe_sizeDataTextBox, Me.quantityDataTextBox, Me.pipe_unitDataTextBox, Me.unit_priceDataTextBox, Me.item_discount_amountDataTextBox, Me.total_amountDataTextBox})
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
        Me.titleTextBox.Value = "ใบเสนอราคา"
        '
        'cap_row_noTextBox
        '
        Me.cap_row_noTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_row_noTextBox.Name = "cap_row_noTextBox"
        Me.cap_row_noTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_row_noTextBox.Style.Font.Bold = True
        Me.cap_row_noTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_row_noTextBox.Value = "ลำดับ"
        '
        'cap_pipe_codeTextBox
        '
        Me.cap_pipe_codeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_pipe_codeTextBox.Name = "cap_pipe_codeTextBox"
        Me.cap_pipe_codeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_pipe_codeTextBox.Style.Font.Bold = True
        Me.cap_pipe_codeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_pipe_codeTextBox.Value = "รหัส"
        '
        'cap_item_product_nameTextBox
        '
        Me.cap_item_product_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.222R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_item_product_nameTextBox.Name = "cap_item_product_nameTextBox"
        Me.cap_item_product_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_item_product_nameTextBox.Style.Font.Bold = True
        Me.cap_item_product_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_item_product_nameTextBox.Value = "รายการ"
        '
        'cap_pipe_sizeTextBox
        '
        Me.cap_pipe_sizeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.333R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_pipe_sizeTextBox.Name = "cap_pipe_sizeTextBox"
        Me.cap_pipe_sizeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_pipe_sizeTextBox.Style.Font.Bold = True
        Me.cap_pipe_sizeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_pipe_sizeTextBox.Value = "ขนาด"
        '
        'cap_quantityTextBox
        '
        Me.cap_quantityTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.444R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_quantityTextBox.Name = "cap_quantityTextBox"
        Me.cap_quantityTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_quantityTextBox.Style.Font.Bold = True
        Me.cap_quantityTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_quantityTextBox.Value = "จำนวน"
        '
        'cap_pipe_unitTextBox
        '
        Me.cap_pipe_unitTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.555R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_pipe_unitTextBox.Name = "cap_pipe_unitTextBox"
        Me.cap_pipe_unitTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_pipe_unitTextBox.Style.Font.Bold = True
        Me.cap_pipe_unitTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_pipe_unitTextBox.Value = "หน่วย"
        '
        'cap_unit_priceTextBox
        '
        Me.cap_unit_priceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.666R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_unit_priceTextBox.Name = "cap_unit_priceTextBox"
        Me.cap_unit_priceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_unit_priceTextBox.Style.Font.Bold = True
        Me.cap_unit_priceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_unit_priceTextBox.Value = "ราคา"
        '
        'cap_item_discount_amountTextBox
        '
        Me.cap_item_discount_amountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.777R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_item_discount_amountTextBox.Name = "cap_item_discount_amountTextBox"
        Me.cap_item_discount_amountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_item_discount_amountTextBox.Style.Font.Bold = True
        Me.cap_item_discount_amountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_item_discount_amountTextBox.Value = "ส่วนลด"
        '
        'cap_total_amountTextBox
        '
        Me.cap_total_amountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.888R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_total_amountTextBox.Name = "cap_total_amountTextBox"
        Me.cap_total_amountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_amountTextBox.Style.Font.Bold = True
        Me.cap_total_amountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_amountTextBox.Value = "จำนวนเงิน"
        '
        'row_noDataTextBox
        '
        Me.row_noDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.row_noDataTextBox.Name = "row_noDataTextBox"
        Me.row_noDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.row_noDataTextBox.Value = "= Fields.row_no"
        '
        'pipe_codeDataTextBox
        '
        Me.pipe_codeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pipe_codeDataTextBox.Name = "pipe_codeDataTextBox"
        Me.pipe_codeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.pipe_codeDataTextBox.Value = "= Fields.pipe_code"
        '
        'item_product_nameDataTextBox
        '
        Me.item_product_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.222R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.item_product_nameDataTextBox.Name = "item_product_nameDataTextBox"
        Me.item_product_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.item_product_nameDataTextBox.Value = "= Fields.item_product_name"
        '
        'pipe_sizeDataTextBox
        '
        Me.pipe_sizeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.333R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pipe_sizeDataTextBox.Name = "pipe_sizeDataTextBox"
        Me.pipe_sizeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.pipe_sizeDataTextBox.Value = "= Fields.pipe_size"
        '
        'quantityDataTextBox
        '
        Me.quantityDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.444R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.quantityDataTextBox.Name = "quantityDataTextBox"
        Me.quantityDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.quantityDataTextBox.Value = "= Fields.quantity"
        '
        'pipe_unitDataTextBox
        '
        Me.pipe_unitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.555R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pipe_unitDataTextBox.Name = "pipe_unitDataTextBox"
        Me.pipe_unitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.pipe_unitDataTextBox.Value = "= Fields.pipe_unit"
        '
        'unit_priceDataTextBox
        '
        Me.unit_priceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.unit_priceDataTextBox.Name = "unit_priceDataTextBox"
        Me.unit_priceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.unit_priceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.unit_priceDataTextBox.Format = "{0:N2}"
        Me.unit_priceDataTextBox.Value = "= Fields.unit_price"
        '
        'item_discount_amountDataTextBox
        '
        Me.item_discount_amountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.777R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.item_discount_amountDataTextBox.Name = "item_discount_amountDataTextBox"
        Me.item_discount_amountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.item_discount_amountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.item_discount_amountDataTextBox.Format = "{0:N2}"
        Me.item_discount_amountDataTextBox.Value = "= Fields.item_discount_amount"
        '
        'total_amountDataTextBox
        '
        Me.total_amountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.888R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_amountDataTextBox.Name = "total_amountDataTextBox"
        Me.total_amountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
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
        Me.lbl_SUM_total_amountFooterTextBox.Value = "รวมเป็นเงิน"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Print_preview_Quotation
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Print_preview_Quotation"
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
    Friend WithEvents cap_row_noTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_pipe_codeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_item_product_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_pipe_sizeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_quantityTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_pipe_unitTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_unit_priceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_item_discount_amountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_amountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents row_noDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pipe_codeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents item_product_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pipe_sizeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents quantityDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pipe_unitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents unit_priceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents item_discount_amountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_amountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_total_amountFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_total_amountFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
