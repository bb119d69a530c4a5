Partial Class Print_Preview_Check_Stock

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_DateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_P_UnitTextBox = New Telerik.Reporting.TextBox()
        Me.cap_BilS_Qty_OldTextBox = New Telerik.Reporting.TextBox()
        Me.cap_BilS_Qty_CheckTextBox = New Telerik.Reporting.TextBox()
        Me.cap_BilS_Qty_BalacnTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_RemarkTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.P_UnitDataTextBox = New Telerik.Reporting.TextBox()
        Me.BilS_Qty_OldDataTextBox = New Telerik.Reporting.TextBox()
        Me.BilS_Qty_CheckDataTextBox = New Telerik.Reporting.TextBox()
        Me.BilS_Qty_BalacnDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_RemarkDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.cap_Bil_IDTextBox, Me.cap_Bil_DateTHTextBox, Me.cap_P_IDTextBox, Me.cap_P_NameTextBox, Me.cap_P_UnitTextBox, Me.cap_BilS_Qty_OldTextBox, Me.cap_BilS_Qty_CheckTextBox, Me.cap_BilS_Qty_BalacnTextBox, Me.cap_Bil_RemarkTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Bil_IDDataTextBox, Me.Bil_DateTHDataTextBox, Me.P_IDDataTextBox, Me.P_NameDataTextBox, Me.P_UnitDataTextBox, Me.BilS_Qty_OldDataTextBox, Me.BilS_Qty_CheckDataTextBox, Me.BilS_Qty_BalacnDataTextBox, Me.Bil_RemarkDataTextBox})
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
        Me.titleTextBox.Value = "ใบตรวจนับสินค้า"
        '
        'cap_Bil_IDTextBox
        '
        Me.cap_Bil_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Bil_IDTextBox.Name = "cap_Bil_IDTextBox"
        Me.cap_Bil_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_IDTextBox.Style.Font.Bold = True
        Me.cap_Bil_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_IDTextBox.Value = "เลขที่"
        '
        'cap_Bil_DateTHTextBox
        '
        Me.cap_Bil_DateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Bil_DateTHTextBox.Name = "cap_Bil_DateTHTextBox"
        Me.cap_Bil_DateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_DateTHTextBox.Style.Font.Bold = True
        Me.cap_Bil_DateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_DateTHTextBox.Value = "วันที่"
        '
        'cap_P_IDTextBox
        '
        Me.cap_P_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.222R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_IDTextBox.Name = "cap_P_IDTextBox"
        Me.cap_P_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_IDTextBox.Style.Font.Bold = True
        Me.cap_P_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_IDTextBox.Value = "รหัส"
        '
        'cap_P_NameTextBox
        '
        Me.cap_P_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.333R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_NameTextBox.Name = "cap_P_NameTextBox"
        Me.cap_P_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_NameTextBox.Style.Font.Bold = True
        Me.cap_P_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_NameTextBox.Value = "สินค้า"
        '
        'cap_P_UnitTextBox
        '
        Me.cap_P_UnitTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.444R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_P_UnitTextBox.Name = "cap_P_UnitTextBox"
        Me.cap_P_UnitTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_P_UnitTextBox.Style.Font.Bold = True
        Me.cap_P_UnitTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_P_UnitTextBox.Value = "หน่วย"
        '
        'cap_BilS_Qty_OldTextBox
        '
        Me.cap_BilS_Qty_OldTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.555R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_BilS_Qty_OldTextBox.Name = "cap_BilS_Qty_OldTextBox"
        Me.cap_BilS_Qty_OldTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_BilS_Qty_OldTextBox.Style.Font.Bold = True
        Me.cap_BilS_Qty_OldTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_BilS_Qty_OldTextBox.Value = "ยอดระบบ"
        '
        'cap_BilS_Qty_CheckTextBox
        '
        Me.cap_BilS_Qty_CheckTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.666R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_BilS_Qty_CheckTextBox.Name = "cap_BilS_Qty_CheckTextBox"
        Me.cap_BilS_Qty_CheckTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_BilS_Qty_CheckTextBox.Style.Font.Bold = True
        Me.cap_BilS_Qty_CheckTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_BilS_Qty_CheckTextBox.Value = "นับได้"
        '
        'cap_BilS_Qty_BalacnTextBox
        '
        Me.cap_BilS_Qty_BalacnTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.777R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_BilS_Qty_BalacnTextBox.Name = "cap_BilS_Qty_BalacnTextBox"
        Me.cap_BilS_Qty_BalacnTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_BilS_Qty_BalacnTextBox.Style.Font.Bold = True
        Me.cap_BilS_Qty_BalacnTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_BilS_Qty_BalacnTextBox.Value = "ผลต่าง"
        '
        'cap_Bil_RemarkTextBox
        '
        Me.cap_Bil_RemarkTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.888R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Bil_RemarkTextBox.Name = "cap_Bil_RemarkTextBox"
        Me.cap_Bil_RemarkTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_RemarkTextBox.Style.Font.Bold = True
        Me.cap_Bil_RemarkTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_RemarkTextBox.Value = "หมายเหตุ"
        '
        'Bil_IDDataTextBox
        '
        Me.Bil_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_IDDataTextBox.Name = "Bil_IDDataTextBox"
        Me.Bil_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_IDDataTextBox.Value = "= Fields.Bil_ID"
        '
        'Bil_DateTHDataTextBox
        '
        Me.Bil_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_DateTHDataTextBox.Name = "Bil_DateTHDataTextBox"
        Me.Bil_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_DateTHDataTextBox.Value = "= Fields.Bil_DateTH"
        '
        'P_IDDataTextBox
        '
        Me.P_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.222R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_IDDataTextBox.Name = "P_IDDataTextBox"
        Me.P_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_IDDataTextBox.Value = "= Fields.P_ID"
        '
        'P_NameDataTextBox
        '
        Me.P_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.333R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_NameDataTextBox.Name = "P_NameDataTextBox"
        Me.P_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_NameDataTextBox.Value = "= Fields.P_Name"
        '
        'P_UnitDataTextBox
        '
        Me.P_UnitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.444R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.P_UnitDataTextBox.Name = "P_UnitDataTextBox"
        Me.P_UnitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.P_UnitDataTextBox.Value = "= Fields.P_Unit"
        '
        'BilS_Qty_OldDataTextBox
        '
        Me.BilS_Qty_OldDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.555R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.BilS_Qty_OldDataTextBox.Name = "BilS_Qty_OldDataTextBox"
        Me.BilS_Qty_OldDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.BilS_Qty_OldDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.BilS_Qty_OldDataTextBox.Format = "{0:N2}"
        Me.BilS_Qty_OldDataTextBox.Value = "= Fields.BilS_Qty_Old"
        '
        'BilS_Qty_CheckDataTextBox
        '
        Me.BilS_Qty_CheckDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.BilS_Qty_CheckDataTextBox.Name = "BilS_Qty_CheckDataTextBox"
        Me.BilS_Qty_CheckDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.BilS_Qty_CheckDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.BilS_Qty_CheckDataTextBox.Format = "{0:N2}"
        Me.BilS_Qty_CheckDataTextBox.Value = "= Fields.BilS_Qty_Check"
        '
        'BilS_Qty_BalacnDataTextBox
        '
        Me.BilS_Qty_BalacnDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.777R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.BilS_Qty_BalacnDataTextBox.Name = "BilS_Qty_BalacnDataTextBox"
        Me.BilS_Qty_BalacnDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.BilS_Qty_BalacnDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.BilS_Qty_BalacnDataTextBox.Format = "{0:N2}"
        Me.BilS_Qty_BalacnDataTextBox.Value = "= Fields.BilS_Qty_Balacn"
        '
        'Bil_RemarkDataTextBox
        '
        Me.Bil_RemarkDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.888R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_RemarkDataTextBox.Name = "Bil_RemarkDataTextBox"
        Me.Bil_RemarkDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.111R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_RemarkDataTextBox.Value = "= Fields.Bil_Remark"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Print_Preview_Check_Stock
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Print_Preview_Check_Stock"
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
    Friend WithEvents cap_Bil_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_DateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_P_UnitTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_BilS_Qty_OldTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_BilS_Qty_CheckTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_BilS_Qty_BalacnTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_RemarkTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents P_UnitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents BilS_Qty_OldDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents BilS_Qty_CheckDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents BilS_Qty_BalacnDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_RemarkDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
