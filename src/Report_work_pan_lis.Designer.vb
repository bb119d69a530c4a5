Partial Class Report_work_pan_lis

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
        Me.txt_AVG_overday = New Telerik.Reporting.TextBox()
        Me.cap_W_em_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_W_detailTextBox = New Telerik.Reporting.TextBox()
        Me.cap_W_Perform_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_W_Closing_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_W_success_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_over_dayTextBox = New Telerik.Reporting.TextBox()
        Me.cap_W_StatusTextBox = New Telerik.Reporting.TextBox()
        Me.cap_W_supervisor_nameTextBox = New Telerik.Reporting.TextBox()
        Me.W_em_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.W_detailDataTextBox = New Telerik.Reporting.TextBox()
        Me.W_Perform_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.W_Closing_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.W_success_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.over_dayDataTextBox = New Telerik.Reporting.TextBox()
        Me.W_StatusDataTextBox = New Telerik.Reporting.TextBox()
        Me.W_supervisor_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.Txt_From_Day, Me.txt_AVG_overday, Me.cap_W_em_nameTextBox, Me.cap_W_detailTextBox, Me.cap_W_Perform_dateTHTextBox, Me.cap_W_Closing_dateTHTextBox, Me.cap_W_success_dateTHTextBox, Me.cap_over_dayTextBox, Me.cap_W_StatusTextBox, Me.cap_W_supervisor_nameTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.W_em_nameDataTextBox, Me.W_detailDataTextBox, Me.W_Perform_dateTHDataTextBox, Me.W_Closing_dateTHDataTextBox, Me.W_success_dateTHDataTextBox, Me.over_dayDataTextBox, Me.W_StatusDataTextBox, Me.W_supervisor_nameDataTextBox})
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
        Me.titleTextBox.Value = "รายการแผนงาน"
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
        'Txt_From_Day
        '
        Me.Txt_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Txt_From_Day.Name = "Txt_From_Day"
        Me.Txt_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'txt_AVG_overday
        '
        Me.txt_AVG_overday.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txt_AVG_overday.Name = "txt_AVG_overday"
        Me.txt_AVG_overday.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_W_em_nameTextBox
        '
        Me.cap_W_em_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_W_em_nameTextBox.Name = "cap_W_em_nameTextBox"
        Me.cap_W_em_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_W_em_nameTextBox.Style.Font.Bold = True
        Me.cap_W_em_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_W_em_nameTextBox.Value = "ผู้รับผิดชอบ"
        '
        'cap_W_detailTextBox
        '
        Me.cap_W_detailTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_W_detailTextBox.Name = "cap_W_detailTextBox"
        Me.cap_W_detailTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_W_detailTextBox.Style.Font.Bold = True
        Me.cap_W_detailTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_W_detailTextBox.Value = "งาน"
        '
        'cap_W_Perform_dateTHTextBox
        '
        Me.cap_W_Perform_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.924R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_W_Perform_dateTHTextBox.Name = "cap_W_Perform_dateTHTextBox"
        Me.cap_W_Perform_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_W_Perform_dateTHTextBox.Style.Font.Bold = True
        Me.cap_W_Perform_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_W_Perform_dateTHTextBox.Value = "เริ่ม"
        '
        'cap_W_Closing_dateTHTextBox
        '
        Me.cap_W_Closing_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.386R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_W_Closing_dateTHTextBox.Name = "cap_W_Closing_dateTHTextBox"
        Me.cap_W_Closing_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_W_Closing_dateTHTextBox.Style.Font.Bold = True
        Me.cap_W_Closing_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_W_Closing_dateTHTextBox.Value = "กำหนดเสร็จ"
        '
        'cap_W_success_dateTHTextBox
        '
        Me.cap_W_success_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.848R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_W_success_dateTHTextBox.Name = "cap_W_success_dateTHTextBox"
        Me.cap_W_success_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_W_success_dateTHTextBox.Style.Font.Bold = True
        Me.cap_W_success_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_W_success_dateTHTextBox.Value = "วันที่เสร็จ"
        '
        'cap_over_dayTextBox
        '
        Me.cap_over_dayTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.31R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_over_dayTextBox.Name = "cap_over_dayTextBox"
        Me.cap_over_dayTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_over_dayTextBox.Style.Font.Bold = True
        Me.cap_over_dayTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_over_dayTextBox.Value = "เกินกำหนด (วัน)"
        '
        'cap_W_StatusTextBox
        '
        Me.cap_W_StatusTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.772R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_W_StatusTextBox.Name = "cap_W_StatusTextBox"
        Me.cap_W_StatusTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_W_StatusTextBox.Style.Font.Bold = True
        Me.cap_W_StatusTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_W_StatusTextBox.Value = "สถานะ"
        '
        'cap_W_supervisor_nameTextBox
        '
        Me.cap_W_supervisor_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.234R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_W_supervisor_nameTextBox.Name = "cap_W_supervisor_nameTextBox"
        Me.cap_W_supervisor_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_W_supervisor_nameTextBox.Style.Font.Bold = True
        Me.cap_W_supervisor_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_W_supervisor_nameTextBox.Value = "หัวหน้างาน"
        '
        'W_em_nameDataTextBox
        '
        Me.W_em_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.W_em_nameDataTextBox.Name = "W_em_nameDataTextBox"
        Me.W_em_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.W_em_nameDataTextBox.Value = "= Fields.W_em_name"
        '
        'W_detailDataTextBox
        '
        Me.W_detailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.W_detailDataTextBox.Name = "W_detailDataTextBox"
        Me.W_detailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.W_detailDataTextBox.Value = "= Fields.W_detail"
        '
        'W_Perform_dateTHDataTextBox
        '
        Me.W_Perform_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.924R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.W_Perform_dateTHDataTextBox.Name = "W_Perform_dateTHDataTextBox"
        Me.W_Perform_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.W_Perform_dateTHDataTextBox.Value = "= Fields.W_Perform_dateTH"
        '
        'W_Closing_dateTHDataTextBox
        '
        Me.W_Closing_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.386R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.W_Closing_dateTHDataTextBox.Name = "W_Closing_dateTHDataTextBox"
        Me.W_Closing_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.W_Closing_dateTHDataTextBox.Value = "= Fields.W_Closing_dateTH"
        '
        'W_success_dateTHDataTextBox
        '
        Me.W_success_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.848R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.W_success_dateTHDataTextBox.Name = "W_success_dateTHDataTextBox"
        Me.W_success_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.W_success_dateTHDataTextBox.Value = "= Fields.W_success_dateTH"
        '
        'over_dayDataTextBox
        '
        Me.over_dayDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.31R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.over_dayDataTextBox.Name = "over_dayDataTextBox"
        Me.over_dayDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.over_dayDataTextBox.Value = "= Fields.over_day"
        '
        'W_StatusDataTextBox
        '
        Me.W_StatusDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.772R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.W_StatusDataTextBox.Name = "W_StatusDataTextBox"
        Me.W_StatusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.W_StatusDataTextBox.Value = "= Fields.W_Status"
        '
        'W_supervisor_nameDataTextBox
        '
        Me.W_supervisor_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.234R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.W_supervisor_nameDataTextBox.Name = "W_supervisor_nameDataTextBox"
        Me.W_supervisor_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.462R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.W_supervisor_nameDataTextBox.Value = "= Fields.W_supervisor_name"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_work_pan_lis
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_work_pan_lis"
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
    Friend WithEvents Txt_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents txt_AVG_overday As Telerik.Reporting.TextBox
    Friend WithEvents cap_W_em_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_W_detailTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_W_Perform_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_W_Closing_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_W_success_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_over_dayTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_W_StatusTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_W_supervisor_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents W_em_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents W_detailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents W_Perform_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents W_Closing_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents W_success_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents over_dayDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents W_StatusDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents W_supervisor_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
