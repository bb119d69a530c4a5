<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_SMS_Post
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
        Me.Lbl_Title = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Check_cut_num = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_shop_name = New System.Windows.Forms.TextBox()
        Me.Btn_reset_sms_defaul = New DevExpress.XtraEditors.SimpleButton()
        Me.Txt_Title_Messeg = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_GF_ID = New System.Windows.Forms.TextBox()
        Me.Txt_Messeg_Ad = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Cus_Name = New System.Windows.Forms.TextBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.txt_GFS_Cycle = New System.Windows.Forms.TextBox()
        Me.Lbl_Count_Level = New DevExpress.XtraEditors.LabelControl()
        Me.Tab_Post_Line = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.Lbl_credit = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_num = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Post_sms = New DevExpress.XtraEditors.DropDownButton()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Phone_number = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_GFS_SMS_post = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_mesege_sample = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_ad_credit = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Check_cut_num.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tab_Post_Line, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Post_Line.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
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
        Me.Lbl_Title.Name = "Lbl_Title"
        Me.Lbl_Title.Size = New System.Drawing.Size(552, 26)
        Me.Lbl_Title.TabIndex = 115
        Me.Lbl_Title.Text = " ส่งข้อความ SMS"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Check_cut_num)
        Me.GroupBox1.Controls.Add(Me.LabelControl14)
        Me.GroupBox1.Controls.Add(Me.Txt_shop_name)
        Me.GroupBox1.Controls.Add(Me.Btn_reset_sms_defaul)
        Me.GroupBox1.Controls.Add(Me.Txt_Title_Messeg)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.Txt_GF_ID)
        Me.GroupBox1.Controls.Add(Me.Txt_Messeg_Ad)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.Txt_Cus_Name)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.txt_GFS_Cycle)
        Me.GroupBox1.Controls.Add(Me.Lbl_Count_Level)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 26)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(552, 282)
        Me.GroupBox1.TabIndex = 182
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ข้อมูลทั่วไป"
        '
        'Check_cut_num
        '
        Me.Check_cut_num.EditValue = True
        Me.Check_cut_num.Location = New System.Drawing.Point(16, 192)
        Me.Check_cut_num.Name = "Check_cut_num"
        Me.Check_cut_num.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check_cut_num.Properties.Appearance.Options.UseFont = True
        Me.Check_cut_num.Properties.Caption = "ตัดข้อความ :"
        Me.Check_cut_num.Size = New System.Drawing.Size(90, 20)
        Me.Check_cut_num.TabIndex = 201
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl14.Location = New System.Drawing.Point(55, 167)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(50, 16)
        Me.LabelControl14.TabIndex = 204
        Me.LabelControl14.Text = "จากร้าน :"
        '
        'Txt_shop_name
        '
        Me.Txt_shop_name.BackColor = System.Drawing.Color.White
        Me.Txt_shop_name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_shop_name.ForeColor = System.Drawing.Color.Blue
        Me.Txt_shop_name.Location = New System.Drawing.Point(112, 162)
        Me.Txt_shop_name.Name = "Txt_shop_name"
        Me.Txt_shop_name.ReadOnly = True
        Me.Txt_shop_name.Size = New System.Drawing.Size(395, 26)
        Me.Txt_shop_name.TabIndex = 203
        Me.Txt_shop_name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_reset_sms_defaul
        '
        Me.Btn_reset_sms_defaul.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_reset_sms_defaul.Location = New System.Drawing.Point(31, 229)
        Me.Btn_reset_sms_defaul.Name = "Btn_reset_sms_defaul"
        Me.Btn_reset_sms_defaul.Size = New System.Drawing.Size(75, 23)
        Me.Btn_reset_sms_defaul.TabIndex = 202
        Me.Btn_reset_sms_defaul.Text = "ค่าเริ่มต้น"
        '
        'Txt_Title_Messeg
        '
        Me.Txt_Title_Messeg.BackColor = System.Drawing.Color.White
        Me.Txt_Title_Messeg.Font = New System.Drawing.Font("JasmineUPC", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Title_Messeg.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Title_Messeg.Location = New System.Drawing.Point(112, 14)
        Me.Txt_Title_Messeg.Multiline = True
        Me.Txt_Title_Messeg.Name = "Txt_Title_Messeg"
        Me.Txt_Title_Messeg.ReadOnly = True
        Me.Txt_Title_Messeg.Size = New System.Drawing.Size(396, 31)
        Me.Txt_Title_Messeg.TabIndex = 192
        Me.Txt_Title_Messeg.Text = "หัวข้อการแจ้งเตือน"
        Me.Txt_Title_Messeg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl7.Location = New System.Drawing.Point(31, 52)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl7.TabIndex = 194
        Me.LabelControl7.Text = "เลขที่สัญญา :"
        '
        'Txt_GF_ID
        '
        Me.Txt_GF_ID.BackColor = System.Drawing.Color.White
        Me.Txt_GF_ID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_GF_ID.ForeColor = System.Drawing.Color.Blue
        Me.Txt_GF_ID.Location = New System.Drawing.Point(112, 47)
        Me.Txt_GF_ID.Name = "Txt_GF_ID"
        Me.Txt_GF_ID.ReadOnly = True
        Me.Txt_GF_ID.Size = New System.Drawing.Size(396, 26)
        Me.Txt_GF_ID.TabIndex = 193
        Me.Txt_GF_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Messeg_Ad
        '
        Me.Txt_Messeg_Ad.BackColor = System.Drawing.Color.White
        Me.Txt_Messeg_Ad.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Messeg_Ad.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Messeg_Ad.Location = New System.Drawing.Point(112, 191)
        Me.Txt_Messeg_Ad.Multiline = True
        Me.Txt_Messeg_Ad.Name = "Txt_Messeg_Ad"
        Me.Txt_Messeg_Ad.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Messeg_Ad.Size = New System.Drawing.Size(395, 79)
        Me.Txt_Messeg_Ad.TabIndex = 187
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl2.Location = New System.Drawing.Point(50, 80)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl2.TabIndex = 184
        Me.LabelControl2.Text = "ชื่อลูกค้า :"
        '
        'Txt_Cus_Name
        '
        Me.Txt_Cus_Name.BackColor = System.Drawing.Color.White
        Me.Txt_Cus_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_Name.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Cus_Name.Location = New System.Drawing.Point(112, 75)
        Me.Txt_Cus_Name.Name = "Txt_Cus_Name"
        Me.Txt_Cus_Name.ReadOnly = True
        Me.Txt_Cus_Name.Size = New System.Drawing.Size(396, 26)
        Me.Txt_Cus_Name.TabIndex = 183
        Me.Txt_Cus_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl8.Location = New System.Drawing.Point(14, 137)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl8.TabIndex = 180
        Me.LabelControl8.Text = "วันที่ครบกำหนด :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(112, 132)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(395, 26)
        Me.DateTimePicker1.TabIndex = 179
        '
        'txt_GFS_Cycle
        '
        Me.txt_GFS_Cycle.BackColor = System.Drawing.Color.White
        Me.txt_GFS_Cycle.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_GFS_Cycle.ForeColor = System.Drawing.Color.Blue
        Me.txt_GFS_Cycle.Location = New System.Drawing.Point(112, 103)
        Me.txt_GFS_Cycle.Name = "txt_GFS_Cycle"
        Me.txt_GFS_Cycle.ReadOnly = True
        Me.txt_GFS_Cycle.Size = New System.Drawing.Size(395, 26)
        Me.txt_GFS_Cycle.TabIndex = 157
        Me.txt_GFS_Cycle.Text = "1"
        Me.txt_GFS_Cycle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl_Count_Level
        '
        Me.Lbl_Count_Level.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Count_Level.Appearance.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Count_Level.Appearance.Options.UseFont = True
        Me.Lbl_Count_Level.Appearance.Options.UseForeColor = True
        Me.Lbl_Count_Level.Location = New System.Drawing.Point(35, 105)
        Me.Lbl_Count_Level.Name = "Lbl_Count_Level"
        Me.Lbl_Count_Level.Size = New System.Drawing.Size(71, 16)
        Me.Lbl_Count_Level.TabIndex = 156
        Me.Lbl_Count_Level.Text = "ประจำงวดที่ :"
        '
        'Tab_Post_Line
        '
        Me.Tab_Post_Line.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Post_Line.Appearance.Options.UseFont = True
        Me.Tab_Post_Line.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Post_Line.AppearancePage.Header.Options.UseFont = True
        Me.Tab_Post_Line.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tab_Post_Line.Location = New System.Drawing.Point(0, 308)
        Me.Tab_Post_Line.Name = "Tab_Post_Line"
        Me.Tab_Post_Line.SelectedTabPage = Me.XtraTabPage1
        Me.Tab_Post_Line.Size = New System.Drawing.Size(552, 172)
        Me.Tab_Post_Line.TabIndex = 223
        Me.Tab_Post_Line.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.Lbl_credit)
        Me.XtraTabPage1.Controls.Add(Me.Lbl_num)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage1.Controls.Add(Me.Btn_Post_sms)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage1.Controls.Add(Me.Txt_Phone_number)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage1.Controls.Add(Me.Txt_GFS_SMS_post)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(544, 139)
        Me.XtraTabPage1.Text = "1. ส่งผ่านเบอร์โทรศัพท์ SMS"
        '
        'Lbl_credit
        '
        Me.Lbl_credit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_credit.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Lbl_credit.Appearance.Options.UseFont = True
        Me.Lbl_credit.Appearance.Options.UseForeColor = True
        Me.Lbl_credit.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.Lbl_credit.Location = New System.Drawing.Point(514, 110)
        Me.Lbl_credit.Name = "Lbl_credit"
        Me.Lbl_credit.Size = New System.Drawing.Size(7, 16)
        Me.Lbl_credit.TabIndex = 201
        Me.Lbl_credit.Text = "0"
        '
        'Lbl_num
        '
        Me.Lbl_num.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_num.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Lbl_num.Appearance.Options.UseFont = True
        Me.Lbl_num.Appearance.Options.UseForeColor = True
        Me.Lbl_num.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.Lbl_num.Location = New System.Drawing.Point(514, 86)
        Me.Lbl_num.Name = "Lbl_num"
        Me.Lbl_num.Size = New System.Drawing.Size(7, 16)
        Me.Lbl_num.TabIndex = 200
        Me.Lbl_num.Text = "0"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl13.Location = New System.Drawing.Point(451, 110)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(57, 16)
        Me.LabelControl13.TabIndex = 199
        Me.LabelControl13.Text = "ใช้เครดิต :"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl12.Location = New System.Drawing.Point(431, 86)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(76, 16)
        Me.LabelControl12.TabIndex = 198
        Me.LabelControl12.Text = "จำนวนอักษร :"
        '
        'Btn_Post_sms
        '
        Me.Btn_Post_sms.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Post_sms.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Post_sms.Appearance.Options.UseFont = True
        Me.Btn_Post_sms.Appearance.Options.UseForeColor = True
        Me.Btn_Post_sms.Location = New System.Drawing.Point(224, 85)
        Me.Btn_Post_sms.Name = "Btn_Post_sms"
        Me.Btn_Post_sms.Size = New System.Drawing.Size(170, 41)
        Me.Btn_Post_sms.TabIndex = 197
        Me.Btn_Post_sms.Text = "ส่งข้อความ"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl10.Location = New System.Drawing.Point(46, 58)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl10.TabIndex = 196
        Me.LabelControl10.Text = "ส่งไปแล้ว :"
        '
        'Txt_Phone_number
        '
        Me.Txt_Phone_number.BackColor = System.Drawing.Color.White
        Me.Txt_Phone_number.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Phone_number.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Phone_number.Location = New System.Drawing.Point(112, 22)
        Me.Txt_Phone_number.Name = "Txt_Phone_number"
        Me.Txt_Phone_number.Size = New System.Drawing.Size(396, 26)
        Me.Txt_Phone_number.TabIndex = 192
        Me.Txt_Phone_number.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl11.Location = New System.Drawing.Point(50, 27)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(56, 16)
        Me.LabelControl11.TabIndex = 193
        Me.LabelControl11.Text = "เบอร์โทร :"
        '
        'Txt_GFS_SMS_post
        '
        Me.Txt_GFS_SMS_post.BackColor = System.Drawing.Color.White
        Me.Txt_GFS_SMS_post.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_GFS_SMS_post.ForeColor = System.Drawing.Color.Blue
        Me.Txt_GFS_SMS_post.Location = New System.Drawing.Point(112, 53)
        Me.Txt_GFS_SMS_post.Name = "Txt_GFS_SMS_post"
        Me.Txt_GFS_SMS_post.ReadOnly = True
        Me.Txt_GFS_SMS_post.Size = New System.Drawing.Size(396, 26)
        Me.Txt_GFS_SMS_post.TabIndex = 195
        Me.Txt_GFS_SMS_post.Text = "0"
        Me.Txt_GFS_SMS_post.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_mesege_sample, Me.Btn_ad_credit})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(242, 80)
        '
        'Btn_mesege_sample
        '
        Me.Btn_mesege_sample.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_mesege_sample.ForeColor = System.Drawing.Color.Blue
        Me.Btn_mesege_sample.Image = My.Resources.Resources.comment_32x32
        Me.Btn_mesege_sample.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_mesege_sample.Name = "Btn_mesege_sample"
        Me.Btn_mesege_sample.Size = New System.Drawing.Size(241, 38)
        Me.Btn_mesege_sample.Text = "1. แสดงข้อความตัวอย่าง"
        '
        'Btn_ad_credit
        '
        Me.Btn_ad_credit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ad_credit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_ad_credit.Image = My.Resources.Resources.SMS_pic
        Me.Btn_ad_credit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_ad_credit.Name = "Btn_ad_credit"
        Me.Btn_ad_credit.Size = New System.Drawing.Size(241, 38)
        Me.Btn_ad_credit.Text = "2. เติมเครดิต SMS"
        '
        'frm_SMS_Post
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(552, 484)
        Me.Controls.Add(Me.Tab_Post_Line)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Lbl_Title)
        Me.Name = "frm_SMS_Post"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " SMS Post"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Check_cut_num.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tab_Post_Line, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Post_Line.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Lbl_Title As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Check_cut_num As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_shop_name As TextBox
    Friend WithEvents Btn_reset_sms_defaul As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Txt_Title_Messeg As TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_GF_ID As TextBox
    Friend WithEvents Txt_Messeg_Ad As TextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cus_Name As TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents txt_GFS_Cycle As TextBox
    Friend WithEvents Lbl_Count_Level As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Tab_Post_Line As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Lbl_credit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_num As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_Post_sms As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Phone_number As TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_GFS_SMS_post As TextBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_mesege_sample As ToolStripMenuItem
    Friend WithEvents Btn_ad_credit As ToolStripMenuItem
End Class
