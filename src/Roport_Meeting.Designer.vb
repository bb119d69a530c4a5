Partial Class Roport_Meeting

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
        Me.Lbl_From_Day = New Telerik.Reporting.TextBox()
        Me.Txt_From_Day = New Telerik.Reporting.TextBox()
        Me.cap_MeetdateTHTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Meet_divisionTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Meet_topicTextBox = New Telerik.Reporting.TextBox()
        Me.cap_Meet_1TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Meet_2TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Meet_3TextBox = New Telerik.Reporting.TextBox()
        Me.cap_Meet_4TextBox = New Telerik.Reporting.TextBox()
        Me.MeetdateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.Meet_divisionDataTextBox = New Telerik.Reporting.TextBox()
        Me.Meet_topicDataTextBox = New Telerik.Reporting.TextBox()
        Me.Meet_1DataTextBox = New Telerik.Reporting.TextBox()
        Me.Meet_2DataTextBox = New Telerik.Reporting.TextBox()
        Me.Meet_3DataTextBox = New Telerik.Reporting.TextBox()
        Me.Meet_4DataTextBox = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox1, Me.titleTextBox, Me.txt_shop_name, Me.txt_shop_add, Me.Lbl_From_Day, Me.Txt_From_Day, Me.cap_MeetdateTHTextBox, Me.cap_Meet_divisionTextBox, Me.cap_Meet_topicTextBox, Me.cap_Meet_1TextBox, Me.cap_Meet_2TextBox, Me.cap_Meet_3TextBox, Me.cap_Meet_4TextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.MeetdateTHDataTextBox, Me.Meet_divisionDataTextBox, Me.Meet_topicDataTextBox, Me.Meet_1DataTextBox, Me.Meet_2DataTextBox, Me.Meet_3DataTextBox, Me.Meet_4DataTextBox})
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
        Me.titleTextBox.Value = "บันทึกการประชุม"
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
        'Lbl_From_Day
        '
        Me.Lbl_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Lbl_From_Day.Name = "Lbl_From_Day"
        Me.Lbl_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Lbl_From_Day.Value = "ช่วงวันที่"
        '
        'Txt_From_Day
        '
        Me.Txt_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Txt_From_Day.Name = "Txt_From_Day"
        Me.Txt_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'cap_MeetdateTHTextBox
        '
        Me.cap_MeetdateTHTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_MeetdateTHTextBox.Name = "cap_MeetdateTHTextBox"
        Me.cap_MeetdateTHTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_MeetdateTHTextBox.Style.Font.Bold = True
        Me.cap_MeetdateTHTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_MeetdateTHTextBox.Value = "วันที่"
        '
        'cap_Meet_divisionTextBox
        '
        Me.cap_Meet_divisionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Meet_divisionTextBox.Name = "cap_Meet_divisionTextBox"
        Me.cap_Meet_divisionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Meet_divisionTextBox.Style.Font.Bold = True
        Me.cap_Meet_divisionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Meet_divisionTextBox.Value = "ฝ่าย"
        '
        'cap_Meet_topicTextBox
        '
        Me.cap_Meet_topicTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.914R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Meet_topicTextBox.Name = "cap_Meet_topicTextBox"
        Me.cap_Meet_topicTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Meet_topicTextBox.Style.Font.Bold = True
        Me.cap_Meet_topicTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Meet_topicTextBox.Value = "หัวข้อ"
        '
        'cap_Meet_1TextBox
        '
        Me.cap_Meet_1TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.871R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Meet_1TextBox.Name = "cap_Meet_1TextBox"
        Me.cap_Meet_1TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Meet_1TextBox.Style.Font.Bold = True
        Me.cap_Meet_1TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Meet_1TextBox.Value = "หัวข้อย่อย"
        '
        'cap_Meet_2TextBox
        '
        Me.cap_Meet_2TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.828R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Meet_2TextBox.Name = "cap_Meet_2TextBox"
        Me.cap_Meet_2TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Meet_2TextBox.Style.Font.Bold = True
        Me.cap_Meet_2TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Meet_2TextBox.Value = "ความคิดเห็น/ผู้เข้าร่วม"
        '
        'cap_Meet_3TextBox
        '
        Me.cap_Meet_3TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.785R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Meet_3TextBox.Name = "cap_Meet_3TextBox"
        Me.cap_Meet_3TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Meet_3TextBox.Style.Font.Bold = True
        Me.cap_Meet_3TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Meet_3TextBox.Value = "เนื้อหา/รายละเอียด"
        '
        'cap_Meet_4TextBox
        '
        Me.cap_Meet_4TextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.742R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.cap_Meet_4TextBox.Name = "cap_Meet_4TextBox"
        Me.cap_Meet_4TextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.cap_Meet_4TextBox.Style.Font.Bold = True
        Me.cap_Meet_4TextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cap_Meet_4TextBox.Value = "สรุปผล"
        '
        'MeetdateTHDataTextBox
        '
        Me.MeetdateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.MeetdateTHDataTextBox.Name = "MeetdateTHDataTextBox"
        Me.MeetdateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.MeetdateTHDataTextBox.Value = "= Fields.MeetdateTH"
        '
        'Meet_divisionDataTextBox
        '
        Me.Meet_divisionDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Meet_divisionDataTextBox.Name = "Meet_divisionDataTextBox"
        Me.Meet_divisionDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Meet_divisionDataTextBox.Value = "= Fields.Meet_division"
        '
        'Meet_topicDataTextBox
        '
        Me.Meet_topicDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.914R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Meet_topicDataTextBox.Name = "Meet_topicDataTextBox"
        Me.Meet_topicDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Meet_topicDataTextBox.Value = "= Fields.Meet_topic"
        '
        'Meet_1DataTextBox
        '
        Me.Meet_1DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.871R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Meet_1DataTextBox.Name = "Meet_1DataTextBox"
        Me.Meet_1DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Meet_1DataTextBox.Value = "= Fields.Meet_1"
        '
        'Meet_2DataTextBox
        '
        Me.Meet_2DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.828R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Meet_2DataTextBox.Name = "Meet_2DataTextBox"
        Me.Meet_2DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Meet_2DataTextBox.Value = "= Fields.Meet_2"
        '
        'Meet_3DataTextBox
        '
        Me.Meet_3DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.785R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Meet_3DataTextBox.Name = "Meet_3DataTextBox"
        Me.Meet_3DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Meet_3DataTextBox.Value = "= Fields.Meet_3"
        '
        'Meet_4DataTextBox
        '
        Me.Meet_4DataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.742R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Meet_4DataTextBox.Name = "Meet_4DataTextBox"
        Me.Meet_4DataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.957R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Meet_4DataTextBox.Value = "= Fields.Meet_4"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pageInfoTextBox.Value = "= PageNumber"
        '
        'Roport_Meeting
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeader, Me.detail, Me.pageFooter})
        Me.Name = "Roport_Meeting"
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
    Friend WithEvents Lbl_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents Txt_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents cap_MeetdateTHTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Meet_divisionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Meet_topicTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Meet_1TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Meet_2TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Meet_3TextBox As Telerik.Reporting.TextBox
    Friend WithEvents cap_Meet_4TextBox As Telerik.Reporting.TextBox
    Friend WithEvents MeetdateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Meet_divisionDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Meet_topicDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Meet_1DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Meet_2DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Meet_3DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Meet_4DataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
End Class
