Partial Class Report_contac

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim TextStyle As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.txt_shop_name = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.cap_ct_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_ct_groupTextBox = New Telerik.Reporting.TextBox()
        Me.cap_ct_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_ct_addTextBox = New Telerik.Reporting.TextBox()
        Me.cap_ct_conectTextBox = New Telerik.Reporting.TextBox()
        Me.cap_ct_detailTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Total_AVGTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Evaluation_ResultTextBox = New Telerik.Reporting.TextBox()
        Me.ct_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.ct_groupDataTextBox = New Telerik.Reporting.TextBox()
        Me.ct_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.ct_addDataTextBox = New Telerik.Reporting.TextBox()
        Me.ct_conectDataTextBox = New Telerik.Reporting.TextBox()
        Me.ct_detailDataTextBox = New Telerik.Reporting.TextBox()
        Me.Total_AVGDataTextBox = New Telerik.Reporting.TextBox()
        Me.Evaluation_ResultDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.cap_ct_dateTHTextBox, Me.cap_ct_groupTextBox, Me.cap_ct_nameTextBox, Me.cap_ct_addTextBox, Me.cap_ct_conectTextBox, Me.cap_ct_detailTextBox, Me.cap_Total_AVGTextBox, Me.cap_Evaluation_ResultTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ct_dateTHDataTextBox, Me.ct_groupDataTextBox, Me.ct_nameDataTextBox, Me.ct_addDataTextBox, Me.ct_conectDataTextBox, Me.ct_detailDataTextBox, Me.Total_AVGDataTextBox, Me.Evaluation_ResultDataTextBox})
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
        Me.titleTextBox.Value = "รายชื่อผู้ติดต่อ"
        '
        'txt_shop_name
        '
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_add
        '
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_ct_dateTHTextBox
        '
        Me.cap_ct_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_ct_dateTHTextBox.Name = "cap_ct_dateTHTextBox"
        Me.cap_ct_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_ct_dateTHTextBox.Style.Font.Bold = True
        Me.cap_ct_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_ct_dateTHTextBox.Value = "วันที่"
        '
        'cap_ct_groupTextBox
        '
        Me.cap_ct_groupTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_ct_groupTextBox.Name = "cap_ct_groupTextBox"
        Me.cap_ct_groupTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_ct_groupTextBox.Style.Font.Bold = True
        Me.cap_ct_groupTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_ct_groupTextBox.Value = "กลุ่ม"
        '
        'cap_ct_nameTextBox
        '
        Me.cap_ct_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.924R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_ct_nameTextBox.Name = "cap_ct_nameTextBox"
        Me.cap_ct_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_ct_nameTextBox.Style.Font.Bold = True
        Me.cap_ct_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_ct_nameTextBox.Value = "ชื่อ"
        '
        'cap_ct_addTextBox
        '
        Me.cap_ct_addTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.386R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_ct_addTextBox.Name = "cap_ct_addTextBox"
        Me.cap_ct_addTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_ct_addTextBox.Style.Font.Bold = True
        Me.cap_ct_addTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_ct_addTextBox.Value = "ที่อยู่"
        '
        'cap_ct_conectTextBox
        '
        Me.cap_ct_conectTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.848R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_ct_conectTextBox.Name = "cap_ct_conectTextBox"
        Me.cap_ct_conectTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_ct_conectTextBox.Style.Font.Bold = True
        Me.cap_ct_conectTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_ct_conectTextBox.Value = "ติดต่อ"
        '
        'cap_ct_detailTextBox
        '
        Me.cap_ct_detailTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.31R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_ct_detailTextBox.Name = "cap_ct_detailTextBox"
        Me.cap_ct_detailTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_ct_detailTextBox.Style.Font.Bold = True
        Me.cap_ct_detailTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_ct_detailTextBox.Value = "รายละเอียด"
        '
        'cap_Total_AVGTextBox
        '
        Me.cap_Total_AVGTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.772R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Total_AVGTextBox.Name = "cap_Total_AVGTextBox"
        Me.cap_Total_AVGTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Total_AVGTextBox.Style.Font.Bold = True
        Me.cap_Total_AVGTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Total_AVGTextBox.Value = "คะแนนเฉลี่ย"
        '
        'cap_Evaluation_ResultTextBox
        '
        Me.cap_Evaluation_ResultTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.234R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Evaluation_ResultTextBox.Name = "cap_Evaluation_ResultTextBox"
        Me.cap_Evaluation_ResultTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Evaluation_ResultTextBox.Style.Font.Bold = True
        Me.cap_Evaluation_ResultTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Evaluation_ResultTextBox.Value = "ผลประเมิน"
        '
        'ct_dateTHDataTextBox
        '
        Me.ct_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.ct_dateTHDataTextBox.Name = "ct_dateTHDataTextBox"
        Me.ct_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.ct_dateTHDataTextBox.Value = "= Fields.ct_dateTH"
        '
        'ct_groupDataTextBox
        '
        Me.ct_groupDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.ct_groupDataTextBox.Name = "ct_groupDataTextBox"
        Me.ct_groupDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.ct_groupDataTextBox.Value = "= Fields.ct_group"
        '
        'ct_nameDataTextBox
        '
        Me.ct_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.924R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.ct_nameDataTextBox.Name = "ct_nameDataTextBox"
        Me.ct_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.ct_nameDataTextBox.Value = "= Fields.ct_name"
        '
        'ct_addDataTextBox
        '
        Me.ct_addDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.386R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.ct_addDataTextBox.Name = "ct_addDataTextBox"
        Me.ct_addDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.ct_addDataTextBox.Value = "= Fields.ct_add"
        '
        'ct_conectDataTextBox
        '
        Me.ct_conectDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.848R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.ct_conectDataTextBox.Name = "ct_conectDataTextBox"
        Me.ct_conectDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.ct_conectDataTextBox.Value = "= Fields.ct_conect"
        '
        'ct_detailDataTextBox
        '
        Me.ct_detailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.31R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.ct_detailDataTextBox.Name = "ct_detailDataTextBox"
        Me.ct_detailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.ct_detailDataTextBox.Value = "= Fields.ct_detail"
        '
        'Total_AVGDataTextBox
        '
        Me.Total_AVGDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.772R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Total_AVGDataTextBox.Name = "Total_AVGDataTextBox"
        Me.Total_AVGDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Total_AVGDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Total_AVGDataTextBox.Format = "{0:N2}"
        Me.Total_AVGDataTextBox.Value = "= Fields.Total_AVG"
        '
        'Evaluation_ResultDataTextBox
        '
        Me.Evaluation_ResultDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.234R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Evaluation_ResultDataTextBox.Name = "Evaluation_ResultDataTextBox"
        Me.Evaluation_ResultDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Evaluation_ResultDataTextBox.Value = "= Fields.Evaluation_Result"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_contac
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_contac"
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
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents cap_ct_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_ct_groupTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_ct_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_ct_addTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_ct_conectTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_ct_detailTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Total_AVGTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Evaluation_ResultTextBox As Telerik.Reporting.TextBox
    Friend WithEvents ct_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents ct_groupDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents ct_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents ct_addDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents ct_conectDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents ct_detailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Total_AVGDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Evaluation_ResultDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
