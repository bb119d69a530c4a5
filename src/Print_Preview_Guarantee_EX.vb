''' <summary>
''' Report whose only group spans the whole query result. The header sections hold the contract text
''' and signature lines, and the detail prints one installment per row. Width 19.77 cm must fit
''' inside A4's 21 cm minus two 5 mm margins, which is 20 cm.
''' </summary>
Public Class Print_Preview_Guarantee_EX
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The group has no grouping expression, so every row falls into one group. Its header carries
    ''' the table captions and prints on every page, so they repeat after page breaks.
    ''' </summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection
    ''' <summary>
    ''' Only 0.132 cm tall, with a dashed top border. The single group ends after the last row, so
    ''' this draws one closing rule under the installment table.
    ''' </summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection
    ''' <summary>
    ''' Holds no items. Its 0.9 cm reserves blank space at the foot of every page.
    ''' </summary>
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection
    ''' <summary>
    ''' At 21.4 cm, this header leaves little room on page one. A4 gives 28.7 cm between margins,
    ''' less 0.5 for the page header and 0.9 for the footer, which leaves 27.3. Take away 21.4 and
    ''' the 3.884 group header, and 2.016 cm remain: two 0.688 cm detail rows before the first
    ''' break.
    ''' </summary>
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection
    ''' <summary>
    ''' Printed once, after the group footer. It holds the remark text and a second set of signature
    ''' lines.
    ''' </summary>
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageInfoTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Page count. It sits at 19.22 and is 0.55 wide, so its right edge lands exactly on the 19.77
    ''' cm report width. Widening it means raising Width as well.
    ''' </summary>
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each box sets Angsana New inline, and that overrides the Tahoma fonts and sizes in the style
    ''' sheet rules. A box without its own font falls back to those rules.
    ''' </summary>
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each signature row is a 1.0 cm label, a 6.2 cm blank box with a dotted bottom border, and a
    ''' role label. A centered name box sits 0.6 cm below it.
    ''' </summary>
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents T22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents T19 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Value is empty, so only the dotted underline prints, leaving a blank for a hand-written
    ''' number.
    ''' </summary>
    Friend WithEvents T19_Phone As Telerik.Reporting.TextBox
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox
    Friend WithEvents T20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents T21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' T1 through T8 and the other T-named boxes carry their own name as design-time Value. That
    ''' literal text prints unless Value is assigned before rendering.
    ''' </summary>
    Friend WithEvents T1 As Telerik.Reporting.TextBox
    Friend WithEvents T2 As Telerik.Reporting.TextBox
    Friend WithEvents T3 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Continues the line that T3 starts. T3 begins at 1.7 and is 8.9 wide, ending at 10.6, where
    ''' this box begins. It reaches 10.6 + 8.932 = 19.532 cm.
    ''' </summary>
    Friend WithEvents Txt_Cus_Name As Telerik.Reporting.TextBox
    Friend WithEvents T4 As Telerik.Reporting.TextBox
    Friend WithEvents T5 As Telerik.Reporting.TextBox
    Friend WithEvents T6 As Telerik.Reporting.TextBox
    Friend WithEvents T7 As Telerik.Reporting.TextBox
    Friend WithEvents T8 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Sits right after T1, which ends at 1.7 + 3.792 = 5.492 cm, so the name reads as part of the
    ''' same sentence.
    ''' </summary>
    Friend WithEvents Txt_EM_Name As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Cus_Add As Telerik.Reporting.TextBox
    Friend WithEvents T1_ID As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents T2_Add As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents T3_Date As Telerik.Reporting.TextBox
    ''' <summary>
    ''' T23 to T26 are full-width lines stacked at y 0.329 to 2.212 in the group header. Because
    ''' that header prints on every page, they repeat with the captions.
    ''' </summary>
    Friend WithEvents T26 As Telerik.Reporting.TextBox
    Friend WithEvents T25 As Telerik.Reporting.TextBox
    Friend WithEvents T24 As Telerik.Reporting.TextBox
    Friend WithEvents T23 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The six caption widths 2.0, 3.884, 4.329, 3.287, 3.396 and 2.87 add up to 19.77 cm. The
    ''' table therefore fills the report width, and any column change must keep that total.
    ''' </summary>
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each caption shares its left edge and width with a detail box, for example x 0 and 2.0 cm
    ''' wide for the installment column. Move both together or the columns misalign.
    ''' </summary>
    Friend WithEvents p_IDCaptionTextBox As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Bound to EXS_Status. It is the one detail value shown without a culture or format string.
    ''' </summary>
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The expression puts two spaces before the date, so left-aligned text stands off the dashed
    ''' left border.
    ''' </summary>
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_Price As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shows EXS_Cycle with culture "en" and no format string, so the raw cycle value prints.
    ''' </summary>
    Friend WithEvents p_IDDataTextBox As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Detail boxes read this query's columns by name, including EXS_CycleDateTH, which SQL Server
    ''' formats with the 'TH' culture. Renaming a column breaks the matching expression. Amount
    ''' boxes use culture "en" with {0:N2}, so 12345.5 prints as 12,345.50.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The remark body, 19.21 cm wide from x 0.322. CanGrow lets long remarks push the footer
    ''' taller.
    ''' </summary>
    Friend WithEvents T27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents T31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents T30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents T29_Phone As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The footer's name lines sit 0.609 cm below their dotted sign lines: 4.422 to 5.031, and
    ''' 7.022 to 7.631.
    ''' </summary>
    Friend WithEvents T29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents T32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Every box field is Nothing until InitializeComponent runs. Any code that sets Value on T1,
    ''' T22 and the others must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim StyleRule4 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.T26 = New Telerik.Reporting.TextBox()
        Me.T25 = New Telerik.Reporting.TextBox()
        Me.T24 = New Telerik.Reporting.TextBox()
        Me.T23 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.p_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.pageInfoTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.T22 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.T19 = New Telerik.Reporting.TextBox()
        Me.T19_Phone = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.T20 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.T21 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.T1 = New Telerik.Reporting.TextBox()
        Me.T2 = New Telerik.Reporting.TextBox()
        Me.T3 = New Telerik.Reporting.TextBox()
        Me.Txt_Cus_Name = New Telerik.Reporting.TextBox()
        Me.T4 = New Telerik.Reporting.TextBox()
        Me.T5 = New Telerik.Reporting.TextBox()
        Me.T6 = New Telerik.Reporting.TextBox()
        Me.T7 = New Telerik.Reporting.TextBox()
        Me.T8 = New Telerik.Reporting.TextBox()
        Me.Txt_EM_Name = New Telerik.Reporting.TextBox()
        Me.Txt_Cus_Add = New Telerik.Reporting.TextBox()
        Me.T1_ID = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.T2_Add = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.T3_Date = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.T27 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.T31 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.T30 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.T29_Phone = New Telerik.Reporting.TextBox()
        Me.T29 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.T32 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.Txt_Price = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.p_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'labelsGroupFooterSection
        '
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.132R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.labelsGroupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.labelsGroupFooterSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.labelsGroupFooterSection.Style.Font.Name = "Angsana New"
        Me.labelsGroupFooterSection.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.labelsGroupFooterSection.Style.Visible = True
        '
        'labelsGroupHeaderSection
        '
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(3.884R)
        Me.labelsGroupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.T26, Me.T25, Me.T24, Me.T23, Me.TextBox64, Me.TextBox26, Me.TextBox25, Me.TextBox24, Me.p_IDCaptionTextBox, Me.TextBox21})
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupHeaderSection.PrintOnEveryPage = True
        Me.labelsGroupHeaderSection.Style.Font.Name = "Angsana New"
        Me.labelsGroupHeaderSection.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        '
        'T26
        '
        Me.T26.CanGrow = True
        Me.T26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.212R))
        Me.T26.Name = "T26"
        Me.T26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.554R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T26.Style.Font.Bold = True
        Me.T26.Style.Font.Name = "Angsana New"
        Me.T26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T26.StyleName = "Caption"
        Me.T26.Value = "T26"
        '
        'T25
        '
        Me.T25.CanGrow = True
        Me.T25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.629R))
        Me.T25.Name = "T25"
        Me.T25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.554R), Telerik.Reporting.Drawing.Unit.Cm(0.582R))
        Me.T25.Style.Font.Bold = True
        Me.T25.Style.Font.Name = "Angsana New"
        Me.T25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T25.StyleName = "Caption"
        Me.T25.Value = "T25"
        '
        'T24
        '
        Me.T24.CanGrow = True
        Me.T24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.029R))
        Me.T24.Name = "T24"
        Me.T24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.554R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T24.Style.Font.Bold = True
        Me.T24.Style.Font.Name = "Angsana New"
        Me.T24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T24.StyleName = "Caption"
        Me.T24.Value = "T24"
        '
        'T23
        '
        Me.T23.CanGrow = True
        Me.T23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.329R))
        Me.T23.Name = "T23"
        Me.T23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.554R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.T23.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.T23.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T23.Style.Font.Bold = True
        Me.T23.Style.Font.Name = "Angsana New"
        Me.T23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T23.StyleName = "Caption"
        Me.T23.Value = "T23 "
        '
        'TextBox64
        '
        Me.TextBox64.CanGrow = True
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.213R), Telerik.Reporting.Drawing.Unit.Cm(3.29R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.287R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox64.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox64.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox64.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox64.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox64.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox64.Style.Color = System.Drawing.Color.Black
        Me.TextBox64.Style.Font.Bold = True
        Me.TextBox64.Style.Font.Name = "Angsana New"
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.StyleName = "Caption"
        Me.TextBox64.Value = "ผ่อนชำระ"
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = True
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.9R), Telerik.Reporting.Drawing.Unit.Cm(3.29R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.87R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.TextBox26.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox26.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox26.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox26.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox26.Style.Color = System.Drawing.Color.Black
        Me.TextBox26.Style.Font.Bold = True
        Me.TextBox26.Style.Font.Name = "Angsana New"
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.StyleName = "Caption"
        Me.TextBox26.Value = "สถานะ"
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = True
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(3.29R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.396R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.TextBox25.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox25.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox25.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox25.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox25.Style.Color = System.Drawing.Color.Black
        Me.TextBox25.Style.Font.Bold = True
        Me.TextBox25.Style.Font.Name = "Angsana New"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.StyleName = "Caption"
        Me.TextBox25.Value = "เงินต้นคงเหลือ"
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = True
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.884R), Telerik.Reporting.Drawing.Unit.Cm(3.29R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.329R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.TextBox24.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox24.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox24.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox24.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox24.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox24.Style.Color = System.Drawing.Color.Black
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Name = "Angsana New"
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.StyleName = "Caption"
        Me.TextBox24.Value = "เงินต้น"
        '
        'p_IDCaptionTextBox
        '
        Me.p_IDCaptionTextBox.CanGrow = True
        Me.p_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.29R))
        Me.p_IDCaptionTextBox.Name = "p_IDCaptionTextBox"
        Me.p_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.p_IDCaptionTextBox.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.p_IDCaptionTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDCaptionTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDCaptionTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.p_IDCaptionTextBox.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDCaptionTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDCaptionTextBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDCaptionTextBox.Style.Color = System.Drawing.Color.Black
        Me.p_IDCaptionTextBox.Style.Font.Bold = True
        Me.p_IDCaptionTextBox.Style.Font.Name = "Angsana New"
        Me.p_IDCaptionTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.p_IDCaptionTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.p_IDCaptionTextBox.StyleName = "Caption"
        Me.p_IDCaptionTextBox.Value = "งวดที่"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(3.29R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.884R), Telerik.Reporting.Drawing.Unit.Cm(0.594R))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.FromArgb(244, 244, 244)
        Me.TextBox21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox21.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox21.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox21.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Bold = True
        Me.TextBox21.Style.Font.Name = "Angsana New"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.StyleName = "Caption"
        Me.TextBox21.Value = "วันที่"
        '
        'pageHeader
        '
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.pageHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageInfoTextBox, Me.TextBox12, Me.TextBox11, Me.TextBox37})
        Me.pageHeader.Name = "pageHeader"
        Me.pageHeader.Style.Font.Name = "Angsana New"
        Me.pageHeader.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        '
        'pageInfoTextBox
        '
        Me.pageInfoTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.pageInfoTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pageInfoTextBox.Name = "pageInfoTextBox"
        Me.pageInfoTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.552R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.pageInfoTextBox.Style.Font.Bold = False
        Me.pageInfoTextBox.Style.Font.Name = "Angsana New"
        Me.pageInfoTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.pageInfoTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pageInfoTextBox.StyleName = "PageInfo"
        Me.pageInfoTextBox.Value = "=PageNumber"
        '
        'TextBox12
        '
        Me.TextBox12.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.22R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox12.Style.Font.Bold = False
        Me.TextBox12.Style.Font.Name = "Angsana New"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.StyleName = "PageInfo"
        Me.TextBox12.Value = "= PageCount"
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = True
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.009R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.149R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox11.Style.Font.Bold = False
        Me.TextBox11.Style.Font.Name = "Angsana New"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox11.StyleName = "Caption"
        Me.TextBox11.Value = "/"
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = True
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.038R), Telerik.Reporting.Drawing.Unit.Cm(0.391R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox37.Style.Font.Bold = False
        Me.TextBox37.Style.Font.Name = "Angsana New"
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(14.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.StyleName = "Caption"
        Me.TextBox37.Value = "หน้า"
        '
        'pageFooter
        '
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9R)
        Me.pageFooter.Name = "pageFooter"
        Me.pageFooter.Style.Font.Name = "Angsana New"
        Me.pageFooter.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        '
        'reportHeader
        '
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(21.4R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.TextBox17, Me.TextBox16, Me.TextBox15, Me.T22, Me.TextBox31, Me.TextBox34, Me.TextBox35, Me.T19, Me.T19_Phone, Me.TextBox38, Me.T20, Me.TextBox33, Me.TextBox39, Me.TextBox40, Me.T21, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.T1, Me.T2, Me.T3, Me.Txt_Cus_Name, Me.T4, Me.T5, Me.T6, Me.T7, Me.T8, Me.Txt_EM_Name, Me.Txt_Cus_Add, Me.T1_ID, Me.TextBox2, Me.TextBox1, Me.T2_Add, Me.TextBox3, Me.T3_Date})
        Me.reportHeader.Name = "reportHeader"
        Me.reportHeader.Style.Font.Name = "Angsana New"
        Me.reportHeader.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        '
        'titleTextBox
        '
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.209R), Telerik.Reporting.Drawing.Unit.Cm(1.1R))
        Me.titleTextBox.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.titleTextBox.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.titleTextBox.Style.Font.Name = "Angsana New"
        Me.titleTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(22.0R)
        Me.titleTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.titleTextBox.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.titleTextBox.StyleName = "Title"
        Me.titleTextBox.Value = "หนังสือรับสภาพความรับผิดตามสัญญาซื้อขาย"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.411R), Telerik.Reporting.Drawing.Unit.Cm(14.2R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox17.Style.Font.Name = "Angsana New"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.Style.Visible = True
        Me.TextBox17.StyleName = "Caption"
        Me.TextBox17.Value = "ลงชื่อ"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = True
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.416R), Telerik.Reporting.Drawing.Unit.Cm(14.2R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.195R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox16.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox16.Style.Font.Name = "Angsana New"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.Visible = True
        Me.TextBox16.StyleName = "Caption"
        Me.TextBox16.Value = ""
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = True
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.63R), Telerik.Reporting.Drawing.Unit.Cm(14.2R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.486R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox15.Style.Font.Name = "Angsana New"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox15.Style.Visible = True
        Me.TextBox15.StyleName = "Caption"
        Me.TextBox15.Value = "พยาน"
        '
        'T22
        '
        Me.T22.CanGrow = True
        Me.T22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.416R), Telerik.Reporting.Drawing.Unit.Cm(14.809R))
        Me.T22.Name = "T22"
        Me.T22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T22.Style.Font.Name = "Angsana New"
        Me.T22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T22.Style.Visible = True
        Me.T22.StyleName = "Caption"
        Me.T22.Value = "T22"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.695R), Telerik.Reporting.Drawing.Unit.Cm(11.5R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox31.Style.Font.Name = "Angsana New"
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox31.Style.Visible = True
        Me.TextBox31.StyleName = "Caption"
        Me.TextBox31.Value = "ลงชื่อ"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(11.5R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox34.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox34.Style.Font.Name = "Angsana New"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox34.Style.Visible = True
        Me.TextBox34.StyleName = "Caption"
        Me.TextBox34.Value = ""
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = True
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.941R), Telerik.Reporting.Drawing.Unit.Cm(11.5R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.459R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox35.Style.Font.Name = "Angsana New"
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox35.Style.Visible = True
        Me.TextBox35.StyleName = "Caption"
        Me.TextBox35.Value = "ลูกหนี้"
        '
        'T19
        '
        Me.T19.CanGrow = True
        Me.T19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(12.109R))
        Me.T19.Name = "T19"
        Me.T19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T19.Style.Font.Name = "Angsana New"
        Me.T19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T19.Style.Visible = True
        Me.T19.StyleName = "Caption"
        Me.T19.Value = "T19"
        '
        'T19_Phone
        '
        Me.T19_Phone.CanGrow = True
        Me.T19_Phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(12.717R))
        Me.T19_Phone.Name = "T19_Phone"
        Me.T19_Phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T19_Phone.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T19_Phone.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T19_Phone.Style.Font.Name = "Angsana New"
        Me.T19_Phone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T19_Phone.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T19_Phone.Style.Visible = True
        Me.T19_Phone.StyleName = "Caption"
        Me.T19_Phone.Value = ""
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.695R), Telerik.Reporting.Drawing.Unit.Cm(12.717R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox38.Style.Font.Name = "Angsana New"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox38.Style.Visible = True
        Me.TextBox38.StyleName = "Caption"
        Me.TextBox38.Value = "โทร"
        '
        'T20
        '
        Me.T20.CanGrow = True
        Me.T20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.411R), Telerik.Reporting.Drawing.Unit.Cm(12.108R))
        Me.T20.Name = "T20"
        Me.T20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T20.Style.Font.Name = "Angsana New"
        Me.T20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T20.Style.Visible = True
        Me.T20.StyleName = "Caption"
        Me.T20.Value = "T20"
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = True
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.652R), Telerik.Reporting.Drawing.Unit.Cm(11.5R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.486R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox33.Style.Font.Name = "Angsana New"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox33.Style.Visible = True
        Me.TextBox33.StyleName = "Caption"
        Me.TextBox33.Value = "เจ้าหนี้"
        '
        'TextBox39
        '
        Me.TextBox39.CanGrow = True
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.411R), Telerik.Reporting.Drawing.Unit.Cm(11.5R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox39.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox39.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox39.Style.Font.Name = "Angsana New"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox39.Style.Visible = True
        Me.TextBox39.StyleName = "Caption"
        Me.TextBox39.Value = ""
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = True
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.406R), Telerik.Reporting.Drawing.Unit.Cm(11.5R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox40.Style.Font.Name = "Angsana New"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox40.Style.Visible = True
        Me.TextBox40.StyleName = "Caption"
        Me.TextBox40.Value = "ลงชื่อ"
        '
        'T21
        '
        Me.T21.CanGrow = True
        Me.T21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(14.808R))
        Me.T21.Name = "T21"
        Me.T21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T21.Style.Font.Name = "Angsana New"
        Me.T21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T21.Style.Visible = True
        Me.T21.StyleName = "Caption"
        Me.T21.Value = "T21"
        '
        'TextBox42
        '
        Me.TextBox42.CanGrow = True
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.941R), Telerik.Reporting.Drawing.Unit.Cm(14.2R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.486R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox42.Style.Font.Name = "Angsana New"
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox42.Style.Visible = True
        Me.TextBox42.StyleName = "Caption"
        Me.TextBox42.Value = "พยาน"
        '
        'TextBox43
        '
        Me.TextBox43.CanGrow = True
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(14.2R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.195R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox43.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox43.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox43.Style.Font.Name = "Angsana New"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox43.Style.Visible = True
        Me.TextBox43.StyleName = "Caption"
        Me.TextBox43.Value = ""
        '
        'TextBox44
        '
        Me.TextBox44.CanGrow = True
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.695R), Telerik.Reporting.Drawing.Unit.Cm(14.2R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox44.Style.Font.Name = "Angsana New"
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox44.Style.Visible = True
        Me.TextBox44.StyleName = "Caption"
        Me.TextBox44.Value = "ลงชื่อ"
        '
        'T1
        '
        Me.T1.CanGrow = True
        Me.T1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(3.561R))
        Me.T1.Name = "T1"
        Me.T1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.792R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T1.Style.Font.Name = "Angsana New"
        Me.T1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T1.StyleName = "Caption"
        Me.T1.Value = "สัญญานี้ทำขึ้นระหว่าง"
        '
        'T2
        '
        Me.T2.CanGrow = True
        Me.T2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.249R))
        Me.T2.Name = "T2"
        Me.T2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.513R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T2.Style.Font.Name = "Angsana New"
        Me.T2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T2.StyleName = "Caption"
        Me.T2.Value = "T2"
        '
        'T3
        '
        Me.T3.CanGrow = True
        Me.T3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(4.963R))
        Me.T3.Name = "T3"
        Me.T3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.9R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T3.Style.Font.Name = "Angsana New"
        Me.T3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T3.StyleName = "Caption"
        Me.T3.Value = "ซึ่งต่อไปในสัญญานี้  เรียกว่า ""เจ้าหนี้""  ฝ่ายหนึ่ง กับ "
        '
        'Txt_Cus_Name
        '
        Me.Txt_Cus_Name.CanGrow = True
        Me.Txt_Cus_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.6R), Telerik.Reporting.Drawing.Unit.Cm(4.963R))
        Me.Txt_Cus_Name.Name = "Txt_Cus_Name"
        Me.Txt_Cus_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.932R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Cus_Name.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_Cus_Name.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_Cus_Name.Style.Font.Bold = True
        Me.Txt_Cus_Name.Style.Font.Name = "Angsana New"
        Me.Txt_Cus_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_Cus_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Cus_Name.StyleName = "Caption"
        Me.Txt_Cus_Name.Value = "Txt_Cus_Name xxxxxxxxxxxx"
        '
        'T4
        '
        Me.T4.CanGrow = True
        Me.T4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.365R))
        Me.T4.Name = "T4"
        Me.T4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.51R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T4.Style.Font.Name = "Angsana New"
        Me.T4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T4.StyleName = "Caption"
        Me.T4.Value = ""
        '
        'T5
        '
        Me.T5.CanGrow = True
        Me.T5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(7.027R))
        Me.T5.Name = "T5"
        Me.T5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.51R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T5.Style.Font.Name = "Angsana New"
        Me.T5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T5.StyleName = "Caption"
        Me.T5.Value = ""
        '
        'T6
        '
        Me.T6.CanGrow = True
        Me.T6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(7.688R))
        Me.T6.Name = "T6"
        Me.T6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.51R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T6.Style.Font.Name = "Angsana New"
        Me.T6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T6.StyleName = "Caption"
        Me.T6.Value = "T6"
        '
        'T7
        '
        Me.T7.CanGrow = True
        Me.T7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(8.35R))
        Me.T7.Name = "T7"
        Me.T7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.51R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T7.Style.Font.Name = "Angsana New"
        Me.T7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T7.StyleName = "Caption"
        Me.T7.Value = "T7"
        '
        'T8
        '
        Me.T8.CanGrow = True
        Me.T8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(9.011R))
        Me.T8.Name = "T8"
        Me.T8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.51R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T8.Style.Font.Name = "Angsana New"
        Me.T8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T8.StyleName = "Caption"
        Me.T8.Value = "T8"
        '
        'Txt_EM_Name
        '
        Me.Txt_EM_Name.CanGrow = True
        Me.Txt_EM_Name.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.498R), Telerik.Reporting.Drawing.Unit.Cm(3.561R))
        Me.Txt_EM_Name.Name = "Txt_EM_Name"
        Me.Txt_EM_Name.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.913R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_EM_Name.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.Txt_EM_Name.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_EM_Name.Style.Font.Bold = True
        Me.Txt_EM_Name.Style.Font.Name = "Angsana New"
        Me.Txt_EM_Name.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_EM_Name.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_EM_Name.StyleName = "Caption"
        Me.Txt_EM_Name.Value = "Txt_EM_Name xxxxxxxxxxxx"
        '
        'Txt_Cus_Add
        '
        Me.Txt_Cus_Add.CanGrow = True
        Me.Txt_Cus_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.651R))
        Me.Txt_Cus_Add.Name = "Txt_Cus_Add"
        Me.Txt_Cus_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.532R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Txt_Cus_Add.Style.Font.Name = "Angsana New"
        Me.Txt_Cus_Add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_Cus_Add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.Txt_Cus_Add.StyleName = "Caption"
        Me.Txt_Cus_Add.Value = "Txt_Cus_Add "
        '
        'T1_ID
        '
        Me.T1_ID.CanGrow = True
        Me.T1_ID.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.811R), Telerik.Reporting.Drawing.Unit.Cm(1.576R))
        Me.T1_ID.Name = "T1_ID"
        Me.T1_ID.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T1_ID.Style.Font.Bold = True
        Me.T1_ID.Style.Font.Name = "Angsana New"
        Me.T1_ID.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T1_ID.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T1_ID.StyleName = "Caption"
        Me.T1_ID.Value = "T1_ID"
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = True
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.409R), Telerik.Reporting.Drawing.Unit.Cm(1.576R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox2.Style.Font.Name = "Angsana New"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.StyleName = "Caption"
        Me.TextBox2.Value = "เลขที่"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = True
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.607R), Telerik.Reporting.Drawing.Unit.Cm(2.176R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.Font.Name = "Angsana New"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.StyleName = "Caption"
        Me.TextBox1.Value = "ทำที่บ้านเลขที่ "
        '
        'T2_Add
        '
        Me.T2_Add.CanGrow = True
        Me.T2_Add.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.411R), Telerik.Reporting.Drawing.Unit.Cm(2.176R))
        Me.T2_Add.Name = "T2_Add"
        Me.T2_Add.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.T2_Add.Style.Font.Name = "Angsana New"
        Me.T2_Add.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T2_Add.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T2_Add.StyleName = "Caption"
        Me.T2_Add.Value = "T2_Add"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.409R), Telerik.Reporting.Drawing.Unit.Cm(2.676R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.TextBox3.Style.Font.Name = "Angsana New"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.StyleName = "Caption"
        Me.TextBox3.Value = "วันที่"
        '
        'T3_Date
        '
        Me.T3_Date.CanGrow = True
        Me.T3_Date.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.811R), Telerik.Reporting.Drawing.Unit.Cm(2.676R))
        Me.T3_Date.Name = "T3_Date"
        Me.T3_Date.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6R), Telerik.Reporting.Drawing.Unit.Cm(0.576R))
        Me.T3_Date.Style.Font.Bold = True
        Me.T3_Date.Style.Font.Name = "Angsana New"
        Me.T3_Date.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T3_Date.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T3_Date.StyleName = "Caption"
        Me.T3_Date.Value = "T3_Date"
        '
        'reportFooter
        '
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(11.622R)
        Me.reportFooter.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox9, Me.T27, Me.TextBox4, Me.TextBox10, Me.TextBox13, Me.T31, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.T30, Me.TextBox23, Me.T29_Phone, Me.T29, Me.TextBox36, Me.TextBox41, Me.TextBox45, Me.T32, Me.TextBox47, Me.TextBox48, Me.TextBox49})
        Me.reportFooter.Name = "reportFooter"
        Me.reportFooter.Style.Font.Name = "Angsana New"
        Me.reportFooter.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = True
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.322R), Telerik.Reporting.Drawing.Unit.Cm(0.488R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.517R))
        Me.TextBox9.Style.Font.Bold = True
        Me.TextBox9.Style.Font.Name = "Angsana New"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.StyleName = "Caption"
        Me.TextBox9.Value = "หมายเหตุ "
        '
        'T27
        '
        Me.T27.CanGrow = True
        Me.T27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.322R), Telerik.Reporting.Drawing.Unit.Cm(1.006R))
        Me.T27.Name = "T27"
        Me.T27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.21R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T27.Style.Font.Name = "Angsana New"
        Me.T27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.T27.StyleName = "Caption"
        Me.T27.Value = "T27"
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = True
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.694R), Telerik.Reporting.Drawing.Unit.Cm(7.022R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox4.Style.Font.Name = "Angsana New"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox4.Style.Visible = True
        Me.TextBox4.StyleName = "Caption"
        Me.TextBox4.Value = "ลงชื่อ"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = True
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(7.022R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.903R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox10.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox10.Style.Font.Name = "Angsana New"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.Style.Visible = True
        Me.TextBox10.StyleName = "Caption"
        Me.TextBox10.Value = ""
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.702R), Telerik.Reporting.Drawing.Unit.Cm(7.022R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.389R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox13.Style.Font.Name = "Angsana New"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox13.Style.Visible = True
        Me.TextBox13.StyleName = "Caption"
        Me.TextBox13.Value = "พยาน"
        '
        'T31
        '
        Me.T31.CanGrow = True
        Me.T31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(7.631R))
        Me.T31.Name = "T31"
        Me.T31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.908R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T31.Style.Font.Name = "Angsana New"
        Me.T31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T31.Style.Visible = True
        Me.T31.StyleName = "Caption"
        Me.T31.Value = "T31"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = True
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.994R), Telerik.Reporting.Drawing.Unit.Cm(4.422R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox18.Style.Font.Name = "Angsana New"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox18.Style.Visible = True
        Me.TextBox18.StyleName = "Caption"
        Me.TextBox18.Value = "ลงชื่อ"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = True
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(4.422R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.908R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox19.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox19.Style.Font.Name = "Angsana New"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.Style.Visible = True
        Me.TextBox19.StyleName = "Caption"
        Me.TextBox19.Value = ""
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = True
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.002R), Telerik.Reporting.Drawing.Unit.Cm(4.422R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.389R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox20.Style.Font.Name = "Angsana New"
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox20.Style.Visible = True
        Me.TextBox20.StyleName = "Caption"
        Me.TextBox20.Value = "เจ้าหนี้"
        '
        'T30
        '
        Me.T30.CanGrow = True
        Me.T30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(5.031R))
        Me.T30.Name = "T30"
        Me.T30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.908R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T30.Style.Font.Name = "Angsana New"
        Me.T30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T30.Style.Visible = True
        Me.T30.StyleName = "Caption"
        Me.T30.Value = "T30"
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = True
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.694R), Telerik.Reporting.Drawing.Unit.Cm(5.639R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox23.Style.Font.Name = "Angsana New"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox23.Style.Visible = True
        Me.TextBox23.StyleName = "Caption"
        Me.TextBox23.Value = "โทร"
        '
        'T29_Phone
        '
        Me.T29_Phone.CanGrow = True
        Me.T29_Phone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(5.639R))
        Me.T29_Phone.Name = "T29_Phone"
        Me.T29_Phone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.908R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T29_Phone.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.T29_Phone.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.T29_Phone.Style.Font.Name = "Angsana New"
        Me.T29_Phone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T29_Phone.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T29_Phone.Style.Visible = True
        Me.T29_Phone.StyleName = "Caption"
        Me.T29_Phone.Value = ""
        '
        'T29
        '
        Me.T29.CanGrow = True
        Me.T29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(5.031R))
        Me.T29.Name = "T29"
        Me.T29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.908R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T29.Style.Font.Name = "Angsana New"
        Me.T29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T29.Style.Visible = True
        Me.T29.StyleName = "Caption"
        Me.T29.Value = "T29"
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = True
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.702R), Telerik.Reporting.Drawing.Unit.Cm(4.422R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.362R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox36.Style.Font.Name = "Angsana New"
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox36.Style.Visible = True
        Me.TextBox36.StyleName = "Caption"
        Me.TextBox36.Value = "ลูกหนี้"
        '
        'TextBox41
        '
        Me.TextBox41.CanGrow = True
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7R), Telerik.Reporting.Drawing.Unit.Cm(4.422R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.908R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox41.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox41.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox41.Style.Font.Name = "Angsana New"
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox41.Style.Visible = True
        Me.TextBox41.StyleName = "Caption"
        Me.TextBox41.Value = ""
        '
        'TextBox45
        '
        Me.TextBox45.CanGrow = True
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.694R), Telerik.Reporting.Drawing.Unit.Cm(4.422R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox45.Style.Font.Name = "Angsana New"
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox45.Style.Visible = True
        Me.TextBox45.StyleName = "Caption"
        Me.TextBox45.Value = "ลงชื่อ"
        '
        'T32
        '
        Me.T32.CanGrow = True
        Me.T32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(7.631R))
        Me.T32.Name = "T32"
        Me.T32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.908R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.T32.Style.Font.Name = "Angsana New"
        Me.T32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.T32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.T32.Style.Visible = True
        Me.T32.StyleName = "Caption"
        Me.T32.Value = "T32"
        '
        'TextBox47
        '
        Me.TextBox47.CanGrow = True
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.976R), Telerik.Reporting.Drawing.Unit.Cm(7.022R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.389R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox47.Style.Font.Name = "Angsana New"
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox47.Style.Visible = True
        Me.TextBox47.StyleName = "Caption"
        Me.TextBox47.Value = "พยาน"
        '
        'TextBox48
        '
        Me.TextBox48.CanGrow = True
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(7.022R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.903R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox48.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox48.Style.Font.Name = "Angsana New"
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox48.Style.Visible = True
        Me.TextBox48.StyleName = "Caption"
        Me.TextBox48.Value = ""
        '
        'TextBox49
        '
        Me.TextBox49.CanGrow = True
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.994R), Telerik.Reporting.Drawing.Unit.Cm(7.022R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox49.Style.Font.Name = "Angsana New"
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox49.Style.Visible = True
        Me.TextBox49.StyleName = "Caption"
        Me.TextBox49.Value = "ลงชื่อ"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.688R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.TextBox6, Me.TextBox28, Me.Txt_Price, Me.TextBox29, Me.p_IDDataTextBox})
        Me.detail.Name = "detail"
        Me.detail.Style.Font.Name = "Angsana New"
        Me.detail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = True
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.87R), Telerik.Reporting.Drawing.Unit.Cm(0.688R))
        Me.TextBox7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox7.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox7.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox7.Style.Color = System.Drawing.Color.Black
        Me.TextBox7.Style.Font.Name = "Angsana New"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.StyleName = "Data"
        Me.TextBox7.Value = "= Fields.EXS_Status"
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = True
        Me.TextBox6.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox6.Format = "{0:N2}"
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.396R), Telerik.Reporting.Drawing.Unit.Cm(0.688R))
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox6.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox6.Style.Color = System.Drawing.Color.Black
        Me.TextBox6.Style.Font.Name = "Angsana New"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.StyleName = "Data"
        Me.TextBox6.Value = "= Fields.EXS_PriceS_Net"
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = True
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.884R), Telerik.Reporting.Drawing.Unit.Cm(0.688R))
        Me.TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox28.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox28.Style.Color = System.Drawing.Color.Black
        Me.TextBox28.Style.Font.Name = "Angsana New"
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox28.StyleName = "Data"
        Me.TextBox28.Value = "= ""  "" +Fields.EXS_CycleDateTH"
        '
        'Txt_Price
        '
        Me.Txt_Price.CanGrow = True
        Me.Txt_Price.Culture = New System.Globalization.CultureInfo("en")
        Me.Txt_Price.Format = "{0:N2}"
        Me.Txt_Price.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.213R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Price.Name = "Txt_Price"
        Me.Txt_Price.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.287R), Telerik.Reporting.Drawing.Unit.Cm(0.688R))
        Me.Txt_Price.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.Txt_Price.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Txt_Price.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_Price.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.Txt_Price.Style.Color = System.Drawing.Color.Black
        Me.Txt_Price.Style.Font.Name = "Angsana New"
        Me.Txt_Price.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_Price.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_Price.StyleName = "Data"
        Me.Txt_Price.Value = "= Fields.EXS_PriceCycle"
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = True
        Me.TextBox29.Culture = New System.Globalization.CultureInfo("en")
        Me.TextBox29.Format = "{0:N2}"
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.884R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.329R), Telerik.Reporting.Drawing.Unit.Cm(0.688R))
        Me.TextBox29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox29.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox29.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox29.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.TextBox29.Style.Color = System.Drawing.Color.Black
        Me.TextBox29.Style.Font.Name = "Angsana New"
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.StyleName = "Data"
        Me.TextBox29.Value = "= Fields.EXS_PriceS"
        '
        'p_IDDataTextBox
        '
        Me.p_IDDataTextBox.CanGrow = True
        Me.p_IDDataTextBox.Culture = New System.Globalization.CultureInfo("en")
        Me.p_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.p_IDDataTextBox.Name = "p_IDDataTextBox"
        Me.p_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.688R))
        Me.p_IDDataTextBox.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDDataTextBox.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.p_IDDataTextBox.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDDataTextBox.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.p_IDDataTextBox.Style.Color = System.Drawing.Color.Black
        Me.p_IDDataTextBox.Style.Font.Name = "Angsana New"
        Me.p_IDDataTextBox.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.p_IDDataTextBox.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.p_IDDataTextBox.StyleName = "Data"
        Me.p_IDDataTextBox.Value = "= Fields.EXS_Cycle"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "Data Source=devpc.example\SQLEXPRESS;Initial Catalog=Database_Purchasecontract;Integrated Security=True"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.ProviderName = "System.Data.SqlClient"
        Me.SqlDataSource1.SelectCommand = "select * , Format(TGURS.EXS_CycleDate,'dd MMMM yyyy','TH')as EXS_CycleDateTH from TB_Guarantee_EX TGUR inner join TB_Guarantee_EX_Sub TGURS ON TGUR.EX_ID=TGURS.EXS_ID"
        '
        'Print_Preview_Guarantee_EX
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.labelsGroupFooterSection
        Group1.GroupHeader = Me.labelsGroupHeaderSection
        Group1.Name = "labelsGroup"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Print_Preview_Guarantee_EX"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Mm(5.0R))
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.77R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
