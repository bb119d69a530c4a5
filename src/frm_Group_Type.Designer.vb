<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Group_Type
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Group_Type))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Btn_Reset = New DevExpress.XtraEditors.SimpleButton()
        Me.Lbl_RowsID = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Btn_AdNew = New DevExpress.XtraEditors.SimpleButton()
        Me.Btn_Save = New DevExpress.XtraEditors.SimpleButton()
        Me.Btn_Delete = New DevExpress.XtraEditors.SimpleButton()
        Me.Txt_Group_Type = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_SenOunt = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Combo_pic_Y = New System.Windows.Forms.ComboBox()
        Me.Combo_pic_X = New System.Windows.Forms.ComboBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Txt_Search = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Blue
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.Btn_Reset)
        Me.GroupControl2.Controls.Add(Me.Lbl_RowsID)
        Me.GroupControl2.Controls.Add(Me.GroupBox2)
        Me.GroupControl2.Controls.Add(Me.Btn_AdNew)
        Me.GroupControl2.Controls.Add(Me.Btn_Save)
        Me.GroupControl2.Controls.Add(Me.Btn_Delete)
        Me.GroupControl2.Controls.Add(Me.Txt_Group_Type)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.Btn_SenOunt)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.ComboBox3)
        Me.GroupControl2.Controls.Add(Me.Combo_pic_Y)
        Me.GroupControl2.Controls.Add(Me.Combo_pic_X)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(863, 128)
        Me.GroupControl2.TabIndex = 121
        Me.GroupControl2.Text = "กลุ่มหรือประเภท รายรับ-จ่าย"
        '
        'Btn_Reset
        '
        Me.Btn_Reset.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reset.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Reset.Appearance.Options.UseFont = True
        Me.Btn_Reset.Appearance.Options.UseForeColor = True
        Me.Btn_Reset.ImageOptions.Image = CType(resources.GetObject("Btn_Reset.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Reset.Location = New System.Drawing.Point(338, 89)
        Me.Btn_Reset.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Reset.Name = "Btn_Reset"
        Me.Btn_Reset.Size = New System.Drawing.Size(53, 23)
        Me.Btn_Reset.TabIndex = 189
        Me.Btn_Reset.Text = "เพิ่ม"
        '
        'Lbl_RowsID
        '
        Me.Lbl_RowsID.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_RowsID.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_RowsID.Appearance.ForeColor = System.Drawing.Color.Black
        Me.Lbl_RowsID.Appearance.Options.UseBackColor = True
        Me.Lbl_RowsID.Appearance.Options.UseFont = True
        Me.Lbl_RowsID.Appearance.Options.UseForeColor = True
        Me.Lbl_RowsID.Location = New System.Drawing.Point(292, 73)
        Me.Lbl_RowsID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_RowsID.Name = "Lbl_RowsID"
        Me.Lbl_RowsID.Size = New System.Drawing.Size(37, 13)
        Me.Lbl_RowsID.TabIndex = 188
        Me.Lbl_RowsID.Text = "RowsID"
        Me.Lbl_RowsID.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(101, 23)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(90, 99)
        Me.GroupBox2.TabIndex = 179
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "รูปภาพ"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.icon_nopicture
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(3, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(84, 77)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Btn_AdNew
        '
        Me.Btn_AdNew.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_AdNew.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_AdNew.Appearance.Options.UseFont = True
        Me.Btn_AdNew.Appearance.Options.UseForeColor = True
        Me.Btn_AdNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_AdNew.ImageOptions.Image = CType(resources.GetObject("Btn_AdNew.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_AdNew.Location = New System.Drawing.Point(15, 37)
        Me.Btn_AdNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_AdNew.Name = "Btn_AdNew"
        Me.Btn_AdNew.Size = New System.Drawing.Size(69, 23)
        Me.Btn_AdNew.TabIndex = 178
        Me.Btn_AdNew.Text = "เลือก"
        '
        'Btn_Save
        '
        Me.Btn_Save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.ImageOptions.Image = CType(resources.GetObject("Btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Save.Location = New System.Drawing.Point(722, 80)
        Me.Btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(129, 37)
        Me.Btn_Save.TabIndex = 187
        Me.Btn_Save.Text = "บันทึกข้อมูล"
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete.Appearance.Options.UseFont = True
        Me.Btn_Delete.Appearance.Options.UseForeColor = True
        Me.Btn_Delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Delete.ImageOptions.Image = CType(resources.GetObject("Btn_Delete.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Delete.Location = New System.Drawing.Point(15, 65)
        Me.Btn_Delete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(69, 23)
        Me.Btn_Delete.TabIndex = 180
        Me.Btn_Delete.Text = "ลบออก"
        '
        'Txt_Group_Type
        '
        Me.Txt_Group_Type.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Group_Type.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Group_Type.Location = New System.Drawing.Point(406, 85)
        Me.Txt_Group_Type.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Group_Type.Name = "Txt_Group_Type"
        Me.Txt_Group_Type.Size = New System.Drawing.Size(310, 27)
        Me.Txt_Group_Type.TabIndex = 29
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(210, 92)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(120, 16)
        Me.LabelControl2.TabIndex = 28
        Me.LabelControl2.Text = "ชื่อกลุ่ทหรือประเภท  "
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(207, 30)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl9.TabIndex = 186
        Me.LabelControl9.Text = "ความละเอียดภาพ"
        Me.LabelControl9.Visible = False
        '
        'Btn_SenOunt
        '
        Me.Btn_SenOunt.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_SenOunt.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_SenOunt.Appearance.Options.UseFont = True
        Me.Btn_SenOunt.Appearance.Options.UseForeColor = True
        Me.Btn_SenOunt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_SenOunt.ImageOptions.Image = CType(resources.GetObject("Btn_SenOunt.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_SenOunt.Location = New System.Drawing.Point(15, 96)
        Me.Btn_SenOunt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_SenOunt.Name = "Btn_SenOunt"
        Me.Btn_SenOunt.Size = New System.Drawing.Size(69, 23)
        Me.Btn_SenOunt.TabIndex = 181
        Me.Btn_SenOunt.Text = "ส่งออก"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Appearance.Options.UseBackColor = True
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(338, 29)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(7, 16)
        Me.LabelControl8.TabIndex = 185
        Me.LabelControl8.Text = "x"
        Me.LabelControl8.Visible = False
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"JPEG", "PNG"})
        Me.ComboBox3.Location = New System.Drawing.Point(396, 27)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(49, 21)
        Me.ComboBox3.TabIndex = 182
        Me.ComboBox3.Text = "JPEG"
        Me.ComboBox3.Visible = False
        '
        'Combo_pic_Y
        '
        Me.Combo_pic_Y.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_pic_Y.FormattingEnabled = True
        Me.Combo_pic_Y.Items.AddRange(New Object() {"100", "150", "200", "250"})
        Me.Combo_pic_Y.Location = New System.Drawing.Point(352, 27)
        Me.Combo_pic_Y.Name = "Combo_pic_Y"
        Me.Combo_pic_Y.Size = New System.Drawing.Size(39, 21)
        Me.Combo_pic_Y.TabIndex = 184
        Me.Combo_pic_Y.Text = "100"
        Me.Combo_pic_Y.Visible = False
        '
        'Combo_pic_X
        '
        Me.Combo_pic_X.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_pic_X.FormattingEnabled = True
        Me.Combo_pic_X.Items.AddRange(New Object() {"100", "150", "200", "250"})
        Me.Combo_pic_X.Location = New System.Drawing.Point(292, 27)
        Me.Combo_pic_X.Name = "Combo_pic_X"
        Me.Combo_pic_X.Size = New System.Drawing.Size(39, 21)
        Me.Combo_pic_X.TabIndex = 183
        Me.Combo_pic_X.Text = "100"
        Me.Combo_pic_X.Visible = False
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.DataGridView1)
        Me.GroupControl1.Controls.Add(Me.PanelControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 128)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(863, 403)
        Me.GroupControl1.TabIndex = 123
        Me.GroupControl1.Text = "ตารางข้อมูล"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.PaleTurquoise
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView1.ColumnHeadersHeight = 30
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(2, 62)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(859, 339)
        Me.DataGridView1.TabIndex = 119
        '
        'Column1
        '
        Me.Column1.FillWeight = 30.0!
        Me.Column1.HeaderText = "*"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.FillWeight = 40.0!
        Me.Column2.HeaderText = "รูปภาพ"
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column3
        '
        Me.Column3.FillWeight = 400.0!
        Me.Column3.HeaderText = "ชื่อกลุ่มหรือประเภท"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.FillWeight = 20.0!
        Me.Column4.HeaderText = "RowsID"
        Me.Column4.Name = "Column4"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Txt_Search)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(2, 25)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(859, 37)
        Me.PanelControl1.TabIndex = 0
        '
        'Txt_Search
        '
        Me.Txt_Search.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_Search.BackColor = System.Drawing.SystemColors.Info
        Me.Txt_Search.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Search.Location = New System.Drawing.Point(53, 6)
        Me.Txt_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Search.Name = "Txt_Search"
        Me.Txt_Search.Size = New System.Drawing.Size(796, 27)
        Me.Txt_Search.TabIndex = 189
        Me.Txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(13, 12)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl1.TabIndex = 188
        Me.LabelControl1.Text = "ค้นหา"
        '
        'frm_Group_Type
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(863, 531)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Name = "frm_Group_Type"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "กลุ่มหรือประเภท"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Btn_Reset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Lbl_RowsID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox2 As Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As Windows.Forms.PictureBox
    Friend WithEvents Btn_AdNew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Btn_Delete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Txt_Group_Type As Windows.Forms.TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_SenOunt As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBox3 As Windows.Forms.ComboBox
    Friend WithEvents Combo_pic_Y As Windows.Forms.ComboBox
    Friend WithEvents Combo_pic_X As Windows.Forms.ComboBox
    Friend WithEvents SaveFileDialog1 As Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As Windows.Forms.OpenFileDialog
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGridView1 As Windows.Forms.DataGridView
    Friend WithEvents Column1 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column3 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Txt_Search As Windows.Forms.TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
