<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Product_Select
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Product_Select))
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Group = New System.Windows.Forms.ComboBox()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.Btn_Reset = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Open_adnew_Prd = New DevExpress.XtraEditors.CheckButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PanelControl2_Bottom = New DevExpress.XtraEditors.PanelControl()
        Me.lbl_page_status = New System.Windows.Forms.Label()
        Me.btn_next_page = New DevExpress.XtraEditors.CheckButton()
        Me.btn_prev_page = New DevExpress.XtraEditors.CheckButton()
        Me.btn_OK = New DevExpress.XtraEditors.CheckButton()
        Me.Lbl_Shop_Name = New DevExpress.XtraEditors.LabelControl()
        Me.CheckBox1_Colse = New System.Windows.Forms.CheckBox()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2_Bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2_Bottom.SuspendLayout()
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
        Me.Lbl_Title.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1039, 24)
        Me.Lbl_Title.TabIndex = 46
        Me.Lbl_Title.Text = "ค้นหาเลือกรายการสินค้า"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Controls.Add(Me.Btn_Open_adnew_Prd)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 24)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1039, 58)
        Me.PanelControl1.TabIndex = 108
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.Txt_Prd_Group)
        Me.GroupBox1.Controls.Add(Me.txt_Search)
        Me.GroupBox1.Controls.Add(Me.Btn_Reset)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Location = New System.Drawing.Point(122, 4)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(880, 49)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " ค้นหาข้อมูล"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(8, 19)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(61, 18)
        Me.LabelControl7.TabIndex = 219
        Me.LabelControl7.Text = "กลุ่มสินค้า"
        '
        'Txt_Prd_Group
        '
        Me.Txt_Prd_Group.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_Group.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_Group.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Prd_Group.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Group.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_Group.FormattingEnabled = True
        Me.Txt_Prd_Group.Location = New System.Drawing.Point(69, 16)
        Me.Txt_Prd_Group.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Txt_Prd_Group.Name = "Txt_Prd_Group"
        Me.Txt_Prd_Group.Size = New System.Drawing.Size(208, 25)
        Me.Txt_Prd_Group.TabIndex = 218
        Me.Txt_Prd_Group.Text = "ทั้งหมด"
        '
        'txt_Search
        '
        Me.txt_Search.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.Location = New System.Drawing.Point(339, 15)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(363, 27)
        Me.txt_Search.TabIndex = 7
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Reset
        '
        Me.Btn_Reset.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Reset.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reset.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Btn_Reset.Appearance.Options.UseFont = True
        Me.Btn_Reset.Appearance.Options.UseForeColor = True
        Me.Btn_Reset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Reset.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Reset.Location = New System.Drawing.Point(774, 16)
        Me.Btn_Reset.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_Reset.Name = "Btn_Reset"
        Me.Btn_Reset.Size = New System.Drawing.Size(54, 27)
        Me.Btn_Reset.TabIndex = 62
        Me.Btn_Reset.Text = "Reset"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(292, 20)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "ค้นหาชื่อ"
        '
        'Btn_Search
        '
        Me.Btn_Search.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = My.Resources.Resources.zoom_16x16
        Me.Btn_Search.Location = New System.Drawing.Point(707, 16)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(54, 27)
        Me.Btn_Search.TabIndex = 57
        Me.Btn_Search.Text = "ค้นหา"
        '
        'Btn_Open_adnew_Prd
        '
        Me.Btn_Open_adnew_Prd.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open_adnew_Prd.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Open_adnew_Prd.Appearance.Options.UseFont = True
        Me.Btn_Open_adnew_Prd.Appearance.Options.UseForeColor = True
        Me.Btn_Open_adnew_Prd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Open_adnew_Prd.ImageOptions.Image = CType(resources.GetObject("Btn_Open_adnew_Prd.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Open_adnew_Prd.Location = New System.Drawing.Point(5, 11)
        Me.Btn_Open_adnew_Prd.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Btn_Open_adnew_Prd.Name = "Btn_Open_adnew_Prd"
        Me.Btn_Open_adnew_Prd.Size = New System.Drawing.Size(99, 40)
        Me.Btn_Open_adnew_Prd.TabIndex = 4
        Me.Btn_Open_adnew_Prd.Text = "+ เพิ่มรายการ"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl1.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl1.Controls.Add(Me.DataGridView1)
        Me.GroupControl1.Controls.Add(Me.PanelControl2_Bottom)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 82)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1039, 541)
        Me.GroupControl1.TabIndex = 109
        Me.GroupControl1.Text = "เช็คบ็อกถูกแล้วใส่จำนวนเพื่อเลือก"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeight = 30
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column7, Me.Column8, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column12, Me.Column13, Me.Column11, Me.CheckBox})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(2, 25)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 50
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1035, 461)
        Me.DataGridView1.TabIndex = 114
        '
        'PanelControl2_Bottom
        '
        Me.PanelControl2_Bottom.Controls.Add(Me.lbl_page_status)
        Me.PanelControl2_Bottom.Controls.Add(Me.btn_next_page)
        Me.PanelControl2_Bottom.Controls.Add(Me.btn_prev_page)
        Me.PanelControl2_Bottom.Controls.Add(Me.btn_OK)
        Me.PanelControl2_Bottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2_Bottom.Location = New System.Drawing.Point(2, 486)
        Me.PanelControl2_Bottom.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelControl2_Bottom.Name = "PanelControl2_Bottom"
        Me.PanelControl2_Bottom.Size = New System.Drawing.Size(1035, 53)
        Me.PanelControl2_Bottom.TabIndex = 113
        '
        'lbl_page_status
        '
        Me.lbl_page_status.AutoSize = True
        Me.lbl_page_status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_page_status.ForeColor = System.Drawing.Color.Black
        Me.lbl_page_status.Location = New System.Drawing.Point(160, 18)
        Me.lbl_page_status.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_page_status.Name = "lbl_page_status"
        Me.lbl_page_status.Size = New System.Drawing.Size(113, 16)
        Me.lbl_page_status.TabIndex = 221
        Me.lbl_page_status.Text = "หน้า 1/1  แสดง 0-0"
        '
        'btn_next_page
        '
        Me.btn_next_page.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_next_page.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_next_page.Appearance.Options.UseFont = True
        Me.btn_next_page.Appearance.Options.UseForeColor = True
        Me.btn_next_page.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_next_page.Location = New System.Drawing.Point(82, 13)
        Me.btn_next_page.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_next_page.Name = "btn_next_page"
        Me.btn_next_page.Size = New System.Drawing.Size(73, 25)
        Me.btn_next_page.TabIndex = 220
        Me.btn_next_page.Text = "ถัดไป >"
        '
        'btn_prev_page
        '
        Me.btn_prev_page.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_prev_page.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_prev_page.Appearance.Options.UseFont = True
        Me.btn_prev_page.Appearance.Options.UseForeColor = True
        Me.btn_prev_page.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_prev_page.Location = New System.Drawing.Point(4, 13)
        Me.btn_prev_page.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_prev_page.Name = "btn_prev_page"
        Me.btn_prev_page.Size = New System.Drawing.Size(73, 25)
        Me.btn_prev_page.TabIndex = 219
        Me.btn_prev_page.Text = "< ก่อนหน้า"
        '
        'btn_OK
        '
        Me.btn_OK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_OK.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OK.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_OK.Appearance.Options.UseFont = True
        Me.btn_OK.Appearance.Options.UseForeColor = True
        Me.btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_OK.ImageOptions.Image = CType(resources.GetObject("btn_OK.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_OK.Location = New System.Drawing.Point(889, 6)
        Me.btn_OK.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(138, 42)
        Me.btn_OK.TabIndex = 218
        Me.btn_OK.Text = "ยืนยันรายการ"
        '
        'Lbl_Shop_Name
        '
        Me.Lbl_Shop_Name.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Shop_Name.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Shop_Name.Appearance.ForeColor = System.Drawing.Color.White
        Me.Lbl_Shop_Name.Appearance.Options.UseBackColor = True
        Me.Lbl_Shop_Name.Appearance.Options.UseFont = True
        Me.Lbl_Shop_Name.Appearance.Options.UseForeColor = True
        Me.Lbl_Shop_Name.Location = New System.Drawing.Point(267, 2)
        Me.Lbl_Shop_Name.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Lbl_Shop_Name.Name = "Lbl_Shop_Name"
        Me.Lbl_Shop_Name.Size = New System.Drawing.Size(123, 18)
        Me.Lbl_Shop_Name.TabIndex = 220
        Me.Lbl_Shop_Name.Text = "Lbl_Shop_Name"
        '
        'CheckBox1_Colse
        '
        Me.CheckBox1_Colse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBox1_Colse.AutoSize = True
        Me.CheckBox1_Colse.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CheckBox1_Colse.Checked = True
        Me.CheckBox1_Colse.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1_Colse.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1_Colse.ForeColor = System.Drawing.Color.White
        Me.CheckBox1_Colse.Location = New System.Drawing.Point(827, 4)
        Me.CheckBox1_Colse.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox1_Colse.Name = "CheckBox1_Colse"
        Me.CheckBox1_Colse.Size = New System.Drawing.Size(202, 20)
        Me.CheckBox1_Colse.TabIndex = 64
        Me.CheckBox1_Colse.Text = " ปิดหน้าต่างหลังยืนยันรายการ"
        Me.CheckBox1_Colse.UseVisualStyleBackColor = False
        '
        'Column1
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column1.FillWeight = 40.0!
        Me.Column1.HeaderText = "ลำดับ"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.FillWeight = 80.0!
        Me.Column2.HeaderText = "กลุ่มสินค้า"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column7
        '
        Me.Column7.FillWeight = 80.0!
        Me.Column7.HeaderText = "เก็บสต็อก"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        '
        'Column8
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column8.FillWeight = 60.0!
        Me.Column8.HeaderText = "คงเหลือ"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.HeaderText = "รหัสสินค้า"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.FillWeight = 250.0!
        Me.Column4.HeaderText = "ชื่อสินค้า"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column5.FillWeight = 60.0!
        Me.Column5.HeaderText = "จำนวน"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column6.FillWeight = 60.0!
        Me.Column6.HeaderText = "หน่วยนับ"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column12
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column12.HeaderText = "ราคาช่องที่1"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        '
        'Column13
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column13.HeaderText = "ราคาช่องที่2"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        '
        'Column11
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column11.HeaderText = "ราคาขาย"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        '
        'CheckBox
        '
        Me.CheckBox.FillWeight = 80.0!
        Me.CheckBox.HeaderText = "เลือก"
        Me.CheckBox.Name = "CheckBox"
        '
        'frm_Product_Select
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1039, 623)
        Me.Controls.Add(Me.CheckBox1_Colse)
        Me.Controls.Add(Me.Lbl_Shop_Name)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frm_Product_Select"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ค้นหารเลือกรายการสินค้า"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2_Bottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2_Bottom.ResumeLayout(False)
        Me.PanelControl2_Bottom.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txt_Search As TextBox
    Friend WithEvents Btn_Reset As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Open_adnew_Prd As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Group As ComboBox
    Friend WithEvents PanelControl2_Bottom As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btn_OK As DevExpress.XtraEditors.CheckButton
    Friend WithEvents lbl_page_status As Label
    Friend WithEvents btn_next_page As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_prev_page As DevExpress.XtraEditors.CheckButton
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Lbl_Shop_Name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckBox1_Colse As CheckBox
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column12 As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents CheckBox As DataGridViewCheckBoxColumn
End Class
