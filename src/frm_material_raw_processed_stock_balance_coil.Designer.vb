<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_material_raw_processed_stock_balance_coil
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
        Lbl_Title = New Label()
        PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        GroupBox1 = New GroupBox()
        btn_prin_report = New DevExpress.XtraEditors.CheckButton()
        LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Combo_location = New ComboBox()
        Txt_Search = New TextBox()
        Btn_Search = New DevExpress.XtraEditors.CheckButton()
        LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        ContextMenuStrip1 = New ContextMenuStrip(components)
        btn_print_stock = New ToolStripMenuItem()
        btn_print_stock_strory = New ToolStripMenuItem()
        SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        GroupBox3 = New GroupBox()
        DataGridView1 = New DataGridView()
        Column3 = New DataGridViewTextBoxColumn()
        Column2 = New DataGridViewTextBoxColumn()
        Column13 = New DataGridViewTextBoxColumn()
        Column4 = New DataGridViewTextBoxColumn()
        Column9 = New DataGridViewTextBoxColumn()
        Column10 = New DataGridViewTextBoxColumn()
        Column6 = New DataGridViewTextBoxColumn()
        Column1 = New DataGridViewTextBoxColumn()
        Column5 = New DataGridViewTextBoxColumn()
        Column7 = New DataGridViewTextBoxColumn()
        DataGridView2 = New DataGridView()
        DataGridViewTextBoxColumn2 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn4 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn5 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn6 = New DataGridViewTextBoxColumn()
        Column12 = New DataGridViewTextBoxColumn()
        Column8 = New DataGridViewTextBoxColumn()
        Column14 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn10 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn11 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn12 = New DataGridViewTextBoxColumn()
        PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        GroupBox2 = New GroupBox()
        LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        txt_spec_mat = New TextBox()
        LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        txt_mat_size = New TextBox()
        CType(PanelControl1, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl1.SuspendLayout()
        GroupBox1.SuspendLayout()
        ContextMenuStrip1.SuspendLayout()
        CType(SplitContainerControl1, ComponentModel.ISupportInitialize).BeginInit()
        SplitContainerControl1.SuspendLayout()
        GroupBox3.SuspendLayout()
        CType(DataGridView1, ComponentModel.ISupportInitialize).BeginInit()
        CType(DataGridView2, ComponentModel.ISupportInitialize).BeginInit()
        CType(PanelControl3, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl3.SuspendLayout()
        CType(PanelControl2, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl2.SuspendLayout()
        GroupBox2.SuspendLayout()
        SuspendLayout()
        ' 
        ' Lbl_Title
        ' 
        Lbl_Title.BackColor = Color.FromArgb(CByte(128), CByte(128), CByte(255))
        Lbl_Title.Dock = DockStyle.Top
        Lbl_Title.Font = New Font("Tahoma", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Lbl_Title.ForeColor = Color.LavenderBlush
        Lbl_Title.ImageAlign = ContentAlignment.TopLeft
        Lbl_Title.Location = New Point(0, 0)
        Lbl_Title.Name = "Lbl_Title"
        Lbl_Title.Size = New Size(1301, 20)
        Lbl_Title.TabIndex = 127
        Lbl_Title.Text = "สต็อกเหล็กเลข Coil Slit"
        ' 
        ' PanelControl1
        ' 
        PanelControl1.Controls.Add(GroupBox1)
        PanelControl1.Dock = DockStyle.Top
        PanelControl1.Location = New Point(0, 20)
        PanelControl1.Margin = New Padding(3, 2, 3, 2)
        PanelControl1.Name = "PanelControl1"
        PanelControl1.Size = New Size(1301, 56)
        PanelControl1.TabIndex = 128
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        GroupBox1.Controls.Add(btn_prin_report)
        GroupBox1.Controls.Add(LabelControl9)
        GroupBox1.Controls.Add(Combo_location)
        GroupBox1.Controls.Add(Txt_Search)
        GroupBox1.Controls.Add(Btn_Search)
        GroupBox1.Controls.Add(LabelControl4)
        GroupBox1.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        GroupBox1.Location = New Point(12, 3)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(1277, 49)
        GroupBox1.TabIndex = 217
        GroupBox1.TabStop = False
        GroupBox1.Text = "ค้นหา"
        ' 
        ' btn_prin_report
        ' 
        btn_prin_report.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btn_prin_report.Appearance.ForeColor = Color.Blue
        btn_prin_report.Appearance.Options.UseFont = True
        btn_prin_report.Appearance.Options.UseForeColor = True
        btn_prin_report.Cursor = Cursors.Hand
        btn_prin_report.ImageOptions.Image = My.Resources.Resources.print_32x32
        btn_prin_report.Location = New Point(668, 13)
        btn_prin_report.Margin = New Padding(3, 4, 3, 4)
        btn_prin_report.Name = "btn_prin_report"
        btn_prin_report.Size = New Size(130, 30)
        btn_prin_report.TabIndex = 279
        btn_prin_report.Text = "พิมพ์รายงาน"
        ' 
        ' LabelControl9
        ' 
        LabelControl9.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(222))
        LabelControl9.Appearance.ForeColor = Color.Blue
        LabelControl9.Appearance.Options.UseFont = True
        LabelControl9.Appearance.Options.UseForeColor = True
        LabelControl9.Location = New Point(22, 21)
        LabelControl9.Name = "LabelControl9"
        LabelControl9.Size = New Size(68, 16)
        LabelControl9.TabIndex = 275
        LabelControl9.Text = "สถานที่เก็บ :"
        ' 
        ' Combo_location
        ' 
        Combo_location.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        Combo_location.AutoCompleteSource = AutoCompleteSource.ListItems
        Combo_location.BackColor = SystemColors.Info
        Combo_location.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_location.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Combo_location.ForeColor = Color.Black
        Combo_location.FormattingEnabled = True
        Combo_location.Location = New Point(96, 16)
        Combo_location.Name = "Combo_location"
        Combo_location.Size = New Size(166, 26)
        Combo_location.TabIndex = 274
        ' 
        ' Txt_Search
        ' 
        Txt_Search.BackColor = Color.FromArgb(CByte(255), CByte(255), CByte(192))
        Txt_Search.Font = New Font("Tahoma", 12F, FontStyle.Regular, GraphicsUnit.Point, CByte(222))
        Txt_Search.Location = New Point(317, 15)
        Txt_Search.Margin = New Padding(3, 4, 3, 4)
        Txt_Search.Name = "Txt_Search"
        Txt_Search.Size = New Size(239, 27)
        Txt_Search.TabIndex = 216
        Txt_Search.TextAlign = HorizontalAlignment.Center
        ' 
        ' Btn_Search
        ' 
        Btn_Search.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Btn_Search.Appearance.ForeColor = Color.Blue
        Btn_Search.Appearance.Options.UseFont = True
        Btn_Search.Appearance.Options.UseForeColor = True
        Btn_Search.Cursor = Cursors.Hand
        Btn_Search.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Btn_Search.Location = New Point(562, 14)
        Btn_Search.Margin = New Padding(3, 4, 3, 4)
        Btn_Search.Name = "Btn_Search"
        Btn_Search.Size = New Size(71, 30)
        Btn_Search.TabIndex = 214
        Btn_Search.Text = "ค้นหา"
        ' 
        ' LabelControl4
        ' 
        LabelControl4.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(222))
        LabelControl4.Appearance.ForeColor = Color.Blue
        LabelControl4.Appearance.Options.UseFont = True
        LabelControl4.Appearance.Options.UseForeColor = True
        LabelControl4.Location = New Point(281, 21)
        LabelControl4.Margin = New Padding(3, 4, 3, 4)
        LabelControl4.Name = "LabelControl4"
        LabelControl4.Size = New Size(30, 16)
        LabelControl4.TabIndex = 215
        LabelControl4.Text = "ค้นหา"
        ' 
        ' ContextMenuStrip1
        ' 
        ContextMenuStrip1.Items.AddRange(New ToolStripItem() {btn_print_stock, btn_print_stock_strory})
        ContextMenuStrip1.Name = "ContextMenuStrip1"
        ContextMenuStrip1.Size = New Size(219, 80)
        ' 
        ' btn_print_stock
        ' 
        btn_print_stock.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btn_print_stock.ForeColor = Color.Blue
        btn_print_stock.Image = My.Resources.Resources.print_32x32
        btn_print_stock.ImageScaling = ToolStripItemImageScaling.None
        btn_print_stock.Name = "btn_print_stock"
        btn_print_stock.Size = New Size(218, 38)
        btn_print_stock.Text = "1. สรุปสต็อกคงเหลือ"
        ' 
        ' btn_print_stock_strory
        ' 
        btn_print_stock_strory.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btn_print_stock_strory.ForeColor = Color.Blue
        btn_print_stock_strory.Image = My.Resources.Resources.print_32x32
        btn_print_stock_strory.ImageScaling = ToolStripItemImageScaling.None
        btn_print_stock_strory.Name = "btn_print_stock_strory"
        btn_print_stock_strory.Size = New Size(218, 38)
        btn_print_stock_strory.Text = "2. สต็อกเคลือนไหว"
        ' 
        ' SplitContainerControl1
        ' 
        SplitContainerControl1.Dock = DockStyle.Fill
        SplitContainerControl1.Location = New Point(0, 76)
        SplitContainerControl1.Name = "SplitContainerControl1"
        ' 
        ' SplitContainerControl1.Panel1
        ' 
        SplitContainerControl1.Panel1.Controls.Add(GroupBox3)
        SplitContainerControl1.Panel1.Text = "Panel1"
        ' 
        ' SplitContainerControl1.Panel2
        ' 
        SplitContainerControl1.Panel2.Controls.Add(DataGridView2)
        SplitContainerControl1.Panel2.Controls.Add(PanelControl3)
        SplitContainerControl1.Panel2.Controls.Add(PanelControl2)
        SplitContainerControl1.Panel2.Text = "Panel2"
        SplitContainerControl1.Size = New Size(1301, 575)
        SplitContainerControl1.SplitterPosition = 740
        SplitContainerControl1.TabIndex = 130
        ' 
        ' GroupBox3
        ' 
        GroupBox3.Controls.Add(DataGridView1)
        GroupBox3.Dock = DockStyle.Fill
        GroupBox3.Font = New Font("Tahoma", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBox3.ForeColor = Color.Black
        GroupBox3.Location = New Point(0, 0)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New Size(740, 575)
        GroupBox3.TabIndex = 129
        GroupBox3.TabStop = False
        GroupBox3.Text = "สรุปสต็อกเหล็ก เลข Coil slit คงเหลือ"
        ' 
        ' DataGridView1
        ' 
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.AllowUserToDeleteRows = False
        DataGridView1.AllowUserToOrderColumns = True
        DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = Color.LightYellow
        DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        DataGridView1.BackgroundColor = Color.White
        DataGridViewCellStyle2.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = Color.LightSteelBlue
        DataGridViewCellStyle2.Font = New Font("Tahoma", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle2.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = Color.LightSteelBlue
        DataGridViewCellStyle2.SelectionForeColor = SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = DataGridViewTriState.True
        DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        DataGridView1.ColumnHeadersHeight = 40
        DataGridView1.Columns.AddRange(New DataGridViewColumn() {Column3, Column2, Column13, Column4, Column9, Column10, Column6, Column1, Column5, Column7})
        DataGridViewCellStyle3.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = SystemColors.Window
        DataGridViewCellStyle3.Font = New Font("Tahoma", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle3.ForeColor = Color.Black
        DataGridViewCellStyle3.SelectionBackColor = Color.PaleTurquoise
        DataGridViewCellStyle3.SelectionForeColor = Color.Black
        DataGridViewCellStyle3.WrapMode = DataGridViewTriState.[False]
        DataGridView1.DefaultCellStyle = DataGridViewCellStyle3
        DataGridView1.Dock = DockStyle.Fill
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.Location = New Point(3, 19)
        DataGridView1.Margin = New Padding(3, 2, 3, 2)
        DataGridView1.Name = "DataGridView1"
        DataGridView1.ReadOnly = True
        DataGridViewCellStyle4.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = Color.White
        DataGridViewCellStyle4.Font = New Font("Tahoma", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        DataGridViewCellStyle4.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = DataGridViewTriState.True
        DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        DataGridView1.RowHeadersVisible = False
        DataGridView1.RowHeadersWidth = 25
        DataGridView1.RowTemplate.Height = 24
        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView1.Size = New Size(734, 553)
        DataGridView1.TabIndex = 127
        ' 
        ' Column3
        ' 
        DataGridViewCellStyle5.Alignment = DataGridViewContentAlignment.TopCenter
        Column3.DefaultCellStyle = DataGridViewCellStyle5
        Column3.FillWeight = 50F
        Column3.HeaderText = "processed_id"
        Column3.Name = "Column3"
        Column3.ReadOnly = True
        ' 
        ' Column2
        ' 
        DataGridViewCellStyle6.Alignment = DataGridViewContentAlignment.MiddleCenter
        Column2.DefaultCellStyle = DataGridViewCellStyle6
        Column2.HeaderText = "*"
        Column2.Name = "Column2"
        Column2.ReadOnly = True
        ' 
        ' Column13
        ' 
        DataGridViewCellStyle7.Alignment = DataGridViewContentAlignment.MiddleCenter
        Column13.DefaultCellStyle = DataGridViewCellStyle7
        Column13.HeaderText = "สถานที่เก็บ"
        Column13.Name = "Column13"
        Column13.ReadOnly = True
        ' 
        ' Column4
        ' 
        DataGridViewCellStyle8.Alignment = DataGridViewContentAlignment.TopCenter
        Column4.DefaultCellStyle = DataGridViewCellStyle8
        Column4.HeaderText = "เลขที่ Coil"
        Column4.Name = "Column4"
        Column4.ReadOnly = True
        ' 
        ' Column9
        ' 
        Column9.HeaderText = "ชื่อมาตรฐาน (spec)"
        Column9.Name = "Column9"
        Column9.ReadOnly = True
        ' 
        ' Column10
        ' 
        Column10.HeaderText = "ขนาด (size)"
        Column10.Name = "Column10"
        Column10.ReadOnly = True
        ' 
        ' Column6
        ' 
        DataGridViewCellStyle9.Alignment = DataGridViewContentAlignment.MiddleCenter
        Column6.DefaultCellStyle = DataGridViewCellStyle9
        Column6.HeaderText = "จน.แถบคงเหลือ"
        Column6.Name = "Column6"
        Column6.ReadOnly = True
        ' 
        ' Column1
        ' 
        DataGridViewCellStyle10.Alignment = DataGridViewContentAlignment.MiddleCenter
        Column1.DefaultCellStyle = DataGridViewCellStyle10
        Column1.HeaderText = "รับเข้าkg"
        Column1.Name = "Column1"
        Column1.ReadOnly = True
        ' 
        ' Column5
        ' 
        DataGridViewCellStyle11.Alignment = DataGridViewContentAlignment.MiddleCenter
        Column5.DefaultCellStyle = DataGridViewCellStyle11
        Column5.HeaderText = "ตัดเบิกkg"
        Column5.Name = "Column5"
        Column5.ReadOnly = True
        ' 
        ' Column7
        ' 
        DataGridViewCellStyle12.Alignment = DataGridViewContentAlignment.MiddleRight
        Column7.DefaultCellStyle = DataGridViewCellStyle12
        Column7.HeaderText = "คงเหลือ kg"
        Column7.Name = "Column7"
        Column7.ReadOnly = True
        ' 
        ' DataGridView2
        ' 
        DataGridView2.AllowUserToAddRows = False
        DataGridView2.AllowUserToDeleteRows = False
        DataGridView2.AllowUserToOrderColumns = True
        DataGridView2.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = Color.LightYellow
        DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        DataGridView2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        DataGridView2.BackgroundColor = Color.White
        DataGridViewCellStyle14.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = Color.LightSteelBlue
        DataGridViewCellStyle14.Font = New Font("Tahoma", 8.25F)
        DataGridViewCellStyle14.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = Color.LightSteelBlue
        DataGridViewCellStyle14.SelectionForeColor = SystemColors.WindowText
        DataGridViewCellStyle14.WrapMode = DataGridViewTriState.True
        DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        DataGridView2.ColumnHeadersHeight = 40
        DataGridView2.Columns.AddRange(New DataGridViewColumn() {DataGridViewTextBoxColumn2, DataGridViewTextBoxColumn4, DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn6, Column12, Column8, Column14, DataGridViewTextBoxColumn10, DataGridViewTextBoxColumn11, DataGridViewTextBoxColumn12})
        DataGridViewCellStyle15.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = SystemColors.Window
        DataGridViewCellStyle15.Font = New Font("Tahoma", 8.25F)
        DataGridViewCellStyle15.ForeColor = Color.Black
        DataGridViewCellStyle15.SelectionBackColor = Color.PaleTurquoise
        DataGridViewCellStyle15.SelectionForeColor = Color.Black
        DataGridViewCellStyle15.WrapMode = DataGridViewTriState.[False]
        DataGridView2.DefaultCellStyle = DataGridViewCellStyle15
        DataGridView2.Dock = DockStyle.Fill
        DataGridView2.EnableHeadersVisualStyles = False
        DataGridView2.Location = New Point(0, 55)
        DataGridView2.Margin = New Padding(3, 2, 3, 2)
        DataGridView2.Name = "DataGridView2"
        DataGridView2.ReadOnly = True
        DataGridViewCellStyle16.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = Color.White
        DataGridViewCellStyle16.Font = New Font("Tahoma", 8.25F)
        DataGridViewCellStyle16.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = DataGridViewTriState.True
        DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        DataGridView2.RowHeadersVisible = False
        DataGridView2.RowHeadersWidth = 25
        DataGridView2.RowTemplate.Height = 24
        DataGridView2.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        DataGridView2.Size = New Size(555, 490)
        DataGridView2.TabIndex = 128
        ' 
        ' DataGridViewTextBoxColumn2
        ' 
        DataGridViewCellStyle17.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle17
        DataGridViewTextBoxColumn2.HeaderText = "*"
        DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        DataGridViewTextBoxColumn2.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn4
        ' 
        DataGridViewCellStyle18.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle18
        DataGridViewTextBoxColumn4.HeaderText = "วันที่"
        DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        DataGridViewTextBoxColumn4.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn5
        ' 
        DataGridViewCellStyle19.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle19
        DataGridViewTextBoxColumn5.HeaderText = "สถานะ"
        DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        DataGridViewTextBoxColumn5.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn6
        ' 
        DataGridViewCellStyle20.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle20
        DataGridViewTextBoxColumn6.HeaderText = "เลขที่บิล"
        DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        DataGridViewTextBoxColumn6.ReadOnly = True
        ' 
        ' Column12
        ' 
        DataGridViewCellStyle21.Alignment = DataGridViewContentAlignment.MiddleCenter
        Column12.DefaultCellStyle = DataGridViewCellStyle21
        Column12.HeaderText = "รับแถบ"
        Column12.Name = "Column12"
        Column12.ReadOnly = True
        ' 
        ' Column8
        ' 
        DataGridViewCellStyle22.Alignment = DataGridViewContentAlignment.MiddleCenter
        Column8.DefaultCellStyle = DataGridViewCellStyle22
        Column8.HeaderText = "ตัดแถบ"
        Column8.Name = "Column8"
        Column8.ReadOnly = True
        ' 
        ' Column14
        ' 
        DataGridViewCellStyle23.Alignment = DataGridViewContentAlignment.MiddleCenter
        Column14.DefaultCellStyle = DataGridViewCellStyle23
        Column14.HeaderText = "แถบคงเหลือ"
        Column14.Name = "Column14"
        Column14.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn10
        ' 
        DataGridViewCellStyle24.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle24
        DataGridViewTextBoxColumn10.HeaderText = "รับเข้า kg"
        DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        DataGridViewTextBoxColumn10.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn11
        ' 
        DataGridViewCellStyle25.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle25
        DataGridViewTextBoxColumn11.HeaderText = "ตัดเบิก kg"
        DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        DataGridViewTextBoxColumn11.ReadOnly = True
        ' 
        ' DataGridViewTextBoxColumn12
        ' 
        DataGridViewCellStyle26.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle26
        DataGridViewTextBoxColumn12.HeaderText = "คงเหลือ kg"
        DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        DataGridViewTextBoxColumn12.ReadOnly = True
        ' 
        ' PanelControl3
        ' 
        PanelControl3.Controls.Add(LabelControl1)
        PanelControl3.Dock = DockStyle.Bottom
        PanelControl3.Location = New Point(0, 545)
        PanelControl3.Name = "PanelControl3"
        PanelControl3.Size = New Size(555, 30)
        PanelControl3.TabIndex = 130
        ' 
        ' LabelControl1
        ' 
        LabelControl1.Appearance.Font = New Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(222))
        LabelControl1.Appearance.ForeColor = Color.Red
        LabelControl1.Appearance.Options.UseFont = True
        LabelControl1.Appearance.Options.UseForeColor = True
        LabelControl1.Location = New Point(12, 8)
        LabelControl1.Name = "LabelControl1"
        LabelControl1.Size = New Size(383, 14)
        LabelControl1.TabIndex = 276
        LabelControl1.Text = "** สต็อกเคลื่อนไหวจะเรียงวันที่ล่าสุดอยู่ข้างบน และควรเลือกชื่อสถานที่เก็บ **"
        ' 
        ' PanelControl2
        ' 
        PanelControl2.Controls.Add(GroupBox2)
        PanelControl2.Dock = DockStyle.Top
        PanelControl2.Location = New Point(0, 0)
        PanelControl2.Name = "PanelControl2"
        PanelControl2.Size = New Size(555, 55)
        PanelControl2.TabIndex = 129
        ' 
        ' GroupBox2
        ' 
        GroupBox2.Controls.Add(LabelControl5)
        GroupBox2.Controls.Add(txt_spec_mat)
        GroupBox2.Controls.Add(LabelControl2)
        GroupBox2.Controls.Add(txt_mat_size)
        GroupBox2.Dock = DockStyle.Fill
        GroupBox2.Font = New Font("Tahoma", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        GroupBox2.ForeColor = Color.Blue
        GroupBox2.Location = New Point(2, 2)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(551, 51)
        GroupBox2.TabIndex = 226
        GroupBox2.TabStop = False
        GroupBox2.Text = " สต็อกเคลื่อนไหวเหล็ก Slit"
        ' 
        ' LabelControl5
        ' 
        LabelControl5.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelControl5.Appearance.ForeColor = Color.Black
        LabelControl5.Appearance.Options.UseFont = True
        LabelControl5.Appearance.Options.UseForeColor = True
        LabelControl5.Location = New Point(245, 26)
        LabelControl5.Margin = New Padding(3, 4, 3, 4)
        LabelControl5.Name = "LabelControl5"
        LabelControl5.Size = New Size(65, 16)
        LabelControl5.TabIndex = 220
        LabelControl5.Text = "ขนาด size :"
        ' 
        ' txt_spec_mat
        ' 
        txt_spec_mat.BackColor = Color.WhiteSmoke
        txt_spec_mat.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txt_spec_mat.ForeColor = Color.Blue
        txt_spec_mat.Location = New Point(86, 21)
        txt_spec_mat.Margin = New Padding(3, 4, 3, 4)
        txt_spec_mat.Name = "txt_spec_mat"
        txt_spec_mat.ReadOnly = True
        txt_spec_mat.Size = New Size(153, 26)
        txt_spec_mat.TabIndex = 225
        txt_spec_mat.TextAlign = HorizontalAlignment.Center
        ' 
        ' LabelControl2
        ' 
        LabelControl2.Appearance.Font = New Font("Tahoma", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LabelControl2.Appearance.Options.UseFont = True
        LabelControl2.Location = New Point(6, 26)
        LabelControl2.Margin = New Padding(3, 4, 3, 4)
        LabelControl2.Name = "LabelControl2"
        LabelControl2.Size = New Size(74, 16)
        LabelControl2.TabIndex = 224
        LabelControl2.Text = "ชื่อมาตรฐาน :"
        ' 
        ' txt_mat_size
        ' 
        txt_mat_size.BackColor = Color.WhiteSmoke
        txt_mat_size.Font = New Font("Tahoma", 11.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txt_mat_size.ForeColor = Color.Blue
        txt_mat_size.Location = New Point(320, 21)
        txt_mat_size.Margin = New Padding(3, 4, 3, 4)
        txt_mat_size.Name = "txt_mat_size"
        txt_mat_size.Size = New Size(197, 26)
        txt_mat_size.TabIndex = 221
        txt_mat_size.TextAlign = HorizontalAlignment.Center
        ' 
        ' frm_material_raw_processed_stock_balance_coil
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1301, 651)
        Controls.Add(SplitContainerControl1)
        Controls.Add(PanelControl1)
        Controls.Add(Lbl_Title)
        Name = "frm_material_raw_processed_stock_balance_coil"
        Text = "สต็อกเหล็กเลข Coil Slit"
        CType(PanelControl1, ComponentModel.ISupportInitialize).EndInit()
        PanelControl1.ResumeLayout(False)
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        ContextMenuStrip1.ResumeLayout(False)
        CType(SplitContainerControl1, ComponentModel.ISupportInitialize).EndInit()
        SplitContainerControl1.ResumeLayout(False)
        GroupBox3.ResumeLayout(False)
        CType(DataGridView1, ComponentModel.ISupportInitialize).EndInit()
        CType(DataGridView2, ComponentModel.ISupportInitialize).EndInit()
        CType(PanelControl3, ComponentModel.ISupportInitialize).EndInit()
        PanelControl3.ResumeLayout(False)
        PanelControl3.PerformLayout()
        CType(PanelControl2, ComponentModel.ISupportInitialize).EndInit()
        PanelControl2.ResumeLayout(False)
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        ResumeLayout(False)
    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents btn_prin_report As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_location As ComboBox
    Friend WithEvents Txt_Search As TextBox
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents btn_print_stock As ToolStripMenuItem
    Friend WithEvents btn_print_stock_strory As ToolStripMenuItem
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_spec_mat As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_mat_size As TextBox
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents Column12 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
End Class
