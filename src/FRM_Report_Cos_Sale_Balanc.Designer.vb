<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Report_Cos_Sale_Balanc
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Btn_Print = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Group = New System.Windows.Forms.ComboBox()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.Radio_Year = New System.Windows.Forms.RadioButton()
        Me.Radio_Mouth = New System.Windows.Forms.RadioButton()
        Me.Radio_Date = New System.Windows.Forms.RadioButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_T_Qty = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_T_Persen = New System.Windows.Forms.TextBox()
        Me.Txt_T_Balanc = New System.Windows.Forms.TextBox()
        Me.Txt_T_PriceSale = New System.Windows.Forms.TextBox()
        Me.Txt_T_PriceCos = New System.Windows.Forms.TextBox()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1229, 28)
        Me.Lbl_Title.TabIndex = 49
        Me.Lbl_Title.Text = "ตารางตรวจสอบ ผลกำไร-ขาดทุน (รายการสินค้า)"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 28)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1229, 98)
        Me.PanelControl1.TabIndex = 111
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Btn_Print)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.Txt_Prd_Group)
        Me.GroupBox1.Controls.Add(Me.txt_Search)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Controls.Add(Me.Radio_Year)
        Me.GroupBox1.Controls.Add(Me.Radio_Mouth)
        Me.GroupBox1.Controls.Add(Me.Radio_Date)
        Me.GroupBox1.Controls.Add(Me.LabelControl3)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(1225, 91)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " การเรียกดูข้อมูล"
        '
        'Btn_Print
        '
        Me.Btn_Print.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Print.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Print.Appearance.Options.UseFont = True
        Me.Btn_Print.Appearance.Options.UseForeColor = True
        Me.Btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Print.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.printpreview_16x16
        Me.Btn_Print.Location = New System.Drawing.Point(833, 53)
        Me.Btn_Print.Name = "Btn_Print"
        Me.Btn_Print.Size = New System.Drawing.Size(140, 28)
        Me.Btn_Print.TabIndex = 259
        Me.Btn_Print.Text = "พิมพ์รายงาน"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(23, 58)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(59, 17)
        Me.LabelControl7.TabIndex = 258
        Me.LabelControl7.Text = "กลุ่มสินค้า"
        '
        'Txt_Prd_Group
        '
        Me.Txt_Prd_Group.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_Group.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_Group.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Prd_Group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Txt_Prd_Group.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Group.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_Group.FormattingEnabled = True
        Me.Txt_Prd_Group.Location = New System.Drawing.Point(92, 54)
        Me.Txt_Prd_Group.Name = "Txt_Prd_Group"
        Me.Txt_Prd_Group.Size = New System.Drawing.Size(200, 25)
        Me.Txt_Prd_Group.TabIndex = 257
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.Location = New System.Drawing.Point(360, 53)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(311, 27)
        Me.txt_Search.TabIndex = 254
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(303, 58)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl1.TabIndex = 255
        Me.LabelControl1.Text = "ค้นหาชื่อ"
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = Global.ElvoVio._0._0.My.Resources.Resources.refresh_16x16
        Me.Btn_Search.Location = New System.Drawing.Point(677, 53)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(114, 28)
        Me.Btn_Search.TabIndex = 256
        Me.Btn_Search.Text = "แสดงข้อมูล"
        '
        'Radio_Year
        '
        Me.Radio_Year.AutoSize = True
        Me.Radio_Year.BackColor = System.Drawing.Color.Transparent
        Me.Radio_Year.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_Year.ForeColor = System.Drawing.Color.Navy
        Me.Radio_Year.Location = New System.Drawing.Point(860, 21)
        Me.Radio_Year.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Radio_Year.Name = "Radio_Year"
        Me.Radio_Year.Size = New System.Drawing.Size(76, 21)
        Me.Radio_Year.TabIndex = 253
        Me.Radio_Year.Text = "4. รายปี"
        Me.Radio_Year.UseVisualStyleBackColor = False
        '
        'Radio_Mouth
        '
        Me.Radio_Mouth.AutoSize = True
        Me.Radio_Mouth.BackColor = System.Drawing.Color.Transparent
        Me.Radio_Mouth.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_Mouth.ForeColor = System.Drawing.Color.Navy
        Me.Radio_Mouth.Location = New System.Drawing.Point(722, 20)
        Me.Radio_Mouth.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Radio_Mouth.Name = "Radio_Mouth"
        Me.Radio_Mouth.Size = New System.Drawing.Size(100, 21)
        Me.Radio_Mouth.TabIndex = 252
        Me.Radio_Mouth.Text = "3. รายเดือน"
        Me.Radio_Mouth.UseVisualStyleBackColor = False
        '
        'Radio_Date
        '
        Me.Radio_Date.AutoSize = True
        Me.Radio_Date.BackColor = System.Drawing.Color.Transparent
        Me.Radio_Date.Checked = True
        Me.Radio_Date.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio_Date.ForeColor = System.Drawing.Color.Navy
        Me.Radio_Date.Location = New System.Drawing.Point(597, 21)
        Me.Radio_Date.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Radio_Date.Name = "Radio_Date"
        Me.Radio_Date.Size = New System.Drawing.Size(83, 21)
        Me.Radio_Date.TabIndex = 251
        Me.Radio_Date.TabStop = True
        Me.Radio_Date.Text = "2. รายวัน"
        Me.Radio_Date.UseVisualStyleBackColor = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(305, 23)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(37, 16)
        Me.LabelControl3.TabIndex = 67
        Me.LabelControl3.Text = "ถึงวันที่"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(38, 20)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl2.TabIndex = 66
        Me.LabelControl2.Text = "จากวันที่"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(360, 18)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 25)
        Me.DateTimePicker2.TabIndex = 65
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(92, 18)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 25)
        Me.DateTimePicker1.TabIndex = 64
        '
        'DataGridView1
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeight = 30
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(0, 126)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 30
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(1229, 426)
        Me.DataGridView1.TabIndex = 112
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.Label5)
        Me.PanelControl2.Controls.Add(Me.Txt_T_Qty)
        Me.PanelControl2.Controls.Add(Me.Label4)
        Me.PanelControl2.Controls.Add(Me.Label3)
        Me.PanelControl2.Controls.Add(Me.Label2)
        Me.PanelControl2.Controls.Add(Me.Label1)
        Me.PanelControl2.Controls.Add(Me.Txt_T_Persen)
        Me.PanelControl2.Controls.Add(Me.Txt_T_Balanc)
        Me.PanelControl2.Controls.Add(Me.Txt_T_PriceSale)
        Me.PanelControl2.Controls.Add(Me.Txt_T_PriceCos)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 552)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1229, 56)
        Me.PanelControl2.TabIndex = 113
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(315, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 17)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "รวมจำนวน"
        '
        'Txt_T_Qty
        '
        Me.Txt_T_Qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_T_Qty.BackColor = System.Drawing.Color.White
        Me.Txt_T_Qty.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Qty.Location = New System.Drawing.Point(256, 5)
        Me.Txt_T_Qty.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_T_Qty.Name = "Txt_T_Qty"
        Me.Txt_T_Qty.ReadOnly = True
        Me.Txt_T_Qty.Size = New System.Drawing.Size(189, 27)
        Me.Txt_T_Qty.TabIndex = 18
        Me.Txt_T_Qty.Text = "0.00"
        Me.Txt_T_Qty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(1090, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 17)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "ผลกำไร %"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(895, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 17)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "รวมผลกำไร"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(701, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 17)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "รวมราคาขาย"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(510, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 17)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "รวมต้นทุน"
        '
        'Txt_T_Persen
        '
        Me.Txt_T_Persen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_T_Persen.BackColor = System.Drawing.Color.White
        Me.Txt_T_Persen.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Persen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_T_Persen.Location = New System.Drawing.Point(1031, 5)
        Me.Txt_T_Persen.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_T_Persen.Name = "Txt_T_Persen"
        Me.Txt_T_Persen.ReadOnly = True
        Me.Txt_T_Persen.Size = New System.Drawing.Size(189, 27)
        Me.Txt_T_Persen.TabIndex = 13
        Me.Txt_T_Persen.Text = "0.00"
        Me.Txt_T_Persen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_T_Balanc
        '
        Me.Txt_T_Balanc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_T_Balanc.BackColor = System.Drawing.Color.White
        Me.Txt_T_Balanc.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_Balanc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_T_Balanc.Location = New System.Drawing.Point(837, 5)
        Me.Txt_T_Balanc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_T_Balanc.Name = "Txt_T_Balanc"
        Me.Txt_T_Balanc.ReadOnly = True
        Me.Txt_T_Balanc.Size = New System.Drawing.Size(189, 27)
        Me.Txt_T_Balanc.TabIndex = 12
        Me.Txt_T_Balanc.Text = "0.00"
        Me.Txt_T_Balanc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_T_PriceSale
        '
        Me.Txt_T_PriceSale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_T_PriceSale.BackColor = System.Drawing.Color.White
        Me.Txt_T_PriceSale.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_PriceSale.Location = New System.Drawing.Point(644, 5)
        Me.Txt_T_PriceSale.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_T_PriceSale.Name = "Txt_T_PriceSale"
        Me.Txt_T_PriceSale.ReadOnly = True
        Me.Txt_T_PriceSale.Size = New System.Drawing.Size(189, 27)
        Me.Txt_T_PriceSale.TabIndex = 11
        Me.Txt_T_PriceSale.Text = "0.00"
        Me.Txt_T_PriceSale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_T_PriceCos
        '
        Me.Txt_T_PriceCos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_T_PriceCos.BackColor = System.Drawing.Color.White
        Me.Txt_T_PriceCos.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_T_PriceCos.Location = New System.Drawing.Point(450, 5)
        Me.Txt_T_PriceCos.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_T_PriceCos.Name = "Txt_T_PriceCos"
        Me.Txt_T_PriceCos.ReadOnly = True
        Me.Txt_T_PriceCos.Size = New System.Drawing.Size(189, 27)
        Me.Txt_T_PriceCos.TabIndex = 10
        Me.Txt_T_PriceCos.Text = "0.00"
        Me.Txt_T_PriceCos.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frm_Report_Cos_Sale_Balanc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1229, 608)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_Report_Cos_Sale_Balanc"
        Me.Text = "ตารางตรวจสอบผลกำไรขาดทุน"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_Title As System.Windows.Forms.Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Radio_Year As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_Mouth As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_Date As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Group As System.Windows.Forms.ComboBox
    Friend WithEvents txt_Search As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Print As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Label5 As Label
    Friend WithEvents Txt_T_Qty As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Txt_T_Persen As TextBox
    Friend WithEvents Txt_T_Balanc As TextBox
    Friend WithEvents Txt_T_PriceSale As TextBox
    Friend WithEvents Txt_T_PriceCos As TextBox
End Class
