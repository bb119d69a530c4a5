Partial Class Report_Detail_Type_Service

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Phone = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.txt_Date1 = New Telerik.Reporting.TextBox()
        Me.txt_Date2 = New Telerik.Reporting.TextBox()
        Me.cap_MMMM_yyyyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Type_ListTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Qty_ListTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Price_Cost_NextTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Price_Sale_NextTextBox = New Telerik.Reporting.TextBox()
        Me.cap_BalanchTextBox = New Telerik.Reporting.TextBox()
        Me.MMMM_yyyyDataTextBox = New Telerik.Reporting.TextBox()
        Me.Type_ListDataTextBox = New Telerik.Reporting.TextBox()
        Me.Qty_ListDataTextBox = New Telerik.Reporting.TextBox()
        Me.Price_Cost_NextDataTextBox = New Telerik.Reporting.TextBox()
        Me.Price_Sale_NextDataTextBox = New Telerik.Reporting.TextBox()
        Me.BalanchDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_BalanchFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_BalanchFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3.6R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.Txt_Shop_Name, Me.Txt_Shop_Add, Me.Txt_Shop_Phone, Me.TextBox29, Me.txt_Date1, Me.txt_Date2, Me.cap_MMMM_yyyyTextBox, Me.cap_Type_ListTextBox, Me.cap_Qty_ListTextBox, Me.cap_Price_Cost_NextTextBox, Me.cap_Price_Sale_NextTextBox, Me.cap_BalanchTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.MMMM_yyyyDataTextBox, Me.Type_ListDataTextBox, Me.Qty_ListDataTextBox, Me.Price_Cost_NextDataTextBox, Me.Price_Sale_NextDataTextBox, Me.BalanchDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_BalanchFooterTextBox, Me.lbl_SUM_BalanchFooterTextBox})
        Me.reportFooter.Name = "reportFooter"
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
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.3R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "รายงานตามประเภทบริการ"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.85R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_Shop_Phone
        '
        Me.Txt_Shop_Phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Txt_Shop_Phone.Name = "Txt_Shop_Phone"
        Me.Txt_Shop_Phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.85R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_Date1
        '
        Me.txt_Date1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txt_Date1.Name = "txt_Date1"
        Me.txt_Date1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_Date2
        '
        Me.txt_Date2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.85R), Telerik.Reporting.Drawing.Unit.Cm(2.1R))
        Me.txt_Date2.Name = "txt_Date2"
        Me.txt_Date2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_MMMM_yyyyTextBox
        '
        Me.cap_MMMM_yyyyTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_MMMM_yyyyTextBox.Name = "cap_MMMM_yyyyTextBox"
        Me.cap_MMMM_yyyyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_MMMM_yyyyTextBox.Style.Font.Bold = True
        Me.cap_MMMM_yyyyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_MMMM_yyyyTextBox.Value = "เดือน"
        '
        'cap_Type_ListTextBox
        '
        Me.cap_Type_ListTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Type_ListTextBox.Name = "cap_Type_ListTextBox"
        Me.cap_Type_ListTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Type_ListTextBox.Style.Font.Bold = True
        Me.cap_Type_ListTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Type_ListTextBox.Value = "ประเภท"
        '
        'cap_Qty_ListTextBox
        '
        Me.cap_Qty_ListTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.334R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Qty_ListTextBox.Name = "cap_Qty_ListTextBox"
        Me.cap_Qty_ListTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Qty_ListTextBox.Style.Font.Bold = True
        Me.cap_Qty_ListTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Qty_ListTextBox.Value = "จำนวน"
        '
        'cap_Price_Cost_NextTextBox
        '
        Me.cap_Price_Cost_NextTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.501R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Price_Cost_NextTextBox.Name = "cap_Price_Cost_NextTextBox"
        Me.cap_Price_Cost_NextTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Price_Cost_NextTextBox.Style.Font.Bold = True
        Me.cap_Price_Cost_NextTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Price_Cost_NextTextBox.Value = "ทุน"
        '
        'cap_Price_Sale_NextTextBox
        '
        Me.cap_Price_Sale_NextTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.668R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_Price_Sale_NextTextBox.Name = "cap_Price_Sale_NextTextBox"
        Me.cap_Price_Sale_NextTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Price_Sale_NextTextBox.Style.Font.Bold = True
        Me.cap_Price_Sale_NextTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Price_Sale_NextTextBox.Value = "ขาย"
        '
        'cap_BalanchTextBox
        '
        Me.cap_BalanchTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.835R), Telerik.Reporting.Drawing.Unit.Cm(2.8R))
        Me.cap_BalanchTextBox.Name = "cap_BalanchTextBox"
        Me.cap_BalanchTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_BalanchTextBox.Style.Font.Bold = True
        Me.cap_BalanchTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_BalanchTextBox.Value = "กำไร"
        '
        'MMMM_yyyyDataTextBox
        '
        Me.MMMM_yyyyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.MMMM_yyyyDataTextBox.Name = "MMMM_yyyyDataTextBox"
        Me.MMMM_yyyyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.MMMM_yyyyDataTextBox.Value = "= Fields.MMMM_yyyy"
        '
        'Type_ListDataTextBox
        '
        Me.Type_ListDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Type_ListDataTextBox.Name = "Type_ListDataTextBox"
        Me.Type_ListDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Type_ListDataTextBox.Value = "= Fields.Type_List"
        '
        'Qty_ListDataTextBox
        '
        Me.Qty_ListDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.334R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Qty_ListDataTextBox.Name = "Qty_ListDataTextBox"
        Me.Qty_ListDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Qty_ListDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Qty_ListDataTextBox.Format = "{0:N2}"
        Me.Qty_ListDataTextBox.Value = "= Fields.Qty_List"
        '
        'Price_Cost_NextDataTextBox
        '
        Me.Price_Cost_NextDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.501R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Price_Cost_NextDataTextBox.Name = "Price_Cost_NextDataTextBox"
        Me.Price_Cost_NextDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Price_Cost_NextDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Price_Cost_NextDataTextBox.Format = "{0:N2}"
        Me.Price_Cost_NextDataTextBox.Value = "= Fields.Price_Cost_Next"
        '
        'Price_Sale_NextDataTextBox
        '
        Me.Price_Sale_NextDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.668R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Price_Sale_NextDataTextBox.Name = "Price_Sale_NextDataTextBox"
        Me.Price_Sale_NextDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Price_Sale_NextDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Price_Sale_NextDataTextBox.Format = "{0:N2}"
        Me.Price_Sale_NextDataTextBox.Value = "= Fields.Price_Sale_Next"
        '
        'BalanchDataTextBox
        '
        Me.BalanchDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.835R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.BalanchDataTextBox.Name = "BalanchDataTextBox"
        Me.BalanchDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.BalanchDataTextBox.Value = "= Fields.Balanch"
        '
        'SUM_BalanchFooterTextBox
        '
        Me.SUM_BalanchFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_BalanchFooterTextBox.Name = "SUM_BalanchFooterTextBox"
        Me.SUM_BalanchFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_BalanchFooterTextBox.Style.Font.Bold = True
        Me.SUM_BalanchFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_BalanchFooterTextBox.Format = "{0:N2}"
        Me.SUM_BalanchFooterTextBox.Value = "= Sum(Fields.Balanch)"
        '
        'lbl_SUM_BalanchFooterTextBox
        '
        Me.lbl_SUM_BalanchFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_BalanchFooterTextBox.Name = "lbl_SUM_BalanchFooterTextBox"
        Me.lbl_SUM_BalanchFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_BalanchFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_BalanchFooterTextBox.Value = "รวมกำไร"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_Detail_Type_Service
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report_Detail_Type_Service"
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
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Phone As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date2 As Telerik.Reporting.TextBox
    Friend WithEvents cap_MMMM_yyyyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Type_ListTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Qty_ListTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Price_Cost_NextTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Price_Sale_NextTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_BalanchTextBox As Telerik.Reporting.TextBox
    Friend WithEvents MMMM_yyyyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Type_ListDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Qty_ListDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Price_Cost_NextDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Price_Sale_NextDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents BalanchDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_BalanchFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_BalanchFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
