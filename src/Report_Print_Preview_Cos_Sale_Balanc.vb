' Builds a grouped stock profit report entirely in code. InitializeComponent creates every section
' and text box, binds the report to SqlDataSource1, and nests the group keyed on P_GrName inside
' labelsGroup. Each source row fills one detail line. The same SUM expressions then total those
' rows per group in the group footer and over all rows in the report footer. Every Friend field
' stays Nothing until the constructor has run InitializeComponent.
Imports System.ComponentModel
Imports Telerik.Reporting.Drawing

''' <summary>
''' Profit and loss report grouped by Fields.P_GrName, with group totals in the group footer and
''' grand totals in the report footer. The 20 cm width fits A4 portrait: 210 mm minus two 5 mm
''' margins.
''' </summary>
Public Class Report_Print_Preview_Cos_Sale_Balanc
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The select command comes from resources. It must return every field the text boxes read,
    ''' from P_GrName through Bil_dateTH.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' labelsGroup has no grouping expression, so it spans all rows. Its header repeats on every
    ''' page.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents p_GrNameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents p_IDCaptionTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' labelsGroupFooterSection is hidden, and labelsGroupHeaderSection is given no items, so
    ''' together they only add a thin empty strip at the top of each page.
    ''' </summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' The header holds the group name on its first row and the column captions at Y 0.546 cm. The
    ''' captions therefore repeat at the start of every P_GrName group.
    ''' </summary>
    Friend WithEvents p_GrNameGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents p_GrNameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents p_GrNameGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' The title is centred by position: (20 − 10.2) / 2 = 4.9 cm from the left edge.
    ''' </summary>
    Friend WithEvents Txt_Title As Telerik.Reporting.TextBox
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Each detail box shares its X position and width with the caption above it. For example,
    ''' TextBox10 and TextBox2 both start at 8.0 cm.
    ''' </summary>
    Friend WithEvents p_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The row percentage is profit × 100 / sales, so profit 25 on sales 200 shows 12.50. When
    ''' sales are 0 the outer IIf returns Null and the cell is blank. The inner IIf keeps the
    ''' divisor at 1 in that case, so the division never divides by zero.
    ''' </summary>
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Together with TextBox34 ("/") and TextBox19 (PageCount), this box prints "page / total" at
    ''' the top right of every page.
    ''' </summary>
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' NOW() is evaluated when the report renders, so the printed time is the render time, not the
    ''' time the data was queried.
    ''' </summary>
    Friend WithEvents currentTimeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Footer totals sit at the same X positions as the detail columns, so move them together.
    ''' </summary>
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' SUM here is scoped to the current P_GrName group and restarts for each new group value.
    ''' </summary>
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The group percentage is total profit over total sales, not an average of row percentages.
    ''' Rows of 10/100 and 30/200 give 40*100/300 = 13.33, not 12.50. TextBox27 applies the same
    ''' rule to the whole report.
    ''' </summary>
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' In the report footer, SUM covers every row of the data source, across all groups.
    ''' </summary>
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox33 has an empty value and only draws the dashed bottom border under the unit column,
    ''' which keeps the footer underline unbroken.
    ''' </summary>
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The date range is blank unless Value is set after construction. {0:s} prints a sortable
    ''' date-time.
    ''' </summary>
    Friend WithEvents Txt_To_Day As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_To_Day As Telerik.Reporting.TextBox
    Friend WithEvents Txt_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_From_Day As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_Print_Preview_Cos_Sale_Balanc))
        Dim labelsGroup As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim p_GrNameGroup As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As StyleRule = New StyleRule()
        Dim StyleRule2 As StyleRule = New StyleRule()
        Dim StyleRule3 As StyleRule = New StyleRule()
        Dim StyleRule4 As StyleRule = New StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.p_GrNameGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.p_GrNameGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.p_GrNameDataTextBox = New Telerik.Reporting.TextBox()
        Me.p_GrNameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.p_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.currentTimeTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.Txt_To_Day = New Telerik.Reporting.TextBox()
        Me.Lbl_To_Day = New Telerik.Reporting.TextBox()
        Me.Txt_From_Day = New Telerik.Reporting.TextBox()
        Me.Lbl_From_Day = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.Txt_Title = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.p_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Unit.Cm(0.106R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.Visible = False
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Unit.Cm(0.132R)
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'p_GrNameGroupFooterSection
        '
        Me.p_GrNameGroupFooterSection.Height = Unit.Cm(0.653R)
        Me.p_GrNameGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox20, Me.TextBox23, Me.TextBox22, Me.TextBox21, Me.TextBox24, Me.TextBox25})
        Me.p_GrNameGroupFooterSection.Name = "p_GrNameGroupFooterSection"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox20.Format = "{0:N2}"
        Me.TextBox20.Location = New PointU(Unit.Cm(8.0R), Unit.Cm(0.0R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New SizeU(Unit.Cm(1.7R), Unit.Cm(0.642R))
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox20.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox20.StyleName = "Data"
        Me.TextBox20.Value = "= SUM(Fields.P_Qtyout)"
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = True
        Me.TextBox23.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox23.Format = "{0:N2}"
        Me.TextBox23.Location = New PointU(Unit.Cm(11.199R), Unit.Cm(0.0R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New SizeU(Unit.Cm(2.279R), Unit.Cm(0.653R))
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox23.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox23.StyleName = "Data"
        Me.TextBox23.Value = "= SUM(Fields.P_T_Price)"
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = True
        Me.TextBox22.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox22.Format = "{0:N2}"
        Me.TextBox22.Location = New PointU(Unit.Cm(13.489R), Unit.Cm(0.0R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New SizeU(Unit.Cm(2.389R), Unit.Cm(0.653R))
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox22.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox22.StyleName = "Data"
        Me.TextBox22.Value = "= SUM(Fields.P_T_PriceS)"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox21.Format = "{0:N2}"
        Me.TextBox21.Location = New PointU(Unit.Cm(15.89R), Unit.Cm(0.0R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New SizeU(Unit.Cm(2.252R), Unit.Cm(0.653R))
        Me.TextBox21.Style.Color = System.Drawing.Color.Navy
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox21.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox21.StyleName = "Data"
        Me.TextBox21.Value = "= SUM(Fields.Price_Balanc)"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox24.Format = "{0:N2}"
        Me.TextBox24.Location = New PointU(Unit.Cm(18.142R), Unit.Cm(0.0R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New SizeU(Unit.Cm(1.258R), Unit.Cm(0.653R))
        Me.TextBox24.Style.Color = System.Drawing.Color.Navy
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox24.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox24.StyleName = "Data"
        Me.TextBox24.Value = "= IIf(SUM(Fields.P_T_PriceS) = 0, Null, (SUM(Fields.Price_Balanc)*100)/ IIf(SUM(Fields.P_T_PriceS) = 0, 1, SUM(Fields.P_T_PriceS)))"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox25.Format = "{0:N2}"
        Me.TextBox25.Location = New PointU(Unit.Cm(19.4R), Unit.Cm(0.0R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New SizeU(Unit.Cm(0.6R), Unit.Cm(0.642R))
        Me.TextBox25.Style.Color = System.Drawing.Color.Navy
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox25.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox25.StyleName = "Data"
        Me.TextBox25.Value = "%"
        '
        'p_GrNameGroupHeaderSection
        '
        Me.p_GrNameGroupHeaderSection.Height = Unit.Cm(1.256R)
        Me.p_GrNameGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.p_GrNameDataTextBox, Me.p_GrNameCaptionTextBox, Me.p_IDCaptionTextBox, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox38, Me.TextBox17})
        Me.p_GrNameGroupHeaderSection.Name = "p_GrNameGroupHeaderSection"
        '
        'p_GrNameDataTextBox
        '
        Me.p_GrNameDataTextBox.CanGrow = True
        Me.p_GrNameDataTextBox.Location = New PointU(Unit.Cm(2.216R), Unit.Cm(0.0R))
        Me.p_GrNameDataTextBox.Name = "p_GrNameDataTextBox"
        Me.p_GrNameDataTextBox.Size = New SizeU(Unit.Cm(8.384R), Unit.Cm(0.546R))
        Me.p_GrNameDataTextBox.Style.Color = System.Drawing.Color.Navy
        Me.p_GrNameDataTextBox.Style.Font.Bold = True
        Me.p_GrNameDataTextBox.StyleName = "Data"
        Me.p_GrNameDataTextBox.Value = "=Fields.P_GrName"
        '
        'p_GrNameCaptionTextBox
        '
        Me.p_GrNameCaptionTextBox.CanGrow = True
        Me.p_GrNameCaptionTextBox.Location = New PointU(Unit.Cm(0.658R), Unit.Cm(0.0R))
        Me.p_GrNameCaptionTextBox.Name = "p_GrNameCaptionTextBox"
        Me.p_GrNameCaptionTextBox.Size = New SizeU(Unit.Cm(1.558R), Unit.Cm(0.546R))
        Me.p_GrNameCaptionTextBox.StyleName = "Caption"
        Me.p_GrNameCaptionTextBox.Value = "กลุ่มสินค้า"
        '
        'p_IDCaptionTextBox
        '
        Me.p_IDCaptionTextBox.CanGrow = True
        Me.p_IDCaptionTextBox.Location = New PointU(Unit.Cm(3.278R), Unit.Cm(0.546R))
        Me.p_IDCaptionTextBox.Name = "p_IDCaptionTextBox"
        Me.p_IDCaptionTextBox.Size = New SizeU(Unit.Cm(2.021R), Unit.Cm(0.7R))
        Me.p_IDCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(242, 242, 242)
        Me.p_IDCaptionTextBox.Style.Font.Bold = True
        Me.p_IDCaptionTextBox.Style.TextAlign = HorizontalAlign.Center
        Me.p_IDCaptionTextBox.StyleName = "Caption"
        Me.p_IDCaptionTextBox.Value = "รหัสสินค้า"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New PointU(Unit.Cm(5.299R), Unit.Cm(0.546R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(Unit.Cm(2.7R), Unit.Cm(0.7R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.FromArgb(242, 242, 242)
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "ชื่อสินค้า"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New PointU(Unit.Cm(8.0R), Unit.Cm(0.546R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(Unit.Cm(1.699R), Unit.Cm(0.7R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.FromArgb(242, 242, 242)
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox2.StyleName = "Caption"
        Me.TextBox2.Value = "จำนวน"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New PointU(Unit.Cm(11.199R), Unit.Cm(0.546R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New SizeU(Unit.Cm(2.279R), Unit.Cm(0.7R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.FromArgb(242, 242, 242)
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "รวมต้นทุน"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New PointU(Unit.Cm(13.478R), Unit.Cm(0.546R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(Unit.Cm(2.4R), Unit.Cm(0.7R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.FromArgb(242, 242, 242)
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox4.StyleName = "Caption"
        Me.TextBox4.Value = "รวมราคาขาย"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New PointU(Unit.Cm(9.699R), Unit.Cm(0.546R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(Unit.Cm(1.5R), Unit.Cm(0.7R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.FromArgb(242, 242, 242)
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox5.StyleName = "Caption"
        Me.TextBox5.Value = "หน่วยนับ"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New PointU(Unit.Cm(15.878R), Unit.Cm(0.546R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(Unit.Cm(2.264R), Unit.Cm(0.7R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.FromArgb(242, 242, 242)
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox6.StyleName = "Caption"
        Me.TextBox6.Value = "ผลกำไร"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New PointU(Unit.Cm(0.3R), Unit.Cm(0.546R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(Unit.Cm(0.783R), Unit.Cm(0.7R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.FromArgb(242, 242, 242)
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox7.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox7.StyleName = "Caption"
        Me.TextBox7.Value = "*"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New PointU(Unit.Cm(18.142R), Unit.Cm(0.546R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(Unit.Cm(1.858R), Unit.Cm(0.7R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.FromArgb(242, 242, 242)
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox8.StyleName = "Caption"
        Me.TextBox8.Value = "ผลกำไร %"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox38.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.0R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New SizeU(Unit.Cm(0.657R), Unit.Cm(0.546R))
        Me.TextBox38.Style.Color = System.Drawing.Color.Black
        Me.TextBox38.Style.Font.Bold = True
        Me.TextBox38.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox38.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox38.StyleName = "Data"
        Me.TextBox38.Value = "=RowNumber()"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Location = New PointU(Unit.Cm(1.083R), Unit.Cm(0.546R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New SizeU(Unit.Cm(2.195R), Unit.Cm(0.705R))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.FromArgb(242, 242, 242)
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox17.StyleName = "Caption"
        Me.TextBox17.Value = "วันที่ขาย"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=dbhost.example\SQLEXPRESS;Initial Catalog=Database_Stock;Integrated Security=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Unit.Cm(0.91R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageInfoTextBox, Me.TextBox19, Me.TextBox34, Me.TextBox37, Me.currentTimeTextBox, Me.TextBox36, Me.Txt_To_Day, Me.Lbl_To_Day, Me.Txt_From_Day, Me.Lbl_From_Day})
        Me.pageHeader.Name = "pageHeader"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.pageInfoTextBox.Location = New PointU(Unit.Cm(18.42R), Unit.Cm(0.1R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New SizeU(Unit.Cm(0.552R), Unit.Cm(0.391R))
        Me.pageInfoTextBox.Style.Font.Size = Unit.Point(9.0R)
        Me.pageInfoTextBox.Style.TextAlign = HorizontalAlign.Center
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber"
        '
        'TextBox19
        '
        Me.TextBox19.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox19.Location = New PointU(Unit.Cm(19.246R), Unit.Cm(0.1R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New SizeU(Unit.Cm(0.55R), Unit.Cm(0.391R))
        Me.TextBox19.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox19.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox19.StyleName = "PageInfo"
        Me.TextBox19.Value = "= PageCount"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New PointU(Unit.Cm(19.034R), Unit.Cm(0.1R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New SizeU(Unit.Cm(0.149R), Unit.Cm(0.391R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox34.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox34.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "/"
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New PointU(Unit.Cm(17.4R), Unit.Cm(0.1R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New SizeU(Unit.Cm(0.942R), Unit.Cm(0.391R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox37.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox37.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox37.StyleName = "Caption"
        Me.TextBox37.Value = "หน้า"
        '
        'currentTimeTextBox
        '
        Me.currentTimeTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.currentTimeTextBox.Format = "{0:s}"
        Me.currentTimeTextBox.Location = New PointU(Unit.Cm(16.6R), Unit.Cm(0.5R))
        Me.currentTimeTextBox.Name = "currentTimeTextBox"
        Me.currentTimeTextBox.Size = New SizeU(Unit.Cm(3.2R), Unit.Cm(0.4R))
        Me.currentTimeTextBox.Style.Font.Size = Unit.Point(9.0R)
        Me.currentTimeTextBox.Style.TextAlign = HorizontalAlign.Right
        Me.currentTimeTextBox.StyleName = "PageInfo"
        Me.currentTimeTextBox.Value = "=NOW()"
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = True
        Me.TextBox36.Location = New PointU(Unit.Cm(15.6R), Unit.Cm(0.5R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New SizeU(Unit.Cm(0.917R), Unit.Cm(0.4R))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox36.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox36.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox36.StyleName = "Caption"
        Me.TextBox36.Value = "พิมพ์"
        '
        'Txt_To_Day
        '
        Me.Txt_To_Day.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_To_Day.Format = "{0:s}"
        Me.Txt_To_Day.Location = New PointU(Unit.Cm(5.359R), Unit.Cm(0.51R))
        Me.Txt_To_Day.Name = "Txt_To_Day"
        Me.Txt_To_Day.Size = New SizeU(Unit.Cm(3.21R), Unit.Cm(0.4R))
        Me.Txt_To_Day.Style.Font.Size = Unit.Point(9.0R)
        Me.Txt_To_Day.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_To_Day.StyleName = "PageInfo"
        Me.Txt_To_Day.Value = ""
        '
        'Lbl_To_Day
        '
        Me.Lbl_To_Day.CanGrow = True
        Me.Lbl_To_Day.Location = New PointU(Unit.Cm(4.28R), Unit.Cm(0.51R))
        Me.Lbl_To_Day.Name = "Lbl_To_Day"
        Me.Lbl_To_Day.Size = New SizeU(Unit.Cm(1.079R), Unit.Cm(0.4R))
        Me.Lbl_To_Day.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Lbl_To_Day.Style.Font.Size = Unit.Point(8.0R)
        Me.Lbl_To_Day.Style.TextAlign = HorizontalAlign.Center
        Me.Lbl_To_Day.StyleName = "Caption"
        Me.Lbl_To_Day.Value = "ถึงวันที่"
        '
        'Txt_From_Day
        '
        Me.Txt_From_Day.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_From_Day.Format = "{0:s}"
        Me.Txt_From_Day.Location = New PointU(Unit.Cm(1.083R), Unit.Cm(0.51R))
        Me.Txt_From_Day.Name = "Txt_From_Day"
        Me.Txt_From_Day.Size = New SizeU(Unit.Cm(3.196R), Unit.Cm(0.4R))
        Me.Txt_From_Day.Style.Font.Size = Unit.Point(9.0R)
        Me.Txt_From_Day.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_From_Day.StyleName = "PageInfo"
        Me.Txt_From_Day.Value = ""
        '
        'Lbl_From_Day
        '
        Me.Lbl_From_Day.CanGrow = True
        Me.Lbl_From_Day.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.51R))
        Me.Lbl_From_Day.Name = "Lbl_From_Day"
        Me.Lbl_From_Day.Size = New SizeU(Unit.Cm(1.083R), Unit.Cm(0.4R))
        Me.Lbl_From_Day.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Lbl_From_Day.Style.Font.Size = Unit.Point(8.0R)
        Me.Lbl_From_Day.Style.TextAlign = HorizontalAlign.Right
        Me.Lbl_From_Day.StyleName = "Caption"
        Me.Lbl_From_Day.Value = "วันที่"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Unit.Cm(0.3R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Unit.Cm(0.99R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Title})
        Me.reportHeader.Name = "reportHeader"
        '
        'Txt_Title
        '
        Me.Txt_Title.Location = New PointU(Unit.Cm(4.9R), Unit.Cm(0.0R))
        Me.Txt_Title.Name = "Txt_Title"
        Me.Txt_Title.Size = New SizeU(Unit.Cm(10.2R), Unit.Cm(0.89R))
        Me.Txt_Title.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.Txt_Title.Style.TextAlign = HorizontalAlign.Center
        Me.Txt_Title.StyleName = "Title"
        Me.Txt_Title.Value = "รายงานผลกำไร-ขาดทุน(รายเดือน)"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Unit.Cm(0.911R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox28, Me.TextBox27, Me.TextBox26, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33})
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.BorderStyle.Top = BorderType.Dashed
        Me.reportFooter.Style.BorderWidth.Top = Unit.Pixel(1.0R)
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = True
        Me.TextBox28.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox28.Format = "{0:N2}"
        Me.TextBox28.Location = New PointU(Unit.Cm(15.89R), Unit.Cm(0.111R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New SizeU(Unit.Cm(2.252R), Unit.Cm(0.653R))
        Me.TextBox28.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox28.Style.BorderWidth.Bottom = Unit.Point(1.5R)
        Me.TextBox28.Style.Color = System.Drawing.Color.Navy
        Me.TextBox28.Style.Font.Bold = True
        Me.TextBox28.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox28.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox28.StyleName = "Data"
        Me.TextBox28.Value = "= SUM(Fields.Price_Balanc)"
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = True
        Me.TextBox27.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox27.Format = "{0:N2}"
        Me.TextBox27.Location = New PointU(Unit.Cm(18.142R), Unit.Cm(0.111R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New SizeU(Unit.Cm(1.258R), Unit.Cm(0.653R))
        Me.TextBox27.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox27.Style.BorderWidth.Bottom = Unit.Point(1.5R)
        Me.TextBox27.Style.Color = System.Drawing.Color.Navy
        Me.TextBox27.Style.Font.Bold = True
        Me.TextBox27.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox27.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox27.StyleName = "Data"
        Me.TextBox27.Value = "= IIf(SUM(Fields.P_T_PriceS) = 0, Null, (SUM(Fields.Price_Balanc)*100)/ IIf(SUM(Fields.P_T_PriceS) = 0, 1, SUM(Fields.P_T_PriceS)))"
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = True
        Me.TextBox26.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox26.Format = "{0:N2}"
        Me.TextBox26.Location = New PointU(Unit.Cm(19.4R), Unit.Cm(0.111R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New SizeU(Unit.Cm(0.6R), Unit.Cm(0.653R))
        Me.TextBox26.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox26.Style.BorderWidth.Bottom = Unit.Point(1.5R)
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox26.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox26.StyleName = "Data"
        Me.TextBox26.Value = "%"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox29.Format = "{0:N2}"
        Me.TextBox29.Location = New PointU(Unit.Cm(13.489R), Unit.Cm(0.111R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New SizeU(Unit.Cm(2.401R), Unit.Cm(0.653R))
        Me.TextBox29.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox29.Style.BorderWidth.Bottom = Unit.Point(1.5R)
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox29.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox29.StyleName = "Data"
        Me.TextBox29.Value = "= SUM(Fields.P_T_PriceS)"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox30.Format = "{0:N2}"
        Me.TextBox30.Location = New PointU(Unit.Cm(11.199R), Unit.Cm(0.111R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New SizeU(Unit.Cm(2.279R), Unit.Cm(0.653R))
        Me.TextBox30.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox30.Style.BorderWidth.Bottom = Unit.Point(1.5R)
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox30.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox30.StyleName = "Data"
        Me.TextBox30.Value = "= SUM(Fields.P_T_Price)"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox31.Format = "{0:N2}"
        Me.TextBox31.Location = New PointU(Unit.Cm(8.003R), Unit.Cm(0.111R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New SizeU(Unit.Cm(1.7R), Unit.Cm(0.653R))
        Me.TextBox31.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox31.Style.BorderWidth.Bottom = Unit.Point(1.5R)
        Me.TextBox31.Style.Font.Bold = True
        Me.TextBox31.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox31.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox31.StyleName = "Data"
        Me.TextBox31.Value = "= SUM(Fields.P_Qtyout)"
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New PointU(Unit.Cm(5.778R), Unit.Cm(0.111R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New SizeU(Unit.Cm(2.225R), Unit.Cm(0.653R))
        Me.TextBox32.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox32.Style.BorderWidth.Bottom = Unit.Point(1.5R)
        Me.TextBox32.Style.Font.Bold = True
        Me.TextBox32.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox32.StyleName = "Caption"
        Me.TextBox32.Value = "ยอดรวมสุทธิ"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = True
        Me.TextBox33.Location = New PointU(Unit.Cm(9.703R), Unit.Cm(0.111R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New SizeU(Unit.Cm(1.496R), Unit.Cm(0.653R))
        Me.TextBox33.Style.BorderStyle.Bottom = BorderType.Dashed
        Me.TextBox33.Style.BorderWidth.Bottom = Unit.Point(1.5R)
        Me.TextBox33.Style.Font.Bold = True
        Me.TextBox33.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox33.StyleName = "Caption"
        Me.TextBox33.Value = ""
        '
        'detail
        '
        Me.detail.Height = Unit.Cm(0.653R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.p_IDDataTextBox, Me.TextBox35, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox18})
        Me.detail.Name = "detail"
        '
        'p_IDDataTextBox
        '
        Me.p_IDDataTextBox.CanGrow = True
        Me.p_IDDataTextBox.Location = New PointU(Unit.Cm(3.278R), Unit.Cm(0.0R))
        Me.p_IDDataTextBox.Name = "p_IDDataTextBox"
        Me.p_IDDataTextBox.Size = New SizeU(Unit.Cm(2.021R), Unit.Cm(0.642R))
        Me.p_IDDataTextBox.Style.Font.Size = Unit.Point(10.0R)
        Me.p_IDDataTextBox.Style.TextAlign = HorizontalAlign.Center
        Me.p_IDDataTextBox.StyleName = "Data"
        Me.p_IDDataTextBox.Value = "=Fields.P_ID"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox35.Location = New PointU(Unit.Cm(0.3R), Unit.Cm(0.0R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New SizeU(Unit.Cm(0.783R), Unit.Cm(0.642R))
        Me.TextBox35.Style.Color = System.Drawing.Color.Black
        Me.TextBox35.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox35.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox35.StyleName = "Data"
        Me.TextBox35.Value = "=RowNumber()"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New PointU(Unit.Cm(5.299R), Unit.Cm(0.0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New SizeU(Unit.Cm(2.7R), Unit.Cm(0.642R))
        Me.TextBox9.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox9.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox9.StyleName = "Data"
        Me.TextBox9.Value = "= Fields.P_Name"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox10.Format = "{0:N2}"
        Me.TextBox10.Location = New PointU(Unit.Cm(8.0R), Unit.Cm(0.0R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New SizeU(Unit.Cm(1.699R), Unit.Cm(0.642R))
        Me.TextBox10.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox10.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox10.StyleName = "Data"
        Me.TextBox10.Value = "= Fields.P_Qtyout"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New PointU(Unit.Cm(9.699R), Unit.Cm(0.0R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New SizeU(Unit.Cm(1.5R), Unit.Cm(0.642R))
        Me.TextBox11.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox11.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox11.StyleName = "Data"
        Me.TextBox11.Value = "= Fields.P_Unit"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox12.Format = "{0:N2}"
        Me.TextBox12.Location = New PointU(Unit.Cm(11.199R), Unit.Cm(0.0R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New SizeU(Unit.Cm(2.279R), Unit.Cm(0.653R))
        Me.TextBox12.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox12.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox12.StyleName = "Data"
        Me.TextBox12.Value = "= Fields.P_T_Price"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox13.Format = "{0:N2}"
        Me.TextBox13.Location = New PointU(Unit.Cm(13.478R), Unit.Cm(0.0R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New SizeU(Unit.Cm(2.4R), Unit.Cm(0.653R))
        Me.TextBox13.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox13.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox13.StyleName = "Data"
        Me.TextBox13.Value = "= Fields.P_T_PriceS"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox14.Format = "{0:N2}"
        Me.TextBox14.Location = New PointU(Unit.Cm(15.878R), Unit.Cm(0.0R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New SizeU(Unit.Cm(2.264R), Unit.Cm(0.642R))
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox14.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox14.StyleName = "Data"
        Me.TextBox14.Value = "= Fields.Price_Balanc"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox15.Format = "{0:N2}"
        Me.TextBox15.Location = New PointU(Unit.Cm(18.142R), Unit.Cm(0.0R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New SizeU(Unit.Cm(1.258R), Unit.Cm(0.642R))
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox15.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox15.StyleName = "Data"
        Me.TextBox15.Value = "= IIf(Fields.P_T_PriceS = 0, Null, (Fields.Price_Balanc*100)/ IIf(Fields.P_T_PriceS = 0, 1, Fields.P_T_PriceS))"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox16.Format = "{0:N2}"
        Me.TextBox16.Location = New PointU(Unit.Cm(19.4R), Unit.Cm(0.0R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New SizeU(Unit.Cm(0.6R), Unit.Cm(0.653R))
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox16.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox16.StyleName = "Data"
        Me.TextBox16.Value = "%"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Location = New PointU(Unit.Cm(1.083R), Unit.Cm(0.0R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New SizeU(Unit.Cm(2.195R), Unit.Cm(0.653R))
        Me.TextBox18.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox18.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox18.StyleName = "Data"
        Me.TextBox18.Value = "= Fields.Bil_dateTH"
        '
        'Report_Print_Preview_Cos_Sale_Balanc
        '
        Me.DataSource = Me.SqlDataSource1
        labelsGroup.GroupFooter = Me.labelsGroupFooterSection
        labelsGroup.GroupHeader = Me.labelsGroupHeaderSection
        labelsGroup.Name = "labelsGroup"
        p_GrNameGroup.GroupFooter = Me.p_GrNameGroupFooterSection
        p_GrNameGroup.GroupHeader = Me.p_GrNameGroupHeaderSection
        p_GrNameGroup.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.P_GrName"))
        p_GrNameGroup.Name = "p_GrNameGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {labelsGroup, p_GrNameGroup})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.p_GrNameGroupHeaderSection, Me.p_GrNameGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Report_Print_Preview_Cos_Sale_Balanc"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New MarginsU(Unit.Mm(5.0R), Unit.Mm(5.0R), Unit.Mm(5.0R), Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New ISelector() {New StyleSelector("Title")})
        StyleRule1.Style.Color = System.Drawing.Color.Black
        StyleRule1.Style.Font.Bold = True
        StyleRule1.Style.Font.Italic = False
        StyleRule1.Style.Font.Name = "Tahoma"
        StyleRule1.Style.Font.Size = Unit.Point(18.0R)
        StyleRule1.Style.Font.Strikeout = False
        StyleRule1.Style.Font.Underline = False
        StyleRule2.Selectors.AddRange(New ISelector() {New StyleSelector("Caption")})
        StyleRule2.Style.Color = System.Drawing.Color.Black
        StyleRule2.Style.Font.Name = "Tahoma"
        StyleRule2.Style.Font.Size = Unit.Point(10.0R)
        StyleRule2.Style.VerticalAlign = VerticalAlign.Middle
        StyleRule3.Selectors.AddRange(New ISelector() {New StyleSelector("Data")})
        StyleRule3.Style.Font.Name = "Tahoma"
        StyleRule3.Style.Font.Size = Unit.Point(9.0R)
        StyleRule3.Style.VerticalAlign = VerticalAlign.Middle
        StyleRule4.Selectors.AddRange(New ISelector() {New StyleSelector("PageInfo")})
        StyleRule4.Style.Font.Name = "Tahoma"
        StyleRule4.Style.Font.Size = Unit.Point(8.0R)
        StyleRule4.Style.VerticalAlign = VerticalAlign.Middle
        Me.StyleSheet.AddRange(New StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4})
        Me.Width = Unit.Cm(20.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' The constructor only builds the layout. The query in SqlDataSource1 runs later, when the
    ''' report is processed for preview or print.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
