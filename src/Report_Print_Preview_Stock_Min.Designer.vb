Partial Class Report_Print_Preview_Stock_Min

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_GrNameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_BranTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Qty_BalanceTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_Qty_MinTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_UnitTextBox = New Telerik.Reporting.TextBox()
        Me.P_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_GrNameDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_BranDataTextBox = New Telerik.Reporting.TextBox()
        Me.Qty_BalanceDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_Qty_MinDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_UnitDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.cap_P_IDTextBox, Me.cap_P_NameTextBox, Me.cap_P_GrNameTextBox, Me.cap_P_BranTextBox, Me.cap_Qty_BalanceTextBox, Me.cap_P_Qty_MinTextBox, Me.cap_P_UnitTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.P_IDDataTextBox, Me.P_NameDataTextBox, Me.P_GrNameDataTextBox, Me.P_BranDataTextBox, Me.Qty_BalanceDataTextBox, Me.P_Qty_MinDataTextBox, Me.P_UnitDataTextBox})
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
        Me.titleTextBox.Value = "สินค้าต่ำกว่าจุดสั่งซื้อ"
        '
        'cap_P_IDTextBox
        '
        Me.cap_P_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_IDTextBox.Name = "cap_P_IDTextBox"
        Me.cap_P_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_IDTextBox.Style.Font.Bold = True
        Me.cap_P_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_IDTextBox.Value = "รหัส"
        '
        'cap_P_NameTextBox
        '
        Me.cap_P_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_NameTextBox.Name = "cap_P_NameTextBox"
        Me.cap_P_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_NameTextBox.Style.Font.Bold = True
        Me.cap_P_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_NameTextBox.Value = "สินค้า"
        '
        'cap_P_GrNameTextBox
        '
        Me.cap_P_GrNameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.428R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_GrNameTextBox.Name = "cap_P_GrNameTextBox"
        Me.cap_P_GrNameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_GrNameTextBox.Style.Font.Bold = True
        Me.cap_P_GrNameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_GrNameTextBox.Value = "กลุ่ม"
        '
        'cap_P_BranTextBox
        '
        Me.cap_P_BranTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.142R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_BranTextBox.Name = "cap_P_BranTextBox"
        Me.cap_P_BranTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_BranTextBox.Style.Font.Bold = True
        Me.cap_P_BranTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_BranTextBox.Value = "ยี่ห้อ"
        '
        'cap_Qty_BalanceTextBox
        '
        Me.cap_Qty_BalanceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.856R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Qty_BalanceTextBox.Name = "cap_Qty_BalanceTextBox"
        Me.cap_Qty_BalanceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Qty_BalanceTextBox.Style.Font.Bold = True
        Me.cap_Qty_BalanceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Qty_BalanceTextBox.Value = "คงเหลือ"
        '
        'cap_P_Qty_MinTextBox
        '
        Me.cap_P_Qty_MinTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.57R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_Qty_MinTextBox.Name = "cap_P_Qty_MinTextBox"
        Me.cap_P_Qty_MinTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_Qty_MinTextBox.Style.Font.Bold = True
        Me.cap_P_Qty_MinTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_Qty_MinTextBox.Value = "ขั้นต่ำ"
        '
        'cap_P_UnitTextBox
        '
        Me.cap_P_UnitTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.284R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_UnitTextBox.Name = "cap_P_UnitTextBox"
        Me.cap_P_UnitTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_UnitTextBox.Style.Font.Bold = True
        Me.cap_P_UnitTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_UnitTextBox.Value = "หน่วย"
        '
        'P_IDDataTextBox
        '
        Me.P_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_IDDataTextBox.Name = "P_IDDataTextBox"
        Me.P_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_IDDataTextBox.Value = "= Fields.P_ID"
        '
        'P_NameDataTextBox
        '
        Me.P_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_NameDataTextBox.Name = "P_NameDataTextBox"
        Me.P_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_NameDataTextBox.Value = "= Fields.P_Name"
        '
        'P_GrNameDataTextBox
        '
        Me.P_GrNameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.428R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_GrNameDataTextBox.Name = "P_GrNameDataTextBox"
        Me.P_GrNameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_GrNameDataTextBox.Value = "= Fields.P_GrName"
        '
        'P_BranDataTextBox
        '
        Me.P_BranDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.142R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_BranDataTextBox.Name = "P_BranDataTextBox"
        Me.P_BranDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_BranDataTextBox.Value = "= Fields.P_Bran"
        '
        'Qty_BalanceDataTextBox
        '
        Me.Qty_BalanceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.856R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Qty_BalanceDataTextBox.Name = "Qty_BalanceDataTextBox"
        Me.Qty_BalanceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Qty_BalanceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Qty_BalanceDataTextBox.Format = "{0:N2}"
        Me.Qty_BalanceDataTextBox.Value = "= Fields.Qty_Balance"
        '
        'P_Qty_MinDataTextBox
        '
        Me.P_Qty_MinDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.57R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_Qty_MinDataTextBox.Name = "P_Qty_MinDataTextBox"
        Me.P_Qty_MinDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_Qty_MinDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.P_Qty_MinDataTextBox.Format = "{0:N2}"
        Me.P_Qty_MinDataTextBox.Value = "= Fields.P_Qty_Min"
        '
        'P_UnitDataTextBox
        '
        Me.P_UnitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.284R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_UnitDataTextBox.Name = "P_UnitDataTextBox"
        Me.P_UnitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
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
        'Report_Print_Preview_Stock_Min
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_Print_Preview_Stock_Min"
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
    Friend WithEvents cap_P_GrNameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_BranTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Qty_BalanceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_Qty_MinTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_UnitTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_GrNameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_BranDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Qty_BalanceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_Qty_MinDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_UnitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
