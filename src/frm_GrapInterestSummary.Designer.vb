<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_GrapInterestSummary
    Inherits DevExpress.XtraEditors.XtraForm

    'แบบฟอร์มมีการ Dispose ซึ่งเป็นที่อยู่ของรายการคอมโพเนนท์
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'ต้องใช้โดยตัวออกแบบฟอร์ม Windows Forms
    Private components As System.ComponentModel.IContainer

    'หมายเหตุ: ขั้นตอนต่อไปนี้จำเป็นสำหรับตัวออกแบบฟอร์ม Windows Forms
    'สามารถปรับปรุงได้โดยใช้ตัวออกแบบฟอร์ม Windows Form
    'ห้ามปรับเปลี่ยนด้วยตัวแก้ไขร่างกฎ
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim ChartArea1 As DataVisualization.Charting.ChartArea = New DataVisualization.Charting.ChartArea()
        Dim Legend1 As DataVisualization.Charting.Legend = New DataVisualization.Charting.Legend()
        Dim Series1 As DataVisualization.Charting.Series = New DataVisualization.Charting.Series()
        Dim Series2 As DataVisualization.Charting.Series = New DataVisualization.Charting.Series()
        Dim Series3 As DataVisualization.Charting.Series = New DataVisualization.Charting.Series()
        Dim Series4 As DataVisualization.Charting.Series = New DataVisualization.Charting.Series()
        Dim Series5 As DataVisualization.Charting.Series = New DataVisualization.Charting.Series()
        Dim Series6 As DataVisualization.Charting.Series = New DataVisualization.Charting.Series()
        Dim Series7 As DataVisualization.Charting.Series = New DataVisualization.Charting.Series()
        Dim Series8 As DataVisualization.Charting.Series = New DataVisualization.Charting.Series()
        Dim Title1 As DataVisualization.Charting.Title = New DataVisualization.Charting.Title()
        Dim Title2 As DataVisualization.Charting.Title = New DataVisualization.Charting.Title()
        Dim Title3 As DataVisualization.Charting.Title = New DataVisualization.Charting.Title()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox_Report_Type = New System.Windows.Forms.ComboBox()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.CheckEdit8_TotalReceiptsSummary = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit7_RedemptionSummary = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit6_OtherExpensesSummary = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit5_OverduefinesSummary = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit4_InterestSummary = New DevExpress.XtraEditors.CheckEdit()
        Me.ComboBox_Chart_Type = New System.Windows.Forms.ComboBox()
        Me.CheckEdit3_AdvanceInterestSummary = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit2_DefaultSummary = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit1_PrincipalSummary = New DevExpress.XtraEditors.CheckEdit()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.CheckEdit8_TotalReceiptsSummary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit7_RedemptionSummary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit6_OtherExpensesSummary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit5_OverduefinesSummary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit4_InterestSummary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit3_AdvanceInterestSummary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2_DefaultSummary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1_PrincipalSummary.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.ComboBox_Report_Type)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.Btn_Search)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.DateTimePicker2)
        Me.PanelControl1.Controls.Add(Me.DateTimePicker1)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1390, 86)
        Me.PanelControl1.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(1, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 16)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "เรียกดู"
        '
        'ComboBox_Report_Type
        '
        Me.ComboBox_Report_Type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_Report_Type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_Report_Type.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Report_Type.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBox_Report_Type.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Report_Type.FormattingEnabled = True
        Me.ComboBox_Report_Type.Location = New System.Drawing.Point(43, 44)
        Me.ComboBox_Report_Type.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox_Report_Type.Name = "ComboBox_Report_Type"
        Me.ComboBox_Report_Type.Size = New System.Drawing.Size(170, 24)
        Me.ComboBox_Report_Type.TabIndex = 74
        Me.ComboBox_Report_Type.Tag = ""
        Me.ComboBox_Report_Type.Text = "รายวัน"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.CaptionImageOptions.Image = My.Resources.Resources.column_16x16
        Me.GroupControl2.Controls.Add(Me.CheckEdit8_TotalReceiptsSummary)
        Me.GroupControl2.Controls.Add(Me.CheckEdit7_RedemptionSummary)
        Me.GroupControl2.Controls.Add(Me.CheckEdit6_OtherExpensesSummary)
        Me.GroupControl2.Controls.Add(Me.CheckEdit5_OverduefinesSummary)
        Me.GroupControl2.Controls.Add(Me.CheckEdit4_InterestSummary)
        Me.GroupControl2.Controls.Add(Me.ComboBox_Chart_Type)
        Me.GroupControl2.Controls.Add(Me.CheckEdit3_AdvanceInterestSummary)
        Me.GroupControl2.Controls.Add(Me.CheckEdit2_DefaultSummary)
        Me.GroupControl2.Controls.Add(Me.CheckEdit1_PrincipalSummary)
        Me.GroupControl2.Location = New System.Drawing.Point(439, 10)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(939, 70)
        Me.GroupControl2.TabIndex = 73
        Me.GroupControl2.Text = "เลือกเส้นกราฟ"
        '
        'CheckEdit8_TotalReceiptsSummary
        '
        Me.CheckEdit8_TotalReceiptsSummary.Location = New System.Drawing.Point(816, 34)
        Me.CheckEdit8_TotalReceiptsSummary.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckEdit8_TotalReceiptsSummary.Name = "CheckEdit8_TotalReceiptsSummary"
        Me.CheckEdit8_TotalReceiptsSummary.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit8_TotalReceiptsSummary.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckEdit8_TotalReceiptsSummary.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit8_TotalReceiptsSummary.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit8_TotalReceiptsSummary.Properties.Caption = "รวมรับสุทธิ"
        Me.CheckEdit8_TotalReceiptsSummary.Size = New System.Drawing.Size(90, 20)
        Me.CheckEdit8_TotalReceiptsSummary.TabIndex = 73
        '
        'CheckEdit7_RedemptionSummary
        '
        Me.CheckEdit7_RedemptionSummary.Location = New System.Drawing.Point(708, 34)
        Me.CheckEdit7_RedemptionSummary.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckEdit7_RedemptionSummary.Name = "CheckEdit7_RedemptionSummary"
        Me.CheckEdit7_RedemptionSummary.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit7_RedemptionSummary.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckEdit7_RedemptionSummary.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit7_RedemptionSummary.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit7_RedemptionSummary.Properties.Caption = "รับเงินไถ่ถอน"
        Me.CheckEdit7_RedemptionSummary.Size = New System.Drawing.Size(101, 20)
        Me.CheckEdit7_RedemptionSummary.TabIndex = 72
        '
        'CheckEdit6_OtherExpensesSummary
        '
        Me.CheckEdit6_OtherExpensesSummary.Location = New System.Drawing.Point(621, 34)
        Me.CheckEdit6_OtherExpensesSummary.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckEdit6_OtherExpensesSummary.Name = "CheckEdit6_OtherExpensesSummary"
        Me.CheckEdit6_OtherExpensesSummary.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit6_OtherExpensesSummary.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckEdit6_OtherExpensesSummary.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit6_OtherExpensesSummary.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit6_OtherExpensesSummary.Properties.Caption = "รับค่าอื่นๆ"
        Me.CheckEdit6_OtherExpensesSummary.Size = New System.Drawing.Size(80, 20)
        Me.CheckEdit6_OtherExpensesSummary.TabIndex = 71
        '
        'CheckEdit5_OverduefinesSummary
        '
        Me.CheckEdit5_OverduefinesSummary.Location = New System.Drawing.Point(534, 35)
        Me.CheckEdit5_OverduefinesSummary.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckEdit5_OverduefinesSummary.Name = "CheckEdit5_OverduefinesSummary"
        Me.CheckEdit5_OverduefinesSummary.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit5_OverduefinesSummary.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckEdit5_OverduefinesSummary.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit5_OverduefinesSummary.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit5_OverduefinesSummary.Properties.Caption = "รับค่าปรับ"
        Me.CheckEdit5_OverduefinesSummary.Size = New System.Drawing.Size(80, 20)
        Me.CheckEdit5_OverduefinesSummary.TabIndex = 70
        '
        'CheckEdit4_InterestSummary
        '
        Me.CheckEdit4_InterestSummary.Location = New System.Drawing.Point(417, 35)
        Me.CheckEdit4_InterestSummary.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckEdit4_InterestSummary.Name = "CheckEdit4_InterestSummary"
        Me.CheckEdit4_InterestSummary.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit4_InterestSummary.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckEdit4_InterestSummary.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit4_InterestSummary.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit4_InterestSummary.Properties.Caption = "รับชำระดอกเบี้ย"
        Me.CheckEdit4_InterestSummary.Size = New System.Drawing.Size(110, 20)
        Me.CheckEdit4_InterestSummary.TabIndex = 69
        '
        'ComboBox_Chart_Type
        '
        Me.ComboBox_Chart_Type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_Chart_Type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_Chart_Type.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox_Chart_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboBox_Chart_Type.ForeColor = System.Drawing.Color.Black
        Me.ComboBox_Chart_Type.FormattingEnabled = True
        Me.ComboBox_Chart_Type.Location = New System.Drawing.Point(13, 33)
        Me.ComboBox_Chart_Type.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox_Chart_Type.Name = "ComboBox_Chart_Type"
        Me.ComboBox_Chart_Type.Size = New System.Drawing.Size(93, 24)
        Me.ComboBox_Chart_Type.TabIndex = 68
        Me.ComboBox_Chart_Type.Tag = ""
        Me.ComboBox_Chart_Type.Text = "Line"
        '
        'CheckEdit3_AdvanceInterestSummary
        '
        Me.CheckEdit3_AdvanceInterestSummary.Location = New System.Drawing.Point(308, 34)
        Me.CheckEdit3_AdvanceInterestSummary.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckEdit3_AdvanceInterestSummary.Name = "CheckEdit3_AdvanceInterestSummary"
        Me.CheckEdit3_AdvanceInterestSummary.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit3_AdvanceInterestSummary.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckEdit3_AdvanceInterestSummary.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit3_AdvanceInterestSummary.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit3_AdvanceInterestSummary.Properties.Caption = "หักดอกล่วงหน้า"
        Me.CheckEdit3_AdvanceInterestSummary.Size = New System.Drawing.Size(102, 20)
        Me.CheckEdit3_AdvanceInterestSummary.TabIndex = 2
        '
        'CheckEdit2_DefaultSummary
        '
        Me.CheckEdit2_DefaultSummary.Location = New System.Drawing.Point(215, 34)
        Me.CheckEdit2_DefaultSummary.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckEdit2_DefaultSummary.Name = "CheckEdit2_DefaultSummary"
        Me.CheckEdit2_DefaultSummary.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit2_DefaultSummary.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.CheckEdit2_DefaultSummary.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit2_DefaultSummary.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit2_DefaultSummary.Properties.Caption = "หลุดสัญญา"
        Me.CheckEdit2_DefaultSummary.Size = New System.Drawing.Size(86, 20)
        Me.CheckEdit2_DefaultSummary.TabIndex = 1
        '
        'CheckEdit1_PrincipalSummary
        '
        Me.CheckEdit1_PrincipalSummary.Location = New System.Drawing.Point(118, 34)
        Me.CheckEdit1_PrincipalSummary.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckEdit1_PrincipalSummary.Name = "CheckEdit1_PrincipalSummary"
        Me.CheckEdit1_PrincipalSummary.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit1_PrincipalSummary.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.CheckEdit1_PrincipalSummary.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1_PrincipalSummary.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit1_PrincipalSummary.Properties.Caption = "จ่ายเงินต้น"
        Me.CheckEdit1_PrincipalSummary.Size = New System.Drawing.Size(90, 20)
        Me.CheckEdit1_PrincipalSummary.TabIndex = 0
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Search.Location = New System.Drawing.Point(266, 40)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(167, 31)
        Me.Btn_Search.TabIndex = 56
        Me.Btn_Search.Text = "  แสดงข้อมูล  "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(219, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 16)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "ถึงวันที่"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker2.CalendarMonthBackground = System.Drawing.Color.White
        Me.DateTimePicker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(266, 11)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(167, 24)
        Me.DateTimePicker2.TabIndex = 47
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(43, 11)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(170, 24)
        Me.DateTimePicker1.TabIndex = 46
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(8, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 16)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "วันที่"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.ListView1)
        Me.GroupControl1.Controls.Add(Me.SplitterControl1)
        Me.GroupControl1.Controls.Add(Me.Chart1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 86)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1390, 533)
        Me.GroupControl1.TabIndex = 16
        Me.GroupControl1.Text = "ข้อมูลตามวันที่เข้าบริการ"
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView1.AllowColumnReorder = True
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader8, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader4})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(2, 23)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1386, 158)
        Me.ListView1.TabIndex = 4
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "*"
        Me.ColumnHeader1.Width = 40
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "วันที่เข้าบริการ"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 140
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "จ่ายเงินต้น"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader12.Width = 140
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "หลุดสัญญา"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader13.Width = 140
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "หักดอกล่วงหน้า"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader14.Width = 120
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "รับชำระดอกเบี้ย"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 120
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "รับค่าปรับ"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader3.Width = 120
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "รับค่าอื่นๆ"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader5.Width = 120
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "รับเงินไถ่ถอน"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader6.Width = 120
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "รวมรับสุทธิ"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader4.Width = 120
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitterControl1.Location = New System.Drawing.Point(2, 181)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(1386, 6)
        Me.SplitterControl1.TabIndex = 6
        Me.SplitterControl1.TabStop = False
        '
        'Chart1
        '
        ChartArea1.AxisX.Interval = 1.0R
        ChartArea1.AxisX.LabelAutoFitMinFontSize = 10
        ChartArea1.AxisX.MaximumAutoSize = 80.0!
        ChartArea1.AxisX.TitleFont = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Bottom
        Legend1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend1.ForeColor = System.Drawing.Color.Navy
        Legend1.IsTextAutoFit = False
        Legend1.Name = "Legend1"
        Legend1.TitleAlignment = System.Drawing.StringAlignment.Near
        Legend1.TitleFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(2, 187)
        Me.Chart1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Chart1.Name = "Chart1"
        Series1.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series1.BackSecondaryColor = System.Drawing.Color.Maroon
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.Color = System.Drawing.Color.Salmon
        Series1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series1.IsValueShownAsLabel = True
        Series1.LabelBorderWidth = 2
        Series1.LabelForeColor = System.Drawing.Color.Red
        Series1.LabelFormat = "#,##0"
        Series1.Legend = "Legend1"
        Series1.LegendText = " จ่ายเงินต้น"
        Series1.Name = "Series1"
        Series1.ShadowOffset = 2
        Series2.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series2.BackSecondaryColor = System.Drawing.Color.OrangeRed
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.Color = System.Drawing.Color.Salmon
        Series2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series2.IsValueShownAsLabel = True
        Series2.LabelForeColor = System.Drawing.Color.Red
        Series2.LabelFormat = "#,##0"
        Series2.Legend = "Legend1"
        Series2.LegendText = " หลุดสัญญา"
        Series2.Name = "Series2"
        Series2.ShadowOffset = 2
        Series3.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series3.BackSecondaryColor = System.Drawing.Color.CornflowerBlue
        Series3.ChartArea = "ChartArea1"
        Series3.Color = System.Drawing.Color.AliceBlue
        Series3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series3.IsValueShownAsLabel = True
        Series3.LabelFormat = "#,##0"
        Series3.Legend = "Legend1"
        Series3.LegendText = " หักดอกล่วงหน้า"
        Series3.Name = "Series3"
        Series3.ShadowOffset = 2
        Series4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series4.BackSecondaryColor = System.Drawing.Color.RoyalBlue
        Series4.ChartArea = "ChartArea1"
        Series4.Color = System.Drawing.Color.AliceBlue
        Series4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series4.IsValueShownAsLabel = True
        Series4.LabelFormat = "#,##0"
        Series4.Legend = "Legend1"
        Series4.LegendText = " รับชำระดอกเบี้ย"
        Series4.Name = "Series4"
        Series4.ShadowOffset = 2
        Series5.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series5.BackSecondaryColor = System.Drawing.Color.DodgerBlue
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.Color = System.Drawing.Color.AliceBlue
        Series5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series5.IsValueShownAsLabel = True
        Series5.LabelBorderWidth = 2
        Series5.LabelFormat = "#,##0"
        Series5.Legend = "Legend1"
        Series5.LegendText = " รับค่าปรับ"
        Series5.Name = "Series5"
        Series5.ShadowOffset = 2
        Series6.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series6.BackSecondaryColor = System.Drawing.Color.DarkViolet
        Series6.BorderWidth = 2
        Series6.ChartArea = "ChartArea1"
        Series6.Color = System.Drawing.Color.AliceBlue
        Series6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series6.IsValueShownAsLabel = True
        Series6.LabelFormat = "#,##0"
        Series6.Legend = "Legend1"
        Series6.LegendText = " รับค่าอื่นๆ"
        Series6.Name = "Series6"
        Series6.ShadowOffset = 2
        Series7.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series7.BackSecondaryColor = System.Drawing.Color.MediumPurple
        Series7.ChartArea = "ChartArea1"
        Series7.Color = System.Drawing.Color.AliceBlue
        Series7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series7.IsValueShownAsLabel = True
        Series7.LabelFormat = "#,##0"
        Series7.Legend = "Legend1"
        Series7.LegendText = " รับเงินไถ่ถอน"
        Series7.Name = "Series7"
        Series7.ShadowOffset = 2
        Series8.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series8.BackSecondaryColor = System.Drawing.Color.Blue
        Series8.ChartArea = "ChartArea1"
        Series8.Color = System.Drawing.Color.AliceBlue
        Series8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series8.IsValueShownAsLabel = True
        Series8.LabelFormat = "#,##0"
        Series8.Legend = "Legend1"
        Series8.LegendText = " รวมรับสุทธิ"
        Series8.Name = "Series8"
        Series8.ShadowOffset = 2
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Series.Add(Series5)
        Me.Chart1.Series.Add(Series6)
        Me.Chart1.Series.Add(Series7)
        Me.Chart1.Series.Add(Series8)
        Me.Chart1.Size = New System.Drawing.Size(1386, 344)
        Me.Chart1.TabIndex = 5
        Me.Chart1.Text = "Chart1"
        Title1.DockingOffset = 4
        Title1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.ForeColor = System.Drawing.Color.Navy
        Title1.Name = "Title1_Top"
        Title1.Text = "กราฟแสดงการเคลื่อนไหว"
        Title2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Title2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Title2.Name = "Title1_Bottom"
        Title2.Text = "ช่วงจากวันที่ ถึงวันที่"
        Title3.BorderWidth = 2
        Title3.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Title3.DockingOffset = 2
        Title3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Title3.Name = "Title1_Left"
        Title3.Text = "รวม ยอด"
        Me.Chart1.Titles.Add(Title1)
        Me.Chart1.Titles.Add(Title2)
        Me.Chart1.Titles.Add(Title3)
        '
        'frm_GrapInterestSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1390, 619)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "frm_GrapInterestSummary"
        Me.Text = "กราฟแสดงรับเงินจำนำ"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.CheckEdit8_TotalReceiptsSummary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit7_RedemptionSummary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit6_OtherExpensesSummary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit5_OverduefinesSummary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit4_InterestSummary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3_AdvanceInterestSummary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2_DefaultSummary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1_PrincipalSummary.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CheckEdit6_OtherExpensesSummary As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit5_OverduefinesSummary As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit4_InterestSummary As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ComboBox_Chart_Type As ComboBox
    Friend WithEvents CheckEdit3_AdvanceInterestSummary As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit2_DefaultSummary As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit1_PrincipalSummary As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Label6 As Label
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents CheckEdit7_RedemptionSummary As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit8_TotalReceiptsSummary As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader12 As ColumnHeader
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents Label2 As Label
    Friend WithEvents ComboBox_Report_Type As ComboBox
End Class
