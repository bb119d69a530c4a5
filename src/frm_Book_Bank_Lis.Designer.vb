<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Book_Bank_Lis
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Book_Bank_Lis))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim Title4 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckEdit4_Excolum = New DevExpress.XtraEditors.CheckEdit()
        Me.Btn_Reset = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Combo_Type_Book = New System.Windows.Forms.ComboBox()
        Me.Btn_Open = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_Trans = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Trans_monney = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Trans_monney_detail = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Open_Edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Edit_Standat = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Edit_Book_ID = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        CType(Me.CheckEdit4_Excolum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1357, 25)
        Me.Lbl_Title.TabIndex = 54
        Me.Lbl_Title.Text = "รายชื่อสมุดบัญชี"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckEdit4_Excolum)
        Me.GroupBox1.Controls.Add(Me.Btn_Reset)
        Me.GroupBox1.Controls.Add(Me.CheckEdit3)
        Me.GroupBox1.Controls.Add(Me.CheckEdit2)
        Me.GroupBox1.Controls.Add(Me.CheckEdit1)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Controls.Add(Me.Combo_Type_Book)
        Me.GroupBox1.Controls.Add(Me.Btn_Open)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 25)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(1357, 72)
        Me.GroupBox1.TabIndex = 67
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " ค้นหาข้อมูล"
        '
        'CheckEdit4_Excolum
        '
        Me.CheckEdit4_Excolum.Location = New System.Drawing.Point(670, 35)
        Me.CheckEdit4_Excolum.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CheckEdit4_Excolum.Name = "CheckEdit4_Excolum"
        Me.CheckEdit4_Excolum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit4_Excolum.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CheckEdit4_Excolum.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit4_Excolum.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit4_Excolum.Properties.Caption = "ขยายคอลัมน์"
        Me.CheckEdit4_Excolum.Size = New System.Drawing.Size(124, 20)
        Me.CheckEdit4_Excolum.TabIndex = 259
        '
        'Btn_Reset
        '
        Me.Btn_Reset.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reset.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Reset.Appearance.Options.UseFont = True
        Me.Btn_Reset.Appearance.Options.UseForeColor = True
        Me.Btn_Reset.ImageOptions.Image = CType(resources.GetObject("Btn_Reset.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Reset.Location = New System.Drawing.Point(550, 34)
        Me.Btn_Reset.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Btn_Reset.Name = "Btn_Reset"
        Me.Btn_Reset.Size = New System.Drawing.Size(84, 24)
        Me.Btn_Reset.TabIndex = 258
        Me.Btn_Reset.Text = "Reset"
        '
        'CheckEdit3
        '
        Me.CheckEdit3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckEdit3.Location = New System.Drawing.Point(1174, 35)
        Me.CheckEdit3.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.CheckEdit3.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit3.Properties.Caption = "3. คงเหลือ"
        Me.CheckEdit3.Size = New System.Drawing.Size(97, 20)
        Me.CheckEdit3.TabIndex = 257
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckEdit2.Location = New System.Drawing.Point(1019, 35)
        Me.CheckEdit2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.CheckEdit2.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit2.Properties.Caption = "2. รวมรายจ่าย"
        Me.CheckEdit2.Size = New System.Drawing.Size(135, 20)
        Me.CheckEdit2.TabIndex = 256
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckEdit1.EditValue = True
        Me.CheckEdit1.Location = New System.Drawing.Point(873, 35)
        Me.CheckEdit1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Green
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CheckEdit1.Properties.Caption = "1. รวมรายรับ"
        Me.CheckEdit1.Size = New System.Drawing.Size(125, 20)
        Me.CheckEdit1.TabIndex = 255
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(170, 37)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(106, 16)
        Me.LabelControl4.TabIndex = 254
        Me.LabelControl4.Text = "กลุ่ม/ประเภทบัญชี :"
        '
        'Combo_Type_Book
        '
        Me.Combo_Type_Book.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Type_Book.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Type_Book.FormattingEnabled = True
        Me.Combo_Type_Book.Location = New System.Drawing.Point(288, 32)
        Me.Combo_Type_Book.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Combo_Type_Book.Name = "Combo_Type_Book"
        Me.Combo_Type_Book.Size = New System.Drawing.Size(255, 26)
        Me.Combo_Type_Book.TabIndex = 253
        '
        'Btn_Open
        '
        Me.Btn_Open.Appearance.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Open.Appearance.Options.UseFont = True
        Me.Btn_Open.Appearance.Options.UseForeColor = True
        Me.Btn_Open.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Open.ImageOptions.Image = My.Resources.Resources.financial_32x32
        Me.Btn_Open.Location = New System.Drawing.Point(6, 20)
        Me.Btn_Open.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Btn_Open.Name = "Btn_Open"
        Me.Btn_Open.Size = New System.Drawing.Size(153, 45)
        Me.Btn_Open.TabIndex = 252
        Me.Btn_Open.Text = "+ เพิ่มสมุดบัญชี"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = My.Resources.Resources.financial_16x16
        Me.GroupControl1.Controls.Add(Me.DataGridView1)
        Me.GroupControl1.Controls.Add(Me.SplitterControl1)
        Me.GroupControl1.Controls.Add(Me.Chart1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 97)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1357, 577)
        Me.GroupControl1.TabIndex = 119
        Me.GroupControl1.Text = "รายชื่อสมุดบัญชี"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.ColumnHeadersHeight = 45
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column12, Me.Column16, Me.Column17, Me.Column18, Me.Column9, Me.Column19, Me.Column20, Me.Column13, Me.Column14, Me.Column15, Me.Column10, Me.Column11})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(2, 23)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.RowHeadersWidth = 25
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1353, 246)
        Me.DataGridView1.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.FillWeight = 40.0!
        Me.Column1.HeaderText = "..."
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Text = "..."
        Me.Column1.UseColumnTextForButtonValue = True
        Me.Column1.Width = 26
        '
        'Column2
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column2.FillWeight = 40.0!
        Me.Column2.HeaderText = "ลำดับ"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 63
        '
        'Column3
        '
        Me.Column3.HeaderText = "กลุ่ม/ประเภทบัญชี"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 119
        '
        'Column4
        '
        Me.Column4.HeaderText = "หมายเลขบัญชี"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 101
        '
        'Column5
        '
        Me.Column5.HeaderText = "ชื่อบัญชี"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 70
        '
        'Column6
        '
        Me.Column6.HeaderText = "บัญชีธนาคาร"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 93
        '
        'Column7
        '
        Me.Column7.HeaderText = "บัญชีสาขา"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 81
        '
        'Column8
        '
        Me.Column8.HeaderText = "หมายเหตุ"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 77
        '
        'Column12
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column12.HeaderText = "สถานะ"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.Width = 69
        '
        'Column16
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column16.HeaderText = "โอนระหว่างบัญชี"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.Width = 110
        '
        'Column17
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column17.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column17.HeaderText = "วงเงินที่กู้"
        Me.Column17.Name = "Column17"
        Me.Column17.ReadOnly = True
        Me.Column17.Width = 67
        '
        'Column18
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column18.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column18.HeaderText = "ออกใบเสร็จรับเงิน"
        Me.Column18.Name = "Column18"
        Me.Column18.ReadOnly = True
        Me.Column18.Width = 101
        '
        'Column9
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column9.HeaderText = "ยอดรวมรายรับทั้งหมด"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 102
        '
        'Column19
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column19.HeaderText = "โอนเงินออกจากบัญชี"
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        Me.Column19.Width = 108
        '
        'Column20
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column20.DefaultCellStyle = DataGridViewCellStyle12
        Me.Column20.HeaderText = "จ่ายยอดเงินกู้"
        Me.Column20.Name = "Column20"
        Me.Column20.ReadOnly = True
        Me.Column20.Width = 88
        '
        'Column13
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column13.HeaderText = "จ่ายค่าวัสดุ(เครดิต)"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Width = 123
        '
        'Column14
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column14.HeaderText = "จ่ายค่าวัสดุ(เงินสด)"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.Width = 104
        '
        'Column15
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column15.HeaderText = "จ่ายเงินเดือน พนง."
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.Width = 96
        '
        'Column10
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column10.HeaderText = "ยอดรวมรายจ่ายทั้งหมด"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Width = 108
        '
        'Column11
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column11.HeaderText = "ยอดรวมคงเหลือทั้งหมด"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Width = 109
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SplitterControl1.Location = New System.Drawing.Point(2, 269)
        Me.SplitterControl1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(1353, 6)
        Me.SplitterControl1.TabIndex = 126
        Me.SplitterControl1.TabStop = False
        '
        'Chart1
        '
        ChartArea2.AxisX.Interval = 1.0R
        ChartArea2.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea2)
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Bottom
        Legend2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Legend2.IsTextAutoFit = False
        Legend2.Name = "Legend1"
        Legend2.Title = "สัญญาลักษณ์การแสดง"
        Legend2.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chart1.Legends.Add(Legend2)
        Me.Chart1.Location = New System.Drawing.Point(2, 275)
        Me.Chart1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Excel
        Series4.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series4.BackSecondaryColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.Color = System.Drawing.Color.LightGreen
        Series4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series4.IsValueShownAsLabel = True
        Series4.IsXValueIndexed = True
        Series4.LabelBorderWidth = 2
        Series4.LabelForeColor = System.Drawing.Color.Green
        Series4.LabelFormat = "#,##0"
        Series4.Legend = "Legend1"
        Series4.LegendText = "รายรับ"
        Series4.Name = "Series1"
        Series4.ShadowOffset = 2
        Series4.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Series4.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Series5.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series5.BackSecondaryColor = System.Drawing.Color.Red
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.Color = System.Drawing.Color.MistyRose
        Series5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series5.IsValueShownAsLabel = True
        Series5.IsXValueIndexed = True
        Series5.LabelBorderWidth = 2
        Series5.LabelForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Series5.LabelFormat = "#,##0"
        Series5.Legend = "Legend1"
        Series5.LegendText = "รายจ่าย"
        Series5.Name = "Series2"
        Series5.ShadowOffset = 2
        Series6.BackGradientStyle = System.Windows.Forms.DataVisualization.Charting.GradientStyle.TopBottom
        Series6.BackSecondaryColor = System.Drawing.Color.Blue
        Series6.BorderWidth = 2
        Series6.ChartArea = "ChartArea1"
        Series6.Color = System.Drawing.Color.LightSkyBlue
        Series6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series6.IsValueShownAsLabel = True
        Series6.IsXValueIndexed = True
        Series6.LabelBorderWidth = 2
        Series6.LabelForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Series6.LabelFormat = "#,##0"
        Series6.Legend = "Legend1"
        Series6.LegendText = "คงเหลือ"
        Series6.Name = "Series3"
        Series6.ShadowOffset = 2
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Series.Add(Series5)
        Me.Chart1.Series.Add(Series6)
        Me.Chart1.Size = New System.Drawing.Size(1353, 300)
        Me.Chart1.TabIndex = 125
        Me.Chart1.Text = "Chart2"
        Title3.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.Top
        Title3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title3.Name = "Title1"
        Title3.Text = "กราฟแสดงการเปรียบเทียบข้อมูล"
        Title4.BackImageAlignment = System.Windows.Forms.DataVisualization.Charting.ChartImageAlignmentStyle.Left
        Title4.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Left
        Title4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title4.Name = "Title2"
        Title4.Text = "ยอดเงิน รับ - จ่าย"
        Me.Chart1.Titles.Add(Title3)
        Me.Chart1.Titles.Add(Title4)
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_Trans, Me.Btn_Open_Edit, Me.Btn_Delete})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(248, 118)
        '
        'btn_Trans
        '
        Me.btn_Trans.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Trans_monney, Me.Btn_Trans_monney_detail})
        Me.btn_Trans.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Trans.ForeColor = System.Drawing.Color.Blue
        Me.btn_Trans.Image = My.Resources.Resources.redo_32x32
        Me.btn_Trans.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_Trans.Name = "btn_Trans"
        Me.btn_Trans.Size = New System.Drawing.Size(247, 38)
        Me.btn_Trans.Text = "1. โอนยอดระหว่างบัญญชี"
        '
        'Btn_Trans_monney
        '
        Me.Btn_Trans_monney.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Trans_monney.Image = My.Resources.Resources.redo_32x32
        Me.Btn_Trans_monney.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Trans_monney.Name = "Btn_Trans_monney"
        Me.Btn_Trans_monney.Size = New System.Drawing.Size(235, 38)
        Me.Btn_Trans_monney.Text = "1.1 โอนยอดเงิน"
        '
        'Btn_Trans_monney_detail
        '
        Me.Btn_Trans_monney_detail.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Trans_monney_detail.Image = My.Resources.Resources.trackingchanges_trackchanges_32x32
        Me.Btn_Trans_monney_detail.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Trans_monney_detail.Name = "Btn_Trans_monney_detail"
        Me.Btn_Trans_monney_detail.Size = New System.Drawing.Size(235, 38)
        Me.Btn_Trans_monney_detail.Text = "1.2 รายละเอียดการโอน"
        '
        'Btn_Open_Edit
        '
        Me.Btn_Open_Edit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Edit_Standat, Me.Btn_Edit_Book_ID})
        Me.Btn_Open_Edit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open_Edit.ForeColor = System.Drawing.Color.Red
        Me.Btn_Open_Edit.Image = My.Resources.Resources.financial_32x32
        Me.Btn_Open_Edit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_Edit.Name = "Btn_Open_Edit"
        Me.Btn_Open_Edit.Size = New System.Drawing.Size(247, 38)
        Me.Btn_Open_Edit.Text = "2. แก้ไขข้อมูล"
        '
        'Btn_Edit_Standat
        '
        Me.Btn_Edit_Standat.ForeColor = System.Drawing.Color.Red
        Me.Btn_Edit_Standat.Image = My.Resources.Resources.next_32x32
        Me.Btn_Edit_Standat.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Edit_Standat.Name = "Btn_Edit_Standat"
        Me.Btn_Edit_Standat.Size = New System.Drawing.Size(211, 38)
        Me.Btn_Edit_Standat.Text = "2.1 ข้อมูลสมุดบัญชี"
        '
        'Btn_Edit_Book_ID
        '
        Me.Btn_Edit_Book_ID.ForeColor = System.Drawing.Color.Red
        Me.Btn_Edit_Book_ID.Image = My.Resources.Resources.next_32x32
        Me.Btn_Edit_Book_ID.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Edit_Book_ID.Name = "Btn_Edit_Book_ID"
        Me.Btn_Edit_Book_ID.Size = New System.Drawing.Size(211, 38)
        Me.Btn_Edit_Book_ID.Text = "2.2 หมายเลขบัญชี"
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete.Image = My.Resources.Resources.clear_32x32
        Me.Btn_Delete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(247, 38)
        Me.Btn_Delete.Text = "3. ลบข้อมูล"
        '
        'frm_Book_Bank_Lis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1357, 674)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.Name = "frm_Book_Bank_Lis"
        Me.Text = "รายชื่อสมุดบัญชี"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.CheckEdit4_Excolum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Btn_Open As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Type_Book As ComboBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Open_Edit As ToolStripMenuItem
    Friend WithEvents Btn_Delete As ToolStripMenuItem
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Btn_Reset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Btn_Edit_Standat As ToolStripMenuItem
    Friend WithEvents Btn_Edit_Book_ID As ToolStripMenuItem
    Friend WithEvents CheckEdit4_Excolum As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btn_Trans As ToolStripMenuItem
    Friend WithEvents Btn_Trans_monney As ToolStripMenuItem
    Friend WithEvents Btn_Trans_monney_detail As ToolStripMenuItem
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column12 As DataGridViewTextBoxColumn
    Friend WithEvents Column16 As DataGridViewTextBoxColumn
    Friend WithEvents Column17 As DataGridViewTextBoxColumn
    Friend WithEvents Column18 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column19 As DataGridViewTextBoxColumn
    Friend WithEvents Column20 As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents Column15 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
End Class
