''' <summary>
''' Report bound to SqlDataSource1. The date range and footer totals start blank and are Friend, so
''' outside code can set them; any left unset print empty.
''' </summary>
Public Class Report_Sale_Prd_Good
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Lays out a Telerik report that prints one line per row of tb_Sale_Prd_Good, with computed
    ''' and stored price figures, under a title, a page header and a repeating caption header. The
    ''' constructor only calls InitializeComponent. InitializeComponent creates every section and
    ''' box, places each box in centimetres, and binds the detail boxes to Fields expressions. It
    ''' also registers the Title, Caption, Data and PageInfo style rules, which items pick up
    ''' through StyleName. Columns share x positions across the Thai caption row, the English
    ''' sub-caption row, the detail row and the footer; for example, quantity sits at 9.8 cm. Moving
    ''' a column therefore means moving all of its boxes together.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.prd_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.prd_NameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.prd_QtyCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.prd_UnitCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.prd_IDCaptionTextBox1 = New Telerik.Reporting.TextBox()
        Me.prd_NameCaptionTextBox1 = New Telerik.Reporting.TextBox()
        Me.prd_QtyCaptionTextBox1 = New Telerik.Reporting.TextBox()
        Me.prd_UnitCaptionTextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.prd_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_QtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_UnitDataTextBox = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.txt_Date2 = New Telerik.Reporting.TextBox()
        Me.txt_Date1 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.Txt_total_Price_Nex = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Qty = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Discount = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Price = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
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
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.prd_IDCaptionTextBox, Me.prd_NameCaptionTextBox, Me.prd_QtyCaptionTextBox, Me.prd_UnitCaptionTextBox, Me.prd_IDCaptionTextBox1, Me.prd_NameCaptionTextBox1, Me.prd_QtyCaptionTextBox1, Me.prd_UnitCaptionTextBox1, Me.TextBox11, Me.TextBox37, Me.Shape1, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox12})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'prd_IDCaptionTextBox
        '
        Me.prd_IDCaptionTextBox.CanGrow = True
        Me.prd_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R))
        Me.prd_IDCaptionTextBox.Name = "prd_IDCaptionTextBox"
        Me.prd_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8470832705497742R), Telerik.Reporting.Drawing.Unit.Cm(0.5470834374427795R))
        Me.prd_IDCaptionTextBox.StyleName = "Caption"
        Me.prd_IDCaptionTextBox.Value = "ลำดับ"
        '
        'prd_NameCaptionTextBox
        '
        Me.prd_NameCaptionTextBox.CanGrow = True
        Me.prd_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9002000093460083R), Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R))
        Me.prd_NameCaptionTextBox.Name = "prd_NameCaptionTextBox"
        Me.prd_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499800443649292R), Telerik.Reporting.Drawing.Unit.Cm(0.5470834374427795R))
        Me.prd_NameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_NameCaptionTextBox.StyleName = "Caption"
        Me.prd_NameCaptionTextBox.Value = "หมายเลขสินค้า"
        '
        'prd_QtyCaptionTextBox
        '
        Me.prd_QtyCaptionTextBox.CanGrow = True
        Me.prd_QtyCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.400200366973877R), Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R))
        Me.prd_QtyCaptionTextBox.Name = "prd_QtyCaptionTextBox"
        Me.prd_QtyCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.399799823760986R), Telerik.Reporting.Drawing.Unit.Cm(0.5470834374427795R))
        Me.prd_QtyCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_QtyCaptionTextBox.StyleName = "Caption"
        Me.prd_QtyCaptionTextBox.Value = "รายการสินค้า"
        '
        'prd_UnitCaptionTextBox
        '
        Me.prd_UnitCaptionTextBox.CanGrow = True
        Me.prd_UnitCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R))
        Me.prd_UnitCaptionTextBox.Name = "prd_UnitCaptionTextBox"
        Me.prd_UnitCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4264580011367798R), Telerik.Reporting.Drawing.Unit.Cm(0.5470834374427795R))
        Me.prd_UnitCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_UnitCaptionTextBox.StyleName = "Caption"
        Me.prd_UnitCaptionTextBox.Value = "จำนวน"
        '
        'prd_IDCaptionTextBox1
        '
        Me.prd_IDCaptionTextBox1.CanGrow = True
        Me.prd_IDCaptionTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.22665786743164R), Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R))
        Me.prd_IDCaptionTextBox1.Name = "prd_IDCaptionTextBox1"
        Me.prd_IDCaptionTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4264580011367798R), Telerik.Reporting.Drawing.Unit.Cm(0.5470834374427795R))
        Me.prd_IDCaptionTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_IDCaptionTextBox1.StyleName = "Caption"
        Me.prd_IDCaptionTextBox1.Value = "หน่วยนับ"
        '
        'prd_NameCaptionTextBox1
        '
        Me.prd_NameCaptionTextBox1.CanGrow = True
        Me.prd_NameCaptionTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.653316497802734R), Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R))
        Me.prd_NameCaptionTextBox1.Name = "prd_NameCaptionTextBox1"
        Me.prd_NameCaptionTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2679409980773926R), Telerik.Reporting.Drawing.Unit.Cm(0.5470834374427795R))
        Me.prd_NameCaptionTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_NameCaptionTextBox1.StyleName = "Caption"
        Me.prd_NameCaptionTextBox1.Value = "รวมราคาขาย"
        '
        'prd_QtyCaptionTextBox1
        '
        Me.prd_QtyCaptionTextBox1.CanGrow = True
        Me.prd_QtyCaptionTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.92145824432373R), Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R))
        Me.prd_QtyCaptionTextBox1.Name = "prd_QtyCaptionTextBox1"
        Me.prd_QtyCaptionTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8309359550476074R), Telerik.Reporting.Drawing.Unit.Cm(0.5470834374427795R))
        Me.prd_QtyCaptionTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_QtyCaptionTextBox1.StyleName = "Caption"
        Me.prd_QtyCaptionTextBox1.Value = "รวมส่วนลด"
        '
        'prd_UnitCaptionTextBox1
        '
        Me.prd_UnitCaptionTextBox1.CanGrow = True
        Me.prd_UnitCaptionTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R))
        Me.prd_UnitCaptionTextBox1.Name = "prd_UnitCaptionTextBox1"
        Me.prd_UnitCaptionTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0412509441375732R), Telerik.Reporting.Drawing.Unit.Cm(0.5470834374427795R))
        Me.prd_UnitCaptionTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.prd_UnitCaptionTextBox1.StyleName = "Caption"
        Me.prd_UnitCaptionTextBox1.Value = "รวมเงินสุทธิ"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.400200366973877R), Telerik.Reporting.Drawing.Unit.Cm(0.6377085447311401R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.399799346923828R), Telerik.Reporting.Drawing.Unit.Cm(0.29919400811195374R))
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.StyleName = "Caption"
        Me.TextBox11.Value = "Descliption"
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.6161776781082153R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8712490797042847R), Telerik.Reporting.Drawing.Unit.Cm(0.3207249343395233R))
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.StyleName = "Caption"
        Me.TextBox37.Value = "No"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(1.0377087593078613R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.664321899414062R), Telerik.Reporting.Drawing.Unit.Cm(0.16229130327701569R))
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.6161776781082153R))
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
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.6377085447311401R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4264564514160156R), Telerik.Reporting.Drawing.Unit.Cm(0.3207249343395233R))
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.StyleName = "Caption"
        Me.TextBox7.Value = "Qty"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.22665786743164R), Telerik.Reporting.Drawing.Unit.Cm(0.6377085447311401R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4264588356018066R), Telerik.Reporting.Drawing.Unit.Cm(0.3207249343395233R))
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.StyleName = "Caption"
        Me.TextBox8.Value = "Unit"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.92145824432373R), Telerik.Reporting.Drawing.Unit.Cm(0.6161776781082153R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8309359550476074R), Telerik.Reporting.Drawing.Unit.Cm(0.3422558307647705R))
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.StyleName = "Caption"
        Me.TextBox9.Value = "Discount"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9002001881599426R), Telerik.Reporting.Drawing.Unit.Cm(0.6161776781082153R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499799966812134R), Telerik.Reporting.Drawing.Unit.Cm(0.3207249343395233R))
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.StyleName = "Caption"
        Me.TextBox10.Value = "Item Code"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.653316497802734R), Telerik.Reporting.Drawing.Unit.Cm(0.6377085447311401R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2679409980773926R), Telerik.Reporting.Drawing.Unit.Cm(0.3207249343395233R))
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.StyleName = "Caption"
        Me.TextBox12.Value = "Price"
        '
        'prd_NameDataTextBox
        '
        Me.prd_NameDataTextBox.CanGrow = True
        Me.prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.400200366973877R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.prd_NameDataTextBox.Name = "prd_NameDataTextBox"
        Me.prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.399799346923828R), Telerik.Reporting.Drawing.Unit.Cm(0.49366697669029236R))
        Me.prd_NameDataTextBox.StyleName = "Data"
        Me.prd_NameDataTextBox.Value = "=Fields.Prd_Name"
        '
        'prd_IDDataTextBox
        '
        Me.prd_IDDataTextBox.CanGrow = True
        Me.prd_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9002000093460083R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.prd_IDDataTextBox.Name = "prd_IDDataTextBox"
        Me.prd_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499800443649292R), Telerik.Reporting.Drawing.Unit.Cm(0.49366697669029236R))
        Me.prd_IDDataTextBox.StyleName = "Data"
        Me.prd_IDDataTextBox.Value = "=Fields.Prd_ID"
        '
        'prd_QtyDataTextBox
        '
        Me.prd_QtyDataTextBox.CanGrow = True
        Me.prd_QtyDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.prd_QtyDataTextBox.Format = "{0:N0}"
        Me.prd_QtyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.prd_QtyDataTextBox.Name = "prd_QtyDataTextBox"
        Me.prd_QtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.426457166671753R), Telerik.Reporting.Drawing.Unit.Cm(0.49366697669029236R))
        Me.prd_QtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_QtyDataTextBox.StyleName = "Data"
        Me.prd_QtyDataTextBox.Value = "=Fields.Prd_Qty"
        '
        'prd_UnitDataTextBox
        '
        Me.prd_UnitDataTextBox.CanGrow = True
        Me.prd_UnitDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.22665786743164R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.prd_UnitDataTextBox.Name = "prd_UnitDataTextBox"
        Me.prd_UnitDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4264580011367798R), Telerik.Reporting.Drawing.Unit.Cm(0.49366697669029236R))
        Me.prd_UnitDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_UnitDataTextBox.StyleName = "Data"
        Me.prd_UnitDataTextBox.Value = "=Fields.Prd_Unit"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=db-server.example\SQLEXPRESS;Initial Catalog=Minimart_POS;Integrated Se" &
    "curity=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = "SELECT        Prd_ID, Prd_Name, Prd_Unit, Prd_Qty, Prd_Cos, Prd_Sale, Total_Prd_Cos, " &
    "Total_prd_Discount, Total_Prd_SaleNex" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            tb_Sale_Prd_Good"
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox34, Me.TextBox33, Me.txt_Date2, Me.txt_Date1, Me.TextBox32, Me.TextBox31, Me.TextBox25, Me.TextBox1, Me.TextBox2, Me.TextBox24})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.096458435058594R), Telerik.Reporting.Drawing.Unit.Cm(0R))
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
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.308124542236328R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5516669154167175R), Telerik.Reporting.Drawing.Unit.Cm(0.4708332419395447R))
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.StyleName = "PageInfo"
        Me.TextBox33.Value = "= PageCount"
        '
        'txt_Date2
        '
        Me.txt_Date2.CanGrow = True
        Me.txt_Date2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.364166736602783R), Telerik.Reporting.Drawing.Unit.Cm(0.5821832418441772R))
        Me.txt_Date2.Name = "txt_Date2"
        Me.txt_Date2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8945837020874023R), Telerik.Reporting.Drawing.Unit.Cm(0.505027711391449R))
        Me.txt_Date2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Date2.StyleName = "Data"
        Me.txt_Date2.Value = ""
        '
        'txt_Date1
        '
        Me.txt_Date1.CanGrow = True
        Me.txt_Date1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5335416793823242R), Telerik.Reporting.Drawing.Unit.Cm(0.5557249188423157R))
        Me.txt_Date1.Name = "txt_Date1"
        Me.txt_Date1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6662580966949463R), Telerik.Reporting.Drawing.Unit.Cm(0.505027711391449R))
        Me.txt_Date1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_Date1.StyleName = "Data"
        Me.txt_Date1.Value = ""
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5821832418441772R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.075095295906067R), Telerik.Reporting.Drawing.Unit.Cm(0.46177613735198975R))
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.StyleName = "Caption"
        Me.TextBox32.Value = "ถึงวันที่"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.42229172587394714R), Telerik.Reporting.Drawing.Unit.Cm(0.5821832418441772R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.075095295906067R), Telerik.Reporting.Drawing.Unit.Cm(0.46177613735198975R))
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.StyleName = "Caption"
        Me.TextBox31.Value = "จากวันที่"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.92145824432373R), Telerik.Reporting.Drawing.Unit.Cm(0.6086415648460388R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7046785950660706R), Telerik.Reporting.Drawing.Unit.Cm(0.46177613735198975R))
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.StyleName = "Caption"
        Me.TextBox25.Value = "พิมพ์"
        '
        'TextBox1
        '
        Me.TextBox1.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox1.Format = "{0:s}"
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.688749313354492R), Telerik.Reporting.Drawing.Unit.Cm(0.5821832418441772R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.197500228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.49729156494140625R))
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.StyleName = "PageInfo"
        Me.TextBox1.Value = "=NOW()"
        '
        'TextBox2
        '
        Me.TextBox2.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.487916946411133R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5516669154167175R), Telerik.Reporting.Drawing.Unit.Cm(0.4708332419395447R))
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.StyleName = "PageInfo"
        Me.TextBox2.Value = "=PageNumber"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5988452434539795R), Telerik.Reporting.Drawing.Unit.Cm(0.46177613735198975R))
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.StyleName = "Caption"
        Me.TextBox24.Value = "หน้า"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3354179859161377R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8622913956642151R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.Shape2})
        Me.reportHeader.Name = "reportHeader"
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.8941650390625R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "รายงานสินค้าขายดี"
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.05291666463017464R), Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.664321899414062R), Telerik.Reporting.Drawing.Unit.Cm(0.16229130327701569R))
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(3.1377084255218506R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape3, Me.Txt_total_Price_Nex, Me.TextBox49, Me.Txt_Total_Qty, Me.TextBox14, Me.TextBox15, Me.Txt_Total_Discount, Me.Txt_Total_Price})
        Me.reportFooter.Name = "reportFooter"
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1769287884235382R), Telerik.Reporting.Drawing.Unit.Cm(1.5377088785171509R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.664321899414062R), Telerik.Reporting.Drawing.Unit.Cm(0.16229130327701569R))
        '
        'Txt_total_Price_Nex
        '
        Me.Txt_total_Price_Nex.CanGrow = True
        Me.Txt_total_Price_Nex.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_total_Price_Nex.Format = "{0:N2}"
        Me.Txt_total_Price_Nex.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.78854751586914R), Telerik.Reporting.Drawing.Unit.Cm(0.9377083778381348R))
        Me.Txt_total_Price_Nex.Name = "Txt_total_Price_Nex"
        Me.Txt_total_Price_Nex.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.937448263168335R), Telerik.Reporting.Drawing.Unit.Cm(0.40885868668556213R))
        Me.Txt_total_Price_Nex.Style.Font.Bold = True
        Me.Txt_total_Price_Nex.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_total_Price_Nex.StyleName = "Data"
        Me.Txt_total_Price_Nex.Value = ""
        '
        'TextBox49
        '
        Me.TextBox49.CanGrow = True
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.190215110778809R), Telerik.Reporting.Drawing.Unit.Cm(0.9377083778381348R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5598883628845215R), Telerik.Reporting.Drawing.Unit.Cm(0.4088594913482666R))
        Me.TextBox49.Style.Font.Bold = True
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox49.StyleName = "Caption"
        Me.TextBox49.Value = "รวมเงินสุทธิ :"
        '
        'Txt_Total_Qty
        '
        Me.Txt_Total_Qty.CanGrow = True
        Me.Txt_Total_Qty.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Total_Qty.Format = "{0:N0}"
        Me.Txt_Total_Qty.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Total_Qty.Name = "Txt_Total_Qty"
        Me.Txt_Total_Qty.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4264564514160156R), Telerik.Reporting.Drawing.Unit.Cm(0.3824003338813782R))
        Me.Txt_Total_Qty.Style.Font.Bold = True
        Me.Txt_Total_Qty.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Total_Qty.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Total_Qty.StyleName = "Data"
        Me.Txt_Total_Qty.Value = ""
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.190215110778809R), Telerik.Reporting.Drawing.Unit.Cm(0.4614579975605011R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5598883628845215R), Telerik.Reporting.Drawing.Unit.Cm(0.4088594913482666R))
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.StyleName = "Caption"
        Me.TextBox14.Value = "รวมส่วนลด :"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.645423889160156R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1069703102111816R), Telerik.Reporting.Drawing.Unit.Cm(0.38240113854408264R))
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.StyleName = "Caption"
        Me.TextBox15.Value = "รวมราคา :"
        '
        'Txt_Total_Discount
        '
        Me.Txt_Total_Discount.CanGrow = True
        Me.Txt_Total_Discount.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Total_Discount.Format = "{0:N2}"
        Me.Txt_Total_Discount.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.78854751586914R), Telerik.Reporting.Drawing.Unit.Cm(0.4614579975605011R))
        Me.Txt_Total_Discount.Name = "Txt_Total_Discount"
        Me.Txt_Total_Discount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.937448263168335R), Telerik.Reporting.Drawing.Unit.Cm(0.40885868668556213R))
        Me.Txt_Total_Discount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Total_Discount.StyleName = "Data"
        Me.Txt_Total_Discount.Value = ""
        '
        'Txt_Total_Price
        '
        Me.Txt_Total_Price.CanGrow = True
        Me.Txt_Total_Price.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Total_Price.Format = "{0:N2}"
        Me.Txt_Total_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.78854751586914R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Total_Price.Name = "Txt_Total_Price"
        Me.Txt_Total_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.937448263168335R), Telerik.Reporting.Drawing.Unit.Cm(0.3824003338813782R))
        Me.Txt_Total_Price.Style.Font.Bold = True
        Me.Txt_Total_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Total_Price.StyleName = "Data"
        Me.Txt_Total_Price.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4937670826911926R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.prd_IDDataTextBox, Me.prd_NameDataTextBox, Me.prd_QtyDataTextBox, Me.prd_UnitDataTextBox, Me.TextBox35, Me.TextBox3, Me.TextBox4, Me.TextBox5})
        Me.detail.Name = "detail"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8447907567024231R), Telerik.Reporting.Drawing.Unit.Cm(0.49366697669029236R))
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.StyleName = "Data"
        Me.TextBox35.Value = "=RowNumber()"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox3.Format = "{0:N2}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.653316497802734R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.26794171333313R), Telerik.Reporting.Drawing.Unit.Cm(0.49366697669029236R))
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.StyleName = "Data"
        Me.TextBox3.Value = "= Fields.Prd_Qty* Fields.Prd_Sale"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox4.Format = "{0:N2}"
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.92145824432373R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8309366703033447R), Telerik.Reporting.Drawing.Unit.Cm(0.49366697669029236R))
        Me.TextBox4.Style.Color = System.Drawing.Color.Red
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.StyleName = "Data"
        Me.TextBox4.Value = "= Fields.Total_prd_Discount"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox5.Format = "{0:N2}"
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0412516593933105R), Telerik.Reporting.Drawing.Unit.Cm(0.49366697669029236R))
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "= Fields.Total_Prd_SaleNex"
        '
        'Report_Sale_Prd_Good
        '
        Me.DataSource = Me.SqlDataSource1
        group1.GroupFooter = Me.labelsGroupFooterSection
        group1.GroupHeader = Me.labelsGroupHeaderSection
        group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Report_Sale_Prd_Good"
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.8941650390625R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The SELECT has no WHERE or ORDER BY, so every row of tb_Sale_Prd_Good prints in whatever
    ''' order the server returns.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' The single group has no grouping expression, so this header appears once and
    ''' PrintOnEveryPage repeats the captions on each page.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Caption names don't follow their columns, only their Location X does: prd_NameCaptionTextBox
    ''' at 0.9002 cm sits above prd_IDDataTextBox, and prd_QtyCaptionTextBox at 4.4002 cm sits above
    ''' prd_NameDataTextBox.
    ''' </summary>
    Friend WithEvents prd_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_NameCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_QtyCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_UnitCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_IDCaptionTextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents prd_NameCaptionTextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents prd_QtyCaptionTextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents prd_UnitCaptionTextBox1 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Style.Visible is False, so nothing prints after the group's rows.
    ''' </summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents prd_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_NameDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Formats with {0:N0} under culture "en", so a quantity of 1234 prints as 1,234.
    ''' </summary>
    Friend WithEvents prd_QtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_UnitDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' Together with TextBox2 and TextBox33, this builds "PageNumber / PageCount", e.g. "2 / 5".
    ''' </summary>
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date2 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Date1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Uses =NOW() with {0:s}, so the render time prints in sortable yyyy-MM-ddTHH:mm:ss form.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' =RowNumber() numbers the detail rows from 1.
    ''' </summary>
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Price is computed per row, e.g. Prd_Qty 3 × Prd_Sale 25.50 = 76.50. The net column reads
    ''' stored Total_Prd_SaleNex instead.
    ''' </summary>
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shows the stored Total_prd_Discount in red, not a value computed from the row.
    ''' </summary>
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    ''' <summary>
    ''' {0:N2} formats only numeric values. A string assigned here prints unformatted.
    ''' </summary>
    Friend WithEvents Txt_total_Price_Nex As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Uses {0:N0} while the other footer totals use {0:N2}, so an assigned 1234 prints 1,234 here
    ''' but 1,234.00 in the price boxes.
    ''' </summary>
    Friend WithEvents Txt_Total_Qty As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Discount As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Price As Telerik.Reporting.TextBox
End Class
