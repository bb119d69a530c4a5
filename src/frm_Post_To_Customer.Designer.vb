<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Post_To_Customer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Post_To_Customer))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Comb_S_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_S_Email = New System.Windows.Forms.TextBox()
        Me.txt_S_Phone = New System.Windows.Forms.TextBox()
        Me.txt_S_Address = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_S_Address2 = New System.Windows.Forms.TextBox()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Comb_C_Name = New System.Windows.Forms.ComboBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_C_Email = New System.Windows.Forms.TextBox()
        Me.txt_C_Phone = New System.Windows.Forms.TextBox()
        Me.txt_C_Address = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txt_C_Address2 = New System.Windows.Forms.TextBox()
        Me.Btn_Print_Preview = New DevExpress.XtraEditors.CheckButton()
        Me.Lbl_Name_pic = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_Path = New DevExpress.XtraEditors.LabelControl()
        Me.btn_Del_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.btn_Selec_Pic = New DevExpress.XtraEditors.CheckButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Pic_Qrcode_Shop = New DevExpress.XtraEditors.PictureEdit()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.lbl_cus_id = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Pic_Qrcode_Shop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Comb_S_Name)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.txt_S_Email)
        Me.GroupControl1.Controls.Add(Me.txt_S_Phone)
        Me.GroupControl1.Controls.Add(Me.txt_S_Address)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.txt_S_Address2)
        Me.GroupControl1.Location = New System.Drawing.Point(14, 15)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(538, 239)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "ข้อมูลผู้ส่ง"
        '
        'Comb_S_Name
        '
        Me.Comb_S_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_S_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_S_Name.BackColor = System.Drawing.Color.White
        Me.Comb_S_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_S_Name.ForeColor = System.Drawing.Color.Black
        Me.Comb_S_Name.FormattingEnabled = True
        Me.Comb_S_Name.Location = New System.Drawing.Point(111, 33)
        Me.Comb_S_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Comb_S_Name.Name = "Comb_S_Name"
        Me.Comb_S_Name.Size = New System.Drawing.Size(408, 26)
        Me.Comb_S_Name.TabIndex = 47
        Me.Comb_S_Name.Tag = ""
        Me.Comb_S_Name.Text = "-"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(50, 119)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl4.TabIndex = 41
        Me.LabelControl4.Text = "ที่อยู่(2)"
        '
        'txt_S_Email
        '
        Me.txt_S_Email.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_S_Email.Location = New System.Drawing.Point(111, 193)
        Me.txt_S_Email.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_S_Email.Name = "txt_S_Email"
        Me.txt_S_Email.Size = New System.Drawing.Size(408, 26)
        Me.txt_S_Email.TabIndex = 36
        Me.txt_S_Email.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_S_Phone
        '
        Me.txt_S_Phone.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_S_Phone.Location = New System.Drawing.Point(111, 155)
        Me.txt_S_Phone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_S_Phone.Name = "txt_S_Phone"
        Me.txt_S_Phone.Size = New System.Drawing.Size(408, 26)
        Me.txt_S_Phone.TabIndex = 35
        Me.txt_S_Phone.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_S_Address
        '
        Me.txt_S_Address.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_S_Address.Location = New System.Drawing.Point(111, 75)
        Me.txt_S_Address.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_S_Address.Multiline = True
        Me.txt_S_Address.Name = "txt_S_Address"
        Me.txt_S_Address.Size = New System.Drawing.Size(408, 30)
        Me.txt_S_Address.TabIndex = 34
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(62, 197)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(31, 16)
        Me.LabelControl8.TabIndex = 33
        Me.LabelControl8.Text = "Email"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(8, 161)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl7.TabIndex = 32
        Me.LabelControl7.Text = "เบอร์โทร  Fax"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(69, 84)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl6.TabIndex = 31
        Me.LabelControl6.Text = "ที่อยู่"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(56, 38)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(36, 16)
        Me.LabelControl2.TabIndex = 29
        Me.LabelControl2.Text = "ชื่อร้าน"
        '
        'txt_S_Address2
        '
        Me.txt_S_Address2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_S_Address2.Location = New System.Drawing.Point(111, 113)
        Me.txt_S_Address2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_S_Address2.Multiline = True
        Me.txt_S_Address2.Name = "txt_S_Address2"
        Me.txt_S_Address2.Size = New System.Drawing.Size(408, 30)
        Me.txt_S_Address2.TabIndex = 40
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.Comb_C_Name)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.txt_C_Email)
        Me.GroupControl2.Controls.Add(Me.txt_C_Phone)
        Me.GroupControl2.Controls.Add(Me.txt_C_Address)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.LabelControl11)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.txt_C_Address2)
        Me.GroupControl2.Enabled = False
        Me.GroupControl2.Location = New System.Drawing.Point(437, 296)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(589, 240)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "ข้อมูลผู้รับ"
        '
        'Comb_C_Name
        '
        Me.Comb_C_Name.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Comb_C_Name.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Comb_C_Name.BackColor = System.Drawing.Color.White
        Me.Comb_C_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Comb_C_Name.ForeColor = System.Drawing.Color.Black
        Me.Comb_C_Name.FormattingEnabled = True
        Me.Comb_C_Name.Location = New System.Drawing.Point(108, 33)
        Me.Comb_C_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Comb_C_Name.Name = "Comb_C_Name"
        Me.Comb_C_Name.Size = New System.Drawing.Size(453, 26)
        Me.Comb_C_Name.TabIndex = 47
        Me.Comb_C_Name.Tag = ""
        Me.Comb_C_Name.Text = "-"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(44, 118)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(42, 16)
        Me.LabelControl3.TabIndex = 41
        Me.LabelControl3.Text = "ที่อยู่(2)"
        '
        'txt_C_Email
        '
        Me.txt_C_Email.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_C_Email.Location = New System.Drawing.Point(108, 192)
        Me.txt_C_Email.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_C_Email.Name = "txt_C_Email"
        Me.txt_C_Email.Size = New System.Drawing.Size(453, 26)
        Me.txt_C_Email.TabIndex = 36
        Me.txt_C_Email.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_C_Phone
        '
        Me.txt_C_Phone.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_C_Phone.Location = New System.Drawing.Point(108, 154)
        Me.txt_C_Phone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_C_Phone.Name = "txt_C_Phone"
        Me.txt_C_Phone.Size = New System.Drawing.Size(453, 26)
        Me.txt_C_Phone.TabIndex = 35
        Me.txt_C_Phone.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_C_Address
        '
        Me.txt_C_Address.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_C_Address.Location = New System.Drawing.Point(108, 74)
        Me.txt_C_Address.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_C_Address.Multiline = True
        Me.txt_C_Address.Name = "txt_C_Address"
        Me.txt_C_Address.Size = New System.Drawing.Size(453, 30)
        Me.txt_C_Address.TabIndex = 34
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(63, 198)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(31, 16)
        Me.LabelControl9.TabIndex = 33
        Me.LabelControl9.Text = "Email"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(2, 160)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(75, 16)
        Me.LabelControl10.TabIndex = 32
        Me.LabelControl10.Text = "เบอร์โทร  Fax"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(67, 80)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(25, 16)
        Me.LabelControl11.TabIndex = 31
        Me.LabelControl11.Text = "ที่อยู่"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(49, 38)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(38, 16)
        Me.LabelControl12.TabIndex = 29
        Me.LabelControl12.Text = "ชื่อผู้รับ"
        '
        'txt_C_Address2
        '
        Me.txt_C_Address2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_C_Address2.Location = New System.Drawing.Point(108, 112)
        Me.txt_C_Address2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_C_Address2.Multiline = True
        Me.txt_C_Address2.Name = "txt_C_Address2"
        Me.txt_C_Address2.Size = New System.Drawing.Size(453, 30)
        Me.txt_C_Address2.TabIndex = 40
        '
        'Btn_Print_Preview
        '
        Me.Btn_Print_Preview.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Print_Preview.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Print_Preview.Appearance.Options.UseFont = True
        Me.Btn_Print_Preview.Appearance.Options.UseForeColor = True
        Me.Btn_Print_Preview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Print_Preview.ImageOptions.Image = CType(resources.GetObject("Btn_Print_Preview.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Print_Preview.Location = New System.Drawing.Point(542, 555)
        Me.Btn_Print_Preview.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Print_Preview.Name = "Btn_Print_Preview"
        Me.Btn_Print_Preview.Size = New System.Drawing.Size(198, 49)
        Me.Btn_Print_Preview.TabIndex = 64
        Me.Btn_Print_Preview.Text = "Print Preview"
        '
        'Lbl_Name_pic
        '
        Me.Lbl_Name_pic.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Name_pic.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_Name_pic.Appearance.Options.UseFont = True
        Me.Lbl_Name_pic.Appearance.Options.UseForeColor = True
        Me.Lbl_Name_pic.Location = New System.Drawing.Point(671, 272)
        Me.Lbl_Name_pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Name_pic.Name = "Lbl_Name_pic"
        Me.Lbl_Name_pic.Size = New System.Drawing.Size(27, 13)
        Me.Lbl_Name_pic.TabIndex = 79
        Me.Lbl_Name_pic.Text = "Name"
        '
        'Lbl_Path
        '
        Me.Lbl_Path.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Path.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.Lbl_Path.Appearance.Options.UseFont = True
        Me.Lbl_Path.Appearance.Options.UseForeColor = True
        Me.Lbl_Path.Location = New System.Drawing.Point(807, 272)
        Me.Lbl_Path.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Lbl_Path.Name = "Lbl_Path"
        Me.Lbl_Path.Size = New System.Drawing.Size(22, 13)
        Me.Lbl_Path.TabIndex = 78
        Me.Lbl_Path.Text = "Path"
        '
        'btn_Del_Pic
        '
        Me.btn_Del_Pic.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btn_Del_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Del_Pic.Location = New System.Drawing.Point(600, 161)
        Me.btn_Del_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Del_Pic.Name = "btn_Del_Pic"
        Me.btn_Del_Pic.Size = New System.Drawing.Size(83, 41)
        Me.btn_Del_Pic.TabIndex = 77
        Me.btn_Del_Pic.Text = "เอาภาพออก"
        '
        'btn_Selec_Pic
        '
        Me.btn_Selec_Pic.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btn_Selec_Pic.Appearance.Options.UseForeColor = True
        Me.btn_Selec_Pic.Location = New System.Drawing.Point(600, 99)
        Me.btn_Selec_Pic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Selec_Pic.Name = "btn_Selec_Pic"
        Me.btn_Selec_Pic.Size = New System.Drawing.Size(83, 36)
        Me.btn_Selec_Pic.TabIndex = 76
        Me.btn_Selec_Pic.Text = "เลือกรูปภาพ"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Pic_Qrcode_Shop)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(689, 15)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(337, 254)
        Me.GroupBox2.TabIndex = 75
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "QR Code หน้าร้าน"
        '
        'Pic_Qrcode_Shop
        '
        Me.Pic_Qrcode_Shop.Location = New System.Drawing.Point(20, 25)
        Me.Pic_Qrcode_Shop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Pic_Qrcode_Shop.Name = "Pic_Qrcode_Shop"
        Me.Pic_Qrcode_Shop.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.Pic_Qrcode_Shop.Size = New System.Drawing.Size(300, 214)
        Me.Pic_Qrcode_Shop.TabIndex = 1
        '
        'lbl_cus_id
        '
        Me.lbl_cus_id.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_cus_id.Appearance.Options.UseFont = True
        Me.lbl_cus_id.Location = New System.Drawing.Point(439, 272)
        Me.lbl_cus_id.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbl_cus_id.Name = "lbl_cus_id"
        Me.lbl_cus_id.Size = New System.Drawing.Size(56, 16)
        Me.lbl_cus_id.TabIndex = 80
        Me.lbl_cus_id.Text = "lbl_cus_id"
        '
        'frm_Post_To_Customer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1038, 617)
        Me.Controls.Add(Me.lbl_cus_id)
        Me.Controls.Add(Me.Lbl_Name_pic)
        Me.Controls.Add(Me.Lbl_Path)
        Me.Controls.Add(Me.btn_Del_Pic)
        Me.Controls.Add(Me.btn_Selec_Pic)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Btn_Print_Preview)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Post_To_Customer.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Post_To_Customer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "กรอกชื่อทีอยู่ผู้ส่ง ผู้รับสินค้า"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Pic_Qrcode_Shop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_S_Email As TextBox
    Friend WithEvents txt_S_Phone As TextBox
    Friend WithEvents txt_S_Address As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_S_Address2 As TextBox
    Friend WithEvents Comb_S_Name As ComboBox
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Comb_C_Name As ComboBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_C_Email As TextBox
    Friend WithEvents txt_C_Phone As TextBox
    Friend WithEvents txt_C_Address As TextBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_C_Address2 As TextBox
    Friend WithEvents Btn_Print_Preview As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Lbl_Name_pic As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_Path As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btn_Del_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btn_Selec_Pic As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Pic_Qrcode_Shop As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents lbl_cus_id As DevExpress.XtraEditors.LabelControl
End Class
