' Defines a printed A4 sales report that lists bill lines from a SQL Server query, with subtotals
' for each day and month and a grand total. InitializeComponent builds every section, text box and
' style rule, and binds the report to SqlDataSource1. It nests four groups so that each day's rows
' sit inside a month, inside a year, inside one outer labels group.
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

''' <summary>
''' Groups nest as labels, then FromYear, then Month_TH, then FT_Date. Each footer SUM covers only
''' its own group, and the report footer covers every row.
''' </summary>
Public Class Report_Sale_Detail_Day
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Every field is assigned inside InitializeComponent, so no member may be used before this
    ''' call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Rows come from Data_Bill_Sale inner-joined to PRODUCT, so a bill line whose Prd_ID has no
    ''' PRODUCT row is left out. FT_Date BETWEEN includes both end dates. Branch and sale type are
    ''' matched with LIKE, so a value containing % matches several. The four parameters must be set
    ''' before rendering.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_Sale_Detail_Day))
        Dim resources_SqlDataSource1_SelectCommand As System.String = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "select Data_Bill_Sale.Prd_ID,Data_Bill_Sale.Prd_Name, Data_Bill_Sale.Prd_Sale, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (PRODUCT.Prd_Price_Cost * Data_Bill_Sale.Qty) as Prd_Cost, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Data_Bill_Sale.Prd_Sale_CostNoVat, (Data_Bill_Sale.Qty) as Qty,  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " PRODUCT.Prd_Price_Cost * (Data_Bill_Sale.Qty) as Prd_SaleCostNoVat, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "((Data_Bill_Sale.Prd_Sale * Data_Bill_Sale.Qty) - Data_Bill_Sale.Total_prd_Discount) As Prd_SaleNex, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Data_Bill_Sale.SA_ID,Data_Bill_Sale.SA_Date,Data_Bill_Sale.Customer_ID,Data_Bill_Sale.Customer_Name,Data_Bill_Sale.SA_Total,Data_Bill_Sale.SA_TotalQty," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Data_Bill_Sale.Total_prd_Discount,Data_Bill_Sale.FT_Date,Data_Bill_Sale.Branch_ID,Data_Bill_Sale.Branch_Name,Data_Bill_Sale.SaleType, DAY( Data_Bill_Sale.SA_Date ) as Days " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from(Data_Bill_Sale INNER JOIN PRODUCT ON Data_Bill_Sale.Prd_ID = PRODUCT.Prd_ID)  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Where FT_Date between  @DT_Start  and @DT_End   And  b_status='0pp' And  Data_Bill_Sale.branch_ID like  @Branch_ID  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "And Data_Bill_Sale.SaleType like  @SaleType   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "order by Data_Bill_Sale.FT_Date , Data_Bill_Sale.SA_ID"
        Dim reportGroup1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim reportGroup2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim reportGroup3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim reportGroup4 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.fromYearGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.fromYearGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.month_THGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.month_THGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.fromYearDataTextBox = New Telerik.Reporting.TextBox()
        Me.month_THDataTextBox = New Telerik.Reporting.TextBox()
        Me.fT_DateGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.fT_DateGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.fT_DateDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.prd_NameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.prd_SaleCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.prd_QtyCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.prd_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.Txt_Title = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.txt_Date1 = New Telerik.Reporting.TextBox()
        Me.txt_Date2 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.Txt_User_Name = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.prd_SaleDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_QtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_Prd_SaleNexDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.prd_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.10600000619888306R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.Visible = False
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13200000822544098R)
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'fromYearGroupFooterSection
        '
        Me.fromYearGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.10600000619888306R)
        Me.fromYearGroupFooterSection.Name = "fromYearGroupFooterSection"
        '
        'fromYearGroupHeaderSection
        '
        Me.fromYearGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.10600000619888306R)
        Me.fromYearGroupHeaderSection.Name = "fromYearGroupHeaderSection"
        '
        'month_THGroupFooterSection
        '
        Me.month_THGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R)
        Me.month_THGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox23, Me.TextBox12, Me.TextBox10, Me.TextBox11})
        Me.month_THGroupFooterSection.Name = "month_THGroupFooterSection"
        Me.month_THGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.month_THGroupFooterSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = True
        Me.TextBox23.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox23.Format = "{0:N2}"
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.597000122070313R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4970000982284546R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.StyleName = "Data"
        Me.TextBox23.Value = "= SUM(Fields.Total_prd_Discount)"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.393000602722168R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3939999341964722R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.StyleName = "Data"
        Me.TextBox12.Value = "= SUM(Fields.Qty)"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6409997940063477R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.6669998168945313R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.StyleName = "Caption"
        Me.TextBox10.Value = "= ""รวมยอดเดือน ( ""+ Fields.Month_TH+"" ) : """
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox11.Format = "{0:N2}"
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.152999877929688R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6880000829696655R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.StyleName = "Data"
        Me.TextBox11.Value = "= SUM(Fields.Prd_SaleNex)"
        '
        'month_THGroupHeaderSection
        '
        Me.month_THGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.48199999332427979R)
        Me.month_THGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.fromYearDataTextBox, Me.month_THDataTextBox})
        Me.month_THGroupHeaderSection.Name = "month_THGroupHeaderSection"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0020000000949949026R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2660000324249268R), Telerik.Reporting.Drawing.Unit.Cm(0.46099999547004697R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.StyleName = "Data"
        Me.TextBox3.Value = "ประจำเดือน"
        '
        'fromYearDataTextBox
        '
        Me.fromYearDataTextBox.CanGrow = True
        Me.fromYearDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.fromYearDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.fromYearDataTextBox.Name = "fromYearDataTextBox"
        Me.fromYearDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9319999217987061R), Telerik.Reporting.Drawing.Unit.Cm(0.46099999547004697R))
        Me.fromYearDataTextBox.Style.Color = System.Drawing.Color.Navy
        Me.fromYearDataTextBox.Style.Font.Bold = True
        Me.fromYearDataTextBox.StyleName = "Data"
        Me.fromYearDataTextBox.Value = "=Fields.FromYear"
        '
        'month_THDataTextBox
        '
        Me.month_THDataTextBox.CanGrow = True
        Me.month_THDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2679998874664307R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.month_THDataTextBox.Name = "month_THDataTextBox"
        Me.month_THDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5320000648498535R), Telerik.Reporting.Drawing.Unit.Cm(0.46099999547004697R))
        Me.month_THDataTextBox.Style.Color = System.Drawing.Color.Navy
        Me.month_THDataTextBox.Style.Font.Bold = True
        Me.month_THDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.month_THDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.month_THDataTextBox.StyleName = "Data"
        Me.month_THDataTextBox.Value = "=Fields.Month_TH"
        '
        'fT_DateGroupFooterSection
        '
        Me.fT_DateGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.fT_DateGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox22, Me.TextBox9, Me.TextBox8, Me.TextBox7, Me.TextBox6})
        Me.fT_DateGroupFooterSection.Name = "fT_DateGroupFooterSection"
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = True
        Me.TextBox22.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox22.Format = "{0:N2}"
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.597000122070313R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4970000982284546R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.TextBox22.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.StyleName = "Data"
        Me.TextBox22.Value = "= SUM(Fields.Total_prd_Discount)"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.6210000514984131R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.StyleName = "Caption"
        Me.TextBox9.Value = "ยอดรวม :"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox8.Format = "{0:N2}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.152999877929688R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7470000982284546R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.StyleName = "Data"
        Me.TextBox8.Value = "= SUM(Fields.Prd_SaleNex)"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.406000137329102R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3939999341964722R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.StyleName = "Data"
        Me.TextBox7.Value = "= SUM(Fields.Qty)"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox6.Format = "{0:N2}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7970000505447388R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "= SUM(Fields.Prd_Sale)"
        '
        'fT_DateGroupHeaderSection
        '
        Me.fT_DateGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R)
        Me.fT_DateGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.fT_DateDataTextBox, Me.TextBox4, Me.TextBox14, Me.TextBox27, Me.TextBox15, Me.prd_NameCaptionTextBox, Me.prd_SaleCaptionTextBox, Me.prd_QtyCaptionTextBox, Me.prd_IDCaptionTextBox, Me.TextBox36, Me.TextBox35})
        Me.fT_DateGroupHeaderSection.Name = "fT_DateGroupHeaderSection"
        '
        'fT_DateDataTextBox
        '
        Me.fT_DateDataTextBox.CanGrow = True
        Me.fT_DateDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.fT_DateDataTextBox.Format = "{0:dd-MM-yyyy}"
        Me.fT_DateDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.fT_DateDataTextBox.Name = "fT_DateDataTextBox"
        Me.fT_DateDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.46099999547004697R))
        Me.fT_DateDataTextBox.Style.Color = System.Drawing.Color.Navy
        Me.fT_DateDataTextBox.Style.Font.Bold = True
        Me.fT_DateDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.fT_DateDataTextBox.StyleName = "Data"
        Me.fT_DateDataTextBox.Value = "=Fields.FT_Date"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2969999313354492R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.97000002861022949R), Telerik.Reporting.Drawing.Unit.Cm(0.46099999547004697R))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.StyleName = "Data"
        Me.TextBox4.Value = "วันที่"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4970000982284546R), Telerik.Reporting.Drawing.Unit.Cm(0.47900000214576721R))
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.StyleName = "Caption"
        Me.TextBox14.Value = "ส่วนลด"
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = True
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.152999877929688R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7470000982284546R), Telerik.Reporting.Drawing.Unit.Cm(0.47900000214576721R))
        Me.TextBox27.Style.Font.Bold = True
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.StyleName = "Caption"
        Me.TextBox27.Value = "รวมราคา"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5380000472068787R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7619998455047607R), Telerik.Reporting.Drawing.Unit.Cm(0.47900000214576721R))
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.StyleName = "Caption"
        Me.TextBox15.Value = "เลขที่บิล"
        '
        'prd_NameCaptionTextBox
        '
        Me.prd_NameCaptionTextBox.CanGrow = True
        Me.prd_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.prd_NameCaptionTextBox.Name = "prd_NameCaptionTextBox"
        Me.prd_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3080000877380371R), Telerik.Reporting.Drawing.Unit.Cm(0.47900000214576721R))
        Me.prd_NameCaptionTextBox.Style.Font.Bold = True
        Me.prd_NameCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.prd_NameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_NameCaptionTextBox.StyleName = "Caption"
        Me.prd_NameCaptionTextBox.Value = "รายการ"
        '
        'prd_SaleCaptionTextBox
        '
        Me.prd_SaleCaptionTextBox.CanGrow = True
        Me.prd_SaleCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.prd_SaleCaptionTextBox.Name = "prd_SaleCaptionTextBox"
        Me.prd_SaleCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7970000505447388R), Telerik.Reporting.Drawing.Unit.Cm(0.47900000214576721R))
        Me.prd_SaleCaptionTextBox.Style.Font.Bold = True
        Me.prd_SaleCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.prd_SaleCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_SaleCaptionTextBox.StyleName = "Caption"
        Me.prd_SaleCaptionTextBox.Value = "ราคา/หน่วย"
        '
        'prd_QtyCaptionTextBox
        '
        Me.prd_QtyCaptionTextBox.CanGrow = True
        Me.prd_QtyCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.prd_QtyCaptionTextBox.Name = "prd_QtyCaptionTextBox"
        Me.prd_QtyCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.47900000214576721R))
        Me.prd_QtyCaptionTextBox.Style.Font.Bold = True
        Me.prd_QtyCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.prd_QtyCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_QtyCaptionTextBox.StyleName = "Caption"
        Me.prd_QtyCaptionTextBox.Value = "จำนวน"
        '
        'prd_IDCaptionTextBox
        '
        Me.prd_IDCaptionTextBox.CanGrow = True
        Me.prd_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.3000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.prd_IDCaptionTextBox.Name = "prd_IDCaptionTextBox"
        Me.prd_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.47900000214576721R))
        Me.prd_IDCaptionTextBox.Style.Font.Bold = True
        Me.prd_IDCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.prd_IDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_IDCaptionTextBox.StyleName = "Caption"
        Me.prd_IDCaptionTextBox.Value = "รหัสสินค้า"
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = True
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.63899999856948853R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.89900001883506775R), Telerik.Reporting.Drawing.Unit.Cm(0.47900000214576721R))
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.StyleName = "Caption"
        Me.TextBox36.Value = "*"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.55099999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907105R), Telerik.Reporting.Drawing.Unit.Cm(0.46099999547004697R))
        Me.TextBox35.Style.Font.Bold = True
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.StyleName = "Data"
        Me.TextBox35.Value = "=RowNumber()"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=pos-server.example\SQLEXPRESS;Initial Catalog=Database_POS;Integrated Security=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources_SqlDataSource1_SelectCommand
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8999999761581421R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Title, Me.TextBox31, Me.TextBox32, Me.txt_Date1, Me.txt_Date2, Me.TextBox24, Me.TextBox2, Me.TextBox1, Me.TextBox25, Me.TextBox33, Me.TextBox34, Me.Txt_User_Name, Me.TextBox21})
        Me.pageHeader.Name = "pageHeader"
        '
        'Txt_Title
        '
        Me.Txt_Title.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.6999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Txt_Title.Name = "Txt_Title"
        Me.Txt_Title.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.7089996337890625R), Telerik.Reporting.Drawing.Unit.Cm(0.66200000047683716R))
        Me.Txt_Title.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Title.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.Txt_Title.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Title.StyleName = "Title"
        Me.Txt_Title.Value = "รายงานการขายแยกตามวันที่"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.17499999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.88900001347064972R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0749999284744263R), Telerik.Reporting.Drawing.Unit.Cm(0.46200001239776611R))
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.StyleName = "Caption"
        Me.TextBox31.Value = "จากวันที่"
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.88900001347064972R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0749999284744263R), Telerik.Reporting.Drawing.Unit.Cm(0.46200001239776611R))
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.StyleName = "Caption"
        Me.TextBox32.Value = "ถึงวันที่"
        '
        'txt_Date1
        '
        Me.txt_Date1.CanGrow = True
        Me.txt_Date1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2969999313354492R), Telerik.Reporting.Drawing.Unit.Cm(0.86800003051757813R))
        Me.txt_Date1.Name = "txt_Date1"
        Me.txt_Date1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3420000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.48300001025199893R))
        Me.txt_Date1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_Date1.StyleName = "Data"
        Me.txt_Date1.Value = ""
        '
        'txt_Date2
        '
        Me.txt_Date2.CanGrow = True
        Me.txt_Date2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.8529999256134033R), Telerik.Reporting.Drawing.Unit.Cm(0.88900001347064972R))
        Me.txt_Date2.Name = "txt_Date2"
        Me.txt_Date2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3420000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.46200001239776611R))
        Me.txt_Date2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_Date2.StyleName = "Data"
        Me.txt_Date2.Value = ""
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.78600025177002R), Telerik.Reporting.Drawing.Unit.Cm(0.27499999999999997R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599000096321106R), Telerik.Reporting.Drawing.Unit.Cm(0.46199998259544373R))
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.StyleName = "Caption"
        Me.TextBox24.Value = "หน้า"
        '
        'TextBox2
        '
        Me.TextBox2.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.463000297546387R), Telerik.Reporting.Drawing.Unit.Cm(0.27499999999999997R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55200004577636719R), Telerik.Reporting.Drawing.Unit.Cm(0.47100001573562622R))
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.StyleName = "PageInfo"
        Me.TextBox2.Value = "=PageNumber"
        '
        'TextBox1
        '
        Me.TextBox1.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox1.Format = "{0:s}"
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.66400032043457R), Telerik.Reporting.Drawing.Unit.Cm(0.86800003051757813R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1980001926422119R), Telerik.Reporting.Drawing.Unit.Cm(0.497000008821487R))
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.StyleName = "PageInfo"
        Me.TextBox1.Value = "=NOW()"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.902000427246094R), Telerik.Reporting.Drawing.Unit.Cm(0.88900001347064972R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.70499998331069946R), Telerik.Reporting.Drawing.Unit.Cm(0.47599998116493225R))
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.StyleName = "Caption"
        Me.TextBox25.Value = "พิมพ์"
        '
        'TextBox33
        '
        Me.TextBox33.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.288999557495117R), Telerik.Reporting.Drawing.Unit.Cm(0.2540000081062317R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55200004577636719R), Telerik.Reporting.Drawing.Unit.Cm(0.47100001573562622R))
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox33.StyleName = "PageInfo"
        Me.TextBox33.Value = "= PageCount"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.077000617980957R), Telerik.Reporting.Drawing.Unit.Cm(0.2540000081062317R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.14899998903274536R), Telerik.Reporting.Drawing.Unit.Cm(0.48799999058246616R))
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "/"
        '
        'Txt_User_Name
        '
        Me.Txt_User_Name.CanGrow = True
        Me.Txt_User_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0009999275207517R), Telerik.Reporting.Drawing.Unit.Cm(1.3999999761581421R))
        Me.Txt_User_Name.Name = "Txt_User_Name"
        Me.Txt_User_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5320000648498535R), Telerik.Reporting.Drawing.Unit.Cm(0.46099999547004697R))
        Me.Txt_User_Name.Style.Color = System.Drawing.Color.Navy
        Me.Txt_User_Name.Style.Font.Bold = True
        Me.Txt_User_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_User_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_User_Name.StyleName = "Data"
        Me.Txt_User_Name.Value = ""
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.73499999940395355R), Telerik.Reporting.Drawing.Unit.Cm(1.3999999761581421R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2660000324249268R), Telerik.Reporting.Drawing.Unit.Cm(0.46099999547004697R))
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.StyleName = "Data"
        Me.TextBox21.Value = "ยูเชอร์"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.10600000619888306R)
        Me.reportHeader.Name = "reportHeader"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.58799999952316284R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox26, Me.TextBox18, Me.TextBox17, Me.TextBox19})
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = True
        Me.TextBox26.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox26.Format = "{0:N2}"
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.597000122070313R), Telerik.Reporting.Drawing.Unit.Cm(0.088000002503395081R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4970000982284546R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.TextBox26.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.StyleName = "Data"
        Me.TextBox26.Value = "= SUM(Fields.Total_prd_Discount)"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.8229999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.088000002503395081R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.48400354385376R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox18.StyleName = "Caption"
        Me.TextBox18.Value = "รวมสุทธิ :"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.406000137329102R), Telerik.Reporting.Drawing.Unit.Cm(0.088000002503395081R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3939999341964722R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.TextBox17.Style.Color = System.Drawing.Color.Navy
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.StyleName = "Data"
        Me.TextBox17.Value = "= SUM(Fields.Qty)"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox19.Format = "{0:N2}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.152999877929688R), Telerik.Reporting.Drawing.Unit.Cm(0.088000002503395081R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6880000829696655R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.TextBox19.Style.Color = System.Drawing.Color.Navy
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.StyleName = "Data"
        Me.TextBox19.Value = "= SUM(Fields.Prd_SaleNex)"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox16, Me.prd_SaleDataTextBox, Me.prd_QtyDataTextBox, Me.total_Prd_SaleNexDataTextBox, Me.TextBox13, Me.prd_IDDataTextBox, Me.prd_NameDataTextBox, Me.TextBox5})
        Me.detail.Name = "detail"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox16.Format = "{0:N2}"
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.597000122070313R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.TextBox16.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.StyleName = "Data"
        Me.TextBox16.Value = "= Fields.Total_prd_Discount"
        '
        'prd_SaleDataTextBox
        '
        Me.prd_SaleDataTextBox.CanGrow = True
        Me.prd_SaleDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.prd_SaleDataTextBox.Format = "{0:N2}"
        Me.prd_SaleDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.prd_SaleDataTextBox.Name = "prd_SaleDataTextBox"
        Me.prd_SaleDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7970000505447388R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.prd_SaleDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.prd_SaleDataTextBox.StyleName = "Data"
        Me.prd_SaleDataTextBox.Value = "= Fields.Prd_Sale"
        '
        'prd_QtyDataTextBox
        '
        Me.prd_QtyDataTextBox.CanGrow = True
        Me.prd_QtyDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.prd_QtyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.098999997973442081R))
        Me.prd_QtyDataTextBox.Name = "prd_QtyDataTextBox"
        Me.prd_QtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.prd_QtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_QtyDataTextBox.StyleName = "Data"
        Me.prd_QtyDataTextBox.Value = "= Fields.Qty"
        '
        'total_Prd_SaleNexDataTextBox
        '
        Me.total_Prd_SaleNexDataTextBox.CanGrow = True
        Me.total_Prd_SaleNexDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.total_Prd_SaleNexDataTextBox.Format = "{0:N2}"
        Me.total_Prd_SaleNexDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.152999877929688R), Telerik.Reporting.Drawing.Unit.Cm(0.098999997973442081R))
        Me.total_Prd_SaleNexDataTextBox.Name = "total_Prd_SaleNexDataTextBox"
        Me.total_Prd_SaleNexDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7470000982284546R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.total_Prd_SaleNexDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.total_Prd_SaleNexDataTextBox.StyleName = "Data"
        Me.total_Prd_SaleNexDataTextBox.Value = "= Fields.Prd_SaleNex"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5380000472068787R), Telerik.Reporting.Drawing.Unit.Cm(0.098999997973442081R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7619998455047607R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox13.StyleName = "Data"
        Me.TextBox13.Value = "= Fields.SA_ID"
        '
        'prd_IDDataTextBox
        '
        Me.prd_IDDataTextBox.CanGrow = True
        Me.prd_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.3000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.prd_IDDataTextBox.Name = "prd_IDDataTextBox"
        Me.prd_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.prd_IDDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_IDDataTextBox.StyleName = "Data"
        Me.prd_IDDataTextBox.Value = "= Fields.Prd_ID"
        '
        'prd_NameDataTextBox
        '
        Me.prd_NameDataTextBox.CanGrow = True
        Me.prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.0000000000000019R), Telerik.Reporting.Drawing.Unit.Cm(0.099999999999999992R))
        Me.prd_NameDataTextBox.Name = "prd_NameDataTextBox"
        Me.prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.3079999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.44R))
        Me.prd_NameDataTextBox.StyleName = "Data"
        Me.prd_NameDataTextBox.Value = "= Fields.Prd_Name"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.63899999856948853R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.89900001883506775R), Telerik.Reporting.Drawing.Unit.Cm(0.44099998474121094R))
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "=RowNumber()"
        '
        'Report_Sale_Detail_Day
        '
        Me.DataSource = Me.SqlDataSource1
        reportGroup1.GroupFooter = Me.labelsGroupFooterSection
        reportGroup1.GroupHeader = Me.labelsGroupHeaderSection
        reportGroup1.Name = "labelsGroup"
        reportGroup2.GroupFooter = Me.fromYearGroupFooterSection
        reportGroup2.GroupHeader = Me.fromYearGroupHeaderSection
        reportGroup2.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.FromYear"))
        reportGroup2.Name = "fromYearGroup"
        reportGroup3.GroupFooter = Me.month_THGroupFooterSection
        reportGroup3.GroupHeader = Me.month_THGroupHeaderSection
        reportGroup3.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Month_TH"))
        reportGroup3.Name = "month_THGroup"
        reportGroup4.GroupFooter = Me.fT_DateGroupFooterSection
        reportGroup4.GroupHeader = Me.fT_DateGroupHeaderSection
        reportGroup4.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.FT_Date"))
        reportGroup4.Name = "fT_DateGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {reportGroup1, reportGroup2, reportGroup3, reportGroup4})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.fromYearGroupHeaderSection, Me.fromYearGroupFooterSection, Me.month_THGroupHeaderSection, Me.month_THGroupFooterSection, Me.fT_DateGroupHeaderSection, Me.fT_DateGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Report_Sale_Detail_Day"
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.899999618530273R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The labels group has no grouping expression, so all rows fall into one group. Its header is
    ''' set to print on every page and its footer is hidden.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents fromYearGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents fromYearGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents month_THGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents month_THGroupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Holds the day's date, a row number and the column captions, so the captions repeat at the
    ''' start of each day.
    ''' </summary>
    Friend WithEvents fT_DateGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Uses the "en" culture with dd-MM-yyyy, so the day header shows the same date format whatever
    ''' the machine's culture.
    ''' </summary>
    Friend WithEvents fT_DateDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents fT_DateGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' The rightmost detail column ends at 18.153 + 1.747 = 19.9 cm, the report width. That fits
    ''' A4's 210 mm less two 5 mm margins, which leaves 200 mm.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Txt_Title As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Left empty here, so the header shows nothing unless a value is set after construction.
    ''' </summary>
    Friend WithEvents txt_Date1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox2, TextBox34 and TextBox33 sit side by side to read as page number, slash, page
    ''' count.
    ''' </summary>
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Prints NOW() with the "s" format under the "en" culture, giving a yyyy-MM-ddTHH:mm:ss layout
    ''' whatever the machine's settings.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents fromYearDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents month_THDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents prd_NameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_SaleCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_QtyCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sits at about 16.6 cm, like caption TextBox14 and the footer sums TextBox22, TextBox23 and
    ''' TextBox26, so moving one discount column means moving the others to keep them aligned.
    ''' </summary>
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents prd_SaleDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_QtyDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Prd_SaleNex is worked out in the query as Prd_Sale * Qty - Total_prd_Discount. For example,
    ''' 25.00 * 4 - 10.00 = 90.00.
    ''' </summary>
    Friend WithEvents total_Prd_SaleNexDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents prd_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The Qty sums carry no Format, unlike the N2 money totals, so they print with the value's
    ''' default formatting.
    ''' </summary>
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Builds its caption by joining Month_TH into the text, so the month name comes from the
    ''' group's rows.
    ''' </summary>
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Uses the same x and width as TextBox11 in the month footer (18.153 cm and 1.688 cm), so the
    ''' grand and monthly net totals line up.
    ''' </summary>
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Left empty here, so the header shows nothing unless a value is set after construction.
    ''' </summary>
    Friend WithEvents Txt_User_Name As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Fixed caption placed just left of Txt_User_Name; both sit 1.4 cm down in the page header.
    ''' </summary>
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
End Class
