Partial Class Report_Recive_Prd_Date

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
        Me.cap_Rcv_DateTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Rcv_IDTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DL_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Rcv_QtyTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Rcv_Total_CosTextBox = New Telerik.Reporting.TextBox()
        Me.cap_DiscountTextBox = New Telerik.Reporting.TextBox()
        Me.cap_VatTextBox = New Telerik.Reporting.TextBox()
        Me.Rcv_DateDataTextBox = New Telerik.Reporting.TextBox()
        Me.Rcv_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.DL_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Rcv_QtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.Rcv_Total_CosDataTextBox = New Telerik.Reporting.TextBox()
        Me.DiscountDataTextBox = New Telerik.Reporting.TextBox()
        Me.VatDataTextBox = New Telerik.Reporting.TextBox()
        Me.SUM_Rcv_Total_CosFooterTextBox = New Telerik.Reporting.TextBox()
        Me.lbl_SUM_Rcv_Total_CosFooterTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(2.4R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.txt_Date1, Me.txt_Date2, Me.cap_Rcv_DateTextBox, Me.cap_Rcv_IDTextBox, Me.cap_DL_NameTextBox, Me.cap_Rcv_QtyTextBox, Me.cap_Rcv_Total_CosTextBox, Me.cap_DiscountTextBox, Me.cap_VatTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Rcv_DateDataTextBox, Me.Rcv_IDDataTextBox, Me.DL_NameDataTextBox, Me.Rcv_QtyDataTextBox, Me.Rcv_Total_CosDataTextBox, Me.DiscountDataTextBox, Me.VatDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SUM_Rcv_Total_CosFooterTextBox, Me.lbl_SUM_Rcv_Total_CosFooterTextBox})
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
        Me.titleTextBox.Value = "รายงานรับสินค้ารายวัน"
        '
        'txt_Date1
        '
        Me.txt_Date1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_Date1.Name = "txt_Date1"
        Me.txt_Date1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_Date2
        '
        Me.txt_Date2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_Date2.Name = "txt_Date2"
        Me.txt_Date2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_Rcv_DateTextBox
        '
        Me.cap_Rcv_DateTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Rcv_DateTextBox.Name = "cap_Rcv_DateTextBox"
        Me.cap_Rcv_DateTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Rcv_DateTextBox.Style.Font.Bold = True
        Me.cap_Rcv_DateTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Rcv_DateTextBox.Value = "วันที่"
        '
        'cap_Rcv_IDTextBox
        '
        Me.cap_Rcv_IDTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Rcv_IDTextBox.Name = "cap_Rcv_IDTextBox"
        Me.cap_Rcv_IDTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Rcv_IDTextBox.Style.Font.Bold = True
        Me.cap_Rcv_IDTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Rcv_IDTextBox.Value = "เลขที่"
        '
        'cap_DL_NameTextBox
        '
        Me.cap_DL_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.428R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_DL_NameTextBox.Name = "cap_DL_NameTextBox"
        Me.cap_DL_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DL_NameTextBox.Style.Font.Bold = True
        Me.cap_DL_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DL_NameTextBox.Value = "ผู้จำหน่าย"
        '
        'cap_Rcv_QtyTextBox
        '
        Me.cap_Rcv_QtyTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.142R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Rcv_QtyTextBox.Name = "cap_Rcv_QtyTextBox"
        Me.cap_Rcv_QtyTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Rcv_QtyTextBox.Style.Font.Bold = True
        Me.cap_Rcv_QtyTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Rcv_QtyTextBox.Value = "จำนวน"
        '
        'cap_Rcv_Total_CosTextBox
        '
        Me.cap_Rcv_Total_CosTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.856R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_Rcv_Total_CosTextBox.Name = "cap_Rcv_Total_CosTextBox"
        Me.cap_Rcv_Total_CosTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Rcv_Total_CosTextBox.Style.Font.Bold = True
        Me.cap_Rcv_Total_CosTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Rcv_Total_CosTextBox.Value = "ยอดทุน"
        '
        'cap_DiscountTextBox
        '
        Me.cap_DiscountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.57R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_DiscountTextBox.Name = "cap_DiscountTextBox"
        Me.cap_DiscountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_DiscountTextBox.Style.Font.Bold = True
        Me.cap_DiscountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_DiscountTextBox.Value = "ส่วนลด"
        '
        'cap_VatTextBox
        '
        Me.cap_VatTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.284R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.cap_VatTextBox.Name = "cap_VatTextBox"
        Me.cap_VatTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_VatTextBox.Style.Font.Bold = True
        Me.cap_VatTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_VatTextBox.Value = "ภาษี"
        '
        'Rcv_DateDataTextBox
        '
        Me.Rcv_DateDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Rcv_DateDataTextBox.Name = "Rcv_DateDataTextBox"
        Me.Rcv_DateDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Rcv_DateDataTextBox.Value = "= Fields.Rcv_Date"
        '
        'Rcv_IDDataTextBox
        '
        Me.Rcv_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Rcv_IDDataTextBox.Name = "Rcv_IDDataTextBox"
        Me.Rcv_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Rcv_IDDataTextBox.Value = "= Fields.Rcv_ID"
        '
        'DL_NameDataTextBox
        '
        Me.DL_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.428R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DL_NameDataTextBox.Name = "DL_NameDataTextBox"
        Me.DL_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DL_NameDataTextBox.Value = "= Fields.DL_Name"
        '
        'Rcv_QtyDataTextBox
        '
        Me.Rcv_QtyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.142R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Rcv_QtyDataTextBox.Name = "Rcv_QtyDataTextBox"
        Me.Rcv_QtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Rcv_QtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Rcv_QtyDataTextBox.Format = "{0:N2}"
        Me.Rcv_QtyDataTextBox.Value = "= Fields.Rcv_Qty"
        '
        'Rcv_Total_CosDataTextBox
        '
        Me.Rcv_Total_CosDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.856R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Rcv_Total_CosDataTextBox.Name = "Rcv_Total_CosDataTextBox"
        Me.Rcv_Total_CosDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Rcv_Total_CosDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Rcv_Total_CosDataTextBox.Format = "{0:N2}"
        Me.Rcv_Total_CosDataTextBox.Value = "= Fields.Rcv_Total_Cos"
        '
        'DiscountDataTextBox
        '
        Me.DiscountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.57R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.DiscountDataTextBox.Name = "DiscountDataTextBox"
        Me.DiscountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.DiscountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.DiscountDataTextBox.Format = "{0:N2}"
        Me.DiscountDataTextBox.Value = "= Fields.Discount"
        '
        'VatDataTextBox
        '
        Me.VatDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.284R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.VatDataTextBox.Name = "VatDataTextBox"
        Me.VatDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.VatDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.VatDataTextBox.Format = "{0:N2}"
        Me.VatDataTextBox.Value = "= Fields.Vat"
        '
        'SUM_Rcv_Total_CosFooterTextBox
        '
        Me.SUM_Rcv_Total_CosFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.SUM_Rcv_Total_CosFooterTextBox.Name = "SUM_Rcv_Total_CosFooterTextBox"
        Me.SUM_Rcv_Total_CosFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.SUM_Rcv_Total_CosFooterTextBox.Style.Font.Bold = True
        Me.SUM_Rcv_Total_CosFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.SUM_Rcv_Total_CosFooterTextBox.Format = "{0:N2}"
        Me.SUM_Rcv_Total_CosFooterTextBox.Value = "= Sum(Fields.Rcv_Total_Cos)"
        '
        'lbl_SUM_Rcv_Total_CosFooterTextBox
        '
        Me.lbl_SUM_Rcv_Total_CosFooterTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_SUM_Rcv_Total_CosFooterTextBox.Name = "lbl_SUM_Rcv_Total_CosFooterTextBox"
        Me.lbl_SUM_Rcv_Total_CosFooterTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_SUM_Rcv_Total_CosFooterTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_SUM_Rcv_Total_CosFooterTextBox.Value = "รวมยอดทุน"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_Recive_Prd_Date
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Report_Recive_Prd_Date"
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
    Friend WithEvents txt_Date1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date2 As Telerik.Reporting.TextBox
    Friend WithEvents cap_Rcv_DateTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Rcv_IDTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_DL_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Rcv_QtyTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Rcv_Total_CosTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_DiscountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_VatTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Rcv_DateDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Rcv_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DL_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Rcv_QtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Rcv_Total_CosDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents DiscountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents VatDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SUM_Rcv_Total_CosFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents lbl_SUM_Rcv_Total_CosFooterTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
