<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Product_Stock_Qty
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Product_Stock_Qty))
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
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Combo_prd_type = New System.Windows.Forms.ComboBox()
        Me.ProgressBar_Rebuild = New System.Windows.Forms.ProgressBar()
        Me.lbl_rebuild_status = New System.Windows.Forms.Label()
        Me.NumericUpDown_qty_min = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_qty_min = New System.Windows.Forms.CheckBox()
        Me.lbl_shop_id = New System.Windows.Forms.Label()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_GroupPrd = New System.Windows.Forms.ComboBox()
        Me.Check_Serial_Show = New System.Windows.Forms.CheckBox()
        Me.Lbl_Shop_name = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Shop_Name = New System.Windows.Forms.ComboBox()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column12 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.ComboPageSize = New System.Windows.Forms.ComboBox()
        Me.LblPageSize = New System.Windows.Forms.Label()
        Me.lbl_page_info = New DevExpress.XtraEditors.LabelControl()
        Me.btn_next_page = New DevExpress.XtraEditors.CheckButton()
        Me.btn_prev_page = New DevExpress.XtraEditors.CheckButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Create_Barcode = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Export_Excel = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Prd_Edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_serial_copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.Txt_Search_SN = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown_qty_min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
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
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1218, 20)
        Me.Lbl_Title.TabIndex = 49
        Me.Lbl_Title.Text = "รายการสต็อกสินค้าคงเหลือ"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 20)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1218, 83)
        Me.PanelControl1.TabIndex = 111
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Combo_prd_type)
        Me.GroupBox1.Controls.Add(Me.ProgressBar_Rebuild)
        Me.GroupBox1.Controls.Add(Me.lbl_rebuild_status)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_qty_min)
        Me.GroupBox1.Controls.Add(Me.CheckBox_qty_min)
        Me.GroupBox1.Controls.Add(Me.lbl_shop_id)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.Txt_GroupPrd)
        Me.GroupBox1.Controls.Add(Me.Check_Serial_Show)
        Me.GroupBox1.Controls.Add(Me.Lbl_Shop_name)
        Me.GroupBox1.Controls.Add(Me.Txt_Shop_Name)
        Me.GroupBox1.Controls.Add(Me.txt_Search)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(1214, 79)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " ค้นหาข้อมูล"
        '
        'Combo_prd_type
        '
        Me.Combo_prd_type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_prd_type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_prd_type.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_prd_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_prd_type.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_prd_type.ForeColor = System.Drawing.Color.Black
        Me.Combo_prd_type.FormattingEnabled = True
        Me.Combo_prd_type.Items.AddRange(New Object() {"ทั้งหมด", "สต็อกทั่วไป", "สต็อก Serial"})
        Me.Combo_prd_type.Location = New System.Drawing.Point(391, 45)
        Me.Combo_prd_type.Name = "Combo_prd_type"
        Me.Combo_prd_type.Size = New System.Drawing.Size(131, 26)
        Me.Combo_prd_type.TabIndex = 286
        '
        'ProgressBar_Rebuild
        '
        Me.ProgressBar_Rebuild.Location = New System.Drawing.Point(783, 27)
        Me.ProgressBar_Rebuild.MarqueeAnimationSpeed = 30
        Me.ProgressBar_Rebuild.Name = "ProgressBar_Rebuild"
        Me.ProgressBar_Rebuild.Size = New System.Drawing.Size(214, 12)
        Me.ProgressBar_Rebuild.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar_Rebuild.TabIndex = 285
        Me.ProgressBar_Rebuild.Visible = False
        '
        'lbl_rebuild_status
        '
        Me.lbl_rebuild_status.AutoSize = True
        Me.lbl_rebuild_status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_rebuild_status.ForeColor = System.Drawing.Color.DarkGreen
        Me.lbl_rebuild_status.Location = New System.Drawing.Point(780, 11)
        Me.lbl_rebuild_status.Name = "lbl_rebuild_status"
        Me.lbl_rebuild_status.Size = New System.Drawing.Size(112, 13)
        Me.lbl_rebuild_status.TabIndex = 284
        Me.lbl_rebuild_status.Text = "กำลัง Rebuild สต็อก..."
        Me.lbl_rebuild_status.Visible = False
        '
        'NumericUpDown_qty_min
        '
        Me.NumericUpDown_qty_min.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_qty_min.Location = New System.Drawing.Point(706, 17)
        Me.NumericUpDown_qty_min.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.NumericUpDown_qty_min.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown_qty_min.Name = "NumericUpDown_qty_min"
        Me.NumericUpDown_qty_min.Size = New System.Drawing.Size(69, 23)
        Me.NumericUpDown_qty_min.TabIndex = 283
        Me.NumericUpDown_qty_min.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_qty_min.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'CheckBox_qty_min
        '
        Me.CheckBox_qty_min.AutoSize = True
        Me.CheckBox_qty_min.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_qty_min.ForeColor = System.Drawing.Color.Blue
        Me.CheckBox_qty_min.Location = New System.Drawing.Point(538, 18)
        Me.CheckBox_qty_min.Name = "CheckBox_qty_min"
        Me.CheckBox_qty_min.Size = New System.Drawing.Size(163, 20)
        Me.CheckBox_qty_min.TabIndex = 271
        Me.CheckBox_qty_min.Text = "จน.คงเหลือน้อยกว่าหรือ="
        Me.CheckBox_qty_min.UseVisualStyleBackColor = True
        '
        'lbl_shop_id
        '
        Me.lbl_shop_id.AutoSize = True
        Me.lbl_shop_id.Location = New System.Drawing.Point(14, 38)
        Me.lbl_shop_id.Name = "lbl_shop_id"
        Me.lbl_shop_id.Size = New System.Drawing.Size(32, 13)
        Me.lbl_shop_id.TabIndex = 270
        Me.lbl_shop_id.Text = "sh_id"
        Me.lbl_shop_id.Visible = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(17, 50)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl3.TabIndex = 269
        Me.LabelControl3.Text = "หมวดหมู่สินค้า"
        '
        'Txt_GroupPrd
        '
        Me.Txt_GroupPrd.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_GroupPrd.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_GroupPrd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_GroupPrd.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_GroupPrd.ForeColor = System.Drawing.Color.Black
        Me.Txt_GroupPrd.FormattingEnabled = True
        Me.Txt_GroupPrd.Location = New System.Drawing.Point(117, 45)
        Me.Txt_GroupPrd.Name = "Txt_GroupPrd"
        Me.Txt_GroupPrd.Size = New System.Drawing.Size(268, 26)
        Me.Txt_GroupPrd.TabIndex = 268
        '
        'Check_Serial_Show
        '
        Me.Check_Serial_Show.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Check_Serial_Show.AutoSize = True
        Me.Check_Serial_Show.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check_Serial_Show.ForeColor = System.Drawing.Color.Blue
        Me.Check_Serial_Show.Location = New System.Drawing.Point(1003, 18)
        Me.Check_Serial_Show.Name = "Check_Serial_Show"
        Me.Check_Serial_Show.Size = New System.Drawing.Size(211, 20)
        Me.Check_Serial_Show.TabIndex = 267
        Me.Check_Serial_Show.Text = "เลขประจำตัวสินค้า(Serialnumber)"
        Me.Check_Serial_Show.UseVisualStyleBackColor = True
        '
        'Lbl_Shop_name
        '
        Me.Lbl_Shop_name.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Shop_name.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Lbl_Shop_name.Appearance.Options.UseFont = True
        Me.Lbl_Shop_name.Appearance.Options.UseForeColor = True
        Me.Lbl_Shop_name.Location = New System.Drawing.Point(17, 19)
        Me.Lbl_Shop_name.Name = "Lbl_Shop_name"
        Me.Lbl_Shop_name.Size = New System.Drawing.Size(69, 16)
        Me.Lbl_Shop_name.TabIndex = 217
        Me.Lbl_Shop_name.Text = "ชื่อร้าน/สาขา"
        '
        'Txt_Shop_Name
        '
        Me.Txt_Shop_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Shop_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Shop_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Shop_Name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Txt_Shop_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Shop_Name.ForeColor = System.Drawing.Color.Black
        Me.Txt_Shop_Name.FormattingEnabled = True
        Me.Txt_Shop_Name.Location = New System.Drawing.Point(117, 14)
        Me.Txt_Shop_Name.Name = "Txt_Shop_Name"
        Me.Txt_Shop_Name.Size = New System.Drawing.Size(405, 26)
        Me.Txt_Shop_Name.TabIndex = 216
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.Location = New System.Drawing.Point(604, 43)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(393, 27)
        Me.txt_Search.TabIndex = 7
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(538, 49)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "ค้นหาสินค้า"
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Search.Location = New System.Drawing.Point(1003, 44)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(76, 27)
        Me.Btn_Search.TabIndex = 57
        Me.Btn_Search.Text = "ค้นหา"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.DataGridView1)
        Me.GroupControl1.Controls.Add(Me.PanelControl2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 103)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(800, 613)
        Me.GroupControl1.TabIndex = 113
        Me.GroupControl1.Text = " 1. รายการสินค้า"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeight = 40
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column12, Me.Column1, Me.Column2, Me.Column6, Me.Column9, Me.Column10, Me.Column3, Me.Column4, Me.Column5, Me.Column5_2, Me.Column7, Me.Column8, Me.Column11, Me.Column13, Me.Column14, Me.Column15})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(2, 23)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 30
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(796, 550)
        Me.DataGridView1.TabIndex = 3
        '
        'Column12
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Blue
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column12.FillWeight = 40.0!
        Me.Column12.HeaderText = "..."
        Me.Column12.Name = "Column12"
        Me.Column12.Text = "..."
        Me.Column12.UseColumnTextForButtonValue = True
        '
        'Column1
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column1.FillWeight = 40.0!
        Me.Column1.HeaderText = "*"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column2.FillWeight = 60.0!
        Me.Column2.HeaderText = "รหัสร้าน"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column6
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column6.HeaderText = "ชื่อร้าน/สาขา"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column9
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column9.HeaderText = "หมวดหมู่สินค้า"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        '
        'Column10
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column10.FillWeight = 60.0!
        Me.Column10.HeaderText = "รหัสสินค้า"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        '
        'Column3
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column3.HeaderText = "ชื่อสินค้า"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column4.FillWeight = 50.0!
        Me.Column4.HeaderText = "หน่วยนับ"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column5.HeaderText = "ราคาขาย1"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column5_2
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column5_2.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column5_2.HeaderText = "ราคาขาย2"
        Me.Column5_2.Name = "Column5_2"
        Me.Column5_2.ReadOnly = True
        '
        'Column7
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column7.HeaderText = "เก็บสต็อก"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column8.HeaderText = "จน.คงเหลือ"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column11
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column11.HeaderText = "ระหว่างโอนออก"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        '
        'Column13
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle19
        Me.Column13.HeaderText = "ระหว่างส่งเคลม"
        Me.Column13.ToolTipText = "รวมสินค้าส่งเคลมและชิ้นที่กันไว้ทดแทนเคลม โดยไม่นับซ้ำกับระหว่างโอนออก"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        '
        'Column14
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle20
        Me.Column14.HeaderText = "ระหว่างรอรับโอน"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        '
        'Column15
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column15.HeaderText = "คงเหลือสุทธิ"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.ComboPageSize)
        Me.PanelControl2.Controls.Add(Me.LblPageSize)
        Me.PanelControl2.Controls.Add(Me.lbl_page_info)
        Me.PanelControl2.Controls.Add(Me.btn_next_page)
        Me.PanelControl2.Controls.Add(Me.btn_prev_page)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(2, 573)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(796, 38)
        Me.PanelControl2.TabIndex = 4
        '
        'ComboPageSize
        '
        Me.ComboPageSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPageSize.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboPageSize.FormattingEnabled = True
        Me.ComboPageSize.Items.AddRange(New Object() {"500", "1000", "ทั้งหมด"})
        Me.ComboPageSize.Location = New System.Drawing.Point(89, 8)
        Me.ComboPageSize.Name = "ComboPageSize"
        Me.ComboPageSize.Size = New System.Drawing.Size(90, 24)
        Me.ComboPageSize.TabIndex = 70
        '
        'LblPageSize
        '
        Me.LblPageSize.AutoSize = True
        Me.LblPageSize.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblPageSize.Location = New System.Drawing.Point(5, 12)
        Me.LblPageSize.Name = "LblPageSize"
        Me.LblPageSize.Size = New System.Drawing.Size(76, 16)
        Me.LblPageSize.TabIndex = 69
        Me.LblPageSize.Text = "แสดงต่อหน้า"
        '
        'lbl_page_info
        '
        Me.lbl_page_info.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_page_info.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lbl_page_info.Appearance.Options.UseFont = True
        Me.lbl_page_info.Appearance.Options.UseForeColor = True
        Me.lbl_page_info.Location = New System.Drawing.Point(370, 11)
        Me.lbl_page_info.Name = "lbl_page_info"
        Me.lbl_page_info.Size = New System.Drawing.Size(200, 16)
        Me.lbl_page_info.TabIndex = 68
        Me.lbl_page_info.Text = "หน้า 1/1  |  แสดง 0-0 จาก 0 รายการ"
        '
        'btn_next_page
        '
        Me.btn_next_page.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.btn_next_page.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_next_page.Appearance.Options.UseFont = True
        Me.btn_next_page.Appearance.Options.UseForeColor = True
        Me.btn_next_page.Location = New System.Drawing.Point(278, 5)
        Me.btn_next_page.Name = "btn_next_page"
        Me.btn_next_page.Size = New System.Drawing.Size(74, 29)
        Me.btn_next_page.TabIndex = 67
        Me.btn_next_page.Text = "ถัดไป >"
        '
        'btn_prev_page
        '
        Me.btn_prev_page.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.btn_prev_page.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_prev_page.Appearance.Options.UseFont = True
        Me.btn_prev_page.Appearance.Options.UseForeColor = True
        Me.btn_prev_page.Location = New System.Drawing.Point(198, 5)
        Me.btn_prev_page.Name = "btn_prev_page"
        Me.btn_prev_page.Size = New System.Drawing.Size(74, 29)
        Me.btn_prev_page.TabIndex = 66
        Me.btn_prev_page.Text = "< ก่อนหน้า"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Create_Barcode, Me.Btn_Export_Excel, Me.Btn_Prd_Edit})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(244, 118)
        '
        'Btn_Create_Barcode
        '
        Me.Btn_Create_Barcode.Enabled = False
        Me.Btn_Create_Barcode.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Create_Barcode.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Create_Barcode.Image = My.Resources.Resources.bar_code_icon30
        Me.Btn_Create_Barcode.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Create_Barcode.Name = "Btn_Create_Barcode"
        Me.Btn_Create_Barcode.Size = New System.Drawing.Size(243, 38)
        Me.Btn_Create_Barcode.Text = "1. Barcode สร้างบาร์โค้ด"
        '
        'Btn_Export_Excel
        '
        Me.Btn_Export_Excel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Export_Excel.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Export_Excel.Image = My.Resources.Resources.Excel_icon
        Me.Btn_Export_Excel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Export_Excel.Name = "Btn_Export_Excel"
        Me.Btn_Export_Excel.Size = New System.Drawing.Size(243, 38)
        Me.Btn_Export_Excel.Text = "2. Export ส่งออก"
        '
        'Btn_Prd_Edit
        '
        Me.Btn_Prd_Edit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Prd_Edit.ForeColor = System.Drawing.Color.Red
        Me.Btn_Prd_Edit.Image = My.Resources.Resources.Product_Fam
        Me.Btn_Prd_Edit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Prd_Edit.Name = "Btn_Prd_Edit"
        Me.Btn_Prd_Edit.Size = New System.Drawing.Size(243, 38)
        Me.Btn_Prd_Edit.Text = "3. Edit แก้ไขข้อมูลสินค้า"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.ListView2)
        Me.GroupControl2.Controls.Add(Me.PanelControl3)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl2.Location = New System.Drawing.Point(806, 103)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(412, 613)
        Me.GroupControl2.TabIndex = 114
        Me.GroupControl2.Text = "2. เลขประจำตัวสินค้า(Serialnumber)"
        Me.GroupControl2.Visible = False
        '
        'ListView2
        '
        Me.ListView2.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.ListView2.AllowColumnReorder = True
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.ListView2.ContextMenuStrip = Me.ContextMenuStrip2
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(2, 64)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(408, 547)
        Me.ListView2.TabIndex = 4
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "*"
        Me.ColumnHeader8.Width = 40
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "  รหัสสินค้า"
        Me.ColumnHeader9.Width = 100
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "   รายการสินค้า"
        Me.ColumnHeader10.Width = 0
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "เลข Serial"
        Me.ColumnHeader11.Width = 160
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "สถานะ"
        Me.ColumnHeader12.Width = 100
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_serial_copy})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(172, 26)
        '
        'btn_serial_copy
        '
        Me.btn_serial_copy.ForeColor = System.Drawing.Color.Blue
        Me.btn_serial_copy.Image = My.Resources.Resources.updatetableofcontents_16x16
        Me.btn_serial_copy.Name = "btn_serial_copy"
        Me.btn_serial_copy.Size = New System.Drawing.Size(180, 22)
        Me.btn_serial_copy.Text = "คัดลอกเลข serial"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.Txt_Search_SN)
        Me.PanelControl3.Controls.Add(Me.LabelControl2)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl3.Location = New System.Drawing.Point(2, 23)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(408, 41)
        Me.PanelControl3.TabIndex = 5
        '
        'Txt_Search_SN
        '
        Me.Txt_Search_SN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Search_SN.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Search_SN.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Search_SN.Location = New System.Drawing.Point(92, 5)
        Me.Txt_Search_SN.Name = "Txt_Search_SN"
        Me.Txt_Search_SN.Size = New System.Drawing.Size(295, 26)
        Me.Txt_Search_SN.TabIndex = 9
        Me.Txt_Search_SN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(21, 9)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl2.TabIndex = 10
        Me.LabelControl2.Text = "ค้นหา SN"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.SplitterControl1.Location = New System.Drawing.Point(800, 103)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(6, 613)
        Me.SplitterControl1.TabIndex = 115
        Me.SplitterControl1.TabStop = False
        '
        'frm_Product_Stock_Qty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1218, 716)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.SplitterControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_Product_Stock_Qty"
        Me.Text = "สต๊อกสินค้าคงเหลือ"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown_qty_min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Lbl_Shop_name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Shop_Name As ComboBox
    Friend WithEvents txt_Search As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbl_page_info As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_next_page As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_prev_page As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ListView2 As ListView
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader11 As ColumnHeader
    Friend WithEvents ColumnHeader12 As ColumnHeader
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Txt_Search_SN As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Check_Serial_Show As CheckBox
    Friend WithEvents ProgressBar_Rebuild As ProgressBar
    Friend WithEvents lbl_rebuild_status As Label
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Create_Barcode As ToolStripMenuItem
    Friend WithEvents Btn_Export_Excel As ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents Btn_Prd_Edit As ToolStripMenuItem
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_GroupPrd As ComboBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents lbl_shop_id As Label
    Friend WithEvents CheckBox_qty_min As CheckBox
    Friend WithEvents NumericUpDown_qty_min As NumericUpDown
    Friend WithEvents ComboPageSize As ComboBox
    Friend WithEvents LblPageSize As Label
    Friend WithEvents Combo_prd_type As ComboBox
    Friend WithEvents Column12 As DataGridViewButtonColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column5_2 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents Column15 As DataGridViewTextBoxColumn
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents btn_serial_copy As ToolStripMenuItem
End Class
