Partial Class Report_order_detial

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.txt_shop_name = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.txt_date_from_to = New Telerik.Reporting.TextBox()
        Me.cap_order_numberTextBox = New Telerik.Reporting.TextBox()
        Me.cap_order_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_customer_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_product_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_product_sizeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_order_prd_qtyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_product_unitTextBox = New Telerik.Reporting.TextBox()
        Me.cap_order_coil_numberTextBox = New Telerik.Reporting.TextBox()
        Me.cap_order_quantity_tabTextBox = New Telerik.Reporting.TextBox()
        Me.cap_order_total_weightTextBox = New Telerik.Reporting.TextBox()
        Me.order_numberDataTextBox = New Telerik.Reporting.TextBox()
        Me.order_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.customer_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.product_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.product_sizeDataTextBox = New Telerik.Reporting.TextBox()
        Me.order_prd_qtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.product_unitDataTextBox = New Telerik.Reporting.TextBox()
        Me.order_coil_numberDataTextBox = New Telerik.Reporting.TextBox()
        Me.order_quantity_tabDataTextBox = New Telerik.Reporting.TextBox()
        Me.order_total_weightDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.txt_date_from_to, Me.cap_order_numberTextBox, Me.cap_order_dateTHTextBox, Me.cap_customer_nameTextBox, Me.cap_product_nameTextBox, Me.cap_product_sizeTextBox, Me.cap_order_prd_qtyTextBox, Me.cap_product_unitTextBox, Me.cap_order_coil_numberTextBox, Me.cap_order_quantity_tabTextBox, Me.cap_order_total_weightTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.order_numberDataTextBox, Me.order_dateTHDataTextBox, Me.customer_nameDataTextBox, Me.product_nameDataTextBox, Me.product_sizeDataTextBox, Me.order_prd_qtyDataTextBox, Me.product_unitDataTextBox, Me.order_coil_numberDataTextBox, Me.order_quantity_tabDataTextBox, Me.order_total_weightDataTextBox})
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
        Me.titleTextBox.Value = "รายละเอียดใบสั่งผลิต"
        '
        'txt_shop_name
        '
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_add
        '
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_date_from_to
        '
        Me.txt_date_from_to.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_date_from_to.Name = "txt_date_from_to"
        Me.txt_date_from_to.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_order_numberTextBox
        '
        Me.cap_order_numberTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_order_numberTextBox.Name = "cap_order_numberTextBox"
        Me.cap_order_numberTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_order_numberTextBox.Style.Font.Bold = True
        Me.cap_order_numberTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_order_numberTextBox.Value = "เลขที่"
        '
        'cap_order_dateTHTextBox
        '
        Me.cap_order_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_order_dateTHTextBox.Name = "cap_order_dateTHTextBox"
        Me.cap_order_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_order_dateTHTextBox.Style.Font.Bold = True
        Me.cap_order_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_order_dateTHTextBox.Value = "วันที่"
        '
        'cap_customer_nameTextBox
        '
        Me.cap_customer_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_customer_nameTextBox.Name = "cap_customer_nameTextBox"
        Me.cap_customer_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_customer_nameTextBox.Style.Font.Bold = True
        Me.cap_customer_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_customer_nameTextBox.Value = "ลูกค้า"
        '
        'cap_product_nameTextBox
        '
        Me.cap_product_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_product_nameTextBox.Name = "cap_product_nameTextBox"
        Me.cap_product_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_product_nameTextBox.Style.Font.Bold = True
        Me.cap_product_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_product_nameTextBox.Value = "สินค้า"
        '
        'cap_product_sizeTextBox
        '
        Me.cap_product_sizeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_product_sizeTextBox.Name = "cap_product_sizeTextBox"
        Me.cap_product_sizeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_product_sizeTextBox.Style.Font.Bold = True
        Me.cap_product_sizeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_product_sizeTextBox.Value = "ขนาด"
        '
        'cap_order_prd_qtyTextBox
        '
        Me.cap_order_prd_qtyTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_order_prd_qtyTextBox.Name = "cap_order_prd_qtyTextBox"
        Me.cap_order_prd_qtyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_order_prd_qtyTextBox.Style.Font.Bold = True
        Me.cap_order_prd_qtyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_order_prd_qtyTextBox.Value = "จำนวน"
        '
        'cap_product_unitTextBox
        '
        Me.cap_product_unitTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_product_unitTextBox.Name = "cap_product_unitTextBox"
        Me.cap_product_unitTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_product_unitTextBox.Style.Font.Bold = True
        Me.cap_product_unitTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_product_unitTextBox.Value = "หน่วย"
        '
        'cap_order_coil_numberTextBox
        '
        Me.cap_order_coil_numberTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_order_coil_numberTextBox.Name = "cap_order_coil_numberTextBox"
        Me.cap_order_coil_numberTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_order_coil_numberTextBox.Style.Font.Bold = True
        Me.cap_order_coil_numberTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_order_coil_numberTextBox.Value = "เลขม้วน"
        '
        'cap_order_quantity_tabTextBox
        '
        Me.cap_order_quantity_tabTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_order_quantity_tabTextBox.Name = "cap_order_quantity_tabTextBox"
        Me.cap_order_quantity_tabTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_order_quantity_tabTextBox.Style.Font.Bold = True
        Me.cap_order_quantity_tabTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_order_quantity_tabTextBox.Value = "จำนวนแถบ"
        '
        'cap_order_total_weightTextBox
        '
        Me.cap_order_total_weightTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_order_total_weightTextBox.Name = "cap_order_total_weightTextBox"
        Me.cap_order_total_weightTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_order_total_weightTextBox.Style.Font.Bold = True
        Me.cap_order_total_weightTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_order_total_weightTextBox.Value = "น้ำหนัก"
        '
        'order_numberDataTextBox
        '
        Me.order_numberDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.order_numberDataTextBox.Name = "order_numberDataTextBox"
        Me.order_numberDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.order_numberDataTextBox.Value = "= Fields.order_number"
        '
        'order_dateTHDataTextBox
        '
        Me.order_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.order_dateTHDataTextBox.Name = "order_dateTHDataTextBox"
        Me.order_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.order_dateTHDataTextBox.Value = "= Fields.order_dateTH"
        '
        'customer_nameDataTextBox
        '
        Me.customer_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.customer_nameDataTextBox.Name = "customer_nameDataTextBox"
        Me.customer_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.customer_nameDataTextBox.Value = "= Fields.customer_name"
        '
        'product_nameDataTextBox
        '
        Me.product_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.product_nameDataTextBox.Name = "product_nameDataTextBox"
        Me.product_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.product_nameDataTextBox.Value = "= Fields.product_name"
        '
        'product_sizeDataTextBox
        '
        Me.product_sizeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.product_sizeDataTextBox.Name = "product_sizeDataTextBox"
        Me.product_sizeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.product_sizeDataTextBox.Value = "= Fields.product_size"
        '
        'order_prd_qtyDataTextBox
        '
        Me.order_prd_qtyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.order_prd_qtyDataTextBox.Name = "order_prd_qtyDataTextBox"
        Me.order_prd_qtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.order_prd_qtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.order_prd_qtyDataTextBox.Format = "{0:N2}"
        Me.order_prd_qtyDataTextBox.Value = "= Fields.order_prd_qty"
        '
        'product_unitDataTextBox
        '
        Me.product_unitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.product_unitDataTextBox.Name = "product_unitDataTextBox"
        Me.product_unitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.product_unitDataTextBox.Value = "= Fields.product_unit"
        '
        'order_coil_numberDataTextBox
        '
        Me.order_coil_numberDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.order_coil_numberDataTextBox.Name = "order_coil_numberDataTextBox"
        Me.order_coil_numberDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.order_coil_numberDataTextBox.Value = "= Fields.order_coil_number"
        '
        'order_quantity_tabDataTextBox
        '
        Me.order_quantity_tabDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.order_quantity_tabDataTextBox.Name = "order_quantity_tabDataTextBox"
        Me.order_quantity_tabDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.order_quantity_tabDataTextBox.Value = "= Fields.order_quantity_tab"
        '
        'order_total_weightDataTextBox
        '
        Me.order_total_weightDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.order_total_weightDataTextBox.Name = "order_total_weightDataTextBox"
        Me.order_total_weightDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.order_total_weightDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.order_total_weightDataTextBox.Format = "{0:N2}"
        Me.order_total_weightDataTextBox.Value = "= Fields.order_total_weight"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_order_detial
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_order_detial"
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
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents txt_date_from_to As Telerik.Reporting.TextBox
    Friend WithEvents cap_order_numberTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_order_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_customer_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_product_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_product_sizeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_order_prd_qtyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_product_unitTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_order_coil_numberTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_order_quantity_tabTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_order_total_weightTextBox As Telerik.Reporting.TextBox
    Friend WithEvents order_numberDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents order_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents customer_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents product_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents product_sizeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents order_prd_qtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents product_unitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents order_coil_numberDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents order_quantity_tabDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents order_total_weightDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
