Partial Class Report_Produck_Stock_Check

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.prd_Grp_ID = New Telerik.Reporting.TextBox()
        Me.cap_Prd_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Part_NOTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_BranTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_Grp_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_QtyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_UnitTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_RemarkTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Part_NODataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_BranDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_Grp_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_QtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_UnitDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_RemarkDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(2.4R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.prd_Grp_ID, Me.cap_Prd_IDTextBox, Me.cap_Part_NOTextBox, Me.cap_Prd_NameTextBox, Me.cap_Prd_BranTextBox, Me.cap_Prd_Grp_NameTextBox, Me.cap_Prd_QtyTextBox, Me.cap_Prd_UnitTextBox, Me.cap_Prd_RemarkTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Prd_IDDataTextBox, Me.Part_NODataTextBox, Me.Prd_NameDataTextBox, Me.Prd_BranDataTextBox, Me.Prd_Grp_NameDataTextBox, Me.Prd_QtyDataTextBox, Me.Prd_UnitDataTextBox, Me.Prd_RemarkDataTextBox})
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
        Me.titleTextBox.Value = "ใบตรวจนับสินค้า"
        '
        'prd_Grp_ID
        '
        Me.prd_Grp_ID.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.prd_Grp_ID.Name = "prd_Grp_ID"
        Me.prd_Grp_ID.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.prd_Grp_ID.Value = "กลุ่มสินค้า"
        '
        'cap_Prd_IDTextBox
        '
        Me.cap_Prd_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Prd_IDTextBox.Name = "cap_Prd_IDTextBox"
        Me.cap_Prd_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_IDTextBox.Style.Font.Bold = True
        Me.cap_Prd_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_IDTextBox.Value = "รหัส"
        '
        'cap_Part_NOTextBox
        '
        Me.cap_Part_NOTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Part_NOTextBox.Name = "cap_Part_NOTextBox"
        Me.cap_Part_NOTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Part_NOTextBox.Style.Font.Bold = True
        Me.cap_Part_NOTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Part_NOTextBox.Value = "Part No."
        '
        'cap_Prd_NameTextBox
        '
        Me.cap_Prd_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.924R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Prd_NameTextBox.Name = "cap_Prd_NameTextBox"
        Me.cap_Prd_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_NameTextBox.Style.Font.Bold = True
        Me.cap_Prd_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_NameTextBox.Value = "สินค้า"
        '
        'cap_Prd_BranTextBox
        '
        Me.cap_Prd_BranTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.386R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Prd_BranTextBox.Name = "cap_Prd_BranTextBox"
        Me.cap_Prd_BranTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_BranTextBox.Style.Font.Bold = True
        Me.cap_Prd_BranTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_BranTextBox.Value = "ยี่ห้อ"
        '
        'cap_Prd_Grp_NameTextBox
        '
        Me.cap_Prd_Grp_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.848R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Prd_Grp_NameTextBox.Name = "cap_Prd_Grp_NameTextBox"
        Me.cap_Prd_Grp_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_Grp_NameTextBox.Style.Font.Bold = True
        Me.cap_Prd_Grp_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_Grp_NameTextBox.Value = "กลุ่ม"
        '
        'cap_Prd_QtyTextBox
        '
        Me.cap_Prd_QtyTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.31R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Prd_QtyTextBox.Name = "cap_Prd_QtyTextBox"
        Me.cap_Prd_QtyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_QtyTextBox.Style.Font.Bold = True
        Me.cap_Prd_QtyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_QtyTextBox.Value = "คงเหลือ"
        '
        'cap_Prd_UnitTextBox
        '
        Me.cap_Prd_UnitTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.772R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Prd_UnitTextBox.Name = "cap_Prd_UnitTextBox"
        Me.cap_Prd_UnitTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_UnitTextBox.Style.Font.Bold = True
        Me.cap_Prd_UnitTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_UnitTextBox.Value = "หน่วย"
        '
        'cap_Prd_RemarkTextBox
        '
        Me.cap_Prd_RemarkTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.234R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Prd_RemarkTextBox.Name = "cap_Prd_RemarkTextBox"
        Me.cap_Prd_RemarkTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_RemarkTextBox.Style.Font.Bold = True
        Me.cap_Prd_RemarkTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_RemarkTextBox.Value = "นับได้"
        '
        'Prd_IDDataTextBox
        '
        Me.Prd_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_IDDataTextBox.Name = "Prd_IDDataTextBox"
        Me.Prd_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_IDDataTextBox.Value = "= Fields.Prd_ID"
        '
        'Part_NODataTextBox
        '
        Me.Part_NODataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Part_NODataTextBox.Name = "Part_NODataTextBox"
        Me.Part_NODataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Part_NODataTextBox.Value = "= Fields.Part_NO"
        '
        'Prd_NameDataTextBox
        '
        Me.Prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.924R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_NameDataTextBox.Name = "Prd_NameDataTextBox"
        Me.Prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_NameDataTextBox.Value = "= Fields.Prd_Name"
        '
        'Prd_BranDataTextBox
        '
        Me.Prd_BranDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.386R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_BranDataTextBox.Name = "Prd_BranDataTextBox"
        Me.Prd_BranDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_BranDataTextBox.Value = "= Fields.Prd_Bran"
        '
        'Prd_Grp_NameDataTextBox
        '
        Me.Prd_Grp_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.848R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_Grp_NameDataTextBox.Name = "Prd_Grp_NameDataTextBox"
        Me.Prd_Grp_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_Grp_NameDataTextBox.Value = "= Fields.Prd_Grp_Name"
        '
        'Prd_QtyDataTextBox
        '
        Me.Prd_QtyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.31R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_QtyDataTextBox.Name = "Prd_QtyDataTextBox"
        Me.Prd_QtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_QtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Prd_QtyDataTextBox.Format = "{0:N2}"
        Me.Prd_QtyDataTextBox.Value = "= Fields.Prd_Qty"
        '
        'Prd_UnitDataTextBox
        '
        Me.Prd_UnitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.772R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_UnitDataTextBox.Name = "Prd_UnitDataTextBox"
        Me.Prd_UnitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_UnitDataTextBox.Value = "= Fields.Prd_Unit"
        '
        'Prd_RemarkDataTextBox
        '
        Me.Prd_RemarkDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.234R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_RemarkDataTextBox.Name = "Prd_RemarkDataTextBox"
        Me.Prd_RemarkDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_RemarkDataTextBox.Value = "= Fields.Prd_Remark"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_Produck_Stock_Check
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_Produck_Stock_Check"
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
    Friend WithEvents prd_Grp_ID As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Part_NOTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_BranTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_Grp_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_QtyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_UnitTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_RemarkTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Part_NODataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_BranDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_Grp_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_QtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_UnitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_RemarkDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
