Partial Class Report9_prd_story

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Phone = New Telerik.Reporting.TextBox()
        Me.cap_Date_J_THTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_IMEITextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Cus_Name_LastTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_PriceTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Date_S_THTextBox = New Telerik.Reporting.TextBox()
        Me.cap_S_Cus_Name_LastTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_Price_saleTextBox = New Telerik.Reporting.TextBox()
        Me.Date_J_THDataTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_IMEIDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Cus_Name_LastDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_PriceDataTextBox = New Telerik.Reporting.TextBox()
        Me.Date_S_THDataTextBox = New Telerik.Reporting.TextBox()
        Me.S_Cus_Name_LastDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_Price_saleDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.Txt_Shop_Name, Me.Txt_Shop_Add, Me.Txt_Shop_Phone, Me.cap_Date_J_THTextBox, Me.cap_Bil_IDTextBox, Me.cap_Prd_IMEITextBox, Me.cap_Prd_NameTextBox, Me.cap_Cus_Name_LastTextBox, Me.cap_Prd_PriceTextBox, Me.cap_Date_S_THTextBox, Me.cap_S_Cus_Name_LastTextBox, Me.cap_Prd_Price_saleTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Date_J_THDataTextBox, Me.Bil_IDDataTextBox, Me.Prd_IMEIDataTextBox, Me.Prd_NameDataTextBox, Me.Cus_Name_LastDataTextBox, Me.Prd_PriceDataTextBox, Me.Date_S_THDataTextBox, Me.S_Cus_Name_LastDataTextBox, Me.Prd_Price_saleDataTextBox})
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
        Me.titleTextBox.Value = "ประวัติทรัพย์จำนำ"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_Shop_Phone
        '
        Me.Txt_Shop_Phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Txt_Shop_Phone.Name = "Txt_Shop_Phone"
        Me.Txt_Shop_Phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_Date_J_THTextBox
        '
        Me.cap_Date_J_THTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Date_J_THTextBox.Name = "cap_Date_J_THTextBox"
        Me.cap_Date_J_THTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Date_J_THTextBox.Style.Font.Bold = True
        Me.cap_Date_J_THTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Date_J_THTextBox.Value = "วันที่จำนำ"
        '
        'cap_Bil_IDTextBox
        '
        Me.cap_Bil_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Bil_IDTextBox.Name = "cap_Bil_IDTextBox"
        Me.cap_Bil_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_IDTextBox.Style.Font.Bold = True
        Me.cap_Bil_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_IDTextBox.Value = "เลขที่"
        '
        'cap_Prd_IMEITextBox
        '
        Me.cap_Prd_IMEITextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Prd_IMEITextBox.Name = "cap_Prd_IMEITextBox"
        Me.cap_Prd_IMEITextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_IMEITextBox.Style.Font.Bold = True
        Me.cap_Prd_IMEITextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_IMEITextBox.Value = "IMEI"
        '
        'cap_Prd_NameTextBox
        '
        Me.cap_Prd_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.234R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Prd_NameTextBox.Name = "cap_Prd_NameTextBox"
        Me.cap_Prd_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_NameTextBox.Style.Font.Bold = True
        Me.cap_Prd_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_NameTextBox.Value = "ทรัพย์"
        '
        'cap_Cus_Name_LastTextBox
        '
        Me.cap_Cus_Name_LastTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Cus_Name_LastTextBox.Name = "cap_Cus_Name_LastTextBox"
        Me.cap_Cus_Name_LastTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Cus_Name_LastTextBox.Style.Font.Bold = True
        Me.cap_Cus_Name_LastTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Cus_Name_LastTextBox.Value = "ผู้จำนำ"
        '
        'cap_Prd_PriceTextBox
        '
        Me.cap_Prd_PriceTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.39R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Prd_PriceTextBox.Name = "cap_Prd_PriceTextBox"
        Me.cap_Prd_PriceTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_PriceTextBox.Style.Font.Bold = True
        Me.cap_Prd_PriceTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_PriceTextBox.Value = "เงินต้น"
        '
        'cap_Date_S_THTextBox
        '
        Me.cap_Date_S_THTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.468R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Date_S_THTextBox.Name = "cap_Date_S_THTextBox"
        Me.cap_Date_S_THTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Date_S_THTextBox.Style.Font.Bold = True
        Me.cap_Date_S_THTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Date_S_THTextBox.Value = "วันที่ขาย"
        '
        'cap_S_Cus_Name_LastTextBox
        '
        Me.cap_S_Cus_Name_LastTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_S_Cus_Name_LastTextBox.Name = "cap_S_Cus_Name_LastTextBox"
        Me.cap_S_Cus_Name_LastTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_S_Cus_Name_LastTextBox.Style.Font.Bold = True
        Me.cap_S_Cus_Name_LastTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_S_Cus_Name_LastTextBox.Value = "ผู้ซื้อ"
        '
        'cap_Prd_Price_saleTextBox
        '
        Me.cap_Prd_Price_saleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.624R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Prd_Price_saleTextBox.Name = "cap_Prd_Price_saleTextBox"
        Me.cap_Prd_Price_saleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_Price_saleTextBox.Style.Font.Bold = True
        Me.cap_Prd_Price_saleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_Price_saleTextBox.Value = "ราคาขาย"
        '
        'Date_J_THDataTextBox
        '
        Me.Date_J_THDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Date_J_THDataTextBox.Name = "Date_J_THDataTextBox"
        Me.Date_J_THDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Date_J_THDataTextBox.Value = "= Fields.Date_J_TH"
        '
        'Bil_IDDataTextBox
        '
        Me.Bil_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_IDDataTextBox.Name = "Bil_IDDataTextBox"
        Me.Bil_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_IDDataTextBox.Value = "= Fields.Bil_ID"
        '
        'Prd_IMEIDataTextBox
        '
        Me.Prd_IMEIDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.156R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_IMEIDataTextBox.Name = "Prd_IMEIDataTextBox"
        Me.Prd_IMEIDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_IMEIDataTextBox.Value = "= Fields.Prd_IMEI"
        '
        'Prd_NameDataTextBox
        '
        Me.Prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.234R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_NameDataTextBox.Name = "Prd_NameDataTextBox"
        Me.Prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_NameDataTextBox.Value = "= Fields.Prd_Name"
        '
        'Cus_Name_LastDataTextBox
        '
        Me.Cus_Name_LastDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.312R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Cus_Name_LastDataTextBox.Name = "Cus_Name_LastDataTextBox"
        Me.Cus_Name_LastDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Cus_Name_LastDataTextBox.Value = "= Fields.Cus_Name_Last"
        '
        'Prd_PriceDataTextBox
        '
        Me.Prd_PriceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_PriceDataTextBox.Name = "Prd_PriceDataTextBox"
        Me.Prd_PriceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_PriceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Prd_PriceDataTextBox.Format = "{0:N2}"
        Me.Prd_PriceDataTextBox.Value = "= Fields.Prd_Price"
        '
        'Date_S_THDataTextBox
        '
        Me.Date_S_THDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.468R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Date_S_THDataTextBox.Name = "Date_S_THDataTextBox"
        Me.Date_S_THDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Date_S_THDataTextBox.Value = "= Fields.Date_S_TH"
        '
        'S_Cus_Name_LastDataTextBox
        '
        Me.S_Cus_Name_LastDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.546R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.S_Cus_Name_LastDataTextBox.Name = "S_Cus_Name_LastDataTextBox"
        Me.S_Cus_Name_LastDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.S_Cus_Name_LastDataTextBox.Value = "= Fields.S_Cus_Name_Last"
        '
        'Prd_Price_saleDataTextBox
        '
        Me.Prd_Price_saleDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.624R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_Price_saleDataTextBox.Name = "Prd_Price_saleDataTextBox"
        Me.Prd_Price_saleDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.078R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_Price_saleDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Prd_Price_saleDataTextBox.Format = "{0:N2}"
        Me.Prd_Price_saleDataTextBox.Value = "= Fields.Prd_Price_sale"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report9_prd_story
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report9_prd_story"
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
    Friend WithEvents Txt_Shop_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Phone As Telerik.Reporting.TextBox
    Friend WithEvents cap_Date_J_THTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Bil_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_IMEITextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Cus_Name_LastTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_PriceTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Date_S_THTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_S_Cus_Name_LastTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_Price_saleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Date_J_THDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_IMEIDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Cus_Name_LastDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_PriceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Date_S_THDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents S_Cus_Name_LastDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_Price_saleDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
