''' <summary>
''' A4 portrait repair request form. Page width is 18 cm plus 15 mm left and right margins, which
''' makes 21 cm, the full A4 width. Widening any item past 18 cm adds a blank overflow page. The
''' detail section repeats once per query row, numbered by RowNumber(). Header and footer fields are
''' read from the first row only.
''' </summary>
Public Class Print_Preview_infrom
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Builds every section, item and the data binding by running InitializeComponent, which sets
    ''' no query parameters, so the SELECT stored in the resource file under
    ''' SqlDataSource1.SelectCommand runs as it stands.
    ''' </summary>
    Public Sub New()
        ' The base Report must exist first, because InitializeComponent adds sections to its Items
        ' and sets its PageSettings and Width.
        MyBase.New()

        'This call is required by the Telerik Reporting Designer.
        InitializeComponent()

    End Sub

    '''<summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_Preview_infrom))
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.currentTimeTextBox = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.cL_DateTHDataTextBox = New Telerik.Reporting.TextBox()
        Me.cL_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.cL_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.cL_PriceCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.cL_RemarkCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.cS_NameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.cS_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.h_NameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.h_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.pJ_FM_NameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.pJ_FM_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.cL_DateTHCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.T30 = New Telerik.Reporting.TextBox()
        Me.T30_2 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2})
        Me.detail.Name = "detail"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6, Me.TextBox21})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.Panel2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Panel2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Panel2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.Panel2.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Font.Name = "Tahoma"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.StyleName = "Caption"
        Me.TextBox6.Value = "= Fields.IF_Detail"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.TextBox21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox21.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Bold = False
        Me.TextBox21.Style.Font.Name = "Tahoma"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = "Data"
        Me.TextBox21.Value = "=RowNumber()"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.currentTimeTextBox})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'currentTimeTextBox
        '
        Me.currentTimeTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.currentTimeTextBox.Format = "{0:d}"
        Me.currentTimeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.currentTimeTextBox.Name = "currentTimeTextBox"
        Me.currentTimeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.792R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.currentTimeTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.currentTimeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.currentTimeTextBox.StyleName = "PageInfo"
        Me.currentTimeTextBox.Value = "=""พิมพ์ ""+NOW()"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.1R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.cL_DateTHDataTextBox, Me.cL_IDCaptionTextBox, Me.cL_IDDataTextBox, Me.cL_PriceCaptionTextBox, Me.cL_RemarkCaptionTextBox, Me.cS_NameCaptionTextBox, Me.cS_NameDataTextBox, Me.h_NameCaptionTextBox, Me.h_NameDataTextBox, Me.pJ_FM_NameCaptionTextBox, Me.pJ_FM_NameDataTextBox, Me.TextBox1, Me.TextBox2, Me.cL_DateTHCaptionTextBox, Me.Panel1, Me.TextBox11, Me.TextBox10})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.359R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.titleTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.titleTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.titleTextBox.Style.Font.Bold = True
        Me.titleTextBox.Style.Font.Name = "Angsana New"
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(26.0R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "ใบแจ้งซ่อม"
        '
        'cL_DateTHDataTextBox
        '
        Me.cL_DateTHDataTextBox.CanGrow = True
        Me.cL_DateTHDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.201R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.cL_DateTHDataTextBox.Name = "cL_DateTHDataTextBox"
        Me.cL_DateTHDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.799R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cL_DateTHDataTextBox.Style.Font.Name = "Angsana New"
        Me.cL_DateTHDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cL_DateTHDataTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cL_DateTHDataTextBox.StyleName = "Data"
        Me.cL_DateTHDataTextBox.Value = "= Fields.IF_DateTH"
        '
        'cL_IDCaptionTextBox
        '
        Me.cL_IDCaptionTextBox.CanGrow = True
        Me.cL_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.9R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.cL_IDCaptionTextBox.Name = "cL_IDCaptionTextBox"
        Me.cL_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cL_IDCaptionTextBox.Style.Font.Name = "Angsana New"
        Me.cL_IDCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cL_IDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cL_IDCaptionTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cL_IDCaptionTextBox.StyleName = "Caption"
        Me.cL_IDCaptionTextBox.Value = "วันที่ :"
        '
        'cL_IDDataTextBox
        '
        Me.cL_IDDataTextBox.CanGrow = True
        Me.cL_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.201R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.cL_IDDataTextBox.Name = "cL_IDDataTextBox"
        Me.cL_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.799R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cL_IDDataTextBox.Style.Font.Bold = True
        Me.cL_IDDataTextBox.Style.Font.Name = "Angsana New"
        Me.cL_IDDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cL_IDDataTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cL_IDDataTextBox.StyleName = "Data"
        Me.cL_IDDataTextBox.Value = "= Fields.IF_ID"
        '
        'cL_PriceCaptionTextBox
        '
        Me.cL_PriceCaptionTextBox.CanGrow = True
        Me.cL_PriceCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.9R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.cL_PriceCaptionTextBox.Name = "cL_PriceCaptionTextBox"
        Me.cL_PriceCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cL_PriceCaptionTextBox.Style.Font.Name = "Angsana New"
        Me.cL_PriceCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cL_PriceCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cL_PriceCaptionTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cL_PriceCaptionTextBox.StyleName = "Caption"
        Me.cL_PriceCaptionTextBox.Value = "เลขที่แจ้ง :"
        '
        'cL_RemarkCaptionTextBox
        '
        Me.cL_RemarkCaptionTextBox.CanGrow = True
        Me.cL_RemarkCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.9R), Telerik.Reporting.Drawing.Unit.Cm(1.104R))
        Me.cL_RemarkCaptionTextBox.Name = "cL_RemarkCaptionTextBox"
        Me.cL_RemarkCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.596R))
        Me.cL_RemarkCaptionTextBox.Style.Font.Name = "Angsana New"
        Me.cL_RemarkCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cL_RemarkCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cL_RemarkCaptionTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cL_RemarkCaptionTextBox.StyleName = "Caption"
        Me.cL_RemarkCaptionTextBox.Value = "ชื่อบ้าน"
        '
        'cS_NameCaptionTextBox
        '
        Me.cS_NameCaptionTextBox.CanGrow = True
        Me.cS_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.cS_NameCaptionTextBox.Name = "cS_NameCaptionTextBox"
        Me.cS_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.764R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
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
        Me.cS_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(2.886R))
        Me.cS_NameDataTextBox.Name = "cS_NameDataTextBox"
        Me.cS_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.601R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cS_NameDataTextBox.Style.Font.Name = "Angsana New"
        Me.cS_NameDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cS_NameDataTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cS_NameDataTextBox.StyleName = "Data"
        Me.cS_NameDataTextBox.Value = "= Fields.CS_Name"
        '
        'h_NameCaptionTextBox
        '
        Me.h_NameCaptionTextBox.CanGrow = True
        Me.h_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.886R))
        Me.h_NameCaptionTextBox.Name = "h_NameCaptionTextBox"
        Me.h_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.764R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.h_NameCaptionTextBox.Style.Font.Name = "Angsana New"
        Me.h_NameCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.h_NameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.h_NameCaptionTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.h_NameCaptionTextBox.StyleName = "Caption"
        Me.h_NameCaptionTextBox.Value = "ชื่อลูกค้า :"
        '
        'h_NameDataTextBox
        '
        Me.h_NameDataTextBox.CanGrow = True
        Me.h_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(1.104R))
        Me.h_NameDataTextBox.Name = "h_NameDataTextBox"
        Me.h_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.901R), Telerik.Reporting.Drawing.Unit.Cm(0.596R))
        Me.h_NameDataTextBox.Style.Font.Name = "Angsana New"
        Me.h_NameDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.h_NameDataTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.h_NameDataTextBox.StyleName = "Data"
        Me.h_NameDataTextBox.Value = "= Fields.H_Name"
        '
        'pJ_FM_NameCaptionTextBox
        '
        Me.pJ_FM_NameCaptionTextBox.CanGrow = True
        Me.pJ_FM_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.486R))
        Me.pJ_FM_NameCaptionTextBox.Name = "pJ_FM_NameCaptionTextBox"
        Me.pJ_FM_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.764R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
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
        Me.pJ_FM_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.pJ_FM_NameDataTextBox.Name = "pJ_FM_NameDataTextBox"
        Me.pJ_FM_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pJ_FM_NameDataTextBox.Style.Font.Name = "Angsana New"
        Me.pJ_FM_NameDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.pJ_FM_NameDataTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.pJ_FM_NameDataTextBox.StyleName = "Data"
        Me.pJ_FM_NameDataTextBox.Value = "= Fields.PJ_Name"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.601R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox1.Style.Font.Name = "Angsana New"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.StyleName = "Data"
        Me.TextBox1.Value = "= Fields.H_ad1+"" ""+ Fields.H_ad2+"" ""+ Fields.H_ad3+"" ""+ Fields.H_ad4+"" ""+ Fields.H" &
    "_ad5+"" ""+ Fields.H_ad6+"" ""+ Fields.H_ad7+"" ""+ Fields.H_Post_ID"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(3.486R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.601R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox2.Style.Font.Name = "Angsana New"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.StyleName = "Data"
        Me.TextBox2.Value = "= Fields.CS_ad1+"" ""+ Fields.CS_ad2+"" ""+ Fields.CS_ad3+"" ""+ Fields.CS_ad4+"" ""+" &
    " Fields.CS_ad5+"" ""+ Fields.CS_ad6+"" ""+ Fields.CS_ad7+"" ""+ Fields.CS_Post_ID"
        '
        'cL_DateTHCaptionTextBox
        '
        Me.cL_DateTHCaptionTextBox.CanGrow = True
        Me.cL_DateTHCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.cL_DateTHCaptionTextBox.Name = "cL_DateTHCaptionTextBox"
        Me.cL_DateTHCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.764R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cL_DateTHCaptionTextBox.Style.Font.Name = "Angsana New"
        Me.cL_DateTHCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.cL_DateTHCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cL_DateTHCaptionTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.cL_DateTHCaptionTextBox.StyleName = "Caption"
        Me.cL_DateTHCaptionTextBox.Value = "โครงการ :"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox4})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Panel1.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Panel1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.Panel1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.Panel1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.Panel1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox3.Style.Font.Name = "Angsana New"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "ลำดับ"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.7R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox4.Style.Font.Name = "Angsana New"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.StyleName = "Caption"
        Me.TextBox4.Value = "รายการแจ้ง"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseControlMeip"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.6R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox53, Me.TextBox52, Me.TextBox54, Me.T30, Me.T30_2, Me.TextBox55, Me.TextBox9, Me.TextBox8, Me.TextBox7, Me.TextBox5})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox53
        '
        Me.TextBox53.CanGrow = True
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.9R), Telerik.Reporting.Drawing.Unit.Cm(0.683R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.752R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox53.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox53.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox53.Style.Font.Name = "Angsana New"
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox53.Style.Visible = True
        Me.TextBox53.StyleName = "Caption"
        Me.TextBox53.Value = ""
        '
        'TextBox52
        '
        Me.TextBox52.CanGrow = True
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.895R), Telerik.Reporting.Drawing.Unit.Cm(0.683R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox52.Style.Font.Name = "Angsana New"
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox52.Style.Visible = True
        Me.TextBox52.StyleName = "Caption"
        Me.TextBox52.Value = "ลงชื่อ"
        '
        'TextBox54
        '
        Me.TextBox54.CanGrow = True
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.653R), Telerik.Reporting.Drawing.Unit.Cm(0.683R))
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
        Me.T30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.9R), Telerik.Reporting.Drawing.Unit.Cm(1.292R))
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
        Me.T30_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.9R), Telerik.Reporting.Drawing.Unit.Cm(1.9R))
        Me.T30_2.Name = "T30_2"
        Me.T30_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.752R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.T30_2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T30_2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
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
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.895R), Telerik.Reporting.Drawing.Unit.Cm(1.9R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox55.Style.Font.Name = "Angsana New"
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Style.Visible = True
        Me.TextBox55.StyleName = "Caption"
        Me.TextBox55.Value = "โทร"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.683R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.752R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox9.Style.Font.Name = "Angsana New"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Style.Visible = True
        Me.TextBox9.StyleName = "Caption"
        Me.TextBox9.Value = ""
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.295R), Telerik.Reporting.Drawing.Unit.Cm(0.683R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox8.Style.Font.Name = "Angsana New"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox8.Style.Visible = True
        Me.TextBox8.StyleName = "Caption"
        Me.TextBox8.Value = "ลงชื่อ"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.053R), Telerik.Reporting.Drawing.Unit.Cm(0.683R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.547R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox7.Style.Font.Name = "Angsana New"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.Style.Visible = True
        Me.TextBox7.StyleName = "Caption"
        Me.TextBox7.Value = "ผู้รับแจ้ง"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(1.292R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.752R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox5.Style.Font.Name = "Angsana New"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.Visible = True
        Me.TextBox5.StyleName = "Caption"
        Me.TextBox5.Value = "= Fields.EM_NameLast"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.401R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.699R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox10.Style.Font.Name = "Angsana New"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.StyleName = "Caption"
        Me.TextBox10.Value = "วันที่นัดซ่อม :"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.201R), Telerik.Reporting.Drawing.Unit.Cm(2.3R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.799R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox11.Style.Font.Name = "Angsana New"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.StyleName = "Data"
        Me.TextBox11.Value = "= Fields.Repair_DateTH"
        '
        'Print_Preview_infrom
        '
        Me.DataSource = Me.SqlDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.pageFooterSection1, Me.PageHeaderSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "Print_Preview_infrom"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15R), Telerik.Reporting.Drawing.Unit.Mm(15R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Control names do not match what they show, for example cL_PriceCaptionTextBox holds the
    ''' request number caption. Find a control by its Value and Location, not by its name.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' The page footer is 0.6 cm tall and holds no items, so each page ends with only its top
    ''' border line.
    ''' </summary>
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' This sits in the page header, so the print stamp repeats on every page; it spans 15.1 +
    ''' 2.792 = 17.892 cm, inside the 18 cm width.
    ''' </summary>
    Friend WithEvents currentTimeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cL_DateTHDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cL_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cL_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cL_PriceCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cL_RemarkCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cS_NameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cS_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents h_NameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents h_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pJ_FM_NameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pJ_FM_NameDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Joins eight address fields with single spaces; CanGrow lets a long address wrap onto more
    ''' lines.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents cL_DateTHCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    ''' <summary>
    ''' Column header band: 4.5 cm down plus 0.6 cm tall ends at 5.1 cm, the header section height,
    ''' and its 1.3 cm first column matches the width of the row-number box in each detail row.
    ''' </summary>
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' Empty text with a dotted bottom border gives a blank signature line; TextBox9 does the same
    ''' for the left block.
    ''' </summary>
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents T30 As Telerik.Reporting.TextBox
    Friend WithEvents T30_2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
End Class
