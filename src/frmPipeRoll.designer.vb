Partial Class frmPipeRoll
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPipeRoll))
        Me.Lbl_Title = New System.Windows.Forms.Label()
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
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.txt_remark = New System.Windows.Forms.TextBox()
        Me.btn_confirm = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_output_joints_qty_total = New System.Windows.Forms.TextBox()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_output_broken_qty_total = New System.Windows.Forms.TextBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.ContextMenuStrip1_production_input = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_ad_item_input = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_delete_item_input = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip2_production_output = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_ad_item_output = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_delete_item_output = New System.Windows.Forms.ToolStripMenuItem()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lbl_customer_name = New DevExpress.XtraEditors.LabelControl()
        Me.combo_order_source = New System.Windows.Forms.ComboBox()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_operator_name = New System.Windows.Forms.TextBox()
        Me.lbl_customer_order_number = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_production_number = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_mold_id = New System.Windows.Forms.ComboBox()
        Me.Combo_production_status = New System.Windows.Forms.ComboBox()
        Me.txt_customer_order_number = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_machine_id = New System.Windows.Forms.ComboBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTime_production_date = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txt_customer_name = New System.Windows.Forms.TextBox()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_process_type = New System.Windows.Forms.ComboBox()
        Me.DateTime_end_time = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTime_start_time = New System.Windows.Forms.DateTimePicker()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.DataGridView3_roll_spec = New System.Windows.Forms.DataGridView()
        Me.Column4 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.DataGridView4_roll_step = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewButtonColumn3 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SplitterControl2 = New DevExpress.XtraEditors.SplitterControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.ContextMenuStrip_ad_update_template = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_ad_update_template_roll_spec = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_ad_update_template_roll_step = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.Group_pipe_production_input, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Group_pipe_production_input.SuspendLayout()
        CType(Me.DataGridView1_pipe_production_input, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.ContextMenuStrip1_production_input.SuspendLayout()
        Me.ContextMenuStrip2_production_output.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.txt_production_number.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_customer_order_number.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DataGridView3_roll_spec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.DataGridView4_roll_step, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.ContextMenuStrip_ad_update_template.SuspendLayout()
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
        Me.Lbl_Title.Margin = New System.Windows.Forms.Padding(0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.Lbl_Title.Size = New System.Drawing.Size(1247, 20)
        Me.Lbl_Title.TabIndex = 131
        Me.Lbl_Title.Text = "จัดการใบรีดลดขนาดสินค้า"
        '
        'Group_pipe_production_input
        '
        Me.Group_pipe_production_input.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_pipe_production_input.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Group_pipe_production_input.AppearanceCaption.Options.UseFont = True
        Me.Group_pipe_production_input.AppearanceCaption.Options.UseForeColor = True
        Me.Group_pipe_production_input.CaptionImageOptions.Image = My.Resources.Resources.design_16x16
        Me.Group_pipe_production_input.Controls.Add(Me.DataGridView1_pipe_production_input)
        Me.Group_pipe_production_input.Dock = System.Windows.Forms.DockStyle.Top
        Me.Group_pipe_production_input.Location = New System.Drawing.Point(0, 144)
        Me.Group_pipe_production_input.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Group_pipe_production_input.Name = "Group_pipe_production_input"
        Me.Group_pipe_production_input.Size = New System.Drawing.Size(1247, 100)
        Me.Group_pipe_production_input.TabIndex = 296
        Me.Group_pipe_production_input.Text = "1.สินค้าต้นทาง"
        '
        'DataGridView1_pipe_production_input
        '
        Me.DataGridView1_pipe_production_input.AllowUserToAddRows = False
        Me.DataGridView1_pipe_production_input.AllowUserToDeleteRows = False
        Me.DataGridView1_pipe_production_input.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1_pipe_production_input.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1_pipe_production_input.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1_pipe_production_input.BackgroundColor = System.Drawing.Color.Snow
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1_pipe_production_input.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1_pipe_production_input.ColumnHeadersHeight = 30
        Me.DataGridView1_pipe_production_input.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.ColumnLocation, Me.Column5, Me.Column6, Me.ColumnPipeTypeInput, Me.Column3, Me.Column15, Me.Column12, Me.Column13, Me.Column14, Me.Column8, Me.Column9})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1_pipe_production_input.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1_pipe_production_input.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1_pipe_production_input.EnableHeadersVisualStyles = False
        Me.DataGridView1_pipe_production_input.Location = New System.Drawing.Point(2, 25)
        Me.DataGridView1_pipe_production_input.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.DataGridView1_pipe_production_input.Name = "DataGridView1_pipe_production_input"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1_pipe_production_input.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1_pipe_production_input.RowHeadersVisible = False
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1_pipe_production_input.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1_pipe_production_input.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1_pipe_production_input.Size = New System.Drawing.Size(1243, 73)
        Me.DataGridView1_pipe_production_input.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.FillWeight = 50.0!
        Me.Column1.HeaderText = "..."
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Text = "..."
        Me.Column1.UseColumnTextForButtonValue = True
        '
        'Column2
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column2.FillWeight = 50.0!
        Me.Column2.HeaderText = "#"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'ColumnLocation
        '
        Me.ColumnLocation.FillWeight = 140.0!
        Me.ColumnLocation.HeaderText = "สถานที่เก็บ"
        Me.ColumnLocation.Name = "ColumnLocation"
        Me.ColumnLocation.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column5
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.LightGoldenrodYellow
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Blue
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column5.HeaderText = "รหัสสินค้า"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column6.FillWeight = 250.0!
        Me.Column6.HeaderText = "ชื่อสินค้า"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'ColumnPipeTypeInput
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnPipeTypeInput.DefaultCellStyle = DataGridViewCellStyle9
        Me.ColumnPipeTypeInput.HeaderText = "Tolerance"
        Me.ColumnPipeTypeInput.Name = "ColumnPipeTypeInput"
        Me.ColumnPipeTypeInput.ReadOnly = True
        '
        'Column3
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column3.HeaderText = "น้ำหนัก std"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column15
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column15.HeaderText = "น้ำหนักจริงใช้ไป"
        Me.Column15.Name = "Column15"
        '
        'Column12
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column12.HeaderText = "ท่อข้อต่อ"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Visible = False
        '
        'Column13
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column13.HeaderText = "ท่อแตก"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Visible = False
        '
        'Column14
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column14.HeaderText = "ท่อตำหนิ"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.Visible = False
        '
        'Column8
        '
        Me.Column8.HeaderText = "หมายเหตุ"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column9.HeaderText = "จำนวนใช้ไป"
        Me.Column9.Name = "Column9"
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
        Me.Group_pipe_production_output.Location = New System.Drawing.Point(0, 0)
        Me.Group_pipe_production_output.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Group_pipe_production_output.Name = "Group_pipe_production_output"
        Me.Group_pipe_production_output.Size = New System.Drawing.Size(1078, 100)
        Me.Group_pipe_production_output.TabIndex = 2
        Me.Group_pipe_production_output.Text = "2.สินค้าปลายทาง"
        '
        'DataGridView2_pipe_production_output
        '
        Me.DataGridView2_pipe_production_output.AllowUserToAddRows = False
        Me.DataGridView2_pipe_production_output.AllowUserToDeleteRows = False
        Me.DataGridView2_pipe_production_output.AllowUserToResizeRows = False
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView2_pipe_production_output.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView2_pipe_production_output.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2_pipe_production_output.BackgroundColor = System.Drawing.Color.Snow
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2_pipe_production_output.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView2_pipe_production_output.ColumnHeadersHeight = 30
        Me.DataGridView2_pipe_production_output.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewComboBoxColumnSourceInput, Me.DataGridViewComboBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumnPipeTypeOutput, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2_pipe_production_output.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView2_pipe_production_output.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2_pipe_production_output.EnableHeadersVisualStyles = False
        Me.DataGridView2_pipe_production_output.Location = New System.Drawing.Point(2, 25)
        Me.DataGridView2_pipe_production_output.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.DataGridView2_pipe_production_output.Name = "DataGridView2_pipe_production_output"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2_pipe_production_output.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView2_pipe_production_output.RowHeadersVisible = False
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView2_pipe_production_output.RowsDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView2_pipe_production_output.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView2_pipe_production_output.Size = New System.Drawing.Size(1074, 73)
        Me.DataGridView2_pipe_production_output.TabIndex = 2
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.FillWeight = 50.0!
        Me.DataGridViewButtonColumn1.HeaderText = "..."
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.ReadOnly = True
        Me.DataGridViewButtonColumn1.Text = "..."
        Me.DataGridViewButtonColumn1.UseColumnTextForButtonValue = True
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn1.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn1.HeaderText = "#"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewComboBoxColumnSourceInput
        '
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.LightGoldenrodYellow
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewComboBoxColumnSourceInput.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewComboBoxColumnSourceInput.FillWeight = 120.0!
        Me.DataGridViewComboBoxColumnSourceInput.HeaderText = "รหัสต้นทาง"
        Me.DataGridViewComboBoxColumnSourceInput.Name = "DataGridViewComboBoxColumnSourceInput"
        Me.DataGridViewComboBoxColumnSourceInput.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewComboBoxColumn1
        '
        Me.DataGridViewComboBoxColumn1.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.DataGridViewComboBoxColumn1.FillWeight = 140.0!
        Me.DataGridViewComboBoxColumn1.HeaderText = "สถานที่เก็บ"
        Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn2.HeaderText = "รหัสสินค้า"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn3.FillWeight = 250.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "ชื่อสินค้า"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumnPipeTypeOutput
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumnPipeTypeOutput.DefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridViewTextBoxColumnPipeTypeOutput.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumnPipeTypeOutput.HeaderText = "ประเภท"
        Me.DataGridViewTextBoxColumnPipeTypeOutput.Name = "DataGridViewTextBoxColumnPipeTypeOutput"
        Me.DataGridViewTextBoxColumnPipeTypeOutput.ReadOnly = True
        Me.DataGridViewTextBoxColumnPipeTypeOutput.Visible = False
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridViewTextBoxColumn5.HeaderText = "น้ำหนัก std"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle27
        Me.DataGridViewTextBoxColumn6.HeaderText = "น้ำหนักจริง"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn7.HeaderText = "ท่อข้อต่อ"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle29
        Me.DataGridViewTextBoxColumn8.HeaderText = "ท่อแตก"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle30
        Me.DataGridViewTextBoxColumn9.HeaderText = "ท่อตำหนิ"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "หมายเหตุ"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridViewTextBoxColumn11.HeaderText = "จำนวนที่ได้"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'PanelControl_ProductionSummary
        '
        Me.PanelControl_ProductionSummary.Controls.Add(Me.SplitContainerControl1)
        Me.PanelControl_ProductionSummary.Controls.Add(Me.PanelControl3)
        Me.PanelControl_ProductionSummary.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl_ProductionSummary.Location = New System.Drawing.Point(0, 548)
        Me.PanelControl_ProductionSummary.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.PanelControl_ProductionSummary.Name = "PanelControl_ProductionSummary"
        Me.PanelControl_ProductionSummary.Size = New System.Drawing.Size(1247, 125)
        Me.PanelControl_ProductionSummary.TabIndex = 300
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitContainerControl1.Location = New System.Drawing.Point(2, 6)
        Me.SplitContainerControl1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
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
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 19)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 43.18182!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 56.81818!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(580, 44)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'txt_input_qty_total
        '
        Me.txt_input_qty_total.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_input_qty_total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_input_qty_total.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_input_qty_total.ForeColor = System.Drawing.Color.Blue
        Me.txt_input_qty_total.Location = New System.Drawing.Point(386, 23)
        Me.txt_input_qty_total.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.txt_input_qty_total.Name = "txt_input_qty_total"
        Me.txt_input_qty_total.ReadOnly = True
        Me.txt_input_qty_total.Size = New System.Drawing.Size(194, 23)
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
        Me.LabelControl9.Location = New System.Drawing.Point(386, 4)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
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
        Me.txt_input_weight_actual_total.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.txt_input_weight_actual_total.Name = "txt_input_weight_actual_total"
        Me.txt_input_weight_actual_total.ReadOnly = True
        Me.txt_input_weight_actual_total.Size = New System.Drawing.Size(193, 23)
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
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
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
        Me.LabelControl10.Location = New System.Drawing.Point(0, 4)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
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
        Me.txt_input_weight_std_total.Location = New System.Drawing.Point(0, 23)
        Me.txt_input_weight_std_total.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.txt_input_weight_std_total.Name = "txt_input_weight_std_total"
        Me.txt_input_weight_std_total.ReadOnly = True
        Me.txt_input_weight_std_total.Size = New System.Drawing.Size(193, 23)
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
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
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
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 19)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.45454!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 54.54546!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(657, 44)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'txt_output_product_qty_total
        '
        Me.txt_output_product_qty_total.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_output_product_qty_total.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_output_product_qty_total.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_output_product_qty_total.Location = New System.Drawing.Point(492, 23)
        Me.txt_output_product_qty_total.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.txt_output_product_qty_total.Name = "txt_output_product_qty_total"
        Me.txt_output_product_qty_total.ReadOnly = True
        Me.txt_output_product_qty_total.Size = New System.Drawing.Size(165, 23)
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
        Me.LabelControl13.Location = New System.Drawing.Point(0, 4)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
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
        Me.txt_output_defective_qty_total.Location = New System.Drawing.Point(328, 23)
        Me.txt_output_defective_qty_total.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.txt_output_defective_qty_total.Name = "txt_output_defective_qty_total"
        Me.txt_output_defective_qty_total.ReadOnly = True
        Me.txt_output_defective_qty_total.Size = New System.Drawing.Size(164, 23)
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
        Me.txt_weight_difference.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.txt_weight_difference.Name = "txt_weight_difference"
        Me.txt_weight_difference.ReadOnly = True
        Me.txt_weight_difference.Size = New System.Drawing.Size(164, 23)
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
        Me.txt_output_product_weight_total.Location = New System.Drawing.Point(0, 23)
        Me.txt_output_product_weight_total.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.txt_output_product_weight_total.Name = "txt_output_product_weight_total"
        Me.txt_output_product_weight_total.ReadOnly = True
        Me.txt_output_product_weight_total.Size = New System.Drawing.Size(164, 23)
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
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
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
        Me.LabelControl16.Location = New System.Drawing.Point(328, 4)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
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
        Me.LabelControl14.Location = New System.Drawing.Point(492, 4)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(67, 14)
        Me.LabelControl14.TabIndex = 299
        Me.LabelControl14.Text = "จำนวนสินค้าดี"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.txt_remark)
        Me.PanelControl3.Controls.Add(Me.btn_confirm)
        Me.PanelControl3.Controls.Add(Me.LabelControl19)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl3.Location = New System.Drawing.Point(2, 72)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1243, 51)
        Me.PanelControl3.TabIndex = 294
        '
        'txt_remark
        '
        Me.txt_remark.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_remark.Location = New System.Drawing.Point(72, 7)
        Me.txt_remark.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.txt_remark.Name = "txt_remark"
        Me.txt_remark.Size = New System.Drawing.Size(502, 26)
        Me.txt_remark.TabIndex = 295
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
        Me.btn_confirm.Location = New System.Drawing.Point(1076, 7)
        Me.btn_confirm.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.btn_confirm.Name = "btn_confirm"
        Me.btn_confirm.Size = New System.Drawing.Size(155, 36)
        Me.btn_confirm.TabIndex = 294
        Me.btn_confirm.Text = "บันทึกข้อมูล"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.Location = New System.Drawing.Point(10, 12)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(59, 16)
        Me.LabelControl19.TabIndex = 293
        Me.LabelControl19.Text = "หมายเหตุ :"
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
        'ContextMenuStrip2_production_output
        '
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
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1247, 124)
        Me.XtraTabControl1.TabIndex = 315
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Controls.Add(Me.GroupBox5)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.design_16x16
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1239, 91)
        Me.XtraTabPage1.Text = "1.หัวบิลเอกสาร"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lbl_customer_name)
        Me.GroupBox5.Controls.Add(Me.combo_order_source)
        Me.GroupBox5.Controls.Add(Me.LabelControl24)
        Me.GroupBox5.Controls.Add(Me.txt_operator_name)
        Me.GroupBox5.Controls.Add(Me.lbl_customer_order_number)
        Me.GroupBox5.Controls.Add(Me.LabelControl17)
        Me.GroupBox5.Controls.Add(Me.txt_production_number)
        Me.GroupBox5.Controls.Add(Me.LabelControl12)
        Me.GroupBox5.Controls.Add(Me.Combo_mold_id)
        Me.GroupBox5.Controls.Add(Me.Combo_production_status)
        Me.GroupBox5.Controls.Add(Me.txt_customer_order_number)
        Me.GroupBox5.Controls.Add(Me.LabelControl3)
        Me.GroupBox5.Controls.Add(Me.Combo_machine_id)
        Me.GroupBox5.Controls.Add(Me.LabelControl5)
        Me.GroupBox5.Controls.Add(Me.LabelControl4)
        Me.GroupBox5.Controls.Add(Me.DateTime_production_date)
        Me.GroupBox5.Controls.Add(Me.LabelControl2)
        Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.GroupBox5.Size = New System.Drawing.Size(1239, 91)
        Me.GroupBox5.TabIndex = 315
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "หัวบิลเอกสาร"
        '
        'lbl_customer_name
        '
        Me.lbl_customer_name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_customer_name.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_customer_name.Appearance.Options.UseFont = True
        Me.lbl_customer_name.Appearance.Options.UseForeColor = True
        Me.lbl_customer_name.Location = New System.Drawing.Point(108, 71)
        Me.lbl_customer_name.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.lbl_customer_name.Name = "lbl_customer_name"
        Me.lbl_customer_name.Size = New System.Drawing.Size(5, 16)
        Me.lbl_customer_name.TabIndex = 314
        Me.lbl_customer_name.Text = "-"
        '
        'combo_order_source
        '
        Me.combo_order_source.Cursor = System.Windows.Forms.Cursors.Hand
        Me.combo_order_source.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo_order_source.FormattingEnabled = True
        Me.combo_order_source.Location = New System.Drawing.Point(419, 46)
        Me.combo_order_source.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.combo_order_source.Name = "combo_order_source"
        Me.combo_order_source.Size = New System.Drawing.Size(200, 26)
        Me.combo_order_source.TabIndex = 313
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.Location = New System.Drawing.Point(341, 52)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl24.TabIndex = 312
        Me.LabelControl24.Text = "ที่มาใบสั่งรีด :"
        '
        'txt_operator_name
        '
        Me.txt_operator_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_operator_name.Location = New System.Drawing.Point(749, 46)
        Me.txt_operator_name.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.txt_operator_name.Name = "txt_operator_name"
        Me.txt_operator_name.Size = New System.Drawing.Size(176, 26)
        Me.txt_operator_name.TabIndex = 290
        '
        'lbl_customer_order_number
        '
        Me.lbl_customer_order_number.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_customer_order_number.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_customer_order_number.Appearance.Options.UseFont = True
        Me.lbl_customer_order_number.Appearance.Options.UseForeColor = True
        Me.lbl_customer_order_number.Location = New System.Drawing.Point(16, 50)
        Me.lbl_customer_order_number.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.lbl_customer_order_number.Name = "lbl_customer_order_number"
        Me.lbl_customer_order_number.Size = New System.Drawing.Size(80, 16)
        Me.lbl_customer_order_number.TabIndex = 311
        Me.lbl_customer_order_number.Text = "อ้างอิง Order :"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(677, 51)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(69, 16)
        Me.LabelControl17.TabIndex = 291
        Me.LabelControl17.Text = "ผู้ปฎิบัติงาน :"
        '
        'txt_production_number
        '
        Me.txt_production_number.EditValue = ""
        Me.txt_production_number.Location = New System.Drawing.Point(108, 17)
        Me.txt_production_number.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txt_production_number.Name = "txt_production_number"
        Me.txt_production_number.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_production_number.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_production_number.Properties.Appearance.Options.UseFont = True
        Me.txt_production_number.Properties.Appearance.Options.UseForeColor = True
        Me.txt_production_number.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_production_number.Size = New System.Drawing.Size(209, 24)
        Me.txt_production_number.TabIndex = 278
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(659, 19)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl12.TabIndex = 303
        Me.LabelControl12.Text = "สถานะเอกสาร :"
        '
        'Combo_mold_id
        '
        Me.Combo_mold_id.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_mold_id.FormattingEnabled = True
        Me.Combo_mold_id.Location = New System.Drawing.Point(1057, 46)
        Me.Combo_mold_id.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Combo_mold_id.Name = "Combo_mold_id"
        Me.Combo_mold_id.Size = New System.Drawing.Size(171, 26)
        Me.Combo_mold_id.TabIndex = 308
        '
        'Combo_production_status
        '
        Me.Combo_production_status.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_production_status.FormattingEnabled = True
        Me.Combo_production_status.Location = New System.Drawing.Point(749, 14)
        Me.Combo_production_status.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Combo_production_status.Name = "Combo_production_status"
        Me.Combo_production_status.Size = New System.Drawing.Size(176, 26)
        Me.Combo_production_status.TabIndex = 304
        '
        'txt_customer_order_number
        '
        Me.txt_customer_order_number.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txt_customer_order_number.EditValue = ""
        Me.txt_customer_order_number.Location = New System.Drawing.Point(108, 45)
        Me.txt_customer_order_number.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.txt_customer_order_number.Name = "txt_customer_order_number"
        Me.txt_customer_order_number.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_customer_order_number.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_customer_order_number.Properties.Appearance.Options.UseFont = True
        Me.txt_customer_order_number.Properties.Appearance.Options.UseForeColor = True
        Me.txt_customer_order_number.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_customer_order_number.Size = New System.Drawing.Size(209, 24)
        Me.txt_customer_order_number.TabIndex = 282
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(958, 51)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(97, 16)
        Me.LabelControl3.TabIndex = 307
        Me.LabelControl3.Text = "แม่พิมพ์/อุปกรณ์ :"
        '
        'Combo_machine_id
        '
        Me.Combo_machine_id.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_machine_id.FormattingEnabled = True
        Me.Combo_machine_id.Location = New System.Drawing.Point(1057, 15)
        Me.Combo_machine_id.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Combo_machine_id.Name = "Combo_machine_id"
        Me.Combo_machine_id.Size = New System.Drawing.Size(171, 26)
        Me.Combo_machine_id.TabIndex = 306
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(23, 20)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(80, 16)
        Me.LabelControl5.TabIndex = 279
        Me.LabelControl5.Text = "เลขที่ใบสั่งรีด :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(991, 20)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(62, 16)
        Me.LabelControl4.TabIndex = 305
        Me.LabelControl4.Text = "เครื่องจักร :"
        '
        'DateTime_production_date
        '
        Me.DateTime_production_date.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime_production_date.Location = New System.Drawing.Point(419, 16)
        Me.DateTime_production_date.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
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
        Me.LabelControl2.Location = New System.Drawing.Point(365, 20)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl2.TabIndex = 281
        Me.LabelControl2.Text = "วันที่รีด :"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Controls.Add(Me.GroupBox4)
        Me.XtraTabPage2.ImageOptions.Image = My.Resources.Resources.horizontalgridlinesminor_16x16
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1239, 91)
        Me.XtraTabPage2.Text = "2.ข้อมูลเพิ่มเติม"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txt_customer_name)
        Me.GroupBox4.Controls.Add(Me.LabelControl23)
        Me.GroupBox4.Controls.Add(Me.LabelControl8)
        Me.GroupBox4.Controls.Add(Me.Combo_process_type)
        Me.GroupBox4.Controls.Add(Me.DateTime_end_time)
        Me.GroupBox4.Controls.Add(Me.LabelControl6)
        Me.GroupBox4.Controls.Add(Me.DateTime_start_time)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.GroupBox4.Size = New System.Drawing.Size(1239, 91)
        Me.GroupBox4.TabIndex = 314
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "ข้อมูลเพิ่มเติม"
        '
        'txt_customer_name
        '
        Me.txt_customer_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_customer_name.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_customer_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_customer_name.Location = New System.Drawing.Point(71, 22)
        Me.txt_customer_name.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.txt_customer_name.Name = "txt_customer_name"
        Me.txt_customer_name.ReadOnly = True
        Me.txt_customer_name.Size = New System.Drawing.Size(278, 26)
        Me.txt_customer_name.TabIndex = 309
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.Location = New System.Drawing.Point(11, 27)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl23.TabIndex = 310
        Me.LabelControl23.Text = "ชื่อลูกค้า :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(700, 27)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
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
        Me.Combo_process_type.Location = New System.Drawing.Point(449, 22)
        Me.Combo_process_type.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Combo_process_type.Name = "Combo_process_type"
        Me.Combo_process_type.Size = New System.Drawing.Size(200, 26)
        Me.Combo_process_type.TabIndex = 310
        '
        'DateTime_end_time
        '
        Me.DateTime_end_time.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime_end_time.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTime_end_time.Location = New System.Drawing.Point(899, 20)
        Me.DateTime_end_time.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.DateTime_end_time.Name = "DateTime_end_time"
        Me.DateTime_end_time.ShowUpDown = True
        Me.DateTime_end_time.Size = New System.Drawing.Size(93, 25)
        Me.DateTime_end_time.TabIndex = 313
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(371, 27)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl6.TabIndex = 309
        Me.LabelControl6.Text = "กระบวนการ :"
        '
        'DateTime_start_time
        '
        Me.DateTime_start_time.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTime_start_time.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTime_start_time.Location = New System.Drawing.Point(791, 20)
        Me.DateTime_start_time.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.DateTime_start_time.Name = "DateTime_start_time"
        Me.DateTime_start_time.ShowUpDown = True
        Me.DateTime_start_time.Size = New System.Drawing.Size(93, 25)
        Me.DateTime_start_time.TabIndex = 311
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitterControl1.Location = New System.Drawing.Point(0, 244)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(1247, 6)
        Me.SplitterControl1.TabIndex = 316
        Me.SplitterControl1.TabStop = False
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 250)
        Me.SplitContainerControl2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.Group_pipe_production_output)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1247, 100)
        Me.SplitContainerControl2.SplitterPosition = 1078
        Me.SplitContainerControl2.TabIndex = 317
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.GroupBox3.Size = New System.Drawing.Size(163, 100)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "รูปลักษณะชิ้นงาน"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.icon_nopicture
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 19)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(163, 78)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 158
        Me.PictureBox1.TabStop = False
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.Location = New System.Drawing.Point(2, 2)
        Me.SplitContainerControl3.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        '
        'SplitContainerControl3.Panel1
        '
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.GroupBox6)
        Me.SplitContainerControl3.Panel1.Text = "Panel1"
        '
        'SplitContainerControl3.Panel2
        '
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.GroupBox7)
        Me.SplitContainerControl3.Panel2.Text = "Panel2"
        Me.SplitContainerControl3.Size = New System.Drawing.Size(1243, 188)
        Me.SplitContainerControl3.SplitterPosition = 619
        Me.SplitContainerControl3.TabIndex = 318
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.DataGridView3_roll_spec)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.GroupBox6.Size = New System.Drawing.Size(619, 188)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ขนาดที่ต้องการ-รายละเอียด"
        '
        'DataGridView3_roll_spec
        '
        Me.DataGridView3_roll_spec.AllowUserToAddRows = False
        Me.DataGridView3_roll_spec.AllowUserToDeleteRows = False
        Me.DataGridView3_roll_spec.AllowUserToResizeRows = False
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView3_roll_spec.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridView3_roll_spec.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView3_roll_spec.BackgroundColor = System.Drawing.Color.Snow
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.BackColor = System.Drawing.Color.NavajoWhite
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3_roll_spec.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridView3_roll_spec.ColumnHeadersHeight = 30
        Me.DataGridView3_roll_spec.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.Column7, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn13})
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3_roll_spec.DefaultCellStyle = DataGridViewCellStyle34
        Me.DataGridView3_roll_spec.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3_roll_spec.EnableHeadersVisualStyles = False
        Me.DataGridView3_roll_spec.Location = New System.Drawing.Point(0, 19)
        Me.DataGridView3_roll_spec.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.DataGridView3_roll_spec.Name = "DataGridView3_roll_spec"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3_roll_spec.RowHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.DataGridView3_roll_spec.RowHeadersVisible = False
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView3_roll_spec.RowsDefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridView3_roll_spec.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView3_roll_spec.Size = New System.Drawing.Size(619, 166)
        Me.DataGridView3_roll_spec.TabIndex = 3
        '
        'Column4
        '
        Me.Column4.FillWeight = 30.0!
        Me.Column4.HeaderText = "+"
        Me.Column4.Name = "Column4"
        '
        'Column7
        '
        Me.Column7.FillWeight = 30.0!
        Me.Column7.HeaderText = "-"
        Me.Column7.Name = "Column7"
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn4.FillWeight = 30.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "#"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridViewTextBoxColumn13.FillWeight = 250.0!
        Me.DataGridViewTextBoxColumn13.HeaderText = "ขนาดที่ต้องการ-รายละเอียด"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.DataGridView4_roll_step)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.GroupBox7.Size = New System.Drawing.Size(618, 188)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "รายละเอียดการผลิต"
        '
        'DataGridView4_roll_step
        '
        Me.DataGridView4_roll_step.AllowUserToAddRows = False
        Me.DataGridView4_roll_step.AllowUserToDeleteRows = False
        Me.DataGridView4_roll_step.AllowUserToResizeRows = False
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView4_roll_step.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle39
        Me.DataGridView4_roll_step.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView4_roll_step.BackgroundColor = System.Drawing.Color.Snow
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.MistyRose
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4_roll_step.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle40
        Me.DataGridView4_roll_step.ColumnHeadersHeight = 30
        Me.DataGridView4_roll_step.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn2, Me.DataGridViewButtonColumn3, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn14})
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle41.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView4_roll_step.DefaultCellStyle = DataGridViewCellStyle41
        Me.DataGridView4_roll_step.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView4_roll_step.EnableHeadersVisualStyles = False
        Me.DataGridView4_roll_step.Location = New System.Drawing.Point(0, 19)
        Me.DataGridView4_roll_step.Margin = New System.Windows.Forms.Padding(0, 4, 0, 4)
        Me.DataGridView4_roll_step.Name = "DataGridView4_roll_step"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle42.BackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle42.SelectionBackColor = System.Drawing.Color.LightCyan
        DataGridViewCellStyle42.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle42.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView4_roll_step.RowHeadersDefaultCellStyle = DataGridViewCellStyle42
        Me.DataGridView4_roll_step.RowHeadersVisible = False
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView4_roll_step.RowsDefaultCellStyle = DataGridViewCellStyle43
        Me.DataGridView4_roll_step.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView4_roll_step.Size = New System.Drawing.Size(618, 166)
        Me.DataGridView4_roll_step.TabIndex = 4
        '
        'DataGridViewButtonColumn2
        '
        Me.DataGridViewButtonColumn2.FillWeight = 30.0!
        Me.DataGridViewButtonColumn2.HeaderText = "+"
        Me.DataGridViewButtonColumn2.Name = "DataGridViewButtonColumn2"
        '
        'DataGridViewButtonColumn3
        '
        Me.DataGridViewButtonColumn3.FillWeight = 30.0!
        Me.DataGridViewButtonColumn3.HeaderText = "-"
        Me.DataGridViewButtonColumn3.Name = "DataGridViewButtonColumn3"
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle44
        Me.DataGridViewTextBoxColumn12.FillWeight = 30.0!
        Me.DataGridViewTextBoxColumn12.HeaderText = "#"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle45
        Me.DataGridViewTextBoxColumn14.FillWeight = 250.0!
        Me.DataGridViewTextBoxColumn14.HeaderText = "รายละเอียดการผลิต"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'SplitterControl2
        '
        Me.SplitterControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitterControl2.Location = New System.Drawing.Point(0, 350)
        Me.SplitterControl2.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.SplitterControl2.Name = "SplitterControl2"
        Me.SplitterControl2.Size = New System.Drawing.Size(1247, 6)
        Me.SplitterControl2.TabIndex = 319
        Me.SplitterControl2.TabStop = False
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.SplitContainerControl3)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(0, 356)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1247, 192)
        Me.PanelControl4.TabIndex = 320
        '
        'ContextMenuStrip_ad_update_template
        '
        Me.ContextMenuStrip_ad_update_template.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_ad_update_template_roll_spec, Me.btn_ad_update_template_roll_step})
        Me.ContextMenuStrip_ad_update_template.Name = "ContextMenuStrip_ad_update_template"
        Me.ContextMenuStrip_ad_update_template.Size = New System.Drawing.Size(224, 48)
        '
        'btn_ad_update_template_roll_spec
        '
        Me.btn_ad_update_template_roll_spec.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad_update_template_roll_spec.ForeColor = System.Drawing.Color.Blue
        Me.btn_ad_update_template_roll_spec.Image = CType(resources.GetObject("btn_ad_update_template_roll_spec.Image"), System.Drawing.Image)
        Me.btn_ad_update_template_roll_spec.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_ad_update_template_roll_spec.Name = "btn_ad_update_template_roll_spec"
        Me.btn_ad_update_template_roll_spec.Size = New System.Drawing.Size(223, 22)
        Me.btn_ad_update_template_roll_spec.Text = "1.อัพเดต Spec เป็นค่าล่าสุด"
        '
        'btn_ad_update_template_roll_step
        '
        Me.btn_ad_update_template_roll_step.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad_update_template_roll_step.ForeColor = System.Drawing.Color.Blue
        Me.btn_ad_update_template_roll_step.Image = CType(resources.GetObject("btn_ad_update_template_roll_step.Image"), System.Drawing.Image)
        Me.btn_ad_update_template_roll_step.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_ad_update_template_roll_step.Name = "btn_ad_update_template_roll_step"
        Me.btn_ad_update_template_roll_step.Size = New System.Drawing.Size(223, 22)
        Me.btn_ad_update_template_roll_step.Text = "2.อัพเดต Step เป็นค่าล่าสุด"
        '
        'frmPipeRoll
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1247, 673)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.SplitterControl2)
        Me.Controls.Add(Me.SplitContainerControl2)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.Group_pipe_production_input)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PanelControl_ProductionSummary)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Name = "frmPipeRoll"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการใบรีดลดขนาดสินค้า"
        CType(Me.Group_pipe_production_input, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Group_pipe_production_input.ResumeLayout(False)
        CType(Me.DataGridView1_pipe_production_input, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.ContextMenuStrip1_production_input.ResumeLayout(False)
        Me.ContextMenuStrip2_production_output.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.txt_production_number.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_customer_order_number.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.DataGridView3_roll_spec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.DataGridView4_roll_step, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.ContextMenuStrip_ad_update_template.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
