Partial Class Report_Kpi_follo_day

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
        Me.Txt_From_Day = New Telerik.Reporting.TextBox()
        Me.cap_Follo_DateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_FirstNameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_LastNameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Follo_CountTextBox = New Telerik.Reporting.TextBox()
        Me.cap_target_valueTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Percent_AchievedTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Evaluation_ResultTextBox = New Telerik.Reporting.TextBox()
        Me.Follo_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.FirstNameDataTextBox = New Telerik.Reporting.TextBox()
        Me.LastNameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Follo_CountDataTextBox = New Telerik.Reporting.TextBox()
        Me.target_valueDataTextBox = New Telerik.Reporting.TextBox()
        Me.Percent_AchievedDataTextBox = New Telerik.Reporting.TextBox()
        Me.Evaluation_ResultDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.Txt_From_Day, Me.cap_Follo_DateTHTextBox, Me.cap_FirstNameTextBox, Me.cap_LastNameTextBox, Me.cap_Follo_CountTextBox, Me.cap_target_valueTextBox, Me.cap_Percent_AchievedTextBox, Me.cap_Evaluation_ResultTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Follo_DateTHDataTextBox, Me.FirstNameDataTextBox, Me.LastNameDataTextBox, Me.Follo_CountDataTextBox, Me.target_valueDataTextBox, Me.Percent_AchievedDataTextBox, Me.Evaluation_ResultDataTextBox})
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
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.3R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Value = "KPI ติดตามผู้สนใจรายวัน"
        '
        'txt_shop_name
        '
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_shop_add
        '
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.85R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Txt_From_Day
        '
        Me.Txt_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Txt_From_Day.Name = "Txt_From_Day"
        Me.Txt_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.15R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_Follo_DateTHTextBox
        '
        Me.cap_Follo_DateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Follo_DateTHTextBox.Name = "cap_Follo_DateTHTextBox"
        Me.cap_Follo_DateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Follo_DateTHTextBox.Style.Font.Bold = True
        Me.cap_Follo_DateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Follo_DateTHTextBox.Value = "วันที่"
        '
        'cap_FirstNameTextBox
        '
        Me.cap_FirstNameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_FirstNameTextBox.Name = "cap_FirstNameTextBox"
        Me.cap_FirstNameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_FirstNameTextBox.Style.Font.Bold = True
        Me.cap_FirstNameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_FirstNameTextBox.Value = "ชื่อ"
        '
        'cap_LastNameTextBox
        '
        Me.cap_LastNameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.428R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_LastNameTextBox.Name = "cap_LastNameTextBox"
        Me.cap_LastNameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_LastNameTextBox.Style.Font.Bold = True
        Me.cap_LastNameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_LastNameTextBox.Value = "สกุล"
        '
        'cap_Follo_CountTextBox
        '
        Me.cap_Follo_CountTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.142R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Follo_CountTextBox.Name = "cap_Follo_CountTextBox"
        Me.cap_Follo_CountTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Follo_CountTextBox.Style.Font.Bold = True
        Me.cap_Follo_CountTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Follo_CountTextBox.Value = "จำนวนติดตาม"
        '
        'cap_target_valueTextBox
        '
        Me.cap_target_valueTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.856R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_target_valueTextBox.Name = "cap_target_valueTextBox"
        Me.cap_target_valueTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_target_valueTextBox.Style.Font.Bold = True
        Me.cap_target_valueTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_target_valueTextBox.Value = "เป้า"
        '
        'cap_Percent_AchievedTextBox
        '
        Me.cap_Percent_AchievedTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.57R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Percent_AchievedTextBox.Name = "cap_Percent_AchievedTextBox"
        Me.cap_Percent_AchievedTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Percent_AchievedTextBox.Style.Font.Bold = True
        Me.cap_Percent_AchievedTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Percent_AchievedTextBox.Value = "% ที่ทำได้"
        '
        'cap_Evaluation_ResultTextBox
        '
        Me.cap_Evaluation_ResultTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.284R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Evaluation_ResultTextBox.Name = "cap_Evaluation_ResultTextBox"
        Me.cap_Evaluation_ResultTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Evaluation_ResultTextBox.Style.Font.Bold = True
        Me.cap_Evaluation_ResultTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Evaluation_ResultTextBox.Value = "ผลประเมิน"
        '
        'Follo_DateTHDataTextBox
        '
        Me.Follo_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Follo_DateTHDataTextBox.Name = "Follo_DateTHDataTextBox"
        Me.Follo_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Follo_DateTHDataTextBox.Value = "= Fields.Follo_DateTH"
        '
        'FirstNameDataTextBox
        '
        Me.FirstNameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.FirstNameDataTextBox.Name = "FirstNameDataTextBox"
        Me.FirstNameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.FirstNameDataTextBox.Value = "= Fields.FirstName"
        '
        'LastNameDataTextBox
        '
        Me.LastNameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.428R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.LastNameDataTextBox.Name = "LastNameDataTextBox"
        Me.LastNameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.LastNameDataTextBox.Value = "= Fields.LastName"
        '
        'Follo_CountDataTextBox
        '
        Me.Follo_CountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.142R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Follo_CountDataTextBox.Name = "Follo_CountDataTextBox"
        Me.Follo_CountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Follo_CountDataTextBox.Value = "= Fields.Follo_Count"
        '
        'target_valueDataTextBox
        '
        Me.target_valueDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.856R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.target_valueDataTextBox.Name = "target_valueDataTextBox"
        Me.target_valueDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.target_valueDataTextBox.Value = "= Fields.target_value"
        '
        'Percent_AchievedDataTextBox
        '
        Me.Percent_AchievedDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.57R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Percent_AchievedDataTextBox.Name = "Percent_AchievedDataTextBox"
        Me.Percent_AchievedDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Percent_AchievedDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Percent_AchievedDataTextBox.Format = "{0:N2}"
        Me.Percent_AchievedDataTextBox.Value = "= Fields.Percent_Achieved"
        '
        'Evaluation_ResultDataTextBox
        '
        Me.Evaluation_ResultDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.284R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Evaluation_ResultDataTextBox.Name = "Evaluation_ResultDataTextBox"
        Me.Evaluation_ResultDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.714R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Evaluation_ResultDataTextBox.Value = "= Fields.Evaluation_Result"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_Kpi_follo_day
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_Kpi_follo_day"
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
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents cap_Follo_DateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_FirstNameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_LastNameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Follo_CountTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_target_valueTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Percent_AchievedTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Evaluation_ResultTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Follo_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents FirstNameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents LastNameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Follo_CountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents target_valueDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Percent_AchievedDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Evaluation_ResultDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
