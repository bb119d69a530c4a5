''' <summary>
''' Telerik report bound to SqlDataSource1. Groups nest outer to inner: labelsGroup spans all rows
''' and its header repeats on every page, while bil_IDGroup adds a header and footer for each
''' Bil_ID.
''' </summary>
Public Class Report_Print_Preview_Bil_Cut
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' InitializeComponent builds every section, group and binding, and the report has no data
    ''' source until it runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Required by the Telerik Reporting Designer
    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_Print_Preview_Bil_Cut))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.bil_IDGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Txt_T_Price2 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.Txt_Price2 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.bil_IDGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.bil_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.bil_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.p_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.Txt_To_Day = New Telerik.Reporting.TextBox()
        Me.Lbl_To_Day = New Telerik.Reporting.TextBox()
        Me.Txt_From_Day = New Telerik.Reporting.TextBox()
        Me.Lbl_From_Day = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.currentTimeTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.reportNameTextBox = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.Txt_T_Price3 = New Telerik.Reporting.TextBox()
        Me.Txt_Price3 = New Telerik.Reporting.TextBox()
        Me.Lbl_T1 = New Telerik.Reporting.TextBox()
        Me.Txt_T1 = New Telerik.Reporting.TextBox()
        Me.Txt4 = New Telerik.Reporting.TextBox()
        Me.Lbl4 = New Telerik.Reporting.TextBox()
        Me.Txt3 = New Telerik.Reporting.TextBox()
        Me.Lbl3 = New Telerik.Reporting.TextBox()
        Me.Txt2 = New Telerik.Reporting.TextBox()
        Me.Lbl2 = New Telerik.Reporting.TextBox()
        Me.Lbl1 = New Telerik.Reporting.TextBox()
        Me.txt1 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.Txt_T_Price = New Telerik.Reporting.TextBox()
        Me.Txt_Price = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.p_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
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
        '
        'bil_IDGroupFooterSection
        '
        Me.bil_IDGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.756R)
        Me.bil_IDGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_T_Price2, Me.TextBox22, Me.Txt_Price2, Me.TextBox23})
        Me.bil_IDGroupFooterSection.Name = "bil_IDGroupFooterSection"
        Me.bil_IDGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.bil_IDGroupFooterSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Txt_T_Price2
        '
        Me.Txt_T_Price2.CanGrow = True
        Me.Txt_T_Price2.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_T_Price2.Format = "{0:N2}"
        Me.Txt_T_Price2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(0.056R))
        Me.Txt_T_Price2.Name = "Txt_T_Price2"
        Me.Txt_T_Price2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.352R), Telerik.Reporting.Drawing.Unit.Cm(0.571R))
        Me.Txt_T_Price2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_T_Price2.Style.Color = System.Drawing.Color.Black
        Me.Txt_T_Price2.Style.Font.Bold = True
        Me.Txt_T_Price2.Style.Font.Name = "Tahoma"
        Me.Txt_T_Price2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_T_Price2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_T_Price2.StyleName = "Data"
        Me.Txt_T_Price2.Value = "= SUM(Fields.P_T_PriceS)"
        '
        'TextBox22
        '
        Me.TextBox22.CanGrow = True
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.371R), Telerik.Reporting.Drawing.Unit.Cm(0.056R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.389R), Telerik.Reporting.Drawing.Unit.Cm(0.571R))
        Me.TextBox22.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox22.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.Color = System.Drawing.Color.Black
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Name = "Tahoma"
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox22.StyleName = "Caption"
        Me.TextBox22.Value = "ยอดรวม"
        '
        'Txt_Price2
        '
        Me.Txt_Price2.CanGrow = True
        Me.Txt_Price2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.777R), Telerik.Reporting.Drawing.Unit.Cm(0.056R))
        Me.Txt_Price2.Name = "Txt_Price2"
        Me.Txt_Price2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.722R), Telerik.Reporting.Drawing.Unit.Cm(0.571R))
        Me.Txt_Price2.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Txt_Price2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Price2.Style.Color = System.Drawing.Color.Black
        Me.Txt_Price2.Style.Font.Bold = True
        Me.Txt_Price2.Style.Font.Name = "Tahoma"
        Me.Txt_Price2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Price2.StyleName = "Caption"
        Me.Txt_Price2.Value = ""
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = True
        Me.TextBox23.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox23.Format = "{0:N2}"
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.76R), Telerik.Reporting.Drawing.Unit.Cm(0.056R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.017R), Telerik.Reporting.Drawing.Unit.Cm(0.571R))
        Me.TextBox23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.Color = System.Drawing.Color.Black
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Name = "Tahoma"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.StyleName = "Data"
        Me.TextBox23.Value = "= SUM(Fields.P_Qtyout)"
        '
        'bil_IDGroupHeaderSection
        '
        Me.bil_IDGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.288R)
        Me.bil_IDGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox41, Me.TextBox40, Me.TextBox39, Me.TextBox38, Me.TextBox19, Me.TextBox18, Me.bil_IDCaptionTextBox, Me.bil_IDDataTextBox, Me.TextBox9, Me.TextBox4, Me.TextBox3, Me.TextBox2, Me.TextBox1, Me.p_IDCaptionTextBox, Me.TextBox13, Me.TextBox7})
        Me.bil_IDGroupHeaderSection.Name = "bil_IDGroupHeaderSection"
        Me.bil_IDGroupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.bil_IDGroupHeaderSection.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBox41
        '
        Me.TextBox41.CanGrow = True
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.016R), Telerik.Reporting.Drawing.Unit.Cm(1.088R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox41.Style.Color = System.Drawing.Color.Black
        Me.TextBox41.Style.Font.Name = "Tahoma"
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox41.StyleName = "Data"
        Me.TextBox41.Value = "= ""เบอร์โทร ""+Fields.DL_Phone+"" ""+ Fields.DL_Email"
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = True
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.016R), Telerik.Reporting.Drawing.Unit.Cm(0.686R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox40.Style.Color = System.Drawing.Color.Black
        Me.TextBox40.Style.Font.Name = "Tahoma"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox40.StyleName = "Data"
        Me.TextBox40.Value = "= Fields.DL_ad1+"" ""+ Fields.DL_ad2+"" ""+ Fields.DL_ad3+"" ""+ Fields.DL_ad4+"" ""+ " &
    "Fields.DL_ad5+"" ""+ Fields.DL_ad6+"" ""+ Fields.DL_ad7+"" ""+ Fields.DL_Post_ID"
        '
        'TextBox39
        '
        Me.TextBox39.CanGrow = True
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.016R), Telerik.Reporting.Drawing.Unit.Cm(0.093R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(0.592R))
        Me.TextBox39.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox39.Style.Color = System.Drawing.Color.Black
        Me.TextBox39.Style.Font.Bold = True
        Me.TextBox39.Style.Font.Name = "Tahoma"
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox39.StyleName = "Caption"
        Me.TextBox39.Value = "= Fields.DL_Name"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.021R), Telerik.Reporting.Drawing.Unit.Cm(0.093R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox38.Style.Color = System.Drawing.Color.Black
        Me.TextBox38.Style.Font.Bold = True
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.StyleName = "Data"
        Me.TextBox38.Value = "=RowNumber()"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Format = "{0:D}"
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.3R), Telerik.Reporting.Drawing.Unit.Cm(0.686R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.57R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox19.Style.Color = System.Drawing.Color.Black
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.Font.Name = "Tahoma"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox19.StyleName = "Data"
        Me.TextBox19.Value = "= Fields.Bil_DateTH"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.797R), Telerik.Reporting.Drawing.Unit.Cm(0.686R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Name = "Tahoma"
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox18.StyleName = "Caption"
        Me.TextBox18.Value = "วันที่ : "
        '
        'bil_IDCaptionTextBox
        '
        Me.bil_IDCaptionTextBox.CanGrow = True
        Me.bil_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.797R), Telerik.Reporting.Drawing.Unit.Cm(0.093R))
        Me.bil_IDCaptionTextBox.Name = "bil_IDCaptionTextBox"
        Me.bil_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4R), Telerik.Reporting.Drawing.Unit.Cm(0.592R))
        Me.bil_IDCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.bil_IDCaptionTextBox.Style.Color = System.Drawing.Color.Black
        Me.bil_IDCaptionTextBox.Style.Font.Bold = True
        Me.bil_IDCaptionTextBox.Style.Font.Name = "Tahoma"
        Me.bil_IDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.bil_IDCaptionTextBox.StyleName = "Caption"
        Me.bil_IDCaptionTextBox.Value = "เลขที่เอกสาร :"
        '
        'bil_IDDataTextBox
        '
        Me.bil_IDDataTextBox.CanGrow = True
        Me.bil_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.3R), Telerik.Reporting.Drawing.Unit.Cm(0.093R))
        Me.bil_IDDataTextBox.Name = "bil_IDDataTextBox"
        Me.bil_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.57R), Telerik.Reporting.Drawing.Unit.Cm(0.592R))
        Me.bil_IDDataTextBox.Style.Color = System.Drawing.Color.Black
        Me.bil_IDDataTextBox.Style.Font.Bold = True
        Me.bil_IDDataTextBox.Style.Font.Name = "Tahoma"
        Me.bil_IDDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.bil_IDDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.bil_IDDataTextBox.StyleName = "Data"
        Me.bil_IDDataTextBox.Value = "=Fields.Bil_ID"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(1.688R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TextBox9.Style.Color = System.Drawing.Color.Black
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Name = "Tahoma"
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.StyleName = "Caption"
        Me.TextBox9.Value = "ลำดับ"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.503R), Telerik.Reporting.Drawing.Unit.Cm(1.688R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.365R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TextBox4.Style.Color = System.Drawing.Color.Black
        Me.TextBox4.Style.Font.Bold = True
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.StyleName = "Caption"
        Me.TextBox4.Value = "รวมราคา"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.422R), Telerik.Reporting.Drawing.Unit.Cm(1.688R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.08R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TextBox3.Style.Color = System.Drawing.Color.Black
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "ราคา/หน่วย"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.777R), Telerik.Reporting.Drawing.Unit.Cm(1.688R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.014R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TextBox2.Style.Color = System.Drawing.Color.Black
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.StyleName = "Caption"
        Me.TextBox2.Value = "จำนวน"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(1.688R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.679R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TextBox1.Style.Color = System.Drawing.Color.Black
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "ชื่อสินค้า"
        '
        'p_IDCaptionTextBox
        '
        Me.p_IDCaptionTextBox.CanGrow = True
        Me.p_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(1.688R))
        Me.p_IDCaptionTextBox.Name = "p_IDCaptionTextBox"
        Me.p_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.p_IDCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.p_IDCaptionTextBox.Style.Color = System.Drawing.Color.Black
        Me.p_IDCaptionTextBox.Style.Font.Bold = True
        Me.p_IDCaptionTextBox.Style.Font.Name = "Tahoma"
        Me.p_IDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.p_IDCaptionTextBox.StyleName = "Caption"
        Me.p_IDCaptionTextBox.Value = "รหัสสินค้า"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.979R), Telerik.Reporting.Drawing.Unit.Cm(1.688R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.798R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TextBox13.Style.Color = System.Drawing.Color.Black
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.Font.Name = "Tahoma"
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.StyleName = "Caption"
        Me.TextBox13.Value = "ที่จัดเก็บ"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.791R), Telerik.Reporting.Drawing.Unit.Cm(1.688R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.631R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.StyleName = "Caption"
        Me.TextBox7.Value = "หน่วย"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=db-host.example\SQLEXPRESS;Initial Catalog=Database_Stock;Integrated" &
    " Security=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(3.42R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_To_Day, Me.Lbl_To_Day, Me.Txt_From_Day, Me.Lbl_From_Day, Me.TextBox36, Me.currentTimeTextBox, Me.TextBox37, Me.TextBox34, Me.TextBox17, Me.pageInfoTextBox, Me.TextBox33, Me.TextBox32, Me.TextBox16, Me.PictureBox1, Me.reportNameTextBox})
        Me.pageHeader.Name = "pageHeader"
        '
        'Txt_To_Day
        '
        Me.Txt_To_Day.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_To_Day.Format = "{0:s}"
        Me.Txt_To_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.479R), Telerik.Reporting.Drawing.Unit.Cm(0.605R))
        Me.Txt_To_Day.Name = "Txt_To_Day"
        Me.Txt_To_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.214R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_To_Day.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_To_Day.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_To_Day.StyleName = "PageInfo"
        Me.Txt_To_Day.Value = ""
        '
        'Lbl_To_Day
        '
        Me.Lbl_To_Day.CanGrow = True
        Me.Lbl_To_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.396R), Telerik.Reporting.Drawing.Unit.Cm(0.613R))
        Me.Lbl_To_Day.Name = "Lbl_To_Day"
        Me.Lbl_To_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.083R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_To_Day.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Lbl_To_Day.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Lbl_To_Day.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl_To_Day.StyleName = "Caption"
        Me.Lbl_To_Day.Value = "ถึงวันที่"
        '
        'Txt_From_Day
        '
        Me.Txt_From_Day.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_From_Day.Format = "{0:s}"
        Me.Txt_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.196R), Telerik.Reporting.Drawing.Unit.Cm(0.605R))
        Me.Txt_From_Day.Name = "Txt_From_Day"
        Me.Txt_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_From_Day.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.Txt_From_Day.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_From_Day.StyleName = "PageInfo"
        Me.Txt_From_Day.Value = ""
        '
        'Lbl_From_Day
        '
        Me.Lbl_From_Day.CanGrow = True
        Me.Lbl_From_Day.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.113R), Telerik.Reporting.Drawing.Unit.Cm(0.613R))
        Me.Lbl_From_Day.Name = "Lbl_From_Day"
        Me.Lbl_From_Day.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.083R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_From_Day.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Lbl_From_Day.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Lbl_From_Day.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_From_Day.StyleName = "Caption"
        Me.Lbl_From_Day.Value = "วันที่"
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = True
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.6R), Telerik.Reporting.Drawing.Unit.Cm(0.613R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.855R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox36.StyleName = "Caption"
        Me.TextBox36.Value = "พิมพ์"
        '
        'currentTimeTextBox
        '
        Me.currentTimeTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.currentTimeTextBox.Format = "{0:s}"
        Me.currentTimeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.538R), Telerik.Reporting.Drawing.Unit.Cm(0.613R))
        Me.currentTimeTextBox.Name = "currentTimeTextBox"
        Me.currentTimeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.currentTimeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.currentTimeTextBox.StyleName = "PageInfo"
        Me.currentTimeTextBox.Value = "=NOW()"
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.455R), Telerik.Reporting.Drawing.Unit.Cm(0.211R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.825R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.StyleName = "Caption"
        Me.TextBox37.Value = "หน้า"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.972R), Telerik.Reporting.Drawing.Unit.Cm(0.211R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.149R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "/"
        '
        'TextBox17
        '
        Me.TextBox17.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.184R), Telerik.Reporting.Drawing.Unit.Cm(0.211R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.StyleName = "PageInfo"
        Me.TextBox17.Value = "= PageCount"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.358R), Telerik.Reporting.Drawing.Unit.Cm(0.211R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = True
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(2.2R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox33.Style.Color = System.Drawing.Color.Black
        Me.TextBox33.Style.Font.Name = "Tahoma"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox33.StyleName = "Data"
        Me.TextBox33.Value = "= ""เบอร์โทร "" +Fields.Shop_Phone+""  ""+ Fields.Shop_Email"
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(1.798R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox32.Style.Color = System.Drawing.Color.Black
        Me.TextBox32.Style.Font.Name = "Tahoma"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox32.StyleName = "Data"
        Me.TextBox32.Value = "= Fields.Shop_Address+"" ""+ Fields.Shop_Address2"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(1.396R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.2R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox16.Style.Color = System.Drawing.Color.Black
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Style.Font.Name = "Tahoma"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.StyleName = "Data"
        Me.TextBox16.Value = "= Fields.Shop_Name"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.PictureBox1.MimeType = ""
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.75R), Telerik.Reporting.Drawing.Unit.Cm(2.32R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PictureBox1.Value = "= Fields.Pic"
        '
        'reportNameTextBox
        '
        Me.reportNameTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.6R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.reportNameTextBox.Name = "reportNameTextBox"
        Me.reportNameTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.144R), Telerik.Reporting.Drawing.Unit.Cm(0.8R))
        Me.reportNameTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.reportNameTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.reportNameTextBox.Style.Color = System.Drawing.Color.Black
        Me.reportNameTextBox.Style.Font.Bold = True
        Me.reportNameTextBox.Style.Font.Name = "Tahoma"
        Me.reportNameTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.reportNameTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.reportNameTextBox.StyleName = "PageInfo"
        Me.reportNameTextBox.Value = "ใบตัดเบิกสินค้า"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.106R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.106R)
        Me.reportHeader.Name = "reportHeader"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(3.463R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_T_Price3, Me.Txt_Price3, Me.Lbl_T1, Me.Txt_T1, Me.Txt4, Me.Lbl4, Me.Txt3, Me.Lbl3, Me.Txt2, Me.Lbl2, Me.Lbl1, Me.txt1})
        Me.reportFooter.Name = "reportFooter"
        '
        'Txt_T_Price3
        '
        Me.Txt_T_Price3.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.Txt_T_Price3.CanGrow = True
        Me.Txt_T_Price3.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_T_Price3.Format = "{0:N2}"
        Me.Txt_T_Price3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(0.094R))
        Me.Txt_T_Price3.Name = "Txt_T_Price3"
        Me.Txt_T_Price3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.352R), Telerik.Reporting.Drawing.Unit.Cm(0.571R))
        Me.Txt_T_Price3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_T_Price3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.Txt_T_Price3.Style.Color = System.Drawing.Color.Black
        Me.Txt_T_Price3.Style.Font.Bold = True
        Me.Txt_T_Price3.Style.Font.Name = "Tahoma"
        Me.Txt_T_Price3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_T_Price3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_T_Price3.StyleName = "Data"
        Me.Txt_T_Price3.Value = "= SUM(Fields.P_T_PriceS)"
        '
        'Txt_Price3
        '
        Me.Txt_Price3.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.Txt_Price3.CanGrow = True
        Me.Txt_Price3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.794R), Telerik.Reporting.Drawing.Unit.Cm(0.094R))
        Me.Txt_Price3.Name = "Txt_Price3"
        Me.Txt_Price3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.706R), Telerik.Reporting.Drawing.Unit.Cm(0.571R))
        Me.Txt_Price3.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Txt_Price3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Price3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.Txt_Price3.Style.Color = System.Drawing.Color.Black
        Me.Txt_Price3.Style.Font.Bold = True
        Me.Txt_Price3.Style.Font.Name = "Tahoma"
        Me.Txt_Price3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price3.StyleName = "Caption"
        Me.Txt_Price3.Value = ""
        '
        'Lbl_T1
        '
        Me.Lbl_T1.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.Lbl_T1.CanGrow = True
        Me.Lbl_T1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1R), Telerik.Reporting.Drawing.Unit.Cm(0.094R))
        Me.Lbl_T1.Name = "Lbl_T1"
        Me.Lbl_T1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.677R), Telerik.Reporting.Drawing.Unit.Cm(0.571R))
        Me.Lbl_T1.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Lbl_T1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Lbl_T1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.Lbl_T1.Style.Color = System.Drawing.Color.Black
        Me.Lbl_T1.Style.Font.Bold = True
        Me.Lbl_T1.Style.Font.Name = "Tahoma"
        Me.Lbl_T1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_T1.StyleName = "Caption"
        Me.Lbl_T1.Value = "ยอดรวม"
        '
        'Txt_T1
        '
        Me.Txt_T1.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.Txt_T1.CanGrow = True
        Me.Txt_T1.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_T1.Format = "{0:N2}"
        Me.Txt_T1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.777R), Telerik.Reporting.Drawing.Unit.Cm(0.094R))
        Me.Txt_T1.Name = "Txt_T1"
        Me.Txt_T1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.017R), Telerik.Reporting.Drawing.Unit.Cm(0.571R))
        Me.Txt_T1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_T1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.Txt_T1.Style.Color = System.Drawing.Color.Black
        Me.Txt_T1.Style.Font.Bold = True
        Me.Txt_T1.Style.Font.Name = "Tahoma"
        Me.Txt_T1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_T1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_T1.StyleName = "Data"
        Me.Txt_T1.Value = "= SUM(Fields.P_Qtyout)"
        '
        'Txt4
        '
        Me.Txt4.CanGrow = True
        Me.Txt4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.68R), Telerik.Reporting.Drawing.Unit.Cm(1.594R))
        Me.Txt4.Name = "Txt4"
        Me.Txt4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.Txt4.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Txt4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt4.Style.Color = System.Drawing.Color.Black
        Me.Txt4.Style.Font.Bold = True
        Me.Txt4.Style.Font.Name = "Tahoma"
        Me.Txt4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt4.StyleName = "Caption"
        Me.Txt4.Value = ""
        '
        'Lbl4
        '
        Me.Lbl4.CanGrow = True
        Me.Lbl4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.68R), Telerik.Reporting.Drawing.Unit.Cm(2.081R))
        Me.Lbl4.Name = "Lbl4"
        Me.Lbl4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(0.634R))
        Me.Lbl4.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Lbl4.Style.Color = System.Drawing.Color.Black
        Me.Lbl4.Style.Font.Bold = True
        Me.Lbl4.Style.Font.Name = "Tahoma"
        Me.Lbl4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Lbl4.StyleName = "Caption"
        Me.Lbl4.Value = "วันที่"
        '
        'Txt3
        '
        Me.Txt3.CanGrow = True
        Me.Txt3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.277R), Telerik.Reporting.Drawing.Unit.Cm(1.594R))
        Me.Txt3.Name = "Txt3"
        Me.Txt3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.1R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.Txt3.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Txt3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt3.Style.Color = System.Drawing.Color.Black
        Me.Txt3.Style.Font.Bold = True
        Me.Txt3.Style.Font.Name = "Tahoma"
        Me.Txt3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt3.StyleName = "Caption"
        Me.Txt3.Value = "= Fields.Bil_EM_Name"
        '
        'Lbl3
        '
        Me.Lbl3.CanGrow = True
        Me.Lbl3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.277R), Telerik.Reporting.Drawing.Unit.Cm(2.081R))
        Me.Lbl3.Name = "Lbl3"
        Me.Lbl3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.1R), Telerik.Reporting.Drawing.Unit.Cm(0.634R))
        Me.Lbl3.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Lbl3.Style.Color = System.Drawing.Color.Black
        Me.Lbl3.Style.Font.Bold = True
        Me.Lbl3.Style.Font.Name = "Tahoma"
        Me.Lbl3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Lbl3.StyleName = "Caption"
        Me.Lbl3.Value = "ผู้ออกเอกสาร"
        '
        'Txt2
        '
        Me.Txt2.CanGrow = True
        Me.Txt2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.507R), Telerik.Reporting.Drawing.Unit.Cm(1.594R))
        Me.Txt2.Name = "Txt2"
        Me.Txt2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.Txt2.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Txt2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt2.Style.Color = System.Drawing.Color.Black
        Me.Txt2.Style.Font.Bold = True
        Me.Txt2.Style.Font.Name = "Tahoma"
        Me.Txt2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt2.StyleName = "Caption"
        Me.Txt2.Value = ""
        '
        'Lbl2
        '
        Me.Lbl2.CanGrow = True
        Me.Lbl2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.507R), Telerik.Reporting.Drawing.Unit.Cm(2.081R))
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.634R))
        Me.Lbl2.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Lbl2.Style.Color = System.Drawing.Color.Black
        Me.Lbl2.Style.Font.Bold = True
        Me.Lbl2.Style.Font.Name = "Tahoma"
        Me.Lbl2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Lbl2.StyleName = "Caption"
        Me.Lbl2.Value = "วันที่"
        '
        'Lbl1
        '
        Me.Lbl1.CanGrow = True
        Me.Lbl1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.702R), Telerik.Reporting.Drawing.Unit.Cm(2.081R))
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.634R))
        Me.Lbl1.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.Lbl1.Style.Color = System.Drawing.Color.Black
        Me.Lbl1.Style.Font.Bold = True
        Me.Lbl1.Style.Font.Name = "Tahoma"
        Me.Lbl1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Lbl1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.Lbl1.StyleName = "Caption"
        Me.Lbl1.Value = "ผู้รับสินค้า"
        '
        'txt1
        '
        Me.txt1.CanGrow = True
        Me.txt1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.702R), Telerik.Reporting.Drawing.Unit.Cm(1.594R))
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.txt1.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txt1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt1.Style.Color = System.Drawing.Color.Black
        Me.txt1.Style.Font.Bold = True
        Me.txt1.Style.Font.Name = "Tahoma"
        Me.txt1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt1.StyleName = "Caption"
        Me.txt1.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.544R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.Txt_T_Price, Me.Txt_Price, Me.TextBox6, Me.TextBox5, Me.p_IDDataTextBox, Me.TextBox14, Me.TextBox8})
        Me.detail.Name = "detail"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.098R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0.544R))
        Me.TextBox35.Style.Color = System.Drawing.Color.Black
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.StyleName = "Data"
        Me.TextBox35.Value = "=RowNumber()"
        '
        'Txt_T_Price
        '
        Me.Txt_T_Price.CanGrow = True
        Me.Txt_T_Price.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_T_Price.Format = "{0:N2}"
        Me.Txt_T_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.503R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Txt_T_Price.Name = "Txt_T_Price"
        Me.Txt_T_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.365R), Telerik.Reporting.Drawing.Unit.Cm(0.529R))
        Me.Txt_T_Price.Style.Color = System.Drawing.Color.Black
        Me.Txt_T_Price.Style.Font.Name = "Tahoma"
        Me.Txt_T_Price.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_T_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_T_Price.StyleName = "Data"
        Me.Txt_T_Price.Value = "= Fields.P_T_PriceS"
        '
        'Txt_Price
        '
        Me.Txt_Price.CanGrow = True
        Me.Txt_Price.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price.Format = "{0:N2}"
        Me.Txt_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.422R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Txt_Price.Name = "Txt_Price"
        Me.Txt_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.08R), Telerik.Reporting.Drawing.Unit.Cm(0.529R))
        Me.Txt_Price.Style.Color = System.Drawing.Color.Black
        Me.Txt_Price.Style.Font.Name = "Tahoma"
        Me.Txt_Price.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Txt_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price.StyleName = "Data"
        Me.Txt_Price.Value = "= Fields.P_PriceS"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox6.Format = "{0:N2}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.788R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.003R), Telerik.Reporting.Drawing.Unit.Cm(0.529R))
        Me.TextBox6.Style.Color = System.Drawing.Color.Black
        Me.TextBox6.Style.Font.Name = "Tahoma"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "= Fields.P_Qtyout"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.3R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.69R), Telerik.Reporting.Drawing.Unit.Cm(0.529R))
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "= Fields.P_Name"
        '
        'p_IDDataTextBox
        '
        Me.p_IDDataTextBox.CanGrow = True
        Me.p_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.p_IDDataTextBox.Name = "p_IDDataTextBox"
        Me.p_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3R), Telerik.Reporting.Drawing.Unit.Cm(0.529R))
        Me.p_IDDataTextBox.Style.Color = System.Drawing.Color.Black
        Me.p_IDDataTextBox.Style.Font.Name = "Tahoma"
        Me.p_IDDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.p_IDDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.p_IDDataTextBox.StyleName = "Data"
        Me.p_IDDataTextBox.Value = "=Fields.P_ID"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.99R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.798R), Telerik.Reporting.Drawing.Unit.Cm(0.544R))
        Me.TextBox14.Style.Color = System.Drawing.Color.Black
        Me.TextBox14.Style.Font.Name = "Tahoma"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.StyleName = "Data"
        Me.TextBox14.Value = "= Fields.P_Location+"" - ""+ Fields.P_Storage"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox8.Format = "{0:N2}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.791R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.617R), Telerik.Reporting.Drawing.Unit.Cm(0.529R))
        Me.TextBox8.Style.Color = System.Drawing.Color.Black
        Me.TextBox8.Style.Font.Name = "Tahoma"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.StyleName = "Data"
        Me.TextBox8.Value = "= Fields.P_Unit"
        '
        'Report_Print_Preview_Bil_Cut
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Group2.GroupFooter = Me.bil_IDGroupFooterSection
        Group2.GroupHeader = Me.bil_IDGroupHeaderSection
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Bil_ID"))
        Group2.Name = "bil_IDGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.bil_IDGroupHeaderSection, Me.bil_IDGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Report_Print_Preview_Bil_Cut"
        Me.PageSettings.ContinuousPaper = False
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        StyleRule1.Style.Color = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(77, Byte), Integer))
        StyleRule1.Style.Font.Name = "Calibri"
        StyleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        StyleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        StyleRule2.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(227, Byte), Integer))
        StyleRule2.Style.Color = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(77, Byte), Integer))
        StyleRule2.Style.Font.Name = "Calibri"
        StyleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        StyleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        StyleRule3.Style.Color = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(77, Byte), Integer))
        StyleRule3.Style.Font.Name = "Calibri"
        StyleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        StyleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        StyleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        StyleRule4.Style.Color = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(34, Byte), Integer), CType(CType(77, Byte), Integer))
        StyleRule4.Style.Font.Name = "Calibri"
        StyleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        StyleRule4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1, StyleRule2, StyleRule3, StyleRule4})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The select text is read from this class's resource file, and the connection uses the Windows
    ''' account running the report.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' Group1 has no Groupings, so this header opens once for all rows, and with no items it only
    ''' adds a 0.106 cm strip at the top of each page.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Style.Visible is False, so this footer takes no space after the last Bil_ID group.
    ''' </summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Column captions here sit at the same X offsets and widths as the detail boxes below them,
    ''' for example TextBox3 at 14.422 cm and 2.08 cm wide over Txt_Price, so moving a detail column
    ''' means moving its caption too.
    ''' </summary>
    Friend WithEvents bil_IDGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' SUM in this footer covers only the rows of one Bil_ID group, so it totals that document
    ''' alone.
    ''' </summary>
    Friend WithEvents bil_IDGroupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Page numbers print as pageInfoTextBox, TextBox34 and TextBox17 side by side, with PageNumber
    ''' then PageCount, so page 2 of 5 reads "2/5".
    ''' </summary>
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' The same SUM expressions here cover every row, so they give the overall totals across all
    ''' documents.
    ''' </summary>
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    ''' <summary>
    ''' With Format s and culture en, a date is written in the sortable pattern yyyy-MM-ddTHH:mm:ss,
    ''' the same pattern currentTimeTextBox uses for NOW().
    ''' </summary>
    Friend WithEvents Txt_To_Day As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_To_Day As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The value is empty, so this prints blank unless it is assigned before rendering.
    ''' </summary>
    Friend WithEvents Txt_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_From_Day As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents currentTimeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    Friend WithEvents reportNameTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents bil_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents bil_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents p_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each row prints P_T_PriceS as the query returns it, and the footer SUMs add this same field,
    ''' so rows of 100 and 250.5 give a total of 350.50.
    ''' </summary>
    Friend WithEvents Txt_T_Price As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price As Telerik.Reporting.TextBox
    ''' <summary>
    ''' P_Qtyout is also formatted N2, so a quantity of 3 prints as 3.00 here and in its footer
    ''' totals.
    ''' </summary>
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents p_IDDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The value is empty and the box has a solid bottom border. It runs from 12.777 to 16.499 cm
    ''' and fills the gap between TextBox23 (10.76 + 2.017) and Txt_T_Price2 (16.5), so the
    ''' underline of the total row has no break.
    ''' </summary>
    Friend WithEvents Txt_Price2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' N2 with culture en prints two decimals with comma grouping, so 1234.5 becomes 1,234.50.
    ''' </summary>
    Friend WithEvents Txt_T_Price2 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The four report footer total boxes are anchored Top and Right, so they keep their distance
    ''' from the section's right edge if its width changes.
    ''' </summary>
    Friend WithEvents Txt_T_Price3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price3 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_T1 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_T1 As Telerik.Reporting.TextBox
    Friend WithEvents Txt4 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl4 As Telerik.Reporting.TextBox
    Friend WithEvents Txt3 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl3 As Telerik.Reporting.TextBox
    Friend WithEvents Txt2 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl2 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl1 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Empty values with a dotted bottom border leave blank lines for handwritten signatures and
    ''' dates. Only Txt3 is filled, with Bil_EM_Name.
    ''' </summary>
    Friend WithEvents txt1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The location text joins P_Location and P_Storage with " - ", so A1 and B2 print as "A1 -
    ''' B2".
    ''' </summary>
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Stretch scales Fields.Pic to exactly 2.75 by 2.32 cm, so an image with a different aspect
    ''' ratio is distorted.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
End Class
