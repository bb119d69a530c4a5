Partial Class Preview_Job_Service
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents labelsGroupHeaderSection As Telerik.Reporting.GroupHeaderSection

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents labelsGroupFooterSection As Telerik.Reporting.GroupFooterSection

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents pageHeader As Telerik.Reporting.PageHeaderSection

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents pageFooter As Telerik.Reporting.PageFooterSection

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents reportHeader As Telerik.Reporting.ReportHeaderSection

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents titleTextBox As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents bil_IDCaptionTextBox As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents bil_IDDataTextBox As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents eM_NameCaptionTextBox As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents eM_NameDataTextBox As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents reportFooter As Telerik.Reporting.ReportFooterSection

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents Txt_Barcode128 As Telerik.Reporting.Barcode

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox37 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents Barcode1 As Telerik.Reporting.Barcode

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox59 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox60 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required by the Telerik Reporting Designer
    '''</summary>
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents PictureBox2 As Telerik.Reporting.PictureBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.labelsGroupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.labelsGroupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.pageHeader = New Telerik.Reporting.PageHeaderSection()
        Me.pageFooter = New Telerik.Reporting.PageFooterSection()
        Me.reportHeader = New Telerik.Reporting.ReportHeaderSection()
        Me.titleTextBox = New Telerik.Reporting.TextBox()
        Me.bil_IDCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.bil_IDDataTextBox = New Telerik.Reporting.TextBox()
        Me.eM_NameCaptionTextBox = New Telerik.Reporting.TextBox()
        Me.eM_NameDataTextBox = New Telerik.Reporting.TextBox()
        Me.reportFooter = New Telerik.Reporting.ReportFooterSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Txt_Barcode128 = New Telerik.Reporting.Barcode()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.Barcode1 = New Telerik.Reporting.Barcode()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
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
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SqlDataSource1.ConnectionString = "ElvoVio._0._0.My.MySettings.DatabaseControlNorravia"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.labelsGroupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.labelsGroupHeaderSection.Name = "labelsGroupHeaderSection"
        Me.labelsGroupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.labelsGroupFooterSection.Name = "labelsGroupFooterSection"
        Me.pageHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageHeader.Name = "pageHeader"
        Me.pageFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageFooter.Name = "pageFooter"
        Me.reportHeader.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2R)
        Me.reportHeader.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.titleTextBox, Me.bil_IDCaptionTextBox, Me.bil_IDDataTextBox, Me.eM_NameCaptionTextBox, Me.eM_NameDataTextBox})
        Me.reportHeader.Name = "reportHeader"
        Me.titleTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.titleTextBox.Name = "titleTextBox"
        Me.titleTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.bil_IDCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.bil_IDCaptionTextBox.Name = "bil_IDCaptionTextBox"
        Me.bil_IDCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.bil_IDCaptionTextBox.Value = "bil_ID"
        Me.bil_IDDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.bil_IDDataTextBox.Name = "bil_IDDataTextBox"
        Me.bil_IDDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.bil_IDDataTextBox.Value = "=Fields.bil_ID"
        Me.eM_NameCaptionTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.eM_NameCaptionTextBox.Name = "eM_NameCaptionTextBox"
        Me.eM_NameCaptionTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.eM_NameCaptionTextBox.Value = "eM_Name"
        Me.eM_NameDataTextBox.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.eM_NameDataTextBox.Name = "eM_NameDataTextBox"
        Me.eM_NameDataTextBox.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.eM_NameDataTextBox.Value = "=Fields.eM_Name"
        Me.reportFooter.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.reportFooter.Name = "reportFooter"
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(13.4R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_Barcode128, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.Barcode1, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.PictureBox1, Me.PictureBox2})
        Me.detail.Name = "detail"
        Me.Txt_Barcode128.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Txt_Barcode128.Name = "Txt_Barcode128"
        Me.Txt_Barcode128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(2.4R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(3R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.6R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(3.6R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(3.6R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(3.6R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(4.2R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.8R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(4.8R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(4.8R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(4.8R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(5.4R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(6R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(6R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(6R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.6R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(6.6R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(6.6R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(6.6R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.Barcode1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(7.2R))
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(1.2R))
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(7.2R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.4R), Telerik.Reporting.Drawing.Unit.Cm(7.2R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(8.4R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(8.4R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(8.4R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(8.4R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(9R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(9R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(9R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(9R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(9.6R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(9.6R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(9.6R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(9.6R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(10.2R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(10.2R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(10.2R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(10.2R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(10.8R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(10.8R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8R), Telerik.Reporting.Drawing.Unit.Cm(10.8R))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.2R), Telerik.Reporting.Drawing.Unit.Cm(10.8R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(11.4R))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.4R), Telerik.Reporting.Drawing.Unit.Cm(11.4R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.4R), Telerik.Reporting.Drawing.Unit.Cm(11.4R))
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.labelsGroupHeaderSection, Me.labelsGroupFooterSection, Me.pageHeader, Me.pageFooter, Me.reportHeader, Me.reportFooter, Me.detail})
        Me.Name = "Preview_Job_Service"
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
