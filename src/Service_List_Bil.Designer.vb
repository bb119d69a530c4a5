<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Service_List_Bil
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Service_List_Bil))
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Combo_Status = New System.Windows.Forms.ComboBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnSearch = New DevExpress.XtraEditors.DropDownButton()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Open_New = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblPageInfo = New System.Windows.Forms.Label()
        Me.ComboPageSize = New System.Windows.Forms.ComboBox()
        Me.LblPageSize = New System.Windows.Forms.Label()
        Me.BtnPageNext = New System.Windows.Forms.Button()
        Me.BtnPagePrev = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Open_Bill = New System.Windows.Forms.ToolStripMenuItem()
        Me.PoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Delete_Bil = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Export_To_Excel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1_Scan_Card = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Scan_Card = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplashScreenManager1 = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(frm_Wait_corser), True, True)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_print = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1_Scan_Card.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Controls.Add(Me.Btn_Open_New)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1222, 97)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Combo_Status)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.BtnSearch)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.txt_Search)
        Me.GroupBox1.Controls.Add(Me.LabelControl4)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(145, 9)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(1006, 84)
        Me.GroupBox1.TabIndex = 174
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "วันที่บริการ"
        '
        'Combo_Status
        '
        Me.Combo_Status.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Status.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Status.BackColor = System.Drawing.SystemColors.Info
        Me.Combo_Status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Status.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Combo_Status.ForeColor = System.Drawing.Color.Black
        Me.Combo_Status.FormattingEnabled = True
        Me.Combo_Status.Items.AddRange(New Object() {"ทั้งหมด", "อยู่ระหว่างการซ่อม", "ส่งศูนย์บริการ", "รอลูกค้ามารับ", "รับสินค้ากลับแล้ว"})
        Me.Combo_Status.Location = New System.Drawing.Point(57, 49)
        Me.Combo_Status.Name = "Combo_Status"
        Me.Combo_Status.Size = New System.Drawing.Size(199, 26)
        Me.Combo_Status.TabIndex = 176
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(6, 54)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl1.TabIndex = 175
        Me.LabelControl1.Text = "สถานะ :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(268, 21)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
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
        Me.LabelControl5.Location = New System.Drawing.Point(19, 21)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(32, 16)
        Me.LabelControl5.TabIndex = 163
        Me.LabelControl5.Text = "วันที่ :"
        '
        'BtnSearch
        '
        Me.BtnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSearch.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnSearch.Appearance.Options.UseFont = True
        Me.BtnSearch.Appearance.Options.UseForeColor = True
        Me.BtnSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSearch.ImageOptions.Image = CType(resources.GetObject("BtnSearch.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnSearch.Location = New System.Drawing.Point(584, 48)
        Me.BtnSearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(91, 30)
        Me.BtnSearch.TabIndex = 166
        Me.BtnSearch.Text = "ค้นหา"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(57, 17)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(199, 25)
        Me.DateTimePicker1.TabIndex = 162
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(314, 17)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(194, 25)
        Me.DateTimePicker2.TabIndex = 164
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.SystemColors.Info
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.ForeColor = System.Drawing.Color.Gray
        Me.txt_Search.Location = New System.Drawing.Point(314, 49)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(264, 26)
        Me.txt_Search.TabIndex = 110
        Me.txt_Search.Text = "เลขที่บิล/ชื่อลูกค้า/ชื่อ-รุ่นสินค้า"
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(275, 55)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl4.TabIndex = 109
        Me.LabelControl4.Text = "ค้นหา"
        '
        'Btn_Open_New
        '
        Me.Btn_Open_New.Appearance.Font = New System.Drawing.Font("JasmineUPC", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open_New.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Open_New.Appearance.Options.UseFont = True
        Me.Btn_Open_New.Appearance.Options.UseForeColor = True
        Me.Btn_Open_New.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Open_New.ImageOptions.Image = CType(resources.GetObject("Btn_Open_New.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Open_New.Location = New System.Drawing.Point(12, 13)
        Me.Btn_Open_New.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Open_New.Name = "Btn_Open_New"
        Me.Btn_Open_New.Size = New System.Drawing.Size(127, 49)
        Me.Btn_Open_New.TabIndex = 173
        Me.Btn_Open_New.Text = " + รับซ่อม  "
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.DataGridView1)
        Me.GroupControl3.Controls.Add(Me.Panel1)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 97)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1222, 478)
        Me.GroupControl3.TabIndex = 93
        Me.GroupControl3.Text = "รายการบิลบริการ"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView1.ColumnHeadersHeight = 30
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column33, Me.Column3, Me.Column8, Me.Column9, Me.Column10, Me.Column14, Me.Column16, Me.Column15, Me.Column13, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column23, Me.Column19})
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(2, 25)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 24
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1218, 416)
        Me.DataGridView1.TabIndex = 139
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LblPageInfo)
        Me.Panel1.Controls.Add(Me.ComboPageSize)
        Me.Panel1.Controls.Add(Me.LblPageSize)
        Me.Panel1.Controls.Add(Me.BtnPageNext)
        Me.Panel1.Controls.Add(Me.BtnPagePrev)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(2, 441)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1218, 35)
        Me.Panel1.TabIndex = 140
        '
        'LblPageInfo
        '
        Me.LblPageInfo.AutoSize = True
        Me.LblPageInfo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblPageInfo.Location = New System.Drawing.Point(378, 9)
        Me.LblPageInfo.Name = "LblPageInfo"
        Me.LblPageInfo.Size = New System.Drawing.Size(77, 16)
        Me.LblPageInfo.TabIndex = 4
        Me.LblPageInfo.Text = "ยังไม่มีข้อมูล"
        '
        'ComboPageSize
        '
        Me.ComboPageSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPageSize.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.ComboPageSize.FormattingEnabled = True
        Me.ComboPageSize.Items.AddRange(New Object() {"100", "300", "500", "1000", "ทั้งหมด"})
        Me.ComboPageSize.Location = New System.Drawing.Point(94, 6)
        Me.ComboPageSize.Name = "ComboPageSize"
        Me.ComboPageSize.Size = New System.Drawing.Size(90, 24)
        Me.ComboPageSize.TabIndex = 3
        '
        'LblPageSize
        '
        Me.LblPageSize.AutoSize = True
        Me.LblPageSize.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblPageSize.Location = New System.Drawing.Point(10, 10)
        Me.LblPageSize.Name = "LblPageSize"
        Me.LblPageSize.Size = New System.Drawing.Size(76, 16)
        Me.LblPageSize.TabIndex = 2
        Me.LblPageSize.Text = "แสดงต่อหน้า"
        '
        'BtnPageNext
        '
        Me.BtnPageNext.Enabled = False
        Me.BtnPageNext.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnPageNext.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPageNext.Location = New System.Drawing.Point(283, 4)
        Me.BtnPageNext.Name = "BtnPageNext"
        Me.BtnPageNext.Size = New System.Drawing.Size(80, 26)
        Me.BtnPageNext.TabIndex = 1
        Me.BtnPageNext.Text = "ถัดไป >"
        Me.BtnPageNext.UseVisualStyleBackColor = True
        '
        'BtnPagePrev
        '
        Me.BtnPagePrev.Enabled = False
        Me.BtnPagePrev.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.BtnPagePrev.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPagePrev.Location = New System.Drawing.Point(197, 4)
        Me.BtnPagePrev.Name = "BtnPagePrev"
        Me.BtnPagePrev.Size = New System.Drawing.Size(80, 26)
        Me.BtnPagePrev.TabIndex = 0
        Me.BtnPagePrev.Text = "< ก่อนหน้า"
        Me.BtnPagePrev.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Open_Bill, Me.btn_print, Me.PoToolStripMenuItem, Me.Btn_Delete_Bil, Me.Btn_Export_To_Excel})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(279, 286)
        '
        'Btn_Open_Bill
        '
        Me.Btn_Open_Bill.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open_Bill.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Open_Bill.Image = CType(resources.GetObject("Btn_Open_Bill.Image"), System.Drawing.Image)
        Me.Btn_Open_Bill.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Open_Bill.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_Bill.Name = "Btn_Open_Bill"
        Me.Btn_Open_Bill.Size = New System.Drawing.Size(278, 52)
        Me.Btn_Open_Bill.Text = "1. เปิดเอกสาร"
        '
        'PoToolStripMenuItem
        '
        Me.PoToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PoToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.PoToolStripMenuItem.Image = CType(resources.GetObject("PoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PoToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PoToolStripMenuItem.Name = "PoToolStripMenuItem"
        Me.PoToolStripMenuItem.Size = New System.Drawing.Size(278, 52)
        Me.PoToolStripMenuItem.Text = "3. Gmail Post ส่งข้อคามแจ้ง"
        '
        'Btn_Delete_Bil
        '
        Me.Btn_Delete_Bil.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete_Bil.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete_Bil.Image = CType(resources.GetObject("Btn_Delete_Bil.Image"), System.Drawing.Image)
        Me.Btn_Delete_Bil.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Delete_Bil.Name = "Btn_Delete_Bil"
        Me.Btn_Delete_Bil.Size = New System.Drawing.Size(278, 52)
        Me.Btn_Delete_Bil.Text = "4. ลบใบรับซ่อม"
        '
        'Btn_Export_To_Excel
        '
        Me.Btn_Export_To_Excel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Export_To_Excel.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Export_To_Excel.Image = My.Resources.Resources.next_32x32
        Me.Btn_Export_To_Excel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Export_To_Excel.Name = "Btn_Export_To_Excel"
        Me.Btn_Export_To_Excel.Size = New System.Drawing.Size(278, 52)
        Me.Btn_Export_To_Excel.Text = "5. Excel ส่งออก"
        '
        'ContextMenuStrip1_Scan_Card
        '
        Me.ContextMenuStrip1_Scan_Card.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Scan_Card})
        Me.ContextMenuStrip1_Scan_Card.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1_Scan_Card.Size = New System.Drawing.Size(350, 58)
        '
        'Btn_Scan_Card
        '
        Me.Btn_Scan_Card.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Scan_Card.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Scan_Card.Image = CType(resources.GetObject("Btn_Scan_Card.Image"), System.Drawing.Image)
        Me.Btn_Scan_Card.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Scan_Card.Name = "Btn_Scan_Card"
        Me.Btn_Scan_Card.Size = New System.Drawing.Size(349, 54)
        Me.Btn_Scan_Card.Text = "Smart Card ค้นหาตามเลขบัตรประชาชน"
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
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column2.HeaderText = "ลำดับ"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 63
        '
        'Column33
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column33.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column33.HeaderText = "สถานะบิล"
        Me.Column33.Name = "Column33"
        Me.Column33.ReadOnly = True
        Me.Column33.Width = 85
        '
        'Column3
        '
        Me.Column3.HeaderText = "วันที่เข้าบริการ"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 108
        '
        'Column8
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle19
        Me.Column8.HeaderText = "เลขที่บริการ"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 96
        '
        'Column9
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle20
        Me.Column9.HeaderText = "ชื่อลูกค้า-เบอร์โทร"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 131
        '
        'Column10
        '
        Me.Column10.HeaderText = "ยี่ห้อ-ชื่อ-รุ่นสินค้า"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Width = 127
        '
        'Column14
        '
        Me.Column14.HeaderText = "สีตัวสินค้า"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.Width = 85
        '
        'Column16
        '
        Me.Column16.HeaderText = "IMEI/Part Number"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.Width = 135
        '
        'Column15
        '
        Me.Column15.HeaderText = "แจ้งซ่อมหรืออาการเสีย"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.Width = 155
        '
        'Column13
        '
        Me.Column13.HeaderText = "สถานที่เก็บ"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Width = 92
        '
        'Column4
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column4.FillWeight = 80.0!
        Me.Column4.HeaderText = "วันที่ใบเสร็จ"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 95
        '
        'Column5
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column5.HeaderText = "ประกันงานซ่อม(วัน)"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 138
        '
        'Column6
        '
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle23
        Me.Column6.HeaderText = "สิ้นสุดการรับประกัน(วัน)"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 159
        '
        'Column7
        '
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle24
        Me.Column7.FillWeight = 80.0!
        Me.Column7.HeaderText = "คงเหลือประกัน(วัน)"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 135
        '
        'Column23
        '
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column23.DefaultCellStyle = DataGridViewCellStyle25
        Me.Column23.FillWeight = 60.0!
        Me.Column23.HeaderText = "การรับประกัน"
        Me.Column23.Name = "Column23"
        Me.Column23.ReadOnly = True
        Me.Column23.Width = 103
        '
        'Column19
        '
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column19.DefaultCellStyle = DataGridViewCellStyle26
        Me.Column19.HeaderText = "หมายเหตุเพิมเติม"
        Me.Column19.Name = "Column19"
        Me.Column19.ReadOnly = True
        Me.Column19.Width = 124
        '
        'btn_print
        '
        Me.btn_print.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_print.ForeColor = System.Drawing.SystemColors.Desktop
        Me.btn_print.Image = My.Resources.Resources.printpreview_32x32
        Me.btn_print.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_print.Name = "btn_print"
        Me.btn_print.Size = New System.Drawing.Size(278, 52)
        Me.btn_print.Text = "2. พิมพ์ใบเสร็จรับเงิน"
        '
        'Service_List_Bil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1222, 575)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("Service_List_Bil.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Service_List_Bil"
        Me.Text = "บิลบริการ"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip1_Scan_Card.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Btn_Open_New As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txt_Search As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Open_Bill As ToolStripMenuItem
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents Btn_Delete_Bil As ToolStripMenuItem
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents ContextMenuStrip1_Scan_Card As ContextMenuStrip
    Friend WithEvents Btn_Scan_Card As ToolStripMenuItem
    Friend WithEvents PoToolStripMenuItem As ToolStripMenuItem
    Private WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents Btn_Export_To_Excel As ToolStripMenuItem
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Combo_Status As ComboBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LblPageInfo As Label
    Friend WithEvents ComboPageSize As ComboBox
    Friend WithEvents LblPageSize As Label
    Friend WithEvents BtnPageNext As Button
    Friend WithEvents BtnPagePrev As Button
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column33 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents Column16 As DataGridViewTextBoxColumn
    Friend WithEvents Column15 As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column23 As DataGridViewTextBoxColumn
    Friend WithEvents Column19 As DataGridViewTextBoxColumn
    Friend WithEvents btn_print As ToolStripMenuItem
End Class
