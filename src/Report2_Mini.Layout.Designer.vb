Partial Class Report2_Mini
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim Code128Encoder2 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Dim Code128Encoder1 As Telerik.Reporting.Barcodes.Code128Encoder = New Telerik.Reporting.Barcodes.Code128Encoder()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report2_Mini))
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.Txt_Title_Bill2 = New Telerik.Reporting.TextBox()
        Me.Txt_Title_Bill = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.Txt_Prd_Price = New Telerik.Reporting.TextBox()
        Me.date_ENDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.date_StartCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.Lbl_Total_Price_Recive = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.date_StartDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.date_ENDDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.Text_status = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.Txt_Sing_Cus = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Phone2 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add2 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name2 = New Telerik.Reporting.TextBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.Text_status_2 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.Lbl_Total_Price_Recive2 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.Txt_Bil_id2 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.Txt_Bil_id = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Phone = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Name = New Telerik.Reporting.TextBox()
        Me.Txt_No = New Telerik.Reporting.TextBox()
        Me.Txt_Titon = New Telerik.Reporting.TextBox()
        Me.Txt_Titon2 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.Lbl_Next_END2 = New Telerik.Reporting.TextBox()
        Me.Txt_Next_END2 = New Telerik.Reporting.TextBox()
        Me.Txt_Next_END = New Telerik.Reporting.TextBox()
        Me.Lbl_Next_END = New Telerik.Reporting.TextBox()
        Me.Txt_Book_Name1 = New Telerik.Reporting.TextBox()
        Me.Txt_Book_Name2 = New Telerik.Reporting.TextBox()
        Me.Txt_Sing_Cus2 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.Txt_Barcode128 = New Telerik.Reporting.Barcode()
        Me.Barcode1 = New Telerik.Reporting.Barcode()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.PictureBox3 = New Telerik.Reporting.PictureBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.106R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.Visible = False
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.106R)
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.Visible = False
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox39, Me.TextBox37})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox39
        '
        Me.TextBox39.CanGrow = True
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.96R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.705R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox39.Style.Color = System.Drawing.Color.Gray
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox39.StyleName = "Caption"
        Me.TextBox39.Value = "พิมพ์"
        '
        'TextBox37
        '
        Me.TextBox37.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox37.Format = "{0:s}"
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.748R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.952R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox37.Style.Color = System.Drawing.Color.Gray
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.StyleName = "PageInfo"
        Me.TextBox37.Value = "=NOW()"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.106R)
        Me.pageFooter.Name = "pageFooter"
        Me.pageFooter.Style.Visible = False
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(21.9R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Title_Bill2, Me.Txt_Title_Bill, Me.TextBox25, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox11, Me.TextBox9, Me.TextBox10, Me.TextBox13, Me.TextBox12, Me.Txt_Prd_Price, Me.date_ENDCaptionTextBox, Me.date_StartCaptionTextBox, Me.TextBox38, Me.Lbl_Total_Price_Recive, Me.TextBox43, Me.date_StartDataTextBox, Me.TextBox41, Me.date_ENDDataTextBox, Me.TextBox40, Me.Text_status, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.Txt_Sing_Cus, Me.TextBox3, Me.Txt_Shop_Phone2, Me.Txt_Shop_Add2, Me.Txt_Shop_Name2, Me.PictureBox2, Me.Text_status_2, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox52, Me.Lbl_Total_Price_Recive2, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.PictureBox1, Me.Txt_Bil_id2, Me.TextBox1, Me.TextBox2, Me.Txt_Bil_id, Me.Txt_Shop_Phone, Me.Txt_Shop_Add, Me.Txt_Shop_Name, Me.Txt_No, Me.Txt_Titon, Me.Txt_Titon2, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.Lbl_Next_END2, Me.Txt_Next_END2, Me.Txt_Next_END, Me.Lbl_Next_END, Me.Txt_Book_Name1, Me.Txt_Book_Name2, Me.Txt_Sing_Cus2, Me.TextBox29, Me.TextBox30, Me.TextBox34, Me.Txt_Barcode128, Me.Barcode1, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox35, Me.TextBox36, Me.TextBox45, Me.TextBox42, Me.PictureBox3})
        Me.reportHeader.Name = "reportHeader"
        '
        'Txt_Title_Bill2
        '
        Me.Txt_Title_Bill2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.195R), Telerik.Reporting.Drawing.Unit.Cm(12.1R))
        Me.Txt_Title_Bill2.Name = "Txt_Title_Bill2"
        Me.Txt_Title_Bill2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.105R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.Txt_Title_Bill2.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Title_Bill2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(25R)
        Me.Txt_Title_Bill2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Title_Bill2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Title_Bill2.StyleName = "Title"
        Me.Txt_Title_Bill2.Value = "ตั๋วจำนำ-ขายฝาก"
        '
        'Txt_Title_Bill
        '
        Me.Txt_Title_Bill.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.Txt_Title_Bill.Name = "Txt_Title_Bill"
        Me.Txt_Title_Bill.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.353R), Telerik.Reporting.Drawing.Unit.Cm(1.3R))
        Me.Txt_Title_Bill.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Title_Bill.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(25R)
        Me.Txt_Title_Bill.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Title_Bill.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Title_Bill.StyleName = "Title"
        Me.Txt_Title_Bill.Value = "ตั๋วจำนำ-ขายฝาก"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.494R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.941R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Name = "AngsanaUPC"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox25.StyleName = "Data"
        Me.TextBox25.Value = "ข้อมูลผู้ขายฝาก"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.994R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Name = "AngsanaUPC"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox4.StyleName = "Data"
        Me.TextBox4.Value = "ชื่อ :"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.494R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Name = "AngsanaUPC"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "ที่อยู่ :"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.994R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Name = "AngsanaUPC"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "โทรศัพท์ :"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.904R), Telerik.Reporting.Drawing.Unit.Cm(2.996R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.9R), Telerik.Reporting.Drawing.Unit.Cm(0.498R))
        Me.TextBox7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Color = System.Drawing.Color.Navy
        Me.TextBox7.Style.Font.Name = "AngsanaUPC"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox7.StyleName = "Data"
        Me.TextBox7.Value = "= Fields.Cus_Name_Last"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.904R), Telerik.Reporting.Drawing.Unit.Cm(3.496R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Name = "AngsanaUPC"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox8.StyleName = "Data"
        Me.TextBox8.Value = "= Fields.Cus_Address+"" ""+ Fields.Cus_Address2"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.904R), Telerik.Reporting.Drawing.Unit.Cm(3.996R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.9R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Name = "AngsanaUPC"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.StyleName = "Data"
        Me.TextBox11.Value = "= Fields.Cus_Phone"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.041R), Telerik.Reporting.Drawing.Unit.Cm(4.794R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.059R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Name = "AngsanaUPC"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox9.StyleName = "Data"
        Me.TextBox9.Value = "ข้อมูลสินทรัพย์ฝากขาย"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(5.294R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Name = "AngsanaUPC"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox10.StyleName = "Data"
        Me.TextBox10.Value = "สินทรัพย์ :"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.063R), Telerik.Reporting.Drawing.Unit.Cm(5.296R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.437R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Name = "AngsanaUPC"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox13.StyleName = "Data"
        Me.TextBox13.Value = "= Fields.Prd_Type+ "" "" + Fields.Prd_Bran + ""  "" + Fields.Prd_Name+""  IMEI ""+ F" &
    "ields.Prd_IMEI"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2R), Telerik.Reporting.Drawing.Unit.Cm(5.796R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.359R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Style.Font.Name = "AngsanaUPC"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox12.StyleName = "Data"
        Me.TextBox12.Value = "มูลค่าสินทรัพย์ :"
        '
        'Txt_Prd_Price
        '
        Me.Txt_Prd_Price.CanGrow = True
        Me.Txt_Prd_Price.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Prd_Price.Format = "{0:N2}"
        Me.Txt_Prd_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.559R), Telerik.Reporting.Drawing.Unit.Cm(5.797R))
        Me.Txt_Prd_Price.Name = "Txt_Prd_Price"
        Me.Txt_Prd_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_Prd_Price.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Prd_Price.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Prd_Price.Style.Font.Bold = True
        Me.Txt_Prd_Price.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Prd_Price.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.Txt_Prd_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Prd_Price.StyleName = "Data"
        Me.Txt_Prd_Price.Value = "= Fields.Prd_Price"
        '
        'date_ENDCaptionTextBox
        '
        Me.date_ENDCaptionTextBox.CanGrow = True
        Me.date_ENDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(6.494R))
        Me.date_ENDCaptionTextBox.Name = "date_ENDCaptionTextBox"
        Me.date_ENDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.458R))
        Me.date_ENDCaptionTextBox.Style.Font.Bold = True
        Me.date_ENDCaptionTextBox.Style.Font.Name = "AngsanaUPC"
        Me.date_ENDCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.date_ENDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.date_ENDCaptionTextBox.StyleName = "Caption"
        Me.date_ENDCaptionTextBox.Value = "วันที่เริ่ม"
        '
        'date_StartCaptionTextBox
        '
        Me.date_StartCaptionTextBox.CanGrow = True
        Me.date_StartCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.034R), Telerik.Reporting.Drawing.Unit.Cm(6.494R))
        Me.date_StartCaptionTextBox.Name = "date_StartCaptionTextBox"
        Me.date_StartCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.659R), Telerik.Reporting.Drawing.Unit.Cm(0.458R))
        Me.date_StartCaptionTextBox.Style.Font.Bold = True
        Me.date_StartCaptionTextBox.Style.Font.Name = "AngsanaUPC"
        Me.date_StartCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.date_StartCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.date_StartCaptionTextBox.StyleName = "Caption"
        Me.date_StartCaptionTextBox.Value = "งวดที่"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.6R), Telerik.Reporting.Drawing.Unit.Cm(6.494R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.458R))
        Me.TextBox38.Style.Font.Bold = True
        Me.TextBox38.Style.Font.Name = "AngsanaUPC"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.StyleName = "Caption"
        Me.TextBox38.Value = "วันที่ครบกำหนด"
        '
        'Lbl_Total_Price_Recive
        '
        Me.Lbl_Total_Price_Recive.CanGrow = True
        Me.Lbl_Total_Price_Recive.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.7R), Telerik.Reporting.Drawing.Unit.Cm(6.494R))
        Me.Lbl_Total_Price_Recive.Name = "Lbl_Total_Price_Recive"
        Me.Lbl_Total_Price_Recive.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.392R), Telerik.Reporting.Drawing.Unit.Cm(0.458R))
        Me.Lbl_Total_Price_Recive.Style.Font.Bold = True
        Me.Lbl_Total_Price_Recive.Style.Font.Name = "AngsanaUPC"
        Me.Lbl_Total_Price_Recive.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.Lbl_Total_Price_Recive.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_Total_Price_Recive.StyleName = "Caption"
        Me.Lbl_Total_Price_Recive.Value = "รวมยอดเงิน"
        '
        'TextBox43
        '
        Me.TextBox43.CanGrow = True
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.093R), Telerik.Reporting.Drawing.Unit.Cm(6.494R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.827R), Telerik.Reporting.Drawing.Unit.Cm(0.458R))
        Me.TextBox43.Style.Font.Bold = True
        Me.TextBox43.Style.Font.Name = "AngsanaUPC"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.StyleName = "Caption"
        Me.TextBox43.Value = "สถานะ"
        '
        'date_StartDataTextBox
        '
        Me.date_StartDataTextBox.CanGrow = True
        Me.date_StartDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.7R), Telerik.Reporting.Drawing.Unit.Cm(6.952R))
        Me.date_StartDataTextBox.Name = "date_StartDataTextBox"
        Me.date_StartDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.515R))
        Me.date_StartDataTextBox.Style.Color = System.Drawing.Color.Navy
        Me.date_StartDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.date_StartDataTextBox.StyleName = "Data"
        Me.date_StartDataTextBox.Value = "= Fields.Day_Start"
        '
        'TextBox41
        '
        Me.TextBox41.CanGrow = True
        Me.TextBox41.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.034R), Telerik.Reporting.Drawing.Unit.Cm(6.952R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.659R), Telerik.Reporting.Drawing.Unit.Cm(0.515R))
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.StyleName = "Data"
        Me.TextBox41.Value = "= Fields.Level_ID"
        '
        'date_ENDDataTextBox
        '
        Me.date_ENDDataTextBox.CanGrow = True
        Me.date_ENDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.6R), Telerik.Reporting.Drawing.Unit.Cm(6.952R))
        Me.date_ENDDataTextBox.Name = "date_ENDDataTextBox"
        Me.date_ENDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.515R))
        Me.date_ENDDataTextBox.Style.Color = System.Drawing.Color.Red
        Me.date_ENDDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.date_ENDDataTextBox.StyleName = "Data"
        Me.date_ENDDataTextBox.Value = "= Fields.Day_END"
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = True
        Me.TextBox40.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox40.Format = "{0:N2}"
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.7R), Telerik.Reporting.Drawing.Unit.Cm(6.952R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.392R), Telerik.Reporting.Drawing.Unit.Cm(0.515R))
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.StyleName = "Data"
        Me.TextBox40.Value = "= Fields.Total_Price"
        '
        'Text_status
        '
        Me.Text_status.CanGrow = True
        Me.Text_status.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.093R), Telerik.Reporting.Drawing.Unit.Cm(6.952R))
        Me.Text_status.Name = "Text_status"
        Me.Text_status.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.827R), Telerik.Reporting.Drawing.Unit.Cm(0.494R))
        Me.Text_status.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Text_status.StyleName = "Data"
        Me.Text_status.Value = "= Fields.Status"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox31.Format = "{0:N2}"
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.235R), Telerik.Reporting.Drawing.Unit.Cm(8.993R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox31.Style.Color = System.Drawing.Color.Navy
        Me.TextBox31.Style.Font.Name = "AngsanaUPC"
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.Visible = True
        Me.TextBox31.StyleName = "Data"
        Me.TextBox31.Value = "= ""( ""+ Fields.EM_Money+"" )"""
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.269R), Telerik.Reporting.Drawing.Unit.Cm(8.393R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.079R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox32.Style.Font.Bold = True
        Me.TextBox32.Style.Font.Name = "AngsanaUPC"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox32.Style.Visible = True
        Me.TextBox32.StyleName = "Data"
        Me.TextBox32.Value = "ลงชื่อ"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = True
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.435R), Telerik.Reporting.Drawing.Unit.Cm(8.394R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox33.Style.Font.Bold = True
        Me.TextBox33.Style.Font.Name = "AngsanaUPC"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.Visible = True
        Me.TextBox33.StyleName = "Data"
        Me.TextBox33.Value = ""
        '
        'Txt_Sing_Cus
        '
        Me.Txt_Sing_Cus.CanGrow = True
        Me.Txt_Sing_Cus.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.133R), Telerik.Reporting.Drawing.Unit.Cm(8.393R))
        Me.Txt_Sing_Cus.Name = "Txt_Sing_Cus"
        Me.Txt_Sing_Cus.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.803R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_Sing_Cus.Style.Font.Bold = True
        Me.Txt_Sing_Cus.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Sing_Cus.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.Txt_Sing_Cus.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Sing_Cus.Style.Visible = True
        Me.Txt_Sing_Cus.StyleName = "Data"
        Me.Txt_Sing_Cus.Value = "ผู้รับเงิน"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.327R), Telerik.Reporting.Drawing.Unit.Cm(12.1R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.173R), Telerik.Reporting.Drawing.Unit.Cm(0.741R))
        Me.TextBox3.Style.Color = System.Drawing.Color.Gray
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "AngsanaUPC"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(20R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "สำเนา"
        '
        'Txt_Shop_Phone2
        '
        Me.Txt_Shop_Phone2.CanGrow = True
        Me.Txt_Shop_Phone2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.195R), Telerik.Reporting.Drawing.Unit.Cm(13.763R))
        Me.Txt_Shop_Phone2.Name = "Txt_Shop_Phone2"
        Me.Txt_Shop_Phone2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.1R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.Txt_Shop_Phone2.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Phone2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.Txt_Shop_Phone2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Shop_Phone2.StyleName = "Data"
        Me.Txt_Shop_Phone2.Value = "Shop_Phone"
        '
        'Txt_Shop_Add2
        '
        Me.Txt_Shop_Add2.CanGrow = True
        Me.Txt_Shop_Add2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.195R), Telerik.Reporting.Drawing.Unit.Cm(13.413R))
        Me.Txt_Shop_Add2.Name = "Txt_Shop_Add2"
        Me.Txt_Shop_Add2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.105R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.Txt_Shop_Add2.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Add2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.Txt_Shop_Add2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Shop_Add2.StyleName = "Data"
        Me.Txt_Shop_Add2.Value = "Shop_Add"
        '
        'Txt_Shop_Name2
        '
        Me.Txt_Shop_Name2.CanGrow = True
        Me.Txt_Shop_Name2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.195R), Telerik.Reporting.Drawing.Unit.Cm(13.056R))
        Me.Txt_Shop_Name2.Name = "Txt_Shop_Name2"
        Me.Txt_Shop_Name2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.105R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.Txt_Shop_Name2.Style.Font.Bold = True
        Me.Txt_Shop_Name2.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Name2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.Txt_Shop_Name2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Shop_Name2.StyleName = "Data"
        Me.Txt_Shop_Name2.Value = "Shop_Name"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.082R), Telerik.Reporting.Drawing.Unit.Cm(12.1R))
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Text_status_2
        '
        Me.Text_status_2.CanGrow = True
        Me.Text_status_2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.148R), Telerik.Reporting.Drawing.Unit.Cm(19.057R))
        Me.Text_status_2.Name = "Text_status_2"
        Me.Text_status_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.772R), Telerik.Reporting.Drawing.Unit.Cm(0.481R))
        Me.Text_status_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Text_status_2.StyleName = "Data"
        Me.Text_status_2.Value = "= Fields.Status"
        '
        'TextBox47
        '
        Me.TextBox47.CanGrow = True
        Me.TextBox47.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox47.Format = "{0:N2}"
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.755R), Telerik.Reporting.Drawing.Unit.Cm(19.057R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.392R), Telerik.Reporting.Drawing.Unit.Cm(0.502R))
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.StyleName = "Data"
        Me.TextBox47.Value = "= Fields.Total_Price"
        '
        'TextBox48
        '
        Me.TextBox48.CanGrow = True
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.644R), Telerik.Reporting.Drawing.Unit.Cm(19.057R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.502R))
        Me.TextBox48.Style.Color = System.Drawing.Color.Red
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.StyleName = "Data"
        Me.TextBox48.Value = "= Fields.Day_END"
        '
        'TextBox49
        '
        Me.TextBox49.CanGrow = True
        Me.TextBox49.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.072R), Telerik.Reporting.Drawing.Unit.Cm(19.057R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.659R), Telerik.Reporting.Drawing.Unit.Cm(0.502R))
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.StyleName = "Data"
        Me.TextBox49.Value = "= Fields.Level_ID"
        '
        'TextBox50
        '
        Me.TextBox50.CanGrow = True
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.744R), Telerik.Reporting.Drawing.Unit.Cm(19.057R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.502R))
        Me.TextBox50.Style.Color = System.Drawing.Color.Navy
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.StyleName = "Data"
        Me.TextBox50.Value = "= Fields.Day_Start"
        '
        'TextBox52
        '
        Me.TextBox52.CanGrow = True
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.148R), Telerik.Reporting.Drawing.Unit.Cm(18.599R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.772R), Telerik.Reporting.Drawing.Unit.Cm(0.458R))
        Me.TextBox52.Style.Font.Bold = True
        Me.TextBox52.Style.Font.Name = "AngsanaUPC"
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.StyleName = "Caption"
        Me.TextBox52.Value = "สถานะ"
        '
        'Lbl_Total_Price_Recive2
        '
        Me.Lbl_Total_Price_Recive2.CanGrow = True
        Me.Lbl_Total_Price_Recive2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.755R), Telerik.Reporting.Drawing.Unit.Cm(18.599R))
        Me.Lbl_Total_Price_Recive2.Name = "Lbl_Total_Price_Recive2"
        Me.Lbl_Total_Price_Recive2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.392R), Telerik.Reporting.Drawing.Unit.Cm(0.458R))
        Me.Lbl_Total_Price_Recive2.Style.Font.Bold = True
        Me.Lbl_Total_Price_Recive2.Style.Font.Name = "AngsanaUPC"
        Me.Lbl_Total_Price_Recive2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.Lbl_Total_Price_Recive2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_Total_Price_Recive2.StyleName = "Caption"
        Me.Lbl_Total_Price_Recive2.Value = "รวมยอดเงิน"
        '
        'TextBox54
        '
        Me.TextBox54.CanGrow = True
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.644R), Telerik.Reporting.Drawing.Unit.Cm(18.599R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.458R))
        Me.TextBox54.Style.Font.Bold = True
        Me.TextBox54.Style.Font.Name = "AngsanaUPC"
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.StyleName = "Caption"
        Me.TextBox54.Value = "วันที่ครบกำหนด"
        '
        'TextBox55
        '
        Me.TextBox55.CanGrow = True
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.072R), Telerik.Reporting.Drawing.Unit.Cm(18.599R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.659R), Telerik.Reporting.Drawing.Unit.Cm(0.458R))
        Me.TextBox55.Style.Font.Bold = True
        Me.TextBox55.Style.Font.Name = "AngsanaUPC"
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.StyleName = "Caption"
        Me.TextBox55.Value = "งวดที่"
        '
        'TextBox56
        '
        Me.TextBox56.CanGrow = True
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.744R), Telerik.Reporting.Drawing.Unit.Cm(18.599R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9R), Telerik.Reporting.Drawing.Unit.Cm(0.458R))
        Me.TextBox56.Style.Font.Bold = True
        Me.TextBox56.Style.Font.Name = "AngsanaUPC"
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox56.StyleName = "Caption"
        Me.TextBox56.Value = "วันที่เริ่ม"
        '
        'TextBox57
        '
        Me.TextBox57.CanGrow = True
        Me.TextBox57.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox57.Format = "{0:N2}"
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(17.901R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.067R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.Color = System.Drawing.Color.Navy
        Me.TextBox57.Style.Font.Bold = True
        Me.TextBox57.Style.Font.Name = "AngsanaUPC"
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox57.StyleName = "Data"
        Me.TextBox57.Value = "= Fields.Prd_Price"
        '
        'TextBox58
        '
        Me.TextBox58.CanGrow = True
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.229R), Telerik.Reporting.Drawing.Unit.Cm(17.901R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.359R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox58.Style.Font.Bold = True
        Me.TextBox58.Style.Font.Name = "AngsanaUPC"
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox58.StyleName = "Data"
        Me.TextBox58.Value = "มูลค่าสินทรัพย์ :"
        '
        'TextBox59
        '
        Me.TextBox59.CanGrow = True
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.388R), Telerik.Reporting.Drawing.Unit.Cm(17.393R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.112R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox59.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.Color = System.Drawing.Color.Navy
        Me.TextBox59.Style.Font.Name = "AngsanaUPC"
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox59.StyleName = "Data"
        Me.TextBox59.Value = "= Fields.Prd_Type+ "" "" + Fields.Prd_Bran + ""  "" + Fields.Prd_Name+""  IMEI ""+ F" &
    "ields.Prd_IMEI"
        '
        'TextBox60
        '
        Me.TextBox60.CanGrow = True
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.229R), Telerik.Reporting.Drawing.Unit.Cm(17.393R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.157R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox60.Style.Font.Bold = True
        Me.TextBox60.Style.Font.Name = "AngsanaUPC"
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox60.StyleName = "Data"
        Me.TextBox60.Value = "สินทรัพย์ :"
        '
        'TextBox61
        '
        Me.TextBox61.CanGrow = True
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.062R), Telerik.Reporting.Drawing.Unit.Cm(16.893R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.059R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox61.Style.Font.Bold = True
        Me.TextBox61.Style.Font.Name = "AngsanaUPC"
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox61.StyleName = "Data"
        Me.TextBox61.Value = "ข้อมูลสินทรัพย์ฝากขาย"
        '
        'TextBox62
        '
        Me.TextBox62.CanGrow = True
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.925R), Telerik.Reporting.Drawing.Unit.Cm(16.046R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.9R), Telerik.Reporting.Drawing.Unit.Cm(0.487R))
        Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.Color = System.Drawing.Color.Navy
        Me.TextBox62.Style.Font.Name = "AngsanaUPC"
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox62.StyleName = "Data"
        Me.TextBox62.Value = "= Fields.Cus_Phone"
        '
        'TextBox63
        '
        Me.TextBox63.CanGrow = True
        Me.TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.925R), Telerik.Reporting.Drawing.Unit.Cm(15.546R))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox63.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.Color = System.Drawing.Color.Navy
        Me.TextBox63.Style.Font.Name = "AngsanaUPC"
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox63.StyleName = "Data"
        Me.TextBox63.Value = "= Fields.Cus_Address+"" ""+ Fields.Cus_Address2"
        '
        'TextBox64
        '
        Me.TextBox64.CanGrow = True
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.925R), Telerik.Reporting.Drawing.Unit.Cm(15.038R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.9R), Telerik.Reporting.Drawing.Unit.Cm(0.498R))
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.Color = System.Drawing.Color.Navy
        Me.TextBox64.Style.Font.Name = "AngsanaUPC"
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox64.StyleName = "Data"
        Me.TextBox64.Value = "= Fields.Cus_Name_Last"
        '
        'TextBox65
        '
        Me.TextBox65.CanGrow = True
        Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.041R), Telerik.Reporting.Drawing.Unit.Cm(16.046R))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.858R), Telerik.Reporting.Drawing.Unit.Cm(0.487R))
        Me.TextBox65.Style.Font.Bold = True
        Me.TextBox65.Style.Font.Name = "AngsanaUPC"
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox65.StyleName = "Data"
        Me.TextBox65.Value = "โทรศัพท์ :"
        '
        'TextBox66
        '
        Me.TextBox66.CanGrow = True
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.041R), Telerik.Reporting.Drawing.Unit.Cm(15.546R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox66.Style.Font.Bold = True
        Me.TextBox66.Style.Font.Name = "AngsanaUPC"
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox66.StyleName = "Data"
        Me.TextBox66.Value = "ที่อยู่ :"
        '
        'TextBox67
        '
        Me.TextBox67.CanGrow = True
        Me.TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.041R), Telerik.Reporting.Drawing.Unit.Cm(15.038R))
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.858R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox67.Style.Font.Bold = True
        Me.TextBox67.Style.Font.Name = "AngsanaUPC"
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox67.StyleName = "Data"
        Me.TextBox67.Value = "ชื่อ :"
        '
        'TextBox68
        '
        Me.TextBox68.CanGrow = True
        Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.041R), Telerik.Reporting.Drawing.Unit.Cm(14.53R))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.941R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox68.Style.Font.Bold = True
        Me.TextBox68.Style.Font.Name = "AngsanaUPC"
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox68.StyleName = "Data"
        Me.TextBox68.Value = "ข้อมูลผู้ขายฝาก"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.082R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Txt_Bil_id2
        '
        Me.Txt_Bil_id2.CanGrow = True
        Me.Txt_Bil_id2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.659R), Telerik.Reporting.Drawing.Unit.Cm(1.344R))
        Me.Txt_Bil_id2.Name = "Txt_Bil_id2"
        Me.Txt_Bil_id2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.84R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.Txt_Bil_id2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Bil_id2.Style.Font.Bold = False
        Me.Txt_Bil_id2.Style.Font.Name = "Tahoma"
        Me.Txt_Bil_id2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.Txt_Bil_id2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Bil_id2.StyleName = "Caption"
        Me.Txt_Bil_id2.Value = "= Fields.Contract_Number"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.882R), Telerik.Reporting.Drawing.Unit.Cm(0.844R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.634R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "เลขที่บิล :"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.598R), Telerik.Reporting.Drawing.Unit.Cm(1.344R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.918R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.TextBox2.Style.Font.Bold = False
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.StyleName = "Caption"
        Me.TextBox2.Value = "เลขที่สัญญา :"
        '
        'Txt_Bil_id
        '
        Me.Txt_Bil_id.CanGrow = True
        Me.Txt_Bil_id.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.659R), Telerik.Reporting.Drawing.Unit.Cm(0.844R))
        Me.Txt_Bil_id.Name = "Txt_Bil_id"
        Me.Txt_Bil_id.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.84R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_Bil_id.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Bil_id.Style.Font.Bold = True
        Me.Txt_Bil_id.Style.Font.Name = "Tahoma"
        Me.Txt_Bil_id.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.Txt_Bil_id.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Txt_Bil_id.StyleName = "Caption"
        Me.Txt_Bil_id.Value = "= Fields.Bil_ID"
        '
        'Txt_Shop_Phone
        '
        Me.Txt_Shop_Phone.CanGrow = True
        Me.Txt_Shop_Phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.195R), Telerik.Reporting.Drawing.Unit.Cm(1.694R))
        Me.Txt_Shop_Phone.Name = "Txt_Shop_Phone"
        Me.Txt_Shop_Phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.359R), Telerik.Reporting.Drawing.Unit.Cm(0.365R))
        Me.Txt_Shop_Phone.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Phone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.Txt_Shop_Phone.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Shop_Phone.StyleName = "Data"
        Me.Txt_Shop_Phone.Value = "Shop_Phone"
        '
        'Txt_Shop_Add
        '
        Me.Txt_Shop_Add.CanGrow = True
        Me.Txt_Shop_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.195R), Telerik.Reporting.Drawing.Unit.Cm(1.344R))
        Me.Txt_Shop_Add.Name = "Txt_Shop_Add"
        Me.Txt_Shop_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.358R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.Txt_Shop_Add.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.Txt_Shop_Add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Shop_Add.StyleName = "Data"
        Me.Txt_Shop_Add.Value = "Shop_Add"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.CanGrow = True
        Me.Txt_Shop_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.195R), Telerik.Reporting.Drawing.Unit.Cm(0.994R))
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.364R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.Txt_Shop_Name.Style.Font.Bold = True
        Me.Txt_Shop_Name.Style.Font.Name = "Tahoma"
        Me.Txt_Shop_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.Txt_Shop_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Shop_Name.StyleName = "Data"
        Me.Txt_Shop_Name.Value = "Shop_Name"
        '
        'Txt_No
        '
        Me.Txt_No.CanGrow = True
        Me.Txt_No.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.586R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_No.Name = "Txt_No"
        Me.Txt_No.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.914R), Telerik.Reporting.Drawing.Unit.Cm(0.694R))
        Me.Txt_No.Style.Color = System.Drawing.Color.Gray
        Me.Txt_No.Style.Font.Bold = True
        Me.Txt_No.Style.Font.Name = "AngsanaUPC"
        Me.Txt_No.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(20R)
        Me.Txt_No.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_No.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.Txt_No.StyleName = "Caption"
        Me.Txt_No.Value = "ต้นฉบับ"
        '
        'Txt_Titon
        '
        Me.Txt_Titon.CanGrow = True
        Me.Txt_Titon.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.7R), Telerik.Reporting.Drawing.Unit.Cm(5.797R))
        Me.Txt_Titon.Name = "Txt_Titon"
        Me.Txt_Titon.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.42R), Telerik.Reporting.Drawing.Unit.Cm(0.697R))
        Me.Txt_Titon.Style.Color = System.Drawing.Color.Red
        Me.Txt_Titon.Style.Font.Bold = True
        Me.Txt_Titon.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Titon.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16R)
        Me.Txt_Titon.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Titon.StyleName = "Data"
        Me.Txt_Titon.Value = "**( ผู้ขายฝากได้ดำเนินการไถ่ถอนเรียบร้อยแล้ว )**"
        '
        'Txt_Titon2
        '
        Me.Txt_Titon2.CanGrow = True
        Me.Txt_Titon2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.667R), Telerik.Reporting.Drawing.Unit.Cm(17.893R))
        Me.Txt_Titon2.Name = "Txt_Titon2"
        Me.Txt_Titon2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.42R), Telerik.Reporting.Drawing.Unit.Cm(0.697R))
        Me.Txt_Titon2.Style.Color = System.Drawing.Color.Red
        Me.Txt_Titon2.Style.Font.Bold = True
        Me.Txt_Titon2.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Titon2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16R)
        Me.Txt_Titon2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Titon2.StyleName = "Data"
        Me.Txt_Titon2.Value = "**( ผู้ขายฝากได้ดำเนินการไถ่ถอนเรียบร้อยแล้ว )**"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.598R), Telerik.Reporting.Drawing.Unit.Cm(1.806R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.918R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox14.Style.Font.Bold = False
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.StyleName = "Caption"
        Me.TextBox14.Value = "วันที่บริการ :"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox15.Format = "{0}"
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.659R), Telerik.Reporting.Drawing.Unit.Cm(1.806R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.84R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Font.Bold = False
        Me.TextBox15.Style.Font.Name = "Tahoma"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.StyleName = "Caption"
        Me.TextBox15.Value = "= Fields.Day_Service"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Culture = New System.Globalization.CultureInfo("")
        Me.TextBox16.Format = "{0}"
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.66R), Telerik.Reporting.Drawing.Unit.Cm(13.86R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.84R), Telerik.Reporting.Drawing.Unit.Cm(0.46R))
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Font.Bold = False
        Me.TextBox16.Style.Font.Name = "Tahoma"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = "Caption"
        Me.TextBox16.Value = "= Fields.Day_Service"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.625R), Telerik.Reporting.Drawing.Unit.Cm(13.86R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.89R), Telerik.Reporting.Drawing.Unit.Cm(0.46R))
        Me.TextBox17.Style.Font.Bold = False
        Me.TextBox17.Style.Font.Name = "Tahoma"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox17.StyleName = "Caption"
        Me.TextBox17.Value = "วันที่บริการ :"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.66R), Telerik.Reporting.Drawing.Unit.Cm(12.906R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.84R), Telerik.Reporting.Drawing.Unit.Cm(0.494R))
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Name = "Tahoma"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.StyleName = "Caption"
        Me.TextBox18.Value = "= Fields.Bil_ID"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.967R), Telerik.Reporting.Drawing.Unit.Cm(12.912R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.548R), Telerik.Reporting.Drawing.Unit.Cm(0.494R))
        Me.TextBox19.Style.Font.Bold = False
        Me.TextBox19.Style.Font.Name = "Tahoma"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.StyleName = "Caption"
        Me.TextBox19.Value = "เลขที่บิล :"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.66R), Telerik.Reporting.Drawing.Unit.Cm(13.4R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.84R), Telerik.Reporting.Drawing.Unit.Cm(0.46R))
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Font.Bold = False
        Me.TextBox20.Style.Font.Name = "Tahoma"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = "Caption"
        Me.TextBox20.Value = "= Fields.Contract_Number"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.625R), Telerik.Reporting.Drawing.Unit.Cm(13.413R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.89R), Telerik.Reporting.Drawing.Unit.Cm(0.448R))
        Me.TextBox21.Style.Font.Bold = False
        Me.TextBox21.Style.Font.Name = "Tahoma"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox21.StyleName = "Caption"
        Me.TextBox21.Value = "เลขที่สัญญา :"
        '
        'Lbl_Next_END2
        '
        Me.Lbl_Next_END2.CanGrow = True
        Me.Lbl_Next_END2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.072R), Telerik.Reporting.Drawing.Unit.Cm(19.609R))
        Me.Lbl_Next_END2.Name = "Lbl_Next_END2"
        Me.Lbl_Next_END2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.328R), Telerik.Reporting.Drawing.Unit.Cm(0.432R))
        Me.Lbl_Next_END2.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_Next_END2.Style.Font.Bold = True
        Me.Lbl_Next_END2.Style.Font.Name = "AngsanaUPC"
        Me.Lbl_Next_END2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.Lbl_Next_END2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_Next_END2.StyleName = "Data"
        Me.Lbl_Next_END2.Value = "**กรุณาชำระครั้งต่อไปภายในวันที่ **"
        '
        'Txt_Next_END2
        '
        Me.Txt_Next_END2.CanGrow = True
        Me.Txt_Next_END2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.4R), Telerik.Reporting.Drawing.Unit.Cm(19.609R))
        Me.Txt_Next_END2.Name = "Txt_Next_END2"
        Me.Txt_Next_END2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.748R), Telerik.Reporting.Drawing.Unit.Cm(0.432R))
        Me.Txt_Next_END2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Txt_Next_END2.Style.Color = System.Drawing.Color.Red
        Me.Txt_Next_END2.Style.Font.Bold = True
        Me.Txt_Next_END2.Style.Font.Name = "Tahoma"
        Me.Txt_Next_END2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.Txt_Next_END2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Next_END2.StyleName = "Data"
        Me.Txt_Next_END2.Value = ""
        '
        'Txt_Next_END
        '
        Me.Txt_Next_END.CanGrow = True
        Me.Txt_Next_END.Format = "{0}"
        Me.Txt_Next_END.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.4R), Telerik.Reporting.Drawing.Unit.Cm(7.49R))
        Me.Txt_Next_END.Name = "Txt_Next_END"
        Me.Txt_Next_END.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.693R), Telerik.Reporting.Drawing.Unit.Cm(0.504R))
        Me.Txt_Next_END.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Txt_Next_END.Style.Color = System.Drawing.Color.Red
        Me.Txt_Next_END.Style.Font.Bold = True
        Me.Txt_Next_END.Style.Font.Name = "Tahoma"
        Me.Txt_Next_END.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.Txt_Next_END.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Next_END.StyleName = "Data"
        Me.Txt_Next_END.Value = ""
        '
        'Lbl_Next_END
        '
        Me.Lbl_Next_END.CanGrow = True
        Me.Lbl_Next_END.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.071R), Telerik.Reporting.Drawing.Unit.Cm(7.49R))
        Me.Lbl_Next_END.Name = "Lbl_Next_END"
        Me.Lbl_Next_END.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.328R), Telerik.Reporting.Drawing.Unit.Cm(0.504R))
        Me.Lbl_Next_END.Style.Color = System.Drawing.Color.Navy
        Me.Lbl_Next_END.Style.Font.Bold = True
        Me.Lbl_Next_END.Style.Font.Name = "AngsanaUPC"
        Me.Lbl_Next_END.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.Lbl_Next_END.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_Next_END.StyleName = "Data"
        Me.Lbl_Next_END.Value = "**กรุณาชำระครั้งต่อไปภายในวันที่ **"
        '
        'Txt_Book_Name1
        '
        Me.Txt_Book_Name1.CanGrow = True
        Me.Txt_Book_Name1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.195R), Telerik.Reporting.Drawing.Unit.Cm(2.059R))
        Me.Txt_Book_Name1.Name = "Txt_Book_Name1"
        Me.Txt_Book_Name1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.359R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.Txt_Book_Name1.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Book_Name1.Style.Font.Bold = False
        Me.Txt_Book_Name1.Style.Font.Name = "Tahoma"
        Me.Txt_Book_Name1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.Txt_Book_Name1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Book_Name1.StyleName = "Data"
        Me.Txt_Book_Name1.Value = "Book Name"
        '
        'Txt_Book_Name2
        '
        Me.Txt_Book_Name2.CanGrow = True
        Me.Txt_Book_Name2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.19R), Telerik.Reporting.Drawing.Unit.Cm(14.113R))
        Me.Txt_Book_Name2.Name = "Txt_Book_Name2"
        Me.Txt_Book_Name2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.105R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.Txt_Book_Name2.Style.Color = System.Drawing.Color.Navy
        Me.Txt_Book_Name2.Style.Font.Bold = False
        Me.Txt_Book_Name2.Style.Font.Name = "Tahoma"
        Me.Txt_Book_Name2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.Txt_Book_Name2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Book_Name2.StyleName = "Data"
        Me.Txt_Book_Name2.Value = "Book Name"
        '
        'Txt_Sing_Cus2
        '
        Me.Txt_Sing_Cus2.CanGrow = True
        Me.Txt_Sing_Cus2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.118R), Telerik.Reporting.Drawing.Unit.Cm(20.541R))
        Me.Txt_Sing_Cus2.Name = "Txt_Sing_Cus2"
        Me.Txt_Sing_Cus2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.803R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Txt_Sing_Cus2.Style.Font.Bold = True
        Me.Txt_Sing_Cus2.Style.Font.Name = "AngsanaUPC"
        Me.Txt_Sing_Cus2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.Txt_Sing_Cus2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Sing_Cus2.Style.Visible = True
        Me.Txt_Sing_Cus2.StyleName = "Data"
        Me.Txt_Sing_Cus2.Value = "ผู้รับเงิน"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.435R), Telerik.Reporting.Drawing.Unit.Cm(20.541R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox29.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.Font.Name = "AngsanaUPC"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.Visible = True
        Me.TextBox29.StyleName = "Data"
        Me.TextBox29.Value = ""
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.271R), Telerik.Reporting.Drawing.Unit.Cm(20.541R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.079R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Name = "AngsanaUPC"
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox30.Style.Visible = True
        Me.TextBox30.StyleName = "Data"
        Me.TextBox30.Value = "ลงชื่อ"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox34.Format = "{0:N2}"
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.224R), Telerik.Reporting.Drawing.Unit.Cm(21.123R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Name = "AngsanaUPC"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.Visible = True
        Me.TextBox34.StyleName = "Data"
        Me.TextBox34.Value = "= ""( ""+ Fields.EM_Money+"" )"""
        '
        'Txt_Barcode128
        '
        Me.Txt_Barcode128.Encoder = Code128Encoder2
        Me.Txt_Barcode128.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.553R), Telerik.Reporting.Drawing.Unit.Cm(2.306R))
        Me.Txt_Barcode128.Name = "Txt_Barcode128"
        Me.Txt_Barcode128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.945R), Telerik.Reporting.Drawing.Unit.Cm(1.188R))
        Me.Txt_Barcode128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.Txt_Barcode128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Barcode128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Txt_Barcode128.Value = "= Fields.Bil_ID"
        '
        'Barcode1
        '
        Me.Barcode1.Encoder = Code128Encoder1
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.295R), Telerik.Reporting.Drawing.Unit.Cm(14.321R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.205R), Telerik.Reporting.Drawing.Unit.Cm(1.225R))
        Me.Barcode1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6R)
        Me.Barcode1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Barcode1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Barcode1.Value = "= Fields.Bil_ID"
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = True
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.447R), Telerik.Reporting.Drawing.Unit.Cm(8.394R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.803R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Name = "AngsanaUPC"
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox22.Style.Visible = True
        Me.TextBox22.StyleName = "Data"
        Me.TextBox22.Value = "ลูกค้า"
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = True
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.764R), Telerik.Reporting.Drawing.Unit.Cm(8.394R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Name = "AngsanaUPC"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.Visible = True
        Me.TextBox23.StyleName = "Data"
        Me.TextBox23.Value = ""
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(8.394R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.079R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Name = "AngsanaUPC"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox24.Style.Visible = True
        Me.TextBox24.StyleName = "Data"
        Me.TextBox24.Value = "ลงชื่อ"
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = True
        Me.TextBox26.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox26.Format = "{0:N2}"
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.553R), Telerik.Reporting.Drawing.Unit.Cm(8.976R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Name = "AngsanaUPC"
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.Visible = True
        Me.TextBox26.StyleName = "Data"
        Me.TextBox26.Value = "= ""( ""+ Fields.Cus_Name_Last+"" )"""
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = True
        Me.TextBox27.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox27.Format = "{0:N2}"
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.713R), Telerik.Reporting.Drawing.Unit.Cm(21.123R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox27.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox27.Style.Color = System.Drawing.Color.Navy
        Me.TextBox27.Style.Font.Name = "AngsanaUPC"
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.Visible = True
        Me.TextBox27.StyleName = "Data"
        Me.TextBox27.Value = "= ""( ""+ Fields.Cus_Name_Last+"" )"""
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = True
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.761R), Telerik.Reporting.Drawing.Unit.Cm(20.541R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.079R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox28.Style.Font.Bold = True
        Me.TextBox28.Style.Font.Name = "AngsanaUPC"
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox28.Style.Visible = True
        Me.TextBox28.StyleName = "Data"
        Me.TextBox28.Value = "ลงชื่อ"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.925R), Telerik.Reporting.Drawing.Unit.Cm(20.541R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox35.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox35.Style.Font.Bold = True
        Me.TextBox35.Style.Font.Name = "AngsanaUPC"
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.Visible = True
        Me.TextBox35.StyleName = "Data"
        Me.TextBox35.Value = ""
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = True
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.608R), Telerik.Reporting.Drawing.Unit.Cm(20.541R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.803R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox36.Style.Font.Bold = True
        Me.TextBox36.Style.Font.Name = "AngsanaUPC"
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox36.Style.Visible = True
        Me.TextBox36.StyleName = "Data"
        Me.TextBox36.Value = "ลูกค้า"
        '
        'TextBox45
        '
        Me.TextBox45.CanGrow = True
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.196R), Telerik.Reporting.Drawing.Unit.Cm(11.8R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.705R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox45.Style.Color = System.Drawing.Color.Gray
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox45.StyleName = "Caption"
        Me.TextBox45.Value = "พิมพ์"
        '
        'TextBox42
        '
        Me.TextBox42.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox42.Format = "{0:s}"
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.984R), Telerik.Reporting.Drawing.Unit.Cm(11.8R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.952R), Telerik.Reporting.Drawing.Unit.Cm(0.299R))
        Me.TextBox42.Style.Color = System.Drawing.Color.Gray
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox42.StyleName = "PageInfo"
        Me.TextBox42.Value = "=NOW()"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4R), Telerik.Reporting.Drawing.Unit.Cm(10.7R))
        Me.PictureBox3.MimeType = "image/png"
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.9R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.PictureBox3.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PictureBox3.Value = CType(resources.GetObject("PictureBox3.Value"), Object)
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.106R)
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.Visible = False
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.106R)
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = False
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=dbhost.example\SQLEXPRESS;Initial Catalog=Database_Jumnum;Integrated " &
    "Security=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'Report2_Mini
        '
        Me.DataSource = Me.SqlDataSource1
        group1.GroupFooter = Me.labelsGroupFooterSection
        group1.GroupHeader = Me.labelsGroupHeaderSection
        group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Report2_Mini"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(15R), Telerik.Reporting.Drawing.Unit.Mm(15R), Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(5R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        styleRule1.Style.Color = System.Drawing.Color.Black
        styleRule1.Style.Font.Bold = True
        styleRule1.Style.Font.Italic = False
        styleRule1.Style.Font.Name = "Tahoma"
        styleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18R)
        styleRule1.Style.Font.Strikeout = False
        styleRule1.Style.Font.Underline = False
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        styleRule2.Style.Color = System.Drawing.Color.Black
        styleRule2.Style.Font.Name = "Tahoma"
        styleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        styleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        styleRule3.Style.Font.Name = "Tahoma"
        styleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        styleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        styleRule4.Style.Font.Name = "Tahoma"
        styleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        styleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1, styleRule2, styleRule3, styleRule4})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
