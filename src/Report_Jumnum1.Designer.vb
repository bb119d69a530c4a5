<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Report_Jumnum1
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_Jumnum1))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Btn_Open_Cus = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Txt_Cusname_Search = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.ReportBook1 = New Telerik.Reporting.ReportBook()
        Me.ReportViewer_Jumnum = New Telerik.ReportViewer.WinForms.ReportViewer()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Report_Dok = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Dok_Day = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Dok_Mouth = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Ount_Off = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Reduction = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Bil_type_pay = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Money = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Money1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Report_Money2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Lood = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Lood1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Lood2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_prd_story = New System.Windows.Forms.ToolStripMenuItem()
        Me.Report_Summary_day = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Btn_Open_Cus)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.Txt_Cusname_Search)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(10, 4)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(1189, 60)
        Me.GroupBox1.TabIndex = 174
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "เลือกการแสดงรายงาน"
        '
        'Btn_Open_Cus
        '
        Me.Btn_Open_Cus.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open_Cus.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Btn_Open_Cus.Appearance.Options.UseFont = True
        Me.Btn_Open_Cus.Appearance.Options.UseForeColor = True
        Me.Btn_Open_Cus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Open_Cus.ImageOptions.Image = CType(resources.GetObject("Btn_Open_Cus.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Open_Cus.Location = New System.Drawing.Point(867, 28)
        Me.Btn_Open_Cus.Name = "Btn_Open_Cus"
        Me.Btn_Open_Cus.Size = New System.Drawing.Size(35, 24)
        Me.Btn_Open_Cus.TabIndex = 166
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(271, 32)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(37, 16)
        Me.LabelControl2.TabIndex = 165
        Me.LabelControl2.Text = "ถึงวันที่"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(2, 30)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(84, 16)
        Me.LabelControl5.TabIndex = 163
        Me.LabelControl5.Text = "วันที่เข้าบริการ :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(95, 27)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(170, 25)
        Me.DateTimePicker1.TabIndex = 162
        Me.DateTimePicker1.Value = New Date(2023, 1, 13, 20, 11, 50, 0)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(314, 26)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(174, 25)
        Me.DateTimePicker2.TabIndex = 164
        Me.DateTimePicker2.Value = New Date(2023, 1, 13, 20, 12, 4, 0)
        '
        'Txt_Cusname_Search
        '
        Me.Txt_Cusname_Search.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Cusname_Search.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Cusname_Search.BackColor = System.Drawing.Color.White
        Me.Txt_Cusname_Search.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Cusname_Search.ForeColor = System.Drawing.Color.Black
        Me.Txt_Cusname_Search.FormattingEnabled = True
        Me.Txt_Cusname_Search.Location = New System.Drawing.Point(576, 27)
        Me.Txt_Cusname_Search.Name = "Txt_Cusname_Search"
        Me.Txt_Cusname_Search.Size = New System.Drawing.Size(285, 26)
        Me.Txt_Cusname_Search.TabIndex = 153
        Me.Txt_Cusname_Search.Text = "ทั้งหมด"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(508, 30)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(62, 18)
        Me.LabelControl1.TabIndex = 112
        Me.LabelControl1.Text = "ชื่อลูกค้า :"
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = My.Resources.Resources.printpreview_32x32
        Me.Btn_Search.Location = New System.Drawing.Point(923, 20)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(139, 37)
        Me.Btn_Search.TabIndex = 111
        Me.Btn_Search.Text = "แสดงรายงาน"
        '
        'ReportViewer_Jumnum
        '
        Me.ReportViewer_Jumnum.AccessibilityKeyMap = Nothing
        Me.ReportViewer_Jumnum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer_Jumnum.Location = New System.Drawing.Point(0, 68)
        Me.ReportViewer_Jumnum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ReportViewer_Jumnum.Name = "ReportViewer_Jumnum"
        Me.ReportViewer_Jumnum.Size = New System.Drawing.Size(1204, 514)
        Me.ReportViewer_Jumnum.TabIndex = 175
        Me.ReportViewer_Jumnum.ViewMode = Telerik.ReportViewer.WinForms.ViewMode.PrintPreview
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1204, 68)
        Me.PanelControl1.TabIndex = 176
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Report_Money, Me.Btn_Lood, Me.Btn_Report_Dok, Me.Btn_Report_Ount_Off, Me.Report_Summary_day, Me.Btn_Report_Reduction, Me.Btn_Report_Bil_type_pay, Me.Btn_prd_story})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(333, 436)
        '
        'Btn_Report_Dok
        '
        Me.Btn_Report_Dok.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Report_Dok_Day, Me.Btn_Report_Dok_Mouth})
        Me.Btn_Report_Dok.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Report_Dok.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Report_Dok.Image = CType(resources.GetObject("Btn_Report_Dok.Image"), System.Drawing.Image)
        Me.Btn_Report_Dok.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Dok.Name = "Btn_Report_Dok"
        Me.Btn_Report_Dok.Size = New System.Drawing.Size(332, 54)
        Me.Btn_Report_Dok.Text = "3. รับเงิน-ต่อดอกเบี้ย"
        '
        'Btn_Report_Dok_Day
        '
        Me.Btn_Report_Dok_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Report_Dok_Day.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Report_Dok_Day.Image = My.Resources.Resources.next_32x32
        Me.Btn_Report_Dok_Day.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Dok_Day.Name = "Btn_Report_Dok_Day"
        Me.Btn_Report_Dok_Day.Size = New System.Drawing.Size(206, 38)
        Me.Btn_Report_Dok_Day.Text = "1.1 แสดงรายวัน"
        '
        'Btn_Report_Dok_Mouth
        '
        Me.Btn_Report_Dok_Mouth.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Report_Dok_Mouth.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Report_Dok_Mouth.Image = My.Resources.Resources.next_32x32
        Me.Btn_Report_Dok_Mouth.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Dok_Mouth.Name = "Btn_Report_Dok_Mouth"
        Me.Btn_Report_Dok_Mouth.Size = New System.Drawing.Size(206, 38)
        Me.Btn_Report_Dok_Mouth.Text = "1.2 แสดงรายเดือน"
        '
        'Btn_Report_Ount_Off
        '
        Me.Btn_Report_Ount_Off.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Report_Ount_Off.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Report_Ount_Off.Image = CType(resources.GetObject("Btn_Report_Ount_Off.Image"), System.Drawing.Image)
        Me.Btn_Report_Ount_Off.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Ount_Off.Name = "Btn_Report_Ount_Off"
        Me.Btn_Report_Ount_Off.Size = New System.Drawing.Size(332, 54)
        Me.Btn_Report_Ount_Off.Text = "4. รับเงิน-การไถ่ถอน"
        '
        'Btn_Report_Reduction
        '
        Me.Btn_Report_Reduction.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Report_Reduction.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Report_Reduction.Image = My.Resources.Resources.accounting_32x32
        Me.Btn_Report_Reduction.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Reduction.Name = "Btn_Report_Reduction"
        Me.Btn_Report_Reduction.Size = New System.Drawing.Size(332, 54)
        Me.Btn_Report_Reduction.Text = "6. รับเงิน-ตัดลดเงินต้น"
        '
        'Btn_Report_Bil_type_pay
        '
        Me.Btn_Report_Bil_type_pay.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Report_Bil_type_pay.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Report_Bil_type_pay.Image = My.Resources.Resources.calculatesheet_32x32
        Me.Btn_Report_Bil_type_pay.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Bil_type_pay.Name = "Btn_Report_Bil_type_pay"
        Me.Btn_Report_Bil_type_pay.Size = New System.Drawing.Size(332, 54)
        Me.Btn_Report_Bil_type_pay.Text = "7. รับเงิน-หักดอกเบีัยล่วงหน้า"
        '
        'Btn_Report_Money
        '
        Me.Btn_Report_Money.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Report_Money1, Me.Btn_Report_Money2})
        Me.Btn_Report_Money.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Report_Money.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Report_Money.Image = CType(resources.GetObject("Btn_Report_Money.Image"), System.Drawing.Image)
        Me.Btn_Report_Money.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Money.Name = "Btn_Report_Money"
        Me.Btn_Report_Money.Size = New System.Drawing.Size(332, 54)
        Me.Btn_Report_Money.Text = "1. จ่ายเงินต้น(ทำสัญญาขายฝาก)"
        '
        'Btn_Report_Money1
        '
        Me.Btn_Report_Money1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Report_Money1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Report_Money1.Image = My.Resources.Resources.next_32x32
        Me.Btn_Report_Money1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Money1.Name = "Btn_Report_Money1"
        Me.Btn_Report_Money1.Size = New System.Drawing.Size(198, 38)
        Me.Btn_Report_Money1.Text = "5.1 แสดงรายวัน"
        '
        'Btn_Report_Money2
        '
        Me.Btn_Report_Money2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Report_Money2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Report_Money2.Image = My.Resources.Resources.next_32x32
        Me.Btn_Report_Money2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Report_Money2.Name = "Btn_Report_Money2"
        Me.Btn_Report_Money2.Size = New System.Drawing.Size(198, 38)
        Me.Btn_Report_Money2.Text = "5.2 แสดงทั้งหมด"
        '
        'Btn_Lood
        '
        Me.Btn_Lood.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Lood1, Me.Btn_Lood2})
        Me.Btn_Lood.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Lood.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Lood.Image = CType(resources.GetObject("Btn_Lood.Image"), System.Drawing.Image)
        Me.Btn_Lood.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Lood.Name = "Btn_Lood"
        Me.Btn_Lood.Size = New System.Drawing.Size(332, 54)
        Me.Btn_Lood.Text = "2. ต้นทุน(บิลหลุดสัญญา)"
        '
        'Btn_Lood1
        '
        Me.Btn_Lood1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Lood1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Lood1.Image = My.Resources.Resources.next_32x32
        Me.Btn_Lood1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Lood1.Name = "Btn_Lood1"
        Me.Btn_Lood1.Size = New System.Drawing.Size(198, 38)
        Me.Btn_Lood1.Text = "6.1 แสดงรายวัน"
        '
        'Btn_Lood2
        '
        Me.Btn_Lood2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Lood2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_Lood2.Image = My.Resources.Resources.next_32x32
        Me.Btn_Lood2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Lood2.Name = "Btn_Lood2"
        Me.Btn_Lood2.Size = New System.Drawing.Size(198, 38)
        Me.Btn_Lood2.Text = "6.2 แสดงทั้งหมด"
        '
        'Btn_prd_story
        '
        Me.Btn_prd_story.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Btn_prd_story.ForeColor = System.Drawing.Color.Blue
        Me.Btn_prd_story.Image = My.Resources.Resources.textbox_32x32
        Me.Btn_prd_story.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_prd_story.Name = "Btn_prd_story"
        Me.Btn_prd_story.Size = New System.Drawing.Size(332, 54)
        Me.Btn_prd_story.Text = "8. รายงานบัญชีการค้าของเก่า"
        '
        'Report_Summary_day
        '
        Me.Report_Summary_day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Report_Summary_day.Image = My.Resources.Resources.textbox_32x32
        Me.Report_Summary_day.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Report_Summary_day.Name = "Report_Summary_day"
        Me.Report_Summary_day.Size = New System.Drawing.Size(332, 54)
        Me.Report_Summary_day.Text = "5. รายงานสรุปยอดเงินรับจำนำ"
        '
        'Report_Jumnum1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1204, 582)
        Me.Controls.Add(Me.ReportViewer_Jumnum)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("Report_Jumnum1.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Report_Jumnum1"
        Me.Text = "รายงานจำนำ-ขายฝาก"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ReportBook1 As Telerik.Reporting.ReportBook
    Friend WithEvents ReportViewer_Jumnum As Telerik.ReportViewer.WinForms.ReportViewer
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Txt_Cusname_Search As ComboBox
    Friend WithEvents Btn_Open_Cus As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Report_Dok As ToolStripMenuItem
    Friend WithEvents Btn_Report_Ount_Off As ToolStripMenuItem
    Friend WithEvents Btn_Report_Money As ToolStripMenuItem
    Friend WithEvents Btn_Report_Dok_Day As ToolStripMenuItem
    Friend WithEvents Btn_Report_Dok_Mouth As ToolStripMenuItem
    Friend WithEvents Btn_Lood As ToolStripMenuItem
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents Btn_Report_Money1 As ToolStripMenuItem
    Friend WithEvents Btn_Report_Money2 As ToolStripMenuItem
    Friend WithEvents Btn_Lood1 As ToolStripMenuItem
    Friend WithEvents Btn_Lood2 As ToolStripMenuItem
    Friend WithEvents Btn_Report_Reduction As ToolStripMenuItem
    Friend WithEvents Btn_Report_Bil_type_pay As ToolStripMenuItem
    Friend WithEvents Btn_prd_story As ToolStripMenuItem
    Friend WithEvents Report_Summary_day As ToolStripMenuItem
End Class
