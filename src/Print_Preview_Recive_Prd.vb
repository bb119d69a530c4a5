''' <summary>
''' Receipt report built on Telerik Reporting. Rows are grouped by Rcv_ID, so each receipt gets its
''' own column-caption header and its own footer with totals and signature lines.
''' </summary>
Public Class Print_Preview_Recive_Prd
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The select query is read from the resource key "SqlDataSource1.SelectCommand". Every
    ''' Fields.X binding below must match a column that query returns.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    ''' <summary>
    ''' The labels group has no grouping expression. Its header repeats on every page, and its
    ''' footer stays hidden.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Header of the Rcv_ID group, with dashed top and bottom borders. Its captions are docked like
    ''' the detail columns: "*" and the ID caption dock left, the quantity caption and
    ''' Panel_price_header dock right, and the name caption fills what is left.
    ''' </summary>
    Friend WithEvents rcv_IDGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Footer of the Rcv_ID group, 5.025 cm tall. It holds the remark, Fields.Rcv_Qty, the
    ''' signature and date lines, and Panel_price_total.
    ''' </summary>
    Friend WithEvents rcv_IDGroupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' Shows the print time from NOW() and the page as PageNumber "/" PageCount, built from three
    ''' separate boxes.
    ''' </summary>
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' Printed once, 4.7 cm tall. It holds the shop block, the receipt title with Rcv_ID and
    ''' Rcv_Date, and the DL_ supplier fields.
    ''' </summary>
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' "{0:s}" uses the sortable pattern yyyy-MM-ddTHH:mm:ss, so the "en" culture does not change
    ''' the layout.
    ''' </summary>
    Friend WithEvents currentTimeTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Gets no expression in InitializeComponent. Because it is Friend WithEvents, other code in
    ''' the assembly can set its Value before rendering.
    ''' </summary>
    Friend WithEvents Txt_Shop_TaxID As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Email As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Shop_Add_Th As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to Fields.Shop_Address. Find items by their bound field, not by their names.
    ''' </summary>
    Friend WithEvents Txt_ShopName_EN As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to Fields.Shop_Phone.
    ''' </summary>
    Friend WithEvents Txt_Shop_Add_EN As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ShopName_Th As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Takes its image from Fields.Pic. Stretch sizing forces it to 2.896 × 2.263 cm, so the
    ''' image's aspect ratio is not kept.
    ''' </summary>
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' Prints Fields.Rcv_Date as dd-MM-yyyy, so the day comes first on every machine.
    ''' </summary>
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Value is DL_Address + " " + DL_Address2 in one box. CanGrow lets a long address push the
    ''' following lines down.
    ''' </summary>
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents sA_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Caption for TextBox6, whose value joins DL_Phone, a literal "  Email :" and DL_Email into
    ''' one line.
    ''' </summary>
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sits at x 0 in Panel_price_header and is 2.11 cm wide. Its data box in Panel_price starts at
    ''' 0.193 and is 1.917 cm wide, so both end at 2.11 cm.
    ''' </summary>
    Friend WithEvents prd_SaleCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents prd_QtyCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents prd_NameCaptionTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Detail columns must add up to the report width: 0.992 + 3.106 + 9.267 (fill) + 1.285 + 4.388
    ''' = 19.038 cm.
    ''' </summary>
    Friend WithEvents prd_IDDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Joins name and unit. For example, Prd_Name "Rice" and Prd_Unit "kg" print as "Rice (kg)".
    ''' </summary>
    Friend WithEvents prd_NameDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Uses N2, so a quantity of 3 prints as 3.00.
    ''' </summary>
    Friend WithEvents prd_QtyDataTextBox As Telerik.Reporting.TextBox
    Friend WithEvents prd_SaleDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Prints Fields.Total_Prd_Cos as the query returns it. The report does not multiply quantity
    ''' by cost.
    ''' </summary>
    Friend WithEvents total_Prd_SaleNexDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Row counter from RowNumber(), printed under the "*" caption.
    ''' </summary>
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' One-pixel horizontal line at 2.309 cm, just below the grand-total row, which ends at 1.858 +
    ''' 0.4 = 2.258 cm.
    ''' </summary>
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to Fields.Rcv_Remark. CanGrow lets long remarks make the footer taller.
    ''' </summary>
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Total_Discount As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Total_Ex_Vat As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Numeric boxes use the "en" culture with N2, so 1234.5 prints as 1,234.50 whatever the
    ''' machine locale.
    ''' </summary>
    Friend WithEvents txt_Total_Price As Telerik.Reporting.TextBox
    Friend WithEvents Txt_total_Vat_Next As Telerik.Reporting.TextBox
    Friend WithEvents txt_Vat As Telerik.Reporting.TextBox
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Total_Ex_Vat As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_Vat As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents Lbl_total_Vat_Next As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Header and detail price panels are both 4.388 cm wide (2.11 + 2.278) and docked right. Keep
    ''' them equal, or the captions drift off their columns.
    ''' </summary>
    Friend WithEvents Panel_price_header As Telerik.Reporting.Panel
    Friend WithEvents Panel_price As Telerik.Reporting.Panel
    ''' <summary>
    ''' Starts at 12.119 cm and is 6.897 cm wide, so it ends at 19.016 cm, inside the 19.038 cm
    ''' report width. Captions sit on the left and values at x 4.581, in rows at 0.186, 0.598,
    ''' 1.058, 1.467 and 1.858 cm.
    ''' </summary>
    Friend WithEvents Panel_price_total As Telerik.Reporting.Panel

    ''' <summary>
    ''' All layout is built in InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

    Private Sub InitializeComponent()
        Dim configurationManager2 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Print_Preview_Recive_Prd))
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.rcv_IDGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.txt_Total_Discount = New Telerik.Reporting.TextBox()
        Me.Txt_Total_Ex_Vat = New Telerik.Reporting.TextBox()
        Me.txt_Total_Price = New Telerik.Reporting.TextBox()
        Me.Txt_total_Vat_Next = New Telerik.Reporting.TextBox()
        Me.txt_Vat = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.Lbl_Total_Ex_Vat = New Telerik.Reporting.TextBox()
        Me.Lbl_Vat = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.Lbl_total_Vat_Next = New Telerik.Reporting.TextBox()
        Me.rcv_IDGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.prd_SaleCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.prd_QtyCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.prd_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.prd_NameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.currentTimeTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.Txt_Shop_TaxID = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Email = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add_Th = New Telerik.Reporting.TextBox()
        Me.Txt_ShopName_EN = New Telerik.Reporting.TextBox()
        Me.Txt_Shop_Add_EN = New Telerik.Reporting.TextBox()
        Me.Txt_ShopName_Th = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.sA_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.prd_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_QtyDataTextBox = New Telerik.Reporting.TextBox()
        Me.prd_SaleDataTextBox = New Telerik.Reporting.TextBox()
        Me.total_Prd_SaleNexDataTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.Panel_price_header = New Telerik.Reporting.Panel()
        Me.Panel_price = New Telerik.Reporting.Panel()
        Me.Panel_price_total = New Telerik.Reporting.Panel()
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
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        '
        'rcv_IDGroupFooterSection
        '
        Me.rcv_IDGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(5.025R)
        Me.rcv_IDGroupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox31, Me.TextBox30, Me.TextBox21, Me.TextBox32, Me.TextBox38, Me.TextBox8, Me.TextBox9, Me.Panel_price_total})
        Me.rcv_IDGroupFooterSection.Name = "rcv_IDGroupFooterSection"
        Me.rcv_IDGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox31.Format = "{0:N2}"
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.715R), Telerik.Reporting.Drawing.Unit.Cm(0.186R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.404R), Telerik.Reporting.Drawing.Unit.Cm(0.472R))
        Me.TextBox31.Style.Font.Bold = False
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.StyleName = "Data"
        Me.TextBox31.Value = "= Fields.Rcv_Qty"
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = True
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.715R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.199R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox30.StyleName = "Caption"
        Me.TextBox30.Value = "ลงชื่อ/Sign..............................................ผู้อนุมัติ"
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089R), Telerik.Reporting.Drawing.Unit.Cm(2.309R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.771R), Telerik.Reporting.Drawing.Unit.Cm(0.165R))
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.274R), Telerik.Reporting.Drawing.Unit.Cm(3.747R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox21.StyleName = "Caption"
        Me.TextBox21.Value = "วันที่/Date(............../................./................)"
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = True
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.485R), Telerik.Reporting.Drawing.Unit.Cm(3.1R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.73R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox32.StyleName = "Caption"
        Me.TextBox32.Value = "ลงชื่อ/Sign......................................ผู้รับสินค้า"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.916R), Telerik.Reporting.Drawing.Unit.Cm(0.187R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.799R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.TextBox38.Style.Font.Bold = False
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox38.StyleName = "Caption"
        Me.TextBox38.Value = "รวมจำนวน"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6R), Telerik.Reporting.Drawing.Unit.Cm(0.225R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.1R), Telerik.Reporting.Drawing.Unit.Cm(0.433R))
        Me.TextBox8.StyleName = "Data"
        Me.TextBox8.Value = "= Fields.Rcv_Remark"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.225R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.423R))
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox9.StyleName = "Caption"
        Me.TextBox9.Value = "หมายเหตุ"
        '
        'txt_Total_Discount
        '
        Me.txt_Total_Discount.CanGrow = True
        Me.txt_Total_Discount.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_Total_Discount.Format = "{0:N2}"
        Me.txt_Total_Discount.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.581R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.txt_Total_Discount.Name = "txt_Total_Discount"
        Me.txt_Total_Discount.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.278R), Telerik.Reporting.Drawing.Unit.Cm(0.46R))
        Me.txt_Total_Discount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_Total_Discount.StyleName = "Data"
        Me.txt_Total_Discount.Value = ""
        '
        'Txt_Total_Ex_Vat
        '
        Me.Txt_Total_Ex_Vat.CanGrow = True
        Me.Txt_Total_Ex_Vat.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Total_Ex_Vat.Format = "{0:N2}"
        Me.Txt_Total_Ex_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.581R), Telerik.Reporting.Drawing.Unit.Cm(1.058R))
        Me.Txt_Total_Ex_Vat.Name = "Txt_Total_Ex_Vat"
        Me.Txt_Total_Ex_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.279R), Telerik.Reporting.Drawing.Unit.Cm(0.409R))
        Me.Txt_Total_Ex_Vat.Style.Font.Bold = True
        Me.Txt_Total_Ex_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_Total_Ex_Vat.StyleName = "Data"
        Me.Txt_Total_Ex_Vat.Value = ""
        '
        'txt_Total_Price
        '
        Me.txt_Total_Price.CanGrow = True
        Me.txt_Total_Price.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_Total_Price.Format = "{0:N2}"
        Me.txt_Total_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.581R), Telerik.Reporting.Drawing.Unit.Cm(0.186R))
        Me.txt_Total_Price.Name = "txt_Total_Price"
        Me.txt_Total_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.279R), Telerik.Reporting.Drawing.Unit.Cm(0.412R))
        Me.txt_Total_Price.Style.Font.Bold = True
        Me.txt_Total_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_Total_Price.StyleName = "Data"
        Me.txt_Total_Price.Value = "= Fields.Rcv_Total_Cos"
        '
        'Txt_total_Vat_Next
        '
        Me.Txt_total_Vat_Next.CanGrow = True
        Me.Txt_total_Vat_Next.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_total_Vat_Next.Format = "{0:N2}"
        Me.Txt_total_Vat_Next.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.581R), Telerik.Reporting.Drawing.Unit.Cm(1.858R))
        Me.Txt_total_Vat_Next.Name = "Txt_total_Vat_Next"
        Me.Txt_total_Vat_Next.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.278R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Txt_total_Vat_Next.Style.Font.Bold = True
        Me.Txt_total_Vat_Next.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Txt_total_Vat_Next.StyleName = "Data"
        Me.Txt_total_Vat_Next.Value = ""
        '
        'txt_Vat
        '
        Me.txt_Vat.CanGrow = True
        Me.txt_Vat.Culture = New System.Globalization.CultureInfo("en")
        Me.txt_Vat.Format = "{0:N2}"
        Me.txt_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.581R), Telerik.Reporting.Drawing.Unit.Cm(1.467R))
        Me.txt_Vat.Name = "txt_Vat"
        Me.txt_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.278R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.txt_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txt_Vat.StyleName = "Data"
        Me.txt_Vat.Value = ""
        '
        'TextBox51
        '
        Me.TextBox51.CanGrow = True
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.598R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.654R), Telerik.Reporting.Drawing.Unit.Cm(0.46R))
        Me.TextBox51.Style.Font.Bold = False
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox51.StyleName = "Caption"
        Me.TextBox51.Value = "ส่วนลด(Discount) :"
        '
        'Lbl_Total_Ex_Vat
        '
        Me.Lbl_Total_Ex_Vat.CanGrow = True
        Me.Lbl_Total_Ex_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089R), Telerik.Reporting.Drawing.Unit.Cm(1.058R))
        Me.Lbl_Total_Ex_Vat.Name = "Lbl_Total_Ex_Vat"
        Me.Lbl_Total_Ex_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.365R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_Total_Ex_Vat.Style.Font.Bold = False
        Me.Lbl_Total_Ex_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_Total_Ex_Vat.StyleName = "Caption"
        Me.Lbl_Total_Ex_Vat.Value = "ราคาก่อนภาษี(EX Vat) :"
        '
        'Lbl_Vat
        '
        Me.Lbl_Vat.CanGrow = True
        Me.Lbl_Vat.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089R), Telerik.Reporting.Drawing.Unit.Cm(1.458R))
        Me.Lbl_Vat.Name = "Lbl_Vat"
        Me.Lbl_Vat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.365R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_Vat.Style.Font.Bold = False
        Me.Lbl_Vat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_Vat.StyleName = "Caption"
        Me.Lbl_Vat.Value = "ภาษี(Vat 7%) :"
        '
        'TextBox42
        '
        Me.TextBox42.CanGrow = True
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8R), Telerik.Reporting.Drawing.Unit.Cm(0.186R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.654R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.TextBox42.Style.Font.Bold = False
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox42.StyleName = "Caption"
        Me.TextBox42.Value = "รวมราคา(Total Price) :"
        '
        'Lbl_total_Vat_Next
        '
        Me.Lbl_total_Vat_Next.CanGrow = True
        Me.Lbl_total_Vat_Next.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.089R), Telerik.Reporting.Drawing.Unit.Cm(1.858R))
        Me.Lbl_total_Vat_Next.Name = "Lbl_total_Vat_Next"
        Me.Lbl_total_Vat_Next.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.365R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.Lbl_total_Vat_Next.Style.Font.Bold = False
        Me.Lbl_total_Vat_Next.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.Lbl_total_Vat_Next.StyleName = "Caption"
        Me.Lbl_total_Vat_Next.Value = "รวมราคาสุทธิ(Grand Total) :"
        '
        'rcv_IDGroupHeaderSection
        '
        Me.rcv_IDGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.568R)
        Me.rcv_IDGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel_price_header, Me.prd_QtyCaptionTextBox, Me.TextBox36, Me.prd_IDCaptionTextBox, Me.prd_NameCaptionTextBox})
        Me.rcv_IDGroupHeaderSection.Name = "rcv_IDGroupHeaderSection"
        Me.rcv_IDGroupHeaderSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.rcv_IDGroupHeaderSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.rcv_IDGroupHeaderSection.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.rcv_IDGroupHeaderSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'prd_SaleCaptionTextBox
        '
        Me.prd_SaleCaptionTextBox.CanGrow = True
        Me.prd_SaleCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Right
        Me.prd_SaleCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.prd_SaleCaptionTextBox.Name = "prd_SaleCaptionTextBox"
        Me.prd_SaleCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.11R), Telerik.Reporting.Drawing.Unit.Cm(0.568R))
        Me.prd_SaleCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prd_SaleCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_SaleCaptionTextBox.StyleName = "Caption"
        Me.prd_SaleCaptionTextBox.Value = "ราคา/หน่วย"
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = True
        Me.TextBox28.Docking = Telerik.Reporting.DockingStyle.Right
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.11R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.278R), Telerik.Reporting.Drawing.Unit.Cm(0.568R))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox28.StyleName = "Caption"
        Me.TextBox28.Value = "รวมราคา"
        '
        'prd_QtyCaptionTextBox
        '
        Me.prd_QtyCaptionTextBox.CanGrow = True
        Me.prd_QtyCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Right
        Me.prd_QtyCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.412R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.prd_QtyCaptionTextBox.Name = "prd_QtyCaptionTextBox"
        Me.prd_QtyCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.238R), Telerik.Reporting.Drawing.Unit.Cm(0.568R))
        Me.prd_QtyCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prd_QtyCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_QtyCaptionTextBox.StyleName = "Caption"
        Me.prd_QtyCaptionTextBox.Value = "จำนวน"
        '
        'prd_IDCaptionTextBox
        '
        Me.prd_IDCaptionTextBox.CanGrow = True
        Me.prd_IDCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.prd_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.992R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.prd_IDCaptionTextBox.Name = "prd_IDCaptionTextBox"
        Me.prd_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.108R), Telerik.Reporting.Drawing.Unit.Cm(0.568R))
        Me.prd_IDCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prd_IDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_IDCaptionTextBox.StyleName = "Caption"
        Me.prd_IDCaptionTextBox.Value = "รหัสสินค้า"
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = True
        Me.TextBox36.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.992R), Telerik.Reporting.Drawing.Unit.Cm(0.568R))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.StyleName = "Caption"
        Me.TextBox36.Value = "*"
        '
        'prd_NameCaptionTextBox
        '
        Me.prd_NameCaptionTextBox.CanGrow = True
        Me.prd_NameCaptionTextBox.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.prd_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.prd_NameCaptionTextBox.Name = "prd_NameCaptionTextBox"
        Me.prd_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.312R), Telerik.Reporting.Drawing.Unit.Cm(0.568R))
        Me.prd_NameCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.prd_NameCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_NameCaptionTextBox.StyleName = "Caption"
        Me.prd_NameCaptionTextBox.Value = "รายการ"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=pos-db.example\SQLEXPRESS;Initial Catalog=Database_POS;Integrated Sec" &
    "urity=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = configurationManager2.GetString("SqlDataSource1.SelectCommand")
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox25, Me.currentTimeTextBox, Me.TextBox24, Me.pageInfoTextBox, Me.TextBox33, Me.TextBox34})
        Me.pageHeader.Name = "pageHeader"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.705R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox25.StyleName = "Caption"
        Me.TextBox25.Value = "พิมพ์"
        '
        'currentTimeTextBox
        '
        Me.currentTimeTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.currentTimeTextBox.Format = "{0:s}"
        Me.currentTimeTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.currentTimeTextBox.Name = "currentTimeTextBox"
        Me.currentTimeTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.198R), Telerik.Reporting.Drawing.Unit.Cm(0.497R))
        Me.currentTimeTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.currentTimeTextBox.StyleName = "PageInfo"
        Me.currentTimeTextBox.Value = "=NOW()"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.854R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.599R), Telerik.Reporting.Drawing.Unit.Cm(0.462R))
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox24.StyleName = "Caption"
        Me.TextBox24.Value = "หน้า"
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.542R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber"
        '
        'TextBox33
        '
        Me.TextBox33.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.362R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.471R))
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.StyleName = "PageInfo"
        Me.TextBox33.Value = "= PageCount"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.15R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.149R), Telerik.Reporting.Drawing.Unit.Cm(0.488R))
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = "/"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.pageFooter.Name = "pageFooter"
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(4.7R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Shop_TaxID, Me.TextBox18, Me.TextBox17, Me.Txt_Shop_Email, Me.TextBox15, Me.Txt_Shop_Add_Th, Me.Txt_ShopName_EN, Me.Txt_Shop_Add_EN, Me.Txt_ShopName_Th, Me.PictureBox1, Me.TextBox13, Me.TextBox12, Me.TextBox3, Me.TextBox1, Me.sA_IDCaptionTextBox, Me.TextBox2, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox10, Me.TextBox11, Me.TextBox14, Me.TextBox16})
        Me.reportHeader.Name = "reportHeader"
        '
        'Txt_Shop_TaxID
        '
        Me.Txt_Shop_TaxID.CanGrow = True
        Me.Txt_Shop_TaxID.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.Txt_Shop_TaxID.Name = "Txt_Shop_TaxID"
        Me.Txt_Shop_TaxID.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.234R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.Txt_Shop_TaxID.StyleName = "Data"
        Me.Txt_Shop_TaxID.Value = ""
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.222R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox18.StyleName = "Caption"
        Me.TextBox18.Value = "เลขผู้เสียภาษี"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox17.StyleName = "Caption"
        Me.TextBox17.Value = "Email :"
        '
        'Txt_Shop_Email
        '
        Me.Txt_Shop_Email.CanGrow = True
        Me.Txt_Shop_Email.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.602R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.Txt_Shop_Email.Name = "Txt_Shop_Email"
        Me.Txt_Shop_Email.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.02R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.Txt_Shop_Email.StyleName = "Data"
        Me.Txt_Shop_Email.Value = "= Fields.Shop_Email"
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.803R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.StyleName = "Caption"
        Me.TextBox15.Value = "Tel :"
        '
        'Txt_Shop_Add_Th
        '
        Me.Txt_Shop_Add_Th.CanGrow = True
        Me.Txt_Shop_Add_Th.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.Txt_Shop_Add_Th.Name = "Txt_Shop_Add_Th"
        Me.Txt_Shop_Add_Th.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.038R), Telerik.Reporting.Drawing.Unit.Cm(0.37R))
        Me.Txt_Shop_Add_Th.StyleName = "Data"
        Me.Txt_Shop_Add_Th.Value = "= Fields.Shop_Address2"
        '
        'Txt_ShopName_EN
        '
        Me.Txt_ShopName_EN.CanGrow = True
        Me.Txt_ShopName_EN.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0.582R))
        Me.Txt_ShopName_EN.Name = "Txt_ShopName_EN"
        Me.Txt_ShopName_EN.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.038R), Telerik.Reporting.Drawing.Unit.Cm(0.396R))
        Me.Txt_ShopName_EN.StyleName = "Data"
        Me.Txt_ShopName_EN.Value = "= Fields.Shop_Address"
        '
        'Txt_Shop_Add_EN
        '
        Me.Txt_Shop_Add_EN.CanGrow = True
        Me.Txt_Shop_Add_EN.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.003R), Telerik.Reporting.Drawing.Unit.Cm(1.4R))
        Me.Txt_Shop_Add_EN.Name = "Txt_Shop_Add_EN"
        Me.Txt_Shop_Add_EN.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.619R), Telerik.Reporting.Drawing.Unit.Cm(0.37R))
        Me.Txt_Shop_Add_EN.StyleName = "Data"
        Me.Txt_Shop_Add_EN.Value = "= Fields.Shop_Phone"
        '
        'Txt_ShopName_Th
        '
        Me.Txt_ShopName_Th.CanGrow = True
        Me.Txt_ShopName_Th.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_ShopName_Th.Name = "Txt_ShopName_Th"
        Me.Txt_ShopName_Th.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.038R), Telerik.Reporting.Drawing.Unit.Cm(0.484R))
        Me.Txt_ShopName_Th.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.Txt_ShopName_Th.StyleName = "Data"
        Me.Txt_ShopName_Th.Value = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1R), Telerik.Reporting.Drawing.Unit.Cm(0.016R))
        Me.PictureBox1.MimeType = ""
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.896R), Telerik.Reporting.Drawing.Unit.Cm(2.263R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.PictureBox1.Value = "= Fields.Pic"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox13.Format = "{0:dd-MM-yyyy}"
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.6R), Telerik.Reporting.Drawing.Unit.Cm(2.196R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.279R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.TextBox13.StyleName = "Data"
        Me.TextBox13.Value = "= Fields.Rcv_Date"
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = True
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.642R), Telerik.Reporting.Drawing.Unit.Cm(2.196R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.848R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.StyleName = "Caption"
        Me.TextBox12.Value = "วันที่"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.0R), Telerik.Reporting.Drawing.Unit.Cm(1.614R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.487R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "เลขที่บิล"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.789R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.88R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "Recive Product"
        '
        'sA_IDCaptionTextBox
        '
        Me.sA_IDCaptionTextBox.CanGrow = True
        Me.sA_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.789R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.sA_IDCaptionTextBox.Name = "sA_IDCaptionTextBox"
        Me.sA_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.88R), Telerik.Reporting.Drawing.Unit.Cm(0.595R))
        Me.sA_IDCaptionTextBox.Style.Font.Bold = True
        Me.sA_IDCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.sA_IDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.sA_IDCaptionTextBox.StyleName = "Caption"
        Me.sA_IDCaptionTextBox.Value = "ใบรับเข้าสินค้า"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.6R), Telerik.Reporting.Drawing.Unit.Cm(1.614R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.279R), Telerik.Reporting.Drawing.Unit.Cm(0.479R))
        Me.TextBox2.StyleName = "Data"
        Me.TextBox2.Value = "= Fields.Rcv_ID"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(3.5R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.913R), Telerik.Reporting.Drawing.Unit.Cm(0.371R))
        Me.TextBox4.StyleName = "Data"
        Me.TextBox4.Value = "= Fields.DL_Address+"" ""+Fields.DL_Address2"
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = True
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(3.111R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.913R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.TextBox5.StyleName = "Data"
        Me.TextBox5.Value = "= Fields.DL_Name"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(3.872R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.913R), Telerik.Reporting.Drawing.Unit.Cm(0.363R))
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "= Fields.DL_Phone+""  Email :""+ Fields.DL_Email"
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.597R), Telerik.Reporting.Drawing.Unit.Cm(3.872R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.803R), Telerik.Reporting.Drawing.Unit.Cm(0.363R))
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.StyleName = "Caption"
        Me.TextBox7.Value = "โทร "
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.222R), Telerik.Reporting.Drawing.Unit.Cm(4.235R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox10.StyleName = "Caption"
        Me.TextBox10.Value = "เลขผู้เสียภาษี"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9R), Telerik.Reporting.Drawing.Unit.Cm(4.235R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.09R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.TextBox11.StyleName = "Data"
        Me.TextBox11.Value = "= Fields.DL_Tax_ID"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = True
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.222R), Telerik.Reporting.Drawing.Unit.Cm(3.111R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.178R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox14.StyleName = "Caption"
        Me.TextBox14.Value = "ผู้จำหน่วย"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.222R), Telerik.Reporting.Drawing.Unit.Cm(3.493R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.178R), Telerik.Reporting.Drawing.Unit.Cm(0.379R))
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox16.StyleName = "Caption"
        Me.TextBox16.Value = "ที่อยู่"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.reportFooter.Name = "reportFooter"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35, Me.prd_IDDataTextBox, Me.Panel_price, Me.prd_QtyDataTextBox, Me.prd_NameDataTextBox})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'prd_IDDataTextBox
        '
        Me.prd_IDDataTextBox.CanGrow = True
        Me.prd_IDDataTextBox.Docking = Telerik.Reporting.DockingStyle.Left
        Me.prd_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.992R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.prd_IDDataTextBox.Name = "prd_IDDataTextBox"
        Me.prd_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.106R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.prd_IDDataTextBox.StyleName = "Data"
        Me.prd_IDDataTextBox.Value = "= Fields.Prd_ID"
        '
        'prd_NameDataTextBox
        '
        Me.prd_NameDataTextBox.CanGrow = True
        Me.prd_NameDataTextBox.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.prd_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.098R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.prd_NameDataTextBox.Name = "prd_NameDataTextBox"
        Me.prd_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.267R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.prd_NameDataTextBox.StyleName = "Data"
        Me.prd_NameDataTextBox.Value = "= Fields.Prd_Name +' ('+ Fields.Prd_Unit +')'"
        '
        'prd_QtyDataTextBox
        '
        Me.prd_QtyDataTextBox.CanGrow = True
        Me.prd_QtyDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.prd_QtyDataTextBox.Docking = Telerik.Reporting.DockingStyle.Right
        Me.prd_QtyDataTextBox.Format = "{0:N2}"
        Me.prd_QtyDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.365R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.prd_QtyDataTextBox.Name = "prd_QtyDataTextBox"
        Me.prd_QtyDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.285R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.prd_QtyDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_QtyDataTextBox.StyleName = "Data"
        Me.prd_QtyDataTextBox.Value = "= Fields.Prd_Qty"
        '
        'prd_SaleDataTextBox
        '
        Me.prd_SaleDataTextBox.CanGrow = True
        Me.prd_SaleDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.prd_SaleDataTextBox.Docking = Telerik.Reporting.DockingStyle.Right
        Me.prd_SaleDataTextBox.Format = "{0:N2}"
        Me.prd_SaleDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.193R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.prd_SaleDataTextBox.Name = "prd_SaleDataTextBox"
        Me.prd_SaleDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.917R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.prd_SaleDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.prd_SaleDataTextBox.StyleName = "Data"
        Me.prd_SaleDataTextBox.Value = "= Fields.Prd_Cos"
        '
        'total_Prd_SaleNexDataTextBox
        '
        Me.total_Prd_SaleNexDataTextBox.CanGrow = True
        Me.total_Prd_SaleNexDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.total_Prd_SaleNexDataTextBox.Docking = Telerik.Reporting.DockingStyle.Right
        Me.total_Prd_SaleNexDataTextBox.Format = "{0:N2}"
        Me.total_Prd_SaleNexDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.11R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.total_Prd_SaleNexDataTextBox.Name = "total_Prd_SaleNexDataTextBox"
        Me.total_Prd_SaleNexDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.278R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.total_Prd_SaleNexDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.total_Prd_SaleNexDataTextBox.StyleName = "Data"
        Me.total_Prd_SaleNexDataTextBox.Value = "= Fields.Total_Prd_Cos"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox35.Docking = Telerik.Reporting.DockingStyle.Left
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.992R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.StyleName = "Data"
        Me.TextBox35.Value = "=RowNumber()"
        '
        'Panel_price_header
        '
        Me.Panel_price_header.Docking = Telerik.Reporting.DockingStyle.Right
        Me.Panel_price_header.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox28, Me.prd_SaleCaptionTextBox})
        Me.Panel_price_header.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.65R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel_price_header.Name = "Panel_price_header"
        Me.Panel_price_header.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.388R), Telerik.Reporting.Drawing.Unit.Cm(0.568R))
        '
        'Panel_price
        '
        Me.Panel_price.Docking = Telerik.Reporting.DockingStyle.Right
        Me.Panel_price.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.total_Prd_SaleNexDataTextBox, Me.prd_SaleDataTextBox})
        Me.Panel_price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.65R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel_price.Name = "Panel_price"
        Me.Panel_price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.388R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        '
        'Panel_price_total
        '
        Me.Panel_price_total.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox42, Me.txt_Total_Discount, Me.Txt_Total_Ex_Vat, Me.txt_Total_Price, Me.Txt_total_Vat_Next, Me.txt_Vat, Me.TextBox51, Me.Lbl_Total_Ex_Vat, Me.Lbl_Vat, Me.Shape2, Me.Lbl_total_Vat_Next})
        Me.Panel_price_total.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.119R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel_price_total.Name = "Panel_price_total"
        Me.Panel_price_total.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.897R), Telerik.Reporting.Drawing.Unit.Cm(2.486R))
        '
        'Print_Preview_Recive_Prd
        '
        Me.DataSource = Me.SqlDataSource1
        group2.GroupFooter = Me.labelsGroupFooterSection
        group2.GroupHeader = Me.labelsGroupHeaderSection
        group2.Name = "labelsGroup"
        group1.GroupFooter = Me.rcv_IDGroupFooterSection
        group1.GroupHeader = Me.rcv_IDGroupHeaderSection
        group1.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Rcv_ID"))
        group1.Name = "rcv_IDGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group2, group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.rcv_IDGroupHeaderSection, Me.rcv_IDGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Print_Preview_Recive_Prd"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule4.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Title")})
        styleRule4.Style.Color = System.Drawing.Color.Black
        styleRule4.Style.Font.Bold = True
        styleRule4.Style.Font.Italic = False
        styleRule4.Style.Font.Name = "Tahoma"
        styleRule4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(18.0R)
        styleRule4.Style.Font.Strikeout = False
        styleRule4.Style.Font.Underline = False
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Caption")})
        styleRule1.Style.Color = System.Drawing.Color.Black
        styleRule1.Style.Font.Name = "Tahoma"
        styleRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        styleRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("Data")})
        styleRule2.Style.Font.Name = "Tahoma"
        styleRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        styleRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.StyleSelector("PageInfo")})
        styleRule3.Style.Font.Name = "Tahoma"
        styleRule3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        styleRule3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule4, styleRule1, styleRule2, styleRule3})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.038R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
