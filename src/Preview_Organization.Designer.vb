Partial Class Preview_Organization
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents A1 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents txt_shop_name As Telerik.Reporting.TextBox
    Friend WithEvents txt_shop_add As Telerik.Reporting.TextBox
    Friend WithEvents Txt_A1 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_A1 As Telerik.Reporting.TextBox
    Friend WithEvents C1 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_C1 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_C1 As Telerik.Reporting.TextBox
    Friend WithEvents C2 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_C2 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_C2 As Telerik.Reporting.TextBox
    Friend WithEvents C3 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_C3 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_C3 As Telerik.Reporting.TextBox
    Friend WithEvents C4 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_C4 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_C4 As Telerik.Reporting.TextBox
    Friend WithEvents C5 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_C5 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_C5 As Telerik.Reporting.TextBox
    Friend WithEvents B1 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_B1 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_B1 As Telerik.Reporting.TextBox
    Friend WithEvents D1 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_D1 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_D1 As Telerik.Reporting.TextBox
    Friend WithEvents D2 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_D2 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_D2 As Telerik.Reporting.TextBox
    Friend WithEvents D3 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_D3 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_D3 As Telerik.Reporting.TextBox
    Friend WithEvents D4 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_D4 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_D4 As Telerik.Reporting.TextBox
    Friend WithEvents D5 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_D5 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_D5 As Telerik.Reporting.TextBox
    Friend WithEvents E1 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_E1 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_E1 As Telerik.Reporting.TextBox
    Friend WithEvents E2 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_E2 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_E2 As Telerik.Reporting.TextBox
    Friend WithEvents E3 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_E3 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_E3 As Telerik.Reporting.TextBox
    Friend WithEvents E4 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_E4 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_E4 As Telerik.Reporting.TextBox
    Friend WithEvents E5 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_E5 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_E5 As Telerik.Reporting.TextBox
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents Shape4 As Telerik.Reporting.Shape
    Friend WithEvents Shape5 As Telerik.Reporting.Shape
    Friend WithEvents Shape6 As Telerik.Reporting.Shape
    Friend WithEvents Shape7 As Telerik.Reporting.Shape
    Friend WithEvents Shape8 As Telerik.Reporting.Shape
    Friend WithEvents Shape9 As Telerik.Reporting.Shape
    Friend WithEvents Shape10 As Telerik.Reporting.Shape
    Friend WithEvents Shape11 As Telerik.Reporting.Shape
    Friend WithEvents Shape12 As Telerik.Reporting.Shape
    Friend WithEvents Line_E5 As Telerik.Reporting.Shape
    Friend WithEvents Shape14 As Telerik.Reporting.Shape
    Friend WithEvents Shape15 As Telerik.Reporting.Shape
    Friend WithEvents Shape16 As Telerik.Reporting.Shape
    Friend WithEvents Shape17 As Telerik.Reporting.Shape
    Friend WithEvents F1 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_F1 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_F1 As Telerik.Reporting.TextBox
    Friend WithEvents F2 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_F2 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_F2 As Telerik.Reporting.TextBox
    Friend WithEvents F3 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_F3 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_F3 As Telerik.Reporting.TextBox
    Friend WithEvents F4 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_F4 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_F4 As Telerik.Reporting.TextBox
    Friend WithEvents F5 As Telerik.Reporting.PictureBox
    Friend WithEvents Txt_F5 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_F5 As Telerik.Reporting.TextBox
    Friend WithEvents Line_F1 As Telerik.Reporting.Shape
    Friend WithEvents Line_F2 As Telerik.Reporting.Shape
    Friend WithEvents Line_F3 As Telerik.Reporting.Shape
    Friend WithEvents Line_F4 As Telerik.Reporting.Shape
    Friend WithEvents Line_F5 As Telerik.Reporting.Shape
    Friend WithEvents Shape23 As Telerik.Reporting.Shape
    Friend WithEvents Shape24 As Telerik.Reporting.Shape
    Friend WithEvents Shape25 As Telerik.Reporting.Shape

    'Required by the Telerik Reporting Designer
    Private Sub InitializeComponent()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.Shape14 = New Telerik.Reporting.Shape()
        Me.Shape16 = New Telerik.Reporting.Shape()
        Me.Shape15 = New Telerik.Reporting.Shape()
        Me.Shape17 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.A1 = New Telerik.Reporting.PictureBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.txt_shop_name = New Telerik.Reporting.TextBox()
        Me.txt_shop_add = New Telerik.Reporting.TextBox()
        Me.Txt_A1 = New Telerik.Reporting.TextBox()
        Me.Lbl_A1 = New Telerik.Reporting.TextBox()
        Me.C1 = New Telerik.Reporting.PictureBox()
        Me.Txt_C1 = New Telerik.Reporting.TextBox()
        Me.Lbl_C1 = New Telerik.Reporting.TextBox()
        Me.C2 = New Telerik.Reporting.PictureBox()
        Me.Txt_C2 = New Telerik.Reporting.TextBox()
        Me.Lbl_C2 = New Telerik.Reporting.TextBox()
        Me.C3 = New Telerik.Reporting.PictureBox()
        Me.Txt_C3 = New Telerik.Reporting.TextBox()
        Me.Lbl_C3 = New Telerik.Reporting.TextBox()
        Me.C4 = New Telerik.Reporting.PictureBox()
        Me.Txt_C4 = New Telerik.Reporting.TextBox()
        Me.Lbl_C4 = New Telerik.Reporting.TextBox()
        Me.C5 = New Telerik.Reporting.PictureBox()
        Me.Txt_C5 = New Telerik.Reporting.TextBox()
        Me.Lbl_C5 = New Telerik.Reporting.TextBox()
        Me.B1 = New Telerik.Reporting.PictureBox()
        Me.Txt_B1 = New Telerik.Reporting.TextBox()
        Me.Lbl_B1 = New Telerik.Reporting.TextBox()
        Me.D1 = New Telerik.Reporting.PictureBox()
        Me.Txt_D1 = New Telerik.Reporting.TextBox()
        Me.Lbl_D1 = New Telerik.Reporting.TextBox()
        Me.D2 = New Telerik.Reporting.PictureBox()
        Me.Txt_D2 = New Telerik.Reporting.TextBox()
        Me.Lbl_D2 = New Telerik.Reporting.TextBox()
        Me.D3 = New Telerik.Reporting.PictureBox()
        Me.Txt_D3 = New Telerik.Reporting.TextBox()
        Me.Lbl_D3 = New Telerik.Reporting.TextBox()
        Me.D4 = New Telerik.Reporting.PictureBox()
        Me.Txt_D4 = New Telerik.Reporting.TextBox()
        Me.Lbl_D4 = New Telerik.Reporting.TextBox()
        Me.D5 = New Telerik.Reporting.PictureBox()
        Me.Txt_D5 = New Telerik.Reporting.TextBox()
        Me.Lbl_D5 = New Telerik.Reporting.TextBox()
        Me.E1 = New Telerik.Reporting.PictureBox()
        Me.Txt_E1 = New Telerik.Reporting.TextBox()
        Me.Lbl_E1 = New Telerik.Reporting.TextBox()
        Me.E2 = New Telerik.Reporting.PictureBox()
        Me.Txt_E2 = New Telerik.Reporting.TextBox()
        Me.Lbl_E2 = New Telerik.Reporting.TextBox()
        Me.E3 = New Telerik.Reporting.PictureBox()
        Me.Txt_E3 = New Telerik.Reporting.TextBox()
        Me.Lbl_E3 = New Telerik.Reporting.TextBox()
        Me.E4 = New Telerik.Reporting.PictureBox()
        Me.Txt_E4 = New Telerik.Reporting.TextBox()
        Me.Lbl_E4 = New Telerik.Reporting.TextBox()
        Me.E5 = New Telerik.Reporting.PictureBox()
        Me.Txt_E5 = New Telerik.Reporting.TextBox()
        Me.Lbl_E5 = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.Shape4 = New Telerik.Reporting.Shape()
        Me.Shape5 = New Telerik.Reporting.Shape()
        Me.Shape6 = New Telerik.Reporting.Shape()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Me.Shape8 = New Telerik.Reporting.Shape()
        Me.Shape9 = New Telerik.Reporting.Shape()
        Me.Shape10 = New Telerik.Reporting.Shape()
        Me.Shape11 = New Telerik.Reporting.Shape()
        Me.Shape12 = New Telerik.Reporting.Shape()
        Me.Line_E5 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.F1 = New Telerik.Reporting.PictureBox()
        Me.Txt_F1 = New Telerik.Reporting.TextBox()
        Me.Lbl_F1 = New Telerik.Reporting.TextBox()
        Me.F2 = New Telerik.Reporting.PictureBox()
        Me.Txt_F2 = New Telerik.Reporting.TextBox()
        Me.Lbl_F2 = New Telerik.Reporting.TextBox()
        Me.F3 = New Telerik.Reporting.PictureBox()
        Me.Txt_F3 = New Telerik.Reporting.TextBox()
        Me.Lbl_F3 = New Telerik.Reporting.TextBox()
        Me.F4 = New Telerik.Reporting.PictureBox()
        Me.Txt_F4 = New Telerik.Reporting.TextBox()
        Me.Lbl_F4 = New Telerik.Reporting.TextBox()
        Me.F5 = New Telerik.Reporting.PictureBox()
        Me.Txt_F5 = New Telerik.Reporting.TextBox()
        Me.Lbl_F5 = New Telerik.Reporting.TextBox()
        Me.Line_F1 = New Telerik.Reporting.Shape()
        Me.Line_F2 = New Telerik.Reporting.Shape()
        Me.Line_F3 = New Telerik.Reporting.Shape()
        Me.Line_F4 = New Telerik.Reporting.Shape()
        Me.Line_F5 = New Telerik.Reporting.Shape()
        Me.Shape23 = New Telerik.Reporting.Shape()
        Me.Shape24 = New Telerik.Reporting.Shape()
        Me.Shape25 = New Telerik.Reporting.Shape()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.detail.Name = "detail"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.768R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(25.5R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape14, Me.Shape16, Me.Shape15, Me.Shape17, Me.Shape2, Me.A1, Me.PictureBox1, Me.txt_shop_name, Me.txt_shop_add, Me.Txt_A1, Me.Lbl_A1, Me.C1, Me.Txt_C1, Me.Lbl_C1, Me.C2, Me.Txt_C2, Me.Lbl_C2, Me.C3, Me.Txt_C3, Me.Lbl_C3, Me.C4, Me.Txt_C4, Me.Lbl_C4, Me.C5, Me.Txt_C5, Me.Lbl_C5, Me.B1, Me.Txt_B1, Me.Lbl_B1, Me.D1, Me.Txt_D1, Me.Lbl_D1, Me.D2, Me.Txt_D2, Me.Lbl_D2, Me.D3, Me.Txt_D3, Me.Lbl_D3, Me.D4, Me.Txt_D4, Me.Lbl_D4, Me.D5, Me.Txt_D5, Me.Lbl_D5, Me.E1, Me.Txt_E1, Me.Lbl_E1, Me.E2, Me.Txt_E2, Me.Lbl_E2, Me.E3, Me.Txt_E3, Me.Lbl_E3, Me.E4, Me.Txt_E4, Me.Lbl_E4, Me.E5, Me.Txt_E5, Me.Lbl_E5, Me.Shape3, Me.Shape4, Me.Shape5, Me.Shape6, Me.Shape7, Me.Shape8, Me.Shape9, Me.Shape10, Me.Shape11, Me.Shape12, Me.Line_E5, Me.Shape1, Me.F1, Me.Txt_F1, Me.Lbl_F1, Me.F2, Me.Txt_F2, Me.Lbl_F2, Me.F3, Me.Txt_F3, Me.Lbl_F3, Me.F4, Me.Txt_F4, Me.Lbl_F4, Me.F5, Me.Txt_F5, Me.Lbl_F5, Me.Line_F1, Me.Line_F2, Me.Line_F3, Me.Line_F4, Me.Line_F5, Me.Shape23, Me.Shape24, Me.Shape25})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'Shape14
        '
        Me.Shape14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(9.344R))
        Me.Shape14.Name = "Shape14"
        Me.Shape14.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.356R))
        Me.Shape14.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape16
        '
        Me.Shape16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.1R), Telerik.Reporting.Drawing.Unit.Cm(9.432R))
        Me.Shape16.Name = "Shape16"
        Me.Shape16.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.268R))
        Me.Shape16.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape15
        '
        Me.Shape15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.7R), Telerik.Reporting.Drawing.Unit.Cm(9.432R))
        Me.Shape15.Name = "Shape15"
        Me.Shape15.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.268R))
        Me.Shape15.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape17
        '
        Me.Shape17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.9R), Telerik.Reporting.Drawing.Unit.Cm(9.344R))
        Me.Shape17.Name = "Shape17"
        Me.Shape17.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.356R))
        Me.Shape17.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(5.6R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'A1
        '
        Me.A1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(2.9R))
        Me.A1.Name = "A1"
        Me.A1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.A1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.A1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.A1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txt_shop_name
        '
        Me.txt_shop_name.CanGrow = True
        Me.txt_shop_name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.291R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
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
        Me.txt_shop_add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.291R), Telerik.Reporting.Drawing.Unit.Cm(2.17R))
        Me.txt_shop_add.Name = "txt_shop_add"
        Me.txt_shop_add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.66R), Telerik.Reporting.Drawing.Unit.Cm(0.438R))
        Me.txt_shop_add.Style.Color = System.Drawing.Color.Black
        Me.txt_shop_add.Style.Font.Name = "Tahoma"
        Me.txt_shop_add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txt_shop_add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_shop_add.StyleName = "Data"
        Me.txt_shop_add.Value = ""
        '
        'Txt_A1
        '
        Me.Txt_A1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(4.6R))
        Me.Txt_A1.Name = "Txt_A1"
        Me.Txt_A1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_A1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_A1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_A1.Value = "-"
        '
        'Lbl_A1
        '
        Me.Lbl_A1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(5.1R))
        Me.Lbl_A1.Name = "Lbl_A1"
        Me.Lbl_A1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_A1.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_A1.Style.Font.Bold = True
        Me.Lbl_A1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_A1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_A1.Value = "-"
        '
        'C1
        '
        Me.C1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(9.7R))
        Me.C1.Name = "C1"
        Me.C1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.C1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.C1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.C1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_C1
        '
        Me.Txt_C1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(11.761R))
        Me.Txt_C1.Name = "Txt_C1"
        Me.Txt_C1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_C1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_C1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_C1.Value = "-"
        '
        'Lbl_C1
        '
        Me.Lbl_C1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(12.262R))
        Me.Lbl_C1.Name = "Lbl_C1"
        Me.Lbl_C1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_C1.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_C1.Style.Font.Bold = True
        Me.Lbl_C1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_C1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_C1.Value = "-"
        '
        'C2
        '
        Me.C2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.791R), Telerik.Reporting.Drawing.Unit.Cm(9.7R))
        Me.C2.Name = "C2"
        Me.C2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.C2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.C2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.C2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_C2
        '
        Me.Txt_C2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.291R), Telerik.Reporting.Drawing.Unit.Cm(11.761R))
        Me.Txt_C2.Name = "Txt_C2"
        Me.Txt_C2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_C2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_C2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_C2.Value = "-"
        '
        'Lbl_C2
        '
        Me.Lbl_C2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.291R), Telerik.Reporting.Drawing.Unit.Cm(12.261R))
        Me.Lbl_C2.Name = "Lbl_C2"
        Me.Lbl_C2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_C2.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_C2.Style.Font.Bold = True
        Me.Lbl_C2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_C2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_C2.Value = "-"
        '
        'C3
        '
        Me.C3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(9.7R))
        Me.C3.Name = "C3"
        Me.C3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.C3.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.C3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.C3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_C3
        '
        Me.Txt_C3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(11.761R))
        Me.Txt_C3.Name = "Txt_C3"
        Me.Txt_C3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_C3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_C3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_C3.Value = "-"
        '
        'Lbl_C3
        '
        Me.Lbl_C3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(12.261R))
        Me.Lbl_C3.Name = "Lbl_C3"
        Me.Lbl_C3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_C3.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_C3.Style.Font.Bold = True
        Me.Lbl_C3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_C3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_C3.Value = "-"
        '
        'C4
        '
        Me.C4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.2R), Telerik.Reporting.Drawing.Unit.Cm(9.7R))
        Me.C4.Name = "C4"
        Me.C4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.C4.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.C4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.C4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_C4
        '
        Me.Txt_C4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.7R), Telerik.Reporting.Drawing.Unit.Cm(11.761R))
        Me.Txt_C4.Name = "Txt_C4"
        Me.Txt_C4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_C4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_C4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_C4.Value = "-"
        '
        'Lbl_C4
        '
        Me.Lbl_C4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.7R), Telerik.Reporting.Drawing.Unit.Cm(12.261R))
        Me.Lbl_C4.Name = "Lbl_C4"
        Me.Lbl_C4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_C4.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_C4.Style.Font.Bold = True
        Me.Lbl_C4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_C4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_C4.Value = "-"
        '
        'C5
        '
        Me.C5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.0R), Telerik.Reporting.Drawing.Unit.Cm(9.7R))
        Me.C5.Name = "C5"
        Me.C5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.C5.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.C5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.C5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_C5
        '
        Me.Txt_C5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.5R), Telerik.Reporting.Drawing.Unit.Cm(11.761R))
        Me.Txt_C5.Name = "Txt_C5"
        Me.Txt_C5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_C5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_C5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_C5.Value = "-"
        '
        'Lbl_C5
        '
        Me.Lbl_C5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.5R), Telerik.Reporting.Drawing.Unit.Cm(12.261R))
        Me.Lbl_C5.Name = "Lbl_C5"
        Me.Lbl_C5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_C5.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_C5.Style.Font.Bold = True
        Me.Lbl_C5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_C5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_C5.Value = "-"
        '
        'B1
        '
        Me.B1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(6.1R))
        Me.B1.Name = "B1"
        Me.B1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.B1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.B1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.B1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_B1
        '
        Me.Txt_B1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(7.8R))
        Me.Txt_B1.Name = "Txt_B1"
        Me.Txt_B1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_B1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_B1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_B1.Value = "-"
        '
        'Lbl_B1
        '
        Me.Lbl_B1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(8.3R))
        Me.Lbl_B1.Name = "Lbl_B1"
        Me.Lbl_B1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_B1.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_B1.Style.Font.Bold = True
        Me.Lbl_B1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_B1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_B1.Value = "-"
        '
        'D1
        '
        Me.D1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(13.661R))
        Me.D1.Name = "D1"
        Me.D1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.D1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.D1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.D1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_D1
        '
        Me.Txt_D1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(15.661R))
        Me.Txt_D1.Name = "Txt_D1"
        Me.Txt_D1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_D1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_D1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_D1.Value = "-"
        '
        'Lbl_D1
        '
        Me.Lbl_D1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(16.162R))
        Me.Lbl_D1.Name = "Lbl_D1"
        Me.Lbl_D1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_D1.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_D1.Style.Font.Bold = True
        Me.Lbl_D1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_D1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_D1.Value = "-"
        '
        'D2
        '
        Me.D2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.791R), Telerik.Reporting.Drawing.Unit.Cm(13.661R))
        Me.D2.Name = "D2"
        Me.D2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.D2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.D2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.D2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_D2
        '
        Me.Txt_D2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.291R), Telerik.Reporting.Drawing.Unit.Cm(15.661R))
        Me.Txt_D2.Name = "Txt_D2"
        Me.Txt_D2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_D2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_D2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_D2.Value = "-"
        '
        'Lbl_D2
        '
        Me.Lbl_D2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.291R), Telerik.Reporting.Drawing.Unit.Cm(16.162R))
        Me.Lbl_D2.Name = "Lbl_D2"
        Me.Lbl_D2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_D2.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_D2.Style.Font.Bold = True
        Me.Lbl_D2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_D2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_D2.Value = "-"
        '
        'D3
        '
        Me.D3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(13.661R))
        Me.D3.Name = "D3"
        Me.D3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.D3.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.D3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.D3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_D3
        '
        Me.Txt_D3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(15.661R))
        Me.Txt_D3.Name = "Txt_D3"
        Me.Txt_D3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_D3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_D3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_D3.Value = "-"
        '
        'Lbl_D3
        '
        Me.Lbl_D3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(16.162R))
        Me.Lbl_D3.Name = "Lbl_D3"
        Me.Lbl_D3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_D3.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_D3.Style.Font.Bold = True
        Me.Lbl_D3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_D3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_D3.Value = "-"
        '
        'D4
        '
        Me.D4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.2R), Telerik.Reporting.Drawing.Unit.Cm(13.661R))
        Me.D4.Name = "D4"
        Me.D4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.D4.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.D4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.D4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_D4
        '
        Me.Txt_D4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.7R), Telerik.Reporting.Drawing.Unit.Cm(15.661R))
        Me.Txt_D4.Name = "Txt_D4"
        Me.Txt_D4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_D4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_D4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_D4.Value = "-"
        '
        'Lbl_D4
        '
        Me.Lbl_D4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.7R), Telerik.Reporting.Drawing.Unit.Cm(16.162R))
        Me.Lbl_D4.Name = "Lbl_D4"
        Me.Lbl_D4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_D4.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_D4.Style.Font.Bold = True
        Me.Lbl_D4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_D4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_D4.Value = "-"
        '
        'D5
        '
        Me.D5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.0R), Telerik.Reporting.Drawing.Unit.Cm(13.661R))
        Me.D5.Name = "D5"
        Me.D5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.D5.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.D5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.D5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_D5
        '
        Me.Txt_D5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.5R), Telerik.Reporting.Drawing.Unit.Cm(15.661R))
        Me.Txt_D5.Name = "Txt_D5"
        Me.Txt_D5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_D5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_D5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_D5.Value = "-"
        '
        'Lbl_D5
        '
        Me.Lbl_D5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.5R), Telerik.Reporting.Drawing.Unit.Cm(16.162R))
        Me.Lbl_D5.Name = "Lbl_D5"
        Me.Lbl_D5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_D5.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_D5.Style.Font.Bold = True
        Me.Lbl_D5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_D5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_D5.Value = "-"
        '
        'E1
        '
        Me.E1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(17.561R))
        Me.E1.Name = "E1"
        Me.E1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.E1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.E1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.E1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_E1
        '
        Me.Txt_E1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(19.561R))
        Me.Txt_E1.Name = "Txt_E1"
        Me.Txt_E1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_E1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_E1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_E1.Value = "-"
        '
        'Lbl_E1
        '
        Me.Lbl_E1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(20.062R))
        Me.Lbl_E1.Name = "Lbl_E1"
        Me.Lbl_E1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_E1.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_E1.Style.Font.Bold = True
        Me.Lbl_E1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_E1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_E1.Value = "-"
        '
        'E2
        '
        Me.E2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.791R), Telerik.Reporting.Drawing.Unit.Cm(17.561R))
        Me.E2.Name = "E2"
        Me.E2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.E2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.E2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.E2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_E2
        '
        Me.Txt_E2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.291R), Telerik.Reporting.Drawing.Unit.Cm(19.561R))
        Me.Txt_E2.Name = "Txt_E2"
        Me.Txt_E2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_E2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_E2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_E2.Value = "-"
        '
        'Lbl_E2
        '
        Me.Lbl_E2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.291R), Telerik.Reporting.Drawing.Unit.Cm(20.062R))
        Me.Lbl_E2.Name = "Lbl_E2"
        Me.Lbl_E2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_E2.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_E2.Style.Font.Bold = True
        Me.Lbl_E2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_E2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_E2.Value = "-"
        '
        'E3
        '
        Me.E3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(17.561R))
        Me.E3.Name = "E3"
        Me.E3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.E3.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.E3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.E3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_E3
        '
        Me.Txt_E3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(19.561R))
        Me.Txt_E3.Name = "Txt_E3"
        Me.Txt_E3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_E3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_E3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_E3.Value = "-"
        '
        'Lbl_E3
        '
        Me.Lbl_E3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(20.062R))
        Me.Lbl_E3.Name = "Lbl_E3"
        Me.Lbl_E3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_E3.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_E3.Style.Font.Bold = True
        Me.Lbl_E3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_E3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_E3.Value = "-"
        '
        'E4
        '
        Me.E4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.2R), Telerik.Reporting.Drawing.Unit.Cm(17.561R))
        Me.E4.Name = "E4"
        Me.E4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.E4.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.E4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.E4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_E4
        '
        Me.Txt_E4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.7R), Telerik.Reporting.Drawing.Unit.Cm(19.561R))
        Me.Txt_E4.Name = "Txt_E4"
        Me.Txt_E4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_E4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_E4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_E4.Value = "-"
        '
        'Lbl_E4
        '
        Me.Lbl_E4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.7R), Telerik.Reporting.Drawing.Unit.Cm(20.062R))
        Me.Lbl_E4.Name = "Lbl_E4"
        Me.Lbl_E4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_E4.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_E4.Style.Font.Bold = True
        Me.Lbl_E4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_E4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_E4.Value = "-"
        '
        'E5
        '
        Me.E5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.0R), Telerik.Reporting.Drawing.Unit.Cm(17.561R))
        Me.E5.Name = "E5"
        Me.E5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.E5.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.E5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.E5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_E5
        '
        Me.Txt_E5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.5R), Telerik.Reporting.Drawing.Unit.Cm(19.561R))
        Me.Txt_E5.Name = "Txt_E5"
        Me.Txt_E5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_E5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_E5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_E5.Value = "-"
        '
        'Lbl_E5
        '
        Me.Lbl_E5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.5R), Telerik.Reporting.Drawing.Unit.Cm(20.062R))
        Me.Lbl_E5.Name = "Lbl_E5"
        Me.Lbl_E5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_E5.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_E5.Style.Font.Bold = True
        Me.Lbl_E5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_E5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_E5.Value = "-"
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(9.0R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.Shape3.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape4
        '
        Me.Shape4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(12.762R))
        Me.Shape4.Name = "Shape4"
        Me.Shape4.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.Shape4.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape5
        '
        Me.Shape5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.7R), Telerik.Reporting.Drawing.Unit.Cm(12.762R))
        Me.Shape5.Name = "Shape5"
        Me.Shape5.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.Shape5.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape6
        '
        Me.Shape6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(12.762R))
        Me.Shape6.Name = "Shape6"
        Me.Shape6.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.Shape6.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape7
        '
        Me.Shape7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.1R), Telerik.Reporting.Drawing.Unit.Cm(12.762R))
        Me.Shape7.Name = "Shape7"
        Me.Shape7.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.Shape7.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape8
        '
        Me.Shape8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.9R), Telerik.Reporting.Drawing.Unit.Cm(12.762R))
        Me.Shape8.Name = "Shape8"
        Me.Shape8.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.Shape8.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape9
        '
        Me.Shape9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(16.662R))
        Me.Shape9.Name = "Shape9"
        Me.Shape9.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.Shape9.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape10
        '
        Me.Shape10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.7R), Telerik.Reporting.Drawing.Unit.Cm(16.662R))
        Me.Shape10.Name = "Shape10"
        Me.Shape10.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.Shape10.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape11
        '
        Me.Shape11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(16.662R))
        Me.Shape11.Name = "Shape11"
        Me.Shape11.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.Shape11.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape12
        '
        Me.Shape12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.1R), Telerik.Reporting.Drawing.Unit.Cm(16.662R))
        Me.Shape12.Name = "Shape12"
        Me.Shape12.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.Shape12.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Line_E5
        '
        Me.Line_E5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.9R), Telerik.Reporting.Drawing.Unit.Cm(16.662R))
        Me.Line_E5.Name = "Line_E5"
        Me.Line_E5.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Line_E5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.Line_E5.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Line_E5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.994R), Telerik.Reporting.Drawing.Unit.Cm(9.3R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(0.132R))
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape1.Style.LineColor = System.Drawing.Color.Black
        '
        'F1
        '
        Me.F1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(21.499R))
        Me.F1.Name = "F1"
        Me.F1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.F1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.F1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.F1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_F1
        '
        Me.Txt_F1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(23.499R))
        Me.Txt_F1.Name = "Txt_F1"
        Me.Txt_F1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_F1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_F1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_F1.Value = "-"
        '
        'Lbl_F1
        '
        Me.Lbl_F1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(24.0R))
        Me.Lbl_F1.Name = "Lbl_F1"
        Me.Lbl_F1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_F1.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_F1.Style.Font.Bold = True
        Me.Lbl_F1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_F1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_F1.Value = "-"
        '
        'F2
        '
        Me.F2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.791R), Telerik.Reporting.Drawing.Unit.Cm(21.499R))
        Me.F2.Name = "F2"
        Me.F2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.F2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.F2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.F2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_F2
        '
        Me.Txt_F2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.291R), Telerik.Reporting.Drawing.Unit.Cm(23.499R))
        Me.Txt_F2.Name = "Txt_F2"
        Me.Txt_F2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_F2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_F2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_F2.Value = "-"
        '
        'Lbl_F2
        '
        Me.Lbl_F2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.291R), Telerik.Reporting.Drawing.Unit.Cm(24.0R))
        Me.Lbl_F2.Name = "Lbl_F2"
        Me.Lbl_F2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_F2.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_F2.Style.Font.Bold = True
        Me.Lbl_F2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_F2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_F2.Value = "-"
        '
        'F3
        '
        Me.F3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5R), Telerik.Reporting.Drawing.Unit.Cm(21.499R))
        Me.F3.Name = "F3"
        Me.F3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.F3.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.F3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.F3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_F3
        '
        Me.Txt_F3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(23.499R))
        Me.Txt_F3.Name = "Txt_F3"
        Me.Txt_F3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_F3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_F3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_F3.Value = "-"
        '
        'Lbl_F3
        '
        Me.Lbl_F3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1R), Telerik.Reporting.Drawing.Unit.Cm(24.0R))
        Me.Lbl_F3.Name = "Lbl_F3"
        Me.Lbl_F3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_F3.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_F3.Style.Font.Bold = True
        Me.Lbl_F3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_F3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_F3.Value = "-"
        '
        'F4
        '
        Me.F4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.2R), Telerik.Reporting.Drawing.Unit.Cm(21.499R))
        Me.F4.Name = "F4"
        Me.F4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.F4.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.F4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.F4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_F4
        '
        Me.Txt_F4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.7R), Telerik.Reporting.Drawing.Unit.Cm(23.499R))
        Me.Txt_F4.Name = "Txt_F4"
        Me.Txt_F4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_F4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_F4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_F4.Value = "-"
        '
        'Lbl_F4
        '
        Me.Lbl_F4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.7R), Telerik.Reporting.Drawing.Unit.Cm(24.0R))
        Me.Lbl_F4.Name = "Lbl_F4"
        Me.Lbl_F4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_F4.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_F4.Style.Font.Bold = True
        Me.Lbl_F4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_F4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_F4.Value = "-"
        '
        'F5
        '
        Me.F5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.0R), Telerik.Reporting.Drawing.Unit.Cm(21.499R))
        Me.F5.Name = "F5"
        Me.F5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.F5.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.F5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.F5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_F5
        '
        Me.Txt_F5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.5R), Telerik.Reporting.Drawing.Unit.Cm(23.499R))
        Me.Txt_F5.Name = "Txt_F5"
        Me.Txt_F5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_F5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_F5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_F5.Value = "-"
        '
        'Lbl_F5
        '
        Me.Lbl_F5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.5R), Telerik.Reporting.Drawing.Unit.Cm(24.0R))
        Me.Lbl_F5.Name = "Lbl_F5"
        Me.Lbl_F5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Lbl_F5.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_F5.Style.Font.Bold = True
        Me.Lbl_F5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_F5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Lbl_F5.Value = "-"
        '
        'Line_F1
        '
        Me.Line_F1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9R), Telerik.Reporting.Drawing.Unit.Cm(20.6R))
        Me.Line_F1.Name = "Line_F1"
        Me.Line_F1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Line_F1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.Line_F1.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Line_F1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Line_F2
        '
        Me.Line_F2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.7R), Telerik.Reporting.Drawing.Unit.Cm(20.6R))
        Me.Line_F2.Name = "Line_F2"
        Me.Line_F2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Line_F2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.Line_F2.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Line_F2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Line_F3
        '
        Me.Line_F3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(20.6R))
        Me.Line_F3.Name = "Line_F3"
        Me.Line_F3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Line_F3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.Line_F3.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Line_F3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Line_F4
        '
        Me.Line_F4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.1R), Telerik.Reporting.Drawing.Unit.Cm(20.6R))
        Me.Line_F4.Name = "Line_F4"
        Me.Line_F4.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Line_F4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.Line_F4.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Line_F4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Line_F5
        '
        Me.Line_F5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.9R), Telerik.Reporting.Drawing.Unit.Cm(20.6R))
        Me.Line_F5.Name = "Line_F5"
        Me.Line_F5.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Line_F5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.132R), Telerik.Reporting.Drawing.Unit.Cm(0.899R))
        Me.Line_F5.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Line_F5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape23
        '
        Me.Shape23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.6R), Telerik.Reporting.Drawing.Unit.Cm(10.8R))
        Me.Shape23.Name = "Shape23"
        Me.Shape23.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.15R), Telerik.Reporting.Drawing.Unit.Cm(7.8R))
        Me.Shape23.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape24
        '
        Me.Shape24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.791R), Telerik.Reporting.Drawing.Unit.Cm(18.5R))
        Me.Shape24.Name = "Shape24"
        Me.Shape24.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.917R), Telerik.Reporting.Drawing.Unit.Cm(0.132R))
        Me.Shape24.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Shape25
        '
        Me.Shape25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.7R), Telerik.Reporting.Drawing.Unit.Cm(10.7R))
        Me.Shape25.Name = "Shape25"
        Me.Shape25.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.132R))
        Me.Shape25.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Shape25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Preview_Organization
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "Preview_Organization"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
