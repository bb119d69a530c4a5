Partial Class Print_Preview_Reservation

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Re_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Re_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_CS_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_CS_PhoneTextBox = New Telerik.Reporting.TextBox()
        Me.cap_PJ_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_H_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Re_RemarkTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Re_PriceTextBox = New Telerik.Reporting.TextBox()
        Me.Re_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Re_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.CS_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.CS_PhoneDataTextBox = New Telerik.Reporting.TextBox()
        Me.PJ_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.H_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Re_RemarkDataTextBox = New Telerik.Reporting.TextBox()
        Me.Re_PriceDataTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_Price_THBath = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.cap_Re_IDTextBox, Me.cap_Re_dateTHTextBox, Me.cap_CS_NameTextBox, Me.cap_CS_PhoneTextBox, Me.cap_PJ_NameTextBox, Me.cap_H_NameTextBox, Me.cap_Re_RemarkTextBox, Me.cap_Re_PriceTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Re_IDDataTextBox, Me.Re_dateTHDataTextBox, Me.CS_NameDataTextBox, Me.CS_PhoneDataTextBox, Me.PJ_NameDataTextBox, Me.H_NameDataTextBox, Me.Re_RemarkDataTextBox, Me.Re_PriceDataTextBox})
        Me.detail.Name = "detail"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageInfoTextBox})
        Me.pageFooter.Name = "pageFooter"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Price_THBath})
        Me.reportFooter.Name = "reportFooter"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "ใบจองบ้าน"
        '
        'cap_Re_IDTextBox
        '
        Me.cap_Re_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Re_IDTextBox.Name = "cap_Re_IDTextBox"
        Me.cap_Re_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Re_IDTextBox.Style.Font.Bold = True
        Me.cap_Re_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Re_IDTextBox.Value = "เลขที่"
        '
        'cap_Re_dateTHTextBox
        '
        Me.cap_Re_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Re_dateTHTextBox.Name = "cap_Re_dateTHTextBox"
        Me.cap_Re_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Re_dateTHTextBox.Style.Font.Bold = True
        Me.cap_Re_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Re_dateTHTextBox.Value = "วันที่"
        '
        'cap_CS_NameTextBox
        '
        Me.cap_CS_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_CS_NameTextBox.Name = "cap_CS_NameTextBox"
        Me.cap_CS_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_CS_NameTextBox.Style.Font.Bold = True
        Me.cap_CS_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_CS_NameTextBox.Value = "ลูกค้า"
        '
        'cap_CS_PhoneTextBox
        '
        Me.cap_CS_PhoneTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.125R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_CS_PhoneTextBox.Name = "cap_CS_PhoneTextBox"
        Me.cap_CS_PhoneTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_CS_PhoneTextBox.Style.Font.Bold = True
        Me.cap_CS_PhoneTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_CS_PhoneTextBox.Value = "โทร"
        '
        'cap_PJ_NameTextBox
        '
        Me.cap_PJ_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_PJ_NameTextBox.Name = "cap_PJ_NameTextBox"
        Me.cap_PJ_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_PJ_NameTextBox.Style.Font.Bold = True
        Me.cap_PJ_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_PJ_NameTextBox.Value = "โครงการ"
        '
        'cap_H_NameTextBox
        '
        Me.cap_H_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.875R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_H_NameTextBox.Name = "cap_H_NameTextBox"
        Me.cap_H_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_H_NameTextBox.Style.Font.Bold = True
        Me.cap_H_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_H_NameTextBox.Value = "บ้าน"
        '
        'cap_Re_RemarkTextBox
        '
        Me.cap_Re_RemarkTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Re_RemarkTextBox.Name = "cap_Re_RemarkTextBox"
        Me.cap_Re_RemarkTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Re_RemarkTextBox.Style.Font.Bold = True
        Me.cap_Re_RemarkTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Re_RemarkTextBox.Value = "หมายเหตุ"
        '
        'cap_Re_PriceTextBox
        '
        Me.cap_Re_PriceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.625R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.cap_Re_PriceTextBox.Name = "cap_Re_PriceTextBox"
        Me.cap_Re_PriceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Re_PriceTextBox.Style.Font.Bold = True
        Me.cap_Re_PriceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Re_PriceTextBox.Value = "เงินจอง"
        '
        'Re_IDDataTextBox
        '
        Me.Re_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Re_IDDataTextBox.Name = "Re_IDDataTextBox"
        Me.Re_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Re_IDDataTextBox.Value = "= Fields.Re_ID"
        '
        'Re_dateTHDataTextBox
        '
        Me.Re_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Re_dateTHDataTextBox.Name = "Re_dateTHDataTextBox"
        Me.Re_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Re_dateTHDataTextBox.Value = "= Fields.Re_dateTH"
        '
        'CS_NameDataTextBox
        '
        Me.CS_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.CS_NameDataTextBox.Name = "CS_NameDataTextBox"
        Me.CS_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.CS_NameDataTextBox.Value = "= Fields.CS_Name"
        '
        'CS_PhoneDataTextBox
        '
        Me.CS_PhoneDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.125R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.CS_PhoneDataTextBox.Name = "CS_PhoneDataTextBox"
        Me.CS_PhoneDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.CS_PhoneDataTextBox.Value = "= Fields.CS_Phone"
        '
        'PJ_NameDataTextBox
        '
        Me.PJ_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PJ_NameDataTextBox.Name = "PJ_NameDataTextBox"
        Me.PJ_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.PJ_NameDataTextBox.Value = "= Fields.PJ_Name"
        '
        'H_NameDataTextBox
        '
        Me.H_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.H_NameDataTextBox.Name = "H_NameDataTextBox"
        Me.H_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.H_NameDataTextBox.Value = "= Fields.H_Name"
        '
        'Re_RemarkDataTextBox
        '
        Me.Re_RemarkDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Re_RemarkDataTextBox.Name = "Re_RemarkDataTextBox"
        Me.Re_RemarkDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Re_RemarkDataTextBox.Value = "= Fields.Re_Remark"
        '
        'Re_PriceDataTextBox
        '
        Me.Re_PriceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.625R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Re_PriceDataTextBox.Name = "Re_PriceDataTextBox"
        Me.Re_PriceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Re_PriceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Re_PriceDataTextBox.Format = "{0:N2}"
        Me.Re_PriceDataTextBox.Value = "= Fields.Re_Price"
        '
        'Txt_Price_THBath
        '
        Me.Txt_Price_THBath.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Price_THBath.Name = "Txt_Price_THBath"
        Me.Txt_Price_THBath.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Price_THBath.Style.Font.Bold = True
        Me.Txt_Price_THBath.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Print_Preview_Reservation
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Print_Preview_Reservation"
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
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Re_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Re_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_CS_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_CS_PhoneTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_PJ_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_H_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Re_RemarkTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Re_PriceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Re_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Re_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents CS_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents CS_PhoneDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents PJ_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents H_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Re_RemarkDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Re_PriceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price_THBath As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
