''' <summary>
''' A4 portrait report with 5 mm margins, so the printable width is 210 − 2 × 5 = 200 mm. That
''' matches Width of 20 cm, and every item's right edge must stay at or under 20 cm (for
''' example, T4 spans 5.1 + 14.6 = 19.7 cm).
''' </summary>
Public Class Print_Preview_Guarantee
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' InitializeComponent builds every section and text box at fixed centimetre positions, and it
    ''' is the only place the T boxes get their placeholder Values, so any real text must be
    ''' assigned after New returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_Preview_Guarantee))
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.T4 = New Telerik.Reporting.TextBox()
        Me.T1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.T2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.T3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.T8 = New Telerik.Reporting.TextBox()
        Me.T5 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.T6 = New Telerik.Reporting.TextBox()
        Me.T7 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.T9 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.T10 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.T11 = New Telerik.Reporting.TextBox()
        Me.T12 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.T14 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.T15 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.T13 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.T16 = New Telerik.Reporting.TextBox()
        Me.T16_Phone = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.T17 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.T18 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.Font.Name = "Angsana New"
        Me.labelsGroupFooterSection.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.labelsGroupFooterSection.Style.Visible = False
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.Font.Name = "Angsana New"
        Me.labelsGroupHeaderSection.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.1R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox})
        Me.pageHeader.Name = "pageHeader"
        Me.pageHeader.Style.Font.Name = "Angsana New"
        Me.pageHeader.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.titleTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.titleTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.titleTextBox.Style.Font.Name = "Angsana New"
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(22.0R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "สัญญาค้ำประกัน"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.106R)
        Me.pageFooter.Name = "pageFooter"
        Me.pageFooter.Style.Font.Name = "Angsana New"
        Me.pageFooter.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(17.1R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.T4, Me.T1, Me.TextBox2, Me.TextBox1, Me.T2, Me.TextBox3, Me.T3, Me.TextBox4, Me.T8, Me.T5, Me.TextBox7, Me.T6, Me.T7, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.T9, Me.TextBox14, Me.T10, Me.TextBox16, Me.TextBox17, Me.T11, Me.T12, Me.TextBox20, Me.T14, Me.TextBox22, Me.T15, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.T13, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox34, Me.TextBox35, Me.T16, Me.T16_Phone, Me.TextBox38, Me.T17, Me.TextBox33, Me.TextBox39, Me.TextBox40, Me.T18, Me.TextBox42, Me.TextBox43, Me.TextBox44})
        Me.reportHeader.Name = "reportHeader"
        Me.reportHeader.Style.Font.Name = "Angsana New"
        Me.reportHeader.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        '
        'T4
        '
        Me.T4.CanGrow = True
        Me.T4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.1R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.T4.Name = "T4"
        Me.T4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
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
        Me.T1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.1R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.T1.Name = "T1"
        Me.T1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T1.Style.Font.Bold = True
        Me.T1.Style.Font.Name = "Angsana New"
        Me.T1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T1.StyleName = "Caption"
        Me.T1.Value = "T1"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.7R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox2.Style.Font.Name = "Angsana New"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.StyleName = "Caption"
        Me.TextBox2.Value = "เลขที่"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.9R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.Font.Name = "Angsana New"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "ทำที่บ้านเลขที่ "
        '
        'T2
        '
        Me.T2.CanGrow = True
        Me.T2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.7R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.T2.Name = "T2"
        Me.T2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.T2.Style.Font.Name = "Angsana New"
        Me.T2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T2.StyleName = "Caption"
        Me.T2.Value = "T2"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.7R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.TextBox3.Style.Font.Name = "Angsana New"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "วันที่"
        '
        'T3
        '
        Me.T3.CanGrow = True
        Me.T3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.1R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.T3.Name = "T3"
        Me.T3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.T3.Style.Font.Bold = True
        Me.T3.Style.Font.Name = "Angsana New"
        Me.T3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T3.StyleName = "Caption"
        Me.T3.Value = "T3"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox4.Style.Font.Name = "Angsana New"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.Visible = True
        Me.TextBox4.StyleName = "Caption"
        Me.TextBox4.Value = "สัญญานี้ทำขึ้นระหว่าง "
        '
        'T8
        '
        Me.T8.CanGrow = True
        Me.T8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.T8.Name = "T8"
        Me.T8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.1R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.T8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.T8.Style.Font.Bold = True
        Me.T8.Style.Font.Name = "Angsana New"
        Me.T8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T8.Style.Visible = True
        Me.T8.StyleName = "Caption"
        Me.T8.Value = "T8"
        '
        'T5
        '
        Me.T5.CanGrow = True
        Me.T5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.011R), Telerik.Reporting.Drawing.Unit.Cm(2.7R))
        Me.T5.Name = "T5"
        Me.T5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.7R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.T5.Style.Font.Name = "Angsana New"
        Me.T5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T5.StyleName = "Caption"
        Me.T5.Value = "T5"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(3.3R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.1R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.TextBox7.Style.Font.Name = "Angsana New"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.StyleName = "Caption"
        Me.TextBox7.Value = "ซึ่งต่อไปในสัญญานี้เรียกว่า ""ผู้ค้ำประกัน""ฝ่ายหนึ่ง กับ "
        '
        'T6
        '
        Me.T6.CanGrow = True
        Me.T6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.3R), Telerik.Reporting.Drawing.Unit.Cm(3.3R))
        Me.T6.Name = "T6"
        Me.T6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.T6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.T6.Style.Font.Bold = True
        Me.T6.Style.Font.Name = "Angsana New"
        Me.T6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T6.StyleName = "Caption"
        Me.T6.Value = "T6"
        '
        'T7
        '
        Me.T7.CanGrow = True
        Me.T7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.0R))
        Me.T7.Name = "T7"
        Me.T7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.7R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.T7.Style.Font.Name = "Angsana New"
        Me.T7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T7.StyleName = "Caption"
        Me.T7.Value = "T7"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.211R), Telerik.Reporting.Drawing.Unit.Cm(4.7R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.501R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox10.Style.Font.Name = "Angsana New"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.StyleName = "Caption"
        Me.TextBox10.Value = "ซึ่งต่อไปในสัญญานี้เรียกว่า ""ผู้ให้เช่าซื้อ""อีกฝ่ายหนึ่ง  คู่สัญญาทั้งสองฝ่ายตกลงทำส" &
    "ัญญาดังมีข้อความต่อไปนี้ "
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.TextBox11.Style.Font.Name = "Angsana New"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.StyleName = "Caption"
        Me.TextBox11.Value = "ได้ทำสัญญาเช่าซื้อ"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.TextBox12.Style.Font.Name = "Angsana New"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox12.StyleName = "Caption"
        Me.TextBox12.Value = "ข้อ 1. ตามที่ "
        '
        'T9
        '
        Me.T9.CanGrow = True
        Me.T9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.T9.Name = "T9"
        Me.T9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.7R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.T9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.T9.Style.Font.Bold = True
        Me.T9.Style.Font.Name = "Angsana New"
        Me.T9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T9.Style.Visible = True
        Me.T9.StyleName = "Caption"
        Me.T9.Value = "T9"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.005R), Telerik.Reporting.Drawing.Unit.Cm(6.1R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.695R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.TextBox14.Style.Font.Name = "Angsana New"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.Style.Visible = True
        Me.TextBox14.StyleName = "Caption"
        Me.TextBox14.Value = "ตามสัญญาเลขที่ "
        '
        'T10
        '
        Me.T10.CanGrow = True
        Me.T10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(6.1R))
        Me.T10.Name = "T10"
        Me.T10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.T10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.T10.Style.Font.Bold = True
        Me.T10.Style.Font.Name = "Angsana New"
        Me.T10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T10.Style.Visible = True
        Me.T10.StyleName = "Caption"
        Me.T10.Value = "T10"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(6.1R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.8R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.TextBox16.Style.Font.Name = "Angsana New"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.Visible = True
        Me.TextBox16.StyleName = "Caption"
        Me.TextBox16.Value = " ในฐานะ""ผู้เช่าซื้อ""ไว้กับ ""ผู้ให้เช่าซื้อ"" ฉบับลงวันที่ "
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(6.8R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.TextBox17.Style.Font.Name = "Angsana New"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.Style.Visible = True
        Me.TextBox17.StyleName = "Caption"
        Me.TextBox17.Value = "นั้น ซึ่งเป็นจำนวนเงิน "
        '
        'T11
        '
        Me.T11.CanGrow = True
        Me.T11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.3R), Telerik.Reporting.Drawing.Unit.Cm(6.1R))
        Me.T11.Name = "T11"
        Me.T11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.411R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.T11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T11.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.T11.Style.Font.Bold = True
        Me.T11.Style.Font.Name = "Angsana New"
        Me.T11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T11.Style.Visible = True
        Me.T11.StyleName = "Caption"
        Me.T11.Value = "T11"
        '
        'T12
        '
        Me.T12.CanGrow = True
        Me.T12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9R), Telerik.Reporting.Drawing.Unit.Cm(6.8R))
        Me.T12.Name = "T12"
        Me.T12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.8R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.T12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T12.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.T12.Style.Font.Bold = True
        Me.T12.Style.Font.Name = "Angsana New"
        Me.T12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T12.Style.Visible = True
        Me.T12.StyleName = "Caption"
        Me.T12.Value = "T12"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.011R), Telerik.Reporting.Drawing.Unit.Cm(7.5R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.701R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox20.Style.Font.Name = "Angsana New"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox20.Style.Visible = True
        Me.TextBox20.StyleName = "Caption"
        Me.TextBox20.Value = resources.GetString("TextBox20.Value")
        '
        'T14
        '
        Me.T14.CanGrow = True
        Me.T14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.405R), Telerik.Reporting.Drawing.Unit.Cm(8.9R))
        Me.T14.Name = "T14"
        Me.T14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.6R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.T14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T14.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.T14.Style.Font.Bold = True
        Me.T14.Style.Font.Name = "Angsana New"
        Me.T14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T14.Style.Visible = True
        Me.T14.StyleName = "Caption"
        Me.T14.Value = "T14"
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = True
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.005R), Telerik.Reporting.Drawing.Unit.Cm(8.8R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.TextBox22.Style.Font.Name = "Angsana New"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox22.Style.Visible = True
        Me.TextBox22.StyleName = "Caption"
        Me.TextBox22.Value = "ลงวันที่ "
        '
        'T15
        '
        Me.T15.CanGrow = True
        Me.T15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(10.3R))
        Me.T15.Name = "T15"
        Me.T15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.712R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T15.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.T15.Style.Font.Bold = True
        Me.T15.Style.Font.Name = "Angsana New"
        Me.T15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T15.Style.Visible = True
        Me.T15.StyleName = "Caption"
        Me.T15.Value = "T15"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(8.2R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.3R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.TextBox24.Style.Font.Name = "Angsana New"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox24.StyleName = "Caption"
        Me.TextBox24.Value = "ข้อ 2. ผู้ค้ำประกันตกลงที่จะร่วมรับผิดกับผู้เช่าซื้อตามสัญญาเช่าซื้อ เลขที่ "
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.005R), Telerik.Reporting.Drawing.Unit.Cm(8.9R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.TextBox25.Style.Font.Name = "Angsana New"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox25.Style.Visible = True
        Me.TextBox25.StyleName = "Caption"
        Me.TextBox25.Value = "อย่างผู้ซื้อร่วม"
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = True
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.6R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.701R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox26.Style.Font.Name = "Angsana New"
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox26.StyleName = "Caption"
        Me.TextBox26.Value = resources.GetString("TextBox26.Value")
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = True
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(10.3R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox27.Style.Font.Name = "Angsana New"
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox27.StyleName = "Caption"
        Me.TextBox27.Value = "        ข้อ 4. เพื่อเป็นหลักประกันความรับผิดตามสัญญานี้ ผู้ค้ำประกันขอมอบ"
        '
        'T13
        '
        Me.T13.CanGrow = True
        Me.T13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(8.2R))
        Me.T13.Name = "T13"
        Me.T13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.T13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T13.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.T13.Style.Font.Bold = True
        Me.T13.Style.Font.Name = "Angsana New"
        Me.T13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T13.Style.Visible = True
        Me.T13.StyleName = "Caption"
        Me.T13.Value = "T13"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(11.0R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.701R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox29.Style.Font.Name = "Angsana New"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox29.Style.Visible = True
        Me.TextBox29.StyleName = "Caption"
        Me.TextBox29.Value = "ซึ่งเป็นกรรมสิทธิ์ของผู้ค้ำประกันเพียงผู้เดียวให้แก่ผู้ให้เช่าซื้อเป็นประกันไว้จน" &
    "กว่าผู้ให้เช่าซื้อจะได้รับการชำระหนี้ที่ค้างชำระเสร็จสิ้นแล้ว"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(11.7R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.701R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox30.Style.Font.Name = "Angsana New"
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox30.Style.Visible = True
        Me.TextBox30.StyleName = "Caption"
        Me.TextBox30.Value = "        สัญญาฉบับนี้ถูกทำขึ้นเป็นสองฉบับมีข้อความถูกต้องตรงกัน  คู่สัญญาทั้งสองฝ่ายไ" &
    "ด้อ่านและเข้าใจโดยตลอดแล้วจึงได้ลงลายมือชื่อไว้ต่อหน้าพยานเป็นสำคัญ และเก็บสัญญาไว้ฝ" &
    "่ายละฉบับ"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.405R), Telerik.Reporting.Drawing.Unit.Cm(13.3R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox31.Style.Font.Name = "Angsana New"
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox31.Style.Visible = True
        Me.TextBox31.StyleName = "Caption"
        Me.TextBox31.Value = "ลงชื่อ"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.405R), Telerik.Reporting.Drawing.Unit.Cm(13.3R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.889R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox34.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox34.Style.Font.Name = "Angsana New"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox34.Style.Visible = True
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = ""
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(13.3R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox35.Style.Font.Name = "Angsana New"
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox35.Style.Visible = True
        Me.TextBox35.StyleName = "Caption"
        Me.TextBox35.Value = "ผู้ค้ำประกัน"
        '
        'T16
        '
        Me.T16.CanGrow = True
        Me.T16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.405R), Telerik.Reporting.Drawing.Unit.Cm(13.9R))
        Me.T16.Name = "T16"
        Me.T16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.889R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T16.Style.Font.Name = "Angsana New"
        Me.T16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T16.Style.Visible = True
        Me.T16.StyleName = "Caption"
        Me.T16.Value = "T16"
        '
        'T16_Phone
        '
        Me.T16_Phone.CanGrow = True
        Me.T16_Phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.411R), Telerik.Reporting.Drawing.Unit.Cm(14.5R))
        Me.T16_Phone.Name = "T16_Phone"
        Me.T16_Phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.889R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T16_Phone.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T16_Phone.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.T16_Phone.Style.Font.Name = "Angsana New"
        Me.T16_Phone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T16_Phone.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T16_Phone.Style.Visible = True
        Me.T16_Phone.StyleName = "Caption"
        Me.T16_Phone.Value = ""
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.405R), Telerik.Reporting.Drawing.Unit.Cm(14.5R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox38.Style.Font.Name = "Angsana New"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox38.Style.Visible = True
        Me.TextBox38.StyleName = "Caption"
        Me.TextBox38.Value = "โทร"
        '
        'T17
        '
        Me.T17.CanGrow = True
        Me.T17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(13.909R))
        Me.T17.Name = "T17"
        Me.T17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.889R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T17.Style.Font.Name = "Angsana New"
        Me.T17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T17.Style.Visible = True
        Me.T17.StyleName = "Caption"
        Me.T17.Value = "T17"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = True
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.5R), Telerik.Reporting.Drawing.Unit.Cm(13.3R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox33.Style.Font.Name = "Angsana New"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox33.Style.Visible = True
        Me.TextBox33.StyleName = "Caption"
        Me.TextBox33.Value = "ผู้ให้เช่าซื้อ"
        '
        'TextBox39
        '
        Me.TextBox39.CanGrow = True
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(13.3R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.889R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox39.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox39.Style.Font.Name = "Angsana New"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox39.Style.Visible = True
        Me.TextBox39.StyleName = "Caption"
        Me.TextBox39.Value = ""
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = True
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.394R), Telerik.Reporting.Drawing.Unit.Cm(13.3R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox40.Style.Font.Name = "Angsana New"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox40.Style.Visible = True
        Me.TextBox40.StyleName = "Caption"
        Me.TextBox40.Value = "ลงชื่อ"
        '
        'T18
        '
        Me.T18.CanGrow = True
        Me.T18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.405R), Telerik.Reporting.Drawing.Unit.Cm(15.509R))
        Me.T18.Name = "T18"
        Me.T18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.889R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T18.Style.Font.Name = "Angsana New"
        Me.T18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T18.Style.Visible = True
        Me.T18.StyleName = "Caption"
        Me.T18.Value = "T18"
        '
        'TextBox42
        '
        Me.TextBox42.CanGrow = True
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.505R), Telerik.Reporting.Drawing.Unit.Cm(14.909R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox42.Style.Font.Name = "Angsana New"
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox42.Style.Visible = True
        Me.TextBox42.StyleName = "Caption"
        Me.TextBox42.Value = "พยาน"
        '
        'TextBox43
        '
        Me.TextBox43.CanGrow = True
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.405R), Telerik.Reporting.Drawing.Unit.Cm(14.9R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.884R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox43.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox43.Style.Font.Name = "Angsana New"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox43.Style.Visible = True
        Me.TextBox43.StyleName = "Caption"
        Me.TextBox43.Value = ""
        '
        'TextBox44
        '
        Me.TextBox44.CanGrow = True
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.399R), Telerik.Reporting.Drawing.Unit.Cm(14.9R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox44.Style.Font.Name = "Angsana New"
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox44.Style.Visible = True
        Me.TextBox44.StyleName = "Caption"
        Me.TextBox44.Value = "ลงชื่อ"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.Font.Name = "Angsana New"
        Me.reportFooter.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.detail.Name = "detail"
        Me.detail.Style.Font.Name = "Angsana New"
        Me.detail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        '
        'Print_Preview_Guarantee
        '
        group2.GroupFooter = Me.labelsGroupFooterSection
        group2.GroupHeader = Me.labelsGroupHeaderSection
        group2.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Print_Preview_Guarantee"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        styleRule1.Style.Color = System.Drawing.Color.Black
        styleRule1.Style.Font.Bold = True
        styleRule1.Style.Font.Italic = False
        styleRule1.Style.Font.Name = "Tahoma"
        styleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        styleRule1.Style.Font.Strikeout = False
        styleRule1.Style.Font.Underline = False
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        styleRule2.Style.Color = System.Drawing.Color.Black
        styleRule2.Style.Font.Name = "Tahoma"
        styleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        styleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        styleRule3.Style.Font.Name = "Tahoma"
        styleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        styleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        styleRule4.Style.Font.Name = "Tahoma"
        styleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        styleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1, styleRule2, styleRule3, styleRule4})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' The labels group header repeats on every page; its footer is hidden.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' The whole contract body sits in this 17.1 cm report header; its lowest item, T18, ends at
    ''' 15.509 + 0.6 = 16.109 cm.
    ''' </summary>
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' The title is centred on the page: 7.5 + 5.0 / 2 = 10 cm, half of the 20 cm Width. Its own 22
    ''' pt Angsana New overrides the Title rule's 18 pt Tahoma.
    ''' </summary>
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each T box starts with its own name as its Value, so any box left unset prints text such
    ''' as "T4". Each box also sets Angsana New 16 pt itself, so editing the Caption style rule
    ''' alone won't change these boxes.
    ''' </summary>
    Friend WithEvents T4 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' T1 shares row 0 with its label TextBox2, which ends at 13.7 + 1.3 = 15.0 cm, so T1 starts
    ''' just after it at 15.1 cm.
    ''' </summary>
    Friend WithEvents T1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' T2 follows TextBox1 on row 0.7 cm, starting just past the label's end at 8.9 + 2.6 = 11.5
    ''' cm.
    ''' </summary>
    Friend WithEvents T2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents T3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents T8 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' T5 and T7 are full-width 19.7 cm rows with no dotted border, so their text wraps across the
    ''' page rather than filling a blank.
    ''' </summary>
    Friend WithEvents T5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' T6 starts exactly where TextBox7 ends: 1.2 + 9.1 = 10.3 cm.
    ''' </summary>
    Friend WithEvents T6 As Telerik.Reporting.TextBox
    Friend WithEvents T7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents T9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents T10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' T11's right edge is 15.3 + 4.411 = 19.711 cm, still inside the 20 cm width.
    ''' </summary>
    Friend WithEvents T11 As Telerik.Reporting.TextBox
    Friend WithEvents T12 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox20 and TextBox26 load their text from the resource file by key, so changing that
    ''' wording means editing the resources, not this code.
    ''' </summary>
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents T14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents T15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' T13 continues TextBox24's line from 1.2 + 12.3 = 13.5 cm.
    ''' </summary>
    Friend WithEvents T13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' These are empty boxes with a dotted bottom border, printed as the guarantor's signature
    ''' line.
    ''' </summary>
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' T16 sits under the guarantor's signature line at the same x and width, so its centred text
    ''' lines up with the dots.
    ''' </summary>
    Friend WithEvents T16 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This box starts empty and prints as a dotted line beside the phone label.
    ''' </summary>
    Friend WithEvents T16_Phone As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' T17 mirrors T16 in the right-hand column, under the lessor's signature line at x 11.4 cm.
    ''' </summary>
    Friend WithEvents T17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' These are empty boxes with a dotted bottom border, printed as the lessor's signature
    ''' line.
    ''' </summary>
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' T18 sits just below the witness line TextBox43, which ends at 14.9 + 0.6 = 15.5 cm.
    ''' </summary>
    Friend WithEvents T18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' These are empty boxes with a dotted bottom border, printed as the witness's signature
    ''' line.
    ''' </summary>
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
End Class
