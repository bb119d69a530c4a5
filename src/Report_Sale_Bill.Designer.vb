Partial Class Report_Sale_Bill

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.txt_Date1 = New Telerik.Reporting.TextBox()
        Me.txt_Date2 = New Telerik.Reporting.TextBox()
        Me.cap_FT_DateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_SA_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Cus_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Car_RegNoTextBox = New Telerik.Reporting.TextBox()
        Me.cap_SA_Total_SaleNexTextBox = New Telerik.Reporting.TextBox()
        Me.cap_SA_Recive_MoneyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_SA_Ton_MoneyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_SA_StatusTextBox = New Telerik.Reporting.TextBox()
        Me.FT_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.SA_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.Cus_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Car_RegNoDataTextBox = New Telerik.Reporting.TextBox()
        Me.SA_Total_SaleNexDataTextBox = New Telerik.Reporting.TextBox()
        Me.SA_Recive_MoneyDataTextBox = New Telerik.Reporting.TextBox()
        Me.SA_Ton_MoneyDataTextBox = New Telerik.Reporting.TextBox()
        Me.SA_StatusDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_SA_Ton_MoneyFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_SA_Ton_MoneyFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(2.4R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.txt_Date1, Me.txt_Date2, Me.cap_FT_DateTHTextBox, Me.cap_SA_IDTextBox, Me.cap_Cus_NameTextBox, Me.cap_Car_RegNoTextBox, Me.cap_SA_Total_SaleNexTextBox, Me.cap_SA_Recive_MoneyTextBox, Me.cap_SA_Ton_MoneyTextBox, Me.cap_SA_StatusTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.FT_DateTHDataTextBox, Me.SA_IDDataTextBox, Me.Cus_NameDataTextBox, Me.Car_RegNoDataTextBox, Me.SA_Total_SaleNexDataTextBox, Me.SA_Recive_MoneyDataTextBox, Me.SA_Ton_MoneyDataTextBox, Me.SA_StatusDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_SA_Ton_MoneyFooterTextBox, Me.lbl_SUM_SA_Ton_MoneyFooterTextBox})
        Me.reportFooter.Name = "reportFooter"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "รายงานขายเชื่อ"
        '
        'txt_Date1
        '
        Me.txt_Date1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_Date1.Name = "txt_Date1"
        Me.txt_Date1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_Date2
        '
        Me.txt_Date2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_Date2.Name = "txt_Date2"
        Me.txt_Date2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_FT_DateTHTextBox
        '
        Me.cap_FT_DateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_FT_DateTHTextBox.Name = "cap_FT_DateTHTextBox"
        Me.cap_FT_DateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_FT_DateTHTextBox.Style.Font.Bold = True
        Me.cap_FT_DateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_FT_DateTHTextBox.Value = "วันที่"
        '
        'cap_SA_IDTextBox
        '
        Me.cap_SA_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_SA_IDTextBox.Name = "cap_SA_IDTextBox"
        Me.cap_SA_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_SA_IDTextBox.Style.Font.Bold = True
        Me.cap_SA_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_SA_IDTextBox.Value = "เลขที่"
        '
        'cap_Cus_NameTextBox
        '
        Me.cap_Cus_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.924R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Cus_NameTextBox.Name = "cap_Cus_NameTextBox"
        Me.cap_Cus_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Cus_NameTextBox.Style.Font.Bold = True
        Me.cap_Cus_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Cus_NameTextBox.Value = "ลูกค้า"
        '
        'cap_Car_RegNoTextBox
        '
        Me.cap_Car_RegNoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.386R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Car_RegNoTextBox.Name = "cap_Car_RegNoTextBox"
        Me.cap_Car_RegNoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Car_RegNoTextBox.Style.Font.Bold = True
        Me.cap_Car_RegNoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Car_RegNoTextBox.Value = "ทะเบียน"
        '
        'cap_SA_Total_SaleNexTextBox
        '
        Me.cap_SA_Total_SaleNexTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.848R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_SA_Total_SaleNexTextBox.Name = "cap_SA_Total_SaleNexTextBox"
        Me.cap_SA_Total_SaleNexTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_SA_Total_SaleNexTextBox.Style.Font.Bold = True
        Me.cap_SA_Total_SaleNexTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_SA_Total_SaleNexTextBox.Value = "ยอดขาย"
        '
        'cap_SA_Recive_MoneyTextBox
        '
        Me.cap_SA_Recive_MoneyTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.31R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_SA_Recive_MoneyTextBox.Name = "cap_SA_Recive_MoneyTextBox"
        Me.cap_SA_Recive_MoneyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_SA_Recive_MoneyTextBox.Style.Font.Bold = True
        Me.cap_SA_Recive_MoneyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_SA_Recive_MoneyTextBox.Value = "รับแล้ว"
        '
        'cap_SA_Ton_MoneyTextBox
        '
        Me.cap_SA_Ton_MoneyTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.772R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_SA_Ton_MoneyTextBox.Name = "cap_SA_Ton_MoneyTextBox"
        Me.cap_SA_Ton_MoneyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_SA_Ton_MoneyTextBox.Style.Font.Bold = True
        Me.cap_SA_Ton_MoneyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_SA_Ton_MoneyTextBox.Value = "คงค้าง"
        '
        'cap_SA_StatusTextBox
        '
        Me.cap_SA_StatusTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.234R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_SA_StatusTextBox.Name = "cap_SA_StatusTextBox"
        Me.cap_SA_StatusTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_SA_StatusTextBox.Style.Font.Bold = True
        Me.cap_SA_StatusTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_SA_StatusTextBox.Value = "สถานะ"
        '
        'FT_DateTHDataTextBox
        '
        Me.FT_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.FT_DateTHDataTextBox.Name = "FT_DateTHDataTextBox"
        Me.FT_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.FT_DateTHDataTextBox.Value = "= Fields.FT_DateTH"
        '
        'SA_IDDataTextBox
        '
        Me.SA_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SA_IDDataTextBox.Name = "SA_IDDataTextBox"
        Me.SA_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SA_IDDataTextBox.Value = "= Fields.SA_ID"
        '
        'Cus_NameDataTextBox
        '
        Me.Cus_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.924R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Cus_NameDataTextBox.Name = "Cus_NameDataTextBox"
        Me.Cus_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Cus_NameDataTextBox.Value = "= Fields.Cus_Name"
        '
        'Car_RegNoDataTextBox
        '
        Me.Car_RegNoDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.386R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Car_RegNoDataTextBox.Name = "Car_RegNoDataTextBox"
        Me.Car_RegNoDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Car_RegNoDataTextBox.Value = "= Fields.Car_RegNo"
        '
        'SA_Total_SaleNexDataTextBox
        '
        Me.SA_Total_SaleNexDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.848R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SA_Total_SaleNexDataTextBox.Name = "SA_Total_SaleNexDataTextBox"
        Me.SA_Total_SaleNexDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SA_Total_SaleNexDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SA_Total_SaleNexDataTextBox.Format = "{0:N2}"
        Me.SA_Total_SaleNexDataTextBox.Value = "= Fields.SA_Total_SaleNex"
        '
        'SA_Recive_MoneyDataTextBox
        '
        Me.SA_Recive_MoneyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.31R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SA_Recive_MoneyDataTextBox.Name = "SA_Recive_MoneyDataTextBox"
        Me.SA_Recive_MoneyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SA_Recive_MoneyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SA_Recive_MoneyDataTextBox.Format = "{0:N2}"
        Me.SA_Recive_MoneyDataTextBox.Value = "= Fields.SA_Recive_Money"
        '
        'SA_Ton_MoneyDataTextBox
        '
        Me.SA_Ton_MoneyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.772R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SA_Ton_MoneyDataTextBox.Name = "SA_Ton_MoneyDataTextBox"
        Me.SA_Ton_MoneyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SA_Ton_MoneyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SA_Ton_MoneyDataTextBox.Format = "{0:N2}"
        Me.SA_Ton_MoneyDataTextBox.Value = "= Fields.SA_Ton_Money"
        '
        'SA_StatusDataTextBox
        '
        Me.SA_StatusDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.234R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SA_StatusDataTextBox.Name = "SA_StatusDataTextBox"
        Me.SA_StatusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SA_StatusDataTextBox.Value = "= Fields.SA_Status"
        '
        'SUM_SA_Ton_MoneyFooterTextBox
        '
        Me.SUM_SA_Ton_MoneyFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_SA_Ton_MoneyFooterTextBox.Name = "SUM_SA_Ton_MoneyFooterTextBox"
        Me.SUM_SA_Ton_MoneyFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_SA_Ton_MoneyFooterTextBox.Style.Font.Bold = True
        Me.SUM_SA_Ton_MoneyFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_SA_Ton_MoneyFooterTextBox.Format = "{0:N2}"
        Me.SUM_SA_Ton_MoneyFooterTextBox.Value = "= Sum(Fields.SA_Ton_Money)"
        '
        'lbl_SUM_SA_Ton_MoneyFooterTextBox
        '
        Me.lbl_SUM_SA_Ton_MoneyFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_SA_Ton_MoneyFooterTextBox.Name = "lbl_SUM_SA_Ton_MoneyFooterTextBox"
        Me.lbl_SUM_SA_Ton_MoneyFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_SA_Ton_MoneyFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_SA_Ton_MoneyFooterTextBox.Value = "รวมคงค้าง"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_Sale_Bill
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report_Sale_Bill"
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
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date2 As Telerik.Reporting.TextBox
    Friend WithEvents cap_FT_DateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_SA_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Cus_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Car_RegNoTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_SA_Total_SaleNexTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_SA_Recive_MoneyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_SA_Ton_MoneyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_SA_StatusTextBox As Telerik.Reporting.TextBox
    Friend WithEvents FT_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SA_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Cus_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Car_RegNoDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SA_Total_SaleNexDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SA_Recive_MoneyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SA_Ton_MoneyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SA_StatusDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_SA_Ton_MoneyFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_SA_Ton_MoneyFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
