Partial Class Print_Preview_Vacationt_List

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_Preview_Vacationt_List))
        Dim GroupFooterSection1 As Telerik.Reporting.GroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Dim GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Dim GroupFooterSection2 As Telerik.Reporting.GroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Dim GroupHeaderSection2 As Telerik.Reporting.GroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Dim GroupFooterSection3 As Telerik.Reporting.GroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Dim GroupHeaderSection3 As Telerik.Reporting.GroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Dim GroupFooterSection4 As Telerik.Reporting.GroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Dim GroupHeaderSection4 As Telerik.Reporting.GroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group4 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.v_supervisor_nameGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.v_supervisor_nameGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.v_em_nameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.v_supervisor_nameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.v_Vacation_dateTHCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.v_detailCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.v_RemarkCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.v_StatusCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.v_em_nameGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.v_em_nameGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.v_TypeGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.v_TypeGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.Lbl_From_Day = New Telerik.Reporting.TextBox()
        Me.Txt_From_Day = New Telerik.Reporting.TextBox()
        Me.Lbl_To_Day = New Telerik.Reporting.TextBox()
        Me.Txt_To_Day = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.v_Vacation_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.v_detailDataTextBox = New Telerik.Reporting.TextBox()
        Me.v_RemarkDataTextBox = New Telerik.Reporting.TextBox()
        Me.v_StatusDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.Visible = False
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'v_supervisor_nameGroupFooterSection
        '
        Me.v_supervisor_nameGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.618R)
        Me.v_supervisor_nameGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.TextBox7})
        Me.v_supervisor_nameGroupFooterSection.Name = "v_supervisor_nameGroupFooterSection"
        Me.v_supervisor_nameGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.v_supervisor_nameGroupFooterSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox8.Format = "{0:N0}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.418R))
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.StyleName = "Data"
        Me.TextBox8.Value = "= COUNT(Fields.V_detail)"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.159R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.641R), Telerik.Reporting.Drawing.Unit.Cm(0.418R))
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.StyleName = "Caption"
        Me.TextBox7.Value = "รวมวันลา"
        '
        'v_supervisor_nameGroupHeaderSection
        '
        Me.v_supervisor_nameGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.168R)
        Me.v_supervisor_nameGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox21, Me.v_em_nameCaptionTextBox, Me.v_supervisor_nameCaptionTextBox, Me.v_Vacation_dateTHCaptionTextBox, Me.v_detailCaptionTextBox, Me.v_RemarkCaptionTextBox, Me.v_StatusCaptionTextBox})
        Me.v_supervisor_nameGroupHeaderSection.Name = "v_supervisor_nameGroupHeaderSection"
        Me.v_supervisor_nameGroupHeaderSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.v_supervisor_nameGroupHeaderSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.668R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.StyleName = "Data"
        Me.TextBox1.Value = "= Fields.V_supervisor_name"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.668R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox21.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox21.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox21.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = "Data"
        Me.TextBox21.Value = "=RowNumber()"
        '
        'v_em_nameCaptionTextBox
        '
        Me.v_em_nameCaptionTextBox.CanGrow = True
        Me.v_em_nameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.v_em_nameCaptionTextBox.Name = "v_em_nameCaptionTextBox"
        Me.v_em_nameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.853R), Telerik.Reporting.Drawing.Unit.Cm(0.668R))
        Me.v_em_nameCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.v_em_nameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.v_em_nameCaptionTextBox.StyleName = "Caption"
        Me.v_em_nameCaptionTextBox.Value = "ชื่อพนักงาน"
        '
        'v_supervisor_nameCaptionTextBox
        '
        Me.v_supervisor_nameCaptionTextBox.CanGrow = True
        Me.v_supervisor_nameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.v_supervisor_nameCaptionTextBox.Name = "v_supervisor_nameCaptionTextBox"
        Me.v_supervisor_nameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.668R))
        Me.v_supervisor_nameCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.v_supervisor_nameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.v_supervisor_nameCaptionTextBox.StyleName = "Caption"
        Me.v_supervisor_nameCaptionTextBox.Value = "ผู้อนุมัติ"
        '
        'v_Vacation_dateTHCaptionTextBox
        '
        Me.v_Vacation_dateTHCaptionTextBox.CanGrow = True
        Me.v_Vacation_dateTHCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.753R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.v_Vacation_dateTHCaptionTextBox.Name = "v_Vacation_dateTHCaptionTextBox"
        Me.v_Vacation_dateTHCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.739R), Telerik.Reporting.Drawing.Unit.Cm(0.668R))
        Me.v_Vacation_dateTHCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.v_Vacation_dateTHCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.v_Vacation_dateTHCaptionTextBox.StyleName = "Caption"
        Me.v_Vacation_dateTHCaptionTextBox.Value = "  วันเริ่มลาหยุด - ถึงวันที่"
        '
        'v_detailCaptionTextBox
        '
        Me.v_detailCaptionTextBox.CanGrow = True
        Me.v_detailCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.493R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.v_detailCaptionTextBox.Name = "v_detailCaptionTextBox"
        Me.v_detailCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.007R), Telerik.Reporting.Drawing.Unit.Cm(0.668R))
        Me.v_detailCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.v_detailCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.v_detailCaptionTextBox.StyleName = "Caption"
        Me.v_detailCaptionTextBox.Value = " เหตุผลการลา"
        '
        'v_RemarkCaptionTextBox
        '
        Me.v_RemarkCaptionTextBox.CanGrow = True
        Me.v_RemarkCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.v_RemarkCaptionTextBox.Name = "v_RemarkCaptionTextBox"
        Me.v_RemarkCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.659R), Telerik.Reporting.Drawing.Unit.Cm(0.668R))
        Me.v_RemarkCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.v_RemarkCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.v_RemarkCaptionTextBox.StyleName = "Caption"
        Me.v_RemarkCaptionTextBox.Value = "  หมายเหตุ"
        '
        'v_StatusCaptionTextBox
        '
        Me.v_StatusCaptionTextBox.CanGrow = True
        Me.v_StatusCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.159R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.v_StatusCaptionTextBox.Name = "v_StatusCaptionTextBox"
        Me.v_StatusCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.841R), Telerik.Reporting.Drawing.Unit.Cm(0.668R))
        Me.v_StatusCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.v_StatusCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.v_StatusCaptionTextBox.StyleName = "Caption"
        Me.v_StatusCaptionTextBox.Value = "สถานะ"
        '
        'v_em_nameGroupFooterSection
        '
        Me.v_em_nameGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.582R)
        Me.v_em_nameGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.TextBox9})
        Me.v_em_nameGroupFooterSection.Name = "v_em_nameGroupFooterSection"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox10.Format = "{0:N0}"
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.418R))
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.StyleName = "Data"
        Me.TextBox10.Value = "= COUNT(Fields.V_detail)"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.159R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.641R), Telerik.Reporting.Drawing.Unit.Cm(0.418R))
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.StyleName = "Caption"
        Me.TextBox9.Value = "รวม"
        '
        'v_em_nameGroupHeaderSection
        '
        Me.v_em_nameGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.v_em_nameGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox35})
        Me.v_em_nameGroupHeaderSection.Name = "v_em_nameGroupHeaderSection"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.StyleName = "Data"
        Me.TextBox2.Value = "= Fields.V_em_name"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.638R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.862R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox35.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox35.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox35.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox35.Style.Color = System.Drawing.Color.Black
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.StyleName = "Data"
        Me.TextBox35.Value = "=RowNumber()"
        '
        'v_TypeGroupFooterSection
        '
        Me.v_TypeGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.v_TypeGroupFooterSection.Name = "v_TypeGroupFooterSection"
        '
        'v_TypeGroupHeaderSection
        '
        Me.v_TypeGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.586R)
        Me.v_TypeGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3})
        Me.v_TypeGroupHeaderSection.Name = "v_TypeGroupHeaderSection"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.453R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.StyleName = "Data"
        Me.TextBox3.Value = "= Fields.V_Type"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseControlNorravia"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = "select FORMAT(V_Vacation_date,'dd MMM yy','TH')as V_Vacation_dateTH, FORMAT(V_Vac" &
    "ation_date_end,'dd MMM yy','TH')as V_Vacation_date_endTH, * from TB_Work_Vacatio" &
    "n"
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.714R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Lbl_From_Day, Me.Txt_From_Day, Me.Lbl_To_Day, Me.Txt_To_Day, Me.pageInfoTextBox, Me.TextBox17, Me.TextBox34, Me.TextBox37})
        Me.pageHeader.Name = "pageHeader"
        '
        'Lbl_From_Day
        '
        Me.Lbl_From_Day.CanGrow = True
        Me.Lbl_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.Lbl_From_Day.Name = "Lbl_From_Day"
        Me.Lbl_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_From_Day.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Lbl_From_Day.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Lbl_From_Day.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_From_Day.StyleName = "Caption"
        Me.Lbl_From_Day.Value = "จากวันที่"
        '
        'Txt_From_Day
        '
        Me.Txt_From_Day.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_From_Day.Format = "{0:s}"
        Me.Txt_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.Txt_From_Day.Name = "Txt_From_Day"
        Me.Txt_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_From_Day.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_From_Day.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_From_Day.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_From_Day.StyleName = "PageInfo"
        Me.Txt_From_Day.Value = ""
        '
        'Lbl_To_Day
        '
        Me.Lbl_To_Day.CanGrow = True
        Me.Lbl_To_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.7R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.Lbl_To_Day.Name = "Lbl_To_Day"
        Me.Lbl_To_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.079R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_To_Day.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Lbl_To_Day.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Lbl_To_Day.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_To_Day.StyleName = "Caption"
        Me.Lbl_To_Day.Value = "ถึงวันที่"
        '
        'Txt_To_Day
        '
        Me.Txt_To_Day.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_To_Day.Format = "{0:s}"
        Me.Txt_To_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.779R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.Txt_To_Day.Name = "Txt_To_Day"
        Me.Txt_To_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.721R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_To_Day.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_To_Day.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_To_Day.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_To_Day.StyleName = "PageInfo"
        Me.Txt_To_Day.Value = ""
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Angle = 0R
        Me.pageInfoTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.603R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.pageInfoTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(10.0R)
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber"
        '
        'TextBox17
        '
        Me.TextBox17.Angle = 0R
        Me.TextBox17.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.45R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(10.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.StyleName = "PageInfo"
        Me.TextBox17.Value = "= PageCount"
        '
        'TextBox34
        '
        Me.TextBox34.Angle = 0R
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.238R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.149R), Telerik.Reporting.Drawing.Unit.Cm(0.417R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(10.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "/"
        '
        'TextBox37
        '
        Me.TextBox37.Angle = 0R
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.711R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.83R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.StyleName = "Caption"
        Me.TextBox37.Value = "หน้า"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.786R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox})
        Me.reportHeader.Name = "reportHeader"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.686R))
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "รายงานสรุปการลา"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.568R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox6})
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox5.Format = "{0:N0}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "= COUNT(Fields.V_detail)"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.297R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.503R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.StyleName = "Caption"
        Me.TextBox6.Value = "รวมวันลาสุทธิ"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.v_Vacation_dateTHDataTextBox, Me.v_detailDataTextBox, Me.v_RemarkDataTextBox, Me.v_StatusDataTextBox, Me.TextBox4})
        Me.detail.Name = "detail"
        '
        'v_Vacation_dateTHDataTextBox
        '
        Me.v_Vacation_dateTHDataTextBox.CanGrow = True
        Me.v_Vacation_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.561R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.v_Vacation_dateTHDataTextBox.Name = "v_Vacation_dateTHDataTextBox"
        Me.v_Vacation_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.931R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.v_Vacation_dateTHDataTextBox.StyleName = "Data"
        Me.v_Vacation_dateTHDataTextBox.Value = "= Fields.V_Vacation_dateTH+"" - ""+ Fields.V_Vacation_date_endTH"
        '
        'v_detailDataTextBox
        '
        Me.v_detailDataTextBox.CanGrow = True
        Me.v_detailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.493R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.v_detailDataTextBox.Name = "v_detailDataTextBox"
        Me.v_detailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.008R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.v_detailDataTextBox.StyleName = "Data"
        Me.v_detailDataTextBox.Value = "= Fields.V_detail"
        '
        'v_RemarkDataTextBox
        '
        Me.v_RemarkDataTextBox.CanGrow = True
        Me.v_RemarkDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.v_RemarkDataTextBox.Name = "v_RemarkDataTextBox"
        Me.v_RemarkDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.659R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.v_RemarkDataTextBox.StyleName = "Data"
        Me.v_RemarkDataTextBox.Value = "= Fields.V_Remark"
        '
        'v_StatusDataTextBox
        '
        Me.v_StatusDataTextBox.CanGrow = True
        Me.v_StatusDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.159R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.v_StatusDataTextBox.Name = "v_StatusDataTextBox"
        Me.v_StatusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.841R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.v_StatusDataTextBox.StyleName = "Data"
        Me.v_StatusDataTextBox.Value = "= Fields.V_Status"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.561R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox4.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox4.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox4.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox4.Style.Color = System.Drawing.Color.Black
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.StyleName = "Data"
        Me.TextBox4.Value = "=RowNumber()"
        '
        'Print_Preview_Vacationt_List
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Group2.GroupFooter = Me.v_supervisor_nameGroupFooterSection
        Group2.GroupHeader = Me.v_supervisor_nameGroupHeaderSection
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.V_supervisor_name"))
        Group2.Name = "v_supervisor_nameGroup"
        Group3.GroupFooter = Me.v_em_nameGroupFooterSection
        Group3.GroupHeader = Me.v_em_nameGroupHeaderSection
        Group3.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.V_em_name"))
        Group3.Name = "v_em_nameGroup"
        Group4.GroupFooter = Me.v_TypeGroupFooterSection
        Group4.GroupHeader = Me.v_TypeGroupHeaderSection
        Group4.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.V_Type"))
        Group4.Name = "v_TypeGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2, Group3, Group4})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.v_supervisor_nameGroupHeaderSection, Me.v_supervisor_nameGroupFooterSection, Me.v_em_nameGroupHeaderSection, Me.v_em_nameGroupFooterSection, Me.v_TypeGroupHeaderSection, Me.v_TypeGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Print_Preview_Vacationt_List"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        StyleRule2.Style.Color = System.Drawing.Color.Black
        StyleRule2.Style.Font.Bold = True
        StyleRule2.Style.Font.Name = "Tahoma"
        StyleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption"), New Telerik.Reporting.Drawing.StyleSelector("SubTotalCaption"), New Telerik.Reporting.Drawing.StyleSelector("GrandTotalCaption")})
        StyleRule3.Style.Color = System.Drawing.Color.Black
        StyleRule3.Style.Font.Name = "Tahoma"
        StyleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        StyleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data"), New Telerik.Reporting.Drawing.StyleSelector("TotalData")})
        StyleRule4.Style.Font.Name = "Tahoma"
        StyleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule5.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        StyleRule5.Style.Font.Name = "Tahoma"
        StyleRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        StyleRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4, StyleRule5})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents v_supervisor_nameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents v_em_nameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents v_Vacation_dateTHCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents v_detailCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents v_RemarkCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents v_StatusCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents v_supervisor_nameGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents v_supervisor_nameGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents v_em_nameGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents v_em_nameGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents v_TypeGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents v_TypeGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents v_Vacation_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents v_detailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents v_RemarkDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents v_StatusDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents Txt_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_To_Day As Telerik.Reporting.TextBox
    Friend WithEvents Txt_To_Day As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
End Class
