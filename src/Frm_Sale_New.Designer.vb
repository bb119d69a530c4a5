<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Sale_New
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Sale_New))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Txt_R_id = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnSearch = New DevExpress.XtraEditors.DropDownButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2_Cus = New System.Windows.Forms.PictureBox()
        Me.txt_Bil_ID_2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Cus_Add = New System.Windows.Forms.TextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Cus_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_Bil_ID = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Txt_Prd_id = New System.Windows.Forms.TextBox()
        Me.Txt_Unlong = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Prd_Remark = New System.Windows.Forms.ComboBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.btn_Sen_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Del_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Selec_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_IMEI_Serieal = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Name_Model = New System.Windows.Forms.ComboBox()
        Me.Txt_EM_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Bran = New System.Windows.Forms.ComboBox()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Prd_Stock = New System.Windows.Forms.ComboBox()
        Me.Txt_Prd_Type = New System.Windows.Forms.ComboBox()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Txt_Cost_Not_permiss = New System.Windows.Forms.TextBox()
        Me.Txt_Price_Cost = New System.Windows.Forms.TextBox()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Status = New System.Windows.Forms.ComboBox()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Price_Sale = New System.Windows.Forms.TextBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.Btn_Save = New DevExpress.XtraEditors.CheckButton()
        Me.SplashScreenManager1 = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(frm_Wait_corser), True, True)
        Me.ContextMenuStrip1_Scan_Card = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Scan_Card = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ContextMenuStrip1_Ad_Picture = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Open_CamCapture = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Open_FileLocation = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.Txt_R_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2_Cus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Bil_ID_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Cus_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Txt_Prd_IMEI_Serieal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.ContextMenuStrip1_Scan_Card.SuspendLayout()
        Me.ContextMenuStrip1_Ad_Picture.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.Txt_R_id)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.BtnSearch)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.DateTimePicker1)
        Me.GroupControl1.Controls.Add(Me.GroupBox2)
        Me.GroupControl1.Controls.Add(Me.txt_Bil_ID_2)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.Txt_Cus_Add)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txt_Cus_Name)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.txt_Cus_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.txt_Bil_ID)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1198, 162)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "1. ข้อมูลบิล - ลูกค้า"
        '
        'Txt_R_id
        '
        Me.Txt_R_id.EditValue = ""
        Me.Txt_R_id.Location = New System.Drawing.Point(553, 131)
        Me.Txt_R_id.Name = "Txt_R_id"
        Me.Txt_R_id.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_R_id.Properties.Appearance.Options.UseFont = True
        Me.Txt_R_id.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_R_id.Size = New System.Drawing.Size(240, 24)
        Me.Txt_R_id.TabIndex = 170
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.Location = New System.Drawing.Point(455, 136)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl14.TabIndex = 169
        Me.LabelControl14.Text = "อ้างอิงบิลรับซื้อ :"
        '
        'BtnSearch
        '
        Me.BtnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSearch.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnSearch.Appearance.Options.UseFont = True
        Me.BtnSearch.Appearance.Options.UseForeColor = True
        Me.BtnSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSearch.ImageOptions.Image = CType(resources.GetObject("BtnSearch.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnSearch.Location = New System.Drawing.Point(397, 95)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(76, 27)
        Me.BtnSearch.TabIndex = 168
        Me.BtnSearch.Text = "ค้นหา"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(482, 41)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(63, 16)
        Me.LabelControl5.TabIndex = 161
        Me.LabelControl5.Text = "วันที่รับซื้อ :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(551, 38)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(241, 25)
        Me.DateTimePicker1.TabIndex = 160
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox2_Cus)
        Me.GroupBox2.Location = New System.Drawing.Point(932, 34)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(126, 124)
        Me.GroupBox2.TabIndex = 159
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " รูปภาพลูกค้า"
        '
        'PictureBox2_Cus
        '
        Me.PictureBox2_Cus.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox2_Cus.BackgroundImage = My.Resources.Resources.icon_nopicture
        Me.PictureBox2_Cus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2_Cus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2_Cus.Location = New System.Drawing.Point(3, 16)
        Me.PictureBox2_Cus.Name = "PictureBox2_Cus"
        Me.PictureBox2_Cus.Size = New System.Drawing.Size(120, 106)
        Me.PictureBox2_Cus.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2_Cus.TabIndex = 157
        Me.PictureBox2_Cus.TabStop = False
        '
        'txt_Bil_ID_2
        '
        Me.txt_Bil_ID_2.Location = New System.Drawing.Point(151, 68)
        Me.txt_Bil_ID_2.Name = "txt_Bil_ID_2"
        Me.txt_Bil_ID_2.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txt_Bil_ID_2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Bil_ID_2.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.txt_Bil_ID_2.Properties.Appearance.Options.UseBackColor = True
        Me.txt_Bil_ID_2.Properties.Appearance.Options.UseFont = True
        Me.txt_Bil_ID_2.Properties.Appearance.Options.UseForeColor = True
        Me.txt_Bil_ID_2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Bil_ID_2.Size = New System.Drawing.Size(240, 26)
        Me.txt_Bil_ID_2.TabIndex = 158
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(10, 73)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(132, 16)
        Me.LabelControl6.TabIndex = 157
        Me.LabelControl6.Text = "เลขบิลซื้อ (กำหนดเอง) :"
        '
        'Txt_Cus_Add
        '
        Me.Txt_Cus_Add.BackColor = System.Drawing.Color.White
        Me.Txt_Cus_Add.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_Add.Location = New System.Drawing.Point(551, 72)
        Me.Txt_Cus_Add.Multiline = True
        Me.Txt_Cus_Add.Name = "Txt_Cus_Add"
        Me.Txt_Cus_Add.ReadOnly = True
        Me.Txt_Cus_Add.Size = New System.Drawing.Size(375, 51)
        Me.Txt_Cus_Add.TabIndex = 110
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(511, 73)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(34, 16)
        Me.LabelControl1.TabIndex = 109
        Me.LabelControl1.Text = "ที่อยู่ :"
        '
        'txt_Cus_Name
        '
        Me.txt_Cus_Name.BackColor = System.Drawing.Color.White
        Me.txt_Cus_Name.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_Name.Location = New System.Drawing.Point(151, 128)
        Me.txt_Cus_Name.Name = "txt_Cus_Name"
        Me.txt_Cus_Name.ReadOnly = True
        Me.txt_Cus_Name.Size = New System.Drawing.Size(241, 27)
        Me.txt_Cus_Name.TabIndex = 108
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(87, 131)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl4.TabIndex = 107
        Me.LabelControl4.Text = "ชื่อลูกค้า :"
        '
        'txt_Cus_ID
        '
        Me.txt_Cus_ID.Location = New System.Drawing.Point(151, 99)
        Me.txt_Cus_ID.Name = "txt_Cus_ID"
        Me.txt_Cus_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Cus_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_Cus_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Cus_ID.Size = New System.Drawing.Size(240, 24)
        Me.txt_Cus_ID.TabIndex = 103
        Me.txt_Cus_ID.ToolTip = "เลือกข้อมูลลูกค้า"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(81, 102)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl3.TabIndex = 105
        Me.LabelControl3.Text = "รหัสลูกค้า :"
        '
        'txt_Bil_ID
        '
        Me.txt_Bil_ID.Enabled = False
        Me.txt_Bil_ID.Location = New System.Drawing.Point(151, 37)
        Me.txt_Bil_ID.Name = "txt_Bil_ID"
        Me.txt_Bil_ID.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txt_Bil_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Bil_ID.Properties.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.txt_Bil_ID.Properties.Appearance.Options.UseBackColor = True
        Me.txt_Bil_ID.Properties.Appearance.Options.UseFont = True
        Me.txt_Bil_ID.Properties.Appearance.Options.UseForeColor = True
        Me.txt_Bil_ID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt_Bil_ID.Size = New System.Drawing.Size(240, 26)
        Me.txt_Bil_ID.TabIndex = 39
        Me.txt_Bil_ID.ToolTip = "สร้างเลขบิล"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(77, 42)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(65, 18)
        Me.LabelControl2.TabIndex = 38
        Me.LabelControl2.Text = "เลขที่บิล :"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.Txt_Prd_id)
        Me.GroupControl2.Controls.Add(Me.Txt_Unlong)
        Me.GroupControl2.Controls.Add(Me.LabelControl11)
        Me.GroupControl2.Controls.Add(Me.CheckButton1)
        Me.GroupControl2.Controls.Add(Me.Txt_Prd_Remark)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.GroupBox1)
        Me.GroupControl2.Controls.Add(Me.LabelControl23)
        Me.GroupControl2.Controls.Add(Me.Txt_Prd_IMEI_Serieal)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.LabelControl24)
        Me.GroupControl2.Controls.Add(Me.Txt_Prd_Name_Model)
        Me.GroupControl2.Controls.Add(Me.Txt_EM_Name)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.Txt_Prd_Bran)
        Me.GroupControl2.Controls.Add(Me.LabelControl13)
        Me.GroupControl2.Controls.Add(Me.Txt_Prd_Stock)
        Me.GroupControl2.Controls.Add(Me.Txt_Prd_Type)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 162)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(1198, 223)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "2. ข้อมูลสินค้า"
        '
        'Txt_Prd_id
        '
        Me.Txt_Prd_id.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_id.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_id.Location = New System.Drawing.Point(151, 106)
        Me.Txt_Prd_id.Name = "Txt_Prd_id"
        Me.Txt_Prd_id.Size = New System.Drawing.Size(241, 27)
        Me.Txt_Prd_id.TabIndex = 170
        Me.Txt_Prd_id.Text = "-"
        '
        'Txt_Unlong
        '
        Me.Txt_Unlong.BackColor = System.Drawing.Color.White
        Me.Txt_Unlong.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Unlong.Location = New System.Drawing.Point(552, 170)
        Me.Txt_Unlong.Name = "Txt_Unlong"
        Me.Txt_Unlong.Size = New System.Drawing.Size(242, 27)
        Me.Txt_Unlong.TabIndex = 169
        Me.Txt_Unlong.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(450, 176)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl11.TabIndex = 168
        Me.LabelControl11.Text = "ปลดล็อกหน้าจอ :"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.ImageOptions.Image = CType(resources.GetObject("CheckButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(397, 46)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(33, 24)
        Me.CheckButton1.TabIndex = 161
        '
        'Txt_Prd_Remark
        '
        Me.Txt_Prd_Remark.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_Remark.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_Remark.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Remark.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Prd_Remark.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_Remark.FormattingEnabled = True
        Me.Txt_Prd_Remark.Location = New System.Drawing.Point(151, 138)
        Me.Txt_Prd_Remark.Name = "Txt_Prd_Remark"
        Me.Txt_Prd_Remark.Size = New System.Drawing.Size(643, 25)
        Me.Txt_Prd_Remark.TabIndex = 137
        Me.Txt_Prd_Remark.Text = "-"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(81, 112)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(61, 16)
        Me.LabelControl7.TabIndex = 107
        Me.LabelControl7.Text = "รหัสสินค้า :"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(415, 112)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(129, 16)
        Me.LabelControl8.TabIndex = 109
        Me.LabelControl8.Text = "IMEI / Serial Number :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Me.btn_Sen_Pic)
        Me.GroupBox1.Controls.Add(Me.btn_Del_Pic)
        Me.GroupBox1.Controls.Add(Me.btn_Selec_Pic)
        Me.GroupBox1.Location = New System.Drawing.Point(814, 46)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(354, 162)
        Me.GroupBox1.TabIndex = 156
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " รูปภาพสินค้า"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.icon_nopicture
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(121, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(175, 138)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 157
        Me.PictureBox1.TabStop = False
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"100", "150", "200"})
        Me.ComboBox2.Location = New System.Drawing.Point(302, 43)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(42, 21)
        Me.ComboBox2.TabIndex = 48
        Me.ComboBox2.Text = "200"
        Me.ComboBox2.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"100", "150", "200"})
        Me.ComboBox1.Location = New System.Drawing.Point(302, 19)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(42, 21)
        Me.ComboBox1.TabIndex = 47
        Me.ComboBox1.Text = "200"
        Me.ComboBox1.Visible = False
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"JPEG", "PNG"})
        Me.ComboBox3.Location = New System.Drawing.Point(302, 69)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(42, 21)
        Me.ComboBox3.TabIndex = 46
        Me.ComboBox3.Text = "JPEG"
        Me.ComboBox3.Visible = False
        '
        'btn_Sen_Pic
        '
        Me.btn_Sen_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Sen_Pic.Appearance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btn_Sen_Pic.Appearance.Options.UseFont = True
        Me.btn_Sen_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Sen_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Sen_Pic.ImageOptions.Image = My.Resources.Resources.importimage_16x16
        Me.btn_Sen_Pic.Location = New System.Drawing.Point(17, 108)
        Me.btn_Sen_Pic.Name = "btn_Sen_Pic"
        Me.btn_Sen_Pic.Size = New System.Drawing.Size(72, 25)
        Me.btn_Sen_Pic.TabIndex = 42
        Me.btn_Sen_Pic.Text = "ส่งรูปออก"
        '
        'btn_Del_Pic
        '
        Me.btn_Del_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Del_Pic.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Del_Pic.Appearance.Options.UseFont = True
        Me.btn_Del_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Del_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Del_Pic.ImageOptions.Image = My.Resources.Resources.clear_16x16
        Me.btn_Del_Pic.Location = New System.Drawing.Point(17, 67)
        Me.btn_Del_Pic.Name = "btn_Del_Pic"
        Me.btn_Del_Pic.Size = New System.Drawing.Size(72, 25)
        Me.btn_Del_Pic.TabIndex = 41
        Me.btn_Del_Pic.Text = "ลบออก"
        '
        'btn_Selec_Pic
        '
        Me.btn_Selec_Pic.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Selec_Pic.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Selec_Pic.Appearance.Options.UseFont = True
        Me.btn_Selec_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Selec_Pic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Selec_Pic.ImageOptions.Image = My.Resources.Resources.insertimage_16x16
        Me.btn_Selec_Pic.Location = New System.Drawing.Point(17, 29)
        Me.btn_Selec_Pic.Name = "btn_Selec_Pic"
        Me.btn_Selec_Pic.Size = New System.Drawing.Size(72, 25)
        Me.btn_Selec_Pic.TabIndex = 40
        Me.btn_Selec_Pic.Text = "เลือกรูป"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(11, 143)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(131, 16)
        Me.LabelControl23.TabIndex = 136
        Me.LabelControl23.Text = "อุปกรณ์เสริม/หมายเหตุ :"
        '
        'Txt_Prd_IMEI_Serieal
        '
        Me.Txt_Prd_IMEI_Serieal.EditValue = "-"
        Me.Txt_Prd_IMEI_Serieal.Location = New System.Drawing.Point(553, 108)
        Me.Txt_Prd_IMEI_Serieal.Name = "Txt_Prd_IMEI_Serieal"
        Me.Txt_Prd_IMEI_Serieal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Prd_IMEI_Serieal.Properties.Appearance.Options.UseFont = True
        Me.Txt_Prd_IMEI_Serieal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.Txt_Prd_IMEI_Serieal.Size = New System.Drawing.Size(240, 24)
        Me.Txt_Prd_IMEI_Serieal.TabIndex = 108
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(484, 81)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl9.TabIndex = 110
        Me.LabelControl9.Text = "ชื่อ-สินค้า :"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(50, 174)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl24.TabIndex = 120
        Me.LabelControl24.Text = "ชื่อผู้ทำรายการ  :"
        '
        'Txt_Prd_Name_Model
        '
        Me.Txt_Prd_Name_Model.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_Name_Model.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_Name_Model.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Name_Model.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Prd_Name_Model.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_Name_Model.FormattingEnabled = True
        Me.Txt_Prd_Name_Model.Location = New System.Drawing.Point(553, 77)
        Me.Txt_Prd_Name_Model.Name = "Txt_Prd_Name_Model"
        Me.Txt_Prd_Name_Model.Size = New System.Drawing.Size(241, 25)
        Me.Txt_Prd_Name_Model.TabIndex = 111
        Me.Txt_Prd_Name_Model.Text = "-"
        '
        'Txt_EM_Name
        '
        Me.Txt_EM_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_EM_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_EM_Name.BackColor = System.Drawing.Color.White
        Me.Txt_EM_Name.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_EM_Name.ForeColor = System.Drawing.Color.Black
        Me.Txt_EM_Name.FormattingEnabled = True
        Me.Txt_EM_Name.Location = New System.Drawing.Point(151, 168)
        Me.Txt_EM_Name.Name = "Txt_EM_Name"
        Me.Txt_EM_Name.Size = New System.Drawing.Size(241, 25)
        Me.Txt_EM_Name.TabIndex = 121
        Me.Txt_EM_Name.Text = "-"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(74, 79)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl12.TabIndex = 116
        Me.LabelControl12.Text = "ยี่ห้อ-สินค้า :"
        '
        'Txt_Prd_Bran
        '
        Me.Txt_Prd_Bran.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_Bran.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_Bran.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Bran.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Prd_Bran.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_Bran.FormattingEnabled = True
        Me.Txt_Prd_Bran.Location = New System.Drawing.Point(151, 76)
        Me.Txt_Prd_Bran.Name = "Txt_Prd_Bran"
        Me.Txt_Prd_Bran.Size = New System.Drawing.Size(241, 25)
        Me.Txt_Prd_Bran.TabIndex = 117
        Me.Txt_Prd_Bran.Text = "-"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(476, 50)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl13.TabIndex = 118
        Me.LabelControl13.Text = "สถาที่เก็บ   :"
        '
        'Txt_Prd_Stock
        '
        Me.Txt_Prd_Stock.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_Stock.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_Stock.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Stock.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Prd_Stock.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_Stock.FormattingEnabled = True
        Me.Txt_Prd_Stock.Location = New System.Drawing.Point(553, 46)
        Me.Txt_Prd_Stock.Name = "Txt_Prd_Stock"
        Me.Txt_Prd_Stock.Size = New System.Drawing.Size(241, 25)
        Me.Txt_Prd_Stock.TabIndex = 119
        Me.Txt_Prd_Stock.Text = "-"
        '
        'Txt_Prd_Type
        '
        Me.Txt_Prd_Type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Prd_Type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Prd_Type.BackColor = System.Drawing.Color.White
        Me.Txt_Prd_Type.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Prd_Type.ForeColor = System.Drawing.Color.Black
        Me.Txt_Prd_Type.FormattingEnabled = True
        Me.Txt_Prd_Type.Location = New System.Drawing.Point(151, 46)
        Me.Txt_Prd_Type.Name = "Txt_Prd_Type"
        Me.Txt_Prd_Type.Size = New System.Drawing.Size(241, 25)
        Me.Txt_Prd_Type.TabIndex = 113
        Me.Txt_Prd_Type.Text = "-"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(57, 48)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(85, 16)
        Me.LabelControl10.TabIndex = 112
        Me.LabelControl10.Text = "ประเภท-สินค้า :"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.Txt_Cost_Not_permiss)
        Me.GroupControl3.Controls.Add(Me.Txt_Price_Cost)
        Me.GroupControl3.Controls.Add(Me.LabelControl17)
        Me.GroupControl3.Controls.Add(Me.Txt_Status)
        Me.GroupControl3.Controls.Add(Me.LabelControl16)
        Me.GroupControl3.Controls.Add(Me.Txt_Price_Sale)
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 385)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(1198, 108)
        Me.GroupControl3.TabIndex = 5
        Me.GroupControl3.Text = "3. ราคา-ขาย"
        '
        'Txt_Cost_Not_permiss
        '
        Me.Txt_Cost_Not_permiss.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Txt_Cost_Not_permiss.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cost_Not_permiss.ForeColor = System.Drawing.Color.Black
        Me.Txt_Cost_Not_permiss.Location = New System.Drawing.Point(553, 45)
        Me.Txt_Cost_Not_permiss.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Txt_Cost_Not_permiss.Name = "Txt_Cost_Not_permiss"
        Me.Txt_Cost_Not_permiss.ReadOnly = True
        Me.Txt_Cost_Not_permiss.Size = New System.Drawing.Size(161, 26)
        Me.Txt_Cost_Not_permiss.TabIndex = 184
        Me.Txt_Cost_Not_permiss.Text = "No Permiss"
        Me.Txt_Cost_Not_permiss.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Price_Cost
        '
        Me.Txt_Price_Cost.BackColor = System.Drawing.Color.White
        Me.Txt_Price_Cost.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Price_Cost.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Txt_Price_Cost.Location = New System.Drawing.Point(553, 44)
        Me.Txt_Price_Cost.Name = "Txt_Price_Cost"
        Me.Txt_Price_Cost.Size = New System.Drawing.Size(161, 27)
        Me.Txt_Price_Cost.TabIndex = 176
        Me.Txt_Price_Cost.Text = "0.00"
        Me.Txt_Price_Cost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.Location = New System.Drawing.Point(478, 50)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(68, 16)
        Me.LabelControl17.TabIndex = 175
        Me.LabelControl17.Text = "ราคาต้นทุน :"
        '
        'Txt_Status
        '
        Me.Txt_Status.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Txt_Status.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Txt_Status.BackColor = System.Drawing.Color.White
        Me.Txt_Status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_Status.ForeColor = System.Drawing.Color.Black
        Me.Txt_Status.FormattingEnabled = True
        Me.Txt_Status.Items.AddRange(New Object() {"ขายแล้ว", "New"})
        Me.Txt_Status.Location = New System.Drawing.Point(151, 47)
        Me.Txt_Status.Name = "Txt_Status"
        Me.Txt_Status.Size = New System.Drawing.Size(241, 24)
        Me.Txt_Status.TabIndex = 174
        Me.Txt_Status.Text = "ขายแล้ว"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(59, 50)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl16.TabIndex = 171
        Me.LabelControl16.Text = "สถานะสินค้า   :"
        '
        'Txt_Price_Sale
        '
        Me.Txt_Price_Sale.BackColor = System.Drawing.Color.White
        Me.Txt_Price_Sale.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Price_Sale.Location = New System.Drawing.Point(823, 44)
        Me.Txt_Price_Sale.Name = "Txt_Price_Sale"
        Me.Txt_Price_Sale.Size = New System.Drawing.Size(287, 27)
        Me.Txt_Price_Sale.TabIndex = 173
        Me.Txt_Price_Sale.Text = "0.00"
        Me.Txt_Price_Sale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.Location = New System.Drawing.Point(753, 48)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(64, 18)
        Me.LabelControl15.TabIndex = 172
        Me.LabelControl15.Text = "ราคาขาย :"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.Btn_Save)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl1.Location = New System.Drawing.Point(0, 493)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1198, 70)
        Me.PanelControl1.TabIndex = 4
        '
        'Btn_Save
        '
        Me.Btn_Save.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_Save.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Save.Appearance.Options.UseFont = True
        Me.Btn_Save.Appearance.Options.UseForeColor = True
        Me.Btn_Save.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Save.ImageOptions.Image = My.Resources.Resources.accounting_32x32
        Me.Btn_Save.Location = New System.Drawing.Point(872, 12)
        Me.Btn_Save.Name = "Btn_Save"
        Me.Btn_Save.Size = New System.Drawing.Size(186, 46)
        Me.Btn_Save.TabIndex = 160
        Me.Btn_Save.Text = "บันทึกข้อมูล"
        '
        'SplashScreenManager1
        '
        Me.SplashScreenManager1.ClosingDelay = 500
        '
        'ContextMenuStrip1_Scan_Card
        '
        Me.ContextMenuStrip1_Scan_Card.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Scan_Card})
        Me.ContextMenuStrip1_Scan_Card.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1_Scan_Card.Size = New System.Drawing.Size(348, 58)
        '
        'Btn_Scan_Card
        '
        Me.Btn_Scan_Card.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Scan_Card.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Scan_Card.Image = CType(resources.GetObject("Btn_Scan_Card.Image"), System.Drawing.Image)
        Me.Btn_Scan_Card.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Scan_Card.Name = "Btn_Scan_Card"
        Me.Btn_Scan_Card.Size = New System.Drawing.Size(347, 54)
        Me.Btn_Scan_Card.Text = "Smart Card ค้นหาตามเลขบัตรประชาชน"
        '
        'SaveFileDialog1
        '
        '
        'OpenFileDialog1
        '
        '
        'ContextMenuStrip1_Ad_Picture
        '
        Me.ContextMenuStrip1_Ad_Picture.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Open_CamCapture, Me.Btn_Open_FileLocation})
        Me.ContextMenuStrip1_Ad_Picture.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1_Ad_Picture.Size = New System.Drawing.Size(319, 108)
        '
        'Btn_Open_CamCapture
        '
        Me.Btn_Open_CamCapture.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Open_CamCapture.Image = CType(resources.GetObject("Btn_Open_CamCapture.Image"), System.Drawing.Image)
        Me.Btn_Open_CamCapture.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_CamCapture.Name = "Btn_Open_CamCapture"
        Me.Btn_Open_CamCapture.Size = New System.Drawing.Size(318, 52)
        Me.Btn_Open_CamCapture.Text = "1. Cam Capture กล้องเวปแคม"
        '
        'Btn_Open_FileLocation
        '
        Me.Btn_Open_FileLocation.Font = New System.Drawing.Font("JasmineUPC", 16.2!, System.Drawing.FontStyle.Bold)
        Me.Btn_Open_FileLocation.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Open_FileLocation.Image = CType(resources.GetObject("Btn_Open_FileLocation.Image"), System.Drawing.Image)
        Me.Btn_Open_FileLocation.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Open_FileLocation.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Open_FileLocation.Name = "Btn_Open_FileLocation"
        Me.Btn_Open_FileLocation.Size = New System.Drawing.Size(318, 52)
        Me.Btn_Open_FileLocation.Text = "2. File Location เลือกไฟล์ภาพ"
        '
        'Frm_Sale_New
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1198, 563)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "Frm_Sale_New"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ขายมือสอง"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.Txt_R_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox2_Cus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Bil_ID_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Cus_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt_Bil_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Txt_Prd_IMEI_Serieal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ContextMenuStrip1_Scan_Card.ResumeLayout(False)
        Me.ContextMenuStrip1_Ad_Picture.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents PictureBox2_Cus As PictureBox
    Friend WithEvents txt_Bil_ID_2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cus_Add As TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cus_Name As TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Cus_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Bil_ID As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Txt_Prd_id As TextBox
    Friend WithEvents Txt_Unlong As TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Txt_Prd_Remark As ComboBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents btn_Sen_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Del_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Selec_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_IMEI_Serieal As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Name_Model As ComboBox
    Friend WithEvents Txt_EM_Name As ComboBox
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Bran As ComboBox
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Prd_Stock As ComboBox
    Friend WithEvents Txt_Prd_Type As ComboBox
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Txt_Status As ComboBox
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Price_Sale As TextBox
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Save As DevExpress.XtraEditors.CheckButton
    Friend WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
    Friend WithEvents ContextMenuStrip1_Scan_Card As ContextMenuStrip
    Friend WithEvents Btn_Scan_Card As ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ContextMenuStrip1_Ad_Picture As ContextMenuStrip
    Friend WithEvents Btn_Open_CamCapture As ToolStripMenuItem
    Friend WithEvents Btn_Open_FileLocation As ToolStripMenuItem
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_R_id As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Txt_Price_Cost As TextBox
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cost_Not_permiss As TextBox
End Class
