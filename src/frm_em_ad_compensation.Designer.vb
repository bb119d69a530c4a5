<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_em_ad_compensation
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Txt_Add7 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Txt_Add5 = New System.Windows.Forms.TextBox()
        Me.Txt_Add3 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Txt_Post_ID = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Add6 = New System.Windows.Forms.TextBox()
        Me.txt_Name_Last = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Add4 = New System.Windows.Forms.TextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Add2 = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Phone = New System.Windows.Forms.TextBox()
        Me.Txt_Add1 = New System.Windows.Forms.TextBox()
        Me.lbl_em_id = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_ad_com = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_delete_com = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl_division = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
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
        Me.Lbl_Title.Size = New System.Drawing.Size(864, 20)
        Me.Lbl_Title.TabIndex = 57
        Me.Lbl_Title.Text = "เพิ่มค่าตอบแทนพนักงาน"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox2)
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 20)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(864, 197)
        Me.PanelControl1.TabIndex = 58
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(656, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(194, 182)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "รูปภาพ พนง."
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.icon_nopicture
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(3, 19)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(188, 160)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 158
        Me.PictureBox1.TabStop = false
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Txt_Add7)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Txt_Add5)
        Me.GroupBox1.Controls.Add(Me.Txt_Add3)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Txt_Post_ID)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.LabelControl5)
        Me.GroupBox1.Controls.Add(Me.Txt_Add6)
        Me.GroupBox1.Controls.Add(Me.txt_Name_Last)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.Txt_Add4)
        Me.GroupBox1.Controls.Add(Me.LabelControl6)
        Me.GroupBox1.Controls.Add(Me.Txt_Add2)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.txt_Phone)
        Me.GroupBox1.Controls.Add(Me.Txt_Add1)
        Me.GroupBox1.Controls.Add(Me.lbl_em_id)
        Me.GroupBox1.Controls.Add(Me.lbl_division)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(638, 182)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "ข้อมูลพนักงาน"
        '
        'Label14
        '
        Me.Label14.AutoSize = true
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label14.Location = New System.Drawing.Point(366, 55)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 16)
        Me.Label14.TabIndex = 216
        Me.Label14.Text = "ซอย"
        '
        'Label16
        '
        Me.Label16.AutoSize = true
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Label16.Location = New System.Drawing.Point(365, 85)
        Me.Label16.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 16)
        Me.Label16.TabIndex = 217
        Me.Label16.Text = "ตำบล "
        '
        'Txt_Add7
        '
        Me.Txt_Add7.BackColor = System.Drawing.Color.White
        Me.Txt_Add7.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Txt_Add7.Location = New System.Drawing.Point(429, 111)
        Me.Txt_Add7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add7.Name = "Txt_Add7"
        Me.Txt_Add7.ReadOnly = true
        Me.Txt_Add7.Size = New System.Drawing.Size(182, 27)
        Me.Txt_Add7.TabIndex = 221
        '
        'Label18
        '
        Me.Label18.AutoSize = true
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Label18.Location = New System.Drawing.Point(364, 117)
        Me.Label18.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 16)
        Me.Label18.TabIndex = 218
        Me.Label18.Text = "จังหวัด"
        '
        'Txt_Add5
        '
        Me.Txt_Add5.BackColor = System.Drawing.Color.White
        Me.Txt_Add5.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Txt_Add5.Location = New System.Drawing.Point(429, 79)
        Me.Txt_Add5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add5.Name = "Txt_Add5"
        Me.Txt_Add5.ReadOnly = true
        Me.Txt_Add5.Size = New System.Drawing.Size(182, 27)
        Me.Txt_Add5.TabIndex = 220
        '
        'Txt_Add3
        '
        Me.Txt_Add3.BackColor = System.Drawing.Color.White
        Me.Txt_Add3.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Txt_Add3.Location = New System.Drawing.Point(429, 49)
        Me.Txt_Add3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add3.Name = "Txt_Add3"
        Me.Txt_Add3.ReadOnly = true
        Me.Txt_Add3.Size = New System.Drawing.Size(182, 27)
        Me.Txt_Add3.TabIndex = 219
        '
        'Label13
        '
        Me.Label13.AutoSize = true
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label13.Location = New System.Drawing.Point(205, 53)
        Me.Label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(33, 16)
        Me.Label13.TabIndex = 207
        Me.Label13.Text = "หมู่ที่"
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label15.Location = New System.Drawing.Point(51, 85)
        Me.Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 16)
        Me.Label15.TabIndex = 208
        Me.Label15.Text = "ถนน :"
        '
        'Txt_Post_ID
        '
        Me.Txt_Post_ID.BackColor = System.Drawing.Color.White
        Me.Txt_Post_ID.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Txt_Post_ID.Location = New System.Drawing.Point(100, 141)
        Me.Txt_Post_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Post_ID.Name = "Txt_Post_ID"
        Me.Txt_Post_ID.ReadOnly = true
        Me.Txt_Post_ID.Size = New System.Drawing.Size(239, 27)
        Me.Txt_Post_ID.TabIndex = 213
        '
        'Label17
        '
        Me.Label17.AutoSize = true
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(16, 117)
        Me.Label17.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 16)
        Me.Label17.TabIndex = 209
        Me.Label17.Text = "อำเภอ/เขต :"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl5.Appearance.Options.UseFont = true
        Me.LabelControl5.Location = New System.Drawing.Point(11, 148)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl5.TabIndex = 212
        Me.LabelControl5.Text = "รหัสไปรษณีย์ :"
        '
        'Txt_Add6
        '
        Me.Txt_Add6.BackColor = System.Drawing.Color.White
        Me.Txt_Add6.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Txt_Add6.Location = New System.Drawing.Point(100, 110)
        Me.Txt_Add6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add6.Name = "Txt_Add6"
        Me.Txt_Add6.ReadOnly = true
        Me.Txt_Add6.Size = New System.Drawing.Size(239, 27)
        Me.Txt_Add6.TabIndex = 215
        '
        'txt_Name_Last
        '
        Me.txt_Name_Last.BackColor = System.Drawing.Color.White
        Me.txt_Name_Last.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.txt_Name_Last.Location = New System.Drawing.Point(100, 17)
        Me.txt_Name_Last.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Name_Last.Name = "txt_Name_Last"
        Me.txt_Name_Last.ReadOnly = true
        Me.txt_Name_Last.Size = New System.Drawing.Size(511, 27)
        Me.txt_Name_Last.TabIndex = 203
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl2.Appearance.Options.UseFont = true
        Me.LabelControl2.Location = New System.Drawing.Point(16, 24)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl2.TabIndex = 202
        Me.LabelControl2.Text = "ชื่อ-นามสกุล :"
        '
        'Txt_Add4
        '
        Me.Txt_Add4.BackColor = System.Drawing.Color.White
        Me.Txt_Add4.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Txt_Add4.Location = New System.Drawing.Point(100, 79)
        Me.Txt_Add4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add4.Name = "Txt_Add4"
        Me.Txt_Add4.ReadOnly = true
        Me.Txt_Add4.Size = New System.Drawing.Size(239, 27)
        Me.Txt_Add4.TabIndex = 214
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl6.Appearance.Options.UseFont = true
        Me.LabelControl6.Location = New System.Drawing.Point(32, 55)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl6.TabIndex = 204
        Me.LabelControl6.Text = "บ้านเลขที่ :"
        '
        'Txt_Add2
        '
        Me.Txt_Add2.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Txt_Add2.Location = New System.Drawing.Point(246, 48)
        Me.Txt_Add2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add2.Name = "Txt_Add2"
        Me.Txt_Add2.Size = New System.Drawing.Size(93, 27)
        Me.Txt_Add2.TabIndex = 211
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelControl7.Appearance.Options.UseFont = true
        Me.LabelControl7.Location = New System.Drawing.Point(361, 148)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl7.TabIndex = 205
        Me.LabelControl7.Text = "เบอร์โทร :"
        '
        'txt_Phone
        '
        Me.txt_Phone.BackColor = System.Drawing.Color.White
        Me.txt_Phone.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.txt_Phone.Location = New System.Drawing.Point(429, 141)
        Me.txt_Phone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Phone.Name = "txt_Phone"
        Me.txt_Phone.ReadOnly = true
        Me.txt_Phone.Size = New System.Drawing.Size(182, 27)
        Me.txt_Phone.TabIndex = 206
        '
        'Txt_Add1
        '
        Me.Txt_Add1.BackColor = System.Drawing.Color.White
        Me.Txt_Add1.Font = New System.Drawing.Font("Tahoma", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222,Byte))
        Me.Txt_Add1.Location = New System.Drawing.Point(100, 48)
        Me.Txt_Add1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add1.Name = "Txt_Add1"
        Me.Txt_Add1.ReadOnly = true
        Me.Txt_Add1.Size = New System.Drawing.Size(95, 27)
        Me.Txt_Add1.TabIndex = 210
        '
        'lbl_em_id
        '
        Me.lbl_em_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbl_em_id.Appearance.Options.UseFont = true
        Me.lbl_em_id.Location = New System.Drawing.Point(6, 39)
        Me.lbl_em_id.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbl_em_id.Name = "lbl_em_id"
        Me.lbl_em_id.Size = New System.Drawing.Size(55, 16)
        Me.lbl_em_id.TabIndex = 222
        Me.lbl_em_id.Text = "lbl_em_id"
        Me.lbl_em_id.Visible = false
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.DataGridView1)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 217)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(864, 367)
        Me.PanelControl2.TabIndex = 59
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = false
        Me.DataGridView1.AllowUserToDeleteRows = false
        Me.DataGridView1.AllowUserToOrderColumns = true
        Me.DataGridView1.AllowUserToResizeRows = false
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightYellow
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeight = 30
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.DataGridViewTextBoxColumn1, Me.Column5, Me.DataGridViewTextBoxColumn2, Me.Column3})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 9.75!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSkyBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = false
        Me.DataGridView1.Location = New System.Drawing.Point(2, 2)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = true
        Me.DataGridView1.RowHeadersVisible = false
        Me.DataGridView1.RowHeadersWidth = 30
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(860, 363)
        Me.DataGridView1.TabIndex = 3
        '
        'Column1
        '
        Me.Column1.FillWeight = 40!
        Me.Column1.HeaderText = "..."
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = true
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column1.Text = "..."
        Me.Column1.UseColumnTextForButtonValue = true
        '
        'Column2
        '
        Me.Column2.FillWeight = 50!
        Me.Column2.HeaderText = "RecordID"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = true
        '
        'DataGridViewTextBoxColumn1
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn1.FillWeight = 50!
        Me.DataGridViewTextBoxColumn1.HeaderText = "ลำดับ"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = true
        '
        'Column5
        '
        Me.Column5.FillWeight = 200!
        Me.Column5.HeaderText = "รายการค่าตอบแทน"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = true
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "หมาบเหตุ"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = true
        '
        'Column3
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column3.HeaderText = "จำนวนเงิน"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = true
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_ad_com, Me.Btn_delete_com})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(199, 80)
        '
        'Btn_ad_com
        '
        Me.Btn_ad_com.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Btn_ad_com.ForeColor = System.Drawing.Color.Blue
        Me.Btn_ad_com.Image = My.Resources.Resources.currency_32x32
        Me.Btn_ad_com.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_ad_com.Name = "Btn_ad_com"
        Me.Btn_ad_com.Size = New System.Drawing.Size(198, 38)
        Me.Btn_ad_com.Text = "1. + ค่าตอบแทน"
        '
        'Btn_delete_com
        '
        Me.Btn_delete_com.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Btn_delete_com.ForeColor = System.Drawing.Color.Red
        Me.Btn_delete_com.Image = My.Resources.Resources.clear_32x32
        Me.Btn_delete_com.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_delete_com.Name = "Btn_delete_com"
        Me.Btn_delete_com.Size = New System.Drawing.Size(198, 38)
        Me.Btn_delete_com.Text = "2. ลบรายการออก"
        '
        'lbl_division
        '
        Me.lbl_division.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lbl_division.Appearance.Options.UseFont = true
        Me.lbl_division.Location = New System.Drawing.Point(0, 65)
        Me.lbl_division.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbl_division.Name = "lbl_division"
        Me.lbl_division.Size = New System.Drawing.Size(62, 16)
        Me.lbl_division.TabIndex = 223
        Me.lbl_division.Text = "lbl_division"
        Me.lbl_division.Visible = false
        '
        'frm_em_ad_compensation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 16!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(864, 584)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_em_ad_compensation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "เพิ่มค่าตอบแทนพนักงาน"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(false)
        Me.GroupBox2.ResumeLayout(false)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(false)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Private WithEvents Label13 As Label
    Private WithEvents Label15 As Label
    Friend WithEvents Txt_Post_ID As TextBox
    Private WithEvents Label17 As Label
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Add6 As TextBox
    Friend WithEvents txt_Name_Last As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Add4 As TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Add2 As TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Phone As TextBox
    Friend WithEvents Txt_Add1 As TextBox
    Private WithEvents Label14 As Label
    Private WithEvents Label16 As Label
    Friend WithEvents Txt_Add7 As TextBox
    Private WithEvents Label18 As Label
    Friend WithEvents Txt_Add5 As TextBox
    Friend WithEvents Txt_Add3 As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents lbl_em_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_delete_com As ToolStripMenuItem
    Friend WithEvents Btn_ad_com As ToolStripMenuItem
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents lbl_division As DevExpress.XtraEditors.LabelControl
End Class
