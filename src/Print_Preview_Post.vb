''' <summary>
''' Shipping label report. Its whole layout is built in InitializeComponent.
''' </summary>
Public Class Print_Preview_Post
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Builds the whole layout with every data box and the picture empty, so code that fills them
    ''' must set their Value after construction, or InitializeComponent's empty values replace it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
        Me.Txt_S_Name = New Telerik.Reporting.TextBox()
        Me.Txt_S_Add = New Telerik.Reporting.TextBox()
        Me.Txt_S_Add2 = New Telerik.Reporting.TextBox()
        Me.Txt_S_Phone = New Telerik.Reporting.TextBox()
        Me.Txt_S_Email = New Telerik.Reporting.TextBox()
        Me.Txt_C_Add2 = New Telerik.Reporting.TextBox()
        Me.Txt_C_Add = New Telerik.Reporting.TextBox()
        Me.Txt_C_Name = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Txt_C_Email = New Telerik.Reporting.TextBox()
        Me.Txt_C_Phone = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Pic_Qrcode_Shop = New Telerik.Reporting.PictureBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.CanGrow = True
        Me.Txt_Shop_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.135R))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.788R))
        Me.Txt_Shop_Name.Style.Font.Bold = True
        Me.Txt_Shop_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.Txt_Shop_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Shop_Name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Shop_Name.StyleName = "Caption"
        Me.Txt_Shop_Name.Value = "ผู้ส่ง"
        '
        'Txt_S_Name
        '
        Me.Txt_S_Name.CanGrow = True
        Me.Txt_S_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(1.135R))
        Me.Txt_S_Name.Name = "Txt_S_Name"
        Me.Txt_S_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4R), Telerik.Reporting.Drawing.Unit.Cm(0.588R))
        Me.Txt_S_Name.Style.Font.Bold = True
        Me.Txt_S_Name.Style.Font.Name = "JasmineUPC"
        Me.Txt_S_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(25.0R)
        Me.Txt_S_Name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_S_Name.StyleName = "Caption"
        Me.Txt_S_Name.Value = ""
        '
        'Txt_S_Add
        '
        Me.Txt_S_Add.CanGrow = True
        Me.Txt_S_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(1.746R))
        Me.Txt_S_Add.Name = "Txt_S_Add"
        Me.Txt_S_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4R), Telerik.Reporting.Drawing.Unit.Cm(0.588R))
        Me.Txt_S_Add.Style.Font.Bold = False
        Me.Txt_S_Add.Style.Font.Name = "JasmineUPC"
        Me.Txt_S_Add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(25.0R)
        Me.Txt_S_Add.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_S_Add.StyleName = "Caption"
        Me.Txt_S_Add.Value = ""
        '
        'Txt_S_Add2
        '
        Me.Txt_S_Add2.CanGrow = True
        Me.Txt_S_Add2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(2.335R))
        Me.Txt_S_Add2.Name = "Txt_S_Add2"
        Me.Txt_S_Add2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4R), Telerik.Reporting.Drawing.Unit.Cm(0.588R))
        Me.Txt_S_Add2.Style.Font.Bold = False
        Me.Txt_S_Add2.Style.Font.Name = "JasmineUPC"
        Me.Txt_S_Add2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(25.0R)
        Me.Txt_S_Add2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_S_Add2.StyleName = "Caption"
        Me.Txt_S_Add2.Value = ""
        '
        'Txt_S_Phone
        '
        Me.Txt_S_Phone.CanGrow = True
        Me.Txt_S_Phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(2.935R))
        Me.Txt_S_Phone.Name = "Txt_S_Phone"
        Me.Txt_S_Phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4R), Telerik.Reporting.Drawing.Unit.Cm(0.588R))
        Me.Txt_S_Phone.Style.Font.Bold = False
        Me.Txt_S_Phone.Style.Font.Name = "JasmineUPC"
        Me.Txt_S_Phone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(25.0R)
        Me.Txt_S_Phone.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_S_Phone.StyleName = "Caption"
        Me.Txt_S_Phone.Value = ""
        '
        'Txt_S_Email
        '
        Me.Txt_S_Email.CanGrow = True
        Me.Txt_S_Email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(3.535R))
        Me.Txt_S_Email.Name = "Txt_S_Email"
        Me.Txt_S_Email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4R), Telerik.Reporting.Drawing.Unit.Cm(0.588R))
        Me.Txt_S_Email.Style.Font.Bold = False
        Me.Txt_S_Email.Style.Font.Name = "JasmineUPC"
        Me.Txt_S_Email.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(25.0R)
        Me.Txt_S_Email.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_S_Email.StyleName = "Caption"
        Me.Txt_S_Email.Value = ""
        '
        'Txt_C_Add2
        '
        Me.Txt_C_Add2.CanGrow = True
        Me.Txt_C_Add2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(6.723R))
        Me.Txt_C_Add2.Name = "Txt_C_Add2"
        Me.Txt_C_Add2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0.588R))
        Me.Txt_C_Add2.Style.Font.Bold = True
        Me.Txt_C_Add2.Style.Font.Name = "JasmineUPC"
        Me.Txt_C_Add2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(30.0R)
        Me.Txt_C_Add2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_C_Add2.StyleName = "Caption"
        Me.Txt_C_Add2.Value = ""
        '
        'Txt_C_Add
        '
        Me.Txt_C_Add.CanGrow = True
        Me.Txt_C_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(6.134R))
        Me.Txt_C_Add.Name = "Txt_C_Add"
        Me.Txt_C_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0.588R))
        Me.Txt_C_Add.Style.Font.Bold = True
        Me.Txt_C_Add.Style.Font.Name = "JasmineUPC"
        Me.Txt_C_Add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(30.0R)
        Me.Txt_C_Add.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_C_Add.StyleName = "Caption"
        Me.Txt_C_Add.Value = ""
        '
        'Txt_C_Name
        '
        Me.Txt_C_Name.CanGrow = True
        Me.Txt_C_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(5.546R))
        Me.Txt_C_Name.Name = "Txt_C_Name"
        Me.Txt_C_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0.588R))
        Me.Txt_C_Name.Style.Font.Bold = True
        Me.Txt_C_Name.Style.Font.Name = "JasmineUPC"
        Me.Txt_C_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(30.0R)
        Me.Txt_C_Name.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_C_Name.StyleName = "Caption"
        Me.Txt_C_Name.Value = ""
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(4.446R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.789R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.StyleName = "Caption"
        Me.TextBox10.Value = "ผู้รับ"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(9.968R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_S_Email, Me.Txt_S_Name, Me.Txt_S_Add, Me.Txt_S_Add2, Me.Txt_S_Phone, Me.Txt_Shop_Name, Me.Txt_C_Email, Me.Txt_C_Add, Me.Txt_C_Name, Me.TextBox10, Me.Txt_C_Phone, Me.Txt_C_Add2, Me.Shape1, Me.Shape2, Me.Pic_Qrcode_Shop, Me.TextBox1})
        Me.detail.Name = "detail"
        '
        'Txt_C_Email
        '
        Me.Txt_C_Email.CanGrow = True
        Me.Txt_C_Email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(7.9R))
        Me.Txt_C_Email.Name = "Txt_C_Email"
        Me.Txt_C_Email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0.588R))
        Me.Txt_C_Email.Style.Font.Bold = True
        Me.Txt_C_Email.Style.Font.Name = "JasmineUPC"
        Me.Txt_C_Email.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(30.0R)
        Me.Txt_C_Email.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_C_Email.StyleName = "Caption"
        Me.Txt_C_Email.Value = ""
        '
        'Txt_C_Phone
        '
        Me.Txt_C_Phone.CanGrow = True
        Me.Txt_C_Phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(7.311R))
        Me.Txt_C_Phone.Name = "Txt_C_Phone"
        Me.Txt_C_Phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6R), Telerik.Reporting.Drawing.Unit.Cm(0.588R))
        Me.Txt_C_Phone.Style.Font.Bold = True
        Me.Txt_C_Phone.Style.Font.Name = "JasmineUPC"
        Me.Txt_C_Phone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Pixel(30.0R)
        Me.Txt_C_Phone.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_C_Phone.StyleName = "Caption"
        Me.Txt_C_Phone.Value = ""
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(5.235R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.421R), Telerik.Reporting.Drawing.Unit.Cm(0.162R))
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.972R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.421R), Telerik.Reporting.Drawing.Unit.Cm(0.162R))
        '
        'Pic_Qrcode_Shop
        '
        Me.Pic_Qrcode_Shop.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.3R), Telerik.Reporting.Drawing.Unit.Cm(0.19R))
        Me.Pic_Qrcode_Shop.MimeType = ""
        Me.Pic_Qrcode_Shop.Name = "Pic_Qrcode_Shop"
        Me.Pic_Qrcode_Shop.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9R), Telerik.Reporting.Drawing.Unit.Cm(3.933R))
        Me.Pic_Qrcode_Shop.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.Pic_Qrcode_Shop.Value = ""
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.099R), Telerik.Reporting.Drawing.Unit.Cm(4.127R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.523R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "QR Code Line"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'Print_Preview_Post
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Print_Preview_Post"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.021R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Every data box starts empty. They are Friend so code in this assembly can fill them before
    ''' the report renders.
    ''' </summary>
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' The detail section, 9.968 cm high, holds all sixteen items; header and footer are empty
    ''' 0.132 cm strips.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Despite its name, this holds a fixed caption over the sender block. The sender's name goes
    ''' in Txt_S_Name.
    ''' </summary>
    Friend WithEvents Txt_Shop_Name As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sender rows sit at x 0.3 cm, about 0.6 cm apart, in 25-pixel JasmineUPC; only the name is
    ''' bold.
    ''' </summary>
    Friend WithEvents Txt_S_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_S_Add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_S_Add2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_S_Phone As Telerik.Reporting.TextBox
    Friend WithEvents Txt_S_Email As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Recipient rows are bold 30-pixel at x 8.1 cm, ordered top to bottom as name, Add, Add2,
    ''' Phone, Email, unlike this declaration order.
    ''' </summary>
    Friend WithEvents Txt_C_Add2 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_C_Add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_C_Name As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Fixed caption over the recipient block, underlined by Shape1.
    ''' </summary>
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_C_Email As Telerik.Reporting.TextBox
    Friend WithEvents Txt_C_Phone As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shape1 rules the recipient caption; Shape2 rules the sender caption.
    ''' </summary>
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    ''' <summary>
    ''' Starts with empty Value and MimeType; ScaleProportional keeps the image's aspect within 5.9
    ''' × 3.933 cm, and TextBox1 captions it below.
    ''' </summary>
    Friend WithEvents Pic_Qrcode_Shop As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
End Class
