Partial Class Print_Preview_Gu_M
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_Preview_Gu_M))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.p_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.T34 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.T3_Date = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.T2_Add = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.T1_ID = New Telerik.Reporting.TextBox()
        Me.T4 = New Telerik.Reporting.TextBox()
        Me.T1 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.T5 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.T6 = New Telerik.Reporting.TextBox()
        Me.T7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.T8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.T9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.T10 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.T11 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.T12 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.T13 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.T14 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.T15 = New Telerik.Reporting.TextBox()
        Me.T16 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.T17 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.T18 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.T19 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.T20 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.T21 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.T22 = New Telerik.Reporting.TextBox()
        Me.T23 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.T24 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.T25 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.T26 = New Telerik.Reporting.TextBox()
        Me.T27 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.T28 = New Telerik.Reporting.TextBox()
        Me.T29 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.T32 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.T31 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.T30_2 = New Telerik.Reporting.TextBox()
        Me.T30 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.T33 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.p_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.Txt_Price = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.labelsGroupFooterSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.labelsGroupFooterSection.Style.Visible = True
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.394R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox58, Me.p_IDCaptionTextBox, Me.TextBox54, Me.TextBox50, Me.TextBox48, Me.TextBox64, Me.TextBox44, Me.TextBox65, Me.T34})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'TextBox58
        '
        Me.TextBox58.CanGrow = True
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox58.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox58.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox58.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox58.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox58.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox58.Style.Color = System.Drawing.Color.Black
        Me.TextBox58.Style.Font.Bold = True
        Me.TextBox58.Style.Font.Name = "Tahoma"
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.StyleName = "Caption"
        Me.TextBox58.Value = "วันที่"
        '
        'p_IDCaptionTextBox
        '
        Me.p_IDCaptionTextBox.CanGrow = True
        Me.p_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.p_IDCaptionTextBox.Name = "p_IDCaptionTextBox"
        Me.p_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.p_IDCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.p_IDCaptionTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDCaptionTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDCaptionTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDCaptionTextBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDCaptionTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDCaptionTextBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDCaptionTextBox.Style.Color = System.Drawing.Color.Black
        Me.p_IDCaptionTextBox.Style.Font.Bold = True
        Me.p_IDCaptionTextBox.Style.Font.Name = "Tahoma"
        Me.p_IDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.p_IDCaptionTextBox.StyleName = "Caption"
        Me.p_IDCaptionTextBox.Value = "งวดที่"
        '
        'TextBox54
        '
        Me.TextBox54.CanGrow = True
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.8R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.694R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox54.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox54.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox54.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox54.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox54.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox54.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox54.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox54.Style.Color = System.Drawing.Color.Black
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Name = "Tahoma"
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.StyleName = "Caption"
        Me.TextBox54.Value = "เงินต้น"
        '
        'TextBox50
        '
        Me.TextBox50.CanGrow = True
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.1R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.598R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox50.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox50.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox50.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox50.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox50.Style.Color = System.Drawing.Color.Black
        Me.TextBox50.Style.Font.Bold = True
        Me.TextBox50.Style.Font.Name = "Tahoma"
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.StyleName = "Caption"
        Me.TextBox50.Value = "เงินต้นคงเหลือ"
        '
        'TextBox48
        '
        Me.TextBox48.CanGrow = True
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.699R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.191R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox48.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox48.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox48.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox48.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox48.Style.Color = System.Drawing.Color.Black
        Me.TextBox48.Style.Font.Bold = True
        Me.TextBox48.Style.Font.Name = "Tahoma"
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.StyleName = "Caption"
        Me.TextBox48.Value = "สถานะ"
        '
        'TextBox64
        '
        Me.TextBox64.CanGrow = True
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.919R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.181R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox64.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox64.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox64.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox64.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox64.Style.Color = System.Drawing.Color.Black
        Me.TextBox64.Style.Font.Bold = True
        Me.TextBox64.Style.Font.Name = "Tahoma"
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.StyleName = "Caption"
        Me.TextBox64.Value = "ผ่อนชำระ"
        '
        'TextBox44
        '
        Me.TextBox44.CanGrow = True
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.419R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox44.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox44.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox44.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox44.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox44.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox44.Style.Color = System.Drawing.Color.Black
        Me.TextBox44.Style.Font.Bold = True
        Me.TextBox44.Style.Font.Name = "Tahoma"
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.StyleName = "Caption"
        Me.TextBox44.Value = "ดอกเบี้ย"
        '
        'TextBox65
        '
        Me.TextBox65.CanGrow = True
        Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.608R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.753R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox65.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox65.Style.Font.Bold = True
        Me.TextBox65.Style.Font.Name = "Angsana New"
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(20.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.StyleName = "Caption"
        Me.TextBox65.Value = "ตารางการผ่อนชำระ"
        '
        'T34
        '
        Me.T34.CanGrow = True
        Me.T34.Culture = New System.Globalization.CultureInfo("")
        Me.T34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.192R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.T34.Name = "T34"
        Me.T34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.72R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T34.Style.Font.Bold = True
        Me.T34.Style.Font.Name = "Angsana New"
        Me.T34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.T34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T34.StyleName = "Caption"
        Me.T34.Value = "T34"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseAgreement"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox37, Me.TextBox11, Me.TextBox12, Me.pageInfoTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.731R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.717R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox37.Style.Font.Bold = False
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.StyleName = "Caption"
        Me.TextBox37.Value = "หน้า"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.119R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.149R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.StyleName = "Caption"
        Me.TextBox11.Value = "/"
        '
        'TextBox12
        '
        Me.TextBox12.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.331R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.StyleName = "PageInfo"
        Me.TextBox12.Value = "= PageCount"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.511R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.pageInfoTextBox.Style.Font.Bold = True
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.357R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(19.4R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.T3_Date, Me.TextBox3, Me.T2_Add, Me.TextBox1, Me.TextBox2, Me.T1_ID, Me.T4, Me.T1, Me.TextBox4, Me.T5, Me.TextBox5, Me.TextBox6, Me.T6, Me.T7, Me.TextBox8, Me.T8, Me.TextBox9, Me.T9, Me.TextBox10, Me.T10, Me.TextBox13, Me.T11, Me.TextBox14, Me.T12, Me.TextBox7, Me.T13, Me.TextBox31, Me.TextBox30, Me.T14, Me.TextBox28, Me.TextBox27, Me.T15, Me.T16, Me.TextBox24, Me.T17, Me.TextBox22, Me.T18, Me.TextBox20, Me.T19, Me.TextBox18, Me.T20, Me.TextBox16, Me.T21, Me.TextBox15, Me.TextBox17, Me.TextBox19, Me.TextBox21, Me.T22, Me.T23, Me.TextBox23, Me.TextBox25, Me.T24, Me.TextBox29, Me.TextBox26, Me.TextBox32, Me.T25, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.T26, Me.T27, Me.TextBox36, Me.T28, Me.T29, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox57, Me.TextBox56, Me.TextBox55, Me.T32, Me.TextBox53, Me.TextBox52, Me.TextBox51, Me.T31, Me.TextBox49, Me.T30_2, Me.T30, Me.TextBox47, Me.TextBox46, Me.TextBox45, Me.T33, Me.TextBox43, Me.TextBox42, Me.TextBox41})
        Me.reportHeader.Name = "reportHeader"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.661R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.998R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.titleTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.titleTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.titleTextBox.Style.Font.Name = "Angsana New"
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(26.0R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "สัญญากู้ยืมเงิน"
        '
        'T3_Date
        '
        Me.T3_Date.CanGrow = True
        Me.T3_Date.Culture = New System.Globalization.CultureInfo("")
        Me.T3_Date.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.311R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.T3_Date.Name = "T3_Date"
        Me.T3_Date.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.T3_Date.Style.Font.Bold = True
        Me.T3_Date.Style.Font.Name = "Angsana New"
        Me.T3_Date.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T3_Date.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T3_Date.StyleName = "Caption"
        Me.T3_Date.Value = "T3_Date"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.909R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.TextBox3.Style.Font.Name = "Angsana New"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "วันที่"
        '
        'T2_Add
        '
        Me.T2_Add.CanGrow = True
        Me.T2_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.911R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.T2_Add.Name = "T2_Add"
        Me.T2_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.T2_Add.Style.Font.Name = "Angsana New"
        Me.T2_Add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T2_Add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T2_Add.StyleName = "Caption"
        Me.T2_Add.Value = "T2_Add"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.661R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.059R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.Font.Name = "Angsana New"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "ทำที่"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.909R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox2.Style.Font.Name = "Angsana New"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.StyleName = "Caption"
        Me.TextBox2.Value = "เลขที่"
        '
        'T1_ID
        '
        Me.T1_ID.CanGrow = True
        Me.T1_ID.Culture = New System.Globalization.CultureInfo("")
        Me.T1_ID.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.311R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.T1_ID.Name = "T1_ID"
        Me.T1_ID.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T1_ID.Style.Font.Bold = True
        Me.T1_ID.Style.Font.Name = "Angsana New"
        Me.T1_ID.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.T1_ID.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T1_ID.StyleName = "Caption"
        Me.T1_ID.Value = ""
        '
        'T4
        '
        Me.T4.CanGrow = True
        Me.T4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.561R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.T4.Name = "T4"
        Me.T4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T4.Style.Font.Bold = True
        Me.T4.Style.Font.Name = "Angsana New"
        Me.T4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T4.StyleName = "Caption"
        Me.T4.Value = "T4"
        '
        'T1
        '
        Me.T1.CanGrow = True
        Me.T1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.161R), Telerik.Reporting.Drawing.Unit.Cm(2.404R))
        Me.T1.Name = "T1"
        Me.T1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T1.Style.Font.Name = "Angsana New"
        Me.T1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T1.StyleName = "Caption"
        Me.T1.Value = "ข้าพเจ้า"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.061R), Telerik.Reporting.Drawing.Unit.Cm(2.404R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox4.Style.Font.Name = "Angsana New"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.StyleName = "Caption"
        Me.TextBox4.Value = "อายุ"
        '
        'T5
        '
        Me.T5.CanGrow = True
        Me.T5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.961R), Telerik.Reporting.Drawing.Unit.Cm(2.404R))
        Me.T5.Name = "T5"
        Me.T5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T5.Style.Font.Bold = True
        Me.T5.Style.Font.Name = "Angsana New"
        Me.T5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T5.StyleName = "Caption"
        Me.T5.Value = "T5"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.861R), Telerik.Reporting.Drawing.Unit.Cm(2.408R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox5.Style.Font.Name = "Angsana New"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.StyleName = "Caption"
        Me.TextBox5.Value = "ปี  อยู่บ้านเลขที่"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.91R), Telerik.Reporting.Drawing.Unit.Cm(2.408R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.951R), Telerik.Reporting.Drawing.Unit.Cm(0.569R))
        Me.TextBox6.Style.Font.Name = "Angsana New"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox6.StyleName = "Caption"
        Me.TextBox6.Value = "หมู่ที่"
        '
        'T6
        '
        Me.T6.CanGrow = True
        Me.T6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.362R), Telerik.Reporting.Drawing.Unit.Cm(2.408R))
        Me.T6.Name = "T6"
        Me.T6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.548R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T6.Style.Font.Bold = True
        Me.T6.Style.Font.Name = "Angsana New"
        Me.T6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T6.StyleName = "Caption"
        Me.T6.Value = "T6"
        '
        'T7
        '
        Me.T7.CanGrow = True
        Me.T7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.862R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.T7.Name = "T7"
        Me.T7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.247R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T7.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T7.Style.Font.Bold = True
        Me.T7.Style.Font.Name = "Angsana New"
        Me.T7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T7.StyleName = "Caption"
        Me.T7.Value = "T7"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.109R), Telerik.Reporting.Drawing.Unit.Cm(2.393R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.952R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox8.Style.Font.Name = "Angsana New"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox8.StyleName = "Caption"
        Me.TextBox8.Value = "ซอย"
        '
        'T8
        '
        Me.T8.CanGrow = True
        Me.T8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.061R), Telerik.Reporting.Drawing.Unit.Cm(2.408R))
        Me.T8.Name = "T8"
        Me.T8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T8.Style.Font.Bold = True
        Me.T8.Style.Font.Name = "Angsana New"
        Me.T8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T8.StyleName = "Caption"
        Me.T8.Value = "T8"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.162R), Telerik.Reporting.Drawing.Unit.Cm(3.004R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox9.Style.Font.Name = "Angsana New"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.StyleName = "Caption"
        Me.TextBox9.Value = "ถนน"
        '
        'T9
        '
        Me.T9.CanGrow = True
        Me.T9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.162R), Telerik.Reporting.Drawing.Unit.Cm(3.004R))
        Me.T9.Name = "T9"
        Me.T9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T9.Style.Font.Bold = True
        Me.T9.Style.Font.Name = "Angsana New"
        Me.T9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T9.StyleName = "Caption"
        Me.T9.Value = "T9"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.662R), Telerik.Reporting.Drawing.Unit.Cm(3.015R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.05R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox10.Style.Font.Name = "Angsana New"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.StyleName = "Caption"
        Me.TextBox10.Value = "ตำบล/แขวง"
        '
        'T10
        '
        Me.T10.CanGrow = True
        Me.T10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.712R), Telerik.Reporting.Drawing.Unit.Cm(3.015R))
        Me.T10.Name = "T10"
        Me.T10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T10.Style.Font.Bold = True
        Me.T10.Style.Font.Name = "Angsana New"
        Me.T10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T10.StyleName = "Caption"
        Me.T10.Value = "T10"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.162R), Telerik.Reporting.Drawing.Unit.Cm(3.008R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox13.Style.Font.Name = "Angsana New"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox13.StyleName = "Caption"
        Me.TextBox13.Value = "อำเภอ/เขต"
        '
        'T11
        '
        Me.T11.CanGrow = True
        Me.T11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.012R), Telerik.Reporting.Drawing.Unit.Cm(3.008R))
        Me.T11.Name = "T11"
        Me.T11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.25R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T11.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T11.Style.Font.Bold = True
        Me.T11.Style.Font.Name = "Angsana New"
        Me.T11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T11.StyleName = "Caption"
        Me.T11.Value = "T11"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.262R), Telerik.Reporting.Drawing.Unit.Cm(3.018R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.25R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox14.Style.Font.Name = "Angsana New"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.StyleName = "Caption"
        Me.TextBox14.Value = "จังหวัด"
        '
        'T12
        '
        Me.T12.CanGrow = True
        Me.T12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.512R), Telerik.Reporting.Drawing.Unit.Cm(3.018R))
        Me.T12.Name = "T12"
        Me.T12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.399R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T12.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T12.Style.Font.Bold = True
        Me.T12.Style.Font.Name = "Angsana New"
        Me.T12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T12.StyleName = "Caption"
        Me.T12.Value = "T12"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.162R), Telerik.Reporting.Drawing.Unit.Cm(3.615R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.589R))
        Me.TextBox7.Style.Font.Name = "Angsana New"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.StyleName = "Caption"
        Me.TextBox7.Value = "ในฐานะ  ""ผู้กู้""  ฝ่ายหนึ่งกับ"
        '
        'T13
        '
        Me.T13.CanGrow = True
        Me.T13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.561R), Telerik.Reporting.Drawing.Unit.Cm(4.282R))
        Me.T13.Name = "T13"
        Me.T13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.592R))
        Me.T13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T13.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T13.Style.Font.Bold = True
        Me.T13.Style.Font.Name = "Angsana New"
        Me.T13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T13.StyleName = "Caption"
        Me.T13.Value = "T13"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.161R), Telerik.Reporting.Drawing.Unit.Cm(4.278R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox31.Style.Font.Name = "Angsana New"
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox31.StyleName = "Caption"
        Me.TextBox31.Value = "ข้าพเจ้า"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.061R), Telerik.Reporting.Drawing.Unit.Cm(4.278R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox30.Style.Font.Name = "Angsana New"
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox30.StyleName = "Caption"
        Me.TextBox30.Value = "อายุ"
        '
        'T14
        '
        Me.T14.CanGrow = True
        Me.T14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.961R), Telerik.Reporting.Drawing.Unit.Cm(4.278R))
        Me.T14.Name = "T14"
        Me.T14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T14.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T14.Style.Font.Bold = True
        Me.T14.Style.Font.Name = "Angsana New"
        Me.T14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T14.StyleName = "Caption"
        Me.T14.Value = "14"
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = True
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.861R), Telerik.Reporting.Drawing.Unit.Cm(4.282R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox28.Style.Font.Name = "Angsana New"
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox28.StyleName = "Caption"
        Me.TextBox28.Value = "ปี  อยู่บ้านเลขที่"
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = True
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.909R), Telerik.Reporting.Drawing.Unit.Cm(4.292R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.952R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox27.Style.Font.Name = "Angsana New"
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox27.StyleName = "Caption"
        Me.TextBox27.Value = "หมู่ที่"
        '
        'T15
        '
        Me.T15.CanGrow = True
        Me.T15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.361R), Telerik.Reporting.Drawing.Unit.Cm(4.282R))
        Me.T15.Name = "T15"
        Me.T15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.548R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T15.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T15.Style.Font.Bold = True
        Me.T15.Style.Font.Name = "Angsana New"
        Me.T15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T15.StyleName = "Caption"
        Me.T15.Value = "15"
        '
        'T16
        '
        Me.T16.CanGrow = True
        Me.T16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.862R), Telerik.Reporting.Drawing.Unit.Cm(4.278R))
        Me.T16.Name = "T16"
        Me.T16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.248R), Telerik.Reporting.Drawing.Unit.Cm(0.582R))
        Me.T16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T16.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T16.Style.Font.Bold = True
        Me.T16.Style.Font.Name = "Angsana New"
        Me.T16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T16.StyleName = "Caption"
        Me.T16.Value = "16"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.11R), Telerik.Reporting.Drawing.Unit.Cm(4.278R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.951R), Telerik.Reporting.Drawing.Unit.Cm(0.582R))
        Me.TextBox24.Style.Font.Name = "Angsana New"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox24.StyleName = "Caption"
        Me.TextBox24.Value = "ซอย"
        '
        'T17
        '
        Me.T17.CanGrow = True
        Me.T17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.061R), Telerik.Reporting.Drawing.Unit.Cm(4.292R))
        Me.T17.Name = "T17"
        Me.T17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.85R), Telerik.Reporting.Drawing.Unit.Cm(0.574R))
        Me.T17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T17.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T17.Style.Font.Bold = True
        Me.T17.Style.Font.Name = "Angsana New"
        Me.T17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T17.StyleName = "Caption"
        Me.T17.Value = "17"
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = True
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.161R), Telerik.Reporting.Drawing.Unit.Cm(4.878R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox22.Style.Font.Name = "Angsana New"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox22.StyleName = "Caption"
        Me.TextBox22.Value = "ถนน"
        '
        'T18
        '
        Me.T18.CanGrow = True
        Me.T18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.162R), Telerik.Reporting.Drawing.Unit.Cm(4.878R))
        Me.T18.Name = "T18"
        Me.T18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T18.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T18.Style.Font.Bold = True
        Me.T18.Style.Font.Name = "Angsana New"
        Me.T18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T18.StyleName = "Caption"
        Me.T18.Value = "T18"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.663R), Telerik.Reporting.Drawing.Unit.Cm(4.896R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.049R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox20.Style.Font.Name = "Angsana New"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox20.StyleName = "Caption"
        Me.TextBox20.Value = "ตำบล/แขวง"
        '
        'T19
        '
        Me.T19.CanGrow = True
        Me.T19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.711R), Telerik.Reporting.Drawing.Unit.Cm(4.889R))
        Me.T19.Name = "T19"
        Me.T19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T19.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T19.Style.Font.Bold = True
        Me.T19.Style.Font.Name = "Angsana New"
        Me.T19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T19.StyleName = "Caption"
        Me.T19.Value = "T19"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.161R), Telerik.Reporting.Drawing.Unit.Cm(4.882R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.85R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox18.Style.Font.Name = "Angsana New"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox18.StyleName = "Caption"
        Me.TextBox18.Value = "อำเภอ/เขต"
        '
        'T20
        '
        Me.T20.CanGrow = True
        Me.T20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.012R), Telerik.Reporting.Drawing.Unit.Cm(4.882R))
        Me.T20.Name = "T20"
        Me.T20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.25R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T20.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T20.Style.Font.Bold = True
        Me.T20.Style.Font.Name = "Angsana New"
        Me.T20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T20.StyleName = "Caption"
        Me.T20.Value = "T20"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.262R), Telerik.Reporting.Drawing.Unit.Cm(4.892R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.25R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox16.Style.Font.Name = "Angsana New"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.StyleName = "Caption"
        Me.TextBox16.Value = "จังหวัด"
        '
        'T21
        '
        Me.T21.CanGrow = True
        Me.T21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.512R), Telerik.Reporting.Drawing.Unit.Cm(4.896R))
        Me.T21.Name = "T21"
        Me.T21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.399R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T21.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T21.Style.Font.Bold = True
        Me.T21.Style.Font.Name = "Angsana New"
        Me.T21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T21.StyleName = "Caption"
        Me.T21.Value = "T21"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.161R), Telerik.Reporting.Drawing.Unit.Cm(5.496R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.589R))
        Me.TextBox15.Style.Font.Name = "Angsana New"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox15.StyleName = "Caption"
        Me.TextBox15.Value = "ในฐานะ  ""ผู้ให้กู้""  อีกฝ่ายหนึ่ง"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.162R), Telerik.Reporting.Drawing.Unit.Cm(6.085R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.499R), Telerik.Reporting.Drawing.Unit.Cm(0.589R))
        Me.TextBox17.Style.Font.Name = "Angsana New"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.StyleName = "Caption"
        Me.TextBox17.Value = "คู่สัญญาทั้งสองฝ่ายตกลงทำสัญญาดังความต่อไปนี้"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.161R), Telerik.Reporting.Drawing.Unit.Cm(6.674R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.589R))
        Me.TextBox19.Style.Font.Name = "Angsana New"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.StyleName = "Caption"
        Me.TextBox19.Value = "ข้อ 1. ผู้กู้ตกลงกู้เงินและผู้ให้กู้ตกลงให้กู้เงินจำนวน "
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.761R), Telerik.Reporting.Drawing.Unit.Cm(6.663R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox21.Style.Font.Name = "Angsana New"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox21.StyleName = "Caption"
        Me.TextBox21.Value = "บาท"
        '
        'T22
        '
        Me.T22.CanGrow = True
        Me.T22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.161R), Telerik.Reporting.Drawing.Unit.Cm(6.66R))
        Me.T22.Name = "T22"
        Me.T22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T22.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T22.Style.Font.Bold = True
        Me.T22.Style.Font.Name = "Angsana New"
        Me.T22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T22.StyleName = "Caption"
        Me.T22.Value = "T22"
        '
        'T23
        '
        Me.T23.CanGrow = True
        Me.T23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.661R), Telerik.Reporting.Drawing.Unit.Cm(6.66R))
        Me.T23.Name = "T23"
        Me.T23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.25R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T23.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T23.Style.Font.Bold = True
        Me.T23.Style.Font.Name = "Angsana New"
        Me.T23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T23.StyleName = "Caption"
        Me.T23.Value = "T23"
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = True
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.162R), Telerik.Reporting.Drawing.Unit.Cm(7.264R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.75R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox23.Style.Font.Name = "Angsana New"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox23.StyleName = "Caption"
        Me.TextBox23.Value = "และผู้กู้ได้รับเงินจำนวนดังกล่าวไปเรียบร้อยแล้วตั้งแต่เวลาที่ทำสัญญาฉบับนี้"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.162R), Telerik.Reporting.Drawing.Unit.Cm(7.864R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.499R), Telerik.Reporting.Drawing.Unit.Cm(0.589R))
        Me.TextBox25.Style.Font.Name = "Angsana New"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox25.StyleName = "Caption"
        Me.TextBox25.Value = "ข้อ 2. ผู้กู้ตกลงยินยอมชำระดอกเบี้ยให้กู้ในอัตราร้อยละ "
        '
        'T24
        '
        Me.T24.CanGrow = True
        Me.T24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.662R), Telerik.Reporting.Drawing.Unit.Cm(7.864R))
        Me.T24.Name = "T24"
        Me.T24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T24.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T24.Style.Font.Bold = True
        Me.T24.Style.Font.Name = "Angsana New"
        Me.T24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T24.StyleName = "Caption"
        Me.T24.Value = "T24"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.162R), Telerik.Reporting.Drawing.Unit.Cm(7.867R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.75R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox29.Style.Font.Name = "Angsana New"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox29.StyleName = "Caption"
        Me.TextBox29.Value = "ต่อปี  นับตั้งแต่ที่ทำสัญญาฉบับนี้เป็นต้นไปจนกว่าจะ"
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = True
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.162R), Telerik.Reporting.Drawing.Unit.Cm(8.453R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.499R), Telerik.Reporting.Drawing.Unit.Cm(0.589R))
        Me.TextBox26.Style.Font.Name = "Angsana New"
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox26.StyleName = "Caption"
        Me.TextBox26.Value = "ชำระเสร็จสิ้น"
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.161R), Telerik.Reporting.Drawing.Unit.Cm(9.042R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.498R), Telerik.Reporting.Drawing.Unit.Cm(0.589R))
        Me.TextBox32.Style.Font.Name = "Angsana New"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox32.StyleName = "Caption"
        Me.TextBox32.Value = "ข้อ 3. ผู้กู้ตกลงชำระเงินต้นคืนโดยชำระเงินต้นคืนภายในวันที่ "
        '
        'T25
        '
        Me.T25.CanGrow = True
        Me.T25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.661R), Telerik.Reporting.Drawing.Unit.Cm(9.042R))
        Me.T25.Name = "T25"
        Me.T25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T25.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T25.Style.Font.Bold = True
        Me.T25.Style.Font.Name = "Angsana New"
        Me.T25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T25.StyleName = "Caption"
        Me.T25.Value = "T25"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = True
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.562R), Telerik.Reporting.Drawing.Unit.Cm(9.042R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.35R), Telerik.Reporting.Drawing.Unit.Cm(0.589R))
        Me.TextBox33.Style.Font.Name = "Angsana New"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox33.StyleName = "Caption"
        Me.TextBox33.Value = "และชำระตอกเบี้ยทุกเดือน"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.162R), Telerik.Reporting.Drawing.Unit.Cm(9.631R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.589R))
        Me.TextBox34.Style.Font.Name = "Angsana New"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "ในอัตราเดือนละ "
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.161R), Telerik.Reporting.Drawing.Unit.Cm(9.631R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox35.Style.Font.Name = "Angsana New"
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox35.StyleName = "Caption"
        Me.TextBox35.Value = "บาท"
        '
        'T26
        '
        Me.T26.CanGrow = True
        Me.T26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.062R), Telerik.Reporting.Drawing.Unit.Cm(9.631R))
        Me.T26.Name = "T26"
        Me.T26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T26.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T26.Style.Font.Bold = True
        Me.T26.Style.Font.Name = "Angsana New"
        Me.T26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T26.StyleName = "Caption"
        Me.T26.Value = "T26"
        '
        'T27
        '
        Me.T27.CanGrow = True
        Me.T27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.161R), Telerik.Reporting.Drawing.Unit.Cm(9.642R))
        Me.T27.Name = "T27"
        Me.T27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.25R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T27.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T27.Style.Font.Bold = True
        Me.T27.Style.Font.Name = "Angsana New"
        Me.T27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T27.StyleName = "Caption"
        Me.T27.Value = "T27"
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = True
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.162R), Telerik.Reporting.Drawing.Unit.Cm(10.242R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.497R), Telerik.Reporting.Drawing.Unit.Cm(0.589R))
        Me.TextBox36.Style.Font.Name = "Angsana New"
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox36.StyleName = "Caption"
        Me.TextBox36.Value = "ข้อ 4. ในการกู้ยืมตามสัญญานี้ผู้กู้ได้นำหลักทรัพย์เป็นประกันให้ผู้ให้กู้ยึดถือไว้คือ"
        '
        'T28
        '
        Me.T28.CanGrow = True
        Me.T28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.66R), Telerik.Reporting.Drawing.Unit.Cm(10.242R))
        Me.T28.Name = "T28"
        Me.T28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.252R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T28.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T28.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T28.Style.Font.Bold = True
        Me.T28.Style.Font.Name = "Angsana New"
        Me.T28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T28.StyleName = "Caption"
        Me.T28.Value = "T28"
        '
        'T29
        '
        Me.T29.CanGrow = True
        Me.T29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.161R), Telerik.Reporting.Drawing.Unit.Cm(10.842R))
        Me.T29.Name = "T29"
        Me.T29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.75R), Telerik.Reporting.Drawing.Unit.Cm(0.589R))
        Me.T29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T29.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T29.Style.Font.Bold = True
        Me.T29.Style.Font.Name = "Angsana New"
        Me.T29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T29.StyleName = "Caption"
        Me.T29.Value = "T29"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.164R), Telerik.Reporting.Drawing.Unit.Cm(11.5R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.747R), Telerik.Reporting.Drawing.Unit.Cm(0.589R))
        Me.TextBox38.Style.Font.Name = "Angsana New"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox38.StyleName = "Caption"
        Me.TextBox38.Value = resources.GetString("TextBox38.Value")
        '
        'TextBox39
        '
        Me.TextBox39.CanGrow = True
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.161R), Telerik.Reporting.Drawing.Unit.Cm(12.089R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.75R), Telerik.Reporting.Drawing.Unit.Cm(0.589R))
        Me.TextBox39.Style.Font.Name = "Angsana New"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox39.StyleName = "Caption"
        Me.TextBox39.Value = resources.GetString("TextBox39.Value")
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = True
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.161R), Telerik.Reporting.Drawing.Unit.Cm(12.678R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.75R), Telerik.Reporting.Drawing.Unit.Cm(0.589R))
        Me.TextBox40.Style.Font.Name = "Angsana New"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox40.StyleName = "Caption"
        Me.TextBox40.Value = "          สัญญาฉบับนี้ถูกทำขึ้นเป็นสองฉบับมีข้อความถูกต้องตรงกัน คู่สัญญาทั้งสองฝ่ายยึดถือไว้ฝ่ายละฉบับ และเห็นว่าข้อความในสัญญาถูกต้องตรงกันแล้วจึงลงลายมือชื่อไว้ต่อหน้าพยานเป็นสำคัญ"
        '
        'TextBox57
        '
        Me.TextBox57.CanGrow = True
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.156R), Telerik.Reporting.Drawing.Unit.Cm(16.2R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox57.Style.Font.Name = "Angsana New"
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox57.Style.Visible = True
        Me.TextBox57.StyleName = "Caption"
        Me.TextBox57.Value = "ลงชื่อ"
        '
        'TextBox56
        '
        Me.TextBox56.CanGrow = True
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.161R), Telerik.Reporting.Drawing.Unit.Cm(16.2R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.747R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox56.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox56.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox56.Style.Font.Name = "Angsana New"
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox56.Style.Visible = True
        Me.TextBox56.StyleName = "Caption"
        Me.TextBox56.Value = ""
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = True
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.914R), Telerik.Reporting.Drawing.Unit.Cm(16.2R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.332R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox55.Style.Font.Name = "Angsana New"
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox55.Style.Visible = True
        Me.TextBox55.StyleName = "Caption"
        Me.TextBox55.Value = "พยาน"
        '
        'T32
        '
        Me.T32.CanGrow = True
        Me.T32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.161R), Telerik.Reporting.Drawing.Unit.Cm(16.809R))
        Me.T32.Name = "T32"
        Me.T32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.752R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T32.Style.Font.Name = "Angsana New"
        Me.T32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T32.Style.Visible = True
        Me.T32.StyleName = "Caption"
        Me.T32.Value = "T32"
        '
        'TextBox53
        '
        Me.TextBox53.CanGrow = True
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.162R), Telerik.Reporting.Drawing.Unit.Cm(13.9R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox53.Style.Font.Name = "Angsana New"
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox53.Style.Visible = True
        Me.TextBox53.StyleName = "Caption"
        Me.TextBox53.Value = "ลงชื่อ"
        '
        'TextBox52
        '
        Me.TextBox52.CanGrow = True
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.167R), Telerik.Reporting.Drawing.Unit.Cm(13.9R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.752R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox52.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox52.Style.Font.Name = "Angsana New"
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox52.Style.Visible = True
        Me.TextBox52.StyleName = "Caption"
        Me.TextBox52.Value = ""
        '
        'TextBox51
        '
        Me.TextBox51.CanGrow = True
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.919R), Telerik.Reporting.Drawing.Unit.Cm(13.9R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.332R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox51.Style.Font.Name = "Angsana New"
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox51.Style.Visible = True
        Me.TextBox51.StyleName = "Caption"
        Me.TextBox51.Value = "ผู้ให้กู้"
        '
        'T31
        '
        Me.T31.CanGrow = True
        Me.T31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.167R), Telerik.Reporting.Drawing.Unit.Cm(14.509R))
        Me.T31.Name = "T31"
        Me.T31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.752R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T31.Style.Font.Name = "Angsana New"
        Me.T31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T31.Style.Visible = True
        Me.T31.StyleName = "Caption"
        Me.T31.Value = "T31"
        '
        'TextBox49
        '
        Me.TextBox49.CanGrow = True
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.156R), Telerik.Reporting.Drawing.Unit.Cm(15.117R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox49.Style.Font.Name = "Angsana New"
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox49.Style.Visible = True
        Me.TextBox49.StyleName = "Caption"
        Me.TextBox49.Value = "โทร"
        '
        'T30_2
        '
        Me.T30_2.CanGrow = True
        Me.T30_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.161R), Telerik.Reporting.Drawing.Unit.Cm(15.117R))
        Me.T30_2.Name = "T30_2"
        Me.T30_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.752R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T30_2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T30_2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T30_2.Style.Font.Name = "Angsana New"
        Me.T30_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T30_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T30_2.Style.Visible = True
        Me.T30_2.StyleName = "Caption"
        Me.T30_2.Value = "T30_2"
        '
        'T30
        '
        Me.T30.CanGrow = True
        Me.T30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.161R), Telerik.Reporting.Drawing.Unit.Cm(14.509R))
        Me.T30.Name = "T30"
        Me.T30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.752R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T30.Style.Font.Name = "Angsana New"
        Me.T30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T30.Style.Visible = True
        Me.T30.StyleName = "Caption"
        Me.T30.Value = "T30"
        '
        'TextBox47
        '
        Me.TextBox47.CanGrow = True
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.914R), Telerik.Reporting.Drawing.Unit.Cm(13.9R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.305R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox47.Style.Font.Name = "Angsana New"
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox47.Style.Visible = True
        Me.TextBox47.StyleName = "Caption"
        Me.TextBox47.Value = "ผู้กู้"
        '
        'TextBox46
        '
        Me.TextBox46.CanGrow = True
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.161R), Telerik.Reporting.Drawing.Unit.Cm(13.9R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.752R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox46.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox46.Style.Font.Name = "Angsana New"
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox46.Style.Visible = True
        Me.TextBox46.StyleName = "Caption"
        Me.TextBox46.Value = ""
        '
        'TextBox45
        '
        Me.TextBox45.CanGrow = True
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.156R), Telerik.Reporting.Drawing.Unit.Cm(13.9R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox45.Style.Font.Name = "Angsana New"
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox45.Style.Visible = True
        Me.TextBox45.StyleName = "Caption"
        Me.TextBox45.Value = "ลงชื่อ"
        '
        'T33
        '
        Me.T33.CanGrow = True
        Me.T33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.167R), Telerik.Reporting.Drawing.Unit.Cm(16.809R))
        Me.T33.Name = "T33"
        Me.T33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.752R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T33.Style.Font.Name = "Angsana New"
        Me.T33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T33.Style.Visible = True
        Me.T33.StyleName = "Caption"
        Me.T33.Value = "T33"
        '
        'TextBox43
        '
        Me.TextBox43.CanGrow = True
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.918R), Telerik.Reporting.Drawing.Unit.Cm(16.2R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.332R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox43.Style.Font.Name = "Angsana New"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox43.Style.Visible = True
        Me.TextBox43.StyleName = "Caption"
        Me.TextBox43.Value = "พยาน"
        '
        'TextBox42
        '
        Me.TextBox42.CanGrow = True
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.167R), Telerik.Reporting.Drawing.Unit.Cm(16.2R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.747R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox42.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox42.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox42.Style.Font.Name = "Angsana New"
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox42.Style.Visible = True
        Me.TextBox42.StyleName = "Caption"
        Me.TextBox42.Value = ""
        '
        'TextBox41
        '
        Me.TextBox41.CanGrow = True
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.161R), Telerik.Reporting.Drawing.Unit.Cm(16.2R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox41.Style.Font.Name = "Angsana New"
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox41.Style.Visible = True
        Me.TextBox41.StyleName = "Caption"
        Me.TextBox41.Value = "ลงชื่อ"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.reportFooter.Name = "reportFooter"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.606R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.p_IDDataTextBox, Me.TextBox63, Me.Txt_Price, Me.TextBox62, Me.TextBox61, Me.TextBox60, Me.TextBox59})
        Me.detail.Name = "detail"
        '
        'p_IDDataTextBox
        '
        Me.p_IDDataTextBox.CanGrow = True
        Me.p_IDDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.p_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.p_IDDataTextBox.Name = "p_IDDataTextBox"
        Me.p_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.606R))
        Me.p_IDDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDDataTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDDataTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDDataTextBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDDataTextBox.Style.Color = System.Drawing.Color.Black
        Me.p_IDDataTextBox.Style.Font.Name = "Tahoma"
        Me.p_IDDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.p_IDDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.p_IDDataTextBox.StyleName = "Data"
        Me.p_IDDataTextBox.Value = "= Fields.GFS_Cycle"
        '
        'TextBox63
        '
        Me.TextBox63.CanGrow = True
        Me.TextBox63.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox63.Format = "{0:N2}"
        Me.TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7R), Telerik.Reporting.Drawing.Unit.Cm(0.606R))
        Me.TextBox63.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox63.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox63.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox63.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox63.Style.Color = System.Drawing.Color.Black
        Me.TextBox63.Style.Font.Name = "Tahoma"
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.StyleName = "Data"
        Me.TextBox63.Value = "= Fields.GFS_PriceS"
        '
        'Txt_Price
        '
        Me.Txt_Price.CanGrow = True
        Me.Txt_Price.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price.Format = "{0:N2}"
        Me.Txt_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.919R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Price.Name = "Txt_Price"
        Me.Txt_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.181R), Telerik.Reporting.Drawing.Unit.Cm(0.606R))
        Me.Txt_Price.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Txt_Price.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Price.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_Price.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_Price.Style.Color = System.Drawing.Color.Black
        Me.Txt_Price.Style.Font.Name = "Tahoma"
        Me.Txt_Price.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price.StyleName = "Data"
        Me.Txt_Price.Value = "= Fields.GFS_PriceCycle"
        '
        'TextBox62
        '
        Me.TextBox62.CanGrow = True
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(0.606R))
        Me.TextBox62.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox62.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox62.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox62.Style.Color = System.Drawing.Color.Black
        Me.TextBox62.Style.Font.Name = "Tahoma"
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox62.StyleName = "Data"
        Me.TextBox62.Value = "= ""  ""+Fields.GFS_CycleDateTH"
        '
        'TextBox61
        '
        Me.TextBox61.CanGrow = True
        Me.TextBox61.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox61.Format = "{0:N2}"
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.598R), Telerik.Reporting.Drawing.Unit.Cm(0.606R))
        Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox61.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox61.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox61.Style.Color = System.Drawing.Color.Black
        Me.TextBox61.Style.Font.Name = "Tahoma"
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.StyleName = "Data"
        Me.TextBox61.Value = "= Fields.GFS_PriceS_Net"
        '
        'TextBox60
        '
        Me.TextBox60.CanGrow = True
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.699R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.191R), Telerik.Reporting.Drawing.Unit.Cm(0.606R))
        Me.TextBox60.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox60.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox60.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox60.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox60.Style.Color = System.Drawing.Color.Black
        Me.TextBox60.Style.Font.Name = "Tahoma"
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.StyleName = "Data"
        Me.TextBox60.Value = "= Fields.GFS_Status"
        '
        'TextBox59
        '
        Me.TextBox59.CanGrow = True
        Me.TextBox59.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox59.Format = "{0:N2}"
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.413R), Telerik.Reporting.Drawing.Unit.Cm(0.606R))
        Me.TextBox59.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox59.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox59.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox59.Style.Color = System.Drawing.Color.Black
        Me.TextBox59.Style.Font.Name = "Tahoma"
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.StyleName = "Data"
        Me.TextBox59.Value = "= Fields.GFS_Dok"
        '
        'Print_Preview_Gu_M
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Print_Preview_Gu_M"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
