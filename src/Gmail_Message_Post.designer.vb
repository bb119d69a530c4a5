<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gmail_Message_Post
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Gmail_Message_Post))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.txt_Shop_Email = New System.Windows.Forms.TextBox
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.txt_Shop_Name = New System.Windows.Forms.TextBox
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.Txt_Bill_ID = New System.Windows.Forms.TextBox
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.Txt_Post_Count = New System.Windows.Forms.TextBox
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.Txt_Bottom_Message = New System.Windows.Forms.TextBox
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.Txt_Message_Post = New System.Windows.Forms.TextBox
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.Txt_Heand_Messege_Post = New System.Windows.Forms.TextBox
        Me.Txt_Cus_Email = New System.Windows.Forms.TextBox
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.Txt_Cus_Name = New System.Windows.Forms.TextBox
        Me.Btn_Gmail_Open = New DevExpress.XtraEditors.CheckButton
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.txt_Shop_Email)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.txt_Shop_Name)
        Me.GroupControl1.Location = New System.Drawing.Point(16, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(677, 111)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "1. Gmail ต้นทาง"
        '
        'txt_Shop_Email
        '
        Me.txt_Shop_Email.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_Shop_Email.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Shop_Email.Location = New System.Drawing.Point(133, 66)
        Me.txt_Shop_Email.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Shop_Email.Name = "txt_Shop_Email"
        Me.txt_Shop_Email.ReadOnly = True
        Me.txt_Shop_Email.Size = New System.Drawing.Size(519, 26)
        Me.txt_Shop_Email.TabIndex = 19
        Me.txt_Shop_Email.Text = "-"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(82, 76)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl8.TabIndex = 18
        Me.LabelControl8.Text = "Email :"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(77, 38)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(45, 16)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "ชื่อร้าน :"
        '
        'txt_Shop_Name
        '
        Me.txt_Shop_Name.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txt_Shop_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Shop_Name.Location = New System.Drawing.Point(133, 33)
        Me.txt_Shop_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Shop_Name.Name = "txt_Shop_Name"
        Me.txt_Shop_Name.ReadOnly = True
        Me.txt_Shop_Name.Size = New System.Drawing.Size(519, 26)
        Me.txt_Shop_Name.TabIndex = 9
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.Txt_Bill_ID)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.Txt_Post_Count)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.Txt_Bottom_Message)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.Txt_Message_Post)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.Txt_Heand_Messege_Post)
        Me.GroupControl2.Controls.Add(Me.Txt_Cus_Email)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.Txt_Cus_Name)
        Me.GroupControl2.Location = New System.Drawing.Point(16, 129)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(677, 290)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "2. Gmail ปลายทาง"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(38, 37)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(84, 17)
        Me.LabelControl9.TabIndex = 32
        Me.LabelControl9.Text = "เลขที่บริการ :"
        '
        'Txt_Bill_ID
        '
        Me.Txt_Bill_ID.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Txt_Bill_ID.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Bill_ID.Location = New System.Drawing.Point(133, 33)
        Me.Txt_Bill_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Bill_ID.Name = "Txt_Bill_ID"
        Me.Txt_Bill_ID.ReadOnly = True
        Me.Txt_Bill_ID.Size = New System.Drawing.Size(519, 26)
        Me.Txt_Bill_ID.TabIndex = 33
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.Location = New System.Drawing.Point(33, 253)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(89, 16)
        Me.LabelControl7.TabIndex = 30
        Me.LabelControl7.Text = "จำนวนที่ส่งแล้ว :"
        '
        'Txt_Post_Count
        '
        Me.Txt_Post_Count.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Post_Count.Location = New System.Drawing.Point(133, 248)
        Me.Txt_Post_Count.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Post_Count.Name = "Txt_Post_Count"
        Me.Txt_Post_Count.Size = New System.Drawing.Size(61, 26)
        Me.Txt_Post_Count.TabIndex = 31
        Me.Txt_Post_Count.Text = "1"
        Me.Txt_Post_Count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(32, 220)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl6.TabIndex = 28
        Me.LabelControl6.Text = "ข้อความลงท้าย :"
        '
        'Txt_Bottom_Message
        '
        Me.Txt_Bottom_Message.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Bottom_Message.Location = New System.Drawing.Point(133, 215)
        Me.Txt_Bottom_Message.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Bottom_Message.Name = "Txt_Bottom_Message"
        Me.Txt_Bottom_Message.Size = New System.Drawing.Size(519, 26)
        Me.Txt_Bottom_Message.TabIndex = 29
        Me.Txt_Bottom_Message.Text = "** ขอบคุณที่ใว้วางใจในการบริการจากทางร้านเรา **"
        Me.Txt_Bottom_Message.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(32, 186)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(90, 16)
        Me.LabelControl5.TabIndex = 26
        Me.LabelControl5.Text = "สถานะงานซ่อม :"
        '
        'Txt_Message_Post
        '
        Me.Txt_Message_Post.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Message_Post.Location = New System.Drawing.Point(133, 181)
        Me.Txt_Message_Post.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Message_Post.Name = "Txt_Message_Post"
        Me.Txt_Message_Post.Size = New System.Drawing.Size(519, 26)
        Me.Txt_Message_Post.TabIndex = 27
        Me.Txt_Message_Post.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(67, 151)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(55, 17)
        Me.LabelControl4.TabIndex = 24
        Me.LabelControl4.Text = "หัวเรื่อง :"
        '
        'Txt_Heand_Messege_Post
        '
        Me.Txt_Heand_Messege_Post.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Heand_Messege_Post.Location = New System.Drawing.Point(133, 147)
        Me.Txt_Heand_Messege_Post.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Heand_Messege_Post.Name = "Txt_Heand_Messege_Post"
        Me.Txt_Heand_Messege_Post.Size = New System.Drawing.Size(519, 26)
        Me.Txt_Heand_Messege_Post.TabIndex = 25
        Me.Txt_Heand_Messege_Post.Text = "ระบบแจ้งเตือนสถานะงานซ่อม"
        Me.Txt_Heand_Messege_Post.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt_Cus_Email
        '
        Me.Txt_Cus_Email.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Txt_Cus_Email.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_Email.Location = New System.Drawing.Point(133, 100)
        Me.Txt_Cus_Email.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Cus_Email.Multiline = True
        Me.Txt_Cus_Email.Name = "Txt_Cus_Email"
        Me.Txt_Cus_Email.ReadOnly = True
        Me.Txt_Cus_Email.Size = New System.Drawing.Size(519, 30)
        Me.Txt_Cus_Email.TabIndex = 23
        Me.Txt_Cus_Email.Text = "-"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(82, 105)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(40, 16)
        Me.LabelControl1.TabIndex = 22
        Me.LabelControl1.Text = "Email :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(67, 76)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(55, 16)
        Me.LabelControl3.TabIndex = 20
        Me.LabelControl3.Text = "ชื่อลูกค้า :"
        '
        'Txt_Cus_Name
        '
        Me.Txt_Cus_Name.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Txt_Cus_Name.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Cus_Name.Location = New System.Drawing.Point(133, 66)
        Me.Txt_Cus_Name.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Txt_Cus_Name.Name = "Txt_Cus_Name"
        Me.Txt_Cus_Name.ReadOnly = True
        Me.Txt_Cus_Name.Size = New System.Drawing.Size(519, 26)
        Me.Txt_Cus_Name.TabIndex = 21
        '
        'Btn_Gmail_Open
        '
        Me.Btn_Gmail_Open.Appearance.Font = New System.Drawing.Font("Tahoma", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Gmail_Open.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Btn_Gmail_Open.Appearance.Options.UseFont = True
        Me.Btn_Gmail_Open.Appearance.Options.UseForeColor = True
        Me.Btn_Gmail_Open.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Gmail_Open.ImageOptions.Image = CType(resources.GetObject("Btn_Gmail_Open.ImageOptions.Image"), System.Drawing.Image)
        Me.Btn_Gmail_Open.Location = New System.Drawing.Point(224, 439)
        Me.Btn_Gmail_Open.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Btn_Gmail_Open.Name = "Btn_Gmail_Open"
        Me.Btn_Gmail_Open.Size = New System.Drawing.Size(357, 40)
        Me.Btn_Gmail_Open.TabIndex = 201
        Me.Btn_Gmail_Open.Text = "ส่ง Gmail Message Post"
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Appearance.Options.UseForeColor = True
        Me.CheckButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckButton1.ImageOptions.Image = CType(resources.GetObject("CheckButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.CheckButton1.Location = New System.Drawing.Point(17, 429)
        Me.CheckButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(143, 25)
        Me.CheckButton1.TabIndex = 202
        Me.CheckButton1.Text = "เปิดเว็ป Gmail"
        '
        'Gmail_Message_Post
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(714, 490)
        Me.Controls.Add(Me.CheckButton1)
        Me.Controls.Add(Me.Btn_Gmail_Open)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("Gmail_Message_Post.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "Gmail_Message_Post"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gmail_Message_Post"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txt_Shop_Name As System.Windows.Forms.TextBox
    Friend WithEvents txt_Shop_Email As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cus_Email As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Cus_Name As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Heand_Messege_Post As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Bottom_Message As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Message_Post As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Gmail_Open As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Post_Count As System.Windows.Forms.TextBox
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txt_Bill_ID As System.Windows.Forms.TextBox
End Class
