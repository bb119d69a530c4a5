<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Dealer_ad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Dealer_ad))
        Me.Txt_Add7 = New System.Windows.Forms.TextBox()
        Me.Txt_Add5 = New System.Windows.Forms.TextBox()
        Me.Txt_Post_ID = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Add6 = New System.Windows.Forms.TextBox()
        Me.Txt_Add4 = New System.Windows.Forms.TextBox()
        Me.Txt_Add3 = New System.Windows.Forms.TextBox()
        Me.Txt_Add2 = New System.Windows.Forms.TextBox()
        Me.Txt_Add1 = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_SmartCard_ID = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btn_Sen_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.btn_Del_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.btn_Selec_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Open_Smart_Card = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.Btn_Select_Open = New DevExpress.XtraEditors.CheckButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Txt_Credit_Day = New System.Windows.Forms.TextBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Taxid = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Email = New System.Windows.Forms.TextBox()
        Me.txt_Phone = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Name_Last = New System.Windows.Forms.TextBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Bank_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Book_Number = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Book_Name = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btn_edit_category = New DevExpress.XtraEditors.CheckButton()
        Me.Combo_Group_DL = New System.Windows.Forms.ComboBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Credit_Money = New System.Windows.Forms.TextBox()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.txt_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Txt_Add7
        '
        Me.Txt_Add7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Add7.Location = New System.Drawing.Point(430, 177)
        Me.Txt_Add7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add7.Name = "Txt_Add7"
        Me.Txt_Add7.Size = New System.Drawing.Size(202, 26)
        Me.Txt_Add7.TabIndex = 10
        '
        'Txt_Add5
        '
        Me.Txt_Add5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Add5.Location = New System.Drawing.Point(430, 146)
        Me.Txt_Add5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add5.Name = "Txt_Add5"
        Me.Txt_Add5.Size = New System.Drawing.Size(202, 26)
        Me.Txt_Add5.TabIndex = 8
        '
        'Txt_Post_ID
        '
        Me.Txt_Post_ID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Post_ID.Location = New System.Drawing.Point(121, 208)
        Me.Txt_Post_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Post_ID.Name = "Txt_Post_ID"
        Me.Txt_Post_ID.Size = New System.Drawing.Size(511, 26)
        Me.Txt_Post_ID.TabIndex = 11
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(34, 213)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(81, 16)
        Me.LabelControl5.TabIndex = 198
        Me.LabelControl5.Text = "รหัสไปรษณีย์ :"
        '
        'Txt_Add6
        '
        Me.Txt_Add6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Add6.Location = New System.Drawing.Point(121, 177)
        Me.Txt_Add6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add6.Name = "Txt_Add6"
        Me.Txt_Add6.Size = New System.Drawing.Size(250, 26)
        Me.Txt_Add6.TabIndex = 9
        '
        'Txt_Add4
        '
        Me.Txt_Add4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Add4.Location = New System.Drawing.Point(121, 146)
        Me.Txt_Add4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add4.Name = "Txt_Add4"
        Me.Txt_Add4.Size = New System.Drawing.Size(250, 26)
        Me.Txt_Add4.TabIndex = 7
        '
        'Txt_Add3
        '
        Me.Txt_Add3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Add3.Location = New System.Drawing.Point(430, 115)
        Me.Txt_Add3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add3.Name = "Txt_Add3"
        Me.Txt_Add3.Size = New System.Drawing.Size(202, 26)
        Me.Txt_Add3.TabIndex = 6
        '
        'Txt_Add2
        '
        Me.Txt_Add2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Add2.Location = New System.Drawing.Point(267, 115)
        Me.Txt_Add2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add2.Name = "Txt_Add2"
        Me.Txt_Add2.Size = New System.Drawing.Size(104, 26)
        Me.Txt_Add2.TabIndex = 5
        '
        'Txt_Add1
        '
        Me.Txt_Add1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Add1.Location = New System.Drawing.Point(121, 115)
        Me.Txt_Add1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Add1.Name = "Txt_Add1"
        Me.Txt_Add1.Size = New System.Drawing.Size(95, 26)
        Me.Txt_Add1.TabIndex = 4
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(14, 58)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(101, 16)
        Me.LabelControl4.TabIndex = 194
        Me.LabelControl4.Text = "เลขบัตรประชาชน :"
        '
        'Txt_SmartCard_ID
        '
        Me.Txt_SmartCard_ID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_SmartCard_ID.Location = New System.Drawing.Point(121, 53)
        Me.Txt_SmartCard_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_SmartCard_ID.Name = "Txt_SmartCard_ID"
        Me.Txt_SmartCard_ID.Size = New System.Drawing.Size(511, 26)
        Me.Txt_SmartCard_ID.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(380, 182)
        Me.Label18.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 16)
        Me.Label18.TabIndex = 193
        Me.Label18.Text = "จังหวัด"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(41, 182)
        Me.Label17.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 16)
        Me.Label17.TabIndex = 192
        Me.Label17.Text = "อำเภอ/เขต :"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(381, 156)
        Me.Label16.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 16)
        Me.Label16.TabIndex = 191
        Me.Label16.Text = "ตำบล "
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label15.Location = New System.Drawing.Point(76, 151)
        Me.Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 16)
        Me.Label15.TabIndex = 190
        Me.Label15.Text = "ถนน :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label13.Location = New System.Drawing.Point(224, 123)
        Me.Label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(33, 16)
        Me.Label13.TabIndex = 188
        Me.Label13.Text = "หมู่ที่"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.Label14.Location = New System.Drawing.Point(389, 120)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 16)
        Me.Label14.TabIndex = 189
        Me.Label14.Text = "ซอย"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(183, 2)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(267, 254)
        Me.GroupBox1.TabIndex = 176
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " รูปภาพ QR Code รับโอน"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.icon_nopicture
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(3, 18)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(261, 234)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 157
        Me.PictureBox1.TabStop = False
        '
        'btn_Sen_Pic
        '
        Me.btn_Sen_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_Sen_Pic.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btn_Sen_Pic.Appearance.Options.UseFont = True
        Me.btn_Sen_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Sen_Pic.ImageOptions.Image = CType(resources.GetObject("btn_Sen_Pic.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Sen_Pic.Location = New System.Drawing.Point(45, 111)
        Me.btn_Sen_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Sen_Pic.Name = "btn_Sen_Pic"
        Me.btn_Sen_Pic.Size = New System.Drawing.Size(75, 26)
        Me.btn_Sen_Pic.TabIndex = 42
        Me.btn_Sen_Pic.Text = "ส่งออก"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"100", "200", "300"})
        Me.ComboBox2.Location = New System.Drawing.Point(101, 216)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(46, 21)
        Me.ComboBox2.TabIndex = 48
        Me.ComboBox2.Text = "300"
        '
        'btn_Del_Pic
        '
        Me.btn_Del_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_Del_Pic.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Del_Pic.Appearance.Options.UseFont = True
        Me.btn_Del_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Del_Pic.ImageOptions.Image = CType(resources.GetObject("btn_Del_Pic.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Del_Pic.Location = New System.Drawing.Point(45, 73)
        Me.btn_Del_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Del_Pic.Name = "btn_Del_Pic"
        Me.btn_Del_Pic.Size = New System.Drawing.Size(75, 26)
        Me.btn_Del_Pic.TabIndex = 41
        Me.btn_Del_Pic.Text = "ลบออก"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"100", "200", "300"})
        Me.ComboBox1.Location = New System.Drawing.Point(33, 216)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(46, 21)
        Me.ComboBox1.TabIndex = 47
        Me.ComboBox1.Text = "300"
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"JPEG", "PNG"})
        Me.ComboBox3.Location = New System.Drawing.Point(33, 187)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(56, 21)
        Me.ComboBox3.TabIndex = 46
        Me.ComboBox3.Text = "JPEG"
        Me.ComboBox3.Visible = False
        '
        'btn_Selec_Pic
        '
        Me.btn_Selec_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.btn_Selec_Pic.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Selec_Pic.Appearance.Options.UseFont = True
        Me.btn_Selec_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Selec_Pic.ImageOptions.Image = CType(resources.GetObject("btn_Selec_Pic.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Selec_Pic.Location = New System.Drawing.Point(45, 35)
        Me.btn_Selec_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Selec_Pic.Name = "btn_Selec_Pic"
        Me.btn_Selec_Pic.Size = New System.Drawing.Size(75, 26)
        Me.btn_Selec_Pic.TabIndex = 40
        Me.btn_Selec_Pic.Text = "เลือกรูป"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Open_Smart_Card})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(294, 56)
        '
        'Btn_Open_Smart_Card
        '
        Me.Btn_Open_Smart_Card.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open_Smart_Card.ForeColor = System.Drawing.Color.Navy
        Me.Btn_Open_Smart_Card.Image = CType(resources.GetObject("Btn_Open_Smart_Card.Image"), System.Drawing.Image)
        Me.Btn_Open_Smart_Card.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_Smart_Card.Name = "Btn_Open_Smart_Card"
        Me.Btn_Open_Smart_Card.Size = New System.Drawing.Size(293, 52)
        Me.Btn_Open_Smart_Card.Text = "1. บัตรประจำตัวประชาชน"
        '
        'btn_Save
        '
        Me.btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Save.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Save.Appearance.Options.UseFont = True
        Me.btn_Save.Appearance.Options.UseForeColor = True
        Me.btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Save.ImageOptions.Image = CType(resources.GetObject("btn_Save.ImageOptions.Image"), System.Drawing.Image)
        Me.btn_Save.Location = New System.Drawing.Point(269, 17)
        Me.btn_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(196, 40)
        Me.btn_Save.TabIndex = 181
        Me.btn_Save.Text = "บันทึกข้อมูล"
        '
        'Btn_Select_Open
        '
        Me.Btn_Select_Open.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Select_Open.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Select_Open.Appearance.Options.UseFont = True
        Me.Btn_Select_Open.Appearance.Options.UseForeColor = True
        Me.Btn_Select_Open.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Select_Open.ImageOptions.Image = CType(resources.GetObject("Btn_Select_Open.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Select_Open.Location = New System.Drawing.Point(534, 17)
        Me.Btn_Select_Open.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Select_Open.Name = "Btn_Select_Open"
        Me.Btn_Select_Open.Size = New System.Drawing.Size(98, 32)
        Me.Btn_Select_Open.TabIndex = 177
        Me.Btn_Select_Open.Text = "Smartcard"
        '
        'Txt_Credit_Day
        '
        Me.Txt_Credit_Day.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Credit_Day.Location = New System.Drawing.Point(121, 301)
        Me.Txt_Credit_Day.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Credit_Day.Name = "Txt_Credit_Day"
        Me.Txt_Credit_Day.Size = New System.Drawing.Size(250, 26)
        Me.Txt_Credit_Day.TabIndex = 15
        Me.Txt_Credit_Day.Text = "30"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.Location = New System.Drawing.Point(43, 306)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(72, 16)
        Me.LabelControl10.TabIndex = 205
        Me.LabelControl10.Text = "เครดิตได้วัน :"
        '
        'Txt_Taxid
        '
        Me.Txt_Taxid.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Taxid.Location = New System.Drawing.Point(121, 270)
        Me.Txt_Taxid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Taxid.Name = "Txt_Taxid"
        Me.Txt_Taxid.Size = New System.Drawing.Size(511, 26)
        Me.Txt_Taxid.TabIndex = 14
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(71, 274)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(44, 16)
        Me.LabelControl3.TabIndex = 203
        Me.LabelControl3.Text = "Tax id :"
        '
        'txt_Email
        '
        Me.txt_Email.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Email.Location = New System.Drawing.Point(430, 239)
        Me.txt_Email.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Email.Name = "txt_Email"
        Me.txt_Email.Size = New System.Drawing.Size(202, 26)
        Me.txt_Email.TabIndex = 13
        '
        'txt_Phone
        '
        Me.txt_Phone.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Phone.Location = New System.Drawing.Point(121, 239)
        Me.txt_Phone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Phone.Name = "txt_Phone"
        Me.txt_Phone.Size = New System.Drawing.Size(250, 26)
        Me.txt_Phone.TabIndex = 12
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(382, 245)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl8.TabIndex = 165
        Me.LabelControl8.Text = "Email :"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(59, 244)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl7.TabIndex = 164
        Me.LabelControl7.Text = "เบอร์โทร :"
        '
        'txt_ID
        '
        Me.txt_ID.Location = New System.Drawing.Point(121, 24)
        Me.txt_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_ID.Name = "txt_ID"
        Me.txt_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_ID.Size = New System.Drawing.Size(396, 24)
        Me.txt_ID.TabIndex = 1
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(51, 118)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(64, 16)
        Me.LabelControl6.TabIndex = 163
        Me.LabelControl6.Text = "บ้านเลขที่  :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(39, 88)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl2.TabIndex = 161
        Me.LabelControl2.Text = "ชื่อ-นามสกุล :"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(25, 28)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl1.TabIndex = 160
        Me.LabelControl1.Text = "หมายเลข-รหัส  :"
        '
        'txt_Name_Last
        '
        Me.txt_Name_Last.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_Name_Last.Location = New System.Drawing.Point(121, 84)
        Me.txt_Name_Last.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Name_Last.Name = "txt_Name_Last"
        Me.txt_Name_Last.Size = New System.Drawing.Size(511, 26)
        Me.txt_Name_Last.TabIndex = 3
        '
        'Lbl_Title
        '
        Me.Lbl_Title.BackColor = System.Drawing.Color.LightCoral
        Me.Lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Title.Font = New System.Drawing.Font("JasmineUPC", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Title.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(1101, 20)
        Me.Lbl_Title.TabIndex = 182
        Me.Lbl_Title.Text = "จัดการข้อมูลเจ้าหนี้"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.btn_Save)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 411)
        Me.PanelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1101, 71)
        Me.PanelControl2.TabIndex = 195
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.PanelControl1)
        Me.PanelControl3.Controls.Add(Me.GroupBox2)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 20)
        Me.PanelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1101, 391)
        Me.PanelControl3.TabIndex = 196
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupBox1)
        Me.PanelControl1.Controls.Add(Me.PanelControl4)
        Me.PanelControl1.Controls.Add(Me.GroupBox3)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(647, 2)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(452, 387)
        Me.PanelControl1.TabIndex = 196
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.LabelControl15)
        Me.PanelControl4.Controls.Add(Me.LabelControl14)
        Me.PanelControl4.Controls.Add(Me.btn_Selec_Pic)
        Me.PanelControl4.Controls.Add(Me.ComboBox3)
        Me.PanelControl4.Controls.Add(Me.ComboBox2)
        Me.PanelControl4.Controls.Add(Me.btn_Sen_Pic)
        Me.PanelControl4.Controls.Add(Me.ComboBox1)
        Me.PanelControl4.Controls.Add(Me.btn_Del_Pic)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl4.Location = New System.Drawing.Point(2, 2)
        Me.PanelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(181, 254)
        Me.PanelControl4.TabIndex = 197
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(88, 217)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(7, 16)
        Me.LabelControl15.TabIndex = 209
        Me.LabelControl15.Text = "x"
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(24, 163)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl14.TabIndex = 208
        Me.LabelControl14.Text = "ความละเอีดภาพ"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LabelControl13)
        Me.GroupBox3.Controls.Add(Me.Txt_Bank_Name)
        Me.GroupBox3.Controls.Add(Me.LabelControl12)
        Me.GroupBox3.Controls.Add(Me.Txt_Book_Number)
        Me.GroupBox3.Controls.Add(Me.LabelControl11)
        Me.GroupBox3.Controls.Add(Me.Txt_Book_Name)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(2, 256)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(448, 129)
        Me.GroupBox3.TabIndex = 196
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ข้อมูลทางบัญชี"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(29, 93)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl13.TabIndex = 172
        Me.LabelControl13.Text = "ธนาคาร :"
        '
        'Txt_Bank_Name
        '
        Me.Txt_Bank_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Bank_Name.Location = New System.Drawing.Point(85, 87)
        Me.Txt_Bank_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Bank_Name.Name = "Txt_Bank_Name"
        Me.Txt_Bank_Name.Size = New System.Drawing.Size(355, 26)
        Me.Txt_Bank_Name.TabIndex = 173
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(23, 62)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl12.TabIndex = 170
        Me.LabelControl12.Text = "เลขบัญชี :"
        '
        'Txt_Book_Number
        '
        Me.Txt_Book_Number.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Book_Number.Location = New System.Drawing.Point(85, 56)
        Me.Txt_Book_Number.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Book_Number.Name = "Txt_Book_Number"
        Me.Txt_Book_Number.Size = New System.Drawing.Size(355, 26)
        Me.Txt_Book_Number.TabIndex = 171
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(27, 31)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(52, 16)
        Me.LabelControl11.TabIndex = 168
        Me.LabelControl11.Text = "ชื่อบัญชี :"
        '
        'Txt_Book_Name
        '
        Me.Txt_Book_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Book_Name.Location = New System.Drawing.Point(85, 25)
        Me.Txt_Book_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Book_Name.Name = "Txt_Book_Name"
        Me.Txt_Book_Name.Size = New System.Drawing.Size(355, 26)
        Me.Txt_Book_Name.TabIndex = 169
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btn_edit_category)
        Me.GroupBox2.Controls.Add(Me.Combo_Group_DL)
        Me.GroupBox2.Controls.Add(Me.LabelControl9)
        Me.GroupBox2.Controls.Add(Me.Txt_Credit_Money)
        Me.GroupBox2.Controls.Add(Me.LabelControl16)
        Me.GroupBox2.Controls.Add(Me.Txt_Credit_Day)
        Me.GroupBox2.Controls.Add(Me.LabelControl1)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.LabelControl10)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Txt_Taxid)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.LabelControl3)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Txt_Post_ID)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Txt_Add7)
        Me.GroupBox2.Controls.Add(Me.Btn_Select_Open)
        Me.GroupBox2.Controls.Add(Me.LabelControl5)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Txt_Add6)
        Me.GroupBox2.Controls.Add(Me.txt_Name_Last)
        Me.GroupBox2.Controls.Add(Me.Txt_Add5)
        Me.GroupBox2.Controls.Add(Me.LabelControl2)
        Me.GroupBox2.Controls.Add(Me.Txt_Add4)
        Me.GroupBox2.Controls.Add(Me.LabelControl6)
        Me.GroupBox2.Controls.Add(Me.Txt_Add3)
        Me.GroupBox2.Controls.Add(Me.txt_ID)
        Me.GroupBox2.Controls.Add(Me.txt_Email)
        Me.GroupBox2.Controls.Add(Me.Txt_SmartCard_ID)
        Me.GroupBox2.Controls.Add(Me.Txt_Add2)
        Me.GroupBox2.Controls.Add(Me.LabelControl7)
        Me.GroupBox2.Controls.Add(Me.txt_Phone)
        Me.GroupBox2.Controls.Add(Me.LabelControl4)
        Me.GroupBox2.Controls.Add(Me.Txt_Add1)
        Me.GroupBox2.Controls.Add(Me.LabelControl8)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(645, 387)
        Me.GroupBox2.TabIndex = 195
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ข้อมูลทั่วไป"
        '
        'btn_edit_category
        '
        Me.btn_edit_category.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_edit_category.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btn_edit_category.Appearance.Options.UseFont = True
        Me.btn_edit_category.Appearance.Options.UseForeColor = True
        Me.btn_edit_category.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_edit_category.ImageOptions.Image = My.Resources.Resources.replace_16x161
        Me.btn_edit_category.Location = New System.Drawing.Point(600, 336)
        Me.btn_edit_category.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_edit_category.Name = "btn_edit_category"
        Me.btn_edit_category.Size = New System.Drawing.Size(32, 22)
        Me.btn_edit_category.TabIndex = 279
        '
        'Combo_Group_DL
        '
        Me.Combo_Group_DL.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Combo_Group_DL.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_Group_DL.BackColor = System.Drawing.Color.White
        Me.Combo_Group_DL.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo_Group_DL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Combo_Group_DL.FormattingEnabled = True
        Me.Combo_Group_DL.Location = New System.Drawing.Point(121, 335)
        Me.Combo_Group_DL.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Combo_Group_DL.Name = "Combo_Group_DL"
        Me.Combo_Group_DL.Size = New System.Drawing.Size(473, 25)
        Me.Combo_Group_DL.TabIndex = 319
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(25, 339)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl9.TabIndex = 210
        Me.LabelControl9.Text = "หมวดหมู่เจ้าหนี้  :"
        '
        'Txt_Credit_Money
        '
        Me.Txt_Credit_Money.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Credit_Money.Location = New System.Drawing.Point(450, 301)
        Me.Txt_Credit_Money.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Credit_Money.Name = "Txt_Credit_Money"
        Me.Txt_Credit_Money.Size = New System.Drawing.Size(182, 26)
        Me.Txt_Credit_Money.TabIndex = 16
        Me.Txt_Credit_Money.Text = "0.00"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.Location = New System.Drawing.Point(381, 307)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl16.TabIndex = 208
        Me.LabelControl16.Text = "เงินเครดิต :"
        '
        'frm_Dealer_ad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1101, 482)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.Lbl_Title)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Dealer_ad.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frm_Dealer_ad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "จัดการข้อมูลเจ้าหนี้"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.txt_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Txt_Add7 As TextBox
    Friend WithEvents Txt_Add5 As TextBox
    Friend WithEvents Txt_Post_ID As TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Add6 As TextBox
    Friend WithEvents Txt_Add4 As TextBox
    Friend WithEvents Txt_Add3 As TextBox
    Friend WithEvents Txt_Add2 As TextBox
    Friend WithEvents Txt_Add1 As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_SmartCard_ID As TextBox
    Private WithEvents Label18 As Label
    Private WithEvents Label17 As Label
    Private WithEvents Label16 As Label
    Private WithEvents Label15 As Label
    Private WithEvents Label13 As Label
    Private WithEvents Label14 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btn_Sen_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents btn_Del_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents btn_Selec_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Open_Smart_Card As ToolStripMenuItem
    Friend WithEvents btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Btn_Select_Open As DevExpress.XtraEditors.CheckButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents txt_Email As TextBox
    Friend WithEvents txt_Phone As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Name_Last As TextBox
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents Lbl_Title As Label
    Friend WithEvents Txt_Taxid As TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Credit_Day As TextBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Bank_Name As TextBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Book_Number As TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Book_Name As TextBox
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Credit_Money As TextBox
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Combo_Group_DL As ComboBox
    Friend WithEvents btn_edit_category As DevExpress.XtraEditors.CheckButton
End Class
