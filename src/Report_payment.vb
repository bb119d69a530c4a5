''' <summary>
''' Two nested groups: labelsGroup has no grouping expression, so it spans every row, and
''' pay_DateTHGroup groups by Pay_Date. The width of 20 cm plus two 5 mm margins fills A4's 210 mm
''' exactly.
''' </summary>
Public Class Report_payment
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Required designer variable.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' Holds the column captions and repeats on every page.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Hidden and 0.132 cm tall with no items, so the labels group closes without printing
    ''' anything.
    ''' </summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Prints Fields.Pay_DateTH plus a RowNumber() box, while the group splits rows on
    ''' Fields.Pay_Date, so each distinct Pay_Date value starts a new header.
    ''' </summary>
    Friend WithEvents pay_DateTHGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Per-date sums of SA_Total, Balance_amount and Pay_Amount. The report footer repeats the same
    ''' sums over all rows.
    ''' </summary>
    Friend WithEvents pay_DateTHGroupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Holds the date-range captions and boxes on the left and a page counter on the right, inside
    ''' a 0.6 cm strip.
    ''' </summary>
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' Has height 0.714 cm but no items, so it only reserves blank space at the foot of each page.
    ''' </summary>
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Holds only Txt_Title, printed once before the first group.
    ''' </summary>
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Both start empty in InitializeComponent.
    ''' </summary>
    Friend WithEvents txt_Date1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox24, TextBox2 (PageNumber), TextBox34 and TextBox33 (PageCount) sit left to right
    ''' between 17.247 and 19.841 cm, so widening one means shifting the others.
    ''' </summary>
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Title As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents car_ModelCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents car_MileCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sA_QtyCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents car_RegNoCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cus_Name_LastCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sA_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents receipet_DateTHCaptionTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound fields do not follow these names. For example, car_RegNoDataTextBox shows Cus_Name.
    ''' Each caption and data box shares an X offset (1.5, 4.617, 9.6 cm…), so move them in pairs.
    ''' </summary>
    Friend WithEvents sA_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents cus_Name_LastDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents car_RegNoDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents car_ModelDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    ''' <summary>
    ''' These three money boxes use format {0:N2} with the "en" culture, so 12345.5 renders as
    ''' 12,345.50 whatever the machine's culture is. Their black, red and navy colours match the
    ''' sums below them.
    ''' </summary>
    Friend WithEvents sA_Total_SaleNexDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sA_Discou_BillDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents sA_Total_SaleDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox8, TextBox7 and TextBox6 start 0.034 cm left of the detail columns (12.583 vs 12.617
    ''' cm), with the same 2.45 cm width.
    ''' </summary>
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' TextBox9, TextBox5 and TextBox4 draw a 1 point dashed border, where the group-footer sums
    ''' use 1 pixel.
    ''' </summary>
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_payment))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule5 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.car_ModelCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.car_MileCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.sA_QtyCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.car_RegNoCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.cus_Name_LastCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.sA_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.receipet_DateTHCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.pay_DateTHGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.pay_DateTHGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.txt_Date1 = New Telerik.Reporting.TextBox()
        Me.txt_Date2 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.Txt_Title = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.sA_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.car_ModelDataTextBox = New Telerik.Reporting.TextBox()
        Me.car_RegNoDataTextBox = New Telerik.Reporting.TextBox()
        Me.cus_Name_LastDataTextBox = New Telerik.Reporting.TextBox()
        Me.sA_Total_SaleNexDataTextBox = New Telerik.Reporting.TextBox()
        Me.sA_Discou_BillDataTextBox = New Telerik.Reporting.TextBox()
        Me.sA_Total_SaleDataTextBox = New Telerik.Reporting.TextBox()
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
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'Panel1
        '
        Me.Panel1.Docking = Telerik.Reporting.DockingStyle.Bottom
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.car_ModelCaptionTextBox, Me.car_MileCaptionTextBox, Me.sA_QtyCaptionTextBox, Me.car_RegNoCaptionTextBox, Me.cus_Name_LastCaptionTextBox, Me.sA_IDCaptionTextBox, Me.receipet_DateTHCaptionTextBox})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        '
        'car_ModelCaptionTextBox
        '
        Me.car_ModelCaptionTextBox.CanGrow = True
        Me.car_ModelCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.car_ModelCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.car_ModelCaptionTextBox.Name = "car_ModelCaptionTextBox"
        Me.car_ModelCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.car_ModelCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.car_ModelCaptionTextBox.Style.Font.Bold = True
        Me.car_ModelCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.car_ModelCaptionTextBox.StyleName = "Caption"
        Me.car_ModelCaptionTextBox.Value = "วันที่"
        '
        'car_MileCaptionTextBox
        '
        Me.car_MileCaptionTextBox.CanGrow = True
        Me.car_MileCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.car_MileCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.car_MileCaptionTextBox.Name = "car_MileCaptionTextBox"
        Me.car_MileCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.117R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.car_MileCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.car_MileCaptionTextBox.Style.Font.Bold = True
        Me.car_MileCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.car_MileCaptionTextBox.StyleName = "Caption"
        Me.car_MileCaptionTextBox.Value = "เลขที่บิล"
        '
        'sA_QtyCaptionTextBox
        '
        Me.sA_QtyCaptionTextBox.CanGrow = True
        Me.sA_QtyCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.sA_QtyCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.617R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.sA_QtyCaptionTextBox.Name = "sA_QtyCaptionTextBox"
        Me.sA_QtyCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.983R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.sA_QtyCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.sA_QtyCaptionTextBox.Style.Font.Bold = True
        Me.sA_QtyCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.sA_QtyCaptionTextBox.StyleName = "Caption"
        Me.sA_QtyCaptionTextBox.Value = "ชื่อลูกค้า"
        '
        'car_RegNoCaptionTextBox
        '
        Me.car_RegNoCaptionTextBox.CanGrow = True
        Me.car_RegNoCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.car_RegNoCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.car_RegNoCaptionTextBox.Name = "car_RegNoCaptionTextBox"
        Me.car_RegNoCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.017R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.car_RegNoCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.car_RegNoCaptionTextBox.Style.Font.Bold = True
        Me.car_RegNoCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.car_RegNoCaptionTextBox.StyleName = "Caption"
        Me.car_RegNoCaptionTextBox.Value = "เลขทะเบียนรถ"
        '
        'cus_Name_LastCaptionTextBox
        '
        Me.cus_Name_LastCaptionTextBox.CanGrow = True
        Me.cus_Name_LastCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.cus_Name_LastCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.617R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.cus_Name_LastCaptionTextBox.Name = "cus_Name_LastCaptionTextBox"
        Me.cus_Name_LastCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.cus_Name_LastCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.cus_Name_LastCaptionTextBox.Style.Font.Bold = True
        Me.cus_Name_LastCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.cus_Name_LastCaptionTextBox.StyleName = "Caption"
        Me.cus_Name_LastCaptionTextBox.Value = "ยอดบริการ"
        '
        'sA_IDCaptionTextBox
        '
        Me.sA_IDCaptionTextBox.CanGrow = True
        Me.sA_IDCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.sA_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.067R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.sA_IDCaptionTextBox.Name = "sA_IDCaptionTextBox"
        Me.sA_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.sA_IDCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.sA_IDCaptionTextBox.Style.Font.Bold = True
        Me.sA_IDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.sA_IDCaptionTextBox.StyleName = "Caption"
        Me.sA_IDCaptionTextBox.Value = "ยอดค้างชำระ"
        '
        'receipet_DateTHCaptionTextBox
        '
        Me.receipet_DateTHCaptionTextBox.CanGrow = True
        Me.receipet_DateTHCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.receipet_DateTHCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.517R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.receipet_DateTHCaptionTextBox.Name = "receipet_DateTHCaptionTextBox"
        Me.receipet_DateTHCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.receipet_DateTHCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.receipet_DateTHCaptionTextBox.Style.Font.Bold = True
        Me.receipet_DateTHCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.receipet_DateTHCaptionTextBox.StyleName = "Caption"
        Me.receipet_DateTHCaptionTextBox.Value = "ยอดชำระ"
        '
        'pay_DateTHGroupFooterSection
        '
        Me.pay_DateTHGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.pay_DateTHGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.TextBox7, Me.TextBox6, Me.TextBox10})
        Me.pay_DateTHGroupFooterSection.Name = "pay_DateTHGroupFooterSection"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox8.Format = "{0:N2}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.583R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox8.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.StyleName = "Data"
        Me.TextBox8.Value = "= SUM(Fields.SA_Total)"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox7.Format = "{0:N2}"
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.033R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox7.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox7.Style.Color = System.Drawing.Color.Red
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.StyleName = "Data"
        Me.TextBox7.Value = "= SUM(Fields.Balance_amount)"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox6.Format = "{0:N2}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.483R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox6.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "= SUM(Fields.Pay_Amount)"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.092R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.491R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.StyleName = "Caption"
        Me.TextBox10.Value = "ยอดรวม"
        '
        'pay_DateTHGroupHeaderSection
        '
        Me.pay_DateTHGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8R)
        Me.pay_DateTHGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox19})
        Me.pay_DateTHGroupHeaderSection.Name = "pay_DateTHGroupHeaderSection"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.922R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.578R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.StyleName = "Data"
        Me.TextBox3.Value = "= Fields.Pay_DateTH"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.922R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox19.Style.Font.Bold = False
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.StyleName = "Data"
        Me.TextBox19.Value = "=RowNumber()"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseCar"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox31, Me.TextBox32, Me.txt_Date1, Me.txt_Date2, Me.TextBox34, Me.TextBox33, Me.TextBox2, Me.TextBox24})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.053R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.147R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox31.StyleName = "Caption"
        Me.TextBox31.Value = "จากวันที่"
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.542R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.075R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox32.StyleName = "Caption"
        Me.TextBox32.Value = "ถึงวันที่"
        '
        'txt_Date1
        '
        Me.txt_Date1.CanGrow = True
        Me.txt_Date1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_Date1.Name = "txt_Date1"
        Me.txt_Date1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.342R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.txt_Date1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Date1.StyleName = "Data"
        Me.txt_Date1.Value = ""
        '
        'txt_Date2
        '
        Me.txt_Date2.CanGrow = True
        Me.txt_Date2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.618R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txt_Date2.Name = "txt_Date2"
        Me.txt_Date2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.342R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.txt_Date2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Date2.StyleName = "Data"
        Me.txt_Date2.Value = ""
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.997R), Telerik.Reporting.Drawing.Unit.Cm(0.01R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.149R), Telerik.Reporting.Drawing.Unit.Cm(0.488R))
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "/"
        '
        'TextBox33
        '
        Me.TextBox33.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.209R), Telerik.Reporting.Drawing.Unit.Cm(0.01R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.632R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.StyleName = "PageInfo"
        Me.TextBox33.Value = "= PageCount"
        '
        'TextBox2
        '
        Me.TextBox2.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.389R), Telerik.Reporting.Drawing.Unit.Cm(0.036R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.StyleName = "PageInfo"
        Me.TextBox2.Value = "=PageNumber"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.247R), Telerik.Reporting.Drawing.Unit.Cm(0.036R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.999R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.StyleName = "Caption"
        Me.TextBox24.Value = "หน้า"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.714R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Title})
        Me.reportHeader.Name = "reportHeader"
        '
        'Txt_Title
        '
        Me.Txt_Title.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Title.Name = "Txt_Title"
        Me.Txt_Title.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.7R), Telerik.Reporting.Drawing.Unit.Cm(0.694R))
        Me.Txt_Title.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Txt_Title.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.Txt_Title.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Title.StyleName = "Title"
        Me.Txt_Title.Value = "รายงานรับเงินผ่อนชำระ"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.868R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox9, Me.TextBox5, Me.TextBox4, Me.TextBox1})
        Me.reportFooter.Name = "reportFooter"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox9.Format = "{0:N2}"
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.582R), Telerik.Reporting.Drawing.Unit.Cm(0.168R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox9.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.StyleName = "Data"
        Me.TextBox9.Value = "= SUM(Fields.SA_Total)"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox5.Format = "{0:N2}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.032R), Telerik.Reporting.Drawing.Unit.Cm(0.168R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox5.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox5.Style.Color = System.Drawing.Color.Red
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "= SUM(Fields.Balance_amount)"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox4.Format = "{0:N2}"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.483R), Telerik.Reporting.Drawing.Unit.Cm(0.168R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox4.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.StyleName = "Data"
        Me.TextBox4.Value = "= SUM(Fields.Pay_Amount)"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.383R), Telerik.Reporting.Drawing.Unit.Cm(0.168R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.199R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "ยอดรวมสุทธิ"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2})
        Me.detail.Name = "detail"
        '
        'Panel2
        '
        Me.Panel2.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.sA_IDDataTextBox, Me.car_ModelDataTextBox, Me.car_RegNoDataTextBox, Me.cus_Name_LastDataTextBox, Me.sA_Total_SaleNexDataTextBox, Me.sA_Discou_BillDataTextBox, Me.sA_Total_SaleDataTextBox})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'sA_IDDataTextBox
        '
        Me.sA_IDDataTextBox.CanGrow = True
        Me.sA_IDDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.sA_IDDataTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.sA_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.sA_IDDataTextBox.Name = "sA_IDDataTextBox"
        Me.sA_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.sA_IDDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.sA_IDDataTextBox.StyleName = "Data"
        Me.sA_IDDataTextBox.Value = "=RowNumber()"
        '
        'car_ModelDataTextBox
        '
        Me.car_ModelDataTextBox.CanGrow = True
        Me.car_ModelDataTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.car_ModelDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.car_ModelDataTextBox.Name = "car_ModelDataTextBox"
        Me.car_ModelDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.117R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.car_ModelDataTextBox.StyleName = "Data"
        Me.car_ModelDataTextBox.Value = "= Fields.SA_ID"
        '
        'car_RegNoDataTextBox
        '
        Me.car_RegNoDataTextBox.CanGrow = True
        Me.car_RegNoDataTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.car_RegNoDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.617R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.car_RegNoDataTextBox.Name = "car_RegNoDataTextBox"
        Me.car_RegNoDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.983R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.car_RegNoDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.car_RegNoDataTextBox.StyleName = "Data"
        Me.car_RegNoDataTextBox.Value = "= Fields.Cus_Name"
        '
        'cus_Name_LastDataTextBox
        '
        Me.cus_Name_LastDataTextBox.CanGrow = True
        Me.cus_Name_LastDataTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.cus_Name_LastDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.cus_Name_LastDataTextBox.Name = "cus_Name_LastDataTextBox"
        Me.cus_Name_LastDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.017R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.cus_Name_LastDataTextBox.StyleName = "Data"
        Me.cus_Name_LastDataTextBox.Value = "= Fields.Car_RegNo"
        '
        'sA_Total_SaleNexDataTextBox
        '
        Me.sA_Total_SaleNexDataTextBox.CanGrow = True
        Me.sA_Total_SaleNexDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.sA_Total_SaleNexDataTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.sA_Total_SaleNexDataTextBox.Format = "{0:N2}"
        Me.sA_Total_SaleNexDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.617R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.sA_Total_SaleNexDataTextBox.Name = "sA_Total_SaleNexDataTextBox"
        Me.sA_Total_SaleNexDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.sA_Total_SaleNexDataTextBox.Style.Color = System.Drawing.Color.Black
        Me.sA_Total_SaleNexDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.sA_Total_SaleNexDataTextBox.StyleName = "Data"
        Me.sA_Total_SaleNexDataTextBox.Value = "= Fields.SA_Total"
        '
        'sA_Discou_BillDataTextBox
        '
        Me.sA_Discou_BillDataTextBox.CanGrow = True
        Me.sA_Discou_BillDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.sA_Discou_BillDataTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.sA_Discou_BillDataTextBox.Format = "{0:N2}"
        Me.sA_Discou_BillDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.067R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.sA_Discou_BillDataTextBox.Name = "sA_Discou_BillDataTextBox"
        Me.sA_Discou_BillDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.sA_Discou_BillDataTextBox.Style.Color = System.Drawing.Color.Red
        Me.sA_Discou_BillDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.sA_Discou_BillDataTextBox.StyleName = "Data"
        Me.sA_Discou_BillDataTextBox.Value = "= Fields.Balance_amount"
        '
        'sA_Total_SaleDataTextBox
        '
        Me.sA_Total_SaleDataTextBox.CanGrow = True
        Me.sA_Total_SaleDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.sA_Total_SaleDataTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.sA_Total_SaleDataTextBox.Format = "{0:N2}"
        Me.sA_Total_SaleDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.517R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.sA_Total_SaleDataTextBox.Name = "sA_Total_SaleDataTextBox"
        Me.sA_Total_SaleDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.45R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.sA_Total_SaleDataTextBox.Style.Color = System.Drawing.Color.Navy
        Me.sA_Total_SaleDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.sA_Total_SaleDataTextBox.StyleName = "Data"
        Me.sA_Total_SaleDataTextBox.Value = "= Fields.Pay_Amount"
        '
        'Report_payment
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Group2.GroupFooter = Me.pay_DateTHGroupFooterSection
        Group2.GroupHeader = Me.pay_DateTHGroupHeaderSection
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Pay_Date"))
        Group2.Name = "pay_DateTHGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pay_DateTHGroupHeaderSection, Me.pay_DateTHGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Report_payment"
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

    ''' <summary>
    ''' Builds every section and binds SqlDataSource1, whose query text is loaded from the resource
    ''' file, before grouping and styles are applied.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
