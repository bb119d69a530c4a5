<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Product_Select_AdNew_Qty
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Product_Select_AdNew_Qty))
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PanelControl2_Bottom = New DevExpress.XtraEditors.PanelControl()
        Me.lbl_page_status = New System.Windows.Forms.Label()
        Me.btn_next_page = New DevExpress.XtraEditors.CheckButton()
        Me.btn_prev_page = New DevExpress.XtraEditors.CheckButton()
        Me.btn_OK = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Group = New System.Windows.Forms.ComboBox()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.Btn_Reset = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Open_adnew_Prd = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.CheckBox1_Colse = New System.Windows.Forms.CheckBox()
        Me.Lbl_Shop_Name = New DevExpress.XtraEditors.LabelControl()
        Me.CheckBox = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pic = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ColumnGroup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPrdID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPrdName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBalance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.PanelControl2_Bottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2_Bottom.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl2_Bottom
        '
        Me.PanelControl2_Bottom.Controls.Add(Me.lbl_page_status)
        Me.PanelControl2_Bottom.Controls.Add(Me.btn_next_page)
        Me.PanelControl2_Bottom.Controls.Add(Me.btn_prev_page)
        Me.PanelControl2_Bottom.Controls.Add(Me.btn_OK)
        Me.PanelControl2_Bottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2_Bottom.Location = New System.Drawing.Point(2, 545)
        Me.PanelControl2_Bottom.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PanelControl2_Bottom.Name = "PanelControl2_Bottom"
        Me.PanelControl2_Bottom.Size = New System.Drawing.Size(1240, 53)
        Me.PanelControl2_Bottom.TabIndex = 113
        '
        'lbl_page_status
        '
        Me.lbl_page_status.AutoSize = True
        Me.lbl_page_status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_page_status.ForeColor = System.Drawing.Color.Black
        Me.lbl_page_status.Location = New System.Drawing.Point(173, 16)
        Me.lbl_page_status.Name = "lbl_page_status"
        Me.lbl_page_status.Size = New System.Drawing.Size(114, 16)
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
        Me.btn_next_page.Location = New System.Drawing.Point(92, 11)
        Me.btn_next_page.Name = "btn_next_page"
        Me.btn_next_page.Size = New System.Drawing.Size(75, 25)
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
        Me.btn_prev_page.Location = New System.Drawing.Point(10, 11)
        Me.btn_prev_page.Name = "btn_prev_page"
        Me.btn_prev_page.Size = New System.Drawing.Size(76, 25)
        Me.btn_prev_page.TabIndex = 219
        Me.btn_prev_page.Text = "< ก่อนหน้า"
        '
        'btn_OK
        '
        Me.btn_OK.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_OK.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OK.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_OK.Appearance.Options.UseFont = True
        Me.btn_OK.Appearance.Options.UseForeColor = True
        Me.btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_OK.ImageOptions.Image = CType(resources.GetObject("btn_OK.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_OK.Location = New System.Drawing.Point(546, 5)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(214, 42)
        Me.btn_OK.TabIndex = 218
        Me.btn_OK.Text = "ตกลงยืนยันรายการ"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(10, 19)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl7.TabIndex = 219
        Me.LabelControl7.Text = "กลุ่มสินค้า"
        '
        'Txt_Prd_Group
        '
        Me.Txt_Prd_Group.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_Group.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_Group.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Txt_Prd_Group.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_Group.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_Group.FormattingEnabled = True
        Me.Txt_Prd_Group.Location = New System.Drawing.Point(83, 16)
        Me.Txt_Prd_Group.Name = "Txt_Prd_Group"
        Me.Txt_Prd_Group.Size = New System.Drawing.Size(249, 26)
        Me.Txt_Prd_Group.TabIndex = 218
        Me.Txt_Prd_Group.Text = "ทั้งหมด"
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.Location = New System.Drawing.Point(407, 15)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(322, 26)
        Me.txt_Search.TabIndex = 7
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Reset
        '
        Me.Btn_Reset.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reset.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Btn_Reset.Appearance.Options.UseFont = True
        Me.Btn_Reset.Appearance.Options.UseForeColor = True
        Me.Btn_Reset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Reset.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Reset.Location = New System.Drawing.Point(843, 15)
        Me.Btn_Reset.Name = "Btn_Reset"
        Me.Btn_Reset.Size = New System.Drawing.Size(77, 25)
        Me.Btn_Reset.TabIndex = 62
        Me.Btn_Reset.Text = "Reset"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(351, 20)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(46, 16)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "ค้นหาชื่อ"
        '
        'DataGridView1
        '
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView1.ColumnHeadersHeight = 35
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckBox, Me.Column1, Me.Pic, Me.ColumnGroup, Me.ColumnPrdID, Me.ColumnPrdName, Me.ColumnQty, Me.ColumnUnit, Me.ColumnPrice, Me.ColumnType, Me.ColumnBalance})
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 8.25!)
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(2, 25)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 50
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1240, 520)
        Me.DataGridView1.TabIndex = 114
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = My.Resources.Resources.zoom_16x16
        Me.Btn_Search.Location = New System.Drawing.Point(734, 15)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(93, 25)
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
        Me.Btn_Open_adnew_Prd.Location = New System.Drawing.Point(7, 11)
        Me.Btn_Open_adnew_Prd.Name = "Btn_Open_adnew_Prd"
        Me.Btn_Open_adnew_Prd.Size = New System.Drawing.Size(116, 40)
        Me.Btn_Open_adnew_Prd.TabIndex = 4
        Me.Btn_Open_adnew_Prd.Text = "+ เพิ่มรายการ"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.Txt_Prd_Group)
        Me.GroupBox1.Controls.Add(Me.txt_Search)
        Me.GroupBox1.Controls.Add(Me.Btn_Reset)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.Btn_Search)
        Me.GroupBox1.Location = New System.Drawing.Point(141, 3)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(946, 50)
        Me.GroupBox1.TabIndex = 63
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " ค้นหาข้อมูล"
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
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1244, 600)
        Me.GroupControl1.TabIndex = 223
        Me.GroupControl1.Text = "เช็คบ็อกถูกแล้วใส่จำนวนเพื่อเลือก"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Controls.Add(Me.Btn_Open_adnew_Prd)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 24)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1244, 58)
        Me.PanelControl1.TabIndex = 222
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1244, 24)
        Me.Lbl_Title.TabIndex = 221
        Me.Lbl_Title.Text = "ค้นหาเลือกรายการสินค้า"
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
        Me.CheckBox1_Colse.Location = New System.Drawing.Point(1029, 4)
        Me.CheckBox1_Colse.Name = "CheckBox1_Colse"
        Me.CheckBox1_Colse.Size = New System.Drawing.Size(203, 20)
        Me.CheckBox1_Colse.TabIndex = 224
        Me.CheckBox1_Colse.Text = " ปิดหน้าต่างหลังยืนยันรายการ"
        Me.CheckBox1_Colse.UseVisualStyleBackColor = False
        '
        'Lbl_Shop_Name
        '
        Me.Lbl_Shop_Name.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Shop_Name.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Shop_Name.Appearance.ForeColor = System.Drawing.Color.White
        Me.Lbl_Shop_Name.Appearance.Options.UseBackColor = True
        Me.Lbl_Shop_Name.Appearance.Options.UseFont = True
        Me.Lbl_Shop_Name.Appearance.Options.UseForeColor = True
        Me.Lbl_Shop_Name.Location = New System.Drawing.Point(321, 4)
        Me.Lbl_Shop_Name.Name = "Lbl_Shop_Name"
        Me.Lbl_Shop_Name.Size = New System.Drawing.Size(123, 18)
        Me.Lbl_Shop_Name.TabIndex = 225
        Me.Lbl_Shop_Name.Text = "Lbl_Shop_Name"
        '
        'CheckBox
        '
        Me.CheckBox.HeaderText = "เลือก"
        Me.CheckBox.Name = "CheckBox"
        '
        'Column1
        '
        Me.Column1.HeaderText = "ลำดับ"
        Me.Column1.Name = "Column1"
        '
        'Pic
        '
        Me.Pic.HeaderText = "รูปภาพ"
        Me.Pic.Name = "Pic"
        Me.Pic.Visible = False
        '
        'ColumnGroup
        '
        Me.ColumnGroup.HeaderText = "กลุ่มสินค้า"
        Me.ColumnGroup.Name = "ColumnGroup"
        Me.ColumnGroup.ReadOnly = True
        '
        'ColumnPrdID
        '
        Me.ColumnPrdID.HeaderText = "รหัสสินค้า"
        Me.ColumnPrdID.Name = "ColumnPrdID"
        Me.ColumnPrdID.ReadOnly = True
        '
        'ColumnPrdName
        '
        Me.ColumnPrdName.HeaderText = "ชื่อสินค้า"
        Me.ColumnPrdName.Name = "ColumnPrdName"
        Me.ColumnPrdName.ReadOnly = True
        '
        'ColumnQty
        '
        Me.ColumnQty.HeaderText = "ใส่จำนวน"
        Me.ColumnQty.Name = "ColumnQty"
        '
        'ColumnUnit
        '
        Me.ColumnUnit.HeaderText = "หน่วยนับ"
        Me.ColumnUnit.Name = "ColumnUnit"
        Me.ColumnUnit.ReadOnly = True
        '
        'ColumnPrice
        '
        Me.ColumnPrice.HeaderText = "ต้นทุน/หน่วย"
        Me.ColumnPrice.Name = "ColumnPrice"
        '
        'ColumnType
        '
        Me.ColumnType.HeaderText = "เก็บสต๊อก"
        Me.ColumnType.Name = "ColumnType"
        Me.ColumnType.ReadOnly = True
        '
        'ColumnBalance
        '
        Me.ColumnBalance.HeaderText = "จน.คงเหลือ (รวมระหว่างโอน)"
        Me.ColumnBalance.Name = "ColumnBalance"
        Me.ColumnBalance.ReadOnly = True
        '
        'frm_Product_Select_AdNew_Qty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1244, 682)
        Me.Controls.Add(Me.Lbl_Shop_Name)
        Me.Controls.Add(Me.CheckBox1_Colse)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_Product_Select_AdNew_Qty"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ค้นหาเลือกรายการสินค้า"
        CType(Me.PanelControl2_Bottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2_Bottom.ResumeLayout(False)
        Me.PanelControl2_Bottom.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelControl2_Bottom As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbl_page_status As System.Windows.Forms.Label
    Friend WithEvents btn_next_page As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_prev_page As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_OK As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Group As System.Windows.Forms.ComboBox
    Friend WithEvents txt_Search As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Reset As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Open_adnew_Prd As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Lbl_Title As System.Windows.Forms.Label
    Friend WithEvents CheckBox1_Colse As System.Windows.Forms.CheckBox
    Friend WithEvents Lbl_Shop_Name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckBox As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pic As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ColumnGroup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPrdID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPrdName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUnit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBalance As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
