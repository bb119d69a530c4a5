' Defines a Telerik report entirely in code: the constructor runs InitializeComponent, which
' creates every section and item, binds them to the SQL data source and nests three groups. The
' first group repeats the column captions, the second breaks rows by PJ_Category and the third by
' PJ_Name, and each detail row shows one phase. Fonts and alignment mostly come from the style
' sheet rules, matched through each item's StyleName of Caption, Data or PageInfo.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' Report of project phases grouped by area, then by project. The 19 cm body width plus the 10 mm
''' left and right margins gives 21 cm, the width of A4 portrait, so widening any item past 19 cm
''' pushes it beyond the page.
''' </summary>
Public Class Report_Plan_project
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' The query text comes from the resource file. Its result must supply every field the text
    ''' boxes name, such as PJ_Category, PJ_Name, phase_name and Datediff_end_date.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' This group has no grouping expression, so a single header covers all rows. PrintOnEveryPage
    ''' repeats the column captions on each page.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Caption boxes start at 0, 2, 4, 9.853, 12.2, 14.456 and 16.453 cm. The detail boxes for the
    ''' date, remaining-days and status columns use the same offsets and widths, so moving one means
    ''' moving its partner. The last column ends at 16.453 + 2.547 = 19.0 cm.
    ''' </summary>
    Friend WithEvents pJ_CategoryCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pJ_NameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents phase_nameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents start_dateTHCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents end_dateTHCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents datediff_end_dateCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents statusCaptionTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The labels footer and the category footer are both hidden, 0.132 cm strips.
    ''' </summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pJ_CategoryGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' TextBox1 prints the category and TextBox3 prints RowNumber() followed by a dot.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents pJ_CategoryGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pJ_NameGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' The project header reads Pj_start_dateTH, Pj_end_dateTH and PJ_Datediff_end_date, not the
    ''' fields the detail rows use, so the query must return both sets.
    ''' </summary>
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents pJ_NameGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' TextBox4 ends at 3.8 + 0.7 = 4.5 cm, where the phase name begins.
    ''' </summary>
    Friend WithEvents phase_nameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents start_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents end_dateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents datediff_end_dateDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents statusDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' From left to right the page header shows TextBox30, 38, 33 and 36. The edges run 16.092 +
    ''' 0.941 = 17.033, then 17.76, then 18.092, and the last ends at 18.842 cm.
    ''' </summary>
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' No image is set here.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' The name and address start with an empty value and print blank unless they are assigned
    ''' after construction.
    ''' </summary>
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Every field stays Nothing until InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_Plan_project))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.statusCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.pJ_NameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.phase_nameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.start_dateTHCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.end_dateTHCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.datediff_end_dateCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.pJ_CategoryCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.pJ_CategoryGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.pJ_CategoryGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.pJ_NameGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.pJ_NameGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.txt_shop_name = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.phase_nameDataTextBox = New Telerik.Reporting.TextBox()
        Me.start_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.end_dateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.datediff_end_dateDataTextBox = New Telerik.Reporting.TextBox()
        Me.statusDataTextBox = New Telerik.Reporting.TextBox()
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
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.0R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.labelsGroupHeaderSection.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'Panel1
        '
        Me.Panel1.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.statusCaptionTextBox, Me.pJ_NameCaptionTextBox, Me.phase_nameCaptionTextBox, Me.start_dateTHCaptionTextBox, Me.end_dateTHCaptionTextBox, Me.datediff_end_dateCaptionTextBox, Me.pJ_CategoryCaptionTextBox})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.Panel1.Style.BackgroundColor = System.Drawing.Color.FromArgb(239, 239, 239)
        '
        'statusCaptionTextBox
        '
        Me.statusCaptionTextBox.CanGrow = True
        Me.statusCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.453R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.statusCaptionTextBox.Name = "statusCaptionTextBox"
        Me.statusCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.547R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.statusCaptionTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.statusCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.statusCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.statusCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.statusCaptionTextBox.StyleName = "Caption"
        Me.statusCaptionTextBox.Value = "สถานะ"
        '
        'pJ_NameCaptionTextBox
        '
        Me.pJ_NameCaptionTextBox.CanGrow = True
        Me.pJ_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pJ_NameCaptionTextBox.Name = "pJ_NameCaptionTextBox"
        Me.pJ_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.pJ_NameCaptionTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pJ_NameCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pJ_NameCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.pJ_NameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pJ_NameCaptionTextBox.StyleName = "Caption"
        Me.pJ_NameCaptionTextBox.Value = "ชื่อโครงการ"
        '
        'phase_nameCaptionTextBox
        '
        Me.phase_nameCaptionTextBox.CanGrow = True
        Me.phase_nameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.phase_nameCaptionTextBox.Name = "phase_nameCaptionTextBox"
        Me.phase_nameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.852R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.phase_nameCaptionTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.phase_nameCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.phase_nameCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.phase_nameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.phase_nameCaptionTextBox.StyleName = "Caption"
        Me.phase_nameCaptionTextBox.Value = "การดำเนินการ"
        '
        'start_dateTHCaptionTextBox
        '
        Me.start_dateTHCaptionTextBox.CanGrow = True
        Me.start_dateTHCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.853R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.start_dateTHCaptionTextBox.Name = "start_dateTHCaptionTextBox"
        Me.start_dateTHCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.347R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.start_dateTHCaptionTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.start_dateTHCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.start_dateTHCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.start_dateTHCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.start_dateTHCaptionTextBox.StyleName = "Caption"
        Me.start_dateTHCaptionTextBox.Value = "วันที่เริ่ม"
        '
        'end_dateTHCaptionTextBox
        '
        Me.end_dateTHCaptionTextBox.CanGrow = True
        Me.end_dateTHCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.end_dateTHCaptionTextBox.Name = "end_dateTHCaptionTextBox"
        Me.end_dateTHCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.255R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.end_dateTHCaptionTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.end_dateTHCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.end_dateTHCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.end_dateTHCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.end_dateTHCaptionTextBox.StyleName = "Caption"
        Me.end_dateTHCaptionTextBox.Value = "วันที่สิ้นสุด"
        '
        'datediff_end_dateCaptionTextBox
        '
        Me.datediff_end_dateCaptionTextBox.CanGrow = True
        Me.datediff_end_dateCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.456R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.datediff_end_dateCaptionTextBox.Name = "datediff_end_dateCaptionTextBox"
        Me.datediff_end_dateCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.997R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.datediff_end_dateCaptionTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.datediff_end_dateCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.datediff_end_dateCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.datediff_end_dateCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.datediff_end_dateCaptionTextBox.StyleName = "Caption"
        Me.datediff_end_dateCaptionTextBox.Value = "วันคงเหลือ"
        '
        'pJ_CategoryCaptionTextBox
        '
        Me.pJ_CategoryCaptionTextBox.CanGrow = True
        Me.pJ_CategoryCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pJ_CategoryCaptionTextBox.Name = "pJ_CategoryCaptionTextBox"
        Me.pJ_CategoryCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.pJ_CategoryCaptionTextBox.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pJ_CategoryCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pJ_CategoryCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.pJ_CategoryCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pJ_CategoryCaptionTextBox.StyleName = "Caption"
        Me.pJ_CategoryCaptionTextBox.Value = "เขตพื้นที่"
        '
        'pJ_CategoryGroupFooterSection
        '
        Me.pJ_CategoryGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.pJ_CategoryGroupFooterSection.Name = "pJ_CategoryGroupFooterSection"
        Me.pJ_CategoryGroupFooterSection.Style.Visible = False
        '
        'pJ_CategoryGroupHeaderSection
        '
        Me.pJ_CategoryGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9R)
        Me.pJ_CategoryGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox3})
        Me.pJ_CategoryGroupHeaderSection.Name = "pJ_CategoryGroupHeaderSection"
        Me.pJ_CategoryGroupHeaderSection.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pJ_CategoryGroupHeaderSection.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pJ_CategoryGroupHeaderSection.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.pJ_CategoryGroupHeaderSection.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.152R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox1.StyleName = "Data"
        Me.TextBox1.Value = "= Fields.PJ_Category"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.StyleName = "Data"
        Me.TextBox3.Value = "= RowNumber() +'.'"
        '
        'pJ_NameGroupFooterSection
        '
        Me.pJ_NameGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4R)
        Me.pJ_NameGroupFooterSection.Name = "pJ_NameGroupFooterSection"
        Me.pJ_NameGroupFooterSection.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.pJ_NameGroupFooterSection.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pJ_NameGroupFooterSection.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pJ_NameGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pJ_NameGroupFooterSection.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.pJ_NameGroupFooterSection.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.pJ_NameGroupFooterSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.pJ_NameGroupFooterSection.Style.Visible = True
        '
        'pJ_NameGroupHeaderSection
        '
        Me.pJ_NameGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9R)
        Me.pJ_NameGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox9, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox10, Me.TextBox11})
        Me.pJ_NameGroupHeaderSection.Name = "pJ_NameGroupHeaderSection"
        Me.pJ_NameGroupHeaderSection.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.pJ_NameGroupHeaderSection.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pJ_NameGroupHeaderSection.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pJ_NameGroupHeaderSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.pJ_NameGroupHeaderSection.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.pJ_NameGroupHeaderSection.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.pJ_NameGroupHeaderSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox2.StyleName = "Data"
        Me.TextBox2.Value = "= Fields.PJ_Name"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.StyleName = "Data"
        Me.TextBox9.Value = "= RowNumber() +'.'"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.852R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "= Fields.Pj_start_dateTH"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.2R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.852R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox6.Style.Color = System.Drawing.Color.Black
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "= Fields.Pj_end_dateTH"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.7R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.852R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox7.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox7.StyleName = "Data"
        Me.TextBox7.Value = "= Fields.PJ_Datediff_end_date"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox8.Style.Color = System.Drawing.Color.DimGray
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.StyleName = "Data"
        Me.TextBox8.Value = "วันเริ่ม"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.853R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.347R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox10.Style.Color = System.Drawing.Color.DimGray
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.StyleName = "Data"
        Me.TextBox10.Value = "วันสิ้นสุด"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.052R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.647R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox11.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox11.Style.Color = System.Drawing.Color.DimGray
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.StyleName = "Data"
        Me.TextBox11.Value = "วันคงเหลือ"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseControlNorravia"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox38, Me.TextBox36, Me.TextBox33, Me.TextBox30})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox38
        '
        Me.TextBox38.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.033R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.727R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox38.Style.Font.Bold = False
        Me.TextBox38.Style.Font.Name = "Tahoma"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.StyleName = "PageInfo"
        Me.TextBox38.Value = "=PageNumber"
        '
        'TextBox36
        '
        Me.TextBox36.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.092R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox36.Style.Font.Bold = False
        Me.TextBox36.Style.Font.Name = "Tahoma"
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.StyleName = "PageInfo"
        Me.TextBox36.Value = "= PageCount"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = True
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.76R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.332R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox33.Style.Font.Bold = False
        Me.TextBox33.Style.Font.Name = "Tahoma"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox33.StyleName = "Caption"
        Me.TextBox33.Value = "/"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.092R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.941R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox30.Style.Font.Bold = False
        Me.TextBox30.Style.Font.Name = "Tahoma"
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox30.StyleName = "Caption"
        Me.TextBox30.Value = "หน้า"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.333R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3.9R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox13, Me.PictureBox1, Me.txt_shop_name, Me.txt_shop_add})
        Me.reportHeader.Name = "reportHeader"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(2.708R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.592R))
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox13.Style.Color = System.Drawing.Color.Black
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Name = "Tahoma"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = "Data"
        Me.TextBox13.Value = "รายงานแผนงานโครงการ"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.322R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.445R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txt_shop_name
        '
        Me.txt_shop_name.CanGrow = True
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.57R))
        Me.txt_shop_name.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_name.Style.Font.Bold = True
        Me.txt_shop_name.Style.Font.Name = "Tahoma"
        Me.txt_shop_name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txt_shop_name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_shop_name.StyleName = "Data"
        Me.txt_shop_name.Value = ""
        '
        'txt_shop_add
        '
        Me.txt_shop_add.CanGrow = True
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(2.27R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.438R))
        Me.txt_shop_add.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_add.Style.Font.Name = "Tahoma"
        Me.txt_shop_add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_shop_add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_shop_add.StyleName = "Data"
        Me.txt_shop_add.Value = ""
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.203R)
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.phase_nameDataTextBox, Me.start_dateTHDataTextBox, Me.end_dateTHDataTextBox, Me.datediff_end_dateDataTextBox, Me.statusDataTextBox, Me.TextBox4})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.detail.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.detail.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'phase_nameDataTextBox
        '
        Me.phase_nameDataTextBox.CanGrow = True
        Me.phase_nameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.phase_nameDataTextBox.Name = "phase_nameDataTextBox"
        Me.phase_nameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.352R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.phase_nameDataTextBox.StyleName = "Data"
        Me.phase_nameDataTextBox.Value = "= Fields.phase_name"
        '
        'start_dateTHDataTextBox
        '
        Me.start_dateTHDataTextBox.CanGrow = True
        Me.start_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.853R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.start_dateTHDataTextBox.Name = "start_dateTHDataTextBox"
        Me.start_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.347R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.start_dateTHDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.start_dateTHDataTextBox.StyleName = "Data"
        Me.start_dateTHDataTextBox.Value = "= Fields.start_dateTH"
        '
        'end_dateTHDataTextBox
        '
        Me.end_dateTHDataTextBox.CanGrow = True
        Me.end_dateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.end_dateTHDataTextBox.Name = "end_dateTHDataTextBox"
        Me.end_dateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.255R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.end_dateTHDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.end_dateTHDataTextBox.StyleName = "Data"
        Me.end_dateTHDataTextBox.Value = "= Fields.end_dateTH"
        '
        'datediff_end_dateDataTextBox
        '
        Me.datediff_end_dateDataTextBox.CanGrow = True
        Me.datediff_end_dateDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.456R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.datediff_end_dateDataTextBox.Name = "datediff_end_dateDataTextBox"
        Me.datediff_end_dateDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.997R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.datediff_end_dateDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.datediff_end_dateDataTextBox.StyleName = "Data"
        Me.datediff_end_dateDataTextBox.Value = "= Fields.Datediff_end_date"
        '
        'statusDataTextBox
        '
        Me.statusDataTextBox.CanGrow = True
        Me.statusDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.453R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.statusDataTextBox.Name = "statusDataTextBox"
        Me.statusDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.547R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.statusDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.statusDataTextBox.StyleName = "Data"
        Me.statusDataTextBox.Value = "= Fields.status"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox4.StyleName = "Data"
        Me.TextBox4.Value = "= RowNumber()"
        '
        'Report_Plan_project
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Group2.GroupFooter = Me.pJ_CategoryGroupFooterSection
        Group2.GroupHeader = Me.pJ_CategoryGroupHeaderSection
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.PJ_Category"))
        Group2.Name = "pJ_CategoryGroup"
        Group3.GroupFooter = Me.pJ_NameGroupFooterSection
        Group3.GroupHeader = Me.pJ_NameGroupHeaderSection
        Group3.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.PJ_Name"))
        Group3.Name = "pJ_NameGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2, Group3})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pJ_CategoryGroupHeaderSection, Me.pJ_CategoryGroupFooterSection, Me.pJ_NameGroupHeaderSection, Me.pJ_NameGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Report_Plan_project"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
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
End Class
