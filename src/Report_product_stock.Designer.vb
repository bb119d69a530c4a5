Partial Class Report_product_stock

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
        Me.cap_product_codeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_product_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_product_groupTextBox = New Telerik.Reporting.TextBox()
        Me.cap_product_sizeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_product_unitTextBox = New Telerik.Reporting.TextBox()
        Me.cap_product_locationTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_inTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_outTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_balanceTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_weight_balanceTextBox = New Telerik.Reporting.TextBox()
        Me.product_codeDataTextBox = New Telerik.Reporting.TextBox()
        Me.product_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.product_groupDataTextBox = New Telerik.Reporting.TextBox()
        Me.product_sizeDataTextBox = New Telerik.Reporting.TextBox()
        Me.product_unitDataTextBox = New Telerik.Reporting.TextBox()
        Me.product_locationDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_inDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_outDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_balanceDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_weight_balanceDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.cap_product_codeTextBox, Me.cap_product_nameTextBox, Me.cap_product_groupTextBox, Me.cap_product_sizeTextBox, Me.cap_product_unitTextBox, Me.cap_product_locationTextBox, Me.cap_total_inTextBox, Me.cap_total_outTextBox, Me.cap_total_balanceTextBox, Me.cap_total_weight_balanceTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.product_codeDataTextBox, Me.product_nameDataTextBox, Me.product_groupDataTextBox, Me.product_sizeDataTextBox, Me.product_unitDataTextBox, Me.product_locationDataTextBox, Me.total_inDataTextBox, Me.total_outDataTextBox, Me.total_balanceDataTextBox, Me.total_weight_balanceDataTextBox})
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
        Me.titleTextBox.Value = "สินค้าคงเหลือ"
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
        'cap_product_codeTextBox
        '
        Me.cap_product_codeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_product_codeTextBox.Name = "cap_product_codeTextBox"
        Me.cap_product_codeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_product_codeTextBox.Style.Font.Bold = True
        Me.cap_product_codeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_product_codeTextBox.Value = "รหัส"
        '
        'cap_product_nameTextBox
        '
        Me.cap_product_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_product_nameTextBox.Name = "cap_product_nameTextBox"
        Me.cap_product_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_product_nameTextBox.Style.Font.Bold = True
        Me.cap_product_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_product_nameTextBox.Value = "สินค้า"
        '
        'cap_product_groupTextBox
        '
        Me.cap_product_groupTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_product_groupTextBox.Name = "cap_product_groupTextBox"
        Me.cap_product_groupTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_product_groupTextBox.Style.Font.Bold = True
        Me.cap_product_groupTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_product_groupTextBox.Value = "กลุ่ม"
        '
        'cap_product_sizeTextBox
        '
        Me.cap_product_sizeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_product_sizeTextBox.Name = "cap_product_sizeTextBox"
        Me.cap_product_sizeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_product_sizeTextBox.Style.Font.Bold = True
        Me.cap_product_sizeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_product_sizeTextBox.Value = "ขนาด"
        '
        'cap_product_unitTextBox
        '
        Me.cap_product_unitTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_product_unitTextBox.Name = "cap_product_unitTextBox"
        Me.cap_product_unitTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_product_unitTextBox.Style.Font.Bold = True
        Me.cap_product_unitTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_product_unitTextBox.Value = "หน่วย"
        '
        'cap_product_locationTextBox
        '
        Me.cap_product_locationTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_product_locationTextBox.Name = "cap_product_locationTextBox"
        Me.cap_product_locationTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_product_locationTextBox.Style.Font.Bold = True
        Me.cap_product_locationTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_product_locationTextBox.Value = "ที่เก็บ"
        '
        'cap_total_inTextBox
        '
        Me.cap_total_inTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_total_inTextBox.Name = "cap_total_inTextBox"
        Me.cap_total_inTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_inTextBox.Style.Font.Bold = True
        Me.cap_total_inTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_inTextBox.Value = "รับ"
        '
        'cap_total_outTextBox
        '
        Me.cap_total_outTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_total_outTextBox.Name = "cap_total_outTextBox"
        Me.cap_total_outTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_outTextBox.Style.Font.Bold = True
        Me.cap_total_outTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_outTextBox.Value = "จ่าย"
        '
        'cap_total_balanceTextBox
        '
        Me.cap_total_balanceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_total_balanceTextBox.Name = "cap_total_balanceTextBox"
        Me.cap_total_balanceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_balanceTextBox.Style.Font.Bold = True
        Me.cap_total_balanceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_balanceTextBox.Value = "คงเหลือ"
        '
        'cap_total_weight_balanceTextBox
        '
        Me.cap_total_weight_balanceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_total_weight_balanceTextBox.Name = "cap_total_weight_balanceTextBox"
        Me.cap_total_weight_balanceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_weight_balanceTextBox.Style.Font.Bold = True
        Me.cap_total_weight_balanceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_weight_balanceTextBox.Value = "น้ำหนักคงเหลือ"
        '
        'product_codeDataTextBox
        '
        Me.product_codeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.product_codeDataTextBox.Name = "product_codeDataTextBox"
        Me.product_codeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.product_codeDataTextBox.Value = "= Fields.product_code"
        '
        'product_nameDataTextBox
        '
        Me.product_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.product_nameDataTextBox.Name = "product_nameDataTextBox"
        Me.product_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.product_nameDataTextBox.Value = "= Fields.product_name"
        '
        'product_groupDataTextBox
        '
        Me.product_groupDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.product_groupDataTextBox.Name = "product_groupDataTextBox"
        Me.product_groupDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.product_groupDataTextBox.Value = "= Fields.product_group"
        '
        'product_sizeDataTextBox
        '
        Me.product_sizeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.product_sizeDataTextBox.Name = "product_sizeDataTextBox"
        Me.product_sizeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.product_sizeDataTextBox.Value = "= Fields.product_size"
        '
        'product_unitDataTextBox
        '
        Me.product_unitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.product_unitDataTextBox.Name = "product_unitDataTextBox"
        Me.product_unitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.product_unitDataTextBox.Value = "= Fields.product_unit"
        '
        'product_locationDataTextBox
        '
        Me.product_locationDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.product_locationDataTextBox.Name = "product_locationDataTextBox"
        Me.product_locationDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.product_locationDataTextBox.Value = "= Fields.product_location"
        '
        'total_inDataTextBox
        '
        Me.total_inDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_inDataTextBox.Name = "total_inDataTextBox"
        Me.total_inDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_inDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_inDataTextBox.Format = "{0:N2}"
        Me.total_inDataTextBox.Value = "= Fields.total_in"
        '
        'total_outDataTextBox
        '
        Me.total_outDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_outDataTextBox.Name = "total_outDataTextBox"
        Me.total_outDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_outDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_outDataTextBox.Format = "{0:N2}"
        Me.total_outDataTextBox.Value = "= Fields.total_out"
        '
        'total_balanceDataTextBox
        '
        Me.total_balanceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_balanceDataTextBox.Name = "total_balanceDataTextBox"
        Me.total_balanceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_balanceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_balanceDataTextBox.Format = "{0:N2}"
        Me.total_balanceDataTextBox.Value = "= Fields.total_balance"
        '
        'total_weight_balanceDataTextBox
        '
        Me.total_weight_balanceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_weight_balanceDataTextBox.Name = "total_weight_balanceDataTextBox"
        Me.total_weight_balanceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_weight_balanceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_weight_balanceDataTextBox.Format = "{0:N2}"
        Me.total_weight_balanceDataTextBox.Value = "= Fields.total_weight_balance"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_product_stock
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_product_stock"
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
    Friend WithEvents cap_product_codeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_product_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_product_groupTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_product_sizeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_product_unitTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_product_locationTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_inTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_outTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_balanceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_weight_balanceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents product_codeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents product_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents product_groupDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents product_sizeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents product_unitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents product_locationDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_inDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_outDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_balanceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_weight_balanceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
