Partial Class Report_Preview_Total_Book_Bank
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.book_AccCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.money_Total_NextCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.total_Money_PayCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.total_Money_RCVCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Txt_AZ_ZA = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.Shape6 = New Telerik.Reporting.Shape()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.Txt_Total_Rcv = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Txt_Total_Pay = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Money = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.Shape4 = New Telerik.Reporting.Shape()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.book_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.Txt_RCV = New Telerik.Reporting.TextBox()
        Me.Txt_Pay = New Telerik.Reporting.TextBox()
        Me.Txt_Money = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.Visible = False
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.3155076503753662R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.book_AccCaptionTextBox, Me.money_Total_NextCaptionTextBox, Me.total_Money_PayCaptionTextBox, Me.total_Money_RCVCaptionTextBox, Me.TextBox3, Me.TextBox1, Me.Shape1, Me.Txt_AZ_ZA})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'book_AccCaptionTextBox
        '
        Me.book_AccCaptionTextBox.CanGrow = True
        Me.book_AccCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.book_AccCaptionTextBox.Name = "book_AccCaptionTextBox"
        Me.book_AccCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.299999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.5530161261558533R))
        Me.book_AccCaptionTextBox.Style.Font.Bold = True
        Me.book_AccCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.book_AccCaptionTextBox.StyleName = "Caption"
        Me.book_AccCaptionTextBox.Value = "àÅ¢ÊÁØ´ºÑ" & ChrW(&HAD) & "ªÕ"
        '
        'money_Total_NextCaptionTextBox
        '
        Me.money_Total_NextCaptionTextBox.CanGrow = True
        Me.money_Total_NextCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5999000072479248R))
        Me.money_Total_NextCaptionTextBox.Name = "money_Total_NextCaptionTextBox"
        Me.money_Total_NextCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.662496566772461R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        Me.money_Total_NextCaptionTextBox.Style.Font.Bold = True
        Me.money_Total_NextCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.money_Total_NextCaptionTextBox.StyleName = "Caption"
        Me.money_Total_NextCaptionTextBox.Value = "ÃÇÁÃÒÂÃÑº"
        '
        'total_Money_PayCaptionTextBox
        '
        Me.total_Money_PayCaptionTextBox.CanGrow = True
        Me.total_Money_PayCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.total_Money_PayCaptionTextBox.Name = "total_Money_PayCaptionTextBox"
        Me.total_Money_PayCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8823812007904053R), Telerik.Reporting.Drawing.Unit.Cm(0.5530161261558533R))
        Me.total_Money_PayCaptionTextBox.Style.Font.Bold = True
        Me.total_Money_PayCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.total_Money_PayCaptionTextBox.StyleName = "Caption"
        Me.total_Money_PayCaptionTextBox.Value = "ÃÇÁÃÒÂ¨èÒÂ"
        '
        'total_Money_RCVCaptionTextBox
        '
        Me.total_Money_RCVCaptionTextBox.CanGrow = True
        Me.total_Money_RCVCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.482582092285156R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.total_Money_RCVCaptionTextBox.Name = "total_Money_RCVCaptionTextBox"
        Me.total_Money_RCVCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5174179077148438R), Telerik.Reporting.Drawing.Unit.Cm(0.5530161261558533R))
        Me.total_Money_RCVCaptionTextBox.Style.Font.Bold = True
        Me.total_Money_RCVCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_Money_RCVCaptionTextBox.StyleName = "Caption"
        Me.total_Money_RCVCaptionTextBox.Value = "à§Ô¹¤§àËÅ×Í "
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.03270835429430008R), Telerik.Reporting.Drawing.Unit.Cm(0.6468334794044495R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8672915697097778R), Telerik.Reporting.Drawing.Unit.Cm(0.5030163526535034R))
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "ÅÓ´Ñº"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.783536434173584R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.216463088989258R), Telerik.Reporting.Drawing.Unit.Cm(0.5498497486114502R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "ª×èÍÊÁØ´ºÑ" & ChrW(&HAD) & "ªÕ / ÊÒ¢Ò"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.03270815312862396R), Telerik.Reporting.Drawing.Unit.Cm(1.1532162427902222R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.91248321533203R), Telerik.Reporting.Drawing.Unit.Cm(0.16229130327701569R))
        '
        'Txt_AZ_ZA
        '
        Me.Txt_AZ_ZA.CanGrow = True
        Me.Txt_AZ_ZA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.03270815312862396R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.Txt_AZ_ZA.Name = "Txt_AZ_ZA"
        Me.Txt_AZ_ZA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.967291831970215R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_AZ_ZA.Style.Font.Bold = False
        Me.Txt_AZ_ZA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_AZ_ZA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_AZ_ZA.StyleName = "Caption"
        Me.Txt_AZ_ZA.Value = ""
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.Database_POS"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = "SELECT        Date, FT_Date, Bills, Book_ID, Book_Name, Book_S, Type, Detail, Qty, M_RCV, M_Pay, T_M_RCV, T_M_Pay, M_Total_Next, Shop_ID, Remark, EM_RCV, EM_Pay" & vbCrLf & "FROM            tb_Book_Bank"
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox24, Me.TextBox12, Me.TextBox13, Me.TextBox25, Me.TextBox33, Me.TextBox34})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.69999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5988452434539795R), Telerik.Reporting.Drawing.Unit.Cm(0.46177613735198975R))
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.StyleName = "Caption"
        Me.TextBox24.Value = "Ë¹éÒ"
        '
        'TextBox12
        '
        Me.TextBox12.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.334999084472656R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5516669154167175R), Telerik.Reporting.Drawing.Unit.Cm(0.4708332419395447R))
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.StyleName = "PageInfo"
        Me.TextBox12.Value = "=PageNumber"
        '
        'TextBox13
        '
        Me.TextBox13.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox13.Format = "{0:s}"
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0024993419647217R), Telerik.Reporting.Drawing.Unit.Cm(0.10260839760303497R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.197500228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.49729156494140625R))
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.StyleName = "PageInfo"
        Me.TextBox13.Value = "=NOW()"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2352076917886734R), Telerik.Reporting.Drawing.Unit.Cm(0.10250847786664963R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7046785950660706R), Telerik.Reporting.Drawing.Unit.Cm(0.46177613735198975R))
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox25.StyleName = "Caption"
        Me.TextBox25.Value = "¾ÔÁ¾ì"
        '
        'TextBox33
        '
        Me.TextBox33.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.2081241607666R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5516669154167175R), Telerik.Reporting.Drawing.Unit.Cm(0.4708332419395447R))
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.StyleName = "PageInfo"
        Me.TextBox33.Value = "= PageCount"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.969999313354492R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.14905360341072083R), Telerik.Reporting.Drawing.Unit.Cm(0.4882344901561737R))
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "/"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4000999927520752R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape6, Me.titleTextBox})
        Me.reportHeader.Name = "reportHeader"
        '
        'Shape6
        '
        Me.Shape6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(1.1179168224334717R))
        Me.Shape6.Name = "Shape6"
        Me.Shape6.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.80000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.16229130327701569R))
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2352076917886734R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.464792251586914R), Telerik.Reporting.Drawing.Unit.Cm(0.6999001502990723R))
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "ÃÒÂ§Ò¹ÊÃØ»ÂÍ´à§Ô¹¤§àËÅ×ÍµÒÁÃÒÂª×èÍÊÁØ´ºÑ" & ChrW(&HAD) & "ªÕ"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4522005319595337R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Total_Rcv, Me.TextBox16, Me.Shape2, Me.Txt_Total_Pay, Me.Txt_Total_Money, Me.Shape3, Me.Shape4})
        Me.reportFooter.Name = "reportFooter"
        '
        'Txt_Total_Rcv
        '
        Me.Txt_Total_Rcv.CanGrow = True
        Me.Txt_Total_Rcv.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Total_Rcv.Format = "{0:N2}"
        Me.Txt_Total_Rcv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.2522011697292328R))
        Me.Txt_Total_Rcv.Name = "Txt_Total_Rcv"
        Me.Txt_Total_Rcv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6597964763641357R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.Txt_Total_Rcv.Style.Color = System.Drawing.Color.Green
        Me.Txt_Total_Rcv.Style.Font.Bold = True
        Me.Txt_Total_Rcv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Total_Rcv.StyleName = "Data"
        Me.Txt_Total_Rcv.Value = ""
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.96269702911377R), Telerik.Reporting.Drawing.Unit.Cm(0.22948412597179413R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.48833340406417847R))
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.StyleName = "Caption"
        Me.TextBox16.Value = "ÃÇÁÂÍ´à§Ô¹ :"
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.03270815312862396R), Telerik.Reporting.Drawing.Unit.Cm(0.06699243932962418R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.91248321533203R), Telerik.Reporting.Drawing.Unit.Cm(0.16229130327701569R))
        '
        'Txt_Total_Pay
        '
        Me.Txt_Total_Pay.CanGrow = True
        Me.Txt_Total_Pay.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Total_Pay.Format = "{0:N2}"
        Me.Txt_Total_Pay.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.297297477722168R), Telerik.Reporting.Drawing.Unit.Cm(0.22948412597179413R))
        Me.Txt_Total_Pay.Name = "Txt_Total_Pay"
        Me.Txt_Total_Pay.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8850839138031006R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.Txt_Total_Pay.Style.Color = System.Drawing.Color.Red
        Me.Txt_Total_Pay.Style.Font.Bold = True
        Me.Txt_Total_Pay.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Total_Pay.StyleName = "Data"
        Me.Txt_Total_Pay.Value = ""
        '
        'Txt_Total_Money
        '
        Me.Txt_Total_Money.CanGrow = True
        Me.Txt_Total_Money.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Total_Money.Format = "{0:N2}"
        Me.Txt_Total_Money.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.334999084472656R), Telerik.Reporting.Drawing.Unit.Cm(0.25220075249671936R))
        Me.Txt_Total_Money.Name = "Txt_Total_Money"
        Me.Txt_Total_Money.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6101911067962646R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.Txt_Total_Money.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Total_Money.Style.Font.Bold = True
        Me.Txt_Total_Money.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Total_Money.StyleName = "Data"
        Me.Txt_Total_Money.Value = ""
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(0.8342840671539307R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.4451904296875R), Telerik.Reporting.Drawing.Unit.Cm(0.16229130327701569R))
        '
        'Shape4
        '
        Me.Shape4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(1.0522011518478394R))
        Me.Shape4.Name = "Shape4"
        Me.Shape4.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.445189476013184R), Telerik.Reporting.Drawing.Unit.Cm(0.16229130327701569R))
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.book_IDDataTextBox, Me.TextBox5, Me.Txt_RCV, Me.Txt_Pay, Me.Txt_Money, Me.TextBox38})
        Me.detail.Name = "detail"
        '
        'book_IDDataTextBox
        '
        Me.book_IDDataTextBox.CanGrow = True
        Me.book_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.book_IDDataTextBox.Name = "book_IDDataTextBox"
        Me.book_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.book_IDDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.book_IDDataTextBox.StyleName = "Data"
        Me.book_IDDataTextBox.Value = "=Fields.Book_ID"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "= Fields.Book_Name+""  ""+ Fields.Book_S"
        '
        'Txt_RCV
        '
        Me.Txt_RCV.CanGrow = True
        Me.Txt_RCV.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_RCV.Format = "{0:N2}"
        Me.Txt_RCV.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Txt_RCV.Name = "Txt_RCV"
        Me.Txt_RCV.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6597955226898193R), Telerik.Reporting.Drawing.Unit.Cm(0.49990037083625793R))
        Me.Txt_RCV.Style.Color = System.Drawing.Color.Green
        Me.Txt_RCV.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_RCV.StyleName = "Data"
        Me.Txt_RCV.Value = "= Fields.TotalRCV"
        '
        'Txt_Pay
        '
        Me.Txt_Pay.CanGrow = True
        Me.Txt_Pay.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Pay.Format = "{0:N2}"
        Me.Txt_Pay.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.297297477722168R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Txt_Pay.Name = "Txt_Pay"
        Me.Txt_Pay.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.885084629058838R), Telerik.Reporting.Drawing.Unit.Cm(0.499900221824646R))
        Me.Txt_Pay.Style.Color = System.Drawing.Color.Red
        Me.Txt_Pay.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Pay.StyleName = "Data"
        Me.Txt_Pay.Value = "= Fields.TotalPay"
        '
        'Txt_Money
        '
        Me.Txt_Money.CanGrow = True
        Me.Txt_Money.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Money.Format = "{0:N2}"
        Me.Txt_Money.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.334999084472656R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Txt_Money.Name = "Txt_Money"
        Me.Txt_Money.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6720919609069824R), Telerik.Reporting.Drawing.Unit.Cm(0.4998999834060669R))
        Me.Txt_Money.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Money.Style.Font.Bold = True
        Me.Txt_Money.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Money.StyleName = "Data"
        Me.Txt_Money.Value = "= Fields.TotalRCV-Fields.TotalPay"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.03270835429430008R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8672915697097778R), Telerik.Reporting.Drawing.Unit.Cm(0.4998999834060669R))
        Me.TextBox38.Style.Font.Bold = False
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.StyleName = "Data"
        Me.TextBox38.Value = "=Rownumber()"
        '
        'Report_Preview_Total_Book_Bank
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Report_Preview_Total_Book_Bank"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20.007091522216797R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents book_AccCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents money_Total_NextCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_Money_PayCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_Money_RCVCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents Shape6 As Telerik.Reporting.Shape
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents book_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Rcv As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Pay As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Money As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents Shape4 As Telerik.Reporting.Shape
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_RCV As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Pay As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Money As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_AZ_ZA As Telerik.Reporting.TextBox
End Class
