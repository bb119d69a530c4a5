Partial Class Report_ACC_Mont
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support -
    ''' do not modify the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.fT_DateCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.money_Total_NextCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.total_Money_PayCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.total_Money_RCVCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.txt_Date1 = New Telerik.Reporting.TextBox()
        Me.txt_Date2 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Rcv = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Pay = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Money = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.Shape4 = New Telerik.Reporting.Shape()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.fT_DateDataTextBox = New Telerik.Reporting.TextBox()
        Me.money_Total_NextDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_Money_PayDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_Money_RCVDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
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
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.1179165840148926R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.fT_DateCaptionTextBox, Me.money_Total_NextCaptionTextBox, Me.total_Money_PayCaptionTextBox, Me.total_Money_RCVCaptionTextBox, Me.TextBox2, Me.Shape2, Me.TextBox3})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'fT_DateCaptionTextBox
        '
        Me.fT_DateCaptionTextBox.CanGrow = True
        Me.fT_DateCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.116666555404663R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.fT_DateCaptionTextBox.Name = "fT_DateCaptionTextBox"
        Me.fT_DateCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9470833539962769R), Telerik.Reporting.Drawing.Unit.Cm(0.5530161261558533R))
        Me.fT_DateCaptionTextBox.Style.Font.Bold = True
        Me.fT_DateCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.fT_DateCaptionTextBox.StyleName = "Caption"
        Me.fT_DateCaptionTextBox.Value = "ÅÓ´Ñº»Õ"
        '
        'money_Total_NextCaptionTextBox
        '
        Me.money_Total_NextCaptionTextBox.CanGrow = True
        Me.money_Total_NextCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.641041278839111R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.money_Total_NextCaptionTextBox.Name = "money_Total_NextCaptionTextBox"
        Me.money_Total_NextCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        Me.money_Total_NextCaptionTextBox.Style.Font.Bold = True
        Me.money_Total_NextCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.money_Total_NextCaptionTextBox.StyleName = "Caption"
        Me.money_Total_NextCaptionTextBox.Value = "ÃÇÁÃÒÂÃÑº"
        '
        'total_Money_PayCaptionTextBox
        '
        Me.total_Money_PayCaptionTextBox.CanGrow = True
        Me.total_Money_PayCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.345208168029785R), Telerik.Reporting.Drawing.Unit.Cm(0.34708353877067566R))
        Me.total_Money_PayCaptionTextBox.Name = "total_Money_PayCaptionTextBox"
        Me.total_Money_PayCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.299999475479126R), Telerik.Reporting.Drawing.Unit.Cm(0.5530161261558533R))
        Me.total_Money_PayCaptionTextBox.Style.Font.Bold = True
        Me.total_Money_PayCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.total_Money_PayCaptionTextBox.StyleName = "Caption"
        Me.total_Money_PayCaptionTextBox.Value = "ÃÇÁÃÒÂ¨èÒÂ"
        '
        'total_Money_RCVCaptionTextBox
        '
        Me.total_Money_RCVCaptionTextBox.CanGrow = True
        Me.total_Money_RCVCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.943541526794434R), Telerik.Reporting.Drawing.Unit.Cm(0.34708353877067566R))
        Me.total_Money_RCVCaptionTextBox.Name = "total_Money_RCVCaptionTextBox"
        Me.total_Money_RCVCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7561376094818115R), Telerik.Reporting.Drawing.Unit.Cm(0.5530161261558533R))
        Me.total_Money_RCVCaptionTextBox.Style.Font.Bold = True
        Me.total_Money_RCVCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.total_Money_RCVCaptionTextBox.StyleName = "Caption"
        Me.total_Money_RCVCaptionTextBox.Value = "ÃÇÁÂÍ´à§Ô¹¤§àËÅ×Í"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.444999694824219R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5267976522445679R), Telerik.Reporting.Drawing.Unit.Cm(0.5530161261558533R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.StyleName = "Caption"
        Me.TextBox2.Value = "à´×Í¹·Õè"
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2964582443237305R), Telerik.Reporting.Drawing.Unit.Cm(0.9556251764297485R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.40321922302246R), Telerik.Reporting.Drawing.Unit.Cm(0.16229130327701569R))
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4022916555404663R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6206250786781311R), Telerik.Reporting.Drawing.Unit.Cm(0.5030163526535034R))
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "*"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.Database_POS"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = "SELECT        Date, FT_Date, Bills, Book_ID, Book_Name, Book_S, Type, Deta" &
    "il, Qty, M_RCV, M_Pay, T_M_RCV, T_M_Pay, M_Total_Next, Shop_ID, Remark, EM_RCV," &
    " EM_Pay" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tb_Book_Bank"
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5027081966400146R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox31, Me.TextBox32, Me.txt_Date1, Me.txt_Date2, Me.TextBox24, Me.TextBox12, Me.TextBox13, Me.TextBox25, Me.TextBox33, Me.TextBox34})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(0.8731249570846558R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.942803680896759R), Telerik.Reporting.Drawing.Unit.Cm(0.46177613735198975R))
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox31.StyleName = "Caption"
        Me.TextBox31.Value = "¨Ò¡»Õ"
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.8995832800865173R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.075095295906067R), Telerik.Reporting.Drawing.Unit.Cm(0.46177613735198975R))
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.StyleName = "Caption"
        Me.TextBox32.Value = "¶Ö§»Õ"
        '
        'txt_Date1
        '
        Me.txt_Date1.CanGrow = True
        Me.txt_Date1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0506250858306885R), Telerik.Reporting.Drawing.Unit.Cm(0.8731249570846558R))
        Me.txt_Date1.Name = "txt_Date1"
        Me.txt_Date1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3358335494995117R), Telerik.Reporting.Drawing.Unit.Cm(0.505027711391449R))
        Me.txt_Date1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Date1.StyleName = "Data"
        Me.txt_Date1.Value = ""
        '
        'txt_Date2
        '
        Me.txt_Date2.CanGrow = True
        Me.txt_Date2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.584791660308838R), Telerik.Reporting.Drawing.Unit.Cm(0.8995832800865173R))
        Me.txt_Date2.Name = "txt_Date2"
        Me.txt_Date2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4245038032531738R), Telerik.Reporting.Drawing.Unit.Cm(0.505027711391449R))
        Me.txt_Date2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Date2.StyleName = "Data"
        Me.txt_Date2.Value = ""
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R))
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
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.635000228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R))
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
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.888750076293945R), Telerik.Reporting.Drawing.Unit.Cm(1.0054166316986084R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.197500228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.49729156494140625R))
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox13.StyleName = "PageInfo"
        Me.TextBox13.Value = "=NOW()"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.121458053588867R), Telerik.Reporting.Drawing.Unit.Cm(1.0318750143051147R))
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
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.50812530517578R), Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5516669154167175R), Telerik.Reporting.Drawing.Unit.Cm(0.4708332419395447R))
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.StyleName = "PageInfo"
        Me.TextBox33.Value = "= PageCount"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.270000457763672R), Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.14905360341072083R), Telerik.Reporting.Drawing.Unit.Cm(0.4882344901561737R))
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "/"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4533334970474243R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9972915053367615R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox})
        Me.reportHeader.Name = "reportHeader"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9260416626930237R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.133872985839844R), Telerik.Reporting.Drawing.Unit.Cm(0.8940668702125549R))
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "ÃÒÂ§Ò¹ÃÒÂÃÑº - ÃÒÂ¨èÒÂ (»ÃÐ¨Óà´×Í¹)"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6677082777023315R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape1, Me.TextBox16, Me.Txt_Total_Rcv, Me.Txt_Total_Pay, Me.Txt_Total_Money, Me.Shape3, Me.Shape4})
        Me.reportFooter.Name = "reportFooter"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2964582443237305R), Telerik.Reporting.Drawing.Unit.Cm(0.06770864129066467R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.40321922302246R), Telerik.Reporting.Drawing.Unit.Cm(0.16229130327701569R))
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.101041316986084R), Telerik.Reporting.Drawing.Unit.Cm(0.33229196071624756R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.48833340406417847R))
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.StyleName = "Caption"
        Me.TextBox16.Value = "ÃÇÁÂÍ´à§Ô¹ :"
        '
        'Txt_Total_Rcv
        '
        Me.Txt_Total_Rcv.CanGrow = True
        Me.Txt_Total_Rcv.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Total_Rcv.Format = "{0:N2}"
        Me.Txt_Total_Rcv.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.641041278839111R), Telerik.Reporting.Drawing.Unit.Cm(0.305833637714386R))
        Me.Txt_Total_Rcv.Name = "Txt_Total_Rcv"
        Me.Txt_Total_Rcv.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.Txt_Total_Rcv.Style.Color = System.Drawing.Color.Green
        Me.Txt_Total_Rcv.Style.Font.Bold = True
        Me.Txt_Total_Rcv.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Total_Rcv.StyleName = "Data"
        Me.Txt_Total_Rcv.Value = ""
        '
        'Txt_Total_Pay
        '
        Me.Txt_Total_Pay.CanGrow = True
        Me.Txt_Total_Pay.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Total_Pay.Format = "{0:N2}"
        Me.Txt_Total_Pay.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.345208168029785R), Telerik.Reporting.Drawing.Unit.Cm(0.33229196071624756R))
        Me.Txt_Total_Pay.Name = "Txt_Total_Pay"
        Me.Txt_Total_Pay.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.299999475479126R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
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
        Me.Txt_Total_Money.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.943541526794434R), Telerik.Reporting.Drawing.Unit.Cm(0.33229196071624756R))
        Me.Txt_Total_Money.Name = "Txt_Total_Money"
        Me.Txt_Total_Money.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.756138563156128R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.Txt_Total_Money.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Total_Money.Style.Font.Bold = True
        Me.Txt_Total_Money.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Total_Money.StyleName = "Data"
        Me.Txt_Total_Money.Value = ""
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.196666240692139R), Telerik.Reporting.Drawing.Unit.Cm(0.9143753051757812R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.497391700744629R), Telerik.Reporting.Drawing.Unit.Cm(0.16229130327701569R))
        '
        'Shape4
        '
        Me.Shape4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.196666240692139R), Telerik.Reporting.Drawing.Unit.Cm(1.0202085971832275R))
        Me.Shape4.Name = "Shape4"
        Me.Shape4.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.497391700744629R), Telerik.Reporting.Drawing.Unit.Cm(0.16229130327701569R))
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5820837020874023R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.fT_DateDataTextBox, Me.money_Total_NextDataTextBox, Me.total_Money_PayDataTextBox, Me.total_Money_RCVDataTextBox, Me.TextBox1, Me.TextBox38})
        Me.detail.Name = "detail"
        '
        'fT_DateDataTextBox
        '
        Me.fT_DateDataTextBox.CanGrow = True
        Me.fT_DateDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.fT_DateDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.169583320617676R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.fT_DateDataTextBox.Name = "fT_DateDataTextBox"
        Me.fT_DateDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9470833539962769R), Telerik.Reporting.Drawing.Unit.Cm(0.5791667699813843R))
        Me.fT_DateDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.fT_DateDataTextBox.StyleName = "Data"
        Me.fT_DateDataTextBox.Value = "=Fields.FromYear"
        '
        'money_Total_NextDataTextBox
        '
        Me.money_Total_NextDataTextBox.CanGrow = True
        Me.money_Total_NextDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.money_Total_NextDataTextBox.Format = "{0:N2}"
        Me.money_Total_NextDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.6145830154418945R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.money_Total_NextDataTextBox.Name = "money_Total_NextDataTextBox"
        Me.money_Total_NextDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5791667699813843R))
        Me.money_Total_NextDataTextBox.Style.Color = System.Drawing.Color.Green
        Me.money_Total_NextDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.money_Total_NextDataTextBox.StyleName = "Data"
        Me.money_Total_NextDataTextBox.Value = "= Fields.TotalRCV_M"
        '
        'total_Money_PayDataTextBox
        '
        Me.total_Money_PayDataTextBox.CanGrow = True
        Me.total_Money_PayDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.total_Money_PayDataTextBox.Format = "{0:N2}"
        Me.total_Money_PayDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.31874942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.total_Money_PayDataTextBox.Name = "total_Money_PayDataTextBox"
        Me.total_Money_PayDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.299999475479126R), Telerik.Reporting.Drawing.Unit.Cm(0.582083523273468R))
        Me.total_Money_PayDataTextBox.Style.Color = System.Drawing.Color.Red
        Me.total_Money_PayDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.total_Money_PayDataTextBox.StyleName = "Data"
        Me.total_Money_PayDataTextBox.Value = "= Fields.TotalPay_M"
        '
        'total_Money_RCVDataTextBox
        '
        Me.total_Money_RCVDataTextBox.CanGrow = True
        Me.total_Money_RCVDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.total_Money_RCVDataTextBox.Format = "{0:N2}"
        Me.total_Money_RCVDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.917082786560059R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.total_Money_RCVDataTextBox.Name = "total_Money_RCVDataTextBox"
        Me.total_Money_RCVDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.756136178970337R), Telerik.Reporting.Drawing.Unit.Cm(0.5791667699813843R))
        Me.total_Money_RCVDataTextBox.Style.Color = System.Drawing.Color.Navy
        Me.total_Money_RCVDataTextBox.Style.Font.Bold = True
        Me.total_Money_RCVDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_Money_RCVDataTextBox.StyleName = "Data"
        Me.total_Money_RCVDataTextBox.Value = "= Fields.TotalRCV_M-Fields.TotalPay_M"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.418541431427002R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.526798129081726R), Telerik.Reporting.Drawing.Unit.Cm(0.5791667699813843R))
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.StyleName = "Data"
        Me.TextBox1.Value = "=Fields.Mouth"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3229166269302368R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8463440537452698R), Telerik.Reporting.Drawing.Unit.Cm(0.5791667699813843R))
        Me.TextBox38.Style.Font.Bold = True
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.StyleName = "Data"
        Me.TextBox38.Value = "=Rownumber()"
        '
        'Report_ACC_Mont
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Report_ACC_Mont"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.019582748413086R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date1 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents fT_DateCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents money_Total_NextCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_Money_PayCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_Money_RCVCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Rcv As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Pay As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Money As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents Shape4 As Telerik.Reporting.Shape
    Friend WithEvents fT_DateDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents money_Total_NextDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_Money_PayDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents total_Money_RCVDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
End Class
