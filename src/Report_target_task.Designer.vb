Partial Class Report_target_task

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
        Me.cap_W_em_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Group_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_tg_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_detailTextBox = New Telerik.Reporting.TextBox()
        Me.cap_date_startTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_date_endTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_tg_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_statusTextBox = New Telerik.Reporting.TextBox()
        Me.cap_status_resultTextBox = New Telerik.Reporting.TextBox()
        Me.cap_over_dayTextBox = New Telerik.Reporting.TextBox()
        Me.W_em_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.Group_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.tg_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.detailDataTextBox = New Telerik.Reporting.TextBox()
        Me.date_startTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.date_endTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.tg_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.statusDataTextBox = New Telerik.Reporting.TextBox()
        Me.status_resultDataTextBox = New Telerik.Reporting.TextBox()
        Me.over_dayDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.Txt_From_Day, Me.cap_W_em_nameTextBox, Me.cap_Group_nameTextBox, Me.cap_tg_nameTextBox, Me.cap_detailTextBox, Me.cap_date_startTHTextBox, Me.cap_date_endTHTextBox, Me.cap_tg_dateTHTextBox, Me.cap_statusTextBox, Me.cap_status_resultTextBox, Me.cap_over_dayTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.W_em_nameDataTextBox, Me.Group_nameDataTextBox, Me.tg_nameDataTextBox, Me.detailDataTextBox, Me.date_startTHDataTextBox, Me.date_endTHDataTextBox, Me.tg_dateTHDataTextBox, Me.statusDataTextBox, Me.status_resultDataTextBox, Me.over_dayDataTextBox})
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
        Me.titleTextBox.Value = "งานตามเป้าหมาย"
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
        'cap_W_em_nameTextBox
        '
        Me.cap_W_em_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_W_em_nameTextBox.Name = "cap_W_em_nameTextBox"
        Me.cap_W_em_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_W_em_nameTextBox.Style.Font.Bold = True
        Me.cap_W_em_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_W_em_nameTextBox.Value = "ผู้รับผิดชอบ"
        '
        'cap_Group_nameTextBox
        '
        Me.cap_Group_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Group_nameTextBox.Name = "cap_Group_nameTextBox"
        Me.cap_Group_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Group_nameTextBox.Style.Font.Bold = True
        Me.cap_Group_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Group_nameTextBox.Value = "กลุ่ม"
        '
        'cap_tg_nameTextBox
        '
        Me.cap_tg_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_tg_nameTextBox.Name = "cap_tg_nameTextBox"
        Me.cap_tg_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_tg_nameTextBox.Style.Font.Bold = True
        Me.cap_tg_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_tg_nameTextBox.Value = "เป้าหมาย"
        '
        'cap_detailTextBox
        '
        Me.cap_detailTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_detailTextBox.Name = "cap_detailTextBox"
        Me.cap_detailTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_detailTextBox.Style.Font.Bold = True
        Me.cap_detailTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_detailTextBox.Value = "งาน"
        '
        'cap_date_startTHTextBox
        '
        Me.cap_date_startTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_date_startTHTextBox.Name = "cap_date_startTHTextBox"
        Me.cap_date_startTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_date_startTHTextBox.Style.Font.Bold = True
        Me.cap_date_startTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_date_startTHTextBox.Value = "เริ่ม"
        '
        'cap_date_endTHTextBox
        '
        Me.cap_date_endTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_date_endTHTextBox.Name = "cap_date_endTHTextBox"
        Me.cap_date_endTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_date_endTHTextBox.Style.Font.Bold = True
        Me.cap_date_endTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_date_endTHTextBox.Value = "สิ้นสุด"
        '
        'cap_tg_dateTHTextBox
        '
        Me.cap_tg_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_tg_dateTHTextBox.Name = "cap_tg_dateTHTextBox"
        Me.cap_tg_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_tg_dateTHTextBox.Style.Font.Bold = True
        Me.cap_tg_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_tg_dateTHTextBox.Value = "วันที่สำเร็จ"
        '
        'cap_statusTextBox
        '
        Me.cap_statusTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_statusTextBox.Name = "cap_statusTextBox"
        Me.cap_statusTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_statusTextBox.Style.Font.Bold = True
        Me.cap_statusTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_statusTextBox.Value = "สถานะ"
        '
        'cap_status_resultTextBox
        '
        Me.cap_status_resultTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_status_resultTextBox.Name = "cap_status_resultTextBox"
        Me.cap_status_resultTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_status_resultTextBox.Style.Font.Bold = True
        Me.cap_status_resultTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_status_resultTextBox.Value = "ผล"
        '
        'cap_over_dayTextBox
        '
        Me.cap_over_dayTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_over_dayTextBox.Name = "cap_over_dayTextBox"
        Me.cap_over_dayTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_over_dayTextBox.Style.Font.Bold = True
        Me.cap_over_dayTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_over_dayTextBox.Value = "เกิน (วัน)"
        '
        'W_em_nameDataTextBox
        '
        Me.W_em_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.W_em_nameDataTextBox.Name = "W_em_nameDataTextBox"
        Me.W_em_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.W_em_nameDataTextBox.Value = "= Fields.W_em_name"
        '
        'Group_nameDataTextBox
        '
        Me.Group_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Group_nameDataTextBox.Name = "Group_nameDataTextBox"
        Me.Group_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Group_nameDataTextBox.Value = "= Fields.Group_name"
        '
        'tg_nameDataTextBox
        '
        Me.tg_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.54R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.tg_nameDataTextBox.Name = "tg_nameDataTextBox"
        Me.tg_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.tg_nameDataTextBox.Value = "= Fields.tg_name"
        '
        'detailDataTextBox
        '
        Me.detailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.31R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.detailDataTextBox.Name = "detailDataTextBox"
        Me.detailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.detailDataTextBox.Value = "= Fields.detail"
        '
        'date_startTHDataTextBox
        '
        Me.date_startTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.08R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.date_startTHDataTextBox.Name = "date_startTHDataTextBox"
        Me.date_startTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.date_startTHDataTextBox.Value = "= Fields.date_startTH"
        '
        'date_endTHDataTextBox
        '
        Me.date_endTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.85R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.date_endTHDataTextBox.Name = "date_endTHDataTextBox"
        Me.date_endTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.date_endTHDataTextBox.Value = "= Fields.date_endTH"
        '
        'tg_dateTHDataTextBox
        '
        Me.tg_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.62R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.tg_dateTHDataTextBox.Name = "tg_dateTHDataTextBox"
        Me.tg_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.tg_dateTHDataTextBox.Value = "= Fields.tg_dateTH"
        '
        'statusDataTextBox
        '
        Me.statusDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.39R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.statusDataTextBox.Name = "statusDataTextBox"
        Me.statusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.statusDataTextBox.Value = "= Fields.status"
        '
        'status_resultDataTextBox
        '
        Me.status_resultDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.16R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.status_resultDataTextBox.Name = "status_resultDataTextBox"
        Me.status_resultDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.status_resultDataTextBox.Value = "= Fields.status_result"
        '
        'over_dayDataTextBox
        '
        Me.over_dayDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.93R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.over_dayDataTextBox.Name = "over_dayDataTextBox"
        Me.over_dayDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.77R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.over_dayDataTextBox.Value = "= Fields.over_day"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_target_task
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_target_task"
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
    Friend WithEvents cap_W_em_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Group_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_tg_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_detailTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_date_startTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_date_endTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_tg_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_statusTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_status_resultTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_over_dayTextBox As Telerik.Reporting.TextBox
    Friend WithEvents W_em_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Group_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents tg_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents detailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents date_startTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents date_endTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents tg_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents statusDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents status_resultDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents over_dayDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
