Partial Class Report_mat_stock_coil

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
        Me.txt_date_print = New Telerik.Reporting.TextBox()
        Me.cap_coil_numberTextBox = New Telerik.Reporting.TextBox()
        Me.cap_material_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_material_specTextBox = New Telerik.Reporting.TextBox()
        Me.cap_material_sizeTextBox = New Telerik.Reporting.TextBox()
        Me.cap_material_sourceTextBox = New Telerik.Reporting.TextBox()
        Me.cap_locationTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_inTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_outTextBox = New Telerik.Reporting.TextBox()
        Me.cap_total_balanceTextBox = New Telerik.Reporting.TextBox()
        Me.coil_numberDataTextBox = New Telerik.Reporting.TextBox()
        Me.material_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.material_specDataTextBox = New Telerik.Reporting.TextBox()
        Me.material_sizeDataTextBox = New Telerik.Reporting.TextBox()
        Me.material_sourceDataTextBox = New Telerik.Reporting.TextBox()
        Me.locationDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_inDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_outDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_balanceDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.txt_date_print, Me.cap_coil_numberTextBox, Me.cap_material_nameTextBox, Me.cap_material_specTextBox, Me.cap_material_sizeTextBox, Me.cap_material_sourceTextBox, Me.cap_locationTextBox, Me.cap_total_inTextBox, Me.cap_total_outTextBox, Me.cap_total_balanceTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.coil_numberDataTextBox, Me.material_nameDataTextBox, Me.material_specDataTextBox, Me.material_sizeDataTextBox, Me.material_sourceDataTextBox, Me.locationDataTextBox, Me.total_inDataTextBox, Me.total_outDataTextBox, Me.total_balanceDataTextBox})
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
        Me.titleTextBox.Value = "วัตถุดิบคงเหลือ (แยกม้วน)"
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
        'txt_date_print
        '
        Me.txt_date_print.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_date_print.Name = "txt_date_print"
        Me.txt_date_print.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_coil_numberTextBox
        '
        Me.cap_coil_numberTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_coil_numberTextBox.Name = "cap_coil_numberTextBox"
        Me.cap_coil_numberTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_coil_numberTextBox.Style.Font.Bold = True
        Me.cap_coil_numberTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_coil_numberTextBox.Value = "เลขม้วน"
        '
        'cap_material_nameTextBox
        '
        Me.cap_material_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_material_nameTextBox.Name = "cap_material_nameTextBox"
        Me.cap_material_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_material_nameTextBox.Style.Font.Bold = True
        Me.cap_material_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_material_nameTextBox.Value = "วัตถุดิบ"
        '
        'cap_material_specTextBox
        '
        Me.cap_material_specTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_material_specTextBox.Name = "cap_material_specTextBox"
        Me.cap_material_specTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_material_specTextBox.Style.Font.Bold = True
        Me.cap_material_specTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_material_specTextBox.Value = "สเปค"
        '
        'cap_material_sizeTextBox
        '
        Me.cap_material_sizeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.234R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_material_sizeTextBox.Name = "cap_material_sizeTextBox"
        Me.cap_material_sizeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_material_sizeTextBox.Style.Font.Bold = True
        Me.cap_material_sizeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_material_sizeTextBox.Value = "ขนาด"
        '
        'cap_material_sourceTextBox
        '
        Me.cap_material_sourceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_material_sourceTextBox.Name = "cap_material_sourceTextBox"
        Me.cap_material_sourceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_material_sourceTextBox.Style.Font.Bold = True
        Me.cap_material_sourceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_material_sourceTextBox.Value = "แหล่งที่มา"
        '
        'cap_locationTextBox
        '
        Me.cap_locationTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.39R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_locationTextBox.Name = "cap_locationTextBox"
        Me.cap_locationTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_locationTextBox.Style.Font.Bold = True
        Me.cap_locationTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_locationTextBox.Value = "ที่เก็บ"
        '
        'cap_total_inTextBox
        '
        Me.cap_total_inTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.468R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_total_inTextBox.Name = "cap_total_inTextBox"
        Me.cap_total_inTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_inTextBox.Style.Font.Bold = True
        Me.cap_total_inTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_inTextBox.Value = "รับ"
        '
        'cap_total_outTextBox
        '
        Me.cap_total_outTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_total_outTextBox.Name = "cap_total_outTextBox"
        Me.cap_total_outTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_outTextBox.Style.Font.Bold = True
        Me.cap_total_outTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_outTextBox.Value = "จ่าย"
        '
        'cap_total_balanceTextBox
        '
        Me.cap_total_balanceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.624R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_total_balanceTextBox.Name = "cap_total_balanceTextBox"
        Me.cap_total_balanceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_total_balanceTextBox.Style.Font.Bold = True
        Me.cap_total_balanceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_total_balanceTextBox.Value = "คงเหลือ"
        '
        'coil_numberDataTextBox
        '
        Me.coil_numberDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.coil_numberDataTextBox.Name = "coil_numberDataTextBox"
        Me.coil_numberDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.coil_numberDataTextBox.Value = "= Fields.coil_number"
        '
        'material_nameDataTextBox
        '
        Me.material_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.material_nameDataTextBox.Name = "material_nameDataTextBox"
        Me.material_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.material_nameDataTextBox.Value = "= Fields.material_name"
        '
        'material_specDataTextBox
        '
        Me.material_specDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.material_specDataTextBox.Name = "material_specDataTextBox"
        Me.material_specDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.material_specDataTextBox.Value = "= Fields.material_spec"
        '
        'material_sizeDataTextBox
        '
        Me.material_sizeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.234R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.material_sizeDataTextBox.Name = "material_sizeDataTextBox"
        Me.material_sizeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.material_sizeDataTextBox.Value = "= Fields.material_size"
        '
        'material_sourceDataTextBox
        '
        Me.material_sourceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.material_sourceDataTextBox.Name = "material_sourceDataTextBox"
        Me.material_sourceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.material_sourceDataTextBox.Value = "= Fields.material_source"
        '
        'locationDataTextBox
        '
        Me.locationDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.locationDataTextBox.Name = "locationDataTextBox"
        Me.locationDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.locationDataTextBox.Value = "= Fields.location"
        '
        'total_inDataTextBox
        '
        Me.total_inDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.468R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_inDataTextBox.Name = "total_inDataTextBox"
        Me.total_inDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_inDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_inDataTextBox.Format = "{0:N2}"
        Me.total_inDataTextBox.Value = "= Fields.total_in"
        '
        'total_outDataTextBox
        '
        Me.total_outDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_outDataTextBox.Name = "total_outDataTextBox"
        Me.total_outDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_outDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_outDataTextBox.Format = "{0:N2}"
        Me.total_outDataTextBox.Value = "= Fields.total_out"
        '
        'total_balanceDataTextBox
        '
        Me.total_balanceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.624R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_balanceDataTextBox.Name = "total_balanceDataTextBox"
        Me.total_balanceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.total_balanceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_balanceDataTextBox.Format = "{0:N2}"
        Me.total_balanceDataTextBox.Value = "= Fields.total_balance"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_mat_stock_coil
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_mat_stock_coil"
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
    Friend WithEvents txt_date_print As Telerik.Reporting.TextBox
    Friend WithEvents cap_coil_numberTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_material_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_material_specTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_material_sizeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_material_sourceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_locationTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_inTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_outTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_total_balanceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents coil_numberDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents material_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents material_specDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents material_sizeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents material_sourceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents locationDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_inDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_outDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_balanceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
