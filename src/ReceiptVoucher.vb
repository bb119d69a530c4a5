''' <summary>
''' Report sized for A5 landscape. 210 mm page width minus 20 mm left and 20 mm right margins leaves
''' 170 mm, which matches the 17 cm report Width. Wider items would spill onto extra pages.
''' </summary>
Public Class ReceiptVoucher
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Builds the whole layout and binds SqlDataSource1 as the report's DataSource, so any runtime
    ''' change to items or query settings must be made after this call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReceiptVoucher))
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.Lbl_ReceivedFrom = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.CheckBox1_Cash = New Telerik.Reporting.CheckBox()
        Me.CheckBox2_Oln = New Telerik.Reporting.CheckBox()
        Me.CheckBox3_CheckBank = New Telerik.Reporting.CheckBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.Txt_TitleTH = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.companyLogoPictureBox = New Telerik.Reporting.PictureBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.Txt_TitleEN = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.totalPanel = New Telerik.Reporting.Panel()
        Me.totalLabelTextBox = New Telerik.Reporting.TextBox()
        Me.totalTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.Txt_Total_TH = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Txt_RCV_M = New Telerik.Reporting.TextBox()
        Me.Lbl_RCV_Pay_Monney = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.Txt_EM_Cus_Name = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.itemNrTextBox = New Telerik.Reporting.TextBox()
        Me.itemDescriptionTextBox = New Telerik.Reporting.TextBox()
        Me.lineTotalTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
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
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Panel1.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Style.BorderColor.Bottom = System.Drawing.Color.Black
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderColor.Left = System.Drawing.Color.Black
        Me.Panel1.Style.BorderColor.Right = System.Drawing.Color.Black
        Me.Panel1.Style.BorderColor.Top = System.Drawing.Color.Black
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Panel1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Panel1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Panel1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Panel1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBox35
        '
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.001R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.199R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox35.Style.Color = System.Drawing.Color.Black
        Me.TextBox35.Style.Font.Bold = True
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "ลำดับ"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.079R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox36.Style.Color = System.Drawing.Color.Black
        Me.TextBox36.Style.Font.Bold = True
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox36.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "เลขที่บิล"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox37.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox37.Style.Color = System.Drawing.Color.Black
        Me.TextBox37.Style.Font.Bold = True
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox37.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "รวมจำนวนเงิน"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.279R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.52R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox38.Style.Color = System.Drawing.Color.Black
        Me.TextBox38.Style.Font.Bold = True
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox38.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "รายการ"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseAccount"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox42, Me.TextBox41, Me.TextBox39, Me.TextBox1})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox42
        '
        Me.TextBox42.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.161R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.StyleName = "PageInfo"
        Me.TextBox42.Value = "=PageNumber"
        '
        'TextBox41
        '
        Me.TextBox41.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.373R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.788R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox41.StyleName = "PageInfo"
        Me.TextBox41.Value = "หน้า"
        '
        'TextBox39
        '
        Me.TextBox39.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.035R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.806R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.StyleName = "PageInfo"
        Me.TextBox39.Value = "=PageCount"
        '
        'TextBox1
        '
        Me.TextBox1.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.761R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.273R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.StyleName = "PageInfo"
        Me.TextBox1.Value = "/"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.714R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(6.2R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Lbl_ReceivedFrom, Me.TextBox9, Me.TextBox15, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.CheckBox1_Cash, Me.CheckBox2_Oln, Me.CheckBox3_CheckBank, Me.TextBox45, Me.TextBox44, Me.TextBox8, Me.Txt_TitleTH, Me.TextBox33, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.companyLogoPictureBox, Me.TextBox11, Me.TextBox34, Me.TextBox7, Me.Txt_TitleEN})
        Me.reportHeader.Name = "reportHeader"
        '
        'Lbl_ReceivedFrom
        '
        Me.Lbl_ReceivedFrom.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.201R), Telerik.Reporting.Drawing.Unit.Cm(4.0R))
        Me.Lbl_ReceivedFrom.Name = "Lbl_ReceivedFrom"
        Me.Lbl_ReceivedFrom.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.558R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.Lbl_ReceivedFrom.Style.Font.Name = "Arial"
        Me.Lbl_ReceivedFrom.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.Lbl_ReceivedFrom.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_ReceivedFrom.Value = "รับจาก"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.759R), Telerik.Reporting.Drawing.Unit.Cm(4.0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.241R), Telerik.Reporting.Drawing.Unit.Cm(0.599R))
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox9.Style.Font.Name = "Arial"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Fields.Cus_Name_Last"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.201R), Telerik.Reporting.Drawing.Unit.Cm(4.799R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(1.157R))
        Me.TextBox15.Style.Font.Name = "Arial"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox15.Value = "ชำระโดย"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.159R), Telerik.Reporting.Drawing.Unit.Cm(4.776R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.523R))
        Me.TextBox17.Style.Font.Name = "Arial"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "ชื่อบัญชี"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.079R), Telerik.Reporting.Drawing.Unit.Cm(4.776R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.523R))
        Me.TextBox18.Style.Font.Name = "Arial"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "เลขบัญชี"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.159R), Telerik.Reporting.Drawing.Unit.Cm(5.433R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.523R))
        Me.TextBox19.Style.Font.Name = "Arial"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "ธนาคาร"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.079R), Telerik.Reporting.Drawing.Unit.Cm(5.433R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.523R))
        Me.TextBox20.Style.Font.Name = "Arial"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "วันที่"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.559R), Telerik.Reporting.Drawing.Unit.Cm(4.776R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.52R), Telerik.Reporting.Drawing.Unit.Cm(0.523R))
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox21.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox21.Style.Font.Name = "Arial"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "= Fields.M_BookName"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.559R), Telerik.Reporting.Drawing.Unit.Cm(5.433R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.52R), Telerik.Reporting.Drawing.Unit.Cm(0.523R))
        Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox22.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox22.Style.Font.Name = "Arial"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "= Fields.M_BankName"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.579R), Telerik.Reporting.Drawing.Unit.Cm(4.776R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.421R), Telerik.Reporting.Drawing.Unit.Cm(0.523R))
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox23.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox23.Style.Font.Name = "Arial"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "= Fields.M_BookNumber"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.579R), Telerik.Reporting.Drawing.Unit.Cm(5.433R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.421R), Telerik.Reporting.Drawing.Unit.Cm(0.523R))
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox24.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox24.Style.Font.Name = "Arial"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "= Fields.Date_MOlnTH"
        '
        'CheckBox1_Cash
        '
        Me.CheckBox1_Cash.FalseValue = "= False"
        Me.CheckBox1_Cash.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.601R), Telerik.Reporting.Drawing.Unit.Cm(4.799R))
        Me.CheckBox1_Cash.Name = "CheckBox1_Cash"
        Me.CheckBox1_Cash.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.CheckBox1_Cash.Style.Font.Bold = False
        Me.CheckBox1_Cash.Style.Font.Name = "Arial"
        Me.CheckBox1_Cash.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.CheckBox1_Cash.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.CheckBox1_Cash.Text = " เงินสด"
        Me.CheckBox1_Cash.TrueValue = "= True"
        Me.CheckBox1_Cash.Value = ""
        '
        'CheckBox2_Oln
        '
        Me.CheckBox2_Oln.FalseValue = "= False"
        Me.CheckBox2_Oln.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.301R), Telerik.Reporting.Drawing.Unit.Cm(4.799R))
        Me.CheckBox2_Oln.Name = "CheckBox2_Oln"
        Me.CheckBox2_Oln.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.CheckBox2_Oln.Style.Font.Bold = False
        Me.CheckBox2_Oln.Style.Font.Name = "Arial"
        Me.CheckBox2_Oln.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.CheckBox2_Oln.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.CheckBox2_Oln.Text = " เงินโอน"
        Me.CheckBox2_Oln.TrueValue = "= True"
        Me.CheckBox2_Oln.Value = ""
        '
        'CheckBox3_CheckBank
        '
        Me.CheckBox3_CheckBank.FalseValue = "= False"
        Me.CheckBox3_CheckBank.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.601R), Telerik.Reporting.Drawing.Unit.Cm(5.433R))
        Me.CheckBox3_CheckBank.Name = "CheckBox3_CheckBank"
        Me.CheckBox3_CheckBank.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.558R), Telerik.Reporting.Drawing.Unit.Cm(0.523R))
        Me.CheckBox3_CheckBank.Style.Font.Bold = False
        Me.CheckBox3_CheckBank.Style.Font.Name = "Arial"
        Me.CheckBox3_CheckBank.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.CheckBox3_CheckBank.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.CheckBox3_CheckBank.Text = " เครดิต/ค้างชำระ"
        Me.CheckBox3_CheckBank.TrueValue = "= True"
        Me.CheckBox3_CheckBank.Value = ""
        '
        'TextBox45
        '
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.201R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.558R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox45.Style.Font.Name = "Arial"
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "สมุดบัญชี"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.759R), Telerik.Reporting.Drawing.Unit.Cm(3.4R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.241R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox44.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox44.Style.Font.Name = "Arial"
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "= Fields.Book_Acc"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(2.612R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.7R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox8.Style.Font.Name = "Arial"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= Fields.Shop_Tax_ID"
        '
        'Txt_TitleTH
        '
        Me.Txt_TitleTH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_TitleTH.Name = "Txt_TitleTH"
        Me.Txt_TitleTH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.067R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.Txt_TitleTH.Style.Font.Bold = True
        Me.Txt_TitleTH.Style.Font.Name = "Arial"
        Me.Txt_TitleTH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_TitleTH.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_TitleTH.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_TitleTH.Value = "ใบสำคัญรับ"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(1.412R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.7R), Telerik.Reporting.Drawing.Unit.Cm(0.461R))
        Me.TextBox33.Style.Font.Bold = True
        Me.TextBox33.Style.Font.Name = "Arial"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "= Fields.Shop_Name"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.201R), Telerik.Reporting.Drawing.Unit.Cm(1.873R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.104R), Telerik.Reporting.Drawing.Unit.Cm(0.539R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Name = "Arial"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "วันที่ "
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.4R), Telerik.Reporting.Drawing.Unit.Cm(1.412R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.401R), Telerik.Reporting.Drawing.Unit.Cm(0.461R))
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Name = "Arial"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "= Fields.Number_Print"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.4R), Telerik.Reporting.Drawing.Unit.Cm(1.873R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.401R), Telerik.Reporting.Drawing.Unit.Cm(0.539R))
        Me.TextBox14.Style.Font.Name = "Arial"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "= Fields.FT_DateTH"
        '
        'companyLogoPictureBox
        '
        Me.companyLogoPictureBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.061R), Telerik.Reporting.Drawing.Unit.Cm(1.312R))
        Me.companyLogoPictureBox.MimeType = ""
        Me.companyLogoPictureBox.Name = "companyLogoPictureBox"
        Me.companyLogoPictureBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.398R), Telerik.Reporting.Drawing.Unit.Cm(1.861R))
        Me.companyLogoPictureBox.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.companyLogoPictureBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.companyLogoPictureBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.companyLogoPictureBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.companyLogoPictureBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.companyLogoPictureBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.companyLogoPictureBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.companyLogoPictureBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.companyLogoPictureBox.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.companyLogoPictureBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.companyLogoPictureBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.companyLogoPictureBox.Value = "= Fields.Shop_Pic"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.201R), Telerik.Reporting.Drawing.Unit.Cm(1.412R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.104R), Telerik.Reporting.Drawing.Unit.Cm(0.461R))
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.Font.Name = "Arial"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "เลขที่ "
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(1.873R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.7R), Telerik.Reporting.Drawing.Unit.Cm(0.339R))
        Me.TextBox34.Style.Font.Name = "Arial"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "= Fields.Shop_Address+"" ""+ Fields.Shop_Address2"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(2.212R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.7R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox7.Style.Font.Name = "Arial"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "= Fields.Shop_Phone"
        '
        'Txt_TitleEN
        '
        Me.Txt_TitleEN.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.4R), Telerik.Reporting.Drawing.Unit.Cm(0.711R))
        Me.Txt_TitleEN.Name = "Txt_TitleEN"
        Me.Txt_TitleEN.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.067R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_TitleEN.Style.Font.Bold = True
        Me.Txt_TitleEN.Style.Font.Name = "Arial"
        Me.Txt_TitleEN.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.Txt_TitleEN.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_TitleEN.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_TitleEN.Value = "RECIEPT VOUCHER"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(3.968R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.totalPanel, Me.TextBox26, Me.TextBox5, Me.TextBox10, Me.TextBox16, Me.TextBox25, Me.TextBox3, Me.Txt_RCV_M, Me.Lbl_RCV_Pay_Monney, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.Txt_EM_Cus_Name, Me.TextBox6})
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.reportFooter.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.reportFooter.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'totalPanel
        '
        Me.totalPanel.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.totalLabelTextBox, Me.totalTextBox, Me.TextBox4, Me.Txt_Total_TH})
        Me.totalPanel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.168R))
        Me.totalPanel.Name = "totalPanel"
        Me.totalPanel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.totalPanel.Style.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.totalPanel.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.totalPanel.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.totalPanel.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.totalPanel.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.totalPanel.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'totalLabelTextBox
        '
        Me.totalLabelTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.totalLabelTextBox.Name = "totalLabelTextBox"
        Me.totalLabelTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.999R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.totalLabelTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.totalLabelTextBox.Style.Font.Bold = True
        Me.totalLabelTextBox.Style.Font.Name = "AngsanaUPC"
        Me.totalLabelTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.totalLabelTextBox.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.totalLabelTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.totalLabelTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.totalLabelTextBox.Value = "รวมจำนวนเงินสุทธิ"
        '
        'totalTextBox
        '
        Me.totalTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.totalTextBox.Format = "{0:#,##0.00}"
        Me.totalTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.totalTextBox.Name = "totalTextBox"
        Me.totalTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.totalTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.totalTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.totalTextBox.Style.Font.Bold = True
        Me.totalTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.totalTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.totalTextBox.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.totalTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.totalTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.totalTextBox.Value = "= SUM(Fields.Total_Money)"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox4.Style.Font.Name = "Arial"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "รวมเป็นเงิน"
        '
        'Txt_Total_TH
        '
        Me.Txt_Total_TH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Total_TH.Name = "Txt_Total_TH"
        Me.Txt_Total_TH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Txt_Total_TH.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Txt_Total_TH.Style.Font.Bold = False
        Me.Txt_Total_TH.Style.Font.Name = "Arial"
        Me.Txt_Total_TH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.Txt_Total_TH.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.Txt_Total_TH.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Total_TH.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Total_TH.Value = "รวมจำนวนเงิน"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.598R), Telerik.Reporting.Drawing.Unit.Cm(1.801R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox26.Style.Font.Name = "Arial"
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "ผู้อนุมัติ"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(1.801R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox5.Style.Font.Name = "Arial"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = ""
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2.801R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox10.Style.Font.Name = "Arial"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = ""
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.198R), Telerik.Reporting.Drawing.Unit.Cm(2.801R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.802R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox16.Style.Font.Name = "Arial"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "ผู้ตรวจสอบ"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.998R), Telerik.Reporting.Drawing.Unit.Cm(1.801R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox25.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox25.Style.Font.Name = "Arial"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.498R), Telerik.Reporting.Drawing.Unit.Cm(1.801R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.502R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Style.Font.Name = "Arial"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "ผู้จัดทำ"
        '
        'Txt_RCV_M
        '
        Me.Txt_RCV_M.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.998R), Telerik.Reporting.Drawing.Unit.Cm(2.801R))
        Me.Txt_RCV_M.Name = "Txt_RCV_M"
        Me.Txt_RCV_M.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_RCV_M.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_RCV_M.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_RCV_M.Style.Font.Name = "Arial"
        Me.Txt_RCV_M.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.Txt_RCV_M.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_RCV_M.Value = ""
        '
        'Lbl_RCV_Pay_Monney
        '
        Me.Lbl_RCV_Pay_Monney.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.52R), Telerik.Reporting.Drawing.Unit.Cm(2.801R))
        Me.Lbl_RCV_Pay_Monney.Name = "Lbl_RCV_Pay_Monney"
        Me.Lbl_RCV_Pay_Monney.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.478R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_RCV_Pay_Monney.Style.Font.Name = "Arial"
        Me.Lbl_RCV_Pay_Monney.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.Lbl_RCV_Pay_Monney.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_RCV_Pay_Monney.Value = "ผู้รับเงิน"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2.301R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.399R))
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox29.Style.Font.Name = "Arial"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "= ""( ""+Fields.Username+"" )"""
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.998R), Telerik.Reporting.Drawing.Unit.Cm(2.301R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.399R))
        Me.TextBox30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox30.Style.Font.Name = "Arial"
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "= ""( ""+Fields.Approve+"" )"""
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(3.301R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0.407R))
        Me.TextBox31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox31.Style.Font.Name = "Arial"
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "= ""( ""+Fields.EM_Pay+"" )"""
        '
        'Txt_EM_Cus_Name
        '
        Me.Txt_EM_Cus_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.52R), Telerik.Reporting.Drawing.Unit.Cm(3.301R))
        Me.Txt_EM_Cus_Name.Name = "Txt_EM_Cus_Name"
        Me.Txt_EM_Cus_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.281R), Telerik.Reporting.Drawing.Unit.Cm(0.407R))
        Me.Txt_EM_Cus_Name.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_EM_Cus_Name.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_EM_Cus_Name.Style.Font.Name = "Arial"
        Me.Txt_EM_Cus_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_EM_Cus_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_EM_Cus_Name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_EM_Cus_Name.Value = "= ""( ""+Fields.EM_RCV+"" )"""
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.198R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.599R), Telerik.Reporting.Drawing.Unit.Cm(0.501R))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Name = "Arial"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.Remark_Bil"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.itemNrTextBox, Me.itemDescriptionTextBox, Me.lineTotalTextBox, Me.TextBox2})
        Me.detail.Name = "detail"
        '
        'itemNrTextBox
        '
        Me.itemNrTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.itemNrTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.itemNrTextBox.Name = "itemNrTextBox"
        Me.itemNrTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.201R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.itemNrTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.itemNrTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.itemNrTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.itemNrTextBox.Style.Font.Name = "Arial"
        Me.itemNrTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.itemNrTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.itemNrTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.itemNrTextBox.Value = "=RowNumber()"
        '
        'itemDescriptionTextBox
        '
        Me.itemDescriptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.28R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.itemDescriptionTextBox.Name = "itemDescriptionTextBox"
        Me.itemDescriptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.519R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.itemDescriptionTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.itemDescriptionTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.itemDescriptionTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.itemDescriptionTextBox.Style.Font.Name = "Arial"
        Me.itemDescriptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.itemDescriptionTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.itemDescriptionTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.itemDescriptionTextBox.Value = "= Fields.Detail"
        '
        'lineTotalTextBox
        '
        Me.lineTotalTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.lineTotalTextBox.Format = "{0:#,##0.00}"
        Me.lineTotalTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.lineTotalTextBox.Name = "lineTotalTextBox"
        Me.lineTotalTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.lineTotalTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lineTotalTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lineTotalTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lineTotalTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.lineTotalTextBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.lineTotalTextBox.Style.Font.Name = "Arial"
        Me.lineTotalTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.lineTotalTextBox.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.lineTotalTextBox.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.2R)
        Me.lineTotalTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.lineTotalTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lineTotalTextBox.Value = "= Fields.Total_Money"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.201R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.079R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox2.Style.Font.Name = "Arial"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.Bill_NO"
        '
        'ReceiptVoucher
        '
        Me.DataSource = Me.SqlDataSource1
        group1.GroupFooter = Me.labelsGroupFooterSection
        group1.GroupHeader = Me.labelsGroupHeaderSection
        group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "ReceiptVoucher"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(20R), Telerik.Reporting.Drawing.Unit.Mm(20R), Telerik.Reporting.Drawing.Unit.Mm(2R), Telerik.Reporting.Drawing.Unit.Mm(2R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A5
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        styleRule2.Style.Color = System.Drawing.Color.Black
        styleRule2.Style.Font.Bold = True
        styleRule2.Style.Font.Name = "Tahoma"
        styleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption"), New Telerik.Reporting.Drawing.StyleSelector("SubTotalCaption"), New Telerik.Reporting.Drawing.StyleSelector("GrandTotalCaption")})
        styleRule3.Style.Color = System.Drawing.Color.Black
        styleRule3.Style.Font.Name = "Tahoma"
        styleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        styleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data"), New Telerik.Reporting.Drawing.StyleSelector("TotalData")})
        styleRule4.Style.Font.Name = "Tahoma"
        styleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        styleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule5.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        styleRule5.Style.Font.Name = "Tahoma"
        styleRule5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        styleRule5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1, styleRule2, styleRule3, styleRule4, styleRule5})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(17R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The query text comes from the resource key SqlDataSource1.SelectCommand, and the connection
    ''' is looked up by setting name. Every Fields.* expression depends on the column names that
    ''' query returns.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' Printed on every page. Its column edges (0, 1.2, 4.279, 13.8 cm) must stay aligned with the
    ''' detail row's (0, 1.201, 4.28, 13.8 cm).
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Hidden and only 0.132 cm tall, so it only closes the group that repeats the column header
    ''' band.
    ''' </summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Shows a label, the page number, a slash and the page count in four boxes laid end to end:
    ''' 14.373 + 0.788 = 15.161, + 0.6 = 15.761, + 0.273 = 16.034 cm.
    ''' </summary>
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' 6.2 cm tall, holding the title, shop details, document number and date, and the payer and
    ''' payment block above the first detail row.
    ''' </summary>
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Lbl_ReceivedFrom As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Starts where its label ends (0.201 + 1.558 = 1.759 cm) and runs 15.241 cm to the 17 cm
    ''' report edge.
    ''' </summary>
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The bank block uses two rows at 4.776 and 5.433 cm, each pairing a centered caption with a
    ''' dotted-underlined field value.
    ''' </summary>
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents CheckBox1_Cash As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox2_Oln As Telerik.Reporting.CheckBox
    Friend WithEvents CheckBox3_CheckBank As Telerik.Reporting.CheckBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The shop text column starts at 2.5 cm, just right of the logo, which ends at 0.061 + 2.398 =
    ''' 2.459 cm.
    ''' </summary>
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_TitleTH As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The right-aligned number and date column starts at 13.4 cm, after its captions end at 12.201
    ''' + 1.104 = 13.305 cm.
    ''' </summary>
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Stretch fills 2.398 by 1.861 cm regardless of the image's aspect ratio.
    ''' </summary>
    Friend WithEvents companyLogoPictureBox As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Joins Shop_Address and Shop_Address2 with one space into a single 0.339 cm line.
    ''' </summary>
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_TitleEN As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Spans the full 17 cm: wording box 2 to 10.8 cm, label 10.8 to 13.799 cm, amount 13.8 to 17
    ''' cm, matching the detail amount column.
    ''' </summary>
    Friend WithEvents totalPanel As Telerik.Reporting.Panel
    Friend WithEvents totalLabelTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sits in the report footer, so it sums Total_Money over all detail rows. It uses the same
    ''' "en" format as the line amounts, so 1234.5 prints as 1,234.50.
    ''' </summary>
    Friend WithEvents totalTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_TH As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' These empty dotted-underlined boxes give space for signatures above the name lines.
    ''' </summary>
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_RCV_M As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_RCV_Pay_Monney As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each name box wraps its field as "( " + name + " )" and underlines it solidly.
    ''' </summary>
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_EM_Cus_Name As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' RowNumber() numbers detail rows 1, 2, 3 in print order.
    ''' </summary>
    Friend WithEvents itemNrTextBox As Telerik.Reporting.TextBox
    Friend WithEvents itemDescriptionTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Its format and culture match totalTextBox, so each line amount and the sum print alike.
    ''' </summary>
    Friend WithEvents lineTotalTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Fills the 1.201 to 4.28 cm column between the row number and the description.
    ''' </summary>
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
End Class
