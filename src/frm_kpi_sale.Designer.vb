Partial Class frm_kpi_sale
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Btn_Print = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_EM_Name = New System.Windows.Forms.ComboBox()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupControl1_Interested = New DevExpress.XtraEditors.GroupControl()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.DataGridView_count_folloDay = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lbl_target_AmontShow = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Search = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Status = New System.Windows.Forms.ComboBox()
        Me.Btn_Search_folloDay = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.PanelControl1_Interested = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.DataGridView1_Interested = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckEdit1_Interested_Month = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.DataGridView2_Interested = New System.Windows.Forms.DataGridView()
        Me.GroupControl2_Reservation = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox4_Agreement = New System.Windows.Forms.GroupBox()
        Me.DataGridView4_Agreement = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SplitterControl3 = New DevExpress.XtraEditors.SplitterControl()
        Me.GroupBox_Reservation = New System.Windows.Forms.GroupBox()
        Me.DataGridView3_Reservation = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelControl3_Size = New DevExpress.XtraEditors.PanelControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_Shows_detail = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_Shows_detail2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_Shows_Reservation_detail = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_Shows_Agreement_detail = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip5_Print_report = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_Print_report_Interested = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_Print_Report_Reservation = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_Print_Report_Agreement = New System.Windows.Forms.ToolStripMenuItem()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.btn_Print_report_follo_day = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupControl1_Interested, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1_Interested.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.DataGridView_count_folloDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.PanelControl1_Interested, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1_Interested.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView1_Interested, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.CheckEdit1_Interested_Month.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView2_Interested, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2_Reservation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2_Reservation.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox4_Agreement.SuspendLayout()
        CType(Me.DataGridView4_Agreement, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Reservation.SuspendLayout()
        CType(Me.DataGridView3_Reservation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3_Size, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3_Size.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.ContextMenuStrip4.SuspendLayout()
        Me.ContextMenuStrip5_Print_report.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1285, 20)
        Me.Lbl_Title.TabIndex = 53
        Me.Lbl_Title.Text = "แสดง kpi ฝ่ายขาย"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Btn_Print)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.Combo_EM_Name)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 20)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(1285, 53)
        Me.GroupBox1.TabIndex = 66
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " ค้นหาข้อมูล"
        '
        'Btn_Print
        '
        Me.Btn_Print.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Print.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Print.Appearance.Options.UseFont = True
        Me.Btn_Print.Appearance.Options.UseForeColor = True
        Me.Btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Print.ImageOptions.Image = My.Resources.Resources.print_32x32
        Me.Btn_Print.Location = New System.Drawing.Point(957, 17)
        Me.Btn_Print.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.Size = New System.Drawing.Size(102, 29)
        Me.Btn_Print.TabIndex = 336
        Me.Btn_Print.Text = "พิมข้อมูล"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(515, 24)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl6.TabIndex = 267
        Me.LabelControl6.Text = "ชื่อพนง. :"
        '
        'Combo_EM_Name
        '
        Me.Combo_EM_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_EM_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_EM_Name.BackColor = System.Drawing.Color.White
        Me.Combo_EM_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_EM_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_EM_Name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_EM_Name.FormattingEnabled = True
        Me.Combo_EM_Name.Location = New System.Drawing.Point(571, 20)
        Me.Combo_EM_Name.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_EM_Name.Name = "Combo_EM_Name"
        Me.Combo_EM_Name.Size = New System.Drawing.Size(236, 26)
        Me.Combo_EM_Name.TabIndex = 266
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Search.Location = New System.Drawing.Point(813, 17)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(100, 30)
        Me.Btn_Search.TabIndex = 72
        Me.Btn_Search.Text = "แสดงข้อมูล"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(266, 24)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(37, 16)
        Me.LabelControl3.TabIndex = 71
        Me.LabelControl3.Text = "ถึงวันที่"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(7, 24)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl2.TabIndex = 70
        Me.LabelControl2.Text = "วันติดตาม :"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(310, 17)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(190, 25)
        Me.DateTimePicker2.TabIndex = 69
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(72, 18)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(190, 25)
        Me.DateTimePicker1.TabIndex = 68
        '
        'GroupControl1_Interested
        '
        Me.GroupControl1_Interested.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1_Interested.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1_Interested.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1_Interested.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1_Interested.CaptionImageOptions.Image = My.Resources.Resources.stackedbar2_16x16
        Me.GroupControl1_Interested.Controls.Add(Me.XtraTabControl2)
        Me.GroupControl1_Interested.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1_Interested.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1_Interested.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl1_Interested.Name = "GroupControl1_Interested"
        Me.GroupControl1_Interested.Size = New System.Drawing.Size(1273, 568)
        Me.GroupControl1_Interested.TabIndex = 119
        Me.GroupControl1_Interested.Text = "1 kpi การติดตามผู้สนใจบ้าน"
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.Location = New System.Drawing.Point(2, 23)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage3
        Me.XtraTabControl2.Size = New System.Drawing.Size(1269, 543)
        Me.XtraTabControl2.TabIndex = 3
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.DataGridView_count_folloDay)
        Me.XtraTabPage3.Controls.Add(Me.GroupBox4)
        Me.XtraTabPage3.ImageOptions.Image = My.Resources.Resources.newgroup_16x16
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1261, 510)
        Me.XtraTabPage3.Text = "1.1 Kpi ติดตามประจำวัน"
        '
        'DataGridView_count_folloDay
        '
        Me.DataGridView_count_folloDay.AllowUserToAddRows = False
        Me.DataGridView_count_folloDay.AllowUserToDeleteRows = False
        Me.DataGridView_count_folloDay.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView_count_folloDay.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_count_folloDay.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView_count_folloDay.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_count_folloDay.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView_count_folloDay.ColumnHeadersHeight = 35
        Me.DataGridView_count_folloDay.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.Column14, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView_count_folloDay.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView_count_folloDay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_count_folloDay.EnableHeadersVisualStyles = False
        Me.DataGridView_count_folloDay.Location = New System.Drawing.Point(0, 50)
        Me.DataGridView_count_folloDay.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView_count_folloDay.Name = "DataGridView_count_folloDay"
        Me.DataGridView_count_folloDay.RowHeadersVisible = False
        Me.DataGridView_count_folloDay.RowHeadersWidth = 30
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView_count_folloDay.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView_count_folloDay.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView_count_folloDay.Size = New System.Drawing.Size(1261, 460)
        Me.DataGridView_count_folloDay.TabIndex = 1
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn17.FillWeight = 40.0!
        Me.DataGridViewTextBoxColumn17.HeaderText = "ลำดับ"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn18.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn18.HeaderText = "วันที่"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn19.HeaderText = "พนง.ติดตาม"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "ผู้สนใจ-เบอร์โทร-การติดตาม-สถานะติดตาม"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'Column14
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column14.HeaderText = "จำนวนติดตาม"
        Me.Column14.Name = "Column14"
        '
        'DataGridViewTextBoxColumn21
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn21.HeaderText = "ค่าที่ทำได้ %"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn22.HeaderText = "ผลการประเมิน"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lbl_target_AmontShow)
        Me.GroupBox4.Controls.Add(Me.LabelControl4)
        Me.GroupBox4.Controls.Add(Me.Txt_Search)
        Me.GroupBox4.Controls.Add(Me.LabelControl5)
        Me.GroupBox4.Controls.Add(Me.Combo_Status)
        Me.GroupBox4.Controls.Add(Me.Btn_Search_folloDay)
        Me.GroupBox4.Controls.Add(Me.LabelControl8)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1261, 50)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "กรองข้อมูล"
        '
        'lbl_target_AmontShow
        '
        Me.lbl_target_AmontShow.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbl_target_AmontShow.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lbl_target_AmontShow.Appearance.Options.UseFont = True
        Me.lbl_target_AmontShow.Appearance.Options.UseForeColor = True
        Me.lbl_target_AmontShow.Location = New System.Drawing.Point(694, 23)
        Me.lbl_target_AmontShow.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.lbl_target_AmontShow.Name = "lbl_target_AmontShow"
        Me.lbl_target_AmontShow.Size = New System.Drawing.Size(110, 16)
        Me.lbl_target_AmontShow.TabIndex = 274
        Me.lbl_target_AmontShow.Text = "เป้าการติดตาม/วัน"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(301, 22)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl4.TabIndex = 277
        Me.LabelControl4.Text = "ค้นหาผู้สนใจ :"
        '
        'Txt_Search
        '
        Me.Txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Search.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Search.Location = New System.Drawing.Point(383, 16)
        Me.Txt_Search.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Txt_Search.Name = "Txt_Search"
        Me.Txt_Search.Size = New System.Drawing.Size(189, 27)
        Me.Txt_Search.TabIndex = 278
        Me.Txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(4, 23)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl5.TabIndex = 276
        Me.LabelControl5.Text = "การติดตาม :"
        '
        'Combo_Status
        '
        Me.Combo_Status.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Status.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Status.BackColor = System.Drawing.Color.White
        Me.Combo_Status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Status.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Status.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Status.FormattingEnabled = True
        Me.Combo_Status.Location = New System.Drawing.Point(78, 19)
        Me.Combo_Status.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Combo_Status.Name = "Combo_Status"
        Me.Combo_Status.Size = New System.Drawing.Size(207, 25)
        Me.Combo_Status.TabIndex = 275
        '
        'Btn_Search_folloDay
        '
        Me.Btn_Search_folloDay.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search_folloDay.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search_folloDay.Appearance.Options.UseFont = True
        Me.Btn_Search_folloDay.Appearance.Options.UseForeColor = True
        Me.Btn_Search_folloDay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search_folloDay.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Search_folloDay.Location = New System.Drawing.Point(575, 17)
        Me.Btn_Search_folloDay.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Search_folloDay.Name = "Btn_Search_folloDay"
        Me.Btn_Search_folloDay.Size = New System.Drawing.Size(100, 26)
        Me.Btn_Search_folloDay.TabIndex = 273
        Me.Btn_Search_folloDay.Text = "แสดงข้อมูล"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(906, 23)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(349, 16)
        Me.LabelControl8.TabIndex = 279
        Me.LabelControl8.Text = "หลักการคิดคำนวน (จำนวนครั้งที่ติดตาม ÷ เป้าหมายรายวัน) × 100"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.SplitterControl1)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl1_Interested)
        Me.XtraTabPage4.Controls.Add(Me.PanelControl5)
        Me.XtraTabPage4.ImageOptions.Image = My.Resources.Resources.newgroup_16x16
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1261, 510)
        Me.XtraTabPage4.Text = "1.2 Kpi ติดตามแยกเป็นสถานะ"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitterControl1.Location = New System.Drawing.Point(0, 244)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(1261, 6)
        Me.SplitterControl1.TabIndex = 3
        Me.SplitterControl1.TabStop = False
        '
        'PanelControl1_Interested
        '
        Me.PanelControl1_Interested.Controls.Add(Me.GroupBox3)
        Me.PanelControl1_Interested.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1_Interested.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1_Interested.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl1_Interested.Name = "PanelControl1_Interested"
        Me.PanelControl1_Interested.Size = New System.Drawing.Size(1261, 250)
        Me.PanelControl1_Interested.TabIndex = 2
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DataGridView1_Interested)
        Me.GroupBox3.Controls.Add(Me.Panel1)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Size = New System.Drawing.Size(1257, 246)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "1 KPI แยกเป็นสถานะ (ผลรวม)"
        '
        'DataGridView1_Interested
        '
        Me.DataGridView1_Interested.AllowUserToAddRows = False
        Me.DataGridView1_Interested.AllowUserToDeleteRows = False
        Me.DataGridView1_Interested.AllowUserToOrderColumns = True
        Me.DataGridView1_Interested.AllowUserToResizeRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1_Interested.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView1_Interested.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1_Interested.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1_Interested.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView1_Interested.ColumnHeadersHeight = 30
        Me.DataGridView1_Interested.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column9, Me.Column6, Me.Column13, Me.Column2, Me.Column7, Me.Column3, Me.Column4})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1_Interested.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView1_Interested.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1_Interested.EnableHeadersVisualStyles = False
        Me.DataGridView1_Interested.Location = New System.Drawing.Point(2, 44)
        Me.DataGridView1_Interested.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.DataGridView1_Interested.Name = "DataGridView1_Interested"
        Me.DataGridView1_Interested.RowHeadersWidth = 25
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1_Interested.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView1_Interested.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1_Interested.Size = New System.Drawing.Size(1253, 199)
        Me.DataGridView1_Interested.TabIndex = 2
        '
        'Column1
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column1.FillWeight = 50.0!
        Me.Column1.HeaderText = "ลำดับ"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column9
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column9.FillWeight = 60.0!
        Me.Column9.HeaderText = "เดือน ปี"
        Me.Column9.Name = "Column9"
        '
        'Column6
        '
        Me.Column6.FillWeight = 80.0!
        Me.Column6.HeaderText = "สถานะการติดตาม"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column13
        '
        Me.Column13.HeaderText = "คำอธิบายของเป้าหมาย"
        Me.Column13.Name = "Column13"
        '
        'Column2
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column2.FillWeight = 60.0!
        Me.Column2.HeaderText = "เป้าหมาย"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column7
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column7.HeaderText = "ค่าที่ทำได้"
        Me.Column7.Name = "Column7"
        '
        'Column3
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column3.HeaderText = "ค่าที่ทำได้ %"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle19
        Me.Column4.FillWeight = 200.0!
        Me.Column4.HeaderText = "ผลการประเมิน"
        Me.Column4.Name = "Column4"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LabelControl7)
        Me.Panel1.Controls.Add(Me.CheckEdit1_Interested_Month)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(2, 19)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1253, 25)
        Me.Panel1.TabIndex = 3
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(980, 5)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(266, 16)
        Me.LabelControl7.TabIndex = 0
        Me.LabelControl7.Text = "หลักการคิดคำนวน (ค่าที่ทำได้ ÷ เป้าหมาย) × 100"
        '
        'CheckEdit1_Interested_Month
        '
        Me.CheckEdit1_Interested_Month.Location = New System.Drawing.Point(61, 3)
        Me.CheckEdit1_Interested_Month.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckEdit1_Interested_Month.Name = "CheckEdit1_Interested_Month"
        Me.CheckEdit1_Interested_Month.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckEdit1_Interested_Month.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit1_Interested_Month.Properties.Caption = " แสดงรายเดือน"
        Me.CheckEdit1_Interested_Month.Size = New System.Drawing.Size(185, 20)
        Me.CheckEdit1_Interested_Month.TabIndex = 0
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupBox2)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl5.Location = New System.Drawing.Point(0, 250)
        Me.PanelControl5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(1261, 260)
        Me.PanelControl5.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DataGridView2_Interested)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(1257, 256)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2 KPI แยกเป็นสถานะ (แยกตามชื่อ พนง.ขาย)"
        '
        'DataGridView2_Interested
        '
        Me.DataGridView2_Interested.AllowUserToAddRows = False
        Me.DataGridView2_Interested.AllowUserToDeleteRows = False
        Me.DataGridView2_Interested.AllowUserToOrderColumns = True
        Me.DataGridView2_Interested.AllowUserToResizeRows = False
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView2_Interested.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView2_Interested.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2_Interested.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2_Interested.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridView2_Interested.ColumnHeadersHeight = 50
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2_Interested.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView2_Interested.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2_Interested.EnableHeadersVisualStyles = False
        Me.DataGridView2_Interested.Location = New System.Drawing.Point(2, 19)
        Me.DataGridView2_Interested.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.DataGridView2_Interested.Name = "DataGridView2_Interested"
        Me.DataGridView2_Interested.ReadOnly = True
        Me.DataGridView2_Interested.RowHeadersWidth = 25
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView2_Interested.RowsDefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView2_Interested.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView2_Interested.Size = New System.Drawing.Size(1253, 234)
        Me.DataGridView2_Interested.TabIndex = 3
        '
        'GroupControl2_Reservation
        '
        Me.GroupControl2_Reservation.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2_Reservation.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl2_Reservation.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2_Reservation.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2_Reservation.CaptionImageOptions.Image = My.Resources.Resources.fullstackedbar2_16x16
        Me.GroupControl2_Reservation.Controls.Add(Me.PanelControl1)
        Me.GroupControl2_Reservation.Controls.Add(Me.SplitterControl3)
        Me.GroupControl2_Reservation.Controls.Add(Me.GroupBox_Reservation)
        Me.GroupControl2_Reservation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2_Reservation.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2_Reservation.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.GroupControl2_Reservation.Name = "GroupControl2_Reservation"
        Me.GroupControl2_Reservation.Size = New System.Drawing.Size(1277, 572)
        Me.GroupControl2_Reservation.TabIndex = 282
        Me.GroupControl2_Reservation.Text = "2 KPI เปิดใบจองบ้าน  เปิดใบสัญญาซื้อขาย"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox4_Agreement)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(2, 364)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1273, 206)
        Me.PanelControl1.TabIndex = 3
        '
        'GroupBox4_Agreement
        '
        Me.GroupBox4_Agreement.Controls.Add(Me.DataGridView4_Agreement)
        Me.GroupBox4_Agreement.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4_Agreement.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4_Agreement.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox4_Agreement.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox4_Agreement.Name = "GroupBox4_Agreement"
        Me.GroupBox4_Agreement.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox4_Agreement.Size = New System.Drawing.Size(1269, 202)
        Me.GroupBox4_Agreement.TabIndex = 2
        Me.GroupBox4_Agreement.TabStop = False
        Me.GroupBox4_Agreement.Text = "2. KPI การเปิดใบสัญญาซื้อขาย"
        '
        'DataGridView4_Agreement
        '
        Me.DataGridView4_Agreement.AllowUserToAddRows = False
        Me.DataGridView4_Agreement.AllowUserToDeleteRows = False
        Me.DataGridView4_Agreement.AllowUserToOrderColumns = True
        Me.DataGridView4_Agreement.AllowUserToResizeRows = False
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView4_Agreement.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView4_Agreement.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView4_Agreement.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4_Agreement.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView4_Agreement.ColumnHeadersHeight = 30
        Me.DataGridView4_Agreement.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView4_Agreement.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridView4_Agreement.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView4_Agreement.EnableHeadersVisualStyles = False
        Me.DataGridView4_Agreement.Location = New System.Drawing.Point(2, 19)
        Me.DataGridView4_Agreement.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.DataGridView4_Agreement.Name = "DataGridView4_Agreement"
        Me.DataGridView4_Agreement.RowHeadersWidth = 25
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView4_Agreement.RowsDefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridView4_Agreement.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView4_Agreement.Size = New System.Drawing.Size(1265, 180)
        Me.DataGridView4_Agreement.TabIndex = 2
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn8.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "ลำดับ"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn9.HeaderText = "เดือน ปี"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn10.HeaderText = "ชื่อพนง.ขาย"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn11.HeaderText = "เป้าหมาย(ใบสัญญา)"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn12.HeaderText = "ค่าที่ทำได้"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn13.HeaderText = "ค่าที่ทำได้ %"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn14.HeaderText = "ยอดในใบสัญญา"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridViewTextBoxColumn15.HeaderText = "ยอดที่รับชำระแล้ว"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewTextBoxColumn16.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn16.HeaderText = "ค่าประเมิน"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'SplitterControl3
        '
        Me.SplitterControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitterControl3.Location = New System.Drawing.Point(2, 358)
        Me.SplitterControl3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SplitterControl3.Name = "SplitterControl3"
        Me.SplitterControl3.Size = New System.Drawing.Size(1273, 6)
        Me.SplitterControl3.TabIndex = 2
        Me.SplitterControl3.TabStop = False
        '
        'GroupBox_Reservation
        '
        Me.GroupBox_Reservation.Controls.Add(Me.DataGridView3_Reservation)
        Me.GroupBox_Reservation.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox_Reservation.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_Reservation.Location = New System.Drawing.Point(2, 23)
        Me.GroupBox_Reservation.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_Reservation.Name = "GroupBox_Reservation"
        Me.GroupBox_Reservation.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox_Reservation.Size = New System.Drawing.Size(1273, 335)
        Me.GroupBox_Reservation.TabIndex = 1
        Me.GroupBox_Reservation.TabStop = False
        Me.GroupBox_Reservation.Text = "1. KPI การเปิดใบจองบ้าน"
        '
        'DataGridView3_Reservation
        '
        Me.DataGridView3_Reservation.AllowUserToAddRows = False
        Me.DataGridView3_Reservation.AllowUserToDeleteRows = False
        Me.DataGridView3_Reservation.AllowUserToOrderColumns = True
        Me.DataGridView3_Reservation.AllowUserToResizeRows = False
        DataGridViewCellStyle36.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView3_Reservation.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridView3_Reservation.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView3_Reservation.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3_Reservation.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridView3_Reservation.ColumnHeadersHeight = 30
        Me.DataGridView3_Reservation.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Column8, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn3, Me.Column5, Me.DataGridViewTextBoxColumn7})
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3_Reservation.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridView3_Reservation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3_Reservation.EnableHeadersVisualStyles = False
        Me.DataGridView3_Reservation.Location = New System.Drawing.Point(2, 19)
        Me.DataGridView3_Reservation.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.DataGridView3_Reservation.Name = "DataGridView3_Reservation"
        Me.DataGridView3_Reservation.RowHeadersWidth = 25
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView3_Reservation.RowsDefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridView3_Reservation.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView3_Reservation.Size = New System.Drawing.Size(1269, 313)
        Me.DataGridView3_Reservation.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn1.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "ลำดับ"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle41
        Me.Column8.HeaderText = "เดือน ปี"
        Me.Column8.Name = "Column8"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.FillWeight = 80.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "ชื่อพนง.ขาย"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn4.HeaderText = "เป้าหมาย(ใบจอง)"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn5.HeaderText = "ค่าที่ทำได้"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn6.HeaderText = "ค่าที่ทำได้ %"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn3.HeaderText = "ยอดในใบจอง"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'Column5
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle46
        Me.Column5.HeaderText = "ยอดที่รับชำระแล้ว"
        Me.Column5.Name = "Column5"
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle47
        Me.DataGridViewTextBoxColumn7.FillWeight = 200.0!
        Me.DataGridViewTextBoxColumn7.HeaderText = "ค่าประเมิน"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'PanelControl3_Size
        '
        Me.PanelControl3_Size.AllowTouchScroll = True
        Me.PanelControl3_Size.Controls.Add(Me.GroupControl1_Interested)
        Me.PanelControl3_Size.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3_Size.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3_Size.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl3_Size.Name = "PanelControl3_Size"
        Me.PanelControl3_Size.Size = New System.Drawing.Size(1277, 572)
        Me.PanelControl3_Size.TabIndex = 120
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_Shows_detail})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(169, 42)
        '
        'btn_Shows_detail
        '
        Me.btn_Shows_detail.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Shows_detail.ForeColor = System.Drawing.Color.Blue
        Me.btn_Shows_detail.Image = My.Resources.Resources.next_32x32
        Me.btn_Shows_detail.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Shows_detail.Name = "btn_Shows_detail"
        Me.btn_Shows_detail.Size = New System.Drawing.Size(168, 38)
        Me.btn_Shows_detail.Text = "1. แสดงข้อมูล"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_Shows_detail2})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(169, 42)
        '
        'btn_Shows_detail2
        '
        Me.btn_Shows_detail2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Shows_detail2.ForeColor = System.Drawing.Color.Blue
        Me.btn_Shows_detail2.Image = My.Resources.Resources.next_32x32
        Me.btn_Shows_detail2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Shows_detail2.Name = "btn_Shows_detail2"
        Me.btn_Shows_detail2.Size = New System.Drawing.Size(168, 38)
        Me.btn_Shows_detail2.Text = "1. แสดงข้อมูล"
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_Shows_Reservation_detail})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(169, 42)
        '
        'btn_Shows_Reservation_detail
        '
        Me.btn_Shows_Reservation_detail.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Shows_Reservation_detail.ForeColor = System.Drawing.Color.Blue
        Me.btn_Shows_Reservation_detail.Image = My.Resources.Resources.next_32x32
        Me.btn_Shows_Reservation_detail.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Shows_Reservation_detail.Name = "btn_Shows_Reservation_detail"
        Me.btn_Shows_Reservation_detail.Size = New System.Drawing.Size(168, 38)
        Me.btn_Shows_Reservation_detail.Text = "1. แสดงข้อมูล"
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_Shows_Agreement_detail})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip4.Size = New System.Drawing.Size(169, 42)
        '
        'btn_Shows_Agreement_detail
        '
        Me.btn_Shows_Agreement_detail.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Shows_Agreement_detail.ForeColor = System.Drawing.Color.Blue
        Me.btn_Shows_Agreement_detail.Image = My.Resources.Resources.next_32x32
        Me.btn_Shows_Agreement_detail.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Shows_Agreement_detail.Name = "btn_Shows_Agreement_detail"
        Me.btn_Shows_Agreement_detail.Size = New System.Drawing.Size(168, 38)
        Me.btn_Shows_Agreement_detail.Text = "1. แสดงข้อมูล"
        '
        'ContextMenuStrip5_Print_report
        '
        Me.ContextMenuStrip5_Print_report.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_Print_report_follo_day, Me.btn_Print_report_Interested, Me.btn_Print_Report_Reservation, Me.btn_Print_Report_Agreement})
        Me.ContextMenuStrip5_Print_report.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip5_Print_report.Size = New System.Drawing.Size(304, 178)
        '
        'btn_Print_report_Interested
        '
        Me.btn_Print_report_Interested.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Print_report_Interested.ForeColor = System.Drawing.Color.Blue
        Me.btn_Print_report_Interested.Image = My.Resources.Resources.newgroup_32x32
        Me.btn_Print_report_Interested.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Print_report_Interested.Name = "btn_Print_report_Interested"
        Me.btn_Print_report_Interested.Size = New System.Drawing.Size(298, 38)
        Me.btn_Print_report_Interested.Text = "2. Kpi ติดตามผู้สนใจ(แยกสถานะ)"
        '
        'btn_Print_Report_Reservation
        '
        Me.btn_Print_Report_Reservation.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Print_Report_Reservation.ForeColor = System.Drawing.Color.Blue
        Me.btn_Print_Report_Reservation.Image = My.Resources.Resources.bofileattachment_32x32
        Me.btn_Print_Report_Reservation.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Print_Report_Reservation.Name = "btn_Print_Report_Reservation"
        Me.btn_Print_Report_Reservation.Size = New System.Drawing.Size(298, 38)
        Me.btn_Print_Report_Reservation.Text = "3. Kpi เปิดใบจอง"
        '
        'btn_Print_Report_Agreement
        '
        Me.btn_Print_Report_Agreement.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Print_Report_Agreement.ForeColor = System.Drawing.Color.Blue
        Me.btn_Print_Report_Agreement.Image = My.Resources.Resources.bofileattachment_32x32
        Me.btn_Print_Report_Agreement.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Print_Report_Agreement.Name = "btn_Print_Report_Agreement"
        Me.btn_Print_Report_Agreement.Size = New System.Drawing.Size(298, 38)
        Me.btn_Print_Report_Agreement.Text = "4. Kpi เปิดใบสัญญา"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 73)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1285, 605)
        Me.XtraTabControl1.TabIndex = 283
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3_Size)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.newgroup_16x16
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1277, 572)
        Me.XtraTabPage1.Text = "1. Kpi ติดตามผู้สนใจบ้าน"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl2_Reservation)
        Me.XtraTabPage2.ImageOptions.Image = My.Resources.Resources.bofileattachment_16x16
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1277, 572)
        Me.XtraTabPage2.Text = "2. Kpi สัญญาจองและซื้อขาย"
        '
        'btn_Print_report_follo_day
        '
        Me.btn_Print_report_follo_day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Print_report_follo_day.ForeColor = System.Drawing.Color.Blue
        Me.btn_Print_report_follo_day.Image = My.Resources.Resources.newgroup_32x32
        Me.btn_Print_report_follo_day.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Print_report_follo_day.Name = "btn_Print_report_follo_day"
        Me.btn_Print_report_follo_day.Size = New System.Drawing.Size(303, 38)
        Me.btn_Print_report_follo_day.Text = "1. Kpi จำนวนครั้งติดตาม(ประจำวัน)"
        '
        'frm_kpi_sale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1285, 678)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "frm_kpi_sale"
        Me.Text = "แสดง kpi ฝ่ายขาย"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupControl1_Interested, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1_Interested.ResumeLayout(False)
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.DataGridView_count_folloDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.PanelControl1_Interested, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1_Interested.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DataGridView1_Interested, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.CheckEdit1_Interested_Month.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DataGridView2_Interested, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2_Reservation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2_Reservation.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox4_Agreement.ResumeLayout(False)
        CType(Me.DataGridView4_Agreement, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Reservation.ResumeLayout(False)
        CType(Me.DataGridView3_Reservation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3_Size, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3_Size.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ContextMenuStrip4.ResumeLayout(False)
        Me.ContextMenuStrip5_Print_report.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
