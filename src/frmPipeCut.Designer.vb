Partial Class frmPipeCut
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.DateTime_end_time = New System.Windows.Forms.DateTimePicker()
        Me.DateTime_start_time = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_process_type = New System.Windows.Forms.ComboBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_mold_id = New System.Windows.Forms.ComboBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_machine_id = New System.Windows.Forms.ComboBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_production_status = New System.Windows.Forms.ComboBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_operator_name = New System.Windows.Forms.TextBox()
        Me.txt_production_number = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTime_production_date = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_customer_order_number = New DevExpress.XtraEditors.ButtonEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Group_pipe_production_input = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1_pipe_production_input = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnLocation = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPipeTypeInput = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.Group_pipe_production_output = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView2_pipe_production_output = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewComboBoxColumnSourceInput = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewComboBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumnPipeTypeOutput = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.PanelControl_ProductionSummary = New DevExpress.XtraEditors.PanelControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.txt_input_qty_total = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_input_weight_actual_total = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_input_weight_std_total = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.txt_output_product_qty_total = New System.Windows.Forms.TextBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_output_defective_qty_total = New System.Windows.Forms.TextBox()
        Me.txt_weight_difference = New System.Windows.Forms.TextBox()
        Me.txt_output_product_weight_total = New System.Windows.Forms.TextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.txt_remark = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.btn_confirm = New DevExpress.XtraEditors.CheckButton()
        Me.txt_output_joints_qty_total = New System.Windows.Forms.TextBox()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_output_broken_qty_total = New System.Windows.Forms.TextBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.ContextMenuStrip1_production_input = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_ad_item_input = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_delete_item_input = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_input_joints_total = New System.Windows.Forms.TextBox()
        Me.txt_input_broken_total = New System.Windows.Forms.TextBox()
        Me.txt_input_defective_total = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip2_production_output = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_ad_item_output = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_delete_item_output = New System.Windows.Forms.ToolStripMenuItem()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.combo_order_source = New System.Windows.Forms.ComboBox()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl_customer_order_number = New DevExpress.XtraEditors.LabelControl()
        Me.txt_customer_name = New System.Windows.Forms.TextBox()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        CType(Me.txt_production_number.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_customer_order_number.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group_pipe_production_input, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_pipe_production_input.SuspendLayout()
        CType(Me.DataGridView1_pipe_production_input, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.Group_pipe_production_output, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_pipe_production_output.SuspendLayout()
        CType(Me.DataGridView2_pipe_production_output, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl_ProductionSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl_ProductionSummary.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.ContextMenuStrip1_production_input.SuspendLayout()
        Me.ContextMenuStrip2_production_output.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.SteelBlue
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Lbl_Title.Size = New System.Drawing.Size(1247, 20)
        Me.Lbl_Title.TabIndex = 130
        Me.Lbl_Title.Text = "จัดการใบตัดสินค้า"
        '
        'DateTime_end_time
        '
        Me.DateTime_end_time.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime_end_time.Format = System.Windows.Forms.DateTimePickerFormat.[Time]
        Me.DateTime_end_time.Location = New System.Drawing.Point(208, 53)
        Me.DateTime_end_time.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.DateTime_end_time.Name = "DateTime_end_time"
        Me.DateTime_end_time.ShowUpDown = True
        Me.DateTime_end_time.Size = New System.Drawing.Size(93, 25)
        Me.DateTime_end_time.TabIndex = 313
        '
        'DateTime_start_time
        '
        Me.DateTime_start_time.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime_start_time.Format = System.Windows.Forms.DateTimePickerFormat.[Time]
        Me.DateTime_start_time.Location = New System.Drawing.Point(101, 53)
        Me.DateTime_start_time.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.DateTime_start_time.Name = "DateTime_start_time"
        Me.DateTime_start_time.ShowUpDown = True
        Me.DateTime_start_time.Size = New System.Drawing.Size(93, 25)
        Me.DateTime_start_time.TabIndex = 311
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(7, 60)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(88, 16)
        Me.LabelControl8.TabIndex = 312
        Me.LabelControl8.Text = "เวลาเริ่ม-สิ้นสุด :"
        '
        'Combo_process_type
        '
        Me.Combo_process_type.Enabled = False
        Me.Combo_process_type.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_process_type.FormattingEnabled = True
        Me.Combo_process_type.Location = New System.Drawing.Point(101, 22)
        Me.Combo_process_type.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Combo_process_type.Name = "Combo_process_type"
        Me.Combo_process_type.Size = New System.Drawing.Size(200, 26)
        Me.Combo_process_type.TabIndex = 310
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(24, 27)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl6.TabIndex = 309
        Me.LabelControl6.Text = "กระบวนการ :"
        '
        'Combo_mold_id
        '
        Me.Combo_mold_id.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_mold_id.FormattingEnabled = True
        Me.Combo_mold_id.Location = New System.Drawing.Point(1044, 48)
        Me.Combo_mold_id.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Combo_mold_id.Name = "Combo_mold_id"
        Me.Combo_mold_id.Size = New System.Drawing.Size(180, 26)
        Me.Combo_mold_id.TabIndex = 308
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(939, 53)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(97, 16)
        Me.LabelControl3.TabIndex = 307
        Me.LabelControl3.Text = "แม่พิมพ์/อุปกรณ์ :"
        '
        'Combo_machine_id
        '
        Me.Combo_machine_id.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_machine_id.FormattingEnabled = True
        Me.Combo_machine_id.Location = New System.Drawing.Point(1044, 17)
        Me.Combo_machine_id.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Combo_machine_id.Name = "Combo_machine_id"
        Me.Combo_machine_id.Size = New System.Drawing.Size(180, 26)
        Me.Combo_machine_id.TabIndex = 306
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(974, 22)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl4.TabIndex = 305
        Me.LabelControl4.Text = "เครื่องจักร :"
        '
        'Combo_production_status
        '
        Me.Combo_production_status.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_production_status.FormattingEnabled = True
        Me.Combo_production_status.Location = New System.Drawing.Point(749, 17)
        Me.Combo_production_status.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Combo_production_status.Name = "Combo_production_status"
        Me.Combo_production_status.Size = New System.Drawing.Size(164, 26)
        Me.Combo_production_status.TabIndex = 304
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(656, 22)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl12.TabIndex = 303
        Me.LabelControl12.Text = "สถานะเอกสาร :"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(341, 82)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl17.TabIndex = 291
        Me.LabelControl17.Text = "ผู้ปฎิบัติงาน :"
        '
        'txt_operator_name
        '
        Me.txt_operator_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_operator_name.Location = New System.Drawing.Point(415, 78)
        Me.txt_operator_name.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.txt_operator_name.Name = "txt_operator_name"
        Me.txt_operator_name.Size = New System.Drawing.Size(200, 26)
        Me.txt_operator_name.TabIndex = 290
        '
        'txt_production_number
        '
        Me.txt_production_number.EditValue = ""
        Me.txt_production_number.Location = New System.Drawing.Point(109, 20)
        Me.txt_production_number.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.txt_production_number.Name = "txt_production_number"
        Me.txt_production_number.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_production_number.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_production_number.Properties.Appearance.Options.UseFont = True
        Me.txt_production_number.Properties.Appearance.Options.UseForeColor = True
        Me.txt_production_number.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_production_number.Size = New System.Drawing.Size(210, 24)
        Me.txt_production_number.TabIndex = 278
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(31, 25)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl5.TabIndex = 279
        Me.LabelControl5.Text = "เลขที่ใบตัด :"
        '
        'DateTime_production_date
        '
        Me.DateTime_production_date.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime_production_date.Location = New System.Drawing.Point(415, 20)
        Me.DateTime_production_date.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.DateTime_production_date.Name = "DateTime_production_date"
        Me.DateTime_production_date.Size = New System.Drawing.Size(200, 25)
        Me.DateTime_production_date.TabIndex = 280
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(361, 23)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl2.TabIndex = 281
        Me.LabelControl2.Text = "วันที่ตัด :"
        '
        'txt_customer_order_number
        '
        Me.txt_customer_order_number.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txt_customer_order_number.EditValue = ""
        Me.txt_customer_order_number.Location = New System.Drawing.Point(109, 48)
        Me.txt_customer_order_number.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.txt_customer_order_number.Name = "txt_customer_order_number"
        Me.txt_customer_order_number.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_customer_order_number.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_customer_order_number.Properties.Appearance.Options.UseFont = True
        Me.txt_customer_order_number.Properties.Appearance.Options.UseForeColor = True
        Me.txt_customer_order_number.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_customer_order_number.Size = New System.Drawing.Size(210, 24)
        Me.txt_customer_order_number.TabIndex = 282
        '
        'PanelControl1
        '
        Me.PanelControl1.Location = New System.Drawing.Point(149, 355)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(859, 173)
        Me.PanelControl1.TabIndex = 291
        '
        'Group_pipe_production_input
        '
        Me.Group_pipe_production_input.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_pipe_production_input.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Group_pipe_production_input.AppearanceCaption.Options.UseFont = True
        Me.Group_pipe_production_input.AppearanceCaption.Options.UseForeColor = True
        Me.Group_pipe_production_input.CaptionImageOptions.Image = My.Resources.Resources.cut_16x16
        Me.Group_pipe_production_input.Controls.Add(Me.DataGridView1_pipe_production_input)
        Me.Group_pipe_production_input.Dock = System.Windows.Forms.DockStyle.Top
        Me.Group_pipe_production_input.Location = New System.Drawing.Point(2, 2)
        Me.Group_pipe_production_input.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Group_pipe_production_input.Name = "Group_pipe_production_input"
        Me.Group_pipe_production_input.Size = New System.Drawing.Size(1243, 169)
        Me.Group_pipe_production_input.TabIndex = 0
        Me.Group_pipe_production_input.Text = "1.สินค้าต้นทาง (ก่อนตัด)"
        '
        'DataGridView1_pipe_production_input
        '
        Me.DataGridView1_pipe_production_input.AllowUserToAddRows = False
        Me.DataGridView1_pipe_production_input.AllowUserToDeleteRows = False
        Me.DataGridView1_pipe_production_input.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1_pipe_production_input.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView1_pipe_production_input.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1_pipe_production_input.BackgroundColor = System.Drawing.Color.Snow
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1_pipe_production_input.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView1_pipe_production_input.ColumnHeadersHeight = 30
        Me.DataGridView1_pipe_production_input.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.ColumnLocation, Me.Column5, Me.Column6, Me.ColumnPipeTypeInput, Me.Column3, Me.Column15, Me.Column12, Me.Column13, Me.Column14, Me.Column8, Me.Column9})
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1_pipe_production_input.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView1_pipe_production_input.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1_pipe_production_input.EnableHeadersVisualStyles = False
        Me.DataGridView1_pipe_production_input.Location = New System.Drawing.Point(2, 25)
        Me.DataGridView1_pipe_production_input.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.DataGridView1_pipe_production_input.Name = "DataGridView1_pipe_production_input"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1_pipe_production_input.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView1_pipe_production_input.RowHeadersVisible = False
        Me.DataGridView1_pipe_production_input.RowHeadersWidth = 51
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1_pipe_production_input.RowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView1_pipe_production_input.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1_pipe_production_input.Size = New System.Drawing.Size(1239, 142)
        Me.DataGridView1_pipe_production_input.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.FillWeight = 50.0!
        Me.Column1.HeaderText = "..."
        Me.Column1.MinimumWidth = 6
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Text = "..."
        Me.Column1.UseColumnTextForButtonValue = True
        '
        'Column2
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column2.FillWeight = 50.0!
        Me.Column2.HeaderText = "#"
        Me.Column2.MinimumWidth = 6
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'ColumnLocation
        '
        Me.ColumnLocation.FillWeight = 150.0!
        Me.ColumnLocation.HeaderText = "สถานที่เก็บ"
        Me.ColumnLocation.MinimumWidth = 6
        Me.ColumnLocation.Name = "ColumnLocation"
        Me.ColumnLocation.ReadOnly = True
        Me.ColumnLocation.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column5
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.LightGoldenrodYellow
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Blue
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle19
        Me.Column5.HeaderText = "รหัสสินค้า"
        Me.Column5.MinimumWidth = 6
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle20
        Me.Column6.FillWeight = 250.0!
        Me.Column6.HeaderText = "ชื่อสินค้า"
        Me.Column6.MinimumWidth = 6
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'ColumnPipeTypeInput
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnPipeTypeInput.DefaultCellStyle = DataGridViewCellStyle21
        Me.ColumnPipeTypeInput.FillWeight = 120.0!
        Me.ColumnPipeTypeInput.HeaderText = "ประเภท"
        Me.ColumnPipeTypeInput.MinimumWidth = 6
        Me.ColumnPipeTypeInput.Name = "ColumnPipeTypeInput"
        Me.ColumnPipeTypeInput.ReadOnly = True
        '
        'Column3
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column3.HeaderText = "น้ำหนัก std"
        Me.Column3.MinimumWidth = 6
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column15
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle23
        Me.Column15.HeaderText = "น้ำหนักจริงใช้ไป"
        Me.Column15.MinimumWidth = 6
        Me.Column15.Name = "Column15"
        '
        'Column12
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle24
        Me.Column12.HeaderText = "ท่อข้อต่อ"
        Me.Column12.MinimumWidth = 6
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Visible = False
        '
        'Column13
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle25
        Me.Column13.HeaderText = "ท่อแตก"
        Me.Column13.MinimumWidth = 6
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Visible = False
        '
        'Column14
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle26
        Me.Column14.HeaderText = "ท่อตำหนิ"
        Me.Column14.MinimumWidth = 6
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.Visible = False
        '
        'Column8
        '
        Me.Column8.HeaderText = "หมายเหตุ"
        Me.Column8.MinimumWidth = 6
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle27
        Me.Column9.HeaderText = "จำนวนใช้ไป"
        Me.Column9.MinimumWidth = 6
        Me.Column9.Name = "Column9"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.Group_pipe_production_output)
        Me.PanelControl2.Controls.Add(Me.SplitterControl1)
        Me.PanelControl2.Controls.Add(Me.Group_pipe_production_input)
        Me.PanelControl2.Controls.Add(Me.PanelControl1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 163)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1247, 385)
        Me.PanelControl2.TabIndex = 292
        '
        'Group_pipe_production_output
        '
        Me.Group_pipe_production_output.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_pipe_production_output.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Group_pipe_production_output.AppearanceCaption.Options.UseFont = True
        Me.Group_pipe_production_output.AppearanceCaption.Options.UseForeColor = True
        Me.Group_pipe_production_output.CaptionImageOptions.Image = My.Resources.Resources.boproductgroup_16x16
        Me.Group_pipe_production_output.Controls.Add(Me.DataGridView2_pipe_production_output)
        Me.Group_pipe_production_output.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Group_pipe_production_output.Location = New System.Drawing.Point(2, 177)
        Me.Group_pipe_production_output.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Group_pipe_production_output.Name = "Group_pipe_production_output"
        Me.Group_pipe_production_output.Size = New System.Drawing.Size(1243, 206)
        Me.Group_pipe_production_output.TabIndex = 1
        Me.Group_pipe_production_output.Text = "2.สินค้าปลายทาง (ผลผลิตหลังตัด)"
        '
        'DataGridView2_pipe_production_output
        '
        Me.DataGridView2_pipe_production_output.AllowUserToAddRows = False
        Me.DataGridView2_pipe_production_output.AllowUserToDeleteRows = False
        Me.DataGridView2_pipe_production_output.AllowUserToResizeRows = False
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView2_pipe_production_output.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridView2_pipe_production_output.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2_pipe_production_output.BackgroundColor = System.Drawing.Color.Snow
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2_pipe_production_output.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridView2_pipe_production_output.ColumnHeadersHeight = 30
        Me.DataGridView2_pipe_production_output.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewComboBoxColumnSourceInput, Me.DataGridViewComboBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumnPipeTypeOutput, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2_pipe_production_output.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridView2_pipe_production_output.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2_pipe_production_output.EnableHeadersVisualStyles = False
        Me.DataGridView2_pipe_production_output.Location = New System.Drawing.Point(2, 25)
        Me.DataGridView2_pipe_production_output.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.DataGridView2_pipe_production_output.Name = "DataGridView2_pipe_production_output"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2_pipe_production_output.RowHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridView2_pipe_production_output.RowHeadersVisible = False
        Me.DataGridView2_pipe_production_output.RowHeadersWidth = 51
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView2_pipe_production_output.RowsDefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridView2_pipe_production_output.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView2_pipe_production_output.Size = New System.Drawing.Size(1239, 179)
        Me.DataGridView2_pipe_production_output.TabIndex = 2
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.FillWeight = 50.0!
        Me.DataGridViewButtonColumn1.HeaderText = "..."
        Me.DataGridViewButtonColumn1.MinimumWidth = 6
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.ReadOnly = True
        Me.DataGridViewButtonColumn1.Text = "..."
        Me.DataGridViewButtonColumn1.UseColumnTextForButtonValue = True
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn1.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "#"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewComboBoxColumnSourceInput
        '
        DataGridViewCellStyle34.BackColor = System.Drawing.Color.LightGoldenrodYellow
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewComboBoxColumnSourceInput.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridViewComboBoxColumnSourceInput.FillWeight = 120.0!
        Me.DataGridViewComboBoxColumnSourceInput.HeaderText = "รหัสต้นทาง"
        Me.DataGridViewComboBoxColumnSourceInput.MinimumWidth = 6
        Me.DataGridViewComboBoxColumnSourceInput.Name = "DataGridViewComboBoxColumnSourceInput"
        Me.DataGridViewComboBoxColumnSourceInput.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumnSourceInput.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewComboBoxColumn1
        '
        Me.DataGridViewComboBoxColumn1.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewComboBoxColumn1.FillWeight = 130.0!
        Me.DataGridViewComboBoxColumn1.HeaderText = "สถานที่เก็บ"
        Me.DataGridViewComboBoxColumn1.MinimumWidth = 6
        Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridViewTextBoxColumn2.HeaderText = "รหัสสินค้า"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn3.FillWeight = 250.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "ชื่อสินค้า"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumnPipeTypeOutput
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumnPipeTypeOutput.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumnPipeTypeOutput.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumnPipeTypeOutput.HeaderText = "Tolerance"
        Me.DataGridViewTextBoxColumnPipeTypeOutput.MinimumWidth = 6
        Me.DataGridViewTextBoxColumnPipeTypeOutput.Name = "DataGridViewTextBoxColumnPipeTypeOutput"
        Me.DataGridViewTextBoxColumnPipeTypeOutput.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn5.HeaderText = "น้ำหนัก std"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridViewTextBoxColumn6.HeaderText = "น้ำหนักจริง"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridViewTextBoxColumn7.HeaderText = "ท่อข้อต่อ"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridViewTextBoxColumn8.HeaderText = "ท่อแตก"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridViewTextBoxColumn9.HeaderText = "ท่อตำหนิ"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "หมายเหตุ"
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridViewTextBoxColumn11.HeaderText = "จำนวนที่ได้"
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitterControl1.Location = New System.Drawing.Point(2, 171)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(1243, 6)
        Me.SplitterControl1.TabIndex = 292
        Me.SplitterControl1.TabStop = False
        '
        'PanelControl_ProductionSummary
        '
        Me.PanelControl_ProductionSummary.Controls.Add(Me.SplitContainerControl1)
        Me.PanelControl_ProductionSummary.Controls.Add(Me.PanelControl4)
        Me.PanelControl_ProductionSummary.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl_ProductionSummary.Location = New System.Drawing.Point(0, 548)
        Me.PanelControl_ProductionSummary.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.PanelControl_ProductionSummary.Name = "PanelControl_ProductionSummary"
        Me.PanelControl_ProductionSummary.Size = New System.Drawing.Size(1247, 125)
        Me.PanelControl_ProductionSummary.TabIndex = 293
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitContainerControl1.Location = New System.Drawing.Point(2, 6)
        Me.SplitContainerControl1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1243, 66)
        Me.SplitContainerControl1.SplitterPosition = 580
        Me.SplitContainerControl1.TabIndex = 297
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(580, 66)
        Me.GroupBox1.TabIndex = 295
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1.ยอดรวมต้นทาง"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.txt_input_qty_total, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl9, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txt_input_weight_actual_total, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl11, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl10, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txt_input_weight_std_total, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1, 19)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 43.18182!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 56.81818!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(578, 44)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'txt_input_qty_total
        '
        Me.txt_input_qty_total.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_input_qty_total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_input_qty_total.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_input_qty_total.ForeColor = System.Drawing.Color.Blue
        Me.txt_input_qty_total.Location = New System.Drawing.Point(385, 23)
        Me.txt_input_qty_total.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.txt_input_qty_total.Name = "txt_input_qty_total"
        Me.txt_input_qty_total.ReadOnly = True
        Me.txt_input_qty_total.Size = New System.Drawing.Size(192, 23)
        Me.txt_input_qty_total.TabIndex = 292
        Me.txt_input_qty_total.Text = "0"
        Me.txt_input_qty_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(385, 4)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(60, 14)
        Me.LabelControl9.TabIndex = 293
        Me.LabelControl9.Text = "จำนวนใช้ไป"
        '
        'txt_input_weight_actual_total
        '
        Me.txt_input_weight_actual_total.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_input_weight_actual_total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_input_weight_actual_total.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_input_weight_actual_total.Location = New System.Drawing.Point(193, 23)
        Me.txt_input_weight_actual_total.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.txt_input_weight_actual_total.Name = "txt_input_weight_actual_total"
        Me.txt_input_weight_actual_total.ReadOnly = True
        Me.txt_input_weight_actual_total.Size = New System.Drawing.Size(190, 23)
        Me.txt_input_weight_actual_total.TabIndex = 296
        Me.txt_input_weight_actual_total.Text = "0"
        Me.txt_input_weight_actual_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(193, 4)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(53, 14)
        Me.LabelControl11.TabIndex = 297
        Me.LabelControl11.Text = "น้ำหนักจริง"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(1, 4)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(80, 14)
        Me.LabelControl10.TabIndex = 295
        Me.LabelControl10.Text = "น้ำหนักมาตรฐาน"
        '
        'txt_input_weight_std_total
        '
        Me.txt_input_weight_std_total.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_input_weight_std_total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_input_weight_std_total.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_input_weight_std_total.Location = New System.Drawing.Point(1, 23)
        Me.txt_input_weight_std_total.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.txt_input_weight_std_total.Name = "txt_input_weight_std_total"
        Me.txt_input_weight_std_total.ReadOnly = True
        Me.txt_input_weight_std_total.Size = New System.Drawing.Size(190, 23)
        Me.txt_input_weight_std_total.TabIndex = 294
        Me.txt_input_weight_std_total.Text = "0"
        Me.txt_input_weight_std_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(657, 66)
        Me.GroupBox2.TabIndex = 296
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2.ยอดรวมปลายทาง"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.txt_output_product_qty_total, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl13, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txt_output_defective_qty_total, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txt_weight_difference, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txt_output_product_weight_total, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl18, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl16, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl14, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 19)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.45454!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 54.54546!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(655, 44)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'txt_output_product_qty_total
        '
        Me.txt_output_product_qty_total.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_output_product_qty_total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_output_product_qty_total.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_output_product_qty_total.Location = New System.Drawing.Point(490, 23)
        Me.txt_output_product_qty_total.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.txt_output_product_qty_total.Name = "txt_output_product_qty_total"
        Me.txt_output_product_qty_total.ReadOnly = True
        Me.txt_output_product_qty_total.Size = New System.Drawing.Size(164, 23)
        Me.txt_output_product_qty_total.TabIndex = 298
        Me.txt_output_product_qty_total.Text = "0"
        Me.txt_output_product_qty_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.Location = New System.Drawing.Point(1, 4)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(87, 14)
        Me.LabelControl13.TabIndex = 301
        Me.LabelControl13.Text = "น้ำหนักสินค้าดีจริง"
        '
        'txt_output_defective_qty_total
        '
        Me.txt_output_defective_qty_total.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_output_defective_qty_total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_output_defective_qty_total.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_output_defective_qty_total.Location = New System.Drawing.Point(327, 23)
        Me.txt_output_defective_qty_total.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.txt_output_defective_qty_total.Name = "txt_output_defective_qty_total"
        Me.txt_output_defective_qty_total.ReadOnly = True
        Me.txt_output_defective_qty_total.Size = New System.Drawing.Size(161, 23)
        Me.txt_output_defective_qty_total.TabIndex = 302
        Me.txt_output_defective_qty_total.Text = "0"
        Me.txt_output_defective_qty_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_weight_difference
        '
        Me.txt_weight_difference.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_weight_difference.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_weight_difference.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_weight_difference.Location = New System.Drawing.Point(164, 23)
        Me.txt_weight_difference.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.txt_weight_difference.Name = "txt_weight_difference"
        Me.txt_weight_difference.ReadOnly = True
        Me.txt_weight_difference.Size = New System.Drawing.Size(161, 23)
        Me.txt_weight_difference.TabIndex = 308
        Me.txt_weight_difference.Text = "0"
        Me.txt_weight_difference.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_output_product_weight_total
        '
        Me.txt_output_product_weight_total.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_output_product_weight_total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_output_product_weight_total.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_output_product_weight_total.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txt_output_product_weight_total.Location = New System.Drawing.Point(1, 23)
        Me.txt_output_product_weight_total.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.txt_output_product_weight_total.Name = "txt_output_product_weight_total"
        Me.txt_output_product_weight_total.ReadOnly = True
        Me.txt_output_product_weight_total.Size = New System.Drawing.Size(161, 23)
        Me.txt_output_product_weight_total.TabIndex = 300
        Me.txt_output_product_weight_total.Text = "0"
        Me.txt_output_product_weight_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.Location = New System.Drawing.Point(164, 4)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(68, 14)
        Me.LabelControl18.TabIndex = 309
        Me.LabelControl18.Text = "ผลต่างน้ำหนัก"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Location = New System.Drawing.Point(327, 4)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(44, 14)
        Me.LabelControl16.TabIndex = 303
        Me.LabelControl16.Text = "ท่อตำหนิ"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(490, 4)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(67, 14)
        Me.LabelControl14.TabIndex = 299
        Me.LabelControl14.Text = "จำนวนสินค้าดี"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.txt_remark)
        Me.PanelControl4.Controls.Add(Me.LabelControl7)
        Me.PanelControl4.Controls.Add(Me.btn_confirm)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl4.Location = New System.Drawing.Point(2, 72)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1243, 51)
        Me.PanelControl4.TabIndex = 294
        '
        'txt_remark
        '
        Me.txt_remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_remark.Location = New System.Drawing.Point(73, 7)
        Me.txt_remark.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.txt_remark.Name = "txt_remark"
        Me.txt_remark.Size = New System.Drawing.Size(503, 26)
        Me.txt_remark.TabIndex = 292
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(10, 12)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl7.TabIndex = 293
        Me.LabelControl7.Text = "หมายเหตุ :"
        '
        'btn_confirm
        '
        Me.btn_confirm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_confirm.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_confirm.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_confirm.Appearance.Options.UseFont = True
        Me.btn_confirm.Appearance.Options.UseForeColor = True
        Me.btn_confirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_confirm.ImageOptions.Image = My.Resources.Resources.apply_32x32
        Me.btn_confirm.Location = New System.Drawing.Point(1076, 9)
        Me.btn_confirm.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.btn_confirm.Name = "btn_confirm"
        Me.btn_confirm.Size = New System.Drawing.Size(155, 36)
        Me.btn_confirm.TabIndex = 10
        Me.btn_confirm.Text = "บันทึกข้อมูล"
        '
        'txt_output_joints_qty_total
        '
        Me.txt_output_joints_qty_total.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_output_joints_qty_total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_output_joints_qty_total.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_output_joints_qty_total.Location = New System.Drawing.Point(219, 23)
        Me.txt_output_joints_qty_total.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_output_joints_qty_total.Name = "txt_output_joints_qty_total"
        Me.txt_output_joints_qty_total.ReadOnly = True
        Me.txt_output_joints_qty_total.Size = New System.Drawing.Size(102, 23)
        Me.txt_output_joints_qty_total.TabIndex = 311
        Me.txt_output_joints_qty_total.Text = "0"
        Me.txt_output_joints_qty_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.Location = New System.Drawing.Point(219, 4)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(44, 14)
        Me.LabelControl22.TabIndex = 310
        Me.LabelControl22.Text = "ท่อข้อต่อ"
        '
        'txt_output_broken_qty_total
        '
        Me.txt_output_broken_qty_total.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_output_broken_qty_total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_output_broken_qty_total.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_output_broken_qty_total.Location = New System.Drawing.Point(327, 23)
        Me.txt_output_broken_qty_total.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_output_broken_qty_total.Name = "txt_output_broken_qty_total"
        Me.txt_output_broken_qty_total.ReadOnly = True
        Me.txt_output_broken_qty_total.Size = New System.Drawing.Size(102, 23)
        Me.txt_output_broken_qty_total.TabIndex = 304
        Me.txt_output_broken_qty_total.Text = "0"
        Me.txt_output_broken_qty_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(327, 4)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(37, 14)
        Me.LabelControl15.TabIndex = 305
        Me.LabelControl15.Text = "ท่อแตก"
        '
        'ContextMenuStrip1_production_input
        '
        Me.ContextMenuStrip1_production_input.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1_production_input.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_ad_item_input, Me.btn_delete_item_input})
        Me.ContextMenuStrip1_production_input.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1_production_input.Size = New System.Drawing.Size(174, 80)
        '
        'btn_ad_item_input
        '
        Me.btn_ad_item_input.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad_item_input.ForeColor = System.Drawing.Color.Blue
        Me.btn_ad_item_input.Image = My.Resources.Resources.add_32x32
        Me.btn_ad_item_input.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_ad_item_input.Name = "btn_ad_item_input"
        Me.btn_ad_item_input.Size = New System.Drawing.Size(173, 38)
        Me.btn_ad_item_input.Text = "1.เพิ่มรายการ"
        '
        'btn_delete_item_input
        '
        Me.btn_delete_item_input.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_delete_item_input.ForeColor = System.Drawing.Color.Red
        Me.btn_delete_item_input.Image = My.Resources.Resources.delete_32x32
        Me.btn_delete_item_input.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_delete_item_input.Name = "btn_delete_item_input"
        Me.btn_delete_item_input.Size = New System.Drawing.Size(173, 38)
        Me.btn_delete_item_input.Text = "2.ลบรายการ"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(193, 4)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(44, 14)
        Me.LabelControl19.TabIndex = 298
        Me.LabelControl19.Text = "ท่อข้อต่อ"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.Location = New System.Drawing.Point(288, 4)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(37, 14)
        Me.LabelControl20.TabIndex = 299
        Me.LabelControl20.Text = "ท่อแตก"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.Location = New System.Drawing.Point(383, 4)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(44, 14)
        Me.LabelControl21.TabIndex = 300
        Me.LabelControl21.Text = "ท่อตำหนิ"
        '
        'txt_input_joints_total
        '
        Me.txt_input_joints_total.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_input_joints_total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_input_joints_total.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_input_joints_total.Location = New System.Drawing.Point(193, 23)
        Me.txt_input_joints_total.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_input_joints_total.Name = "txt_input_joints_total"
        Me.txt_input_joints_total.ReadOnly = True
        Me.txt_input_joints_total.Size = New System.Drawing.Size(89, 23)
        Me.txt_input_joints_total.TabIndex = 301
        Me.txt_input_joints_total.Text = "0"
        Me.txt_input_joints_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_input_broken_total
        '
        Me.txt_input_broken_total.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_input_broken_total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_input_broken_total.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_input_broken_total.Location = New System.Drawing.Point(288, 23)
        Me.txt_input_broken_total.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_input_broken_total.Name = "txt_input_broken_total"
        Me.txt_input_broken_total.ReadOnly = True
        Me.txt_input_broken_total.Size = New System.Drawing.Size(89, 23)
        Me.txt_input_broken_total.TabIndex = 302
        Me.txt_input_broken_total.Text = "0"
        Me.txt_input_broken_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_input_defective_total
        '
        Me.txt_input_defective_total.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_input_defective_total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_input_defective_total.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_input_defective_total.Location = New System.Drawing.Point(383, 23)
        Me.txt_input_defective_total.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_input_defective_total.Name = "txt_input_defective_total"
        Me.txt_input_defective_total.ReadOnly = True
        Me.txt_input_defective_total.Size = New System.Drawing.Size(89, 23)
        Me.txt_input_defective_total.TabIndex = 303
        Me.txt_input_defective_total.Text = "0"
        Me.txt_input_defective_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContextMenuStrip2_production_output
        '
        Me.ContextMenuStrip2_production_output.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip2_production_output.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_ad_item_output, Me.btn_delete_item_output})
        Me.ContextMenuStrip2_production_output.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2_production_output.Size = New System.Drawing.Size(174, 80)
        '
        'btn_ad_item_output
        '
        Me.btn_ad_item_output.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad_item_output.ForeColor = System.Drawing.Color.Blue
        Me.btn_ad_item_output.Image = My.Resources.Resources.add_32x32
        Me.btn_ad_item_output.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_ad_item_output.Name = "btn_ad_item_output"
        Me.btn_ad_item_output.Size = New System.Drawing.Size(173, 38)
        Me.btn_ad_item_output.Text = "1.เพิ่มรายการ"
        '
        'btn_delete_item_output
        '
        Me.btn_delete_item_output.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_delete_item_output.ForeColor = System.Drawing.Color.Red
        Me.btn_delete_item_output.Image = My.Resources.Resources.delete_32x32
        Me.btn_delete_item_output.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_delete_item_output.Name = "btn_delete_item_output"
        Me.btn_delete_item_output.Size = New System.Drawing.Size(173, 38)
        Me.btn_delete_item_output.Text = "2.ลบรายการ"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 20)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1247, 143)
        Me.XtraTabControl1.TabIndex = 314
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Controls.Add(Me.GroupBox5)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.cut_16x16
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1239, 110)
        Me.XtraTabPage1.Text = "1.หัวบิลเอกสาร"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.combo_order_source)
        Me.GroupBox5.Controls.Add(Me.LabelControl24)
        Me.GroupBox5.Controls.Add(Me.lbl_customer_order_number)
        Me.GroupBox5.Controls.Add(Me.txt_customer_name)
        Me.GroupBox5.Controls.Add(Me.LabelControl23)
        Me.GroupBox5.Controls.Add(Me.txt_production_number)
        Me.GroupBox5.Controls.Add(Me.Combo_mold_id)
        Me.GroupBox5.Controls.Add(Me.txt_customer_order_number)
        Me.GroupBox5.Controls.Add(Me.LabelControl3)
        Me.GroupBox5.Controls.Add(Me.Combo_machine_id)
        Me.GroupBox5.Controls.Add(Me.LabelControl5)
        Me.GroupBox5.Controls.Add(Me.LabelControl4)
        Me.GroupBox5.Controls.Add(Me.txt_operator_name)
        Me.GroupBox5.Controls.Add(Me.Combo_production_status)
        Me.GroupBox5.Controls.Add(Me.LabelControl12)
        Me.GroupBox5.Controls.Add(Me.LabelControl17)
        Me.GroupBox5.Controls.Add(Me.DateTime_production_date)
        Me.GroupBox5.Controls.Add(Me.LabelControl2)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupBox5.Size = New System.Drawing.Size(1239, 110)
        Me.GroupBox5.TabIndex = 315
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "หัวบิลเอกสาร"
        '
        'combo_order_source
        '
        Me.combo_order_source.Cursor = System.Windows.Forms.Cursors.Hand
        Me.combo_order_source.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo_order_source.FormattingEnabled = True
        Me.combo_order_source.Location = New System.Drawing.Point(109, 75)
        Me.combo_order_source.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.combo_order_source.Name = "combo_order_source"
        Me.combo_order_source.Size = New System.Drawing.Size(210, 26)
        Me.combo_order_source.TabIndex = 313
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Location = New System.Drawing.Point(2, 80)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(98, 16)
        Me.LabelControl24.TabIndex = 312
        Me.LabelControl24.Text = "ที่มาของใบสั่งตัด :"
        '
        'lbl_customer_order_number
        '
        Me.lbl_customer_order_number.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_customer_order_number.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_customer_order_number.Appearance.Options.UseFont = True
        Me.lbl_customer_order_number.Appearance.Options.UseForeColor = True
        Me.lbl_customer_order_number.Location = New System.Drawing.Point(14, 53)
        Me.lbl_customer_order_number.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.lbl_customer_order_number.Name = "lbl_customer_order_number"
        Me.lbl_customer_order_number.Size = New System.Drawing.Size(80, 16)
        Me.lbl_customer_order_number.TabIndex = 311
        Me.lbl_customer_order_number.Text = "อ้างอิง Order :"
        '
        'txt_customer_name
        '
        Me.txt_customer_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_customer_name.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_customer_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_customer_name.Location = New System.Drawing.Point(415, 49)
        Me.txt_customer_name.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.txt_customer_name.Name = "txt_customer_name"
        Me.txt_customer_name.ReadOnly = True
        Me.txt_customer_name.Size = New System.Drawing.Size(498, 26)
        Me.txt_customer_name.TabIndex = 309
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Location = New System.Drawing.Point(354, 53)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl23.TabIndex = 310
        Me.LabelControl23.Text = "ชื่อลูกค้า :"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Controls.Add(Me.GroupBox4)
        Me.XtraTabPage2.ImageOptions.Image = My.Resources.Resources.horizontalgridlinesminor_16x16
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1239, 110)
        Me.XtraTabPage2.Text = "2.ข้อมูลเพิ่มเติม"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LabelControl8)
        Me.GroupBox4.Controls.Add(Me.Combo_process_type)
        Me.GroupBox4.Controls.Add(Me.DateTime_end_time)
        Me.GroupBox4.Controls.Add(Me.LabelControl6)
        Me.GroupBox4.Controls.Add(Me.DateTime_start_time)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupBox4.Size = New System.Drawing.Size(1239, 110)
        Me.GroupBox4.TabIndex = 314
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "ข้อมูลเพิ่มเติม"
        '
        'frmPipeCut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1247, 673)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl_ProductionSummary)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Name = "frmPipeCut"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการใบตัดสินค้า"
        CType(Me.txt_production_number.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_customer_order_number.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Group_pipe_production_input, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_pipe_production_input.ResumeLayout(False)
        CType(Me.DataGridView1_pipe_production_input, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.Group_pipe_production_output, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_pipe_production_output.ResumeLayout(False)
        CType(Me.DataGridView2_pipe_production_output, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl_ProductionSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl_ProductionSummary.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        Me.ContextMenuStrip1_production_input.ResumeLayout(False)
        Me.ContextMenuStrip2_production_output.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
