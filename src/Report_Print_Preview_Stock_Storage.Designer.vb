Partial Class Report_Print_Preview_Stock_Storage

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_LocationTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_StorageTextBox = New Telerik.Reporting.TextBox()
        Me.cap_PST1TextBox = New Telerik.Reporting.TextBox()
        Me.cap_PST2TextBox = New Telerik.Reporting.TextBox()
        Me.cap_PST3TextBox = New Telerik.Reporting.TextBox()
        Me.cap_PST4TextBox = New Telerik.Reporting.TextBox()
        Me.cap_PST5TextBox = New Telerik.Reporting.TextBox()
        Me.cap_PST6TextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_QtyinTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_QtyOutTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Qty_BalanchTextBox = New Telerik.Reporting.TextBox()
        Me.P_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_LocationDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_StorageDataTextBox = New Telerik.Reporting.TextBox()
        Me.PST1DataTextBox = New Telerik.Reporting.TextBox()
        Me.PST2DataTextBox = New Telerik.Reporting.TextBox()
        Me.PST3DataTextBox = New Telerik.Reporting.TextBox()
        Me.PST4DataTextBox = New Telerik.Reporting.TextBox()
        Me.PST5DataTextBox = New Telerik.Reporting.TextBox()
        Me.PST6DataTextBox = New Telerik.Reporting.TextBox()
        Me.P_QtyinDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_QtyOutDataTextBox = New Telerik.Reporting.TextBox()
        Me.Qty_BalanchDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.cap_P_IDTextBox, Me.cap_P_NameTextBox, Me.cap_P_LocationTextBox, Me.cap_P_StorageTextBox, Me.cap_PST1TextBox, Me.cap_PST2TextBox, Me.cap_PST3TextBox, Me.cap_PST4TextBox, Me.cap_PST5TextBox, Me.cap_PST6TextBox, Me.cap_P_QtyinTextBox, Me.cap_P_QtyOutTextBox, Me.cap_Qty_BalanchTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.P_IDDataTextBox, Me.P_NameDataTextBox, Me.P_LocationDataTextBox, Me.P_StorageDataTextBox, Me.PST1DataTextBox, Me.PST2DataTextBox, Me.PST3DataTextBox, Me.PST4DataTextBox, Me.PST5DataTextBox, Me.PST6DataTextBox, Me.P_QtyinDataTextBox, Me.P_QtyOutDataTextBox, Me.Qty_BalanchDataTextBox})
        Me.detail.Name = "detail"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageInfoTextBox})
        Me.pageFooter.Name = "pageFooter"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "สินค้าคงเหลือตามที่เก็บ"
        '
        'cap_P_IDTextBox
        '
        Me.cap_P_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_IDTextBox.Name = "cap_P_IDTextBox"
        Me.cap_P_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_IDTextBox.Style.Font.Bold = True
        Me.cap_P_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_IDTextBox.Value = "รหัส"
        '
        'cap_P_NameTextBox
        '
        Me.cap_P_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_NameTextBox.Name = "cap_P_NameTextBox"
        Me.cap_P_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_NameTextBox.Style.Font.Bold = True
        Me.cap_P_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_NameTextBox.Value = "สินค้า"
        '
        'cap_P_LocationTextBox
        '
        Me.cap_P_LocationTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.262R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_LocationTextBox.Name = "cap_P_LocationTextBox"
        Me.cap_P_LocationTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_LocationTextBox.Style.Font.Bold = True
        Me.cap_P_LocationTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_LocationTextBox.Value = "คลัง"
        '
        'cap_P_StorageTextBox
        '
        Me.cap_P_StorageTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.393R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_StorageTextBox.Name = "cap_P_StorageTextBox"
        Me.cap_P_StorageTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_StorageTextBox.Style.Font.Bold = True
        Me.cap_P_StorageTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_StorageTextBox.Value = "ที่เก็บ"
        '
        'cap_PST1TextBox
        '
        Me.cap_PST1TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.524R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_PST1TextBox.Name = "cap_PST1TextBox"
        Me.cap_PST1TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_PST1TextBox.Style.Font.Bold = True
        Me.cap_PST1TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_PST1TextBox.Value = "ชั้น 1"
        '
        'cap_PST2TextBox
        '
        Me.cap_PST2TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.655R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_PST2TextBox.Name = "cap_PST2TextBox"
        Me.cap_PST2TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_PST2TextBox.Style.Font.Bold = True
        Me.cap_PST2TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_PST2TextBox.Value = "ชั้น 2"
        '
        'cap_PST3TextBox
        '
        Me.cap_PST3TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.786R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_PST3TextBox.Name = "cap_PST3TextBox"
        Me.cap_PST3TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_PST3TextBox.Style.Font.Bold = True
        Me.cap_PST3TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_PST3TextBox.Value = "ชั้น 3"
        '
        'cap_PST4TextBox
        '
        Me.cap_PST4TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.917R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_PST4TextBox.Name = "cap_PST4TextBox"
        Me.cap_PST4TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_PST4TextBox.Style.Font.Bold = True
        Me.cap_PST4TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_PST4TextBox.Value = "ชั้น 4"
        '
        'cap_PST5TextBox
        '
        Me.cap_PST5TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.048R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_PST5TextBox.Name = "cap_PST5TextBox"
        Me.cap_PST5TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_PST5TextBox.Style.Font.Bold = True
        Me.cap_PST5TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_PST5TextBox.Value = "ชั้น 5"
        '
        'cap_PST6TextBox
        '
        Me.cap_PST6TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.179R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_PST6TextBox.Name = "cap_PST6TextBox"
        Me.cap_PST6TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_PST6TextBox.Style.Font.Bold = True
        Me.cap_PST6TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_PST6TextBox.Value = "ชั้น 6"
        '
        'cap_P_QtyinTextBox
        '
        Me.cap_P_QtyinTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.31R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_QtyinTextBox.Name = "cap_P_QtyinTextBox"
        Me.cap_P_QtyinTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_QtyinTextBox.Style.Font.Bold = True
        Me.cap_P_QtyinTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_QtyinTextBox.Value = "รับ"
        '
        'cap_P_QtyOutTextBox
        '
        Me.cap_P_QtyOutTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.441R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_QtyOutTextBox.Name = "cap_P_QtyOutTextBox"
        Me.cap_P_QtyOutTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_QtyOutTextBox.Style.Font.Bold = True
        Me.cap_P_QtyOutTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_QtyOutTextBox.Value = "จ่าย"
        '
        'cap_Qty_BalanchTextBox
        '
        Me.cap_Qty_BalanchTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.572R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Qty_BalanchTextBox.Name = "cap_Qty_BalanchTextBox"
        Me.cap_Qty_BalanchTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Qty_BalanchTextBox.Style.Font.Bold = True
        Me.cap_Qty_BalanchTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Qty_BalanchTextBox.Value = "คงเหลือ"
        '
        'P_IDDataTextBox
        '
        Me.P_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_IDDataTextBox.Name = "P_IDDataTextBox"
        Me.P_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_IDDataTextBox.Value = "= Fields.P_ID"
        '
        'P_NameDataTextBox
        '
        Me.P_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_NameDataTextBox.Name = "P_NameDataTextBox"
        Me.P_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_NameDataTextBox.Value = "= Fields.P_Name"
        '
        'P_LocationDataTextBox
        '
        Me.P_LocationDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.262R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_LocationDataTextBox.Name = "P_LocationDataTextBox"
        Me.P_LocationDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_LocationDataTextBox.Value = "= Fields.P_Location"
        '
        'P_StorageDataTextBox
        '
        Me.P_StorageDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.393R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_StorageDataTextBox.Name = "P_StorageDataTextBox"
        Me.P_StorageDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_StorageDataTextBox.Value = "= Fields.P_Storage"
        '
        'PST1DataTextBox
        '
        Me.PST1DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.524R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PST1DataTextBox.Name = "PST1DataTextBox"
        Me.PST1DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.PST1DataTextBox.Value = "= Fields.PST1"
        '
        'PST2DataTextBox
        '
        Me.PST2DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.655R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PST2DataTextBox.Name = "PST2DataTextBox"
        Me.PST2DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.PST2DataTextBox.Value = "= Fields.PST2"
        '
        'PST3DataTextBox
        '
        Me.PST3DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.786R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PST3DataTextBox.Name = "PST3DataTextBox"
        Me.PST3DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.PST3DataTextBox.Value = "= Fields.PST3"
        '
        'PST4DataTextBox
        '
        Me.PST4DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.917R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PST4DataTextBox.Name = "PST4DataTextBox"
        Me.PST4DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.PST4DataTextBox.Value = "= Fields.PST4"
        '
        'PST5DataTextBox
        '
        Me.PST5DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.048R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PST5DataTextBox.Name = "PST5DataTextBox"
        Me.PST5DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.PST5DataTextBox.Value = "= Fields.PST5"
        '
        'PST6DataTextBox
        '
        Me.PST6DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.179R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PST6DataTextBox.Name = "PST6DataTextBox"
        Me.PST6DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.PST6DataTextBox.Value = "= Fields.PST6"
        '
        'P_QtyinDataTextBox
        '
        Me.P_QtyinDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.31R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_QtyinDataTextBox.Name = "P_QtyinDataTextBox"
        Me.P_QtyinDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_QtyinDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.P_QtyinDataTextBox.Format = "{0:N2}"
        Me.P_QtyinDataTextBox.Value = "= Fields.P_Qtyin"
        '
        'P_QtyOutDataTextBox
        '
        Me.P_QtyOutDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.441R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_QtyOutDataTextBox.Name = "P_QtyOutDataTextBox"
        Me.P_QtyOutDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_QtyOutDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.P_QtyOutDataTextBox.Format = "{0:N2}"
        Me.P_QtyOutDataTextBox.Value = "= Fields.P_QtyOut"
        '
        'Qty_BalanchDataTextBox
        '
        Me.Qty_BalanchDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.572R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Qty_BalanchDataTextBox.Name = "Qty_BalanchDataTextBox"
        Me.Qty_BalanchDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.131R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Qty_BalanchDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Qty_BalanchDataTextBox.Format = "{0:N2}"
        Me.Qty_BalanchDataTextBox.Value = "= Fields.Qty_Balanch"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_Print_Preview_Stock_Storage
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_Print_Preview_Stock_Storage"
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
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_LocationTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_StorageTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_PST1TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_PST2TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_PST3TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_PST4TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_PST5TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_PST6TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_QtyinTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_QtyOutTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Qty_BalanchTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_LocationDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_StorageDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents PST1DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents PST2DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents PST3DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents PST4DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents PST5DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents PST6DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_QtyinDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_QtyOutDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Qty_BalanchDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
