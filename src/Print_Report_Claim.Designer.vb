Partial Class Print_Report_Claim

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_CL_DateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_CL_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_CS_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_PJ_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_H_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Repair_DateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_EM_NameLast_SVTextBox = New Telerik.Reporting.TextBox()
        Me.cap_CL_RemarkTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Total_PriceTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Total_PriceSVTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Claim_ExpensesTextBox = New Telerik.Reporting.TextBox()
        Me.CL_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.CL_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.CS_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.PJ_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.H_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Repair_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.EM_NameLast_SVDataTextBox = New Telerik.Reporting.TextBox()
        Me.CL_RemarkDataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_PriceDataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_PriceSVDataTextBox = New Telerik.Reporting.TextBox()
        Me.Claim_ExpensesDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.cap_CL_DateTHTextBox, Me.cap_CL_IDTextBox, Me.cap_CS_NameTextBox, Me.cap_PJ_NameTextBox, Me.cap_H_NameTextBox, Me.cap_Repair_DateTHTextBox, Me.cap_EM_NameLast_SVTextBox, Me.cap_CL_RemarkTextBox, Me.cap_Total_PriceTextBox, Me.cap_Total_PriceSVTextBox, Me.cap_Claim_ExpensesTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.CL_DateTHDataTextBox, Me.CL_IDDataTextBox, Me.CS_NameDataTextBox, Me.PJ_NameDataTextBox, Me.H_NameDataTextBox, Me.Repair_DateTHDataTextBox, Me.EM_NameLast_SVDataTextBox, Me.CL_RemarkDataTextBox, Me.Total_PriceDataTextBox, Me.Total_PriceSVDataTextBox, Me.Claim_ExpensesDataTextBox})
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
        Me.titleTextBox.Value = "รายการใบเคลม"
        '
        'cap_CL_DateTHTextBox
        '
        Me.cap_CL_DateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_CL_DateTHTextBox.Name = "cap_CL_DateTHTextBox"
        Me.cap_CL_DateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_CL_DateTHTextBox.Style.Font.Bold = True
        Me.cap_CL_DateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_CL_DateTHTextBox.Value = "วันที่"
        '
        'cap_CL_IDTextBox
        '
        Me.cap_CL_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_CL_IDTextBox.Name = "cap_CL_IDTextBox"
        Me.cap_CL_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_CL_IDTextBox.Style.Font.Bold = True
        Me.cap_CL_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_CL_IDTextBox.Value = "เลขที่"
        '
        'cap_CS_NameTextBox
        '
        Me.cap_CS_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.036R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_CS_NameTextBox.Name = "cap_CS_NameTextBox"
        Me.cap_CS_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_CS_NameTextBox.Style.Font.Bold = True
        Me.cap_CS_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_CS_NameTextBox.Value = "ลูกค้า"
        '
        'cap_PJ_NameTextBox
        '
        Me.cap_PJ_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.554R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_PJ_NameTextBox.Name = "cap_PJ_NameTextBox"
        Me.cap_PJ_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_PJ_NameTextBox.Style.Font.Bold = True
        Me.cap_PJ_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_PJ_NameTextBox.Value = "โครงการ"
        '
        'cap_H_NameTextBox
        '
        Me.cap_H_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.072R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_H_NameTextBox.Name = "cap_H_NameTextBox"
        Me.cap_H_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_H_NameTextBox.Style.Font.Bold = True
        Me.cap_H_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_H_NameTextBox.Value = "บ้าน"
        '
        'cap_Repair_DateTHTextBox
        '
        Me.cap_Repair_DateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Repair_DateTHTextBox.Name = "cap_Repair_DateTHTextBox"
        Me.cap_Repair_DateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Repair_DateTHTextBox.Style.Font.Bold = True
        Me.cap_Repair_DateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Repair_DateTHTextBox.Value = "วันซ่อม"
        '
        'cap_EM_NameLast_SVTextBox
        '
        Me.cap_EM_NameLast_SVTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.108R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_EM_NameLast_SVTextBox.Name = "cap_EM_NameLast_SVTextBox"
        Me.cap_EM_NameLast_SVTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_EM_NameLast_SVTextBox.Style.Font.Bold = True
        Me.cap_EM_NameLast_SVTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_EM_NameLast_SVTextBox.Value = "ผู้รับผิดชอบ"
        '
        'cap_CL_RemarkTextBox
        '
        Me.cap_CL_RemarkTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.626R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_CL_RemarkTextBox.Name = "cap_CL_RemarkTextBox"
        Me.cap_CL_RemarkTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_CL_RemarkTextBox.Style.Font.Bold = True
        Me.cap_CL_RemarkTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_CL_RemarkTextBox.Value = "หมายเหตุ"
        '
        'cap_Total_PriceTextBox
        '
        Me.cap_Total_PriceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.144R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Total_PriceTextBox.Name = "cap_Total_PriceTextBox"
        Me.cap_Total_PriceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Total_PriceTextBox.Style.Font.Bold = True
        Me.cap_Total_PriceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Total_PriceTextBox.Value = "ค่าซ่อม"
        '
        'cap_Total_PriceSVTextBox
        '
        Me.cap_Total_PriceSVTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.662R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Total_PriceSVTextBox.Name = "cap_Total_PriceSVTextBox"
        Me.cap_Total_PriceSVTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Total_PriceSVTextBox.Style.Font.Bold = True
        Me.cap_Total_PriceSVTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Total_PriceSVTextBox.Value = "ค่าบริการ"
        '
        'cap_Claim_ExpensesTextBox
        '
        Me.cap_Claim_ExpensesTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.18R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Claim_ExpensesTextBox.Name = "cap_Claim_ExpensesTextBox"
        Me.cap_Claim_ExpensesTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Claim_ExpensesTextBox.Style.Font.Bold = True
        Me.cap_Claim_ExpensesTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Claim_ExpensesTextBox.Value = "ค่าใช้จ่าย"
        '
        'CL_DateTHDataTextBox
        '
        Me.CL_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.CL_DateTHDataTextBox.Name = "CL_DateTHDataTextBox"
        Me.CL_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.CL_DateTHDataTextBox.Value = "= Fields.CL_DateTH"
        '
        'CL_IDDataTextBox
        '
        Me.CL_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.CL_IDDataTextBox.Name = "CL_IDDataTextBox"
        Me.CL_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.CL_IDDataTextBox.Value = "= Fields.CL_ID"
        '
        'CS_NameDataTextBox
        '
        Me.CS_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.036R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.CS_NameDataTextBox.Name = "CS_NameDataTextBox"
        Me.CS_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.CS_NameDataTextBox.Value = "= Fields.CS_Name"
        '
        'PJ_NameDataTextBox
        '
        Me.PJ_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.554R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PJ_NameDataTextBox.Name = "PJ_NameDataTextBox"
        Me.PJ_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.PJ_NameDataTextBox.Value = "= Fields.PJ_Name"
        '
        'H_NameDataTextBox
        '
        Me.H_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.072R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.H_NameDataTextBox.Name = "H_NameDataTextBox"
        Me.H_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.H_NameDataTextBox.Value = "= Fields.H_Name"
        '
        'Repair_DateTHDataTextBox
        '
        Me.Repair_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Repair_DateTHDataTextBox.Name = "Repair_DateTHDataTextBox"
        Me.Repair_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Repair_DateTHDataTextBox.Value = "= Fields.Repair_DateTH"
        '
        'EM_NameLast_SVDataTextBox
        '
        Me.EM_NameLast_SVDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.108R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.EM_NameLast_SVDataTextBox.Name = "EM_NameLast_SVDataTextBox"
        Me.EM_NameLast_SVDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.EM_NameLast_SVDataTextBox.Value = "= Fields.EM_NameLast_SV"
        '
        'CL_RemarkDataTextBox
        '
        Me.CL_RemarkDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.626R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.CL_RemarkDataTextBox.Name = "CL_RemarkDataTextBox"
        Me.CL_RemarkDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.CL_RemarkDataTextBox.Value = "= Fields.CL_Remark"
        '
        'Total_PriceDataTextBox
        '
        Me.Total_PriceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.144R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_PriceDataTextBox.Name = "Total_PriceDataTextBox"
        Me.Total_PriceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_PriceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_PriceDataTextBox.Format = "{0:N2}"
        Me.Total_PriceDataTextBox.Value = "= Fields.Total_Price"
        '
        'Total_PriceSVDataTextBox
        '
        Me.Total_PriceSVDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.662R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_PriceSVDataTextBox.Name = "Total_PriceSVDataTextBox"
        Me.Total_PriceSVDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_PriceSVDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_PriceSVDataTextBox.Format = "{0:N2}"
        Me.Total_PriceSVDataTextBox.Value = "= Fields.Total_PriceSV"
        '
        'Claim_ExpensesDataTextBox
        '
        Me.Claim_ExpensesDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.18R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Claim_ExpensesDataTextBox.Name = "Claim_ExpensesDataTextBox"
        Me.Claim_ExpensesDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.518R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Claim_ExpensesDataTextBox.Value = "= Fields.Claim_Expenses"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Print_Report_Claim
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Print_Report_Claim"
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
    Friend WithEvents cap_CL_DateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_CL_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_CS_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_PJ_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_H_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Repair_DateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_EM_NameLast_SVTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_CL_RemarkTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Total_PriceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Total_PriceSVTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Claim_ExpensesTextBox As Telerik.Reporting.TextBox
    Friend WithEvents CL_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents CL_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents CS_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents PJ_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents H_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Repair_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents EM_NameLast_SVDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents CL_RemarkDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_PriceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_PriceSVDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Claim_ExpensesDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
