Partial Class Report_Print_Preview_Stock_Lot

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_LotidTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_StorageTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_QtyinTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_QtyOutTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Qty_BalanchTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_UnitTextBox = New Telerik.Reporting.TextBox()
        Me.P_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_LotidDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_StorageDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_QtyinDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_QtyOutDataTextBox = New Telerik.Reporting.TextBox()
        Me.Qty_BalanchDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_UnitDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.cap_P_IDTextBox, Me.cap_P_NameTextBox, Me.cap_P_LotidTextBox, Me.cap_P_StorageTextBox, Me.cap_P_QtyinTextBox, Me.cap_P_QtyOutTextBox, Me.cap_Qty_BalanchTextBox, Me.cap_P_UnitTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.P_IDDataTextBox, Me.P_NameDataTextBox, Me.P_LotidDataTextBox, Me.P_StorageDataTextBox, Me.P_QtyinDataTextBox, Me.P_QtyOutDataTextBox, Me.Qty_BalanchDataTextBox, Me.P_UnitDataTextBox})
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
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "สินค้าคงเหลือตาม Lot"
        '
        'cap_P_IDTextBox
        '
        Me.cap_P_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_IDTextBox.Name = "cap_P_IDTextBox"
        Me.cap_P_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_IDTextBox.Style.Font.Bold = True
        Me.cap_P_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_IDTextBox.Value = "รหัส"
        '
        'cap_P_NameTextBox
        '
        Me.cap_P_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_NameTextBox.Name = "cap_P_NameTextBox"
        Me.cap_P_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_NameTextBox.Style.Font.Bold = True
        Me.cap_P_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_NameTextBox.Value = "สินค้า"
        '
        'cap_P_LotidTextBox
        '
        Me.cap_P_LotidTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_LotidTextBox.Name = "cap_P_LotidTextBox"
        Me.cap_P_LotidTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_LotidTextBox.Style.Font.Bold = True
        Me.cap_P_LotidTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_LotidTextBox.Value = "Lot"
        '
        'cap_P_StorageTextBox
        '
        Me.cap_P_StorageTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.125R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_StorageTextBox.Name = "cap_P_StorageTextBox"
        Me.cap_P_StorageTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_StorageTextBox.Style.Font.Bold = True
        Me.cap_P_StorageTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_StorageTextBox.Value = "ที่เก็บ"
        '
        'cap_P_QtyinTextBox
        '
        Me.cap_P_QtyinTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_QtyinTextBox.Name = "cap_P_QtyinTextBox"
        Me.cap_P_QtyinTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_QtyinTextBox.Style.Font.Bold = True
        Me.cap_P_QtyinTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_QtyinTextBox.Value = "รับ"
        '
        'cap_P_QtyOutTextBox
        '
        Me.cap_P_QtyOutTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.875R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_QtyOutTextBox.Name = "cap_P_QtyOutTextBox"
        Me.cap_P_QtyOutTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_QtyOutTextBox.Style.Font.Bold = True
        Me.cap_P_QtyOutTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_QtyOutTextBox.Value = "จ่าย"
        '
        'cap_Qty_BalanchTextBox
        '
        Me.cap_Qty_BalanchTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Qty_BalanchTextBox.Name = "cap_Qty_BalanchTextBox"
        Me.cap_Qty_BalanchTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Qty_BalanchTextBox.Style.Font.Bold = True
        Me.cap_Qty_BalanchTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Qty_BalanchTextBox.Value = "คงเหลือ"
        '
        'cap_P_UnitTextBox
        '
        Me.cap_P_UnitTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.625R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_UnitTextBox.Name = "cap_P_UnitTextBox"
        Me.cap_P_UnitTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_UnitTextBox.Style.Font.Bold = True
        Me.cap_P_UnitTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_UnitTextBox.Value = "หน่วย"
        '
        'P_IDDataTextBox
        '
        Me.P_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_IDDataTextBox.Name = "P_IDDataTextBox"
        Me.P_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_IDDataTextBox.Value = "= Fields.P_ID"
        '
        'P_NameDataTextBox
        '
        Me.P_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_NameDataTextBox.Name = "P_NameDataTextBox"
        Me.P_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_NameDataTextBox.Value = "= Fields.P_Name"
        '
        'P_LotidDataTextBox
        '
        Me.P_LotidDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_LotidDataTextBox.Name = "P_LotidDataTextBox"
        Me.P_LotidDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_LotidDataTextBox.Value = "= Fields.P_Lotid"
        '
        'P_StorageDataTextBox
        '
        Me.P_StorageDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.125R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_StorageDataTextBox.Name = "P_StorageDataTextBox"
        Me.P_StorageDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_StorageDataTextBox.Value = "= Fields.P_Storage"
        '
        'P_QtyinDataTextBox
        '
        Me.P_QtyinDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_QtyinDataTextBox.Name = "P_QtyinDataTextBox"
        Me.P_QtyinDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_QtyinDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.P_QtyinDataTextBox.Format = "{0:N2}"
        Me.P_QtyinDataTextBox.Value = "= Fields.P_Qtyin"
        '
        'P_QtyOutDataTextBox
        '
        Me.P_QtyOutDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_QtyOutDataTextBox.Name = "P_QtyOutDataTextBox"
        Me.P_QtyOutDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_QtyOutDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.P_QtyOutDataTextBox.Format = "{0:N2}"
        Me.P_QtyOutDataTextBox.Value = "= Fields.P_QtyOut"
        '
        'Qty_BalanchDataTextBox
        '
        Me.Qty_BalanchDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Qty_BalanchDataTextBox.Name = "Qty_BalanchDataTextBox"
        Me.Qty_BalanchDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Qty_BalanchDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Qty_BalanchDataTextBox.Format = "{0:N2}"
        Me.Qty_BalanchDataTextBox.Value = "= Fields.Qty_Balanch"
        '
        'P_UnitDataTextBox
        '
        Me.P_UnitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.625R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_UnitDataTextBox.Name = "P_UnitDataTextBox"
        Me.P_UnitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_UnitDataTextBox.Value = "= Fields.P_Unit"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_Print_Preview_Stock_Lot
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_Print_Preview_Stock_Lot"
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
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_LotidTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_StorageTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_QtyinTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_QtyOutTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Qty_BalanchTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_UnitTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_LotidDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_StorageDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_QtyinDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_QtyOutDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Qty_BalanchDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_UnitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
