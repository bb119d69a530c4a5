Imports DevExpress.XtraBars.ToolbarForm

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_Login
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Login))
        Me.LBL_V_Date = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Btn_Load_File = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lbl_Model = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_count_wrong = New System.Windows.Forms.Label()
        Me.chk_remember = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Txt_username1 = New System.Windows.Forms.TextBox()
        Me.Txt_password1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Btn_login = New DevExpress.XtraEditors.CheckButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Group_Show_Date = New System.Windows.Forms.GroupBox()
        Me.Lbl_Qty_date = New System.Windows.Forms.Label()
        Me.LinkLabel1_Register = New System.Windows.Forms.LinkLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lbl_instal_Date = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Lbl_Exit_date = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.SplashScreenManager1 = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(frm_Wait_corser), True, True)
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Group_Show_Date.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LBL_V_Date
        '
        Me.LBL_V_Date.AutoSize = True
        Me.LBL_V_Date.BackColor = System.Drawing.Color.Transparent
        Me.LBL_V_Date.ContextMenuStrip = Me.ContextMenuStrip1
        Me.LBL_V_Date.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LBL_V_Date.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_V_Date.ForeColor = System.Drawing.Color.Navy
        Me.LBL_V_Date.Location = New System.Drawing.Point(31, 274)
        Me.LBL_V_Date.Name = "LBL_V_Date"
        Me.LBL_V_Date.Size = New System.Drawing.Size(83, 14)
        Me.LBL_V_Date.TabIndex = 45
        Me.LBL_V_Date.Text = "V 2026-04-03"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Load_File})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(350, 42)
        '
        'Btn_Load_File
        '
        Me.Btn_Load_File.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Load_File.ForeColor = System.Drawing.Color.Blue
        Me.Btn_Load_File.Image = CType(resources.GetObject("Btn_Load_File.Image"), System.Drawing.Image)
        Me.Btn_Load_File.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_Load_File.Name = "Btn_Load_File"
        Me.Btn_Load_File.Size = New System.Drawing.Size(349, 38)
        Me.Btn_Load_File.Text = "File upgrade ดาว์โหลดไฟล์อัพเกรดโปรแกรม"
        '
        'Lbl_Model
        '
        Me.Lbl_Model.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Lbl_Model.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lbl_Model.Font = New System.Drawing.Font("JasmineUPC", 33.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Model.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Lbl_Model.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Model.Name = "Lbl_Model"
        Me.Lbl_Model.Size = New System.Drawing.Size(552, 62)
        Me.Lbl_Model.TabIndex = 43
        Me.Lbl_Model.Text = "โปรแกรม Control Management"
        Me.Lbl_Model.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label6.Location = New System.Drawing.Point(189, 221)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 16)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "/ 3"
        Me.Label6.Visible = False
        '
        'lbl_count_wrong
        '
        Me.lbl_count_wrong.AutoSize = True
        Me.lbl_count_wrong.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lbl_count_wrong.Location = New System.Drawing.Point(188, 221)
        Me.lbl_count_wrong.Name = "lbl_count_wrong"
        Me.lbl_count_wrong.Size = New System.Drawing.Size(15, 16)
        Me.lbl_count_wrong.TabIndex = 41
        Me.lbl_count_wrong.Text = "1"
        Me.lbl_count_wrong.Visible = False
        '
        'chk_remember
        '
        Me.chk_remember.AutoSize = True
        Me.chk_remember.BackColor = System.Drawing.Color.Transparent
        Me.chk_remember.ForeColor = System.Drawing.Color.Red
        Me.chk_remember.Location = New System.Drawing.Point(261, 147)
        Me.chk_remember.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chk_remember.Name = "chk_remember"
        Me.chk_remember.Size = New System.Drawing.Size(152, 20)
        Me.chk_remember.TabIndex = 40
        Me.chk_remember.Text = "Remember Username"
        Me.chk_remember.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Location = New System.Drawing.Point(261, 206)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(116, 20)
        Me.CheckBox1.TabIndex = 36
        Me.CheckBox1.Text = "แสดง Password"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Txt_username1
        '
        Me.Txt_username1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_username1.Location = New System.Drawing.Point(261, 114)
        Me.Txt_username1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_username1.Name = "Txt_username1"
        Me.Txt_username1.Size = New System.Drawing.Size(244, 29)
        Me.Txt_username1.TabIndex = 33
        Me.Txt_username1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_password1
        '
        Me.Txt_password1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Txt_password1.Location = New System.Drawing.Point(261, 173)
        Me.Txt_password1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_password1.Name = "Txt_password1"
        Me.Txt_password1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Txt_password1.Size = New System.Drawing.Size(244, 29)
        Me.Txt_password1.TabIndex = 32
        Me.Txt_password1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(181, 182)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 23)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Password"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(181, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 23)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Username"
        '
        'Btn_login
        '
        Me.Btn_login.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_login.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.Btn_login.Appearance.Options.UseFont = True
        Me.Btn_login.Appearance.Options.UseForeColor = True
        Me.Btn_login.ImageOptions.Image = CType(resources.GetObject("Btn_login.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_login.Location = New System.Drawing.Point(261, 235)
        Me.Btn_login.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_login.Name = "Btn_login"
        Me.Btn_login.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Btn_login.Size = New System.Drawing.Size(244, 38)
        Me.Btn_login.TabIndex = 46
        Me.Btn_login.Text = "Login"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(63, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(386, 16)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "โปรแกรมคุมต้นทุนงานก่อสร้างบ้าน  ไลน์ไอดิ sample_id หรือ 0800000000"
        '
        'Group_Show_Date
        '
        Me.Group_Show_Date.Controls.Add(Me.Lbl_Qty_date)
        Me.Group_Show_Date.Controls.Add(Me.LinkLabel1_Register)
        Me.Group_Show_Date.Controls.Add(Me.Label5)
        Me.Group_Show_Date.Controls.Add(Me.Label1)
        Me.Group_Show_Date.Controls.Add(Me.Lbl_instal_Date)
        Me.Group_Show_Date.Controls.Add(Me.Label8)
        Me.Group_Show_Date.Controls.Add(Me.Lbl_Exit_date)
        Me.Group_Show_Date.Controls.Add(Me.Label9)
        Me.Group_Show_Date.Controls.Add(Me.Label10)
        Me.Group_Show_Date.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Group_Show_Date.ForeColor = System.Drawing.Color.Gray
        Me.Group_Show_Date.Location = New System.Drawing.Point(120, 277)
        Me.Group_Show_Date.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Group_Show_Date.Name = "Group_Show_Date"
        Me.Group_Show_Date.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Group_Show_Date.Size = New System.Drawing.Size(428, 70)
        Me.Group_Show_Date.TabIndex = 83
        Me.Group_Show_Date.TabStop = False
        Me.Group_Show_Date.Text = "ข้อมูลการวันใช้งาน"
        '
        'Lbl_Qty_date
        '
        Me.Lbl_Qty_date.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbl_Qty_date.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Qty_date.Location = New System.Drawing.Point(370, 16)
        Me.Lbl_Qty_date.Name = "Lbl_Qty_date"
        Me.Lbl_Qty_date.Size = New System.Drawing.Size(49, 15)
        Me.Lbl_Qty_date.TabIndex = 78
        '
        'LinkLabel1_Register
        '
        Me.LinkLabel1_Register.AutoSize = True
        Me.LinkLabel1_Register.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel1_Register.Font = New System.Drawing.Font("Tahoma", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1_Register.Location = New System.Drawing.Point(112, 47)
        Me.LinkLabel1_Register.Name = "LinkLabel1_Register"
        Me.LinkLabel1_Register.Size = New System.Drawing.Size(259, 18)
        Me.LinkLabel1_Register.TabIndex = 84
        Me.LinkLabel1_Register.TabStop = True
        Me.LinkLabel1_Register.Text = "สนใจชื้อโปรแกรมใว้ใช้งาน คลิีกเลย !!"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(7, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 15)
        Me.Label5.TabIndex = 86
        Me.Label5.Text = "Pass   1234"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(7, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 15)
        Me.Label1.TabIndex = 85
        Me.Label1.Text = "User   admin"
        '
        'Lbl_instal_Date
        '
        Me.Lbl_instal_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbl_instal_Date.ForeColor = System.Drawing.Color.Red
        Me.Lbl_instal_Date.Location = New System.Drawing.Point(69, 16)
        Me.Lbl_instal_Date.Name = "Lbl_instal_Date"
        Me.Lbl_instal_Date.Size = New System.Drawing.Size(84, 15)
        Me.Lbl_instal_Date.TabIndex = 76
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label8.Location = New System.Drawing.Point(308, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 15)
        Me.Label8.TabIndex = 81
        Me.Label8.Text = "คงเหลือ"
        '
        'Lbl_Exit_date
        '
        Me.Lbl_Exit_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Lbl_Exit_date.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Exit_date.Location = New System.Drawing.Point(218, 16)
        Me.Lbl_Exit_date.Name = "Lbl_Exit_date"
        Me.Lbl_Exit_date.Size = New System.Drawing.Size(84, 15)
        Me.Lbl_Exit_date.TabIndex = 77
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label9.Location = New System.Drawing.Point(157, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 15)
        Me.Label9.TabIndex = 80
        Me.Label9.Text = "หมดอายุ"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 15)
        Me.Label10.TabIndex = 79
        Me.Label10.Text = "วันที่ติดตั้ง"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Logo_Login1
        Me.PictureBox1.Location = New System.Drawing.Point(9, 89)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(167, 148)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 44
        Me.PictureBox1.TabStop = False
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.ImageOptions.Image = CType(resources.GetObject("CheckButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(28, 252)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(86, 22)
        Me.CheckButton1.TabIndex = 49
        Me.CheckButton1.Text = "Database"
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.Black
        Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblVersion.ForeColor = System.Drawing.Color.Lime
        Me.lblVersion.Location = New System.Drawing.Point(31, 290)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(508, 54)
        Me.lblVersion.TabIndex = 85
        Me.lblVersion.Text = "Label4"
        Me.lblVersion.Visible = False
        '
        'SplashScreenManager1
        '
        Me.SplashScreenManager1.ClosingDelay = 500
        '
        'frm_Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(552, 350)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Btn_login)
        Me.Controls.Add(Me.CheckButton1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LBL_V_Date)
        Me.Controls.Add(Me.Lbl_Model)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_count_wrong)
        Me.Controls.Add(Me.chk_remember)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Txt_username1)
        Me.Controls.Add(Me.Txt_password1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Group_Show_Date)
        Me.IconOptions.Icon = CType(resources.GetObject("frm_Login.IconOptions.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frm_Login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login - เข้าสุ่ระบบ"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Group_Show_Date.ResumeLayout(False)
        Me.Group_Show_Date.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LBL_V_Date As Label
    Friend WithEvents Lbl_Model As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents lbl_count_wrong As Label
    Friend WithEvents chk_remember As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Txt_username1 As TextBox
    Friend WithEvents Txt_password1 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Btn_login As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Label7 As Label
    Public WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Group_Show_Date As GroupBox
    Friend WithEvents Lbl_instal_Date As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Lbl_Exit_date As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Lbl_Qty_date As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents LinkLabel1_Register As LinkLabel
    Friend WithEvents Label5 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Btn_Load_File As ToolStripMenuItem
    Friend WithEvents lblVersion As Label
    Friend WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
End Class
