Partial Class Report_target_list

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
        Me.cap_tg_idTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Group_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_tg_nameTextBox = New Telerik.Reporting.TextBox()
        Me.cap_start_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_end_dateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Datediff_end_dateTextBox = New Telerik.Reporting.TextBox()
        Me.cap_tg_date_SuccessTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_tg_statusTextBox = New Telerik.Reporting.TextBox()
        Me.tg_idDataTextBox = New Telerik.Reporting.TextBox()
        Me.Group_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.tg_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.start_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.end_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.Datediff_end_dateDataTextBox = New Telerik.Reporting.TextBox()
        Me.tg_date_SuccessTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.tg_statusDataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.Txt_From_Day, Me.cap_tg_idTextBox, Me.cap_Group_nameTextBox, Me.cap_tg_nameTextBox, Me.cap_start_dateTHTextBox, Me.cap_end_dateTHTextBox, Me.cap_Datediff_end_dateTextBox, Me.cap_tg_date_SuccessTHTextBox, Me.cap_tg_statusTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.tg_idDataTextBox, Me.Group_nameDataTextBox, Me.tg_nameDataTextBox, Me.start_dateTHDataTextBox, Me.end_dateTHDataTextBox, Me.Datediff_end_dateDataTextBox, Me.tg_date_SuccessTHDataTextBox, Me.tg_statusDataTextBox})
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
        Me.titleTextBox.Value = "รายการเป้าหมาย"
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
        'cap_tg_idTextBox
        '
        Me.cap_tg_idTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_tg_idTextBox.Name = "cap_tg_idTextBox"
        Me.cap_tg_idTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_tg_idTextBox.Style.Font.Bold = True
        Me.cap_tg_idTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_tg_idTextBox.Value = "รหัส"
        '
        'cap_Group_nameTextBox
        '
        Me.cap_Group_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Group_nameTextBox.Name = "cap_Group_nameTextBox"
        Me.cap_Group_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Group_nameTextBox.Style.Font.Bold = True
        Me.cap_Group_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Group_nameTextBox.Value = "กลุ่ม"
        '
        'cap_tg_nameTextBox
        '
        Me.cap_tg_nameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_tg_nameTextBox.Name = "cap_tg_nameTextBox"
        Me.cap_tg_nameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_tg_nameTextBox.Style.Font.Bold = True
        Me.cap_tg_nameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_tg_nameTextBox.Value = "เป้าหมาย"
        '
        'cap_start_dateTHTextBox
        '
        Me.cap_start_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.125R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_start_dateTHTextBox.Name = "cap_start_dateTHTextBox"
        Me.cap_start_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_start_dateTHTextBox.Style.Font.Bold = True
        Me.cap_start_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_start_dateTHTextBox.Value = "เริ่ม"
        '
        'cap_end_dateTHTextBox
        '
        Me.cap_end_dateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_end_dateTHTextBox.Name = "cap_end_dateTHTextBox"
        Me.cap_end_dateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_end_dateTHTextBox.Style.Font.Bold = True
        Me.cap_end_dateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_end_dateTHTextBox.Value = "สิ้นสุด"
        '
        'cap_Datediff_end_dateTextBox
        '
        Me.cap_Datediff_end_dateTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.875R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Datediff_end_dateTextBox.Name = "cap_Datediff_end_dateTextBox"
        Me.cap_Datediff_end_dateTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Datediff_end_dateTextBox.Style.Font.Bold = True
        Me.cap_Datediff_end_dateTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Datediff_end_dateTextBox.Value = "เหลือ (วัน)"
        '
        'cap_tg_date_SuccessTHTextBox
        '
        Me.cap_tg_date_SuccessTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_tg_date_SuccessTHTextBox.Name = "cap_tg_date_SuccessTHTextBox"
        Me.cap_tg_date_SuccessTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_tg_date_SuccessTHTextBox.Style.Font.Bold = True
        Me.cap_tg_date_SuccessTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_tg_date_SuccessTHTextBox.Value = "วันที่สำเร็จ"
        '
        'cap_tg_statusTextBox
        '
        Me.cap_tg_statusTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.625R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_tg_statusTextBox.Name = "cap_tg_statusTextBox"
        Me.cap_tg_statusTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_tg_statusTextBox.Style.Font.Bold = True
        Me.cap_tg_statusTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_tg_statusTextBox.Value = "สถานะ"
        '
        'tg_idDataTextBox
        '
        Me.tg_idDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.tg_idDataTextBox.Name = "tg_idDataTextBox"
        Me.tg_idDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.tg_idDataTextBox.Value = "= Fields.tg_id"
        '
        'Group_nameDataTextBox
        '
        Me.Group_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Group_nameDataTextBox.Name = "Group_nameDataTextBox"
        Me.Group_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Group_nameDataTextBox.Value = "= Fields.Group_name"
        '
        'tg_nameDataTextBox
        '
        Me.tg_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.75R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.tg_nameDataTextBox.Name = "tg_nameDataTextBox"
        Me.tg_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.tg_nameDataTextBox.Value = "= Fields.tg_name"
        '
        'start_dateTHDataTextBox
        '
        Me.start_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.125R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.start_dateTHDataTextBox.Name = "start_dateTHDataTextBox"
        Me.start_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.start_dateTHDataTextBox.Value = "= Fields.start_dateTH"
        '
        'end_dateTHDataTextBox
        '
        Me.end_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.end_dateTHDataTextBox.Name = "end_dateTHDataTextBox"
        Me.end_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.end_dateTHDataTextBox.Value = "= Fields.end_dateTH"
        '
        'Datediff_end_dateDataTextBox
        '
        Me.Datediff_end_dateDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Datediff_end_dateDataTextBox.Name = "Datediff_end_dateDataTextBox"
        Me.Datediff_end_dateDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Datediff_end_dateDataTextBox.Value = "= Fields.Datediff_end_date"
        '
        'tg_date_SuccessTHDataTextBox
        '
        Me.tg_date_SuccessTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.25R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.tg_date_SuccessTHDataTextBox.Name = "tg_date_SuccessTHDataTextBox"
        Me.tg_date_SuccessTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.tg_date_SuccessTHDataTextBox.Value = "= Fields.tg_date_SuccessTH"
        '
        'tg_statusDataTextBox
        '
        Me.tg_statusDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.625R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.tg_statusDataTextBox.Name = "tg_statusDataTextBox"
        Me.tg_statusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.375R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.tg_statusDataTextBox.Value = "= Fields.tg_status"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Report_target_list
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Report_target_list"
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
    Friend WithEvents cap_tg_idTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Group_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_tg_nameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_start_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_end_dateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Datediff_end_dateTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_tg_date_SuccessTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_tg_statusTextBox As Telerik.Reporting.TextBox
    Friend WithEvents tg_idDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Group_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents tg_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents start_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents end_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Datediff_end_dateDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents tg_date_SuccessTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents tg_statusDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
