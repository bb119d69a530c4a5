<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_program_config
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_program_config))
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBoxLine = New System.Windows.Forms.GroupBox()
        Me.GroupBox_Set_value = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txt_server_name_img = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Numeric_MaximumImage_inspection = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Numeric_MaximumImage = New System.Windows.Forms.NumericUpDown()
        Me.Combo_SizeImage = New System.Windows.Forms.ComboBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Numeric_Maximum_MB = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Numeric_MaximunVideo = New System.Windows.Forms.NumericUpDown()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ToggleSwitch1 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1_Bil = New System.Windows.Forms.CheckBox()
        Me.Btn_Delete1 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckBox_Opengroup_Delete = New System.Windows.Forms.CheckBox()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btn_config_update = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Combo_category_menu = New System.Windows.Forms.ComboBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Search = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Search = New DevExpress.XtraEditors.CheckButton()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox6_budget = New System.Windows.Forms.GroupBox()
        Me.CheckBox6_budget = New System.Windows.Forms.CheckBox()
        Me.Btm_Delete_budget = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox5_Loan = New System.Windows.Forms.GroupBox()
        Me.CheckBox5_Loan = New System.Windows.Forms.CheckBox()
        Me.Btm_Delete_Loan = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox4_Saraly = New System.Windows.Forms.GroupBox()
        Me.CheckBox4_Bil_Saraly = New System.Windows.Forms.CheckBox()
        Me.Btm_Delete_Saraly = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox2_Bil_Money_RCV = New System.Windows.Forms.CheckBox()
        Me.Btn_Delete_Bil_Money_RCV = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox3_Claim = New System.Windows.Forms.GroupBox()
        Me.CheckBox3_Bil_Claim = New System.Windows.Forms.CheckBox()
        Me.Btm_Delete_Claim = New DevExpress.XtraEditors.CheckButton()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.CheckBox_Open_confirm = New System.Windows.Forms.CheckBox()
        Me.GroupBox_inspection_home = New System.Windows.Forms.GroupBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.CheckBox_inspection_pictur_delete = New System.Windows.Forms.CheckBox()
        Me.btn_inspection_pictur_delete = New DevExpress.XtraEditors.CheckButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btn_ad = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_edit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBoxLine.SuspendLayout()
        Me.GroupBox_Set_value.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Numeric_MaximumImage_inspection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Numeric_MaximumImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Numeric_Maximum_MB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric_MaximunVideo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToggleSwitch1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.GroupBox6_budget.SuspendLayout()
        Me.GroupBox5_Loan.SuspendLayout()
        Me.GroupBox4_Saraly.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3_Claim.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        Me.GroupBox_inspection_home.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxLine
        '
        Me.GroupBoxLine.Controls.Add(Me.GroupBox_Set_value)
        Me.GroupBoxLine.Controls.Add(Me.LabelControl3)
        Me.GroupBoxLine.Controls.Add(Me.ToggleSwitch1)
        Me.GroupBoxLine.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxLine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBoxLine.Location = New System.Drawing.Point(8, 7)
        Me.GroupBoxLine.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBoxLine.Name = "GroupBoxLine"
        Me.GroupBoxLine.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBoxLine.Size = New System.Drawing.Size(925, 438)
        Me.GroupBoxLine.TabIndex = 0
        Me.GroupBoxLine.TabStop = False
        Me.GroupBoxLine.Text = "1. ตั้งค่าการบันทึกขนาดของภาพและไฟล์วีดีโอ"
        '
        'GroupBox_Set_value
        '
        Me.GroupBox_Set_value.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Set_value.Controls.Add(Me.GroupBox7)
        Me.GroupBox_Set_value.Controls.Add(Me.GroupBox5)
        Me.GroupBox_Set_value.Controls.Add(Me.GroupBox3)
        Me.GroupBox_Set_value.Controls.Add(Me.btn_Save)
        Me.GroupBox_Set_value.Controls.Add(Me.GroupBox4)
        Me.GroupBox_Set_value.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox_Set_value.Location = New System.Drawing.Point(21, 66)
        Me.GroupBox_Set_value.Name = "GroupBox_Set_value"
        Me.GroupBox_Set_value.Size = New System.Drawing.Size(867, 343)
        Me.GroupBox_Set_value.TabIndex = 183
        Me.GroupBox_Set_value.TabStop = False
        Me.GroupBox_Set_value.Text = "ตั้งค่าการบันทึกขนาดของภาพและไฟล์วีดีโอ ประจำโครงการ"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txt_server_name_img)
        Me.GroupBox7.Controls.Add(Me.LabelControl11)
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(24, 225)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(823, 58)
        Me.GroupBox7.TabIndex = 291
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "4. เชอร์ฟเวอร์เก็บภาพ"
        '
        'txt_server_name_img
        '
        Me.txt_server_name_img.Location = New System.Drawing.Point(250, 22)
        Me.txt_server_name_img.Name = "txt_server_name_img"
        Me.txt_server_name_img.Size = New System.Drawing.Size(321, 23)
        Me.txt_server_name_img.TabIndex = 183
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Appearance.Options.UseBackColor = True
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(139, 25)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(93, 16)
        Me.LabelControl11.TabIndex = 181
        Me.LabelControl11.Text = "ที่อยู่เชอร์ฟเวอร์ :"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LabelControl8)
        Me.GroupBox5.Controls.Add(Me.Numeric_MaximumImage_inspection)
        Me.GroupBox5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(24, 156)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(823, 58)
        Me.GroupBox5.TabIndex = 290
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "3. บันทึกรูปภาพใบตรวจก่อนส่งมอบบ้าน"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Appearance.Options.UseBackColor = True
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.Location = New System.Drawing.Point(47, 25)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(185, 16)
        Me.LabelControl8.TabIndex = 181
        Me.LabelControl8.Text = "จำนวนรูปภาพได้สูงสุดต่อบิลตรวจ :"
        '
        'Numeric_MaximumImage_inspection
        '
        Me.Numeric_MaximumImage_inspection.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeric_MaximumImage_inspection.Location = New System.Drawing.Point(250, 23)
        Me.Numeric_MaximumImage_inspection.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Numeric_MaximumImage_inspection.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Numeric_MaximumImage_inspection.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numeric_MaximumImage_inspection.Name = "Numeric_MaximumImage_inspection"
        Me.Numeric_MaximumImage_inspection.Size = New System.Drawing.Size(62, 23)
        Me.Numeric_MaximumImage_inspection.TabIndex = 286
        Me.Numeric_MaximumImage_inspection.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Numeric_MaximumImage_inspection.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelControl6)
        Me.GroupBox3.Controls.Add(Me.Numeric_MaximumImage)
        Me.GroupBox3.Controls.Add(Me.Combo_SizeImage)
        Me.GroupBox3.Controls.Add(Me.LabelControl4)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(24, 23)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(823, 58)
        Me.GroupBox3.TabIndex = 184
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "1. บันทึกขนาดรูปภาพโครงการ"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.Options.UseBackColor = True
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.Location = New System.Drawing.Point(106, 24)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(126, 16)
        Me.LabelControl6.TabIndex = 181
        Me.LabelControl6.Text = "จำนวนรูปภาพได้สูงสุด :"
        '
        'Numeric_MaximumImage
        '
        Me.Numeric_MaximumImage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeric_MaximumImage.Location = New System.Drawing.Point(250, 22)
        Me.Numeric_MaximumImage.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Numeric_MaximumImage.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Numeric_MaximumImage.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numeric_MaximumImage.Name = "Numeric_MaximumImage"
        Me.Numeric_MaximumImage.Size = New System.Drawing.Size(62, 23)
        Me.Numeric_MaximumImage.TabIndex = 286
        Me.Numeric_MaximumImage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Numeric_MaximumImage.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Combo_SizeImage
        '
        Me.Combo_SizeImage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_SizeImage.FormattingEnabled = True
        Me.Combo_SizeImage.Location = New System.Drawing.Point(583, 22)
        Me.Combo_SizeImage.Name = "Combo_SizeImage"
        Me.Combo_SizeImage.Size = New System.Drawing.Size(134, 24)
        Me.Combo_SizeImage.TabIndex = 186
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(331, 25)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(240, 16)
        Me.LabelControl4.TabIndex = 179
        Me.LabelControl4.Text = "ขนาดของภาพที่บันทึก ความกว้าง x ความสูง :"
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(328, 296)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(159, 37)
        Me.btn_Save.TabIndex = 217
        Me.btn_Save.Text = "บันทึกการตั้งค่า"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Numeric_Maximum_MB)
        Me.GroupBox4.Controls.Add(Me.LabelControl5)
        Me.GroupBox4.Controls.Add(Me.Numeric_MaximunVideo)
        Me.GroupBox4.Controls.Add(Me.LabelControl7)
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(24, 87)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(823, 63)
        Me.GroupBox4.TabIndex = 289
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "2. บันทึกขนาดไฟล์วีดีโอโครงการ"
        '
        'Numeric_Maximum_MB
        '
        Me.Numeric_Maximum_MB.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeric_Maximum_MB.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Numeric_Maximum_MB.Location = New System.Drawing.Point(583, 23)
        Me.Numeric_Maximum_MB.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Numeric_Maximum_MB.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.Numeric_Maximum_MB.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Numeric_Maximum_MB.Name = "Numeric_Maximum_MB"
        Me.Numeric_Maximum_MB.Size = New System.Drawing.Size(134, 23)
        Me.Numeric_Maximum_MB.TabIndex = 289
        Me.Numeric_Maximum_MB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Numeric_Maximum_MB.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(349, 25)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(222, 16)
        Me.LabelControl5.TabIndex = 180
        Me.LabelControl5.Text = "ขนาดสูงสุดของไฟล์วีดีโอ  หน่วยเป็น MB :"
        '
        'Numeric_MaximunVideo
        '
        Me.Numeric_MaximunVideo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeric_MaximunVideo.Location = New System.Drawing.Point(250, 20)
        Me.Numeric_MaximunVideo.Margin = New System.Windows.Forms.Padding(1, 4, 1, 4)
        Me.Numeric_MaximunVideo.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Numeric_MaximunVideo.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numeric_MaximunVideo.Name = "Numeric_MaximunVideo"
        Me.Numeric_MaximunVideo.Size = New System.Drawing.Size(62, 23)
        Me.Numeric_MaximunVideo.TabIndex = 288
        Me.Numeric_MaximunVideo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Numeric_MaximunVideo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.Options.UseBackColor = True
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(115, 27)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(117, 16)
        Me.LabelControl7.TabIndex = 287
        Me.LabelControl7.Text = "จำนวนวีดีโอได้สูงสุด :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(18, 40)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl3.TabIndex = 181
        Me.LabelControl3.Text = "เปิดการตั้งค่า"
        '
        'ToggleSwitch1
        '
        Me.ToggleSwitch1.Location = New System.Drawing.Point(92, 35)
        Me.ToggleSwitch1.Name = "ToggleSwitch1"
        Me.ToggleSwitch1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToggleSwitch1.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.ToggleSwitch1.Properties.Appearance.Options.UseFont = True
        Me.ToggleSwitch1.Properties.Appearance.Options.UseForeColor = True
        Me.ToggleSwitch1.Properties.OffText = "Off"
        Me.ToggleSwitch1.Properties.OnText = "On"
        Me.ToggleSwitch1.Size = New System.Drawing.Size(94, 25)
        Me.ToggleSwitch1.TabIndex = 180
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox1_Bil)
        Me.GroupBox1.Controls.Add(Me.Btn_Delete1)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(40, 82)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(847, 48)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. ลบล้างข้อมูลบิล"
        '
        'CheckBox1_Bil
        '
        Me.CheckBox1_Bil.AutoSize = True
        Me.CheckBox1_Bil.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1_Bil.ForeColor = System.Drawing.Color.Red
        Me.CheckBox1_Bil.Location = New System.Drawing.Point(31, 21)
        Me.CheckBox1_Bil.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox1_Bil.Name = "CheckBox1_Bil"
        Me.CheckBox1_Bil.Size = New System.Drawing.Size(570, 20)
        Me.CheckBox1_Bil.TabIndex = 219
        Me.CheckBox1_Bil.Text = "ล้าง 1.ใบเบิกวัสดุMR 2.ใบสั่งซื้อPO 3.ใบแจ้งหนี้จากเจ้าหนี้APINV 4.ใบชำระหนี้PM " &
    "5.บัญชีเงินสด-รายวัน"
        Me.CheckBox1_Bil.UseVisualStyleBackColor = True
        '
        'Btn_Delete1
        '
        Me.Btn_Delete1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete1.Appearance.Options.UseFont = True
        Me.Btn_Delete1.Appearance.Options.UseForeColor = True
        Me.Btn_Delete1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Delete1.Enabled = False
        Me.Btn_Delete1.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.Btn_Delete1.Location = New System.Drawing.Point(680, 13)
        Me.Btn_Delete1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Delete1.Name = "Btn_Delete1"
        Me.Btn_Delete1.Size = New System.Drawing.Size(145, 28)
        Me.Btn_Delete1.TabIndex = 218
        Me.Btn_Delete1.Text = "1. ลบข้อมูลบิล"
        '
        'CheckBox_Opengroup_Delete
        '
        Me.CheckBox_Opengroup_Delete.AutoSize = True
        Me.CheckBox_Opengroup_Delete.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Opengroup_Delete.ForeColor = System.Drawing.Color.Red
        Me.CheckBox_Opengroup_Delete.Location = New System.Drawing.Point(8, 57)
        Me.CheckBox_Opengroup_Delete.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox_Opengroup_Delete.Name = "CheckBox_Opengroup_Delete"
        Me.CheckBox_Opengroup_Delete.Size = New System.Drawing.Size(476, 21)
        Me.CheckBox_Opengroup_Delete.TabIndex = 2
        Me.CheckBox_Opengroup_Delete.Text = "ต้องการล้างฐานข้อมูลในระบบ (กรณีต้องการเริ่มกระบวนการรับเงินใหม่)"
        Me.CheckBox_Opengroup_Delete.UseVisualStyleBackColor = True
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(926, 493)
        Me.XtraTabControl1.TabIndex = 4
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.DataGridView1)
        Me.XtraTabPage1.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage1.Controls.Add(Me.GroupBox6)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.apply_16x161
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(918, 460)
        Me.XtraTabPage1.Text = "1.ตั่งค่าทั่วไป"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.LightYellow
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView1.ColumnHeadersHeight = 35
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column11, Me.Column10, Me.Column1, Me.Column9, Me.Column8, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(0, 51)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(918, 379)
        Me.DataGridView1.TabIndex = 117
        '
        'Column11
        '
        Me.Column11.FillWeight = 50.0!
        Me.Column11.HeaderText = "config_id"
        Me.Column11.Name = "Column11"
        Me.Column11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column10
        '
        Me.Column10.FillWeight = 50.0!
        Me.Column10.HeaderText = "..."
        Me.Column10.Name = "Column10"
        Me.Column10.Text = "..."
        Me.Column10.UseColumnTextForButtonValue = True
        '
        'Column1
        '
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column1.FillWeight = 50.0!
        Me.Column1.HeaderText = "ลำดับ"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column9
        '
        Me.Column9.HeaderText = "หมวดหมู่"
        Me.Column9.Name = "Column9"
        '
        'Column8
        '
        Me.Column8.HeaderText = "รหัสตั้งค่า"
        Me.Column8.Name = "Column8"
        '
        'Column2
        '
        Me.Column2.HeaderText = "รายละเอียด"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "ตั่งค่า"
        Me.Column3.Name = "Column3"
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Column4
        '
        Me.Column4.HeaderText = "ผู้ตั้งค่า"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "อัพเดตล่าสุด"
        Me.Column5.Name = "Column5"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btn_config_update)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 430)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(918, 30)
        Me.PanelControl1.TabIndex = 118
        '
        'btn_config_update
        '
        Me.btn_config_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_config_update.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_config_update.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_config_update.Appearance.Options.UseFont = True
        Me.btn_config_update.Appearance.Options.UseForeColor = True
        Me.btn_config_update.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_config_update.ImageOptions.Image = My.Resources.Resources.checkbox2_16x16
        Me.btn_config_update.Location = New System.Drawing.Point(760, 4)
        Me.btn_config_update.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_config_update.Name = "btn_config_update"
        Me.btn_config_update.Size = New System.Drawing.Size(133, 25)
        Me.btn_config_update.TabIndex = 250
        Me.btn_config_update.Text = "อัพเดตการตั้งค่า"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Combo_category_menu)
        Me.GroupBox6.Controls.Add(Me.LabelControl9)
        Me.GroupBox6.Controls.Add(Me.txt_Search)
        Me.GroupBox6.Controls.Add(Me.LabelControl10)
        Me.GroupBox6.Controls.Add(Me.Btn_Search)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox6.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Size = New System.Drawing.Size(918, 51)
        Me.GroupBox6.TabIndex = 70
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = " กรองข้อมูล"
        '
        'Combo_category_menu
        '
        Me.Combo_category_menu.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_category_menu.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_category_menu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_category_menu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_category_menu.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_category_menu.ForeColor = System.Drawing.Color.Black
        Me.Combo_category_menu.FormattingEnabled = True
        Me.Combo_category_menu.Location = New System.Drawing.Point(95, 16)
        Me.Combo_category_menu.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Combo_category_menu.Name = "Combo_category_menu"
        Me.Combo_category_menu.Size = New System.Drawing.Size(276, 26)
        Me.Combo_category_menu.TabIndex = 256
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(36, 21)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl9.TabIndex = 255
        Me.LabelControl9.Text = "หมวดหมู่ :"
        '
        'txt_Search
        '
        Me.txt_Search.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_Search.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Search.Location = New System.Drawing.Point(427, 16)
        Me.txt_Search.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.txt_Search.Name = "txt_Search"
        Me.txt_Search.Size = New System.Drawing.Size(258, 26)
        Me.txt_Search.TabIndex = 253
        Me.txt_Search.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(384, 21)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(39, 16)
        Me.LabelControl10.TabIndex = 254
        Me.LabelControl10.Text = "ค้นหา :"
        '
        'Btn_Search
        '
        Me.Btn_Search.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Search.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Search.Appearance.Options.UseFont = True
        Me.Btn_Search.Appearance.Options.UseForeColor = True
        Me.Btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Search.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_Search.Location = New System.Drawing.Point(689, 18)
        Me.Btn_Search.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Btn_Search.Name = "Btn_Search"
        Me.Btn_Search.Size = New System.Drawing.Size(79, 25)
        Me.Btn_Search.TabIndex = 249
        Me.Btn_Search.Text = "ค้นหา"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupBoxLine)
        Me.XtraTabPage2.ImageOptions.Image = My.Resources.Resources.image_16x161
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(918, 460)
        Me.XtraTabPage2.Text = "2. ขนาดภาพและไฟล์วีดีโอ"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GroupBox6_budget)
        Me.XtraTabPage3.Controls.Add(Me.GroupBox5_Loan)
        Me.XtraTabPage3.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage3.Controls.Add(Me.GroupBox4_Saraly)
        Me.XtraTabPage3.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage3.Controls.Add(Me.CheckBox_Opengroup_Delete)
        Me.XtraTabPage3.Controls.Add(Me.GroupBox3_Claim)
        Me.XtraTabPage3.ImageOptions.Image = My.Resources.Resources.deleteheader_16x16
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(918, 460)
        Me.XtraTabPage3.Text = "3. ล้างบิลเอกสาร"
        '
        'GroupBox6_budget
        '
        Me.GroupBox6_budget.Controls.Add(Me.CheckBox6_budget)
        Me.GroupBox6_budget.Controls.Add(Me.Btm_Delete_budget)
        Me.GroupBox6_budget.Enabled = False
        Me.GroupBox6_budget.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6_budget.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox6_budget.Location = New System.Drawing.Point(197, 354)
        Me.GroupBox6_budget.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox6_budget.Name = "GroupBox6_budget"
        Me.GroupBox6_budget.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox6_budget.Size = New System.Drawing.Size(690, 51)
        Me.GroupBox6_budget.TabIndex = 7
        Me.GroupBox6_budget.TabStop = False
        Me.GroupBox6_budget.Text = "6. ล้างงบประมาณ(จะต้องไม่มีใบเบิกวัสดุPM)"
        '
        'CheckBox6_budget
        '
        Me.CheckBox6_budget.AutoSize = True
        Me.CheckBox6_budget.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6_budget.ForeColor = System.Drawing.Color.Red
        Me.CheckBox6_budget.Location = New System.Drawing.Point(38, 22)
        Me.CheckBox6_budget.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox6_budget.Name = "CheckBox6_budget"
        Me.CheckBox6_budget.Size = New System.Drawing.Size(211, 20)
        Me.CheckBox6_budget.TabIndex = 219
        Me.CheckBox6_budget.Text = "ยืนยัน ล้างงบประมาณประจำตัวบ้าน"
        Me.CheckBox6_budget.UseVisualStyleBackColor = True
        '
        'Btm_Delete_budget
        '
        Me.Btm_Delete_budget.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm_Delete_budget.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btm_Delete_budget.Appearance.Options.UseFont = True
        Me.Btm_Delete_budget.Appearance.Options.UseForeColor = True
        Me.Btm_Delete_budget.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btm_Delete_budget.Enabled = False
        Me.Btm_Delete_budget.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.Btm_Delete_budget.Location = New System.Drawing.Point(522, 14)
        Me.Btm_Delete_budget.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btm_Delete_budget.Name = "Btm_Delete_budget"
        Me.Btm_Delete_budget.Size = New System.Drawing.Size(146, 28)
        Me.Btm_Delete_budget.TabIndex = 218
        Me.Btm_Delete_budget.Text = "6. ลบงบประมาณ"
        '
        'GroupBox5_Loan
        '
        Me.GroupBox5_Loan.Controls.Add(Me.CheckBox5_Loan)
        Me.GroupBox5_Loan.Controls.Add(Me.Btm_Delete_Loan)
        Me.GroupBox5_Loan.Enabled = False
        Me.GroupBox5_Loan.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5_Loan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox5_Loan.Location = New System.Drawing.Point(159, 299)
        Me.GroupBox5_Loan.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox5_Loan.Name = "GroupBox5_Loan"
        Me.GroupBox5_Loan.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox5_Loan.Size = New System.Drawing.Size(728, 51)
        Me.GroupBox5_Loan.TabIndex = 6
        Me.GroupBox5_Loan.TabStop = False
        Me.GroupBox5_Loan.Text = "5. ล้างใบสัญญาเงินกู้"
        '
        'CheckBox5_Loan
        '
        Me.CheckBox5_Loan.AutoSize = True
        Me.CheckBox5_Loan.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5_Loan.ForeColor = System.Drawing.Color.Red
        Me.CheckBox5_Loan.Location = New System.Drawing.Point(38, 22)
        Me.CheckBox5_Loan.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox5_Loan.Name = "CheckBox5_Loan"
        Me.CheckBox5_Loan.Size = New System.Drawing.Size(198, 20)
        Me.CheckBox5_Loan.TabIndex = 219
        Me.CheckBox5_Loan.Text = "ยืนยัน ล้างใบสัญญาเงินกู้ทั้งหมด"
        Me.CheckBox5_Loan.UseVisualStyleBackColor = True
        '
        'Btm_Delete_Loan
        '
        Me.Btm_Delete_Loan.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm_Delete_Loan.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btm_Delete_Loan.Appearance.Options.UseFont = True
        Me.Btm_Delete_Loan.Appearance.Options.UseForeColor = True
        Me.Btm_Delete_Loan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btm_Delete_Loan.Enabled = False
        Me.Btm_Delete_Loan.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.Btm_Delete_Loan.Location = New System.Drawing.Point(560, 14)
        Me.Btm_Delete_Loan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btm_Delete_Loan.Name = "Btm_Delete_Loan"
        Me.Btm_Delete_Loan.Size = New System.Drawing.Size(146, 28)
        Me.Btm_Delete_Loan.TabIndex = 218
        Me.Btm_Delete_Loan.Text = "5. ลบข้อมูลบิล"
        '
        'GroupBox4_Saraly
        '
        Me.GroupBox4_Saraly.Controls.Add(Me.CheckBox4_Bil_Saraly)
        Me.GroupBox4_Saraly.Controls.Add(Me.Btm_Delete_Saraly)
        Me.GroupBox4_Saraly.Enabled = False
        Me.GroupBox4_Saraly.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4_Saraly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4_Saraly.Location = New System.Drawing.Point(125, 244)
        Me.GroupBox4_Saraly.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox4_Saraly.Name = "GroupBox4_Saraly"
        Me.GroupBox4_Saraly.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox4_Saraly.Size = New System.Drawing.Size(762, 51)
        Me.GroupBox4_Saraly.TabIndex = 5
        Me.GroupBox4_Saraly.TabStop = False
        Me.GroupBox4_Saraly.Text = "4. ล้างใบจ่ายเงินเดือน พนง."
        '
        'CheckBox4_Bil_Saraly
        '
        Me.CheckBox4_Bil_Saraly.AutoSize = True
        Me.CheckBox4_Bil_Saraly.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4_Bil_Saraly.ForeColor = System.Drawing.Color.Red
        Me.CheckBox4_Bil_Saraly.Location = New System.Drawing.Point(34, 22)
        Me.CheckBox4_Bil_Saraly.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox4_Bil_Saraly.Name = "CheckBox4_Bil_Saraly"
        Me.CheckBox4_Bil_Saraly.Size = New System.Drawing.Size(259, 20)
        Me.CheckBox4_Bil_Saraly.TabIndex = 219
        Me.CheckBox4_Bil_Saraly.Text = "ยืนยัน ล้างข้อมูลใบสลิบจ่ายเงินเดือนทั้งหมด"
        Me.CheckBox4_Bil_Saraly.UseVisualStyleBackColor = True
        '
        'Btm_Delete_Saraly
        '
        Me.Btm_Delete_Saraly.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm_Delete_Saraly.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btm_Delete_Saraly.Appearance.Options.UseFont = True
        Me.Btm_Delete_Saraly.Appearance.Options.UseForeColor = True
        Me.Btm_Delete_Saraly.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btm_Delete_Saraly.Enabled = False
        Me.Btm_Delete_Saraly.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.Btm_Delete_Saraly.Location = New System.Drawing.Point(594, 16)
        Me.Btm_Delete_Saraly.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btm_Delete_Saraly.Name = "Btm_Delete_Saraly"
        Me.Btm_Delete_Saraly.Size = New System.Drawing.Size(146, 28)
        Me.Btm_Delete_Saraly.TabIndex = 218
        Me.Btm_Delete_Saraly.Text = "4. ลบข้อมูลบิล"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox2_Bil_Money_RCV)
        Me.GroupBox2.Controls.Add(Me.Btn_Delete_Bil_Money_RCV)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(71, 134)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(816, 50)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2. ลบล้าง(รายรับ)"
        '
        'CheckBox2_Bil_Money_RCV
        '
        Me.CheckBox2_Bil_Money_RCV.AutoSize = True
        Me.CheckBox2_Bil_Money_RCV.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2_Bil_Money_RCV.ForeColor = System.Drawing.Color.Red
        Me.CheckBox2_Bil_Money_RCV.Location = New System.Drawing.Point(32, 22)
        Me.CheckBox2_Bil_Money_RCV.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox2_Bil_Money_RCV.Name = "CheckBox2_Bil_Money_RCV"
        Me.CheckBox2_Bil_Money_RCV.Size = New System.Drawing.Size(568, 20)
        Me.CheckBox2_Bil_Money_RCV.TabIndex = 219
        Me.CheckBox2_Bil_Money_RCV.Text = "ล้าง 1.ใบเสร็จรับเงิน 2.ใบปิดการขาย 3.ใบสัญญาซิ้ขาย 4.รายการชำระงวด 5.ใบจอง 6.ร" &
    "ายการของแถม"
        Me.CheckBox2_Bil_Money_RCV.UseVisualStyleBackColor = True
        '
        'Btn_Delete_Bil_Money_RCV
        '
        Me.Btn_Delete_Bil_Money_RCV.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete_Bil_Money_RCV.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete_Bil_Money_RCV.Appearance.Options.UseFont = True
        Me.Btn_Delete_Bil_Money_RCV.Appearance.Options.UseForeColor = True
        Me.Btn_Delete_Bil_Money_RCV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Delete_Bil_Money_RCV.Enabled = False
        Me.Btn_Delete_Bil_Money_RCV.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.Btn_Delete_Bil_Money_RCV.Location = New System.Drawing.Point(648, 14)
        Me.Btn_Delete_Bil_Money_RCV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Delete_Bil_Money_RCV.Name = "Btn_Delete_Bil_Money_RCV"
        Me.Btn_Delete_Bil_Money_RCV.Size = New System.Drawing.Size(146, 28)
        Me.Btn_Delete_Bil_Money_RCV.TabIndex = 218
        Me.Btn_Delete_Bil_Money_RCV.Text = "2. ลบข้อมูลบิล"
        '
        'GroupBox3_Claim
        '
        Me.GroupBox3_Claim.Controls.Add(Me.CheckBox3_Bil_Claim)
        Me.GroupBox3_Claim.Controls.Add(Me.Btm_Delete_Claim)
        Me.GroupBox3_Claim.Enabled = False
        Me.GroupBox3_Claim.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3_Claim.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3_Claim.Location = New System.Drawing.Point(95, 188)
        Me.GroupBox3_Claim.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox3_Claim.Name = "GroupBox3_Claim"
        Me.GroupBox3_Claim.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox3_Claim.Size = New System.Drawing.Size(792, 52)
        Me.GroupBox3_Claim.TabIndex = 4
        Me.GroupBox3_Claim.TabStop = False
        Me.GroupBox3_Claim.Text = "3. ล้างใบแจ้งซ่อม-ใบเคลม"
        '
        'CheckBox3_Bil_Claim
        '
        Me.CheckBox3_Bil_Claim.AutoSize = True
        Me.CheckBox3_Bil_Claim.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3_Bil_Claim.ForeColor = System.Drawing.Color.Red
        Me.CheckBox3_Bil_Claim.Location = New System.Drawing.Point(30, 21)
        Me.CheckBox3_Bil_Claim.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox3_Bil_Claim.Name = "CheckBox3_Bil_Claim"
        Me.CheckBox3_Bil_Claim.Size = New System.Drawing.Size(219, 20)
        Me.CheckBox3_Bil_Claim.TabIndex = 219
        Me.CheckBox3_Bil_Claim.Text = "ล้างข้อมูล 1. ใบแจ้งซ่อม 2. ใบเคลม"
        Me.CheckBox3_Bil_Claim.UseVisualStyleBackColor = True
        '
        'Btm_Delete_Claim
        '
        Me.Btm_Delete_Claim.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btm_Delete_Claim.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Btm_Delete_Claim.Appearance.Options.UseFont = True
        Me.Btm_Delete_Claim.Appearance.Options.UseForeColor = True
        Me.Btm_Delete_Claim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btm_Delete_Claim.Enabled = False
        Me.Btm_Delete_Claim.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.Btm_Delete_Claim.Location = New System.Drawing.Point(624, 13)
        Me.Btm_Delete_Claim.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btm_Delete_Claim.Name = "Btm_Delete_Claim"
        Me.Btm_Delete_Claim.Size = New System.Drawing.Size(146, 28)
        Me.Btm_Delete_Claim.TabIndex = 218
        Me.Btm_Delete_Claim.Text = "3. ลบข้อมูลบิล"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.CheckBox_Open_confirm)
        Me.XtraTabPage4.Controls.Add(Me.GroupBox_inspection_home)
        Me.XtraTabPage4.ImageOptions.Image = My.Resources.Resources.verticalgridlinesnone_16x16
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(918, 460)
        Me.XtraTabPage4.Text = "4. ล้างรูปภาพใบตรวจ"
        '
        'CheckBox_Open_confirm
        '
        Me.CheckBox_Open_confirm.AutoSize = True
        Me.CheckBox_Open_confirm.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Open_confirm.ForeColor = System.Drawing.Color.Red
        Me.CheckBox_Open_confirm.Location = New System.Drawing.Point(20, 33)
        Me.CheckBox_Open_confirm.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox_Open_confirm.Name = "CheckBox_Open_confirm"
        Me.CheckBox_Open_confirm.Size = New System.Drawing.Size(162, 21)
        Me.CheckBox_Open_confirm.TabIndex = 8
        Me.CheckBox_Open_confirm.Text = "ต้องการลบข้อมูลออก"
        Me.CheckBox_Open_confirm.UseVisualStyleBackColor = True
        '
        'GroupBox_inspection_home
        '
        Me.GroupBox_inspection_home.Controls.Add(Me.LabelControl1)
        Me.GroupBox_inspection_home.Controls.Add(Me.LabelControl2)
        Me.GroupBox_inspection_home.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox_inspection_home.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox_inspection_home.Controls.Add(Me.CheckBox_inspection_pictur_delete)
        Me.GroupBox_inspection_home.Controls.Add(Me.btn_inspection_pictur_delete)
        Me.GroupBox_inspection_home.Enabled = False
        Me.GroupBox_inspection_home.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_inspection_home.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox_inspection_home.Location = New System.Drawing.Point(20, 74)
        Me.GroupBox_inspection_home.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_inspection_home.Name = "GroupBox_inspection_home"
        Me.GroupBox_inspection_home.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox_inspection_home.Size = New System.Drawing.Size(764, 179)
        Me.GroupBox_inspection_home.TabIndex = 7
        Me.GroupBox_inspection_home.TabStop = False
        Me.GroupBox_inspection_home.Text = "ลบรูปภาพในใบตรวจสอบก่อนส่งมอบบ้าน"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(334, 46)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(37, 16)
        Me.LabelControl1.TabIndex = 225
        Me.LabelControl1.Text = "ถึงวันที่"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(15, 44)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(115, 16)
        Me.LabelControl2.TabIndex = 224
        Me.LabelControl2.Text = "ลบจากวันที่ในใบตรวจ"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(385, 39)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(181, 25)
        Me.DateTimePicker2.TabIndex = 223
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(136, 39)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(189, 25)
        Me.DateTimePicker1.TabIndex = 222
        '
        'CheckBox_inspection_pictur_delete
        '
        Me.CheckBox_inspection_pictur_delete.AutoSize = True
        Me.CheckBox_inspection_pictur_delete.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_inspection_pictur_delete.ForeColor = System.Drawing.Color.Red
        Me.CheckBox_inspection_pictur_delete.Location = New System.Drawing.Point(136, 79)
        Me.CheckBox_inspection_pictur_delete.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox_inspection_pictur_delete.Name = "CheckBox_inspection_pictur_delete"
        Me.CheckBox_inspection_pictur_delete.Size = New System.Drawing.Size(279, 20)
        Me.CheckBox_inspection_pictur_delete.TabIndex = 219
        Me.CheckBox_inspection_pictur_delete.Text = "ยืนยัน ลบรูปภาพในใบตรวจสอบก่อนส่งมอบบ้าน"
        Me.CheckBox_inspection_pictur_delete.UseVisualStyleBackColor = True
        '
        'btn_inspection_pictur_delete
        '
        Me.btn_inspection_pictur_delete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_inspection_pictur_delete.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_inspection_pictur_delete.Appearance.Options.UseFont = True
        Me.btn_inspection_pictur_delete.Appearance.Options.UseForeColor = True
        Me.btn_inspection_pictur_delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_inspection_pictur_delete.Enabled = False
        Me.btn_inspection_pictur_delete.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.btn_inspection_pictur_delete.Location = New System.Drawing.Point(136, 118)
        Me.btn_inspection_pictur_delete.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_inspection_pictur_delete.Name = "btn_inspection_pictur_delete"
        Me.btn_inspection_pictur_delete.Size = New System.Drawing.Size(269, 28)
        Me.btn_inspection_pictur_delete.TabIndex = 218
        Me.btn_inspection_pictur_delete.Text = "ลบรูปภาพในใบตรวจสอบก่อนส่งมอบบ้าน"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_ad, Me.btn_edit, Me.Btn_Delete})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(198, 118)
        '
        'btn_ad
        '
        Me.btn_ad.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ad.ForeColor = System.Drawing.Color.Blue
        Me.btn_ad.Image = My.Resources.Resources.addfile_32x32
        Me.btn_ad.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_ad.Name = "btn_ad"
        Me.btn_ad.Size = New System.Drawing.Size(197, 38)
        Me.btn_ad.Text = "1. + เพิ่มรายการ"
        '
        'btn_edit
        '
        Me.btn_edit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_edit.ForeColor = System.Drawing.Color.Red
        Me.btn_edit.Image = My.Resources.Resources.edit_32x32
        Me.btn_edit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn_edit.Name = "btn_edit"
        Me.btn_edit.Size = New System.Drawing.Size(197, 38)
        Me.btn_edit.Text = "2. แก้ไขรายการนี้"
        '
        'Btn_Delete
        '
        Me.Btn_Delete.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Delete.ForeColor = System.Drawing.Color.Red
        Me.Btn_Delete.Image = My.Resources.Resources.clear_32x32
        Me.Btn_Delete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Delete.Name = "Btn_Delete"
        Me.Btn_Delete.Size = New System.Drawing.Size(197, 38)
        Me.Btn_Delete.Text = "3. ลบออก"
        '
        'frm_program_config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(936, 505)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_program_config"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ตั้งค่าโปรแกรม"
        Me.GroupBoxLine.ResumeLayout(False)
        Me.GroupBoxLine.PerformLayout()
        Me.GroupBox_Set_value.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Numeric_MaximumImage_inspection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Numeric_MaximumImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Numeric_Maximum_MB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric_MaximunVideo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToggleSwitch1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        Me.GroupBox6_budget.ResumeLayout(False)
        Me.GroupBox6_budget.PerformLayout()
        Me.GroupBox5_Loan.ResumeLayout(False)
        Me.GroupBox5_Loan.PerformLayout()
        Me.GroupBox4_Saraly.ResumeLayout(False)
        Me.GroupBox4_Saraly.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3_Claim.ResumeLayout(False)
        Me.GroupBox3_Claim.PerformLayout()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        Me.GroupBox_inspection_home.ResumeLayout(False)
        Me.GroupBox_inspection_home.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBoxLine As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_Opengroup_Delete As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1_Bil As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_Delete1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToggleSwitch1 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents GroupBox_Set_value As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox2_Bil_Money_RCV As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_Delete_Bil_Money_RCV As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox3_Claim As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox3_Bil_Claim As System.Windows.Forms.CheckBox
    Friend WithEvents Btm_Delete_Claim As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox4_Saraly As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox4_Bil_Saraly As System.Windows.Forms.CheckBox
    Friend WithEvents Btm_Delete_Saraly As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox5_Loan As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox5_Loan As System.Windows.Forms.CheckBox
    Friend WithEvents Btm_Delete_Loan As DevExpress.XtraEditors.CheckButton
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox_inspection_home As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_inspection_pictur_delete As System.Windows.Forms.CheckBox
    Friend WithEvents btn_inspection_pictur_delete As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents CheckBox_Open_confirm As CheckBox
    Friend WithEvents Combo_SizeImage As ComboBox
    Friend WithEvents Numeric_MaximumImage As NumericUpDown
    Friend WithEvents Numeric_MaximunVideo As NumericUpDown
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Numeric_Maximum_MB As NumericUpDown
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Numeric_MaximumImage_inspection As NumericUpDown
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Combo_category_menu As ComboBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Search As TextBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Search As DevExpress.XtraEditors.CheckButton
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents btn_ad As ToolStripMenuItem
    Friend WithEvents btn_edit As ToolStripMenuItem
    Friend WithEvents Btn_Delete As ToolStripMenuItem
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewButtonColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewCheckBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btn_config_update As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox6_budget As GroupBox
    Friend WithEvents CheckBox6_budget As CheckBox
    Friend WithEvents Btm_Delete_budget As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_server_name_img As TextBox
End Class
