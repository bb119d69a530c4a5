''' <summary>
''' Landscape A4 payroll report. Rows are grouped by category_name under a column header that
''' repeats on every page.
''' </summary>
Public Class Report_salary_bil
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Every section, text box and the data source are created only inside InitializeComponent, so
    ''' the Friend fields are Nothing until it has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_salary_bil))
        Dim labelsGroup As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim em_10Group As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim PageNumber As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim Title As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim CaptionDataTotalTotalCaptionGrandTotalCaption As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim DataTotalData As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim PageInfo As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.sr_payment_dateCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.sr_dateCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.sr_remarkCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.m_incomeCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.m_paid_socialCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.m_paid_vatCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.m_paid_OtherCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.m_paidCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.m_balanceCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.bil_idCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.em_10GroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.em_10GroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.em_10CaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.Txt_From_Day = New Telerik.Reporting.TextBox()
        Me.Lbl_From_Day = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.txt_shop_name = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.sr_dateDataTextBox = New Telerik.Reporting.TextBox()
        Me.sr_payment_dateDataTextBox = New Telerik.Reporting.TextBox()
        Me.sr_remarkDataTextBox = New Telerik.Reporting.TextBox()
        Me.m_incomeDataTextBox = New Telerik.Reporting.TextBox()
        Me.m_paid_socialDataTextBox = New Telerik.Reporting.TextBox()
        Me.m_paid_vatDataTextBox = New Telerik.Reporting.TextBox()
        Me.m_paid_OtherDataTextBox = New Telerik.Reporting.TextBox()
        Me.m_paidDataTextBox = New Telerik.Reporting.TextBox()
        Me.m_balanceDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.bil_idDataTextBox = New Telerik.Reporting.TextBox()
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
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.133R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.sr_payment_dateCaptionTextBox, Me.sr_dateCaptionTextBox, Me.sr_remarkCaptionTextBox, Me.m_incomeCaptionTextBox, Me.m_paid_socialCaptionTextBox, Me.m_paid_vatCaptionTextBox, Me.m_paid_OtherCaptionTextBox, Me.m_paidCaptionTextBox, Me.m_balanceCaptionTextBox, Me.TextBox2, Me.TextBox5, Me.bil_idCaptionTextBox})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(1.133R))
        Me.Panel1.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.Panel1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        '
        'sr_payment_dateCaptionTextBox
        '
        Me.sr_payment_dateCaptionTextBox.CanGrow = True
        Me.sr_payment_dateCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.sr_payment_dateCaptionTextBox.Name = "sr_payment_dateCaptionTextBox"
        Me.sr_payment_dateCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(1.133R))
        Me.sr_payment_dateCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.sr_payment_dateCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.sr_payment_dateCaptionTextBox.Style.Font.Bold = True
        Me.sr_payment_dateCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.sr_payment_dateCaptionTextBox.StyleName = "Caption"
        Me.sr_payment_dateCaptionTextBox.Value = "วันที่ชำระ"
        '
        'sr_dateCaptionTextBox
        '
        Me.sr_dateCaptionTextBox.CanGrow = True
        Me.sr_dateCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.sr_dateCaptionTextBox.Name = "sr_dateCaptionTextBox"
        Me.sr_dateCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.76R), Telerik.Reporting.Drawing.Unit.Cm(1.133R))
        Me.sr_dateCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.sr_dateCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.sr_dateCaptionTextBox.Style.Font.Bold = True
        Me.sr_dateCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.sr_dateCaptionTextBox.StyleName = "Caption"
        Me.sr_dateCaptionTextBox.Value = "วันที่"
        '
        'sr_remarkCaptionTextBox
        '
        Me.sr_remarkCaptionTextBox.CanGrow = True
        Me.sr_remarkCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.46R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.sr_remarkCaptionTextBox.Name = "sr_remarkCaptionTextBox"
        Me.sr_remarkCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.84R), Telerik.Reporting.Drawing.Unit.Cm(1.133R))
        Me.sr_remarkCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.sr_remarkCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.sr_remarkCaptionTextBox.Style.Font.Bold = True
        Me.sr_remarkCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.sr_remarkCaptionTextBox.StyleName = "Caption"
        Me.sr_remarkCaptionTextBox.Value = "ขื่อ-สกุล"
        '
        'm_incomeCaptionTextBox
        '
        Me.m_incomeCaptionTextBox.CanGrow = True
        Me.m_incomeCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.m_incomeCaptionTextBox.Name = "m_incomeCaptionTextBox"
        Me.m_incomeCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.499R), Telerik.Reporting.Drawing.Unit.Cm(1.133R))
        Me.m_incomeCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_incomeCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.m_incomeCaptionTextBox.Style.Font.Bold = True
        Me.m_incomeCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.m_incomeCaptionTextBox.StyleName = "Caption"
        Me.m_incomeCaptionTextBox.Value = "รวมเงินได้"
        '
        'm_paid_socialCaptionTextBox
        '
        Me.m_paid_socialCaptionTextBox.CanGrow = True
        Me.m_paid_socialCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.m_paid_socialCaptionTextBox.Name = "m_paid_socialCaptionTextBox"
        Me.m_paid_socialCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.226R), Telerik.Reporting.Drawing.Unit.Cm(1.133R))
        Me.m_paid_socialCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_paid_socialCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.m_paid_socialCaptionTextBox.Style.Font.Bold = True
        Me.m_paid_socialCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.m_paid_socialCaptionTextBox.StyleName = "Caption"
        Me.m_paid_socialCaptionTextBox.Value = "หักประกันสังคม"
        '
        'm_paid_vatCaptionTextBox
        '
        Me.m_paid_vatCaptionTextBox.CanGrow = True
        Me.m_paid_vatCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.626R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.m_paid_vatCaptionTextBox.Name = "m_paid_vatCaptionTextBox"
        Me.m_paid_vatCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.513R), Telerik.Reporting.Drawing.Unit.Cm(1.133R))
        Me.m_paid_vatCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_paid_vatCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.m_paid_vatCaptionTextBox.Style.Font.Bold = True
        Me.m_paid_vatCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.m_paid_vatCaptionTextBox.StyleName = "Caption"
        Me.m_paid_vatCaptionTextBox.Value = "ภาษีหัก ณ ที่จ่าย"
        '
        'm_paid_OtherCaptionTextBox
        '
        Me.m_paid_OtherCaptionTextBox.CanGrow = True
        Me.m_paid_OtherCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.139R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.m_paid_OtherCaptionTextBox.Name = "m_paid_OtherCaptionTextBox"
        Me.m_paid_OtherCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.061R), Telerik.Reporting.Drawing.Unit.Cm(1.133R))
        Me.m_paid_OtherCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_paid_OtherCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.m_paid_OtherCaptionTextBox.Style.Font.Bold = True
        Me.m_paid_OtherCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.m_paid_OtherCaptionTextBox.StyleName = "Caption"
        Me.m_paid_OtherCaptionTextBox.Value = "หักค่าอื่นๆ"
        '
        'm_paidCaptionTextBox
        '
        Me.m_paidCaptionTextBox.CanGrow = True
        Me.m_paidCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.m_paidCaptionTextBox.Name = "m_paidCaptionTextBox"
        Me.m_paidCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(1.133R))
        Me.m_paidCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_paidCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.m_paidCaptionTextBox.Style.Font.Bold = True
        Me.m_paidCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.m_paidCaptionTextBox.StyleName = "Caption"
        Me.m_paidCaptionTextBox.Value = "รวมเงินหัก"
        '
        'm_balanceCaptionTextBox
        '
        Me.m_balanceCaptionTextBox.CanGrow = True
        Me.m_balanceCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.m_balanceCaptionTextBox.Name = "m_balanceCaptionTextBox"
        Me.m_balanceCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.436R), Telerik.Reporting.Drawing.Unit.Cm(1.133R))
        Me.m_balanceCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_balanceCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.m_balanceCaptionTextBox.Style.Font.Bold = True
        Me.m_balanceCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.m_balanceCaptionTextBox.StyleName = "Caption"
        Me.m_balanceCaptionTextBox.Value = "เงินได้สุทธิ"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(1.133R))
        Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.StyleName = "Caption"
        Me.TextBox2.Value = "รอบเงินเดือน"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(1.133R))
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.StyleName = "Caption"
        Me.TextBox5.Value = "ลำดับ"
        '
        'bil_idCaptionTextBox
        '
        Me.bil_idCaptionTextBox.CanGrow = True
        Me.bil_idCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.86R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.bil_idCaptionTextBox.Name = "bil_idCaptionTextBox"
        Me.bil_idCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(1.133R))
        Me.bil_idCaptionTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.bil_idCaptionTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.bil_idCaptionTextBox.Style.Font.Bold = True
        Me.bil_idCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.bil_idCaptionTextBox.StyleName = "Caption"
        Me.bil_idCaptionTextBox.Value = "เลขที่"
        '
        'em_10GroupFooterSection
        '
        Me.em_10GroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.228R)
        Me.em_10GroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox12, Me.TextBox11, Me.TextBox10, Me.TextBox9, Me.TextBox7, Me.TextBox6, Me.TextBox13})
        Me.em_10GroupFooterSection.Name = "em_10GroupFooterSection"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox12.Format = "{0:N2}"
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.9R), Telerik.Reporting.Drawing.Unit.Cm(0.128R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox12.Style.Color = System.Drawing.Color.Green
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.StyleName = "Data"
        Me.TextBox12.Value = "= SUM(Fields.M_income)"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox11.Format = "{0:N2}"
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.4R), Telerik.Reporting.Drawing.Unit.Cm(0.128R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.226R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.StyleName = "Data"
        Me.TextBox11.Value = "= SUM(Fields.M_paid_social)"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox10.Format = "{0:N2}"
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.626R), Telerik.Reporting.Drawing.Unit.Cm(0.128R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.513R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.StyleName = "Data"
        Me.TextBox10.Value = "= SUM(Fields.M_paid_vat)"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox9.Format = "{0:N2}"
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.139R), Telerik.Reporting.Drawing.Unit.Cm(0.128R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.061R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.StyleName = "Data"
        Me.TextBox9.Value = "= SUM(Fields.M_paid_Other)"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox7.Format = "{0:N2}"
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.2R), Telerik.Reporting.Drawing.Unit.Cm(0.128R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox7.Style.Color = System.Drawing.Color.Red
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.StyleName = "Data"
        Me.TextBox7.Value = "= SUM(Fields.M_paid)"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox6.Format = "{0:N2}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.2R), Telerik.Reporting.Drawing.Unit.Cm(0.128R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.436R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "= SUM(Fields.M_balance)"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox13.Format = "{0:N2}"
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.3R), Telerik.Reporting.Drawing.Unit.Cm(0.128R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.StyleName = "Data"
        Me.TextBox13.Value = "รวม"
        '
        'em_10GroupHeaderSection
        '
        Me.em_10GroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.714R)
        Me.em_10GroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.em_10CaptionTextBox, Me.TextBox8})
        Me.em_10GroupHeaderSection.Name = "em_10GroupHeaderSection"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.86R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.04R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox1.StyleName = "Data"
        Me.TextBox1.Value = "= Fields.category_name"
        '
        'em_10CaptionTextBox
        '
        Me.em_10CaptionTextBox.CanGrow = True
        Me.em_10CaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.em_10CaptionTextBox.Name = "em_10CaptionTextBox"
        Me.em_10CaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.76R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.em_10CaptionTextBox.StyleName = "Caption"
        Me.em_10CaptionTextBox.Value = "ฝ่าย/แผนก"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.018R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.082R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox8.StyleName = "Data"
        Me.TextBox8.Value = "= RowNumber()"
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
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox38, Me.TextBox36, Me.TextBox33, Me.TextBox30, Me.Txt_From_Day, Me.Lbl_From_Day})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox38
        '
        Me.TextBox38.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.953R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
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
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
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
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.505R), Telerik.Reporting.Drawing.Unit.Cm(0R))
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
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.95R), Telerik.Reporting.Drawing.Unit.Cm(0R))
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
        'Txt_From_Day
        '
        Me.Txt_From_Day.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_From_Day.Format = "{0:s}"
        Me.Txt_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_From_Day.Name = "Txt_From_Day"
        Me.Txt_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.998R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_From_Day.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_From_Day.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_From_Day.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_From_Day.StyleName = "PageInfo"
        Me.Txt_From_Day.Value = ""
        '
        'Lbl_From_Day
        '
        Me.Lbl_From_Day.CanGrow = True
        Me.Lbl_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.018R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Lbl_From_Day.Name = "Lbl_From_Day"
        Me.Lbl_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.382R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_From_Day.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Lbl_From_Day.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Lbl_From_Day.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_From_Day.StyleName = "Caption"
        Me.Lbl_From_Day.Value = "จากวันที่"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.714R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3.986R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox21, Me.PictureBox1, Me.txt_shop_name, Me.txt_shop_add})
        Me.reportHeader.Name = "reportHeader"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.6R), Telerik.Reporting.Drawing.Unit.Cm(2.708R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.609R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Name = "Tahoma"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.StyleName = "Data"
        Me.TextBox21.Value = "รายงานการจ่ายเงินเดือน"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.445R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txt_shop_name
        '
        Me.txt_shop_name.CanGrow = True
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.091R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.txt_shop_name.Name = "txt_shop_name"
        Me.txt_shop_name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.66R), Telerik.Reporting.Drawing.Unit.Cm(0.57R))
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
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.091R), Telerik.Reporting.Drawing.Unit.Cm(2.27R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.66R), Telerik.Reporting.Drawing.Unit.Cm(0.438R))
        Me.txt_shop_add.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_add.Style.Font.Name = "Tahoma"
        Me.txt_shop_add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_shop_add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_shop_add.StyleName = "Data"
        Me.txt_shop_add.Value = ""
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(1.168R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox14, Me.TextBox20, Me.TextBox19, Me.TextBox18, Me.TextBox17, Me.TextBox16, Me.TextBox15})
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.reportFooter.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox14.Format = "{0:N2}"
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12R), Telerik.Reporting.Drawing.Unit.Cm(0.168R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.StyleName = "Data"
        Me.TextBox14.Value = "รวมสุทธิ"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox20.Format = "{0:N2}"
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.9R), Telerik.Reporting.Drawing.Unit.Cm(0.168R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox20.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox20.Style.Color = System.Drawing.Color.Green
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.StyleName = "Data"
        Me.TextBox20.Value = "= SUM(Fields.M_income)"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox19.Format = "{0:N2}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.4R), Telerik.Reporting.Drawing.Unit.Cm(0.168R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.226R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox19.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.StyleName = "Data"
        Me.TextBox19.Value = "= SUM(Fields.M_paid_social)"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox18.Format = "{0:N2}"
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.626R), Telerik.Reporting.Drawing.Unit.Cm(0.168R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.513R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox18.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.StyleName = "Data"
        Me.TextBox18.Value = "= SUM(Fields.M_paid_vat)"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox17.Format = "{0:N2}"
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.139R), Telerik.Reporting.Drawing.Unit.Cm(0.168R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.061R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.StyleName = "Data"
        Me.TextBox17.Value = "= SUM(Fields.M_paid_Other)"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox16.Format = "{0:N2}"
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.2R), Telerik.Reporting.Drawing.Unit.Cm(0.168R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox16.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox16.Style.Color = System.Drawing.Color.Red
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.StyleName = "Data"
        Me.TextBox16.Value = "= SUM(Fields.M_paid)"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox15.Format = "{0:N2}"
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.2R), Telerik.Reporting.Drawing.Unit.Cm(0.168R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.436R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox15.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.StyleName = "Data"
        Me.TextBox15.Value = "= SUM(Fields.M_balance)"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.739R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.sr_dateDataTextBox, Me.sr_payment_dateDataTextBox, Me.sr_remarkDataTextBox, Me.m_incomeDataTextBox, Me.m_paid_socialDataTextBox, Me.m_paid_vatDataTextBox, Me.m_paid_OtherDataTextBox, Me.m_paidDataTextBox, Me.m_balanceDataTextBox, Me.TextBox3, Me.TextBox4, Me.bil_idDataTextBox})
        Me.detail.Name = "detail"
        '
        'sr_dateDataTextBox
        '
        Me.sr_dateDataTextBox.CanGrow = True
        Me.sr_dateDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.sr_dateDataTextBox.Name = "sr_dateDataTextBox"
        Me.sr_dateDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.76R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.sr_dateDataTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.sr_dateDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.sr_dateDataTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.sr_dateDataTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.sr_dateDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.sr_dateDataTextBox.StyleName = "Data"
        Me.sr_dateDataTextBox.Value = "= Fields.sr_dateTH"
        '
        'sr_payment_dateDataTextBox
        '
        Me.sr_payment_dateDataTextBox.CanGrow = True
        Me.sr_payment_dateDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.sr_payment_dateDataTextBox.Name = "sr_payment_dateDataTextBox"
        Me.sr_payment_dateDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.sr_payment_dateDataTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.sr_payment_dateDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.sr_payment_dateDataTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.sr_payment_dateDataTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.sr_payment_dateDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.sr_payment_dateDataTextBox.StyleName = "Data"
        Me.sr_payment_dateDataTextBox.Value = "= Fields.sr_payment_dateTH"
        '
        'sr_remarkDataTextBox
        '
        Me.sr_remarkDataTextBox.CanGrow = True
        Me.sr_remarkDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.46R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.sr_remarkDataTextBox.Name = "sr_remarkDataTextBox"
        Me.sr_remarkDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.84R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.sr_remarkDataTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.sr_remarkDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.sr_remarkDataTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.sr_remarkDataTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.sr_remarkDataTextBox.StyleName = "Data"
        Me.sr_remarkDataTextBox.Value = "= Fields.Em_Name"
        '
        'm_incomeDataTextBox
        '
        Me.m_incomeDataTextBox.CanGrow = True
        Me.m_incomeDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.m_incomeDataTextBox.Format = "{0:N2}"
        Me.m_incomeDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.m_incomeDataTextBox.Name = "m_incomeDataTextBox"
        Me.m_incomeDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.499R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.m_incomeDataTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_incomeDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_incomeDataTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_incomeDataTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.m_incomeDataTextBox.Style.Color = System.Drawing.Color.Green
        Me.m_incomeDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.m_incomeDataTextBox.StyleName = "Data"
        Me.m_incomeDataTextBox.Value = "= Fields.M_income"
        '
        'm_paid_socialDataTextBox
        '
        Me.m_paid_socialDataTextBox.CanGrow = True
        Me.m_paid_socialDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.m_paid_socialDataTextBox.Format = "{0:N2}"
        Me.m_paid_socialDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.m_paid_socialDataTextBox.Name = "m_paid_socialDataTextBox"
        Me.m_paid_socialDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.226R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.m_paid_socialDataTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_paid_socialDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_paid_socialDataTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_paid_socialDataTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.m_paid_socialDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.m_paid_socialDataTextBox.StyleName = "Data"
        Me.m_paid_socialDataTextBox.Value = "= Fields.M_paid_social"
        '
        'm_paid_vatDataTextBox
        '
        Me.m_paid_vatDataTextBox.CanGrow = True
        Me.m_paid_vatDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.m_paid_vatDataTextBox.Format = "{0:N2}"
        Me.m_paid_vatDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.626R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.m_paid_vatDataTextBox.Name = "m_paid_vatDataTextBox"
        Me.m_paid_vatDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.513R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.m_paid_vatDataTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_paid_vatDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_paid_vatDataTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_paid_vatDataTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.m_paid_vatDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.m_paid_vatDataTextBox.StyleName = "Data"
        Me.m_paid_vatDataTextBox.Value = "= Fields.M_paid_vat"
        '
        'm_paid_OtherDataTextBox
        '
        Me.m_paid_OtherDataTextBox.CanGrow = True
        Me.m_paid_OtherDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.m_paid_OtherDataTextBox.Format = "{0:N2}"
        Me.m_paid_OtherDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.139R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.m_paid_OtherDataTextBox.Name = "m_paid_OtherDataTextBox"
        Me.m_paid_OtherDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.061R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.m_paid_OtherDataTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_paid_OtherDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_paid_OtherDataTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_paid_OtherDataTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.m_paid_OtherDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.m_paid_OtherDataTextBox.StyleName = "Data"
        Me.m_paid_OtherDataTextBox.Value = "= Fields.M_paid_Other"
        '
        'm_paidDataTextBox
        '
        Me.m_paidDataTextBox.CanGrow = True
        Me.m_paidDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.m_paidDataTextBox.Format = "{0:N2}"
        Me.m_paidDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.m_paidDataTextBox.Name = "m_paidDataTextBox"
        Me.m_paidDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.m_paidDataTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_paidDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_paidDataTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_paidDataTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.m_paidDataTextBox.Style.Color = System.Drawing.Color.Red
        Me.m_paidDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.m_paidDataTextBox.StyleName = "Data"
        Me.m_paidDataTextBox.Value = "= Fields.M_paid"
        '
        'm_balanceDataTextBox
        '
        Me.m_balanceDataTextBox.CanGrow = True
        Me.m_balanceDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.m_balanceDataTextBox.Format = "{0:N2}"
        Me.m_balanceDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.m_balanceDataTextBox.Name = "m_balanceDataTextBox"
        Me.m_balanceDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.436R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.m_balanceDataTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_balanceDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_balanceDataTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.m_balanceDataTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.m_balanceDataTextBox.Style.Color = System.Drawing.Color.Navy
        Me.m_balanceDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.m_balanceDataTextBox.StyleName = "Data"
        Me.m_balanceDataTextBox.Value = "= Fields.M_balance"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.StyleName = "Data"
        Me.TextBox3.Value = "= Fields.cycleMonthTH"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.TextBox4.StyleName = "Data"
        Me.TextBox4.Value = "= RowNumber()"
        '
        'bil_idDataTextBox
        '
        Me.bil_idDataTextBox.CanGrow = True
        Me.bil_idDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.86R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.bil_idDataTextBox.Name = "bil_idDataTextBox"
        Me.bil_idDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.739R))
        Me.bil_idDataTextBox.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.bil_idDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.bil_idDataTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.bil_idDataTextBox.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1R)
        Me.bil_idDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.bil_idDataTextBox.StyleName = "Data"
        Me.bil_idDataTextBox.Value = "= Fields.bil_id"
        '
        'Report_salary_bil
        '
        Me.DataSource = Me.SqlDataSource1
        labelsGroup.GroupFooter = Me.labelsGroupFooterSection
        labelsGroup.GroupHeader = Me.labelsGroupHeaderSection
        labelsGroup.Name = "labelsGroup"
        em_10Group.GroupFooter = Me.em_10GroupFooterSection
        em_10Group.GroupHeader = Me.em_10GroupHeaderSection
        em_10Group.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.category_name"))
        em_10Group.Name = "em_10Group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {labelsGroup, em_10Group})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.em_10GroupHeaderSection, Me.em_10GroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Report_salary_bil"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        PageNumber.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        PageNumber.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        PageNumber.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Title.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        Title.Style.Color = System.Drawing.Color.Black
        Title.Style.Font.Bold = True
        Title.Style.Font.Name = "Tahoma"
        Title.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        CaptionDataTotalTotalCaptionGrandTotalCaption.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption"), New Telerik.Reporting.Drawing.StyleSelector("SubTotalCaption"), New Telerik.Reporting.Drawing.StyleSelector("GrandTotalCaption")})
        CaptionDataTotalTotalCaptionGrandTotalCaption.Style.Color = System.Drawing.Color.Black
        CaptionDataTotalTotalCaptionGrandTotalCaption.Style.Font.Name = "Tahoma"
        CaptionDataTotalTotalCaptionGrandTotalCaption.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        CaptionDataTotalTotalCaptionGrandTotalCaption.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        DataTotalData.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data"), New Telerik.Reporting.Drawing.StyleSelector("TotalData")})
        DataTotalData.Style.Font.Name = "Tahoma"
        DataTotalData.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        DataTotalData.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        PageInfo.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        PageInfo.Style.Font.Name = "Tahoma"
        PageInfo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        PageInfo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {PageNumber, Title, CaptionDataTotalTotalCaptionGrandTotalCaption, DataTotalData, PageInfo})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.7R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The select command is loaded from the resource file. Its columns must keep the names the
    ''' expressions use, such as category_name, Em_Name, bil_id, cycleMonthTH and the M_ amounts, or
    ''' those cells fail to bind.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' labelsGroup has no Groupings, so this header opens once over the whole data set.
    ''' PrintOnEveryPage = True then repeats Panel1's caption row at the top of each page.
    ''' labelsGroup is added before em_10Group, so the category groups nest inside it.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Each caption box uses the same X position and width as its data and total boxes. For
    ''' example, bil_id sits at 2.86 cm with a width of 2.6 cm, so its column ends at 5.46 cm, where
    ''' the name column begins. Moving one box without the others shifts that column out of line.
    ''' </summary>
    Friend WithEvents bil_idCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sr_dateCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sr_payment_dateCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sr_remarkCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents m_incomeCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents m_paid_socialCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents m_paid_vatCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents m_paid_OtherCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents m_paidCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents m_balanceCaptionTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This footer is hidden and only 0.132 cm high, so the outer group adds no visible closing
    ''' row.
    ''' </summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents em_10CaptionTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This header starts a new section each time Fields.category_name changes. TextBox1 shows the
    ''' category and TextBox8 shows a RowNumber().
    ''' </summary>
    Friend WithEvents em_10GroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This footer closes each category with its totals.
    ''' </summary>
    Friend WithEvents em_10GroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' The detail section prints one row per record. Its 0.739 cm height equals the height of the
    ''' total boxes, so all rows line up.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents bil_idDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sr_dateDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sr_payment_dateDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sr_remarkDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Every amount box formats with {0:N2} under the "en" culture. For example, 12345.6 prints as
    ''' "12,345.60".
    ''' </summary>
    Friend WithEvents m_incomeDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents m_paid_socialDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents m_paid_vatDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents m_paid_OtherDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents m_paidDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents m_balanceDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The ordinal column starts at 0.5 cm with a width of 0.6 cm, so it ends at 1.1 cm. Its
    ''' caption, TextBox5, spans 0 to 1.1 cm.
    ''' </summary>
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Width 27.7 cm matches the report width: 297 mm A4 landscape minus 10 mm left and right
    ''' margins gives 277 mm.
    ''' </summary>
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    ''' <summary>
    ''' TextBox12 to TextBox6 sum within one category group. TextBox20 to TextBox15 use the same
    ''' fields but sum over all rows.
    ''' </summary>
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This label runs from 12.3 to 13.9 cm, which is where the group sums begin.
    ''' </summary>
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox14 spans 12 to 13.9 cm. It labels the grand-total row in the report footer.
    ''' </summary>
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Together these boxes print the caption, then PageNumber, "/", and PageCount. The slash ends
    ''' at 26.837 cm, and the count starts at 26.9 cm.
    ''' </summary>
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' No image is assigned here.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' These values start empty, so they print blank unless set after construction.
    ''' </summary>
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Txt_From_Day starts with an empty Value. Its {0:s} format applies only if a date value is
    ''' assigned later.
    ''' </summary>
    Friend WithEvents Txt_From_Day As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The label spans 0.018 to 1.4 cm, so it ends exactly where Txt_From_Day begins.
    ''' </summary>
    Friend WithEvents Lbl_From_Day As Telerik.Reporting.TextBox
End Class
