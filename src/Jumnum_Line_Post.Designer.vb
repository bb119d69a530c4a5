<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Jumnum_Line_Post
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Jumnum_Line_Post))
        Me.GroupControl3_Head = New DevExpress.XtraEditors.GroupControl()
        Me.Lbl_Cus_ID = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Check_cut_num = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_shop_name = New System.Windows.Forms.TextBox()
        Me.Btn_reset_sms_defaul = New DevExpress.XtraEditors.SimpleButton()
        Me.Txt_Title_Messeg = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Bil_ID = New System.Windows.Forms.TextBox()
        Me.Txt_Messeg_Ad = New System.Windows.Forms.TextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Cus_Name = New System.Windows.Forms.TextBox()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.txt_Count_Level_ID = New System.Windows.Forms.TextBox()
        Me.Lbl_Count_Level = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Post_Email = New DevExpress.XtraEditors.CheckButton()
        Me.Txt_Qty_Post_Email = New System.Windows.Forms.TextBox()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Email_To = New System.Windows.Forms.TextBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Qty_Post_Line = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_TokenLine_Show = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_mesege_sample = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_ad_credit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tab_Post_Line = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox3_Price_Service = New System.Windows.Forms.GroupBox()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Post_Line = New DevExpress.XtraEditors.CheckButton()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.Lbl_credit = New DevExpress.XtraEditors.LabelControl()
        Me.Lbl_num = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Btn_Post_sms = New DevExpress.XtraEditors.DropDownButton()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Phone_number = New System.Windows.Forms.TextBox()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.Txt_Qty_Post_sms = New System.Windows.Forms.TextBox()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.GroupControl3_Head, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3_Head.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Check_cut_num.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Tab_Post_Line, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Post_Line.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.GroupBox3_Price_Service.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3_Head
        '
        Me.GroupControl3_Head.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3_Head.AppearanceCaption.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupControl3_Head.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3_Head.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3_Head.CaptionImageOptions.Image = My.Resources.Resources.SMS_pic
        Me.GroupControl3_Head.Controls.Add(Me.Lbl_Cus_ID)
        Me.GroupControl3_Head.Controls.Add(Me.GroupBox1)
        Me.GroupControl3_Head.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3_Head.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl3_Head.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupControl3_Head.Name = "GroupControl3_Head"
        Me.GroupControl3_Head.Size = New System.Drawing.Size(547, 310)
        Me.GroupControl3_Head.TabIndex = 93
        Me.GroupControl3_Head.Text = " ส่งข้อความ Email / TokenLine / SMS"
        '
        'Lbl_Cus_ID
        '
        Me.Lbl_Cus_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Cus_ID.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Lbl_Cus_ID.Appearance.Options.UseFont = True
        Me.Lbl_Cus_ID.Appearance.Options.UseForeColor = True
        Me.Lbl_Cus_ID.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.Lbl_Cus_ID.Location = New System.Drawing.Point(332, 9)
        Me.Lbl_Cus_ID.Name = "Lbl_Cus_ID"
        Me.Lbl_Cus_ID.Size = New System.Drawing.Size(60, 16)
        Me.Lbl_Cus_ID.TabIndex = 195
        Me.Lbl_Cus_ID.Text = "lbl_Cus_ID"
        Me.Lbl_Cus_ID.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Check_cut_num)
        Me.GroupBox1.Controls.Add(Me.LabelControl14)
        Me.GroupBox1.Controls.Add(Me.Txt_shop_name)
        Me.GroupBox1.Controls.Add(Me.Btn_reset_sms_defaul)
        Me.GroupBox1.Controls.Add(Me.Txt_Title_Messeg)
        Me.GroupBox1.Controls.Add(Me.LabelControl7)
        Me.GroupBox1.Controls.Add(Me.Txt_Bil_ID)
        Me.GroupBox1.Controls.Add(Me.Txt_Messeg_Ad)
        Me.GroupBox1.Controls.Add(Me.LabelControl2)
        Me.GroupBox1.Controls.Add(Me.Txt_Cus_Name)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.LabelControl1)
        Me.GroupBox1.Controls.Add(Me.LabelControl8)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.txt_Count_Level_ID)
        Me.GroupBox1.Controls.Add(Me.Lbl_Count_Level)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(2, 37)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(543, 271)
        Me.GroupBox1.TabIndex = 181
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ข้อมูลทั่วไป"
        '
        'Check_cut_num
        '
        Me.Check_cut_num.EditValue = True
        Me.Check_cut_num.Location = New System.Drawing.Point(16, 188)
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
        Me.LabelControl14.Location = New System.Drawing.Point(56, 163)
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
        Me.Txt_shop_name.Location = New System.Drawing.Point(112, 158)
        Me.Txt_shop_name.Name = "Txt_shop_name"
        Me.Txt_shop_name.ReadOnly = True
        Me.Txt_shop_name.Size = New System.Drawing.Size(395, 26)
        Me.Txt_shop_name.TabIndex = 203
        Me.Txt_shop_name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_reset_sms_defaul
        '
        Me.Btn_reset_sms_defaul.ImageOptions.Image = My.Resources.Resources.refresh_16x16
        Me.Btn_reset_sms_defaul.Location = New System.Drawing.Point(31, 225)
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
        Me.LabelControl7.Location = New System.Drawing.Point(52, 51)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(54, 16)
        Me.LabelControl7.TabIndex = 194
        Me.LabelControl7.Text = "เลขที่บิล :"
        '
        'Txt_Bil_ID
        '
        Me.Txt_Bil_ID.BackColor = System.Drawing.Color.White
        Me.Txt_Bil_ID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Bil_ID.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Bil_ID.Location = New System.Drawing.Point(112, 47)
        Me.Txt_Bil_ID.Name = "Txt_Bil_ID"
        Me.Txt_Bil_ID.ReadOnly = True
        Me.Txt_Bil_ID.Size = New System.Drawing.Size(396, 26)
        Me.Txt_Bil_ID.TabIndex = 193
        Me.Txt_Bil_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Messeg_Ad
        '
        Me.Txt_Messeg_Ad.BackColor = System.Drawing.Color.White
        Me.Txt_Messeg_Ad.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Messeg_Ad.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Messeg_Ad.Location = New System.Drawing.Point(112, 187)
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
        Me.LabelControl2.Location = New System.Drawing.Point(29, 78)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(77, 16)
        Me.LabelControl2.TabIndex = 184
        Me.LabelControl2.Text = "ชื่อผู้ขายฝาก :"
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
        'DateTimePicker2
        '
        Me.DateTimePicker2.Enabled = False
        Me.DateTimePicker2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker2.Location = New System.Drawing.Point(317, 132)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(191, 23)
        Me.DateTimePicker2.TabIndex = 182
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(297, 137)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(14, 16)
        Me.LabelControl1.TabIndex = 181
        Me.LabelControl1.Text = "ถึง"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl8.Location = New System.Drawing.Point(16, 133)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl8.TabIndex = 180
        Me.LabelControl8.Text = "งวดระหว่างวันที่ :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(112, 132)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(179, 23)
        Me.DateTimePicker1.TabIndex = 179
        '
        'txt_Count_Level_ID
        '
        Me.txt_Count_Level_ID.BackColor = System.Drawing.Color.White
        Me.txt_Count_Level_ID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Count_Level_ID.ForeColor = System.Drawing.Color.Blue
        Me.txt_Count_Level_ID.Location = New System.Drawing.Point(112, 103)
        Me.txt_Count_Level_ID.Name = "txt_Count_Level_ID"
        Me.txt_Count_Level_ID.ReadOnly = True
        Me.txt_Count_Level_ID.Size = New System.Drawing.Size(395, 26)
        Me.txt_Count_Level_ID.TabIndex = 157
        Me.txt_Count_Level_ID.Text = "1"
        Me.txt_Count_Level_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'Btn_Post_Email
        '
        Me.Btn_Post_Email.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Post_Email.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Post_Email.Appearance.Options.UseFont = True
        Me.Btn_Post_Email.Appearance.Options.UseForeColor = True
        Me.Btn_Post_Email.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Post_Email.ImageOptions.Image = CType(resources.GetObject("Btn_Post_Email.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Post_Email.Location = New System.Drawing.Point(224, 85)
        Me.Btn_Post_Email.Name = "Btn_Post_Email"
        Me.Btn_Post_Email.Size = New System.Drawing.Size(170, 41)
        Me.Btn_Post_Email.TabIndex = 173
        Me.Btn_Post_Email.Text = "ส่งข้อความ"
        '
        'Txt_Qty_Post_Email
        '
        Me.Txt_Qty_Post_Email.BackColor = System.Drawing.Color.White
        Me.Txt_Qty_Post_Email.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qty_Post_Email.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Qty_Post_Email.Location = New System.Drawing.Point(112, 53)
        Me.Txt_Qty_Post_Email.Name = "Txt_Qty_Post_Email"
        Me.Txt_Qty_Post_Email.ReadOnly = True
        Me.Txt_Qty_Post_Email.Size = New System.Drawing.Size(396, 26)
        Me.Txt_Qty_Post_Email.TabIndex = 200
        Me.Txt_Qty_Post_Email.Text = "0"
        Me.Txt_Qty_Post_Email.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl9.Location = New System.Drawing.Point(10, 27)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl9.TabIndex = 197
        Me.LabelControl9.Text = "Email ปลายทาง :"
        '
        'Txt_Email_To
        '
        Me.Txt_Email_To.BackColor = System.Drawing.Color.White
        Me.Txt_Email_To.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Email_To.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Email_To.Location = New System.Drawing.Point(112, 22)
        Me.Txt_Email_To.Name = "Txt_Email_To"
        Me.Txt_Email_To.Size = New System.Drawing.Size(396, 26)
        Me.Txt_Email_To.TabIndex = 196
        Me.Txt_Email_To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl5.Location = New System.Drawing.Point(45, 58)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl5.TabIndex = 190
        Me.LabelControl5.Text = "ส่งไปแล้ว :"
        '
        'Txt_Qty_Post_Line
        '
        Me.Txt_Qty_Post_Line.BackColor = System.Drawing.Color.White
        Me.Txt_Qty_Post_Line.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qty_Post_Line.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Qty_Post_Line.Location = New System.Drawing.Point(112, 53)
        Me.Txt_Qty_Post_Line.Name = "Txt_Qty_Post_Line"
        Me.Txt_Qty_Post_Line.ReadOnly = True
        Me.Txt_Qty_Post_Line.Size = New System.Drawing.Size(396, 26)
        Me.Txt_Qty_Post_Line.TabIndex = 189
        Me.Txt_Qty_Post_Line.Text = "0"
        Me.Txt_Qty_Post_Line.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl3.Location = New System.Drawing.Point(12, 27)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(94, 16)
        Me.LabelControl3.TabIndex = 186
        Me.LabelControl3.Text = "Channel Token :"
        '
        'Txt_TokenLine_Show
        '
        Me.Txt_TokenLine_Show.BackColor = System.Drawing.Color.White
        Me.Txt_TokenLine_Show.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_TokenLine_Show.ForeColor = System.Drawing.Color.Blue
        Me.Txt_TokenLine_Show.Location = New System.Drawing.Point(112, 22)
        Me.Txt_TokenLine_Show.Name = "Txt_TokenLine_Show"
        Me.Txt_TokenLine_Show.Size = New System.Drawing.Size(396, 26)
        Me.Txt_TokenLine_Show.TabIndex = 185
        Me.Txt_TokenLine_Show.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_mesege_sample, Me.Btn_ad_credit})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(240, 76)
        '
        'Btn_mesege_sample
        '
        Me.Btn_mesege_sample.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_mesege_sample.ForeColor = System.Drawing.Color.Blue
        Me.Btn_mesege_sample.Image = My.Resources.Resources.comment_16x16
        Me.Btn_mesege_sample.Name = "Btn_mesege_sample"
        Me.Btn_mesege_sample.Size = New System.Drawing.Size(239, 36)
        Me.Btn_mesege_sample.Text = "1. แสดงข้อความตัวอย่าง"
        '
        'Btn_ad_credit
        '
        Me.Btn_ad_credit.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ad_credit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_ad_credit.Image = My.Resources.Resources.SMS_pic
        Me.Btn_ad_credit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_ad_credit.Name = "Btn_ad_credit"
        Me.Btn_ad_credit.Size = New System.Drawing.Size(239, 36)
        Me.Btn_ad_credit.Text = "2. เติมเครดิต SMS"
        '
        'Tab_Post_Line
        '
        Me.Tab_Post_Line.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Post_Line.Appearance.Options.UseFont = True
        Me.Tab_Post_Line.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Post_Line.AppearancePage.Header.Options.UseFont = True
        Me.Tab_Post_Line.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab_Post_Line.Location = New System.Drawing.Point(0, 314)
        Me.Tab_Post_Line.Name = "Tab_Post_Line"
        Me.Tab_Post_Line.SelectedTabPage = Me.XtraTabPage1
        Me.Tab_Post_Line.Size = New System.Drawing.Size(551, 181)
        Me.Tab_Post_Line.TabIndex = 222
        Me.Tab_Post_Line.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GroupBox3_Price_Service)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.mail_16x16
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(543, 141)
        Me.XtraTabPage1.Text = "1. ส่งอีเมลล์ Email"
        '
        'GroupBox3_Price_Service
        '
        Me.GroupBox3_Price_Service.Controls.Add(Me.Txt_Qty_Post_Email)
        Me.GroupBox3_Price_Service.Controls.Add(Me.Txt_Email_To)
        Me.GroupBox3_Price_Service.Controls.Add(Me.LabelControl9)
        Me.GroupBox3_Price_Service.Controls.Add(Me.Btn_Post_Email)
        Me.GroupBox3_Price_Service.Controls.Add(Me.LabelControl5)
        Me.GroupBox3_Price_Service.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3_Price_Service.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3_Price_Service.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3_Price_Service.Name = "GroupBox3_Price_Service"
        Me.GroupBox3_Price_Service.Size = New System.Drawing.Size(543, 141)
        Me.GroupBox3_Price_Service.TabIndex = 222
        Me.GroupBox3_Price_Service.TabStop = False
        Me.GroupBox3_Price_Service.Text = "ส่งอีเมลล์"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage2.ImageOptions.Image = My.Resources.Resources.Line_pic
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(543, 141)
        Me.XtraTabPage2.Text = "2. ส่งผ่าน Token line"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LabelControl6)
        Me.GroupBox2.Controls.Add(Me.Btn_Post_Line)
        Me.GroupBox2.Controls.Add(Me.Txt_TokenLine_Show)
        Me.GroupBox2.Controls.Add(Me.LabelControl3)
        Me.GroupBox2.Controls.Add(Me.Txt_Qty_Post_Line)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(543, 141)
        Me.GroupBox2.TabIndex = 156
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ส่งผ่านไลน์"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.LineLocation = DevExpress.XtraEditors.LineLocation.Bottom
        Me.LabelControl6.Location = New System.Drawing.Point(46, 58)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl6.TabIndex = 191
        Me.LabelControl6.Text = "ส่งไปแล้ว :"
        '
        'Btn_Post_Line
        '
        Me.Btn_Post_Line.Appearance.Font = New System.Drawing.Font("JasmineUPC", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Post_Line.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Post_Line.Appearance.Options.UseFont = True
        Me.Btn_Post_Line.Appearance.Options.UseForeColor = True
        Me.Btn_Post_Line.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Post_Line.ImageOptions.Image = My.Resources.Resources.Line_pic
        Me.Btn_Post_Line.Location = New System.Drawing.Point(224, 85)
        Me.Btn_Post_Line.Name = "Btn_Post_Line"
        Me.Btn_Post_Line.Size = New System.Drawing.Size(170, 41)
        Me.Btn_Post_Line.TabIndex = 187
        Me.Btn_Post_Line.Text = "ส่งข้อความ"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.Lbl_credit)
        Me.XtraTabPage3.Controls.Add(Me.Lbl_num)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage3.Controls.Add(Me.Btn_Post_sms)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage3.Controls.Add(Me.Txt_Phone_number)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage3.Controls.Add(Me.Txt_Qty_Post_sms)
        Me.XtraTabPage3.ImageOptions.Image = My.Resources.Resources.comment_16x16
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(543, 141)
        Me.XtraTabPage3.Text = "3. ส่งผ่านเบอร์โทรศัพท์ SMS"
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
        Me.Btn_Post_sms.ImageOptions.Image = My.Resources.Resources.SMS_pic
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
        'Txt_Qty_Post_sms
        '
        Me.Txt_Qty_Post_sms.BackColor = System.Drawing.Color.White
        Me.Txt_Qty_Post_sms.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Qty_Post_sms.ForeColor = System.Drawing.Color.Blue
        Me.Txt_Qty_Post_sms.Location = New System.Drawing.Point(112, 53)
        Me.Txt_Qty_Post_sms.Name = "Txt_Qty_Post_sms"
        Me.Txt_Qty_Post_sms.ReadOnly = True
        Me.Txt_Qty_Post_sms.Size = New System.Drawing.Size(396, 26)
        Me.Txt_Qty_Post_sms.TabIndex = 195
        Me.Txt_Qty_Post_sms.Text = "0"
        Me.Txt_Qty_Post_sms.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl3_Head)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(551, 314)
        Me.PanelControl1.TabIndex = 223
        '
        'Jumnum_Line_Post
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(551, 495)
        Me.Controls.Add(Me.Tab_Post_Line)
        Me.Controls.Add(Me.PanelControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("Jumnum_Line_Post.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Jumnum_Line_Post"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ส่งข้อความแจ้งเตือนทางไลน์"
        CType(Me.GroupControl3_Head, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3_Head.ResumeLayout(False)
        Me.GroupControl3_Head.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Check_cut_num.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Tab_Post_Line, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Post_Line.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.GroupBox3_Price_Service.ResumeLayout(False)
        Me.GroupBox3_Price_Service.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControl3_Head As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Btn_Post_Email As DevExpress.XtraEditors.CheckButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents txt_Count_Level_ID As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Count_Level As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cus_Name As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Messeg_Ad As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_TokenLine_Show As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Qty_Post_Line As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Title_Messeg As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Bil_ID As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Cus_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Email_To As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Btn_ad_credit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Txt_Qty_Post_Email As System.Windows.Forms.TextBox
    Friend WithEvents Tab_Post_Line As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox3_Price_Service As System.Windows.Forms.GroupBox
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Btn_Post_Line As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Phone_number As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Qty_Post_sms As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Post_sms As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents Lbl_credit As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Lbl_num As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Btn_mesege_sample As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Btn_reset_sms_defaul As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_shop_name As System.Windows.Forms.TextBox
    Friend WithEvents Check_cut_num As DevExpress.XtraEditors.CheckEdit
End Class
