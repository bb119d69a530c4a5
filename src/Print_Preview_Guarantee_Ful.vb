''' <summary>
''' Report whose whole contract sits in the report header, so it prints once however many rows the
''' query returns. The 19.7 cm width plus the 8 mm and 5 mm side margins is exactly the 21 cm width
''' of A4, so widening an item past 19.7 cm no longer fits the page width.
''' </summary>
Public Class Print_Preview_Guarantee_Ful
    Inherits Telerik.Reporting.Report
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Closes the outer group with solid 1-pixel rules on its top and bottom edges, so a double
    ''' line prints across a band only 0.132 cm tall.
    ''' </summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Holds the page line, built from PageNumber and PageCount in separate boxes on either side of
    ''' a "/" caption.
    ''' </summary>
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' Empty and 0.707 cm tall. A4 height is 29.7 cm; minus 5 mm top and bottom margins, 0.5 cm
    ''' header and this footer, 27.493 cm remain for the body. The 21.5 cm report header therefore
    ''' fits on one page.
    ''' </summary>
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Holds every printed line of the contract. Body text boxes start at 3.104 cm and step down
    ''' 0.6 cm each (T5 at 6.404, T6 at 7.005, T7 at 7.605). Signature rows follow at 11.9, 14.599,
    ''' 16.7 and 18.835 cm.
    ''' </summary>
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' Empty and 0.132 cm tall, so it adds only a thin band after the contract.
    ''' </summary>
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' Empty and 0.132 cm tall, so each data row adds only a thin blank band.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection

    ''' <summary>
    ''' Before InitializeComponent runs, every section and text box field is Nothing. It creates
    ''' them, binds SqlDataSource1 and fills the style sheet.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.T3_Date = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.T2_Add = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.T1_ID = New Telerik.Reporting.TextBox()
        Me.Txt_Cus_Add = New Telerik.Reporting.TextBox()
        Me.Txt_EM_Name = New Telerik.Reporting.TextBox()
        Me.T4 = New Telerik.Reporting.TextBox()
        Me.Txt_Cus_Name = New Telerik.Reporting.TextBox()
        Me.T3 = New Telerik.Reporting.TextBox()
        Me.T2 = New Telerik.Reporting.TextBox()
        Me.T1 = New Telerik.Reporting.TextBox()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.T5 = New Telerik.Reporting.TextBox()
        Me.T6 = New Telerik.Reporting.TextBox()
        Me.T7 = New Telerik.Reporting.TextBox()
        Me.T8 = New Telerik.Reporting.TextBox()
        Me.T_Detail1 = New Telerik.Reporting.TextBox()
        Me.T_Detail2 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.T21 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.T20 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.T19_Phone = New Telerik.Reporting.TextBox()
        Me.T19 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.T22 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.labelsGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.labelsGroupFooterSection.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.labelsGroupFooterSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.labelsGroupFooterSection.Style.Visible = True
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox37, Me.TextBox11, Me.TextBox12, Me.pageInfoTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.468R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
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
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.738R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.149R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox11.Style.Font.Bold = False
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.StyleName = "Caption"
        Me.TextBox11.Value = "/"
        '
        'TextBox12
        '
        Me.TextBox12.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.95R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox12.Style.Font.Bold = False
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.StyleName = "PageInfo"
        Me.TextBox12.Value = "= PageCount"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.13R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.pageInfoTextBox.Style.Font.Bold = False
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.707R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(21.5R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.T3_Date, Me.TextBox3, Me.T2_Add, Me.TextBox1, Me.TextBox2, Me.T1_ID, Me.Txt_Cus_Add, Me.Txt_EM_Name, Me.T4, Me.Txt_Cus_Name, Me.T3, Me.T2, Me.T1, Me.titleTextBox, Me.T5, Me.T6, Me.T7, Me.T8, Me.T_Detail1, Me.T_Detail2, Me.TextBox34, Me.TextBox43, Me.TextBox42, Me.T21, Me.TextBox40, Me.TextBox39, Me.TextBox33, Me.T20, Me.TextBox38, Me.T19_Phone, Me.T19, Me.TextBox35, Me.TextBox44, Me.TextBox31, Me.T22, Me.TextBox15, Me.TextBox16, Me.TextBox17})
        Me.reportHeader.Name = "reportHeader"
        '
        'T3_Date
        '
        Me.T3_Date.CanGrow = True
        Me.T3_Date.Culture = New System.Globalization.CultureInfo("")
        Me.T3_Date.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.T3_Date.Name = "T3_Date"
        Me.T3_Date.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.T3_Date.Style.Font.Bold = False
        Me.T3_Date.Style.Font.Name = "Angsana New"
        Me.T3_Date.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T3_Date.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T3_Date.StyleName = "Caption"
        Me.T3_Date.Value = "T3_Date"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.598R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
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
        Me.T2_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.613R), Telerik.Reporting.Drawing.Unit.Cm(1.792R))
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
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.809R), Telerik.Reporting.Drawing.Unit.Cm(1.792R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.Font.Name = "Angsana New"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "ทำที่บ้านเลขที่ "
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.598R), Telerik.Reporting.Drawing.Unit.Cm(1.121R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.671R))
        Me.TextBox2.Style.Font.Name = "Angsana New"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.StyleName = "Caption"
        Me.TextBox2.Value = "เลขที่"
        '
        'T1_ID
        '
        Me.T1_ID.CanGrow = True
        Me.T1_ID.Culture = New System.Globalization.CultureInfo("")
        Me.T1_ID.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(1.121R))
        Me.T1_ID.Name = "T1_ID"
        Me.T1_ID.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.671R))
        Me.T1_ID.Style.Font.Bold = True
        Me.T1_ID.Style.Font.Name = "Angsana New"
        Me.T1_ID.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.T1_ID.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T1_ID.StyleName = "Caption"
        Me.T1_ID.Value = "T1_ID"
        '
        'Txt_Cus_Add
        '
        Me.Txt_Cus_Add.CanGrow = True
        Me.Txt_Cus_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(5.204R))
        Me.Txt_Cus_Add.Name = "Txt_Cus_Add"
        Me.Txt_Cus_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.532R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Cus_Add.Style.Font.Name = "Angsana New"
        Me.Txt_Cus_Add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_Cus_Add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Cus_Add.StyleName = "Caption"
        Me.Txt_Cus_Add.Value = "Txt_Cus_Add  xxxx "
        '
        'Txt_EM_Name
        '
        Me.Txt_EM_Name.CanGrow = True
        Me.Txt_EM_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(3.104R))
        Me.Txt_EM_Name.Name = "Txt_EM_Name"
        Me.Txt_EM_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.1R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_EM_Name.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_EM_Name.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.Txt_EM_Name.Style.Font.Bold = True
        Me.Txt_EM_Name.Style.Font.Name = "Angsana New"
        Me.Txt_EM_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_EM_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_EM_Name.StyleName = "Caption"
        Me.Txt_EM_Name.Value = "Txt_EM_Name xxxxxxxxxxxx"
        '
        'T4
        '
        Me.T4.CanGrow = True
        Me.T4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.122R), Telerik.Reporting.Drawing.Unit.Cm(5.804R))
        Me.T4.Name = "T4"
        Me.T4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.51R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T4.Style.Font.Name = "Angsana New"
        Me.T4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T4.StyleName = "Caption"
        Me.T4.Value = "T4"
        '
        'Txt_Cus_Name
        '
        Me.Txt_Cus_Name.CanGrow = True
        Me.Txt_Cus_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1R), Telerik.Reporting.Drawing.Unit.Cm(4.504R))
        Me.Txt_Cus_Name.Name = "Txt_Cus_Name"
        Me.Txt_Cus_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.532R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Cus_Name.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_Cus_Name.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.Txt_Cus_Name.Style.Font.Bold = True
        Me.Txt_Cus_Name.Style.Font.Name = "Angsana New"
        Me.Txt_Cus_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_Cus_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Cus_Name.StyleName = "Caption"
        Me.Txt_Cus_Name.Value = "Txt_Cus_Name xxxxxxxxxxxx"
        '
        'T3
        '
        Me.T3.CanGrow = True
        Me.T3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.119R), Telerik.Reporting.Drawing.Unit.Cm(4.504R))
        Me.T3.Name = "T3"
        Me.T3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.981R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T3.Style.Font.Name = "Angsana New"
        Me.T3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T3.StyleName = "Caption"
        Me.T3.Value = "T3"
        '
        'T2
        '
        Me.T2.CanGrow = True
        Me.T2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.111R), Telerik.Reporting.Drawing.Unit.Cm(3.804R))
        Me.T2.Name = "T2"
        Me.T2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.513R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T2.Style.Font.Name = "Angsana New"
        Me.T2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T2.StyleName = "Caption"
        Me.T2.Value = "T2"
        '
        'T1
        '
        Me.T1.CanGrow = True
        Me.T1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(3.104R))
        Me.T1.Name = "T1"
        Me.T1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T1.Style.Font.Name = "Angsana New"
        Me.T1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T1.StyleName = "Caption"
        Me.T1.Value = "T1"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.998R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.titleTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.titleTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.titleTextBox.Style.Font.Name = "Angsana New"
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(24.0R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "สัญญาซื้อขาย"
        '
        'T5
        '
        Me.T5.CanGrow = True
        Me.T5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.122R), Telerik.Reporting.Drawing.Unit.Cm(6.404R))
        Me.T5.Name = "T5"
        Me.T5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.51R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T5.Style.Font.Name = "Angsana New"
        Me.T5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T5.StyleName = "Caption"
        Me.T5.Value = "T5"
        '
        'T6
        '
        Me.T6.CanGrow = True
        Me.T6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.122R), Telerik.Reporting.Drawing.Unit.Cm(7.005R))
        Me.T6.Name = "T6"
        Me.T6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.51R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T6.Style.Font.Name = "Angsana New"
        Me.T6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T6.StyleName = "Caption"
        Me.T6.Value = "T6"
        '
        'T7
        '
        Me.T7.CanGrow = True
        Me.T7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.122R), Telerik.Reporting.Drawing.Unit.Cm(7.605R))
        Me.T7.Name = "T7"
        Me.T7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.51R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T7.Style.Font.Name = "Angsana New"
        Me.T7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T7.StyleName = "Caption"
        Me.T7.Value = "T7"
        '
        'T8
        '
        Me.T8.CanGrow = True
        Me.T8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.122R), Telerik.Reporting.Drawing.Unit.Cm(8.205R))
        Me.T8.Name = "T8"
        Me.T8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.51R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T8.Style.Font.Name = "Angsana New"
        Me.T8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T8.StyleName = "Caption"
        Me.T8.Value = "T8"
        '
        'T_Detail1
        '
        Me.T_Detail1.CanGrow = True
        Me.T_Detail1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.122R), Telerik.Reporting.Drawing.Unit.Cm(8.805R))
        Me.T_Detail1.Name = "T_Detail1"
        Me.T_Detail1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.51R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T_Detail1.Style.Font.Name = "Angsana New"
        Me.T_Detail1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T_Detail1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T_Detail1.StyleName = "Caption"
        Me.T_Detail1.Value = "T_Detail1"
        '
        'T_Detail2
        '
        Me.T_Detail2.CanGrow = True
        Me.T_Detail2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.122R), Telerik.Reporting.Drawing.Unit.Cm(9.405R))
        Me.T_Detail2.Name = "T_Detail2"
        Me.T_Detail2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.491R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T_Detail2.Style.Font.Name = "Angsana New"
        Me.T_Detail2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T_Detail2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T_Detail2.StyleName = "Caption"
        Me.T_Detail2.Value = "T_Detail2"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.804R), Telerik.Reporting.Drawing.Unit.Cm(11.9R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.494R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox34.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.TextBox34.Style.Font.Name = "Angsana New"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox34.Style.Visible = True
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = ""
        '
        'TextBox43
        '
        Me.TextBox43.CanGrow = True
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.809R), Telerik.Reporting.Drawing.Unit.Cm(16.7R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.489R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox43.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.TextBox43.Style.Font.Name = "Angsana New"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox43.Style.Visible = True
        Me.TextBox43.StyleName = "Caption"
        Me.TextBox43.Value = ""
        '
        'TextBox42
        '
        Me.TextBox42.CanGrow = True
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.304R), Telerik.Reporting.Drawing.Unit.Cm(16.7R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox42.Style.Font.Name = "Angsana New"
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox42.Style.Visible = True
        Me.TextBox42.StyleName = "Caption"
        Me.TextBox42.Value = "พยาน"
        '
        'T21
        '
        Me.T21.CanGrow = True
        Me.T21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.809R), Telerik.Reporting.Drawing.Unit.Cm(17.309R))
        Me.T21.Name = "T21"
        Me.T21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.494R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T21.Style.Font.Name = "Angsana New"
        Me.T21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T21.Style.Visible = True
        Me.T21.StyleName = "Caption"
        Me.T21.Value = "T21"
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = True
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.799R), Telerik.Reporting.Drawing.Unit.Cm(14.599R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox40.Style.Font.Name = "Angsana New"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox40.Style.Visible = True
        Me.TextBox40.StyleName = "Caption"
        Me.TextBox40.Value = "ลงชื่อ"
        '
        'TextBox39
        '
        Me.TextBox39.CanGrow = True
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.804R), Telerik.Reporting.Drawing.Unit.Cm(14.599R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.494R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox39.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.TextBox39.Style.Font.Name = "Angsana New"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox39.Style.Visible = True
        Me.TextBox39.StyleName = "Caption"
        Me.TextBox39.Value = ""
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = True
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.299R), Telerik.Reporting.Drawing.Unit.Cm(14.599R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox33.Style.Font.Name = "Angsana New"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox33.Style.Visible = True
        Me.TextBox33.StyleName = "Caption"
        Me.TextBox33.Value = "ผู้ให้เช่าซื้อ"
        '
        'T20
        '
        Me.T20.CanGrow = True
        Me.T20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.804R), Telerik.Reporting.Drawing.Unit.Cm(15.208R))
        Me.T20.Name = "T20"
        Me.T20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.494R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T20.Style.Font.Name = "Angsana New"
        Me.T20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T20.Style.Visible = True
        Me.T20.StyleName = "Caption"
        Me.T20.Value = "T20"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.799R), Telerik.Reporting.Drawing.Unit.Cm(13.117R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox38.Style.Font.Name = "Angsana New"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox38.Style.Visible = True
        Me.TextBox38.StyleName = "Caption"
        Me.TextBox38.Value = "โทร"
        '
        'T19_Phone
        '
        Me.T19_Phone.CanGrow = True
        Me.T19_Phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.804R), Telerik.Reporting.Drawing.Unit.Cm(13.117R))
        Me.T19_Phone.Name = "T19_Phone"
        Me.T19_Phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.494R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T19_Phone.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T19_Phone.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.T19_Phone.Style.Font.Name = "Angsana New"
        Me.T19_Phone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T19_Phone.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T19_Phone.Style.Visible = True
        Me.T19_Phone.StyleName = "Caption"
        Me.T19_Phone.Value = ""
        '
        'T19
        '
        Me.T19.CanGrow = True
        Me.T19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.804R), Telerik.Reporting.Drawing.Unit.Cm(12.509R))
        Me.T19.Name = "T19"
        Me.T19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.494R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T19.Style.Font.Name = "Angsana New"
        Me.T19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T19.Style.Visible = True
        Me.T19.StyleName = "Caption"
        Me.T19.Value = "T19"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.299R), Telerik.Reporting.Drawing.Unit.Cm(11.9R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.773R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox35.Style.Font.Name = "Angsana New"
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox35.Style.Visible = True
        Me.TextBox35.StyleName = "Caption"
        Me.TextBox35.Value = "ผู้เช่าซื้อ"
        '
        'TextBox44
        '
        Me.TextBox44.CanGrow = True
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.804R), Telerik.Reporting.Drawing.Unit.Cm(16.7R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox44.Style.Font.Name = "Angsana New"
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox44.Style.Visible = True
        Me.TextBox44.StyleName = "Caption"
        Me.TextBox44.Value = "ลงชื่อ"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.799R), Telerik.Reporting.Drawing.Unit.Cm(11.9R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox31.Style.Font.Name = "Angsana New"
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox31.Style.Visible = True
        Me.TextBox31.StyleName = "Caption"
        Me.TextBox31.Value = "ลงชื่อ"
        '
        'T22
        '
        Me.T22.CanGrow = True
        Me.T22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.815R), Telerik.Reporting.Drawing.Unit.Cm(19.435R))
        Me.T22.Name = "T22"
        Me.T22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.494R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T22.Style.Font.Name = "Angsana New"
        Me.T22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T22.Style.Visible = True
        Me.T22.StyleName = "Caption"
        Me.T22.Value = "T22"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.309R), Telerik.Reporting.Drawing.Unit.Cm(18.835R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox15.Style.Font.Name = "Angsana New"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox15.Style.Visible = True
        Me.TextBox15.StyleName = "Caption"
        Me.TextBox15.Value = "พยาน"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.815R), Telerik.Reporting.Drawing.Unit.Cm(18.835R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.489R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox16.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1)
        Me.TextBox16.Style.Font.Name = "Angsana New"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.Visible = True
        Me.TextBox16.StyleName = "Caption"
        Me.TextBox16.Value = ""
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.809R), Telerik.Reporting.Drawing.Unit.Cm(18.835R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox17.Style.Font.Name = "Angsana New"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.Style.Visible = True
        Me.TextBox17.StyleName = "Caption"
        Me.TextBox17.Value = "ลงชื่อ"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.reportFooter.Name = "reportFooter"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.detail.Name = "detail"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=dbserver.example\SQLEXPRESS;Initial Catalog=Database_Agreement;Integr" &
    "ated Security=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = "select TOP(100) * , Format(TGURS.GFS_CycleDate,'dd MMMM yyyy','TH')as GFS_CycleD" &
    "ateTH from TB_Guarantee_Ful TGUR inner join TB_Guarantee_Ful_Sub TGURS ON TGUR." &
    "GF_ID=TGURS.GFS_ID"
        '
        'Print_Preview_Guarantee_Ful
        '
        Me.DataSource = Me.SqlDataSource1
        group1.GroupFooter = Me.labelsGroupFooterSection
        group1.GroupHeader = Me.labelsGroupHeaderSection
        group1.Name = "labelsGroup"
        group2.GroupFooter = Me.groupFooterSection
        group2.GroupHeader = Me.groupHeaderSection
        group2.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Print_Preview_Guarantee_Ful"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(8.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        StyleRule1.Style.Color = System.Drawing.Color.Black
        StyleRule1.Style.Font.Bold = True
        StyleRule1.Style.Font.Italic = False
        StyleRule1.Style.Font.Name = "Tahoma"
        StyleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        StyleRule1.Style.Font.Strikeout = False
        StyleRule1.Style.Font.Underline = False
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        StyleRule2.Style.Color = System.Drawing.Color.Black
        StyleRule2.Style.Font.Name = "Tahoma"
        StyleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        StyleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        StyleRule3.Style.Font.Name = "Tahoma"
        StyleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        StyleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        StyleRule4.Style.Font.Name = "Tahoma"
        StyleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.7R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The Title rule supplies Tahoma 18 pt bold, but this box sets Angsana New 24 pt, so only the
    ''' bold weight comes from the rule.
    ''' </summary>
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents T3_Date As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents T2_Add As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents T1_ID As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Cus_Add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_EM_Name As Telerik.Reporting.TextBox
    Friend WithEvents T4 As Telerik.Reporting.TextBox
    Friend WithEvents T_Detail1 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Cus_Name As Telerik.Reporting.TextBox
    Friend WithEvents T3 As Telerik.Reporting.TextBox
    Friend WithEvents T2 As Telerik.Reporting.TextBox
    Friend WithEvents T1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' T19 to T22 are centred under the dotted signature lines. For example, T20 starts at 15.208
    ''' cm, 0.609 cm below its line at 14.599 cm.
    ''' </summary>
    Friend WithEvents T21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents T20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents T19_Phone As Telerik.Reporting.TextBox
    Friend WithEvents T19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents T22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Returns at most 100 joined rows and adds GFS_CycleDateTH, the cycle date formatted in Thai
    ''' culture.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    Friend WithEvents T5 As Telerik.Reporting.TextBox
    Friend WithEvents T6 As Telerik.Reporting.TextBox
    Friend WithEvents T7 As Telerik.Reporting.TextBox
    Friend WithEvents T8 As Telerik.Reporting.TextBox
    Friend WithEvents T_Detail2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The inner group's header and footer, each empty and 0.132 cm tall.
    ''' </summary>
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
End Class
