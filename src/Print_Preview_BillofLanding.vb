''' <summary>
''' Report for one goods-issue slip per SA_ID value. The header and footer sit in the sA_IDGroup,
''' grouped on Fields.SA_ID, with one detail row per item.
''' </summary>
Public Class Print_Preview_BillofLanding
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Builds the entire layout in InitializeComponent, so the shop text boxes and the picture must
    ''' be set after New returns or they keep their empty design-time values.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_Preview_BillofLanding))
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.sA_IDGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.txt_Total_Price = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.sA_IDGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.sA_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.Txt_ShopName_Th = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add_EN = New Telerik.Reporting.TextBox()
        Me.Txt_ShopName_EN = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add_Th = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Tel = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Email = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_TaxID = New Telerik.Reporting.TextBox()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.prd_NameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.prd_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.prd_DiscountCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.prd_UnitCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.prd_QtyCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.prd_SaleCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.currentTimeTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.total_Prd_SaleNexDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_SaleDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_DiscountDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_UnitDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_QtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_IDDataTextBox = New Telerik.Reporting.TextBox()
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
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'sA_IDGroupFooterSection
        '
        Me.sA_IDGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.505965232849121R)
        Me.sA_IDGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_Total_Price, Me.TextBox30, Me.TextBox16, Me.TextBox19, Me.Shape2, Me.TextBox14, Me.TextBox20})
        Me.sA_IDGroupFooterSection.Name = "sA_IDGroupFooterSection"
        '
        'txt_Total_Price
        '
        Me.txt_Total_Price.CanGrow = True
        Me.txt_Total_Price.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_Total_Price.Format = "{0:N2}"
        Me.txt_Total_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.334461212158203R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txt_Total_Price.Name = "txt_Total_Price"
        Me.txt_Total_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4671525955200195R), Telerik.Reporting.Drawing.Unit.Cm(0.4617753326892853R))
        Me.txt_Total_Price.Style.Font.Bold = True
        Me.txt_Total_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_Total_Price.StyleName = "Data"
        Me.txt_Total_Price.Value = "= Fields.SA_Total_SaleNex"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.358217477798462R), Telerik.Reporting.Drawing.Unit.Cm(0.46177613735198975R))
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox30.StyleName = "Caption"
        Me.TextBox30.Value = "ÃÇÁ(Total) :"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(1.105965256690979R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.37856900691986084R))
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.StyleName = "Caption"
        Me.TextBox16.Value = "Å§ª×èÍ/Sign...............................................¼ÙéàºÔ¡ÊÔ¹¤éÒ"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox19.Format = "{0:N0}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.01055652555078268R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9000004529953003R), Telerik.Reporting.Drawing.Unit.Cm(0.4617753326892853R))
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.StyleName = "Data"
        Me.TextBox19.Value = "= Fields.SA_Qty"
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.505965530872345R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.21015453338623R), Telerik.Reporting.Drawing.Unit.Cm(0.1645829677581787R))
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.80000114440918R), Telerik.Reporting.Drawing.Unit.Cm(1.1059660911560059R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.37856900691986084R))
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.StyleName = "Caption"
        Me.TextBox14.Value = "Å§ª×èÍ/Sign...............................................¼ÙéÊè§ÊÔ¹¤éÒ"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.97010326385498R), Telerik.Reporting.Drawing.Unit.Cm(1.9059648513793945R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.099998474121094R), Telerik.Reporting.Drawing.Unit.Cm(0.37856900691986084R))
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox20.StyleName = "Caption"
        Me.TextBox20.Value = "ÇÑ¹·Õè/Date(............../................./................)"
        '
        'sA_IDGroupHeaderSection
        '
        Me.sA_IDGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(3.7808713912963867R)
        Me.sA_IDGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.sA_IDCaptionTextBox, Me.TextBox1, Me.TextBox3, Me.TextBox12, Me.TextBox13, Me.PictureBox1, Me.Txt_ShopName_Th, Me.Txt_Shop_Add_EN, Me.Txt_ShopName_EN, Me.Txt_Shop_Add_Th, Me.Txt_Shop_Tel, Me.TextBox15, Me.Txt_Shop_Email, Me.TextBox17, Me.TextBox18, Me.Txt_Shop_TaxID})
        Me.sA_IDGroupHeaderSection.Name = "sA_IDGroupHeaderSection"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.657917976379395R), Telerik.Reporting.Drawing.Unit.Cm(1.7454428672790527R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.279430627822876R), Telerik.Reporting.Drawing.Unit.Cm(0.478568971157074R))
        Me.TextBox2.StyleName = "Data"
        Me.TextBox2.Value = "= Fields.SA_ID"
        '
        'sA_IDCaptionTextBox
        '
        Me.sA_IDCaptionTextBox.CanGrow = True
        Me.sA_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.0031254147179424763R))
        Me.sA_IDCaptionTextBox.Name = "sA_IDCaptionTextBox"
        Me.sA_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8802127838134766R), Telerik.Reporting.Drawing.Unit.Cm(0.5945720076560974R))
        Me.sA_IDCaptionTextBox.Style.Font.Bold = True
        Me.sA_IDCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.sA_IDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.sA_IDCaptionTextBox.StyleName = "Caption"
        Me.sA_IDCaptionTextBox.Value = "ãºàºÔ¡ÊÔ¹¤éÒ"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5978975296020508R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.880211114883423R), Telerik.Reporting.Drawing.Unit.Cm(0.37856900691986084R))
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "Bill of Landing"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.195267677307129R), Telerik.Reporting.Drawing.Unit.Cm(1.7454428672790527R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3528120517730713R), Telerik.Reporting.Drawing.Unit.Cm(0.37856900691986084R))
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "àÅ¢·ÕèàÍ¡ÊÒÃ/Bil NO :"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(2.3031253814697266R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8480799198150635R), Telerik.Reporting.Drawing.Unit.Cm(0.37856900691986084R))
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.StyleName = "Caption"
        Me.TextBox12.Value = "ÇÑ¹·Õè/Date :"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.637349128723145R), Telerik.Reporting.Drawing.Unit.Cm(2.3031253814697266R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.279430627822876R), Telerik.Reporting.Drawing.Unit.Cm(0.37856900691986084R))
        Me.TextBox13.StyleName = "Data"
        Me.TextBox13.Value = "= Fields.SA_Date"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.0031254147179424763R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8763601779937744R), Telerik.Reporting.Drawing.Unit.Cm(1.2999991178512573R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Txt_ShopName_Th
        '
        Me.Txt_ShopName_Th.CanGrow = True
        Me.Txt_ShopName_Th.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13154436647891998R))
        Me.Txt_ShopName_Th.Name = "Txt_ShopName_Th"
        Me.Txt_ShopName_Th.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4841165244579315R))
        Me.Txt_ShopName_Th.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.Txt_ShopName_Th.StyleName = "Data"
        Me.Txt_ShopName_Th.Value = ""
        '
        'Txt_Shop_Add_EN
        '
        Me.Txt_Shop_Add_EN.CanGrow = True
        Me.Txt_Shop_Add_EN.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(1.9031250476837158R))
        Me.Txt_Shop_Add_EN.Name = "Txt_Shop_Add_EN"
        Me.Txt_Shop_Add_EN.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.4841165244579315R))
        Me.Txt_Shop_Add_EN.StyleName = "Data"
        Me.Txt_Shop_Add_EN.Value = ""
        '
        'Txt_ShopName_EN
        '
        Me.Txt_ShopName_EN.CanGrow = True
        Me.Txt_ShopName_EN.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.7031250596046448R))
        Me.Txt_ShopName_EN.Name = "Txt_ShopName_EN"
        Me.Txt_ShopName_EN.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4841165244579315R))
        Me.Txt_ShopName_EN.StyleName = "Data"
        Me.Txt_ShopName_EN.Value = ""
        '
        'Txt_Shop_Add_Th
        '
        Me.Txt_Shop_Add_Th.CanGrow = True
        Me.Txt_Shop_Add_Th.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(1.303324580192566R))
        Me.Txt_Shop_Add_Th.Name = "Txt_Shop_Add_Th"
        Me.Txt_Shop_Add_Th.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.10312557220459R), Telerik.Reporting.Drawing.Unit.Cm(0.4841165244579315R))
        Me.Txt_Shop_Add_Th.StyleName = "Data"
        Me.Txt_Shop_Add_Th.Value = ""
        '
        'Txt_Shop_Tel
        '
        Me.Txt_Shop_Tel.CanGrow = True
        Me.Txt_Shop_Tel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2964582443237305R), Telerik.Reporting.Drawing.Unit.Cm(2.5031251907348633R))
        Me.Txt_Shop_Tel.Name = "Txt_Shop_Tel"
        Me.Txt_Shop_Tel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.803341388702393R), Telerik.Reporting.Drawing.Unit.Cm(0.4841165244579315R))
        Me.Txt_Shop_Tel.StyleName = "Data"
        Me.Txt_Shop_Tel.Value = ""
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(2.5031251907348633R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8026036024093628R), Telerik.Reporting.Drawing.Unit.Cm(0.37856900691986084R))
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.StyleName = "Caption"
        Me.TextBox15.Value = "Tel :"
        '
        'Txt_Shop_Email
        '
        Me.Txt_Shop_Email.CanGrow = True
        Me.Txt_Shop_Email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(2.545443296432495R))
        Me.Txt_Shop_Email.Name = "Txt_Shop_Email"
        Me.Txt_Shop_Email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5896897315979R), Telerik.Reporting.Drawing.Unit.Cm(0.4841165244579315R))
        Me.Txt_Shop_Email.StyleName = "Data"
        Me.Txt_Shop_Email.Value = ""
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.200000286102295R), Telerik.Reporting.Drawing.Unit.Cm(2.545443296432495R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.299999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.37856900691986084R))
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox17.StyleName = "Caption"
        Me.TextBox17.Value = "Email :"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(3.1031248569488525R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.500000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.37856900691986084R))
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox18.StyleName = "Caption"
        Me.TextBox18.Value = "àÅ¢»ÃÐ¨ÓµÑÇ¼ÙéàÊÕÂÀÒÉÕ :"
        '
        'Txt_Shop_TaxID
        '
        Me.Txt_Shop_TaxID.CanGrow = True
        Me.Txt_Shop_TaxID.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.099999904632568R), Telerik.Reporting.Drawing.Unit.Cm(3.1031248569488525R))
        Me.Txt_Shop_TaxID.Name = "Txt_Shop_TaxID"
        Me.Txt_Shop_TaxID.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.089690208435059R), Telerik.Reporting.Drawing.Unit.Cm(0.4841165244579315R))
        Me.Txt_Shop_TaxID.StyleName = "Data"
        Me.Txt_Shop_TaxID.Value = ""
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.100417137145996R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.prd_NameCaptionTextBox, Me.TextBox36, Me.TextBox11, Me.prd_IDCaptionTextBox, Me.prd_DiscountCaptionTextBox, Me.prd_UnitCaptionTextBox, Me.prd_QtyCaptionTextBox, Me.TextBox4, Me.prd_SaleCaptionTextBox, Me.Shape3, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox37, Me.Shape1})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        '
        'prd_NameCaptionTextBox
        '
        Me.prd_NameCaptionTextBox.CanGrow = True
        Me.prd_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.392083168029785R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
        Me.prd_NameCaptionTextBox.Name = "prd_NameCaptionTextBox"
        Me.prd_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.998966693878174R), Telerik.Reporting.Drawing.Unit.Cm(0.37856900691986084R))
        Me.prd_NameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_NameCaptionTextBox.StyleName = "Caption"
        Me.prd_NameCaptionTextBox.Value = "ª×èÍÊÔ¹¤éÒ"
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = True
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6085416674613953R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9241657257080078R), Telerik.Reporting.Drawing.Unit.Cm(0.3207249343395233R))
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.StyleName = "Caption"
        Me.TextBox36.Value = "ÅÓ´Ñº"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.392083168029785R), Telerik.Reporting.Drawing.Unit.Cm(0.6529171466827393R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.983715534210205R), Telerik.Reporting.Drawing.Unit.Cm(0.29919400811195374R))
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.StyleName = "Caption"
        Me.TextBox11.Value = "Descliption"
        '
        'prd_IDCaptionTextBox
        '
        Me.prd_IDCaptionTextBox.CanGrow = True
        Me.prd_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5610415935516357R), Telerik.Reporting.Drawing.Unit.Cm(0.1999005824327469R))
        Me.prd_IDCaptionTextBox.Name = "prd_IDCaptionTextBox"
        Me.prd_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.800833225250244R), Telerik.Reporting.Drawing.Unit.Cm(0.4000999331474304R))
        Me.prd_IDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_IDCaptionTextBox.StyleName = "Caption"
        Me.prd_IDCaptionTextBox.Value = "ËÁÒÂàÅ¢ÊÔ¹¤éÒ"
        '
        'prd_DiscountCaptionTextBox
        '
        Me.prd_DiscountCaptionTextBox.CanGrow = True
        Me.prd_DiscountCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.1999005824327469R))
        Me.prd_DiscountCaptionTextBox.Name = "prd_DiscountCaptionTextBox"
        Me.prd_DiscountCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9172395467758179R), Telerik.Reporting.Drawing.Unit.Cm(0.4000999331474304R))
        Me.prd_DiscountCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_DiscountCaptionTextBox.StyleName = "Caption"
        Me.prd_DiscountCaptionTextBox.Value = "ÊèÇ¹Å´/ºÒ·"
        '
        'prd_UnitCaptionTextBox
        '
        Me.prd_UnitCaptionTextBox.CanGrow = True
        Me.prd_UnitCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.486873626708984R), Telerik.Reporting.Drawing.Unit.Cm(0.1999005824327469R))
        Me.prd_UnitCaptionTextBox.Name = "prd_UnitCaptionTextBox"
        Me.prd_UnitCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3403126001358032R), Telerik.Reporting.Drawing.Unit.Cm(0.4000999331474304R))
        Me.prd_UnitCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_UnitCaptionTextBox.StyleName = "Caption"
        Me.prd_UnitCaptionTextBox.Value = "Ë¹èÇÂ¹Ñº"
        '
        'prd_QtyCaptionTextBox
        '
        Me.prd_QtyCaptionTextBox.CanGrow = True
        Me.prd_QtyCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.428542137145996R), Telerik.Reporting.Drawing.Unit.Cm(0.1999005824327469R))
        Me.prd_QtyCaptionTextBox.Name = "prd_QtyCaptionTextBox"
        Me.prd_QtyCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9963542819023132R), Telerik.Reporting.Drawing.Unit.Cm(0.4000999331474304R))
        Me.prd_QtyCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_QtyCaptionTextBox.StyleName = "Caption"
        Me.prd_QtyCaptionTextBox.Value = "¨Ó¹Ç¹"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.884374618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.1999005824327469R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9172395467758179R), Telerik.Reporting.Drawing.Unit.Cm(0.4000999331474304R))
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.StyleName = "Caption"
        Me.TextBox4.Value = "ÃÇÁÃÒ¤Ò¢ÒÂ"
        '
        'prd_SaleCaptionTextBox
        '
        Me.prd_SaleCaptionTextBox.CanGrow = True
        Me.prd_SaleCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.889165878295898R), Telerik.Reporting.Drawing.Unit.Cm(0.1999005824327469R))
        Me.prd_SaleCaptionTextBox.Name = "prd_SaleCaptionTextBox"
        Me.prd_SaleCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9172395467758179R), Telerik.Reporting.Drawing.Unit.Cm(0.4000999331474304R))
        Me.prd_SaleCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_SaleCaptionTextBox.StyleName = "Caption"
        Me.prd_SaleCaptionTextBox.Value = "¢ÒÂ/Ë¹èÇÂ"
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6085416674613953R), Telerik.Reporting.Drawing.Unit.Cm(0.9704171419143677R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.193071365356445R), Telerik.Reporting.Drawing.Unit.Cm(0.12999999523162842R))
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.889165878295898R), Telerik.Reporting.Drawing.Unit.Cm(0.6264588236808777R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9172395467758179R), Telerik.Reporting.Drawing.Unit.Cm(0.3207249343395233R))
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.StyleName = "Caption"
        Me.TextBox5.Value = "Unit/Price"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.884374618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.6264588236808777R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9172395467758179R), Telerik.Reporting.Drawing.Unit.Cm(0.3207249343395233R))
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.StyleName = "Caption"
        Me.TextBox6.Value = "Total Price"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.428542137145996R), Telerik.Reporting.Drawing.Unit.Cm(0.6264588236808777R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9963542819023132R), Telerik.Reporting.Drawing.Unit.Cm(0.3207249343395233R))
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.StyleName = "Caption"
        Me.TextBox7.Value = "Qty"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.486873626708984R), Telerik.Reporting.Drawing.Unit.Cm(0.6264588236808777R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3403126001358032R), Telerik.Reporting.Drawing.Unit.Cm(0.3207249343395233R))
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.StyleName = "Caption"
        Me.TextBox8.Value = "Unit"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.6264588236808777R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9172403812408447R), Telerik.Reporting.Drawing.Unit.Cm(0.3207249343395233R))
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.StyleName = "Caption"
        Me.TextBox9.Value = "Discount"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2964582443237305R), Telerik.Reporting.Drawing.Unit.Cm(0.6264588236808777R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0677084922790527R), Telerik.Reporting.Drawing.Unit.Cm(0.3207249343395233R))
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.StyleName = "Caption"
        Me.TextBox10.Value = "Item Code"
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8712490797042847R), Telerik.Reporting.Drawing.Unit.Cm(0.3207249343395233R))
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.StyleName = "Caption"
        Me.TextBox37.Value = "No"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.20161247253418R), Telerik.Reporting.Drawing.Unit.Cm(0.1645829677581787R))
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=pos-server.example\SQLEXPRESS;Initial Catalog=DatabaseV2POS;Integrated " &
    "Security=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox34, Me.TextBox33, Me.pageInfoTextBox, Me.TextBox24, Me.currentTimeTextBox, Me.TextBox25})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.180831909179688R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.14905360341072083R), Telerik.Reporting.Drawing.Unit.Cm(0.4882344901561737R))
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "/"
        '
        'TextBox33
        '
        Me.TextBox33.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.392499923706055R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5516669154167175R), Telerik.Reporting.Drawing.Unit.Cm(0.4708332419395447R))
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.StyleName = "PageInfo"
        Me.TextBox33.Value = "= PageCount"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.572290420532227R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5516669154167175R), Telerik.Reporting.Drawing.Unit.Cm(0.4708332419395447R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.884374618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5988452434539795R), Telerik.Reporting.Drawing.Unit.Cm(0.46177613735198975R))
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.StyleName = "Caption"
        Me.TextBox24.Value = "Ë¹éÒ"
        '
        'currentTimeTextBox
        '
        Me.currentTimeTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.currentTimeTextBox.Format = "{0:s}"
        Me.currentTimeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.currentTimeTextBox.Name = "currentTimeTextBox"
        Me.currentTimeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.197500228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.49729156494140625R))
        Me.currentTimeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.currentTimeTextBox.StyleName = "PageInfo"
        Me.currentTimeTextBox.Value = "=NOW()"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.03270835429430008R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7046785950660706R), Telerik.Reporting.Drawing.Unit.Cm(0.46177613735198975R))
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox25.StyleName = "Caption"
        Me.TextBox25.Value = "¾ÔÁ¾ì"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
        Me.reportFooter.Name = "reportFooter"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5835798978805542R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.total_Prd_SaleNexDataTextBox, Me.prd_SaleDataTextBox, Me.prd_DiscountDataTextBox, Me.prd_UnitDataTextBox, Me.prd_QtyDataTextBox, Me.prd_NameDataTextBox, Me.prd_IDDataTextBox})
        Me.detail.Name = "detail"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.44979164004325867R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8447907567024231R), Telerik.Reporting.Drawing.Unit.Cm(0.49366697669029236R))
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.StyleName = "Data"
        Me.TextBox35.Value = "=RowNumber()"
        '
        'total_Prd_SaleNexDataTextBox
        '
        Me.total_Prd_SaleNexDataTextBox.CanGrow = True
        Me.total_Prd_SaleNexDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.total_Prd_SaleNexDataTextBox.Format = "{0:N2}"
        Me.total_Prd_SaleNexDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.0793749988079071R))
        Me.total_Prd_SaleNexDataTextBox.Name = "total_Prd_SaleNexDataTextBox"
        Me.total_Prd_SaleNexDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9172395467758179R), Telerik.Reporting.Drawing.Unit.Cm(0.44075024127960205R))
        Me.total_Prd_SaleNexDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_Prd_SaleNexDataTextBox.StyleName = "Data"
        Me.total_Prd_SaleNexDataTextBox.Value = "= Fields.Total_Prd_SaleNex"
        '
        'prd_SaleDataTextBox
        '
        Me.prd_SaleDataTextBox.CanGrow = True
        Me.prd_SaleDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.904791831970215R), Telerik.Reporting.Drawing.Unit.Cm(0.0793749988079071R))
        Me.prd_SaleDataTextBox.Name = "prd_SaleDataTextBox"
        Me.prd_SaleDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9172395467758179R), Telerik.Reporting.Drawing.Unit.Cm(0.44075024127960205R))
        Me.prd_SaleDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_SaleDataTextBox.StyleName = "Data"
        Me.prd_SaleDataTextBox.Value = "= Fields.Prd_Sale"
        '
        'prd_DiscountDataTextBox
        '
        Me.prd_DiscountDataTextBox.CanGrow = True
        Me.prd_DiscountDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.prd_DiscountDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.915624618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.0793749988079071R))
        Me.prd_DiscountDataTextBox.Name = "prd_DiscountDataTextBox"
        Me.prd_DiscountDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9172395467758179R), Telerik.Reporting.Drawing.Unit.Cm(0.44075024127960205R))
        Me.prd_DiscountDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_DiscountDataTextBox.StyleName = "Data"
        Me.prd_DiscountDataTextBox.Value = "= Fields.Total_prd_Discount"
        '
        'prd_UnitDataTextBox
        '
        Me.prd_UnitDataTextBox.CanGrow = True
        Me.prd_UnitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.476041793823242R), Telerik.Reporting.Drawing.Unit.Cm(0.0793749988079071R))
        Me.prd_UnitDataTextBox.Name = "prd_UnitDataTextBox"
        Me.prd_UnitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3403126001358032R), Telerik.Reporting.Drawing.Unit.Cm(0.44075024127960205R))
        Me.prd_UnitDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_UnitDataTextBox.StyleName = "Data"
        Me.prd_UnitDataTextBox.Value = "= Fields.Prd_Unit"
        '
        'prd_QtyDataTextBox
        '
        Me.prd_QtyDataTextBox.CanGrow = True
        Me.prd_QtyDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.prd_QtyDataTextBox.Format = "{0:N0}"
        Me.prd_QtyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.391249656677246R), Telerik.Reporting.Drawing.Unit.Cm(0.0793749988079071R))
        Me.prd_QtyDataTextBox.Name = "prd_QtyDataTextBox"
        Me.prd_QtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9963542819023132R), Telerik.Reporting.Drawing.Unit.Cm(0.44075024127960205R))
        Me.prd_QtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_QtyDataTextBox.StyleName = "Data"
        Me.prd_QtyDataTextBox.Value = "= Fields.Prd_Qty"
        '
        'prd_NameDataTextBox
        '
        Me.prd_NameDataTextBox.CanGrow = True
        Me.prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.423116683959961R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.prd_NameDataTextBox.Name = "prd_NameDataTextBox"
        Me.prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.967933177947998R), Telerik.Reporting.Drawing.Unit.Cm(0.49366697669029236R))
        Me.prd_NameDataTextBox.StyleName = "Data"
        Me.prd_NameDataTextBox.Value = "= Fields.Prd_Name"
        '
        'prd_IDDataTextBox
        '
        Me.prd_IDDataTextBox.CanGrow = True
        Me.prd_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3229166269302368R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.prd_IDDataTextBox.Name = "prd_IDDataTextBox"
        Me.prd_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.49366697669029236R))
        Me.prd_IDDataTextBox.StyleName = "Data"
        Me.prd_IDDataTextBox.Value = "= Fields.Prd_ID"
        '
        'Print_Preview_BillofLanding
        '
        Me.DataSource = Me.SqlDataSource1
        group1.GroupFooter = Me.labelsGroupFooterSection
        group1.GroupHeader = Me.labelsGroupHeaderSection
        group1.Name = "labelsGroup"
        group3.GroupFooter = Me.sA_IDGroupFooterSection
        group3.GroupHeader = Me.sA_IDGroupHeaderSection
        group3.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.SA_ID"))
        group3.Name = "sA_IDGroup"
        group2.GroupFooter = Me.groupFooterSection1
        group2.GroupHeader = Me.groupHeaderSection1
        group2.Name = "group1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group3, group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.sA_IDGroupHeaderSection, Me.sA_IDGroupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.pageHeader, Me.pageFooter, Me.reportFooter, Me.detail})
        Me.Name = "Print_Preview_BillofLanding"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.970624923706055R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Its select command is loaded from the resource file. The column names used in field
    ''' expressions (SA_ID, SA_Date, Prd_ID, Prd_Qty, Total_Prd_SaleNex, SA_Total_SaleNex and
    ''' others) must match that query.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' Belongs to the outermost group, which has no grouping expression. PrintOnEveryPage repeats
    ''' this thin, empty band at the top of each page.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Hidden by Style.Visible = False, so the outer group only ever shows its header band.
    ''' </summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Holds the logo, the shop details, the title, the bill number (SA_ID) and SA_Date. It prints
    ''' once for each distinct SA_ID value, because sA_IDGroup sits between the labels group and the
    ''' caption group in Groups.
    ''' </summary>
    Friend WithEvents sA_IDGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' The totals here read the fields SA_Total_SaleNex and SA_Qty directly, not Sum() over the
    ''' details, so the query must supply the slip totals.
    ''' </summary>
    Friend WithEvents sA_IDGroupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Shows the print time from NOW() in the "s" format (yyyy-MM-ddTHH:mm:ss) under the "en"
    ''' culture. It also shows a page counter built from three adjacent boxes.
    ''' </summary>
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    ''' <summary>
    ''' Prints one band per query row. Quantity uses N0 and the line total uses N2, both under "en",
    ''' while the unit price box has no Format and prints the value's default text.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents prd_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_DiscountCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_UnitCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_QtyCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents prd_SaleCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents prd_NameCaptionTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to RowNumber(), so line numbers come from row order, not from any column.
    ''' </summary>
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents total_Prd_SaleNexDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_SaleDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Binds Total_prd_Discount, not a per-unit discount. It has no Format, so its text depends on
    ''' the column's type and default formatting.
    ''' </summary>
    Friend WithEvents prd_DiscountDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_UnitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_QtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_NameDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents sA_IDCaptionTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This group has no grouping expression. It only carries the column captions and rules above
    ''' the detail rows.
    ''' </summary>
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Has no image or Value assigned here, so it renders empty until one is set. Stretch sizing
    ''' and anchoring on all four sides make any image fill the 2.88 × 1.30 cm box regardless of its
    ''' aspect ratio.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' The shop name, address, phone, email and tax ID boxes have empty values in the layout, so
    ''' they print blank unless set after construction.
    ''' </summary>
    Friend WithEvents Txt_ShopName_Th As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Add_EN As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ShopName_EN As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Add_Th As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Tel As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Email As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_TaxID As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Draws the rule at the top of the column captions. Shape3 draws the matching rule under them,
    ''' just above the first detail row.
    ''' </summary>
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    ''' <summary>
    ''' Fixed to the "en" culture with N2, so 1234.5 prints as "1,234.50" whatever the machine
    ''' culture is.
    ''' </summary>
    Friend WithEvents txt_Total_Price As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shows SA_Qty as read from the query, with N0 under "en", so 1500 prints as "1,500".
    ''' </summary>
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents currentTimeTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Together with TextBox34 ("/") and TextBox33 (PageCount), this box forms a label such as
    ''' "3/5". PageNumber supplies the 3 and PageCount supplies the 5.
    ''' </summary>
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Caption placed just left of the page number. All three page-info value boxes use the "en"
    ''' culture, so the digits don't change with the machine culture.
    ''' </summary>
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
End Class
