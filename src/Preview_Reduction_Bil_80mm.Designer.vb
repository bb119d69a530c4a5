Partial Class Preview_Reduction_Bil_80mm

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Bil_ID_ReTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Re_DateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Cus_Name_LastTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Prd_NameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Re_Price_beforTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Re_BalanchTextBox = New Telerik.Reporting.TextBox()
        Me.Bil_ID_ReDataTextBox = New Telerik.Reporting.TextBox()
        Me.Re_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.Cus_Name_LastDataTextBox = New Telerik.Reporting.TextBox()
        Me.Prd_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Re_Price_beforDataTextBox = New Telerik.Reporting.TextBox()
        Me.Re_BalanchDataTextBox = New Telerik.Reporting.TextBox()
        Me.Txt_Price_Reduction = New Telerik.Reporting.TextBox()
        Me.lbl_Txt_Price_Reduction = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.cap_Bil_ID_ReTextBox, Me.cap_Re_DateTHTextBox, Me.cap_Cus_Name_LastTextBox, Me.cap_Prd_NameTextBox, Me.cap_Re_Price_beforTextBox, Me.cap_Re_BalanchTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Bil_ID_ReDataTextBox, Me.Re_DateTHDataTextBox, Me.Cus_Name_LastDataTextBox, Me.Prd_NameDataTextBox, Me.Re_Price_beforDataTextBox, Me.Re_BalanchDataTextBox})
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
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Price_Reduction, Me.lbl_Txt_Price_Reduction})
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
        Me.titleTextBox.Value = "ใบลดต้น"
        '
        'cap_Bil_ID_ReTextBox
        '
        Me.cap_Bil_ID_ReTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Bil_ID_ReTextBox.Name = "cap_Bil_ID_ReTextBox"
        Me.cap_Bil_ID_ReTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Bil_ID_ReTextBox.Style.Font.Bold = True
        Me.cap_Bil_ID_ReTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Bil_ID_ReTextBox.Value = "เลขที่"
        '
        'cap_Re_DateTHTextBox
        '
        Me.cap_Re_DateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Re_DateTHTextBox.Name = "cap_Re_DateTHTextBox"
        Me.cap_Re_DateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Re_DateTHTextBox.Style.Font.Bold = True
        Me.cap_Re_DateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Re_DateTHTextBox.Value = "วันที่"
        '
        'cap_Cus_Name_LastTextBox
        '
        Me.cap_Cus_Name_LastTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.334R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Cus_Name_LastTextBox.Name = "cap_Cus_Name_LastTextBox"
        Me.cap_Cus_Name_LastTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Cus_Name_LastTextBox.Style.Font.Bold = True
        Me.cap_Cus_Name_LastTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Cus_Name_LastTextBox.Value = "ลูกค้า"
        '
        'cap_Prd_NameTextBox
        '
        Me.cap_Prd_NameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.501R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Prd_NameTextBox.Name = "cap_Prd_NameTextBox"
        Me.cap_Prd_NameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Prd_NameTextBox.Style.Font.Bold = True
        Me.cap_Prd_NameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Prd_NameTextBox.Value = "ทรัพย์"
        '
        'cap_Re_Price_beforTextBox
        '
        Me.cap_Re_Price_beforTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.668R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Re_Price_beforTextBox.Name = "cap_Re_Price_beforTextBox"
        Me.cap_Re_Price_beforTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Re_Price_beforTextBox.Style.Font.Bold = True
        Me.cap_Re_Price_beforTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Re_Price_beforTextBox.Value = "ยอดเดิม"
        '
        'cap_Re_BalanchTextBox
        '
        Me.cap_Re_BalanchTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.835R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Re_BalanchTextBox.Name = "cap_Re_BalanchTextBox"
        Me.cap_Re_BalanchTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Re_BalanchTextBox.Style.Font.Bold = True
        Me.cap_Re_BalanchTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Re_BalanchTextBox.Value = "คงเหลือ"
        '
        'Bil_ID_ReDataTextBox
        '
        Me.Bil_ID_ReDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Bil_ID_ReDataTextBox.Name = "Bil_ID_ReDataTextBox"
        Me.Bil_ID_ReDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Bil_ID_ReDataTextBox.Value = "= Fields.Bil_ID_Re"
        '
        'Re_DateTHDataTextBox
        '
        Me.Re_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Re_DateTHDataTextBox.Name = "Re_DateTHDataTextBox"
        Me.Re_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Re_DateTHDataTextBox.Value = "= Fields.Re_DateTH"
        '
        'Cus_Name_LastDataTextBox
        '
        Me.Cus_Name_LastDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.334R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Cus_Name_LastDataTextBox.Name = "Cus_Name_LastDataTextBox"
        Me.Cus_Name_LastDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Cus_Name_LastDataTextBox.Value = "= Fields.Cus_Name_Last"
        '
        'Prd_NameDataTextBox
        '
        Me.Prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.501R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Prd_NameDataTextBox.Name = "Prd_NameDataTextBox"
        Me.Prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Prd_NameDataTextBox.Value = "= Fields.Prd_Name"
        '
        'Re_Price_beforDataTextBox
        '
        Me.Re_Price_beforDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.668R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Re_Price_beforDataTextBox.Name = "Re_Price_beforDataTextBox"
        Me.Re_Price_beforDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Re_Price_beforDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Re_Price_beforDataTextBox.Format = "{0:N2}"
        Me.Re_Price_beforDataTextBox.Value = "= Fields.Re_Price_befor"
        '
        'Re_BalanchDataTextBox
        '
        Me.Re_BalanchDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.835R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Re_BalanchDataTextBox.Name = "Re_BalanchDataTextBox"
        Me.Re_BalanchDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.167R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Re_BalanchDataTextBox.Value = "= Fields.Re_Balanch"
        '
        'Txt_Price_Reduction
        '
        Me.Txt_Price_Reduction.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Price_Reduction.Name = "Txt_Price_Reduction"
        Me.Txt_Price_Reduction.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Price_Reduction.Style.Font.Bold = True
        Me.Txt_Price_Reduction.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        '
        'lbl_Txt_Price_Reduction
        '
        Me.lbl_Txt_Price_Reduction.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lbl_Txt_Price_Reduction.Name = "lbl_Txt_Price_Reduction"
        Me.lbl_Txt_Price_Reduction.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lbl_Txt_Price_Reduction.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lbl_Txt_Price_Reduction.Value = "ลด/เพิ่มต้น"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Preview_Reduction_Bil_80mm
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter, Me.reportFooter})
        Me.Name = "Preview_Reduction_Bil_80mm"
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
    Friend WithEvents cap_Bil_ID_ReTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Re_DateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Cus_Name_LastTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Prd_NameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Re_Price_beforTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Re_BalanchTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Bil_ID_ReDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Re_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Cus_Name_LastDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Prd_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Re_Price_beforDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Re_BalanchDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price_Reduction As Telerik.Reporting.TextBox
    Friend WithEvents lbl_Txt_Price_Reduction As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
