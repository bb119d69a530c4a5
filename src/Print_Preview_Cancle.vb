' Builds a one-record Telerik cancellation report whose rows come from SqlDataSource1.
' InitializeComponent creates every section and text box and places the visible items in
' totalPanel inside the report header. It then sets the A4 page and the style sheet, all between
' BeginInit and EndInit. Text boxes pull data through "= Fields.X" expressions. Each item sets
' Angsana New directly, which takes precedence over the Tahoma sizes from the Caption and Data
' style rules.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
''' <summary>
''' One-page A4 cancellation slip. All visible content sits in the report header panel; the detail
''' and footer sections are only 0.132 cm tall. The 19 cm width fills A4 inside the 10 mm margins
''' (210 − 2 × 10 = 190 mm), and the panel ends at 0.079 + 18.813 = 18.892 cm.
''' </summary>
Public Class Print_Preview_Cancle
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' InitializeComponent must run here, or the report has no sections, data source or page
    ''' settings when rendered.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_Preview_Cancle))
        Dim labelsGroup As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.totalPanel = New Telerik.Reporting.Panel()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.cL_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.cL_DetailCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.cL_DetailDataTextBox = New Telerik.Reporting.TextBox()
        Me.cL_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.cL_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.cL_PriceCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.cL_PriceDataTextBox = New Telerik.Reporting.TextBox()
        Me.cL_RemarkCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.cS_NameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.cS_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.h_NameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.h_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.pJ_FM_NameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.pJ_FM_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.cL_DateTHCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.T30 = New Telerik.Reporting.TextBox()
        Me.T30_2 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.Txt_Price_THBath = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.currentTimeTextBox = New Telerik.Reporting.TextBox()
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
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseControlMeip"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.currentTimeTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.671R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(10.568R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.totalPanel})
        Me.reportHeader.Name = "reportHeader"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.459R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.titleTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.titleTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Name = "Angsana New"
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(26.0R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "ใบยกเลิกสัญญา"
        '
        'totalPanel
        '
        Me.totalPanel.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox53, Me.cL_DateTHDataTextBox, Me.cL_DetailCaptionTextBox, Me.cL_DetailDataTextBox, Me.cL_IDCaptionTextBox, Me.cL_IDDataTextBox, Me.cL_PriceCaptionTextBox, Me.cL_PriceDataTextBox, Me.cL_RemarkCaptionTextBox, Me.cS_NameCaptionTextBox, Me.cS_NameDataTextBox, Me.h_NameCaptionTextBox, Me.h_NameDataTextBox, Me.pJ_FM_NameCaptionTextBox, Me.pJ_FM_NameDataTextBox, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox52, Me.cL_DateTHCaptionTextBox, Me.TextBox54, Me.T30, Me.T30_2, Me.TextBox55, Me.TextBox4, Me.Txt_Price_THBath})
        Me.totalPanel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.079R), Telerik.Reporting.Drawing.Unit.Cm(1.368R))
        Me.totalPanel.Name = "totalPanel"
        Me.totalPanel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.813R), Telerik.Reporting.Drawing.Unit.Cm(9.0R))
        Me.totalPanel.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.totalPanel.Style.BorderStyle.[Default] = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.totalPanel.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.totalPanel.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.totalPanel.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.totalPanel.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.totalPanel.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBox53
        '
        Me.TextBox53.CanGrow = True
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.591R), Telerik.Reporting.Drawing.Unit.Cm(6.8R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.752R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox53.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox53.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox53.Style.Font.Name = "Angsana New"
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox53.Style.Visible = True
        Me.TextBox53.StyleName = "Caption"
        Me.TextBox53.Value = ""
        '
        'cL_DateTHDataTextBox
        '
        Me.cL_DateTHDataTextBox.CanGrow = True
        Me.cL_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.692R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.cL_DateTHDataTextBox.Name = "cL_DateTHDataTextBox"
        Me.cL_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cL_DateTHDataTextBox.Style.Font.Name = "Angsana New"
        Me.cL_DateTHDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cL_DateTHDataTextBox.StyleName = "Data"
        Me.cL_DateTHDataTextBox.Value = "= Fields.CL_DateTH"
        '
        'cL_DetailCaptionTextBox
        '
        Me.cL_DetailCaptionTextBox.CanGrow = True
        Me.cL_DetailCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.279R), Telerik.Reporting.Drawing.Unit.Cm(4.1R))
        Me.cL_DetailCaptionTextBox.Name = "cL_DetailCaptionTextBox"
        Me.cL_DetailCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cL_DetailCaptionTextBox.Style.Font.Name = "Angsana New"
        Me.cL_DetailCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cL_DetailCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cL_DetailCaptionTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cL_DetailCaptionTextBox.StyleName = "Caption"
        Me.cL_DetailCaptionTextBox.Value = "เหตุผล :"
        '
        'cL_DetailDataTextBox
        '
        Me.cL_DetailDataTextBox.CanGrow = True
        Me.cL_DetailDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.291R), Telerik.Reporting.Drawing.Unit.Cm(4.1R))
        Me.cL_DetailDataTextBox.Name = "cL_DetailDataTextBox"
        Me.cL_DetailDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cL_DetailDataTextBox.Style.Font.Name = "Angsana New"
        Me.cL_DetailDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cL_DetailDataTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cL_DetailDataTextBox.StyleName = "Data"
        Me.cL_DetailDataTextBox.Value = "= Fields.CL_Detail"
        '
        'cL_IDCaptionTextBox
        '
        Me.cL_IDCaptionTextBox.CanGrow = True
        Me.cL_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.391R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.cL_IDCaptionTextBox.Name = "cL_IDCaptionTextBox"
        Me.cL_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cL_IDCaptionTextBox.Style.Font.Name = "Angsana New"
        Me.cL_IDCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cL_IDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cL_IDCaptionTextBox.StyleName = "Caption"
        Me.cL_IDCaptionTextBox.Value = "วันที่ :"
        '
        'cL_IDDataTextBox
        '
        Me.cL_IDDataTextBox.CanGrow = True
        Me.cL_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.692R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cL_IDDataTextBox.Name = "cL_IDDataTextBox"
        Me.cL_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cL_IDDataTextBox.Style.Font.Bold = True
        Me.cL_IDDataTextBox.Style.Font.Name = "Angsana New"
        Me.cL_IDDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cL_IDDataTextBox.StyleName = "Data"
        Me.cL_IDDataTextBox.Value = "= Fields.CL_ID"
        '
        'cL_PriceCaptionTextBox
        '
        Me.cL_PriceCaptionTextBox.CanGrow = True
        Me.cL_PriceCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.391R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cL_PriceCaptionTextBox.Name = "cL_PriceCaptionTextBox"
        Me.cL_PriceCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cL_PriceCaptionTextBox.Style.Font.Name = "Angsana New"
        Me.cL_PriceCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cL_PriceCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cL_PriceCaptionTextBox.StyleName = "Caption"
        Me.cL_PriceCaptionTextBox.Value = "เลขที่ยกเลิก :"
        '
        'cL_PriceDataTextBox
        '
        Me.cL_PriceDataTextBox.CanGrow = True
        Me.cL_PriceDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.cL_PriceDataTextBox.Format = "{0:N2}"
        Me.cL_PriceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.497R), Telerik.Reporting.Drawing.Unit.Cm(5.5R))
        Me.cL_PriceDataTextBox.Name = "cL_PriceDataTextBox"
        Me.cL_PriceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.152R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cL_PriceDataTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.cL_PriceDataTextBox.Style.Font.Bold = True
        Me.cL_PriceDataTextBox.Style.Font.Name = "Angsana New"
        Me.cL_PriceDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cL_PriceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.cL_PriceDataTextBox.StyleName = "Data"
        Me.cL_PriceDataTextBox.Value = "= Fields.CL_Price"
        '
        'cL_RemarkCaptionTextBox
        '
        Me.cL_RemarkCaptionTextBox.CanGrow = True
        Me.cL_RemarkCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.691R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cL_RemarkCaptionTextBox.Name = "cL_RemarkCaptionTextBox"
        Me.cL_RemarkCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cL_RemarkCaptionTextBox.Style.Font.Name = "Angsana New"
        Me.cL_RemarkCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cL_RemarkCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cL_RemarkCaptionTextBox.StyleName = "Caption"
        Me.cL_RemarkCaptionTextBox.Value = "ชื่อบ้าน"
        '
        'cS_NameCaptionTextBox
        '
        Me.cS_NameCaptionTextBox.CanGrow = True
        Me.cS_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.279R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.cS_NameCaptionTextBox.Name = "cS_NameCaptionTextBox"
        Me.cS_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cS_NameCaptionTextBox.Style.Font.Name = "Angsana New"
        Me.cS_NameCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cS_NameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cS_NameCaptionTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cS_NameCaptionTextBox.StyleName = "Caption"
        Me.cS_NameCaptionTextBox.Value = "ที่ตั้ง :"
        '
        'cS_NameDataTextBox
        '
        Me.cS_NameDataTextBox.CanGrow = True
        Me.cS_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.291R), Telerik.Reporting.Drawing.Unit.Cm(2.286R))
        Me.cS_NameDataTextBox.Name = "cS_NameDataTextBox"
        Me.cS_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cS_NameDataTextBox.Style.Font.Name = "Angsana New"
        Me.cS_NameDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cS_NameDataTextBox.StyleName = "Data"
        Me.cS_NameDataTextBox.Value = "= Fields.CS_Name"
        '
        'h_NameCaptionTextBox
        '
        Me.h_NameCaptionTextBox.CanGrow = True
        Me.h_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.279R), Telerik.Reporting.Drawing.Unit.Cm(2.286R))
        Me.h_NameCaptionTextBox.Name = "h_NameCaptionTextBox"
        Me.h_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.h_NameCaptionTextBox.Style.Font.Name = "Angsana New"
        Me.h_NameCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.h_NameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.h_NameCaptionTextBox.StyleName = "Caption"
        Me.h_NameCaptionTextBox.Value = "ชื่อลูกค้า :"
        '
        'h_NameDataTextBox
        '
        Me.h_NameDataTextBox.CanGrow = True
        Me.h_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.192R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.h_NameDataTextBox.Name = "h_NameDataTextBox"
        Me.h_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.h_NameDataTextBox.Style.Font.Name = "Angsana New"
        Me.h_NameDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.h_NameDataTextBox.StyleName = "Data"
        Me.h_NameDataTextBox.Value = "= Fields.H_Name"
        '
        'pJ_FM_NameCaptionTextBox
        '
        Me.pJ_FM_NameCaptionTextBox.CanGrow = True
        Me.pJ_FM_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.279R), Telerik.Reporting.Drawing.Unit.Cm(2.886R))
        Me.pJ_FM_NameCaptionTextBox.Name = "pJ_FM_NameCaptionTextBox"
        Me.pJ_FM_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pJ_FM_NameCaptionTextBox.Style.Font.Name = "Angsana New"
        Me.pJ_FM_NameCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.pJ_FM_NameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.pJ_FM_NameCaptionTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.pJ_FM_NameCaptionTextBox.StyleName = "Caption"
        Me.pJ_FM_NameCaptionTextBox.Value = "ที่อยู่ :"
        '
        'pJ_FM_NameDataTextBox
        '
        Me.pJ_FM_NameDataTextBox.CanGrow = True
        Me.pJ_FM_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.291R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.pJ_FM_NameDataTextBox.Name = "pJ_FM_NameDataTextBox"
        Me.pJ_FM_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.949R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pJ_FM_NameDataTextBox.Style.Font.Name = "Angsana New"
        Me.pJ_FM_NameDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.pJ_FM_NameDataTextBox.StyleName = "Data"
        Me.pJ_FM_NameDataTextBox.Value = "= Fields.PJ_Name"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.291R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox1.Style.Font.Name = "Angsana New"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.StyleName = "Data"
        Me.TextBox1.Value = "= Fields.H_ad1+"" ""+ Fields.H_ad2+"" ""+ Fields.H_ad3+"" ""+ Fields.H_ad4+"" ""+ Fie" & _
    "lds.H_ad5+"" ""+ Fields.H_ad6+"" ""+ Fields.H_ad7+"" ""+ Fields.H_Post_ID"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.291R), Telerik.Reporting.Drawing.Unit.Cm(2.886R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox2.Style.Font.Name = "Angsana New"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.StyleName = "Data"
        Me.TextBox2.Value = "= Fields.CS_ad1+"" ""+ Fields.CS_ad2+"" ""+ Fields.CS_ad3+"" ""+ Fields.CS_ad4+"" ""+ Fi" & _
    "elds.CS_ad5+"" ""+ Fields.CS_ad6+"" ""+ Fields.CS_ad7+"" ""+ Fields.CS_Post_ID"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.897R), Telerik.Reporting.Drawing.Unit.Cm(5.503R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox3.Style.Font.Name = "Angsana New"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "ยอดเงินคืน :"
        '
        'TextBox52
        '
        Me.TextBox52.CanGrow = True
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.586R), Telerik.Reporting.Drawing.Unit.Cm(6.8R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox52.Style.Font.Name = "Angsana New"
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox52.Style.Visible = True
        Me.TextBox52.StyleName = "Caption"
        Me.TextBox52.Value = "ลงชื่อ"
        '
        'cL_DateTHCaptionTextBox
        '
        Me.cL_DateTHCaptionTextBox.CanGrow = True
        Me.cL_DateTHCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.279R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.cL_DateTHCaptionTextBox.Name = "cL_DateTHCaptionTextBox"
        Me.cL_DateTHCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.976R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cL_DateTHCaptionTextBox.Style.Font.Name = "Angsana New"
        Me.cL_DateTHCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cL_DateTHCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cL_DateTHCaptionTextBox.StyleName = "Caption"
        Me.cL_DateTHCaptionTextBox.Value = "โครงการ :"
        '
        'TextBox54
        '
        Me.TextBox54.CanGrow = True
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.344R), Telerik.Reporting.Drawing.Unit.Cm(6.8R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.305R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox54.Style.Font.Name = "Angsana New"
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox54.Style.Visible = True
        Me.TextBox54.StyleName = "Caption"
        Me.TextBox54.Value = "ลูกค้า"
        '
        'T30
        '
        Me.T30.CanGrow = True
        Me.T30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.591R), Telerik.Reporting.Drawing.Unit.Cm(7.409R))
        Me.T30.Name = "T30"
        Me.T30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.752R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T30.Style.Font.Name = "Angsana New"
        Me.T30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T30.Style.Visible = True
        Me.T30.StyleName = "Caption"
        Me.T30.Value = "= Fields.CS_Name"
        '
        'T30_2
        '
        Me.T30_2.CanGrow = True
        Me.T30_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.591R), Telerik.Reporting.Drawing.Unit.Cm(8.017R))
        Me.T30_2.Name = "T30_2"
        Me.T30_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.752R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.T30_2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T30_2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T30_2.Style.Font.Name = "Angsana New"
        Me.T30_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.T30_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T30_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.T30_2.Style.Visible = True
        Me.T30_2.StyleName = "Caption"
        Me.T30_2.Value = "= Fields.CS_Phone"
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = True
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.586R), Telerik.Reporting.Drawing.Unit.Cm(8.017R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox55.Style.Font.Name = "Angsana New"
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Style.Visible = True
        Me.TextBox55.StyleName = "Caption"
        Me.TextBox55.Value = "โทร"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.192R), Telerik.Reporting.Drawing.Unit.Cm(6.8R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox4.Style.Font.Name = "Angsana New"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox4.StyleName = "Caption"
        Me.TextBox4.Value = "** ได้รับเงินคืนครบตามจำนวนแล้ว **"
        '
        'Txt_Price_THBath
        '
        Me.Txt_Price_THBath.CanGrow = True
        Me.Txt_Price_THBath.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.279R), Telerik.Reporting.Drawing.Unit.Cm(5.503R))
        Me.Txt_Price_THBath.Name = "Txt_Price_THBath"
        Me.Txt_Price_THBath.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.342R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Price_THBath.Style.Font.Name = "Angsana New"
        Me.Txt_Price_THBath.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_Price_THBath.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price_THBath.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_Price_THBath.StyleName = "Caption"
        Me.Txt_Price_THBath.Value = ""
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
        'currentTimeTextBox
        '
        Me.currentTimeTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.currentTimeTextBox.Format = "{0:d}"
        Me.currentTimeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.currentTimeTextBox.Name = "currentTimeTextBox"
        Me.currentTimeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.792R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.currentTimeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.currentTimeTextBox.StyleName = "PageInfo"
        Me.currentTimeTextBox.Value = "=""พิมพ์ ""+NOW()"
        '
        'Print_Preview_Cancle
        '
        Me.DataSource = Me.SqlDataSource1
        labelsGroup.GroupFooter = Me.labelsGroupFooterSection
        labelsGroup.GroupHeader = Me.labelsGroupHeaderSection
        labelsGroup.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {labelsGroup})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Print_Preview_Cancle"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The connection string is a settings name, and the query is stored in the resource file.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' labelsGroup has no grouping expression, so all rows fall into one group. This header repeats
    ''' on every page, and its matching footer is hidden.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents cL_DateTHCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cL_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cL_DetailCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cL_DetailDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cL_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cL_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cL_PriceCaptionTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shown with format {0:N2} under the "en" culture, so a CL_Price of 1500 prints as "1,500.00".
    ''' </summary>
    Friend WithEvents cL_PriceDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Caption names don't match their text: cL_PriceCaptionTextBox holds the cancellation-number
    ''' label and cL_IDCaptionTextBox the date label.
    ''' </summary>
    Friend WithEvents cL_RemarkCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cS_NameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cS_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents h_NameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents h_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pJ_FM_NameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pJ_FM_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Joins H_ad1 through H_ad7 and H_Post_ID with single spaces. TextBox2 builds the same string
    ''' from the CS_ fields.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents T30_2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Repeats CS_Name beneath the signature line. T30_2 shows CS_Phone below it.
    ''' </summary>
    Friend WithEvents T30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Its Value is empty, so the amount in words stays blank unless it is set before rendering.
    ''' </summary>
    Friend WithEvents Txt_Price_THBath As Telerik.Reporting.TextBox
    Friend WithEvents totalPanel As Telerik.Reporting.Panel
    Friend WithEvents currentTimeTextBox As Telerik.Reporting.TextBox
End Class
