Partial Class Report_Product_Lot_3

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add2 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_phone = New Telerik.Reporting.TextBox()
        Me.cap_Lot_idTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Lot_Prd_idTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_Grp_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_UnitTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_SaleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Lot_RCV_QTYTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Lot_Sale_QTYTextBox = New Telerik.Reporting.TextBox()
        Me.Lot_idDataTextBox = New Telerik.Reporting.TextBox()
        Me.Lot_Prd_idDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_Grp_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_UnitDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_SaleDataTextBox = New Telerik.Reporting.TextBox()
        Me.Lot_RCV_QTYDataTextBox = New Telerik.Reporting.TextBox()
        Me.Lot_Sale_QTYDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.Txt_Shop_Name, Me.Txt_Shop_Add, Me.Txt_Shop_Add2, Me.Txt_Shop_phone, Me.cap_Lot_idTextBox, Me.cap_Lot_Prd_idTextBox, Me.cap_Prd_NameTextBox, Me.cap_Prd_Grp_NameTextBox, Me.cap_Prd_UnitTextBox, Me.cap_Prd_SaleTextBox, Me.cap_Lot_RCV_QTYTextBox, Me.cap_Lot_Sale_QTYTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Lot_idDataTextBox, Me.Lot_Prd_idDataTextBox, Me.Prd_NameDataTextBox, Me.Prd_Grp_NameDataTextBox, Me.Prd_UnitDataTextBox, Me.Prd_SaleDataTextBox, Me.Lot_RCV_QTYDataTextBox, Me.Lot_Sale_QTYDataTextBox})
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
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_Shop_Add2
        '
        Me.Txt_Shop_Add2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Txt_Shop_Add2.Name = "Txt_Shop_Add2"
        Me.Txt_Shop_Add2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_Shop_phone
        '
        Me.Txt_Shop_phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Txt_Shop_phone.Name = "Txt_Shop_phone"
        Me.Txt_Shop_phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_Lot_idTextBox
        '
        Me.cap_Lot_idTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Lot_idTextBox.Name = "cap_Lot_idTextBox"
        Me.cap_Lot_idTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Lot_idTextBox.Style.Font.Bold = True
        Me.cap_Lot_idTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Lot_idTextBox.Value = "Lot"
        '
        'cap_Lot_Prd_idTextBox
        '
        Me.cap_Lot_Prd_idTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Lot_Prd_idTextBox.Name = "cap_Lot_Prd_idTextBox"
        Me.cap_Lot_Prd_idTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Lot_Prd_idTextBox.Style.Font.Bold = True
        Me.cap_Lot_Prd_idTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Lot_Prd_idTextBox.Value = "รหัส"
        '
        'cap_Prd_NameTextBox
        '
        Me.cap_Prd_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Prd_NameTextBox.Name = "cap_Prd_NameTextBox"
        Me.cap_Prd_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_NameTextBox.Style.Font.Bold = True
        Me.cap_Prd_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_NameTextBox.Value = "สินค้า"
        '
        'cap_Prd_Grp_NameTextBox
        '
        Me.cap_Prd_Grp_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.125R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Prd_Grp_NameTextBox.Name = "cap_Prd_Grp_NameTextBox"
        Me.cap_Prd_Grp_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_Grp_NameTextBox.Style.Font.Bold = True
        Me.cap_Prd_Grp_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_Grp_NameTextBox.Value = "กลุ่ม"
        '
        'cap_Prd_UnitTextBox
        '
        Me.cap_Prd_UnitTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Prd_UnitTextBox.Name = "cap_Prd_UnitTextBox"
        Me.cap_Prd_UnitTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_UnitTextBox.Style.Font.Bold = True
        Me.cap_Prd_UnitTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_UnitTextBox.Value = "หน่วย"
        '
        'cap_Prd_SaleTextBox
        '
        Me.cap_Prd_SaleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.875R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Prd_SaleTextBox.Name = "cap_Prd_SaleTextBox"
        Me.cap_Prd_SaleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_SaleTextBox.Style.Font.Bold = True
        Me.cap_Prd_SaleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_SaleTextBox.Value = "ราคาขาย"
        '
        'cap_Lot_RCV_QTYTextBox
        '
        Me.cap_Lot_RCV_QTYTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Lot_RCV_QTYTextBox.Name = "cap_Lot_RCV_QTYTextBox"
        Me.cap_Lot_RCV_QTYTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Lot_RCV_QTYTextBox.Style.Font.Bold = True
        Me.cap_Lot_RCV_QTYTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Lot_RCV_QTYTextBox.Value = "รับ"
        '
        'cap_Lot_Sale_QTYTextBox
        '
        Me.cap_Lot_Sale_QTYTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.625R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Lot_Sale_QTYTextBox.Name = "cap_Lot_Sale_QTYTextBox"
        Me.cap_Lot_Sale_QTYTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Lot_Sale_QTYTextBox.Style.Font.Bold = True
        Me.cap_Lot_Sale_QTYTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Lot_Sale_QTYTextBox.Value = "ขาย"
        '
        'Lot_idDataTextBox
        '
        Me.Lot_idDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Lot_idDataTextBox.Name = "Lot_idDataTextBox"
        Me.Lot_idDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Lot_idDataTextBox.Value = "= Fields.Lot_id"
        '
        'Lot_Prd_idDataTextBox
        '
        Me.Lot_Prd_idDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Lot_Prd_idDataTextBox.Name = "Lot_Prd_idDataTextBox"
        Me.Lot_Prd_idDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Lot_Prd_idDataTextBox.Value = "= Fields.Lot_Prd_id"
        '
        'Prd_NameDataTextBox
        '
        Me.Prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_NameDataTextBox.Name = "Prd_NameDataTextBox"
        Me.Prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_NameDataTextBox.Value = "= Fields.Prd_Name"
        '
        'Prd_Grp_NameDataTextBox
        '
        Me.Prd_Grp_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.125R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_Grp_NameDataTextBox.Name = "Prd_Grp_NameDataTextBox"
        Me.Prd_Grp_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_Grp_NameDataTextBox.Value = "= Fields.Prd_Grp_Name"
        '
        'Prd_UnitDataTextBox
        '
        Me.Prd_UnitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_UnitDataTextBox.Name = "Prd_UnitDataTextBox"
        Me.Prd_UnitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_UnitDataTextBox.Value = "= Fields.Prd_Unit"
        '
        'Prd_SaleDataTextBox
        '
        Me.Prd_SaleDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_SaleDataTextBox.Name = "Prd_SaleDataTextBox"
        Me.Prd_SaleDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_SaleDataTextBox.Value = "= Fields.Prd_Sale"
        '
        'Lot_RCV_QTYDataTextBox
        '
        Me.Lot_RCV_QTYDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Lot_RCV_QTYDataTextBox.Name = "Lot_RCV_QTYDataTextBox"
        Me.Lot_RCV_QTYDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Lot_RCV_QTYDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lot_RCV_QTYDataTextBox.Format = "{0:N2}"
        Me.Lot_RCV_QTYDataTextBox.Value = "= Fields.Lot_RCV_QTY"
        '
        'Lot_Sale_QTYDataTextBox
        '
        Me.Lot_Sale_QTYDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.625R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Lot_Sale_QTYDataTextBox.Name = "Lot_Sale_QTYDataTextBox"
        Me.Lot_Sale_QTYDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Lot_Sale_QTYDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lot_Sale_QTYDataTextBox.Format = "{0:N2}"
        Me.Lot_Sale_QTYDataTextBox.Value = "= Fields.Lot_Sale_QTY"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_Product_Lot_3
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_Product_Lot_3"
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
    Friend WithEvents Txt_Shop_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Add2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_phone As Telerik.Reporting.TextBox
    Friend WithEvents cap_Lot_idTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Lot_Prd_idTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_Grp_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_UnitTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_SaleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Lot_RCV_QTYTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Lot_Sale_QTYTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Lot_idDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Lot_Prd_idDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_Grp_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_UnitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_SaleDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Lot_RCV_QTYDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Lot_Sale_QTYDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
