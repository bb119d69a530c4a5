Partial Class Report_proces_stock_coil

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
        Me.cap_coil_numberTextBox = New Telerik.Reporting.TextBox()
        Me.cap_processed_specTextBox = New Telerik.Reporting.TextBox()
        Me.cap_processed_sizeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_processed_locationTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_tap_qty_balanceTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_inTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_outTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_balanceTextBox = New Telerik.Reporting.TextBox()
        Me.coil_numberDataTextBox = New Telerik.Reporting.TextBox()
        Me.processed_specDataTextBox = New Telerik.Reporting.TextBox()
        Me.processed_sizeDataTextBox = New Telerik.Reporting.TextBox()
        Me.processed_locationDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_tap_qty_balanceDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_inDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_outDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_balanceDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.cap_coil_numberTextBox, Me.cap_processed_specTextBox, Me.cap_processed_sizeTextBox, Me.cap_processed_locationTextBox, Me.cap_total_tap_qty_balanceTextBox, Me.cap_total_inTextBox, Me.cap_total_outTextBox, Me.cap_total_balanceTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.coil_numberDataTextBox, Me.processed_specDataTextBox, Me.processed_sizeDataTextBox, Me.processed_locationDataTextBox, Me.total_tap_qty_balanceDataTextBox, Me.total_inDataTextBox, Me.total_outDataTextBox, Me.total_balanceDataTextBox})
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
        Me.titleTextBox.Value = "วัตถุดิบแปรรูปคงเหลือ (แยกม้วน)"
        '
        'txt_shop_name
        '
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_add
        '
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.85R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_coil_numberTextBox
        '
        Me.cap_coil_numberTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_coil_numberTextBox.Name = "cap_coil_numberTextBox"
        Me.cap_coil_numberTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_coil_numberTextBox.Style.Font.Bold = True
        Me.cap_coil_numberTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_coil_numberTextBox.Value = "เลขม้วน"
        '
        'cap_processed_specTextBox
        '
        Me.cap_processed_specTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_processed_specTextBox.Name = "cap_processed_specTextBox"
        Me.cap_processed_specTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_processed_specTextBox.Style.Font.Bold = True
        Me.cap_processed_specTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_processed_specTextBox.Value = "สเปค"
        '
        'cap_processed_sizeTextBox
        '
        Me.cap_processed_sizeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_processed_sizeTextBox.Name = "cap_processed_sizeTextBox"
        Me.cap_processed_sizeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_processed_sizeTextBox.Style.Font.Bold = True
        Me.cap_processed_sizeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_processed_sizeTextBox.Value = "ขนาด"
        '
        'cap_processed_locationTextBox
        '
        Me.cap_processed_locationTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.125R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_processed_locationTextBox.Name = "cap_processed_locationTextBox"
        Me.cap_processed_locationTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_processed_locationTextBox.Style.Font.Bold = True
        Me.cap_processed_locationTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_processed_locationTextBox.Value = "ที่เก็บ"
        '
        'cap_total_tap_qty_balanceTextBox
        '
        Me.cap_total_tap_qty_balanceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_total_tap_qty_balanceTextBox.Name = "cap_total_tap_qty_balanceTextBox"
        Me.cap_total_tap_qty_balanceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_tap_qty_balanceTextBox.Style.Font.Bold = True
        Me.cap_total_tap_qty_balanceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_tap_qty_balanceTextBox.Value = "แถบคงเหลือ"
        '
        'cap_total_inTextBox
        '
        Me.cap_total_inTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.875R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_total_inTextBox.Name = "cap_total_inTextBox"
        Me.cap_total_inTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_inTextBox.Style.Font.Bold = True
        Me.cap_total_inTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_inTextBox.Value = "รับ"
        '
        'cap_total_outTextBox
        '
        Me.cap_total_outTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_total_outTextBox.Name = "cap_total_outTextBox"
        Me.cap_total_outTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_outTextBox.Style.Font.Bold = True
        Me.cap_total_outTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_outTextBox.Value = "จ่าย"
        '
        'cap_total_balanceTextBox
        '
        Me.cap_total_balanceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.625R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_total_balanceTextBox.Name = "cap_total_balanceTextBox"
        Me.cap_total_balanceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_balanceTextBox.Style.Font.Bold = True
        Me.cap_total_balanceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_balanceTextBox.Value = "คงเหลือ"
        '
        'coil_numberDataTextBox
        '
        Me.coil_numberDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.coil_numberDataTextBox.Name = "coil_numberDataTextBox"
        Me.coil_numberDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.coil_numberDataTextBox.Value = "= Fields.coil_number"
        '
        'processed_specDataTextBox
        '
        Me.processed_specDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.processed_specDataTextBox.Name = "processed_specDataTextBox"
        Me.processed_specDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.processed_specDataTextBox.Value = "= Fields.processed_spec"
        '
        'processed_sizeDataTextBox
        '
        Me.processed_sizeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.processed_sizeDataTextBox.Name = "processed_sizeDataTextBox"
        Me.processed_sizeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.processed_sizeDataTextBox.Value = "= Fields.processed_size"
        '
        'processed_locationDataTextBox
        '
        Me.processed_locationDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.125R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.processed_locationDataTextBox.Name = "processed_locationDataTextBox"
        Me.processed_locationDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.processed_locationDataTextBox.Value = "= Fields.processed_location"
        '
        'total_tap_qty_balanceDataTextBox
        '
        Me.total_tap_qty_balanceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_tap_qty_balanceDataTextBox.Name = "total_tap_qty_balanceDataTextBox"
        Me.total_tap_qty_balanceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_tap_qty_balanceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_tap_qty_balanceDataTextBox.Format = "{0:N2}"
        Me.total_tap_qty_balanceDataTextBox.Value = "= Fields.total_tap_qty_balance"
        '
        'total_inDataTextBox
        '
        Me.total_inDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_inDataTextBox.Name = "total_inDataTextBox"
        Me.total_inDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_inDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_inDataTextBox.Format = "{0:N2}"
        Me.total_inDataTextBox.Value = "= Fields.total_in"
        '
        'total_outDataTextBox
        '
        Me.total_outDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_outDataTextBox.Name = "total_outDataTextBox"
        Me.total_outDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_outDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_outDataTextBox.Format = "{0:N2}"
        Me.total_outDataTextBox.Value = "= Fields.total_out"
        '
        'total_balanceDataTextBox
        '
        Me.total_balanceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.625R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_balanceDataTextBox.Name = "total_balanceDataTextBox"
        Me.total_balanceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_balanceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_balanceDataTextBox.Format = "{0:N2}"
        Me.total_balanceDataTextBox.Value = "= Fields.total_balance"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_proces_stock_coil
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_proces_stock_coil"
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
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents cap_coil_numberTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_processed_specTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_processed_sizeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_processed_locationTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_tap_qty_balanceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_inTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_outTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_balanceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents coil_numberDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents processed_specDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents processed_sizeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents processed_locationDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_tap_qty_balanceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_inDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_outDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_balanceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
